' Stand-in for the maker's server access library (PhoenixServerComm.dll): the cover styles, the
' server's address, the folders of each style's covers and the mail client. The server it
' names is served here by the web stand-in in stubs/servidorWeb, reached through http_proxy.
Imports System.Net.Mail

Namespace PhoenixServerComm

    Public Class ServerAccess

        Private Shared ReadOnly estilos As String() = {"caratulas", "iconos"}
        Private Shared ReadOnly d_programa As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar) & "\"

        ''' <summary>The style of a cover key "style\name"; "" or an unknown style gives the default one.</summary>
        Public Function getEstilo(ByVal clave As String) As String
            Dim carpeta As String = clave.Split("\"c)(0).ToLower()
            If clave.Contains("\") AndAlso Array.IndexOf(estilos, carpeta) <> -1 Then Return carpeta
            Return estilos(0)
        End Function

        Public Function getEstilosDisponibles() As ArrayList
            Return New ArrayList(estilos)
        End Function

        Public Function getCurrentServerAddress() As String
            Return "http://www.fennovo.example/programas/prometeo/imagenes/"
        End Function

        ''' <summary>The style at index, the local copy of its cover list and that list's address.</summary>
        Public Sub cambiarEstilo(ByVal index As Integer, ByRef estilo As String, ByRef f_servidor As String, ByRef s_servidor As String)
            estilo = estilos(index)
            f_servidor = d_programa & "temporal\" & estilo & ".ini"
            s_servidor = getCurrentServerAddress() & estilo & ".ini"
        End Sub

        ''' <summary>A style's covers in the program's images\ and those downloaded from the server.</summary>
        Public Sub cambiarDirs(ByVal estilo As String, ByRef d_imagenes As String, ByRef d_posibles As String)
            d_imagenes = d_programa & "images\" & estilo & "\"
            d_posibles = d_programa & "temporal\" & estilo & "\"
        End Sub

        Public Sub crearDirs()
            For Each estilo As String In estilos
                Dim d_imagenes As String = "", d_posibles As String = ""
                cambiarDirs(estilo, d_imagenes, d_posibles)
                IO.Directory.CreateDirectory(d_imagenes)
                IO.Directory.CreateDirectory(d_posibles)
            Next
        End Sub

        ''' <summary>Mail goes to SMTP_HOST:SMTP_PORT, this machine's port 25 when they are unset.</summary>
        Public Function getClienteSmtp() As SmtpClient
            Dim host As String = If(Environment.GetEnvironmentVariable("SMTP_HOST"), "localhost")
            Dim puerto As String = If(Environment.GetEnvironmentVariable("SMTP_PORT"), "25")
            Return New SmtpClient(host, CInt(puerto))
        End Function

    End Class

End Namespace
