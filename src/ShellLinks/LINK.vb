' Checks for, creates and deletes Windows shortcut (.lnk) files in a given directory or special
' folder. Every method reduces a special folder to its path and builds the link path the same way:
' the directory's full name, a backslash, the file-name part of LinkPathName, and ".lnk". Creation
' goes through the WSH COM shortcut object and deletion through FileInfo.Delete. A failure in
' either one calls criticalError.
Imports System.IO
Imports System
Imports IWshRuntimeLibrary

Namespace ShellLinks
    Public Class LINK

        Public Shared Function Exists(ByVal DirectoryPath As String, ByVal LinkPathName As String) As Boolean
            ' A missing directory is reported as no link rather than raising an error.
            If Not Directory.Exists(DirectoryPath) Then Return False
            Dim dir As New DirectoryInfo(DirectoryPath)
            Dim fileLink As New FileInfo(LinkPathName)
            ' Only the last segment of LinkPathName is used, so "C:\x\Juego" and "Juego" both give
            ' "<dir>\Juego.lnk"; any extension the name already has stays in front of ".lnk".
            Dim linkpath As String = dir.FullName & "\" & fileLink.Name & ".lnk"
            Dim lnk As New FileInfo(linkpath)

            Return lnk.Exists

        End Function

        Public Shared Function Exists(ByVal folder As Environment.SpecialFolder, ByVal LinkPathName As String) As Boolean

            ' The special folder is turned into a path and passed to the string overload, so both
            ' overloads check the same file.
            Return Exists(Environment.GetFolderPath(folder), LinkPathName)

        End Function
        '' La siguiente funcion permite crear un Acceso Directo con su nombre
        ''   y su filename en el directorio pasado por parametro (DirectoryPath) 
        ''   Para generar una alias nuevo, cambiar el parametro LinkPathName 
        '' NOTA: si el valor es TRUE crea el Alias, caso contrario, lo borra.

        Public Shared Sub Update(ByVal folder As Environment.SpecialFolder, ByVal TargetPathName As String, ByVal LinkPathName As String, ByVal install As Boolean, ByVal argumentos As String)

            realUpdate(Environment.GetFolderPath(folder), TargetPathName, LinkPathName, install, argumentos)

        End Sub

        Public Shared Sub Update(ByVal DirectoryPath As String, ByVal TargetPathName As String, ByVal LinkPathName As String, ByVal install As Boolean, ByVal argumentos As String)
            realUpdate(DirectoryPath, TargetPathName, LinkPathName, install, argumentos)
        End Sub

        Public Shared Sub realUpdate(ByVal DirectoryPath As String, ByVal TargetPathName As String, ByVal LinkPathName As String, ByVal Create As Boolean, ByVal argumentos As String)
            ' When the directory is missing, nothing is created or deleted and no error is raised.
            If Not Directory.Exists(DirectoryPath) Then Exit Sub
            Dim dir As New DirectoryInfo(DirectoryPath)
            Dim fileLink As New FileInfo(LinkPathName)

            ' This path must match the one built in Exists, so that Exists finds the links created
            ' here.
            Dim linkpath As String = dir.FullName & "\" & fileLink.Name & ".lnk"
            Dim lnk As New FileInfo(linkpath)
            Dim vbLink As IWshRuntimeLibrary.IWshShortcut
            Dim objSH As WshShell

            If Create = True Then
                ' An existing shortcut is left as it is, so a new target or new arguments never
                ' overwrite it.
                If lnk.Exists = True Then Exit Sub
                Try
                    objSH = New IWshRuntimeLibrary.WshShell
                    ' CreateShortcut only builds the shortcut in memory; the .lnk file is written
                    ' by Save.
                    vbLink = objSH.CreateShortcut(lnk.FullName)
                    vbLink.TargetPath = TargetPathName
                    vbLink.Arguments = argumentos
                    vbLink.Save()
                Catch
                    criticalError()
                End Try

            Else
                ' Deleting a link that is not there does nothing.
                If lnk.Exists = False Then Exit Sub
                Try
                    lnk.Delete()
                Catch
                    criticalError()
                End Try
            End If
        End Sub

    End Class
End Namespace
