Namespace weldetra
Public Class Class_ChangeValues

    ''' <summary>
    ''' The user confirms once. Then each selected grid row is found in BindingSource1 by its Idx
    ''' and gets myField set, to DBNull when myValue is empty or Nothing. In SQL open mode the value
    ''' is also written through SQLUpdateItem_Fieldx.
    ''' </summary>
    Public Sub ChangeFx2(ByVal myHeadline As String, ByVal myField As String, ByVal myValue As String)
        If MessageBox.Show(Form1.DataGridViewX1.SelectedRows.Count & " Datensätze ändern! OK?" & vbCrLf & myValue, myHeadline, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim myIDX As String
        Form1.Cursor = Cursors.WaitCursor

        Dim _intFoundRow As Integer

        For Each CurrentRow As DataGridViewRow In Form1.DataGridViewX1.SelectedRows
            myIDX = CurrentRow.Cells("Idx").Value.ToString
            _intFoundRow = Form1.BindingSource1.Find("Idx", myIDX)
            Dim drv As System.Data.DataRowView
            If _intFoundRow >= 0 Then
                ' Moving Position makes the found row Current, so Current is the row that gets
                ' edited.
                Form1.BindingSource1.Position = _intFoundRow
                drv = CType(Form1.BindingSource1.Current, Data.DataRowView)
            Else
                ' The loop stops at the first row that cannot be found. Rows already handled keep
                ' their new value, and later selected rows are left unchanged.
                MessageBox.Show("Can not locate this item!", myHeadline, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.Cursor = Cursors.Default
                Return
            End If
            If Not String.IsNullOrEmpty(myValue) Then
                drv.Item(myField) = myValue
            Else
                drv.Item(myField) = DBNull.Value
            End If
            drv.EndEdit()
            If Form1.OpenMode = Form1.OpenModeSQL Then
                Dim mySQL As New Class_SQL100
                mySQL.SQLUpdateItem_Fieldx(myIDX, myField, myValue)
            End If
        Next
        Form1.Cursor = Cursors.Default
    End Sub

End Class
End Namespace
