Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Cifrado AES de los ficheros de datos del programa. El texto cifrado va en Base64; cada ciclo
''' vuelve a cifrar la salida del anterior y descifrar deshace los ciclos en orden inverso.
''' </summary>
Public Class AES

    Public Shared Function CicloEncriptar(ByVal texto As String, ByVal clave As String, ByVal ciclos As Integer) As String
        For i As Integer = 1 To ciclos
            texto = Convert.ToBase64String(Transformar(System.Security.Cryptography.Aes.Create(), Encoding.UTF8.GetBytes(texto), clave, True))
        Next
        Return texto
    End Function

    Public Shared Function CicloDesencriptar(ByVal texto As String, ByVal clave As String, ByVal ciclos As Integer) As String
        For i As Integer = 1 To ciclos
            texto = Encoding.UTF8.GetString(Transformar(System.Security.Cryptography.Aes.Create(), Convert.FromBase64String(texto), clave, False))
        Next
        Return texto
    End Function

    ''' <summary>
    ''' La clave y el vector salen de los hash de la clave de texto, así el mismo texto y la misma
    ''' clave dan siempre el mismo resultado. Una clave errónea lanza CryptographicException.
    ''' </summary>
    Friend Shared Function Transformar(ByVal algoritmo As SymmetricAlgorithm, ByVal datos As Byte(), ByVal clave As String, ByVal encriptar As Boolean) As Byte()
        Using algoritmo
            Dim bytesClave As Byte() = Encoding.UTF8.GetBytes(clave)
            algoritmo.Key = SHA256.Create().ComputeHash(bytesClave).Take(algoritmo.KeySize \ 8).ToArray()
            algoritmo.IV = MD5.Create().ComputeHash(bytesClave).Take(algoritmo.BlockSize \ 8).ToArray()
            Using transformador As ICryptoTransform = If(encriptar, algoritmo.CreateEncryptor(), algoritmo.CreateDecryptor())
                Return transformador.TransformFinalBlock(datos, 0, datos.Length)
            End Using
        End Using
    End Function

End Class
