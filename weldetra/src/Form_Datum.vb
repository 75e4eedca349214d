' Dialog form whose OK button reports OK to its caller and closes it; loading does nothing.
Namespace weldetra
Public Class Form_Datum

   Private Sub From_Datum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

   End Sub

   Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click

      ' Code that opened this form with ShowDialog receives this OK value once it closes.
      DialogResult = DialogResult.OK

      Me.Close()
   End Sub
End Class
End Namespace
