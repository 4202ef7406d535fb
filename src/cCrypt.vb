Imports System.Text
Imports System.IO
Imports System.Security.Cryptography

Public Class cCrypt
    Private EncryptedString_ As String
    Private DecryptedString_ As String
    ''' <summary>
    ''' Verschlüsselt Daten
    ''' </summary>
    ''' <param name="DecryptedString">Daten, die Verschlüsselt werden sollen</param>
    ''' <param name="Password">Passwort, das auch zur Entschlüsselung verwendet wird</param>
    Public Sub Encrypt(ByVal AESKeySize As Integer, ByVal DecryptedString As String, ByVal Password As String)
        'Charactercode of this file must be the same for all computers
        Dim Salt As Byte() = System.Text.Encoding.UTF8.GetBytes("U6of018su5L#TA43EVILERud_@j?(1}äNBwQWLP(A<ÜkÖomm-i")
        'Create a new Cryptography Object 
        Dim SecurityKey As New Rfc2898DeriveBytes(Password, Salt)
        Dim AES As New System.Security.Cryptography.RijndaelManaged()
        'The key size must be in bits ! E.g. 128 bit (1 byte = 8 bit)
        AES.KeySize = AESKeySize
        AES.BlockSize = 128
        AES.Key = SecurityKey.GetBytes(AES.KeySize \ 8)
        AES.IV = SecurityKey.GetBytes(AES.BlockSize \ 8)
        ' Coding to MemoryStream
        Dim ms As New MemoryStream()
        Dim cs As New CryptoStream(ms, AES.CreateEncryptor(), CryptoStreamMode.Write)
        Dim EncryptedByte() As Byte = Encoding.UTF8.GetBytes(DecryptedString)
        cs.Write(EncryptedByte, 0, EncryptedByte.Length)
        cs.FlushFinalBlock()
        cs.Close()
        EncryptedString_ = Convert.ToBase64String(ms.ToArray())
        ms.Close()
        AES.Clear()
    End Sub

    ''' <summary>
    ''' Entschlüsselt Daten
    ''' </summary>
    ''' <param name="EncryptedString">Zu Entschlüsselnde Daten</param>
    ''' <param name="Password">Passwort, das auch zur Verschlüsselung verwendet wird</param>
    Public Sub Decrypt(ByVal AESKeySize As Integer, ByVal EncryptedString As String, ByVal Password As String)
        'Charactercode of this file must be the same for all computers
        Dim Salt As Byte() = System.Text.Encoding.UTF8.GetBytes("U6of018su5L#TA43EVILERud_@j?(1}äNBwQWLP(A<ÜkÖomm-i")
        'Create a new Cryptography Object 
        Dim SecurityKey As New Rfc2898DeriveBytes(Password, Salt)
        Dim AES As New System.Security.Cryptography.RijndaelManaged()
        'The key size must be in bits ! E.g. 128 bit (1 byte = 8 bit)
        AES.KeySize = AESKeySize
        AES.BlockSize = 128
        AES.Key = SecurityKey.GetBytes(AES.KeySize \ 8)
        AES.IV = SecurityKey.GetBytes(AES.BlockSize \ 8)
        ' Decoding into MemoryStream (TRY-CATCH Block prevents you from exception, if the password is wrong or empty and ignore the incoming error text)
        Dim ms As New MemoryStream()
        Dim cs As New CryptoStream(ms, AES.CreateDecryptor(), CryptoStreamMode.Write)
        Try
            Dim EncryptedByte() As Byte = Convert.FromBase64String(EncryptedString)
            cs.Write(EncryptedByte, 0, EncryptedByte.Length)
            cs.FlushFinalBlock()
            cs.Close()
            DecryptedString_ = System.Text.Encoding.UTF8.GetString(ms.ToArray())
            ms.Close()
            AES.Clear()
        Catch ex As Exception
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
