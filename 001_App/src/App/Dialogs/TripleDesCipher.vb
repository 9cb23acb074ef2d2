Imports System.IO
Imports System.Security.Cryptography

Namespace App.Dialogs
Friend NotInheritable Class TripleDesCipher
    Private provider As New System.Security.Cryptography.TripleDESCryptoServiceProvider
    Private encoding As New System.Text.UTF8Encoding
    Private key As Byte()
    Private iv As Byte()

    Public Sub New(ByVal keyBytes As Byte(), ByVal ivBytes As Byte())
        key = keyBytes
        iv = ivBytes
    End Sub

    Public Function Encrypt(ByVal plainText As String) As String
        'return a base64 encrypted string
        Dim input As Byte() = encoding.GetBytes(plainText)
        Dim output As Byte() = Transform(input, provider.CreateEncryptor(key, iv))
        Return System.Convert.ToBase64String(output)
    End Function

    Public Function Decrypt(ByVal encryptedText As String) As String
        'take base64 encoded string and return the unencrypted
        Dim input As Byte() = System.Convert.FromBase64String(encryptedText)
        Dim output As Byte() = Transform(input, provider.CreateDecryptor(key, iv))
        Return encoding.GetString(output)
    End Function

    Private Function Transform(ByVal input As Byte(), ByVal cryptoTransform As System.Security.Cryptography.ICryptoTransform) As Byte()
        'Create memory stream Class
        Dim memory As New MemoryStream
        'Define cryptostream with direction
        Dim crypto As New CryptoStream(memory, cryptoTransform, CryptoStreamMode.Write)
        'write input through the transform
        crypto.Write(input, 0, input.Length)
        crypto.FlushFinalBlock()
        'set position to 0
        memory.Position = 0
        'setup output array with length set
        Dim result(CType(memory.Length - 1, Integer)) As Byte
        'read back from memory stream into output array
        memory.Read(result, 0, result.Length)
        'close memory and cryptostream
        memory.Close()
        crypto.Close()
        'return array with transformed data
        Return result
    End Function

End Class
End Namespace
