' Closes the dialog from its exit button, always reporting OK to the caller.
Namespace weldetra
Public Class Form_ChangeINI


    Private Sub ButtonX_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Exit.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
End Namespace
