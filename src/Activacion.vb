''' <summary>
''' Keeps the program's license state by loading an external assembly from f_scripts and calling its
''' evaluarLicencia and getCodigoPreactivacion by late binding on a PhoenixPrLicenser.Activacion
''' instance. When that assembly is missing, renovarLicencia tries to download it again with
''' myDownloadDialog. The other renovar functions follow the same pattern: download to a temp file,
''' then copy it over their own target. LICENCIA_ACTIVADA is shared state: evaluarLicencia sets it,
''' and getEstadoLicencia reads it. getArchivoLicEquipo builds a license file name for each machine.
''' </summary>
Public Class Activacion
    ''' <summary>
    ''' Starts False, so getEstadoLicencia reports unlicensed until evaluarLicencia completes a
    ''' check that returns True.
    ''' </summary>
    Private Shared LICENCIA_ACTIVADA As Boolean = False

    Public Shared Function getEstadoLicencia() As Boolean
        Return LICENCIA_ACTIVADA
    End Function

    Public Shared Function renovarLicencia() As Boolean
        Try
            ' GetTempFileName creates an empty, uniquely named temp file for the dialog. The
            ' target is overwritten from it only after an OK result. Cancel, or any exception,
            ' leaves the existing target as it was and returns False.
            Dim ruta As String = My.Computer.FileSystem.GetTempFileName
            Dim dwr As New myDownloadDialog(s_scripts, ruta, True, False, False)
            If dwr.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Computer.FileSystem.CopyFile(ruta, f_scripts, True)
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Shared Function renovarServerCom() As Boolean
        Try
            Dim ruta As String = My.Computer.FileSystem.GetTempFileName
            Dim dwr As New myDownloadDialog(s_serverComm, ruta, True, False, False)
            If dwr.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Computer.FileSystem.CopyFile(ruta, f_serverComm, True)
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Shared Function renovarGraphics() As Boolean
        Try
            Dim ruta As String = My.Computer.FileSystem.GetTempFileName
            Dim dwr As New myDownloadDialog(s_graphics, ruta, True, False, False)
            If dwr.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Computer.FileSystem.CopyFile(ruta, f_graphics, True)
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Shared Function renovarShortcuts() As Boolean
        Try
            ' Downloads only when f_shortcuts is missing. If the file already exists, no Return
            ' runs and the function yields the Boolean default of False, so a False result does
            ' not by itself mean a failed download.
            If My.Computer.FileSystem.FileExists(f_shortcuts) = False Then
                Dim ruta As String = My.Computer.FileSystem.GetTempFileName
                Dim dwr As New myDownloadDialog(s_shortcuts, ruta, True, False, False)
                If dwr.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    My.Computer.FileSystem.CopyFile(ruta, f_shortcuts, True)
                    Return True
                Else
                    Return False
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function evaluarLicencia(Optional ByVal f As String = "") As Boolean
        Try
            ' A missing library triggers one download attempt. If that fails, the user is told,
            ' cerrarPrograma runs, and False is returned without changing LICENCIA_ACTIVADA.
            If My.Computer.FileSystem.FileExists(f_scripts) = False Then
                If renovarLicencia() = False Then '-> Se intenta renovar y revisar
                    mybox(2, idioma.traducir("ERROR"), idioma.traducir("No se encuentra la libreria de registro en el directorio del programa.") & vbCr & vbCr & _
                          idioma.traducir("Descarga el programa de nuevo para continuar."))
                    cerrarPrograma()
                    Return False
                End If
            End If
            Dim asm As Reflection.Assembly = Reflection.Assembly.LoadFrom(f_scripts)
            ' CreateInstance returns Nothing when the type is not in the assembly. The late-bound
            ' call below then throws, and the Catch returns False.
            Dim obj As Object = asm.CreateInstance("PhoenixPrLicenser.Activacion") '-> namespace

            If obj.evaluarLicencia(f) = True Then '-> función
                LICENCIA_ACTIVADA = True
            Else
                LICENCIA_ACTIVADA = False
            End If
            Return LICENCIA_ACTIVADA
        Catch ex As Exception
            Return False
        End Try

    End Function
    Public Shared Function getCodigoPreactivacion() As String
        ' Both failure paths return the same translated message, ending in webPrograma, in place
        ' of a code. Callers therefore get one string either way and can tell the cases apart only
        ' by its content.
        If My.Computer.FileSystem.FileExists(f_scripts) = False Then
            If renovarLicencia() = False Then '-> Se intenta renovar y revisar
                Return idioma.traducir("No se encuentra la libreria de registro en el directorio del programa.") & vbCr & vbCr & _
                idioma.traducir("Deberás descargar el programa nuevamente para poder continuar.") & vbCr & vbCr & _
                 webPrograma
            End If
        End If
        Try
            Dim asm As Reflection.Assembly = Reflection.Assembly.LoadFrom(f_scripts)
            Dim obj As Object = asm.CreateInstance("PhoenixPrLicenser.Activacion")
            Dim cod As String = obj.getCodigoPreactivacion()
            Return cod
        Catch ex As Exception
            Return idioma.traducir("No se encuentra la libreria de registro en el directorio del programa.") & vbCr & vbCr & _
            idioma.traducir("Deberás descargar el programa nuevamente para poder continuar.") & vbCr & vbCr & _
           webPrograma
        End Try
    End Function
    Public Shared Function getArchivoLicEquipo() As String
        ' The path is joined by plain concatenation, so d_licencias must already end with a
        ' separator. The hash's minus sign becomes 0: a hash of -12345 gives "012345.ini", while
        ' 12345 gives "12345.ini".
        Return d_licencias & My.Computer.Name.GetHashCode.ToString.Replace("-", "0") & ".ini"
    End Function

End Class
