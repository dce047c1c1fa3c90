' Stand-in for the Windows shell's IWshRuntimeLibrary (Interop.IWshRuntimeLibrary.dll).
' There is no Windows shell here: a shortcut is a plain text file at its path that holds
' the target on its first line and the arguments on its second.
Namespace IWshRuntimeLibrary

    Public Class WshShell
        Public Function CreateShortcut(ByVal path As String) As Object
            Return New IWshShortcut(path)
        End Function
    End Class

    Public Class IWshShortcut
        Private ReadOnly ruta As String
        Public Property TargetPath As String = ""
        Public Property Arguments As String = ""

        Public Sub New(ByVal path As String)
            ruta = path
        End Sub

        Public Sub Save()
            System.IO.File.WriteAllLines(ruta, New String() {TargetPath, Arguments})
        End Sub
    End Class

End Namespace
