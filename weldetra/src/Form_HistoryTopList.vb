' Builds a ranking of articles from the main form's history log, with each article counted by how
' often it appears in the log and its incoming and outgoing quantities and values summed. Load
' creates the empty TopList table and copies column captions and visibility from Form1's grid.
' Shown then walks Form1.BindingSourceLog, adding or updating one row per article index, and only
' then binds the grid and navigator. Load must run first, because Shown writes into the columns
' that Load creates. Toolbar buttons total the selected cells, close the form, and export the
' result as CSV or XML.
Namespace weldetra
Public Class Form_HistoryTopList

    ''' <summary>
    ''' Holds the single result table, which later code reaches both as DT1_Hist and as
    ''' DS_Hist.Tables(0).
    ''' </summary>
    Private DS_Hist As New DataSet
    ''' <summary>
    ''' The table starts with no columns; they are added in the Load handler.
    ''' </summary>
    Private DT1_Hist As DataTable = DS_Hist.Tables.Add("TopList")

    ''' <summary>
    ''' Defines the result schema and grid captions but adds no rows; rows are filled in the Shown
    ''' handler.
    ''' </summary>
    Private Sub Form_HistoryTopList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = Form1.WindowState
        ButtonItem3.Text = "Daten"
        ' Idx1 is the key that Shown searches on; Ctr1 is the hit count; the Plus/Minus columns
        ' hold quantity totals, and their Sum1/Sum2 columns hold those quantities multiplied by
        ' PR1 and PR2.
        With DT1_Hist
            .BeginInit()
            .Columns.Add("Idx1", Type.GetType("System.Int64"))
            .Columns.Add("ArtNr", Type.GetType("System.String"))
            .Columns.Add("ArtText", Type.GetType("System.String"))
            .Columns.Add("Ctr1", Type.GetType("System.Decimal"))
            .Columns.Add("ValuePlus", Type.GetType("System.Decimal"))
            .Columns.Add("ValuePlusSum1", Type.GetType("System.Decimal"))
            .Columns.Add("ValuePlusSum2", Type.GetType("System.Decimal"))
            .Columns.Add("ValueMinus", Type.GetType("System.Decimal"))
            .Columns.Add("ValueMinusSum1", Type.GetType("System.Decimal"))
            .Columns.Add("ValueMinusSum2", Type.GetType("System.Decimal"))
            .Columns.Add("PR1", Type.GetType("System.Decimal"))
            .Columns.Add("PR2", Type.GetType("System.Decimal"))
            .EndInit()
        End With

        ' Captions are taken from Form1's grid and buttons, so labels follow whatever the main
        ' form shows; price and value columns are shown only when the matching column on the main
        ' grid is visible.
        With DataGridViewX1
            .Columns("IND").HeaderText = Form1.DataGridViewX1.Columns("Idx").HeaderText
            .Columns("IND").Visible = My.Settings.ShowIndex
            .Columns("ANR").HeaderText = Form1.DataGridViewX1.Columns("ArtNr").HeaderText
            .Columns("ATE").HeaderText = Form1.DataGridViewX1.Columns("ArtText").HeaderText
            .Columns("CTR").HeaderText = "Häufigkeit"
            .Columns("VAP").HeaderText = Form1.ButtonZugang.Text
            .Columns("VAM").HeaderText = Form1.ButtonAbgang.Text

            .Columns("VPS1").HeaderText = Form1.ButtonZugang.Text & " " & Form1.DataGridViewX1.Columns("SumPR1").HeaderText
            .Columns("VPS1").DefaultCellStyle.Format = Form1.Decimal_Currency
            .Columns("VPS1").Visible = Form1.DataGridViewX1.Columns("SumPR1").Visible
            .Columns("VPS2").HeaderText = Form1.ButtonZugang.Text & " " & Form1.DataGridViewX1.Columns("SumPR2").HeaderText
            .Columns("VPS2").DefaultCellStyle.Format = Form1.Decimal_Currency
            .Columns("VPS2").Visible = Form1.DataGridViewX1.Columns("SumPR2").Visible

            .Columns("VMS1").HeaderText = Form1.ButtonAbgang.Text & " " & Form1.DataGridViewX1.Columns("SumPR1").HeaderText
            .Columns("VMS1").DefaultCellStyle.Format = Form1.Decimal_Currency
            .Columns("VMS1").Visible = Form1.DataGridViewX1.Columns("SumPR1").Visible
            .Columns("VMS2").HeaderText = Form1.ButtonAbgang.Text & " " & Form1.DataGridViewX1.Columns("SumPR2").HeaderText
            .Columns("VMS2").DefaultCellStyle.Format = Form1.Decimal_Currency
            .Columns("VMS2").Visible = Form1.DataGridViewX1.Columns("SumPR2").Visible

            .Columns("PR1").HeaderText = Form1.ButtonAbgang.Text & " " & Form1.DataGridViewX1.Columns("PR1").HeaderText
            .Columns("PR1").DefaultCellStyle.Format = Form1.Decimal_Currency
            .Columns("PR1").Visible = Form1.DataGridViewX1.Columns("PR1").Visible
            .Columns("PR2").HeaderText = Form1.ButtonAbgang.Text & " " & Form1.DataGridViewX1.Columns("PR2").HeaderText
            .Columns("PR2").DefaultCellStyle.Format = Form1.Decimal_Currency
            .Columns("PR2").Visible = Form1.DataGridViewX1.Columns("PR2").Visible
        End With

        ' Sorting on Ctr1 descending keeps the most frequent articles at the top, even while rows
        ' are being added and counted.
        With BindingSource_TopView
            .DataSource = DS_Hist.Tables(0)
            .Sort = "Ctr1 DESC"
        End With

    End Sub
    ''' <summary>
    ''' Each log row is matched by its Idx to one TopList row, which is created on first sight and
    ''' updated afterwards.
    ''' </summary>
    Private Sub Form_HistoryTopList_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'Datensätze zusammentragen und zählen
        Me.Cursor = Cursors.WaitCursor
        Dim s As String
        Dim vd, vd1 As DataRowView
        Dim artikelBinding As New BindingSource
        Dim fd As DataRowView
        Dim value, tumsatz As Decimal
        Dim idx, pos1, pos As Integer
        Dim ctr As Decimal
        ' Every entry visible through Form1's log binding source is processed, so any filter
        ' active there also limits the statistics.
        For Each vd1 In Form1.BindingSourceLog 'durchzähen gesamte HistoryListe
            idx = CType(vd1("Idx"), Integer)
            ' Find returns a position in the sorted view, so it is called again for every log row,
            ' because changing Ctr1 can move rows.
            pos = BindingSource_TopView.Find("Idx1", idx)
            If pos >= 0 Then 'im Datawview und Folder: Idx schon vorhanden
                BindingSource_TopView.Position = pos
                vd = CType(BindingSource_TopView.Current, DataRowView)
                ctr = CType(vd("Ctr1"), Decimal)
                ctr += 1
                vd("Ctr1") = ctr
                ' The Aktion text decides the direction: text starting with the outgoing marker
                ' adds to the Minus columns, and text starting with the incoming marker adds to
                ' the Plus columns. Any other text only raises the count.
                s = ParseValueDRV(vd1, "Aktion")
                If s.StartsWith(Form1.Kennzeichen_Abgang) Then        'Abgang
                    value = GetValue_FromHistoryField(s)
                    value = Math.Abs(value)
                    ' Example: PR1 = 2.50 and a parsed value of -4 give an absolute 4, so
                    ' ValueMinus grows by 4 and ValueMinusSum1 by 10.
                    vd("ValueMinus") += value 'Mengeinsumme
                    ' If the price cannot be multiplied or the result cannot be added, the
                    ' exception is swallowed and that value sum is left as it was.
                    Try
                        tumsatz = CType(value * vd("PR1"), Decimal)
                        vd("ValueMinusSum1") += tumsatz
                    Catch ex As Exception

                    End Try
                    Try
                        tumsatz = CType(value * vd("PR2"), Decimal)
                        vd("ValueMinusSum2") += tumsatz
                    Catch ex As Exception

                    End Try
                End If
                If s.StartsWith(Form1.Kennzeichen_Zugang) Then        'Zugang
                    value = GetValue_FromHistoryField(s)
                    value = Math.Abs(value)
                    vd("ValuePlus") += value 'Mengeinsumme
                    Try
                        tumsatz = CType(value * vd("PR1"), Decimal)
                        vd("ValuePlusSum1") += tumsatz
                    Catch ex As Exception

                    End Try
                    Try
                        tumsatz = CType(value * vd("PR2"), Decimal)
                        vd("ValuePlusSum2") += tumsatz
                    Catch ex As Exception

                    End Try
                End If
                ' Commits the edit to the current row before the next log entry moves the
                ' position.
                vd.EndEdit()
            Else 'nicht im Datawview vorhanden-->erstellen
                ' A new row starts with count 1 and all sums and prices at zero, so the += updates
                ' below always work on numbers.
                vd = CType(BindingSource_TopView.AddNew, DataRowView)
                vd("Idx1") = idx
                vd("ArtNr") = vd1("Artikel")
                vd("ArtText") = vd1("Hist_ArtText")
                vd("Ctr1") = 1D
                vd("ValueMinus") = 0D
                vd("ValueMinusSum1") = 0D
                vd("ValueMinusSum2") = 0D
                vd("ValuePlus") = 0D
                vd("ValuePlusSum1") = 0D
                vd("ValuePlusSum2") = 0D
                vd("PR1") = 0D
                vd("PR2") = 0D
                ' Price and text come from the current article table in Form1.DS1, looked up by
                ' the same Idx. If the article is not found, ArtText keeps the log's text and both
                ' prices stay 0, so the value sums stay 0.
                artikelBinding.DataSource = New DataView(Form1.DS1.Tables("artikelsatz"))
                pos1 = artikelBinding.Find("Idx", idx)
                If pos1 >= 0 Then
                    artikelBinding.Position = pos1
                    fd = artikelBinding.Current
                    vd("ArtText") = fd("ArtText")
                    vd("PR1") = fd("PR1")
                    vd("PR2") = fd("PR2")
                End If
                ' Applies the first log entry's quantity with the same rules used for existing
                ' rows.
                s = ParseValueDRV(vd1, "Aktion")
                If s.StartsWith(Form1.Kennzeichen_Abgang) Then        'Abgang
                    value = GetValue_FromHistoryField(s)
                    value = Math.Abs(value)
                    vd("ValueMinus") += value 'Mengeinsumme
                    Try
                        tumsatz = CType(value * vd("PR1"), Decimal)
                        vd("ValueMinusSum1") += tumsatz
                    Catch ex As Exception

                    End Try
                    Try
                        tumsatz = CType(value * vd("PR2"), Decimal)
                        vd("ValueMinusSum2") += tumsatz
                    Catch ex As Exception

                    End Try
                End If
                If s.StartsWith(Form1.Kennzeichen_Zugang) Then        'Zugang
                    value = GetValue_FromHistoryField(s)
                    value = Math.Abs(value)
                    vd("ValuePlus") += value 'Mengeinsumme
                    Try
                        tumsatz = CType(value * vd("PR1"), Decimal)
                        vd("ValuePlusSum1") += tumsatz
                    Catch ex As Exception

                    End Try
                    Try
                        tumsatz = CType(value * vd("PR2"), Decimal)
                        vd("ValuePlusSum2") += tumsatz
                    Catch ex As Exception

                    End Try
                End If
                ' Commits the newly added row, which makes later Find calls able to locate it.
                vd.EndEdit()
            End If
        Next
        Me.Cursor = Cursors.Default

        ' The grid and navigator are attached only after all rows are built and committed,
        ' starting at the top-ranked row.
        With BindingSource_TopView
            .EndEdit()
            .MoveFirst()
        End With

        DataGridViewX1.DataSource = BindingSource_TopView
        BindingNavigatorEx1.BindingSource = BindingSource_TopView

    End Sub
    ''' <summary>
    ''' Returns the product, or -1 if the multiplication throws, for example on Decimal overflow.
    ''' </summary>
    Private Function MultDecimal(ByVal a As Decimal, ByVal b As Decimal) As Decimal
        Try
            MultDecimal = a * b
        Catch ex As Exception
            MultDecimal = -1
        End Try
    End Function

    Private Sub DataGridViewX1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridViewX1.CellFormatting

    End Sub
    ''' <summary>
    ''' Shows how many cells are selected and the sum of those that convert to Decimal. Example:
    ''' selecting cells holding 3, 4.5 and an article text reports "Selected: 3" and "Total Value:
    ''' 7.5".
    ''' </summary>
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Dim ctr, i As Integer
        Dim stot As Decimal = 0
        Dim sel As Decimal = 0
        Dim strBuilder = New System.Text.StringBuilder()
        ctr = DataGridViewX1.GetCellCount(DataGridViewElementStates.Selected)

        If ctr > 0 Then

            ' When every cell is selected, only a notice is shown and no total is calculated.
            If DataGridViewX1.AreAllCellsSelected(True) Then
                MessageBox.Show("All cells are selected", "Selected Cells")
            Else
                ' Cells that cannot be converted, such as text, are skipped silently but still
                ' count in the reported number.
                For i = 0 To ctr - 1
                    Try
                        sel = CType(DataGridViewX1.SelectedCells(i).Value, Decimal)
                        stot += sel
                    Catch ex As Exception

                    End Try
                Next i

                strBuilder.Append("Selected: " + ctr.ToString())
                strBuilder.Append(Environment.NewLine)
                strBuilder.Append("Total Value: " + stot.ToString())

                MessageBox.Show(strBuilder.ToString(), "Selected Cells")
            End If

        End If
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Export runs only when the ranking has rows; otherwise the click does nothing.
    ''' </summary>
    Private Sub ButtonItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem15.Click
        If BindingSource_TopView.Count > 0 Then
            Dim saveFileDialog1 As New SaveFileDialog
            saveFileDialog1.DefaultExt = "csv"
            saveFileDialog1.OverwritePrompt = True
            saveFileDialog1.Filter = "CSV Dateien (*.CSV)|*.csv|XLS Dateien (*.XLS) | *.xls | Alle Dateien (*.*)|*.*"
            saveFileDialog1.InitialDirectory = Form1.DataPfad

            If saveFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim ret As weldetra.RFCWriter = New weldetra.RFCWriter
                ' Writes the grid as it is shown, with semicolon separators, to the chosen file.
                ret.RFC4180Writer(DataGridViewX1, saveFileDialog1.FileName, True, ";"c)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Exports the ranking's underlying table to XML, and only when it has rows.
    ''' </summary>
    Private Sub ButtonItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem27.Click

        If BindingSource_TopView.Count > 0 Then
            Dim saveFileDialog1 As New SaveFileDialog
            saveFileDialog1.DefaultExt = "xml"
            saveFileDialog1.OverwritePrompt = True
            saveFileDialog1.Filter = "XML Dateien (*.xml)|*.xml|Alle Dateien (*.*)|*.*"
            saveFileDialog1.InitialDirectory = Form1.DataPfad

            If saveFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim newdataset As New DataSet
                newdataset.Tables.Add()
                ' Copies the binding source's filter onto the table's default view, so only the
                ' rows that pass that filter are exported.
                Dim tbl As DataTable = CType(Me.BindingSource_TopView.DataSource, DataTable)
                'Export bezieht sich auf den Zeitraum 
                tbl.DefaultView.RowFilter = Me.BindingSource_TopView.Filter
                Dim tbl1 As DataTable = newdataset.Tables.Add()
                ' ToTable creates a separate table from the filtered view, and that table is the
                ' one written to the file.
                tbl1 = tbl.DefaultView.ToTable
                SaveXMLDatabase(saveFileDialog1.FileName, tbl1, True)
                tbl.Dispose()
                tbl1.Dispose()
                newdataset.Dispose()
            End If
        End If
    End Sub
End Class
End Namespace
