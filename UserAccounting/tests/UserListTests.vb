Imports System.Reflection
Imports UserAccounting

' UserAccounting's jobs, driven through Form1 as the program joins them: Open_File is what Shown
' runs for the data file of the command line, Form1_FormClosing what closing the window runs.
Public Class UserListTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test gets its own folder, and Dispose
    ''' deletes that folder afterwards.
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "ua_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFile As String
    Private ReadOnly dialogs As New Dialogs

    Public Sub New()
        Directory.CreateDirectory(dir)
        dataFile = Path.Combine(dir, "lager.xml")
        ' The data file only has to exist. The user list is stored beside it as dataFile plus
        ' ".usr".
        File.WriteAllText(dataFile, "<x/>")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Dispose()
        Directory.Delete(dir, True)
    End Sub

    Private Shared Sub Run(form As Form1, name As String, ParamArray args As Object())
        ' Private handlers are called through reflection, so an exception they throw arrives
        ' wrapped in a TargetInvocationException.
        GetType(Form1).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, args)
    End Sub

    ' The window as Load leaves it; Shown is not run, as it would open the test host's argument.
    Private Shared Function NewWindow() As Form1
        Dim f As New Form1
        f.CreateControl()
        Run(f, "Form1_Load", f, EventArgs.Empty)
        Return f
    End Function

    Private Function OpenAs(user As String, pw As String, ParamArray answers As DialogResult()) As Form1
        Dim f = NewWindow()
        ' The steps are queued before the call because Open_File blocks inside the modal log-in
        ' box, and Dialogs answers from within that loop. The answers must be queued in the order
        ' the dialogs appear.
        dialogs.Expect(Of Form_Password)(Sub(p)
                                             p.TextBoxUser.Text = user
                                             p.TextBoxPw1.Text = pw
                                             p.ButtonOk.PerformClick()
                                         End Sub)
        For Each a In answers
            dialogs.Answer(a)
        Next
        ' Passing the path as the optional argument skips the OpenFileDialog.
        Run(f, "Open_File", dataFile)
        Return f
    End Function

    Private Sub SaveAndClose(f As Form1)
        ' Yes answers the save-on-exit question and OK dismisses the "Liste gesichert!" box.
        dialogs.Answer(DialogResult.Yes).Answer(DialogResult.OK)
        Run(f, "Form1_FormClosing", f, New FormClosingEventArgs(CloseReason.UserClosing, False))
        f.Dispose()
    End Sub

    Private Shared Function Users(f As Form1) As List(Of String)
        Dim result As New List(Of String)
        For Each row As DataRowView In f.BindingSource1
            ' DBNull.ToString gives "", so a missing role or password shows as an empty part, as
            ' in "|bob|".
            result.Add(row("Role").ToString() & "|" & row("User").ToString() & "|" & row("Password").ToString())
        Next
        Return result
    End Function

    Private Sub WriteList(ParamArray lines As String())
        Dim list As New Class_Userlist
        ' This writes the encrypted list directly, without going through Form1.
        list.CurrentUserList.AddRange(lines)
        list.UserList_Save(dataFile)
    End Sub

    <Fact>
    Public Sub NewFileStartsWithSuperuserAndIsSavedEncrypted()
        Dim f = NewWindow()
        ' A new list shows only the "will be created" box, which this single OK answers. No log-in
        ' box appears.
        dialogs.Answer(DialogResult.OK)
        Run(f, "Open_File", dataFile)
        Assert.Equal({"Read Write|superuser|superuser"}, Users(f))
        Assert.Equal("superuser", f.TextBoxCurUser.Text)
        SaveAndClose(f)

        Dim raw = File.ReadAllText(dataFile & ".usr", Text.Encoding.GetEncoding(1252))
        ' The raw file is read with the same code page the list uses, so plain-text names would
        ' show up here if they were stored unencrypted.
        Assert.DoesNotContain("superuser", raw)
        Dim back As New Class_Userlist
        back.UserList_Read(dataFile)
        Assert.Equal({"Read Write" & vbTab & "superuser" & vbTab & "superuser"}, back.CurrentUserList.Cast(Of String)())
        Assert.Equal({"User File existiert nicht. Wird nun angelegt!", "Werte bei Beenden speichern?", "Liste gesichert!"}, dialogs.Messages)
    End Sub

    <Fact>
    Public Sub LoginLetsTheRightUserInAndShowsOthersOnlyTheirOwnRow()
        WriteList("Read Write" & vbTab & "superuser" & vbTab & "s1", "Read Only" & vbTab & "anna" & vbTab & "a1", "Read Only" & vbTab & "bernd" & vbTab & "b1")
        Dim f = OpenAs("anna", "a1")
        Assert.Equal(dataFile, f.ToolStripStatusLabelFile.Text)
        ' The LIKE filter leaves only anna's row, and New and Delete are turned off.
        Assert.Equal({"Read Only|anna|a1"}, Users(f))
        Assert.False(f.ToolStripButtonNew.Enabled)
        Assert.False(f.ToolStripButtonDel.Enabled)
        f.Dispose()

        f = OpenAs("superuser", "s1")
        Assert.Equal(3, Users(f).Count)
        Assert.True(f.ToolStripButtonNew.Enabled)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub WrongPasswordEndsTheSession()
        ' Shown opens the data file of the command line: here the test host's first argument.
        Dim hostFile = Environment.GetCommandLineArgs()(1)
        Dim list As New Class_Userlist
        list.CurrentUserList.Add("Read Write" & vbTab & "superuser" & vbTab & "s1")
        list.UserList_Save(hostFile)
        Try
            Dim f = NewWindow()
            dialogs.Expect(Of Form_Password)(Sub(p)
                                                 p.TextBoxUser.Text = "superuser"
                                                 p.TextBoxPw1.Text = "nope"
                                                 p.ButtonOk.PerformClick()
                                             End Sub).Answer(DialogResult.OK)
            Run(f, "Form1_Shown", f, EventArgs.Empty)
            ' Close in Open_File disposes this non-modal window. The IsDisposed check in
            ' Form1_Shown then stops the file dialog from opening.
            Assert.True(f.IsDisposed)
            Assert.Equal({"User / PW stimmen nicht. Exit!"}, dialogs.Messages)
        Finally
            File.Delete(hostFile & ".usr")
        End Try
    End Sub

    <Fact>
    Public Sub AddDeleteAndChangeUsersAreSaved()
        ' bob has an empty role and no password, so his saved line is "<tab>bob".
        WriteList("Read Write" & vbTab & "superuser" & vbTab & "s1", vbTab & "bob")
        Dim f = OpenAs("superuser", "s1")

        dialogs.Expect(Of Form_Password)(Sub(p)
                                             p.TextBoxUser.Text = "carl"
                                             p.TextBoxPw1.Text = "c1"
                                             p.ButtonOk.PerformClick()
                                         End Sub)
        f.ToolStripButtonNew.PerformClick()

        ' The rows are now superuser, bob and carl, so position and row 1 are bob.
        f.BindingSource1.Position = 1
        f.DataGridView1.ClearSelection()
        f.DataGridView1.Rows(1).Selected = True
        dialogs.Answer(DialogResult.Yes)
        f.ToolStripButtonDel.PerformClick()

        ' After bob is deleted, carl moves to position 1, and this edit changes his password from
        ' c1 to c2.
        f.BindingSource1.Position = 1
        dialogs.Expect(Of Form_Password)(Sub(p)
                                             p.TextBoxPw1.Text = "c2"
                                             p.ComboBoxRole.Text = "Read Write"
                                             p.ButtonOk.PerformClick()
                                         End Sub)
        f.ToolStripButton3.PerformClick()
        ' A password typed and then cancelled is not taken.
        dialogs.Expect(Of Form_Password)(Sub(p)
                                             p.TextBoxPw1.Text = "zz"
                                             p.ButtonEsc.PerformClick()
                                         End Sub)
        ' Escape makes the dialog result something other than OK, so ToolStripButton3_Click
        ' returns before writing the row.
        f.ToolStripButton3.PerformClick()
        Assert.Equal({"Read Write|superuser|s1", "Read Write|carl|c2"}, Users(f))
        SaveAndClose(f)

        Dim back As New Class_Userlist
        Assert.True(back.Check_UserPassword(dataFile, "carl", "c2"))
        ' bob was deleted, so even his empty-password line no longer exists.
        Assert.False(back.Check_UserPassword(dataFile, "bob", ""))
    End Sub

    <Fact>
    Public Sub PasswordsShowOnlyWithTheMarkerFile()
        Dim f = NewWindow()
        Assert.False(f.DataGridView1.Columns("Password").Visible)
        Assert.False(f.TextBoxCurPw.Visible)
        f.Dispose()

        ' This is the relative name Form1 checks, created in the current directory.
        File.WriteAllText("showpassword.txt", "")
        Try
            f = NewWindow()
            Assert.True(f.DataGridView1.Columns("Password").Visible)
            f.Dispose()
        Finally
            File.Delete("showpassword.txt")
        End Try
    End Sub
End Class
