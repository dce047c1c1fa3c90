' Configures the Visual Basic application framework so the app opens the logo form first, allows
' several instances, and exits once that main form closes. Any exception that reaches the
' framework is appended to a log file in the program directory, which is deleted first if it has
' grown past a size limit. The log is then shown in an error report dialog, whose result decides
' whether the application ends. If the dialog cannot load the file, a message box offers to open
' the log instead.
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.IO
Imports System.Security.Principal
Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            ' Windows authentication mode makes the current Windows identity the application's
            ' user.
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            ' Because of the shutdown style above, closing this form ends the application.
            Me.MainForm = My.Forms.logo
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

        End Sub

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown

        End Sub

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            ' Registro de errores de la aplicación
            Try
                Dim reg_errores As String = Sistema.d_programa & "UnhandledExceptions.ini"
                ' The size check runs before the existence check, so a log deleted for size counts
                ' as new and gets its header again.
                evaluar_tamano_registro(reg_errores, 2097152) ' 2 MB
                Dim fichero_existe As Boolean = My.Computer.FileSystem.FileExists(reg_errores)
                ' Opens in append mode with the system default code page, creating the file if it
                ' does not exist.
                Dim informeWriter As New StreamWriter(reg_errores, True, System.Text.Encoding.Default)
                If Not fichero_existe Then
                    informeWriter.WriteLine("--------------------------------------------------------------------------------")
                    informeWriter.WriteLine("[Estudio Ejemplo] [" & idioma.traducir("PROMETEO", False) & "] [" & idioma.traducir("Registro de errores", False) & "]")
                    informeWriter.WriteLine("[www.estudio-ejemplo.example] [ayuda@estudio-ejemplo.example]")
                End If
                informeWriter.WriteLine("--------------------------------------------------------------------------------")
                informeWriter.WriteLine("[" & idioma.traducir("Excepción no controlada", False) & "] [" & CDate(System.DateTime.Now) & "]")
                informeWriter.WriteLine("--------------------------------------------------------------------------------")

                informeWriter.WriteLine("[" & idioma.traducir("Detalles", False) & "]")
                informeWriter.WriteLine(e.Exception.Message)
                informeWriter.WriteLine("[" & idioma.traducir("Fuente", False) & "]")
                informeWriter.WriteLine(e.Exception.Source)

                ' The log is closed before the dialog loads it, so the dialog sees every line just
                ' written.
                informeWriter.Close()
                Dim informeErrores As New informeErrores
                If informeErrores.loadFile(reg_errores) Then
                    Dim resp As DialogResult = informeErrores.ShowDialog
                    ' Only Abort ends the application; every other dialog result keeps it running.
                    If resp = Windows.Forms.DialogResult.Abort Then
                        e.ExitApplication = True
                    Else
                        e.ExitApplication = False
                    End If
                Else
                    ' Reached when the dialog reports that it could not load the log file.
                    If MsgBox(idioma.traducir("Se ha producido una excepción no controlada:", False) & vbCr & vbCr & e.Exception.Message & vbCr & vbCr & idioma.traducir("Deseas revisar el informe de errores ??", False), vbYesNo, idioma.traducir("Excepción no controlada", False)) = MsgBoxResult.Yes Then
                        ' Opens the log with whatever program the shell associates with its
                        ' extension.
                        Process.Start(reg_errores)
                    End If
                    e.ExitApplication = False
                End If
            Catch ex As Exception
                ' A failure while logging is only reported, and ExitApplication keeps whatever
                ' value the framework gave it.
                MostrarExcepcion(ex.Message)
            End Try
        End Sub

        ''' <summary>
        ''' Deletes the file at reg once it exceeds maxBytes, so that later writes start a new file;
        ''' a missing file is left alone.
        ''' </summary>
        Sub evaluar_tamano_registro(ByVal reg As String, ByVal maxBytes As Integer)
            Try
                Dim fichero As New IO.FileInfo(reg)
                If Not fichero.Exists Then Return
                Dim bytes As Integer = fichero.Length

                ' The comparison is strictly greater, so with a 2097152-byte limit a file of
                ' exactly 2097152 bytes is kept and a 2097153-byte file is deleted.
                If bytes > maxBytes Then
                    My.Computer.FileSystem.DeleteFile(reg)
                End If
            Catch ex As Exception
                MostrarExcepcion(ex.Message)
            End Try

        End Sub

    End Class

End Namespace
