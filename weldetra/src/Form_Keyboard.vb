Namespace weldetra
''' <summary>
''' A numeric on-screen keypad dialog: the digit buttons build up a string in TextBox1, Clear resets
''' it, and Esc or OK close the form with a DialogResult that tells a cancelled entry from a
''' confirmed one.
''' </summary>
Public Class Form_Keyboard

    Private Sub Form_Keyboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Each digit is appended to the end of the text rather than added as a number, so pressing 1
    ''' then 2 gives "12"; this handler sets no length limit.
    ''' </summary>
    Private Sub ButtonNr1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr1.Click
        TextBox1.Text += "1"
    End Sub

    Private Sub ButtonNr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr2.Click
        TextBox1.Text += "2"
    End Sub

    Private Sub ButtonNr3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr3.Click
        TextBox1.Text += "3"
    End Sub

    Private Sub ButtonNr4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr4.Click
        TextBox1.Text += "4"
    End Sub

    Private Sub ButtonNr5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr5.Click
        TextBox1.Text += "5"
    End Sub

    Private Sub ButtonNr6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr6.Click
        TextBox1.Text += "6"
    End Sub

    Private Sub ButtonNr7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr7.Click
        TextBox1.Text += "7"
    End Sub

    Private Sub ButtonNr8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr8.Click
        TextBox1.Text += "8"
    End Sub

    Private Sub ButtonNr9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr9.Click
        TextBox1.Text += "9"
    End Sub

    Private Sub ButtonNr0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr0.Click
        TextBox1.Text += "0"
    End Sub

    ''' <summary>
    ''' Clear empties the whole entry instead of removing only the last digit.
    ''' </summary>
    Private Sub ButtonNrClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNrClr.Click
        TextBox1.Text = ""
    End Sub

    Private Sub ButtonEsc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEsc.Click
        ' DialogResult is set before Close so that a ShowDialog call on this form returns Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' This follows the same order as Esc but returns OK, so the digits in TextBox1 count as
        ' confirmed.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
End Namespace
