' Form that closes with an OK result when its OK button is clicked.
Namespace weldetra
Public Class From_Datum

    Private Sub From_Datum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        ' Set before Close so a ShowDialog caller receives OK.
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub


End Class
End Namespace
