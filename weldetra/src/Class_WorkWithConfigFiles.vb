' Saves the application's settings to a plain text file of "Key: value" lines and restores them,
' reading the values from Form1's controls and settings variables and writing them back on load.
' SaveINIValues writes the grid column layout first, sorted by display position, then flags, texts
' and formats under bracketed section headers. KonfigurationLaden reads the file line by line,
' splits each line at its first colon and dispatches on the key. If the file is missing, loading
' first saves the current state so it has a file to read. After every line is applied, the search
' buttons are configured from the resulting columns.
Imports System.Collections.Specialized
Imports weldetra.Form1

Namespace weldetra

Public Class Class_WorkWithConfigFiles

    ''' <summary>
    ''' Writes every setting in a fixed order; the loader matches by key, so the order only matters
    ''' for the COLUMN lines.
    ''' </summary>
    Public Sub SaveINIValues(ByVal myFile As String)

        Dim INIFilename As String = myFile
        Dim IniOutFile As IO.StreamWriter
        Dim col As DataGridViewColumn
        Dim _columnlist As StringCollection

        ' Declining the prompt leaves the existing file untouched and returns without writing
        ' anything.
        If IO.File.Exists(INIFilename) Then
            If MessageBox.Show("Configdatei bereis vorhanden. Überschreiben?" & vbNewLine & INIFilename, "Konfiguration speichern", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' Opening the writer truncates an existing file; if that fails, a message is shown and
        ' nothing is written.
        Try
            IniOutFile = New IO.StreamWriter(INIFilename)
        Catch ex As Exception
            MessageBox.Show("Schreibfehler: Kann Konfigurationsdatei nicht schreiben" & vbNewLine & ex.Message, "Konfiguration speichern", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Each section header starts with a blank line; neither the header nor the blank line
        ' contains a colon, so the loader skips both.
        IniOutFile.WriteLine(vbNewLine & "[01 Table]")
        _columnlist = New StringCollection
        For Each col In Form1.DataGridViewX1.Columns
            ' The index is zero-padded so that the string sort below matches numeric order up to
            ' 99 columns, e.g. DisplayIndex 3, name ArtNr, visible, width 80 gives
            ' "03:ArtNr:<header>:True:80". The loader splits these fields on colons, so they keep
            ' their positions only while the header text itself contains no colon.
            _columnlist.Add(col.DisplayIndex.ToString("D2") & ":" & col.Name & ":" & col.HeaderText & ":" & col.Visible & ":" & col.Width)
        Next

        ' ArrayList.Adapter wraps the StringCollection so it can be sorted in place; the lines
        ' come out in display order, and the loader assigns DisplayIndex in that order, building
        ' the layout from left to right.
        ArrayList.Adapter(_columnlist).Sort()
        For Each strVal As String In _columnlist
            ' After the loader splits at the first colon, the key is "COLUMN" and the remaining
            ' text starts with a space, which is trimmed from the index and name fields.
            IniOutFile.WriteLine("COLUMN: " & strVal)
        Next


        IniOutFile.WriteLine(vbNewLine & "[02 Printings]")
        IniOutFile.WriteLine("PrintingColumns: " & _PrintingColumns)
        IniOutFile.WriteLine("PrintingHistoryColumns: " & _PrintingHistoryColumns)

        IniOutFile.WriteLine(vbNewLine & "[03 Add On]")
        ' Boolean.ToString gives "True" or "False", which both Boolean.Parse and CBool accept when
        ' loading.
        IniOutFile.WriteLine("DispatchButtonVisible: " & Form1.ButtonAbgang.Visible.ToString)
        IniOutFile.WriteLine("ApproachButtonVisible: " & Form1.ButtonZugang.Visible.ToString)
        IniOutFile.WriteLine("InventoryButtonVisible: " & Form1.ButtonInventur.Visible.ToString)
        IniOutFile.WriteLine("ExternalButtonVisible: " & Form1.ButtonExterneDaten.Visible.ToString)
        IniOutFile.WriteLine("RelocationButtonVisible: " & Form1.ButtonUmlagerung.Visible.ToString)

        IniOutFile.WriteLine("InventurDiff: " & gbInventurDiff.ToString)
        IniOutFile.WriteLine("MenuStockValue: " & Form1.BT_Lagerwert.Visible.ToString)
        IniOutFile.WriteLine("MenuMinStockLevel: " & Form1.BT_BstCheck.Visible.ToString)
        IniOutFile.WriteLine("SearchAutoDetails: " & SearchAutoDetails.ToString)
        IniOutFile.WriteLine("SimpleChangeStorageLocation: " & Form1.BT_ChangeLagerort.Enabled.ToString)
        IniOutFile.WriteLine("TableReadOnly: " & Form1.DataGridViewX1.ReadOnly.ToString)
        IniOutFile.WriteLine("AutoQuantity: " & FlagAutoMenge.ToString)
        IniOutFile.WriteLine("AutoQuantityValue: " & ValueAutoMenge.ToString)
        IniOutFile.WriteLine("AutomaticMBM: " & StartAutomaticMbm.ToString)
        IniOutFile.WriteLine("ShowGroupboxCalc: " & FlagShowGroupboxCalc.ToString)

        IniOutFile.WriteLine("Button1: " & Form1.ButtonAbgang.Text)
        IniOutFile.WriteLine("Button2: " & Form1.ButtonZugang.Text)
        IniOutFile.WriteLine("Button3: " & Form1.ButtonInventur.Text)
        IniOutFile.WriteLine("Button4: " & Form1.ButtonUmlagerung.Text)
        IniOutFile.WriteLine("DoubleArtNrAllowed: " & FlagDoubleArtNo)

        IniOutFile.WriteLine("SearchAutoSuggest: " & SearchAutoSuggest.ToString)
        IniOutFile.WriteLine("AccountingAddonInput: " & AccountingInputField2Used.ToString)
        IniOutFile.WriteLine("AccountingInputText1: " & AccountingInputField1)
        IniOutFile.WriteLine("AccountingInputText2: " & AccountingInputField2)

        IniOutFile.WriteLine("AccountingExternalButtonVisible: " & Form1.BT_ExternalProcess.Visible.ToString)
        IniOutFile.WriteLine("AccountingExternalButtonText: " & Form1.BT_ExternalProcess.Text)
        IniOutFile.WriteLine("AccountingExternalButtonProcess: " & ExternalProcess)
        IniOutFile.WriteLine("PreferedItemAcessIndex: " & _PreferdItemAcessIndex.ToString)
        IniOutFile.WriteLine("LoggingSoftwareStartStop: " & FlagLogSoftwareStartStop.ToString)
        IniOutFile.WriteLine("SubStoragePlacesAccounting: " & gbLagerplatzVerwaltung)

        IniOutFile.WriteLine("SubStoragePlaceDelimiter: " & gbLagerplatzDelimiter)
        IniOutFile.WriteLine("ButtonQuickSearch: " & Form1.BT_SearchArtNr.Text)
        IniOutFile.WriteLine("ButtonQuickSearch2: " & Form1.BT_SearchArtText.Text)
        IniOutFile.WriteLine("FormDetailsTabPricing: " & FlagFormDetailsTabPricing.ToString)
        IniOutFile.WriteLine("TuneUpActive: " & TuneUp.ToString)
        IniOutFile.WriteLine("WarningNegativeAsset: " & FlagWarningNegativeBestand.ToString)

        IniOutFile.WriteLine("AutoSave: " & Form1.CheckBox_AutoSave.Checked.ToString)
        ' The timer interval is saved as the raw value from Timer1 and assigned back unchanged on
        ' load.
        IniOutFile.WriteLine("AutoSaveTime: " & Form1.Timer1.Interval.ToString)
        IniOutFile.WriteLine("AutoBackup: " & Form1.CheckBox_AutoBackup.Checked.ToString)

        ''booking markers
        IniOutFile.WriteLine("HistoryMarkerDispatch: '" & Kennzeichen_Abgang & "'")
        ' The markers are wrapped in single quotes so that leading or trailing spaces survive; the
        ' loader extracts them with Get_Value instead of trimming.
        IniOutFile.WriteLine("HistoryMarkerApproach: '" & Kennzeichen_Zugang & "'")
        IniOutFile.WriteLine("HistoryMarkerInventory: '" & Kennzeichen_Inventur & "'")

        ''decimal currency
        IniOutFile.WriteLine("DecimalCurrency: " & Decimal_Currency)
        ''decimal Qty
        IniOutFile.WriteLine("DecimalQty: " & _Decimal_Qty)

        ''encoding page
        IniOutFile.WriteLine("EncodingPage: " & _EncodingValue.ToString)

        ''scale units
        IniOutFile.WriteLine("ScaleUnits: " & GBListEinheiten)

        'templates
        IniOutFile.WriteLine("BarcodeTemplateFileArtItem: " & Form1._BCTemplateFileArtItem)
        IniOutFile.WriteLine("BarcodeTemplateFileLocation: " & Form1._BCTemplateFileLocation)

        ''booking data storage
        IniOutFile.WriteLine("LastBookingReporting: " & _LastBooking_Reporting.ToString)
        IniOutFile.WriteLine("LastBookingFileName: " & _LastBooking_FileName)
        IniOutFile.WriteLine("LastBookingHeaderLine: " & _LastBooking_Headerline.ToString)

        ' Closing flushes the buffered writer; only after this is the complete text guaranteed to
        ' be in the file.
        IniOutFile.Close()

    End Sub

    ''' <summary>
    ''' Applies each recognised "Key: value" line from the file directly to Form1's controls and
    ''' settings variables; keys that are absent keep their current values.
    ''' </summary>
    Public Sub KonfigurationLaden(ByVal myFile As String)

        Dim INIFilename As String = myFile

        ' A missing file is first created from the current state, so the read below only reapplies
        ' values that are already in effect; no overwrite prompt appears because the file does not
        ' exist yet.
        If Not IO.File.Exists(INIFilename) Then SaveINIValues(myFile)

        Dim IniInFile As IO.StreamReader
        Try
            ' If the file cannot be opened, the method returns silently, and the button
            ' configuration at the end is skipped as well.
            IniInFile = New IO.StreamReader(INIFilename)
        Catch ex As Exception
            Exit Sub
        End Try

        Dim Zeile As String, T1 As String, T2 As String
        Dim colonPos As Short
        Dim strArray() As String

        ' A value that fails to parse outside the COLUMN, Tabelle, Spalte and AutoQuantityValue
        ' cases ends the loop; the Finally closes the reader, the exception reaches the caller,
        ' and the lines after it are not applied.
        Try
        Do While IniInFile.Peek > -1


            Zeile = IniInFile.ReadLine()
            ' IndexOf returns -1 for blank lines and section headers; the test below also skips
            ' lines that begin with a colon.
            colonPos = CShort(Zeile.IndexOf(":"))

            If colonPos > 0 Then
                ' The split happens only at the first colon, e.g. "COLUMN: 03:ArtNr:..." gives the
                ' key "COLUMN" and the rest " 03:ArtNr:...". The key is not trimmed and is matched
                ' case-sensitively.
                T1 = Zeile.Substring(0, colonPos)
                T2 = Zeile.Substring(colonPos + 1)

                Select Case T1
                    Case "COLUMN"

                        ' The fields are position, name, header, visibility and width, and the
                        ' column is looked up by name. Any failure drops the rest of that line
                        ' silently, but the properties set before the failing one stay set.
                        Try
                            strArray = T2.Split(":"c)
                            strArray(0) = strArray(0).Trim(" "c)
                            strArray(1) = strArray(1).Trim(" "c)
                            Form1.DataGridViewX1.Columns.Item(strArray(1)).DisplayIndex = CInt(strArray(0))
                            Form1.DataGridViewX1.Columns.Item(strArray(1)).HeaderText = strArray(2).Trim(" "c)
                            Form1.DataGridViewX1.Columns.Item(strArray(1)).Visible = CBool(strArray(3))
                            Form1.DataGridViewX1.Columns.Item(strArray(1)).Width = CInt(strArray(4))
                        Catch ex As Exception

                        End Try


                    ' The save routine does not write this key; its value is read as
                    ' "Name:Visible".
                    Case "Tabelle"

                        Try
                            strArray = T2.Split(":"c)
                            strArray(0) = strArray(0).Trim(" "c)
                            strArray(1) = strArray(1).Trim(" "c)
                            Form1.DataGridViewX1.Columns.Item(strArray(0)).Visible = CBool(strArray(1))
                        Catch ex As Exception

                        End Try

                    ' The save routine does not write this key either; its value is read as
                    ' "Name=Header", split on the equals sign.
                    Case "Spalte"

                        Try
                            strArray = T2.Split("="c)
                            strArray(0) = strArray(0).Trim(" "c)
                            strArray(1) = strArray(1).Trim(" "c)
                            Form1.DataGridViewX1.Columns.Item(strArray(0)).HeaderText = strArray(1).ToString
                        Catch ex As Exception

                        End Try

                    Case "PrintingColumns"
                        Form1._PrintingColumns = T2.Trim(" "c)

                    Case "PrintingHistoryColumns"
                        Form1._PrintingHistoryColumns = T2.Trim(" "c)

                    Case "DispatchButtonVisible"
                        ' Boolean.Parse accepts only "True" or "False" (any case, surrounding
                        ' spaces allowed), while the CBool lines also accept numeric strings such
                        ' as "0" or "1".
                        Form1.ButtonAbgang.Visible = Boolean.Parse(T2.Trim(" "c))

                    Case "ApproachButtonVisible"
                        Form1.ButtonZugang.Visible = Boolean.Parse(T2.Trim(" "c))

                    Case "InventoryButtonVisible"
                        Form1.ButtonInventur.Visible = Boolean.Parse(T2.Trim(" "c))
                    Case "ExternalButtonVisible"
                        Form1.ButtonExterneDaten.Visible = Boolean.Parse(T2.Trim(" "c))
                    Case "RelocationButtonVisible"
                        Form1.ButtonUmlagerung.Visible = Boolean.Parse(T2.Trim(" "c))

                    Case "InventurDiff"
                        gbInventurDiff = CBool(T2.Trim(" "c))
                    Case "MenuStockValue"
                        Form1.BT_Lagerwert.Visible = CBool(T2.Trim(" "c))
                    Case "MenuMinStockLevel"
                        Form1.BT_BstCheck.Visible = CBool(T2.Trim(" "c))

                    Case "SearchAutoDetails"
                        SearchAutoDetails = CBool(T2.Trim(" "c))
                    Case "SimpleChangeStorageLocation"
                        Form1.BT_ChangeLagerort.Enabled = CBool(T2.Trim(" "c))
                    Case "TableReadOnly"
                        ' Read-only mode is applied through SetReadOnlyModeTableDGV together with
                        ' the table label, rather than by setting the grid's ReadOnly flag that
                        ' the save routine reads.
                        SetReadOnlyModeTableDGV(CBool(T2.Trim(" "c)), Form1.DataGridViewX1, Form1.LabelTableRW)

                    Case "AutoQuantity"
                        FlagAutoMenge = CBool(T2.Trim(" "c))
                    Case "AutoQuantityValue"
                        Try
                            ' The value is parsed as a Decimal in the current culture, then
                            ' rounded by Convert.ToInt16 to the nearest even number on ties ("2.5"
                            ' gives 2, "3.5" gives 4). Non-numeric or out-of-range values are
                            ' reported and fall back to 0, and loading continues.
                            ValueAutoMenge = Convert.ToInt16(Decimal.Parse(T2.Trim(" "c)))
                        Catch ex As Exception
                            MessageBox.Show(ex.Message, "Falscher Wert Automatic Menge", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            ValueAutoMenge = 0
                        End Try

                    Case "Button1"
                        Form1.ButtonAbgang.Text = T2.Trim(" "c)
                    Case "Button2"
                        Form1.ButtonZugang.Text = T2.Trim(" "c)
                    Case "Button3"
                        Form1.ButtonInventur.Text = T2.Trim(" "c)
                    Case "Button4"
                        Form1.ButtonUmlagerung.Text = T2.Trim(" "c)

                    Case "DoubleArtNrAllowed"
                        FlagDoubleArtNo = CBool(T2.Trim(" "c))

                    Case "AutomaticMBM"
                        StartAutomaticMbm = CBool(T2.Trim(" "c))

                    Case "ShowGroupboxCalc"
                        FlagShowGroupboxCalc = CBool(T2.Trim(" "c))

                    Case "SearchAutoSuggest"
                        SearchAutoSuggest = CBool(T2.Trim(" "c))
                    Case "AccountingAddonInput"
                        AccountingInputField2Used = CBool(T2.Trim(" "c))
                    Case "AccountingInputText1"
                        AccountingInputField1 = T2.Trim(" "c)
                    Case "AccountingInputText2"
                        AccountingInputField2 = T2.Trim(" "c)
                    Case "AccountingExternalButtonVisible"
                        Form1.BT_ExternalProcess.Visible = Boolean.Parse(T2.Trim(" "c))
                    Case "AccountingExternalButtonText"
                        Form1.BT_ExternalProcess.Text = T2.Trim(" "c)
                    Case "AccountingExternalButtonProcess"
                        ExternalProcess = T2.Trim(" "c)
                    Case "PreferedItemAcessIndex"
                        _PreferdItemAcessIndex = Boolean.Parse(T2.Trim(" "c))
                    Case "LoggingSoftwareStartStop"
                        FlagLogSoftwareStartStop = CBool(T2.Trim(" "c))
                    Case "SubStoragePlacesAccounting"
                        gbLagerplatzVerwaltung = CBool(T2.Trim(" "c))
                    Case "SubStoragePlaceDelimiter"
                        gbLagerplatzDelimiter = T2.Trim(" "c)

                    Case "ButtonQuickSearch"
                        Form1.BT_SearchArtNr.Text = T2.Trim(" "c)
                    Case "ButtonQuickSearch2"
                        Form1.BT_SearchArtText.Text = T2.Trim(" "c)
                    Case "FormDetailsTabPricing"
                        FlagFormDetailsTabPricing = CBool(T2.Trim(" "c))
                    Case "TuneUpActive"
                        TuneUp = CBool(T2.Trim(" "c))

                    Case "HistoryMarkerDispatch"
                        Kennzeichen_Abgang = Get_Value(T2)
                    Case "HistoryMarkerApproach"
                        Kennzeichen_Zugang = Get_Value(T2)
                    Case "HistoryMarkerInventory"
                        Kennzeichen_Inventur = Get_Value(T2)

                    Case "WarningNegativeAsset"
                        FlagWarningNegativeBestand = CBool(T2.Trim(" "c))

                    Case "AutoSave"
                        Form1.CheckBox_AutoSave.Checked = CBool(T2.Trim(" "c))
                        ' When ModulAutoSaveAllowed is false, the file value is overridden and the
                        ' checkbox always ends up unchecked; the same rule applies to AutoBackup
                        ' below.
                        If Not ModulAutoSaveAllowed Then Form1.CheckBox_AutoSave.Checked = False
                    Case "AutoSaveTime"
                        Form1.Timer1.Interval = Integer.Parse(T2.Trim(" "c))
                    Case "AutoBackup"
                        Form1.CheckBox_AutoBackup.Checked = CBool(T2.Trim(" "c))
                        If Not ModulAutoSaveAllowed Then Form1.CheckBox_AutoBackup.Checked = False

                    Case "DecimalCurrency"
                        Decimal_Currency = T2.Trim(" "c)
                        ' One format string serves both the stored setting and the three price
                        ' columns, which must exist under these names.
                        Form1.DataGridViewX1.Columns.Item("PR1").DefaultCellStyle.Format = T2.Trim(" "c)
                        Form1.DataGridViewX1.Columns.Item("PR2").DefaultCellStyle.Format = T2.Trim(" "c)
                        Form1.DataGridViewX1.Columns.Item("SumPR1").DefaultCellStyle.Format = T2.Trim(" "c)

                    Case "DecimalQty"
                        _Decimal_Qty = T2.Trim(" "c)
                        ' The quantity format is applied to both the stock and the minimum stock
                        ' columns.
                        Form1.DataGridViewX1.Columns.Item("StockQty").DefaultCellStyle.Format = T2.Trim(" "c)
                        Form1.DataGridViewX1.Columns.Item("MinStockQty").DefaultCellStyle.Format = T2.Trim(" "c)

                    Case "EncodingPage"
                        _EncodingValue = Integer.Parse(T2.Trim(" "c))

                    Case "ScaleUnits"
                        GBListEinheiten = T2.Trim(" "c)

                    'templates
                    Case "BarcodeTemplateFileArtItem"
                        Form1._BCTemplateFileArtItem = T2.Trim(" "c)
                    Case "BarcodeTemplateFileLocation"
                        Form1._BCTemplateFileLocation = T2.Trim(" "c)

                    Case "LastBookingReporting"
                        _LastBooking_Reporting = Boolean.Parse(T2.Trim(" "c))
                    Case "LastBookingFileName"
                        _LastBooking_FileName = T2.Trim(" "c)
                    Case "LastBookingHeaderLine"
                        _LastBooking_Headerline = Boolean.Parse(T2.Trim(" "c))


                    ' Unrecognised keys are ignored, so extra lines in the file do no harm.
                    Case Else

                End Select
            End If


        Loop

        Finally
            ' The reader is closed even when a parse error leaves the loop early.
            IniInFile.Close()
        End Try


        'configure the search buttons
        ConfigureButton(Form1.DataGridViewX1.Columns.Item("ArtNr"), Form1.BT_SearchArtNr)
        ' These calls run after the loop, so they see the header texts and visibility that the
        ' COLUMN lines have just applied.
        ConfigureButton(Form1.DataGridViewX1.Columns.Item("ArtText"), Form1.BT_SearchArtText)
        ConfigureButton(Form1.DataGridViewX1.Columns.Item("StorageLocation"), Form1.ButtonItem_Lagerort)
        ConfigureButton(Form1.DataGridViewX1.Columns.Item("MaterialGroup"), Form1.ButtonItem_Warengruppe)

    End Sub

    ''' <summary>
    ''' Returns the text between the first and last single quote, e.g. " 'A '" has quotes at 1 and
    ''' 4, giving Substring(2, 2) = "A ". With no quote or only one, the length becomes -1,
    ''' Substring throws, and an empty string is returned; "''" also yields an empty string.
    ''' </summary>
    Private Function Get_Value(ByVal s1 As String) As String

        Try
            Return (s1.Substring((s1.IndexOf("'"c) + 1), ((s1.LastIndexOf("'"c) - s1.IndexOf("'"c)) - 1)))
        Catch ex As Exception
            Return ("")
        End Try

    End Function

End Class
End Namespace
