' Applies and persists the options chosen in the settings dialog. Its handlers pick fonts,
' colours, template files and an external program, keep dependent controls enabled or disabled,
' and can wipe the SQL data tables. The confirm handler copies every control value onto Form1's
' grid, buttons and public fields. It optionally writes them to an INI file through
' Class_WorkWithConfigFiles and then closes the dialog, so nothing reaches Form1 until that button
' is pressed. Make_Timer_Int and Make_Timer_String translate between the autosave combo box
' captions and timer intervals in milliseconds.
Imports System.Data.SqlClient
Namespace weldetra
Partial Public Class Form_Einstellungen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps an autosave caption to milliseconds as minutes × 60000, e.g. "15 min" gives 15 × 60000
    ''' = 900000. Any caption not in the list, including an empty one, falls back to 60000, so the
    ''' timer never gets a zero interval from here.
    ''' </summary>
    Private Function Make_Timer_Int(ByVal mystring As String) As Integer
        Select Case mystring
            Case "1 min"
                Return 60000
            Case "5 min"
                Return 300000
            Case "15 min"
                Return 900000
            Case "30 min"
                Return 1800000
            Case "60 min"
                Return 3600000
            Case "120 min"
                Return 7200000
            Case "180 min"
                Return 10800000
            Case "300 min"
                Return 18000000
            Case Else
                Return 60000
        End Select
    End Function
    ''' <summary>
    ''' Inverse of Make_Timer_Int, used to show a stored interval in the combo box. An interval that
    ''' is not one of the eight listed values is shown as "1 min", which Make_Timer_Int turns back
    ''' into 60000, so odd stored values are normalised on the next save.
    ''' </summary>
    Private Function Make_Timer_String(ByVal myvalue As Integer) As String
        Select Case myvalue
            Case 60000
                Return "1 min"
            Case 300000
                Return "5 min"
            Case 900000
                Return "15 min"
            Case 1800000
                Return "30 min"
            Case 3600000
                Return "60 min"
            Case 7200000
                Return "120 min"
            Case 10800000
                Return "180 min"
            Case 18000000
                Return "300 min"
            Case Else
                Return "1 min"
        End Select
    End Function

    Private Sub ButtonX2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        'Weiter: Damit bestätigt man die Einstellungen + es werden auch in das Datenfile gespeichert

        'Tabelle Spalten festlegen
        DGVxKonfig.EndEdit()
        ' EndEdit above commits a cell still being edited so its value is included in this loop.
        Dim myrow As DataGridViewRow
        Dim feldname As String
        Dim headertext As String
        For Each myrow In DGVxKonfig.Rows
            ' Each configuration row names a column of Form1.DataGridViewX1; that column must
            ' exist there, otherwise the Columns(feldname) lookup below fails.
            feldname = myrow.Cells("ColFeldname").Value.ToString
            Try
                ' A row whose header text cell holds no value throws here and gets an empty header
                ' instead.
                headertext = myrow.Cells("ColHeadertext").Value.ToString
            Catch ex As Exception
                headertext = ""
            End Try
            Form1.DataGridViewX1.Columns(feldname).HeaderText = headertext
            ' The visibility cell value is converted with CBool, so it must hold something
            ' convertible to Boolean.
            Form1.DataGridViewX1.Columns(feldname).Visible = CBool(myrow.Cells("ColVisible").Value)
        Next

        'Printing array
        Form1._PrintingColumns = ""
        For Each lvi As ListViewItem In ListViewEx_Printing.CheckedItems
            ' Builds a semicolon-separated list of the checked column names in list order, e.g.
            ' checked "ArtNr" and "Text" give "ArtNr;Text;".
            Form1._PrintingColumns = Form1._PrintingColumns & lvi.SubItems(0).Text & ";"
        Next
        Form1._PrintingColumns.TrimEnd(";")

        'AutoArtNr
        My.Settings.PellerixLiteAutoArtNr = CheckBoxAutoArtNr.Checked

        ' The following assignments only take effect in the running Form1; they are written to
        ' disk only through the INI save further down.
        Form1.FlagDoubleArtNo = CheckBoxDoubleArtNo.Checked

        'Lagerartanzeigen
        Form1.ButtonAbgang.Visible = CheckBoxX_Abgang.Checked
        ' Each stock movement button on Form1 is shown or hidden by its own check box; the
        ' matching caption text boxes are enabled by the CheckedChanged handlers below.
        Form1.ButtonZugang.Visible = CheckBoxX_Zugang.Checked
        Form1.ButtonInventur.Visible = CheckBoxX_Inventur.Checked
        Form1.ButtonExterneDaten.Visible = CheckBoxX_ExterneDaten.Checked
        Form1.ButtonUmlagerung.Visible = CheckBoxX_Umlag.Checked

        'Inventur Zählart
        Form1.gbInventurDiff = CBInventurDiff.Checked


        'Aktionen--> Menü anzeigen
        Form1.BT_Lagerwert.Visible = CheckBoxX_MenuLagerwert.Checked
        Form1.BT_BstCheck.Visible = CheckBoxX_MenuMindestbestand.Checked


        'Auto details nach kurzer Pause anzeigen
        Form1.SearchAutoDetails = CBAutoDetails.Checked

        'Einfacher Lagerortwechsel
        Form1.BT_ChangeLagerort.Enabled = CBSimpleChangeLagerort.Checked

        'set table read only or rw
        Call SetReadOnlyModeTableDGV(CBTableReadOnly.Checked, Form1.DataGridViewX1, Form1.LabelTableRW)

        'Textboxen
        Form1.ButtonAbgang.Text = TBButtonAbgang.Text
        ' Captions are copied even for hidden buttons, so a caption typed earlier is kept.
        Form1.ButtonZugang.Text = TBButtonZugang.Text
        Form1.ButtonInventur.Text = TBButtonInventur.Text
        Form1.ButtonUmlagerung.Text = TBButtonUmlagerung.Text

        'Automenge
        Form1.FlagAutoMenge = CBAutoMenge.Checked
        ' Convert.ToInt16 rounds the decimal to the nearest even integer on a tie, e.g. 2.5
        ' becomes 2 and 3.5 becomes 4. A value outside the Int16 range throws.
        Form1.ValueAutoMenge = Convert.ToInt16(NumericUpDownAutoMenge.Value)

        'Automatik MBMs
        Form1.StartAutomaticMbm = CheckBoxAutoMbm.Checked

        'Flag Group Calc
        Form1.FlagShowGroupboxCalc = CBShowGroupboxCalc.Checked

        'Search and auto suggest
        Form1.SearchAutoSuggest = CheckBoxSearchAutoSuggest.Checked

        'Accounting Custom Textbox1

        'Option custum accouting Feld2
        Form1.AccountingInputField2Used = CheckBoxAccountingAddonInput.Checked
        ' The two custom accounting field texts are copied regardless of whether the second field
        ' is enabled.
        Form1.AccountingInputField1 = TextBoxX1.Text
        Form1.AccountingInputField2 = TextBoxX2.Text


        'EP2
        Form1.BT_ExternalProcess.Visible = CB_ExternalProcess.Checked
        ' TB_EP1Text is the button caption, while TB_EP2Text holds the program path chosen with
        ' ButtonX3.
        Form1.BT_ExternalProcess.Text = TB_EP1Text.Text
        Form1.ExternalProcess = TB_EP2Text.Text

        'Logging Software start stop
        Form1.FlagLogSoftwareStartStop = CheckBoxLogSWStartStop.Checked

        'Lagerplatz unterverwaltung
        Form1.gbLagerplatzVerwaltung = CheckBoxUnterlager.Checked
        ' The delimiter is copied as typed; ButtonX1 resets it to "@".
        Form1.gbLagerplatzDelimiter = TbLagerplatzDelimiter.Text

        'TextbuttonChange
        Form1.BT_SearchArtNr.Text = TextBoxButtonQuickSearch.Text
        Form1.BT_SearchArtText.Text = TextBoxButtonQuickSearch2.Text

        'ShowIndex
        My.Settings.ShowIndex = CheckBoxShowIndex.Checked

        'FormDetails Tab Pricing
        Form1.FlagFormDetailsTabPricing = CheckBoxFormDetailsTabPrice.Checked

        'Tuneup
        Form1.TuneUp = CheckBoxTuneUp.Checked

        'Flags Buchungskennzeichen Zugang, Abgang, Inventur
        Form1.Kennzeichen_Abgang = TB_Abgang.Text
        Form1.Kennzeichen_Zugang = TB_Zugang.Text
        Form1.Kennzeichen_Inventur = TB_Inv.Text
        Form1.Decimal_Currency = ComboBox_Currency.Text
        ' The decimal settings are taken as plain text from the controls without conversion.
        Form1._Decimal_Qty = TB_DecimalQty.Text

        'Flag Warning Bestand in Outlook > kein Link aktivieren
        Form1.FlagWarningNegativeBestand = CheckBoxWarningBestand.Checked

        'Autosave / Backup
        Form1.CheckBox_AutoSave.Checked = CheckBox_Autosave.Checked
        ' The backup check box can only be checked while autosave is checked, because
        ' CheckBox_Autosave_CheckedChanged clears and disables it otherwise.
        Form1.CheckBox_AutoBackup.Checked = CB_AutoBackup.Checked
        ' The combo box caption is converted to milliseconds, e.g. "30 min" sets an interval of
        ' 1800000.
        Form1.Timer1.Interval = Make_Timer_int(combobox_autosave.Text)
        Form1._BCTemplateFileArtItem = TB_TemplateArt.Text
        Form1._BCTemplateFileLocation = TB_TemplateLoc.Text
        ' The encoding check boxes are tested in this order, so if several are checked the last
        ' one wins, e.g. 932 and 1252 both checked gives 1252. If none is checked, _EncodingValue
        ' keeps its previous value.
        If CB_Enc00.Checked = True Then Form1._EncodingValue = 0
        If CB_Enc932.Checked = True Then Form1._EncodingValue = 932
        If CB_Enc936.Checked = True Then Form1._EncodingValue = 936
        If CB_Enc1251.Checked = True Then Form1._EncodingValue = 1251
        If CB_Enc1252.Checked = True Then Form1._EncodingValue = 1252
        ' The units list is stored as entered, in the semicolon-separated form that ButtonX5 fills
        ' in.
        Form1.GBListEinheiten = RichTextBox_Einheit.Text

        'Letzter Vorgang Bericht speichern
        Form1._LastBooking_Reporting = CheckBoxX_LastBookingReport.Checked
        Form1._LastBooking_FileName = TextBoxX_LastBookingFile.Text
        Form1._LastBooking_Headerline = CheckBoxX_SaveHeaderLine1.Checked
        ' Either branch sets the flag, so it always mirrors CheckBoxX1 after confirming.
        If CheckBoxX1.Checked Then
            Form1._PreferdItemAcessIndex = True
        Else
            Form1._PreferdItemAcessIndex = False 'default
        End If


        ' Without this box checked, the values above last only for the current session of Form1;
        ' with it, they are written to the INI file named in LB_INIFile.
        If CB_SaveKonfig.Checked Then
            'Save Fncs
            Dim WWSwork As New Class_WorkWithConfigFiles
            WWSwork.SaveINIValues(LB_INIFile.Text)
        End If

        ' Closing happens only after all values are applied, so an exception in any step above
        ' leaves the dialog open.
        Me.Close()

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Weiter: Schrift für Raster auswählen
        Dim myfont As New System.Windows.Forms.FontDialog
        ' The dialog opens with the grid's current font preselected, so cancelling changes
        ' nothing.
        myfont.Font = Form1.DataGridViewX1.DefaultCellStyle.Font
        If myfont.ShowDialog = Windows.Forms.DialogResult.OK Then
            Form1.DataGridViewX1.DefaultCellStyle.Font = myfont.Font
            My.Settings.TableFont = myfont.Font
        End If

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Schrift für Raster Standardwerte wiederherstellen
        Dim myfont As New Font("Microsoft Sans Serif", 7.8)
        Form1.DataGridViewX1.DefaultCellStyle.Font = myfont
        My.Settings.TableFont = myfont

        Form1.DataGridViewX1.Columns("ArtNr").DefaultCellStyle.BackColor = Color.Wheat
        My.Settings.FarbeColArtNr = Color.Wheat
        ' The stock colour is only stored in the settings here and not applied to the grid, just
        ' as in Button9_Click.
        My.Settings.FarbeBestand1 = Color.GreenYellow
        Form1.DataGridViewX1.DefaultCellStyle.ForeColor = Color.Black
        My.Settings.FarbeText1 = Color.Black
        Form1.DataGridViewX1.DefaultCellStyle.BackColor = Color.White
        My.Settings.FarbeBack1 = Color.White
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Weiter: Hintergrundfarbe für Spalte ArtNr
        Dim myfarbe As New System.Windows.Forms.ColorDialog
        ' Preselects the current ArtNr column colour; the change is applied to that column and
        ' remembered in FarbeColArtNr.
        myfarbe.Color = Form1.DataGridViewX1.Columns("ArtNr").DefaultCellStyle.BackColor
        If myfarbe.ShowDialog = Windows.Forms.DialogResult.OK Then
            Form1.DataGridViewX1.Columns("ArtNr").DefaultCellStyle.BackColor = myfarbe.Color
            My.Settings.FarbeColArtNr = myfarbe.Color
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'Weiter: Hintergrundfarbe für Spalte Bestand >1
        Dim myfarbe As New System.Windows.Forms.ColorDialog
        ' Only the setting is updated; no grid style is changed in this handler.
        myfarbe.Color = My.Settings.FarbeBestand1
        If myfarbe.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.FarbeBestand1 = myfarbe.Color
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Weiter: Schiftfarbe
        Dim myfarbe As New System.Windows.Forms.ColorDialog
        ' Unlike the other colour dialogs, this one and the next open without the current colour
        ' preselected.
        If myfarbe.ShowDialog = Windows.Forms.DialogResult.OK Then
            Form1.DataGridViewX1.DefaultCellStyle.ForeColor = myfarbe.Color
            My.Settings.FarbeText1 = myfarbe.Color
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'Weiter: Hintergrundfarbe Rest
        Dim myfarbe As New System.Windows.Forms.ColorDialog
        If myfarbe.ShowDialog = Windows.Forms.DialogResult.OK Then
            Form1.DataGridViewX1.DefaultCellStyle.BackColor = myfarbe.Color
            My.Settings.FarbeBack1 = myfarbe.Color
        End If
    End Sub

    Private Sub ButtonDefault1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefault1.Click
        'Standardtexte Fenstertitle hinzufügen

        TBButtonAbgang.Text = "Abgang"
        TBButtonZugang.Text = "Zugang"
        TBButtonInventur.Text = "Inventur"
        TBButtonUmlagerung.Text = "Umlagerung"
    End Sub

    Private Sub CheckBox_Autosave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Autosave.CheckedChanged
        'Combobox Auto save intervall
        ComboBox_AutoSave.Enabled = CheckBox_Autosave.Checked
        CB_AutoBackup.Enabled = CheckBox_Autosave.Checked
        Select Case CheckBox_Autosave.Checked
            Case True

            Case Else
                CB_AutoBackup.Checked = False
        End Select
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        'Lagerplatz Delimiter
        TbLagerplatzDelimiter.Text = "@"
    End Sub

    Private Sub CheckBoxX_Abgang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX_Abgang.CheckedChanged
        ' Each caption text box is editable only while its button is set to be shown.
        TBButtonAbgang.Enabled = CheckBoxX_Abgang.Checked
    End Sub

    Private Sub CheckBoxX_Zugang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX_Zugang.CheckedChanged
        TBButtonZugang.Enabled = CheckBoxX_Zugang.Checked
    End Sub

    Private Sub CheckBoxX_Inventur_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX_Inventur.CheckedChanged
        TBButtonInventur.Enabled = CheckBoxX_Inventur.Checked
    End Sub

    Private Sub CheckBoxX_Umlag_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX_Umlag.CheckedChanged
        TBButtonUmlagerung.Enabled = CheckBoxX_Umlag.Checked
    End Sub

    Private Sub TB_TemplateArt_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_TemplateArt.ButtonCustomClick

        ' Lets the user pick an existing .txt template for articles, starting in
        ' Form1.SoftwarePfad; cancelling keeps the old path.
        Dim myOD As New OpenFileDialog
        myOD.Title = "Öffnen..."
        myOD.AddExtension = True
        myOD.CheckFileExists = True
        myOD.Filter = "Template TXT Datei (*.txt)|*.txt"
        myOD.InitialDirectory = Form1.SoftwarePfad

        If myOD.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            TB_TemplateArt.Text = myOD.FileName
        End If
    End Sub

    Private Sub TB_TemplateLoc_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_TemplateLoc.ButtonCustomClick

        ' Same picker for the location template; the chosen path goes to TB_TemplateLoc.
        Dim myOD As New OpenFileDialog
        myOD.Title = "Öffnen..."
        myOD.AddExtension = True
        myOD.CheckFileExists = True
        myOD.Filter = "Template TXT Datei (*.txt)|*.txt"
        myOD.InitialDirectory = Form1.SoftwarePfad

        If myOD.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            TB_TemplateLoc.Text = myOD.FileName
        End If
    End Sub

    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        ' Opens the legend window modelessly, so this dialog stays usable.
        Dim myform As New Form_Legende
        myform.Show()
    End Sub

    Private Sub CheckBoxX_LastBookingReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX_LastBookingReport.CheckedChanged
        ' The whole last-booking panel is enabled only while reporting is switched on.
        GroupPanel_LastBooking.Enabled = CheckBoxX_LastBookingReport.Checked
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' Picks the program for the external process button, starting on the desktop and
        ' preferring .exe files. The path is copied to Form1.ExternalProcess when the settings are
        ' confirmed.
        Dim ofd As New OpenFileDialog
        ofd.Filter = "EXE Format (*.exe)|*.exe|All Files (*.*)|*.*"
        ofd.DefaultExt = "EXE"
        ofd.Title = "Browse Programs"
        ofd.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            TB_EP2Text.Text = ofd.FileName
        End If
    End Sub

    Private Sub ButtonX4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        ' Deletion needs two confirmations: a Yes in this box, whose title is the button's
        ' caption, and the current user name typed exactly as shown in Form1.TextBoxUser.
        If MessageBox.Show("Wirklich löeschen? Sind Sie sicher?", CStr(sender.text), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        If InputBox("User:", "Datensatz löschen") <> Form1.TextBoxUser.Text Then
            MessageBox.Show("User falsch. Löschen verweigert!", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Only the SQL open mode is handled; in any other mode the confirmations are asked but
        ' nothing is deleted.
        If Form1.OpenMode = Form1.OpenModeSQL Then
            Using myCon As New SqlConnection(Form1.SQLConnectionstringNeu)
                Dim sqlcmdDELETE As SqlCommand

                myCon.Open()
                Dim mySADA_Delete As New SqlDataAdapter
                ' Each DELETE runs as its own statement without a transaction, so if a later one
                ' fails the tables already emptied stay empty.
                sqlcmdDELETE = New SqlCommand("DELETE FROM " & Form1.SQLTable_Data, myCon)
                sqlcmdDELETE.ExecuteNonQuery()

                sqlcmdDELETE = New SqlCommand("DELETE FROM " & Form1.SQLTable_Log, myCon)
                sqlcmdDELETE.ExecuteNonQuery()

                sqlcmdDELETE = New SqlCommand("DELETE FROM " & Form1.SQLUSR_List, myCon)
                sqlcmdDELETE.ExecuteNonQuery()
            End Using
        End If
    End Sub

    Private Sub ButtonX5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        ' Fills in the default unit list, separated by semicolons; it is copied to
        ' Form1.GBListEinheiten when the settings are confirmed.
        RichTextBox_Einheit.Text = "Stück;Palette;Meter;cm;Kilo;Tonne"
    End Sub
End Class
End Namespace
