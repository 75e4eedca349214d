' Users, passwords, lock files and encryption: the .usr login in Class_Open, the user
' administration (Form_UserAdministration), the .~ lock file and the .AES encryption switch.
Public Class UserTests
    ''' <summary>
    ''' This is the login name of the account running the tests, which lines written with it must
    ''' match to count as the current user.
    ''' </summary>
    Private Shared ReadOnly UserName As String = Environment.UserName

    ''' <summary>Writes a user list for the data file name in App.Folder, as UserAccounting does.</summary>
    Private Shared Function WriteUsers(name As String, ParamArray lines As String()) As String
        App.Main()
        ' The returned path has no .usr suffix, so the same name can then go to App.Open and the
        ' list lies next to that data file.
        Dim file = Path.Combine(App.Folder, name)
        Dim list As New Class_Userlist
        ' Each line is one user, as role, user and password joined by tabs, as the callers build
        ' them.
        list.CurrentUserList.AddRange(lines)
        list.UserList_Save(file & ".usr")
        Return file
    End Function

    ''' <summary>Answers the next Form_InputBoxStandard (password prompt) with text and OK.</summary>
    Private Shared Sub Password(text As String)
        ' Every caller queues this answer before the action that shows the prompt.
        App.Dialogs.Expect(Of Form_InputBoxStandard)(Sub(d)
                                                        d.TextBoxX1.Text = text
                                                        d.ButtonX1.PerformClick()
                                                    End Sub)
    End Sub

    ''' <summary>
    ''' Runs body, in which the program goes into viewer mode, and gives the shared main window back
    ''' as it was: Form1's LabelLanViewer handler disables these for the rest of the session (the
    ''' program opens one file per start), and the other tests go on with the same window.
    ''' </summary>
    Private Shared Sub AsViewer(f As Form1, body As Action)
        ' The array is Object, so Enabled is reached by late binding for buttons and the context
        ' menu alike.
        Dim items As Object() = {f.BT_Save, f.BT_SaveAs, f.GroupPanel_Aktion, f.BT_DelItem, f.ButtonItem3, f.ButtonItem_Buchen, f.BT_Warengruppen,
                                 f.BT_Lagerorte, f.BT_Lieferanten, f.ButtonItem_Textvorlagen1, f.ButtonItem_BuchungsVorlagen, f.BT_ListScanner,
                                 f.ButtonItem_Del0Bestand, f.BT_Config, f.ButtonItem_AES, f.BT_Partlist, f.ContextMenuStrip1}
        ' The snapshot is taken before body runs, so the Finally restores exactly these states
        ' even when an assertion inside body throws.
        Dim enabled = items.Select(Function(i) CBool(i.Enabled)).ToArray()
        Dim gridReadOnly = f.DataGridViewX1.ReadOnly
        Dim autoSave = f.CheckBox_AutoSave.Checked
        Dim sqlLabel = f.Label_SqlSupport.Visible
        Try
            body()
        Finally
            For i = 0 To items.Length - 1
                items(i).Enabled = enabled(i)
            Next
            f.DataGridViewX1.ReadOnly = gridReadOnly
            f.CheckBox_AutoSave.Checked = autoSave
            f.Label_SqlSupport.Visible = sqlLabel
            ' LabelLanViewer is hidden rather than restored, so later visibility checks start from
            ' False.
            f.LabelLanViewer.Visible = False
        End Try
    End Sub

    <Fact>
    Public Sub LoginChecksThePasswordAndTheRole()
        App.Run(Sub()
                    Dim f = App.Main()
                    ' The current user's password is geheim, and the first prompt is answered with
                    ' a wrong one.
                    WriteUsers("login.xml", "Read Write" & vbTab & "superuser" & vbTab & "s1", "Read Write" & vbTab & UserName & vbTab & "geheim")
                    Password("falsch")
                    ' This OK answers the message shown for the wrong password; the open must then
                    ' end in InvalidOperationException.
                    App.Dialogs.Answer(DialogResult.OK)
                    Assert.Throws(Of InvalidOperationException)(Sub() App.Open("login.xml", {"A100", "Schraube", 5D}))
                    Assert.StartsWith("User hat keine Berechtigung", App.Dialogs.Messages.Last())

                    Password("geheim")
                    ' With the right password the open goes through in read-write mode: one row,
                    ' no viewer label, and a lock file.
                    Dim file = App.Open("login.xml", {"A100", "Schraube", 5D})
                    Assert.Equal(1, f.BindingSource1.Count)
                    Assert.False(f.LabelLanViewer.Visible)
                    Assert.True(IO.File.Exists(file & ".~"))

                    ' Read Only opens in viewer mode; a line with a role alone is passed over.
                    WriteUsers("readonly.xml", "Read Only" & vbTab & UserName & vbTab & "r1")
                    Password("r1")
                    ' The OK answers the Read Only notice that is checked after AsViewer returns.
                    App.Dialogs.Answer(DialogResult.OK)
                    ' AsViewer gives the window back afterwards, so later parts still find Save
                    ' and the other controls as they were.
                    AsViewer(f, Sub()
                                    App.Open("readonly.xml", {"A100", "Schraube", 5D})
                                    Assert.True(f.LabelLanViewer.Visible)
                                    Assert.Equal("USR Viewer", f.LabelLanViewer.Text)
                                    Assert.False(f.BT_Save.Enabled)
                                End Sub)
                    Assert.StartsWith("Prüfung Benutzerrechte: Read Only!", App.Dialogs.Messages.Last())

                    WriteUsers("onefield.xml", "Read Write", "Read Write" & vbTab & UserName & vbTab & "x")
                    Password("x")
                    ' The open must end in read-write mode, with no viewer label, even though the
                    ' list's first line holds only a role.
                    App.Dialogs.Answer(DialogResult.OK)
                    App.Open("onefield.xml", {"A100", "Schraube", 5D})
                    Assert.False(f.LabelLanViewer.Visible)
                End Sub)
    End Sub

    ''' <summary>
    ''' User and role are set only when given, so Nothing leaves whatever the form shows already; OK
    ''' is pressed last.
    ''' </summary>
    Private Shared Sub PasswordForm(user As String, pw As String, Optional role As String = Nothing)
        App.Dialogs.Expect(Of Form_Password)(Sub(p)
                                                 If user IsNot Nothing Then p.TextBoxUser.Text = user
                                                 p.TextBoxPw1.Text = pw
                                                 If role IsNot Nothing Then p.ComboBoxRole.Text = role
                                                 p.ButtonOk.PerformClick()
                                             End Sub)
    End Sub

    ''' <summary>
    ''' Each row flattens to Role|User|Password, so a whole list compares in one Assert.Equal. It
    ''' walks the binding source, so it yields what the form exposes, not what the file holds.
    ''' </summary>
    Private Shared Function Rows(u As Form_UserAdministration) As List(Of String)
        Dim result As New List(Of String)
        For Each row As DataRowView In u.BS_UserList
            result.Add(row("Role").ToString() & "|" & row("User").ToString() & "|" & row("Password").ToString())
        Next
        Return result
    End Function

    <Fact>
    Public Sub UserAdministrationAddsDeletesAndChangesUsersUnderItsLock()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim file = App.Open("admin.xml", {"A100", "Schraube", 5D})
                    Dim seen As List(Of String) = Nothing
                    Dim locked, pwShown, canAdd As Boolean
                    Dim gridAfterAdd, gridAtEnd As Integer
                    ' A new list starts with superuser/superuser, who sees every row.
                    App.Dialogs.Answer(DialogResult.Yes).Answer(DialogResult.OK)
                    ' The handler posts its work with BeginInvoke so it runs once the modal form
                    ' is up. Results go into locals because the asserts run only after the click
                    ' at 165 returns.
                    App.Dialogs.Expect(Of Form_UserAdministration)(
                        Sub(u) u.BeginInvoke(New Action(
                            Sub()
                                ' The .usr.~ lock must exist while the form is open and must be
                                ' gone once it is left.
                                locked = IO.File.Exists(file & ".usr.~")
                                pwShown = u.DataGridViewX1.Columns("Password").Visible
                                ' Each add is answered by one queued PasswordForm: first the
                                ' current user with a1, then bob with b1. That gives 3 grid rows
                                ' with superuser.
                                u.BindingNavigatorAddNewItem.PerformClick()
                                u.BindingNavigatorAddNewItem.PerformClick()
                                gridAfterAdd = u.DataGridViewX1.Rows.Count
                                ' Position 2 and grid row 2 both point at bob's row; the Yes
                                ' queued after his PasswordForm confirms the deletion.
                                u.BS_UserList.Position = 2
                                u.DataGridViewX1.ClearSelection()
                                u.DataGridViewX1.Rows(2).Selected = True
                                u.BindingNavigatorDeleteItem.PerformClick()
                                ' Position 1 is the current user's row. Its settings are answered
                                ' with password a2 and role Read Write, and the user name is left
                                ' as shown.
                                u.BS_UserList.Position = 1
                                u.BT_UserSettings.PerformClick()
                                seen = Rows(u)
                                gridAtEnd = u.DataGridViewX1.Rows.Count
                                u.BT_Exit.PerformClick()
                            End Sub)))
                    PasswordForm(UserName, "a1")
                    PasswordForm("bob", "b1")
                    App.Dialogs.Answer(DialogResult.Yes)
                    PasswordForm(Nothing, "a2", "Read Write")
                    ' These serve the exit; Pending being 0 afterwards proves every queued answer
                    ' and form handler was used.
                    App.Dialogs.Answer(DialogResult.Yes).Answer(DialogResult.OK).Answer(DialogResult.OK)
                    ' Everything queued above runs inside this click.
                    f.BT_Userverwaltung.PerformClick()
                    Assert.Equal(0, App.Dialogs.Pending)
                    Assert.True(locked)
                    Assert.False(pwShown)
                    ' The grid shows the list's rows, no more, after adding and at the end.
                    Assert.Equal({3, 2}, {gridAfterAdd, gridAtEnd})
                    ' Superuser keeps the default password, the current user's a1 became a2, and
                    ' bob is gone.
                    Assert.Equal({"Read Write|superuser|superuser", "Read Write|" & UserName & "|a2"}, seen)
                    Assert.False(IO.File.Exists(file & ".usr.~"))

                    ' Written encrypted; read back by Class_Userlist (UserAccounting's has the same key and AE_Secure).
                    Assert.DoesNotContain("superuser", IO.File.ReadAllText(file & ".usr", Text.Encoding.GetEncoding(1252)))
                    ' A fresh Class_Userlist reads the encrypted file back to the same tab-joined
                    ' lines.
                    Dim back As New Class_Userlist
                    back.UserList_Read(file & ".usr")
                    Assert.Equal({"Read Write" & vbTab & "superuser" & vbTab & "superuser", "Read Write" & vbTab & UserName & vbTab & "a2"}, back.CurrentUserList.Cast(Of String)())

                    ' Another user logs in and sees only the own row, also when it is not the list's last.
                    WriteUsers("admin.xml", "Read Write" & vbTab & "superuser" & vbTab & "superuser", "Read Write" & vbTab & UserName & vbTab & "a2", "Read Only" & vbTab & "bernd" & vbTab & "b1")
                    ' Only the password is typed; the user field keeps what the form shows, which
                    ' must match the current user's line.
                    PasswordForm(Nothing, "a2")
                    App.Dialogs.Expect(Of Form_UserAdministration)(
                        Sub(u) u.BeginInvoke(New Action(
                            Sub()
                                ' The settings click here is answered by the Form_Password below,
                                ' which types zz and then cancels.
                                u.BT_UserSettings.PerformClick()
                                seen = Rows(u)
                                ' The add button must be disabled for a user who is not superuser.
                                canAdd = u.BindingNavigatorAddNewItem.Enabled
                                u.BT_Exit.PerformClick()
                            End Sub)))
                    ' A new password typed and then cancelled is not taken.
                    App.Dialogs.Expect(Of Form_Password)(Sub(p)
                                                             p.TextBoxPw1.Text = "zz"
                                                             p.ButtonEsc.PerformClick()
                                                         End Sub)
                    ' No and OK answer the prompts that follow within this click; Pending 0 again
                    ' shows none was left over.
                    App.Dialogs.Answer(DialogResult.No).Answer(DialogResult.OK)
                    f.BT_Userverwaltung.PerformClick()
                    Assert.Equal(0, App.Dialogs.Pending)
                    Assert.False(canAdd)
                    ' The password is still a2, so the cancelled entry was dropped.
                    Assert.Equal({"Read Write|" & UserName & "|a2"}, seen)

                    ' While the lock is held, the administration is refused.
                    IO.File.WriteAllText(file & ".usr.~", "anna")
                    App.Dialogs.Answer(DialogResult.OK)
                    f.BT_Userverwaltung.PerformClick()
                    Assert.StartsWith("Benutzerverwaltung wird gerade bearbeitet", App.Dialogs.Messages.Last())
                    Assert.True(IO.File.Exists(file & ".usr.~"))
                End Sub)
    End Sub

    ''' <summary>Opens an existing data file as the open dialog does (App.Open writes a new one).</summary>
    Private Shared Function Reopen(file As String) As Boolean
        ' Both tables are cleared so rows from the previous open do not add to the counts checked
        ' after reopening.
        Form1.DT_Artikel.Clear()
        Form1.DT_LogFile.Clear()
        Return New Form_Open().OpenXmlFile(file)
    End Function

    <Fact>
    Public Sub LockFileNamesTheOwnerAndASecondOpenIsViewerOnly()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim file = App.Open("lock.xml", {"A100", "Schraube", 5D})
                    ' The lock text holds tab-separated lines for the software user, the computer
                    ' name and the IP address.
                    Dim lockText = IO.File.ReadAllText(file & ".~")
                    Assert.Contains("Software User:" & vbTab & f.TextBoxUser.Text, lockText)
                    Assert.Contains("Computer:" & vbTab & Environment.MachineName, lockText)
                    Assert.Contains("IP Adress:" & vbTab, lockText)
                    Assert.True(f.LabelRWExclusive.Visible)

                    Dim shown As String = Nothing
                    ' The handler captures the shown text and closes the form, so BT_Besitzer must
                    ' display the lock file unchanged.
                    App.Dialogs.Expect(Of Form_LOCKFile)(Sub(l)
                                                            shown = l.RichTextBox1.Text
                                                            l.Close()
                                                        End Sub)
                    f.BT_Besitzer.PerformClick()
                    Assert.Equal(lockText, shown)

                    ' Saving with closing removes the owner's lock.
                    Dim opener As New Class_Open
                    ' The same opener is reused later for the viewer's save attempt.
                    opener.DoSpeichernFunction(True, file)
                    Assert.False(IO.File.Exists(file & ".~"))
                    Assert.False(f.LabelRWExclusive.Visible)

                    ' A held lock (here from the first of two opens) gives the LAN viewer, which does not save.
                    App.Open("lock.xml", {"A100", "Schraube", 5D})
                    ' Only messages after this mark are counted at the end.
                    Dim seen = App.Dialogs.Messages.Count
                    ' The two OKs answer the two "already being edited" notices counted at the
                    ' end.
                    App.Dialogs.Answer(DialogResult.OK).Answer(DialogResult.OK)
                    AsViewer(f, Sub()
                                    Assert.True(Reopen(file))
                                    Assert.True(f.LabelLanViewer.Visible)
                                    Assert.Equal("LAN Viewer", f.LabelLanViewer.Text)
                                    opener.DoSpeichernFunction(True, file)
                                End Sub)
                    ' The lock survives because the viewer's save neither writes nor releases it.
                    Assert.True(IO.File.Exists(file & ".~"))
                    Assert.Equal(2, App.Dialogs.Messages.Skip(seen).Count(Function(m) m.StartsWith("Hinweis: Die gewünschte Datei wird bereits bearbeitet")))
                End Sub)
    End Sub

    ''' <summary>Answers the next InputBox: text and OK, or Nothing to cancel.</summary>
    Private Shared Sub Input(text As String)
        ' The handler takes any Form. Cancel is set through DialogResult; otherwise the first
        ' TextBox gets the text and the form's AcceptButton is pressed.
        App.Dialogs.Expect(Of Form)(Sub(x)
                                        If text Is Nothing Then
                                            x.DialogResult = DialogResult.Cancel
                                        Else
                                            x.Controls.OfType(Of TextBox)().First().Text = text
                                            x.AcceptButton.PerformClick()
                                        End If
                                    End Sub)
    End Sub

    ''' <summary>
    ''' The key is Form1.KeyAddon followed by the password, with 4096 as block size. The plain copy
    ''' is deleted in Finally even when DecryptFile fails and Nothing is returned.
    ''' </summary>
    Private Shared Function Decrypted(file As String, pw As String) As String
        Dim plain = Path.Combine(App.Folder, "plain.tmp")
        Try
            If Not AE_Secure.DecryptFile(file, plain, Form1.KeyAddon & pw, 4096) Then Return Nothing
            Return IO.File.ReadAllText(plain)
        Finally
            IO.File.Delete(plain)
        End Try
    End Function

    <Fact>
    Public Sub EncryptionOnWritesEncryptedFilesThatReopenWithThePasswordAndOffWritesThemPlain()
        App.Run(Sub()
                    Dim f = App.Main()
                    ' Long texts make the file span several of AE_Secure's 4096 byte blocks.
                    Dim file = App.Open("aes.xml", Enumerable.Range(1, 30).Select(Function(i) New Object() {"A" & i, "Schraube " & New String("x"c, 200), CDec(i)}).ToArray())
                    ' Metall gives the .conf a known entry, Wg:Metall, to look for once it is
                    ' encrypted.
                    Form1.GBListWaregroups.Add("Metall")

                    ' A cancelled password switches nothing on.
                    App.Dialogs.Answer(DialogResult.Yes)
                    Input(Nothing)
                    f.ButtonItem28.PerformClick()
                    Assert.False(IO.File.Exists(file & ".AES"))
                    Assert.False(f.Label_AESSecurity.Visible)

                    ' The second attempt answers Yes, the password geheim, and OK for the closing
                    ' notice.
                    App.Dialogs.Answer(DialogResult.Yes)
                    Input("geheim")
                    App.Dialogs.Answer(DialogResult.OK)
                    f.ButtonItem28.PerformClick()
                    Assert.Equal(0, App.Dialogs.Pending)
                    Assert.True(IO.File.Exists(file & ".AES"))
                    Assert.True(f.Label_AESSecurity.Visible)
                    ' The data file no longer holds plain text, yet data, conf and log all decrypt
                    ' with geheim.
                    Assert.DoesNotContain("Schraube", IO.File.ReadAllText(file))
                    Assert.Contains("Schraube", Decrypted(file, "geheim"))
                    Assert.Contains("Wg:Metall", Decrypted(file & ".conf", "geheim"))
                    Assert.NotNull(Decrypted(file & ".log", "geheim"))

                    ' Saved and closed, then opened again with the password.
                    Dim opener As New Class_Open
                    opener.DoSpeichernFunction(True, file)
                    Assert.DoesNotContain("Schraube", IO.File.ReadAllText(file))
                    ' The group list is cleared, so finding Metall after reopening can only come
                    ' from the decrypted .conf.
                    Form1.GBListWaregroups.Clear()
                    ' The .AES file makes the reopen ask for the password.
                    Password("geheim")
                    Assert.True(Reopen(file))
                    Assert.Equal(30, f.BindingSource1.Count)
                    ' Row index 29 is the 30th row, so A30 shows that all rows, across several
                    ' blocks, came back in order.
                    Assert.Equal("A30", Form1.DT_Artikel.Rows(29)("ArtNr"))
                    Assert.True(Form1.GBListWaregroups.Contains("Metall"))

                    ' ButtonItem29 switches encryption off: Yes confirms it, and OK answers the
                    ' closing notice.
                    App.Dialogs.Answer(DialogResult.Yes).Answer(DialogResult.OK)
                    f.ButtonItem29.PerformClick()
                    Assert.False(IO.File.Exists(file & ".AES"))
                    Assert.False(f.Label_AESSecurity.Visible)
                    Assert.Contains("Schraube", IO.File.ReadAllText(file))
                    Assert.Contains("Wg:Metall", IO.File.ReadAllText(file & ".conf"))
                    ' GBListWaregroups is shared Form1 state, so Metall is removed to keep it out
                    ' of later tests.
                    Form1.GBListWaregroups.Remove("Metall")
                End Sub)
    End Sub
End Class
