' Holds the program-wide shared settings, flags and the in-memory DataSet, and runs the main
' window's start-up and shutdown. Load builds the tables and sets the German captions. Shown then
' logs the user in, reads the license to switch modules on, binds the grids, and opens a data file
' from the command line or from a dialog. If any step is cancelled, _ErrorHandlerFileOpen is set
' before the window closes, and FormClosing then skips saving settings and data. The last members
' prepare printing: they clone the grid into dgv1, keep only the listed columns, and sum stock
' values.
Imports System.IO
Imports System.Collections.Specialized
Imports System.Globalization


Namespace weldetra
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resolved once, when the type is first used, so later changes to the folder setting are not
    ''' picked up.
    ''' </summary>
    Public Shared ReadOnly _myDocuments As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

#Region "CONSTANTen"
    Public Shared DEMOMax As Integer = 49
    Public Shared SPECMax As Integer = 1000
    Public Shared MaxWarningHistory As Integer = 60000
    Public Shared vbESC As Char = Microsoft.VisualBasic.ChrW(27)
    ''' <summary>
    ''' vbANF holds the double-quote character and vbESC holds the escape character.
    ''' </summary>
    Public Shared vbANF As Char = Microsoft.VisualBasic.ChrW(34)
    Public Shared XlsDelimiter As Char = Microsoft.VisualBasic.ChrW(59)    ';
    Public Shared KeyAddon As String = "KEY_ADDON_PLACEHOLDER"
    Public Shared _AESPassword As String = ""
#End Region



#Region "LICENSE FILE and SERIAL NO"
    Public Shared gb_FileNameLicense As String = "reglicense.dat"
    ''' <summary>
    ''' Built at type initialization from Application.UserAppDataPath, so the serial-number file
    ''' lives in a per-user application data folder, not beside the executable.
    ''' </summary>
    Public Shared gb_FileSerialNo As String = Application.UserAppDataPath + "\AES7411.dat"
    Public Shared gb_SerialNoSWKennung As String = "B8"
    Public Shared gb_SWKennung As String = ""
    Public Shared gb_FileNameINI As String = ""
    Public Shared _SessionID As String = ""
#End Region

#Region "ROLE OF THE PROGRAM"

    ''' <summary>
    ''' OpenMode starts at 0, which matches neither named mode; Shown sets it to OpenModeXmlFile
    ''' only after a file from the command line has opened.
    ''' </summary>
    Public Shared OpenMode As Integer = 0
    Public Shared OpenModeXmlFile As Integer = 1
    Public Shared OpenModeSQL As Integer = 2
    Public Shared _PreferdItemAcessIndex As Boolean = True
    Public Shared _HistoryType As String = "CSV"
#End Region

#Region "OPERATING FLAGS"
    Public Shared RunOnceFlag As Boolean = False
    Public Shared SearchAutoDetails As Boolean = True
    Public Shared FlagAutoMenge As Boolean = False
    Public Shared ValueAutoMenge As Integer = 1
    Public Shared FlagDoubleArtNo As Boolean = False
    Public Shared FlagQuickSelect As Boolean = False
    Public Shared FlagShowGroupboxCalc As Boolean = True
    Public Shared FlagFormDetailsTabPricing As Boolean = True
    Public Shared FlagLogSoftwareStartStop As Boolean = False
    Public Shared TuneUp As Boolean = False
    Public Shared FlagWarningNegativeBestand As Boolean = False
    Public Shared _ErrorHandlerFileOpen As Boolean = False
    ''' <summary>
    ''' PreparePrintArtikel tests columns against this semicolon list with String.Contains, so any
    ''' column whose name appears inside the text is kept, e.g. a column named "Text" would match
    ''' inside "ArtText".
    ''' </summary>
    Public Shared _PrintingColumns As String = "ArtNr;ArtText;MaterialGroup;StockQty;StorageLocation"
    Public Shared _PrintingHistoryColumns As String = "Datum;User;xArtikel;xArtText;Aktion;Vorgang;Id_Kst"
    Public Shared gbLockFileOwner As Boolean = False
    Public Shared gbInventurDiff As Boolean = True
    Public Shared gbLagerplatzVerwaltung As Boolean = False
    ''' <summary>
    ''' Separates an article number from a location suffix, as in "A100@Shelf3";
    ''' Do_Lagerplatzanzeigen filters on it.
    ''' </summary>
    Public Shared gbLagerplatzDelimiter As String = "@"
    Public Shared StartAutomaticMbm As Boolean = False
    Public Shared SearchAutoSuggest As Boolean = True
    Public Shared AccountingInputField1 As String = "Rechnung/Lieferschein"
    Public Shared AccountingInputField2 As String = "ID / Kst"
    Public Shared AccountingInputField2Used As Boolean = True
    Public Shared ExternalProcess As String = ""
    Public Shared Kennzeichen_Abgang As String = "-"
    Public Shared Kennzeichen_Zugang As String = "+"
    Public Shared Kennzeichen_Inventur As String = "INV: "
    ''' <summary>
    ''' Standard .NET format strings applied to grid columns in Shown: "C2" is currency with two
    ''' decimals and "n3" is a grouped number with three decimals, e.g. 1234.5 shows as "1,234.500"
    ''' under en-US.
    ''' </summary>
    Public Shared Decimal_Currency As String = "C2"
    Public Shared _Decimal_Qty As String = "n3"

#End Region


#Region "MODULES -> Flag"
    Public Shared ModulUserVerwaltungAllowed As Boolean = False
    Public Shared ModulAutoSaveAllowed As Boolean = False
    Public Shared SecurityMode1 As Boolean = False
#End Region

#Region "ENCODING of FILES -> Flag"
    Public Shared _EncodingValue As Integer = 1252
#End Region

#Region "Tabellennamen"
    Private Shared _TabelleArtikel As String = "artikelsatz"
    Private Shared _TabelleLogFile As String = "logfile"
    Private Shared _TabellePartList As String = "Partlist"
    ''' <summary>
    ''' The three tables are created and added by name when the type initializes; Shown finds
    ''' "artikelsatz" and "logfile" again by those names for the binding sources, so the names must
    ''' stay in step.
    ''' </summary>
    Public Shared DS1 As DataSet = New DataSet()
    Public Shared DT_Artikel As DataTable = DS1.Tables.Add(_TabelleArtikel)
    Public Shared DT_LogFile As DataTable = DS1.Tables.Add(_TabelleLogFile)
    Public Shared DT_PartList As DataTable = DS1.Tables.Add(_TabellePartList)
#End Region

#Region "Last Booking"
    Public Shared _LastBooking_Reporting As Boolean = False
    Public Shared _LastBooking_FileName As String = "LastBooking.TXT"
    Public Shared _LastBooking_Headerline As Boolean = True
#End Region


#Region "gvList"
    Public Shared GBListWaregroups As New StringCollection   'List of waregroups
    Public Shared GBListLocations As New StringCollection    'List of Locations
    Public Shared GBListSupplier As New StringCollection     'List of Suppliers
    Public Shared GBListTextTemplates As New StringCollection  'List of text templates as strings
    Public Shared GBListAccountingTemplates As New StringCollection
    ''' <summary>
    ''' Semicolon-separated list of units, kept as one string and not as a collection.
    ''' </summary>
    Public Shared GBListEinheiten As String = "Stück;Palette;Meter;cm;Kilo;Tonne"  ''Einheit Liste
#End Region

#Region "SQL"
    Public Shared gbConnectionFileName As String = "SQLConnection.ini"
    Public Shared SQLMaxUser As Integer = 0
    Public Shared SQLTable_Data As String = "ARTLIST100"
    Public Shared SQLTable_Log As String = "LOGLIST100"
    Public Shared SQLUSR_List As String = "PELLERIX100USR"
    ''' <summary>
    ''' A SET clause only; each column is bound to a named parameter, so the command that uses it
    ''' must supply every @ parameter listed here.
    ''' </summary>
    Public Shared SQLUpdateString1 As String = "SET ArtNr = @ArtNr, ArtText = @ArtText, MaterialGroup = @MaterialGroup, MinStockQty = @MinStockQty, PR1 = @PR1, PR2 = @PR2, ScaleUnit = @ScaleUnit, Supplier = @Supplier, Note = @Note, TextF1 = @TextF1, TextF2 =@TextF2, TextF3=@TextF3, TextF4=@TextF4, TextF5=@TextF5, TextF6=@TextF6, DT1=@DT1, DT2=@DT2, DT3=@DT3, NUM1=@NUM1, NUM2=@NUM2, NUM3=@NUM3, CheckF1 = @CheckF1, CheckF2 = @CheckF2, CheckF3 = @CheckF3, ListF1 = @ListF1, ListF2 = @ListF2, ListF3 = @ListF3, Picture1=@Picture1, HomeDir=@HomeDir, Color1=@Color1, LockState=@LockState"

#End Region

#Region "Barcode templates"
    ''' <summary>
    ''' Instance fields, unlike the shared settings above, so each Form1 instance has its own
    ''' template file names.
    ''' </summary>
    Public _BCTemplateFileArtItem As String = "BarcodeTemplate1x3in.txt"
    Public _BCTemplateFileLocation As String = "BarcodeTemplateLocation1x3in.txt"
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' CreateDataTables runs first so the tables exist before anything binds to them. The captions
    ''' for the group and location buttons are read from the grid's MaterialGroup and
    ''' StorageLocation header texts, so those columns must exist by this point.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CreateDataTables()


        Me.Text = "PELLERIX Lite2 Win DE " & Class1.t_Version
        LBVersion.Text = "DE " & Class1.t_Version
        BT_User.Text = "Benutzer"
        LB_User1.Text = "Benutzer"
        BT_Datensatz.Text = "Datensatz"
        BT_Markieren.Text = "Auswählen"
        BT_MarkAll.Text = "Alle Auswählen"
        BT_DelItem.Text = "Löschen"
        ButtonItem5.Text = "Suchen"
        ButtonNeuerArtikel.Text = "Datensatz anlegen"
        ButtonAbgang.Text = "Abgang"
        ButtonZugang.Text = "Zugang"
        ButtonInventur.Text = "Inventur"
        ButtonUmlagerung.Text = "Umlagerung"
        Button_Schnellbuchen.Text = "Schnellbuchen (QL)"
        ButtonExterneDaten.Text = "Externe Daten"
        LabelLicense.Text = "Programmlizenz:"
        BT_Schnellwahl.Text = "Schnellwahl"
        BT_TableResize.Text = "Tabelle automatisch anpassen"
        ButtonItem_Schnellwahl.Text = "Schnellwahl"
        BT_SearchMehr.Text = "Mehr..."
        BT_DelConfig.Text = "Konfiguration löschen"
        BT_DelSerialNo.Text = "Serien Nummer löschen"
        BT_InstModule.Text = "Installierte Module"
        TextBoxX_SearchArtNr.WatermarkText = "Schnellsuche..."
        ButtonItem_Del0Bestand.Text = "Löschen Bestand 0 (NULL)"
        BT_PrintBc.Text = "Barcode Etikett drucken"
        BT_Lagerwert.Text = "Lagerwerte"
        GroupPanel_SuchenFinden.Text = "Suchen & Finden"
        ButtonItem28.Text = "Verschlüsselung aktivieren"
        ButtonItem29.Text = "Verschlüsselung ausschalten (?)"
        BT_Partlist.Text = "Stückliste/Set"
        ButtonItem_Warengruppe.Text = DataGridViewX1.Columns.Item("MaterialGroup").HeaderText
        ButtonItem_Lagerort.Text = DataGridViewX1.Columns.Item("StorageLocation").HeaderText
        Me.WindowState = My.Settings.UserWindowState
    End Sub
    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        '<<<<<<<<< every thing has to be here, because the form as to be shown befor MessageBox running the Close" event with end() ... >>>>>>>>>>
        'define picture box logo
        Dim path As String = IO.Path.Combine(Application.StartupPath(), "logo1.jpg")
        ' A missing or unreadable logo only disables the picture box and shows the error; start-up
        ' continues.
        Try
            PictureBox_Logo.SizeMode = PictureBoxSizeMode.Zoom
            PictureBox_Logo.Image = System.Drawing.Bitmap.FromFile(path)
            PictureBox_Logo.Enabled = True
        Catch ex As Exception
            PictureBox_Logo.Image = Nothing
            PictureBox_Logo.Enabled = False
            MessageBox.Show(ex.Message, "#1608221902 ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


        '-- check auto login via file no_user.usr is created   
        If File.Exists(Class1.File_NoUserMarker) Then
            ' When the marker file exists, the login dialog is skipped and the Windows account
            ' name is used.
            TextBoxUser.Text = Environment.UserName
        Else
            ' Cancelling the login sets _ErrorHandlerFileOpen before closing, so FormClosing shows
            ' "User Aborting!" and does not save settings or data.
            Dim myObject As New Form_User
            If (myObject.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                _ErrorHandlerFileOpen = True
                Me.Close()
                Exit Sub
            Else
                myObject.Dispose()
            End If
        End If

        ' A missing license file only triggers this notice; the demo label itself is set in the
        ' branch below.
        If File.Exists(gb_FileNameLicense) = False Then
            MessageBox.Show("Lizenz Infos REGLICENSE.DAT nicht gefunden: Das Programm startet im Demo Modus!" & vbNewLine & vbNewLine & "Viel Spaß beim Ausprobieren.", "Willkommen - Welcome - Bienvenue DEMO Mode!!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        '#####################################################################################################################
        If LabelDemo.Visible = False And File.Exists(gb_FileNameLicense) Then

            ' The decoder reads the license file and leaves its results in the shared
            ' Class_Encoder fields Encoding_Text and Encoding_Bit1 to Encoding_Bit3, which are
            ' read right after.
            Dim RegCodeObj As New Class_Encoder
            RegCodeObj.AeLicenseEncoder(gb_FileNameLicense)


            ' An empty decoded text counts as no valid license, so the program stays in demo mode
            ' and no module flags are changed.
            If (String.IsNullOrEmpty(Class_Encoder.Encoding_Text) = True) Then
                LabelDemo.Visible = True
            Else

                TBLicense.Text = Class_Encoder.Encoding_Text
                ' Each call passes a single-bit mask (1, 2, 4 … 128), so the eight bits of the
                ' first byte each map to one button or module.
                Dim myByte As Byte = Class_Encoder.Encoding_Bit1
                ButtonAbgang.Enabled = CheckModulBit(myByte, 1)
                ButtonZugang.Enabled = CheckModulBit(myByte, 2)
                ButtonInventur.Enabled = CheckModulBit(myByte, 4)
                ButtonUmlagerung.Enabled = CheckModulBit(myByte, 8)
                ButtonExterneDaten.Enabled = CheckModulBit(myByte, 16)
                BT_BstCheck.Enabled = CheckModulBit(myByte, 32)
                BT_WebViewer.Enabled = CheckModulBit(myByte, 64)
                BT_Partlist.Enabled = CheckModulBit(myByte, 128)

                Dim myByte2 As Byte = Class_Encoder.Encoding_Bit2
                FlagQuickSelect = CheckModulBit(myByte2, 1)
                BT_XLSImport.Enabled = CheckModulBit(myByte2, 2)
                ModulUserVerwaltungAllowed = CheckModulBit(myByte2, 4)
                ModulAutoSaveAllowed = CheckModulBit(myByte2, 8)
                Button_Schnellbuchen.Enabled = CheckModulBit(myByte2, 16)

                SecurityMode1 = CheckModulBit(myByte2, 32)
                BT_PrintBc.Enabled = CheckModulBit(myByte2, 64)
                Label_SpecialVersion.Visible = CheckModulBit(myByte2, 128)

                Dim myByte3 As Byte = Class_Encoder.Encoding_Bit3
                Label_SqlSupport.Visible = CheckModulBit(myByte3, 1)


            End If

        Else
            ' Reached when the demo label is already visible or no license file exists; in either
            ' case the license is not read.
            LabelDemo.Visible = True
        End If


        '#####################################################################################################################
        ' DATENDATEIPFAD & Arbeitsverzeichnis
        DataPfad = Application.StartupPath
        ' Both the data path and the software path start as the executable's folder.
        SoftwarePfad = Application.StartupPath

        'WÄHRUNGSSYMBOL
        LabelItem_Symbol.Text += " " & CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol

        'OPTIONEN -> DISPLAY
        ButtonItem10.Checked = My.Settings.ShowPanelInfoText
        ' Each display option is applied twice: once to its menu check mark and once to the panel
        ' it controls. FormClosing writes the check marks back to the settings.
        GroupPanel_ArtItem.Visible = My.Settings.ShowPanelInfoText
        ButtonItem_Schnellwahl.Checked = My.Settings.ShowSchnellwahl
        BT_Schnellwahl.Visible = My.Settings.ShowSchnellwahl
        ButtonItem14.Checked = My.Settings.ShowStatusZeile
        Bar_StatusLine.Visible = My.Settings.ShowStatusZeile
        ButtonItem13.Checked = My.Settings.ShowDetails
        ButtonX_Details.Visible = My.Settings.ShowDetails

        DataGridViewX1.ReadOnly = True

        DataGridViewX1.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 7.8)
        DataGridViewX1.DefaultCellStyle.Font = My.Settings.TableFont
        DataGridViewX1.Columns("ArtNr").DefaultCellStyle.BackColor = My.Settings.FarbeColArtNr
        DataGridViewX1.DefaultCellStyle.ForeColor = My.Settings.FarbeText1
        DataGridViewX1.DefaultCellStyle.BackColor = My.Settings.FarbeBack1

        ' Quantity columns use _Decimal_Qty and price and sum columns use Decimal_Currency, all
        ' right-aligned, so changing those shared strings changes how every number is shown.
        DataGridViewX1.Columns("StockQty").DefaultCellStyle.Format = _Decimal_Qty
        DataGridViewX1.Columns("StockQty").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewX1.Columns("MinStockQty").DefaultCellStyle.Format = _Decimal_Qty
        DataGridViewX1.Columns("MinStockQty").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewX1.Columns("PR1").DefaultCellStyle.Format = Decimal_Currency
        DataGridViewX1.Columns("PR1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewX1.Columns("PR2").DefaultCellStyle.Format = Decimal_Currency
        DataGridViewX1.Columns("PR2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewX1.Columns("SumPR1").DefaultCellStyle.Format = Decimal_Currency
        DataGridViewX1.Columns("SumPR1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewX1.Columns("SumPR2").DefaultCellStyle.Format = Decimal_Currency
        DataGridViewX1.Columns("SumPR2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' The sort stored in the settings is applied before the grid is bound; FormClosing stores
        ' the sorted column's name back into SortCol.
        With BindingSource1
            .DataSource = DS1.Tables("artikelsatz")
            .RaiseListChangedEvents = True
            .Sort = My.Settings.SortCol                        'save and read last sort column
        End With
        ' Bound only now that BindingSource1 has its table: Mono's grid maps its columns to the
        ' table's fields when it is bound, and its cells would otherwise stay empty.
        DataGridViewX1.DataSource = BindingSource1

        ' The log view is always sorted by Datum, independent of any saved setting.
        With BindingSourceLog
            .DataSource = DS1.Tables("logfile")
            .RaiseListChangedEvents = True
            .Sort = "Datum"
        End With

        ColorBestand = Color.Moccasin

        CLR_all_fields()

        Dim userCommand As String
        userCommand = ""
        Try
            ' When no file is passed on the command line, this index throws, and the Catch below
            ' then shows the open dialog instead. Any exception from opening the file or loading
            ' its configuration leads to the same dialog, and so does an existing file that does not open
            ' (a refused login), so its empty table is never saved over it; a new name opens empty.
            userCommand = Environment.GetCommandLineArgs()(1)


            ' User clicked context menu command "open with xxx"
            ' get the name of the file to open
            Dim OpenObj As New Class_Open
            ' A file from the command line that fails to open but exists on disk is turned into an
            ' exception here, which leads into the Catch below.
            If Not OpenObj.OpenDateiAction(userCommand) AndAlso IO.File.Exists(LabelItem_DataFile.Text) Then Throw New IO.IOException(userCommand)
            OpenMode = OpenModeXmlFile
            ' The configuration file name is the data file name with ".ini" appended, e.g.
            ' "lager.xml" gives "lager.xml.ini".
            gb_FileNameINI = LabelItem_DataFile.Text & ".ini"
            Dim IniObj As New Class_WorkWithConfigFiles
            IniObj.KonfigurationLaden(gb_FileNameINI)

        Catch ex As Exception
            ' Form_Open is the fallback for every failure above; cancelling it aborts start-up in
            ' the same way as a cancelled login.
            Dim myObjectC As New Form_Open
            myObjectC.ShowDialog()
            If (myObjectC.DialogResult = Windows.Forms.DialogResult.Cancel) Then
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                _ErrorHandlerFileOpen = True
                Me.Close()
                Exit Sub
            End If
        End Try

        ' Both paths must leave a file name in the label; without one the program exits without
        ' saving.
        If String.IsNullOrEmpty(LabelItem_DataFile.Text) Then
            MessageBox.Show("Daten nicht definiert oder nicht bearbeitbar. Exit!", "Ciao", MessageBoxButtons.OK, MessageBoxIcon.Error)
            _ErrorHandlerFileOpen = True
            Me.Close()
            Exit Sub
        End If


        ' Runs only after the data has loaded, so the grid rows exist to be coloured.
        Data_Complete_FirstStart()


        ' The minimum-stock prompt appears only when the licensed check button is enabled and
        ' automatic checking is switched on.
        If (BT_BstCheck.Enabled = True) And (StartAutomaticMbm = True) Then
            If MessageBox.Show("BestandsCheck durchführen?", "Mindestbestand Automatik", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                DoFilterMindestBestand()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Colours each Marker1 cell from the ARGB integer stored in the same row's Color1 column, e.g.
    ''' -65536 (0xFFFF0000) gives opaque red. Nothing is coloured unless both columns are visible,
    ''' and the whole pass is skipped when TuneUp is set.
    ''' </summary>
    Private Sub Data_Complete_FirstStart()
        If TuneUp = False Then
            Me.Cursor = Cursors.WaitCursor

            Dim oldTableVisibleStateMarker As Boolean
            oldTableVisibleStateMarker = DataGridViewX1.Columns("Color1").Visible
            For Each dgvr As DataGridViewRow In DataGridViewX1.Rows
                Dim argb As Integer
                If (oldTableVisibleStateMarker = True) And (DataGridViewX1.Columns("Marker1").Visible = True) Then
                    Try
                        argb = dgvr.Cells("Color1").Value
                        dgvr.Cells("Marker1").Style.BackColor = Color.FromArgb(argb)
                    Catch ex As Exception
                        ' A null or non-numeric Color1 value lands here and clears the cell
                        ' colour, so one bad row does not stop the loop.
                        dgvr.Cells("Marker1").Style.BackColor = Nothing
                    End Try
                End If

            Next dgvr
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' On a normal close, this handler saves the window options and the data file. When start-up
    ''' was aborted it only shows a message.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If _ErrorHandlerFileOpen = False Then

            My.Settings.ShowPanelInfoText = ButtonItem10.Checked
            My.Settings.ShowSchnellwahl = ButtonItem_Schnellwahl.Checked
            My.Settings.ShowStatusZeile = ButtonItem14.Checked
            My.Settings.ShowDetails = ButtonItem13.Checked

            My.Settings.UserWindowState = Me.WindowState

            ' Updated only when the grid is sorted; otherwise the previously saved sort column is
            ' kept.
            If DataGridViewX1.SortedColumn IsNot Nothing Then My.Settings.SortCol = DataGridViewX1.SortedColumn.Name
            My.Settings.Save()

            If (String.IsNullOrEmpty(LabelItem_DataFile.Text)) Then
                SaveFileDialog1.ShowDialog()
                ' An empty name after the dialog cancels the close, so the window stays open and
                ' no data is lost.
                If (String.IsNullOrEmpty(SaveFileDialog1.FileName)) Then
                    e.Cancel = True
                    Exit Sub
                Else
                    LabelItem_DataFile.Text = SaveFileDialog1.FileName
                End If
            End If

            ' A stop entry is written only when start/stop logging is on and the file is open with
            ' exclusive write access.
            If (FlagLogSoftwareStartStop = True) And (LabelRWExclusive.Visible = True) Then
                ' log software stop

                Dim myHistorieSW = New Class_History(TextBoxUser.Text, DateTime.Now)
                myHistorieSW.UpdateHistorie("stop_sw", -1, "", "", "", "", LBVersion.Text, "")
            End If

            Me.Cursor = Cursors.WaitCursor
            Dim Saveobj As New Class_Open

            ' Saving always happens last, after settings and the optional log entry, using the
            ' file name in the label.
            Saveobj.DoSpeichernFunction(True, LabelItem_DataFile.Text)
            Me.Cursor = Cursors.Default
        Else
            MessageBox.Show("User Aborting!")

        End If

    End Sub

    ''' <summary>
    ''' Fills dgv1 as a print copy of the main grid. It fixes the widths of the numeric columns and
    ''' then removes every column not named in _PrintingColumns.
    ''' </summary>
    Private Sub PreparePrintArtikel()
        dgv1.AllowUserToAddRows = True
        CloneDGV(DataGridViewX1, dgv1)
        ' Drops the empty new row that CloneDGV leaves at the end, so it is not printed.
        dgv1.AllowUserToAddRows = False
        dgv1.Columns("Idx").Width = 30
        dgv1.Columns("ArtNr").Width = 80

        dgv1.Columns("StockQty").Width = 50
        dgv1.Columns("PR1").Width = 50
        dgv1.Columns("PR2").Width = 50
        dgv1.Columns("MinStockQty").Width = 50
        dgv1.Columns("SumPR1").Width = 50
        dgv1.Columns("SumPR2").Width = 50

        For Each column As DataGridViewColumn In DataGridViewX1.Columns
            ' Removing a column that the copy does not have throws, and the empty Catch skips that
            ' column.
            Try
                If _PrintingColumns.Contains(column.Name) = False Then
                    dgv1.Columns.Remove(column.Name)
                End If

            Catch ex As Exception

            End Try
        Next column
        ' Commits any pending edit in the copy before it is printed.
        dgv1.EndEdit()
    End Sub

    ''' <summary>
    ''' Keeps a print column with the main grid's header text when the flag is set, and otherwise
    ''' removes it from dgv1. The overload below also applies a cell style.
    ''' </summary>
    Private Sub CheckSetPrintingField(ByVal myFlag As Boolean, ByVal myField As String)
        If myFlag = True Then
            dgv1.Columns(myField).HeaderText = DataGridViewX1.Columns(myField).HeaderText
        Else
            dgv1.Columns.Remove(myField)
        End If
    End Sub

    Private Sub CheckSetPrintingField(ByVal myFlag As Boolean, ByVal myField As String, ByVal myCS As DataGridViewCellStyle)
        If myFlag = True Then
            dgv1.Columns(myField).HeaderText = DataGridViewX1.Columns(myField).HeaderText
            dgv1.Columns(myField).DefaultCellStyle = myCS
        Else
            dgv1.Columns.Remove(myField)
        End If
    End Sub


    ''' <summary>
    ''' Sums SumPR1 over the rows visible through BindingSource1, so an active filter limits the
    ''' total. Zero, negative and null values are skipped, e.g. 10, -5, null and 2.5 give 12.5.
    ''' </summary>
    Private Function Druck_CalculateLagerwert() As Decimal
        Dim result As Decimal
        Me.Cursor = Cursors.WaitCursor
        result = 0
        Dim myValueD As Decimal
        For Each rv As DataRowView In Me.BindingSource1
            Try
                If rv("SumPR1") > 0D Then
                    myValueD = rv("SumPR1")
                    result += myValueD
                End If
            Catch ex As Exception

            End Try
        Next

        Me.Cursor = Cursors.Default
        Return result
    End Function

    ''' <summary>
    ''' Filters the grid to the current article and every location variant of it: a base "A100"
    ''' matches "A100" and any "A100@…" entry.
    ''' </summary>
    Private Sub Do_Lagerplatzanzeigen()

        'alle artikel mit o. ohne lagerort zeigen 

        Dim tempArtNr As String = ""
        tempArtNr = ""
        tempArtNr = CType(BindingSource1.Current, DataRowView)("ArtNr").ToString()

        '#####################################################################################################################
        tempArtNr = StripArtNummer(tempArtNr)
        '#####################################################################################################################
        SetFilter("ArtNr like '" & tempArtNr.Replace("'", "''") & "' OR ArtNr Like '" & tempArtNr.Replace("'", "''") & gbLagerplatzDelimiter & "%'")

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myForm As New Form_Transfer
        myForm.ShowDialog()
    End Sub

    Private Sub ButtonMindestBestand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DoFilterMindestBestand()
    End Sub

    ''' <summary>
    ''' Shows only rows whose stock is strictly below the minimum: 4 against 5 is shown, 5 against 5
    ''' is not.
    ''' </summary>
    Public Sub DoFilterMindestBestand()
        SetFilter("(StockQty < MinStockQty)")
    End Sub

    ''' <summary>
    ''' Takes the text after the first '#' of the log entry's Artikel value as the article number,
    ''' e.g. "Abgang#A100" gives "A100". Without a '#' the whole value is used, and a trailing '#'
    ''' leaves nothing, so no search runs.
    ''' </summary>
    Public Sub DataGridViewLog_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim TempArtikel As String = CType(BindingSourceLog.Current, DataRowView)("Artikel")
        Dim myi As Integer
        myi = TempArtikel.IndexOf("#"c)
        If myi >= 0 Then
            TempArtikel = TempArtikel.Substring(myi + 1)
        End If
        If String.IsNullOrEmpty(TempArtikel) = False Then
            SuchenArtikelNummer(TempArtikel)
        End If
    End Sub


    ''' <summary>
    ''' Resets the print state before the first page: text formats with ellipsis trimming, and
    ''' helper controls.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        oStringFormat = New StringFormat()
        oStringFormat.Alignment = StringAlignment.Near
        oStringFormat.LineAlignment = StringAlignment.Center
        oStringFormat.Trimming = StringTrimming.EllipsisCharacter


        oStringFormatComboBox = New StringFormat()
        oStringFormatComboBox.LineAlignment = StringAlignment.Center
        oStringFormatComboBox.FormatFlags = StringFormatFlags.NoWrap
        oStringFormatComboBox.Trimming = StringTrimming.EllipsisCharacter


        oButton = New Button()
        oCheckbox = New CheckBox()
        oComboBox = New ComboBox()

        ' The total width is the sum of all column widths in DruckQuelleDGV. It is recomputed for
        ' each print job because the columns can change between jobs.
        nTotalWidth = 0

        For Each oColumn As DataGridViewColumn In DruckQuelleDGV.Columns
            nTotalWidth += CShort(oColumn.Width)
        Next

        ' Page numbering and row position restart for each print job, so printing again starts at
        ' page 1 and the first row.
        nPageNo = 1
        NewPage = True
        nRowPos = 0

    End Sub

End Class
End Namespace
