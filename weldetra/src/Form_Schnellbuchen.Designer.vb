Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Schnellbuchen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Schnellbuchen))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Label_Time = New DevComponents.DotNetBar.LabelX()
        Me.Label_Date = New DevComponents.DotNetBar.LabelX()
        Me.BT_Abgang = New DevComponents.DotNetBar.ButtonX()
        Me.BT_Zugang = New DevComponents.DotNetBar.ButtonX()
        Me.BT_Inventur = New DevComponents.DotNetBar.ButtonX()
        Me.BT_Order = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel_Aktion = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX_Menge = New DevComponents.DotNetBar.LabelX()
        Me.BT_OK = New DevComponents.DotNetBar.ButtonX()
        Me.TB_Menge = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_ANr = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label_ArtNr = New DevComponents.DotNetBar.LabelX()
        Me.TB_Vorgang = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX_Vg = New DevComponents.DotNetBar.LabelX()
        Me.TB_User = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelX_Idx = New DevComponents.DotNetBar.LabelX()
        Me.Label_Bestand = New DevComponents.DotNetBar.LabelX()
        Me.Label_Lagerort = New DevComponents.DotNetBar.LabelX()
        Me.Label_ArtText = New DevComponents.DotNetBar.LabelX()
        Me.TB_AText = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Bestand = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Lagerort = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBoxX_FreeArtAllowed = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel_Automenge = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxX_Automenge = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBox_Automenge = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Panel_SQLError = New System.Windows.Forms.Panel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.BindingNavigatorEx1 = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
        Me.BindingNavigatorAddNewItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingSourceData = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New DevComponents.DotNetBar.LabelItem()
        Me.BindingNavigatorDeleteItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMoveFirstItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMovePreviousItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorPositionItem = New DevComponents.DotNetBar.TextBoxItem()
        Me.BindingNavigatorMoveNextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMoveLastItem = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_Resize = New DevComponents.DotNetBar.ButtonItem()
        Me.PanelDemo = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel_Aktion.SuspendLayout()
        Me.GroupPanel_Automenge.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.Panel_SQLError.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDemo.SuspendLayout()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.Label_Time)
        Me.GroupPanel2.Controls.Add(Me.Label_Date)
        Me.GroupPanel2.Controls.Add(Me.BT_Abgang)
        Me.GroupPanel2.Controls.Add(Me.BT_Zugang)
        Me.GroupPanel2.Controls.Add(Me.BT_Inventur)
        Me.GroupPanel2.Controls.Add(Me.BT_Order)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(1013, 77)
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
        Me.GroupPanel2.TabIndex = 30
        Me.GroupPanel2.Text = "Typ"
        '
        'Label_Time
        '
        Me.Label_Time.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_Time.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time.Location = New System.Drawing.Point(821, 2)
        Me.Label_Time.Margin = New System.Windows.Forms.Padding(2)
        Me.Label_Time.Name = "Label_Time"
        Me.Label_Time.Size = New System.Drawing.Size(96, 33)
        Me.Label_Time.TabIndex = 49
        Me.Label_Time.Text = "12:12:59"
        '
        'Label_Date
        '
        Me.Label_Date.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_Date.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date.Location = New System.Drawing.Point(601, 2)
        Me.Label_Date.Margin = New System.Windows.Forms.Padding(2)
        Me.Label_Date.Name = "Label_Date"
        Me.Label_Date.Size = New System.Drawing.Size(144, 33)
        Me.Label_Date.TabIndex = 48
        Me.Label_Date.Text = "12.12.2000"
        '
        'BT_Abgang
        '
        Me.BT_Abgang.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Abgang.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Abgang.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Abgang.Location = New System.Drawing.Point(6, 2)
        Me.BT_Abgang.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_Abgang.Name = "BT_Abgang"
        Me.BT_Abgang.Size = New System.Drawing.Size(121, 33)
        Me.BT_Abgang.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Abgang.TabIndex = 2
        Me.BT_Abgang.Text = "t_Abgang"
        '
        'BT_Zugang
        '
        Me.BT_Zugang.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Zugang.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Zugang.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Zugang.Location = New System.Drawing.Point(131, 2)
        Me.BT_Zugang.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_Zugang.Name = "BT_Zugang"
        Me.BT_Zugang.Size = New System.Drawing.Size(121, 33)
        Me.BT_Zugang.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Zugang.TabIndex = 3
        Me.BT_Zugang.Text = "t_Zugang"
        '
        'BT_Inventur
        '
        Me.BT_Inventur.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Inventur.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Inventur.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Inventur.Location = New System.Drawing.Point(256, 2)
        Me.BT_Inventur.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_Inventur.Name = "BT_Inventur"
        Me.BT_Inventur.Size = New System.Drawing.Size(121, 33)
        Me.BT_Inventur.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Inventur.TabIndex = 4
        Me.BT_Inventur.Text = "t_Inventur"
        '
        'BT_Order
        '
        Me.BT_Order.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Order.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Order.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Order.Location = New System.Drawing.Point(381, 2)
        Me.BT_Order.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_Order.Name = "BT_Order"
        Me.BT_Order.Size = New System.Drawing.Size(121, 33)
        Me.BT_Order.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Order.TabIndex = 14
        Me.BT_Order.Text = "t_Order"
        Me.BT_Order.Visible = False
        '
        'GroupPanel_Aktion
        '
        Me.GroupPanel_Aktion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel_Aktion.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_Aktion.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_Aktion.Controls.Add(Me.LabelX_Menge)
        Me.GroupPanel_Aktion.Controls.Add(Me.BT_OK)
        Me.GroupPanel_Aktion.Controls.Add(Me.TB_Menge)
        Me.GroupPanel_Aktion.Controls.Add(Me.TB_ANr)
        Me.GroupPanel_Aktion.Controls.Add(Me.Label_ArtNr)
        Me.GroupPanel_Aktion.Controls.Add(Me.TB_Vorgang)
        Me.GroupPanel_Aktion.Controls.Add(Me.LabelX_Vg)
        Me.GroupPanel_Aktion.Controls.Add(Me.TB_User)
        Me.GroupPanel_Aktion.Controls.Add(Me.Label7)
        Me.GroupPanel_Aktion.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_Aktion.Enabled = False
        Me.GroupPanel_Aktion.Location = New System.Drawing.Point(12, 104)
        Me.GroupPanel_Aktion.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel_Aktion.Name = "GroupPanel_Aktion"
        Me.GroupPanel_Aktion.Size = New System.Drawing.Size(428, 186)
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
        Me.GroupPanel_Aktion.TabIndex = 31
        Me.GroupPanel_Aktion.Text = "Input"
        '
        'LabelX_Menge
        '
        Me.LabelX_Menge.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_Menge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Menge.Location = New System.Drawing.Point(6, 92)
        Me.LabelX_Menge.Name = "LabelX_Menge"
        Me.LabelX_Menge.Size = New System.Drawing.Size(133, 23)
        Me.LabelX_Menge.TabIndex = 45
        Me.LabelX_Menge.Text = "t_Menge"
        '
        'BT_OK
        '
        Me.BT_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_OK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_OK.Location = New System.Drawing.Point(153, 120)
        Me.BT_OK.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_OK.Name = "BT_OK"
        Me.BT_OK.Size = New System.Drawing.Size(234, 43)
        Me.BT_OK.TabIndex = 44
        Me.BT_OK.Text = "Save / OK"
        '
        'TB_Menge
        '
        '
        '
        '
        Me.TB_Menge.Border.Class = "TextBoxBorder"
        Me.TB_Menge.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TB_Menge.ButtonCustom.Symbol = ChrW(&HF00A)
        Me.TB_Menge.ButtonCustom.Visible = True
        Me.TB_Menge.DisabledBackColor = System.Drawing.Color.White
        Me.TB_Menge.FocusHighlightEnabled = True
        Me.TB_Menge.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Menge.Location = New System.Drawing.Point(153, 88)
        Me.TB_Menge.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Menge.Name = "TB_Menge"
        Me.TB_Menge.PreventEnterBeep = True
        Me.TB_Menge.Size = New System.Drawing.Size(159, 28)
        Me.TB_Menge.TabIndex = 43
        Me.TB_Menge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_ANr
        '
        '
        '
        '
        Me.TB_ANr.Border.Class = "TextBoxBorder"
        Me.TB_ANr.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TB_ANr.ButtonCustom.Image = CType(resources.GetObject("TB_ANr.ButtonCustom.Image"), System.Drawing.Image)
        Me.TB_ANr.ButtonCustom.Visible = True
        Me.TB_ANr.DisabledBackColor = System.Drawing.Color.White
        Me.TB_ANr.FocusHighlightEnabled = True
        Me.TB_ANr.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_ANr.Location = New System.Drawing.Point(153, 56)
        Me.TB_ANr.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_ANr.Name = "TB_ANr"
        Me.TB_ANr.PreventEnterBeep = True
        Me.TB_ANr.Size = New System.Drawing.Size(234, 28)
        Me.TB_ANr.TabIndex = 35
        '
        'Label_ArtNr
        '
        Me.Label_ArtNr.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_ArtNr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_ArtNr.Location = New System.Drawing.Point(6, 60)
        Me.Label_ArtNr.Name = "Label_ArtNr"
        Me.Label_ArtNr.Size = New System.Drawing.Size(133, 23)
        Me.Label_ArtNr.TabIndex = 39
        Me.Label_ArtNr.Text = "t_ArtNr"
        '
        'TB_Vorgang
        '
        '
        '
        '
        Me.TB_Vorgang.Border.Class = "TextBoxBorder"
        Me.TB_Vorgang.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Vorgang.FocusHighlightEnabled = True
        Me.TB_Vorgang.Location = New System.Drawing.Point(153, 31)
        Me.TB_Vorgang.Name = "TB_Vorgang"
        Me.TB_Vorgang.PreventEnterBeep = True
        Me.TB_Vorgang.Size = New System.Drawing.Size(234, 20)
        Me.TB_Vorgang.TabIndex = 33
        '
        'LabelX_Vg
        '
        Me.LabelX_Vg.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_Vg.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Vg.Location = New System.Drawing.Point(6, 28)
        Me.LabelX_Vg.Name = "LabelX_Vg"
        Me.LabelX_Vg.Size = New System.Drawing.Size(133, 23)
        Me.LabelX_Vg.TabIndex = 34
        Me.LabelX_Vg.Text = "LabelX_Vg"
        '
        'TB_User
        '
        '
        '
        '
        Me.TB_User.Border.Class = "TextBoxBorder"
        Me.TB_User.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_User.DisabledBackColor = System.Drawing.Color.White
        Me.TB_User.FocusHighlightEnabled = True
        Me.TB_User.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_User.Location = New System.Drawing.Point(153, 3)
        Me.TB_User.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_User.Name = "TB_User"
        Me.TB_User.PreventEnterBeep = True
        Me.TB_User.Size = New System.Drawing.Size(159, 23)
        Me.TB_User.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "User"
        '
        'LabelX_Idx
        '
        Me.LabelX_Idx.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_Idx.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Idx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX_Idx.Location = New System.Drawing.Point(3, 104)
        Me.LabelX_Idx.Name = "LabelX_Idx"
        Me.LabelX_Idx.Size = New System.Drawing.Size(59, 16)
        Me.LabelX_Idx.TabIndex = 49
        Me.LabelX_Idx.Text = "Idx"
        '
        'Label_Bestand
        '
        Me.Label_Bestand.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_Bestand.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_Bestand.Location = New System.Drawing.Point(3, 75)
        Me.Label_Bestand.Name = "Label_Bestand"
        Me.Label_Bestand.Size = New System.Drawing.Size(121, 23)
        Me.Label_Bestand.TabIndex = 42
        Me.Label_Bestand.Text = "t_Bestand"
        '
        'Label_Lagerort
        '
        Me.Label_Lagerort.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_Lagerort.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_Lagerort.Location = New System.Drawing.Point(3, 51)
        Me.Label_Lagerort.Name = "Label_Lagerort"
        Me.Label_Lagerort.Size = New System.Drawing.Size(121, 23)
        Me.Label_Lagerort.TabIndex = 41
        Me.Label_Lagerort.Text = "t_Lagerort"
        '
        'Label_ArtText
        '
        Me.Label_ArtText.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_ArtText.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_ArtText.Location = New System.Drawing.Point(3, 8)
        Me.Label_ArtText.Name = "Label_ArtText"
        Me.Label_ArtText.Size = New System.Drawing.Size(121, 23)
        Me.Label_ArtText.TabIndex = 40
        Me.Label_ArtText.Text = "Art Text"
        '
        'TB_AText
        '
        '
        '
        '
        Me.TB_AText.Border.Class = "TextBoxBorder"
        Me.TB_AText.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_AText.DisabledBackColor = System.Drawing.Color.White
        Me.TB_AText.FocusHighlightEnabled = True
        Me.TB_AText.Location = New System.Drawing.Point(134, 7)
        Me.TB_AText.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_AText.Multiline = True
        Me.TB_AText.Name = "TB_AText"
        Me.TB_AText.PreventEnterBeep = True
        Me.TB_AText.ReadOnly = True
        Me.TB_AText.Size = New System.Drawing.Size(234, 43)
        Me.TB_AText.TabIndex = 36
        Me.TB_AText.TabStop = False
        '
        'TB_Bestand
        '
        '
        '
        '
        Me.TB_Bestand.Border.Class = "TextBoxBorder"
        Me.TB_Bestand.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Bestand.DisabledBackColor = System.Drawing.Color.White
        Me.TB_Bestand.FocusHighlightEnabled = True
        Me.TB_Bestand.Location = New System.Drawing.Point(134, 78)
        Me.TB_Bestand.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Bestand.Name = "TB_Bestand"
        Me.TB_Bestand.PreventEnterBeep = True
        Me.TB_Bestand.ReadOnly = True
        Me.TB_Bestand.Size = New System.Drawing.Size(84, 20)
        Me.TB_Bestand.TabIndex = 38
        Me.TB_Bestand.TabStop = False
        Me.TB_Bestand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_Bestand.WatermarkImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Lagerort
        '
        '
        '
        '
        Me.TB_Lagerort.Border.Class = "TextBoxBorder"
        Me.TB_Lagerort.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Lagerort.DisabledBackColor = System.Drawing.Color.White
        Me.TB_Lagerort.FocusHighlightEnabled = True
        Me.TB_Lagerort.Location = New System.Drawing.Point(134, 54)
        Me.TB_Lagerort.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Lagerort.Name = "TB_Lagerort"
        Me.TB_Lagerort.PreventEnterBeep = True
        Me.TB_Lagerort.ReadOnly = True
        Me.TB_Lagerort.Size = New System.Drawing.Size(234, 20)
        Me.TB_Lagerort.TabIndex = 37
        Me.TB_Lagerort.TabStop = False
        '
        'CheckBoxX_FreeArtAllowed
        '
        Me.CheckBoxX_FreeArtAllowed.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_FreeArtAllowed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_FreeArtAllowed.Location = New System.Drawing.Point(3, 34)
        Me.CheckBoxX_FreeArtAllowed.Name = "CheckBoxX_FreeArtAllowed"
        Me.CheckBoxX_FreeArtAllowed.Size = New System.Drawing.Size(156, 49)
        Me.CheckBoxX_FreeArtAllowed.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_FreeArtAllowed.TabIndex = 48
        Me.CheckBoxX_FreeArtAllowed.TabStop = False
        Me.CheckBoxX_FreeArtAllowed.Text = "t_ARTIKEL_AUFNEHMEN"
        '
        'GroupPanel_Automenge
        '
        Me.GroupPanel_Automenge.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_Automenge.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_Automenge.Controls.Add(Me.TextBoxX_Automenge)
        Me.GroupPanel_Automenge.Controls.Add(Me.CheckBox_Automenge)
        Me.GroupPanel_Automenge.Controls.Add(Me.CheckBoxX_FreeArtAllowed)
        Me.GroupPanel_Automenge.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_Automenge.Location = New System.Drawing.Point(851, 104)
        Me.GroupPanel_Automenge.Name = "GroupPanel_Automenge"
        Me.GroupPanel_Automenge.Size = New System.Drawing.Size(174, 186)
        '
        '
        '
        Me.GroupPanel_Automenge.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_Automenge.Style.BackColorGradientAngle = 90
        Me.GroupPanel_Automenge.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_Automenge.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Automenge.Style.BorderBottomWidth = 1
        Me.GroupPanel_Automenge.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_Automenge.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Automenge.Style.BorderLeftWidth = 1
        Me.GroupPanel_Automenge.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Automenge.Style.BorderRightWidth = 1
        Me.GroupPanel_Automenge.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Automenge.Style.BorderTopWidth = 1
        Me.GroupPanel_Automenge.Style.CornerDiameter = 4
        Me.GroupPanel_Automenge.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_Automenge.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_Automenge.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_Automenge.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_Automenge.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_Automenge.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_Automenge.TabIndex = 47
        Me.GroupPanel_Automenge.Text = "Settings"
        '
        'TextBoxX_Automenge
        '
        '
        '
        '
        Me.TextBoxX_Automenge.Border.Class = "TextBoxBorder"
        Me.TextBoxX_Automenge.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_Automenge.Location = New System.Drawing.Point(110, 7)
        Me.TextBoxX_Automenge.Name = "TextBoxX_Automenge"
        Me.TextBoxX_Automenge.PreventEnterBeep = True
        Me.TextBoxX_Automenge.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxX_Automenge.TabIndex = 34
        Me.TextBoxX_Automenge.TabStop = False
        Me.TextBoxX_Automenge.Text = "1"
        Me.TextBoxX_Automenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox_Automenge
        '
        Me.CheckBox_Automenge.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBox_Automenge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBox_Automenge.Location = New System.Drawing.Point(3, 5)
        Me.CheckBox_Automenge.Name = "CheckBox_Automenge"
        Me.CheckBox_Automenge.Size = New System.Drawing.Size(100, 23)
        Me.CheckBox_Automenge.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBox_Automenge.TabIndex = 33
        Me.CheckBox_Automenge.TabStop = False
        Me.CheckBox_Automenge.Text = "t_Automenge"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.Panel_SQLError)
        Me.GroupPanel3.Controls.Add(Me.PanelEx2)
        Me.GroupPanel3.Controls.Add(Me.PanelDemo)
        Me.GroupPanel3.Controls.Add(Me.DataGridViewX1)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(12, 294)
        Me.GroupPanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(1011, 367)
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
        Me.GroupPanel3.TabIndex = 32
        Me.GroupPanel3.Text = "Data"
        '
        'Panel_SQLError
        '
        Me.Panel_SQLError.BackColor = System.Drawing.Color.Red
        Me.Panel_SQLError.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_SQLError.Controls.Add(Me.LabelX1)
        Me.Panel_SQLError.Location = New System.Drawing.Point(110, 108)
        Me.Panel_SQLError.Name = "Panel_SQLError"
        Me.Panel_SQLError.Size = New System.Drawing.Size(449, 39)
        Me.Panel_SQLError.TabIndex = 68
        Me.Panel_SQLError.Visible = False
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Yellow
        Me.LabelX1.Location = New System.Drawing.Point(61, -2)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(307, 39)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "SQL Error! Programm stopped"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.BindingNavigatorEx1)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(1005, 28)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 68
        '
        'BindingNavigatorEx1
        '
        Me.BindingNavigatorEx1.AddNewRecordButton = Me.BindingNavigatorAddNewItem
        Me.BindingNavigatorEx1.AntiAlias = True
        Me.BindingNavigatorEx1.BindingSource = Me.BindingSourceData
        Me.BindingNavigatorEx1.CountLabel = Me.BindingNavigatorCountItem
        Me.BindingNavigatorEx1.CountLabelFormat = "of {0}"
        Me.BindingNavigatorEx1.DeleteButton = Me.BindingNavigatorDeleteItem
        Me.BindingNavigatorEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigatorEx1.DockSide = DevComponents.DotNetBar.eDockSide.Top
        Me.BindingNavigatorEx1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorEx1.IsMaximized = False
        Me.BindingNavigatorEx1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ButtonItem12})
        Me.BindingNavigatorEx1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorEx1.Margin = New System.Windows.Forms.Padding(2)
        Me.BindingNavigatorEx1.MoveFirstButton = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigatorEx1.MoveLastButton = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorEx1.MoveNextButton = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigatorEx1.MovePreviousButton = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigatorEx1.Name = "BindingNavigatorEx1"
        Me.BindingNavigatorEx1.PositionTextBox = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorEx1.Size = New System.Drawing.Size(1005, 25)
        Me.BindingNavigatorEx1.Stretch = True
        Me.BindingNavigatorEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BindingNavigatorEx1.TabIndex = 0
        Me.BindingNavigatorEx1.TabStop = False
        Me.BindingNavigatorEx1.Text = "BindingNavigatorEx1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingSourceData
        '
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.Visible = False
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
        'ButtonItem12
        '
        Me.ButtonItem12.AutoExpandOnClick = True
        Me.ButtonItem12.BeginGroup = True
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.ShowSubItems = False
        Me.ButtonItem12.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_Resize})
        Me.ButtonItem12.Text = "View"
        '
        'ButtonItem_Resize
        '
        Me.ButtonItem_Resize.Name = "ButtonItem_Resize"
        Me.ButtonItem_Resize.Text = "Resize Columns"
        '
        'PanelDemo
        '
        Me.PanelDemo.BackColor = System.Drawing.Color.Black
        Me.PanelDemo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelDemo.Controls.Add(Me.Label3)
        Me.PanelDemo.Location = New System.Drawing.Point(108, 206)
        Me.PanelDemo.Name = "PanelDemo"
        Me.PanelDemo.Size = New System.Drawing.Size(449, 39)
        Me.PanelDemo.TabIndex = 67
        Me.PanelDemo.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(37, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(375, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "DemoVersion - Demo Version - Demo Version"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewX1.EnableHeadersVisualStyles = False
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(2, 37)
        Me.DataGridViewX1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewX1.RowTemplate.Height = 24
        Me.DataGridViewX1.Size = New System.Drawing.Size(996, 286)
        Me.DataGridViewX1.TabIndex = 0
        Me.DataGridViewX1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.LabelX_Idx)
        Me.GroupPanel1.Controls.Add(Me.TB_AText)
        Me.GroupPanel1.Controls.Add(Me.Label_ArtText)
        Me.GroupPanel1.Controls.Add(Me.TB_Lagerort)
        Me.GroupPanel1.Controls.Add(Me.Label_Lagerort)
        Me.GroupPanel1.Controls.Add(Me.TB_Bestand)
        Me.GroupPanel1.Controls.Add(Me.Label_Bestand)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(457, 104)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(376, 186)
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
        Me.GroupPanel1.TabIndex = 48
        Me.GroupPanel1.Text = "Art Data"
        '
        'Form_Schnellbuchen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1066, 693)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.GroupPanel_Automenge)
        Me.Controls.Add(Me.GroupPanel_Aktion)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Name = "Form_Schnellbuchen"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_Schnellbuchen"
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel_Aktion.ResumeLayout(False)
        Me.GroupPanel_Aktion.PerformLayout()
        Me.GroupPanel_Automenge.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.Panel_SQLError.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDemo.ResumeLayout(False)
        Me.PanelDemo.PerformLayout()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label_Time As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_Date As DevComponents.DotNetBar.LabelX
    Friend WithEvents BT_Abgang As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_Zugang As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_Inventur As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_Order As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel_Aktion As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel_Automenge As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX_Automenge As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBox_Automenge As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX_Menge As DevComponents.DotNetBar.LabelX
    Friend WithEvents BT_OK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TB_Menge As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label_Bestand As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_Lagerort As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_ArtText As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_AText As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_ANr As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label_ArtNr As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Bestand As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Lagerort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Vorgang As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX_Vg As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_User As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Panel_SQLError As System.Windows.Forms.Panel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents BindingNavigatorEx1 As DevComponents.DotNetBar.Controls.BindingNavigatorEx
    Friend WithEvents BindingNavigatorAddNewItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorCountItem As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BindingNavigatorDeleteItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveFirstItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMovePreviousItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorPositionItem As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents BindingNavigatorMoveNextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveLastItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Resize As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDemo As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents BindingSourceData As System.Windows.Forms.BindingSource
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBoxX_FreeArtAllowed As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX_Idx As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
End Class
End Namespace
