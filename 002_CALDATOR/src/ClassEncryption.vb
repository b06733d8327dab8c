Imports System
Imports System.IO
Imports System.Security.Cryptography
Imports System.IO.Path
Imports System.Text

Namespace CALDATOR
Public Class ClassEncryption

    Private TripleDes As TripleDESCryptoServiceProvider

    Public Sub New(ByVal key As String)
        TripleDes = New TripleDESCryptoServiceProvider
        TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
        TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
    End Sub

    ' Truncates the key if needed. 
    Private Function TruncateHash( _
        ByVal key As String, ByVal length As Integer) As Byte()

        Dim sha1 As New SHA1CryptoServiceProvider

        ' Hash the key.  
        Dim keyBytes() As Byte = _
           System.Text.Encoding.Unicode.GetBytes(key)
        Dim hash() As Byte = sha1.ComputeHash(keyBytes)

        ' Truncate or pad the hash.  
        ReDim Preserve hash(length - 1)
        Return hash
    End Function

    Public Function EncryptData( _
        ByVal plaintext As String) As String

        ' Convert the plaintext string to a byte array.  
        Dim plaintextBytes() As Byte = _
            System.Text.Encoding.Unicode.GetBytes("<ENCRYPTION_PREFIX>" & plaintext)

        ' Create the stream. 
        Dim ms As New System.IO.MemoryStream
        ' Create the encoder to write to the stream. 
        Dim encStream As New CryptoStream( _
            ms, TripleDes.CreateEncryptor(), _
            System.Security.Cryptography.CryptoStreamMode.Write)

        ' Use the crypto stream to write the byte array to the stream.
        encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
        encStream.FlushFinalBlock()

        ' Convert the encrypted stream to a printable string. 
        Return Convert.ToBase64String(ms.ToArray)
    End Function

    Public Function DecryptData( _
        ByVal encryptedtext As String) As String

        ' Convert the encrypted text string to a byte array.  
        Dim encryptedBytes() As Byte = _
            Convert.FromBase64String(encryptedtext)

        ' Create the stream. 
        Dim ms As New System.IO.MemoryStream
        ' Create the decoder to write to the stream. 
        Dim decStream As New CryptoStream( _
            ms, TripleDes.CreateDecryptor(), _
            System.Security.Cryptography.CryptoStreamMode.Write)

        ' Use the crypto stream to write the byte array to the stream.
        decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
        decStream.FlushFinalBlock()

        ' Convert the plaintext stream to a string. 
        Dim plaintext As String = System.Text.Encoding.Unicode.GetString(ms.ToArray)
        plaintext = plaintext.Replace("<ENCRYPTION_PREFIX>", "")
        Return plaintext
    End Function
End Class
End Namespace
