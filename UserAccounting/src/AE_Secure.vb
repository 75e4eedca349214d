Imports System.Security.Cryptography.Rijndael
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Windows.Forms

Module AE_Secure
    ''' <summary>
    '''     Encrypt the given string using AES.  The string can be decrypted using 
    '''     DecryptData().
    ''' </summary>
    ''' <param name="sData">The text to encrypt.</param>
    ''' <param name="sPassword">A password used to generate a key for encryption.</param>
    Public Sub EncryptData(ByVal sData As String, ByVal sPassword As String, ByVal sFile As String)

        ' Make encryption object ready

        Dim aes As New System.Security.Cryptography.RijndaelManaged
        Dim md5 As New MD5CryptoServiceProvider()
        Dim plainText() As Byte
        Dim cipherBytes() As Byte
        Dim savedIV() As Byte

        Dim sHash As Byte() = md5.ComputeHash(Encoding.UTF8.GetBytes(sPassword))
        md5.Clear()

        aes.Key = sHash
        aes.GenerateIV()
        savedIV = aes.IV

        Dim ms As New MemoryStream()
        ms.Write(savedIV, 0, savedIV.Length)
        Dim cs As New System.Security.Cryptography.CryptoStream(ms, aes.CreateEncryptor(), System.Security.Cryptography.CryptoStreamMode.Write)

        plainText = Encoding.UTF8.GetBytes(sData)
        cs.Write(plainText, 0, plainText.Length)
        cs.FlushFinalBlock()
        cipherBytes = ms.ToArray()

        My.Computer.FileSystem.WriteAllBytes(sFile, cipherBytes, False)

        cs.Close()
        aes.Clear()
    End Sub

    ''' <summary>
    '''     Decrypt the given string.  Assumes the string was encrypted using 
    '''     EncryptData(), using an identical sPassword.
    ''' </summary>
    ''' <param name="sPassword">A password used to generate a key for decryption.</param>
    Public Function DecryptData(ByVal sPassword As String, ByVal sFile As String) As String

        Dim aes As New System.Security.Cryptography.RijndaelManaged
        Dim md5 As New MD5CryptoServiceProvider()
        Dim plainText() As Byte
        Dim cipherBytes() As Byte
        Dim cs As CryptoStream

        Dim IVlen As Integer = 16
        Dim retLen As Integer
        Dim savedIV(15) As Byte

        Dim sHash As Byte() = md5.ComputeHash(Encoding.UTF8.GetBytes(sPassword))
        md5.Clear()

        cipherBytes = My.Computer.FileSystem.ReadAllBytes(sFile)

        ' The first bytes of the array contain the IV.
        ' So we read then data and put the rest directly to the CryptoStream

        Dim ms As New MemoryStream(cipherBytes)
        ReDim savedIV(IVlen - 1)
        ms.Read(savedIV, 0, IVlen)
        aes.IV = savedIV
        aes.Key = sHash
        cs = New CryptoStream(ms, aes.CreateDecryptor(), CryptoStreamMode.Read)

        ReDim plainText(CInt(ms.Length - IVlen))
        retLen = cs.Read(plainText, 0, plainText.Length)

        Return Encoding.UTF8.GetString(plainText, 0, retLen)
    End Function

    ' Dataset verschlüsselt schreiben
    Public Sub SetDataSet(ByVal file__1 As String, ByVal ds As DataSet, ByVal key As String)

        Dim sKey As Rijndael = Rijndael.Create()
        sKey.IV = ASCIIEncoding.ASCII.GetBytes("qwert".PadRight(16, "x"c))
        ' Rijndael takes a key of 16, 24 or 32 bytes: pad to the next of these sizes, cut a longer key to 32.
        Dim keySize As Integer = If(key.Length <= 16, 16, If(key.Length <= 24, 24, 32))
        sKey.Key = ASCIIEncoding.ASCII.GetBytes(key.PadRight(keySize, "x"c).Substring(0, keySize))
        sKey.Padding = PaddingMode.Zeros

        System.IO.File.Delete(file__1)
        Using fs As New FileStream(file__1, FileMode.OpenOrCreate)
            Using cs As New CryptoStream(fs, sKey.CreateEncryptor(), CryptoStreamMode.Write)
                ds.WriteXml(cs)
                cs.Flush()
                fs.Flush()
                cs.Close()
                fs.Close()
            End Using
        End Using
    End Sub


    Public Function EncryptFile(ByVal sSource As String, ByVal sTarget As String, ByVal sPassword As String, Optional ByVal BufferSize As Long = 4096) As Boolean

        Dim nCounter As Long
        Dim nBytes As Long

        Dim oSourceFile As New FileStream(sSource, FileMode.Open)
        Dim oTargetFile As New FileStream(sTarget, FileMode.Create)

        Try
            ' Make MD5 Hash
            Dim md5 As New MD5CryptoServiceProvider()
            Dim sHash As Byte() = md5.ComputeHash(Encoding.UTF8.GetBytes(sPassword))

            ' Use Rijndael as Encryption Default is 128Bit
            Dim oRijndael As New RijndaelManaged

            ' Create Encryption and Decryption Objects
            Dim oCryptoStream As New CryptoStream(oTargetFile, oRijndael.CreateEncryptor(sHash, sHash), CryptoStreamMode.Write)

            Dim buffer() As Byte = New Byte(BufferSize) {}

            Dim lSize = oSourceFile.Length
            Do
                If nCounter >= lSize - BufferSize Then
                    ReDim buffer(lSize - nCounter)
                    nBytes = oSourceFile.Read(buffer, 0, lSize - nCounter)
                    oCryptoStream.Write(buffer, 0, nBytes)
                    Exit Do
                End If

                nBytes = oSourceFile.Read(buffer, 0, BufferSize)
                oCryptoStream.Write(buffer, 0, BufferSize)
                nCounter = nCounter + nBytes
            Loop
            ' Close both Files
            oSourceFile.Close()
            oCryptoStream.Close()
            oTargetFile.Close()

        Catch
            ' Close Files an Exit Function
            oSourceFile.Close()
            oTargetFile.Close()

            Return False
        End Try

        Return True

    End Function

    Public Function DecryptFile(ByVal sSource As String, ByVal sTarget As String, ByVal sPassword As String, Optional ByVal BufferSize As Long = 4096) As Boolean

        Dim nCounter As Long
        Dim nBytes As Long

        Dim oSourceFile As New FileStream(sSource, FileMode.Open)
        Dim oTargetFile As New FileStream(sTarget, FileMode.Create)

        Try
            ' Make MD5 Hash
            Dim md5 As New MD5CryptoServiceProvider()
            Dim sHash As Byte() = md5.ComputeHash(Encoding.UTF8.GetBytes(sPassword))

            ' Use Rijndael as Encryption Default is 128Bit
            Dim oRijndael As New RijndaelManaged

            ' Create Encryption and Decryption Objects
            Dim oCryptoStream As New CryptoStream(oSourceFile, oRijndael.CreateDecryptor(sHash, sHash), CryptoStreamMode.Read)

            Dim buffer() As Byte = New Byte(BufferSize) {}

            Dim lSize = oSourceFile.Length
            Do
                If nCounter >= lSize - BufferSize Then
                    ReDim buffer(lSize - nCounter)
                    nBytes = oCryptoStream.Read(buffer, 0, lSize - nCounter)
                    oTargetFile.Write(buffer, 0, nBytes)
                    Exit Do
                End If

                nBytes = oCryptoStream.Read(buffer, 0, BufferSize)
                oTargetFile.Write(buffer, 0, nBytes)
                nCounter = nCounter + nBytes
            Loop

            ' Close both Files
            oTargetFile.Close()
            oCryptoStream.Close()
            oSourceFile.Close()

        Catch
            ' Close Files an Exit Function
            oTargetFile.Close()
            oSourceFile.Close()

            Return False
        End Try

        Return True

    End Function

End Module
