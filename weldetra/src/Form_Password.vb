' Lets the user reveal or hide the password typed into the text box by toggling a checkbox on the
' form.
Namespace weldetra
Public Class Form_Password

    Private Sub Form_Password_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX1.CheckedChanged
        ' When checked, the typed password is shown as plain text; unchecking masks each character
        ' with an asterisk again.
        If CheckBoxX1.Checked Then
            TextBoxPw1.PasswordChar = ""
        Else
            TextBoxPw1.PasswordChar = "*"
        End If
    End Sub
End Class
End Namespace
