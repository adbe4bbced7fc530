Imports System.IO
Imports System.Security.Cryptography

''' <summary>
''' Encrypts and decrypts the license text that activacion saves to and reads from its data file, as
''' one Base64 line. CicloEncriptarAES and CicloDesencriptarAES run Rijndael in CBC mode with a key
''' that PasswordDeriveBytes derives from the shared PASSWORD field, salted with the hex TripleDES
''' encryption of that same PASSWORD. The TripleDES helpers use an MD5 hash of the secret as the
''' key, ECB mode and hex text. Every wrapper reads PASSWORD, which the AES wrapper itself produces
''' when the class is first initialized. Both AES directions must pass identical parameters or
''' decryption yields "".
''' </summary>
Public Class activacion_seguridad

    'LLAVES DE CIFRAGE
    Public Shared ReadOnly PASSWORD As String = CicloEncriptarAES("Galvaria Images Optimizer") ' clave de cifrado del código
    '=========================================================================================================================================
    '=========================================================================================================================================
    '=========================================================================================================================================
    Private Shared Function EncriptarAES(ByVal plainText As String, _
                                    ByVal passPhrase As String, _
                                    ByVal saltValue As String, _
                                    ByVal hashAlgorithm As String, _
                                    ByVal passwordIterations As Integer, _
                                    ByVal initVector As String, _
                                    ByVal keySize As Integer) As String
        ' Encoding.ASCII turns each character into one byte and any non-ASCII character into '?',
        ' so the IV string's length sets the IV length, which must equal Rijndael's default
        ' 16-byte block.
        Dim initVectorBytes As Byte()
        initVectorBytes = Text.Encoding.ASCII.GetBytes(initVector)
        Dim saltValueBytes As Byte()
        saltValueBytes = Text.Encoding.ASCII.GetBytes(saltValue)
        Dim plainTextBytes As Byte()
        plainTextBytes = Text.Encoding.UTF8.GetBytes(plainText)
        Dim password As New PasswordDeriveBytes(passPhrase, _
                                                    saltValueBytes, _
                                                    hashAlgorithm, _
                                                    passwordIterations)
        Dim keyBytes As Byte()
        ' keySize / 8 is floating division, implicitly converted back to an integer: 256 / 8 = 32
        ' bytes, a 256-bit key.
        keyBytes = password.GetBytes(keySize / 8)
        Dim symmetricKey As New RijndaelManaged()
        ' RijndaelManaged keeps its default 128-bit block and PKCS7 padding, so ciphertext length
        ' is the plaintext rounded up to the next multiple of 16. For example, 20 UTF-8 bytes
        ' become 32.
        symmetricKey.Mode = CipherMode.CBC
        Dim encryptor As ICryptoTransform
        encryptor = symmetricKey.CreateEncryptor(keyBytes, _
                                                             initVectorBytes)
        Dim memoryStream As MemoryStream
        memoryStream = New MemoryStream()
        Dim cryptoStream As CryptoStream
        cryptoStream = New CryptoStream(memoryStream, _
                                        encryptor, _
                                        CryptoStreamMode.Write)
        cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)
        ' FlushFinalBlock writes the padded last block; without it memoryStream would lack the
        ' final block and decryption would fail its padding check.
        cryptoStream.FlushFinalBlock()
        Dim cipherTextBytes As Byte()
        cipherTextBytes = memoryStream.ToArray()
        Dim cipherText As String
        memoryStream.Close()
        cryptoStream.Close()
        ' Base64 keeps the ciphertext on one text line, which saveDatosLocal writes and
        ' getDatosLocal reads back with ReadLine.
        cipherText = Convert.ToBase64String(cipherTextBytes)
        Return cipherText
    End Function
    '=========================================================================================================================================
    '=========================================================================================================================================
    '=========================================================================================================================================
    Private Shared Function DesencriptarAES(ByVal cipherText As String, _
                                     ByVal passPhrase As String, _
                                     ByVal saltValue As String, _
                                     ByVal hashAlgorithm As String, _
                                     ByVal passwordIterations As Integer, _
                                     ByVal initVector As String, _
                                     ByVal keySize As Integer) As String
        ' Any failure, such as bad Base64, a wrong key or bad padding, returns "". getDatosLocal
        ' then splits "" into a single element, which is not 2, so it reports no stored data.
        Try
            Dim initVectorBytes As Byte()
            initVectorBytes = Text.Encoding.ASCII.GetBytes(initVector)
            Dim saltValueBytes As Byte()
            saltValueBytes = Text.Encoding.ASCII.GetBytes(saltValue)
            Dim cipherTextBytes As Byte()
            ' The input must be exactly the Base64 string EncriptarAES produced.
            cipherTextBytes = Convert.FromBase64String(cipherText)
            Dim password As New PasswordDeriveBytes(passPhrase, _
                                                        saltValueBytes, _
                                                        hashAlgorithm, _
                                                        passwordIterations)
            Dim keyBytes As Byte()
            ' The salt, hash, iterations and key size must match the encrypting call, or a
            ' different key is derived and the padding check throws.
            keyBytes = password.GetBytes(keySize / 8)
            Dim symmetricKey As New RijndaelManaged()
            symmetricKey.Mode = CipherMode.CBC
            Dim decryptor As ICryptoTransform
            decryptor = symmetricKey.CreateDecryptor(keyBytes, _
                                                                     initVectorBytes)
            Dim memoryStream As MemoryStream
            memoryStream = New MemoryStream(cipherTextBytes)
            Dim cryptoStream As CryptoStream
            cryptoStream = New CryptoStream(memoryStream, _
                                            decryptor, _
                                            CryptoStreamMode.Read)
            Dim plainTextBytes As Byte()
            ' ReDim with an upper bound of the ciphertext length gives one byte more than the
            ' ciphertext. Decrypted text with padding removed is never longer than that.
            ReDim plainTextBytes(cipherTextBytes.Length)
            Dim decryptedByteCount As Integer
            decryptedByteCount = cryptoStream.Read(plainTextBytes, _
                                             0, _
                                             plainTextBytes.Length)
            memoryStream.Close()
            cryptoStream.Close()
            Dim plainText As String
            ' Only the first decryptedByteCount bytes are decoded, which drops the unused tail of
            ' the buffer.
            plainText = Text.Encoding.UTF8.GetString(plainTextBytes, _
                                                 0, _
                                                 decryptedByteCount)
            Return plainText
        Catch
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' SHA1, 3 iterations, the fixed IV and a 256-bit key are used. The salt depends only on
    ''' PASSWORD, so every call derives the same key. An exception gives "".
    ''' </summary>
    Public Shared Function CicloEncriptarAES(ByVal txt As String) As String
        Try
            'encriptamos la password utilizando DES, y lo que nos interesa solo será la cadena, y no el key del password
            Return EncriptarAES(txt, PASSWORD, CicloEncriptarDES(PASSWORD), "SHA1", 3, "·1B2c3D$e5F6g7H/", 256)
        Catch
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' It uses exactly the same fixed parameters as CicloEncriptarAES, so it can read what that
    ''' method wrote.
    ''' </summary>
    Public Shared Function CicloDesencriptarAES(ByVal txt As String) As String
        Try
            Return DesencriptarAES(txt, PASSWORD, CicloEncriptarDES(PASSWORD), "SHA1", 3, "·1B2c3D$e5F6g7H/", 256)
        Catch
            Return ""
        End Try
    End Function
    '=========================================================================================================================================
    '=========================================================================================================================================
    '=========================================================================================================================================
    Private Shared Function EncriptarDES(ByVal InputString As String, ByVal SecretKey As String, Optional ByVal CyphMode As CipherMode = CipherMode.ECB) As String
        Try
            Dim DES As New TripleDESCryptoServiceProvider
            Dim DES_MD5 As MD5CryptoServiceProvider
            Dim bOutput As Byte()
            Dim bInput As Byte()

            bInput = System.Text.Encoding.UTF8.GetBytes(InputString)

            DES_MD5 = New System.Security.Cryptography.MD5CryptoServiceProvider()
            ' MD5 yields 16 bytes, which TripleDES accepts as a two-key key. In ECB mode no IV
            ' enters the result, so the same input and secret always give the same output.
            DES.Key = DES_MD5.ComputeHash(System.Text.Encoding.ASCII.GetBytes(SecretKey))

            DES.Mode = CyphMode
            Dim memStream As New System.IO.MemoryStream()
            Dim crStream As New CryptoStream(memStream, DES.CreateEncryptor(), CryptoStreamMode.Write)
            crStream.Write(bInput, 0, bInput.Length)
            ' FlushFinalBlock adds padding to a whole 8-byte TripleDES block before the bytes are
            ' read out.
            crStream.FlushFinalBlock()

            Dim ms As New System.Text.StringBuilder
            Dim Letra As Integer
            bOutput = memStream.ToArray
            memStream.Close()
            ' Each byte becomes two uppercase hex digits, so 10 becomes "0A". One 8-byte block
            ' gives 16 characters.
            For Letra = 0 To UBound(bOutput)
                ms.AppendFormat("{0:X2}", bOutput(Letra))
            Next Letra

            Return ms.ToString

        Catch exc As CryptographicException
            Return ""
        End Try
    End Function
    '=========================================================================================================================================
    '=========================================================================================================================================
    '=========================================================================================================================================
    Private Shared Function DesencriptarDES(ByVal InputString As String, ByVal SecretKey As String, Optional ByVal CyphMode As CipherMode = CipherMode.ECB) As String

        ' Empty input returns "" before any hex parsing or key setup.
        If InputString = String.Empty Then
            Return ""
        End If

        ' Create new instance of TripleDESCrypoServiceProvider
        Dim DES As New System.Security.Cryptography.TripleDESCryptoServiceProvider

        ' Declare variables for Decryption
        Dim DES_MD5 As System.Security.Cryptography.MD5CryptoServiceProvider
        ' The array holds half as many bytes as there are hex characters: 16 characters give
        ' bounds 0 to 7, which is 8 bytes. It expects the even-length hex that EncriptarDES
        ' produces.
        Dim bOutput(CInt((InputString.Length / 2) - 1)) As Byte
        Dim bi As Integer
        Dim bb As Integer

        ' Use the 16 byte MD5 hash of the secret key as the key
        DES_MD5 = New System.Security.Cryptography.MD5CryptoServiceProvider()
        DES.Key = DES_MD5.ComputeHash(System.Text.Encoding.ASCII.GetBytes(SecretKey))

        ' Set the Cypher Mode
        DES.Mode = CyphMode

        ' Convert Input to Byte Array
        For bi = 0 To bOutput.Length - 1
            ' Substring(bi * 2, 2) takes the bi-th pair of hex digits, so "0A" parses to 10.
            bb = Convert.ToInt32(InputString.Substring(bi * 2, 2), 16)
            Dim bv As New System.ComponentModel.ByteConverter
            bOutput(bi) = 0
            ' ByteConverter turns the parsed Integer (0 to 255) into the Byte stored in the
            ' buffer.
            bOutput(bi) = bv.ConvertTo(bb, GetType(Byte))
        Next

        ' Create New Memory Stream (output buffer)
        Dim memStream As New System.IO.MemoryStream()

        ' Initialize CryptoStream configured as a Write operation.
        Dim crStream As New System.Security.Cryptography.CryptoStream(memStream, DES.CreateDecryptor(), System.Security.Cryptography.CryptoStreamMode.Write)

        ' Load crStream with data to be decrypted.
        crStream.Write(bOutput, 0, bOutput.Length)

        ' Write Final Block.
        crStream.FlushFinalBlock()

        ' Create a StringBuilder Object and a char indexer.
        Dim ms As New System.Text.StringBuilder
        Dim Letra As Integer
        ' bOutput is reused to hold the decrypted bytes, with padding already removed by
        ' FlushFinalBlock.
        bOutput = memStream.ToArray
        memStream.Close()

        ' Loop through the memStream buffer writing each char to the StringBuilder Object.
        For Letra = 0 To UBound(bOutput)
            ' Chr builds the string one character per byte. For ASCII text this gives back what
            ' EncriptarDES encoded as UTF-8.
            ms.Append(Chr(bOutput(Letra)))
        Next Letra

        ' Return the Decrypted String.
        Return ms.ToString


    End Function
    '=========================================================================================================================================
    '=========================================================================================================================================
    '=========================================================================================================================================
    Public Shared Function CicloEncriptarDES(ByVal str As String)
        ' No return type is declared, so the result is an Object holding EncriptarDES's hex
        ' String. The AES wrappers use it as their salt.
        Return EncriptarDES(str, PASSWORD, CipherMode.ECB)
    End Function
    Public Shared Function CicloDesencriptarDES(ByVal str As String)
        ' It reverses CicloEncriptarDES with the same PASSWORD key and ECB mode.
        Return DesencriptarDES(str, PASSWORD, CipherMode.ECB)
    End Function

End Class
