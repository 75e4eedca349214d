Namespace weldetra
Public Class ClassLicense20

#Region "Public Vars"
    ''' <summary>
    ''' Lic_Value and Lic_PC hold the first two lines of the decrypted license file. ReadLicense
    ''' fills them and CheckLicenseFile tests them, so they stay empty until ReadLicense has
    ''' succeeded.
    ''' </summary>
    Public Lic_Value As String
    Public Lic_PC As String
    ''' <summary>
    ''' Key passed to AE_Secure both when WriteLicense encrypts and when ReadLicense decrypts. Both
    ''' must use the same value, or license files already written can no longer be read.
    ''' </summary>
    Private UserSuperKey As String = "ajfdkauruf738dfahT4kdJDdkrk765T6W jdjw tkKSKD MISKN75JSJ56 JSJSM"
#End Region

#Region "Functions"

    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure: the file exists, it decrypts
    ''' and reads, the serial has the right format, and the stored machine name equals the current
    ''' one recorded by WriteLicense.
    ''' </summary>
    Public Function CheckLicenseFile() As Boolean
        Dim myFileName As String = Form1.gb_FileSerialNo

        If System.IO.File.Exists(myFileName) = False Then
            Return False
        End If


        If ReadLicense() = False Then
            Return False
        End If

        'Check Lizenznummer!
        If CheckLicenseValue(Lic_Value) = False Then
            Return False
        End If

        'Check PCName
        If Lic_PC <> Environment.MachineName Then
            Return False
        End If

        Return True 'Alle Tests erfolgreich! Lizenz gefunden!

    End Function

    ''' <summary>
    ''' A serial passes when it has four dash-separated parts, the first is four characters long and
    ''' starts with gb_SerialNoSWKennung, the digit sum of part two is a nonzero multiple of 7, and
    ''' characters 3–4 of part three, read as hex, equal that sum. Example with prefix "XX":
    ''' "XX12-1060-ab07-0000" gives 1+0+6+0=7, and "07" in hex is 7, so the result is True.
    ''' </summary>
    Public Function CheckLicenseValue(ByVal myValue As String) As Boolean
        Try
            'Check Lizenznummer (inhaltlich)
            Dim _M() As String = myValue.Split("-")
            'Check Länge: 70-3574-fdfb-1069 (xxxx-xxxx-xxxx-xxxx)
            If _M.Length <> 4 Then Return False
            If _M(0).Length <> 4 Then Return False

            If _M(0).Substring(0, 2) <> Form1.gb_SerialNoSWKennung Then Return False

            Dim _Check1 As Integer = Quersumme(_M(1))
            If _Check1 = 0 Then Return False
            If _Check1 Mod 7 <> 0 Then Return False

            ' A null serial, a part three shorter than four characters, or non-hex characters here
            ' all throw, and the Catch turns that into False.
            Dim _C2 As String = _M(2).Substring(2, 2)
            Dim _Check2 As Integer = Convert.ToInt32(_C2, 16)

            If _Check1 <> _Check2 Then Return False

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the serial and this machine's name as plaintext to a temp file, encrypts it to
    ''' gb_FileSerialNo, then deletes the temp file. Errors from writing or encrypting are not
    ''' caught and propagate to the caller; otherwise the result is True.
    ''' </summary>
    Public Function WriteLicense(ByVal myData As String) As Boolean
        Dim myTEMPFileName As String = System.IO.Path.GetTempPath & "\" & "temp" & ".lic"
        ' output(2) has three elements, so an empty third line follows the serial and the machine
        ' name.
        Dim output(2) As String
        output(0) = myData
        output(1) = Environment.MachineName.ToString

        System.IO.File.WriteAllLines(myTEMPFileName, output)

        'Verschlüsseln
        Dim _UnEncryptedFileName As String = myTEMPFileName
        Dim _EncryptedFileName As String = Form1.gb_FileSerialNo

        AE_Secure.EncryptFile(_UnEncryptedFileName, _EncryptedFileName, UserSuperKey, 4096L)

        Try
            System.IO.File.Delete(myTEMPFileName)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Return True
    End Function

    Public Function ReadLicense() As Boolean
        Dim _EncryptedFileName As String = Form1.gb_FileSerialNo
        ' This is the same temp path that WriteLicense uses, so the decrypted plaintext lands
        ' where the plaintext was written before encryption.
        Dim _UnEncryptedFileName As String = System.IO.Path.GetTempPath & "\" & "temp" & ".lic"

        If IO.File.Exists(_EncryptedFileName) = False Then Return False

        If AE_Secure.DecryptFile(_EncryptedFileName, _UnEncryptedFileName, UserSuperKey, 4096L) = False Then
            Try
                ' -- error while unpacking!
                MsgBox("Error while unpacking encrypted user file!")
                IO.File.Delete(_UnEncryptedFileName) ' -- remove the unencrypted file immediately 
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Return False
        End If

        'Unverschlüsselte Datei einlesen:
        'Zeile0: Lizenz
        'Zeile1: PC-Name
        'Zeile2-etc: leer
        Dim _Dateiinhalt As String()
        Try
            ' A file with fewer than two lines throws IndexOutOfRangeException on the next lines
            ' and yields False.
            _Dateiinhalt = System.IO.File.ReadAllLines(_UnEncryptedFileName)
            Lic_Value = _Dateiinhalt(0)
            Lic_PC = _Dateiinhalt(1)
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Sums the decimal digits of a string. Characters that fail CDbl, such as hex letters, throw
    ''' inside the loop and are skipped, so "3a5" gives 8 and an empty string gives 0.
    ''' </summary>
    Private Function Quersumme(ByVal Zahl As String) As Integer
        'Return Int32 value (numeric)
        Quersumme = 0
        For Each Ziffer As Char In Zahl.ToCharArray
            Try
                Quersumme = Quersumme + CDbl(Ziffer.ToString)
            Catch ex As Exception
            End Try
        Next
        Return Quersumme
    End Function

    'Privat Crypto
    Public Function StringToByteArray(ByRef str As String) As Byte()
        Return Convert.FromBase64String(str)
    End Function
    Public Function ByteArrayToString(ByRef Barr As Byte()) As String
        Return Convert.ToBase64String(Barr)
    End Function

    Public Function TextStringToByteArray(ByRef str As String) As Byte()
        ' Encoding.Default depends on the platform and system settings, so bytes may decode
        ' differently on another machine.
        Return System.Text.Encoding.Default.GetBytes(str)
    End Function

    Public Function ByteArrayToTextString(ByRef Barr As Byte()) As String
        Return System.Text.Encoding.Default.GetString(Barr)
    End Function

#End Region 'Functions

End Class

End Namespace
