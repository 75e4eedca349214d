Option Explicit On
Option Strict On

Namespace weldetra
Public Class RFCWriter
    ''' <summary>
    ''' Builds the whole file in one string (an optional header line, then one line per grid row
    ''' with cells joined by myDelim, each line ending in CRLF) and writes it once at the end.
    ''' </summary>
    Sub RFC4180Writer(ByVal myDGV As DataGridView, ByVal myFile As String, ByVal WriteHeader As Boolean, ByVal myDelim As Char)

        Dim strFileContent As String = String.Empty

        If WriteHeader = True Then
            For Each column As DataGridViewColumn In myDGV.Columns
                ' The delimiter goes before every column but index 0, so lines carry no trailing
                ' delimiter.
                If column.Index > 0 Then strFileContent = strFileContent & myDelim
                strFileContent = strFileContent & column.HeaderText
            Next
            strFileContent = strFileContent & vbCrLf
        End If

        For Each row As DataGridViewRow In myDGV.Rows
            For Each cell As DataGridViewCell In row.Cells
                If cell.ColumnIndex > 0 Then strFileContent = strFileContent & myDelim
                ' Convert.ToString turns a Nothing cell value into an empty field.
                strFileContent = strFileContent & QuoteField(Convert.ToString(cell.Value), myDelim)
            Next
            strFileContent = strFileContent & vbCrLf
        Next

        System.IO.File.WriteAllText(myFile, strFileContent)
    End Sub

    Private Shared Function QuoteField(ByVal value As String, ByVal myDelim As Char) As String
        ' Quotes only fields holding the delimiter, a quote, CR or LF, and doubles inner quotes:
        ' with ';', a;"b becomes "a;""b".
        If value.IndexOf(myDelim) >= 0 OrElse value.IndexOf(""""c) >= 0 OrElse value.IndexOf(ControlChars.Cr) >= 0 OrElse value.IndexOf(ControlChars.Lf) >= 0 Then
            Return """" & value.Replace("""", """""") & """"
        End If
        Return value
    End Function

End Class

End Namespace
