' Imports booking records from configured data sources into a grid, exports article data to local
' or FTP targets, and then books the imported records against the article table held by Form1.
' Do_Transfer walks every active row of the data source grid and picks an import or export path
' from its transfer type; imported rows end up in BindingSourceExternData or the ExterneBuchung
' table of DS1. Do_Buchen then consumes BindingSourceExternData row by row, removing each booked
' record and leaving failed ones for correction. TestParsingDate stores the parsed booking time in
' _DateTime1, and every booking call reads it, so it must run before booking each record. The
' language radio buttons set the combo box texts that Do_Buchen matches against each record's Typ
' value.
Imports System.IO

Namespace weldetra
Partial Public Class Form_Transfer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Raised when a cell value cannot be shown or committed; only errors in the transfer type
    ''' column are handled, and those reset the cell to "Unknown" so RowValidating can then flag the
    ''' row.
    ''' </summary>
    Private Sub DGVDataQuellen_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DGVDataQuellen.DataError
        If DGVDataQuellen.Columns(e.ColumnIndex).Name = "ColArt" Then
            MessageBox.Show("Die Tabelle Datenquellen enthält fehlerhafte oder veraltete Transferarten!" & vbCrLf & FileDatenQuellen & vbCrLf & vbCrLf & _
                            "Transferart wird auf UNBEKANNT gesetzt. Bitte tragen Sie die gewünschte Transferart ein!", _
                             "DataError Tabelle Datenquellen", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)

            DGVDataQuellen.Item(e.ColumnIndex, e.RowIndex).Value = "Unknown"
        End If
    End Sub

    ''' <summary>
    ''' Marks column 1 of a row whose transfer type is "Unknown" with an error text and clears it
    ''' otherwise. A row whose ColArt value is Nothing, such as the new-row placeholder, throws on
    ''' ToString, and the empty Catch ignores that.
    ''' </summary>
    Private Sub DGVDataQuellen_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DGVDataQuellen.RowValidating

        Try
            If DGVDataQuellen.Item("ColArt", e.RowIndex).Value.ToString = "Unknown" Then
                DGVDataQuellen.Item(1, e.RowIndex).ErrorText = "Check TransferType!"
            Else
                DGVDataQuellen.Item(1, e.RowIndex).ErrorText = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'gemerkter Buchungsfehler-Dateipfad anzeigen
        MessageBox.Show(FileBuchungsError, "Dateiname Buchungsdaten:", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Runs after every binding, including when Do_Buchen reattaches BindingSourceExternData at its
    ''' end, so columns are resized for the new data.
    ''' </summary>
    Private Sub DataGridViewX1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridViewX1.DataBindingComplete
        'Spaltenbreite anpassen
        DataGridViewX1.AutoResizeColumns()
    End Sub

    ''' <summary>
    ''' Gives up at once with a warning when no data source rows exist; otherwise the cursor and
    ''' action panel stay locked until every grid row has been visited.
    ''' </summary>
    Private Sub Do_Transfer()
        If BindingSourceDataQuellen.Count <= 0 Then
            MessageBox.Show("Sie haben noch keine Datenquellen angelegt. Bitte verwenden Sie den Konfigurator!", _
                            "Transfer nicht möglich: Datenquellen fehlen!", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Me.GroupPanel_Aktion.Enabled = False


        Dim DatenQuelleAktiv As Boolean
        Dim DatenQuelleTyp As String
        Dim DatenQuelleDatei As String
        Dim DatenQuelleIP As String
        Dim DatenQuelleUser As String
        Dim DatenQuellePW As String

        Dim QuellenName As String = ""

        ' Each row is selected while it is processed and deselected afterwards, so the user can
        ' see which source is running. A failure in one row is reported by the Catch below, and
        ' the loop then moves on to the next source.
        For Each advr As DataGridViewRow In DGVDataQuellen.Rows
            Try
                advr.Selected = True
                ' Relies on implicit conversion of the cell value to Boolean; a value that cannot
                ' be converted throws, and the row-level Catch handles it.
                DatenQuelleAktiv = advr.Cells("ColAktiv").Value
                If DatenQuelleAktiv Then
                    QuellenName = advr.Cells("ColName").Value.ToString
                    DatenQuelleTyp = advr.Cells("ColArt").Value.ToString
                    DatenQuelleDatei = advr.Cells("ColDatei").Value.ToString
                    DatenQuelleIP = advr.Cells("ColIP").Value.ToString
                    DatenQuelleUser = advr.Cells("ColUser").Value.ToString
                    DatenQuellePW = advr.Cells("ColPW").Value.ToString

                    Select Case DatenQuelleTyp
                        Case "Lokal Import XML"
                            Try
                                ' The local file is copied to ".bak" and deleted only after
                                ' ReadXml succeeds. If the read throws, the Catch skips both steps
                                ' and the source file stays in place for the next transfer.
                                DS1.Tables("ExterneBuchung").ReadXml(DatenQuelleDatei)

                                File.Copy(DatenQuelleDatei, DatenQuelleDatei & ".bak", True)
                                File.Delete(DatenQuelleDatei)

                            Catch ex As Exception
                                MessageBox.Show("Lokale Datei kann nicht importiert werden!" & vbCrLf & vbCrLf & ex.Message, QuellenName, _
                                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            End Try

                        Case "Lokal Import CSV"
                            Try
                                ' Same order as the XML case: parse first, then back up and remove
                                ' the file, so a failed parse leaves the file untouched.
                                ReadCSVFile(DatenQuelleDatei, BindingSourceExternData, QuellenName)

                                File.Copy(DatenQuelleDatei, DatenQuelleDatei & ".bak", True)
                                File.Delete(DatenQuelleDatei)

                            Catch ex As Exception
                                MessageBox.Show("Lokale Datei kann nicht importiert werden!" & vbCrLf & vbCrLf & ex.Message, QuellenName, _
                                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            End Try

                        Case "FTP Import XML"
                            Me.Cursor = Cursors.WaitCursor
                            Dim FtpEmpfaenger As New FTP_AE
                            FtpEmpfaenger.gbPingCheckActiveFlag = CheckBoxPingCheck.Checked

                            Dim BoolErg As Boolean
                            ' The download lands in the system temp folder under the same file
                            ' name; that path is built again below by joining GetTempPath with the
                            ' remote file name.
                            BoolErg = FtpEmpfaenger.FTPEmpfangen(DatenQuelleDatei, DatenQuelleIP, DatenQuelleUser, DatenQuellePW, QuellenName, _
                                                                 Convert.ToInt32(NumericUpDown_FtpTimeout.Value))
                            Me.Cursor = Cursors.Default

                            ' If the download reports failure, the Select is left before the read
                            ' and before FTPDelFile, so the remote file is kept.
                            If Not BoolErg Then Exit Select
                            DS1.Tables("ExterneBuchung").ReadXml(System.IO.Path.GetTempPath & DatenQuelleDatei)
                            File.Delete(System.IO.Path.GetTempPath & DatenQuelleDatei)
                            ' The remote file is deleted only after the temp copy has been read
                            ' and removed; an exception in ReadXml jumps to the row Catch before
                            ' this line runs.
                            FtpEmpfaenger.FTPDelFile(DatenQuelleDatei, DatenQuelleIP, DatenQuelleUser, DatenQuellePW, QuellenName)


                        Case "FTP Import CSV"
                            Me.Cursor = Cursors.WaitCursor
                            Dim FtpEmpfaenger As New FTP_AE
                            FtpEmpfaenger.gbPingCheckActiveFlag = CheckBoxPingCheck.Checked

                            Dim BoolErg As Boolean
                            BoolErg = FtpEmpfaenger.FTPEmpfangen(DatenQuelleDatei, DatenQuelleIP, DatenQuelleUser, DatenQuellePW, QuellenName, _
                                                                 Convert.ToInt32(NumericUpDown_FtpTimeout.Value))
                            Me.Cursor = Cursors.Default

                            If Not BoolErg Then Exit Select
                            ' CSV rows go into BindingSourceExternData through ReadCSVFile rather
                            ' than into the ExterneBuchung table the XML cases fill.
                            ReadCSVFile(System.IO.Path.GetTempPath & DatenQuelleDatei, BindingSourceExternData, QuellenName)
                            File.Delete(System.IO.Path.GetTempPath & DatenQuelleDatei)
                            FtpEmpfaenger.FTPDelFile(DatenQuelleDatei, DatenQuelleIP, DatenQuelleUser, DatenQuellePW, QuellenName)

                        Case "FTP Import CSV 2007"
                            Me.Cursor = Cursors.WaitCursor
                            Dim FtpEmpfaenger As New FTP_AE
                            FtpEmpfaenger.gbPingCheckActiveFlag = CheckBoxPingCheck.Checked

                            Dim BoolErg As Boolean
                            ' FTPDownloadFile2007 takes no timeout argument, unlike FTPEmpfangen;
                            ' afterwards the flow matches the other FTP imports and reads from the
                            ' temp folder.
                            BoolErg = FtpEmpfaenger.FTPDownloadFile2007(DatenQuelleDatei, DatenQuelleIP, DatenQuelleUser, DatenQuellePW, QuellenName)
                            Me.Cursor = Cursors.Default

                            If Not BoolErg Then Exit Select
                            ReadCSVFile(System.IO.Path.GetTempPath & DatenQuelleDatei, BindingSourceExternData, QuellenName)
                            File.Delete(System.IO.Path.GetTempPath & DatenQuelleDatei)
                            FtpEmpfaenger.FTPDelFile(DatenQuelleDatei, DatenQuelleIP, DatenQuelleUser, DatenQuellePW, QuellenName)

                        Case "Lokal Export CSV"
                            ' Exports are skipped without a message when Form1's article list is
                            ' empty. The local export writes straight to the configured path using
                            ' Form1's delimiter.
                            If Form1.BindingSource1.Count <= 0 Then Exit Select
                            SaveArticleToTXT(Form1.BindingSource1, DatenQuelleDatei, Form1.XlsDelimiter)

                        Case "FTP Export CSV"

                            If Form1.BindingSource1.Count <= 0 Then Exit Select
                            ' The export is first written to the temp folder under the target file
                            ' name, then uploaded with that same name as the remote name.
                            SaveArticleToTXT(Form1.BindingSource1, System.IO.Path.GetTempPath & DatenQuelleDatei, Form1.XlsDelimiter)
                            Me.Cursor = Cursors.WaitCursor
                            Dim FtpSender As New FTP_AE
                            FtpSender.gbPingCheckActiveFlag = CheckBoxPingCheck.Checked
                            FtpSender.FTPSenden(System.IO.Path.GetTempPath & DatenQuelleDatei, DatenQuelleDatei, DatenQuelleIP, _
                                                DatenQuelleUser, DatenQuellePW, QuellenName, Convert.ToInt32(NumericUpDown_FtpTimeout.Value))
                            Me.Cursor = Cursors.Default

                        Case "FTP Export CSV Beta"

                            If Form1.BindingSource1.Count <= 0 Then Exit Select
                            SaveArticleToTXT(Form1.BindingSource1, System.IO.Path.GetTempPath & DatenQuelleDatei, Form1.XlsDelimiter)
                            Me.Cursor = Cursors.WaitCursor
                            Dim FtpSender As New FTP_AE
                            FtpSender.gbPingCheckActiveFlag = CheckBoxPingCheck.Checked
                            ' Identical to "FTP Export CSV" except for the upload call, which uses
                            ' FTPSenden_Beta and passes no timeout.
                            FtpSender.FTPSenden_Beta(System.IO.Path.GetTempPath & DatenQuelleDatei, DatenQuelleDatei, DatenQuelleIP, _
                                                DatenQuelleUser, DatenQuellePW, QuellenName)
                            Me.Cursor = Cursors.Default

                        Case "FTP Export CSV 2007"
                            If Form1.BindingSource1.Count <= 0 Then Exit Select
                            SaveArticleToTXT(Form1.BindingSource1, System.IO.Path.GetTempPath & DatenQuelleDatei, Form1.XlsDelimiter)
                            Me.Cursor = Cursors.WaitCursor
                            Dim FtpSender As New FTP_AE
                            FtpSender.gbPingCheckActiveFlag = CheckBoxPingCheck.Checked
                            FtpSender.FTPUploadFile2007(System.IO.Path.GetTempPath & DatenQuelleDatei, DatenQuelleDatei, DatenQuelleIP, DatenQuelleUser, DatenQuellePW, QuellenName)
                            Me.Cursor = Cursors.Default

                        Case "FTP Total Upload XML"
                            If Form1.BindingSource1.Count <= 0 Then Exit Select
                            Me.Cursor = Cursors.WaitCursor
                            ' Unlike the CSV exports, this saves Form1's whole artikelsatz table
                            ' as XML to the temp folder and then uploads it with FTPSenden and the
                            ' configured timeout.
                            SaveXMLDatabase(System.IO.Path.GetTempPath & DatenQuelleDatei, Form1.DS1.Tables("artikelsatz"), False)
                            Dim FtpSender As New FTP_AE
                            FtpSender.gbPingCheckActiveFlag = CheckBoxPingCheck.Checked
                            FtpSender.FTPSenden(System.IO.Path.GetTempPath & DatenQuelleDatei, DatenQuelleDatei, DatenQuelleIP, _
                                                DatenQuelleUser, DatenQuellePW, QuellenName, Convert.ToInt32(NumericUpDown_FtpTimeout.Value))
                            Me.Cursor = Cursors.Default

                        ' Matches a separator entry used as a transfer type; the row is reported
                        ' but nothing is transferred.
                        Case "---------------------"
                            MessageBox.Show("A small joke? This will not work! Maybe it is a good idea to read the user documentation" & vbCrLf & _
                                            DatenQuelleTyp, "Funny Idea!")

                        Case "Unknown"
                            MessageBox.Show("Diese Transferart macht gar nichts! Die sollten Sie ändern!", QuellenName, _
                                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                        ' Any other text is shown as not implemented, and the row is otherwise
                        ' skipped.
                        Case Else
                            MessageBox.Show("Die eingetragene Transferart ist derzeit nicht implementiert: " & vbCrLf & DatenQuelleTyp, _
                                            QuellenName, MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End Select
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, QuellenName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

            advr.Selected = False
        Next

        Me.Cursor = Cursors.Default
        Me.GroupPanel_Aktion.Enabled = True
        ' Commits any pending edit in the imported data so that Do_Buchen sees the current rows.
        BindingSourceExternData.EndEdit()

    End Sub

    ''' <summary>
    ''' Books each imported record as an outflow, inflow, inventory count or relocation against
    ''' Form1's article rows. The user must first confirm the booking date and time.
    ''' </summary>
    Private Sub Do_Buchen()
        'Zugang, Abgang, Inventur buchen ...
        If BindingSourceExternData.Count <= 0 Then Exit Sub

        If MessageBox.Show("Achtung: Stimmen Buchungs DATUM und ZEIT??? Falsche Daten beschädigen die Konsistenz Ihrer Artikelhistorie." & _
                           vbCrLf & vbCrLf & "Soll der Buchungsvorgang gestartet werden?", "Datum Zeit prüfen!", _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim InputArtNr As String = ""
        Dim InputLagerort As String = ""

        Dim gefunden As Integer
        Dim advInput As System.Data.DataRowView
        Dim advArtikel As System.Data.DataRowView

        Dim xDatumZeit As String = ""

        Dim BuchenKlasse As New Class_Buchen
        ' With the grid detached, removing booked rows from BindingSourceExternData does not
        ' repaint the grid on every step; it is reattached after the loop.
        DataGridViewX1.DataSource = Nothing    'TThis prevents the Grid from refreshing during each update.

        Dim CountRows As Integer = BindingSourceExternData.Count
        Dim inx As Integer = 0
        ' Uses an index instead of For Each because booked rows are removed during the loop. After
        ' a removal inx stays the same, since the next record shifts into that slot. Example: with
        ' 3 records, booking index 0 leaves 2 records and inx still 0; if that record then fails,
        ' inx becomes 1 and the last record is tried next.
        While inx <= (CountRows - 1)
            advInput = BindingSourceExternData.Item(inx)
            BindingSourceExternData.Position = inx

            Try
                InputArtNr = advInput("ArtNr")
                InputLagerort = advInput("StorageLocation")
                gefunden = -1
                ' gefunden is the index of the matching ArtNr in Form1.BindingSource1, or -1 if
                ' none matches. A missing field or failed lookup is reported and also gives -1, so
                ' the record is left in place.
                gefunden = Form1.BindingSource1.Find("ArtNr", InputArtNr)
            Catch ex As Exception
                MessageBox.Show("Schwerer Fehler: Artikelnummer ist keine Zahl oder das Feld ist nicht vorhanden! " & _
                                "Die Integrität der Daten ist nicht gewährleistet. Buchungssatz fehlerhaft. " & _
                                "Bitte korregieren oder löschen!" & vbCrLf & vbCrLf & ex.Message, _
                                "Fehler Buchen:", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                gefunden = -1
            End Try

            ' Joins the record's Datum and Zeit values into one string inside "#" marks.
            ' TestParsingDate both checks it and stores the result in _DateTime1, which every
            ' booking call below uses.
            xDatumZeit = String.Format("#{0} {1}#", ParseValueDRV(advInput, "Datum"), ParseValueDRV(advInput, "Zeit"))
            If TestParsingDate(xDatumZeit) = False Then
                Dim xDR As DialogResult = MessageBox.Show("Datum / Zeit Angaben fehlerhaft. Falsches Format:" & vbCrLf & _
                                                          xDatumZeit & vbCrLf & vbCrLf & "Buchungsvorgang abbrechen?", _
                                                          "Data Format ERROR", _
                                                          MessageBoxButtons.YesNo, _
                                                          MessageBoxIcon.Error)
                ' A bad date always skips this record. Answering Yes also ends the loop, leaving
                ' this and all later records unbooked.
                gefunden = -1
                If xDR = System.Windows.Forms.DialogResult.Yes Then
                    Exit While
                End If
            End If

            If gefunden > -1 Then
                Dim BuchenArt As String = advInput("Typ").ToString
                Dim artMenge As String = advInput("Menge").ToString
                Dim UserName As String = advInput("User").ToString
                ' The location passed to the booking methods comes from the "Vorgang" column. The
                ' StorageLocation value read earlier is only shown in the single-step message.
                Dim LagerOrt As String = ParseValueDRV(advInput, "Vorgang")
                ' Moving Form1's position makes advArtikel the found row, and the relocation
                ' branch later reads this position as the source row.
                Form1.BindingSource1.Position = gefunden
                advArtikel = Form1.BindingSource1.Current
                ' Double-checks that the row found really carries the input item number. On a
                ' mismatch the type is forced to "Ignore", so the record stays unbooked.
                If InputArtNr <> ParseValueDRV(advArtikel, "ArtNr") Then
                    MessageBox.Show("#40128 ERROR. Art Item Not Equal:" & vbCrLf & InputArtNr & vbTab & _DateTime1 _
                                    & vbCrLf & ParseValueDRV(advArtikel, "ArtNr"), BT_Buchen.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    BuchenArt = "Ignore"
                End If

                If CB_DataSingleStep.Checked Then
                    MessageBox.Show(BuchenArt & ": " & InputArtNr & vbCrLf & InputLagerort, _
                                    "Idx: " & CStr(advArtikel("Idx")), MessageBoxButtons.OK, _
                                    MessageBoxIcon.Information)
                End If

                Dim gebucht As Boolean = False
                ' The cases are the current combo box texts rather than constants, so a record's
                ' Typ must match the label of the language chosen by the radio buttons. For
                ' example, after RadioButton_US, a Typ that matches only item 0 of ComboBox_Abgang
                ' falls to Case Else.
                Select Case BuchenArt
                    Case ComboBox_Abgang.Text
                        If BuchenKlasse.AbgangBuchen(advArtikel, artMenge, UserName, _DateTime1, LagerOrt, "") Then
                            gebucht = True
                            ' Part list booking follows only when the main booking succeeded and
                            ' Form1's part list button is enabled. Its result does not affect
                            ' gebucht.
                            If Form1.BT_Partlist.Enabled = True Then
                                Dim xBuchen_Form As New FormBuchen
                                xBuchen_Form.BuchenPartlist(advArtikel, artMenge, "Abgang", UserName, _DateTime1, LagerOrt, "")
                            End If
                        End If


                    Case ComboBox_Zugang.Text
                        If BuchenKlasse.ZugangBuchen(advArtikel, artMenge, UserName, _DateTime1, LagerOrt, "") Then
                            gebucht = True
                            If Form1.BT_Partlist.Enabled = True Then
                                Dim xBuchen_Form As New FormBuchen
                                xBuchen_Form.BuchenPartlist(advArtikel, artMenge, "Zugang", UserName, _DateTime1, LagerOrt, "")
                            End If
                        End If

                    Case ComboBox_Inventur.Text
                        ' Inventory booking passes the location as part of a text prefixed with
                        ' "INVENTUR Lagerort " instead of as a separate argument.
                        If BuchenKlasse.InventurBuchen(advArtikel, artMenge, UserName, _DateTime1, "INVENTUR Lagerort " & LagerOrt) Then
                            gebucht = True
                        End If

                    Case ComboBox_Umlagerung.Text
                        ' Relocation depends on Form1's relocation button being enabled; if it is
                        ' disabled, the record is reported and left unbooked.
                        If Form1.ButtonUmlagerung.Enabled = False Then
                            MessageBox.Show("Modul Umlagerung nicht aktiviert!", "Externe Daten", _
                                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Else

                            ' With storage location management on, each article location is its
                            ' own row. The source is the row found earlier at the current
                            ' position, and the target is the row whose ArtNr combines the item
                            ' number and the target location.
                            If Form1.gbLagerplatzVerwaltung Then
                                Dim xUmlagerungTempPosition As Integer = Form1.BindingSource1.Position
                                Dim xSuchergebnis As Integer = SuchArtNrundLagerort2(InputArtNr, LagerOrt)
                                ' If no row exists for the target location, gebucht stays
                                ' False and the record remains unbooked.
                                If xSuchergebnis > -1 Then
                                    Dim LagerplatzBuchenKlasse As New LagerplatzBuchen
                                    ' advVon and advZu are set through the class name rather than
                                    ' the instance, and BuchenUmlagerung is then called on the new
                                    ' instance.
                                    LagerplatzBuchen.advVon = Form1.BindingSource1.Item(xUmlagerungTempPosition)
                                    LagerplatzBuchen.advZu = Form1.BindingSource1.Item(xSuchergebnis)
                                    LagerplatzBuchenKlasse.BuchenUmlagerung(UserName, _DateTime1, artMenge)
                                    gebucht = True
                                End If
                            Else
                                If BuchenKlasse.UmlagerungBuchen(advArtikel, UserName, _DateTime1, LagerOrt) Then
                                    gebucht = True
                                End If

                                ' Runs whether or not UmlagerungBuchen succeeded, so the location
                                ' name is added to the global list in both cases.
                                LagerortAdd2GlobalList(LagerOrt)

                            End If

                        End If

                    Case "Ignore"
                        gebucht = False

                    Case Else
                        MessageBox.Show("Buchungskennzeichen unbekannt. Satz nicht verarbeitet!", "Unbekanntes Buchungskennzeichen", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        gebucht = False
                End Select

                ' Only booked records are removed. Every other outcome leaves the record in the
                ' grid for correction and moves the index forward.
                If gebucht = True Then
                    ' if no Error remove the succecessfully book row
                    BindingSourceExternData.Remove(BindingSourceExternData.Item(inx))
                    CountRows = BindingSourceExternData.Count
                Else
                    inx += 1
                End If
            Else
                inx += 1
            End If

        End While
        DataGridViewX1.DataSource = BindingSourceExternData    'TThis enables to Grid to refresh.

        ' Any record still in the grid at this point failed or was skipped, so the user is told to
        ' check the data.
        If BindingSourceExternData.Count > 0 Then
            MessageBox.Show("Es konnten nicht alle Datensätze gebucht werden. Unbekannte oder fehlerhafte Daten in Tabelle! Bitte prüfen und korregieren Sie gffs. die Daten.", "Externe Daten buchen:", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Builds the key for a location-specific article row: the stripped item number,
    ''' Form1.gbLagerplatzDelimiter, then the location. It returns that row's index in
    ''' Form1.BindingSource1, or -1 if there is none.
    ''' </summary>
    Private Function SuchArtNrundLagerort2(ByVal xArtNr As String, ByVal xLagerort As String) As Integer
        xArtNr = StripArtNummer(xArtNr)
        xArtNr = xArtNr & Form1.gbLagerplatzDelimiter & xLagerort
        Return Form1.BindingSource1.Find("ArtNr", xArtNr)
    End Function

    ''' <summary>
    ''' Parses with German culture rules first and tries US rules only if that throws, so a string
    ''' valid under both is read the German way. On success _DateTime1 is overwritten as a side
    ''' effect; on failure it keeps its previous value and the function returns False.
    ''' </summary>
    Private Function TestParsingDate(ByVal SDateTime1 As String) As Boolean
        'TEST OF DATE PARSE OF CSV-File
        Dim CIde As IFormatProvider = New Globalization.CultureInfo("de-de", True)
        Dim CIus As IFormatProvider = New Globalization.CultureInfo("en-us", True)

        Try
            _DateTime1 = DateTime.Parse(SDateTime1, CIde)
            Return True
        Catch ex As Exception
        End Try

        Try
            _DateTime1 = DateTime.Parse(SDateTime1, CIus)
            Return True
        Catch ex As Exception
        End Try

        Return False
    End Function

#Region "Ribbon"

    Private Sub ButtonItem13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        Close()
    End Sub

    Private Sub ButtonItem16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem16.Click
        MessageBox.Show( _
                         "1. Legen Sie einmalig die Datenquellen fest, aus denen Sie Buchungsdaten importieren möchten" & vbCrLf & _
                         "2. Verwenden Sie den Button <<Transfer>>, um Buchungsdaten zu importieren" & vbCrLf & _
                         "3. Verwenden Sie den Button <<Buchen>>, um importierte Buchungsdaten mit Ihrem Lagerbestand abzugleichen." _
                         , "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ButtonItem_EditQuellen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem_EditQuellen.CheckedChanged
        ' Edit mode enables the navigator, shows row headers and makes the grid writable; leaving
        ' it reverses all three.
        BindingNavigatorEx_ExternSource.Enabled = ButtonItem_EditQuellen.Checked
        DGVDataQuellen.RowHeadersVisible = ButtonItem_EditQuellen.Checked
        Select Case ButtonItem_EditQuellen.Checked
            Case True
                DGVDataQuellen.ReadOnly = False
            Case False
                DGVDataQuellen.ReadOnly = True
        End Select

    End Sub

    ''' <summary>
    ''' Items 0, 1 and 2 of the four booking-type combo boxes hold the German, US and Spanish
    ''' labels. The selected texts decide which Typ values Do_Buchen accepts.
    ''' </summary>
    Private Sub RadioButton_DE_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_DE.CheckedChanged
        If RadioButton_DE.Checked Then
            ComboBox_Abgang.Text = CStr(ComboBox_Abgang.Items(0))
            ComboBox_Zugang.Text = CStr(ComboBox_Zugang.Items(0))
            ComboBox_Inventur.Text = CStr(ComboBox_Inventur.Items(0))
            ComboBox_Umlagerung.Text = CStr(ComboBox_Umlagerung.Items(0))
        End If
    End Sub

    Private Sub RadioButton_US_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_US.CheckedChanged
        If RadioButton_US.Checked Then
            ComboBox_Abgang.Text = CStr(ComboBox_Abgang.Items(1))
            ComboBox_Zugang.Text = CStr(ComboBox_Zugang.Items(1))
            ComboBox_Inventur.Text = CStr(ComboBox_Inventur.Items(1))
            ComboBox_Umlagerung.Text = CStr(ComboBox_Umlagerung.Items(1))
        End If
    End Sub

    Private Sub RadioButton_ES_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_ES.CheckedChanged
        If RadioButton_ES.Checked Then
            ComboBox_Abgang.Text = CStr(ComboBox_Abgang.Items(2))
            ComboBox_Zugang.Text = CStr(ComboBox_Zugang.Items(2))
            ComboBox_Inventur.Text = CStr(ComboBox_Inventur.Items(2))
            ComboBox_Umlagerung.Text = CStr(ComboBox_Umlagerung.Items(2))
        End If
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        ' New data sources start active, so Do_Transfer processes them once a transfer type is
        ' set.
        Dim newSource As DataRowView = BindingSourceDataQuellen.AddNew
        newSource("Aktiv") = True
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        'Ausgewählte Datensätze entfernen

        If BindingSourceDataQuellen.Count > 0 Then
            ' If nothing is selected, the current row is selected so that the confirmation applies
            ' to it. The No button is the default.
            If DGVDataQuellen.SelectedRows.Count <= 0 Then DGVDataQuellen.CurrentRow.Selected = True
            If MessageBox.Show("Ausgewählte Datensätze dauerhaft entfernen?" & vbCrLf & _
                               "Achtung: der Vorgang kann nicht rückgängig gemacht werden!", _
                               "Datensatz löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2 _
                               ) = Windows.Forms.DialogResult.Yes Then
                For Each R As DataGridViewRow In DGVDataQuellen.SelectedRows
                    DGVDataQuellen.Rows.Remove(R)
                Next
            End If

        End If
    End Sub

#End Region

End Class
End Namespace
