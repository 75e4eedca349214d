Imports System.IO
Imports System.Text

Namespace weldetra
Public Class Class_Userlist
    Public CurrentUserList As New System.Collections.Specialized.StringCollection
    Public DebugMode As Boolean = False
    ''' <summary>
    ''' Key passed to AE_Secure both when saving and when reading, so a file can only be read back
    ''' with the same key it was saved with.
    ''' </summary>
    Private UserSuperKey As String = "USER_LIST_KEY_PLACEHOLDER"

    ''' <summary>
    ''' Writes each entry as one line to a temporary file in code page 1252, encrypts that file into
    ''' myUSRFile through AE_Secure, then deletes the temporary file.
    ''' </summary>
    Public Sub UserList_Save(ByVal myUSRFile As String)
        Dim myTmp As String = myUSRFile
        Dim myUSRFileUnPacked As String = Path.GetTempFileName()
        If DebugMode Then MsgBox(myTmp & vbTab & myUSRFileUnPacked)
        Dim mySW As StreamWriter
        Try
            mySW = New StreamWriter(myUSRFileUnPacked, False, Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show(myTmp & ex.Message, "Write ERROR User List", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        ' Each entry is a tab-separated line: a role, then optionally a user name and a password.
        For Each xline As String In Me.CurrentUserList
            mySW.WriteLine(xline)
        Next
        mySW.Close()
        ' AE_Secure reports success as a Boolean. On failure the user sees the error, and the
        ' temporary file is still deleted below.
        Dim myRes As Boolean = AE_Secure.EncryptFile(myUSRFileUnPacked, myTmp, UserSuperKey, 4096)
        If DebugMode Then MsgBox(myRes)
        If myRes = False Then MessageBox.Show(myTmp, "Write ERROR User List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Try
            File.Delete(myUSRFileUnPacked)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads myUSRFile into CurrentUserList. A missing file returns at once and leaves the current
    ''' list as it is.
    ''' </summary>
    Public Sub UserList_Read(ByVal myUSRFile As String)
        Dim myTmp As String = myUSRFile
        If File.Exists(myTmp) = False Then Exit Sub
        Dim myUSRFileUnPacked As String = Path.GetTempFileName()
        ' Decrypts into a temporary file first, because the lines are then read from that plain
        ' copy.
        Dim myRes As Boolean = AE_Secure.DecryptFile(myTmp, myUSRFileUnPacked, UserSuperKey, 4096)
        If myRes = False Then
            Try
                MsgBox("Error while unpacking encrypted user file!")
                File.Delete(myUSRFileUnPacked)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Exit Sub
        End If

        Dim mySR As StreamReader
        Try
            mySR = New StreamReader(myUSRFileUnPacked, Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show(myTmp & ex.Message, "Read ERROR User List", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        ' The list is cleared only after decryption and opening the reader have succeeded. An
        ' earlier failure keeps the previous entries.
        Me.CurrentUserList.Clear()
        Dim xline As String

        ' Peek returns -1 at the end of the stream, so an empty file gives an empty list.
        Do Until mySR.Peek() = -1
            xline = mySR.ReadLine()
            Me.CurrentUserList.Add(xline)
        Loop
        mySR.Close()
        Try
            File.Delete(myUSRFileUnPacked)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the file on every call, then returns True for the first line that matches. For
    ''' example, "Admin\tbob" matches user bob only when xPw is empty, while "Admin\tbob\tpw" needs
    ''' xPw = "pw". Lines with four or more fields never match.
    ''' </summary>
    Public Function Check_UserPassword(ByVal myUSRFile As String, ByVal xUser As String, ByVal xPw As String) As Boolean
        Me.UserList_Read(myUSRFile)
        For Each xline As String In Me.CurrentUserList
            Dim mystrParts() As String = xline.Split(ControlChars.Tab)
            Select Case mystrParts.Length
                Case 1  'only a role
                    Continue For
                Case 2
                    If mystrParts(1) = xUser And String.IsNullOrEmpty(xPw) Then
                        Return True
                    End If
                Case 3
                    Try
                        If mystrParts(1) = xUser And mystrParts(2) = xPw Then
                            Return True
                        End If
                    Catch ex As Exception
                    End Try
            End Select

        Next
        Return False
    End Function

    ''' <summary>
    ''' Uses the same matching as Check_UserPassword, but returns the role in field 0 of the first
    ''' matching line, or "" when no line matches.
    ''' </summary>
    Public Function GetRole_UserPassword(ByVal myUSRFile As String, ByVal xUser As String, ByVal xPw As String) As String
        Me.UserList_Read(myUSRFile)
        For Each xline As String In Me.CurrentUserList
            Dim mystrParts() As String = xline.Split(ControlChars.Tab)
            Select Case mystrParts.Length
                Case 1  'only a role
                    Continue For
                Case 2
                    If mystrParts(1) = xUser And String.IsNullOrEmpty(xPw) Then
                        Return mystrParts(0)
                    End If
                Case 3
                    Try
                        If mystrParts(1) = xUser And mystrParts(2) = xPw Then
                            Return mystrParts(0)
                        End If
                    Catch ex As Exception
                    End Try
            End Select

        Next
        Return ""
    End Function

End Class
End Namespace
