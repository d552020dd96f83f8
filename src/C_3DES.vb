Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Triple DES for the settings file and the test files. Key and IV are taken from a SHA-256 hash
''' of the key string, so the same key string always gives the same cipher. The cipher text is
''' Base64, so it can go through File.WriteAllText and ReadAllText like any other text.
''' </summary>
Public Class C_3DES
    Private ReadOnly TripleDes As New TripleDESCryptoServiceProvider

    Public Sub New(ByVal key As String)
        ' 24 bytes of the hash are the key, the next 8 the IV.
        Dim hash() As Byte = SHA256.Create().ComputeHash(Encoding.Unicode.GetBytes(key))
        TripleDes.Key = hash.Take(24).ToArray()
        TripleDes.IV = hash.Skip(24).Take(8).ToArray()
    End Sub

    Public Function EncryptData(ByVal plaintext As String) As String
        Dim plaintextBytes() As Byte = Encoding.Unicode.GetBytes(plaintext)
        Dim ms As New IO.MemoryStream
        Using encStream As New CryptoStream(ms, TripleDes.CreateEncryptor(), CryptoStreamMode.Write)
            encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
            encStream.FlushFinalBlock()
            Return Convert.ToBase64String(ms.ToArray)
        End Using
    End Function

    ''' <summary>
    ''' A wrong key ends in a CryptographicException (bad padding) from FlushFinalBlock.
    ''' </summary>
    Public Function DecryptData(ByVal encryptedtext As String) As String
        Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)
        Dim ms As New IO.MemoryStream
        Using decStream As New CryptoStream(ms, TripleDes.CreateDecryptor(), CryptoStreamMode.Write)
            decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
            decStream.FlushFinalBlock()
            Return Encoding.Unicode.GetString(ms.ToArray)
        End Using
    End Function
End Class
