' On load, lists each column of Form1.DataGridViewX1 in ListViewEx1: its name, with its header
' text as subitem.
Namespace weldetra
Public Class Form_Legende

    Private Sub Form_Legende_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each s As DataGridViewColumn In Form1.DataGridViewX1.Columns
            ListViewEx1.Items.Add(s.Name).SubItems.Add(s.HeaderText)
        Next
    End Sub
End Class
End Namespace
