Namespace weldetra
''' <summary>
''' The history window: the booking log (Form1.BindingSourceLog over the table "logfile") in a grid,
''' narrowed by a period (Form_HistoryZeitraum) and a filter text (Form_HistoryFilterAnpassen), with
''' the statistics (Form_HistoryTopList), the print columns (Form_HistorySettings) and printing
''' through Form1's PrintDocument1. The filter stays on BindingSourceLog while the window is open,
''' so the statistics and the print see the same rows as the grid.
''' </summary>
Public Class Form_History

    ''' <summary>
    ''' The period part of the filter, as built by Form_HistoryZeitraum (dates made culture-free).
    ''' </summary>
    Private FilterZeitraum As String = ""
    ''' <summary>
    ''' The text part of the filter, and the text as the user typed it (shown again for editing).
    ''' </summary>
    Private FilterText As String = ""
    Private FilterTextInput As String = ""

    Private Sub Form_History_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Class1.t_History_Details
        BT_Zeitraum.Text = Class1.t_Zeitraum
        BT_FilterAnpassen.Text = Class1.t_FilterAnpassen
        BT_FilterAus.Text = Class1.t_WeiterOhneFilter
        BT_Statistik.Text = Class1.t_Statistik
        BT_Druckspalten.Text = Class1.t_DruckspaltenDefinieren

        ' Header texts follow the main grid and the booking field names of the settings.
        Idx.HeaderText = Form1.DataGridViewX1.Columns("Idx").HeaderText
        Idx.Visible = Form1.DataGridViewX1.Columns("Idx").Visible
        xArtikel.HeaderText = Form1.DataGridViewX1.Columns("ArtNr").HeaderText
        xArtText.HeaderText = Form1.DataGridViewX1.Columns("ArtText").HeaderText
        Vorgang.HeaderText = Form1.AccountingInputField1
        Id_Kst.HeaderText = Form1.AccountingInputField2

        DataGridViewLog.AutoGenerateColumns = False
        DataGridViewLog.DataSource = Form1.BindingSourceLog

        ShowFilterState()
    End Sub

    Private Sub Form_History_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        DataGridViewLog.DataSource = Nothing
        Form1.BindingSourceLog.RemoveFilter()
        ReadWholeSqlLog()
    End Sub

    Private Sub ShowFilterState()
        Dim myFilter As String = Form1.BindingSourceLog.Filter
        If String.IsNullOrEmpty(myFilter) Then myFilter = "OFF"
        LabelX_Filter.Text = Class1.t_Warenbewegungen & ": " & Form1.BindingSourceLog.Count.ToString & "     Filter: " & myFilter
    End Sub

#Region "Filter"

    ''' <summary>
    ''' Joins the period and the text filter with AND and puts them on BindingSourceLog. A filter the
    ''' log cannot apply is reported and the previous one is kept; then False is returned.
    ''' </summary>
    Private Function ApplyFilter(ByVal myZeitraum As String, ByVal myText As String) As Boolean
        Try
            SetLogFilter(myZeitraum, myText)
        Catch ex As Exception
            MessageBox.Show("Filter: " & JoinFilter(myZeitraum, myText) & vbNewLine & vbNewLine & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Try
                SetLogFilter(FilterZeitraum, FilterText)
            Catch ex2 As Exception
                FilterZeitraum = ""
                FilterText = ""
                Form1.BindingSourceLog.RemoveFilter()
            End Try
            ShowFilterState()
            Return False
        End Try

        FilterZeitraum = myZeitraum
        FilterText = myText
        ShowFilterState()
        Return True
    End Function

    Private Shared Function JoinFilter(ByVal myZeitraum As String, ByVal myText As String) As String
        If String.IsNullOrEmpty(myZeitraum) Then Return myText
        If String.IsNullOrEmpty(myText) Then Return myZeitraum
        Return myZeitraum & " AND " & myText
    End Function

    Private Shared Sub SetLogFilter(ByVal myZeitraum As String, ByVal myText As String)
        Dim myFilter As String = JoinFilter(myZeitraum, myText)
        If String.IsNullOrEmpty(myFilter) Then
            Form1.BindingSourceLog.RemoveFilter()
        Else
            Form1.BindingSourceLog.Filter = myFilter
        End If
    End Sub

    ''' <summary>
    ''' Sets the period part of the filter from a filter of Form_HistoryZeitraum (xFilterDate).
    ''' </summary>
    Friend Function SetZeitraumFilter(ByVal myFilterDate As String) As Boolean
        Return ApplyFilter(ToInvariantDates(myFilterDate), FilterText)
    End Function

    ''' <summary>
    ''' Sets the text part of the filter: a word is looked for in user, article, article text, action,
    ''' Vorgang and ID/Kst; a text with a comparison (=, &lt;, &gt;, LIKE) is taken as a filter expression.
    ''' </summary>
    Friend Function SetTextFilter(ByVal myInput As String) As Boolean
        If ApplyFilter(FilterZeitraum, BuildTextFilter(myInput)) Then
            FilterTextInput = myInput
            Return True
        End If
        Return False
    End Function

    Friend Sub RemoveHistoryFilter()
        FilterTextInput = ""
        ApplyFilter("", "")
        ReadWholeSqlLog()
    End Sub

    ''' <summary>In SQL mode the whole log is read again after a period read only part of it.</summary>
    Private Shared Sub ReadWholeSqlLog()
        If Form1.OpenMode = Form1.OpenModeSQL Then
            Dim mySQL As New Class_SQL100
            mySQL.SQLReadTable(Form1.SQLTable_Log, Form1.DT_LogFile)
        End If
    End Sub

    Friend Shared Function BuildTextFilter(ByVal myInput As String) As String
        Dim myText As String = myInput.Replace(vbCr, " ").Replace(vbLf, " ").Trim
        If String.IsNullOrEmpty(myText) Then Return ""

        Dim myLower As String = " " & myText.ToLower & " "
        If myText.Contains("=") OrElse myText.Contains("<") OrElse myText.Contains(">") OrElse myLower.Contains(" like ") Then
            Return "(" & myText & ")"
        End If

        ' In a LIKE pattern [ ] * % are escaped in brackets and a quote is doubled.
        Dim myPattern As New System.Text.StringBuilder
        For Each c As Char In myText
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    myPattern.Append("[").Append(c).Append("]")
                Case "'"c
                    myPattern.Append("''")
                Case Else
                    myPattern.Append(c)
            End Select
        Next

        Dim myTerms As New List(Of String)
        For Each myColumn As String In New String() {"AppUser", "Artikel", "Hist_ArtText", "Aktion", "Vorgang", "Id_Kst"}
            myTerms.Add(myColumn & " LIKE '%" & myPattern.ToString & "%'")
        Next
        Return "(" & String.Join(" OR ", myTerms.ToArray) & ")"
    End Function

    ''' <summary>
    ''' Form_HistoryZeitraum writes its dates as quoted text ('01.03.2024 00:00'; for a day the date
    ''' in the current culture and a time), which a DateTime column only compares with in a German
    ''' culture. Each quoted date becomes an invariant date literal (#03/01/2024 00:00:00#); any
    ''' other text stays as it is.
    ''' </summary>
    Friend Shared Function ToInvariantDates(ByVal myFilter As String) As String
        If String.IsNullOrEmpty(myFilter) Then Return ""
        Return System.Text.RegularExpressions.Regex.Replace(myFilter, "'([^']*)'", AddressOf DateLiteral)
    End Function

    Private Shared Function DateLiteral(ByVal m As System.Text.RegularExpressions.Match) As String
        Dim s As String = m.Groups(1).Value.Trim
        Dim d As Date
        Dim t As TimeSpan
        If Date.TryParseExact(s, "dd.MM.yyyy HH:mm", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then
            Return "#" & d.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "#"
        End If
        Dim i As Integer = s.LastIndexOf(" "c)
        If i > 0 AndAlso TimeSpan.TryParse(s.Substring(i + 1), t) AndAlso Date.TryParse(s.Substring(0, i), d) Then
            d = d.Date + t
            Return "#" & d.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "#"
        End If
        Return m.Value
    End Function

    Private Sub BT_Zeitraum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Zeitraum.Click
        Dim f As New Form_HistoryZeitraum
        f.Text = Class1.t_Zeitraum
        If f.ShowDialog() = DialogResult.OK AndAlso Not String.IsNullOrEmpty(f.xFilterDate) Then
            ' In SQL mode the log of the period is read from the server first.
            If Form1.OpenMode = Form1.OpenModeSQL Then
                Dim mySQL As New Class_SQL100
                mySQL.SQLReadTableZeitraum(Form1.SQLTable_Log, Form1.DT_LogFile, f.xFilterDate)
            End If
            SetZeitraumFilter(f.xFilterDate)
        End If
        f.Dispose()
    End Sub

    Private Sub BT_FilterAnpassen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_FilterAnpassen.Click
        Dim f As New Form_HistoryFilterAnpassen
        f.Text = Class1.t_FilterAnpassen
        f.TB_Filter.Text = FilterTextInput
        If f.ShowDialog() = DialogResult.OK Then
            SetTextFilter(f.TB_Filter.Text)
        End If
        f.Dispose()
    End Sub

    Private Sub BT_FilterAus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_FilterAus.Click
        RemoveHistoryFilter()
    End Sub

#End Region

    ''' <summary>
    ''' Per-article quantities in and out of the rows the log shows now (the filter applies).
    ''' </summary>
    Private Sub BT_Statistik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Statistik.Click
        Dim f As New Form_HistoryTopList
        f.Text = Class1.t_Statistik
        If Not String.IsNullOrEmpty(Form1.BindingSourceLog.Filter) Then
            f.LB_Filter.Text = "Filter: " & Form1.BindingSourceLog.Filter
        End If
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub BT_Druckspalten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Druckspalten.Click
        Dim f As New Form_HistorySettings
        f.myDGVCopy = DataGridViewLog
        f.Text = Class1.t_DruckspaltenDefinieren
        f.ShowDialog()
        f.Dispose()
    End Sub

#Region "Print"

    ''' <summary>
    ''' Copies the grid's rows into DGV_Print, keeps the columns named in
    ''' Form1._PrintingHistoryColumns (set by Form_HistorySettings) and makes DGV_Print the source
    ''' of Form1's print document. False when no column is left.
    ''' </summary>
    Friend Function PreparePrintHistory() As Boolean
        DGV_Print.Columns.Clear()
        DGV_Print.AllowUserToAddRows = True
        DGV_Print.ColumnCount = DataGridViewLog.ColumnCount
        CloneDGV(DataGridViewLog, DGV_Print)
        ' Drops the empty new row that CloneDGV leaves at the end.
        DGV_Print.AllowUserToAddRows = False

        Dim myColumns As New List(Of String)
        For Each s As String In Form1._PrintingHistoryColumns.Split(";"c)
            If s.Trim <> "" Then myColumns.Add(s.Trim)
        Next
        For Each column As DataGridViewColumn In DataGridViewLog.Columns
            If Not myColumns.Contains(column.Name) Then
                DGV_Print.Columns.Remove(column.Name)
            End If
        Next
        If DGV_Print.Columns.Count = 0 Then Return False

        ' Form1's print document reads its source grid, header and user from these fields.
        Form1.DruckQuelleDGV = DGV_Print
        Form1.DruckHeader = "PELLERIX-Lite2 " & Class1.t_History_Details
        If Not String.IsNullOrEmpty(Form1.BindingSourceLog.Filter) Then
            Form1.DruckHeader = Form1.DruckHeader & "     Filter: " & Form1.BindingSourceLog.Filter
        End If
        Form1.DruckUserName = Form1.TextBoxUser.Text
        Return True
    End Function

    Private Sub BT_Drucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Drucken.Click
        If Form1.BindingSourceLog.Count <= 0 Then Exit Sub

        If Not PreparePrintHistory() Then
            MessageBox.Show(Class1.t_DruckspaltenDefinieren & "?", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim pd As New PrintDialog
        pd.AllowSelection = False
        pd.AllowPrintToFile = False
        pd.AllowCurrentPage = False
        pd.Document = Form1.PrintDocument1
        pd.UseEXDialog = True
        If pd.ShowDialog() = DialogResult.OK Then
            Try
                Form1.PrintDocument1.DefaultPageSettings.Landscape = True
                Form1.PrintDocument1.Print()
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        pd.Dispose()
    End Sub

#End Region

    Private Sub BT_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking an entry finds its article in the main list (Form1.DataGridViewLog_CellContentClick
    ''' reads the entry from BindingSourceLog.Current, which follows this grid).
    ''' </summary>
    Private Sub DataGridViewLog_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewLog.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Dim drv As DataRowView = CType(Form1.BindingSourceLog.Current, DataRowView)
        If drv Is Nothing OrElse IsDBNull(drv("Artikel")) Then Exit Sub
        Form1.DataGridViewLog_CellContentClick(sender, e)
    End Sub

End Class
End Namespace
