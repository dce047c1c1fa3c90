' Stand-in for the maker's licence library (PhoenixPrLicenser.dll). The licence server can't be
' had here, so every licence is refused: this machine's and any .prLicense file offered.
Imports System.Security.Cryptography
Imports System.Text

Namespace PhoenixPrLicenser

    Public Class Activacion

        ' Entries an unregistered collection may hold.
        Private Const MAXIMO_NO_REGISTRADO As Integer = 5

        ''' <summary>"" checks this machine's licence, a path checks a licence file: both refused.</summary>
        Public Function evaluarLicencia(ByVal f As String) As Boolean
            Return False
        End Function

        ''' <summary>The code the user sends to buy a licence, worked out from this machine and user.</summary>
        Public Function getCodigoPreactivacion() As String
            Dim hash As Byte() = SHA1.Create().ComputeHash(Encoding.UTF8.GetBytes(Environment.MachineName & "@" & Environment.UserName))
            Dim hex As String = BitConverter.ToString(hash).Replace("-", "")
            Return String.Join("-", {hex.Substring(0, 4), hex.Substring(4, 4), hex.Substring(8, 4), hex.Substring(12, 4)})
        End Function

        Public Function alcanzadoMaximo(ByVal count As Integer) As Boolean
            Return count >= MAXIMO_NO_REGISTRADO
        End Function

    End Class

End Namespace
