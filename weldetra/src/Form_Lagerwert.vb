' Totals the rows currently exposed by Form1's BindingSource1 into a stock sum, two price sums and
' a row count, and labels the two price sums with the headers of Form1's PR1 and PR2 grid columns.
Namespace weldetra
Public Class Form_Lagerwert
    Private Sub Form_Lagerwert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Lagerwerte"
        Me.Label2.Text = "Aktueller Lagerwert:"
        Me.Label3.Text = "Bestände:"
        Me.Label4.Text = "Anzahl Positionen:"
        ' The headers are read at load time, so the two total captions match whatever the main
        ' grid currently shows.
        Me.LabelX1.Text = Form1.DataGridViewX1.Columns("PR1").HeaderText
        Me.LabelX2.Text = Form1.DataGridViewX1.Columns("PR2").HeaderText
    End Sub

    Private Sub Form_Lagerwert_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Cursor = Cursors.WaitCursor
        Dim Summe As Decimal = 0
        Dim Summe2 As Decimal = 0
        Dim Bestand As Decimal = 0
        ' Enumerating the binding source rather than the table counts only the rows its current
        ' filter leaves visible.
        For Each DRV As DataRowView In Form1.BindingSource1
            ' If any read or comparison in a row throws, the rest of that row is skipped, but
            ' amounts already added from it stay in the totals.
            Try
                ' Only positive values are added, so quantities 5, -2 and 3 give a stock total of
                ' 8.
                If DRV.Item("StockQty") > 0 Then
                    Dim sum_bestand As Decimal
                    sum_bestand = DRV.Item("StockQty")
                    Bestand = Bestand + sum_bestand
                End If

                If DRV.Item("SumPR1") > Decimal.Zero Then
                    Dim sum_user As Decimal
                    sum_user = DRV.Item("SumPR1")
                    Summe = Summe + sum_user
                End If
                If DRV.Item("SumPR2") > Decimal.Zero Then
                    Dim sum_user As Decimal
                    sum_user = DRV.Item("SumPR2")
                    Summe2 = Summe2 + sum_user
                End If

            Catch ex As Exception

            End Try

        Next
        Me.Cursor = Cursors.Default
        TextBoxBestand.Text = Bestand.ToString
        TextBoxSumme.Text = Summe.ToString(Form1.Decimal_Currency)
        TB_Summe2.Text = Summe2.ToString(Form1.Decimal_Currency)
        ' Counts every row in the binding source, including rows whose values were skipped above.
        TextBoxPos.Text = Form1.BindingSource1.Count.ToString
        LabelDateTime.Text = Date.Now
    End Sub
End Class
End Namespace
