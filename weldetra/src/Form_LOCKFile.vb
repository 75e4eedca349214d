' Shows the text of the lock file named by LockFile, lets the user open the data folder, and
' deletes the lock file after two checks. The caller sets LockFile before showing the form,
' because the Shown handler reads it. Deletion needs a Yes answer and then a user name that
' matches Form1's user box.
Namespace weldetra
Public Class Form_LOCKFile
    ''' <summary>
    ''' Set this before the form is shown; a read failure only raises an error box and leaves the
    ''' text empty.
    ''' </summary>
    Public LockFile As String = ""
    Private Sub Form_LOCKFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Zeigt Infos, WER + WANN die Datei im RW Exclusiv Mode geöffnet hat und Veränderungen durchführen kann!"
        ButtonX2.Enabled = False
    End Sub
    Private Sub Form_LOCKFile_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        RichTextBox1.Clear()
        Try
            RichTextBox1.Text = My.Computer.FileSystem.ReadAllText(LockFile)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR Reading LOCK File", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Nothing happens if the folder does not exist.
        If IO.Directory.Exists(Form1.DataPfad) Then Process.Start("explorer.exe", Form1.DataPfad)
    End Sub
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' sender.text is late-bound and puts the clicked button's caption in the dialog titles.
        If MessageBox.Show("Wirklich löeschen? Sind Sie sicher?", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.No Then Exit Sub
        ' Deletion continues only when the typed name equals Form1.TextBoxUser.Text.
        If (InputBox("User:", sender.text)) <> Form1.TextBoxUser.Text Then
            MessageBox.Show("User falsch. Löschen verweigert!", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Try
            IO.File.Delete(LockFile)
            MessageBox.Show("OK! Please restart software NOW!", sender.text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR Deleting LOCK File", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
        ' The form closes whether the delete succeeded or failed.
        Me.Close()
    End Sub
End Class
End Namespace
