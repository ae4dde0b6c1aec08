Imports System
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

''' <summary>
''' Encrypts strings into Base64 text and decrypts them back, using Rijndael in CBC mode. Both
''' functions rebuild the same key from the module's passphrase, salt, hash name and iteration count
''' through PasswordDeriveBytes, and both use the same fixed initialization vector. The key and IV
''' come only from these fields, so calls share no state and can run in any order. Changing any
''' field means Decrypt can no longer read text that Encrypt produced earlier.
''' </summary>
Module Cripto_Module
    Private passPhrase As String = "PASSPHRASE_PLACEHOLDER"        ' can be any string
    Private saltValue As String = "SALT_PLACEHOLDER"        ' can be any string
    Private hashAlgorithm As String = "SHA1"             ' can be "MD5"
    Private passwordIterations As Integer = 2                  ' can be any number
    Private initVector As String = "@12BCD34E5F6G78H"    ' must be 16 bytes
    ''' <summary>
    ''' Key length in bits, which the functions divide by 8 to get the number of key bytes
    ''' requested.
    ''' </summary>
    Private keySize As Integer = 256                ' can be 192 or 128

    Public Function Encrypt(ByVal plainText As String) As String
        Dim initVectorBytes As Byte()
        initVectorBytes = System.Text.Encoding.ASCII.GetBytes(initVector)

        Dim plainTextBytes As Byte()
        plainTextBytes = System.Text.Encoding.UTF8.GetBytes(plainText)

        Dim saltValueBytes As Byte()
        saltValueBytes = System.Text.Encoding.ASCII.GetBytes(saltValue)

        Dim password As PasswordDeriveBytes
        password = New PasswordDeriveBytes(passPhrase, saltValueBytes, hashAlgorithm, passwordIterations)
        Dim keyBytes As Byte()
        ' VB's / gives a Double, so 256 / 8 becomes 32.0 and is narrowed to the Integer 32 for
        ' GetBytes. 192 gives 24 bytes and 128 gives 16.
        keyBytes = password.GetBytes(keySize / 8)

        Dim rijndaelManaged As New RijndaelManaged
        rijndaelManaged.Mode = CipherMode.CBC
        Dim encryptor As ICryptoTransform
        encryptor = rijndaelManaged.CreateEncryptor(keyBytes, initVectorBytes)

        Dim memoryStream As MemoryStream
        memoryStream = New MemoryStream()

        Dim cryptoStream As CryptoStream
        cryptoStream = New CryptoStream(memoryStream, encryptor, CryptoStreamMode.Write)
        cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)
        ' FlushFinalBlock writes the padded last block, and without it ToArray would miss that
        ' block. With the default padding, 5 UTF-8 bytes become 16 cipher bytes, which is 24
        ' Base64 characters.
        cryptoStream.FlushFinalBlock()

        Dim cipherTextBytes As Byte()
        cipherTextBytes = memoryStream.ToArray()

        memoryStream.Close()
        cryptoStream.Close()

        Dim cipherText As String
        cipherText = Convert.ToBase64String(cipherTextBytes)

        Encrypt = cipherText
    End Function

    Public Function Decrypt(ByVal cipherText As String) As String
        Dim initVectorBytes As Byte()
        initVectorBytes = System.Text.Encoding.ASCII.GetBytes(initVector)

        Dim saltValueBytes As Byte()
        saltValueBytes = System.Text.Encoding.ASCII.GetBytes(saltValue)

        Dim cipherTextBytes As Byte()
        ' Input that is not valid Base64 throws a FormatException here, before any decryption
        ' starts.
        cipherTextBytes = System.Convert.FromBase64String(cipherText)

        Dim password As PasswordDeriveBytes
        password = New PasswordDeriveBytes(passPhrase, saltValueBytes, hashAlgorithm, passwordIterations)

        Dim keyBytes As Byte()
        keyBytes = password.GetBytes(keySize / 8)

        Dim rijndaelManaged As RijndaelManaged
        rijndaelManaged = New RijndaelManaged()
        rijndaelManaged.Mode = CipherMode.CBC

        Dim decryptor As ICryptoTransform
        decryptor = rijndaelManaged.CreateDecryptor(keyBytes, initVectorBytes)

        Dim memoryStream As MemoryStream
        memoryStream = New MemoryStream(cipherTextBytes)

        Dim cryptoStream As CryptoStream
        cryptoStream = New CryptoStream(memoryStream, decryptor, CryptoStreamMode.Read)

        Dim plainTextBytes As Byte()
        ' ReDim takes an upper bound, so this allocates Length + 1 bytes. Padded plaintext is
        ' never longer than its ciphertext, so the buffer holds it.
        ReDim plainTextBytes(cipherTextBytes.Length)

        Dim decryptedByteCount As Integer
        decryptedByteCount = cryptoStream.Read(plainTextBytes, 0, plainTextBytes.Length)

        memoryStream.Close()
        cryptoStream.Close()

        Dim plainText As String
        ' Only the first decryptedByteCount bytes are decoded, which drops the unused end of the
        ' buffer.
        plainText = System.Text.Encoding.UTF8.GetString(plainTextBytes, 0, decryptedByteCount)

        Decrypt = plainText
    End Function
End Module
