' Modal input dialog that shows a caption, a prompt and a text box, optionally masked for
' passwords, then returns control to the caller once closed. The entered text stays in TextBoxX1
' as the result: OK or Enter keeps it, while cancel empties it first.
Imports DevComponents.DotNetBar.Keyboard
Namespace weldetra
Public Class Form_InputBoxStandard

    Dim KB1 As New TouchKeyboard
    Dim KB1_State As Boolean = False

    Sub Form_Start(ByVal mytitle As String, ByVal myLabel As String, ByVal myPW As Boolean)
        Text = mytitle
        LabelX1.Text = myLabel
        Select Case myPW
            Case True
                CheckBox_ShowPasswordInput.Visible = True
                TextBoxX1.PasswordChar = ("*")
            Case False
                CheckBox_ShowPasswordInput.Visible = False
                TextBoxX1.PasswordChar = ""

        End Select
        ' ShowDialog blocks until the form closes, so the caption, prompt and masking must all be
        ' set before this call.
        ShowDialog()
    End Sub

    Private Sub Form_InputBoxStandard_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ' Clearing before closing makes a cancelled dialog look the same as an empty entry.
        TextBoxX1.Text = ""
        Me.Close()

    End Sub

    Private Sub BT_Keyboard_Click(sender As Object, e As EventArgs) Handles BT_Keyboard.Click
        ' Focus goes to the text box first so the touch keypad's keystrokes land there.
        TextBoxX1.Focus()
        KB1.ShowKeyboard(Me, DevComponents.DotNetBar.Keyboard.TouchKeyboardStyle.ExtendedNumericKeypad)
    End Sub

    Private Sub CheckBoxX1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_ShowPasswordInput.CheckedChanged
        ' This box is only made visible in password mode.
        Select Case CheckBox_ShowPasswordInput.Checked
            Case True
                TextBoxX1.PasswordChar = ("")
            Case False
                TextBoxX1.PasswordChar = ("*")
        End Select

    End Sub

    Private Sub TextBoxX1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX1.KeyPress
        Select Case e.KeyChar
            ' Enter acts like pressing OK.
            Case ChrW(Keys.Enter)
                ButtonX1.PerformClick()
        End Select
    End Sub

End Class
End Namespace
