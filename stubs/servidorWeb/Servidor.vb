' Stand-in for the maker's web hosts. The program reaches them through http_proxy, so each
' request names its host: "GET http://host/path" is answered with the file sitio/host/path.
' At start it makes what the program's own DES and LCK must encrypt or name: each cover style's
' list <style>.ini from <style>.txt, and a blank cover <style>/LCK(title).png for each title.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Servidor

    Private ReadOnly raiz As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sitio")

    Sub Main(ByVal args As String())
        Dim puerto As Integer = If(args.Length > 0, CInt(args(0)), 8631)
        PrepararCaratulas(Path.Combine(raiz, "www.fennovo.example", "programas", "prometeo", "imagenes"))
        Dim escucha As New TcpListener(IPAddress.Loopback, puerto)
        escucha.Start()
        Console.WriteLine("servidorWeb: http://127.0.0.1:" & puerto & "/")
        Do
            Dim cliente As TcpClient = escucha.AcceptTcpClient()
            Dim hilo As New Thread(Sub() Atender(cliente))
            hilo.IsBackground = True
            hilo.Start()
        Loop
    End Sub

    Sub PrepararCaratulas(ByVal carpeta As String)
        Dim blanca As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sitio", "blank.png")
        For Each lista As String In Directory.GetFiles(carpeta, "*.txt")
            Dim estilo As String = Path.GetFileNameWithoutExtension(lista)
            Dim lineas As String() = File.ReadAllLines(lista)
            File.WriteAllText(Path.Combine(carpeta, estilo & ".ini"), Prometeo.DES.CicloEncriptar(String.Join(vbCrLf, lineas), "YOUR_DECRYPTION_KEY", 1))
            Directory.CreateDirectory(Path.Combine(carpeta, estilo))
            For Each linea As String In lineas
                Dim titulo As String = linea.Substring(linea.IndexOf("] ") + 2)
                File.Copy(blanca, Path.Combine(carpeta, estilo, Prometeo.Sistema.LCK(titulo) & ".png"), True)
            Next
        Next
    End Sub

    Sub Atender(ByVal cliente As TcpClient)
        Using cliente
            Dim red As NetworkStream = cliente.GetStream()
            Dim lector As New StreamReader(red, Encoding.ASCII)
            Dim peticion As String = lector.ReadLine()
            Dim host As String = ""
            Dim cabecera As String = lector.ReadLine()
            Do While Not String.IsNullOrEmpty(cabecera)
                If cabecera.ToLower().StartsWith("host:") Then host = cabecera.Substring(5).Trim()
                cabecera = lector.ReadLine()
            Loop
            If peticion Is Nothing Then Return
            Dim destino As String = peticion.Split(" "c)(1)
            Dim url As Uri = If(destino.StartsWith("http://"), New Uri(destino), New Uri("http://" & host & destino))
            Dim fichero As String = Path.Combine(raiz, url.Host, Uri.UnescapeDataString(url.AbsolutePath).TrimStart("/"c))
            Dim cuerpo As Byte() = If(File.Exists(fichero), File.ReadAllBytes(fichero), Encoding.ASCII.GetBytes("No encontrado"))
            Dim estado As String = If(File.Exists(fichero), "200 OK", "404 Not Found")
            Console.WriteLine(estado & " " & url.ToString())
            Dim respuesta As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & estado & vbCrLf & "Content-Length: " & cuerpo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            red.Write(respuesta, 0, respuesta.Length)
            red.Write(cuerpo, 0, cuerpo.Length)
        End Using
    End Sub

End Module
