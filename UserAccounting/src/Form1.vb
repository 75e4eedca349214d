Imports UserAccounting.Module1


Public Class Form1

    ''' <summary>
    ''' A relative name, so it is looked up in the current working directory. Form1_Load hides the
    ''' password column and the password box unless Check_Super_Master accepts it.
    ''' </summary>
    Private gb_Masterfile As String = "showpassword.txt"


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With BindingSource1
            ' The grid is bound through BindingSource1 to the dataset's first table, and the rows
            ' that Open_File adds go into that table.
            .DataSource = DataSet1.Tables(0)
            .RaiseListChangedEvents = True
        End With

        ' An empty label means no file is open. Shown, FormClosing and the label's TextChanged
        ' handler all test it, so the label doubles as the current-file state.
        ToolStripStatusLabelFile.Text = ""

        ' Only for Super Master
        If Not Check_Super_Master(gb_Masterfile) Then
            TextBoxCurPw.Visible = False
            DataGridView1.Columns("Password").Visible = False
        End If

    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim myFile As String

        Try
            ' Read CommandLine !
            myFile = System.Environment.GetCommandLineArgs()(1)
            Open_File(myFile)
        Catch ex As Exception
            ' No File, Dummy 
        End Try
        ' Open_File sets the label only at the end of a successful open, so any failure with the
        ' command-line file leads here to the file dialog.
        If String.IsNullOrEmpty(ToolStripStatusLabelFile.Text) AndAlso Not IsDisposed Then
            ' Non given , Open File (not after a refused log-in has closed the window)
            Open_File()
        End If
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim myUserList As Class_Userlist
        Dim myline, myRole, myUser, myPassword As String

        If String.IsNullOrEmpty(ToolStripStatusLabelFile.Text) Then
            ' No File given, nothing to save
            Exit Sub
        End If
        ' Cancel keeps the window open, No closes without saving, and Yes rebuilds the whole list
        ' from the rows.
        Select Case MessageBox.Show("Werte bei Beenden speichern?", "Exit", MessageBoxButtons.YesNoCancel)
            Case Windows.Forms.DialogResult.Cancel
                e.Cancel = True
                Exit Sub
            Case Windows.Forms.DialogResult.Yes
                Dim row As Data.DataRowView
                ' Clearing the filter makes BindingSource1 enumerate every row. Without this, a
                ' non-superuser's save would write only their own row and drop all the others.
                DataGridView1.DataSource = Nothing
                BindingSource1.Filter = "" ' No Filter

                myUserList = New Class_Userlist
                myUserList.CurrentUserList.Clear()

                For Each row In BindingSource1
                    myRole = ParseValueDRV(row, "Role")
                    myUser = ParseValueDRV(row, "User")
                    If Not String.IsNullOrEmpty(myRole) Then
                        ' This builds the format that Open_File and Check_UserPassword parse. For
                        ' example, role "Read Only", user "anna" and no password give "Read
                        ' Only<tab>anna", which is two fields and logs in with an empty password.
                        ' An empty role gives "<tab>anna", which still splits into two fields.
                        myline = myRole & vbTab & myUser
                    Else
                        myline = vbTab & myUser
                    End If

                    myPassword = ParseValueDRV(row, "Password")
                    If Not String.IsNullOrEmpty(myPassword) Then
                        myline = myline & vbTab & myPassword
                    End If

                    myUserList.CurrentUserList.Add(myline)
                Next

                ' The label holds the data file path, and UserList_Save appends ".usr" to it.
                myUserList.UserList_Save(ToolStripStatusLabelFile.Text)

                MessageBox.Show("Liste gesichert!", "Exit", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Select
    End Sub

    Private Sub Open_File(Optional ByVal myFile As String = "")
        Dim form_Pw As Form_Password
        Dim myUserList As Class_Userlist
        Dim openFileDialog1 As OpenFileDialog
        Dim row, row2 As Data.DataRowView
        Dim myline As String
        Dim split() As String
        Dim liste As Collections.Specialized.StringEnumerator

        ' Get File !
        If String.IsNullOrEmpty(myFile) Then
            ' No File given, open DialogBox
            openFileDialog1 = New OpenFileDialog
            With openFileDialog1
                .AddExtension = True
                .CheckFileExists = True
                ' The dialog picks the XML data file. The user list lives beside it as the same
                ' path plus ".usr".
                .Filter = "XML Datei (*.xml)|*.xml"
                .InitialDirectory = Application.StartupPath
            End With

            If openFileDialog1.ShowDialog() <> DialogResult.OK Then
                Exit Sub ' Cancel!
            End If
            myFile = openFileDialog1.FileName
        End If

        ' Check for New File
        myUserList = New Class_Userlist
        ' For a new list, one superuser row is seeded and the log-in is skipped. Because the label
        ' is set, closing the window offers to save that row as the new encrypted file.
        If Not myUserList.Check_UserFile(myFile) Then
            MessageBox.Show("User File existiert nicht. Wird nun angelegt!", "NEW USR File", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' USER File does not exist, create it!
            row = BindingSource1.AddNew()
            row.Item("User") = "superuser"
            row.Item("Password") = "superuser"
            row.Item("Role") = "Read Write"

            TextBoxCurUser.Text = "superuser"
            TextBoxCurPw.Text = "superuser"

            BindingSource1.EndEdit()

            ToolStripStatusLabelFile.Text = myFile

            DataGridView1.DataSource = BindingSource1

            Exit Sub
        End If

        ' Read File
        myUserList.UserList_Read(myFile)

        ' Check File / fill list
        liste = myUserList.CurrentUserList.GetEnumerator()
        While liste.MoveNext()
            ' Each Line Userlist
            myline = liste.Current

            ' The row is added before the line is checked. Unlike Check_UserPassword, which skips
            ' a one-field line, this case rejects the whole file, and an empty line counts as one
            ' field. Lines with four or more fields leave their added row with no values.
            row2 = BindingSource1.AddNew()

            split = myline.Split(vbTab)
            Select Case split.Length
                Case 1
                    ' Error 
                    MsgBox("aa")
                    MessageBox.Show("Falsches USR File Format! Bitte USR File für XML Datei neu erstellen!", "ERROR USR File", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ToolStripStatusLabelFile.Text = ""
                    Me.Close()
                    Exit Sub

                Case 2
                    ' User-Role
                    row2("Role") = split(0)
                    row2("User") = split(1)
                Case 3
                    ' User-Role-Password
                    row2("Role") = split(0)
                    row2("User") = split(1)
                    row2("Password") = split(2)
            End Select
            row2.EndEdit()
        End While
        BindingSource1.EndEdit()

        ' Form_Password doubles as the log-in box once the role and old-password fields are
        ' hidden.
        form_Pw = New Form_Password
        form_Pw.Text = "User Log In"
        form_Pw.LabelRole.Visible = False
        form_Pw.ComboBoxRole.Visible = False
        form_Pw.LabelPwAlt.Visible = False
        form_Pw.TextBoxPwAlt.Visible = False
        form_Pw.LabelPassword.Text = "Password"

        form_Pw.ShowDialog()
        ' Only the typed user and password are kept here. They are checked against the file
        ' further down, after the filter is set.
        If form_Pw.DialogResult = DialogResult.OK Then
            ' USR, PW give Password
            TextBoxCurUser.Text = form_Pw.TextBoxUser.Text
            TextBoxCurPw.Text = form_Pw.TextBoxPw1.Text
        Else
            ToolStripStatusLabelFile.Text = ""
            Me.Close()
            Exit Sub
        End If

        ' Filterung
        If TextBoxCurUser.Text = "superuser" Then
            BindingSource1.Filter = "" ' No Filter
        Else
            ' This escapes the name for a RowFilter LIKE. Quotes are doubled, and [ * % are
            ' wrapped in brackets so they match literally. For example, "a*b" becomes "a[*]b", so
            ' that user sees only the row named exactly "a*b".
            Dim filterUser As String = TextBoxCurUser.Text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
            BindingSource1.Filter = "User like '" & filterUser & "'"
            ToolStripButtonNew.Enabled = False
            ToolStripButtonDel.Enabled = False
        End If

        ' The check rereads the file instead of using the loaded rows. On failure the panel is
        ' disabled and the grid unbound before the window closes, so no rows stay visible.
        If Not myUserList.Check_UserPassword(myFile, TextBoxCurUser.Text, TextBoxCurPw.Text) Then
            Panel1.Enabled = False
            DataGridView1.DataSource = Nothing
            MsgBox("User / PW stimmen nicht. Exit!")
            ToolStripStatusLabelFile.Text = ""
            Me.Close()
            Exit Sub
        End If


        ' The label is set last, and its TextChanged handler enables Panel1, so only a successful
        ' log-in marks the file as open.
        ToolStripStatusLabelFile.Text = myFile
        DataGridView1.DataSource = BindingSource1

    End Sub

    Private Sub ToolStripStatusLabelFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabelFile.TextChanged
        ' This handler only enables Panel1. The refused log-in path in Open_File disables the
        ' panel itself.
        If Not String.IsNullOrEmpty(ToolStripStatusLabelFile.Text) Then
            Panel1.Enabled = True
        End If
    End Sub

    Private Sub ToolStripButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNew.Click
        Dim form_Pw As Form_Password
        Dim row As Data.DataRowView

        form_Pw = New Form_Password
        form_Pw.Text = ToolStripButtonNew.Text
        ' Index 1 preselects the second entry of the dialog's role list.
        form_Pw.ComboBoxRole.SelectedIndex = 1

        form_Pw.ShowDialog()

        If form_Pw.DialogResult = DialogResult.OK Then

            ' An empty user name adds no row, because Open_File would load a nameless line back as
            ' a user with user "".
            If String.IsNullOrEmpty(form_Pw.TextBoxUser.Text) Then Exit Sub

            ' Add new user/pw to userlist
            row = BindingSource1.AddNew()

            If Not String.IsNullOrEmpty(form_Pw.TextBoxUser.Text) Then row.Item("User") = form_Pw.TextBoxUser.Text
            If Not String.IsNullOrEmpty(form_Pw.TextBoxPw1.Text) Then
                row.Item("Password") = form_Pw.TextBoxPw1.Text
            Else
                row.Item("Password") = Nothing
            End If
            row.Item("Role") = form_Pw.ComboBoxRole.Text

            row.EndEdit()
            BindingSource1.EndEdit()
            ' ResetBindings(False) refreshes the shown values. False tells bound controls the
            ' column schema is unchanged.
            BindingSource1.ResetBindings(False)
        End If

    End Sub

    Private Sub ToolStripButtonDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDel.Click
        Dim row As DataGridViewRow

        If BindingSource1.Count <= 0 Then Exit Sub
        ' With nothing selected, the current row is selected so that the delete acts on it.
        If DataGridView1.SelectedRows.Count <= 0 Then
            DataGridView1.CurrentRow.Selected = True
        End If

        ' Del
        Select Case MessageBox.Show("Markierte Einträge löschen?", ToolStripButtonDel.Text, MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            Case Windows.Forms.DialogResult.Yes
                Cursor = Cursors.WaitCursor
                For Each row In DataGridView1.SelectedRows
                    ' DataBoundItem is the row's DataRowView, and removing it through
                    ' BindingSource1 takes it out of the bound table.
                    BindingSource1.Remove(row.DataBoundItem)
                Next
                DataGridView1.EndEdit()
                Cursor = Cursors.Default
        End Select
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim form_Pw As Form_Password
        Dim row As Data.DataRowView

        form_Pw = New Form_Password
        form_Pw.Text = ToolStripButton3.Text
        form_Pw.TextBoxUser.ReadOnly = True

        ' This edits the current row. For a non-superuser the filter leaves only their own row, so
        ' they can change only their own entry.
        row = BindingSource1.Current
        form_Pw.TextBoxUser.Text = ParseValueDRV(row, "User")
        form_Pw.TextBoxPwAlt.Text = ParseValueDRV(row, "Password")
        form_Pw.ComboBoxRole.Text = ParseValueDRV(row, "Role")

        If TextBoxCurUser.Text <> "superuser" Then
            form_Pw.ComboBoxRole.Enabled = False
        End If

        form_Pw.ShowDialog()
        If form_Pw.DialogResult <> DialogResult.OK Then Exit Sub

        ' The role is always written back. For a non-superuser the box was disabled, so it still
        ' holds the role that was loaded.
        If Not String.IsNullOrEmpty(form_Pw.TextBoxPw1.Text) Then
            ' Ohne Eingabe = gleichbleibend,
            row.Item("Password") = form_Pw.TextBoxPw1.Text

        End If
        row.Item("Role") = form_Pw.ComboBoxRole.Text
        ' Both EndEdit calls commit the change, so the grid and Form1_FormClosing see it.
        row.EndEdit()
        BindingSource1.EndEdit()
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub
End Class
