Imports System.Security.Cryptography
Imports System.Text

Public Class Crypto
    ''' <summary>
    ''' Builds the cipher from the key text: MD5 of its UTF-16 bytes gives a 16-byte 3DES key, and
    ''' the IV is a zeroed array of BlockSize/8 bytes (8 for 3DES), so the same key always yields
    ''' the same cipher setup.
    ''' </summary>
    Public Shared Function CreateTripleDes(ByVal key As String) As TripleDES
        Dim md5Hash As MD5 = New MD5CryptoServiceProvider()
        Dim des = New TripleDESCryptoServiceProvider
        des.Key = md5Hash.ComputeHash(Encoding.Unicode.GetBytes(key))
        des.IV = New Byte(CInt(des.BlockSize / 8 - 1)) {}
        Return des
    End Function
    ''' <summary>
    ''' Returns raw ciphertext bytes, while Decrypt takes Base64 text, so callers must Base64-encode
    ''' this result before passing it back with the same key.
    ''' </summary>
    Public Shared Function Encrypt(ByRef value As String, ByVal key As String) As Byte() 'serve per criptare la stringa richiesta
        Dim des = CreateTripleDes(key)
        Dim encryptor = des.CreateEncryptor()
        Dim bytes = Encoding.Unicode.GetBytes(value)
        Return encryptor.TransformFinalBlock(bytes, 0, bytes.Length)
    End Function
    ''' <summary>
    ''' Expects Base64 text; malformed input makes Convert.FromBase64String throw a FormatException.
    ''' </summary>
    Public Shared Function Decrypt(ByRef value As String, ByVal key As String) As String 'serve per decriptare la stringa richiesta
        Dim crypted_data = Convert.FromBase64String(value)
        Dim des = CreateTripleDes(key)
        Dim decryptor = des.CreateDecryptor()
        Dim bytes = decryptor.TransformFinalBlock(crypted_data, 0, crypted_data.Length)
        Return Encoding.Unicode.GetString(bytes)
    End Function
End Class
