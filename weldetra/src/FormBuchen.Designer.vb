Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBuchen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBuchen))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxX_IdKst = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX_Menge = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX_Vorgang = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Button_Copy = New System.Windows.Forms.Button
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.Button_OKExit = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX_Nr00 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNr0 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNrClr = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNr9 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNr8 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNr7 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNr6 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNr5 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNr4 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNr3 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNr2 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonNr1 = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.LabelPicClick = New DevComponents.DotNetBar.LabelX
        Me.LabelIndex = New DevComponents.DotNetBar.LabelX
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelBestand = New DevComponents.DotNetBar.LabelX
        Me.LabelArtNr = New DevComponents.DotNetBar.LabelX
        Me.TextBoxBestand = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxArtNr = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelArtikel = New DevComponents.DotNetBar.LabelX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxLagerort = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxArtikel = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelLagerort = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(3, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "xxLabelLagerort"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(3, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "xxLabelLagerort"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(3, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "xxLabelLagerort"
        '
        'TextBoxX_IdKst
        '
        Me.TextBoxX_IdKst.Border.Class = "TextBoxBorder"
        Me.TextBoxX_IdKst.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_IdKst.ButtonCustom.Text = "..."
        Me.TextBoxX_IdKst.ButtonCustom.Visible = True
        Me.TextBoxX_IdKst.FocusHighlightEnabled = True
        Me.TextBoxX_IdKst.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_IdKst.Location = New System.Drawing.Point(108, 56)
        Me.TextBoxX_IdKst.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxX_IdKst.Name = "TextBoxX_IdKst"
        Me.TextBoxX_IdKst.Size = New System.Drawing.Size(447, 26)
        Me.TextBoxX_IdKst.TabIndex = 1
        Me.TextBoxX_IdKst.WatermarkText = "t_Id_Kst"
        '
        'TextBoxX_Menge
        '
        Me.TextBoxX_Menge.Border.Class = "TextBoxBorder"
        Me.TextBoxX_Menge.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_Menge.FocusHighlightEnabled = True
        Me.TextBoxX_Menge.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_Menge.Location = New System.Drawing.Point(108, 103)
        Me.TextBoxX_Menge.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxX_Menge.Name = "TextBoxX_Menge"
        Me.TextBoxX_Menge.Size = New System.Drawing.Size(158, 26)
        Me.TextBoxX_Menge.TabIndex = 2
        Me.TextBoxX_Menge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxX_Menge.WatermarkImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBoxX_Menge.WatermarkText = "t_Menge"
        '
        'TextBoxX_Vorgang
        '
        Me.TextBoxX_Vorgang.Border.Class = "TextBoxBorder"
        Me.TextBoxX_Vorgang.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_Vorgang.ButtonCustom.Text = "..."
        Me.TextBoxX_Vorgang.ButtonCustom.Visible = True
        Me.TextBoxX_Vorgang.FocusHighlightEnabled = True
        Me.TextBoxX_Vorgang.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_Vorgang.Location = New System.Drawing.Point(108, 9)
        Me.TextBoxX_Vorgang.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxX_Vorgang.Name = "TextBoxX_Vorgang"
        Me.TextBoxX_Vorgang.Size = New System.Drawing.Size(447, 26)
        Me.TextBoxX_Vorgang.TabIndex = 0
        Me.TextBoxX_Vorgang.WatermarkText = "t_RECHNUNG_VORGANG"
        '
        'Button_Copy
        '
        Me.Button_Copy.Image = CType(resources.GetObject("Button_Copy.Image"), System.Drawing.Image)
        Me.Button_Copy.Location = New System.Drawing.Point(559, 10)
        Me.Button_Copy.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Copy.Name = "Button_Copy"
        Me.Button_Copy.Size = New System.Drawing.Size(26, 24)
        Me.Button_Copy.TabIndex = 3
        Me.Button_Copy.TabStop = False
        Me.Button_Copy.UseVisualStyleBackColor = True
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(489, 156)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(96, 29)
        Me.ButtonX1.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX1.TabIndex = 12
        Me.ButtonX1.TabStop = False
        '
        'Button_OKExit
        '
        Me.Button_OKExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_OKExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button_OKExit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button_OKExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_OKExit.Image = CType(resources.GetObject("Button_OKExit.Image"), System.Drawing.Image)
        Me.Button_OKExit.Location = New System.Drawing.Point(0, 189)
        Me.Button_OKExit.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_OKExit.Name = "Button_OKExit"
        Me.Button_OKExit.Size = New System.Drawing.Size(587, 48)
        Me.Button_OKExit.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button_OKExit.TabIndex = 3
        Me.Button_OKExit.Text = "ENTER"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.Location = New System.Drawing.Point(421, 156)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(64, 29)
        Me.ButtonX3.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX3.TabIndex = 2
        Me.ButtonX3.TabStop = False
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.Label3)
        Me.GroupPanel2.Controls.Add(Me.Label1)
        Me.GroupPanel2.Controls.Add(Me.Label2)
        Me.GroupPanel2.Controls.Add(Me.ButtonX3)
        Me.GroupPanel2.Controls.Add(Me.Button_Copy)
        Me.GroupPanel2.Controls.Add(Me.ButtonX1)
        Me.GroupPanel2.Controls.Add(Me.Button_OKExit)
        Me.GroupPanel2.Controls.Add(Me.TextBoxX_Vorgang)
        Me.GroupPanel2.Controls.Add(Me.TextBoxX_IdKst)
        Me.GroupPanel2.Controls.Add(Me.TextBoxX_Menge)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(12, 222)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(593, 258)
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
        Me.GroupPanel2.TabIndex = 0
        Me.GroupPanel2.Text = "t_Buchung"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.ButtonX_Nr00)
        Me.GroupPanel3.Controls.Add(Me.ButtonNr0)
        Me.GroupPanel3.Controls.Add(Me.ButtonNrClr)
        Me.GroupPanel3.Controls.Add(Me.ButtonNr9)
        Me.GroupPanel3.Controls.Add(Me.ButtonNr8)
        Me.GroupPanel3.Controls.Add(Me.ButtonNr7)
        Me.GroupPanel3.Controls.Add(Me.ButtonNr6)
        Me.GroupPanel3.Controls.Add(Me.ButtonNr5)
        Me.GroupPanel3.Controls.Add(Me.ButtonNr4)
        Me.GroupPanel3.Controls.Add(Me.ButtonNr3)
        Me.GroupPanel3.Controls.Add(Me.ButtonNr2)
        Me.GroupPanel3.Controls.Add(Me.ButtonNr1)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(611, 222)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(164, 258)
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
        Me.GroupPanel3.TabIndex = 14
        Me.GroupPanel3.Text = "1-2-3"
        '
        'ButtonX_Nr00
        '
        Me.ButtonX_Nr00.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Nr00.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_Nr00.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Nr00.Location = New System.Drawing.Point(106, 169)
        Me.ButtonX_Nr00.Name = "ButtonX_Nr00"
        Me.ButtonX_Nr00.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_Nr00.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX_Nr00.TabIndex = 11
        Me.ButtonX_Nr00.TabStop = False
        Me.ButtonX_Nr00.Text = "00"
        '
        'ButtonNr0
        '
        Me.ButtonNr0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNr0.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNr0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr0.Location = New System.Drawing.Point(55, 169)
        Me.ButtonNr0.Name = "ButtonNr0"
        Me.ButtonNr0.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr0.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNr0.TabIndex = 10
        Me.ButtonNr0.TabStop = False
        Me.ButtonNr0.Text = "0"
        '
        'ButtonNrClr
        '
        Me.ButtonNrClr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNrClr.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNrClr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNrClr.Location = New System.Drawing.Point(4, 169)
        Me.ButtonNrClr.Name = "ButtonNrClr"
        Me.ButtonNrClr.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNrClr.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNrClr.TabIndex = 9
        Me.ButtonNrClr.TabStop = False
        Me.ButtonNrClr.Text = "CLR"
        '
        'ButtonNr9
        '
        Me.ButtonNr9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNr9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNr9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr9.Location = New System.Drawing.Point(106, 118)
        Me.ButtonNr9.Name = "ButtonNr9"
        Me.ButtonNr9.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr9.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNr9.TabIndex = 8
        Me.ButtonNr9.TabStop = False
        Me.ButtonNr9.Text = "9"
        '
        'ButtonNr8
        '
        Me.ButtonNr8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNr8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNr8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr8.Location = New System.Drawing.Point(55, 118)
        Me.ButtonNr8.Name = "ButtonNr8"
        Me.ButtonNr8.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr8.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNr8.TabIndex = 7
        Me.ButtonNr8.TabStop = False
        Me.ButtonNr8.Text = "8"
        '
        'ButtonNr7
        '
        Me.ButtonNr7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNr7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNr7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr7.Location = New System.Drawing.Point(4, 118)
        Me.ButtonNr7.Name = "ButtonNr7"
        Me.ButtonNr7.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr7.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNr7.TabIndex = 6
        Me.ButtonNr7.TabStop = False
        Me.ButtonNr7.Text = "7"
        '
        'ButtonNr6
        '
        Me.ButtonNr6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNr6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNr6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr6.Location = New System.Drawing.Point(106, 67)
        Me.ButtonNr6.Name = "ButtonNr6"
        Me.ButtonNr6.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr6.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNr6.TabIndex = 5
        Me.ButtonNr6.TabStop = False
        Me.ButtonNr6.Text = "6"
        '
        'ButtonNr5
        '
        Me.ButtonNr5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNr5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNr5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr5.Location = New System.Drawing.Point(55, 67)
        Me.ButtonNr5.Name = "ButtonNr5"
        Me.ButtonNr5.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr5.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNr5.TabIndex = 4
        Me.ButtonNr5.TabStop = False
        Me.ButtonNr5.Text = "5"
        '
        'ButtonNr4
        '
        Me.ButtonNr4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNr4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr4.Location = New System.Drawing.Point(4, 67)
        Me.ButtonNr4.Name = "ButtonNr4"
        Me.ButtonNr4.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr4.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNr4.TabIndex = 3
        Me.ButtonNr4.TabStop = False
        Me.ButtonNr4.Text = "4"
        '
        'ButtonNr3
        '
        Me.ButtonNr3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNr3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr3.Location = New System.Drawing.Point(106, 16)
        Me.ButtonNr3.Name = "ButtonNr3"
        Me.ButtonNr3.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr3.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNr3.TabIndex = 2
        Me.ButtonNr3.TabStop = False
        Me.ButtonNr3.Text = "3"
        '
        'ButtonNr2
        '
        Me.ButtonNr2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNr2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr2.Location = New System.Drawing.Point(55, 16)
        Me.ButtonNr2.Name = "ButtonNr2"
        Me.ButtonNr2.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNr2.TabIndex = 1
        Me.ButtonNr2.TabStop = False
        Me.ButtonNr2.Text = "2"
        '
        'ButtonNr1
        '
        Me.ButtonNr1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonNr1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonNr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr1.Location = New System.Drawing.Point(4, 16)
        Me.ButtonNr1.Name = "ButtonNr1"
        Me.ButtonNr1.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonNr1.TabIndex = 0
        Me.ButtonNr1.TabStop = False
        Me.ButtonNr1.Text = "1"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.LabelPicClick)
        Me.GroupPanel1.Controls.Add(Me.LabelIndex)
        Me.GroupPanel1.Controls.Add(Me.PictureBox1)
        Me.GroupPanel1.Controls.Add(Me.LabelBestand)
        Me.GroupPanel1.Controls.Add(Me.LabelArtNr)
        Me.GroupPanel1.Controls.Add(Me.TextBoxBestand)
        Me.GroupPanel1.Controls.Add(Me.TextBoxArtNr)
        Me.GroupPanel1.Controls.Add(Me.LabelArtikel)
        Me.GroupPanel1.Controls.Add(Me.ButtonX2)
        Me.GroupPanel1.Controls.Add(Me.TextBoxLagerort)
        Me.GroupPanel1.Controls.Add(Me.TextBoxArtikel)
        Me.GroupPanel1.Controls.Add(Me.LabelLagerort)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(766, 170)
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
        Me.GroupPanel1.TabIndex = 95
        Me.GroupPanel1.Text = "t_Stammdaten"
        '
        'LabelPicClick
        '
        Me.LabelPicClick.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelPicClick.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelPicClick.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPicClick.Location = New System.Drawing.Point(3, 91)
        Me.LabelPicClick.Name = "LabelPicClick"
        Me.LabelPicClick.Size = New System.Drawing.Size(80, 12)
        Me.LabelPicClick.TabIndex = 336
        Me.LabelPicClick.Text = "Click for XXL"
        '
        'LabelIndex
        '
        Me.LabelIndex.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelIndex.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIndex.Location = New System.Drawing.Point(481, 109)
        Me.LabelIndex.Name = "LabelIndex"
        Me.LabelIndex.Size = New System.Drawing.Size(46, 23)
        Me.LabelIndex.TabIndex = 335
        Me.LabelIndex.Text = "Index"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(3, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(77, 73)
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
        '
        'LabelBestand
        '
        Me.LabelBestand.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelBestand.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelBestand.Location = New System.Drawing.Point(87, 55)
        Me.LabelBestand.Name = "LabelBestand"
        Me.LabelBestand.Size = New System.Drawing.Size(112, 23)
        Me.LabelBestand.TabIndex = 334
        Me.LabelBestand.Text = "xxLabelBestand"
        '
        'LabelArtNr
        '
        Me.LabelArtNr.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelArtNr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelArtNr.Location = New System.Drawing.Point(87, 0)
        Me.LabelArtNr.Name = "LabelArtNr"
        Me.LabelArtNr.Size = New System.Drawing.Size(140, 23)
        Me.LabelArtNr.TabIndex = 72
        Me.LabelArtNr.Text = "xxLabelArtNr"
        '
        'TextBoxBestand
        '
        Me.TextBoxBestand.Border.Class = "TextBoxBorder"
        Me.TextBoxBestand.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxBestand.Location = New System.Drawing.Point(87, 83)
        Me.TextBoxBestand.Name = "TextBoxBestand"
        Me.TextBoxBestand.PreventEnterBeep = True
        Me.TextBoxBestand.ReadOnly = True
        Me.TextBoxBestand.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxBestand.TabIndex = 5
        Me.TextBoxBestand.TabStop = False
        Me.TextBoxBestand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxArtNr
        '
        Me.TextBoxArtNr.Border.Class = "TextBoxBorder"
        Me.TextBoxArtNr.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxArtNr.Location = New System.Drawing.Point(86, 29)
        Me.TextBoxArtNr.Name = "TextBoxArtNr"
        Me.TextBoxArtNr.PreventEnterBeep = True
        Me.TextBoxArtNr.ReadOnly = True
        Me.TextBoxArtNr.Size = New System.Drawing.Size(141, 20)
        Me.TextBoxArtNr.TabIndex = 68
        Me.TextBoxArtNr.TabStop = False
        Me.TextBoxArtNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelArtikel
        '
        Me.LabelArtikel.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelArtikel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelArtikel.Location = New System.Drawing.Point(233, 0)
        Me.LabelArtikel.Name = "LabelArtikel"
        Me.LabelArtikel.Size = New System.Drawing.Size(140, 23)
        Me.LabelArtikel.TabIndex = 73
        Me.LabelArtikel.Text = "xxLabelArtikel"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonX2.Location = New System.Drawing.Point(696, 0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(64, 149)
        Me.ButtonX2.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX2.TabIndex = 71
        Me.ButtonX2.TabStop = False
        Me.ButtonX2.Text = "Show" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Details"
        Me.ButtonX2.Visible = False
        '
        'TextBoxLagerort
        '
        Me.TextBoxLagerort.Border.Class = "TextBoxBorder"
        Me.TextBoxLagerort.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLagerort.Location = New System.Drawing.Point(233, 83)
        Me.TextBoxLagerort.Name = "TextBoxLagerort"
        Me.TextBoxLagerort.PreventEnterBeep = True
        Me.TextBoxLagerort.ReadOnly = True
        Me.TextBoxLagerort.Size = New System.Drawing.Size(294, 20)
        Me.TextBoxLagerort.TabIndex = 6
        Me.TextBoxLagerort.TabStop = False
        '
        'TextBoxArtikel
        '
        Me.TextBoxArtikel.Border.Class = "TextBoxBorder"
        Me.TextBoxArtikel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxArtikel.Location = New System.Drawing.Point(233, 29)
        Me.TextBoxArtikel.Name = "TextBoxArtikel"
        Me.TextBoxArtikel.PreventEnterBeep = True
        Me.TextBoxArtikel.ReadOnly = True
        Me.TextBoxArtikel.Size = New System.Drawing.Size(294, 20)
        Me.TextBoxArtikel.TabIndex = 69
        Me.TextBoxArtikel.TabStop = False
        '
        'LabelLagerort
        '
        Me.LabelLagerort.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelLagerort.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelLagerort.Location = New System.Drawing.Point(233, 55)
        Me.LabelLagerort.Name = "LabelLagerort"
        Me.LabelLagerort.Size = New System.Drawing.Size(161, 23)
        Me.LabelLagerort.TabIndex = 333
        Me.LabelLagerort.Text = "xxLabelLagerort"
        '
        'FormBuchen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.ButtonX3
        Me.ClientSize = New System.Drawing.Size(790, 499)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.GroupPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormBuchen"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "xxx"
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_Copy As System.Windows.Forms.Button
    Friend WithEvents TextBoxX_Vorgang As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_Menge As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxX_IdKst As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_OKExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX_Nr00 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNr0 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNrClr As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNr9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNr8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNr7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNr6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNr5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNr4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNr3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNr2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNr1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelIndex As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelBestand As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelArtNr As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxBestand As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxArtNr As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelArtikel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxLagerort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxArtikel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelLagerort As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelPicClick As DevComponents.DotNetBar.LabelX
End Class
End Namespace
