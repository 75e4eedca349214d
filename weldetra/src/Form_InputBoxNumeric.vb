' A numeric entry dialog built from one text box, a keypad of digit buttons, a clear button and an
' OK button. Keypad buttons append fixed digits to the text, while typed keys are filtered in
' KeyPress. Pressing Enter in the box clicks OK, so typing and the keypad both end in the same OK
' close.
Namespace weldetra
Public Class Form_InputBoxNumeric
    Private Sub Form_InputBoxNumeric_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

    Private Sub BT_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_OK.Click
        ' ShowDialog returns this value to the caller once the form closes, which tells it that OK
        ' was chosen.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonX_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_1.Click
        ' Keypad buttons always append at the end of the text, whatever the caret position or
        ' selection. Changing Text in code raises no KeyPress, so these appends skip the key
        ' filter below.
        TextBoxX1.Text += "1"
    End Sub

    Private Sub ButtonX_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_2.Click
        TextBoxX1.Text += "2"
    End Sub

    Private Sub ButtonX_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_3.Click
        TextBoxX1.Text += "3"
    End Sub

    Private Sub ButtonX_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_4.Click
        TextBoxX1.Text += "4"
    End Sub

    Private Sub ButtonX_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_5.Click
        TextBoxX1.Text += "5"
    End Sub

    Private Sub ButtonX_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_6.Click
        TextBoxX1.Text += "6"
    End Sub

    Private Sub ButtonX_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_7.Click
        TextBoxX1.Text += "7"
    End Sub

    Private Sub ButtonX_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_8.Click
        TextBoxX1.Text += "8"
    End Sub

    Private Sub ButtonX_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_9.Click
        TextBoxX1.Text += "9"
    End Sub

    Private Sub ButtonX_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_0.Click
        TextBoxX1.Text += "0"
    End Sub

    Private Sub ButtonX_00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_00.Click
        ' Appends two zeros in one press, so "5" becomes "500".
        TextBoxX1.Text += "00"
    End Sub

    Private Sub ButtonX_Clr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Clr.Click
        ' Assigning Nothing to a TextBox's Text leaves the box empty.
        TextBoxX1.Text = Nothing
    End Sub

    Private Sub TextBoxX1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX1.KeyPress
        ' Control keys pass so Backspace and Enter still work. Comma and period both pass, as the
        ' decimal mark of the current culture, any number of times, so the text is not always a
        ' parseable number.
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = ","c Or e.KeyChar = "."c) Then
            ' Handled drops the key before it reaches the box, so typing "a" adds nothing.
            e.Handled = True
        End If
        ' The swap comes after the filter, so under a culture that uses a period, a typed comma is
        ' inserted as a period.
        If e.KeyChar = ","c Or e.KeyChar = "."c Then e.KeyChar = CChar(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        Select Case e.KeyChar
            ' Enter is the control character 13, which passed the filter above; clicking OK closes
            ' the dialog with the OK result.
            Case Chr(Keys.Enter)
                BT_OK.PerformClick()
        End Select
    End Sub
End Class
End Namespace
