Namespace App.Accounts
    ''' <summary>
    ''' Encrypts strings with Triple DES into Base64 text and decrypts that text back, using the key
    ''' and IV passed to the constructor; both directions must use the same pair to round-trip.
    ''' </summary>
    Friend NotInheritable Class StringCipher
        Private ddp As New System.Security.Cryptography.TripleDESCryptoServiceProvider
        Private ddq As New System.Text.UTF8Encoding
        Private ddr() As Byte
        Private dds() As Byte

        ''' <summary>
        ''' The arrays are held by reference, so changing them after construction changes later
        ''' encryptions and decryptions.
        ''' </summary>
        Public Sub New(ByVal key() As Byte, ByVal iv() As Byte)
            ddr = key
            dds = iv
        End Sub

        Public Function Encrypt(ByVal plainText As String) As String
            Dim inputBytes() As Byte = ddq.GetBytes(plainText)
            Dim outputBytes() As Byte = Me.Transform(inputBytes, ddp.CreateEncryptor(ddr, dds))
            Return System.Convert.ToBase64String(outputBytes)
        End Function

        Public Function Decrypt(ByVal cipherText As String) As String
            ' recieves Base64 encrypted string
            Dim inputBytes() As Byte = System.Convert.FromBase64String(cipherText)
            Dim outputBytes() As Byte = Me.Transform(inputBytes, ddp.CreateDecryptor(ddr, dds))
            Return ddq.GetString(outputBytes)
        End Function

        Private Function Transform(ByVal input() As Byte, ByVal transformer As System.Security.Cryptography.ICryptoTransform) As Byte()
            Dim memStream As New System.IO.MemoryStream()
            Dim cryptStream As New System.Security.Cryptography.CryptoStream(memStream, _
                transformer, System.Security.Cryptography.CryptoStreamMode.Write)
            cryptStream.Write(input, 0, input.Length)
            ' Writes the last block with its padding; without this call the final bytes would
            ' never reach the memory stream.
            cryptStream.FlushFinalBlock()
            memStream.Position = 0
            ' A VB array bound is the top index, so Length - 1 gives exactly Length bytes, e.g.
            ' five plaintext bytes pad to one eight-byte block, giving result(7).
            Dim result(CInt(memStream.Length - 1)) As Byte
            memStream.Read(result, 0, result.Length)
            memStream.Close()
            cryptStream.Close()
            Return result
        End Function
    End Class
End Namespace
'End of class to encrypt and decrypt any string
