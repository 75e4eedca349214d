' Shared helpers for an article stock application, working on the controls and data of Form1's
' default instance. CreateDataTables defines the article, history log and part-list tables, and
' the other routines rely on those column names. Paired load and save routines must agree on each
' file format: CONF key:value text, tab-separated or XML history, and XML data. The XML, CONF and
' CSV log saves can each end with in-place encryption through AE_Secure when security mode is on
' and a ".AES" file sits beside the current data file. The rest covers grid and control layout,
' filtering, stock-value sums, lock files and LagerplatzBuchen for moving stock between two
' articles.
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

Namespace weldetra
Module Module1
    ''' <summary>
    ''' Defines the column schemas of three DataTables held on Form1: articles, history log and part
    ''' list. Column names set here are the contract for every routine below that reads rows by
    ''' name, for the CSV log layout and for the XML files. Renaming one breaks the lookups and the
    ''' loading of existing files.
    ''' </summary>
    Friend Sub CreateDataTables()
        '###########################################################
        'Define DDN ver 3 data table
        Form1.DT_Artikel.BeginInit()
        ' With the default seed 0 and step 1, new article rows are numbered 0, 1, 2 and so on.
        Form1.DT_Artikel.Columns.Add("Idx", GetType(System.Int64)).AutoIncrement = True
        Form1.DT_Artikel.Columns.Add("ArtNr", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("ArtText", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("MaterialGroup", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("StockQty", GetType(System.Decimal))
        Form1.DT_Artikel.Columns.Add("MinStockQty", GetType(System.Decimal))
        Form1.DT_Artikel.Columns.Add("PR1", GetType(System.Decimal))
        Form1.DT_Artikel.Columns.Add("SumPR1", GetType(System.Decimal))
        Form1.DT_Artikel.Columns.Add("PR2", GetType(System.Decimal))
        Form1.DT_Artikel.Columns.Add("SumPR2", GetType(System.Decimal))
        Form1.DT_Artikel.Columns.Add("ScaleUnit", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("StorageLocation", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("Supplier", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("Note", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("TextF1", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("TextF2", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("TextF3", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("TextF4", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("TextF5", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("TextF6", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("DT1", GetType(System.DateTime))
        Form1.DT_Artikel.Columns.Add("DT2", GetType(System.DateTime))
        Form1.DT_Artikel.Columns.Add("DT3", GetType(System.DateTime))
        Form1.DT_Artikel.Columns.Add("NUM1", GetType(System.Decimal))
        Form1.DT_Artikel.Columns.Add("NUM2", GetType(System.Decimal))
        Form1.DT_Artikel.Columns.Add("NUM3", GetType(System.Decimal))
        Form1.DT_Artikel.Columns.Add("CheckF1", GetType(System.Boolean))
        Form1.DT_Artikel.Columns.Add("CheckF2", GetType(System.Boolean))
        Form1.DT_Artikel.Columns.Add("CheckF3", GetType(System.Boolean))
        Form1.DT_Artikel.Columns.Add("ListF1", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("ListF2", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("ListF3", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("Picture1", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("Partlist", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("HomeDir", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("Color1", GetType(System.String))
        Form1.DT_Artikel.Columns.Add("LockState", GetType(System.String))


        Form1.DT_Artikel.EndInit()

        ' These lookups by name need the grid to already hold columns named after the data
        ' columns; an unknown name fails here. Columns not listed keep their data column name as
        ' header, and GetColNameFromDGV maps these header texts back to column names.
        With Form1.DataGridViewX1
            .Columns("MaterialGroup").HeaderText = "Warengruppe"
            .Columns("StockQty").HeaderText = "Menge Bestand"
            .Columns("MinStockQty").HeaderText = "Mindestbestand"
            .Columns("PR1").HeaderText = "Preis VK"
            .Columns("SumPR1").HeaderText = "Summe VK"
            .Columns("PR2").HeaderText = "Preis2"
            .Columns("SumPR2").HeaderText = "Summe Preis2"
            .Columns("StorageLocation").HeaderText = "Lagerort"
            .Columns("ScaleUnit").HeaderText = "Einheit"
            .Columns("Supplier").HeaderText = "Lieferant"
            .Columns("Note").HeaderText = "Notiz Bemerkung"
        End With

        '#########################################################################################################
        'Log File
        Form1.DT_LogFile.BeginInit()
        Form1.DT_LogFile.Columns.Add("Datum", GetType(System.DateTime))
        Form1.DT_LogFile.Columns.Add("AppUser", GetType(System.String))
        Form1.DT_LogFile.Columns.Add("Idx", GetType(System.Int64))
        Form1.DT_LogFile.Columns.Add("Artikel", GetType(System.String))
        Form1.DT_LogFile.Columns.Add("Hist_ArtText", GetType(System.String))
        Form1.DT_LogFile.Columns.Add("Aktion", GetType(System.String))
        Form1.DT_LogFile.Columns.Add("Vorgang", GetType(System.String))
        Form1.DT_LogFile.Columns.Add("Id_Kst", GetType(System.String))
        ' Mrk2Int belongs to the schema but is neither written nor read by the CSV log routines
        ' below, so its values only survive when the history is kept as XML.
        Form1.DT_LogFile.Columns.Add("Mrk2Int", GetType(System.String))

        Form1.DT_LogFile.EndInit()

        'Part list 
        'Stückliste oder "Zusammength"
        '-------------------------------------------------------
        Form1.DT_PartList.BeginInit()
        Form1.DT_PartList.Columns.Add("Partlist_ArtNr", GetType(System.String))
        Form1.DT_PartList.Columns.Add("Partlist_ArtText", GetType(System.String))
        Form1.DT_PartList.Columns.Add("PartList_Menge", GetType(System.String))
        ' New part-list rows get "-" and "+" as markers in these two columns unless a value is
        ' supplied; the quantity column holds text, not a number.
        Form1.DT_PartList.Columns.Add("Partlist_Abgang", GetType(System.String)).DefaultValue = "-"
        Form1.DT_PartList.Columns.Add("Partlist_Zugang", GetType(System.String)).DefaultValue = "+"

        Form1.DT_PartList.EndInit()
        '#################################################################################################
    End Sub
    '#########################################################################################################
    'Reading Historie 
    Public Function GetValue_FromHistoryField(ByVal myString As String) As Decimal
        ' Takes the number in front of the first space of a history text, so "40 note" returns 40.
        ' Parsing follows the current culture. Any failure, including a null input or a
        ' non-numeric first token, yields 0 instead of an exception.
        Dim ErgDecimal3 As Decimal = Nothing

        Try
            ErgDecimal3 = Decimal.Parse(myString.Split(" "c)(0))
        Catch ex As Exception
            ErgDecimal3 = 0D
        End Try

        Return ErgDecimal3
        '"250 01.07.21"

    End Function

    ''' <summary>
    ''' Reverse lookup of a column name from its header text; after CreateDataTables, "Lagerort"
    ''' gives "StorageLocation". The first matching column wins. When no header matches, the string
    ''' "1" is returned.
    ''' </summary>
    Public Function GetColNameFromDGV(ByVal myDGV As DataGridView, ByVal myText As String) As String
        For Each xcol As DataGridViewColumn In myDGV.Columns
            If xcol.HeaderText = myText Then
                Return xcol.Name
            End If
        Next
        Return "1"
    End Function

    ''' <summary>
    ''' Joins every digit of the input, wherever it stands, into one number. "[0-9]*" also matches
    ''' empty runs, which add nothing, so "A12b3" yields "123" and returns 123. Input without digits
    ''' returns -1. More digits than Int32 can hold make Convert.ToInt32 throw.
    ''' </summary>
    Public Function ConvertSymbol(ByVal str As String) As Integer
        Dim myMatches As MatchCollection
        Dim sb1 As New StringBuilder()
        myMatches = Regex.Matches(str, "[0-9]*", RegexOptions.None)
        For Each m As Match In myMatches
            sb1.Append(m.Value)
        Next
        If sb1.ToString.Equals("") Then
            Return -1
        Else
            Return Convert.ToInt32(sb1.ToString)
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the destination grid as an unbound copy of the source. It copies names, headers,
    ''' widths, visibility and a cloned default cell style for each column, then adds a
    ''' value-carrying copy of every source row. The Int16 counters limit both loops to 32767
    ''' columns and rows.
    ''' </summary>
    Sub CloneDGV(ByVal theDGVsrc As DataGridView, ByVal theDGVdest As DataGridView)
        Dim inti As Int16
        With theDGVdest
            ' Cutting the destination down to one row first means its earlier rows are not kept
            ' when the columns are redefined.
            .RowCount = 1
            .ColumnCount = theDGVsrc.ColumnCount
            For inti = 0 To theDGVsrc.ColumnCount - 1
                .Columns(inti).Name = theDGVsrc.Columns(inti).Name
                .Columns(inti).HeaderText = theDGVsrc.Columns(inti).HeaderText
                .Columns(inti).Width = theDGVsrc.Columns(inti).Width
                .Columns(inti).Visible = theDGVsrc.Columns(inti).Visible
                ' The style is cloned so that a later change to one grid's column style does not
                ' show up in the other.
                .Columns(inti).DefaultCellStyle = theDGVsrc.Columns(inti).DefaultCellStyle.Clone
            Next
            For inti = 0 To theDGVsrc.RowCount - 1
                Dim theRow As DataGridViewRow = CloneDGVRowWithValues(theDGVsrc.Rows(inti))
                .Rows.Add(theRow)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Clone supplies a detached row with the same cells. The values are then copied cell by cell,
    ''' so the copy carries the source contents and can be added to a different grid.
    ''' </summary>
    Function CloneDGVRowWithValues(ByVal theRow As DataGridViewRow) As DataGridViewRow
        Dim inti As Int16
        Dim clone As DataGridViewRow
        clone = theRow.Clone
        With clone
            For inti = 0 To theRow.Cells.Count - 1
                .Cells(inti).Value = theRow.Cells(inti).Value
            Next
        End With
        Return clone
    End Function

    ''' <summary>
    ''' Returns True after an error box when the grid has no current row, because touching
    ''' CurrentRow then throws. Otherwise it marks the current row as selected and returns False.
    ''' </summary>
    Public Function CheckSelectedItemError(ByVal myDgv As DataGridView, ByVal myHeader As String) As Boolean
        Try
            myDgv.CurrentRow.Selected = True
        Catch ex As Exception
            MessageBox.Show("Bitte zuerst Artikel in Tabelle auswählen! (Markieren)", myHeader, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return True
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes a file only after three gates: the file must exist, the user must confirm a box
    ''' showing its path, and the name typed into the input box must equal Form1.TextBoxUser.Text. A
    ''' failed gate or a failed delete ends with a message and leaves the file in place.
    ''' </summary>
    Public Sub ServiceClearFile(ByVal myFile As String, ByVal myHeaderText As String)
        Dim FileName1 As String = myFile
        Dim answer As DialogResult

        If (Not System.IO.File.Exists(FileName1)) Then
            MessageBox.Show("No File: " & FileName1, myHeaderText, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        answer = MessageBox.Show(myFile, myHeaderText, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Only an explicit No cancels here; any other result continues toward the delete.
        If answer <> DialogResult.No Then
            Dim inp As String = InputBox("User:", myHeaderText)

            If inp <> Form1.TextBoxUser.Text Then
                MessageBox.Show("User falsch. Löschen verweigert!", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Try
                System.IO.File.Delete(FileName1)
                MessageBox.Show("File Deleted OK!" & vbNewLine & vbNewLine & FileName1, myHeaderText, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show(ex.Message, myHeaderText, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The indices are copied out first because SelectedIndices changes as items are removed. They
    ''' are then removed from highest to lowest so lower positions stay valid. With items 1 and 3
    ''' selected, removing 1 first would shift the old item 3 to position 2, and the wrong entry
    ''' would be deleted.
    ''' </summary>
    Public Sub DeleteSelectedItemsInListbox(ByVal lb As ListBox)
        Dim indices As New List(Of Integer)()
        For Each i As Integer In lb.SelectedIndices
            indices.Add(i)
        Next
        indices.Reverse()
        For Each i As Integer In indices
            lb.Items.RemoveAt(i)
        Next
        indices = Nothing
    End Sub

    ''' <summary>
    ''' Sub-location quantity handling is allowed only when gbLagerplatzVerwaltung is set and the
    ''' relocation button is enabled. "And" evaluates both operands every time.
    ''' </summary>
    Public Function UnterlagerMengenverwaltungAllowed() As Boolean
        If Form1.gbLagerplatzVerwaltung And Form1.ButtonUmlagerung.Enabled Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Cuts the article number at the last occurrence of Form1.gbLagerplatzDelimiter, dropping the
    ''' delimiter and everything after it. A number without the delimiter comes back unchanged. A
    ''' number holding the delimiter twice keeps its first part and the first delimiter.
    ''' </summary>
    Public Function StripArtNummer(ByVal myNummer As String) As String
        If Not myNummer.LastIndexOf(Form1.gbLagerplatzDelimiter) < 0 Then
            Return myNummer.Substring(0, myNummer.LastIndexOf(Form1.gbLagerplatzDelimiter))
        Else
            Return myNummer
        End If
    End Function
    ''' <summary>
    ''' Applies a row filter expression to the article binding source, then mirrors the result in
    ''' the status label and the filter switch. An invalid expression is reported, and the label
    ''' then shows whatever filter the binding source still holds. An empty filter turns the switch
    ''' off and disables it.
    ''' </summary>
    Public Sub SetFilter(ByVal myFilter As String)
        Try
            Form1.BindingSource1.Filter = myFilter
        Catch ex As Exception
            MessageBox.Show(ex.Message, "**ERROR Filter**", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        If String.IsNullOrEmpty(Form1.BindingSource1.Filter) Then
            Form1.LabelItem_Filter.Text = "Filter OFF"
            Form1.SwitchButton_FilterOFF.Value = False
            Form1.SwitchButton_FilterOFF.Enabled = False
        Else
            Form1.LabelItem_Filter.Text = Form1.BindingSource1.Filter
            Form1.SwitchButton_FilterOFF.Value = True
            Form1.SwitchButton_FilterOFF.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' True when every bit set in xCompare is also set in xByte. For xByte = 6 (binary 110) and
    ''' xCompare = 4 (100), 6 And 4 = 4, so the result is True. With xCompare = 1 the result is 0,
    ''' so False. xCompare = 0 always gives True.
    ''' </summary>
    Function CheckModulBit(ByVal xByte As Byte, ByVal xCompare As Byte) As Boolean
        If (xByte And xCompare) = xCompare Then
            CheckModulBit = True
        Else
            CheckModulBit = False
        End If
    End Function

    ''' <summary>
    ''' This and the six overloads after it share one body and differ only in their control types. A
    ''' visible grid column passes its header text to the label. A hidden column hides both the
    ''' label and the control. These routines never set Visible back to True, and ColString must
    ''' name an existing grid column.
    ''' </summary>
    Public Sub LayoutControlOnOff(ByVal ColString As String, ByVal LokLabel As Label, ByVal LokTb As TextBox)
        'Zeigt das Layoutelement LokLabel und LokTb am Form an, falls die Spalte ColString im Grid
        'Visible = True ist. Trifft dies nicht zu, wird das Layoutelement am Windows-Form ausgeblendet.
        If Form1.DataGridViewX1.Columns(ColString).Visible = True Then
            LokLabel.Text = Form1.DataGridViewX1.Columns(ColString).HeaderText
        Else
            LokLabel.Visible = False
            LokTb.Visible = False
        End If
    End Sub

    Public Sub LayoutControlOnOff(ByVal ColString As String, ByVal LokLabel As DevComponents.DotNetBar.LabelX, ByVal LokTb As TextBox)
        'Zeigt das Layoutelement LokLabel und LokTb am Form an, falls die Spalte ColString im Grid
        'Visible = True ist. Trifft dies nicht zu, wird das Layoutelement am Windows-Form ausgeblendet.
        If Form1.DataGridViewX1.Columns(ColString).Visible = True Then
            LokLabel.Text = Form1.DataGridViewX1.Columns(ColString).HeaderText
        Else
            LokLabel.Visible = False
            LokTb.Visible = False
        End If
    End Sub

    Public Sub LayoutControlOnOff(ByVal ColString As String, ByVal LokLabel As Label, ByVal LokTb As System.Windows.Forms.ComboBox)
        'Zeigt das Layoutelement LokLabel und LokTb am Form an, falls die Spalte ColString im Grid
        'Visible = True ist. Trifft dies nicht zu, wird das Layoutelement am Windows-Form ausgeblendet.
        If Form1.DataGridViewX1.Columns(ColString).Visible = True Then
            LokLabel.Text = Form1.DataGridViewX1.Columns(ColString).HeaderText
        Else
            LokLabel.Visible = False
            LokTb.Visible = False
        End If
    End Sub

    Public Sub LayoutControlOnOff(ByVal ColString As String, ByVal LokLabel As DevComponents.DotNetBar.LabelX, ByVal LokTb As System.Windows.Forms.ComboBox)
        'Zeigt das Layoutelement LokLabel und LokTb am Form an, falls die Spalte ColString im Grid
        'Visible = True ist. Trifft dies nicht zu, wird das Layoutelement am Windows-Form ausgeblendet.
        If Form1.DataGridViewX1.Columns(ColString).Visible = True Then
            LokLabel.Text = Form1.DataGridViewX1.Columns(ColString).HeaderText
        Else
            LokLabel.Visible = False
            LokTb.Visible = False
        End If
    End Sub

    Public Sub LayoutControlOnOff(ByVal ColString As String, ByVal LokLabel As DevComponents.DotNetBar.LabelX, ByVal LokTb As Panel)
        'Zeigt das Layoutelement LokLabel und LokTb am Form an, falls die Spalte ColString im Grid
        'Visible = True ist. Trifft dies nicht zu, wird das Layoutelement am Windows-Form ausgeblendet.
        If Form1.DataGridViewX1.Columns(ColString).Visible = True Then
            LokLabel.Text = Form1.DataGridViewX1.Columns(ColString).HeaderText
        Else
            LokLabel.Visible = False
            LokTb.Visible = False
        End If
    End Sub

    Public Sub LayoutControlOnOff(ByVal ColString As String, ByVal LokLabel As Label, ByVal LokTb As GroupBox)
        'Zeigt das Layoutelement LokLabel und LokTb am Form an, falls die Spalte ColString im Grid
        'Visible = True ist. Trifft dies nicht zu, wird das Layoutelement am Windows-Form ausgeblendet.
        If Form1.DataGridViewX1.Columns(ColString).Visible = True Then
            LokLabel.Text = Form1.DataGridViewX1.Columns(ColString).HeaderText
        Else
            LokLabel.Visible = False
            LokTb.Visible = False
        End If
    End Sub

    Public Sub LayoutControlOnOff(ByVal ColString As String, ByVal LokLabel As DevComponents.DotNetBar.LabelX, ByVal LokTb As DevComponents.DotNetBar.Controls.GroupPanel)
        'Zeigt das Layoutelement LokLabel und LokTb am Form an, falls die Spalte ColString im Grid
        'Visible = True ist. Trifft dies nicht zu, wird das Layoutelement am Windows-Form ausgeblendet.
        If Form1.DataGridViewX1.Columns(ColString).Visible = True Then
            LokLabel.Text = Form1.DataGridViewX1.Columns(ColString).HeaderText
        Else
            LokLabel.Visible = False
            LokTb.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Four overloads share one rule: a visible column shows the button and gives it the column's
    ''' header text, and a hidden column hides it. Unlike LayoutControlOnOff, these set Visible both
    ''' ways, so rerunning them after a visibility change brings buttons back.
    ''' </summary>
    Public Sub ConfigureButton(v1 As DataGridViewColumn, b1 As DevComponents.DotNetBar.ButtonItem)
        If v1.Visible Then
            b1.Text = v1.HeaderText
            b1.Visible = True
        Else
            b1.Visible = False
        End If
    End Sub
    Public Sub ConfigureButton(v1 As DataGridViewColumn, b1 As DevComponents.DotNetBar.ButtonX)
        If v1.Visible Then
            b1.Text = v1.HeaderText
            b1.Visible = True
        Else
            b1.Visible = False
        End If
    End Sub
    Public Sub ConfigureButton(v1 As DataGridViewColumn, b1 As ToolStripMenuItem)
        If v1.Visible Then
            b1.Text = v1.HeaderText
            b1.Visible = True
        Else
            b1.Visible = False
        End If
    End Sub
    Public Sub ConfigureButton(v1 As DataGridViewColumn, b1 As Button)
        If v1.Visible Then
            b1.Text = v1.HeaderText
            b1.Visible = True
        Else
            b1.Visible = False
        End If
    End Sub

    Sub GenDataTable()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Resets the form to a no-file state. Rows of the article and log tables are cleared while
    ''' their columns stay, the location and ware-group lists are emptied, and the article filter is
    ''' removed. The save, delete and action controls are disabled. Supplier and template lists are
    ''' left as they are.
    ''' </summary>
    Public Sub CLR_all_fields()
        Form1.DS1.Tables("Artikelsatz").Clear()
        Form1.DS1.Tables("logfile").Clear()
        Form1.GBListLocations.Clear()
        Form1.GBListWaregroups.Clear()
        Form1.LabelItem_DataFile.Text = ""
        Form1.BT_DelItem.Enabled = False
        Form1.GroupPanel_Aktion.Enabled = False
        Form1.LabelLanViewer.Visible = False
        Form1.BindingSource1.RemoveFilter()
        Form1.SwitchButton_FilterOFF.Enabled = False
        Form1.BT_Save.Enabled = False
        Form1.BT_SaveAs.Enabled = False
    End Sub

    ''' <summary>
    ''' Writes one DataTable as an indented XML document, preceded by a version comment.
    ''' _EncodingValue 0 selects UTF-16 through UnicodeEncoding; any other value is used as a code
    ''' page number. The file may then be encrypted in place. myVerbose only decides whether a
    ''' success box appears.
    ''' </summary>
    Public Sub SaveXMLDatabase(ByVal name1 As String, ByVal myD1 As DataTable, ByVal myVerbose As Boolean)
        '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
        Dim w As System.Xml.XmlTextWriter = Nothing

        Try

            If Form1._EncodingValue = 0 Then
                Dim utf_u As New System.Text.UnicodeEncoding
                w = New XmlTextWriter(name1, utf_u)
            Else
                w = New XmlTextWriter(name1, System.Text.Encoding.GetEncoding(Form1._EncodingValue))
            End If
            w.Formatting = Formatting.Indented
            w.Indentation = 2
            w.WriteStartDocument()
            w.WriteComment("Base PELLERIX-Lite.EXE Rev _" & Class1.t_Version & "_" & "DE ")

            ' The table is written into the already opened document, so the version comment stays
            ' ahead of the data.
            myD1.WriteXml(w) 'Save Into XML
            w.WriteEndDocument()
            w.Flush()
            ' Closing here puts all output on disk and releases the file before it is copied
            ' below.
            w.Close()

            'Security AEK
            '###########################################################
            If Form1.SecurityMode1 And System.IO.File.Exists(Form1.LabelItem_DataFile.Text & ".AES") Then
                If Form1.Button_DebugMode.Checked Then MsgBox("AES Security active! Decoding XML!")

                ' The same temp name pellerix.tmp serves the XML, CONF and LOG saves. It is deleted
                ' only when EncryptFile reports success; otherwise the unencrypted copy stays in
                ' the temp folder.
                Dim tmpFile As String = System.IO.Path.GetTempPath & "\pellerix.tmp"
                System.IO.File.Copy(name1, tmpFile, True)
                Dim myRes4 As Boolean = AE_Secure.EncryptFile(tmpFile, name1, Form1.KeyAddon & Form1._AESPassword, 4096L)
                If myRes4 Then
                    System.IO.File.Delete(tmpFile)
                End If
            End If

            If myVerbose Then
                MessageBox.Show("Daten gespeichert in: " & name1, "PELLERIX-Lite", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Closing here releases the file if the failure happened while the document was being
            ' written.
            If w IsNot Nothing Then w.Close()
            MessageBox.Show(ex.Message, "Save XML", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the CONF text file, read as code page 1252, into the global pick lists. Each line is
    ''' split at its first colon, so the value may hold colons: "Supplier:A:B" adds "A:B". Lines
    ''' without a colon, lines starting with a colon and lines with unknown keys are ignored. A
    ''' missing or unopenable file leaves the lists untouched, because clearing happens only after
    ''' the reader is open.
    ''' </summary>
    Public Sub ReadConfFile(ByVal myFile As String)
        '##############################################################################################
        '.CONF Textfile
        '##############################################################################################
        'Declaration Section
        Dim sr As System.IO.StreamReader 'reader for files
        '###########################
        Dim str1 As String
        Dim loc1 As String
        Dim loc2 As String, i1 As Integer
        '###########################
        If Not System.IO.File.Exists(myFile) Then
            MessageBox.Show("Hinweis 01: CONF Datei mit Warengruppen u. Lagerorten nicht vorhanden oder nicht lesbar! #0087 INFO", myFile, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Try
            sr = New System.IO.StreamReader(myFile, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show("Hinweis 02: CONF File enthält fehlerhafte Daten!0089 ERROR" & vbNewLine & vbNewLine & ex.Message, myFile, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try

        ' These five lists are emptied before filling, so the file replaces their contents.
        Form1.GBListWaregroups.Clear()
        Form1.GBListSupplier.Clear()
        Form1.GBListLocations.Clear()
        Form1.GBListTextTemplates.Clear()
        Form1.GBListAccountingTemplates.Clear()

        Do While sr.Peek() > -1
            str1 = sr.ReadLine()
            i1 = str1.IndexOf(":")
            If i1 > 0 Then
                loc1 = str1.Substring(0, i1)
                loc2 = str1.Substring(i1 + 1)
                Select Case loc1
                    Case "Wg"
                        Form1.GBListWaregroups.Add(loc2)
                    Case "Lagerort"
                        ' "Lagerort" and "StorageLocation" fill the same list, but SaveConfigFile
                        ' writes only "StorageLocation", so such entries come back under that key
                        ' after a save. Every key except "Wg" skips empty values.
                        If String.IsNullOrEmpty(loc2) Then Continue Do
                        Form1.GBListLocations.Add(loc2)
                    Case "StorageLocation"
                        If String.IsNullOrEmpty(loc2) Then Continue Do
                        Form1.GBListLocations.Add(loc2)
                    Case "Supplier"
                        If String.IsNullOrEmpty(loc2) Then Continue Do
                        Form1.GBListSupplier.Add(loc2)
                    Case "ArtNoText"
                        If String.IsNullOrEmpty(loc2) Then Continue Do
                        Form1.GBListTextTemplates.Add(loc2)
                    Case "AccountingTemplate"
                        If Not String.IsNullOrEmpty(loc2) Then Form1.GBListAccountingTemplates.Add(loc2)
                End Select
            End If
        Loop
        sr.Close()
    End Sub
    ''' <summary>
    ''' Writes the five pick lists back in the format ReadConfFile reads, one line per entry,
    ''' overwriting the file in code page 1252. If the file cannot be opened, nothing is written and
    ''' no encryption follows. Otherwise the same temp-copy encryption as in SaveXMLDatabase may run
    ''' after closing.
    ''' </summary>
    Public Sub SaveConfigFile(ByVal myFile As String)
        Dim sw1 As System.IO.StreamWriter 'Writer for TXT files

        Try
            sw1 = New System.IO.StreamWriter(myFile, False, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show("Schreibfehler: Kann CONF Datei nicht schreiben! #0085 ERROR", "Write ERROR CONF File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        For Each xStr As String In Form1.GBListWaregroups
            ' Empty ware-group entries are written too; ReadConfFile accepts an empty "Wg:" line,
            ' so they survive the round trip.
            sw1.WriteLine("Wg:" & xStr)
        Next

        For Each xStr2 As String In Form1.GBListLocations
            If String.IsNullOrEmpty(xStr2) Then Continue For
            sw1.WriteLine("StorageLocation:" & xStr2)
        Next

        For Each xStr2 As String In Form1.GBListSupplier
            If String.IsNullOrEmpty(xStr2) Then Continue For
            sw1.WriteLine("Supplier:" & xStr2)
        Next

        For Each xStr2 As String In Form1.GBListTextTemplates
            If String.IsNullOrEmpty(xStr2) Then Continue For
            sw1.WriteLine("ArtNoText:" & xStr2)
        Next

        For Each xStr2 As String In Form1.GBListAccountingTemplates
            If String.IsNullOrEmpty(xStr2) Then Continue For
            sw1.WriteLine("AccountingTemplate:" & xStr2)
        Next

        sw1.Close()

        'Security AEK
        '###########################################################
        If Form1.SecurityMode1 And System.IO.File.Exists(Form1.LabelItem_DataFile.Text & ".AES") Then
            If Form1.Button_DebugMode.Checked Then MsgBox("AES Security active! Decoding CONF!")

            Dim tmpFile As String = System.IO.Path.GetTempPath & "\pellerix.tmp"
            System.IO.File.Copy(myFile, tmpFile, True)
            Dim myRes4 As Boolean = AE_Secure.EncryptFile(tmpFile, myFile, Form1.KeyAddon & Form1._AESPassword, 4096L)
            If myRes4 Then
                System.IO.File.Delete(tmpFile)
            End If
        End If

    End Sub


#Region "LogFile as XML and as CSV"

    ''' <summary>
    ''' Chooses the CSV or XML reader by Form1._HistoryType, compared case-insensitively. Any other
    ''' type leaves boolRes at its default False, so the call reports failure without touching the
    ''' log table.
    ''' </summary>
    Public Function ReadLogFileIntoGrid(ByVal dateiname As String) As Boolean
        Dim boolRes As Boolean
        Select Case Form1._HistoryType.ToUpper
            Case "CSV"
                boolRes = ReadLogFile_CSV(dateiname)
            Case "XML"
                boolRes = ReadLogFile_XML(dateiname)
            Case Else
        End Select

        Return boolRes

    End Function

    ''' <summary>
    ''' A missing log file counts as success and leaves the table unchanged. Otherwise the rows are
    ''' read into the existing logfile table between BeginLoadData and EndLoadData, which suspend
    ''' notifications, index upkeep and constraints during the load. Any exception is shown and
    ''' returns False.
    ''' </summary>
    Private Function ReadLogFile_XML(ByVal myFile As String) As Boolean
        '##############################################################################################
        'Daten lesen aus XML Datei
        If Not System.IO.File.Exists(myFile) Then
            Return True
        End If

        Try
            Form1.DS1.Tables("logfile").BeginLoadData()
            Form1.DS1.Tables("logfile").ReadXml(myFile)
            Form1.DS1.Tables("logfile").EndLoadData()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Reading LOG File XML", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    '##########################################################

    Private Function ReadLogFile_CSV(ByVal myFile As String) As Boolean
        '##############################################################################################
        Dim sr As System.IO.StreamReader 'reader for files
        ' Reads the tab-separated history written by SaveLog_CSV, one row per line, and adds each
        ' row through BindingSourceLog. The field order is Datum, AppUser, Idx, Artikel, Aktion,
        ' Vorgang, Id_Kst, Hist_ArtText. A missing file returns True. The reader's default
        ' encoding is UTF-8 with byte-order detection. Rows added before a failure stay in the
        ' table.
        Dim drv1 As System.Data.DataRowView
        '###########################


        '###########################
        'Daten lesen aus CSV Datei
        If Not System.IO.File.Exists(myFile) Then
            Return True
        End If

        Try
            sr = New System.IO.StreamReader(myFile)
        Catch ex As Exception
            MessageBox.Show("Hinweis 01: Historie LOG File nicht vorhanden oder nicht lesbar!" & vbNewLine & myFile _
                            & vbNewLine & vbNewLine & ex.Message, Form1.Text & " Reading LOG File CSV ERROR 17361", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Dim str1() As String
        Try

            Do While sr.Peek() > -1
                str1 = sr.ReadLine().Split(vbTab)
                drv1 = Form1.BindingSourceLog.AddNew()
                Try
                    ' A bad date stops the read with its own message. A failing conversion in a
                    ' later field, such as a non-numeric Idx, reaches the outer handler instead;
                    ' both paths return False. Fields missing from a short line arrive as "1" from
                    ' ParseValueString.
                    drv1.Item("Datum") = ParseValueString(str1, 0)
                Catch ex As Exception
                    MessageBox.Show("Datenproblem im LOG File: Datum im Datensatz kann nicht erkannt werden." & vbNewLine & vbNewLine _
                                    & ex.Message, Form1.Text & " LOG File ABORT Exit 17362", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    sr.Close()
                    Return False
                End Try


                drv1.Item("AppUser") = ParseValueString(str1, 1)
                drv1.Item("Idx") = ParseValueString(str1, 2)
                drv1.Item("Artikel") = ParseValueString(str1, 3)
                drv1.Item("Aktion") = ParseValueString(str1, 4)
                drv1.Item("Vorgang") = ParseValueString(str1, 5)
                drv1.Item("Id_Kst") = ParseValueString(str1, 6)
                drv1.Item("Hist_ArtText") = ParseValueString(str1, 7)
                drv1.EndEdit()
            Loop
        Catch ex As Exception
            MessageBox.Show("Diese Version kann Ihre Historie LOG File nicht lesen: Datei zerstört oder fehlerhafte Daten! " & vbNewLine & ex.Message, Form1.Text & " LOG File Data Error 17363", MessageBoxButtons.OK, MessageBoxIcon.Error)
            sr.Close()
            Return False
        End Try
        sr.Close()
        ' Commits any pending edit on the log binding source once the whole file has been read.
        Form1.BindingSourceLog.EndEdit()
        Return True
    End Function

    '##########################################################

    Public Sub SaveLOGFile(ByVal myFile As String)
        ' Uses the same case-insensitive choice as ReadLogFileIntoGrid. The XML form reuses
        ' SaveXMLDatabase without a success box, so it gets that routine's optional encryption.
        ' Unknown types save nothing.
        Select Case Form1._HistoryType.ToUpper
            Case "CSV"
                SaveLog_CSV(myFile)
            Case "XML"
                SaveXMLDatabase(myFile, Form1.DS1.Tables("logfile"), False)
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Writes every log row as one tab-separated line in the order ReadLogFile_CSV expects. Each
    ''' line ends with an extra tab, which becomes a ninth field the reader never looks at. Null
    ''' fields become empty text through ParseValueDRV. The file is overwritten in the StreamWriter
    ''' default encoding, UTF-8.
    ''' </summary>
    Private Sub SaveLog_CSV(ByVal myFile As String)
        Dim sw1 As System.IO.StreamWriter 'Writer for TXT files
        Dim txtRow As String, strDelimiter As String = vbTab

        '#############################################################
        Form1.BindingSourceLog.RemoveFilter()
        '#############################################################

        Try
            ' The filter is removed just above because enumerating BindingSourceLog yields only
            ' the rows that pass it. Saving therefore also clears any filter set on the history
            ' view.
            sw1 = New System.IO.StreamWriter(myFile, False) 'Replace existing Text File
        Catch ex As Exception
            MessageBox.Show("Schreibfehler 01: Kann LOG Datei nicht schreiben: " & myFile & vbNewLine & vbNewLine & ex.Message, "**Write ERROR Log File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
        Dim mydrv As DataRowView

        Try
            ' A failure part way through leaves the lines written so far in the file; it is still
            ' closed, and may still be encrypted, below.
            For Each mydrv In Form1.BindingSourceLog
                txtRow = ""
                txtRow &= ParseValueDRV(mydrv, "Datum") & strDelimiter
                txtRow &= ParseValueDRV(mydrv, "AppUser") & strDelimiter
                txtRow &= ParseValueDRV(mydrv, "Idx") & strDelimiter
                txtRow &= ParseValueDRV(mydrv, "Artikel") & strDelimiter
                txtRow &= ParseValueDRV(mydrv, "Aktion") & strDelimiter
                txtRow &= ParseValueDRV(mydrv, "Vorgang") & strDelimiter
                txtRow &= ParseValueDRV(mydrv, "Id_Kst") & strDelimiter
                txtRow &= ParseValueDRV(mydrv, "Hist_ArtText") & strDelimiter

                sw1.WriteLine(txtRow)
            Next
        Catch ex As Exception
            MessageBox.Show("Schreibfehler 02: Kann LOG Datei: " & myFile & vbNewLine & vbNewLine & ex.Message, "**Write ERROR Log File", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        sw1.Close()

        'Security AEK
        '###########################################################
        If Form1.SecurityMode1 And System.IO.File.Exists(Form1.LabelItem_DataFile.Text & ".AES") Then
            If Form1.Button_DebugMode.Checked Then MsgBox("AES Security active! Decoding LOG!")

            Dim tmpFile As String = System.IO.Path.GetTempPath & "\pellerix.tmp"
            System.IO.File.Copy(myFile, tmpFile, True)
            Dim myRes4 As Boolean = AE_Secure.EncryptFile(tmpFile, myFile, Form1.KeyAddon & Form1._AESPassword, 4096L)
            If myRes4 Then
                System.IO.File.Delete(tmpFile)
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Recomputes the two stock-value columns of the current article row. Each sum is price times
    ''' StockQty when both are above zero, otherwise DBNull. PR1 2.50 and StockQty 4 give SumPR1
    ''' 10.00; StockQty 0 or a negative price empties it. A DBNull price makes the comparison throw,
    ''' and the handler turns that into an empty sum. EndEdit then commits the row.
    ''' </summary>
    Public Sub CalculateLagerWert()
        '****************************************************
        'PR1 EK Preis 
        'PR2 VK Preis 
        'SumPR1 EKW Wert 
        'SumPR2 VKW Wert Vorgang "Verkaufen"
        '****************************************************
        Dim ad1 As DataRowView
        Dim dPreis1, dMenge, dWert1, dWert2 As Decimal

        ' With no current item, ad1 is Nothing and the exception is raised again inside the Catch
        ' block.
        ad1 = Form1.BindingSource1.Current
        ' Each sum has its own Try, so a failure in one still lets the other be set; a swallowed
        ' exception empties that sum.
        Try
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            'Lagerwert in EK von PR1 berechnen
            If (ad1.Item("PR1") > 0D) And (ad1.Item("StockQty") > 0) Then
                dPreis1 = ad1.Item("PR1")
                dMenge = ad1.Item("StockQty")
                dWert1 = dPreis1 * dMenge
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
                ad1.Item("SumPR1") = dWert1
            Else
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
                ad1.Item("SumPR1") = DBNull.Value
            End If
        Catch ex As Exception
            ad1.Item("SumPR1") = DBNull.Value
        End Try

        Try
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            'Lagerwert in VK Preis 2 neue Spalte SumPR2 aus PR2 berechnen
            If (ad1.Item("PR2") > 0D) And (ad1.Item("StockQty") > 0) Then
                dPreis1 = ad1.Item("PR2")
                dMenge = ad1.Item("StockQty")
                dWert2 = dPreis1 * dMenge
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
                ad1.Item("SumPR2") = dWert2
            Else
                ad1.Item("SumPR2") = DBNull.Value
            End If
        Catch ex As Exception
            ad1.Item("SumPR2") = DBNull.Value
        End Try
        ad1.EndEdit()
    End Sub
    ''' <summary>
    ''' Does the same value calculation for a given row, as LagerplatzBuchen uses it, but the two
    ''' sums follow different rules. SumPR1 needs both values above zero, and an exception there is
    ''' swallowed, leaving SumPR1 as it was. SumPR2 is PR2 times StockQty with no sign check, so PR2
    ''' 3 and StockQty -2 give -6. Only a value that does not parse, such as DBNull, empties SumPR2.
    ''' </summary>
    Public Sub CalculateLagerWertAdv(ByVal myAdv As DataRowView)
        '****************************************************
        'PR1 EK Preis 
        'PR2 VK Preis 
        'SumPR1 EKW Wert 
        'SumPR2 VKW Wert Vorgang "Verkaufen"
        '****************************************************
        Dim dPreis, dMenge, dWert As Decimal

        Try
            If (myAdv.Item("PR1") > 0D) And (myAdv.Item("StockQty") > 0) Then
                dPreis = myAdv.Item("PR1")
                dMenge = myAdv.Item("StockQty")
                dWert = dPreis * dMenge
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
                myAdv.Item("SumPR1") = dWert
            Else
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
                myAdv.Item("SumPR1") = DBNull.Value
            End If

        Catch ex As Exception
        End Try

        '###################################################################################################
        Try
            Dim dVK As Decimal
            dVK = Decimal.Parse(myAdv.Item("PR2"))
            dMenge = Decimal.Parse(myAdv.Item("StockQty"))

            myAdv.Item("SumPR2") = (dMenge * dVK).ToString
        Catch ex As Exception
            myAdv.Item("SumPR2") = DBNull.Value
        End Try
        '###################################################################################################
        myAdv.EndEdit()
    End Sub

    ''' <summary>
    ''' Moves the article binding to the first row whose ArtNr equals sArtNr, selects it in the grid
    ''' and returns True; no match returns False. An empty number returns False at once, while
    ''' Nothing fails on Length before the Try. Find searches the view as it is currently filtered
    ''' and sorted, and its index is a position in that view.
    ''' </summary>
    Public Function SuchenArtikelNummer(ByVal sArtNr As String) As Boolean
        If Not (sArtNr.Length > 0) Then Exit Function
        Dim Index As Integer
        Try
            Index = Form1.BindingSource1.Find("ArtNr", sArtNr)

            If Index > -1 Then
                Form1.BindingSource1.Position = Index
                Form1.DataGridViewX1.CurrentRow.Selected = True
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' An exception also ends with the default False; the message appears only in debug
            ' mode.
            If Form1.Button_DebugMode.Checked Then MessageBox.Show(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Exports the rows visible through the binding source, so only those passing its filter, as
    ''' ArtNr, ArtText, StockQty and StorageLocation joined by myDelimiter. FileName is overwritten
    ''' in code page 1252. With ";" a row becomes, for example, "A100;Screw;12;R1". There is no
    ''' handler, so a file that cannot be written throws to the caller.
    ''' </summary>
    Sub SaveArticleToTXT(ByVal bd1 As BindingSource, ByVal FileName As String, ByVal myDelimiter As Char)

        Dim sw1 As new System.IO.StreamWriter(FileName ,false,System.Text.Encoding.getEncoding(1252)) 'Replace existing Text File
        Dim Nummer, Bez2, Menge, Lagerort, txtRow As String
        '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@

        For Each drv As DataRowView In bd1
            Nummer = ParseValueDRV(drv, "ArtNr")
            Bez2 = ParseValueDRV(drv, "ArtText")
            Menge = ParseValueDRV(drv, "StockQty")
            Lagerort = ParseValueDRV(drv, "StorageLocation")
            txtRow = Nummer.ToString & myDelimiter & _
            Bez2 & myDelimiter & _
            Menge & myDelimiter & Lagerort
            sw1.WriteLine(txtRow)
        Next
        sw1.Close()
    End Sub
    ''' <summary>
    ''' Returns the named field as text. A missing column, or a DBNull value that cannot be
    ''' converted to String, yields "" instead of an exception.
    ''' </summary>
    Public Function ParseValueDRV(ByVal myAdv As DataRowView, ByVal xitem As String) As String
        Dim strMyVal As String
        Try
            strMyVal = myAdv.Item(xitem)
        Catch ex As Exception
            strMyVal = ""
        End Try
        Return strMyVal
    End Function

    ''' <summary>
    ''' Returns field xid of a split line, or "1" when the line has fewer fields; the integer 1
    ''' becomes the string "1" on assignment. A five-field line asked for index 7 gives "1".
    ''' </summary>
    Public Function ParseValueString(ByVal myS() As String, ByVal xid As Int16) As String
        Dim strMyVal As String
        Try
            strMyVal = myS(xid)

        Catch ex As Exception
            strMyVal = 1
        End Try
        Return strMyVal
    End Function

    ''' <summary>
    ''' Positional variant of ParseValueDRV: an invalid index or a DBNull value jumps to HM1 and
    ''' returns "".
    ''' </summary>
    Public Function ParseValueDRV(ByVal myAdv As DataRowView, ByVal xIndex As Int32) As String
        Dim strMyVal As String
        Try
            strMyVal = myAdv.Item(xIndex)
        Catch ex As Exception
            GoTo HM1
        End Try
        Return strMyVal
HM1:
        strMyVal = ""
        Return strMyVal
    End Function

    ''' <summary>
    ''' Adds a storage location to the global list unless an equal entry already exists, so repeated
    ''' use of one place adds no duplicates. A debug message reports each new place.
    ''' </summary>
    Public Sub LagerortAdd2GlobalList(ByVal myInput As String)
        If Not Form1.GBListLocations.Contains(myInput) Then
            Form1.GBListLocations.Add(myInput)
            If Form1.Button_DebugMode.Checked Then MessageBox.Show("Neuer Lagerort aufgenommen - new place added: " & myInput)
        End If
    End Sub


    ''' <summary>
    ''' Writes a text lock file beside the data file, named after it with ".~" appended. It records
    ''' the program and version, both paths, the time, the application user, the machine name and
    ''' the first address of the local host's DNS entry. The host lookup runs before the file is
    ''' opened, so a lookup failure throws with no lock file written. An existing lock file is
    ''' overwritten.
    ''' </summary>
    Public Sub CreateLockFile(ByVal myDataFile As String)
        Dim myLockFile As String = myDataFile & ".~"

        Dim ComputerName1 As String = System.Environment.MachineName
        Dim strHostName As String = System.Net.Dns.GetHostName()
        Dim strIPAddress As String = System.Net.Dns.GetHostEntry(strHostName).AddressList(0).ToString()


        Dim objStreamWriter2 As New System.IO.StreamWriter(myLockFile, False)
        objStreamWriter2.WriteLine("Locking Information / RW Owner:")
        objStreamWriter2.WriteLine("Software:" & vbTab & Form1.Text & " " & Form1.LBVersion.Text)
        objStreamWriter2.WriteLine("Data File: " & vbTab & myDataFile)
        objStreamWriter2.WriteLine("LOCK File: " & vbTab & myLockFile)
        objStreamWriter2.WriteLine("Locked Date:" & vbTab & System.DateTime.Now.ToString)
        objStreamWriter2.WriteLine("Software User:" & vbTab & Form1.TextBoxUser.Text)
        objStreamWriter2.WriteLine("Computer:" & vbTab & ComputerName1)
        objStreamWriter2.WriteLine("IP Adress:" & vbTab & strIPAddress)
        objStreamWriter2.Close()

        ' The owner flag tells this instance that it created the lock, and the marker shows
        ' exclusive access.
        Form1.gbLockFileOwner = True
        Form1.LabelRWExclusive.Visible = True
        If Form1.Button_DebugMode.Checked Then MsgBox("Lock File angelegt - LOCK File created: " & myLockFile)
    End Sub
    ''' <summary>
    ''' Deletes the given lock file and clears the owner flag and marker. File.Delete raises no
    ''' error for a file that does not exist, so this also works when the file is already gone.
    ''' </summary>
    Public Sub DeleteLockFile(ByVal myLockFile As String)
        System.IO.File.Delete(myLockFile)
        Form1.gbLockFileOwner = False
        Form1.LabelRWExclusive.Visible = False
        If Form1.Button_DebugMode.Checked Then MsgBox("Lock File gelöscht! - LOCK File removed")
    End Sub

    ''' <summary>
    ''' Mode True makes the whole grid read-only and hides the marker. Mode False makes the grid
    ''' editable and shows the marker. MaterialGroup, ArtNr, StockQty, StorageLocation and SumPR1
    ''' stay read-only in that case, because they receive Not Mode, which is True.
    ''' </summary>
    Public Sub SetReadOnlyModeTableDGV(ByVal Mode As Boolean, ByVal DGV1 As DataGridView, ByVal MarkerLabel As Label)
        DGV1.ReadOnly = Mode
        If Mode Then
            MarkerLabel.Visible = False
            Exit Sub
        End If

            DGV1.ReadOnly = Mode

            DGV1.Columns("MaterialGroup").ReadOnly = Not Mode
            DGV1.Columns("ArtNr").ReadOnly = Not Mode
            DGV1.Columns("StockQty").ReadOnly = Not Mode
            DGV1.Columns("StorageLocation").ReadOnly = Not Mode
            DGV1.Columns("SumPR1").ReadOnly = Not Mode

            MarkerLabel.Visible = True
    End Sub

    ''' <summary>
    ''' Returns the text between the first CharStart and the last CharEnd. For "x[a]b]" with '[' and
    ''' ']', IndexOf gives 1 and LastIndexOf gives 5, so Substring(2, 3) returns "a]b". Without
    ''' CharStart, the result is everything before the last CharEnd. Without CharEnd, or with
    ''' CharEnd before CharStart, the length is negative and Substring throws.
    ''' </summary>
    Public Function CutString(ByVal myString As String, ByVal CharStart As Char, ByVal CharEnd As Char) As String
        Dim myI As Integer, myL As Integer
        myI = myString.IndexOf(CharStart)
        myL = myString.LastIndexOf(CharEnd)

        Return myString.Substring(myI + 1, myL - myI - 1)
    End Function

    Public Function GetDigits(ByVal Source As String) As String 'extrahiere aus Steuernummer bestehend aus Ziffern und "/" alle Ziffern ohne "/"
        ' Keeps only the characters 0 to 9, so "12/345/6789" becomes "123456789". Visual Basic
        ' treats Nothing as equal to "", so a null input also returns String.Empty.
        If Source = "" Then
            GetDigits = String.Empty
        Else
            GetDigits = Regex.Replace(Source, "[^0-9]", "")
        End If
    End Function

    ''' <summary>
    ''' True when the trimmed text contains at least one digit anywhere; letters are not examined.
    ''' "abc" gives False and "ab1" gives True. A null argument throws on Trim.
    ''' </summary>
    Public Function IsValidAlphaNumericString(ByVal strAlphanum As String) As Boolean
        Dim digitsRegex As New Regex("\d+")
        Return digitsRegex.IsMatch(strAlphanum.Trim())
    End Function

    ''' <summary>
    ''' Decodes Base64 text; input that is not valid Base64 throws FormatException. The ByRef
    ''' argument is not changed.
    ''' </summary>
    Public Function StringToByteArray(ByRef str As String) As Byte()
        Return System.Convert.FromBase64String(str)
    End Function
    Public Function ByteArrayToString(ByRef Barr() As Byte) As String
        Return System.Convert.ToBase64String(Barr)
    End Function


    ''' <summary>
    ''' Encoding.Default depends on the runtime and the system settings, so bytes made on one
    ''' machine may decode differently on another. ByteArrayToTextString is the matching reverse.
    ''' </summary>
    Public Function TextStringToByteArray(ByRef str As String) As Byte()
        Return Text.Encoding.Default.GetBytes(str)
    End Function
    Public Function ByteArrayToTextString(ByRef Barr() As Byte) As String
        Return Text.Encoding.Default.GetString(Barr)
    End Function

    ''' <summary>
    ''' Moves stock between two article rows. The Shared fields advVon (source) and advZu (target)
    ''' are common to all instances. Both must be set before BuchenUmlagerung is called, and they
    ''' are not reset afterwards.
    ''' </summary>
    Public Class LagerplatzBuchen
        Public Shared advVon As DataRowView
        Public Shared advZu As DataRowView
        ''' <summary>
        ''' Books myMenge out of advVon and into advZu, recalculating each row's sums. Each new
        ''' stock goes to SQL when OpenMode is the SQL mode, and each side gets one history entry.
        ''' With source 10, target 3 and myMenge "4", the source becomes 6 with "Umlagerung -4 (6)"
        ''' and the target 7 with "Umlagerung +4 (7)". The source is changed and logged before the
        ''' target, so a failure in between leaves only the source updated.
        ''' </summary>
        Public Sub BuchenUmlagerung(ByVal myUser As String, ByVal myDateTime1 As DateTime, ByVal myMenge As String)
            Dim mySQL As Class_SQL100
            Dim VonStock, MomStock As Decimal
            Dim Loc1, Loc2 As String
            Dim myHistory As Class_History
            Dim myHist1 As String
            mySQL = New Class_SQL100

            '##########################################################################
            'Bestand vonArtikel abziehen
            Try
                ' A source stock that does not parse stops the booking before anything is changed.
                VonStock = Decimal.Parse(CStr(advVon.Item("StockQty")))
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try

            Dim myDecimal As Decimal
            Try
                ' A quantity that does not parse counts as 0. Both rows are still written and
                ' logged, the stocks stay put, and the history texts show the raw myMenge. The
                ' subtraction is not range-checked, so the source stock may become negative.
                myDecimal = Decimal.Parse(myMenge)
            Catch
                myDecimal = 0D
            End Try
            VonStock = VonStock - myDecimal
            advVon.Item("StockQty") = VonStock
            Call CalculateLagerWertAdv(advVon)

            ' Loc1 holds the target's location and Loc2 the source's, so each side's history entry
            ' names the other article and its place.
            Loc1 = ParseValueDRV(advZu, "StorageLocation")
            Loc2 = ParseValueDRV(advVon, "StorageLocation")

            '##########################################################################
            If Form1.OpenMode = Form1.OpenModeSQL Then
                mySQL.SQLUpdateItem_BestandSUM1SUM2(ParseValueDRV(advVon, "Idx"), VonStock, advVon)
            Else
                'Do Nothing
            End If


            myHistory = New Class_History(myUser, myDateTime1)
            myHist1 = "Umlagerung -" & myMenge & " (" & VonStock.ToString & ")"
            myHistory.UpdateHistorieNew(CInt(CStr(advVon.Item("Idx"))), CStr(advVon.Item("ArtNr")), ParseValueDRV(advVon, "ArtText"), myHist1, "To: " & CStr(advZu.Item("ArtNr")) & " [" & Loc1 & "]")
            '##########################################################################
            'Bestand von ArtikelZu hinzufuegen
            Try
                ' Unlike the source, a target stock that does not parse counts as 0 and the
                ' booking continues.
                MomStock = Decimal.Parse(CStr(advZu.Item("StockQty")))
            Catch ex As Exception
                MomStock = 0D
            End Try
            MomStock += myDecimal
            advZu.Item("StockQty") = MomStock
            Call CalculateLagerWertAdv(advZu)

            If Form1.OpenMode = Form1.OpenModeSQL Then
                mySQL.SQLUpdateItem_BestandSUM1SUM2(ParseValueDRV(advZu, "Idx"), MomStock, advZu)
            Else
                'Do Nothing
            End If


            myHist1 = "Umlagerung +" & myMenge & " (" & MomStock.ToString & ")"
            myHistory.UpdateHistorieNew(CInt(CStr(advZu.Item("Idx"))), CStr(advZu.Item("ArtNr")), ParseValueDRV(advZu, "ArtText"), myHist1, "From: " & CStr(advVon.Item("ArtNr")) & " [" & Loc2 & "]")

        End Sub

    End Class

End Module
End Namespace
