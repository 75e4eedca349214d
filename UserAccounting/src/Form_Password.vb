''' <summary>
''' Form holding a password box whose characters are masked or shown depending on a checkbox.
''' </summary>
Public Class Form_Password
    Private Sub Form_Password_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking the box reveals the typed password.
        If CheckBox1.Checked Then
            TextBoxPw1.PasswordChar = ""
        Else
            TextBoxPw1.PasswordChar = "*"
        End If
    End Sub
End Class
