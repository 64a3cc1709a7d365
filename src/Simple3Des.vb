Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Public NotInheritable Class Simple3Des

    ' define the triple des provider
    Private TripleDes As New TripleDESCryptoServiceProvider

    Public Sub New(ByVal key As String)
        ' initialize the services
        Me.TripleDes.Key = Me.TruncateHash(key, Me.TripleDes.KeySize \ 8)
        Me.TripleDes.IV = Me.TruncateHash("", Me.TripleDes.BlockSize \ 8)
    End Sub

    Private Function TruncateHash(
    ByVal key As String,
    ByVal length As Integer) As Byte()

        Try

            Dim sha1 As New SHA1CryptoServiceProvider

            ' Hash the key 
            Dim keyBytes() As Byte = _
                System.Text.Encoding.Unicode.GetBytes(key)
            Dim hash() As Byte = sha1.ComputeHash(keyBytes)

            ' Truncate or pad the hash 
            ReDim Preserve hash(length - 1)
            Return hash

        Catch ex As Exception
            MsgBox("Encryption Truncate Hash error caused by: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
            Return Nothing
        End Try
    End Function

    Public Function EncryptData(ByVal plaintext As String) As String

        Try
            ' Convert the plaintext string to a byte array. 
            Dim plaintextBytes() As Byte = _
                System.Text.Encoding.Unicode.GetBytes(plaintext)

            ' Create the stream. 
            Dim ms As New System.IO.MemoryStream
            ' Create the encoder to write to the stream. 
            Dim encStream As New CryptoStream(ms, _
                TripleDes.CreateEncryptor(), _
                System.Security.Cryptography.CryptoStreamMode.Write)

            ' Use the crypto stream to write the byte array to the stream.
            encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
            encStream.FlushFinalBlock()

            ' Convert the encrypted stream to a printable string. 
            Return Convert.ToBase64String(ms.ToArray)
        Catch ex As Exception
            MsgBox("Encrypt Data error caused by: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
            Return Nothing
        End Try
    End Function

    Public Function DecryptData(ByVal encryptedtext As String) As String

        Try
            ' Convert the encrypted text string to a byte array. 
            Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)

            ' Create the stream. 
            Dim ms As New System.IO.MemoryStream
            ' Create the decoder to write to the stream. 
            Dim decStream As New CryptoStream(ms, _
                TripleDes.CreateDecryptor(), _
                System.Security.Cryptography.CryptoStreamMode.Write)

            ' Use the crypto stream to write the byte array to the stream.
            decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
            decStream.FlushFinalBlock()

            ' Convert the plaintext stream to a string. 
            Return System.Text.Encoding.Unicode.GetString(ms.ToArray)
        Catch ex As Exception
            MsgBox("DecryptData Data error caused by: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
            Return Nothing
        End Try
    End Function
End Class
