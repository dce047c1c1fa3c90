Imports System.Text

''' <summary>
''' Cifrado DES de textos cortos (nombres de carátulas, listas del servidor y la contraseña del modo
''' cibercafé de un fichero de configuración anterior). El texto cifrado va en hexadecimal en
''' minúsculas: pasa por ToLower y por un Split("=") sin cambiar y sirve como nombre de fichero.
''' </summary>
Public Class DES

    Public Shared Function CicloEncriptar(ByVal texto As String, ByVal clave As String, ByVal ciclos As Integer) As String
        For i As Integer = 1 To ciclos
            Dim cifrado As Byte() = AES.Transformar(System.Security.Cryptography.DES.Create(), Encoding.UTF8.GetBytes(texto), clave, True)
            texto = BitConverter.ToString(cifrado).Replace("-", "").ToLower()
        Next
        Return texto
    End Function

    Public Shared Function CicloDesencriptar(ByVal texto As String, ByVal clave As String, ByVal ciclos As Integer) As String
        For i As Integer = 1 To ciclos
            Dim cifrado(texto.Length \ 2 - 1) As Byte
            For b As Integer = 0 To cifrado.Length - 1
                cifrado(b) = Convert.ToByte(texto.Substring(b * 2, 2), 16)
            Next
            texto = Encoding.UTF8.GetString(AES.Transformar(System.Security.Cryptography.DES.Create(), cifrado, clave, False))
        Next
        Return texto
    End Function

End Class
