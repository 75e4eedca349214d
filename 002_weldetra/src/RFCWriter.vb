Option Explicit On
Option Strict On

Namespace weldetra
Public Class RFCWriter
    Sub RFC4180Writer(ByVal myDGV As DataGridView, ByVal myFile As String, ByVal WriteHeader As Boolean, ByVal myDelim As Char)

        Dim strFileContent As String = String.Empty

        If WriteHeader = True Then
            For Each column As DataGridViewColumn In myDGV.Columns
                strFileContent = strFileContent & column.HeaderText & myDelim
            Next
        End If
        strFileContent = strFileContent & vbCrLf

        For Each row As DataGridViewRow In myDGV.Rows
            For Each cell As DataGridViewCell In row.Cells
                strFileContent = strFileContent & Convert.ToString(cell.Value) & myDelim
            Next
            strFileContent = strFileContent & vbCrLf
        Next

        System.IO.File.WriteAllText(myFile, strFileContent)
    End Sub

End Class

End Namespace
