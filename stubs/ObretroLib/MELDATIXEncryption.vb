' Stand-in for the maker's ObretroLib library, which is not available: the password encryption
' that BrameVo's ZALDEZOSystem.Login applies before the password goes to the web service.
Imports System.Security.Cryptography
Imports System.Text

Namespace Encryption

    ''' <summary>
    ''' A one-way hash of a password: SHA-256 of its UTF-8 bytes, as 64 lower-case hex digits. The
    ''' same text always gives the same result, so the stored value of a user can be compared with
    ''' it.
    ''' </summary>
    Public NotInheritable Class MELDATIXEncryption

        Private Sub New()
        End Sub

        Public Shared Function Encrypt(ByVal Text As String) As String
            If Text Is Nothing Then Throw New ArgumentNullException("Text")
            Dim hash() As Byte
            Using sha As SHA256 = SHA256.Create
                hash = sha.ComputeHash(Encoding.UTF8.GetBytes(Text))
            End Using
            Dim sb As New StringBuilder(hash.Length * 2)
            For Each b As Byte In hash
                sb.Append(b.ToString("x2", Globalization.CultureInfo.InvariantCulture))
            Next
            Return sb.ToString
        End Function

    End Class

End Namespace
