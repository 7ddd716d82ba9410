Class ManageEncryption
    Private key() As Byte = {}
    ''Creating the Initialization Vector ( IV )
    ''If We ARe going to make the key manually We would
    '' have to make up the Vector, but since we are
    '' using a string value for the Key, we just decide on how 
    '' many bits We want for the Vector. In this case we are going to use 8 bytes or 64 bits
    Private IV() As Byte = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}

    'This sub routine is used to decrypt textual data that is retrieved from a database

    Public Function DeCryptData(ByVal stringToDecrypt As String, ByVal sEncryptionKey As String) As String

        Dim DESalg As System.Security.Cryptography.DESCryptoServiceProvider
        Dim memStream As System.IO.MemoryStream
        Dim DeCryptStream As System.Security.Cryptography.CryptoStream
        Dim byteInput(stringToDecrypt.Length) As Byte
        Dim sOutput As String

        Try

            key = System.Text.Encoding.UTF8.GetBytes(Microsoft.VisualBasic.Left(sEncryptionKey, 8))

            DESalg = New System.Security.Cryptography.DESCryptoServiceProvider()

            byteInput = Convert.FromBase64String(stringToDecrypt)
            memStream = New System.IO.MemoryStream()
            DeCryptStream = New System.Security.Cryptography.CryptoStream(memStream, DESalg.CreateDecryptor(key, IV), System.Security.Cryptography.CryptoStreamMode.Write)
            DeCryptStream.Write(byteInput, 0, byteInput.Length)
            DeCryptStream.FlushFinalBlock()
            Dim encoding As System.Text.Encoding = System.Text.Encoding.UTF8
            sOutput = encoding.GetString(memStream.ToArray())

        Catch ex As System.Exception
            Throw

        End Try


        DeCryptData = sOutput

    End Function


    'This function is used to encrypt textual data before being inserted into a database
    Public Function EncryptData(ByVal stringToEncrypt As String, ByVal SEncryptionKey As String) As String

        Dim DESalg As System.Security.Cryptography.DESCryptoServiceProvider
        Dim memStream As System.IO.MemoryStream
        Dim EnCryptStream As System.Security.Cryptography.CryptoStream
        Dim byteInput() As Byte
        Dim sOutput As String
        Try

            key = System.Text.Encoding.UTF8.GetBytes(Microsoft.VisualBasic.Left(SEncryptionKey, 8))

            DESalg = New System.Security.Cryptography.DESCryptoServiceProvider()
            byteInput = System.Text.Encoding.UTF8.GetBytes(stringToEncrypt)

            memStream = New System.IO.MemoryStream()
            EnCryptStream = New System.Security.Cryptography.CryptoStream(memStream, DESalg.CreateEncryptor(key, IV), System.Security.Cryptography.CryptoStreamMode.Write)
            EnCryptStream.Write(byteInput, 0, byteInput.Length)
            EnCryptStream.FlushFinalBlock()
            sOutput = Convert.ToBase64String(memStream.ToArray())

        Catch ex As System.Exception
            Throw

        End Try

        EncryptData = sOutput

    End Function

End Class
