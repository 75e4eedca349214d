' A dialog that closes and reports OK to its caller when the OK button or any item in its list is
' clicked.
Namespace weldetra
Public Class Form_SelectWg

    Private Sub Form_SelectWg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button_OKExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OKExit.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Close()

    End Sub

    ''' <summary>
    ''' Clicking an item confirms at once, so no separate OK press is needed.
    ''' </summary>
    Private Sub ListBoxAdv1_ItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxAdv1.ItemClick

        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

End Class
End Namespace
