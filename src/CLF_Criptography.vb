Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Public Class CLF_Criptography

  Private TripleDes As New TripleDESCryptoServiceProvider

  Private Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()
    Dim sha1 As New SHA1CryptoServiceProvider

    ' Hash the key.
    Dim keyBytes() As Byte = Encoding.Unicode.GetBytes(key)
    Dim hash() As Byte = sha1.ComputeHash(keyBytes)

    ' Truncate or pad the hash.
    ReDim Preserve hash(length - 1)
    Return hash
  End Function
  Structure CLD_decrypt_data
    Dim CadenaDecrypt As String
    Dim IsOk As Boolean
  End Structure
  Sub New(ByVal key As String)
    ' Initialize the crypto provider.
    TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
    TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
  End Sub
  Public Function EncryptData(ByVal plaintext As String) As String
    ' Convert the plaintext string to a byte array.
    Dim plaintextBytes() As Byte = Encoding.Unicode.GetBytes(plaintext)

    ' Create the stream.
    Dim ms As New System.IO.MemoryStream
    Dim encStream As New CryptoStream(ms, TripleDes.CreateEncryptor(), CryptoStreamMode.Write)
    ' Write the plaintext to the stream.
    encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
    encStream.FlushFinalBlock()

    ' Convert the encrypted stream to a printable string.
    Return Convert.ToBase64String(ms.ToArray)
  End Function
  Public Function DecryptData(ByVal encryptedtext As String) As CLD_decrypt_data
    Dim DecryptDat As CLD_decrypt_data
    Try
      ' Convert the encrypted text string to a byte array.
      Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)

      ' Create the stream.
      Dim ms As New System.IO.MemoryStream
      Dim decStream As New CryptoStream(ms, TripleDes.CreateDecryptor(), CryptoStreamMode.Write)

      ' Write the encrypted text to the stream.
      decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
      decStream.FlushFinalBlock()

      ' Convert the plaintext stream to a string.
      DecryptDat.CadenaDecrypt = Encoding.Unicode.GetString(ms.ToArray)
      DecryptDat.IsOk = True
      Return DecryptDat
    Catch
      DecryptDat.CadenaDecrypt = ""
      DecryptDat.IsOk = False
      Return DecryptDat
    End Try
  End Function
End Class
