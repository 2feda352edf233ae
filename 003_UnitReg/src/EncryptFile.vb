' Encrypts and decrypts data with Rijndael, deriving the key and IV from a password through
' Rfc2898DeriveBytes. The two private file methods stream a whole file in 4096-byte chunks and use
' a fixed salt, so a file is read back only by DecryptFile with the same password. The two shared
' byte-array methods work in memory in CBC mode with a salt the caller supplies, and EncryptBytes
' and DecryptBytes must receive the same pass phrase and salt for the data to round-trip.
Imports System.IO
Imports System.Security.Cryptography

Public Class EncryptFile

    Private Sub EncryptFile(ByVal inputFileName As String, ByVal outputFileName As String, ByVal password As String)
        Dim fsInput As New FileStream(inputFileName, FileMode.Open, FileAccess.Read)
        Dim fsEncrypted As New FileStream(outputFileName, FileMode.Create, FileAccess.Write)

        Dim RMCrypto As New RijndaelManaged()

        Dim pdb As New Rfc2898DeriveBytes(password, System.Text.Encoding.ASCII.GetBytes("Salt text"))

        ' With Rijndael's default 256-bit key and 128-bit block, this takes 32 key bytes and then
        ' the next 16 bytes for the IV. The decryptor must draw them in the same order.
        RMCrypto.Key = pdb.GetBytes(CInt(RMCrypto.KeySize / 8))

        RMCrypto.IV = pdb.GetBytes(CInt(RMCrypto.BlockSize / 8))

        Dim buffer(4095) As Byte

        Dim cryptoStream As New CryptoStream(fsEncrypted, RMCrypto.CreateEncryptor(), CryptoStreamMode.Write)

        Dim bytesRead As Integer = fsInput.Read(buffer, 0, buffer.Length)
        While bytesRead <> 0
            cryptoStream.Write(buffer, 0, bytesRead)
            bytesRead = fsInput.Read(buffer, 0, buffer.Length)
        End While

        cryptoStream.Flush()
        ' Closing the CryptoStream writes the final padded block, so it must happen before the
        ' output file is closed. Flush alone does not write that block.
        cryptoStream.Close()
        fsInput.Close()
        fsEncrypted.Close()
    End Sub

    Private Sub DecryptFile(ByVal inputFileName As String, ByVal outputFileName As String, ByVal password As String)

        Dim fsInput As New FileStream(inputFileName, FileMode.Open, FileAccess.Read)
        Dim fsDecrypted As New FileStream(outputFileName, FileMode.Create, FileAccess.Write)
        ' The Finally closes both files even when decryption throws. The output file has already
        ' been created by then, so it may be left partly written.
        Try
        Dim RMCrypto As New RijndaelManaged()

        Dim pdb As New Rfc2898DeriveBytes(password, System.Text.Encoding.ASCII.GetBytes("Salt text"))

        RMCrypto.Key = pdb.GetBytes(CInt(RMCrypto.KeySize / 8))

        RMCrypto.IV = pdb.GetBytes(CInt(RMCrypto.BlockSize / 8))

        Dim buffer(4095) As Byte

        Dim cryptoStream As New CryptoStream(fsInput, RMCrypto.CreateDecryptor(), CryptoStreamMode.Read)

        Dim bytesRead As Integer = cryptoStream.Read(buffer, 0, buffer.Length)
        While bytesRead <> 0
            fsDecrypted.Write(buffer, 0, bytesRead)
            bytesRead = cryptoStream.Read(buffer, 0, buffer.Length)
        End While

        cryptoStream.Flush()
        cryptoStream.Close()
        Finally
            fsInput.Close()
            fsDecrypted.Close()
        End Try
    End Sub

    ' Encrypt a byte array into a byte array using a password and a salt
    Public Shared Function EncryptBytes(ByVal encryptedBytes() As Byte, ByVal passPhrase As String, ByVal saltValue As String) As Byte()

        Dim KeyBytes As Byte()  ' Get the bytes of the string
        Dim bytesEncrypted() As Byte
        ' Get a Rijndael derived key with a pass phrase and salt
        Dim rj As New RijndaelManaged
        rj.Mode = CipherMode.CBC

        KeyBytes = System.Text.Encoding.ASCII.GetBytes(saltValue)
        ' Rfc2898DeriveBytes throws an ArgumentException for a salt shorter than 8 bytes.
        Dim key As New Rfc2898DeriveBytes(passPhrase, System.Text.Encoding.ASCII.GetBytes(saltValue))

        ' The key and IV come from one derivation stream: 32 bytes, then the following 16.
        ' DecryptBytes draws them the same way.
        Dim rjEncr As ICryptoTransform = rj.CreateEncryptor(key.GetBytes(32), key.GetBytes(16))
        Dim msEncr As New MemoryStream
        Dim csEncr As New CryptoStream(msEncr, rjEncr, CryptoStreamMode.Write)

        csEncr.Write(encryptedBytes, 0, encryptedBytes.Length)
        ' FlushFinalBlock appends PKCS7 padding, so the output is rounded up to whole 16-byte
        ' blocks; for example, 20 input bytes give 32.
        csEncr.FlushFinalBlock()
        bytesEncrypted = msEncr.ToArray
        msEncr.Close()
        csEncr.Close()

        Return bytesEncrypted       ' Return the encrypted bytes

    End Function

    ' Decrypt a byte array into a byte array using a password and a salt
    Public Shared Function DecryptBytes(ByVal inputBytes() As Byte, ByVal passPhrase As String, ByVal saltValue As String) As Byte()
        Dim KeyBytes As Byte()  ' Get the bytes of the string
        Dim rj As New RijndaelManaged
        rj.Mode = CipherMode.CBC
        '# Salt must be at least 8 characters long in both implementations
        KeyBytes = System.Text.Encoding.ASCII.GetBytes(saltValue)
        Dim key As New Rfc2898DeriveBytes(passPhrase, System.Text.Encoding.ASCII.GetBytes(saltValue))

        Dim rjDecr As ICryptoTransform = rj.CreateDecryptor(key.GetBytes(32), key.GetBytes(16))
        Dim msDecr As New MemoryStream(inputBytes)
        Dim csDecr As New CryptoStream(msDecr, rjDecr, CryptoStreamMode.Read)
        ' Padded plaintext is never longer than the ciphertext, so the ciphertext length bounds
        ' the buffer.
        Dim bytesDecrypted(inputBytes.Length - 1) As Byte

        Dim totalRead As Integer = 0
        Dim n As Integer = csDecr.Read(bytesDecrypted, 0, bytesDecrypted.Length)
        ' Read may return fewer bytes than asked for, so reading continues until it returns 0.
        While n <> 0
            totalRead += n
            n = csDecr.Read(bytesDecrypted, totalRead, bytesDecrypted.Length - totalRead)
        End While
        ' Trims the buffer to the bytes actually produced. For example, a 32-byte ciphertext of 20
        ' plaintext bytes comes back as 20 bytes.
        ReDim Preserve bytesDecrypted(totalRead - 1)
        msDecr.Close()
        csDecr.Close()
        Return bytesDecrypted
    End Function
End Class
