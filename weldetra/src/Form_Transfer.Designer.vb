Namespace weldetra
Partial Class Form_Transfer
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Transfer))
        Me.DataGridViewX1 = New System.Windows.Forms.DataGridView
        Me.Buchungstyp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.User = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Datum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Zeit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Artikel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ArtText = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StorageLocation = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Menge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Addon = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVDataQuellen = New System.Windows.Forms.DataGridView
        Me.ColAktiv = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColArt = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColDatei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColIP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPW = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSourceDataQuellen = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.RadioButton_ES = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.RadioButton_US = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.RadioButton_DE = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ComboBox_Umlagerung = New System.Windows.Forms.ComboBox
        Me.ComboBox_Inventur = New System.Windows.Forms.ComboBox
        Me.ComboBox_Zugang = New System.Windows.Forms.ComboBox
        Me.ComboBox_Abgang = New System.Windows.Forms.ComboBox
        Me.BindingNavigatorEx_ExternData = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
        Me.BindingSourceExternData = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New DevComponents.DotNetBar.LabelItem
        Me.BindingNavigatorMoveFirstItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorMovePreviousItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorPositionItem = New DevComponents.DotNetBar.TextBoxItem
        Me.BindingNavigatorMoveNextItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorMoveLastItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorAddNewItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorDeleteItem = New DevComponents.DotNetBar.ButtonItem
        Me.GroupBoxFtpParameter = New System.Windows.Forms.GroupBox
        Me.CheckBoxPingCheck = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.NumericUpDown_FtpTimeout = New System.Windows.Forms.NumericUpDown
        Me.Bar3 = New DevComponents.DotNetBar.Bar
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem
        Me.SuperTabControl2 = New DevComponents.DotNetBar.SuperTabControl
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel_Aktion = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.CB_DataSingleStep = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.BT_Buchen = New DevComponents.DotNetBar.ButtonX
        Me.BT_Transfer = New DevComponents.DotNetBar.ButtonX
        Me.LabelBuchungsDatei = New DevComponents.DotNetBar.LabelX
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.BT_DataEdit = New DevComponents.DotNetBar.ButtonItem
        Me.BT_DataPrint = New DevComponents.DotNetBar.ButtonItem
        Me.BT_DataXlsExport = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_DataAdd = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem
        Me.CheckBox_ShowLagerplatzverwaltung = New DevComponents.DotNetBar.CheckBoxItem
        Me.SuperTabItem_Buchung = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx
        Me.BindingNavigatorEx_ExternSource = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
        Me.TextBoxItem1 = New DevComponents.DotNetBar.TextBoxItem
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_PingTest = New DevComponents.DotNetBar.ButtonItem
        Me.Bar2 = New DevComponents.DotNetBar.Bar
        Me.ButtonItem_EditQuellen = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_FtpParameter = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Konfigurator = New DevComponents.DotNetBar.ButtonItem
        Me.LabelQuellenDatei = New DevComponents.DotNetBar.LabelX
        Me.SuperTabItem_Datenquellen = New DevComponents.DotNetBar.SuperTabItem
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVDataQuellen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceDataQuellen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        CType(Me.BindingNavigatorEx_ExternData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceExternData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFtpParameter.SuspendLayout()
        CType(Me.NumericUpDown_FtpTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuperTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl2.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel_Aktion.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        CType(Me.BindingNavigatorEx_ExternSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridViewX1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewX1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridViewX1.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Buchungstyp, Me.User, Me.Datum, Me.Zeit, Me.Artikel, Me.ArtText, Me.StorageLocation, Me.Menge, Me.Addon})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewX1.Location = New System.Drawing.Point(7, 71)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewX1.RowHeadersVisible = False
        Me.DataGridViewX1.RowTemplate.Height = 24
        Me.DataGridViewX1.Size = New System.Drawing.Size(884, 399)
        Me.DataGridViewX1.TabIndex = 9
        '
        'Buchungstyp
        '
        Me.Buchungstyp.DataPropertyName = "Typ"
        Me.Buchungstyp.HeaderText = "t_BuchungsTyp"
        Me.Buchungstyp.Name = "Buchungstyp"
        Me.Buchungstyp.ReadOnly = True
        Me.Buchungstyp.Width = 107
        '
        'User
        '
        Me.User.DataPropertyName = "User"
        Me.User.HeaderText = "User"
        Me.User.Name = "User"
        Me.User.ReadOnly = True
        Me.User.Width = 54
        '
        'Datum
        '
        Me.Datum.DataPropertyName = "Datum"
        Me.Datum.HeaderText = "t_Datum"
        Me.Datum.Name = "Datum"
        Me.Datum.ReadOnly = True
        Me.Datum.Width = 72
        '
        'Zeit
        '
        Me.Zeit.DataPropertyName = "Zeit"
        Me.Zeit.HeaderText = "t_Zeit"
        Me.Zeit.Name = "Zeit"
        Me.Zeit.ReadOnly = True
        Me.Zeit.Width = 59
        '
        'Artikel
        '
        Me.Artikel.DataPropertyName = "ArtNr"
        Me.Artikel.HeaderText = "xArtikel"
        Me.Artikel.MinimumWidth = 75
        Me.Artikel.Name = "Artikel"
        Me.Artikel.ReadOnly = True
        Me.Artikel.Width = 75
        '
        'ArtText
        '
        Me.ArtText.DataPropertyName = "ArtText"
        Me.ArtText.HeaderText = "ArtText"
        Me.ArtText.Name = "ArtText"
        Me.ArtText.ReadOnly = True
        Me.ArtText.Width = 66
        '
        'StorageLocation
        '
        Me.StorageLocation.DataPropertyName = "StorageLocation"
        Me.StorageLocation.HeaderText = "xLagerort"
        Me.StorageLocation.Name = "StorageLocation"
        Me.StorageLocation.ReadOnly = True
        Me.StorageLocation.Width = 76
        '
        'Menge
        '
        Me.Menge.DataPropertyName = "Menge"
        Me.Menge.HeaderText = "t_Menge"
        Me.Menge.Name = "Menge"
        Me.Menge.ReadOnly = True
        Me.Menge.Width = 74
        '
        'Addon
        '
        Me.Addon.DataPropertyName = "Vorgang"
        Me.Addon.HeaderText = "t_Lagerort_Vorgang_Kunde"
        Me.Addon.Name = "Addon"
        Me.Addon.ReadOnly = True
        Me.Addon.Width = 163
        '
        'DGVDataQuellen
        '
        Me.DGVDataQuellen.AllowUserToAddRows = False
        Me.DGVDataQuellen.AllowUserToDeleteRows = False
        Me.DGVDataQuellen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGVDataQuellen.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVDataQuellen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVDataQuellen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVDataQuellen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColAktiv, Me.ColName, Me.ColArt, Me.ColDatei, Me.ColIP, Me.ColUser, Me.ColPW})
        Me.DGVDataQuellen.DataSource = Me.BindingSourceDataQuellen
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVDataQuellen.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGVDataQuellen.Location = New System.Drawing.Point(3, 32)
        Me.DGVDataQuellen.Name = "DGVDataQuellen"
        Me.DGVDataQuellen.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVDataQuellen.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVDataQuellen.RowHeadersVisible = False
        Me.DGVDataQuellen.RowTemplate.Height = 24
        Me.DGVDataQuellen.Size = New System.Drawing.Size(889, 459)
        Me.DGVDataQuellen.TabIndex = 13
        '
        'ColAktiv
        '
        Me.ColAktiv.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColAktiv.DataPropertyName = "Aktiv"
        Me.ColAktiv.HeaderText = "Aktiv"
        Me.ColAktiv.IndeterminateValue = ""
        Me.ColAktiv.Name = "ColAktiv"
        Me.ColAktiv.ReadOnly = True
        Me.ColAktiv.Width = 37
        '
        'ColName
        '
        Me.ColName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColName.DataPropertyName = "GerName"
        Me.ColName.HeaderText = "Name"
        Me.ColName.MinimumWidth = 100
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        '
        'ColArt
        '
        Me.ColArt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColArt.DataPropertyName = "Transferart"
        Me.ColArt.HeaderText = "Transfer"
        Me.ColArt.Items.AddRange(New Object() {"FTP Import XML", "Lokal Import XML", "---------------------", "FTP Import CSV", "Lokal Import CSV", "FTP Import CSV 2007", "---------------------", "FTP Export CSV", "Lokal Export CSV", "FTP Export CSV 2007", "FTP Export CSV Beta", "---------------------", "FTP Total Upload XML", "---------------------", "Unknown"})
        Me.ColArt.Name = "ColArt"
        Me.ColArt.ReadOnly = True
        Me.ColArt.Width = 52
        '
        'ColDatei
        '
        Me.ColDatei.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.ColDatei.DataPropertyName = "Datei"
        Me.ColDatei.HeaderText = "t_FILE"
        Me.ColDatei.MinimumWidth = 200
        Me.ColDatei.Name = "ColDatei"
        Me.ColDatei.ReadOnly = True
        Me.ColDatei.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColDatei.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColDatei.Width = 200
        '
        'ColIP
        '
        Me.ColIP.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.ColIP.DataPropertyName = "IP"
        Me.ColIP.HeaderText = "IP"
        Me.ColIP.MinimumWidth = 100
        Me.ColIP.Name = "ColIP"
        Me.ColIP.ReadOnly = True
        Me.ColIP.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColIP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColUser
        '
        Me.ColUser.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.ColUser.DataPropertyName = "User"
        Me.ColUser.HeaderText = "User"
        Me.ColUser.MinimumWidth = 150
        Me.ColUser.Name = "ColUser"
        Me.ColUser.ReadOnly = True
        Me.ColUser.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColUser.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColUser.Width = 150
        '
        'ColPW
        '
        Me.ColPW.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.ColPW.DataPropertyName = "PW"
        Me.ColPW.HeaderText = "Password"
        Me.ColPW.MinimumWidth = 75
        Me.ColPW.Name = "ColPW"
        Me.ColPW.ReadOnly = True
        Me.ColPW.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColPW.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColPW.Width = 75
        '
        'DS1
        '
        Me.DS1.DataSetName = "NewDataSet"
        Me.DS1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7})
        Me.DataTable1.TableName = "Datenquellen"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Aktiv"
        Me.DataColumn1.DataType = GetType(Boolean)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "GerName"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "TransferArt"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "Datei"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "IP"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "User"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PW"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16})
        Me.DataTable2.TableName = "ExterneBuchung"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "Typ"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "User"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "Datum"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "Zeit"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "ArtNr"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "Menge"
        '
        'DataColumn14
        '
        Me.DataColumn14.Caption = "StorageLocation"
        Me.DataColumn14.ColumnName = "StorageLocation"
        '
        'DataColumn15
        '
        Me.DataColumn15.Caption = "Vorgang"
        Me.DataColumn15.ColumnName = "Vorgang"
        '
        'DataColumn16
        '
        Me.DataColumn16.Caption = "ArtText"
        Me.DataColumn16.ColumnName = "ArtText"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.PanelEx1)
        Me.GroupPanel1.Controls.Add(Me.ComboBox_Umlagerung)
        Me.GroupPanel1.Controls.Add(Me.ComboBox_Inventur)
        Me.GroupPanel1.Controls.Add(Me.ComboBox_Zugang)
        Me.GroupPanel1.Controls.Add(Me.ComboBox_Abgang)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(4, 535)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(704, 55)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 17
        Me.GroupPanel1.Text = "t_BuchungsTyp"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.RadioButton_ES)
        Me.PanelEx1.Controls.Add(Me.RadioButton_US)
        Me.PanelEx1.Controls.Add(Me.RadioButton_DE)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(488, 4)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.ShowFocusRectangle = True
        Me.PanelEx1.Size = New System.Drawing.Size(164, 24)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 86
        '
        'RadioButton_ES
        '
        '
        '
        '
        Me.RadioButton_ES.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RadioButton_ES.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RadioButton_ES.Location = New System.Drawing.Point(117, 2)
        Me.RadioButton_ES.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton_ES.Name = "RadioButton_ES"
        Me.RadioButton_ES.Size = New System.Drawing.Size(43, 19)
        Me.RadioButton_ES.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RadioButton_ES.TabIndex = 6
        Me.RadioButton_ES.Text = "ES"
        '
        'RadioButton_US
        '
        '
        '
        '
        Me.RadioButton_US.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RadioButton_US.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RadioButton_US.Location = New System.Drawing.Point(51, 2)
        Me.RadioButton_US.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton_US.Name = "RadioButton_US"
        Me.RadioButton_US.Size = New System.Drawing.Size(54, 19)
        Me.RadioButton_US.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RadioButton_US.TabIndex = 5
        Me.RadioButton_US.Text = "EN US"
        '
        'RadioButton_DE
        '
        '
        '
        '
        Me.RadioButton_DE.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RadioButton_DE.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RadioButton_DE.Location = New System.Drawing.Point(2, 2)
        Me.RadioButton_DE.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton_DE.Name = "RadioButton_DE"
        Me.RadioButton_DE.Size = New System.Drawing.Size(45, 19)
        Me.RadioButton_DE.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RadioButton_DE.TabIndex = 4
        Me.RadioButton_DE.Text = "DE"
        '
        'ComboBox_Umlagerung
        '
        Me.ComboBox_Umlagerung.FormattingEnabled = True
        Me.ComboBox_Umlagerung.Location = New System.Drawing.Point(345, 6)
        Me.ComboBox_Umlagerung.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Umlagerung.Name = "ComboBox_Umlagerung"
        Me.ComboBox_Umlagerung.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox_Umlagerung.TabIndex = 3
        '
        'ComboBox_Inventur
        '
        Me.ComboBox_Inventur.FormattingEnabled = True
        Me.ComboBox_Inventur.Location = New System.Drawing.Point(236, 6)
        Me.ComboBox_Inventur.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Inventur.Name = "ComboBox_Inventur"
        Me.ComboBox_Inventur.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox_Inventur.TabIndex = 2
        '
        'ComboBox_Zugang
        '
        Me.ComboBox_Zugang.FormattingEnabled = True
        Me.ComboBox_Zugang.Location = New System.Drawing.Point(126, 6)
        Me.ComboBox_Zugang.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Zugang.Name = "ComboBox_Zugang"
        Me.ComboBox_Zugang.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox_Zugang.TabIndex = 1
        '
        'ComboBox_Abgang
        '
        Me.ComboBox_Abgang.FormattingEnabled = True
        Me.ComboBox_Abgang.Location = New System.Drawing.Point(16, 6)
        Me.ComboBox_Abgang.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Abgang.Name = "ComboBox_Abgang"
        Me.ComboBox_Abgang.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox_Abgang.TabIndex = 0
        '
        'BindingNavigatorEx_ExternData
        '
        Me.BindingNavigatorEx_ExternData.AntiAlias = True
        Me.BindingNavigatorEx_ExternData.BindingSource = Me.BindingSourceExternData
        Me.BindingNavigatorEx_ExternData.CountLabel = Me.BindingNavigatorCountItem
        Me.BindingNavigatorEx_ExternData.CountLabelFormat = "of {0}"
        Me.BindingNavigatorEx_ExternData.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigatorEx_ExternData.Enabled = False
        Me.BindingNavigatorEx_ExternData.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorEx_ExternData.IsMaximized = False
        Me.BindingNavigatorEx_ExternData.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BindingNavigatorEx_ExternData.Location = New System.Drawing.Point(0, 475)
        Me.BindingNavigatorEx_ExternData.Margin = New System.Windows.Forms.Padding(2)
        Me.BindingNavigatorEx_ExternData.MoveFirstButton = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigatorEx_ExternData.MoveLastButton = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorEx_ExternData.MoveNextButton = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigatorEx_ExternData.MovePreviousButton = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigatorEx_ExternData.Name = "BindingNavigatorEx_ExternData"
        Me.BindingNavigatorEx_ExternData.PositionTextBox = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorEx_ExternData.Size = New System.Drawing.Size(909, 25)
        Me.BindingNavigatorEx_ExternData.Stretch = True
        Me.BindingNavigatorEx_ExternData.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BindingNavigatorEx_ExternData.TabIndex = 0
        Me.BindingNavigatorEx_ExternData.TabStop = False
        Me.BindingNavigatorEx_ExternData.Text = "BindingNavigatorEx1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.BeginGroup = True
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Text = "-1"
        Me.BindingNavigatorPositionItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BindingNavigatorPositionItem.TextBoxWidth = 54
        Me.BindingNavigatorPositionItem.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.BeginGroup = True
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'GroupBoxFtpParameter
        '
        Me.GroupBoxFtpParameter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFtpParameter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBoxFtpParameter.Controls.Add(Me.CheckBoxPingCheck)
        Me.GroupBoxFtpParameter.Controls.Add(Me.Label1)
        Me.GroupBoxFtpParameter.Controls.Add(Me.NumericUpDown_FtpTimeout)
        Me.GroupBoxFtpParameter.Location = New System.Drawing.Point(217, 496)
        Me.GroupBoxFtpParameter.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxFtpParameter.Name = "GroupBoxFtpParameter"
        Me.GroupBoxFtpParameter.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxFtpParameter.Size = New System.Drawing.Size(248, 60)
        Me.GroupBoxFtpParameter.TabIndex = 15
        Me.GroupBoxFtpParameter.TabStop = False
        Me.GroupBoxFtpParameter.Text = "FTP Parameter"
        Me.GroupBoxFtpParameter.Visible = False
        '
        'CheckBoxPingCheck
        '
        Me.CheckBoxPingCheck.AutoSize = True
        Me.CheckBoxPingCheck.Checked = True
        Me.CheckBoxPingCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPingCheck.Location = New System.Drawing.Point(157, 28)
        Me.CheckBoxPingCheck.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxPingCheck.Name = "CheckBoxPingCheck"
        Me.CheckBoxPingCheck.Size = New System.Drawing.Size(81, 17)
        Me.CheckBoxPingCheck.TabIndex = 2
        Me.CheckBoxPingCheck.Text = "Ping Check"
        Me.CheckBoxPingCheck.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "FTP Timeout"
        '
        'NumericUpDown_FtpTimeout
        '
        Me.NumericUpDown_FtpTimeout.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_FtpTimeout.Location = New System.Drawing.Point(76, 27)
        Me.NumericUpDown_FtpTimeout.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown_FtpTimeout.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_FtpTimeout.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_FtpTimeout.Name = "NumericUpDown_FtpTimeout"
        Me.NumericUpDown_FtpTimeout.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_FtpTimeout.TabIndex = 0
        Me.NumericUpDown_FtpTimeout.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Bar3
        '
        Me.Bar3.AccessibleDescription = "-Exit- (Bar3)"
        Me.Bar3.AccessibleName = "-Exit-"
        Me.Bar3.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar3.AntiAlias = True
        Me.Bar3.BarType = DevComponents.DotNetBar.eBarType.MenuBar
        Me.Bar3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar3.IsMaximized = False
        Me.Bar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem13, Me.ButtonItem16})
        Me.Bar3.ItemSpacing = 20
        Me.Bar3.Location = New System.Drawing.Point(0, 0)
        Me.Bar3.Margin = New System.Windows.Forms.Padding(2)
        Me.Bar3.Name = "Bar3"
        Me.Bar3.Size = New System.Drawing.Size(1026, 25)
        Me.Bar3.Stretch = True
        Me.Bar3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar3.TabIndex = 20
        Me.Bar3.TabStop = False
        Me.Bar3.Text = "-Exit-"
        Me.Bar3.WrapItemsDock = True
        '
        'ButtonItem13
        '
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "-Exit-"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.Image = CType(resources.GetObject("ButtonItem16.Image"), System.Drawing.Image)
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Text = "ButtonItem16"
        '
        'SuperTabControl2
        '
        Me.SuperTabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SuperTabControl2.BackColor = System.Drawing.Color.White
        '
        '
        '
        '
        '
        '
        Me.SuperTabControl2.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl2.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl2.ControlBox.Name = ""
        Me.SuperTabControl2.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl2.ControlBox.MenuBox, Me.SuperTabControl2.ControlBox.CloseBox})
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl2.ForeColor = System.Drawing.Color.Black
        Me.SuperTabControl2.Location = New System.Drawing.Point(11, 29)
        Me.SuperTabControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControl2.Name = "SuperTabControl2"
        Me.SuperTabControl2.ReorderTabsEnabled = True
        Me.SuperTabControl2.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl2.SelectedTabIndex = 0
        Me.SuperTabControl2.Size = New System.Drawing.Size(999, 653)
        Me.SuperTabControl2.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl2.TabHorizontalSpacing = 20
        Me.SuperTabControl2.TabIndex = 22
        Me.SuperTabControl2.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem_Buchung, Me.SuperTabItem_Datenquellen})
        Me.SuperTabControl2.TabVerticalSpacing = 10
        Me.SuperTabControl2.Text = "SuperTabControl2"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.PanelEx2)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelBuchungsDatei)
        Me.SuperTabControlPanel3.Controls.Add(Me.Bar1)
        Me.SuperTabControlPanel3.Controls.Add(Me.GroupPanel1)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 40)
        Me.SuperTabControlPanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(999, 613)
        Me.SuperTabControlPanel3.TabIndex = 1
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem_Buchung
        '
        'PanelEx2
        '
        Me.PanelEx2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.PanelEx2.Controls.Add(Me.GroupPanel2)
        Me.PanelEx2.Controls.Add(Me.BindingNavigatorEx_ExternData)
        Me.PanelEx2.Controls.Add(Me.GroupPanel_Aktion)
        Me.PanelEx2.Controls.Add(Me.DataGridViewX1)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(4, 34)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(909, 500)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 338
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.ButtonX1)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(666, 3)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(225, 62)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 10
        Me.GroupPanel2.Text = "Single Transfer via USB"
        Me.GroupPanel2.Visible = False
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(49, 3)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(133, 31)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "Open File..."
        '
        'GroupPanel_Aktion
        '
        Me.GroupPanel_Aktion.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_Aktion.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_Aktion.Controls.Add(Me.CB_DataSingleStep)
        Me.GroupPanel_Aktion.Controls.Add(Me.BT_Buchen)
        Me.GroupPanel_Aktion.Controls.Add(Me.BT_Transfer)
        Me.GroupPanel_Aktion.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_Aktion.Location = New System.Drawing.Point(7, 3)
        Me.GroupPanel_Aktion.Name = "GroupPanel_Aktion"
        Me.GroupPanel_Aktion.Size = New System.Drawing.Size(370, 62)
        '
        '
        '
        Me.GroupPanel_Aktion.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_Aktion.Style.BackColorGradientAngle = 90
        Me.GroupPanel_Aktion.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_Aktion.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Aktion.Style.BorderBottomWidth = 1
        Me.GroupPanel_Aktion.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_Aktion.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Aktion.Style.BorderLeftWidth = 1
        Me.GroupPanel_Aktion.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Aktion.Style.BorderRightWidth = 1
        Me.GroupPanel_Aktion.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Aktion.Style.BorderTopWidth = 1
        Me.GroupPanel_Aktion.Style.CornerDiameter = 4
        Me.GroupPanel_Aktion.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_Aktion.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_Aktion.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_Aktion.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_Aktion.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_Aktion.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_Aktion.TabIndex = 0
        Me.GroupPanel_Aktion.Text = "Aktion"
        '
        'CB_DataSingleStep
        '
        Me.CB_DataSingleStep.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_DataSingleStep.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_DataSingleStep.Location = New System.Drawing.Point(281, 11)
        Me.CB_DataSingleStep.Name = "CB_DataSingleStep"
        Me.CB_DataSingleStep.Size = New System.Drawing.Size(80, 23)
        Me.CB_DataSingleStep.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.CB_DataSingleStep.TabIndex = 15
        Me.CB_DataSingleStep.TabStop = False
        Me.CB_DataSingleStep.Text = "Single Step"
        '
        'BT_Buchen
        '
        Me.BT_Buchen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Buchen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Buchen.Location = New System.Drawing.Point(142, 3)
        Me.BT_Buchen.Name = "BT_Buchen"
        Me.BT_Buchen.Size = New System.Drawing.Size(133, 31)
        Me.BT_Buchen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Buchen.TabIndex = 1
        Me.BT_Buchen.Text = "t_Buchen_Header"
        '
        'BT_Transfer
        '
        Me.BT_Transfer.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Transfer.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Transfer.Image = CType(resources.GetObject("BT_Transfer.Image"), System.Drawing.Image)
        Me.BT_Transfer.Location = New System.Drawing.Point(3, 3)
        Me.BT_Transfer.Name = "BT_Transfer"
        Me.BT_Transfer.Size = New System.Drawing.Size(133, 31)
        Me.BT_Transfer.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Transfer.TabIndex = 0
        Me.BT_Transfer.Text = "Transfer"
        '
        'LabelBuchungsDatei
        '
        Me.LabelBuchungsDatei.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelBuchungsDatei.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelBuchungsDatei.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelBuchungsDatei.Location = New System.Drawing.Point(0, 594)
        Me.LabelBuchungsDatei.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelBuchungsDatei.Name = "LabelBuchungsDatei"
        Me.LabelBuchungsDatei.Size = New System.Drawing.Size(999, 19)
        Me.LabelBuchungsDatei.TabIndex = 19
        Me.LabelBuchungsDatei.Text = "LabelBuchungsDatei"
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.IsMaximized = False
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_DataEdit, Me.BT_DataPrint, Me.BT_DataXlsExport, Me.ButtonItem10, Me.CheckBox_ShowLagerplatzverwaltung})
        Me.Bar1.ItemSpacing = 10
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(999, 25)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Bar1.TabIndex = 25
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'BT_DataEdit
        '
        Me.BT_DataEdit.AutoCheckOnClick = True
        Me.BT_DataEdit.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BT_DataEdit.Image = CType(resources.GetObject("BT_DataEdit.Image"), System.Drawing.Image)
        Me.BT_DataEdit.Name = "BT_DataEdit"
        Me.BT_DataEdit.Text = "t_Korrektur"
        '
        'BT_DataPrint
        '
        Me.BT_DataPrint.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BT_DataPrint.Image = CType(resources.GetObject("BT_DataPrint.Image"), System.Drawing.Image)
        Me.BT_DataPrint.Name = "BT_DataPrint"
        Me.BT_DataPrint.Text = "t_DRUCKEN"
        '
        'BT_DataXlsExport
        '
        Me.BT_DataXlsExport.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BT_DataXlsExport.Image = CType(resources.GetObject("BT_DataXlsExport.Image"), System.Drawing.Image)
        Me.BT_DataXlsExport.Name = "BT_DataXlsExport"
        Me.BT_DataXlsExport.Text = "CSV XLS Export"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.AutoExpandOnClick = True
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.ShowSubItems = False
        Me.ButtonItem10.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_DataAdd, Me.ButtonItem2})
        Me.ButtonItem10.Text = "Extra..."
        '
        'BT_DataAdd
        '
        Me.BT_DataAdd.Name = "BT_DataAdd"
        Me.BT_DataAdd.Text = "t_ARTIKEL_AUFNEHMEN"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem9})
        Me.ButtonItem2.Text = "Daten: Zeitformat korregieren"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "DE Zeit. Doppelpunkt einfügen. SS:MM:SS"
        '
        'CheckBox_ShowLagerplatzverwaltung
        '
        Me.CheckBox_ShowLagerplatzverwaltung.Enabled = False
        Me.CheckBox_ShowLagerplatzverwaltung.Name = "CheckBox_ShowLagerplatzverwaltung"
        Me.CheckBox_ShowLagerplatzverwaltung.Text = "t_LagerplatzVerwaltung"
        '
        'SuperTabItem_Buchung
        '
        Me.SuperTabItem_Buchung.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem_Buchung.GlobalItem = False
        Me.SuperTabItem_Buchung.Name = "SuperTabItem_Buchung"
        Me.SuperTabItem_Buchung.Text = "t_DATEN_ZUM_BUCHEN"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.PanelEx3)
        Me.SuperTabControlPanel4.Controls.Add(Me.Bar2)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelQuellenDatei)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 40)
        Me.SuperTabControlPanel4.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(999, 613)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem_Datenquellen
        '
        'PanelEx3
        '
        Me.PanelEx3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.PanelEx3.Controls.Add(Me.BindingNavigatorEx_ExternSource)
        Me.PanelEx3.Controls.Add(Me.GroupBoxFtpParameter)
        Me.PanelEx3.Controls.Add(Me.DGVDataQuellen)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(4, 31)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(909, 558)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 26
        '
        'BindingNavigatorEx_ExternSource
        '
        Me.BindingNavigatorEx_ExternSource.AntiAlias = True
        Me.BindingNavigatorEx_ExternSource.BindingSource = Me.BindingSourceDataQuellen
        Me.BindingNavigatorEx_ExternSource.CountLabel = Me.LabelItem1
        Me.BindingNavigatorEx_ExternSource.CountLabelFormat = "of {0}"
        Me.BindingNavigatorEx_ExternSource.Enabled = False
        Me.BindingNavigatorEx_ExternSource.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorEx_ExternSource.IsMaximized = False
        Me.BindingNavigatorEx_ExternSource.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5, Me.ButtonItem6, Me.TextBoxItem1, Me.LabelItem1, Me.ButtonItem7, Me.ButtonItem8, Me.ButtonItem3, Me.ButtonItem4, Me.BT_PingTest})
        Me.BindingNavigatorEx_ExternSource.Location = New System.Drawing.Point(3, 2)
        Me.BindingNavigatorEx_ExternSource.Margin = New System.Windows.Forms.Padding(2)
        Me.BindingNavigatorEx_ExternSource.MoveFirstButton = Me.ButtonItem5
        Me.BindingNavigatorEx_ExternSource.MoveLastButton = Me.ButtonItem8
        Me.BindingNavigatorEx_ExternSource.MoveNextButton = Me.ButtonItem7
        Me.BindingNavigatorEx_ExternSource.MovePreviousButton = Me.ButtonItem6
        Me.BindingNavigatorEx_ExternSource.Name = "BindingNavigatorEx_ExternSource"
        Me.BindingNavigatorEx_ExternSource.PositionTextBox = Me.TextBoxItem1
        Me.BindingNavigatorEx_ExternSource.Size = New System.Drawing.Size(543, 25)
        Me.BindingNavigatorEx_ExternSource.Stretch = True
        Me.BindingNavigatorEx_ExternSource.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BindingNavigatorEx_ExternSource.TabIndex = 23
        Me.BindingNavigatorEx_ExternSource.TabStop = False
        Me.BindingNavigatorEx_ExternSource.Text = "BindingNavigatorEx1"
        '
        'LabelItem1
        '
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Text = "of {0}"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "Move first"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.Image = CType(resources.GetObject("ButtonItem6.Image"), System.Drawing.Image)
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "Move previous"
        '
        'TextBoxItem1
        '
        Me.TextBoxItem1.AccessibleName = "Position"
        Me.TextBoxItem1.BeginGroup = True
        Me.TextBoxItem1.Name = "TextBoxItem1"
        Me.TextBoxItem1.Text = "-1"
        Me.TextBoxItem1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBoxItem1.TextBoxWidth = 54
        Me.TextBoxItem1.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'ButtonItem7
        '
        Me.ButtonItem7.BeginGroup = True
        Me.ButtonItem7.Image = CType(resources.GetObject("ButtonItem7.Image"), System.Drawing.Image)
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Text = "Move next"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.Image = CType(resources.GetObject("ButtonItem8.Image"), System.Drawing.Image)
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "Move last"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Add new"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Image = CType(resources.GetObject("ButtonItem4.Image"), System.Drawing.Image)
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Delete"
        '
        'BT_PingTest
        '
        Me.BT_PingTest.BeginGroup = True
        Me.BT_PingTest.Name = "BT_PingTest"
        Me.BT_PingTest.Text = "Ping Test"
        '
        'Bar2
        '
        Me.Bar2.AntiAlias = True
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar2.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.Bar2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar2.IsMaximized = False
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_EditQuellen, Me.ButtonItem1, Me.ButtonItem_Konfigurator})
        Me.Bar2.ItemSpacing = 10
        Me.Bar2.Location = New System.Drawing.Point(0, 0)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(999, 25)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Bar2.TabIndex = 26
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'ButtonItem_EditQuellen
        '
        Me.ButtonItem_EditQuellen.AutoCheckOnClick = True
        Me.ButtonItem_EditQuellen.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem_EditQuellen.Image = CType(resources.GetObject("ButtonItem_EditQuellen.Image"), System.Drawing.Image)
        Me.ButtonItem_EditQuellen.Name = "ButtonItem_EditQuellen"
        Me.ButtonItem_EditQuellen.Text = "t_Korrektur"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.ShowSubItems = False
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_FtpParameter})
        Me.ButtonItem1.Text = "Service..."
        '
        'BT_FtpParameter
        '
        Me.BT_FtpParameter.AutoCheckOnClick = True
        Me.BT_FtpParameter.Name = "BT_FtpParameter"
        Me.BT_FtpParameter.Text = "FTP Parameter"
        '
        'ButtonItem_Konfigurator
        '
        Me.ButtonItem_Konfigurator.BeginGroup = True
        Me.ButtonItem_Konfigurator.Name = "ButtonItem_Konfigurator"
        Me.ButtonItem_Konfigurator.Text = "t_KONFIGURATOR"
        '
        'LabelQuellenDatei
        '
        Me.LabelQuellenDatei.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelQuellenDatei.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelQuellenDatei.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelQuellenDatei.Location = New System.Drawing.Point(0, 594)
        Me.LabelQuellenDatei.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelQuellenDatei.Name = "LabelQuellenDatei"
        Me.LabelQuellenDatei.Size = New System.Drawing.Size(999, 19)
        Me.LabelQuellenDatei.TabIndex = 20
        Me.LabelQuellenDatei.Text = "LabelQuellenDatei"
        '
        'SuperTabItem_Datenquellen
        '
        Me.SuperTabItem_Datenquellen.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem_Datenquellen.GlobalItem = False
        Me.SuperTabItem_Datenquellen.Name = "SuperTabItem_Datenquellen"
        Me.SuperTabItem_Datenquellen.Text = "t_DATENQUELLEN"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer)))
        '
        'Form_Transfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1026, 693)
        Me.Controls.Add(Me.SuperTabControl2)
        Me.Controls.Add(Me.Bar3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "Form_Transfer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "t_Externe_Daten"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVDataQuellen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceDataQuellen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.BindingNavigatorEx_ExternData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceExternData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxFtpParameter.ResumeLayout(False)
        Me.GroupBoxFtpParameter.PerformLayout()
        CType(Me.NumericUpDown_FtpTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuperTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl2.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel_Aktion.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        CType(Me.BindingNavigatorEx_ExternSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
