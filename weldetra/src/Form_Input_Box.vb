' Implements a modal input dialog that returns either typed text or the text of a combo box. A
' caller picks one start overload, which sets which control is visible, blocks in ShowDialog and
' returns that control's text once the form closes. While the form is open, digit buttons append
' to the text box, Enter routes to OK, and one button opens a touch keyboard.
Namespace weldetra
Public Class Form_Input_Box

    ''' <summary>
    ''' One touch keyboard is created per form instance and reused each time ButtonX12 opens it.
    ''' </summary>
    Dim KB1 As New DevComponents.DotNetBar.Keyboard.TouchKeyboard
    Dim KB1_State As Boolean = False

    Private Sub Form_Input_Box_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hint for search input, explaining that % works as a wildcard at the start or end of the
        ' term.
        TbInfo.Text = "Verwenden Sie % für Wildcard (beliebige Zeichenkette) am Anfang oder Ende! Beispiel: %tee%"
    End Sub

    ''' <summary>
    ''' Text mode: preloads xtext, waits in ShowDialog until OK, Esc or the window close ends it,
    ''' then returns the text box content. The DialogResult set by OK or Esc is not read here, so
    ''' either way the current text comes back.
    ''' </summary>
    Public Function start(ByVal myheader As String, ByVal xtext As String) As String
        Me.Text = myheader
        TextBoxX1.Visible = True
        ComboBox1.Visible = False
        ComboBox1.BackColor = Color.Yellow
        TextBoxX1.Text = xtext
        Me.ShowDialog()
        Return TextBoxX1.Text

    End Function
    ''' <summary>
    ''' Combo mode hides the text box; the combo is visible only when ComboFlag is True, and
    ''' ComboBox1.Text is returned after the dialog closes.
    ''' </summary>
    Public Function start(ByVal myheader As String, ByVal ComboFlag As Boolean) As String
        Me.Text = myheader
        TextBoxX1.Visible = False
        ComboBox1.Visible = ComboFlag
        ComboBox1.Focus()
        ComboBox1.BackColor = Color.Yellow

        Me.ShowDialog()
        Return ComboBox1.Text
    End Function


    Private Sub ButtonNr1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX11.Click
        Me.TextBoxX1.Text &= "1"
    End Sub

    Private Sub ButtonNr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        Me.TextBoxX1.Text &= "2"
    End Sub

    Private Sub ButtonNr3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX9.Click
        Me.TextBoxX1.Text &= "3"
    End Sub

    Private Sub ButtonNr4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        Me.TextBoxX1.Text &= "4"
    End Sub

    Private Sub ButtonNr5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX7.Click
        Me.TextBoxX1.Text &= "5"
    End Sub

    Private Sub ButtonNr6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        Me.TextBoxX1.Text &= "6"
    End Sub

    Private Sub ButtonNr7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        Me.TextBoxX1.Text &= "7"
    End Sub

    Private Sub ButtonNr8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        Me.TextBoxX1.Text &= "8"
    End Sub

    Private Sub ButtonNr9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.TextBoxX1.Text &= "9"
    End Sub

    Private Sub ButtonNr0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Me.TextBoxX1.Text &= "0"
    End Sub

    ''' <summary>
    ''' Appends two zeros at once, so "12" becomes "1200".
    ''' </summary>
    Private Sub ButtonX_Nr00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Nr00.Click
        Me.TextBoxX1.Text &= "00"
    End Sub
    Private Sub ButtonNrClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Empties the field so the digit buttons start a new value.
        Me.TextBoxX1.Text = ""
    End Sub

    Private Sub BT_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_OK.Click
        ' Setting DialogResult on a modal form is what ends the ShowDialog call inside start.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Button_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ESC.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TextBoxX1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX1.KeyPress
        Select Case e.KeyChar
            ' Enter goes through the OK button, so the keyboard closes the dialog the same way as
            ' a click.
            Case ControlChars.Cr
                BT_OK.PerformClick()
        End Select
    End Sub

    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX12.Click
        ' Opens the touch keyboard over this form for characters the digit buttons cannot enter,
        ' such as letters or %.
        KB1.ShowKeyboard(Me, 2)
    End Sub

  
End Class
End Namespace
