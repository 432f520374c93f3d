Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Encrypts and decrypts text with AES, storing each result in a private field that a read-only
''' property exposes, so callers run Encrypt or Decrypt first and then read the property. Both
''' methods derive the key and IV identically from the password and a fixed salt, so decryption
''' works only with the same password and key size.
''' </summary>
Public Class cCrypt
    ''' <summary>
    ''' Represents a class that holds methods to encrypt and decrypt a string via AES encryption
    ''' </summary>
    ''' <remarks></remarks>
    Private EncryptedString_ As String
    Private DecryptedString_ As String
    Public Sub Encrypt(ByVal AESKeySize As Integer, ByVal DecryptedString As String, ByVal Password As String)
        Dim salt As Byte() = System.Text.Encoding.UTF8.GetBytes("SALT_PLACEHOLDER")
        Dim key As New Rfc2898DeriveBytes(Password, salt)
        Dim AES As New RijndaelManaged
        AES.KeySize = AESKeySize
        AES.BlockSize = 128
        ' Key and IV come from successive GetBytes calls on one derivation object, so Decrypt must
        ' keep this order; a 256-bit key takes the first 32 bytes and the IV the next 16.
        AES.Key = key.GetBytes(AES.KeySize \ 8)
        AES.IV = key.GetBytes(AES.BlockSize \ 8)
        Dim stream As New MemoryStream
        Dim CS As New CryptoStream(stream, AES.CreateEncryptor(), CryptoStreamMode.Write)
        Dim byteString As Byte() = System.Text.Encoding.UTF8.GetBytes(DecryptedString)
        CS.Write(byteString, 0, byteString.Length)
        CS.FlushFinalBlock()
        CS.Close()
        ' Base64 lets the ciphertext be held as text; Decrypt decodes it first.
        EncryptedString_ = Convert.ToBase64String(stream.ToArray())
        stream.Close()
        AES.Clear()
    End Sub
    Public Sub Decrypt(ByVal AESKeySize As Integer, ByVal EncryptedString As String, ByVal Password As String)
        Dim salt As Byte() = System.Text.Encoding.UTF8.GetBytes("SALT_PLACEHOLDER")
        Dim key As New Rfc2898DeriveBytes(Password, salt)
        Dim AES As New RijndaelManaged
        AES.KeySize = AESKeySize
        AES.BlockSize = 128
        AES.Key = key.GetBytes(AES.KeySize \ 8)
        AES.IV = key.GetBytes(AES.BlockSize \ 8)
        Dim stream As New MemoryStream
        Dim CS As New CryptoStream(stream, AES.CreateDecryptor(), CryptoStreamMode.Write)
        Try
            Dim byteString As Byte() = Convert.FromBase64String(EncryptedString)
            CS.Write(byteString, 0, byteString.Length)
            CS.FlushFinalBlock()
            CS.Close()
            DecryptedString_ = System.Text.Encoding.UTF8.GetString(stream.ToArray())
            stream.Close()
            AES.Clear()
        Catch ex As Exception
            ' Any failure, such as bad Base64 or wrong padding from a wrong password, stores a
            ' fixed message instead of raising an error.
            DecryptedString_ = "Ungültiges Passwort!"
        End Try
    End Sub
    Public ReadOnly Property EncryptedString() As String
        Get
            Return EncryptedString_
        End Get
    End Property
    Public ReadOnly Property DecryptedString() As String
        Get
            Return DecryptedString_
        End Get
    End Property

End Class
