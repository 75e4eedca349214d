' Dialog for entering a filter in TB_Filter: ButtonX20 empties it, and ButtonX19 closes the dialog
' with result OK. TextChanged disables ButtonX19 whenever the text box becomes empty, so the
' caller cannot get OK with an empty filter after an edit.
Namespace weldetra
Public Class Form_HistoryFilterAnpassen
    Dim xFilterDate As String = ""


    Private Sub Form_ListenSelector_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub


    Private Sub ButtonX20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX20.Click
        TB_Filter.Text = ""
    End Sub

    Private Sub ButtonX19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX19.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub TB_Filter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Filter.TextChanged
        ' Clearing through ButtonX20 also raises this event, which disables ButtonX19 again.
        If String.IsNullOrEmpty(TB_Filter.Text) Then
            ButtonX19.Enabled = False
        Else
            ButtonX19.Enabled = True
        End If


    End Sub
End Class
End Namespace
