Namespace weldetra
Public Class Form_UserAdministration
    Private gb_Masterfile As String = "showpassword.txt"
    Private gb_OwnMyLockFile As Boolean = False

    ''' <summary>
    ''' Binds the user-list source to the first table of DS1 before Shown fills it. Password display
    ''' stays hidden unless the master file exists.
    ''' </summary>
    Private Sub Form_UserAdministration_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.GroupPanel1.Text = "Benutzer"

        With BS_UserList
            .DataSource = DS1.Tables(0)
            .RaiseListChangedEvents = True
        End With

        If Check_Super_Master(gb_Masterfile) = False Then
            Me.TextBoxCurPw.Visible = False
            Me.DataGridViewX1.Columns("Password").Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shown runs after Load. The lock file is the data path plus ".usr.~" and holds the name from
    ''' Form1's user box.
    ''' </summary>
    Private Sub Form_UserAdministration_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Form wird aufgerufen aus Form1, um USR File zu bearbeiten

        ' prüfen ob jemand gerade USR File in Bearbeitung hat
        Dim myLockFilename As String = Me.LabelItem_DatenFile.Text & ".usr" & ".~"

        ' An existing lock means another session is editing. Closing here still runs FormClosing,
        ' but gb_OwnMyLockFile is still False there, so that lock is left in place.
        If System.IO.File.Exists(myLockFilename) Then
            MessageBox.Show("Benutzerverwaltung wird gerade bearbeitet. Bitte probieren Sie es später wieder!", "Sorry", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        Else
            ' The lock is created and the flag set before Open_File runs. Every later Close,
            ' whether for a wrong format, a cancelled login or a wrong password, therefore removes
            ' the lock.
            System.IO.File.WriteAllText(myLockFilename, Form1.TextBoxUser.Text)
            gb_OwnMyLockFile = True
        End If

        ' Lese User Akten
        Open_File(Me.LabelItem_DatenFile.Text & ".usr")
    End Sub

    Private Sub Form_UserAdministration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Falls LOCK File nicht gelöscht werden konnte, hier LOCK File löschen
        If gb_OwnMyLockFile Then
            Try
                ' The path is rebuilt exactly as in Shown, so LabelItem_DatenFile.Text must stay
                ' the same while the form is open for the right file to be deleted.
                System.IO.File.Delete(Me.LabelItem_DatenFile.Text & ".usr" & ".~")
                MessageBox.Show("LOCK File entfernt. Benutzerverwaltung wieder freigegeben!")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes one line per bound row: Role, a tab, User, and a third tab-separated field only when
    ''' Password is non-empty. Open_File reads these back by field count. For example, "Read Write",
    ''' tab, "anna", tab, "x" gives three fields, and a tab followed by "bob" gives two fields with
    ''' an empty role.
    ''' </summary>
    Private Sub Save_USRValues()
        ' Speichern aller Userdaten in USR File

        ' Kurz das DataGrid abmelden, um Änderungen zu commiten
        Me.DataGridViewX1.DataSource = Nothing
        ' Clearing the filter lets the loop see every row, not just the logged-in user's row.
        ' Saving as a normal user therefore still writes the other accounts.
        Me.BS_UserList.Filter = ""

        Dim myUserList As New Class_Userlist
        Dim tmpString As String
        Dim tmpPw As String
        Dim tmpUser As String
        Dim tmpRole As String
        Dim myDRV As DataRowView

        ' Speichern aller Asserts
        myUserList.CurrentUserList.Clear()

        For Each myDRV In Me.BS_UserList
            tmpRole = ParseValueDRV(myDRV, "Role")
            tmpUser = ParseValueDRV(myDRV, "User")

            ' An empty role still gets the leading tab. User stays the second field, so the line
            ' never splits into the single field that Open_File rejects.
            If Not String.IsNullOrEmpty(tmpRole) Then
                tmpString = tmpRole & vbTab & tmpUser
            Else
                tmpString = vbTab & tmpUser
            End If

            tmpPw = ParseValueDRV(myDRV, "Password")

            If Not String.IsNullOrEmpty(tmpPw) Then
                tmpString = tmpString & vbTab & tmpPw
            End If
            myUserList.CurrentUserList.Add(tmpString)
        Next

        ' The list is rebuilt from the grid rows alone and written to the same .usr path that
        ' Open_File read.
        myUserList.UserList_Save(Me.LabelItem_DatenFile.Text & ".usr")

    End Sub

    ''' <summary>
    ''' Fills the binding source from the .usr file, asks for a login, and narrows the view for
    ''' users other than superuser. The grid is bound only after the password check passes or on the
    ''' new-file path. The format-error, cancel and wrong-password exits leave it unbound.
    ''' </summary>
    Private Sub Open_File(ByVal myUSRFile As String)
        Dim tmpString As String
        Dim myDRV As DataRowView

        Dim myArray() As String
        Dim myUserList As New Class_Userlist

        ' Leere USR File
        If Not System.IO.File.Exists(myUSRFile) Then
            MessageBox.Show("User File existiert nicht. Wird nun angelegt!", "NEW USR File", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' When the file is missing, one default superuser row is added and set as the current
            ' user without a login prompt. The file itself is first written by Save_USRValues.
            myDRV = Me.BS_UserList.AddNew()
            myDRV("User") = "superuser"
            myDRV("Password") = "superuser"
            myDRV("Role") = "Read Write"
            ' Set CurrentUser
            Me.TextBoxCurUser.Text = "superuser"
            ' Set CurrentPassword
            Me.TextBoxCurPw.Text = "superuser"
            ' Daten übernehmen
            Me.BS_UserList.EndEdit()

            Me.DataGridViewX1.DataSource = Me.BS_UserList
            Exit Sub
        End If

        ' read In User list
        myUserList.UserList_Read(myUSRFile)

        ' Display assets in Datagrid
        For Each tmpString In myUserList.CurrentUserList
            myDRV = Me.BS_UserList.AddNew()
            ' Splitting on tab gives the field count used below, where one field means the line
            ' has no tab at all.
            myArray = tmpString.Split(vbTab)

            ' Falls Password nicht vorhanden, dann ein oder keins Feld
            Select Case myArray.Length
                Case 1
                    ' The form closes here, and FormClosing releases the lock.
                    MessageBox.Show("Falsches USR File Format! Bitte USR File löschen und Benutzerverwaltung neu starten.", "ERROR USR File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                    Exit Sub
                Case 2
                    myDRV("Role") = myArray(0)
                    myDRV("User") = myArray(1)
                Case 3
                    myDRV("Role") = myArray(0)
                    myDRV("User") = myArray(1)
                    myDRV("Password") = myArray(2)
            End Select
            myDRV.EndEdit()
        Next

        ' Daten übernehmen
        Me.BS_UserList.EndEdit()

        ' Get current User and Password
        Dim fp_User_pw_input As New Form_Password
        fp_User_pw_input.Text = "User Log In"
        ' Pre-fills the name from Form1's user box. The role and old-password controls are hidden
        ' because only a name and password are asked for.
        fp_User_pw_input.TextBoxUser.Text = Form1.TextBoxUser.Text
        fp_User_pw_input.LabelRole.Visible = False
        fp_User_pw_input.ComboBoxRole.Visible = False
        fp_User_pw_input.LabelPwAlt.Visible = False
        fp_User_pw_input.TextBoxPwAlt.Visible = False
        fp_User_pw_input.LabelPassword.Text = "Password"
        fp_User_pw_input.ShowDialog()

        If fp_User_pw_input.DialogResult = Windows.Forms.DialogResult.OK Then
            ' ok
            Me.TextBoxCurUser.Text = fp_User_pw_input.TextBoxUser.Text
            Me.TextBoxCurPw.Text = fp_User_pw_input.TextBoxPw1.Text
        Else
            ' Abbruch des Formulars
            Me.Close()
            Exit Sub
        End If

        ' The name is compared exactly with "superuser". Any other user gets a filter showing only
        ' their own row and loses the add and delete buttons.
        If Me.TextBoxCurUser.Text = "superuser" Then
            Me.BS_UserList.Filter = ""
        Else
            Dim filterUser As New System.Text.StringBuilder
            ' Escapes the name for a DataView LIKE expression. Wildcard and bracket characters are
            ' wrapped in brackets and single quotes are doubled, so o'k*x becomes o''k[*]x and
            ' matches only that name.
            For Each ch As Char In Me.TextBoxCurUser.Text
                Select Case ch
                    Case "*"c, "%"c, "["c, "]"c
                        filterUser.Append("[").Append(ch).Append("]")
                    Case "'"c
                        filterUser.Append("''")
                    Case Else
                        filterUser.Append(ch)
                End Select
            Next
            Me.BS_UserList.Filter = "User like '" & filterUser.ToString() & "'"
            Me.BindingNavigatorAddNewItem.Enabled = False
            Me.BindingNavigatorDeleteItem.Enabled = False
        End If

        ' > Changed: 2011.03.30
        If Not myUserList.Check_UserPassword(myUSRFile, Me.TextBoxCurUser.Text, Me.TextBoxCurPw.Text) Then
            Me.Panel1.Enabled = False
            Me.DataGridViewX1.DataSource = Nothing
            MsgBox("User / PW stimmen nicht. Exit!")
            Me.Close()
            Exit Sub
        End If

        Me.DataGridViewX1.DataSource = Me.BS_UserList
    End Sub

    ''' <summary>
    ''' The path is not made absolute, so it is resolved against the process's current directory.
    ''' </summary>
    Private Function Check_Super_Master(ByVal MasterFile As String) As Boolean
        ' True if the master file exists
        Return System.IO.File.Exists(MasterFile)
    End Function

    ''' <summary>
    ''' Preselects role index 1 in the dialog. A row is added only on OK with a non-empty user name,
    ''' so cancelling or leaving the name blank adds nothing.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Dim fp_User_pw_input As New Form_Password
        fp_User_pw_input.Text = Me.BindingNavigatorAddNewItem.Text
        fp_User_pw_input.ComboBoxRole.SelectedIndex = 1
        fp_User_pw_input.ShowDialog()

        If fp_User_pw_input.DialogResult = Windows.Forms.DialogResult.OK Then
            If Not String.IsNullOrEmpty(fp_User_pw_input.TextBoxUser.Text) Then
                Dim myDRV As DataRowView = Me.BS_UserList.AddNew()

                If Not String.IsNullOrEmpty(fp_User_pw_input.TextBoxUser.Text) Then
                    myDRV("User") = fp_User_pw_input.TextBoxUser.Text
                End If

                If Not String.IsNullOrEmpty(fp_User_pw_input.TextBoxPw1.Text) Then
                    myDRV("Password") = fp_User_pw_input.TextBoxPw1.Text
                Else
                    ' An empty password is stored as vbNullString, so Save_USRValues writes that
                    ' line with only two fields.
                    myDRV("Password") = vbNullString
                End If

                myDRV("Role") = fp_User_pw_input.ComboBoxRole.Text

                myDRV.EndEdit()
                Me.BS_UserList.EndEdit()
                ' ResetBindings(False) makes the bound grid redraw with the new row, with no
                ' schema change.
                Me.BS_UserList.ResetBindings(False)
            End If
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If Me.BS_UserList.Count > 0 Then
            ' With no row selected, the current row is selected first so that the delete acts on
            ' it.
            If Me.DataGridViewX1.SelectedRows.Count <= 0 Then
                Me.DataGridViewX1.CurrentRow.Selected = True
            End If

            If MessageBox.Show("Markierte Einträge löschen?", Me.BindingNavigatorDeleteItem.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                Cursor = Cursors.WaitCursor
                Dim dgvRow As DataGridViewRow

                For Each dgvRow In Me.DataGridViewX1.SelectedRows
                    ' Each row is removed from the binding source by its bound item. The change
                    ' reaches the file only if saving is chosen at exit.
                    Me.BS_UserList.Remove(dgvRow.DataBoundItem)
                Next
                Me.DataGridViewX1.EndEdit()
                Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Edits the current row: the user name is read-only, the old password is prefilled, and only
    ''' superuser can change the role combo.
    ''' </summary>
    Private Sub BT_UserSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_UserSettings.Click
        Dim fp_User_pw_input As New Form_Password
        fp_User_pw_input.Text = Me.BT_UserSettings.Text
        fp_User_pw_input.TextBoxUser.ReadOnly = True
        ' Fill user and old pw
        Dim myDRV As DataRowView = Me.BS_UserList.Current
        fp_User_pw_input.TextBoxUser.Text = ParseValueDRV(myDRV, "User")
        fp_User_pw_input.TextBoxPwAlt.Text = ParseValueDRV(myDRV, "Password")
        fp_User_pw_input.ComboBoxRole.Text = ParseValueDRV(myDRV, "Role")

        If TextBoxCurUser.Text <> "superuser" Then
            fp_User_pw_input.ComboBoxRole.Enabled = False
        End If

        If fp_User_pw_input.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ' A blank new password keeps the old one. The role is always written back from the combo,
        ' which for other users still holds the prefilled value.
        If Not String.IsNullOrEmpty(fp_User_pw_input.TextBoxPw1.Text) Then
            myDRV("Password") = fp_User_pw_input.TextBoxPw1.Text
        End If

        myDRV("Role") = fp_User_pw_input.ComboBoxRole.Text

        myDRV.EndEdit()
        Me.BS_UserList.EndEdit()
    End Sub

    Private Sub BT_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Exit.Click, ButtonX_Exit.Click
        ' Yes saves and closes, No closes without saving, and Cancel keeps the form open. Closing
        ' runs FormClosing, which deletes the lock this form owns.
        Dim myResult As DialogResult = MessageBox.Show("Werte bei Beenden speichern?", "Exit", MessageBoxButtons.YesNoCancel)

        If myResult <> DialogResult.Cancel Then
            If myResult = DialogResult.Yes Then
                Save_USRValues()
                MessageBox.Show("Liste gesichert!", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Me.Close()
        End If

    End Sub

End Class
End Namespace
