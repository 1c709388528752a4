Imports System
Imports System.IO
Imports System.Text
Imports System.Security
Imports System.Security.Cryptography

Friend Module PrivateKey
    Public strKey24 As String
    Public Function Encrypt(ByVal strPlainText As String) As String
        Dim objDESprovider As New TripleDESCryptoServiceProvider
        Dim objcstEncryptor As CryptoStream
        Dim objpdbKeyGen As PasswordDeriveBytes
        Dim abytIV(0) As Byte
        Dim bytText() As Byte
        Dim abytKey() As Byte
        Dim bytEncrypt() As Byte
        Dim objUE As New UnicodeEncoding()
        Dim objAE As New ASCIIEncoding()
        Dim objmsEncryptionStream As MemoryStream
        bytText = objUE.GetBytes(strPlainText)
        objmsEncryptionStream = New MemoryStream
        objpdbKeyGen = New PasswordDeriveBytes(strKey24, abytIV)
        abytKey = objpdbKeyGen.GetBytes(24)
        objDESprovider.Key = abytKey
        objDESprovider.IV = objpdbKeyGen.GetBytes(8)
        objcstEncryptor = New CryptoStream(objmsEncryptionStream, _
                            objDESprovider.CreateEncryptor(), _
                            CryptoStreamMode.Write)
        objcstEncryptor.Write(bytText, 0, bytText.Length)
        objcstEncryptor.FlushFinalBlock()
        bytEncrypt = objmsEncryptionStream.ToArray()
        Return Convert.ToBase64String(bytEncrypt)

    End Function
    Public Function Decrypt(ByVal strCipherText As String) As String
        ' Cipher text is assumed to be encrypted based on the 
        ' 3DES Concept, Triple DES is a symmetric cryptosystem, which utilized a symmetric key algorithm. 
        ' The 3DES system lies midway between the older Data Encryption Standard (DES), and the newer 
        ' Advanced Encryption Standard. The system is designed, in a general way, to preserve the theoretical 
        ' strength of DES, while at the same time avoiding DES's weaknesses. 
        ' The system is formally defined in FIPS 46-3 of the United States government Federal Information Processing Standard. 
        Dim objDESProvider As New TripleDESCryptoServiceProvider
        Dim objUE As New UnicodeEncoding()
        Dim objAE As New ASCIIEncoding()
        Dim objCst As CryptoStream
        Dim objPdb As PasswordDeriveBytes
        Dim abytKey() As Byte
        Dim abytIV(0) As Byte
        Dim bytEncrypt() As Byte
        Dim objRead As StreamReader
        Dim objMemStream As MemoryStream
        Dim objCipherStream As MemoryStream
        Dim objWrite As StreamWriter
        bytEncrypt = Convert.FromBase64String(strCipherText)
        objMemStream = New MemoryStream
        objCipherStream = New MemoryStream(bytEncrypt)
        objPdb = New PasswordDeriveBytes(strKey24, abytIV)
        abytKey = objPdb.GetBytes(24)
        objDESProvider.Key = abytKey
        objDESProvider.IV = objPdb.GetBytes(8)
        objCst = New CryptoStream(objCipherStream, objDESProvider.CreateDecryptor(), CryptoStreamMode.Read)
        objWrite = New StreamWriter(objMemStream, New UnicodeEncoding(False, False))
        objRead = New StreamReader(objCst, objUE)
        objWrite.Write(objRead.ReadToEnd())
        objWrite.Flush()
        objCst.Clear()
        Call objDESProvider.Clear()
        Return objUE.GetString(objMemStream.ToArray())

    End Function
End Module
