' Fills the settings window when it loads, first with fixed German captions and then with the
' current state of the main form `Form1`. The state comes from `Form1`'s button visibility and
' texts, its flags and fields, its grid columns and a few `My.Settings` values, and it is copied
' into the matching controls here. This handler only reads from `Form1` and writes nothing back.
' Two orders matter: the column grid is filled before it is sorted, and the print list is filled
' before its saved columns are checked, because that check looks items up by their text.
Namespace weldetra
Partial Public Class Form_Einstellungen
    Inherits System.Windows.Forms.Form

    Private Sub Form_Einstellungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim dc As System.Windows.Forms.DataGridViewColumn


        ' The window title is taken from the caption of `Form1`'s configuration button, so both
        ' always show the same text.
        Me.Text = Form1.BT_Config.Text
        Me.SuperTabItem1.Text = "Felder"
        Me.SuperTabItem3.Text = "Kompatibilität"
        Me.SuperTabItem9.Text = "Buchungsfenster"
        Me.SuperTabItem_ZahlenEinheiten.Text = "Zahlen u. Einheiten"


        Me.GroupPanel1.Text = "Buchungsfenster Eingabefelder"
        Me.CB_SaveKonfig.Text = "Konfiguration beim Beenden speichern"
        Me.LabelX3.Text = "* Änderungen erfordern Neustart der Software!"

        Me.DGVxKonfig.Columns("ColFeldname").HeaderText = "Feldname"
        Me.DGVxKonfig.Columns("ColHeadertext").HeaderText = "Akt. Verwendung"
        Me.DGVxKonfig.Columns("ColVisible").HeaderText = "Sichtbar"

        Me.ListViewEx_Printing.Columns(0).Text = "Feldname"
        Me.ListViewEx_Printing.Columns(1).Text = "Akt. Verwendung"
        Me.GroupPanel12.Text = "Druckspalten"

        Me.GroupPanel7.Text = "Neuanlage Artikel"
        Me.CheckBoxAutoArtNr.Text = "Automatische Artikel Nummer"
        Me.CheckBoxDoubleArtNo.Text = "Doppelte Artikel Nummer erlauben"

        Me.GroupPanel5.Text = "Buchungsfenster / Button"
        Me.CheckBoxX_Abgang.Text = "Abgang"
        Me.CheckBoxX_Zugang.Text = "Zugang"
        Me.CheckBoxX_Inventur.Text = "Inventur"
        Me.CheckBoxX_ExterneDaten.Text = "Externe Daten"
        Me.CheckBoxX_Umlag.Text = "Umlagerung"

        Me.GroupPanel_BestandsCheck.Text = "BestandsCheck"
        Me.CheckBoxAutoMbm.Text = "Bei Programmstart BestandsCheck durchführen?"

        Me.GroupPanel10.Text = "Verhalten"
        Me.CBTableReadOnly.Text = "Tabelle READ Only (Schreibschutz)"
        Me.CBSimpleChangeLagerort.Text = "Einfache Änderung Lagerort erlauben"
        Me.CBAutoDetails.Text = "Fenster Details nach Suche anzeigen"


        Me.GroupPanel8.Text = "Mengenautomatik"
        Me.CBAutoMenge.Text = "Automatische Menge"

        Me.GroupPanel_Inventur.Text = "Inventur"
        Me.CBInventurDiff.Text = "Inventur Differenzen berechnen"

        Me.GroupPanel4.Text = "Ansicht Menüleiste anpassen"
        Me.CheckBoxX_MenuLagerwert.Text = "Lagerwert in Titelzeile"
        Me.CheckBoxX_MenuMindestbestand.Text = "BestandsCheck in Titelzeile"

        Me.CheckBoxSearchAutoSuggest.Text = "Suchen: Automatisch vorschlagen"
        Me.CheckBoxAccountingAddonInput.Text = "Buchen: Zusatzeingaben aktiveren"

        Me.GroupPanel_Umlagerung.Text = "Umlagerung"
        Me.CheckBoxUnterlager.Text = "Lagerplatzverwaltung aktivieren"


        Me.GroupPanel3.Text = "Tabellenansicht"

        Me.GroupPanel6.Text = "Detailansicht"
        Me.CheckBoxFormDetailsTabPrice.Text = "Form Details: Tab Reiter Preise"

        Me.LabelX2.Text = "Deaktiviert Artikel- u. Markerfarben"
        Me.CheckBoxWarningBestand.Text = "Warnung negativer Bestand bei Abgang"

        Me.LabelX6.Text = "Währung Dezimalstellen"
        Me.LB_DecimalQty.Text = "Bestand Dezimalstellen"

        Me.TextBox1.Text = "Hinweis: Änderungen gelten nur für neue Buchungen. Alte Historieneinträge werden nicht verändert. Wir empfehlen mit einer neuen Historie zu arbeiten!"

        ' The marker label and text box for each booking type are shown only when `Form1` shows
        ' the matching button, and the label reuses that button's caption.
        Me.LabelX_Abgang.Text = Form1.ButtonAbgang.Text
        Me.LabelX_Abgang.Visible = Form1.ButtonAbgang.Visible
        Me.TB_Abgang.Visible = Form1.ButtonAbgang.Visible
        Me.LabelX_Zugang.Text = Form1.ButtonZugang.Text
        Me.LabelX_Zugang.Visible = Form1.ButtonZugang.Visible
        Me.TB_Zugang.Visible = Form1.ButtonZugang.Visible
        Me.LabelX_Inventur.Text = Form1.ButtonInventur.Text
        Me.LabelX_Inventur.Visible = Form1.ButtonInventur.Visible
        Me.TB_Inv.Visible = Form1.ButtonInventur.Visible

        ' The SQL settings can be edited only while `Form1` shows its SQL panel; otherwise they
        ' are visible but disabled.
        Me.Panel_SQL.Enabled = Form1.PanelEx_Sql.Visible

        ' Each column of the main grid adds one row to `DGVxKonfig` (name, header, visibility,
        ' display index) and one list item to the print list (name, with the header as a subitem).
        ' The print list therefore follows the order of the `Columns` collection, not the
        ' on-screen order.
        For Each dc In Form1.DataGridViewX1.Columns
            Me.DGVxKonfig.Rows.Add(New Object() {dc.Name, dc.HeaderText, dc.Visible, dc.DisplayIndex})
            Me.ListViewEx_Printing.Items.Add(dc.Name).SubItems.Add(dc.HeaderText)
        Next
        ' Sorting on the stored display index puts the grid rows in on-screen order. For example,
        ' columns with display indexes 2, 0 and 1 are listed as 0, 1, 2.
        Me.DGVxKonfig.Sort(Me.DGVxKonfig.Columns("ColDisplayIndex"), System.ComponentModel.ListSortDirection.Ascending)
        ' Any exception while marking print columns ends this loop without a message. Names not
        ' yet reached stay unchecked, and the rest of the load still runs.
        Try
            ' `_PrintingColumns` is a semicolon-separated list of column names. For example,
            ' "ArtNr;;Menge;" splits into "ArtNr", "", "Menge" and "", and the check below skips
            ' the empty pieces.
            For Each s As String In Form1._PrintingColumns.Split(";"c)
                If Not String.IsNullOrEmpty(s) Then
                    ' FindItemWithText without prefix search returns the first item whose text
                    ' equals s. If nothing matches it returns Nothing and IndexOf gives -1, so
                    ' that name is skipped and later names are still checked.
                    i = Me.ListViewEx_Printing.Items.IndexOf(Me.ListViewEx_Printing.FindItemWithText(s, False, 0, False))
                    If i >= 0 Then
                        ' Checking the item marks that column as one to print.
                        Me.ListViewEx_Printing.Items(i).Checked = True
                    End If
                End If
            Next
        Catch ex As Exception
        End Try

        Me.TB_HistoryType.Text = Form1._HistoryType

        ' This option is read from `My.Settings`, while most of the options around it come from
        ' fields on `Form1`.
        Me.CheckBoxAutoArtNr.Checked = My.Settings.PellerixLiteAutoArtNr
        Me.CheckBoxDoubleArtNo.Checked = Form1.FlagDoubleArtNo

        ' Each button checkbox mirrors whether `Form1` shows that button. The text box for
        ' renaming the button is enabled only when its checkbox is checked. "Externe Daten" has no
        ' rename box here.
        Me.CheckBoxX_Abgang.Checked = Form1.ButtonAbgang.Visible
        Me.TBButtonAbgang.Enabled = Me.CheckBoxX_Abgang.Checked
        Me.CheckBoxX_Zugang.Checked = Form1.ButtonZugang.Visible
        Me.TBButtonZugang.Enabled = Me.CheckBoxX_Zugang.Checked
        Me.CheckBoxX_Inventur.Checked = Form1.ButtonInventur.Visible
        Me.TBButtonInventur.Enabled = Me.CheckBoxX_Inventur.Checked
        Me.CheckBoxX_Umlag.Checked = Form1.ButtonUmlagerung.Visible
        Me.TBButtonUmlagerung.Enabled = Me.CheckBoxX_Umlag.Checked
        Me.CheckBoxX_ExterneDaten.Checked = Form1.ButtonExterneDaten.Visible


        Me.CBInventurDiff.Checked = Form1.gbInventurDiff

        Me.CheckBoxX_MenuLagerwert.Checked = Form1.BT_Lagerwert.Visible
        Me.CheckBoxX_MenuMindestbestand.Checked = Form1.BT_BstCheck.Visible


        Me.CBAutoDetails.Checked = Form1.SearchAutoDetails

        Me.CBSimpleChangeLagerort.Checked = Form1.BT_ChangeLagerort.Enabled

        Me.CBTableReadOnly.Checked = Form1.DataGridViewX1.ReadOnly

        ' When `Form1` shows its `LabelLanViewer` label, the read-only option is locked at the
        ' grid's current state.
        If Form1.LabelLanViewer.Visible Then
            Me.CBTableReadOnly.Enabled = False
        End If

        ' The rename boxes start with the buttons' current captions, so an unchanged box keeps the
        ' caption as it is.
        Me.TBButtonAbgang.Text = Form1.ButtonAbgang.Text
        Me.TBButtonZugang.Text = Form1.ButtonZugang.Text
        Me.TBButtonInventur.Text = Form1.ButtonInventur.Text
        Me.TBButtonUmlagerung.Text = Form1.ButtonUmlagerung.Text

        Me.CBAutoMenge.Checked = Form1.FlagAutoMenge
        ' A value outside the control's Minimum and Maximum throws ArgumentOutOfRangeException.
        Me.NumericUpDownAutoMenge.Value = Form1.ValueAutoMenge

        Me.CheckBoxAutoMbm.Checked = Form1.StartAutomaticMbm

        Me.CBShowGroupboxCalc.Checked = Form1.FlagShowGroupboxCalc

        ' These panels follow whether `Form1`'s buttons are enabled, which is separate from the
        ' visibility used for the checkboxes above.
        Me.GroupPanel_BestandsCheck.Enabled = Form1.BT_BstCheck.Enabled
        Me.GroupPanel_Umlagerung.Enabled = Form1.ButtonUmlagerung.Enabled
        Me.GroupPanel_Inventur.Enabled = Form1.ButtonInventur.Enabled

        Me.CheckBoxSearchAutoSuggest.Checked = Form1.SearchAutoSuggest
        Me.CheckBoxAccountingAddonInput.Checked = Form1.AccountingInputField2Used
        Me.TextBoxX1.Text = Form1.AccountingInputField1
        Me.TextBoxX2.Text = Form1.AccountingInputField2

        ' The external process button's visibility, its caption and the `ExternalProcess` value
        ' fill one checkbox and two text boxes.
        Me.CB_ExternalProcess.Checked = Form1.BT_ExternalProcess.Visible
        Me.TB_EP1Text.Text = Form1.BT_ExternalProcess.Text
        Me.TB_EP2Text.Text = Form1.ExternalProcess

        Me.CheckBoxLogSWStartStop.Checked = Form1.FlagLogSoftwareStartStop


        Me.CheckBoxUnterlager.Checked = Form1.gbLagerplatzVerwaltung
        Me.TbLagerplatzDelimiter.Text = Form1.gbLagerplatzDelimiter

        Me.TextBoxButtonQuickSearch.Text = Form1.BT_SearchArtNr.Text
        Me.TextBoxButtonQuickSearch2.Text = Form1.BT_SearchArtText.Text

        Me.CheckBoxFormDetailsTabPrice.Checked = Form1.FlagFormDetailsTabPricing

        Me.CheckBoxShowIndex.Checked = My.Settings.ShowIndex
        Me.CheckBoxTuneUp.Checked = Form1.TuneUp
        ' The three booking markers shown at the top of this handler get their current values
        ' here.
        Me.TB_Abgang.Text = Form1.Kennzeichen_Abgang
        Me.TB_Zugang.Text = Form1.Kennzeichen_Zugang
        Me.TB_Inv.Text = Form1.Kennzeichen_Inventur
        Me.ComboBox_Currency.Text = Form1.Decimal_Currency
        Me.TB_DecimalQty.Text = Form1._Decimal_Qty

        Me.CheckBoxWarningBestand.Checked = Form1.FlagWarningNegativeBestand


        ' The auto-save group can be used only when `Form1` allows the auto-save module. The two
        ' checkboxes copy the state of `Form1`'s own checkboxes.
        Me.GroupBox_AutoSave.Enabled = Form1.ModulAutoSaveAllowed
        Me.CheckBox_Autosave.Checked = Form1.CheckBox_AutoSave.Checked
        Me.CB_AutoBackup.Checked = Form1.CheckBox_AutoBackup.Checked

        ' `Form1`'s timer interval is passed to `Make_Timer_String`, and the result becomes the
        ' combo box text.
        Me.ComboBox_AutoSave.Text = Make_Timer_String(Form1.Timer1.Interval)

        Me.GroupPanel_BarcodePrinting.Enabled = Form1.BT_PrintBc.Enabled
        Me.TB_TemplateArt.Text = Form1._BCTemplateFileArtItem
        Me.TB_TemplateLoc.Text = Form1._BCTemplateFileLocation

        ' Each of the values 0, 932, 936, 1251 and 1252 checks its own box. Any other value checks
        ' none, so the boxes keep their designer state.
        Select Case Form1._EncodingValue
            Case 0 : Me.CB_Enc00.Checked = True
            Case 932 : Me.CB_Enc932.Checked = True
            Case 936 : Me.CB_Enc936.Checked = True
            Case 1251 : Me.CB_Enc1251.Checked = True
            Case 1252 : Me.CB_Enc1252.Checked = True
        End Select

        ' The unit list is shown as the text of the rich text box.
        Me.RichTextBox_Einheit.Text = Form1.GBListEinheiten


        ' The settings for the last-booking report (on/off, file name, header line) are copied one
        ' to one.
        Me.CheckBoxX_LastBookingReport.Checked = Form1._LastBooking_Reporting
        Me.TextBoxX_LastBookingFile.Text = Form1._LastBooking_FileName
        Me.CheckBoxX_SaveHeaderLine1.Checked = Form1._LastBooking_Headerline

        ' `_PreferdItemAcessIndex` chooses between two options. True checks `CheckBoxX1` and
        ' clears `CheckBoxX2`; False does the opposite, so exactly one of the pair is checked.
        If Form1._PreferdItemAcessIndex Then
            Me.CheckBoxX1.Checked = True
            Me.CheckBoxX2.Checked = False
        Else
            Me.CheckBoxX1.Checked = False
            Me.CheckBoxX2.Checked = True
        End If


        Me.TB_SQLData.Text = Form1.SQLTable_Data
        Me.TB_SQLLog.Text = Form1.SQLTable_Log
        Me.TB_SQLUser.Text = Form1.SQLUSR_List
        Me.TB_SQLUpdate.Text = Form1.SQLUpdateString1
        ' OK writes the configuration to this file: the .ini of the open data file.
        Me.LB_INIFile.Text = Form1.gb_FileNameINI


    End Sub

End Class
End Namespace
