Namespace weldetra
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label1 = New System.Windows.Forms.Label
        Me.LBVersion = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label_SqlSupport = New System.Windows.Forms.Label
        Me.Label_SpecialVersion = New System.Windows.Forms.Label
        Me.Label_AESSecurity = New System.Windows.Forms.Label
        Me.LabelTableRW = New System.Windows.Forms.Label
        Me.LabelLanViewer = New System.Windows.Forms.Label
        Me.LabelRWExclusive = New System.Windows.Forms.Label
        Me.LabelDemo = New System.Windows.Forms.Label
        Me.TBLicense = New System.Windows.Forms.TextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem_Details = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem_Marker = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.TStuecklisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_ArtNr = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_ArtText = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_Wg = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_Lagerort = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_Notiz = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_Bestand = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_MBest = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_Preis1 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_Preis2 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_F1 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_F2 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_F3 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_F4 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_F5 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_F6 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_Num1 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_Num2 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_Num3 = New DevComponents.DotNetBar.ButtonItem
        Me.GroupPanel_Aktion = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line
        Me.ButtonNeuerArtikel = New DevComponents.DotNetBar.ButtonX
        Me.Button_Schnellbuchen = New DevComponents.DotNetBar.ButtonX
        Me.ButtonQuickSave = New DevComponents.DotNetBar.ButtonX
        Me.BT_ExternalProcess = New DevComponents.DotNetBar.ButtonX
        Me.ButtonExterneDaten = New DevComponents.DotNetBar.ButtonX
        Me.ButtonUmlagerung = New DevComponents.DotNetBar.ButtonX
        Me.ButtonInventur = New DevComponents.DotNetBar.ButtonX
        Me.ButtonZugang = New DevComponents.DotNetBar.ButtonX
        Me.ButtonAbgang = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.LabelLicense = New System.Windows.Forms.Label
        Me.BT_SearchMehr = New DevComponents.DotNetBar.ButtonX
        Me.BT_SearchArtText = New DevComponents.DotNetBar.ButtonX
        Me.BT_SearchArtNr = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxX_SearchArtNr = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.SwitchButton_FilterOFF = New DevComponents.DotNetBar.Controls.SwitchButton
        Me.ButtonX_Details = New DevComponents.DotNetBar.ButtonX
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Save = New DevComponents.DotNetBar.ButtonItem
        Me.BT_SaveAs = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Backup = New DevComponents.DotNetBar.ButtonItem
        Me.BT_StartSql = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Schnellwahl = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_TableResize = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ShowTable = New DevComponents.DotNetBar.ButtonItem
        Me.BT_PrintTable = New DevComponents.DotNetBar.ButtonItem
        Me.BT_XLSExport = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem27 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_WebViewer = New DevComponents.DotNetBar.ButtonItem
        Me.BT_XLSImport = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Aendern = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ChangeWg = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ChangeLagerort = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ChangeF1 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ChangeF2 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ChangeF3 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ChangeF4 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ChangeF5 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ChangeDT1 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ChangeDT2 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ChangeDT3 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Lagerplatzverwaltung = New DevComponents.DotNetBar.ButtonItem
        Me.BT_LagerplatzAnzeige = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Partlist = New DevComponents.DotNetBar.ButtonItem
        Me.BT_PrintBc = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Listen = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Warengruppen = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Lagerorte = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Lieferanten = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Textvorlagen1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_BuchungsVorlagen = New DevComponents.DotNetBar.ButtonItem
        Me.BT_History = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Buchen = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Schnellbuchen = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Lagerwert = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ShowSumme = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Recalc = New DevComponents.DotNetBar.ButtonItem
        Me.BT_BstCheck = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem
        Me.Button_DebugMode = New DevComponents.DotNetBar.ButtonItem
        Me.BT_PrintingTable = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ArtikelGen = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Userverwaltung = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Besitzer = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_AES = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem28 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem29 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_UserDataPath = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ListScanner = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Del0Bestand = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_LockShow = New DevComponents.DotNetBar.ButtonItem
        Me.BT_LockEnable = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Service = New DevComponents.DotNetBar.ButtonItem
        Me.BT_OpenServiceFolder = New DevComponents.DotNetBar.ButtonItem
        Me.BT_DelConfig = New DevComponents.DotNetBar.ButtonItem
        Me.BT_DelSerialNo = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_ConfigReload = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Config = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Info = New DevComponents.DotNetBar.ButtonItem
        Me.BT_InstModule = New DevComponents.DotNetBar.ButtonItem
        Me.BT_User = New DevComponents.DotNetBar.ButtonItem
        Me.LB_User1 = New DevComponents.DotNetBar.LabelItem
        Me.TextBoxUser = New DevComponents.DotNetBar.TextBoxItem
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem
        Me.TextBoxPassword = New DevComponents.DotNetBar.TextBoxItem
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.Idx = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaterialGroup = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ArtNr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ArtText = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StockQty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MinStockQty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StorageLocation = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PR1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SumPR1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PR2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SumPR2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ScaleUnit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Supplier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Note = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextF1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextF2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextF3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextF4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextF5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextF6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DT1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DT2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DT3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Num1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Num2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Num3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Color1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Picture1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Partlist = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HomeDir = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Marker1 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
        Me.dgv1 = New System.Windows.Forms.DataGridView
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Bar2 = New DevComponents.DotNetBar.Bar
        Me.BT_Datensatz = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Markieren = New DevComponents.DotNetBar.ButtonItem
        Me.BT_MarkAll = New DevComponents.DotNetBar.ButtonItem
        Me.BT_DelItem = New DevComponents.DotNetBar.ButtonItem
        Me.BT_DetailsItem = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem
        Me.BTx1_Lieferant = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_Schnellwahl = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Lagerort = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Warengruppe = New DevComponents.DotNetBar.ButtonItem
        Me.Panel_Tabelle = New System.Windows.Forms.Panel
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.BindingNavigatorEx1 = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New DevComponents.DotNetBar.LabelItem
        Me.BindingNavigatorMoveFirstItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorMovePreviousItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorPositionItem = New DevComponents.DotNetBar.TextBoxItem
        Me.BindingNavigatorMoveNextItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorMoveLastItem = New DevComponents.DotNetBar.ButtonItem
        Me.LabelItem_Max1 = New DevComponents.DotNetBar.LabelItem
        Me.LabelItem_MaxValue = New DevComponents.DotNetBar.LabelItem
        Me.GroupPanel_ArtItem = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TB_ArtT1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.PanelEx_Sql = New DevComponents.DotNetBar.PanelEx
        Me.ButtonX_SqlRefresh = New DevComponents.DotNetBar.ButtonX
        Me.RB_SqlConnection = New System.Windows.Forms.RadioButton
        Me.GroupPanel_SuchenFinden = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Bar_StatusLine = New DevComponents.DotNetBar.Bar
        Me.LabelItem_DataFile = New DevComponents.DotNetBar.LabelItem
        Me.LabelItem_SQL = New DevComponents.DotNetBar.LabelItem
        Me.LabelItem_Symbol = New DevComponents.DotNetBar.LabelItem
        Me.CheckBox_AutoSave = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_AutoBackup = New DevComponents.DotNetBar.CheckBoxItem
        Me.LabelItem_Filter = New DevComponents.DotNetBar.LabelItem
        Me.GroupPanel_1ClickFilter = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX_1ClickFilterSearchValue = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX_1ClickFilterSearchType = New DevComponents.DotNetBar.LabelX
        Me.BindingSourceLog = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox_Logo = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupPanel_Aktion.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Tabelle.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel_ArtItem.SuspendLayout()
        Me.PanelEx_Sql.SuspendLayout()
        Me.GroupPanel_SuchenFinden.SuspendLayout()
        CType(Me.Bar_StatusLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel_1ClickFilter.SuspendLayout()
        CType(Me.BindingSourceLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(-61, -20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "DE V. 1.0.4"
        '
        'LBVersion
        '
        Me.LBVersion.AutoSize = True
        Me.LBVersion.ForeColor = System.Drawing.Color.Yellow
        Me.LBVersion.Location = New System.Drawing.Point(7, 0)
        Me.LBVersion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBVersion.Name = "LBVersion"
        Me.LBVersion.Size = New System.Drawing.Size(50, 13)
        Me.LBVersion.TabIndex = 43
        Me.LBVersion.Text = "t_version"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PictureBox1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.MaximumSize = New System.Drawing.Size(155, 143)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "XML Datei (*.xml)|*.xml"
        Me.SaveFileDialog1.Title = "Daten speichern"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "XML Datei (*.xml)|*.xml"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label_SqlSupport)
        Me.Panel1.Controls.Add(Me.Label_SpecialVersion)
        Me.Panel1.Controls.Add(Me.Label_AESSecurity)
        Me.Panel1.Controls.Add(Me.LabelTableRW)
        Me.Panel1.Controls.Add(Me.LabelLanViewer)
        Me.Panel1.Controls.Add(Me.LabelRWExclusive)
        Me.Panel1.Controls.Add(Me.LBVersion)
        Me.Panel1.Controls.Add(Me.LabelDemo)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(10, 741)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(361, 51)
        Me.Panel1.TabIndex = 59
        '
        'Label_SqlSupport
        '
        Me.Label_SqlSupport.AutoSize = True
        Me.Label_SqlSupport.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SqlSupport.ForeColor = System.Drawing.Color.Yellow
        Me.Label_SqlSupport.Location = New System.Drawing.Point(81, 22)
        Me.Label_SqlSupport.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_SqlSupport.Name = "Label_SqlSupport"
        Me.Label_SqlSupport.Size = New System.Drawing.Size(57, 12)
        Me.Label_SqlSupport.TabIndex = 76
        Me.Label_SqlSupport.Text = "SQL Support"
        Me.Label_SqlSupport.Visible = False
        '
        'Label_SpecialVersion
        '
        Me.Label_SpecialVersion.AutoSize = True
        Me.Label_SpecialVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SpecialVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_SpecialVersion.Location = New System.Drawing.Point(259, 21)
        Me.Label_SpecialVersion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_SpecialVersion.Name = "Label_SpecialVersion"
        Me.Label_SpecialVersion.Size = New System.Drawing.Size(58, 13)
        Me.Label_SpecialVersion.TabIndex = 75
        Me.Label_SpecialVersion.Text = "SPEZIAL"
        Me.Label_SpecialVersion.Visible = False
        '
        'Label_AESSecurity
        '
        Me.Label_AESSecurity.AutoSize = True
        Me.Label_AESSecurity.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_AESSecurity.Location = New System.Drawing.Point(263, 1)
        Me.Label_AESSecurity.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_AESSecurity.Name = "Label_AESSecurity"
        Me.Label_AESSecurity.Size = New System.Drawing.Size(69, 13)
        Me.Label_AESSecurity.TabIndex = 74
        Me.Label_AESSecurity.Text = "AES Security"
        Me.Label_AESSecurity.Visible = False
        '
        'LabelTableRW
        '
        Me.LabelTableRW.AutoSize = True
        Me.LabelTableRW.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTableRW.ForeColor = System.Drawing.Color.Yellow
        Me.LabelTableRW.Location = New System.Drawing.Point(81, 1)
        Me.LabelTableRW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelTableRW.Name = "LabelTableRW"
        Me.LabelTableRW.Size = New System.Drawing.Size(45, 12)
        Me.LabelTableRW.TabIndex = 72
        Me.LabelTableRW.Text = "Table RW"
        Me.LabelTableRW.Visible = False
        '
        'LabelLanViewer
        '
        Me.LabelLanViewer.AutoSize = True
        Me.LabelLanViewer.ForeColor = System.Drawing.Color.Yellow
        Me.LabelLanViewer.Location = New System.Drawing.Point(171, 21)
        Me.LabelLanViewer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelLanViewer.Name = "LabelLanViewer"
        Me.LabelLanViewer.Size = New System.Drawing.Size(49, 13)
        Me.LabelLanViewer.TabIndex = 64
        Me.LabelLanViewer.Text = "xxViewer"
        Me.LabelLanViewer.Visible = False
        '
        'LabelRWExclusive
        '
        Me.LabelRWExclusive.AutoSize = True
        Me.LabelRWExclusive.ForeColor = System.Drawing.Color.Yellow
        Me.LabelRWExclusive.Location = New System.Drawing.Point(171, 0)
        Me.LabelRWExclusive.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelRWExclusive.Name = "LabelRWExclusive"
        Me.LabelRWExclusive.Size = New System.Drawing.Size(74, 13)
        Me.LabelRWExclusive.TabIndex = 62
        Me.LabelRWExclusive.Text = "RW Exclusive"
        Me.LabelRWExclusive.Visible = False
        '
        'LabelDemo
        '
        Me.LabelDemo.AutoSize = True
        Me.LabelDemo.ForeColor = System.Drawing.Color.Yellow
        Me.LabelDemo.Location = New System.Drawing.Point(7, 21)
        Me.LabelDemo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelDemo.Name = "LabelDemo"
        Me.LabelDemo.Size = New System.Drawing.Size(35, 13)
        Me.LabelDemo.TabIndex = 60
        Me.LabelDemo.Text = "Demo"
        Me.LabelDemo.Visible = False
        '
        'TBLicense
        '
        Me.TBLicense.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBLicense.BackColor = System.Drawing.Color.Gray
        Me.TBLicense.Cursor = System.Windows.Forms.Cursors.No
        Me.TBLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBLicense.ForeColor = System.Drawing.Color.White
        Me.TBLicense.Location = New System.Drawing.Point(383, 758)
        Me.TBLicense.Margin = New System.Windows.Forms.Padding(4)
        Me.TBLicense.Name = "TBLicense"
        Me.TBLicense.ReadOnly = True
        Me.TBLicense.Size = New System.Drawing.Size(452, 29)
        Me.TBLicense.TabIndex = 70
        Me.TBLicense.TabStop = False
        Me.TBLicense.Text = "NO License - DEMO Version (1)"
        Me.TBLicense.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Details, Me.ToolStripMenuItem_Marker, Me.TStuecklisteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(162, 70)
        '
        'ToolStripMenuItem_Details
        '
        Me.ToolStripMenuItem_Details.Image = CType(resources.GetObject("ToolStripMenuItem_Details.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem_Details.Name = "ToolStripMenuItem_Details"
        Me.ToolStripMenuItem_Details.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem_Details.Text = "t_DetailsOeffnen"
        '
        'ToolStripMenuItem_Marker
        '
        Me.ToolStripMenuItem_Marker.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ToolStripMenuItem_Marker.Image = CType(resources.GetObject("ToolStripMenuItem_Marker.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem_Marker.Name = "ToolStripMenuItem_Marker"
        Me.ToolStripMenuItem_Marker.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem_Marker.Text = "Marker"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripMenuItem2.Text = "Set Marker"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripMenuItem3.Text = "Reset "
        '
        'TStuecklisteToolStripMenuItem
        '
        Me.TStuecklisteToolStripMenuItem.Name = "TStuecklisteToolStripMenuItem"
        Me.TStuecklisteToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.TStuecklisteToolStripMenuItem.Text = "t_StückListe"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.AutoExpandOnClick = True
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.ShowSubItems = False
        Me.ButtonItem6.Text = "xxArtikel"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.Text = "Index"
        '
        'BTx1_ArtNr
        '
        Me.BTx1_ArtNr.Name = "BTx1_ArtNr"
        Me.BTx1_ArtNr.Text = "ArtikelNummer"
        '
        'BTx1_ArtText
        '
        Me.BTx1_ArtText.Name = "BTx1_ArtText"
        Me.BTx1_ArtText.Text = "ArtikelText"
        '
        'BTx1_Wg
        '
        Me.BTx1_Wg.BeginGroup = True
        Me.BTx1_Wg.Name = "BTx1_Wg"
        Me.BTx1_Wg.Text = "MaterialGroup"
        '
        'BTx1_Lagerort
        '
        Me.BTx1_Lagerort.Name = "BTx1_Lagerort"
        Me.BTx1_Lagerort.Text = "StorageLocation"
        '
        'BTx1_Notiz
        '
        Me.BTx1_Notiz.BeginGroup = True
        Me.BTx1_Notiz.Name = "BTx1_Notiz"
        Me.BTx1_Notiz.Text = "Note"
        '
        'BTx1_Bestand
        '
        Me.BTx1_Bestand.BeginGroup = True
        Me.BTx1_Bestand.Name = "BTx1_Bestand"
        Me.BTx1_Bestand.Text = "StockQty"
        '
        'BTx1_MBest
        '
        Me.BTx1_MBest.Name = "BTx1_MBest"
        Me.BTx1_MBest.Text = "xxMindestbestand"
        '
        'BTx1_Preis1
        '
        Me.BTx1_Preis1.BeginGroup = True
        Me.BTx1_Preis1.Name = "BTx1_Preis1"
        Me.BTx1_Preis1.Text = "xxPreis1"
        '
        'BTx1_Preis2
        '
        Me.BTx1_Preis2.Name = "BTx1_Preis2"
        Me.BTx1_Preis2.Text = "xxPreis2"
        '
        'BTx1_F1
        '
        Me.BTx1_F1.BeginGroup = True
        Me.BTx1_F1.Name = "BTx1_F1"
        Me.BTx1_F1.Text = "F1"
        '
        'BTx1_F2
        '
        Me.BTx1_F2.Name = "BTx1_F2"
        Me.BTx1_F2.Text = "F2"
        '
        'BTx1_F3
        '
        Me.BTx1_F3.Name = "BTx1_F3"
        Me.BTx1_F3.Text = "F3"
        '
        'BTx1_F4
        '
        Me.BTx1_F4.Name = "BTx1_F4"
        Me.BTx1_F4.Text = "F4"
        '
        'BTx1_F5
        '
        Me.BTx1_F5.Name = "BTx1_F5"
        Me.BTx1_F5.Text = "F5"
        '
        'BTx1_F6
        '
        Me.BTx1_F6.Name = "BTx1_F6"
        Me.BTx1_F6.Text = "F6"
        '
        'BTx1_Num1
        '
        Me.BTx1_Num1.BeginGroup = True
        Me.BTx1_Num1.Name = "BTx1_Num1"
        Me.BTx1_Num1.Text = "NUM1"
        '
        'BTx1_Num2
        '
        Me.BTx1_Num2.Name = "BTx1_Num2"
        Me.BTx1_Num2.Text = "NUM2"
        '
        'BTx1_Num3
        '
        Me.BTx1_Num3.Name = "BTx1_Num3"
        Me.BTx1_Num3.Text = "NUM3"
        '
        'GroupPanel_Aktion
        '
        Me.GroupPanel_Aktion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel_Aktion.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_Aktion.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.GroupPanel_Aktion.Controls.Add(Me.Line2)
        Me.GroupPanel_Aktion.Controls.Add(Me.Line1)
        Me.GroupPanel_Aktion.Controls.Add(Me.ButtonNeuerArtikel)
        Me.GroupPanel_Aktion.Controls.Add(Me.Button_Schnellbuchen)
        Me.GroupPanel_Aktion.Controls.Add(Me.ButtonQuickSave)
        Me.GroupPanel_Aktion.Controls.Add(Me.BT_ExternalProcess)
        Me.GroupPanel_Aktion.Controls.Add(Me.ButtonExterneDaten)
        Me.GroupPanel_Aktion.Controls.Add(Me.ButtonUmlagerung)
        Me.GroupPanel_Aktion.Controls.Add(Me.ButtonInventur)
        Me.GroupPanel_Aktion.Controls.Add(Me.ButtonZugang)
        Me.GroupPanel_Aktion.Controls.Add(Me.ButtonAbgang)
        Me.GroupPanel_Aktion.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_Aktion.Location = New System.Drawing.Point(844, 144)
        Me.GroupPanel_Aktion.Name = "GroupPanel_Aktion"
        Me.GroupPanel_Aktion.Size = New System.Drawing.Size(160, 376)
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
        Me.GroupPanel_Aktion.TabIndex = 59
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Transparent
        Me.Line2.ForeColor = System.Drawing.Color.Yellow
        Me.Line2.Location = New System.Drawing.Point(0, 209)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(154, 10)
        Me.Line2.TabIndex = 13
        Me.Line2.Text = "Line2"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Transparent
        Me.Line1.ForeColor = System.Drawing.Color.Yellow
        Me.Line1.Location = New System.Drawing.Point(0, 44)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(154, 10)
        Me.Line1.TabIndex = 12
        Me.Line1.Text = "Line1"
        '
        'ButtonNeuerArtikel
        '
        Me.ButtonNeuerArtikel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNeuerArtikel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonNeuerArtikel.Image = CType(resources.GetObject("ButtonNeuerArtikel.Image"), System.Drawing.Image)
        Me.ButtonNeuerArtikel.Location = New System.Drawing.Point(0, 3)
        Me.ButtonNeuerArtikel.Name = "ButtonNeuerArtikel"
        Me.ButtonNeuerArtikel.Size = New System.Drawing.Size(154, 35)
        Me.ButtonNeuerArtikel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonNeuerArtikel.TabIndex = 11
        Me.ButtonNeuerArtikel.Text = "t_DatensatzAnlegen"
        '
        'Button_Schnellbuchen
        '
        Me.Button_Schnellbuchen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_Schnellbuchen.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Button_Schnellbuchen.Enabled = False
        Me.Button_Schnellbuchen.Location = New System.Drawing.Point(0, 225)
        Me.Button_Schnellbuchen.Name = "Button_Schnellbuchen"
        Me.Button_Schnellbuchen.Size = New System.Drawing.Size(154, 35)
        Me.Button_Schnellbuchen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button_Schnellbuchen.TabIndex = 10
        Me.Button_Schnellbuchen.Text = "t_BatchBuchen"
        '
        'ButtonQuickSave
        '
        Me.ButtonQuickSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonQuickSave.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonQuickSave.Image = CType(resources.GetObject("ButtonQuickSave.Image"), System.Drawing.Image)
        Me.ButtonQuickSave.Location = New System.Drawing.Point(0, 333)
        Me.ButtonQuickSave.Name = "ButtonQuickSave"
        Me.ButtonQuickSave.Size = New System.Drawing.Size(154, 35)
        Me.ButtonQuickSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonQuickSave.TabIndex = 8
        Me.ButtonQuickSave.Text = "QuickSave"
        '
        'BT_ExternalProcess
        '
        Me.BT_ExternalProcess.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_ExternalProcess.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_ExternalProcess.Location = New System.Drawing.Point(0, 297)
        Me.BT_ExternalProcess.Name = "BT_ExternalProcess"
        Me.BT_ExternalProcess.Size = New System.Drawing.Size(154, 35)
        Me.BT_ExternalProcess.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_ExternalProcess.TabIndex = 9
        '
        'ButtonExterneDaten
        '
        Me.ButtonExterneDaten.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonExterneDaten.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonExterneDaten.Location = New System.Drawing.Point(0, 261)
        Me.ButtonExterneDaten.Name = "ButtonExterneDaten"
        Me.ButtonExterneDaten.Size = New System.Drawing.Size(154, 35)
        Me.ButtonExterneDaten.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonExterneDaten.TabIndex = 7
        Me.ButtonExterneDaten.Text = "t_Externe_Daten"
        '
        'ButtonUmlagerung
        '
        Me.ButtonUmlagerung.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonUmlagerung.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonUmlagerung.Location = New System.Drawing.Point(0, 168)
        Me.ButtonUmlagerung.Name = "ButtonUmlagerung"
        Me.ButtonUmlagerung.Size = New System.Drawing.Size(154, 35)
        Me.ButtonUmlagerung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonUmlagerung.TabIndex = 5
        Me.ButtonUmlagerung.Text = "t_Umlagerung"
        '
        'ButtonInventur
        '
        Me.ButtonInventur.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonInventur.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonInventur.Location = New System.Drawing.Point(0, 132)
        Me.ButtonInventur.Name = "ButtonInventur"
        Me.ButtonInventur.Size = New System.Drawing.Size(154, 35)
        Me.ButtonInventur.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonInventur.TabIndex = 4
        Me.ButtonInventur.Text = "t_Inventur"
        '
        'ButtonZugang
        '
        Me.ButtonZugang.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonZugang.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonZugang.Image = CType(resources.GetObject("ButtonZugang.Image"), System.Drawing.Image)
        Me.ButtonZugang.Location = New System.Drawing.Point(0, 96)
        Me.ButtonZugang.Name = "ButtonZugang"
        Me.ButtonZugang.Size = New System.Drawing.Size(154, 35)
        Me.ButtonZugang.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonZugang.TabIndex = 3
        Me.ButtonZugang.Text = "t_Zugang"
        '
        'ButtonAbgang
        '
        Me.ButtonAbgang.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonAbgang.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonAbgang.Image = CType(resources.GetObject("ButtonAbgang.Image"), System.Drawing.Image)
        Me.ButtonAbgang.Location = New System.Drawing.Point(0, 60)
        Me.ButtonAbgang.Name = "ButtonAbgang"
        Me.ButtonAbgang.Size = New System.Drawing.Size(154, 35)
        Me.ButtonAbgang.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonAbgang.TabIndex = 2
        Me.ButtonAbgang.Text = "t_Abgang"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(150, 0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(41, 43)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ButtonX1.TabIndex = 95
        Me.ButtonX1.TabStop = False
        Me.ButtonX1.Text = "Start Filter"
        '
        'LabelLicense
        '
        Me.LabelLicense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelLicense.AutoSize = True
        Me.LabelLicense.Location = New System.Drawing.Point(666, 741)
        Me.LabelLicense.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelLicense.Name = "LabelLicense"
        Me.LabelLicense.Size = New System.Drawing.Size(106, 13)
        Me.LabelLicense.TabIndex = 73
        Me.LabelLicense.Text = "t_Programm_License"
        '
        'BT_SearchMehr
        '
        Me.BT_SearchMehr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_SearchMehr.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_SearchMehr.Location = New System.Drawing.Point(360, 3)
        Me.BT_SearchMehr.Name = "BT_SearchMehr"
        Me.BT_SearchMehr.Size = New System.Drawing.Size(65, 28)
        Me.BT_SearchMehr.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_SearchMehr.TabIndex = 3
        Me.BT_SearchMehr.Text = "t_Mehr"
        '
        'BT_SearchArtText
        '
        Me.BT_SearchArtText.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_SearchArtText.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_SearchArtText.Location = New System.Drawing.Point(289, 3)
        Me.BT_SearchArtText.Name = "BT_SearchArtText"
        Me.BT_SearchArtText.Size = New System.Drawing.Size(65, 28)
        Me.BT_SearchArtText.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_SearchArtText.TabIndex = 2
        Me.BT_SearchArtText.Text = "Text"
        '
        'BT_SearchArtNr
        '
        Me.BT_SearchArtNr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_SearchArtNr.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_SearchArtNr.Location = New System.Drawing.Point(218, 3)
        Me.BT_SearchArtNr.Name = "BT_SearchArtNr"
        Me.BT_SearchArtNr.Size = New System.Drawing.Size(65, 28)
        Me.BT_SearchArtNr.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_SearchArtNr.TabIndex = 1
        Me.BT_SearchArtNr.Text = "ArtNr"
        '
        'TextBoxX_SearchArtNr
        '
        '
        '
        '
        Me.TextBoxX_SearchArtNr.Border.Class = "TextBoxBorder"
        Me.TextBoxX_SearchArtNr.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_SearchArtNr.FocusHighlightEnabled = True
        Me.TextBoxX_SearchArtNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_SearchArtNr.Location = New System.Drawing.Point(3, 7)
        Me.TextBoxX_SearchArtNr.Name = "TextBoxX_SearchArtNr"
        Me.TextBoxX_SearchArtNr.Size = New System.Drawing.Size(209, 23)
        Me.TextBoxX_SearchArtNr.TabIndex = 0
        Me.TextBoxX_SearchArtNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxX_SearchArtNr.WatermarkText = "t_Schnellsuche"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.SwitchButton_FilterOFF)
        Me.Panel4.Location = New System.Drawing.Point(265, 84)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(174, 53)
        Me.Panel4.TabIndex = 77
        '
        'SwitchButton_FilterOFF
        '
        '
        '
        '
        Me.SwitchButton_FilterOFF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton_FilterOFF.Enabled = False
        Me.SwitchButton_FilterOFF.Location = New System.Drawing.Point(3, 4)
        Me.SwitchButton_FilterOFF.Name = "SwitchButton_FilterOFF"
        Me.SwitchButton_FilterOFF.OffText = "Filter OFF"
        Me.SwitchButton_FilterOFF.OnText = "Filter ON"
        Me.SwitchButton_FilterOFF.Size = New System.Drawing.Size(163, 45)
        Me.SwitchButton_FilterOFF.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton_FilterOFF.TabIndex = 85
        Me.SwitchButton_FilterOFF.TabStop = False
        '
        'ButtonX_Details
        '
        Me.ButtonX_Details.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Details.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Details.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Details.Image = CType(resources.GetObject("ButtonX_Details.Image"), System.Drawing.Image)
        Me.ButtonX_Details.Location = New System.Drawing.Point(187, 41)
        Me.ButtonX_Details.Name = "ButtonX_Details"
        Me.ButtonX_Details.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.ButtonX_Details.Size = New System.Drawing.Size(162, 45)
        Me.ButtonX_Details.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Details.TabIndex = 4
        Me.ButtonX_Details.Text = ">> Details <<"
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'Bar1
        '
        Me.Bar1.AccessibleDescription = "DotNetBar Bar (Bar1)"
        Me.Bar1.AccessibleName = "DotNetBar Bar"
        Me.Bar1.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.IsMaximized = False
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem3, Me.ButtonItem_Listen, Me.ButtonItem_Buchen, Me.BT_Lagerwert, Me.BT_BstCheck, Me.ButtonItem7, Me.ButtonItem8})
        Me.Bar1.ItemSpacing = 20
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.MenuBar = True
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1008, 24)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 0
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.ShowSubItems = False
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_Save, Me.BT_SaveAs, Me.ButtonItem26, Me.BT_Backup, Me.BT_StartSql, Me.ButtonItem12})
        Me.ButtonItem1.Text = "&Datei"
        '
        'BT_Save
        '
        Me.BT_Save.Enabled = False
        Me.BT_Save.Image = CType(resources.GetObject("BT_Save.Image"), System.Drawing.Image)
        Me.BT_Save.Name = "BT_Save"
        Me.BT_Save.Text = "Speichern"
        '
        'BT_SaveAs
        '
        Me.BT_SaveAs.Enabled = False
        Me.BT_SaveAs.Name = "BT_SaveAs"
        Me.BT_SaveAs.Text = "Speichern unter..."
        '
        'ButtonItem26
        '
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.Text = "Database Path"
        '
        'BT_Backup
        '
        Me.BT_Backup.Name = "BT_Backup"
        Me.BT_Backup.Text = "Backup erstellen"
        '
        'BT_StartSql
        '
        Me.BT_StartSql.BeginGroup = True
        Me.BT_StartSql.Image = CType(resources.GetObject("BT_StartSql.Image"), System.Drawing.Image)
        Me.BT_StartSql.Name = "BT_StartSql"
        Me.BT_StartSql.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem24, Me.ButtonItem25})
        Me.BT_StartSql.Text = "SQL Mode..."
        '
        'ButtonItem24
        '
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.Text = "Transfer XML → SQL"
        '
        'ButtonItem25
        '
        Me.ButtonItem25.Name = "ButtonItem25"
        Me.ButtonItem25.Text = "Active User Sessions"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.BeginGroup = True
        Me.ButtonItem12.Image = CType(resources.GetObject("ButtonItem12.Image"), System.Drawing.Image)
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "-E&xit-"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.AutoExpandOnClick = True
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.ShowSubItems = False
        Me.ButtonItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem10, Me.ButtonItem_Schnellwahl, Me.ButtonItem13, Me.ButtonItem14, Me.BT_TableResize, Me.ButtonItem11})
        Me.ButtonItem2.Text = "Ansicht"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.AutoCheckOnClick = True
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Text = "InfoText"
        '
        'ButtonItem_Schnellwahl
        '
        Me.ButtonItem_Schnellwahl.AutoCheckOnClick = True
        Me.ButtonItem_Schnellwahl.Name = "ButtonItem_Schnellwahl"
        Me.ButtonItem_Schnellwahl.Text = "t_QuickSelect"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.AutoCheckOnClick = True
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "Details"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.AutoCheckOnClick = True
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Text = "StatusZeile"
        '
        'BT_TableResize
        '
        Me.BT_TableResize.Name = "BT_TableResize"
        Me.BT_TableResize.Text = "t_TabelleAutomatischAnpassen"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.Image = CType(resources.GetObject("ButtonItem11.Image"), System.Drawing.Image)
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "Refresh Marker Farben"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.AutoExpandOnClick = True
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.ShowSubItems = False
        Me.ButtonItem3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_ShowTable, Me.BT_PrintTable, Me.BT_XLSExport, Me.ButtonItem27, Me.BT_WebViewer, Me.BT_XLSImport, Me.BT_Aendern, Me.BT_Lagerplatzverwaltung, Me.BT_Partlist, Me.BT_PrintBc})
        Me.ButtonItem3.Text = "Artikeldaten"
        '
        'BT_ShowTable
        '
        Me.BT_ShowTable.Image = CType(resources.GetObject("BT_ShowTable.Image"), System.Drawing.Image)
        Me.BT_ShowTable.Name = "BT_ShowTable"
        Me.BT_ShowTable.Text = "Tabelle Seitenansicht"
        '
        'BT_PrintTable
        '
        Me.BT_PrintTable.Image = CType(resources.GetObject("BT_PrintTable.Image"), System.Drawing.Image)
        Me.BT_PrintTable.Name = "BT_PrintTable"
        Me.BT_PrintTable.Text = "Tabelle Drucken"
        '
        'BT_XLSExport
        '
        Me.BT_XLSExport.BeginGroup = True
        Me.BT_XLSExport.Image = CType(resources.GetObject("BT_XLSExport.Image"), System.Drawing.Image)
        Me.BT_XLSExport.Name = "BT_XLSExport"
        Me.BT_XLSExport.Text = "CSV XLS Export..."
        '
        'ButtonItem27
        '
        Me.ButtonItem27.Image = CType(resources.GetObject("ButtonItem27.Image"), System.Drawing.Image)
        Me.ButtonItem27.Name = "ButtonItem27"
        Me.ButtonItem27.Text = "XML Export"
        '
        'BT_WebViewer
        '
        Me.BT_WebViewer.Image = CType(resources.GetObject("BT_WebViewer.Image"), System.Drawing.Image)
        Me.BT_WebViewer.Name = "BT_WebViewer"
        Me.BT_WebViewer.Text = "Web Viewer"
        '
        'BT_XLSImport
        '
        Me.BT_XLSImport.Image = CType(resources.GetObject("BT_XLSImport.Image"), System.Drawing.Image)
        Me.BT_XLSImport.Name = "BT_XLSImport"
        Me.BT_XLSImport.Text = "Import XLS CSV Artikeldaten"
        '
        'BT_Aendern
        '
        Me.BT_Aendern.BeginGroup = True
        Me.BT_Aendern.Name = "BT_Aendern"
        Me.BT_Aendern.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_ChangeWg, Me.BT_ChangeLagerort, Me.BT_ChangeF1, Me.BT_ChangeF2, Me.BT_ChangeF3, Me.BT_ChangeF4, Me.BT_ChangeF5, Me.BT_ChangeDT1, Me.BT_ChangeDT2, Me.BT_ChangeDT3})
        Me.BT_Aendern.Text = "Ändern..."
        '
        'BT_ChangeWg
        '
        Me.BT_ChangeWg.Name = "BT_ChangeWg"
        Me.BT_ChangeWg.Text = "xxWarengruppe"
        '
        'BT_ChangeLagerort
        '
        Me.BT_ChangeLagerort.Enabled = False
        Me.BT_ChangeLagerort.Name = "BT_ChangeLagerort"
        Me.BT_ChangeLagerort.Text = "xxLagerort"
        '
        'BT_ChangeF1
        '
        Me.BT_ChangeF1.BeginGroup = True
        Me.BT_ChangeF1.Name = "BT_ChangeF1"
        Me.BT_ChangeF1.Text = "BT_ChangeF1"
        '
        'BT_ChangeF2
        '
        Me.BT_ChangeF2.Name = "BT_ChangeF2"
        Me.BT_ChangeF2.Text = "BT_ChangeF2"
        '
        'BT_ChangeF3
        '
        Me.BT_ChangeF3.Name = "BT_ChangeF3"
        Me.BT_ChangeF3.Text = "BT_ChangeF3"
        '
        'BT_ChangeF4
        '
        Me.BT_ChangeF4.Name = "BT_ChangeF4"
        Me.BT_ChangeF4.Text = "BT_ChangeF4"
        '
        'BT_ChangeF5
        '
        Me.BT_ChangeF5.Name = "BT_ChangeF5"
        Me.BT_ChangeF5.Text = "BT_ChangeF5"
        '
        'BT_ChangeDT1
        '
        Me.BT_ChangeDT1.BeginGroup = True
        Me.BT_ChangeDT1.Name = "BT_ChangeDT1"
        Me.BT_ChangeDT1.Text = "BT_ChangeDT1"
        '
        'BT_ChangeDT2
        '
        Me.BT_ChangeDT2.Name = "BT_ChangeDT2"
        Me.BT_ChangeDT2.Text = "BT_ChangeDT2"
        '
        'BT_ChangeDT3
        '
        Me.BT_ChangeDT3.Name = "BT_ChangeDT3"
        Me.BT_ChangeDT3.Text = "BT_ChangeDT3"
        '
        'BT_Lagerplatzverwaltung
        '
        Me.BT_Lagerplatzverwaltung.Image = CType(resources.GetObject("BT_Lagerplatzverwaltung.Image"), System.Drawing.Image)
        Me.BT_Lagerplatzverwaltung.Name = "BT_Lagerplatzverwaltung"
        Me.BT_Lagerplatzverwaltung.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_LagerplatzAnzeige})
        Me.BT_Lagerplatzverwaltung.Text = "Lagerplatzverwaltung"
        '
        'BT_LagerplatzAnzeige
        '
        Me.BT_LagerplatzAnzeige.Name = "BT_LagerplatzAnzeige"
        Me.BT_LagerplatzAnzeige.Text = "Artikel anzeigen"
        '
        'BT_Partlist
        '
        Me.BT_Partlist.Name = "BT_Partlist"
        Me.BT_Partlist.Text = "t_StückListe"
        '
        'BT_PrintBc
        '
        Me.BT_PrintBc.BeginGroup = True
        Me.BT_PrintBc.Image = CType(resources.GetObject("BT_PrintBc.Image"), System.Drawing.Image)
        Me.BT_PrintBc.Name = "BT_PrintBc"
        Me.BT_PrintBc.Text = "t_BarcodeDrucken"
        '
        'ButtonItem_Listen
        '
        Me.ButtonItem_Listen.AutoExpandOnClick = True
        Me.ButtonItem_Listen.Name = "ButtonItem_Listen"
        Me.ButtonItem_Listen.ShowSubItems = False
        Me.ButtonItem_Listen.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_Warengruppen, Me.BT_Lagerorte, Me.BT_Lieferanten, Me.ButtonItem_Textvorlagen1, Me.ButtonItem_BuchungsVorlagen, Me.BT_History})
        Me.ButtonItem_Listen.Text = "Listen"
        '
        'BT_Warengruppen
        '
        Me.BT_Warengruppen.Name = "BT_Warengruppen"
        Me.BT_Warengruppen.Text = "t_Warengruppen"
        '
        'BT_Lagerorte
        '
        Me.BT_Lagerorte.Name = "BT_Lagerorte"
        Me.BT_Lagerorte.Text = "t_Lagerorte"
        '
        'BT_Lieferanten
        '
        Me.BT_Lieferanten.Name = "BT_Lieferanten"
        Me.BT_Lieferanten.Text = "t_Lieferanten"
        '
        'ButtonItem_Textvorlagen1
        '
        Me.ButtonItem_Textvorlagen1.Name = "ButtonItem_Textvorlagen1"
        Me.ButtonItem_Textvorlagen1.Text = "t_ArtikelVorlagen"
        '
        'ButtonItem_BuchungsVorlagen
        '
        Me.ButtonItem_BuchungsVorlagen.Name = "ButtonItem_BuchungsVorlagen"
        Me.ButtonItem_BuchungsVorlagen.Text = "t_BuchungsVorlagen"
        '
        'BT_History
        '
        Me.BT_History.BeginGroup = True
        Me.BT_History.Image = CType(resources.GetObject("BT_History.Image"), System.Drawing.Image)
        Me.BT_History.Name = "BT_History"
        Me.BT_History.Text = "Buchungs Historie"
        '
        'ButtonItem_Buchen
        '
        Me.ButtonItem_Buchen.AutoExpandOnClick = True
        Me.ButtonItem_Buchen.Name = "ButtonItem_Buchen"
        Me.ButtonItem_Buchen.ShowSubItems = False
        Me.ButtonItem_Buchen.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem17, Me.ButtonItem18, Me.ButtonItem19, Me.ButtonItem20, Me.ButtonItem_Schnellbuchen, Me.ButtonItem22})
        Me.ButtonItem_Buchen.Text = "Buchen"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.Image = CType(resources.GetObject("ButtonItem17.Image"), System.Drawing.Image)
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.Text = "Abgang"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.Image = CType(resources.GetObject("ButtonItem18.Image"), System.Drawing.Image)
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.Text = "Zugang"
        '
        'ButtonItem19
        '
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.Text = "Inventur"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.Text = "Umlagerung"
        '
        'ButtonItem_Schnellbuchen
        '
        Me.ButtonItem_Schnellbuchen.BeginGroup = True
        Me.ButtonItem_Schnellbuchen.Name = "ButtonItem_Schnellbuchen"
        Me.ButtonItem_Schnellbuchen.Text = "t_BatchBuchen"
        '
        'ButtonItem22
        '
        Me.ButtonItem22.BeginGroup = True
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.Text = "Externe Daten"
        '
        'BT_Lagerwert
        '
        Me.BT_Lagerwert.AutoExpandOnClick = True
        Me.BT_Lagerwert.Name = "BT_Lagerwert"
        Me.BT_Lagerwert.ShowSubItems = False
        Me.BT_Lagerwert.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_ShowSumme, Me.BT_Recalc})
        Me.BT_Lagerwert.Text = "t_LagerwertToolStripMenuItem"
        '
        'BT_ShowSumme
        '
        Me.BT_ShowSumme.Image = CType(resources.GetObject("BT_ShowSumme.Image"), System.Drawing.Image)
        Me.BT_ShowSumme.Name = "BT_ShowSumme"
        Me.BT_ShowSumme.Text = "Summen anzeigen"
        '
        'BT_Recalc
        '
        Me.BT_Recalc.Image = CType(resources.GetObject("BT_Recalc.Image"), System.Drawing.Image)
        Me.BT_Recalc.Name = "BT_Recalc"
        Me.BT_Recalc.Text = "Einzelwerte neu berechnen"
        '
        'BT_BstCheck
        '
        Me.BT_BstCheck.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.TextOnlyAlways
        Me.BT_BstCheck.Enabled = False
        Me.BT_BstCheck.Image = CType(resources.GetObject("BT_BstCheck.Image"), System.Drawing.Image)
        Me.BT_BstCheck.Name = "BT_BstCheck"
        Me.BT_BstCheck.Text = "BestandsCheck"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.AutoExpandOnClick = True
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.ShowSubItems = False
        Me.ButtonItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Button_DebugMode, Me.BT_PrintingTable, Me.BT_ArtikelGen, Me.BT_Userverwaltung, Me.BT_Besitzer, Me.ButtonItem_AES, Me.BT_UserDataPath, Me.BT_ListScanner, Me.ButtonItem_Del0Bestand, Me.ButtonItem9, Me.BT_Service, Me.ButtonItem23, Me.BT_ConfigReload, Me.BT_Config})
        Me.ButtonItem7.Text = "Extras"
        '
        'Button_DebugMode
        '
        Me.Button_DebugMode.AutoCheckOnClick = True
        Me.Button_DebugMode.Name = "Button_DebugMode"
        Me.Button_DebugMode.Text = "Debug Mode"
        '
        'BT_PrintingTable
        '
        Me.BT_PrintingTable.Name = "BT_PrintingTable"
        Me.BT_PrintingTable.Text = "Show Printing Table"
        '
        'BT_ArtikelGen
        '
        Me.BT_ArtikelGen.Enabled = False
        Me.BT_ArtikelGen.Name = "BT_ArtikelGen"
        Me.BT_ArtikelGen.Text = "Artikel Generator"
        '
        'BT_Userverwaltung
        '
        Me.BT_Userverwaltung.BeginGroup = True
        Me.BT_Userverwaltung.Image = CType(resources.GetObject("BT_Userverwaltung.Image"), System.Drawing.Image)
        Me.BT_Userverwaltung.Name = "BT_Userverwaltung"
        Me.BT_Userverwaltung.Text = "Benutzerverwaltung"
        '
        'BT_Besitzer
        '
        Me.BT_Besitzer.Image = CType(resources.GetObject("BT_Besitzer.Image"), System.Drawing.Image)
        Me.BT_Besitzer.Name = "BT_Besitzer"
        Me.BT_Besitzer.Text = "Schreibsperre / Besitzer"
        '
        'ButtonItem_AES
        '
        Me.ButtonItem_AES.Image = CType(resources.GetObject("ButtonItem_AES.Image"), System.Drawing.Image)
        Me.ButtonItem_AES.Name = "ButtonItem_AES"
        Me.ButtonItem_AES.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem28, Me.ButtonItem29})
        Me.ButtonItem_AES.Text = "AES Security..."
        '
        'ButtonItem28
        '
        Me.ButtonItem28.Name = "ButtonItem28"
        Me.ButtonItem28.Text = "t_VerschluesselungAktivieren"
        '
        'ButtonItem29
        '
        Me.ButtonItem29.Name = "ButtonItem29"
        Me.ButtonItem29.Text = "t_VerschluesselungAusschalten"
        '
        'BT_UserDataPath
        '
        Me.BT_UserDataPath.Name = "BT_UserDataPath"
        Me.BT_UserDataPath.Text = "User Data Path"
        '
        'BT_ListScanner
        '
        Me.BT_ListScanner.Name = "BT_ListScanner"
        Me.BT_ListScanner.Text = "Dyn. List Scanner"
        '
        'ButtonItem_Del0Bestand
        '
        Me.ButtonItem_Del0Bestand.Name = "ButtonItem_Del0Bestand"
        Me.ButtonItem_Del0Bestand.Text = "t_NullBestandloeschen"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.BeginGroup = True
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_LockShow, Me.BT_LockEnable})
        Me.ButtonItem9.Text = "Datensatzsperren"
        '
        'BT_LockShow
        '
        Me.BT_LockShow.Name = "BT_LockShow"
        Me.BT_LockShow.Text = "Alle Anzeigen"
        '
        'BT_LockEnable
        '
        Me.BT_LockEnable.Enabled = False
        Me.BT_LockEnable.Name = "BT_LockEnable"
        Me.BT_LockEnable.Text = "Alle LOCKS Aufheben"
        '
        'BT_Service
        '
        Me.BT_Service.BeginGroup = True
        Me.BT_Service.Name = "BT_Service"
        Me.BT_Service.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_OpenServiceFolder, Me.BT_DelConfig, Me.BT_DelSerialNo})
        Me.BT_Service.Text = "Service"
        '
        'BT_OpenServiceFolder
        '
        Me.BT_OpenServiceFolder.Name = "BT_OpenServiceFolder"
        Me.BT_OpenServiceFolder.Text = "Open Service Folder"
        '
        'BT_DelConfig
        '
        Me.BT_DelConfig.BeginGroup = True
        Me.BT_DelConfig.Name = "BT_DelConfig"
        Me.BT_DelConfig.Text = "t_DelecteConfig"
        '
        'BT_DelSerialNo
        '
        Me.BT_DelSerialNo.Name = "BT_DelSerialNo"
        Me.BT_DelSerialNo.Text = "t_DeleteSerial"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.Text = "Test"
        Me.ButtonItem23.Visible = False
        '
        'BT_ConfigReload
        '
        Me.BT_ConfigReload.BeginGroup = True
        Me.BT_ConfigReload.Name = "BT_ConfigReload"
        Me.BT_ConfigReload.Text = "Konfiguration neu laden"
        '
        'BT_Config
        '
        Me.BT_Config.Image = CType(resources.GetObject("BT_Config.Image"), System.Drawing.Image)
        Me.BT_Config.Name = "BT_Config"
        Me.BT_Config.Text = "Settings"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.AutoExpandOnClick = True
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.ShowSubItems = False
        Me.ButtonItem8.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_Info, Me.BT_InstModule, Me.BT_User})
        Me.ButtonItem8.Text = "?"
        '
        'BT_Info
        '
        Me.BT_Info.Name = "BT_Info"
        Me.BT_Info.Symbol = ChrW(&HF1D1)
        Me.BT_Info.Text = "Info"
        '
        'BT_InstModule
        '
        Me.BT_InstModule.BeginGroup = True
        Me.BT_InstModule.Name = "BT_InstModule"
        Me.BT_InstModule.Symbol = ChrW(&HF046)
        Me.BT_InstModule.Text = "t_Installierte_Module"
        '
        'BT_User
        '
        Me.BT_User.BeginGroup = True
        Me.BT_User.Name = "BT_User"
        Me.BT_User.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LB_User1, Me.TextBoxUser, Me.LabelItem1, Me.TextBoxPassword})
        Me.BT_User.Symbol = ChrW(&HF1D0)
        Me.BT_User.Text = "t_LabelUser"
        '
        'LB_User1
        '
        Me.LB_User1.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LB_User1.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LB_User1.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LB_User1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LB_User1.Name = "LB_User1"
        Me.LB_User1.PaddingBottom = 1
        Me.LB_User1.PaddingLeft = 10
        Me.LB_User1.PaddingTop = 1
        Me.LB_User1.SingleLineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.LB_User1.Text = "t_LabelUser"
        Me.LB_User1.Width = 200
        '
        'TextBoxUser
        '
        Me.TextBoxUser.Name = "TextBoxUser"
        Me.TextBoxUser.Text = "TextBoxItem1"
        Me.TextBoxUser.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'LabelItem1
        '
        Me.LabelItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LabelItem1.BeginGroup = True
        Me.LabelItem1.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem1.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.PaddingBottom = 1
        Me.LabelItem1.PaddingLeft = 10
        Me.LabelItem1.PaddingTop = 1
        Me.LabelItem1.SingleLineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.LabelItem1.Text = "Password"
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPassword.Text = "TextBoxItem1"
        Me.TextBoxPassword.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.Location = New System.Drawing.Point(389, 624)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(194, 57)
        Me.ReflectionLabel1.TabIndex = 84
        Me.ReflectionLabel1.Text = "<b><font size=""+6""><i>NX</i><font color=""#B02B2C"">PELLERIX-Lite2-WIN</font></font></b>"
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.AllowUserToOrderColumns = True
        Me.DataGridViewX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Idx, Me.MaterialGroup, Me.ArtNr, Me.ArtText, Me.StockQty, Me.MinStockQty, Me.StorageLocation, Me.PR1, Me.SumPR1, Me.PR2, Me.SumPR2, Me.ScaleUnit, Me.Supplier, Me.Note, Me.TextF1, Me.TextF2, Me.TextF3, Me.TextF4, Me.TextF5, Me.TextF6, Me.DT1, Me.DT2, Me.DT3, Me.Num1, Me.Num2, Me.Num3, Me.Color1, Me.Picture1, Me.Partlist, Me.HomeDir, Me.Marker1})
        Me.DataGridViewX1.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewX1.EnableHeadersVisualStyles = False
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(0, 40)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewX1.RowTemplate.Height = 24
        Me.DataGridViewX1.Size = New System.Drawing.Size(823, 401)
        Me.DataGridViewX1.TabIndex = 59
        '
        'Idx
        '
        Me.Idx.DataPropertyName = "Idx"
        Me.Idx.HeaderText = "Index"
        Me.Idx.Name = "Idx"
        '
        'MaterialGroup
        '
        Me.MaterialGroup.DataPropertyName = "MaterialGroup"
        Me.MaterialGroup.HeaderText = "MaterialGroup"
        Me.MaterialGroup.Name = "MaterialGroup"
        '
        'ArtNr
        '
        Me.ArtNr.DataPropertyName = "ArtNr"
        Me.ArtNr.HeaderText = "ArtNr"
        Me.ArtNr.Name = "ArtNr"
        '
        'ArtText
        '
        Me.ArtText.DataPropertyName = "ArtText"
        Me.ArtText.HeaderText = "ArtText"
        Me.ArtText.Name = "ArtText"
        '
        'StockQty
        '
        Me.StockQty.DataPropertyName = "StockQty"
        Me.StockQty.HeaderText = "StockQty"
        Me.StockQty.Name = "StockQty"
        '
        'MinStockQty
        '
        Me.MinStockQty.DataPropertyName = "MinStockQty"
        Me.MinStockQty.HeaderText = "MinStockQty"
        Me.MinStockQty.Name = "MinStockQty"
        '
        'StorageLocation
        '
        Me.StorageLocation.DataPropertyName = "StorageLocation"
        Me.StorageLocation.HeaderText = "StorageLocation"
        Me.StorageLocation.Name = "StorageLocation"
        '
        'PR1
        '
        Me.PR1.DataPropertyName = "PR1"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.PR1.DefaultCellStyle = DataGridViewCellStyle11
        Me.PR1.HeaderText = "PR1"
        Me.PR1.Name = "PR1"
        '
        'SumPR1
        '
        Me.SumPR1.DataPropertyName = "SumPR1"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.SumPR1.DefaultCellStyle = DataGridViewCellStyle12
        Me.SumPR1.HeaderText = "SumPR1"
        Me.SumPR1.Name = "SumPR1"
        '
        'PR2
        '
        Me.PR2.DataPropertyName = "PR2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.PR2.DefaultCellStyle = DataGridViewCellStyle13
        Me.PR2.HeaderText = "PR2"
        Me.PR2.Name = "PR2"
        '
        'SumPR2
        '
        Me.SumPR2.DataPropertyName = "SumPR2"
        Me.SumPR2.HeaderText = "SumPR2"
        Me.SumPR2.Name = "SumPR2"
        '
        'ScaleUnit
        '
        Me.ScaleUnit.DataPropertyName = "ScaleUnit"
        Me.ScaleUnit.HeaderText = "ScaleUnit"
        Me.ScaleUnit.Name = "ScaleUnit"
        '
        'Supplier
        '
        Me.Supplier.DataPropertyName = "Supplier"
        Me.Supplier.HeaderText = "Supplier"
        Me.Supplier.Name = "Supplier"
        '
        'Note
        '
        Me.Note.DataPropertyName = "Note"
        Me.Note.HeaderText = "Note"
        Me.Note.Name = "Note"
        '
        'TextF1
        '
        Me.TextF1.DataPropertyName = "TextF1"
        Me.TextF1.HeaderText = "TextF1"
        Me.TextF1.Name = "TextF1"
        '
        'TextF2
        '
        Me.TextF2.DataPropertyName = "TextF2"
        Me.TextF2.HeaderText = "TextF2"
        Me.TextF2.Name = "TextF2"
        '
        'TextF3
        '
        Me.TextF3.DataPropertyName = "TextF3"
        Me.TextF3.HeaderText = "TextF3"
        Me.TextF3.Name = "TextF3"
        '
        'TextF4
        '
        Me.TextF4.DataPropertyName = "TextF4"
        Me.TextF4.HeaderText = "TextF4"
        Me.TextF4.Name = "TextF4"
        '
        'TextF5
        '
        Me.TextF5.DataPropertyName = "TextF5"
        Me.TextF5.HeaderText = "TextF5"
        Me.TextF5.Name = "TextF5"
        '
        'TextF6
        '
        Me.TextF6.DataPropertyName = "TextF6"
        Me.TextF6.HeaderText = "TextF6"
        Me.TextF6.Name = "TextF6"
        '
        'DT1
        '
        Me.DT1.DataPropertyName = "DT1"
        Me.DT1.HeaderText = "DT1"
        Me.DT1.Name = "DT1"
        '
        'DT2
        '
        Me.DT2.DataPropertyName = "DT2"
        Me.DT2.HeaderText = "DT2"
        Me.DT2.Name = "DT2"
        '
        'DT3
        '
        Me.DT3.DataPropertyName = "DT3"
        Me.DT3.HeaderText = "DT3"
        Me.DT3.Name = "DT3"
        '
        'Num1
        '
        Me.Num1.DataPropertyName = "NUM1"
        Me.Num1.HeaderText = "Num1"
        Me.Num1.Name = "Num1"
        '
        'Num2
        '
        Me.Num2.DataPropertyName = "NUM2"
        Me.Num2.HeaderText = "Num2"
        Me.Num2.Name = "Num2"
        '
        'Num3
        '
        Me.Num3.DataPropertyName = "NUM3"
        Me.Num3.HeaderText = "Num3"
        Me.Num3.Name = "Num3"
        '
        'Color1
        '
        Me.Color1.DataPropertyName = "Color1"
        Me.Color1.HeaderText = "Color1"
        Me.Color1.Name = "Color1"
        '
        'Picture1
        '
        Me.Picture1.DataPropertyName = "Picture1"
        Me.Picture1.HeaderText = "Picture1"
        Me.Picture1.Name = "Picture1"
        '
        'Partlist
        '
        Me.Partlist.DataPropertyName = "Partlist"
        Me.Partlist.HeaderText = "Partlist"
        Me.Partlist.Name = "Partlist"
        '
        'HomeDir
        '
        Me.HomeDir.DataPropertyName = "HomeDir"
        Me.HomeDir.HeaderText = "HomeDir"
        Me.HomeDir.Name = "HomeDir"
        '
        'Marker1
        '
        Me.Marker1.HeaderText = "Marker1"
        Me.Marker1.Name = "Marker1"
        Me.Marker1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Marker1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'dgv1
        '
        Me.dgv1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv1.Cursor = System.Windows.Forms.Cursors.No
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv1.DefaultCellStyle = DataGridViewCellStyle15
        Me.dgv1.Location = New System.Drawing.Point(50, 71)
        Me.dgv1.Margin = New System.Windows.Forms.Padding(4)
        Me.dgv1.Name = "dgv1"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv1.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.dgv1.RowTemplate.Height = 24
        Me.dgv1.Size = New System.Drawing.Size(467, 152)
        Me.dgv1.TabIndex = 56
        Me.dgv1.TabStop = False
        Me.dgv1.Visible = False
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.Controls.Add(Me.Bar2)
        Me.Panel6.Location = New System.Drawing.Point(266, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(555, 31)
        Me.Panel6.TabIndex = 60
        '
        'Bar2
        '
        Me.Bar2.AntiAlias = True
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar2.IsMaximized = False
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_Datensatz, Me.ButtonItem5, Me.ButtonItem16, Me.BT_Schnellwahl, Me.ButtonItem_Lagerort, Me.ButtonItem_Warengruppe})
        Me.Bar2.ItemSpacing = 10
        Me.Bar2.Location = New System.Drawing.Point(0, 0)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(555, 25)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar2.TabIndex = 0
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'BT_Datensatz
        '
        Me.BT_Datensatz.AutoExpandOnClick = True
        Me.BT_Datensatz.Name = "BT_Datensatz"
        Me.BT_Datensatz.ShowSubItems = False
        Me.BT_Datensatz.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_Markieren, Me.BT_MarkAll, Me.BT_DelItem, Me.BT_DetailsItem})
        Me.BT_Datensatz.Text = "BT_Datensatz"
        '
        'BT_Markieren
        '
        Me.BT_Markieren.Name = "BT_Markieren"
        Me.BT_Markieren.Text = "BT_Markieren"
        '
        'BT_MarkAll
        '
        Me.BT_MarkAll.Name = "BT_MarkAll"
        Me.BT_MarkAll.Text = "BT_MarkAll"
        '
        'BT_DelItem
        '
        Me.BT_DelItem.BeginGroup = True
        Me.BT_DelItem.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BT_DelItem.Image = CType(resources.GetObject("BT_DelItem.Image"), System.Drawing.Image)
        Me.BT_DelItem.Name = "BT_DelItem"
        Me.BT_DelItem.Text = "BT_DelItem"
        '
        'BT_DetailsItem
        '
        Me.BT_DetailsItem.BeginGroup = True
        Me.BT_DetailsItem.Image = CType(resources.GetObject("BT_DetailsItem.Image"), System.Drawing.Image)
        Me.BT_DetailsItem.Name = "BT_DetailsItem"
        Me.BT_DetailsItem.Text = "Details"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.AutoExpandOnClick = True
        Me.ButtonItem5.BeginGroup = True
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.ShowSubItems = False
        Me.ButtonItem5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem6, Me.ButtonItem15})
        Me.ButtonItem5.Text = "t_Suchen_Header"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.AutoExpandOnClick = True
        Me.ButtonItem16.BeginGroup = True
        Me.ButtonItem16.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem16.Image = CType(resources.GetObject("ButtonItem16.Image"), System.Drawing.Image)
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.ShowSubItems = False
        Me.ButtonItem16.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BTx1_ArtNr, Me.BTx1_ArtText, Me.BTx1_Wg, Me.BTx1_Lagerort, Me.BTx1_Lieferant, Me.BTx1_Notiz, Me.BTx1_Bestand, Me.BTx1_MBest, Me.BTx1_Preis1, Me.BTx1_Preis2, Me.BTx1_F1, Me.BTx1_F2, Me.BTx1_F3, Me.BTx1_F4, Me.BTx1_F5, Me.BTx1_F6, Me.BTx1_Num1, Me.BTx1_Num2, Me.BTx1_Num3, Me.ButtonItem4})
        Me.ButtonItem16.Text = "Filter..."
        '
        'BTx1_Lieferant
        '
        Me.BTx1_Lieferant.Name = "BTx1_Lieferant"
        Me.BTx1_Lieferant.Text = "xxLieferant"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.BeginGroup = True
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Variable Filter..."
        '
        'BT_Schnellwahl
        '
        Me.BT_Schnellwahl.BeginGroup = True
        Me.BT_Schnellwahl.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BT_Schnellwahl.Image = CType(resources.GetObject("BT_Schnellwahl.Image"), System.Drawing.Image)
        Me.BT_Schnellwahl.Name = "BT_Schnellwahl"
        Me.BT_Schnellwahl.Text = "t_QuickSelect"
        '
        'ButtonItem_Lagerort
        '
        Me.ButtonItem_Lagerort.Name = "ButtonItem_Lagerort"
        Me.ButtonItem_Lagerort.Text = "Lagerorte"
        '
        'ButtonItem_Warengruppe
        '
        Me.ButtonItem_Warengruppe.Name = "ButtonItem_Warengruppe"
        Me.ButtonItem_Warengruppe.Text = "Warengruppen"
        '
        'Panel_Tabelle
        '
        Me.Panel_Tabelle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_Tabelle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Tabelle.Controls.Add(Me.dgv1)
        Me.Panel_Tabelle.Controls.Add(Me.ButtonX2)
        Me.Panel_Tabelle.Controls.Add(Me.Panel8)
        Me.Panel_Tabelle.Controls.Add(Me.Panel6)
        Me.Panel_Tabelle.Controls.Add(Me.DataGridViewX1)
        Me.Panel_Tabelle.Location = New System.Drawing.Point(11, 144)
        Me.Panel_Tabelle.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel_Tabelle.Name = "Panel_Tabelle"
        Me.Panel_Tabelle.Size = New System.Drawing.Size(826, 473)
        Me.Panel_Tabelle.TabIndex = 72
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(6, 447)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(81, 19)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ButtonX2.TabIndex = 103
        Me.ButtonX2.Text = "Calc"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.BindingNavigatorEx1)
        Me.Panel8.Location = New System.Drawing.Point(3, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(257, 31)
        Me.Panel8.TabIndex = 61
        '
        'BindingNavigatorEx1
        '
        Me.BindingNavigatorEx1.AntiAlias = True
        Me.BindingNavigatorEx1.BindingSource = Me.BindingSource1
        Me.BindingNavigatorEx1.CountLabel = Me.BindingNavigatorCountItem
        Me.BindingNavigatorEx1.CountLabelFormat = "/ {0}"
        Me.BindingNavigatorEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BindingNavigatorEx1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorEx1.IsMaximized = False
        Me.BindingNavigatorEx1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.LabelItem_Max1, Me.LabelItem_MaxValue})
        Me.BindingNavigatorEx1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorEx1.MoveFirstButton = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigatorEx1.MoveLastButton = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorEx1.MoveNextButton = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigatorEx1.MovePreviousButton = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigatorEx1.Name = "BindingNavigatorEx1"
        Me.BindingNavigatorEx1.PaddingBottom = 3
        Me.BindingNavigatorEx1.PositionTextBox = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorEx1.Size = New System.Drawing.Size(257, 27)
        Me.BindingNavigatorEx1.Stretch = True
        Me.BindingNavigatorEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BindingNavigatorEx1.TabIndex = 0
        Me.BindingNavigatorEx1.TabStop = False
        Me.BindingNavigatorEx1.Text = "BindingNavigatorEx1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        Me.BindingNavigatorMoveFirstItem.Tooltip = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        Me.BindingNavigatorMovePreviousItem.Tooltip = "Move previous"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.BeginGroup = True
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Text = "-1"
        Me.BindingNavigatorPositionItem.TextBoxWidth = 54
        Me.BindingNavigatorPositionItem.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.BeginGroup = True
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        Me.BindingNavigatorMoveNextItem.Tooltip = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        Me.BindingNavigatorMoveLastItem.Tooltip = "Move last"
        '
        'LabelItem_Max1
        '
        Me.LabelItem_Max1.Name = "LabelItem_Max1"
        Me.LabelItem_Max1.Text = "Max:"
        Me.LabelItem_Max1.Visible = False
        '
        'LabelItem_MaxValue
        '
        Me.LabelItem_MaxValue.Name = "LabelItem_MaxValue"
        Me.LabelItem_MaxValue.Text = "∞"
        Me.LabelItem_MaxValue.Visible = False
        '
        'GroupPanel_ArtItem
        '
        '
        '
        '
        Me.GroupPanel_ArtItem.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_ArtItem.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_ArtItem.Controls.Add(Me.TB_ArtT1)
        Me.GroupPanel_ArtItem.Controls.Add(Me.ButtonX_Details)
        Me.GroupPanel_ArtItem.Controls.Add(Me.PictureBox1)
        Me.GroupPanel_ArtItem.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_ArtItem.Location = New System.Drawing.Point(445, 27)
        Me.GroupPanel_ArtItem.Name = "GroupPanel_ArtItem"
        Me.GroupPanel_ArtItem.Size = New System.Drawing.Size(358, 110)
        '
        '
        '
        Me.GroupPanel_ArtItem.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_ArtItem.Style.BackColorGradientAngle = 90
        Me.GroupPanel_ArtItem.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_ArtItem.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ArtItem.Style.BorderBottomWidth = 1
        Me.GroupPanel_ArtItem.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_ArtItem.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ArtItem.Style.BorderLeftWidth = 1
        Me.GroupPanel_ArtItem.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ArtItem.Style.BorderRightWidth = 1
        Me.GroupPanel_ArtItem.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ArtItem.Style.BorderTopWidth = 1
        Me.GroupPanel_ArtItem.Style.CornerDiameter = 4
        Me.GroupPanel_ArtItem.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_ArtItem.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_ArtItem.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_ArtItem.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_ArtItem.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_ArtItem.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_ArtItem.TabIndex = 62
        Me.GroupPanel_ArtItem.Text = "#"
        '
        'TB_ArtT1
        '
        '
        '
        '
        Me.TB_ArtT1.Border.Class = "TextBoxBorder"
        Me.TB_ArtT1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_ArtT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_ArtT1.Location = New System.Drawing.Point(91, 3)
        Me.TB_ArtT1.Name = "TB_ArtT1"
        Me.TB_ArtT1.PreventEnterBeep = True
        Me.TB_ArtT1.ReadOnly = True
        Me.TB_ArtT1.Size = New System.Drawing.Size(258, 22)
        Me.TB_ArtT1.TabIndex = 2
        Me.TB_ArtT1.TabStop = False
        '
        'PanelEx_Sql
        '
        Me.PanelEx_Sql.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelEx_Sql.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx_Sql.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.PanelEx_Sql.Controls.Add(Me.ButtonX_SqlRefresh)
        Me.PanelEx_Sql.Controls.Add(Me.RB_SqlConnection)
        Me.PanelEx_Sql.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx_Sql.Location = New System.Drawing.Point(389, 687)
        Me.PanelEx_Sql.Name = "PanelEx_Sql"
        Me.PanelEx_Sql.Size = New System.Drawing.Size(180, 69)
        Me.PanelEx_Sql.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx_Sql.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx_Sql.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx_Sql.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx_Sql.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx_Sql.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx_Sql.Style.GradientAngle = 90
        Me.PanelEx_Sql.TabIndex = 91
        Me.PanelEx_Sql.Visible = False
        '
        'ButtonX_SqlRefresh
        '
        Me.ButtonX_SqlRefresh.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_SqlRefresh.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_SqlRefresh.Location = New System.Drawing.Point(14, 26)
        Me.ButtonX_SqlRefresh.Name = "ButtonX_SqlRefresh"
        Me.ButtonX_SqlRefresh.Size = New System.Drawing.Size(133, 31)
        Me.ButtonX_SqlRefresh.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ButtonX_SqlRefresh.TabIndex = 49
        Me.ButtonX_SqlRefresh.Text = "SQL Refresh!"
        '
        'RB_SqlConnection
        '
        Me.RB_SqlConnection.AutoCheck = False
        Me.RB_SqlConnection.AutoSize = True
        Me.RB_SqlConnection.BackColor = System.Drawing.Color.Transparent
        Me.RB_SqlConnection.Checked = True
        Me.RB_SqlConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_SqlConnection.Location = New System.Drawing.Point(3, 3)
        Me.RB_SqlConnection.Name = "RB_SqlConnection"
        Me.RB_SqlConnection.Size = New System.Drawing.Size(119, 17)
        Me.RB_SqlConnection.TabIndex = 2
        Me.RB_SqlConnection.Text = "SQL Mode Running"
        Me.RB_SqlConnection.UseVisualStyleBackColor = False
        '
        'GroupPanel_SuchenFinden
        '
        '
        '
        '
        Me.GroupPanel_SuchenFinden.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_SuchenFinden.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_SuchenFinden.Controls.Add(Me.BT_SearchMehr)
        Me.GroupPanel_SuchenFinden.Controls.Add(Me.TextBoxX_SearchArtNr)
        Me.GroupPanel_SuchenFinden.Controls.Add(Me.BT_SearchArtText)
        Me.GroupPanel_SuchenFinden.Controls.Add(Me.BT_SearchArtNr)
        Me.GroupPanel_SuchenFinden.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_SuchenFinden.Location = New System.Drawing.Point(0, 27)
        Me.GroupPanel_SuchenFinden.Name = "GroupPanel_SuchenFinden"
        Me.GroupPanel_SuchenFinden.Size = New System.Drawing.Size(439, 55)
        '
        '
        '
        Me.GroupPanel_SuchenFinden.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_SuchenFinden.Style.BackColorGradientAngle = 90
        Me.GroupPanel_SuchenFinden.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_SuchenFinden.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_SuchenFinden.Style.BorderBottomWidth = 1
        Me.GroupPanel_SuchenFinden.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_SuchenFinden.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_SuchenFinden.Style.BorderLeftWidth = 1
        Me.GroupPanel_SuchenFinden.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_SuchenFinden.Style.BorderRightWidth = 1
        Me.GroupPanel_SuchenFinden.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_SuchenFinden.Style.BorderTopWidth = 1
        Me.GroupPanel_SuchenFinden.Style.CornerDiameter = 4
        Me.GroupPanel_SuchenFinden.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_SuchenFinden.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_SuchenFinden.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_SuchenFinden.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_SuchenFinden.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_SuchenFinden.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_SuchenFinden.TabIndex = 0
        Me.GroupPanel_SuchenFinden.Text = "t_SuchenFinden"
        '
        'Bar_StatusLine
        '
        Me.Bar_StatusLine.AntiAlias = True
        Me.Bar_StatusLine.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.Bar_StatusLine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar_StatusLine.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar_StatusLine.IsMaximized = False
        Me.Bar_StatusLine.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem_DataFile, Me.LabelItem_SQL, Me.LabelItem_Symbol, Me.CheckBox_AutoSave, Me.CheckBox_AutoBackup, Me.LabelItem_Filter})
        Me.Bar_StatusLine.ItemSpacing = 5
        Me.Bar_StatusLine.Location = New System.Drawing.Point(0, 786)
        Me.Bar_StatusLine.Name = "Bar_StatusLine"
        Me.Bar_StatusLine.Size = New System.Drawing.Size(1008, 26)
        Me.Bar_StatusLine.Stretch = True
        Me.Bar_StatusLine.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.Bar_StatusLine.TabIndex = 87
        Me.Bar_StatusLine.TabStop = False
        Me.Bar_StatusLine.Text = "Bar3"
        '
        'LabelItem_DataFile
        '
        Me.LabelItem_DataFile.Name = "LabelItem_DataFile"
        Me.LabelItem_DataFile.Text = "File?"
        '
        'LabelItem_SQL
        '
        Me.LabelItem_SQL.BeginGroup = True
        Me.LabelItem_SQL.Name = "LabelItem_SQL"
        Me.LabelItem_SQL.Text = "SQL?"
        '
        'LabelItem_Symbol
        '
        Me.LabelItem_Symbol.BeginGroup = True
        Me.LabelItem_Symbol.Name = "LabelItem_Symbol"
        Me.LabelItem_Symbol.Text = "Symbol"
        '
        'CheckBox_AutoSave
        '
        Me.CheckBox_AutoSave.AutoCheck = False
        Me.CheckBox_AutoSave.BeginGroup = True
        Me.CheckBox_AutoSave.CheckBoxImageChecked = CType(resources.GetObject("CheckBox_AutoSave.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CheckBox_AutoSave.Name = "CheckBox_AutoSave"
        Me.CheckBox_AutoSave.Text = "AutoSave!"
        '
        'CheckBox_AutoBackup
        '
        Me.CheckBox_AutoBackup.AutoCheck = False
        Me.CheckBox_AutoBackup.CheckBoxImageChecked = CType(resources.GetObject("CheckBox_AutoBackup.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CheckBox_AutoBackup.Name = "CheckBox_AutoBackup"
        Me.CheckBox_AutoBackup.Text = "AutoBackup"
        '
        'LabelItem_Filter
        '
        Me.LabelItem_Filter.BeginGroup = True
        Me.LabelItem_Filter.Name = "LabelItem_Filter"
        Me.LabelItem_Filter.Text = "Filter OFF"
        '
        'GroupPanel_1ClickFilter
        '
        Me.GroupPanel_1ClickFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GroupPanel_1ClickFilter.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_1ClickFilter.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_1ClickFilter.Controls.Add(Me.ButtonX1)
        Me.GroupPanel_1ClickFilter.Controls.Add(Me.TextBoxX_1ClickFilterSearchValue)
        Me.GroupPanel_1ClickFilter.Controls.Add(Me.LabelX_1ClickFilterSearchType)
        Me.GroupPanel_1ClickFilter.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_1ClickFilter.Location = New System.Drawing.Point(13, 667)
        Me.GroupPanel_1ClickFilter.Name = "GroupPanel_1ClickFilter"
        Me.GroupPanel_1ClickFilter.Size = New System.Drawing.Size(206, 67)
        '
        '
        '
        Me.GroupPanel_1ClickFilter.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_1ClickFilter.Style.BackColorGradientAngle = 90
        Me.GroupPanel_1ClickFilter.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_1ClickFilter.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_1ClickFilter.Style.BorderBottomWidth = 1
        Me.GroupPanel_1ClickFilter.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_1ClickFilter.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_1ClickFilter.Style.BorderLeftWidth = 1
        Me.GroupPanel_1ClickFilter.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_1ClickFilter.Style.BorderRightWidth = 1
        Me.GroupPanel_1ClickFilter.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_1ClickFilter.Style.BorderTopWidth = 1
        Me.GroupPanel_1ClickFilter.Style.CornerDiameter = 4
        Me.GroupPanel_1ClickFilter.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_1ClickFilter.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_1ClickFilter.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_1ClickFilter.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_1ClickFilter.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_1ClickFilter.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_1ClickFilter.TabIndex = 95
        Me.GroupPanel_1ClickFilter.Text = "AUTO Filter"
        '
        'TextBoxX_1ClickFilterSearchValue
        '
        '
        '
        '
        Me.TextBoxX_1ClickFilterSearchValue.Border.Class = "TextBoxBorder"
        Me.TextBoxX_1ClickFilterSearchValue.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_1ClickFilterSearchValue.Location = New System.Drawing.Point(3, 7)
        Me.TextBoxX_1ClickFilterSearchValue.Name = "TextBoxX_1ClickFilterSearchValue"
        Me.TextBoxX_1ClickFilterSearchValue.PreventEnterBeep = True
        Me.TextBoxX_1ClickFilterSearchValue.Size = New System.Drawing.Size(141, 20)
        Me.TextBoxX_1ClickFilterSearchValue.TabIndex = 1
        Me.TextBoxX_1ClickFilterSearchValue.TabStop = False
        '
        'LabelX_1ClickFilterSearchType
        '
        Me.LabelX_1ClickFilterSearchType.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_1ClickFilterSearchType.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_1ClickFilterSearchType.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX_1ClickFilterSearchType.Location = New System.Drawing.Point(3, 29)
        Me.LabelX_1ClickFilterSearchType.Name = "LabelX_1ClickFilterSearchType"
        Me.LabelX_1ClickFilterSearchType.Size = New System.Drawing.Size(141, 16)
        Me.LabelX_1ClickFilterSearchType.TabIndex = 0
        Me.LabelX_1ClickFilterSearchType.Text = "---"
        '
        'PictureBox_Logo
        '
        Me.PictureBox_Logo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Logo.Location = New System.Drawing.Point(598, 627)
        Me.PictureBox_Logo.Name = "PictureBox_Logo"
        Me.PictureBox_Logo.Size = New System.Drawing.Size(240, 107)
        Me.PictureBox_Logo.TabIndex = 99
        Me.PictureBox_Logo.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1008, 812)
        Me.Controls.Add(Me.PictureBox_Logo)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.GroupPanel_ArtItem)
        Me.Controls.Add(Me.GroupPanel_SuchenFinden)
        Me.Controls.Add(Me.ReflectionLabel1)
        Me.Controls.Add(Me.PanelEx_Sql)
        Me.Controls.Add(Me.GroupPanel_1ClickFilter)
        Me.Controls.Add(Me.Bar_StatusLine)
        Me.Controls.Add(Me.Panel_Tabelle)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelLicense)
        Me.Controls.Add(Me.TBLicense)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.GroupPanel_Aktion)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.Text = "xxxxx"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupPanel_Aktion.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Tabelle.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel_ArtItem.ResumeLayout(False)
        Me.PanelEx_Sql.ResumeLayout(False)
        Me.PanelEx_Sql.PerformLayout()
        Me.GroupPanel_SuchenFinden.ResumeLayout(False)
        CType(Me.Bar_StatusLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel_1ClickFilter.ResumeLayout(False)
        CType(Me.BindingSourceLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
