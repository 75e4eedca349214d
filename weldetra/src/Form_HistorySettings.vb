' Lets the user choose which columns of a grid are kept in the printing-history setting. On load
' it lists every column name of myDGVCopy and ticks those named in the semicolon-separated
' Form1._PrintingHistoryColumns. ButtonX3 writes the ticked names back to that string and closes
' with OK.
Namespace weldetra
Public Class Form_HistorySettings
    ''' <summary>
    ''' Must be set before the form is shown, because Load reads its Columns.
    ''' </summary>
    Public myDGVCopy As DataGridView


    Private Sub Form_HistorySettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As DataGridViewColumn
        For Each c In myDGVCopy.Columns
            CheckedListBox1.Items.Add(c.Name)
        Next
        Dim tmpIndex As Integer
        Try
            Dim temp() As String = Form1._PrintingHistoryColumns.Split(";")
            For Each s As String In temp
                ' Saved names with no matching column are skipped. Any exception is swallowed, so
                ' the remaining boxes stay unticked.
                tmpIndex = CheckedListBox1.Items.IndexOf(s)
                If tmpIndex >= 0 Then
                    CheckedListBox1.SetItemChecked(tmpIndex, True)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Form1._PrintingHistoryColumns = ""
        For Each liste As String In CheckedListBox1.CheckedItems
            ' Each name gets a semicolon after it; the last one is trimmed below, so ticking A and B stores "A;B".
            Form1._PrintingHistoryColumns = Form1._PrintingHistoryColumns & liste & ";"
        Next
        Form1._PrintingHistoryColumns = Form1._PrintingHistoryColumns.TrimEnd(";"c)
        ' Returning OK tells the caller that the setting was rewritten.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
End Namespace
