Namespace weldetra
Public Class Web_Viewer
    ''' <summary>
    ''' Path of the per-user settings file. It holds four lines in a fixed order: target host, user,
    ''' password and browser address. Load reads the lines in the same order that SaveValues writes
    ''' them, so a change to one routine must be matched in the other.
    ''' </summary>
    Dim WebViewerIni As String = Application.UserAppDataPath & "\webviewer.ini"

    Private Sub Web_Viewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form1's values are applied first. They remain only when no settings file exists or it
        ' cannot be opened.
        Set2Default()
        ' In demo mode the config button is disabled, so GroupPanel1 cannot be unlocked through
        ' ButtonX_Config_Click.
        If Form1.LabelDemo.Visible Then
            ButtonX_Config.Enabled = False
        End If


        If System.IO.File.Exists(WebViewerIni) Then
            If Form1.Button_DebugMode.Checked Then
                MessageBox.Show("Use WebViewer INI Values!")
            End If
            Dim sr As IO.StreamReader
            Try
                sr = New IO.StreamReader(WebViewerIni)
            Catch ex As Exception
                Exit Sub
            End Try
            Try

                ' If the file is short, ReadLine returns Nothing at end of file, which leaves the
                ' remaining boxes empty instead of keeping the defaults.
                TextBoxZiel.Text = sr.ReadLine
                TextBoxUser.Text = sr.ReadLine
                TextBoxPassword.Text = sr.ReadLine
                TextBoxWeb.Text = sr.ReadLine
            Catch ex As Exception

            End Try
            sr.Close()
        
        End If


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_StartTransfer.Click
        ' Nothing is sent when Form1's binding source has no rows.
        If Form1.BindingSource1.Count <= 0 Then
            Exit Sub
        End If
        Dim result As DialogResult = MessageBox.Show("You computer needs internet access to use this function! Continue?", "Start WebViewer Transfer", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.No Then
            Exit Sub
        End If
        Dim host As String = TextBoxZiel.Text
        ' Only the text before the first slash is pinged, so "srv/dir" gives "srv". A slash at
        ' index 0 leaves the text unchanged.
        Dim anz As Integer = host.IndexOf("/"c)
        If anz > 0 Then
            host = host.Substring(0, anz)
        End If
        Try
            ' Ping can throw, for example on a name that does not resolve. The Catch reports that
            ' message instead of the not-reachable one.
            If Not My.Computer.Network.Ping(host) Then
                MessageBox.Show("HOST Computer not reachable!", "WebViewer Ping", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "WebViewer ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Table "artikelsatz" is exported to a fixed file name in the temp folder.
        Dim Filename As String = IO.Path.GetTempPath & "pellerix-lite.xml"
        Save_File_XML(Filename, Form1.DS1.Tables("artikelsatz"), False)

        Dim Dest As String = Filename
        ' Dest is the bare file name after the last backslash. It is appended to the full
        ' TextBoxZiel text, including any path part, to build the FTP address.
        Dim pos As Integer = Filename.LastIndexOf("\"c)
        If pos > 0 Then Dest = Filename.Substring(pos + 1)
        If Form1.Button_DebugMode.Checked Then
            MsgBox(Filename & vbCrLf & Dest)
        End If

        Try
            ' True shows the progress dialog, and 100 is the connection timeout in milliseconds.
            My.Computer.Network.UploadFile(Filename, "ftp://" & TextBoxZiel.Text & "/" & Dest, TextBoxUser.Text, TextBoxPassword.Text, True, 100)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "** WebViewer FTP ERROR **", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' The temp file is deleted whether the upload succeeded or failed.
        System.IO.File.Delete(Filename)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_ViewBrowser.Click
        ' The address text is handed to the shell, which opens it with its default handler.
        System.Diagnostics.Process.Start(TextBoxWeb.Text)
    End Sub

    Private Sub TextBoxZiel_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxZiel.Enter
        ' Entering the target box clears the user and password, so they must be typed again, and
        ' it enables saving.
        TextBoxUser.Text = ""
        TextBoxPassword.Text = ""
        ButtonX_SaveValues.Enabled = True
    End Sub
    Private Sub Set2Default()
        TextBoxZiel.Text = Form1.TransferHostIp
        TextBoxUser.Text = Form1.TransferUser
        TextBoxPassword.Text = Form1.TransferPw
        TextBoxWeb.Text = Form1.transferWeb
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Exit.Click
        Me.Close()
    End Sub

    Private Sub ButtonX_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Default.Click
        ' Deleting the settings file means the next load also falls back to Form1's values.
        Set2Default()
        ButtonX_SaveValues.Enabled = False
        IO.File.Delete(WebViewerIni)
    End Sub

    Private Sub ButtonX_SaveValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_SaveValues.Click
        Dim sw As IO.StreamWriter
        Try
            ' The settings file is overwritten on every save.
            sw = New IO.StreamWriter(WebViewerIni)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Writing WebViewer File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        sw.WriteLine(TextBoxZiel.Text)
        sw.WriteLine(TextBoxUser.Text)
        sw.WriteLine(TextBoxPassword.Text)
        sw.WriteLine(TextBoxWeb.Text)
        sw.Close()
    End Sub

    Private Sub ButtonX_Config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Config.Click
        ' Unlocks the settings panel. This button is disabled on load in demo mode.
        GroupPanel1.Enabled = True

    End Sub
End Class
End Namespace
