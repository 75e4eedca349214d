Imports System.Text
Imports System.IO
Imports System.Collections.Specialized
Imports System.Collections

Public Class Class_Userlist

    ''' <summary>
    ''' Holds one entry per line of the list. Form1 writes each entry as Role, tab, User and, only
    ''' when there is one, tab plus Password. UserList_Read replaces the contents and UserList_Save
    ''' writes them out, so callers fill or read this field around those two calls.
    ''' </summary>
    Public CurrentUserList As New Specialized.StringCollection
    Public DebugMode As Boolean = False

    ''' <summary>
    ''' The same key goes to both EncryptFile and DecryptFile, so this class can read back only a
    ''' file it saved under this key.
    ''' </summary>
    Private UserSuperKey As String = "USER_LIST_KEY_PLACEHOLDER"

    ' Save the current userlist to file
    Sub UserList_Save(ByVal xFile As String)

        Dim ListFile As String = xFile + ".usr"
        Dim Nutzerliste As StreamWriter
        Dim encr As Boolean

        ' UserList_Read uses this same path for its decrypted plain-text copy. Each method deletes
        ' the file at its end, including when encryption fails.
        Dim TempFile As String = Path.GetTempPath() + "\temp.usr"

        If DebugMode = True Then
            MsgBox(ListFile + vbTab + TempFile)
        End If

        Try
            ' Code page 1252 is used for writing here and for reading in UserList_Read, so
            ' characters such as umlauts survive the round trip. Passing False overwrites a temp
            ' file left from an earlier run.
            Nutzerliste = New StreamWriter(TempFile, False, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show(ListFile + ex.Message, "Write ERROR User List", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim tmp As String
        For Each tmp In CurrentUserList
            Nutzerliste.WriteLine(tmp)
        Next
        Nutzerliste.Close()

        ' A False result only produces a message below. The temp file is still deleted and the old
        ' .usr file is whatever EncryptFile left behind.
        encr = AE_Secure.EncryptFile(TempFile, ListFile, UserSuperKey)

        If DebugMode = True Then
            MsgBox(encr)
        End If

        If encr = False Then
            MessageBox.Show(ListFile, "Write ERROR User List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' temporäre Datei löschen
        Try
            File.Delete(TempFile)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ' Read User List from File
    Sub UserList_Read(ByVal xFile As String)

        Dim ListenFile As String = xFile + ".usr"
        Dim Nutzerliste As StreamReader
        Dim decr As Boolean

        Dim TempFile As String = Path.GetTempPath() + "\temp.usr"
        Dim tmp As String

        ' With no list file, CurrentUserList keeps its previous contents rather than being
        ' cleared.
        If File.Exists(ListenFile) = False Then
            Exit Sub
        End If

        decr = AE_Secure.DecryptFile(ListenFile, TempFile, UserSuperKey)

        If decr = False Then
            Try
                MsgBox("Error while unpacking encrypted user file!")
                File.Delete(TempFile)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Exit Sub
        Else
            ' File unpack OK

            Try
                Nutzerliste = New StreamReader(TempFile, System.Text.Encoding.GetEncoding(1252))
            Catch ex As Exception
                MessageBox.Show(ListenFile + ex.Message, "Read ERROR User List", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' The list is cleared only after decryption and opening have both succeeded, so a
            ' failed read keeps the previous entries.
            CurrentUserList.Clear()
            ' Peek returns -1 at end of stream. Because the file was written with WriteLine, this
            ' reads exactly the lines that were saved, with no extra empty line at the end.
            Do While Nutzerliste.Peek > -1
                tmp = Nutzerliste.ReadLine
                CurrentUserList.Add(tmp)
            Loop

            Nutzerliste.Close()
            ' temporäre Datei löschen
            Try
                File.Delete(TempFile)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ' Check if user file exists
    Function Check_UserFile(ByVal xFile As String) As Boolean

        If File.Exists(xFile + ".usr") = True Then
            Return True
        Else
            Return False
        End If

    End Function

    ' Check if username and password matche entry in user list
    Function Check_UserPassword(ByVal xFile As String, ByVal xUser As String, ByVal xPw As String) As Boolean

        Dim tmp As String
        Dim fields() As String

        ' The file is reread on every call, so only saved entries count and unsaved edits in Form1
        ' do not. If the file is missing, whatever this instance already held gets checked.
        UserList_Read(xFile)

        For Each tmp In CurrentUserList

            ' Split in individual fields
            fields = tmp.Split(vbTab)

            ' The role in fields(0) is never compared. For example, "Read Only<tab>anna<tab>a1"
            ' gives three fields and matches only user "anna" with "a1", while "<tab>bob" gives
            ' two fields and matches "bob" with an empty password box. Lines with four or more
            ' fields match no case and are skipped.
            Select Case fields.Length
                Case 1
                    ' No fields, completely empty line
                    Continue For

                Case 2
                    ' model Line has user without password, check of empty password box 
                    If fields(1) = xUser And String.IsNullOrEmpty(xPw) = True Then
                        Return True
                    End If

                Case 3
                    Try
                        If fields(1) = xUser And fields(2) = xPw Then
                            Return True
                        End If
                    Catch ex As Exception
                    End Try

            End Select

        Next

        Return False

    End Function

End Class
