' Sends a plain-text email with the given subject and body to a fixed support address and returns
' an empty string on success or an error text on failure. The SMTP client is not configured here:
' it is obtained by loading an assembly from the path in Sistema.f_serverComm and asking an
' instance created from it for its client. Sending is tried up to five times before the last error
' is reported.
Imports System.Net.Mail
Imports System.Reflection
Imports System.Runtime.InteropServices

Friend Class email

    Public Shared Function enviarCorreo(ByVal asunto As String, ByVal mensaje As String) As String
        ' An empty result is how callers tell that the message was sent; any non-empty value is an
        ' error text.
        enviarCorreo = ""
        Dim mmsg As MailMessage = Nothing
        Dim cliente As SmtpClient = Nothing

        Try
            'Creamos el mensaje de correo electrónico:
            mmsg = New MailMessage
            mmsg.To.Add(New System.Net.Mail.MailAddress("soporte@correo.example")) 'Dirección a la que enviar el mensaje
            mmsg.From = New System.Net.Mail.MailAddress("soporte@correo.example") 'Dirección que envía el mensaje
            mmsg.SubjectEncoding = System.Text.Encoding.UTF8
            mmsg.IsBodyHtml = False 'false para texto plano y true para html
            mmsg.Subject = asunto
            mmsg.Body = mensaje

            'Creamos la clase para enviar el mensaje:
            cliente = New SmtpClient

            'Creamos instancia del ensamblado
            Dim ensamblado As System.Reflection.Assembly = System.Reflection.Assembly.LoadFrom(Sistema.f_serverComm)
            ' The instance is late-bound (typed as Object), so the getClienteSmtp call below is
            ' resolved only at run time.
            Dim accesoServidor As Object = ensamblado.CreateInstance("PhoenixServerComm.ServerAccess")

            'Obtenemos el cliente SMTP
            cliente.Dispose()
            ' The placeholder client is disposed before being replaced, so only the returned
            ' client reaches the Finally block.
            cliente = accesoServidor.getClienteSmtp

            'Enviamos el mensaje. Si falla, seguimos intentándolo 5 veces:
            Try
                cliente.Send(mmsg)
            Catch ex As Exception
                Try
                    cliente.Send(mmsg)
                Catch ex2 As Exception
                    Try
                        cliente.Send(mmsg)
                    Catch ex3 As Exception
                        Try
                            cliente.Send(mmsg)
                        Catch ex4 As Exception
                            Try
                                cliente.Send(mmsg)
                            Catch ex5 As Exception
                                ' Only the fifth failure's message is returned; earlier exceptions
                                ' are discarded.
                                enviarCorreo = ex5.Message
                            End Try
                        End Try
                    End Try
                End Try
            End Try

        Catch ex As Exception
            ' Any failure while building or loading is checked against the assembly path: a
            ' missing file gets a friendly message, anything else returns the raw exception text.
            If Not My.Computer.FileSystem.FileExists(Sistema.f_serverComm) Then
                enviarCorreo = "Se ha producido un error al realizar la solicitud." & vbCr & vbCr & _
                "No se encuentra uno de los archivos de ejecución del programa." & vbCr & vbCr & _
                "Si el error persiste por favor intenta descargar de nuevo el programa desde la web oficial."
            Else
                enviarCorreo = ex.Message
            End If
        Finally
            ' Runs on every path, including success and the early failures where one or both
            ' objects may still be Nothing.
            If cliente IsNot Nothing Then cliente.Dispose()
            If mmsg IsNot Nothing Then mmsg.Dispose()
        End Try
    End Function

End Class
