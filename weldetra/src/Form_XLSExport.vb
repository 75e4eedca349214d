' Exports the rows held by Form1.BindingSource1 as delimited text, with the user choosing the
' fields in the dgvKonfig grid. When the form is shown, the grid gets one row per column of
' Form1.DataGridViewX1, and the saved choices are then applied from a small text file; closing the
' form writes those choices back. Check_Delimiter must run before the export reads xDelimiter. The
' header line and every data line are built from the same ordered list of checked field names.
Imports System.IO

Namespace weldetra
Public Class Form_XLSExport

    ''' <summary>
    ''' Semicolon until Check_Delimiter runs; if none of RadioButton1 to RadioButton3 is checked,
    ''' the previous value is kept.
    ''' </summary>
    Private xDelimiter As Char = ";"c

#Region "Property"

    ''' <summary>
    ''' Per-user settings file with lines "Table:&lt;field&gt;:&lt;True|False&gt;",
    ''' "Header:&lt;bool&gt;" and "RemoveLast: &lt;bool&gt;".
    ''' </summary>
    Private _FileXlsConfig As String = Application.UserAppDataPath & "\pellerix-lite2_export.ini"

#End Region

    Private Sub Form_XLSExport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.GroupBox1.Text = "Trennzeichen / Delimiter:"
        Me.CheckBox1.Text = "Entferne letzten Delimiter"
        Me.CB_ExportHeader.Text = "Kopfzeile exportieren"

        Me.RadioButtonIgnore.Text = "Ignorieren"
        Me.RadioButtonReplace.Text = "Ersetzen (Space)"
        Me.RadioButtonHochkomma.Text = "Text in Anführungszeichen"
    End Sub

    Private Sub Form_XLSExport_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        For Each xCol As DataGridViewColumn In Form1.DataGridViewX1.Columns
            ' Cells are the export checkbox, the caption shown to the user and the column name;
            ' the name is what gets saved and exported.
            Me.dgvKonfig.Rows.Add(False, xCol.HeaderText, xCol.Name)
        Next
        Me.dgvKonfig.AutoResizeColumns()
        ' Runs after the rows exist, because loading matches saved entries against these rows by
        ' field name.
        Call Me.KonfigurationLaden(_FileXlsConfig)
    End Sub

    Private Sub Form_XLSExport_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim oFile As StreamWriter
        Try
            ' If the file cannot be opened, the form closes without saving the choices.
            oFile = New StreamWriter(_FileXlsConfig)
        Catch ex As Exception
            Return
        End Try

        Dim xRow As DataGridViewRow
        For Each xRow In Me.dgvKonfig.Rows
            oFile.WriteLine("Table:" & xRow.Cells("ColFeldName").Value & ":" & xRow.Cells("ColExport").Value)
        Next
        oFile.WriteLine("Header:" & Me.CB_ExportHeader.Checked.ToString)
        oFile.WriteLine("RemoveLast: " & Me.CheckBox1.Checked.ToString)
        oFile.Close()
    End Sub

    Private Sub Check_Delimiter()
        If RadioButton1.Checked = True Then
            xDelimiter = ";"
        End If
        If RadioButton2.Checked = True Then
            xDelimiter = vbTab
        End If
        If RadioButton3.Checked = True Then
            xDelimiter = ","
        End If
    End Sub

    Private Sub DoXlsCsvExport(xDelimiter As Char)

    End Sub

    Private Sub BT_ExportSelected_Click(sender As Object, e As EventArgs) Handles BT_ExportSelected.Click
        ' Nothing to export, so no dialog is shown.
        If Form1.BindingSource1.Count <= 0 Then Return

        Call Check_Delimiter()
        Dim FDia As New SaveFileDialog

        FDia.Filter = "XLS Format (*.xls)|*.xls|CSV Format (*.csv)|*.csv"
        FDia.DefaultExt = "XLS"
        FDia.Title = "XLS / CSV Export"
        FDia.InitialDirectory = Form1.DataPfad

        ' Cancelling leaves before the cursor changes, so there is nothing to restore.
        If FDia.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        Dim vFile As StreamWriter
        Try
            ' A value of 0 keeps StreamWriter's default encoding; any other value is passed to
            ' Encoding.GetEncoding as a code page.
            If Form1._EncodingValue = 0 Then
                vFile = New StreamWriter(FDia.FileName)
            Else
                vFile = New StreamWriter(FDia.FileName, False, System.Text.Encoding.GetEncoding(Form1._EncodingValue))
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "XLS CSV Export", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim i As Integer
        ' The upper bound of Rows.Count leaves room for every row; only slots 0 to i-1 are filled,
        ' in grid order.
        Dim sExport_Fld(Me.dgvKonfig.Rows.Count) As String
        Dim xRow As DataGridViewRow
        i = 0
        For Each xRow In Me.dgvKonfig.Rows
            If xRow.Cells("ColExport").Value = True Then
                sExport_Fld(i) = CType(xRow.Cells("ColFeldname").Value, String)
                i = i + 1
            End If
        Next

        Dim zeile As String = ""
        ' Export Kopfzeile
        If Me.CB_ExportHeader.Checked = True Then
            For x As Integer = 0 To i - 1
                ' Every name is followed by a delimiter, so a leftover trailing one is either
                ' trimmed below or kept.
                zeile = zeile & sExport_Fld(x) & xDelimiter
            Next
            If Me.CheckBox1.Checked = True Then
                ' TrimEnd strips every trailing delimiter, so "a;b;;" becomes "a;b"; the same
                ' applies to data lines.
                zeile = zeile.TrimEnd(xDelimiter)
            End If
            vFile.WriteLine(zeile)
            zeile = ""
        End If

        ' Export Tabelle

        For Each drv As DataRowView In Form1.BindingSource1
            ' Rows come in the order the binding source lists them, and fields in the order of
            ' sExport_Fld.
            For x As Integer = 0 To i - 1
                Dim xv As String = ParseValueDRV(drv, sExport_Fld(x))
                ' A lone LF or CR counts as a line break too. With "Ignorieren" checked, the value is
                ' written as is, unless it holds the delimiter or a quote: such values are quoted.
                Dim xQuote As Boolean = False
                If xv.IndexOfAny(New Char() {ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                    If RadioButtonReplace.Checked = True Then
                        xv = xv.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ")
                    End If
                    If RadioButtonHochkomma.Checked = True Then
                        xQuote = True
                    End If
                End If
                ' With ";" as delimiter, the value a;"b" is written as "a;""b""": inner quotes are
                ' doubled and the whole value is wrapped.
                If xQuote OrElse xv.IndexOfAny(New Char() {xDelimiter, """"c}) >= 0 Then
                    xv = """" & xv.Replace("""", """""") & """"
                End If
                zeile = zeile & xv & xDelimiter
            Next
            If Me.CheckBox1.Checked = True Then
                zeile = zeile.TrimEnd(xDelimiter)
            End If
            vFile.WriteLine(zeile)
            zeile = ""
        Next
        vFile.Close()
        Me.Cursor = Cursors.Default
        MessageBox.Show("CSV Artikelexport gespeichert in " & vbCrLf & FDia.FileName, "XLS CSV Export", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles ButtonItem1.Click
        For Each xRow As DataGridViewRow In dgvKonfig.Rows
            ' Checks every field; the choice is only saved when the form closes.
            xRow.Cells("ColExport").Value = True
        Next

    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        Call Unselect_All()
    End Sub

    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        Call Unselect_All()
        For Each xRow As DataGridViewRow In dgvKonfig.Rows
            ' Preset that first clears every row, then checks only these four field names.
            Select Case xRow.Cells("ColFeldname").Value.ToString
                Case "ArtNr"
                    xRow.Cells("ColExport").Value = True
                Case "ArtText"
                    xRow.Cells("ColExport").Value = True
                Case "StockQty"
                    xRow.Cells("ColExport").Value = True
                Case "StorageLocation"
                    xRow.Cells("ColExport").Value = True
            End Select
        Next

    End Sub

    Private Sub Unselect_All()
        For Each xRow As DataGridViewRow In dgvKonfig.Rows
            xRow.Cells("ColExport").Value = False
        Next

    End Sub

    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        ' Rows with no matching "Table" entry keep their current checkbox state.
        Call KonfigurationLaden(_FileXlsConfig)

    End Sub

    Private Sub KonfigurationLaden(myFile As String)

        If File.Exists(myFile) = False Then Exit Sub

        Dim sparr() As String
        Dim myData() As String = File.ReadAllLines(myFile)
        For Each vZeile As String In myData
            ' sparr(0) is the key, matched regardless of case; sparr(1) is the field name or flag
            ' value, and sparr(2) is the flag for "Table" lines.
            sparr = vZeile.Split(":")
            Select Case sparr(0).ToUpper
                Case "TABLE"
                    For Each xRow As DataGridViewRow In dgvKonfig.Rows
                        Try
                            ' An entry with missing or unparsable parts is swallowed here, and the
                            ' row is left unchanged.
                            If xRow.Cells("ColFeldname").Value = sparr(1) Then
                                xRow.Cells("ColExport").Value = Boolean.Parse(sparr(2))
                            End If
                        Catch ex As Exception

                        End Try

                    Next
                Case "HEADER"
                    Me.CB_ExportHeader.Checked = Boolean.Parse(sparr(1))
                Case "REMOVELAST"
                    ' Boolean.Parse ignores the space that the writer puts after "RemoveLast:".
                    Me.CheckBox1.Checked = Boolean.Parse(sparr(1))

            End Select
        Next
    End Sub

End Class
End Namespace
