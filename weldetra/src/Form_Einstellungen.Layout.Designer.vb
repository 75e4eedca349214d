Namespace weldetra
Partial Class Form_Einstellungen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Einstellungen))
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBoxButtonQuickSearch2 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBoxButtonQuickSearch = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TB_Inv = New System.Windows.Forms.TextBox()
        Me.TB_Zugang = New System.Windows.Forms.TextBox()
        Me.TB_Abgang = New System.Windows.Forms.TextBox()
        Me.NumericUpDownAutoMenge = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_Currency = New System.Windows.Forms.ComboBox()
        Me.CheckBoxShowIndex = New System.Windows.Forms.CheckBox()
        Me.ComboBox_AutoSave = New System.Windows.Forms.ComboBox()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel11 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel_BarcodePrinting = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TB_TemplateLoc = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_TemplateArt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem11 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel_BestandsCheck = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CheckBoxAutoMbm = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel_Umlagerung = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.CheckBoxUnterlager = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TbLagerplatzDelimiter = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel_Inventur = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CBInventurDiff = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox_AutoSave = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CB_AutoBackup = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBox_Autosave = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SuperTabItem5 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel8 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel13 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.TB_EP2Text = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.TB_EP1Text = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CB_ExternalProcess = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel_LastBooking = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CheckBoxX_LastBookingReport = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX_SaveHeaderLine1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TextBoxX_LastBookingFile = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem8 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel19 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TB_HistoryType = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DGVxKonfig = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ColFeldname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColHeadertext = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColVisible = New DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn()
        Me.ColDisplayIndex = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel18 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.RichTextBox_Einheit = New System.Windows.Forms.RichTextBox()
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.CheckBoxWarningBestand = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxLogSWStartStop = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxSearchAutoSuggest = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CBAutoDetails = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CBSimpleChangeLagerort = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CBTableReadOnly = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel14 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX_Inventur = New DevComponents.DotNetBar.LabelX()
        Me.LabelX_Zugang = New DevComponents.DotNetBar.LabelX()
        Me.LabelX_Abgang = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CheckBoxDoubleArtNo = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxAutoArtNr = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CBShowGroupboxCalc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxFormDetailsTabPrice = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CheckBoxX_MenuMindestbestand = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX_MenuLagerwert = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel9 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.CheckBoxAccountingAddonInput = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonDefault1 = New System.Windows.Forms.Button()
        Me.CheckBoxX_ExterneDaten = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX_Umlag = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX_Inventur = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TBButtonAbgang = New System.Windows.Forms.TextBox()
        Me.TBButtonUmlagerung = New System.Windows.Forms.TextBox()
        Me.CheckBoxX_Zugang = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX_Abgang = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TBButtonInventur = New System.Windows.Forms.TextBox()
        Me.TBButtonZugang = New System.Windows.Forms.TextBox()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CBAutoMenge = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SuperTabItem9 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel10 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel_SQL = New System.Windows.Forms.Panel()
        Me.GroupPanel17 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TB_SQLUpdate = New System.Windows.Forms.RichTextBox()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel16 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel15 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TB_SQLUser = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_SQLLog = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_SQLData = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem10 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.CheckBoxTuneUp = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel7 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel12 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ListViewEx_Printing = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabItem7 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel6 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel11 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CB_Enc1252 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_Enc1251 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_Enc949 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_Enc936 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_Enc932 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_Enc00 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SuperTabItem6 = New DevComponents.DotNetBar.SuperTabItem()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.CB_SaveKonfig = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LB_INIFile = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem_ZahlenEinheiten = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel12 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel20 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LB_DecimalQty = New DevComponents.DotNetBar.LabelX()
        Me.TB_DecimalQty = New DevComponents.DotNetBar.Controls.TextBoxX()
        CType(Me.NumericUpDownAutoMenge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel11.SuspendLayout()
        Me.GroupPanel_BarcodePrinting.SuspendLayout()
        Me.SuperTabControlPanel5.SuspendLayout()
        Me.GroupPanel_BestandsCheck.SuspendLayout()
        Me.GroupPanel_Umlagerung.SuspendLayout()
        Me.GroupPanel_Inventur.SuspendLayout()
        Me.GroupBox_AutoSave.SuspendLayout()
        Me.SuperTabControlPanel8.SuspendLayout()
        Me.GroupPanel13.SuspendLayout()
        Me.GroupPanel_LastBooking.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.GroupPanel19.SuspendLayout()
        CType(Me.DGVxKonfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.GroupPanel18.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        Me.GroupPanel14.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.SuperTabControlPanel9.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        Me.SuperTabControlPanel10.SuspendLayout()
        Me.Panel_SQL.SuspendLayout()
        Me.GroupPanel17.SuspendLayout()
        Me.GroupPanel16.SuspendLayout()
        Me.GroupPanel15.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuperTabControlPanel7.SuspendLayout()
        Me.GroupPanel12.SuspendLayout()
        Me.SuperTabControlPanel6.SuspendLayout()
        Me.GroupPanel11.SuspendLayout()
        Me.SuperTabControlPanel12.SuspendLayout()
        Me.GroupPanel20.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(3, 165)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(123, 23)
        Me.Button9.TabIndex = 21
        Me.Button9.Text = "Back Color: Value *"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(3, 83)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(123, 23)
        Me.Button8.TabIndex = 20
        Me.Button8.Text = "Back Color..."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(3, 54)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(123, 23)
        Me.Button7.TabIndex = 19
        Me.Button7.Text = "Text Color..."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBoxButtonQuickSearch2
        '
        Me.TextBoxButtonQuickSearch2.Location = New System.Drawing.Point(143, 307)
        Me.TextBoxButtonQuickSearch2.Name = "TextBoxButtonQuickSearch2"
        Me.TextBoxButtonQuickSearch2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxButtonQuickSearch2.TabIndex = 17
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(132, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(63, 23)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "Default"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(3, 136)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(123, 23)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "Back Color: No #"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBoxButtonQuickSearch
        '
        Me.TextBoxButtonQuickSearch.Location = New System.Drawing.Point(143, 281)
        Me.TextBoxButtonQuickSearch.Name = "TextBoxButtonQuickSearch"
        Me.TextBoxButtonQuickSearch.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxButtonQuickSearch.TabIndex = 16
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(3, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(123, 23)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Font..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(202, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(126, 86)
        Me.TextBox1.TabIndex = 19
        Me.TextBox1.Text = "t_Historie_wird_nicht_angepasst"
        '
        'TB_Inv
        '
        Me.TB_Inv.Location = New System.Drawing.Point(110, 55)
        Me.TB_Inv.Name = "TB_Inv"
        Me.TB_Inv.Size = New System.Drawing.Size(86, 20)
        Me.TB_Inv.TabIndex = 18
        '
        'TB_Zugang
        '
        Me.TB_Zugang.Location = New System.Drawing.Point(110, 29)
        Me.TB_Zugang.Name = "TB_Zugang"
        Me.TB_Zugang.Size = New System.Drawing.Size(86, 20)
        Me.TB_Zugang.TabIndex = 16
        '
        'TB_Abgang
        '
        Me.TB_Abgang.Location = New System.Drawing.Point(110, 3)
        Me.TB_Abgang.Name = "TB_Abgang"
        Me.TB_Abgang.Size = New System.Drawing.Size(86, 20)
        Me.TB_Abgang.TabIndex = 14
        '
        'NumericUpDownAutoMenge
        '
        Me.NumericUpDownAutoMenge.Location = New System.Drawing.Point(188, 3)
        Me.NumericUpDownAutoMenge.Name = "NumericUpDownAutoMenge"
        Me.NumericUpDownAutoMenge.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownAutoMenge.TabIndex = 9
        '
        'ComboBox_Currency
        '
        Me.ComboBox_Currency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Currency.FormattingEnabled = True
        Me.ComboBox_Currency.Items.AddRange(New Object() {"C0", "C1", "C2", "C3", "C4", "C5", "C6"})
        Me.ComboBox_Currency.Location = New System.Drawing.Point(163, 29)
        Me.ComboBox_Currency.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Currency.Name = "ComboBox_Currency"
        Me.ComboBox_Currency.Size = New System.Drawing.Size(58, 21)
        Me.ComboBox_Currency.TabIndex = 17
        '
        'CheckBoxShowIndex
        '
        Me.CheckBoxShowIndex.AutoSize = True
        Me.CheckBoxShowIndex.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxShowIndex.Location = New System.Drawing.Point(468, 21)
        Me.CheckBoxShowIndex.Name = "CheckBoxShowIndex"
        Me.CheckBoxShowIndex.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxShowIndex.TabIndex = 0
        Me.CheckBoxShowIndex.TabStop = False
        Me.CheckBoxShowIndex.Text = "Show Index"
        Me.CheckBoxShowIndex.UseVisualStyleBackColor = False
        '
        'ComboBox_AutoSave
        '
        Me.ComboBox_AutoSave.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_AutoSave.Enabled = False
        Me.ComboBox_AutoSave.FormattingEnabled = True
        Me.ComboBox_AutoSave.Items.AddRange(New Object() {"1 min", "5 min", "15 min", "30 min", "60 min", "120 min", "180 min", "300 min"})
        Me.ComboBox_AutoSave.Location = New System.Drawing.Point(109, 6)
        Me.ComboBox_AutoSave.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_AutoSave.Name = "ComboBox_AutoSave"
        Me.ComboBox_AutoSave.Size = New System.Drawing.Size(68, 21)
        Me.ComboBox_AutoSave.TabIndex = 20
        '
        'SuperTabControl1
        '
        '
        '
        '
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel12)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel8)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel11)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel5)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel9)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel10)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel7)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel6)
        Me.SuperTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(895, 405)
        Me.SuperTabControl1.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Left
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 20
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem7, Me.SuperTabItem2, Me.SuperTabItem_ZahlenEinheiten, Me.SuperTabItem3, Me.SuperTabItem9, Me.SuperTabItem4, Me.SuperTabItem5, Me.SuperTabItem11, Me.SuperTabItem6, Me.SuperTabItem10, Me.SuperTabItem8})
        Me.SuperTabControl1.TabStyle = CType(6, DevComponents.DotNetBar.eSuperTabStyle)
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel11
        '
        Me.SuperTabControlPanel11.Controls.Add(Me.GroupPanel_BarcodePrinting)
        Me.SuperTabControlPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel11.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel11.Name = "SuperTabControlPanel11"
        Me.SuperTabControlPanel11.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel11.TabIndex = 0
        Me.SuperTabControlPanel11.TabItem = Me.SuperTabItem11
        '
        'GroupPanel_BarcodePrinting
        '
        Me.GroupPanel_BarcodePrinting.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_BarcodePrinting.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_BarcodePrinting.Controls.Add(Me.TB_TemplateLoc)
        Me.GroupPanel_BarcodePrinting.Controls.Add(Me.TB_TemplateArt)
        Me.GroupPanel_BarcodePrinting.Controls.Add(Me.LabelX8)
        Me.GroupPanel_BarcodePrinting.Controls.Add(Me.LabelX7)
        Me.GroupPanel_BarcodePrinting.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_BarcodePrinting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel_BarcodePrinting.Enabled = False
        Me.GroupPanel_BarcodePrinting.Location = New System.Drawing.Point(0, 0)
        Me.GroupPanel_BarcodePrinting.Name = "GroupPanel_BarcodePrinting"
        Me.GroupPanel_BarcodePrinting.Size = New System.Drawing.Size(763, 405)
        '
        '
        '
        Me.GroupPanel_BarcodePrinting.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_BarcodePrinting.Style.BackColorGradientAngle = 90
        Me.GroupPanel_BarcodePrinting.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_BarcodePrinting.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_BarcodePrinting.Style.BorderBottomWidth = 1
        Me.GroupPanel_BarcodePrinting.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_BarcodePrinting.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_BarcodePrinting.Style.BorderLeftWidth = 1
        Me.GroupPanel_BarcodePrinting.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_BarcodePrinting.Style.BorderRightWidth = 1
        Me.GroupPanel_BarcodePrinting.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_BarcodePrinting.Style.BorderTopWidth = 1
        Me.GroupPanel_BarcodePrinting.Style.CornerDiameter = 4
        Me.GroupPanel_BarcodePrinting.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_BarcodePrinting.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_BarcodePrinting.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_BarcodePrinting.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_BarcodePrinting.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_BarcodePrinting.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_BarcodePrinting.TabIndex = 18
        '
        'TB_TemplateLoc
        '
        '
        '
        '
        Me.TB_TemplateLoc.Border.Class = "TextBoxBorder"
        Me.TB_TemplateLoc.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_TemplateLoc.ButtonCustom.Text = "..."
        Me.TB_TemplateLoc.ButtonCustom.Visible = True
        Me.TB_TemplateLoc.Location = New System.Drawing.Point(4, 117)
        Me.TB_TemplateLoc.Name = "TB_TemplateLoc"
        Me.TB_TemplateLoc.PreventEnterBeep = True
        Me.TB_TemplateLoc.Size = New System.Drawing.Size(525, 20)
        Me.TB_TemplateLoc.TabIndex = 22
        Me.TB_TemplateLoc.TabStop = False
        '
        'TB_TemplateArt
        '
        '
        '
        '
        Me.TB_TemplateArt.Border.Class = "TextBoxBorder"
        Me.TB_TemplateArt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_TemplateArt.ButtonCustom.Text = "..."
        Me.TB_TemplateArt.ButtonCustom.Visible = True
        Me.TB_TemplateArt.Location = New System.Drawing.Point(4, 32)
        Me.TB_TemplateArt.Name = "TB_TemplateArt"
        Me.TB_TemplateArt.PreventEnterBeep = True
        Me.TB_TemplateArt.Size = New System.Drawing.Size(525, 20)
        Me.TB_TemplateArt.TabIndex = 21
        Me.TB_TemplateArt.TabStop = False
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(4, 88)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(525, 23)
        Me.LabelX8.TabIndex = 19
        Me.LabelX8.Text = "Template File Label Location"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(4, 3)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(525, 23)
        Me.LabelX7.TabIndex = 17
        Me.LabelX7.Text = "Template File Label Art Item:"
        '
        'SuperTabItem11
        '
        Me.SuperTabItem11.AttachedControl = Me.SuperTabControlPanel11
        Me.SuperTabItem11.GlobalItem = False
        Me.SuperTabItem11.Name = "SuperTabItem11"
        Me.SuperTabItem11.Text = "Barcode Printing"
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.Controls.Add(Me.GroupPanel_BestandsCheck)
        Me.SuperTabControlPanel5.Controls.Add(Me.GroupPanel_Umlagerung)
        Me.SuperTabControlPanel5.Controls.Add(Me.GroupPanel_Inventur)
        Me.SuperTabControlPanel5.Controls.Add(Me.GroupBox_AutoSave)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel5.TabIndex = 0
        Me.SuperTabControlPanel5.TabItem = Me.SuperTabItem5
        '
        'GroupPanel_BestandsCheck
        '
        Me.GroupPanel_BestandsCheck.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_BestandsCheck.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_BestandsCheck.Controls.Add(Me.CheckBoxAutoMbm)
        Me.GroupPanel_BestandsCheck.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_BestandsCheck.Location = New System.Drawing.Point(19, 17)
        Me.GroupPanel_BestandsCheck.Name = "GroupPanel_BestandsCheck"
        Me.GroupPanel_BestandsCheck.Size = New System.Drawing.Size(337, 100)
        '
        '
        '
        Me.GroupPanel_BestandsCheck.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_BestandsCheck.Style.BackColorGradientAngle = 90
        Me.GroupPanel_BestandsCheck.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_BestandsCheck.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_BestandsCheck.Style.BorderBottomWidth = 1
        Me.GroupPanel_BestandsCheck.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_BestandsCheck.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_BestandsCheck.Style.BorderLeftWidth = 1
        Me.GroupPanel_BestandsCheck.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_BestandsCheck.Style.BorderRightWidth = 1
        Me.GroupPanel_BestandsCheck.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_BestandsCheck.Style.BorderTopWidth = 1
        Me.GroupPanel_BestandsCheck.Style.CornerDiameter = 4
        Me.GroupPanel_BestandsCheck.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_BestandsCheck.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_BestandsCheck.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_BestandsCheck.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_BestandsCheck.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_BestandsCheck.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_BestandsCheck.TabIndex = 17
        Me.GroupPanel_BestandsCheck.Text = "t_Bestands_Check"
        '
        'CheckBoxAutoMbm
        '
        Me.CheckBoxAutoMbm.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxAutoMbm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxAutoMbm.Location = New System.Drawing.Point(3, 14)
        Me.CheckBoxAutoMbm.Name = "CheckBoxAutoMbm"
        Me.CheckBoxAutoMbm.Size = New System.Drawing.Size(320, 23)
        Me.CheckBoxAutoMbm.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxAutoMbm.TabIndex = 7
        Me.CheckBoxAutoMbm.Text = "t_Bei_Programmstart_pruefen"
        '
        'GroupPanel_Umlagerung
        '
        Me.GroupPanel_Umlagerung.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_Umlagerung.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_Umlagerung.Controls.Add(Me.ButtonX1)
        Me.GroupPanel_Umlagerung.Controls.Add(Me.CheckBoxUnterlager)
        Me.GroupPanel_Umlagerung.Controls.Add(Me.TbLagerplatzDelimiter)
        Me.GroupPanel_Umlagerung.Controls.Add(Me.LabelX1)
        Me.GroupPanel_Umlagerung.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_Umlagerung.Location = New System.Drawing.Point(19, 123)
        Me.GroupPanel_Umlagerung.Name = "GroupPanel_Umlagerung"
        Me.GroupPanel_Umlagerung.Size = New System.Drawing.Size(337, 100)
        '
        '
        '
        Me.GroupPanel_Umlagerung.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_Umlagerung.Style.BackColorGradientAngle = 90
        Me.GroupPanel_Umlagerung.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_Umlagerung.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Umlagerung.Style.BorderBottomWidth = 1
        Me.GroupPanel_Umlagerung.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_Umlagerung.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Umlagerung.Style.BorderLeftWidth = 1
        Me.GroupPanel_Umlagerung.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Umlagerung.Style.BorderRightWidth = 1
        Me.GroupPanel_Umlagerung.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Umlagerung.Style.BorderTopWidth = 1
        Me.GroupPanel_Umlagerung.Style.CornerDiameter = 4
        Me.GroupPanel_Umlagerung.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_Umlagerung.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_Umlagerung.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_Umlagerung.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_Umlagerung.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_Umlagerung.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_Umlagerung.TabIndex = 16
        Me.GroupPanel_Umlagerung.Text = "t_Umlagerung"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(131, 35)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(48, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 14
        Me.ButtonX1.Text = "Default"
        '
        'CheckBoxUnterlager
        '
        Me.CheckBoxUnterlager.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxUnterlager.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxUnterlager.Location = New System.Drawing.Point(4, 3)
        Me.CheckBoxUnterlager.Name = "CheckBoxUnterlager"
        Me.CheckBoxUnterlager.Size = New System.Drawing.Size(241, 23)
        Me.CheckBoxUnterlager.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxUnterlager.TabIndex = 7
        Me.CheckBoxUnterlager.Text = "t_Unterlager"
        '
        'TbLagerplatzDelimiter
        '
        '
        '
        '
        Me.TbLagerplatzDelimiter.Border.Class = "TextBoxBorder"
        Me.TbLagerplatzDelimiter.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TbLagerplatzDelimiter.Location = New System.Drawing.Point(85, 35)
        Me.TbLagerplatzDelimiter.Name = "TbLagerplatzDelimiter"
        Me.TbLagerplatzDelimiter.PreventEnterBeep = True
        Me.TbLagerplatzDelimiter.ReadOnly = True
        Me.TbLagerplatzDelimiter.Size = New System.Drawing.Size(40, 20)
        Me.TbLagerplatzDelimiter.TabIndex = 13
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(4, 32)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(75, 23)
        Me.LabelX1.TabIndex = 8
        Me.LabelX1.Text = "Delimiter:"
        '
        'GroupPanel_Inventur
        '
        Me.GroupPanel_Inventur.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_Inventur.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_Inventur.Controls.Add(Me.CBInventurDiff)
        Me.GroupPanel_Inventur.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_Inventur.Location = New System.Drawing.Point(386, 123)
        Me.GroupPanel_Inventur.Name = "GroupPanel_Inventur"
        Me.GroupPanel_Inventur.Size = New System.Drawing.Size(337, 100)
        '
        '
        '
        Me.GroupPanel_Inventur.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_Inventur.Style.BackColorGradientAngle = 90
        Me.GroupPanel_Inventur.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_Inventur.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Inventur.Style.BorderBottomWidth = 1
        Me.GroupPanel_Inventur.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_Inventur.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Inventur.Style.BorderLeftWidth = 1
        Me.GroupPanel_Inventur.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Inventur.Style.BorderRightWidth = 1
        Me.GroupPanel_Inventur.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Inventur.Style.BorderTopWidth = 1
        Me.GroupPanel_Inventur.Style.CornerDiameter = 4
        Me.GroupPanel_Inventur.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_Inventur.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_Inventur.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_Inventur.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_Inventur.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_Inventur.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_Inventur.TabIndex = 11
        Me.GroupPanel_Inventur.Text = "t_Inventur"
        '
        'CBInventurDiff
        '
        Me.CBInventurDiff.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CBInventurDiff.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBInventurDiff.Location = New System.Drawing.Point(8, 3)
        Me.CBInventurDiff.Name = "CBInventurDiff"
        Me.CBInventurDiff.Size = New System.Drawing.Size(303, 23)
        Me.CBInventurDiff.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBInventurDiff.TabIndex = 7
        Me.CBInventurDiff.Text = "t_Inventur_Differenzen_rechnen"
        '
        'GroupBox_AutoSave
        '
        Me.GroupBox_AutoSave.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupBox_AutoSave.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupBox_AutoSave.Controls.Add(Me.CB_AutoBackup)
        Me.GroupBox_AutoSave.Controls.Add(Me.ComboBox_AutoSave)
        Me.GroupBox_AutoSave.Controls.Add(Me.CheckBox_Autosave)
        Me.GroupBox_AutoSave.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupBox_AutoSave.Location = New System.Drawing.Point(386, 17)
        Me.GroupBox_AutoSave.Name = "GroupBox_AutoSave"
        Me.GroupBox_AutoSave.Size = New System.Drawing.Size(337, 100)
        '
        '
        '
        Me.GroupBox_AutoSave.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupBox_AutoSave.Style.BackColorGradientAngle = 90
        Me.GroupBox_AutoSave.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupBox_AutoSave.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupBox_AutoSave.Style.BorderBottomWidth = 1
        Me.GroupBox_AutoSave.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupBox_AutoSave.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupBox_AutoSave.Style.BorderLeftWidth = 1
        Me.GroupBox_AutoSave.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupBox_AutoSave.Style.BorderRightWidth = 1
        Me.GroupBox_AutoSave.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupBox_AutoSave.Style.BorderTopWidth = 1
        Me.GroupBox_AutoSave.Style.CornerDiameter = 4
        Me.GroupBox_AutoSave.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupBox_AutoSave.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupBox_AutoSave.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupBox_AutoSave.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupBox_AutoSave.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupBox_AutoSave.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupBox_AutoSave.TabIndex = 15
        Me.GroupBox_AutoSave.Text = "Auto Save"
        '
        'CB_AutoBackup
        '
        Me.CB_AutoBackup.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_AutoBackup.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_AutoBackup.Enabled = False
        Me.CB_AutoBackup.Location = New System.Drawing.Point(109, 32)
        Me.CB_AutoBackup.Name = "CB_AutoBackup"
        Me.CB_AutoBackup.Size = New System.Drawing.Size(219, 23)
        Me.CB_AutoBackup.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_AutoBackup.TabIndex = 21
        Me.CB_AutoBackup.Text = "Auto Backup"
        '
        'CheckBox_Autosave
        '
        Me.CheckBox_Autosave.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBox_Autosave.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBox_Autosave.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_Autosave.Name = "CheckBox_Autosave"
        Me.CheckBox_Autosave.Size = New System.Drawing.Size(100, 23)
        Me.CheckBox_Autosave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBox_Autosave.TabIndex = 19
        Me.CheckBox_Autosave.Text = "Active ?"
        '
        'SuperTabItem5
        '
        Me.SuperTabItem5.AttachedControl = Me.SuperTabControlPanel5
        Me.SuperTabItem5.GlobalItem = False
        Me.SuperTabItem5.Name = "SuperTabItem5"
        Me.SuperTabItem5.Text = "Module"
        '
        'SuperTabControlPanel8
        '
        Me.SuperTabControlPanel8.Controls.Add(Me.GroupPanel13)
        Me.SuperTabControlPanel8.Controls.Add(Me.GroupPanel_LastBooking)
        Me.SuperTabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel8.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel8.Name = "SuperTabControlPanel8"
        Me.SuperTabControlPanel8.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel8.TabIndex = 0
        Me.SuperTabControlPanel8.TabItem = Me.SuperTabItem8
        '
        'GroupPanel13
        '
        Me.GroupPanel13.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel13.Controls.Add(Me.ButtonX3)
        Me.GroupPanel13.Controls.Add(Me.TB_EP2Text)
        Me.GroupPanel13.Controls.Add(Me.LabelX12)
        Me.GroupPanel13.Controls.Add(Me.TB_EP1Text)
        Me.GroupPanel13.Controls.Add(Me.CB_ExternalProcess)
        Me.GroupPanel13.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel13.Location = New System.Drawing.Point(19, 159)
        Me.GroupPanel13.Name = "GroupPanel13"
        Me.GroupPanel13.Size = New System.Drawing.Size(397, 88)
        '
        '
        '
        Me.GroupPanel13.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel13.Style.BackColorGradientAngle = 90
        Me.GroupPanel13.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel13.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderBottomWidth = 1
        Me.GroupPanel13.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel13.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderLeftWidth = 1
        Me.GroupPanel13.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderRightWidth = 1
        Me.GroupPanel13.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderTopWidth = 1
        Me.GroupPanel13.Style.CornerDiameter = 4
        Me.GroupPanel13.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel13.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel13.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel13.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel13.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel13.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel13.TabIndex = 17
        Me.GroupPanel13.Text = "External Process Button"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(359, 32)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(29, 23)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.Symbol = ChrW(&HF013)
        Me.ButtonX3.TabIndex = 27
        '
        'TB_EP2Text
        '
        '
        '
        '
        Me.TB_EP2Text.Border.Class = "TextBoxBorder"
        Me.TB_EP2Text.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_EP2Text.Location = New System.Drawing.Point(104, 35)
        Me.TB_EP2Text.Name = "TB_EP2Text"
        Me.TB_EP2Text.PreventEnterBeep = True
        Me.TB_EP2Text.Size = New System.Drawing.Size(249, 20)
        Me.TB_EP2Text.TabIndex = 26
        Me.TB_EP2Text.TabStop = False
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(3, 32)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(95, 23)
        Me.LabelX12.TabIndex = 25
        Me.LabelX12.Text = "Start Process:"
        '
        'TB_EP1Text
        '
        '
        '
        '
        Me.TB_EP1Text.Border.Class = "TextBoxBorder"
        Me.TB_EP1Text.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_EP1Text.Location = New System.Drawing.Point(104, 6)
        Me.TB_EP1Text.Name = "TB_EP1Text"
        Me.TB_EP1Text.PreventEnterBeep = True
        Me.TB_EP1Text.Size = New System.Drawing.Size(249, 20)
        Me.TB_EP1Text.TabIndex = 24
        Me.TB_EP1Text.TabStop = False
        '
        'CB_ExternalProcess
        '
        Me.CB_ExternalProcess.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_ExternalProcess.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_ExternalProcess.Location = New System.Drawing.Point(3, 3)
        Me.CB_ExternalProcess.Name = "CB_ExternalProcess"
        Me.CB_ExternalProcess.Size = New System.Drawing.Size(95, 23)
        Me.CB_ExternalProcess.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_ExternalProcess.TabIndex = 6
        Me.CB_ExternalProcess.Text = "Button"
        '
        'GroupPanel_LastBooking
        '
        Me.GroupPanel_LastBooking.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_LastBooking.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_LastBooking.Controls.Add(Me.CheckBoxX_LastBookingReport)
        Me.GroupPanel_LastBooking.Controls.Add(Me.CheckBoxX_SaveHeaderLine1)
        Me.GroupPanel_LastBooking.Controls.Add(Me.TextBoxX_LastBookingFile)
        Me.GroupPanel_LastBooking.Controls.Add(Me.LabelX9)
        Me.GroupPanel_LastBooking.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_LastBooking.Location = New System.Drawing.Point(19, 17)
        Me.GroupPanel_LastBooking.Name = "GroupPanel_LastBooking"
        Me.GroupPanel_LastBooking.Size = New System.Drawing.Size(397, 136)
        '
        '
        '
        Me.GroupPanel_LastBooking.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_LastBooking.Style.BackColorGradientAngle = 90
        Me.GroupPanel_LastBooking.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_LastBooking.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_LastBooking.Style.BorderBottomWidth = 1
        Me.GroupPanel_LastBooking.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_LastBooking.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_LastBooking.Style.BorderLeftWidth = 1
        Me.GroupPanel_LastBooking.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_LastBooking.Style.BorderRightWidth = 1
        Me.GroupPanel_LastBooking.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_LastBooking.Style.BorderTopWidth = 1
        Me.GroupPanel_LastBooking.Style.CornerDiameter = 4
        Me.GroupPanel_LastBooking.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_LastBooking.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_LastBooking.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_LastBooking.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_LastBooking.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_LastBooking.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_LastBooking.TabIndex = 0
        Me.GroupPanel_LastBooking.Text = "Last Booking Reporting"
        '
        'CheckBoxX_LastBookingReport
        '
        Me.CheckBoxX_LastBookingReport.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_LastBookingReport.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_LastBookingReport.Location = New System.Drawing.Point(4, 3)
        Me.CheckBoxX_LastBookingReport.Name = "CheckBoxX_LastBookingReport"
        Me.CheckBoxX_LastBookingReport.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxX_LastBookingReport.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_LastBookingReport.TabIndex = 17
        Me.CheckBoxX_LastBookingReport.Text = "Last Booking Reporting ACTIVE"
        '
        'CheckBoxX_SaveHeaderLine1
        '
        Me.CheckBoxX_SaveHeaderLine1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_SaveHeaderLine1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_SaveHeaderLine1.Location = New System.Drawing.Point(4, 75)
        Me.CheckBoxX_SaveHeaderLine1.Name = "CheckBoxX_SaveHeaderLine1"
        Me.CheckBoxX_SaveHeaderLine1.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxX_SaveHeaderLine1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_SaveHeaderLine1.TabIndex = 20
        Me.CheckBoxX_SaveHeaderLine1.Text = "Save Header Line"
        '
        'TextBoxX_LastBookingFile
        '
        '
        '
        '
        Me.TextBoxX_LastBookingFile.Border.Class = "TextBoxBorder"
        Me.TextBoxX_LastBookingFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_LastBookingFile.Location = New System.Drawing.Point(4, 52)
        Me.TextBoxX_LastBookingFile.Name = "TextBoxX_LastBookingFile"
        Me.TextBoxX_LastBookingFile.PreventEnterBeep = True
        Me.TextBoxX_LastBookingFile.Size = New System.Drawing.Size(384, 20)
        Me.TextBoxX_LastBookingFile.TabIndex = 19
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.ImageTextSpacing = 0
        Me.LabelX9.Location = New System.Drawing.Point(4, 32)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(167, 23)
        Me.LabelX9.TabIndex = 18
        Me.LabelX9.Text = "Last Booking File Name:"
        '
        'SuperTabItem8
        '
        Me.SuperTabItem8.AttachedControl = Me.SuperTabControlPanel8
        Me.SuperTabItem8.GlobalItem = False
        Me.SuperTabItem8.Name = "SuperTabItem8"
        Me.SuperTabItem8.Text = "Custom"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.GroupPanel19)
        Me.SuperTabControlPanel1.Controls.Add(Me.CheckBoxShowIndex)
        Me.SuperTabControlPanel1.Controls.Add(Me.DGVxKonfig)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'GroupPanel19
        '
        Me.GroupPanel19.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel19.Controls.Add(Me.TB_HistoryType)
        Me.GroupPanel19.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel19.Location = New System.Drawing.Point(441, 109)
        Me.GroupPanel19.Name = "GroupPanel19"
        Me.GroupPanel19.Size = New System.Drawing.Size(192, 54)
        '
        '
        '
        Me.GroupPanel19.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel19.Style.BackColorGradientAngle = 90
        Me.GroupPanel19.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel19.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel19.Style.BorderBottomWidth = 1
        Me.GroupPanel19.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel19.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel19.Style.BorderLeftWidth = 1
        Me.GroupPanel19.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel19.Style.BorderRightWidth = 1
        Me.GroupPanel19.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel19.Style.BorderTopWidth = 1
        Me.GroupPanel19.Style.CornerDiameter = 4
        Me.GroupPanel19.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel19.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel19.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel19.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel19.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel19.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel19.TabIndex = 2
        Me.GroupPanel19.Text = "History / Log Type"
        '
        'TB_HistoryType
        '
        '
        '
        '
        Me.TB_HistoryType.Border.Class = "TextBoxBorder"
        Me.TB_HistoryType.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_HistoryType.Location = New System.Drawing.Point(24, 3)
        Me.TB_HistoryType.Name = "TB_HistoryType"
        Me.TB_HistoryType.PreventEnterBeep = True
        Me.TB_HistoryType.ReadOnly = True
        Me.TB_HistoryType.Size = New System.Drawing.Size(140, 20)
        Me.TB_HistoryType.TabIndex = 0
        Me.TB_HistoryType.TabStop = False
        '
        'DGVxKonfig
        '
        Me.DGVxKonfig.AllowUserToAddRows = False
        Me.DGVxKonfig.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVxKonfig.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVxKonfig.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVxKonfig.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColFeldname, Me.ColHeadertext, Me.ColVisible, Me.ColDisplayIndex})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVxKonfig.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGVxKonfig.EnableHeadersVisualStyles = False
        Me.DGVxKonfig.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DGVxKonfig.Location = New System.Drawing.Point(13, 21)
        Me.DGVxKonfig.Name = "DGVxKonfig"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVxKonfig.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVxKonfig.Size = New System.Drawing.Size(394, 371)
        Me.DGVxKonfig.TabIndex = 1
        '
        'ColFeldname
        '
        Me.ColFeldname.HeaderText = "t_Feldname"
        Me.ColFeldname.Name = "ColFeldname"
        Me.ColFeldname.ReadOnly = True
        '
        'ColHeadertext
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ColHeadertext.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColHeadertext.HeaderText = "t_Spaltentext"
        Me.ColHeadertext.Name = "ColHeadertext"
        '
        'ColVisible
        '
        Me.ColVisible.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColVisible.Checked = True
        Me.ColVisible.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ColVisible.CheckValue = Nothing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ColVisible.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColVisible.HeaderText = "Visible"
        Me.ColVisible.Name = "ColVisible"
        Me.ColVisible.Width = 43
        '
        'ColDisplayIndex
        '
        Me.ColDisplayIndex.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColDisplayIndex.HeaderText = "Display Index"
        Me.ColDisplayIndex.Name = "ColDisplayIndex"
        Me.ColDisplayIndex.ReadOnly = True
        Me.ColDisplayIndex.Width = 76
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "t_FELDER"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.GroupPanel10)
        Me.SuperTabControlPanel2.Controls.Add(Me.GroupPanel9)
        Me.SuperTabControlPanel2.Controls.Add(Me.GroupPanel7)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'GroupPanel18
        '
        Me.GroupPanel18.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel18.Controls.Add(Me.ButtonX5)
        Me.GroupPanel18.Controls.Add(Me.RichTextBox_Einheit)
        Me.GroupPanel18.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel18.Location = New System.Drawing.Point(19, 17)
        Me.GroupPanel18.Name = "GroupPanel18"
        Me.GroupPanel18.Size = New System.Drawing.Size(337, 102)
        '
        '
        '
        Me.GroupPanel18.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel18.Style.BackColorGradientAngle = 90
        Me.GroupPanel18.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel18.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel18.Style.BorderBottomWidth = 1
        Me.GroupPanel18.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel18.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel18.Style.BorderLeftWidth = 1
        Me.GroupPanel18.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel18.Style.BorderRightWidth = 1
        Me.GroupPanel18.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel18.Style.BorderTopWidth = 1
        Me.GroupPanel18.Style.CornerDiameter = 4
        Me.GroupPanel18.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel18.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel18.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel18.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel18.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel18.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel18.TabIndex = 23
        Me.GroupPanel18.Text = "Metric"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Location = New System.Drawing.Point(3, 56)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(48, 23)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 24
        Me.ButtonX5.Text = "Default"
        '
        'RichTextBox_Einheit
        '
        Me.RichTextBox_Einheit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox_Einheit.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox_Einheit.Name = "RichTextBox_Einheit"
        Me.RichTextBox_Einheit.Size = New System.Drawing.Size(325, 47)
        Me.RichTextBox_Einheit.TabIndex = 23
        Me.RichTextBox_Einheit.Text = ""
        '
        'GroupPanel10
        '
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.CheckBoxWarningBestand)
        Me.GroupPanel10.Controls.Add(Me.CheckBoxLogSWStartStop)
        Me.GroupPanel10.Controls.Add(Me.CheckBoxSearchAutoSuggest)
        Me.GroupPanel10.Controls.Add(Me.CBAutoDetails)
        Me.GroupPanel10.Controls.Add(Me.CBSimpleChangeLagerort)
        Me.GroupPanel10.Controls.Add(Me.CBTableReadOnly)
        Me.GroupPanel10.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel10.Location = New System.Drawing.Point(386, 17)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(337, 237)
        '
        '
        '
        Me.GroupPanel10.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel10.Style.BackColorGradientAngle = 90
        Me.GroupPanel10.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel10.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderBottomWidth = 1
        Me.GroupPanel10.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel10.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderLeftWidth = 1
        Me.GroupPanel10.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderRightWidth = 1
        Me.GroupPanel10.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderTopWidth = 1
        Me.GroupPanel10.Style.CornerDiameter = 4
        Me.GroupPanel10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel10.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel10.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel10.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel10.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel10.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel10.TabIndex = 22
        Me.GroupPanel10.Text = "t_Programm_Verhalten"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(3, 27)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(155, 23)
        Me.LabelX6.TabIndex = 21
        Me.LabelX6.Text = "t_Dezimalstellen"
        '
        'CheckBoxWarningBestand
        '
        Me.CheckBoxWarningBestand.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxWarningBestand.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxWarningBestand.Location = New System.Drawing.Point(3, 148)
        Me.CheckBoxWarningBestand.Name = "CheckBoxWarningBestand"
        Me.CheckBoxWarningBestand.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxWarningBestand.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxWarningBestand.TabIndex = 20
        Me.CheckBoxWarningBestand.Text = "t_WarnungNegativBestand"
        '
        'CheckBoxLogSWStartStop
        '
        Me.CheckBoxLogSWStartStop.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxLogSWStartStop.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxLogSWStartStop.Location = New System.Drawing.Point(3, 119)
        Me.CheckBoxLogSWStartStop.Name = "CheckBoxLogSWStartStop"
        Me.CheckBoxLogSWStartStop.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxLogSWStartStop.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxLogSWStartStop.TabIndex = 19
        Me.CheckBoxLogSWStartStop.Text = "Logging Software Start/Stop"
        '
        'CheckBoxSearchAutoSuggest
        '
        Me.CheckBoxSearchAutoSuggest.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxSearchAutoSuggest.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxSearchAutoSuggest.Location = New System.Drawing.Point(3, 90)
        Me.CheckBoxSearchAutoSuggest.Name = "CheckBoxSearchAutoSuggest"
        Me.CheckBoxSearchAutoSuggest.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxSearchAutoSuggest.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxSearchAutoSuggest.TabIndex = 17
        Me.CheckBoxSearchAutoSuggest.Text = "t_SuchenVorschlagen"
        '
        'CBAutoDetails
        '
        Me.CBAutoDetails.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CBAutoDetails.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBAutoDetails.Location = New System.Drawing.Point(3, 61)
        Me.CBAutoDetails.Name = "CBAutoDetails"
        Me.CBAutoDetails.Size = New System.Drawing.Size(261, 23)
        Me.CBAutoDetails.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBAutoDetails.TabIndex = 16
        Me.CBAutoDetails.Text = "t_Fenster_Details_nach_Suche"
        '
        'CBSimpleChangeLagerort
        '
        Me.CBSimpleChangeLagerort.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CBSimpleChangeLagerort.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBSimpleChangeLagerort.Location = New System.Drawing.Point(3, 32)
        Me.CBSimpleChangeLagerort.Name = "CBSimpleChangeLagerort"
        Me.CBSimpleChangeLagerort.Size = New System.Drawing.Size(261, 23)
        Me.CBSimpleChangeLagerort.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBSimpleChangeLagerort.TabIndex = 15
        Me.CBSimpleChangeLagerort.Text = "t_Einfache_Aenderung_Lagerort"
        '
        'CBTableReadOnly
        '
        Me.CBTableReadOnly.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CBTableReadOnly.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBTableReadOnly.Location = New System.Drawing.Point(3, 3)
        Me.CBTableReadOnly.Name = "CBTableReadOnly"
        Me.CBTableReadOnly.Size = New System.Drawing.Size(261, 23)
        Me.CBTableReadOnly.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBTableReadOnly.TabIndex = 9
        Me.CBTableReadOnly.Text = "t_Tabelle_ReadOnly"
        '
        'GroupPanel9
        '
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.GroupPanel14)
        Me.GroupPanel9.Controls.Add(Me.TextBox1)
        Me.GroupPanel9.Controls.Add(Me.LabelX_Inventur)
        Me.GroupPanel9.Controls.Add(Me.LabelX_Zugang)
        Me.GroupPanel9.Controls.Add(Me.LabelX_Abgang)
        Me.GroupPanel9.Controls.Add(Me.TB_Inv)
        Me.GroupPanel9.Controls.Add(Me.TB_Abgang)
        Me.GroupPanel9.Controls.Add(Me.TB_Zugang)
        Me.GroupPanel9.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel9.Location = New System.Drawing.Point(19, 134)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(337, 179)
        '
        '
        '
        Me.GroupPanel9.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel9.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderLeftWidth = 1
        Me.GroupPanel9.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderRightWidth = 1
        Me.GroupPanel9.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderTopWidth = 1
        Me.GroupPanel9.Style.CornerDiameter = 4
        Me.GroupPanel9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel9.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel9.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel9.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel9.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.TabIndex = 21
        Me.GroupPanel9.Text = "Marker Historie"
        '
        'GroupPanel14
        '
        Me.GroupPanel14.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel14.Controls.Add(Me.CheckBoxX2)
        Me.GroupPanel14.Controls.Add(Me.CheckBoxX1)
        Me.GroupPanel14.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel14.Location = New System.Drawing.Point(3, 95)
        Me.GroupPanel14.Name = "GroupPanel14"
        Me.GroupPanel14.Size = New System.Drawing.Size(193, 49)
        '
        '
        '
        Me.GroupPanel14.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel14.Style.BackColorGradientAngle = 90
        Me.GroupPanel14.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel14.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderBottomWidth = 1
        Me.GroupPanel14.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel14.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderLeftWidth = 1
        Me.GroupPanel14.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderRightWidth = 1
        Me.GroupPanel14.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderTopWidth = 1
        Me.GroupPanel14.Style.CornerDiameter = 4
        Me.GroupPanel14.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel14.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel14.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel14.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel14.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel14.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel14.TabIndex = 23
        Me.GroupPanel14.Text = "Item Detail Access:"
        '
        'CheckBoxX2
        '
        Me.CheckBoxX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX2.Location = New System.Drawing.Point(92, 3)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(86, 22)
        Me.CheckBoxX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX2.TabIndex = 23
        Me.CheckBoxX2.Text = "ArtNr"
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX1.Location = New System.Drawing.Point(3, 3)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(70, 22)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 22
        Me.CheckBoxX1.Text = "Index"
        '
        'LabelX_Inventur
        '
        Me.LabelX_Inventur.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_Inventur.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Inventur.Location = New System.Drawing.Point(3, 52)
        Me.LabelX_Inventur.Name = "LabelX_Inventur"
        Me.LabelX_Inventur.Size = New System.Drawing.Size(101, 23)
        Me.LabelX_Inventur.TabIndex = 20
        Me.LabelX_Inventur.Text = "xxText Inventur"
        '
        'LabelX_Zugang
        '
        Me.LabelX_Zugang.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_Zugang.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Zugang.Location = New System.Drawing.Point(3, 26)
        Me.LabelX_Zugang.Name = "LabelX_Zugang"
        Me.LabelX_Zugang.Size = New System.Drawing.Size(101, 23)
        Me.LabelX_Zugang.TabIndex = 19
        Me.LabelX_Zugang.Text = "xxText Zugang"
        '
        'LabelX_Abgang
        '
        Me.LabelX_Abgang.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_Abgang.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Abgang.Location = New System.Drawing.Point(3, 0)
        Me.LabelX_Abgang.Name = "LabelX_Abgang"
        Me.LabelX_Abgang.Size = New System.Drawing.Size(101, 23)
        Me.LabelX_Abgang.TabIndex = 1
        Me.LabelX_Abgang.Text = "xxText Abgang"
        '
        'GroupPanel7
        '
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.CheckBoxDoubleArtNo)
        Me.GroupPanel7.Controls.Add(Me.CheckBoxAutoArtNr)
        Me.GroupPanel7.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel7.Location = New System.Drawing.Point(19, 17)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(337, 100)
        '
        '
        '
        Me.GroupPanel7.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel7.Style.BackColorGradientAngle = 90
        Me.GroupPanel7.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel7.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderBottomWidth = 1
        Me.GroupPanel7.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel7.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderLeftWidth = 1
        Me.GroupPanel7.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderRightWidth = 1
        Me.GroupPanel7.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderTopWidth = 1
        Me.GroupPanel7.Style.CornerDiameter = 4
        Me.GroupPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel7.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.TabIndex = 19
        Me.GroupPanel7.Text = "t_Neuanlage_Artikel"
        '
        'CheckBoxDoubleArtNo
        '
        Me.CheckBoxDoubleArtNo.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxDoubleArtNo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxDoubleArtNo.Location = New System.Drawing.Point(3, 32)
        Me.CheckBoxDoubleArtNo.Name = "CheckBoxDoubleArtNo"
        Me.CheckBoxDoubleArtNo.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxDoubleArtNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxDoubleArtNo.TabIndex = 15
        Me.CheckBoxDoubleArtNo.Text = "t_Doppelte_ArtNr_erlauben"
        '
        'CheckBoxAutoArtNr
        '
        Me.CheckBoxAutoArtNr.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxAutoArtNr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxAutoArtNr.Location = New System.Drawing.Point(3, 3)
        Me.CheckBoxAutoArtNr.Name = "CheckBoxAutoArtNr"
        Me.CheckBoxAutoArtNr.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxAutoArtNr.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxAutoArtNr.TabIndex = 9
        Me.CheckBoxAutoArtNr.Text = "t_Automatische_ArtNr"
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Add On"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel6)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel4)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel3)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        '
        'GroupPanel6
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.CBShowGroupboxCalc)
        Me.GroupPanel6.Controls.Add(Me.CheckBoxFormDetailsTabPrice)
        Me.GroupPanel6.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel6.Location = New System.Drawing.Point(19, 123)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(337, 82)
        '
        '
        '
        Me.GroupPanel6.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 18
        Me.GroupPanel6.Text = "t_Detailansicht"
        '
        'CBShowGroupboxCalc
        '
        Me.CBShowGroupboxCalc.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CBShowGroupboxCalc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBShowGroupboxCalc.Location = New System.Drawing.Point(3, 32)
        Me.CBShowGroupboxCalc.Name = "CBShowGroupboxCalc"
        Me.CBShowGroupboxCalc.Size = New System.Drawing.Size(261, 23)
        Me.CBShowGroupboxCalc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBShowGroupboxCalc.TabIndex = 19
        Me.CBShowGroupboxCalc.Text = "Groupbox Calc"
        '
        'CheckBoxFormDetailsTabPrice
        '
        Me.CheckBoxFormDetailsTabPrice.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxFormDetailsTabPrice.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxFormDetailsTabPrice.Location = New System.Drawing.Point(2, 3)
        Me.CheckBoxFormDetailsTabPrice.Name = "CheckBoxFormDetailsTabPrice"
        Me.CheckBoxFormDetailsTabPrice.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxFormDetailsTabPrice.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxFormDetailsTabPrice.TabIndex = 16
        Me.CheckBoxFormDetailsTabPrice.Text = "t_DetailsAnsichtPrice"
        '
        'GroupPanel4
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.CheckBoxX_MenuMindestbestand)
        Me.GroupPanel4.Controls.Add(Me.CheckBoxX_MenuLagerwert)
        Me.GroupPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel4.Location = New System.Drawing.Point(19, 17)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(337, 100)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 9
        Me.GroupPanel4.Text = "t_Ansicht_Menu_anpassen"
        '
        'CheckBoxX_MenuMindestbestand
        '
        Me.CheckBoxX_MenuMindestbestand.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_MenuMindestbestand.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_MenuMindestbestand.Location = New System.Drawing.Point(3, 32)
        Me.CheckBoxX_MenuMindestbestand.Name = "CheckBoxX_MenuMindestbestand"
        Me.CheckBoxX_MenuMindestbestand.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxX_MenuMindestbestand.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_MenuMindestbestand.TabIndex = 15
        Me.CheckBoxX_MenuMindestbestand.Text = "t_Mindestbestand_in_Titelzeile"
        '
        'CheckBoxX_MenuLagerwert
        '
        Me.CheckBoxX_MenuLagerwert.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_MenuLagerwert.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_MenuLagerwert.Location = New System.Drawing.Point(3, 3)
        Me.CheckBoxX_MenuLagerwert.Name = "CheckBoxX_MenuLagerwert"
        Me.CheckBoxX_MenuLagerwert.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxX_MenuLagerwert.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_MenuLagerwert.TabIndex = 9
        Me.CheckBoxX_MenuLagerwert.Text = "t_Lagerwert_in_Titelzeile"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.Button5)
        Me.GroupPanel3.Controls.Add(Me.Button9)
        Me.GroupPanel3.Controls.Add(Me.LabelX5)
        Me.GroupPanel3.Controls.Add(Me.Button8)
        Me.GroupPanel3.Controls.Add(Me.Button6)
        Me.GroupPanel3.Controls.Add(Me.LabelX4)
        Me.GroupPanel3.Controls.Add(Me.Button7)
        Me.GroupPanel3.Controls.Add(Me.TextBoxButtonQuickSearch)
        Me.GroupPanel3.Controls.Add(Me.TextBoxButtonQuickSearch2)
        Me.GroupPanel3.Controls.Add(Me.Button4)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(386, 17)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(337, 357)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 19
        Me.GroupPanel3.Text = "t_Tabellenansicht"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(2, 305)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(134, 23)
        Me.LabelX5.TabIndex = 18
        Me.LabelX5.Text = "Button QuickSearch2:"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(3, 278)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(134, 23)
        Me.LabelX4.TabIndex = 0
        Me.LabelX4.Text = "Button QuickSearch1:"
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Text = "Layout"
        '
        'SuperTabControlPanel9
        '
        Me.SuperTabControlPanel9.Controls.Add(Me.GroupPanel1)
        Me.SuperTabControlPanel9.Controls.Add(Me.GroupPanel5)
        Me.SuperTabControlPanel9.Controls.Add(Me.GroupPanel8)
        Me.SuperTabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel9.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel9.Name = "SuperTabControlPanel9"
        Me.SuperTabControlPanel9.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel9.TabIndex = 0
        Me.SuperTabControlPanel9.TabItem = Me.SuperTabItem9
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.TextBoxX2)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX1)
        Me.GroupPanel1.Controls.Add(Me.LabelX11)
        Me.GroupPanel1.Controls.Add(Me.LabelX10)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxAccountingAddonInput)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(386, 17)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(337, 163)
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
        Me.GroupPanel1.TabIndex = 20
        Me.GroupPanel1.Text = "t_BuchungsfensterEingaben"
        '
        'TextBoxX2
        '
        '
        '
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.Location = New System.Drawing.Point(84, 58)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.PreventEnterBeep = True
        Me.TextBoxX2.Size = New System.Drawing.Size(235, 20)
        Me.TextBoxX2.TabIndex = 23
        Me.TextBoxX2.TabStop = False
        '
        'TextBoxX1
        '
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Location = New System.Drawing.Point(84, 33)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(235, 20)
        Me.TextBoxX1.TabIndex = 22
        Me.TextBoxX1.TabStop = False
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(3, 62)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(75, 23)
        Me.LabelX11.TabIndex = 21
        Me.LabelX11.Text = "Input Text 2"
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(3, 33)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(75, 23)
        Me.LabelX10.TabIndex = 20
        Me.LabelX10.Text = "Input Text 1"
        '
        'CheckBoxAccountingAddonInput
        '
        Me.CheckBoxAccountingAddonInput.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxAccountingAddonInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxAccountingAddonInput.Location = New System.Drawing.Point(84, 3)
        Me.CheckBoxAccountingAddonInput.Name = "CheckBoxAccountingAddonInput"
        Me.CheckBoxAccountingAddonInput.Size = New System.Drawing.Size(235, 23)
        Me.CheckBoxAccountingAddonInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxAccountingAddonInput.TabIndex = 19
        Me.CheckBoxAccountingAddonInput.Text = "t_BuchenZusatzeingaben"
        '
        'GroupPanel5
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.ButtonDefault1)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX_ExterneDaten)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX_Umlag)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX_Inventur)
        Me.GroupPanel5.Controls.Add(Me.TBButtonAbgang)
        Me.GroupPanel5.Controls.Add(Me.TBButtonUmlagerung)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX_Zugang)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX_Abgang)
        Me.GroupPanel5.Controls.Add(Me.TBButtonInventur)
        Me.GroupPanel5.Controls.Add(Me.TBButtonZugang)
        Me.GroupPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel5.Location = New System.Drawing.Point(19, 17)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(337, 163)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 15
        Me.GroupPanel5.Text = "t_Buchungsfenster"
        '
        'ButtonDefault1
        '
        Me.ButtonDefault1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDefault1.Location = New System.Drawing.Point(259, 114)
        Me.ButtonDefault1.Name = "ButtonDefault1"
        Me.ButtonDefault1.Size = New System.Drawing.Size(63, 23)
        Me.ButtonDefault1.TabIndex = 12
        Me.ButtonDefault1.Text = "Text Default"
        Me.ButtonDefault1.UseVisualStyleBackColor = True
        '
        'CheckBoxX_ExterneDaten
        '
        Me.CheckBoxX_ExterneDaten.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_ExterneDaten.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_ExterneDaten.Location = New System.Drawing.Point(3, 114)
        Me.CheckBoxX_ExterneDaten.Name = "CheckBoxX_ExterneDaten"
        Me.CheckBoxX_ExterneDaten.Size = New System.Drawing.Size(134, 23)
        Me.CheckBoxX_ExterneDaten.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_ExterneDaten.TabIndex = 6
        Me.CheckBoxX_ExterneDaten.Text = "t_Externe_Daten"
        '
        'CheckBoxX_Umlag
        '
        Me.CheckBoxX_Umlag.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_Umlag.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_Umlag.Location = New System.Drawing.Point(3, 85)
        Me.CheckBoxX_Umlag.Name = "CheckBoxX_Umlag"
        Me.CheckBoxX_Umlag.Size = New System.Drawing.Size(134, 23)
        Me.CheckBoxX_Umlag.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_Umlag.TabIndex = 7
        Me.CheckBoxX_Umlag.Text = "t_Umlagerung"
        '
        'CheckBoxX_Inventur
        '
        Me.CheckBoxX_Inventur.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_Inventur.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_Inventur.Location = New System.Drawing.Point(3, 59)
        Me.CheckBoxX_Inventur.Name = "CheckBoxX_Inventur"
        Me.CheckBoxX_Inventur.Size = New System.Drawing.Size(134, 23)
        Me.CheckBoxX_Inventur.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_Inventur.TabIndex = 5
        Me.CheckBoxX_Inventur.Text = "t_Inventur"
        '
        'TBButtonAbgang
        '
        Me.TBButtonAbgang.Location = New System.Drawing.Point(143, 7)
        Me.TBButtonAbgang.Name = "TBButtonAbgang"
        Me.TBButtonAbgang.Size = New System.Drawing.Size(179, 20)
        Me.TBButtonAbgang.TabIndex = 8
        Me.TBButtonAbgang.TabStop = False
        '
        'TBButtonUmlagerung
        '
        Me.TBButtonUmlagerung.Location = New System.Drawing.Point(143, 85)
        Me.TBButtonUmlagerung.Name = "TBButtonUmlagerung"
        Me.TBButtonUmlagerung.Size = New System.Drawing.Size(179, 20)
        Me.TBButtonUmlagerung.TabIndex = 11
        '
        'CheckBoxX_Zugang
        '
        Me.CheckBoxX_Zugang.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_Zugang.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_Zugang.Location = New System.Drawing.Point(3, 33)
        Me.CheckBoxX_Zugang.Name = "CheckBoxX_Zugang"
        Me.CheckBoxX_Zugang.Size = New System.Drawing.Size(134, 23)
        Me.CheckBoxX_Zugang.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_Zugang.TabIndex = 4
        Me.CheckBoxX_Zugang.Text = "t_Zugang"
        '
        'CheckBoxX_Abgang
        '
        Me.CheckBoxX_Abgang.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_Abgang.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_Abgang.Location = New System.Drawing.Point(3, 7)
        Me.CheckBoxX_Abgang.Name = "CheckBoxX_Abgang"
        Me.CheckBoxX_Abgang.Size = New System.Drawing.Size(134, 23)
        Me.CheckBoxX_Abgang.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_Abgang.TabIndex = 3
        Me.CheckBoxX_Abgang.Text = "t_Abgang"
        '
        'TBButtonInventur
        '
        Me.TBButtonInventur.Location = New System.Drawing.Point(143, 59)
        Me.TBButtonInventur.Name = "TBButtonInventur"
        Me.TBButtonInventur.Size = New System.Drawing.Size(179, 20)
        Me.TBButtonInventur.TabIndex = 10
        '
        'TBButtonZugang
        '
        Me.TBButtonZugang.Location = New System.Drawing.Point(143, 33)
        Me.TBButtonZugang.Name = "TBButtonZugang"
        Me.TBButtonZugang.Size = New System.Drawing.Size(179, 20)
        Me.TBButtonZugang.TabIndex = 9
        '
        'GroupPanel8
        '
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.NumericUpDownAutoMenge)
        Me.GroupPanel8.Controls.Add(Me.CBAutoMenge)
        Me.GroupPanel8.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel8.Location = New System.Drawing.Point(19, 186)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(337, 64)
        '
        '
        '
        Me.GroupPanel8.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel8.Style.BackColorGradientAngle = 90
        Me.GroupPanel8.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel8.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderBottomWidth = 1
        Me.GroupPanel8.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel8.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderLeftWidth = 1
        Me.GroupPanel8.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderRightWidth = 1
        Me.GroupPanel8.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderTopWidth = 1
        Me.GroupPanel8.Style.CornerDiameter = 4
        Me.GroupPanel8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel8.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel8.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel8.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel8.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.TabIndex = 20
        Me.GroupPanel8.Text = "t_Mengen_Automatik"
        '
        'CBAutoMenge
        '
        Me.CBAutoMenge.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CBAutoMenge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBAutoMenge.Location = New System.Drawing.Point(3, 3)
        Me.CBAutoMenge.Name = "CBAutoMenge"
        Me.CBAutoMenge.Size = New System.Drawing.Size(181, 23)
        Me.CBAutoMenge.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBAutoMenge.TabIndex = 9
        Me.CBAutoMenge.Text = "t_Automatische_Menge"
        '
        'SuperTabItem9
        '
        Me.SuperTabItem9.AttachedControl = Me.SuperTabControlPanel9
        Me.SuperTabItem9.GlobalItem = False
        Me.SuperTabItem9.Name = "SuperTabItem9"
        Me.SuperTabItem9.Text = "t_Buchungsvorgaenge"
        '
        'SuperTabControlPanel10
        '
        Me.SuperTabControlPanel10.Controls.Add(Me.Panel_SQL)
        Me.SuperTabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel10.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel10.Name = "SuperTabControlPanel10"
        Me.SuperTabControlPanel10.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel10.TabIndex = 0
        Me.SuperTabControlPanel10.TabItem = Me.SuperTabItem10
        '
        'Panel_SQL
        '
        Me.Panel_SQL.Controls.Add(Me.GroupPanel17)
        Me.Panel_SQL.Controls.Add(Me.GroupPanel16)
        Me.Panel_SQL.Controls.Add(Me.GroupPanel15)
        Me.Panel_SQL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_SQL.Location = New System.Drawing.Point(0, 0)
        Me.Panel_SQL.Name = "Panel_SQL"
        Me.Panel_SQL.Size = New System.Drawing.Size(763, 405)
        Me.Panel_SQL.TabIndex = 1
        '
        'GroupPanel17
        '
        Me.GroupPanel17.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel17.Controls.Add(Me.TB_SQLUpdate)
        Me.GroupPanel17.Controls.Add(Me.LabelX18)
        Me.GroupPanel17.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel17.Location = New System.Drawing.Point(3, 161)
        Me.GroupPanel17.Name = "GroupPanel17"
        Me.GroupPanel17.Size = New System.Drawing.Size(718, 244)
        '
        '
        '
        Me.GroupPanel17.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel17.Style.BackColorGradientAngle = 90
        Me.GroupPanel17.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel17.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel17.Style.BorderBottomWidth = 1
        Me.GroupPanel17.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel17.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel17.Style.BorderLeftWidth = 1
        Me.GroupPanel17.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel17.Style.BorderRightWidth = 1
        Me.GroupPanel17.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel17.Style.BorderTopWidth = 1
        Me.GroupPanel17.Style.CornerDiameter = 4
        Me.GroupPanel17.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel17.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel17.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel17.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel17.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel17.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel17.TabIndex = 21
        Me.GroupPanel17.Text = "SQL Update String"
        '
        'TB_SQLUpdate
        '
        Me.TB_SQLUpdate.Location = New System.Drawing.Point(4, 32)
        Me.TB_SQLUpdate.Name = "TB_SQLUpdate"
        Me.TB_SQLUpdate.Size = New System.Drawing.Size(321, 188)
        Me.TB_SQLUpdate.TabIndex = 22
        Me.TB_SQLUpdate.Text = ""
        '
        'LabelX18
        '
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(4, 3)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(90, 23)
        Me.LabelX18.TabIndex = 17
        Me.LabelX18.Text = "Art Update"
        '
        'GroupPanel16
        '
        Me.GroupPanel16.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel16.Controls.Add(Me.ButtonX4)
        Me.GroupPanel16.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel16.Location = New System.Drawing.Point(377, 3)
        Me.GroupPanel16.Name = "GroupPanel16"
        Me.GroupPanel16.Size = New System.Drawing.Size(344, 143)
        '
        '
        '
        Me.GroupPanel16.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel16.Style.BackColorGradientAngle = 90
        Me.GroupPanel16.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel16.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderBottomWidth = 1
        Me.GroupPanel16.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel16.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderLeftWidth = 1
        Me.GroupPanel16.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderRightWidth = 1
        Me.GroupPanel16.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderTopWidth = 1
        Me.GroupPanel16.Style.CornerDiameter = 4
        Me.GroupPanel16.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel16.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel16.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel16.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel16.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel16.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel16.TabIndex = 20
        Me.GroupPanel16.Text = "Administration"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Location = New System.Drawing.Point(90, 32)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(156, 45)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.Symbol = ChrW(&HF014)
        Me.ButtonX4.TabIndex = 0
        Me.ButtonX4.Text = "Delete ALL SQL Data *"
        '
        'GroupPanel15
        '
        Me.GroupPanel15.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel15.Controls.Add(Me.TB_SQLUser)
        Me.GroupPanel15.Controls.Add(Me.TB_SQLLog)
        Me.GroupPanel15.Controls.Add(Me.TB_SQLData)
        Me.GroupPanel15.Controls.Add(Me.LabelX15)
        Me.GroupPanel15.Controls.Add(Me.LabelX13)
        Me.GroupPanel15.Controls.Add(Me.LabelX14)
        Me.GroupPanel15.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel15.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel15.Name = "GroupPanel15"
        Me.GroupPanel15.Size = New System.Drawing.Size(340, 143)
        '
        '
        '
        Me.GroupPanel15.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel15.Style.BackColorGradientAngle = 90
        Me.GroupPanel15.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel15.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderBottomWidth = 1
        Me.GroupPanel15.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel15.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderLeftWidth = 1
        Me.GroupPanel15.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderRightWidth = 1
        Me.GroupPanel15.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderTopWidth = 1
        Me.GroupPanel15.Style.CornerDiameter = 4
        Me.GroupPanel15.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel15.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel15.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel15.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel15.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel15.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel15.TabIndex = 19
        Me.GroupPanel15.Text = "SQL Tables"
        '
        'TB_SQLUser
        '
        '
        '
        '
        Me.TB_SQLUser.Border.Class = "TextBoxBorder"
        Me.TB_SQLUser.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_SQLUser.Location = New System.Drawing.Point(100, 64)
        Me.TB_SQLUser.Name = "TB_SQLUser"
        Me.TB_SQLUser.PreventEnterBeep = True
        Me.TB_SQLUser.ReadOnly = True
        Me.TB_SQLUser.Size = New System.Drawing.Size(223, 20)
        Me.TB_SQLUser.TabIndex = 23
        Me.TB_SQLUser.TabStop = False
        '
        'TB_SQLLog
        '
        '
        '
        '
        Me.TB_SQLLog.Border.Class = "TextBoxBorder"
        Me.TB_SQLLog.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_SQLLog.Location = New System.Drawing.Point(100, 35)
        Me.TB_SQLLog.Name = "TB_SQLLog"
        Me.TB_SQLLog.PreventEnterBeep = True
        Me.TB_SQLLog.ReadOnly = True
        Me.TB_SQLLog.Size = New System.Drawing.Size(223, 20)
        Me.TB_SQLLog.TabIndex = 22
        Me.TB_SQLLog.TabStop = False
        '
        'TB_SQLData
        '
        '
        '
        '
        Me.TB_SQLData.Border.Class = "TextBoxBorder"
        Me.TB_SQLData.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_SQLData.Location = New System.Drawing.Point(100, 6)
        Me.TB_SQLData.Name = "TB_SQLData"
        Me.TB_SQLData.PreventEnterBeep = True
        Me.TB_SQLData.ReadOnly = True
        Me.TB_SQLData.Size = New System.Drawing.Size(223, 20)
        Me.TB_SQLData.TabIndex = 21
        Me.TB_SQLData.TabStop = False
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(4, 61)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(90, 23)
        Me.LabelX15.TabIndex = 20
        Me.LabelX15.Text = "User Table"
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(4, 32)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(90, 23)
        Me.LabelX13.TabIndex = 19
        Me.LabelX13.Text = "History Log"
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(4, 3)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(90, 23)
        Me.LabelX14.TabIndex = 17
        Me.LabelX14.Text = "Art Items"
        '
        'SuperTabItem10
        '
        Me.SuperTabItem10.AttachedControl = Me.SuperTabControlPanel10
        Me.SuperTabItem10.GlobalItem = False
        Me.SuperTabItem10.Name = "SuperTabItem10"
        Me.SuperTabItem10.Text = "SQL"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.GroupPanel2)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.Controls.Add(Me.CheckBoxTuneUp)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(20, 18)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(337, 128)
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
        Me.GroupPanel2.TabIndex = 2
        Me.GroupPanel2.Text = "Access Performance"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(17, 32)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(305, 23)
        Me.LabelX2.TabIndex = 16
        Me.LabelX2.Text = "t_DeaktiviertMarker"
        '
        'CheckBoxTuneUp
        '
        Me.CheckBoxTuneUp.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxTuneUp.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxTuneUp.Location = New System.Drawing.Point(3, 3)
        Me.CheckBoxTuneUp.Name = "CheckBoxTuneUp"
        Me.CheckBoxTuneUp.Size = New System.Drawing.Size(261, 23)
        Me.CheckBoxTuneUp.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxTuneUp.TabIndex = 15
        Me.CheckBoxTuneUp.Text = "TuneUp Active "
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "t_KOMPATIBLITAET"
        '
        'SuperTabControlPanel7
        '
        Me.SuperTabControlPanel7.Controls.Add(Me.GroupPanel12)
        Me.SuperTabControlPanel7.Controls.Add(Me.ButtonX6)
        Me.SuperTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel7.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel7.Name = "SuperTabControlPanel7"
        Me.SuperTabControlPanel7.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel7.TabIndex = 0
        Me.SuperTabControlPanel7.TabItem = Me.SuperTabItem7
        '
        'GroupPanel12
        '
        Me.GroupPanel12.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel12.Controls.Add(Me.ListViewEx_Printing)
        Me.GroupPanel12.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel12.Location = New System.Drawing.Point(15, 12)
        Me.GroupPanel12.Name = "GroupPanel12"
        Me.GroupPanel12.Size = New System.Drawing.Size(361, 380)
        '
        '
        '
        Me.GroupPanel12.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel12.Style.BackColorGradientAngle = 90
        Me.GroupPanel12.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel12.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderBottomWidth = 1
        Me.GroupPanel12.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel12.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderLeftWidth = 1
        Me.GroupPanel12.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderRightWidth = 1
        Me.GroupPanel12.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderTopWidth = 1
        Me.GroupPanel12.Style.CornerDiameter = 4
        Me.GroupPanel12.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel12.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel12.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel12.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel12.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel12.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel12.TabIndex = 37
        Me.GroupPanel12.Text = "t_DruckspaltenDefinieren"
        '
        'ListViewEx_Printing
        '
        Me.ListViewEx_Printing.Activation = System.Windows.Forms.ItemActivation.OneClick
        '
        '
        '
        Me.ListViewEx_Printing.Border.Class = "ListViewBorder"
        Me.ListViewEx_Printing.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ListViewEx_Printing.CheckBoxes = True
        Me.ListViewEx_Printing.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListViewEx_Printing.DisabledBackColor = System.Drawing.Color.Empty
        Me.ListViewEx_Printing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewEx_Printing.FullRowSelect = True
        Me.ListViewEx_Printing.Location = New System.Drawing.Point(0, 0)
        Me.ListViewEx_Printing.Name = "ListViewEx_Printing"
        Me.ListViewEx_Printing.Size = New System.Drawing.Size(355, 359)
        Me.ListViewEx_Printing.TabIndex = 38
        Me.ListViewEx_Printing.UseCompatibleStateImageBehavior = False
        Me.ListViewEx_Printing.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "t_Feldname"
        Me.ColumnHeader1.Width = 113
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "t_Spaltentext"
        Me.ColumnHeader2.Width = 208
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Location = New System.Drawing.Point(393, 369)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.TabIndex = 36
        Me.ButtonX6.Text = "Legende"
        '
        'SuperTabItem7
        '
        Me.SuperTabItem7.AttachedControl = Me.SuperTabControlPanel7
        Me.SuperTabItem7.GlobalItem = False
        Me.SuperTabItem7.Name = "SuperTabItem7"
        Me.SuperTabItem7.Text = "Printing"
        '
        'SuperTabControlPanel6
        '
        Me.SuperTabControlPanel6.Controls.Add(Me.GroupPanel11)
        Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel6.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
        Me.SuperTabControlPanel6.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel6.TabIndex = 0
        Me.SuperTabControlPanel6.TabItem = Me.SuperTabItem6
        '
        'GroupPanel11
        '
        Me.GroupPanel11.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel11.Controls.Add(Me.CB_Enc1252)
        Me.GroupPanel11.Controls.Add(Me.CB_Enc1251)
        Me.GroupPanel11.Controls.Add(Me.CB_Enc949)
        Me.GroupPanel11.Controls.Add(Me.CB_Enc936)
        Me.GroupPanel11.Controls.Add(Me.CB_Enc932)
        Me.GroupPanel11.Controls.Add(Me.CB_Enc00)
        Me.GroupPanel11.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel11.Location = New System.Drawing.Point(19, 17)
        Me.GroupPanel11.Name = "GroupPanel11"
        Me.GroupPanel11.Size = New System.Drawing.Size(337, 359)
        '
        '
        '
        Me.GroupPanel11.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel11.Style.BackColorGradientAngle = 90
        Me.GroupPanel11.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel11.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderBottomWidth = 1
        Me.GroupPanel11.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel11.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderLeftWidth = 1
        Me.GroupPanel11.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderRightWidth = 1
        Me.GroupPanel11.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderTopWidth = 1
        Me.GroupPanel11.Style.CornerDiameter = 4
        Me.GroupPanel11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel11.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel11.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel11.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel11.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel11.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel11.TabIndex = 18
        Me.GroupPanel11.Text = "Encoding"
        '
        'CB_Enc1252
        '
        Me.CB_Enc1252.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_Enc1252.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_Enc1252.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CB_Enc1252.Location = New System.Drawing.Point(4, 149)
        Me.CB_Enc1252.Name = "CB_Enc1252"
        Me.CB_Enc1252.Size = New System.Drawing.Size(200, 23)
        Me.CB_Enc1252.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_Enc1252.TabIndex = 5
        Me.CB_Enc1252.TabStop = False
        Me.CB_Enc1252.Text = "Western European (1252) DEFAULT"
        '
        'CB_Enc1251
        '
        Me.CB_Enc1251.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_Enc1251.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_Enc1251.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CB_Enc1251.Location = New System.Drawing.Point(4, 120)
        Me.CB_Enc1251.Name = "CB_Enc1251"
        Me.CB_Enc1251.Size = New System.Drawing.Size(177, 23)
        Me.CB_Enc1251.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_Enc1251.TabIndex = 4
        Me.CB_Enc1251.TabStop = False
        Me.CB_Enc1251.Text = "Kyrillic (1251)"
        '
        'CB_Enc949
        '
        Me.CB_Enc949.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_Enc949.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_Enc949.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CB_Enc949.Location = New System.Drawing.Point(4, 91)
        Me.CB_Enc949.Name = "CB_Enc949"
        Me.CB_Enc949.Size = New System.Drawing.Size(177, 23)
        Me.CB_Enc949.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_Enc949.TabIndex = 3
        Me.CB_Enc949.TabStop = False
        Me.CB_Enc949.Text = "Korean (949)"
        '
        'CB_Enc936
        '
        Me.CB_Enc936.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_Enc936.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_Enc936.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CB_Enc936.Location = New System.Drawing.Point(4, 62)
        Me.CB_Enc936.Name = "CB_Enc936"
        Me.CB_Enc936.Size = New System.Drawing.Size(177, 23)
        Me.CB_Enc936.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_Enc936.TabIndex = 2
        Me.CB_Enc936.TabStop = False
        Me.CB_Enc936.Text = "Chinese Simple (936)"
        '
        'CB_Enc932
        '
        Me.CB_Enc932.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_Enc932.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_Enc932.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CB_Enc932.Location = New System.Drawing.Point(4, 33)
        Me.CB_Enc932.Name = "CB_Enc932"
        Me.CB_Enc932.Size = New System.Drawing.Size(177, 23)
        Me.CB_Enc932.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_Enc932.TabIndex = 1
        Me.CB_Enc932.TabStop = False
        Me.CB_Enc932.Text = "Japanese (932)"
        '
        'CB_Enc00
        '
        Me.CB_Enc00.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_Enc00.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_Enc00.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CB_Enc00.Location = New System.Drawing.Point(4, 4)
        Me.CB_Enc00.Name = "CB_Enc00"
        Me.CB_Enc00.Size = New System.Drawing.Size(177, 23)
        Me.CB_Enc00.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_Enc00.TabIndex = 0
        Me.CB_Enc00.TabStop = False
        Me.CB_Enc00.Text = "Unicode / UTF"
        '
        'SuperTabItem6
        '
        Me.SuperTabItem6.AttachedControl = Me.SuperTabControlPanel6
        Me.SuperTabItem6.GlobalItem = False
        Me.SuperTabItem6.Name = "SuperTabItem6"
        Me.SuperTabItem6.Text = "XML"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(0, 484)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(934, 50)
        Me.ButtonX2.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX2.TabIndex = 6
        Me.ButtonX2.Text = "OK"
        '
        'CB_SaveKonfig
        '
        Me.CB_SaveKonfig.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_SaveKonfig.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_SaveKonfig.Checked = True
        Me.CB_SaveKonfig.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_SaveKonfig.CheckValue = "Y"
        Me.CB_SaveKonfig.Location = New System.Drawing.Point(12, 451)
        Me.CB_SaveKonfig.Name = "CB_SaveKonfig"
        Me.CB_SaveKonfig.Size = New System.Drawing.Size(268, 23)
        Me.CB_SaveKonfig.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_SaveKonfig.TabIndex = 21
        Me.CB_SaveKonfig.Text = "t_Save_Config"
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(364, 451)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(393, 23)
        Me.LabelX3.TabIndex = 22
        Me.LabelX3.Text = "t_Aenderungen_neu_starten"
        '
        'LB_INIFile
        '
        '
        '
        '
        Me.LB_INIFile.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_INIFile.Location = New System.Drawing.Point(7, 423)
        Me.LB_INIFile.Name = "LB_INIFile"
        Me.LB_INIFile.Size = New System.Drawing.Size(745, 23)
        Me.LB_INIFile.TabIndex = 23
        Me.LB_INIFile.Text = "LB_INIFile"
        '
        'SuperTabItem_ZahlenEinheiten
        '
        Me.SuperTabItem_ZahlenEinheiten.AttachedControl = Me.SuperTabControlPanel12
        Me.SuperTabItem_ZahlenEinheiten.GlobalItem = False
        Me.SuperTabItem_ZahlenEinheiten.Name = "SuperTabItem_ZahlenEinheiten"
        Me.SuperTabItem_ZahlenEinheiten.Text = "t_ZahlenEinheiten"
        '
        'SuperTabControlPanel12
        '
        Me.SuperTabControlPanel12.Controls.Add(Me.GroupPanel20)
        Me.SuperTabControlPanel12.Controls.Add(Me.GroupPanel18)
        Me.SuperTabControlPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel12.Location = New System.Drawing.Point(132, 0)
        Me.SuperTabControlPanel12.Name = "SuperTabControlPanel12"
        Me.SuperTabControlPanel12.Size = New System.Drawing.Size(763, 405)
        Me.SuperTabControlPanel12.TabIndex = 0
        Me.SuperTabControlPanel12.TabItem = Me.SuperTabItem_ZahlenEinheiten
        '
        'GroupPanel20
        '
        Me.GroupPanel20.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel20.Controls.Add(Me.TB_DecimalQty)
        Me.GroupPanel20.Controls.Add(Me.LB_DecimalQty)
        Me.GroupPanel20.Controls.Add(Me.ComboBox_Currency)
        Me.GroupPanel20.Controls.Add(Me.LabelX6)
        Me.GroupPanel20.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel20.Location = New System.Drawing.Point(389, 17)
        Me.GroupPanel20.Name = "GroupPanel20"
        Me.GroupPanel20.Size = New System.Drawing.Size(337, 237)
        '
        '
        '
        Me.GroupPanel20.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel20.Style.BackColorGradientAngle = 90
        Me.GroupPanel20.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel20.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel20.Style.BorderBottomWidth = 1
        Me.GroupPanel20.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel20.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel20.Style.BorderLeftWidth = 1
        Me.GroupPanel20.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel20.Style.BorderRightWidth = 1
        Me.GroupPanel20.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel20.Style.BorderTopWidth = 1
        Me.GroupPanel20.Style.CornerDiameter = 4
        Me.GroupPanel20.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel20.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel20.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel20.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel20.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel20.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel20.TabIndex = 24
        Me.GroupPanel20.Text = "Num Format"
        '
        'LB_DecimalQty
        '
        Me.LB_DecimalQty.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LB_DecimalQty.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_DecimalQty.Location = New System.Drawing.Point(3, 56)
        Me.LB_DecimalQty.Name = "LB_DecimalQty"
        Me.LB_DecimalQty.Size = New System.Drawing.Size(155, 23)
        Me.LB_DecimalQty.TabIndex = 22
        Me.LB_DecimalQty.Text = "t_Dezimalstellen2"
        '
        'TB_DecimalQty
        '
        '
        '
        '
        Me.TB_DecimalQty.Border.Class = "TextBoxBorder"
        Me.TB_DecimalQty.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_DecimalQty.Location = New System.Drawing.Point(163, 58)
        Me.TB_DecimalQty.Name = "TB_DecimalQty"
        Me.TB_DecimalQty.PreventEnterBeep = True
        Me.TB_DecimalQty.Size = New System.Drawing.Size(58, 20)
        Me.TB_DecimalQty.TabIndex = 23
        '
        'Form_Einstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 534)
        Me.Controls.Add(Me.LB_INIFile)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.CB_SaveKonfig)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Einstellungen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "t_ExtrasOptionen"
        CType(Me.NumericUpDownAutoMenge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel11.ResumeLayout(False)
        Me.GroupPanel_BarcodePrinting.ResumeLayout(False)
        Me.SuperTabControlPanel5.ResumeLayout(False)
        Me.GroupPanel_BestandsCheck.ResumeLayout(False)
        Me.GroupPanel_Umlagerung.ResumeLayout(False)
        Me.GroupPanel_Inventur.ResumeLayout(False)
        Me.GroupBox_AutoSave.ResumeLayout(False)
        Me.SuperTabControlPanel8.ResumeLayout(False)
        Me.GroupPanel13.ResumeLayout(False)
        Me.GroupPanel_LastBooking.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.SuperTabControlPanel1.PerformLayout()
        Me.GroupPanel19.ResumeLayout(False)
        CType(Me.DGVxKonfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.GroupPanel18.ResumeLayout(False)
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.GroupPanel14.ResumeLayout(False)
        Me.GroupPanel7.ResumeLayout(False)
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.SuperTabControlPanel9.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        Me.GroupPanel8.ResumeLayout(False)
        Me.SuperTabControlPanel10.ResumeLayout(False)
        Me.Panel_SQL.ResumeLayout(False)
        Me.GroupPanel17.ResumeLayout(False)
        Me.GroupPanel16.ResumeLayout(False)
        Me.GroupPanel15.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.SuperTabControlPanel7.ResumeLayout(False)
        Me.GroupPanel12.ResumeLayout(False)
        Me.SuperTabControlPanel6.ResumeLayout(False)
        Me.GroupPanel11.ResumeLayout(False)
        Me.SuperTabControlPanel12.ResumeLayout(False)
        Me.GroupPanel20.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
