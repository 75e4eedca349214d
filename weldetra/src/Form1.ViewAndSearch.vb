' Handlers for the main form's menus, toolbar, article grid and search fields, all working on the
' article table that reaches DataGridViewX1 through BindingSource1. Searches either jump to one
' article number or narrow BindingSource1.Filter by joining a new "like" condition to the existing
' filter with " and ". Switching the filter off clears the filter but keeps the same article
' selected. The details button is the shared way to open an article: the context menu, the toolbar
' item, a double click and an automatic search result all call its PerformClick. Saving goes
' through Class_Open or through the XML, log, config and backup writers, and a timer drives
' auto-save. Printing and preview share the header fields and PrintDocument1.
Imports System.IO
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient
Imports System.Xml
Imports System.Drawing.Printing


Namespace weldetra
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts the program named in ExternalProcess and does nothing when that setting is empty. If
    ''' the start fails, the error message is shown with the clicked item's text as the caption.
    ''' </summary>
    Private Sub BT_ExternalProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_ExternalProcess.Click
        'Menüauswahl - externn Programm starten, siehe INI

        If Not String.IsNullOrEmpty(ExternalProcess) Then
            Try
                System.Diagnostics.Process.Start(ExternalProcess)
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show("#161026.1814 ERROR" + vbCrLf + ex.Message, sender.text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub

    Private Sub ButtonExterneDaten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExterneDaten.Click
        'Free Select 

        Dim transferForm As New Form_Transfer
        ' Opens the transfer form modally, so this handler returns only after that form has
        ' closed.
        transferForm.ShowDialog()

    End Sub

    Private Sub ButtonQuickSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQuickSave.Click
        'QuickSave Button 
        Me.Cursor = Cursors.WaitCursor
        ' Uses the same save call as BT_Save_Click and only adds the wait cursor around it.
        Dim NewInstanceOpen = New Class_Open

        ' False keeps the current file name, which is shown in LabelItem_DataFile. Only Save As
        ' passes True, and it passes a new name.
        NewInstanceOpen.DoSpeichernFunction(False, LabelItem_DataFile.Text)    'Speichern auf gleichem Filewwwww
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' These menu handlers each make a view element's visibility follow the menu item's check
    ''' state.
    ''' </summary>
    Private Sub InfoTextToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.CheckedChanged
        'Info View einblenden
        GroupPanel_ArtItem.Visible = ButtonItem10.Checked

    End Sub

    Private Sub StatuszeileToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem14.CheckedChanged
        'Menü - Toolbar sichtbar machen
        Bar_StatusLine.Visible = ButtonItem14.Checked

    End Sub

    Private Sub SchnellwahlToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Schnellwahl.CheckedChanged
        'Button anzeigen 
        BT_Schnellwahl.Visible = ButtonItem_Schnellwahl.Checked
        ' The bar is hidden and shown again after the button's visibility changes, and it always
        ' ends up visible.
        Bar2.Visible = False
        Bar2.Visible = True
    End Sub

    Private Sub DetailsToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.CheckedChanged
        'Details  anzeigen 
        ButtonX_Details.Visible = ButtonItem13.Checked
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if other code attaches it to an event.
    ''' </summary>
    Private Sub BindingNavigatorCountItem1_EnabledChanged(sender As Object, e As EventArgs)

        MsgBox("Hier nicht mehr!!!!")
    End Sub


    ''' <summary>
    ''' Searches for an article number; empty input does nothing. The search needs the ArtNr column
    ''' to be visible. When SuchenArtikelNummer returns False, the message caption takes the text
    ''' box content, and both callers pass that same text. When SearchAutoDetails is set, the found
    ''' row is opened at once through the details button.
    ''' </summary>
    Private Sub Do_Search_ArtNr(ByVal myArtNr As String)
        'Führt die Suche rer Artikelnummer, Mit Fehlerbehandlung
        If Not String.IsNullOrEmpty(myArtNr) Then
            If Not DataGridViewX1.Columns("ArtNr").Visible Then
                MessageBox.Show("Spalte ist ausgeblendet! Suchen nicht möglich.", "Suchen", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If Not SuchenArtikelNummer(myArtNr) Then
                MessageBox.Show("Gewünschter Datensatz nicht (mehr) vorhanden!", "Suchen: " + TextBoxX_SearchArtNr.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If SearchAutoDetails Then
                ButtonX_Details.PerformClick()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs each time the menu opens, so the items always match the grid's current column
    ''' visibility and the parts-list button's current text and enabled state.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        '     'Menüanzeige anpassungen anpassen
        ToolStripMenuItem_Details.Text = "Details öffnen"
        ToolStripMenuItem_Marker.Enabled = DataGridViewX1.Columns("Marker1").Visible
        TStuecklisteToolStripMenuItem.Text = BT_Partlist.Text
        TStuecklisteToolStripMenuItem.Enabled = BT_Partlist.Enabled
    End Sub

    ''' <summary>
    ''' Both the context menu item and the toolbar item reuse the details button's handler, so they
    ''' behave exactly like it.
    ''' </summary>
    Private Sub Details_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem_Details.Click, BT_DetailsItem.Click
        ButtonX_Details.PerformClick()
    End Sub


    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Context MENU Color
        Dim cdlg As New ColorDialog

        If cdlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The chosen colour is stored as its ARGB integer in text form; opaque red, for
            ' example, gives ToArgb = -65536 and is stored as "-65536". EndEdit commits the change
            ' to the row.
            CType(BindingSource1.Current, System.Data.DataRowView)("Color1") = cdlg.Color.ToArgb.ToString
            BindingSource1.EndEdit()

            ' The marker cell is repainted right away only when its column is shown; otherwise the
            ' colour is only stored.
            If DataGridViewX1.Columns("Marker1").Visible Then
                DataGridViewX1.CurrentRow.Cells("Marker1").Style.BackColor = System.Drawing.Color.FromArgb(cdlg.Color.ToArgb)
            End If
        End If

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Context MENU Color Reset
        CType(BindingSource1.Current, System.Data.DataRowView)("Color1") = DBNull.Value
        BindingSource1.EndEdit()

        If DataGridViewX1.Columns("Marker1").Visible Then
            DataGridViewX1.CurrentRow.Cells("Marker1").Style.BackColor = Color.Empty
        End If

    End Sub


    Private Sub ButtonX1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        'Suchen 1 Klick: Context und Suche
        Try
            ' The label holds the header text chosen by a cell click, and GetColNameFromDGV maps
            ' it back to the column name. Single quotes are doubled so that the value cannot end
            ' the string literal in the filter expression: O'Neil becomes O''Neil.
            Dim ColName As String = GetColNameFromDGV(DataGridViewX1, Me.LabelX_1ClickFilterSearchType.Text)
            Dim cv As String = Me.TextBoxX_1ClickFilterSearchValue.Text.Replace("'", "''")

            Dim FilterOn As Boolean = False

            ' The name is compared in lower case, so its casing does not matter. Columns not in
            ' this list are ignored without any message, and the filter stays as it was.
            Select Case ColName.ToLower
                Case "materialgroup", "artnr", "arttext", "storagelocation", "picture1", "partlist", "textf1", "textf2", "textf3", "textf4", "textf5", "textf6"
                    FilterOn = True
            End Select

            If FilterOn Then
                Dim _NewFilter As String
                ' For column ArtText and the value ab, with an existing filter "(ArtNr like
                ' '%12%')", the result is "(ArtNr like '%12%') and (ArtText like '%ab%')". Each
                ' click therefore narrows the list further.
                _NewFilter = "(" + ColName + " like " + "'%" + cv + "%')"

                If Not String.IsNullOrEmpty(BindingSource1.Filter) Then
                    _NewFilter = BindingSource1.Filter + " and " + _NewFilter
                End If
                'APPLY Filter to existing 
                SETfilter(_NewFilter)
            End If
        Catch ex As Exception
            MessageBox.Show("ERR #1607251901" + vbCrLf + ex.Message, "1 Click Filter")
        End Try
    End Sub

    Private Sub SwitchButton_FilterOFF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchButton_FilterOFF.ValueChanged
        Dim _ArtikelNr As String
        ' Only the change to off is handled here; switching it on does nothing in this handler.
        If Not SwitchButton_FilterOFF.Value Then    'We disable the SWITCH
            Me.Cursor = Cursors.WaitCursor

            If BindingSource1.Count > 0 Then
                ' The current article number is read before the filter is removed, so the same
                ' article can be selected again in the full list. With an empty list there is
                ' nothing to keep, and only the filter is cleared.
                _ArtikelNr = CType(BindingSource1.Current, System.Data.DataRowView)("ArtNr").ToString
                BindingSource1.RemoveFilter()
                BindingSource1.Filter = ""
                SuchenArtikelNummer(_ArtikelNr)
            Else
                BindingSource1.RemoveFilter()
            End If

            ' The switch is disabled and stays that way until other code enables it again.
            SwitchButton_FilterOFF.Enabled = False
            LabelItem_Filter.Text = "Filter OFF"
            Me.Cursor = Cursors.Default
            TextBoxX_SearchArtNr.Focus()
        End If

    End Sub

    Private Sub ButtonX_Details_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Details.Click
        'DETAILS ANZEIGEN -> ARTIKEL ÖFFNEN
        Dim MyCurrentPosition As Integer = -1
        ' Fails when the grid has no current row, for example when the list is empty. The user
        ' then gets a message and no details are opened.
        Try
            DataGridViewX1.CurrentRow.Selected = True
            MyCurrentPosition = BindingSource1.Position

        Catch ex As Exception
            MessageBox.Show(ex.Message, "OpenDetails")
            Exit Sub
        End Try

        Try
            Dim _IDX As String = ParseValueDRV(CType(BindingSource1.Current, System.Data.DataRowView), "Idx")
            Dim NewSQLClass = New Class_SQL100
            ' Reads the row with this Idx from SQLTable_Data into DT_Artikel before the details
            ' form starts.
            NewSQLClass.SQLReadItembyIdx(_IDX, SQLTable_Data, DT_Artikel)

            Dim newF2 = New Form2
            newF2.ArtStartDetails()

            ' In SQL mode both tables are read again after ArtStartDetails, so row positions can
            ' shift. The row is therefore found again by its Idx. In the other mode the list is
            ' not reloaded, and the old position is restored.
            If OpenMode = OpenModeSQL Then
                'Update sql table after change of Details
                NewSQLClass.SQLReadTable(SQLTable_Data, DT_Artikel)
                NewSQLClass.SQLReadTable(SQLTable_Log, DT_LogFile)
                BindingSource1.Position = BindingSource1.Find("Idx", _IDX)
            Else
                BindingSource1.Position = MyCurrentPosition
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Details READ Fail")
        End Try
    End Sub
    Private Sub TextBoxX_SearchArtNr_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxX_SearchArtNr.KeyDown
        ' Artikelnummernsuche mit " return " 
        If e.KeyCode = Keys.Enter Then
            ' Handled keeps the text box from processing the Enter key any further.
            e.Handled = True
            Do_Search_ArtNr(TextBoxX_SearchArtNr.Text)
        End If
    End Sub

    Private Sub TextBoxX_SearchArtNr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX_SearchArtNr.Click
        'Suchtext löschen wenn geklickt
        TextBoxX_SearchArtNr.Text = ""
    End Sub

    Private Sub DataGridViewX1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellClick
        With DataGridViewX1
            Dim dummy As Integer = e.ColumnIndex

        End With
    End Sub

    Private Sub DataGridViewX1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick

        Try
            With DataGridViewX1

                ' Fills the one-click filter fields with the header text and the cell value that
                ' ButtonX1_Click_2 later turns into a filter. Any exception is swallowed, for
                ' example from a click on the header, where RowIndex is -1.
                LabelX_1ClickFilterSearchType.Text = .Columns(e.ColumnIndex).HeaderText
                TextBoxX_1ClickFilterSearchValue.Text = .Item(e.ColumnIndex, e.RowIndex).Value

            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridViewX1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridViewX1.DataBindingComplete
        'Farbe StockQty 
        Dim Row As DataGridViewRow
        ' Colours the StockQty cells after each rebinding; nothing is coloured while TuneUp is
        ' True. A quantity of 3 gets FarbeBestand1, while 0 or -2 gets FarbeBack1.
        If DataGridViewX1.Rows.Count > 0 Then
            If TuneUp = False Then

                For Each Row In DataGridViewX1.Rows

                    ' An error on one row, such as a value that cannot be compared with 0, is
                    ' ignored so the loop goes on with the next rows.
                    Try
                        If Row.Cells("StockQty").Value > 0 Then
                            Row.Cells("StockQty").Style.BackColor = My.Settings.FarbeBestand1
                        Else
                            Row.Cells("StockQty").Style.BackColor = My.Settings.FarbeBack1
                        End If

                    Catch ex As Exception

                    End Try
                Next
            End If
        End If

    End Sub

    Private Sub DataGridViewX1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewX1.DataError

        ' Because this handler exists, the grid shows none of its own error dialogs. Errors stay
        ' silent unless debug mode is on, and then the message includes the row and column index.
        If Button_DebugMode.Checked = True Then
            MessageBox.Show(e.Exception.Message + "Zeile:" + e.RowIndex.ToString + " Spalte:" + e.ColumnIndex.ToString, "DataError Table")
        End If

    End Sub


    Private Sub DataGridViewX1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridViewX1.DoubleClick
        ' A double click opens details only while the details button is shown, so hiding it
        ' through its menu item also turns this off.
        If ButtonX_Details.Visible Then
            ButtonX_Details.PerformClick()
        End If

    End Sub

    Private Sub DataGridViewX1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewX1.SelectionChanged
        Dim Quelle As String = ""
        Dim dr As DataRowView = CType(BindingSource1.Current, System.Data.DataRowView)
        Quelle = ParseValueDRV(dr, "Picture1")

        'werden nun Bilder mit Verzeichnis übergeben
        ' The picture shown so far is released once it is replaced or cleared.
        Dim oldImage As System.Drawing.Image = PictureBox1.Image
        Try
            PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
            ' The picture path is DataPfad plus \Bilder\ plus the file name from Picture1:
            ' "C:\Daten" and "pump.jpg" give "C:\Daten\Bilder\pump.jpg". A missing file or an
            ' empty name leaves the box empty and disabled.
            PictureBox1.Image = System.Drawing.Image.FromFile(DataPfad + "\Bilder\" + Quelle)
            PictureBox1.Enabled = True
        Catch ex As Exception
            PictureBox1.Image = Nothing
            PictureBox1.Enabled = False
        End Try
        ' The old image is disposed only after the box holds a new one or Nothing, so the box
        ' never shows a disposed image. Image.FromFile keeps its file locked until the image is
        ' disposed.
        If oldImage IsNot Nothing Then oldImage.Dispose()

        GroupPanel_ArtItem.Text = "#: " + ParseValueDRV(dr, "ArtNr")
        TB_ArtT1.Text = ParseValueDRV(dr, "ArtText")

    End Sub

    Private Sub CheckBox_AutoSave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AutoSave.CheckedChanged
        ' The auto-save timer runs only while this box is checked.
        Timer1.Enabled = CheckBox_AutoSave.Checked
    End Sub

    ''' <summary>
    ''' Saves only when auto-save is allowed and LabelRWExclusive is visible. In SQL mode ".xml" is
    ''' added to the data name, so "Lager" is written as "Lager.xml".
    ''' </summary>
    Private Sub Timer_AutoSave_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Automatischer Speicher Vorgang 

        If ModulAutoSaveAllowed And LabelRWExclusive.Visible Then
            Dim _Quelle As String
            _Quelle = LabelItem_DataFile.Text
            If OpenMode = OpenModeSQL Then
                _Quelle = LabelItem_DataFile.Text + ".xml"
            End If
            Me.Cursor = Cursors.WaitCursor

            DoAutoSaveWork(_Quelle)

            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub DoAutoSaveWork(ByVal myFileName As String)
        ' The log view's filter is read first and set back after the saves, so the log list keeps
        ' its filter even if a save step changes it.
        Dim BS_txt As String = BindingSourceLog.Filter
        ' Writes the article table, then "<name>.log" and "<name>.conf" next to it. A dated backup
        ' is made only when AutoBackup is checked, and then without a message.
        SaveXMLDatabase(myFileName, DS1.Tables("artikelsatz"), False)
        SaveLOGFile(myFileName + ".log")
        SaveConfigFile(myFileName + ".conf")

        If CheckBox_AutoBackup.Checked Then
            SaveBAKFiles("", myFileName, False)
        End If
        BindingSourceLog.Filter = BS_txt

        Try
            Try
                Dim sw As StreamWriter
                ' True opens the file for appending, so each auto-save adds one line to
                ' "<name>.sav.txt", in the form "Auto Save;<time>;<user>".
                sw = New StreamWriter(myFileName + ".sav.txt", True)
                sw.WriteLine("Auto Save;" + DateTime.Now.ToString + ";" + TextBoxUser.Text)
                sw.Close()
            Catch ex As Exception
                MessageBox.Show("Schreibfehler: Kann Konfigurationsdatei nicht schreiben" + vbCrLf + ex.Message, "Konfiguration speichern", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
        Catch ex2 As Exception

        End Try

    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SearchArtNr.Click
        'Artikelnummer 
        Do_Search_ArtNr(TextBoxX_SearchArtNr.Text)
    End Sub

    ''' <summary>
    ''' Uses the article number box as the text pattern for ArtText and narrows the existing filter
    ''' with " and ", as in the one-click filter. An empty box does nothing.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SearchArtText.Click
        'Bezeichnungssuche - Nutzt artikeltext als suchpattern. Mit " and " angehangene Filter eingaben
        If Not String.IsNullOrEmpty(TextBoxX_SearchArtNr.Text) Then
            Dim _NewFilter As String
            _NewFilter = "(" + "ArtText like " + "'%" + TextBoxX_SearchArtNr.Text.Replace("'", "''") + "%')"

            If Not String.IsNullOrEmpty(BindingSource1.Filter) Then
                _NewFilter = BindingSource1.Filter + " and " + _NewFilter
            End If
            'APPLY Filter to existing 
            SETfilter(_NewFilter)
        End If
    End Sub

    Private Sub ButtonX1_Click_1(sender As Object, e As EventArgs) Handles BT_SearchMehr.Click

        Dim myForm = New Form_SuchMehr

        myForm.Text = BT_SearchMehr.Text

        ' The search text goes into the dialog, and whatever the dialog's box holds when it closes
        ' is copied back, however the dialog was closed.
        myForm.TextBoxX1.Text = TextBoxX_SearchArtNr.Text
        myForm.ShowDialog()

        TextBoxX_SearchArtNr.Text = myForm.TextBoxX1.Text
    End Sub

    Private Sub BT_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Save.Click
        Dim NewInstanceOpen = New Class_Open()
        NewInstanceOpen.DoSpeichernFunction(False, LabelItem_DataFile.Text)
    End Sub

    Private Sub BT_SaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SaveAs.Click

        Dim mydatendatei = LabelItem_DataFile.Text
        ' With an empty article table nothing happens and no dialog opens.
        If DS1.Tables("artikelsatz").Rows.Count > 0 Then
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The label takes the new name before saving, so both the save and the lock file
                ' use the new path; on Cancel the old name stays. The owner's old lock file goes.
                If gbLockFileOwner Then DeleteLockFile(mydatendatei & ".~")
                LabelItem_DataFile.Text = SaveFileDialog1.FileName
                Dim NewInstanceOpen = New Class_Open
                NewInstanceOpen.DoSpeichernFunction(True, LabelItem_DataFile.Text)
                CreateLockFile(LabelItem_DataFile.Text)
            End If
        End If

    End Sub


    Private Sub ButtonItem26_Click(sender As Object, e As EventArgs) Handles ButtonItem26.Click
        'DATA PFAD ANZEIGEN
        MessageBox.Show(DataPfad, "Button Show Data Path")
    End Sub


    Private Sub BT_Backup_Click_1(sender As Object, e As EventArgs) Handles BT_Backup.Click
        Dim _Filename As String = LabelItem_DataFile.Text

        ' Answering No stops here; Yes first writes the current data, log and config, so that the
        ' backup copies hold the latest state.
        If MessageBox.Show("Backup Datei erstellen? Evtl vorhandene Backup Datei wird dabei überschrieben.", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub

        End If
        Me.Cursor = Cursors.WaitCursor


        SaveXMLDatabase(_Filename, DS1.Tables("artikelsatz"), False)
        SaveLOGFile(_Filename & ".log")
        SaveConfigFile(_Filename & ".conf")
        ' Verbose is True, so the created backup names are listed, with the button text as the
        ' caption.
        SaveBAKFiles(sender.text, _Filename, True)

        Me.Cursor = Cursors.Default


    End Sub

    Private Sub SaveBAKFiles(ByVal myHeader As String, ByVal myFileName As String, ByVal Verbose As Boolean)
        'ZWINGENND OPENMODEXML

        Try
            Dim _myFileNameBAK As String
            Dim _myFileNameLOGBAK As String
            Dim _myFileNameCONFBAK As String

            Dim _myFileNameAUTOBAK As String
            Dim _myFileNameINIBAK As String
            ' The date stamp in yyyyMMdd form goes into every backup name, so there is one set of
            ' backups per day. A later backup on the same day overwrites the earlier one, because
            ' File.Copy is called with overwrite set to True.
            Dim _DTString As String = DateTime.Now.ToString("yyyyMMdd")


            ' For "lager.xml" the copies are "lager.xml" + stamp + ".BAK", then "lager.xml.LOG" +
            ' stamp + ".BAK", and so on. The first file that is missing throws, and the remaining
            ' copies are skipped.
            _myFileNameBAK = myFileName + _DTString + ".BAK"
            File.Copy(myFileName, _myFileNameBAK, True)

            _myFileNameLOGBAK = myFileName + ".LOG" + _DTString + ".BAK"
            File.Copy(myFileName + ".LOG", _myFileNameLOGBAK, True)

            _myFileNameCONFBAK = myFileName + ".CONF" + _DTString + ".BAK"
            File.Copy(myFileName + ".CONF", _myFileNameCONFBAK, True)

            'AutoSave

            _myFileNameAUTOBAK = myFileName + ".AES" + _DTString + ".BAK"
            ' The .AES file is copied only if it exists, unlike the other files.
            If File.Exists(myFileName + ".AES") Then
                File.Copy(myFileName + ".AES", _myFileNameAUTOBAK, True)
            End If

            ''INI file
            _myFileNameINIBAK = gb_FileNameINI + _DTString + ".BAK"
            File.Copy(gb_FileNameINI, _myFileNameINIBAK, True)


            If Verbose Then
                MessageBox.Show("Daten gesichert. Erstellte BAK Files: " + vbCrLf + _myFileNameBAK + vbCrLf + _myFileNameLOGBAK + vbCrLf + _myFileNameCONFBAK + vbCrLf + _myFileNameINIBAK, myHeader, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If


        Catch ex As Exception
            ' Any failure ends the backup with a single message, even when the copies made before
            ' it remain.
            MessageBox.Show(ex.Message, "BACKUP ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    Private Sub ButtonItem24_Click(sender As Object, e As EventArgs) Handles ButtonItem24.Click
        Me.Cursor = Cursors.WaitCursor
        Dim NewSQLClass = New Class_SQL100
        ' Result 1 closes the form after the success message. Result 2 sets _ErrorHandlerFileOpen
        ' and then closes. Any other result leaves the form open.
        Dim _Result As Short = NewSQLClass.Transfer_XML2SQL(sender.text)
        Me.Cursor = Cursors.Default
        Select Case _Result
            Case 1
                MessageBox.Show("Transfer vollzogen! Bitte Anwendung neu mit SQL Anmeldung starten!", "Happy News - Happy News:")
                Me.Close()
            Case 2
                _ErrorHandlerFileOpen = True
                Me.Close()
        End Select
    End Sub

    Private Sub ButtonItem25_Click(sender As Object, e As EventArgs) Handles ButtonItem25.Click

        Dim newForm = New Form_SQLUserAdministration

        ' The dialog is titled with the menu item's text.
        newForm.Text = sender.Text
        newForm.ShowDialog()
    End Sub

    Private Sub ButtonItem12_Click(sender As Object, e As EventArgs) Handles ButtonItem12.Click
        Me.Close()
    End Sub


    Private Sub BT_TableResize_Click(sender As Object, e As EventArgs) Handles BT_TableResize.Click
        Me.Cursor = Cursors.WaitCursor
        ' Runs the same first-start data setup as ButtonItem11_Click, then sizes the columns to
        ' their contents.
        Data_Complete_FirstStart()
        DataGridViewX1.AutoResizeColumns()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ButtonItem11_Click(sender As Object, e As EventArgs) Handles ButtonItem11.Click


        Data_Complete_FirstStart()
    End Sub

    Private Sub ButtonItem1_PopupOpen(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.PopupOpenEventArgs) Handles ButtonItem1.PopupOpen
        ' The SQL start item can be used only while the SQL support label is visible.
        BT_StartSql.Enabled = Label_SqlSupport.Visible


    End Sub

    Private Sub ButtonItem3_PopupOpen(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.PopupOpenEventArgs) Handles ButtonItem3.PopupOpen
        ' Each bulk-change button is configured from its matching grid column through
        ' ConfigureButton. The storage-place item depends only on
        ' UnterlagerMengenverwaltungAllowed.
        ConfigureButton(DataGridViewX1.Columns("MaterialGroup"), BT_ChangeWg)
        ConfigureButton(DataGridViewX1.Columns("StorageLocation"), BT_ChangeLagerort)

        ConfigureButton(DataGridViewX1.Columns("TextF1"), BT_ChangeF1)
        ConfigureButton(DataGridViewX1.Columns("TextF2"), BT_ChangeF2)
        ConfigureButton(DataGridViewX1.Columns("TextF3"), BT_ChangeF3)
        ConfigureButton(DataGridViewX1.Columns("TextF4"), BT_ChangeF4)
        ConfigureButton(DataGridViewX1.Columns("TextF5"), BT_ChangeF5)

        ConfigureButton(DataGridViewX1.Columns("DT1"), BT_ChangeDT1)
        ConfigureButton(DataGridViewX1.Columns("DT2"), BT_ChangeDT2)
        ConfigureButton(DataGridViewX1.Columns("DT3"), BT_ChangeDT3)
        BT_Lagerplatzverwaltung.Enabled = UnterlagerMengenverwaltungAllowed


    End Sub

    Private Sub BT_PrintTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_PrintTable.Click
        'Print One

        If BindingSource1.Count > 0 Then

            ' PreparePrintArtikel and the Druck fields set here are what the print output is built
            ' from, so they must be set before Print or the preview runs.
            PreparePrintArtikel()


            DruckQuelleDGV = dgv1
            ' Keeps the text after the last backslash or slash; with neither, LastIndexOfAny gives
            ' -1, so the whole text is used.
            DruckHeader = "PELLERIX-Lite2 EXT Version     File: " + LabelItem_DataFile.Text.Substring(LabelItem_DataFile.Text.LastIndexOfAny({"\"c, "/"c}) + 1)
            DruckUserName = TextBoxUser.Text

            If BT_Lagerwert.Visible Then
                DruckLagerwert = Druck_CalculateLagerwert()
                ' The stock value is formatted with the "c" currency format of the current
                ' culture.
                DruckHeader = DruckHeader + "     Lagerwerte:" + DruckLagerwert.ToString("c")
            End If

            Dim PrintDialog1 As New PrintDialog()
            PrintDialog1.AllowSelection = True
            PrintDialog1.AllowPrintToFile = False
            PrintDialog1.AllowCurrentPage = False
            PrintDialog1.AllowSelection = False

            PrintDialog1.Document = PrintDocument1
            PrintDialog1.UseEXDialog = True

            If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
                Try
                    ' Landscape is set here after the dialog closes with OK, which also restores
                    ' landscape after a preview has switched it off.
                    PrintDocument1.DefaultPageSettings.Landscape = True
                    PrintDocument1.Print()

                Catch ex As Exception
                    MessageBox.Show(ex.Message)

                End Try
            End If
        End If

    End Sub

    Private Sub BT_ShowTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_ShowTable.Click


        ' Does the same preparation as printing, but formats the stock value with Decimal_Currency
        ' instead of "c".
        If BindingSource1.Count > 0 Then

            PreparePrintArtikel()

            DruckQuelleDGV = dgv1

            DruckHeader = "PELLERIX-Lite2 EXT Version     File: " + LabelItem_DataFile.Text.Substring(LabelItem_DataFile.Text.LastIndexOfAny({"\"c, "/"c}) + 1)
            DruckUserName = TextBoxUser.Text

            If BT_Lagerwert.Visible Then
                DruckLagerwert = Druck_CalculateLagerwert()
                DruckHeader = DruckHeader + "     Lagerwerte:" + DruckLagerwert.ToString(Decimal_Currency)

            End If
            ' Mono's preview sizes its page images by the paper alone, not turned for landscape, so
            ' it would cut off the right of the pages: the preview gets the paper turned instead.
            ' Mono's print dialog wraps the document's controller in one with a status dialog, which
            ' the preview takes for its own, printing to the printer and showing no page: the preview
            ' starts from a plain controller. It leaves its own on the document, and later prints
            ' would not reach the printer: paper and controller are put back when it closes.
            Dim myPaper = PrintDocument1.DefaultPageSettings.PaperSize
            Dim myController = PrintDocument1.PrintController
            PrintDocument1.DefaultPageSettings.Landscape = False
            ' Width and height are swapped: A4 at 827 by 1169 hundredths of an inch becomes 1169
            ' wide and 827 high. Landscape is not set back to True after the preview;
            ' BT_PrintTable_Click sets it again before printing.
            PrintDocument1.DefaultPageSettings.PaperSize = New Printing.PaperSize(myPaper.PaperName, myPaper.Height, myPaper.Width)
            PrintDocument1.PrintController = New Printing.StandardPrintController

            Dim printPreviewDialog1 = New PrintPreviewDialog()
            printPreviewDialog1.PrintPreviewControl.Zoom = 1
            printPreviewDialog1.Document = PrintDocument1
            printPreviewDialog1.WindowState = FormWindowState.Maximized 'NEU Maximirt anzeige
            printPreviewDialog1.ShowDialog()
            PrintDocument1.DefaultPageSettings.PaperSize = myPaper
            PrintDocument1.PrintController = myController
        End If

    End Sub

    Private Sub BT_XLSExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_XLSExport.Click
        ' The export dialog opens only when the list has rows.
        If BindingSource1.Count > 0 Then
            Dim exportForm As New Form_XLSExport

            exportForm.Text = BT_XLSExport.Text
            exportForm.ShowDialog()
        End If
    End Sub

End Class
End Namespace
