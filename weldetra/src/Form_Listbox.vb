' One click on a ListBoxAdv1 item closes the dialog with result OK.
Namespace weldetra
Public Class Form_Listbox

    Private Sub ListBoxAdv1_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxAdv1.ItemClick
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
End Namespace
