''' <summary>
''' Service menu "AES Test": encrypts a sample text with AES and decrypts it again. The class name
''' hides the framework's Aes type (VB ignores case), so that one is named in full.
''' </summary>
Public Class AES
    ''' <summary>
    ''' Aes.Create picks a random key and IV on each call, and the same pair goes to both helpers,
    ''' so every run prints a different cipher text.
    ''' </summary>
    Public Shared Sub Main()
        Dim original As String = "Here is some data to encrypt!"
        Using myAes As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
            Dim encrypted() As Byte = EncryptStringToBytes(original, myAes.Key, myAes.IV)
            Dim roundtrip As String = DecryptStringFromBytes(encrypted, myAes.Key, myAes.IV)
            T.Z("Original:   " & original)
            ' The 29-character sample is 29 UTF-8 bytes, which PKCS7 padding fills to two 16-byte
            ' blocks; those 32 bytes print as 44 Base64 characters.
            T.Z("Encrypted:  " & Convert.ToBase64String(encrypted))
            T.Z("Round Trip: " & roundtrip)
        End Using
    End Sub

    Shared Function EncryptStringToBytes(ByVal plainText As String, ByVal Key() As Byte, ByVal IV() As Byte) As Byte()
        ' This instance only builds the transform; its own generated key is ignored because
        ' CreateEncryptor receives the caller's Key and IV.
        Using aesAlg As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
            Dim msEncrypt As New IO.MemoryStream()
            Using csEncrypt As New System.Security.Cryptography.CryptoStream(msEncrypt, aesAlg.CreateEncryptor(Key, IV), System.Security.Cryptography.CryptoStreamMode.Write)
                Using swEncrypt As New IO.StreamWriter(csEncrypt)
                    swEncrypt.Write(plainText)
                End Using
            End Using
            ' ToArray runs after the CryptoStream is disposed, because disposal writes the final
            ' padded block; a closed MemoryStream still returns its bytes.
            Return msEncrypt.ToArray()
        End Using
    End Function

    Shared Function DecryptStringFromBytes(ByVal cipherText() As Byte, ByVal Key() As Byte, ByVal IV() As Byte) As String
        Using aesAlg As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
            Using srDecrypt As New IO.StreamReader(New System.Security.Cryptography.CryptoStream(New IO.MemoryStream(cipherText), aesAlg.CreateDecryptor(Key, IV), System.Security.Cryptography.CryptoStreamMode.Read))
                Return srDecrypt.ReadToEnd()
            End Using
        End Using
    End Function
End Class
