Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Module
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Module))
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.CB_SqlMode = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CB_SpezialVersion = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CB_BarcodePrinting = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CB_AES = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CBStueckliste = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CBBestandsCheck = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CBWebViewer = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBox_AutoSave = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxBenutzerverwaltung = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxArtImport1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxQuickSelect = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CB_Schnellbuchen = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CBExterneDaten = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CBUmlagerung = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CBInventur = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CBZugang = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CBAbgang = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.TBLicense = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TBS4 = New System.Windows.Forms.TextBox
        Me.TBS3 = New System.Windows.Forms.TextBox
        Me.TBS2 = New System.Windows.Forms.TextBox
        Me.TBS1 = New System.Windows.Forms.TextBox
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.LabelX_Version = New DevComponents.DotNetBar.LabelX
        Me.LabelX_User = New DevComponents.DotNetBar.LabelX
        Me.LabelX_Limits = New DevComponents.DotNetBar.LabelX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.TB_DataPath = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.TB_IniFile = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.TB_Conf = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TB_File = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuspendLayout()
        'ButtonX_Exit
        Me.ButtonX_Exit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Exit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Exit.Image = CType(resources.GetObject("ButtonX_Exit.Image"), System.Drawing.Image)
        Me.ButtonX_Exit.Location = New System.Drawing.Point(0, 464)
        Me.ButtonX_Exit.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(813, 50)
        Me.ButtonX_Exit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Exit.TabIndex = 7
        Me.ButtonX_Exit.Text = "Exit"
        'GroupPanel1
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.CB_SqlMode)
        Me.GroupPanel1.Controls.Add(Me.CB_SpezialVersion)
        Me.GroupPanel1.Controls.Add(Me.CB_BarcodePrinting)
        Me.GroupPanel1.Controls.Add(Me.CB_AES)
        Me.GroupPanel1.Controls.Add(Me.CBStueckliste)
        Me.GroupPanel1.Controls.Add(Me.CBBestandsCheck)
        Me.GroupPanel1.Controls.Add(Me.CBWebViewer)
        Me.GroupPanel1.Controls.Add(Me.CheckBox_AutoSave)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxBenutzerverwaltung)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxArtImport1)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxQuickSelect)
        Me.GroupPanel1.Controls.Add(Me.CB_Schnellbuchen)
        Me.GroupPanel1.Controls.Add(Me.CBExterneDaten)
        Me.GroupPanel1.Controls.Add(Me.CBUmlagerung)
        Me.GroupPanel1.Controls.Add(Me.CBInventur)
        Me.GroupPanel1.Controls.Add(Me.CBZugang)
        Me.GroupPanel1.Controls.Add(Me.CBAbgang)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(10, 94)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(446, 241)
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
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 15
        Me.GroupPanel1.Text = "... Module"
        'CB_SqlMode
        Me.CB_SqlMode.AutoCheck = False
        Me.CB_SqlMode.BackColor = System.Drawing.Color.Transparent
        Me.CB_SqlMode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_SqlMode.CheckBoxImageChecked = CType(resources.GetObject("CB_SqlMode.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CB_SqlMode.Location = New System.Drawing.Point(247, 190)
        Me.CB_SqlMode.Margin = New System.Windows.Forms.Padding(2)
        Me.CB_SqlMode.Name = "CB_SqlMode"
        Me.CB_SqlMode.Size = New System.Drawing.Size(151, 19)
        Me.CB_SqlMode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_SqlMode.TabIndex = 16
        Me.CB_SqlMode.Text = "SQL Support"
        'CB_SpezialVersion
        Me.CB_SpezialVersion.AutoCheck = False
        Me.CB_SpezialVersion.BackColor = System.Drawing.Color.Transparent
        Me.CB_SpezialVersion.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_SpezialVersion.CheckBoxImageChecked = CType(resources.GetObject("CB_SpezialVersion.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CB_SpezialVersion.Location = New System.Drawing.Point(247, 167)
        Me.CB_SpezialVersion.Margin = New System.Windows.Forms.Padding(2)
        Me.CB_SpezialVersion.Name = "CB_SpezialVersion"
        Me.CB_SpezialVersion.Size = New System.Drawing.Size(151, 19)
        Me.CB_SpezialVersion.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_SpezialVersion.TabIndex = 15
        Me.CB_SpezialVersion.Text = "SPEZIAL Version"
        'CB_BarcodePrinting
        Me.CB_BarcodePrinting.AutoCheck = False
        Me.CB_BarcodePrinting.BackColor = System.Drawing.Color.Transparent
        Me.CB_BarcodePrinting.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_BarcodePrinting.CheckBoxImageChecked = CType(resources.GetObject("CB_BarcodePrinting.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CB_BarcodePrinting.Location = New System.Drawing.Point(247, 144)
        Me.CB_BarcodePrinting.Margin = New System.Windows.Forms.Padding(2)
        Me.CB_BarcodePrinting.Name = "CB_BarcodePrinting"
        Me.CB_BarcodePrinting.Size = New System.Drawing.Size(151, 19)
        Me.CB_BarcodePrinting.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_BarcodePrinting.TabIndex = 14
        Me.CB_BarcodePrinting.Text = "Barcode Printing"
        'CB_AES
        Me.CB_AES.AutoCheck = False
        Me.CB_AES.BackColor = System.Drawing.Color.Transparent
        Me.CB_AES.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_AES.CheckBoxImageChecked = CType(resources.GetObject("CB_AES.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CB_AES.Location = New System.Drawing.Point(247, 120)
        Me.CB_AES.Margin = New System.Windows.Forms.Padding(2)
        Me.CB_AES.Name = "CB_AES"
        Me.CB_AES.Size = New System.Drawing.Size(151, 19)
        Me.CB_AES.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_AES.TabIndex = 13
        Me.CB_AES.Text = "AES Security Level A"
        'CBStueckliste
        Me.CBStueckliste.AutoCheck = False
        Me.CBStueckliste.BackColor = System.Drawing.Color.Transparent
        Me.CBStueckliste.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBStueckliste.CheckBoxImageChecked = CType(resources.GetObject("CBStueckliste.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CBStueckliste.Location = New System.Drawing.Point(4, 167)
        Me.CBStueckliste.Margin = New System.Windows.Forms.Padding(2)
        Me.CBStueckliste.Name = "CBStueckliste"
        Me.CBStueckliste.Size = New System.Drawing.Size(211, 19)
        Me.CBStueckliste.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBStueckliste.TabIndex = 12
        Me.CBStueckliste.Text = "t_StückListe"
        'CBBestandsCheck
        Me.CBBestandsCheck.AutoCheck = False
        Me.CBBestandsCheck.BackColor = System.Drawing.Color.Transparent
        Me.CBBestandsCheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBBestandsCheck.CheckBoxImageChecked = CType(resources.GetObject("CBBestandsCheck.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CBBestandsCheck.Location = New System.Drawing.Point(4, 144)
        Me.CBBestandsCheck.Margin = New System.Windows.Forms.Padding(2)
        Me.CBBestandsCheck.Name = "CBBestandsCheck"
        Me.CBBestandsCheck.Size = New System.Drawing.Size(211, 19)
        Me.CBBestandsCheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBBestandsCheck.TabIndex = 11
        Me.CBBestandsCheck.Text = "t_Bestands_Check"
        'CBWebViewer
        Me.CBWebViewer.AutoCheck = False
        Me.CBWebViewer.BackColor = System.Drawing.Color.Transparent
        Me.CBWebViewer.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBWebViewer.CheckBoxImageChecked = CType(resources.GetObject("CBWebViewer.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CBWebViewer.Location = New System.Drawing.Point(247, 97)
        Me.CBWebViewer.Margin = New System.Windows.Forms.Padding(2)
        Me.CBWebViewer.Name = "CBWebViewer"
        Me.CBWebViewer.Size = New System.Drawing.Size(151, 19)
        Me.CBWebViewer.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBWebViewer.TabIndex = 10
        Me.CBWebViewer.Text = "WebViewer"
        'CheckBox_AutoSave
        Me.CheckBox_AutoSave.AutoCheck = False
        Me.CheckBox_AutoSave.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_AutoSave.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBox_AutoSave.CheckBoxImageChecked = CType(resources.GetObject("CheckBox_AutoSave.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CheckBox_AutoSave.Location = New System.Drawing.Point(247, 73)
        Me.CheckBox_AutoSave.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_AutoSave.Name = "CheckBox_AutoSave"
        Me.CheckBox_AutoSave.Size = New System.Drawing.Size(151, 19)
        Me.CheckBox_AutoSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBox_AutoSave.TabIndex = 9
        Me.CheckBox_AutoSave.Text = "Auto Save"
        'CheckBoxBenutzerverwaltung
        Me.CheckBoxBenutzerverwaltung.AutoCheck = False
        Me.CheckBoxBenutzerverwaltung.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxBenutzerverwaltung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxBenutzerverwaltung.CheckBoxImageChecked = CType(resources.GetObject("CheckBoxBenutzerverwaltung.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CheckBoxBenutzerverwaltung.Location = New System.Drawing.Point(247, 50)
        Me.CheckBoxBenutzerverwaltung.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxBenutzerverwaltung.Name = "CheckBoxBenutzerverwaltung"
        Me.CheckBoxBenutzerverwaltung.Size = New System.Drawing.Size(151, 19)
        Me.CheckBoxBenutzerverwaltung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxBenutzerverwaltung.TabIndex = 8
        Me.CheckBoxBenutzerverwaltung.Text = "t_Benutzerverwaltung"
        'CheckBoxArtImport1
        Me.CheckBoxArtImport1.AutoCheck = False
        Me.CheckBoxArtImport1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxArtImport1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxArtImport1.CheckBoxImageChecked = CType(resources.GetObject("CheckBoxArtImport1.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CheckBoxArtImport1.Location = New System.Drawing.Point(247, 26)
        Me.CheckBoxArtImport1.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxArtImport1.Name = "CheckBoxArtImport1"
        Me.CheckBoxArtImport1.Size = New System.Drawing.Size(151, 19)
        Me.CheckBoxArtImport1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxArtImport1.TabIndex = 7
        Me.CheckBoxArtImport1.Text = "Art Import Filter"
        'CheckBoxQuickSelect
        Me.CheckBoxQuickSelect.AutoCheck = False
        Me.CheckBoxQuickSelect.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxQuickSelect.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxQuickSelect.CheckBoxImageChecked = CType(resources.GetObject("CheckBoxQuickSelect.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CheckBoxQuickSelect.Location = New System.Drawing.Point(247, 2)
        Me.CheckBoxQuickSelect.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxQuickSelect.Name = "CheckBoxQuickSelect"
        Me.CheckBoxQuickSelect.Size = New System.Drawing.Size(151, 19)
        Me.CheckBoxQuickSelect.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxQuickSelect.TabIndex = 6
        Me.CheckBoxQuickSelect.Text = "t_QuickSelect"
        'CB_Schnellbuchen
        Me.CB_Schnellbuchen.AutoCheck = False
        Me.CB_Schnellbuchen.BackColor = System.Drawing.Color.Transparent
        Me.CB_Schnellbuchen.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_Schnellbuchen.CheckBoxImageChecked = CType(resources.GetObject("CB_Schnellbuchen.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CB_Schnellbuchen.Location = New System.Drawing.Point(4, 120)
        Me.CB_Schnellbuchen.Margin = New System.Windows.Forms.Padding(2)
        Me.CB_Schnellbuchen.Name = "CB_Schnellbuchen"
        Me.CB_Schnellbuchen.Size = New System.Drawing.Size(211, 19)
        Me.CB_Schnellbuchen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_Schnellbuchen.TabIndex = 5
        Me.CB_Schnellbuchen.Text = "xxSchnellbuchen"
        'CBExterneDaten
        Me.CBExterneDaten.AutoCheck = False
        Me.CBExterneDaten.BackColor = System.Drawing.Color.Transparent
        Me.CBExterneDaten.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBExterneDaten.CheckBoxImageChecked = CType(resources.GetObject("CBExterneDaten.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CBExterneDaten.Location = New System.Drawing.Point(4, 97)
        Me.CBExterneDaten.Margin = New System.Windows.Forms.Padding(2)
        Me.CBExterneDaten.Name = "CBExterneDaten"
        Me.CBExterneDaten.Size = New System.Drawing.Size(151, 19)
        Me.CBExterneDaten.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBExterneDaten.TabIndex = 4
        Me.CBExterneDaten.Text = "t_Externe_Daten"
        'CBUmlagerung
        Me.CBUmlagerung.AutoCheck = False
        Me.CBUmlagerung.BackColor = System.Drawing.Color.Transparent
        Me.CBUmlagerung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBUmlagerung.CheckBoxImageChecked = CType(resources.GetObject("CBUmlagerung.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CBUmlagerung.Location = New System.Drawing.Point(4, 73)
        Me.CBUmlagerung.Margin = New System.Windows.Forms.Padding(2)
        Me.CBUmlagerung.Name = "CBUmlagerung"
        Me.CBUmlagerung.Size = New System.Drawing.Size(151, 19)
        Me.CBUmlagerung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBUmlagerung.TabIndex = 3
        Me.CBUmlagerung.Text = "t_Umlagerung"
        'CBInventur
        Me.CBInventur.AutoCheck = False
        Me.CBInventur.BackColor = System.Drawing.Color.Transparent
        Me.CBInventur.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBInventur.CheckBoxImageChecked = CType(resources.GetObject("CBInventur.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CBInventur.Location = New System.Drawing.Point(4, 50)
        Me.CBInventur.Margin = New System.Windows.Forms.Padding(2)
        Me.CBInventur.Name = "CBInventur"
        Me.CBInventur.Size = New System.Drawing.Size(151, 19)
        Me.CBInventur.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBInventur.TabIndex = 2
        Me.CBInventur.Text = "t_Inventur"
        'CBZugang
        Me.CBZugang.AutoCheck = False
        Me.CBZugang.BackColor = System.Drawing.Color.Transparent
        Me.CBZugang.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBZugang.CheckBoxImageChecked = CType(resources.GetObject("CBZugang.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CBZugang.Location = New System.Drawing.Point(4, 26)
        Me.CBZugang.Margin = New System.Windows.Forms.Padding(2)
        Me.CBZugang.Name = "CBZugang"
        Me.CBZugang.Size = New System.Drawing.Size(151, 19)
        Me.CBZugang.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBZugang.TabIndex = 1
        Me.CBZugang.Text = "t_Zugang"
        'CBAbgang
        Me.CBAbgang.AutoCheck = False
        Me.CBAbgang.BackColor = System.Drawing.Color.Transparent
        Me.CBAbgang.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBAbgang.CheckBoxImageChecked = CType(resources.GetObject("CBAbgang.CheckBoxImageChecked"), System.Drawing.Image)
        Me.CBAbgang.Location = New System.Drawing.Point(4, 2)
        Me.CBAbgang.Margin = New System.Windows.Forms.Padding(2)
        Me.CBAbgang.Name = "CBAbgang"
        Me.CBAbgang.Size = New System.Drawing.Size(151, 19)
        Me.CBAbgang.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CBAbgang.TabIndex = 0
        Me.CBAbgang.Text = "t_Abgang"
        'TBLicense
        Me.TBLicense.Border.Class = "TextBoxBorder"
        Me.TBLicense.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TBLicense.Location = New System.Drawing.Point(4, 13)
        Me.TBLicense.Margin = New System.Windows.Forms.Padding(2)
        Me.TBLicense.Name = "TBLicense"
        Me.TBLicense.PreventEnterBeep = True
        Me.TBLicense.ReadOnly = True
        Me.TBLicense.Size = New System.Drawing.Size(380, 20)
        Me.TBLicense.TabIndex = 17
        Me.TBLicense.TabStop = False
        Me.TBLicense.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TBS4
        Me.TBS4.Cursor = System.Windows.Forms.Cursors.No
        Me.TBS4.Enabled = False
        Me.TBS4.Location = New System.Drawing.Point(243, 3)
        Me.TBS4.Name = "TBS4"
        Me.TBS4.Size = New System.Drawing.Size(77, 20)
        Me.TBS4.TabIndex = 16
        'TBS3
        Me.TBS3.Cursor = System.Windows.Forms.Cursors.No
        Me.TBS3.Enabled = False
        Me.TBS3.Location = New System.Drawing.Point(160, 3)
        Me.TBS3.Name = "TBS3"
        Me.TBS3.Size = New System.Drawing.Size(77, 20)
        Me.TBS3.TabIndex = 15
        Me.TBS3.UseSystemPasswordChar = True
        'TBS2
        Me.TBS2.Cursor = System.Windows.Forms.Cursors.No
        Me.TBS2.Enabled = False
        Me.TBS2.Location = New System.Drawing.Point(77, 3)
        Me.TBS2.Name = "TBS2"
        Me.TBS2.Size = New System.Drawing.Size(77, 20)
        Me.TBS2.TabIndex = 14
        Me.TBS2.UseSystemPasswordChar = True
        'TBS1
        Me.TBS1.Cursor = System.Windows.Forms.Cursors.No
        Me.TBS1.Enabled = False
        Me.TBS1.Location = New System.Drawing.Point(4, 3)
        Me.TBS1.Name = "TBS1"
        Me.TBS1.Size = New System.Drawing.Size(67, 20)
        Me.TBS1.TabIndex = 13
        'GroupPanel3
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.ButtonX1)
        Me.GroupPanel3.Controls.Add(Me.ListBox1)
        Me.GroupPanel3.Controls.Add(Me.TBS4)
        Me.GroupPanel3.Controls.Add(Me.TBS1)
        Me.GroupPanel3.Controls.Add(Me.TBS3)
        Me.GroupPanel3.Controls.Add(Me.TBS2)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(461, 13)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(342, 322)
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
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 17
        Me.GroupPanel3.Text = "Serial NO"
        'ButtonX1
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(4, 29)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(316, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "Check Serial No..."
        'ListBox1
        Me.ListBox1.BackColor = System.Drawing.Color.Black
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.ListBox1.ForeColor = System.Drawing.Color.Yellow
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(4, 57)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox1.Size = New System.Drawing.Size(316, 212)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.TabStop = False
        'GroupPanel2
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.TBLicense)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(10, 13)
        Me.GroupPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(446, 79)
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
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 16
        Me.GroupPanel2.Text = "REGLICENSE.DAT"
        'LabelX_Version
        Me.LabelX_Version.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Version.Location = New System.Drawing.Point(468, 353)
        Me.LabelX_Version.Name = "LabelX_Version"
        Me.LabelX_Version.Size = New System.Drawing.Size(185, 23)
        Me.LabelX_Version.TabIndex = 18
        Me.LabelX_Version.Text = "Version"
        'LabelX_User
        Me.LabelX_User.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_User.Location = New System.Drawing.Point(468, 379)
        Me.LabelX_User.Name = "LabelX_User"
        Me.LabelX_User.Size = New System.Drawing.Size(244, 23)
        Me.LabelX_User.TabIndex = 19
        Me.LabelX_User.Text = "User"
        'LabelX_Limits
        Me.LabelX_Limits.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Limits.Location = New System.Drawing.Point(694, 353)
        Me.LabelX_Limits.Name = "LabelX_Limits"
        Me.LabelX_Limits.Size = New System.Drawing.Size(90, 23)
        Me.LabelX_Limits.TabIndex = 20
        Me.LabelX_Limits.Text = "Limits"
        'LabelX1
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(17, 363)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(85, 23)
        Me.LabelX1.TabIndex = 21
        Me.LabelX1.Text = "Data Path:"
        'TB_DataPath
        Me.TB_DataPath.Border.Class = "TextBoxBorder"
        Me.TB_DataPath.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_DataPath.ButtonCustom.Text = "..."
        Me.TB_DataPath.ButtonCustom.Visible = True
        Me.TB_DataPath.Location = New System.Drawing.Point(111, 366)
        Me.TB_DataPath.Name = "TB_DataPath"
        Me.TB_DataPath.PreventEnterBeep = True
        Me.TB_DataPath.ReadOnly = True
        Me.TB_DataPath.Size = New System.Drawing.Size(345, 20)
        Me.TB_DataPath.TabIndex = 22
        Me.TB_DataPath.TabStop = False
        'LabelX2
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(17, 389)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(85, 23)
        Me.LabelX2.TabIndex = 23
        Me.LabelX2.Text = "INI File:"
        'TB_IniFile
        Me.TB_IniFile.Border.Class = "TextBoxBorder"
        Me.TB_IniFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_IniFile.Location = New System.Drawing.Point(111, 392)
        Me.TB_IniFile.Name = "TB_IniFile"
        Me.TB_IniFile.PreventEnterBeep = True
        Me.TB_IniFile.ReadOnly = True
        Me.TB_IniFile.Size = New System.Drawing.Size(345, 20)
        Me.TB_IniFile.TabIndex = 24
        Me.TB_IniFile.TabStop = False
        'LabelX3
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(17, 415)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(85, 23)
        Me.LabelX3.TabIndex = 25
        Me.LabelX3.Text = "CONF Lists"
        'TB_Conf
        Me.TB_Conf.Border.Class = "TextBoxBorder"
        Me.TB_Conf.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Conf.Location = New System.Drawing.Point(111, 418)
        Me.TB_Conf.Name = "TB_Conf"
        Me.TB_Conf.PreventEnterBeep = True
        Me.TB_Conf.ReadOnly = True
        Me.TB_Conf.Size = New System.Drawing.Size(345, 20)
        Me.TB_Conf.TabIndex = 26
        Me.TB_Conf.TabStop = False
        'TB_File
        Me.TB_File.Border.Class = "TextBoxBorder"
        Me.TB_File.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_File.Location = New System.Drawing.Point(111, 340)
        Me.TB_File.Name = "TB_File"
        Me.TB_File.PreventEnterBeep = True
        Me.TB_File.ReadOnly = True
        Me.TB_File.Size = New System.Drawing.Size(345, 20)
        Me.TB_File.TabIndex = 27
        Me.TB_File.TabStop = False
        'LabelX4
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(17, 337)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(85, 23)
        Me.LabelX4.TabIndex = 28
        Me.LabelX4.Text = "Data:"
        'Form_Module
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelButton = Me.ButtonX_Exit
        Me.ClientSize = New System.Drawing.Size(813, 514)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.TB_File)
        Me.Controls.Add(Me.TB_Conf)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.TB_IniFile)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.TB_DataPath)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.LabelX_Limits)
        Me.Controls.Add(Me.LabelX_User)
        Me.Controls.Add(Me.LabelX_Version)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Module"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "t_Installierte_Module"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CBZugang As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CBAbgang As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CBInventur As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CBStueckliste As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CBBestandsCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CBWebViewer As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBox_AutoSave As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxBenutzerverwaltung As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxArtImport1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxQuickSelect As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_Schnellbuchen As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CBExterneDaten As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CBUmlagerung As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TBS4 As System.Windows.Forms.TextBox
    Friend WithEvents TBS3 As System.Windows.Forms.TextBox
    Friend WithEvents TBS2 As System.Windows.Forms.TextBox
    Friend WithEvents TBS1 As System.Windows.Forms.TextBox
    Friend WithEvents TBLicense As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX_Version As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX_User As DevComponents.DotNetBar.LabelX
    Friend WithEvents CB_AES As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_BarcodePrinting As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX_Limits As DevComponents.DotNetBar.LabelX
    Friend WithEvents CB_SpezialVersion As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_SqlMode As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_DataPath As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_IniFile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Conf As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_File As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
End Class
End Namespace
