Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Namespace weldetra
Public Class Class_Encoder
    ''' <summary>
    ''' These shared fields hold the result of the last AeLicenseEncoder call and are shared by all
    ''' instances.
    ''' </summary>
    Public Shared Encoding_Text As String

    Public Shared Encoding_Bit1 As Byte
    Public Shared Encoding_Bit2 As Byte
    Public Shared Encoding_Bit3 As Byte

    Public Const Filler_Pre As Integer = 997
    Public Const Filler_Post As Integer = 738

    Sub New()

    End Sub

    ''' <summary>
    ''' Reads this file layout: three bytes, Filler_Pre bytes that are skipped, an Int32 length,
    ''' then that many bytes. Each of those bytes is reduced by 3 and decoded as text into
    ''' Encoding_Text.
    ''' </summary>
    Public Sub AeLicenseEncoder(ByVal LicenseFileName As String)
        ' Encoding_Text is reset first, so a file that fails to open leaves it empty.
        Encoding_Text = ""

        ' --- open input file
        Dim _InStream As FileStream = Nothing

        Try ' --- read in the input file
            _InStream = New FileStream(LicenseFileName, FileMode.Open, FileAccess.Read)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AeLicenseEncoder", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim br As New BinaryReader(_InStream)

        Dim Buffer(5000) As Byte

        Try
            ' --- read the bits encoding information 
            Encoding_Bit1 = br.ReadByte()
            Encoding_Bit2 = br.ReadByte()
            Encoding_Bit3 = br.ReadByte()
            ' --- filler:
            Buffer = br.ReadBytes(Filler_Pre)

            '  --- read 4 byte header
            Dim temp As Integer
            temp = br.ReadInt32()

            Buffer = br.ReadBytes(temp)

            For i As Integer = 0 To temp - 1
                ' A byte below 3 gives a negative Integer. CByte then throws OverflowException,
                ' and the Catch clears Encoding_Text. A file shorter than the stored length throws
                ' IndexOutOfRangeException in this loop, with the same result.
                Buffer(i) = CByte(Buffer(i) - 3)
            Next

            Encoding_Text = ByteArrayToTextString(Buffer)


        Catch ex As Exception
            Encoding_Text = ""
            MsgBox(ex.Message)
        End Try

        br.Close()
        _InStream.Close()

    End Sub

End Class
End Namespace
