Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_Basis = New System.Windows.Forms.TabPage()
        Me.TabPage_Preis = New System.Windows.Forms.TabPage()
        Me.TabPage_Extra = New System.Windows.Forms.TabPage()
        Me.LabelArtNr = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxArtNr = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelArtText = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxArtText = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelMaterialGroup = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxMaterialGroup = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelStorageLocation = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxStorageLocation = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelStockQty = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxStockQty = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelMinStockQty = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxMinStockQty = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelScaleUnit = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxScaleUnit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelSupplier = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxSupplier = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelNote = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxNote = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelPR1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxPR1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelPR2 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxPR2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelTextF1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxTextF1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelTextF2 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxTextF2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelTextF3 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxTextF3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelTextF4 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxTextF4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelTextF5 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxTextF5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelTextF6 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxTextF6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelListF1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxListF1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelListF2 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxListF2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelListF3 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxListF3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelPicture1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxPicture1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelPartlist = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxPartlist = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelColor1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxColor1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelDT1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxDT1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelDT2 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxDT2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelDT3 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxDT3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelNum1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxNum1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelNum2 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxNum2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelNum3 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxNum3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBoxCheckF1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxCheckF2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxCheckF3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Button_OKExit = New DevComponents.DotNetBar.ButtonX()
        Me.Button_Cancel = New DevComponents.DotNetBar.ButtonX()
        Me.LabelIndex = New DevComponents.DotNetBar.LabelX()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_Basis.SuspendLayout()
        Me.TabPage_Preis.SuspendLayout()
        Me.TabPage_Extra.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_Basis)
        Me.TabControl1.Controls.Add(Me.TabPage_Preis)
        Me.TabControl1.Controls.Add(Me.TabPage_Extra)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(616, 376)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage_Basis
        '
        Me.TabPage_Basis.Controls.Add(Me.TextBoxNote)
        Me.TabPage_Basis.Controls.Add(Me.LabelNote)
        Me.TabPage_Basis.Controls.Add(Me.ComboBoxSupplier)
        Me.TabPage_Basis.Controls.Add(Me.LabelSupplier)
        Me.TabPage_Basis.Controls.Add(Me.ComboBoxScaleUnit)
        Me.TabPage_Basis.Controls.Add(Me.LabelScaleUnit)
        Me.TabPage_Basis.Controls.Add(Me.TextBoxMinStockQty)
        Me.TabPage_Basis.Controls.Add(Me.LabelMinStockQty)
        Me.TabPage_Basis.Controls.Add(Me.TextBoxStockQty)
        Me.TabPage_Basis.Controls.Add(Me.LabelStockQty)
        Me.TabPage_Basis.Controls.Add(Me.ComboBoxStorageLocation)
        Me.TabPage_Basis.Controls.Add(Me.LabelStorageLocation)
        Me.TabPage_Basis.Controls.Add(Me.ComboBoxMaterialGroup)
        Me.TabPage_Basis.Controls.Add(Me.LabelMaterialGroup)
        Me.TabPage_Basis.Controls.Add(Me.TextBoxArtText)
        Me.TabPage_Basis.Controls.Add(Me.LabelArtText)
        Me.TabPage_Basis.Controls.Add(Me.TextBoxArtNr)
        Me.TabPage_Basis.Controls.Add(Me.LabelArtNr)
        Me.TabPage_Basis.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Basis.Name = "TabPage_Basis"
        Me.TabPage_Basis.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Basis.Size = New System.Drawing.Size(608, 350)
        Me.TabPage_Basis.TabIndex = 0
        Me.TabPage_Basis.Text = "Stammdaten / Basic Data"
        Me.TabPage_Basis.UseVisualStyleBackColor = True
        '
        'TabPage_Preis
        '
        Me.TabPage_Preis.Controls.Add(Me.TextBoxPR2)
        Me.TabPage_Preis.Controls.Add(Me.LabelPR2)
        Me.TabPage_Preis.Controls.Add(Me.TextBoxPR1)
        Me.TabPage_Preis.Controls.Add(Me.LabelPR1)
        Me.TabPage_Preis.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Preis.Name = "TabPage_Preis"
        Me.TabPage_Preis.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Preis.Size = New System.Drawing.Size(608, 350)
        Me.TabPage_Preis.TabIndex = 1
        Me.TabPage_Preis.Text = "Preise / Pricing"
        Me.TabPage_Preis.UseVisualStyleBackColor = True
        '
        'TabPage_Extra
        '
        Me.TabPage_Extra.Controls.Add(Me.CheckBoxCheckF3)
        Me.TabPage_Extra.Controls.Add(Me.CheckBoxCheckF2)
        Me.TabPage_Extra.Controls.Add(Me.CheckBoxCheckF1)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxNum3)
        Me.TabPage_Extra.Controls.Add(Me.LabelNum3)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxNum2)
        Me.TabPage_Extra.Controls.Add(Me.LabelNum2)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxNum1)
        Me.TabPage_Extra.Controls.Add(Me.LabelNum1)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxDT3)
        Me.TabPage_Extra.Controls.Add(Me.LabelDT3)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxDT2)
        Me.TabPage_Extra.Controls.Add(Me.LabelDT2)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxDT1)
        Me.TabPage_Extra.Controls.Add(Me.LabelDT1)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxColor1)
        Me.TabPage_Extra.Controls.Add(Me.LabelColor1)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxPartlist)
        Me.TabPage_Extra.Controls.Add(Me.LabelPartlist)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxPicture1)
        Me.TabPage_Extra.Controls.Add(Me.LabelPicture1)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxListF3)
        Me.TabPage_Extra.Controls.Add(Me.LabelListF3)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxListF2)
        Me.TabPage_Extra.Controls.Add(Me.LabelListF2)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxListF1)
        Me.TabPage_Extra.Controls.Add(Me.LabelListF1)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxTextF6)
        Me.TabPage_Extra.Controls.Add(Me.LabelTextF6)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxTextF5)
        Me.TabPage_Extra.Controls.Add(Me.LabelTextF5)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxTextF4)
        Me.TabPage_Extra.Controls.Add(Me.LabelTextF4)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxTextF3)
        Me.TabPage_Extra.Controls.Add(Me.LabelTextF3)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxTextF2)
        Me.TabPage_Extra.Controls.Add(Me.LabelTextF2)
        Me.TabPage_Extra.Controls.Add(Me.TextBoxTextF1)
        Me.TabPage_Extra.Controls.Add(Me.LabelTextF1)
        Me.TabPage_Extra.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Extra.Name = "TabPage_Extra"
        Me.TabPage_Extra.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Extra.Size = New System.Drawing.Size(608, 350)
        Me.TabPage_Extra.TabIndex = 2
        Me.TabPage_Extra.Text = "Zusatzfelder / More Fields"
        Me.TabPage_Extra.UseVisualStyleBackColor = True
        '
        'LabelArtNr
        '
        Me.LabelArtNr.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelArtNr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelArtNr.Location = New System.Drawing.Point(10, 12)
        Me.LabelArtNr.Name = "LabelArtNr"
        Me.LabelArtNr.Size = New System.Drawing.Size(155, 23)
        Me.LabelArtNr.TabIndex = 100
        Me.LabelArtNr.Text = "ArtNr"
        '
        'TextBoxArtNr
        '
        Me.TextBoxArtNr.Border.Class = "TextBoxBorder"
        Me.TextBoxArtNr.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxArtNr.FocusHighlightEnabled = False
        Me.TextBoxArtNr.Location = New System.Drawing.Point(170, 14)
        Me.TextBoxArtNr.Name = "TextBoxArtNr"
        Me.TextBoxArtNr.PreventEnterBeep = True
        Me.TextBoxArtNr.ReadOnly = True
        Me.TextBoxArtNr.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxArtNr.TabIndex = 0
        Me.TextBoxArtNr.TabStop = False
        '
        'LabelArtText
        '
        Me.LabelArtText.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelArtText.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelArtText.Location = New System.Drawing.Point(10, 42)
        Me.LabelArtText.Name = "LabelArtText"
        Me.LabelArtText.Size = New System.Drawing.Size(155, 23)
        Me.LabelArtText.TabIndex = 102
        Me.LabelArtText.Text = "ArtText"
        '
        'TextBoxArtText
        '
        Me.TextBoxArtText.Border.Class = "TextBoxBorder"
        Me.TextBoxArtText.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxArtText.FocusHighlightEnabled = True
        Me.TextBoxArtText.Location = New System.Drawing.Point(170, 44)
        Me.TextBoxArtText.Name = "TextBoxArtText"
        Me.TextBoxArtText.PreventEnterBeep = True
        Me.TextBoxArtText.Size = New System.Drawing.Size(420, 20)
        Me.TextBoxArtText.TabIndex = 1
        '
        'LabelMaterialGroup
        '
        Me.LabelMaterialGroup.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelMaterialGroup.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelMaterialGroup.Location = New System.Drawing.Point(10, 72)
        Me.LabelMaterialGroup.Name = "LabelMaterialGroup"
        Me.LabelMaterialGroup.Size = New System.Drawing.Size(155, 23)
        Me.LabelMaterialGroup.TabIndex = 104
        Me.LabelMaterialGroup.Text = "MaterialGroup"
        '
        'ComboBoxMaterialGroup
        '
        Me.ComboBoxMaterialGroup.FormattingEnabled = True
        Me.ComboBoxMaterialGroup.Location = New System.Drawing.Point(170, 74)
        Me.ComboBoxMaterialGroup.Name = "ComboBoxMaterialGroup"
        Me.ComboBoxMaterialGroup.Size = New System.Drawing.Size(300, 21)
        Me.ComboBoxMaterialGroup.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxMaterialGroup.TabIndex = 2
        '
        'LabelStorageLocation
        '
        Me.LabelStorageLocation.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelStorageLocation.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelStorageLocation.Location = New System.Drawing.Point(10, 102)
        Me.LabelStorageLocation.Name = "LabelStorageLocation"
        Me.LabelStorageLocation.Size = New System.Drawing.Size(155, 23)
        Me.LabelStorageLocation.TabIndex = 106
        Me.LabelStorageLocation.Text = "StorageLocation"
        '
        'ComboBoxStorageLocation
        '
        Me.ComboBoxStorageLocation.FormattingEnabled = True
        Me.ComboBoxStorageLocation.Location = New System.Drawing.Point(170, 104)
        Me.ComboBoxStorageLocation.Name = "ComboBoxStorageLocation"
        Me.ComboBoxStorageLocation.Size = New System.Drawing.Size(300, 21)
        Me.ComboBoxStorageLocation.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxStorageLocation.TabIndex = 3
        '
        'LabelStockQty
        '
        Me.LabelStockQty.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelStockQty.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelStockQty.Location = New System.Drawing.Point(10, 132)
        Me.LabelStockQty.Name = "LabelStockQty"
        Me.LabelStockQty.Size = New System.Drawing.Size(155, 23)
        Me.LabelStockQty.TabIndex = 108
        Me.LabelStockQty.Text = "StockQty"
        '
        'TextBoxStockQty
        '
        Me.TextBoxStockQty.Border.Class = "TextBoxBorder"
        Me.TextBoxStockQty.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxStockQty.FocusHighlightEnabled = False
        Me.TextBoxStockQty.Location = New System.Drawing.Point(170, 134)
        Me.TextBoxStockQty.Name = "TextBoxStockQty"
        Me.TextBoxStockQty.PreventEnterBeep = True
        Me.TextBoxStockQty.ReadOnly = True
        Me.TextBoxStockQty.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxStockQty.TabIndex = 4
        Me.TextBoxStockQty.TabStop = False
        Me.TextBoxStockQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelMinStockQty
        '
        Me.LabelMinStockQty.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelMinStockQty.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelMinStockQty.Location = New System.Drawing.Point(10, 162)
        Me.LabelMinStockQty.Name = "LabelMinStockQty"
        Me.LabelMinStockQty.Size = New System.Drawing.Size(155, 23)
        Me.LabelMinStockQty.TabIndex = 110
        Me.LabelMinStockQty.Text = "MinStockQty"
        '
        'TextBoxMinStockQty
        '
        Me.TextBoxMinStockQty.Border.Class = "TextBoxBorder"
        Me.TextBoxMinStockQty.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxMinStockQty.FocusHighlightEnabled = True
        Me.TextBoxMinStockQty.Location = New System.Drawing.Point(170, 164)
        Me.TextBoxMinStockQty.Name = "TextBoxMinStockQty"
        Me.TextBoxMinStockQty.PreventEnterBeep = True
        Me.TextBoxMinStockQty.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxMinStockQty.TabIndex = 5
        Me.TextBoxMinStockQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelScaleUnit
        '
        Me.LabelScaleUnit.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelScaleUnit.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelScaleUnit.Location = New System.Drawing.Point(10, 192)
        Me.LabelScaleUnit.Name = "LabelScaleUnit"
        Me.LabelScaleUnit.Size = New System.Drawing.Size(155, 23)
        Me.LabelScaleUnit.TabIndex = 112
        Me.LabelScaleUnit.Text = "ScaleUnit"
        '
        'ComboBoxScaleUnit
        '
        Me.ComboBoxScaleUnit.FormattingEnabled = True
        Me.ComboBoxScaleUnit.Location = New System.Drawing.Point(170, 194)
        Me.ComboBoxScaleUnit.Name = "ComboBoxScaleUnit"
        Me.ComboBoxScaleUnit.Size = New System.Drawing.Size(140, 21)
        Me.ComboBoxScaleUnit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxScaleUnit.TabIndex = 6
        '
        'LabelSupplier
        '
        Me.LabelSupplier.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelSupplier.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelSupplier.Location = New System.Drawing.Point(10, 222)
        Me.LabelSupplier.Name = "LabelSupplier"
        Me.LabelSupplier.Size = New System.Drawing.Size(155, 23)
        Me.LabelSupplier.TabIndex = 114
        Me.LabelSupplier.Text = "Supplier"
        '
        'ComboBoxSupplier
        '
        Me.ComboBoxSupplier.FormattingEnabled = True
        Me.ComboBoxSupplier.Location = New System.Drawing.Point(170, 224)
        Me.ComboBoxSupplier.Name = "ComboBoxSupplier"
        Me.ComboBoxSupplier.Size = New System.Drawing.Size(300, 21)
        Me.ComboBoxSupplier.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxSupplier.TabIndex = 7
        '
        'LabelNote
        '
        Me.LabelNote.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelNote.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelNote.Location = New System.Drawing.Point(10, 252)
        Me.LabelNote.Name = "LabelNote"
        Me.LabelNote.Size = New System.Drawing.Size(155, 23)
        Me.LabelNote.TabIndex = 116
        Me.LabelNote.Text = "Note"
        '
        'TextBoxNote
        '
        Me.TextBoxNote.Border.Class = "TextBoxBorder"
        Me.TextBoxNote.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxNote.FocusHighlightEnabled = True
        Me.TextBoxNote.Location = New System.Drawing.Point(170, 254)
        Me.TextBoxNote.Multiline = True
        Me.TextBoxNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxNote.Name = "TextBoxNote"
        Me.TextBoxNote.PreventEnterBeep = True
        Me.TextBoxNote.Size = New System.Drawing.Size(420, 70)
        Me.TextBoxNote.TabIndex = 8
        '
        'LabelPR1
        '
        Me.LabelPR1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelPR1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelPR1.Location = New System.Drawing.Point(10, 12)
        Me.LabelPR1.Name = "LabelPR1"
        Me.LabelPR1.Size = New System.Drawing.Size(155, 23)
        Me.LabelPR1.TabIndex = 118
        Me.LabelPR1.Text = "PR1"
        '
        'TextBoxPR1
        '
        Me.TextBoxPR1.Border.Class = "TextBoxBorder"
        Me.TextBoxPR1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxPR1.FocusHighlightEnabled = True
        Me.TextBoxPR1.Location = New System.Drawing.Point(170, 14)
        Me.TextBoxPR1.Name = "TextBoxPR1"
        Me.TextBoxPR1.PreventEnterBeep = True
        Me.TextBoxPR1.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxPR1.TabIndex = 0
        Me.TextBoxPR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelPR2
        '
        Me.LabelPR2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelPR2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelPR2.Location = New System.Drawing.Point(10, 42)
        Me.LabelPR2.Name = "LabelPR2"
        Me.LabelPR2.Size = New System.Drawing.Size(155, 23)
        Me.LabelPR2.TabIndex = 120
        Me.LabelPR2.Text = "PR2"
        '
        'TextBoxPR2
        '
        Me.TextBoxPR2.Border.Class = "TextBoxBorder"
        Me.TextBoxPR2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxPR2.FocusHighlightEnabled = True
        Me.TextBoxPR2.Location = New System.Drawing.Point(170, 44)
        Me.TextBoxPR2.Name = "TextBoxPR2"
        Me.TextBoxPR2.PreventEnterBeep = True
        Me.TextBoxPR2.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxPR2.TabIndex = 1
        Me.TextBoxPR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelTextF1
        '
        Me.LabelTextF1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelTextF1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelTextF1.Location = New System.Drawing.Point(10, 12)
        Me.LabelTextF1.Name = "LabelTextF1"
        Me.LabelTextF1.Size = New System.Drawing.Size(100, 23)
        Me.LabelTextF1.TabIndex = 122
        Me.LabelTextF1.Text = "TextF1"
        '
        'TextBoxTextF1
        '
        Me.TextBoxTextF1.Border.Class = "TextBoxBorder"
        Me.TextBoxTextF1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxTextF1.FocusHighlightEnabled = True
        Me.TextBoxTextF1.Location = New System.Drawing.Point(115, 14)
        Me.TextBoxTextF1.Name = "TextBoxTextF1"
        Me.TextBoxTextF1.PreventEnterBeep = True
        Me.TextBoxTextF1.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxTextF1.TabIndex = 0
        '
        'LabelTextF2
        '
        Me.LabelTextF2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelTextF2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelTextF2.Location = New System.Drawing.Point(10, 38)
        Me.LabelTextF2.Name = "LabelTextF2"
        Me.LabelTextF2.Size = New System.Drawing.Size(100, 23)
        Me.LabelTextF2.TabIndex = 124
        Me.LabelTextF2.Text = "TextF2"
        '
        'TextBoxTextF2
        '
        Me.TextBoxTextF2.Border.Class = "TextBoxBorder"
        Me.TextBoxTextF2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxTextF2.FocusHighlightEnabled = True
        Me.TextBoxTextF2.Location = New System.Drawing.Point(115, 40)
        Me.TextBoxTextF2.Name = "TextBoxTextF2"
        Me.TextBoxTextF2.PreventEnterBeep = True
        Me.TextBoxTextF2.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxTextF2.TabIndex = 1
        '
        'LabelTextF3
        '
        Me.LabelTextF3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelTextF3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelTextF3.Location = New System.Drawing.Point(10, 64)
        Me.LabelTextF3.Name = "LabelTextF3"
        Me.LabelTextF3.Size = New System.Drawing.Size(100, 23)
        Me.LabelTextF3.TabIndex = 126
        Me.LabelTextF3.Text = "TextF3"
        '
        'TextBoxTextF3
        '
        Me.TextBoxTextF3.Border.Class = "TextBoxBorder"
        Me.TextBoxTextF3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxTextF3.FocusHighlightEnabled = True
        Me.TextBoxTextF3.Location = New System.Drawing.Point(115, 66)
        Me.TextBoxTextF3.Name = "TextBoxTextF3"
        Me.TextBoxTextF3.PreventEnterBeep = True
        Me.TextBoxTextF3.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxTextF3.TabIndex = 2
        '
        'LabelTextF4
        '
        Me.LabelTextF4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelTextF4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelTextF4.Location = New System.Drawing.Point(10, 90)
        Me.LabelTextF4.Name = "LabelTextF4"
        Me.LabelTextF4.Size = New System.Drawing.Size(100, 23)
        Me.LabelTextF4.TabIndex = 128
        Me.LabelTextF4.Text = "TextF4"
        '
        'TextBoxTextF4
        '
        Me.TextBoxTextF4.Border.Class = "TextBoxBorder"
        Me.TextBoxTextF4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxTextF4.FocusHighlightEnabled = True
        Me.TextBoxTextF4.Location = New System.Drawing.Point(115, 92)
        Me.TextBoxTextF4.Name = "TextBoxTextF4"
        Me.TextBoxTextF4.PreventEnterBeep = True
        Me.TextBoxTextF4.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxTextF4.TabIndex = 3
        '
        'LabelTextF5
        '
        Me.LabelTextF5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelTextF5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelTextF5.Location = New System.Drawing.Point(10, 116)
        Me.LabelTextF5.Name = "LabelTextF5"
        Me.LabelTextF5.Size = New System.Drawing.Size(100, 23)
        Me.LabelTextF5.TabIndex = 130
        Me.LabelTextF5.Text = "TextF5"
        '
        'TextBoxTextF5
        '
        Me.TextBoxTextF5.Border.Class = "TextBoxBorder"
        Me.TextBoxTextF5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxTextF5.FocusHighlightEnabled = True
        Me.TextBoxTextF5.Location = New System.Drawing.Point(115, 118)
        Me.TextBoxTextF5.Name = "TextBoxTextF5"
        Me.TextBoxTextF5.PreventEnterBeep = True
        Me.TextBoxTextF5.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxTextF5.TabIndex = 4
        '
        'LabelTextF6
        '
        Me.LabelTextF6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelTextF6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelTextF6.Location = New System.Drawing.Point(10, 142)
        Me.LabelTextF6.Name = "LabelTextF6"
        Me.LabelTextF6.Size = New System.Drawing.Size(100, 23)
        Me.LabelTextF6.TabIndex = 132
        Me.LabelTextF6.Text = "TextF6"
        '
        'TextBoxTextF6
        '
        Me.TextBoxTextF6.Border.Class = "TextBoxBorder"
        Me.TextBoxTextF6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxTextF6.FocusHighlightEnabled = True
        Me.TextBoxTextF6.Location = New System.Drawing.Point(115, 144)
        Me.TextBoxTextF6.Name = "TextBoxTextF6"
        Me.TextBoxTextF6.PreventEnterBeep = True
        Me.TextBoxTextF6.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxTextF6.TabIndex = 5
        '
        'LabelListF1
        '
        Me.LabelListF1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelListF1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelListF1.Location = New System.Drawing.Point(10, 168)
        Me.LabelListF1.Name = "LabelListF1"
        Me.LabelListF1.Size = New System.Drawing.Size(100, 23)
        Me.LabelListF1.TabIndex = 134
        Me.LabelListF1.Text = "ListF1"
        '
        'TextBoxListF1
        '
        Me.TextBoxListF1.Border.Class = "TextBoxBorder"
        Me.TextBoxListF1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxListF1.FocusHighlightEnabled = True
        Me.TextBoxListF1.Location = New System.Drawing.Point(115, 170)
        Me.TextBoxListF1.Name = "TextBoxListF1"
        Me.TextBoxListF1.PreventEnterBeep = True
        Me.TextBoxListF1.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxListF1.TabIndex = 6
        '
        'LabelListF2
        '
        Me.LabelListF2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelListF2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelListF2.Location = New System.Drawing.Point(10, 194)
        Me.LabelListF2.Name = "LabelListF2"
        Me.LabelListF2.Size = New System.Drawing.Size(100, 23)
        Me.LabelListF2.TabIndex = 136
        Me.LabelListF2.Text = "ListF2"
        '
        'TextBoxListF2
        '
        Me.TextBoxListF2.Border.Class = "TextBoxBorder"
        Me.TextBoxListF2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxListF2.FocusHighlightEnabled = True
        Me.TextBoxListF2.Location = New System.Drawing.Point(115, 196)
        Me.TextBoxListF2.Name = "TextBoxListF2"
        Me.TextBoxListF2.PreventEnterBeep = True
        Me.TextBoxListF2.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxListF2.TabIndex = 7
        '
        'LabelListF3
        '
        Me.LabelListF3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelListF3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelListF3.Location = New System.Drawing.Point(10, 220)
        Me.LabelListF3.Name = "LabelListF3"
        Me.LabelListF3.Size = New System.Drawing.Size(100, 23)
        Me.LabelListF3.TabIndex = 138
        Me.LabelListF3.Text = "ListF3"
        '
        'TextBoxListF3
        '
        Me.TextBoxListF3.Border.Class = "TextBoxBorder"
        Me.TextBoxListF3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxListF3.FocusHighlightEnabled = True
        Me.TextBoxListF3.Location = New System.Drawing.Point(115, 222)
        Me.TextBoxListF3.Name = "TextBoxListF3"
        Me.TextBoxListF3.PreventEnterBeep = True
        Me.TextBoxListF3.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxListF3.TabIndex = 8
        '
        'LabelPicture1
        '
        Me.LabelPicture1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelPicture1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelPicture1.Location = New System.Drawing.Point(10, 246)
        Me.LabelPicture1.Name = "LabelPicture1"
        Me.LabelPicture1.Size = New System.Drawing.Size(100, 23)
        Me.LabelPicture1.TabIndex = 140
        Me.LabelPicture1.Text = "Picture1"
        '
        'TextBoxPicture1
        '
        Me.TextBoxPicture1.Border.Class = "TextBoxBorder"
        Me.TextBoxPicture1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxPicture1.FocusHighlightEnabled = True
        Me.TextBoxPicture1.Location = New System.Drawing.Point(115, 248)
        Me.TextBoxPicture1.Name = "TextBoxPicture1"
        Me.TextBoxPicture1.PreventEnterBeep = True
        Me.TextBoxPicture1.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxPicture1.TabIndex = 9
        '
        'LabelPartlist
        '
        Me.LabelPartlist.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelPartlist.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelPartlist.Location = New System.Drawing.Point(10, 272)
        Me.LabelPartlist.Name = "LabelPartlist"
        Me.LabelPartlist.Size = New System.Drawing.Size(100, 23)
        Me.LabelPartlist.TabIndex = 142
        Me.LabelPartlist.Text = "Partlist"
        '
        'TextBoxPartlist
        '
        Me.TextBoxPartlist.Border.Class = "TextBoxBorder"
        Me.TextBoxPartlist.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxPartlist.FocusHighlightEnabled = True
        Me.TextBoxPartlist.Location = New System.Drawing.Point(115, 274)
        Me.TextBoxPartlist.Name = "TextBoxPartlist"
        Me.TextBoxPartlist.PreventEnterBeep = True
        Me.TextBoxPartlist.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxPartlist.TabIndex = 10
        '
        'LabelColor1
        '
        Me.LabelColor1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelColor1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelColor1.Location = New System.Drawing.Point(10, 298)
        Me.LabelColor1.Name = "LabelColor1"
        Me.LabelColor1.Size = New System.Drawing.Size(100, 23)
        Me.LabelColor1.TabIndex = 144
        Me.LabelColor1.Text = "Color1"
        '
        'TextBoxColor1
        '
        Me.TextBoxColor1.Border.Class = "TextBoxBorder"
        Me.TextBoxColor1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxColor1.FocusHighlightEnabled = True
        Me.TextBoxColor1.Location = New System.Drawing.Point(115, 300)
        Me.TextBoxColor1.Name = "TextBoxColor1"
        Me.TextBoxColor1.PreventEnterBeep = True
        Me.TextBoxColor1.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxColor1.TabIndex = 11
        '
        'LabelDT1
        '
        Me.LabelDT1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelDT1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelDT1.Location = New System.Drawing.Point(310, 12)
        Me.LabelDT1.Name = "LabelDT1"
        Me.LabelDT1.Size = New System.Drawing.Size(100, 23)
        Me.LabelDT1.TabIndex = 146
        Me.LabelDT1.Text = "DT1"
        '
        'TextBoxDT1
        '
        Me.TextBoxDT1.Border.Class = "TextBoxBorder"
        Me.TextBoxDT1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDT1.FocusHighlightEnabled = True
        Me.TextBoxDT1.Location = New System.Drawing.Point(415, 14)
        Me.TextBoxDT1.Name = "TextBoxDT1"
        Me.TextBoxDT1.PreventEnterBeep = True
        Me.TextBoxDT1.Size = New System.Drawing.Size(170, 20)
        Me.TextBoxDT1.TabIndex = 12
        '
        'LabelDT2
        '
        Me.LabelDT2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelDT2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelDT2.Location = New System.Drawing.Point(310, 38)
        Me.LabelDT2.Name = "LabelDT2"
        Me.LabelDT2.Size = New System.Drawing.Size(100, 23)
        Me.LabelDT2.TabIndex = 148
        Me.LabelDT2.Text = "DT2"
        '
        'TextBoxDT2
        '
        Me.TextBoxDT2.Border.Class = "TextBoxBorder"
        Me.TextBoxDT2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDT2.FocusHighlightEnabled = True
        Me.TextBoxDT2.Location = New System.Drawing.Point(415, 40)
        Me.TextBoxDT2.Name = "TextBoxDT2"
        Me.TextBoxDT2.PreventEnterBeep = True
        Me.TextBoxDT2.Size = New System.Drawing.Size(170, 20)
        Me.TextBoxDT2.TabIndex = 13
        '
        'LabelDT3
        '
        Me.LabelDT3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelDT3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelDT3.Location = New System.Drawing.Point(310, 64)
        Me.LabelDT3.Name = "LabelDT3"
        Me.LabelDT3.Size = New System.Drawing.Size(100, 23)
        Me.LabelDT3.TabIndex = 150
        Me.LabelDT3.Text = "DT3"
        '
        'TextBoxDT3
        '
        Me.TextBoxDT3.Border.Class = "TextBoxBorder"
        Me.TextBoxDT3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDT3.FocusHighlightEnabled = True
        Me.TextBoxDT3.Location = New System.Drawing.Point(415, 66)
        Me.TextBoxDT3.Name = "TextBoxDT3"
        Me.TextBoxDT3.PreventEnterBeep = True
        Me.TextBoxDT3.Size = New System.Drawing.Size(170, 20)
        Me.TextBoxDT3.TabIndex = 14
        '
        'LabelNum1
        '
        Me.LabelNum1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelNum1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelNum1.Location = New System.Drawing.Point(310, 90)
        Me.LabelNum1.Name = "LabelNum1"
        Me.LabelNum1.Size = New System.Drawing.Size(100, 23)
        Me.LabelNum1.TabIndex = 152
        Me.LabelNum1.Text = "Num1"
        '
        'TextBoxNum1
        '
        Me.TextBoxNum1.Border.Class = "TextBoxBorder"
        Me.TextBoxNum1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxNum1.FocusHighlightEnabled = True
        Me.TextBoxNum1.Location = New System.Drawing.Point(415, 92)
        Me.TextBoxNum1.Name = "TextBoxNum1"
        Me.TextBoxNum1.PreventEnterBeep = True
        Me.TextBoxNum1.Size = New System.Drawing.Size(170, 20)
        Me.TextBoxNum1.TabIndex = 15
        Me.TextBoxNum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelNum2
        '
        Me.LabelNum2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelNum2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelNum2.Location = New System.Drawing.Point(310, 116)
        Me.LabelNum2.Name = "LabelNum2"
        Me.LabelNum2.Size = New System.Drawing.Size(100, 23)
        Me.LabelNum2.TabIndex = 154
        Me.LabelNum2.Text = "Num2"
        '
        'TextBoxNum2
        '
        Me.TextBoxNum2.Border.Class = "TextBoxBorder"
        Me.TextBoxNum2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxNum2.FocusHighlightEnabled = True
        Me.TextBoxNum2.Location = New System.Drawing.Point(415, 118)
        Me.TextBoxNum2.Name = "TextBoxNum2"
        Me.TextBoxNum2.PreventEnterBeep = True
        Me.TextBoxNum2.Size = New System.Drawing.Size(170, 20)
        Me.TextBoxNum2.TabIndex = 16
        Me.TextBoxNum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelNum3
        '
        Me.LabelNum3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelNum3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelNum3.Location = New System.Drawing.Point(310, 142)
        Me.LabelNum3.Name = "LabelNum3"
        Me.LabelNum3.Size = New System.Drawing.Size(100, 23)
        Me.LabelNum3.TabIndex = 156
        Me.LabelNum3.Text = "Num3"
        '
        'TextBoxNum3
        '
        Me.TextBoxNum3.Border.Class = "TextBoxBorder"
        Me.TextBoxNum3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxNum3.FocusHighlightEnabled = True
        Me.TextBoxNum3.Location = New System.Drawing.Point(415, 144)
        Me.TextBoxNum3.Name = "TextBoxNum3"
        Me.TextBoxNum3.PreventEnterBeep = True
        Me.TextBoxNum3.Size = New System.Drawing.Size(170, 20)
        Me.TextBoxNum3.TabIndex = 17
        Me.TextBoxNum3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBoxCheckF1
        '
        Me.CheckBoxCheckF1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxCheckF1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxCheckF1.Location = New System.Drawing.Point(310, 170)
        Me.CheckBoxCheckF1.Name = "CheckBoxCheckF1"
        Me.CheckBoxCheckF1.Size = New System.Drawing.Size(275, 23)
        Me.CheckBoxCheckF1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxCheckF1.TabIndex = 18
        Me.CheckBoxCheckF1.Text = "CheckF1"
        '
        'CheckBoxCheckF2
        '
        Me.CheckBoxCheckF2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxCheckF2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxCheckF2.Location = New System.Drawing.Point(310, 196)
        Me.CheckBoxCheckF2.Name = "CheckBoxCheckF2"
        Me.CheckBoxCheckF2.Size = New System.Drawing.Size(275, 23)
        Me.CheckBoxCheckF2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxCheckF2.TabIndex = 19
        Me.CheckBoxCheckF2.Text = "CheckF2"
        '
        'CheckBoxCheckF3
        '
        Me.CheckBoxCheckF3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxCheckF3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxCheckF3.Location = New System.Drawing.Point(310, 222)
        Me.CheckBoxCheckF3.Name = "CheckBoxCheckF3"
        Me.CheckBoxCheckF3.Size = New System.Drawing.Size(275, 23)
        Me.CheckBoxCheckF3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxCheckF3.TabIndex = 20
        Me.CheckBoxCheckF3.Text = "CheckF3"
        '
        'Button_OKExit
        '
        Me.Button_OKExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_OKExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button_OKExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_OKExit.Location = New System.Drawing.Point(488, 398)
        Me.Button_OKExit.Name = "Button_OKExit"
        Me.Button_OKExit.Size = New System.Drawing.Size(140, 36)
        Me.Button_OKExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button_OKExit.TabIndex = 1
        Me.Button_OKExit.Text = "OK"
        '
        'Button_Cancel
        '
        Me.Button_Cancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_Cancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(342, 398)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(140, 36)
        Me.Button_Cancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button_Cancel.TabIndex = 2
        Me.Button_Cancel.Text = "Abbrechen / Cancel"
        '
        'LabelIndex
        '
        Me.LabelIndex.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelIndex.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIndex.Location = New System.Drawing.Point(14, 404)
        Me.LabelIndex.Name = "LabelIndex"
        Me.LabelIndex.Size = New System.Drawing.Size(200, 23)
        Me.LabelIndex.TabIndex = 3
        Me.LabelIndex.Text = "Index"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.Button_Cancel
        Me.ClientSize = New System.Drawing.Size(640, 446)
        Me.Controls.Add(Me.LabelIndex)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_OKExit)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Artikel / Article"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_Basis.ResumeLayout(False)
        Me.TabPage_Preis.ResumeLayout(False)
        Me.TabPage_Extra.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_Basis As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Preis As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Extra As System.Windows.Forms.TabPage
    Friend WithEvents LabelArtNr As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxArtNr As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelArtText As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxArtText As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelMaterialGroup As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxMaterialGroup As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelStorageLocation As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxStorageLocation As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelStockQty As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxStockQty As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelMinStockQty As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxMinStockQty As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelScaleUnit As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxScaleUnit As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelSupplier As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxSupplier As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelNote As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxNote As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelPR1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxPR1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelPR2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxPR2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelTextF1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxTextF1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelTextF2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxTextF2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelTextF3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxTextF3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelTextF4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxTextF4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelTextF5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxTextF5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelTextF6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxTextF6 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelListF1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxListF1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelListF2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxListF2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelListF3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxListF3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelPicture1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxPicture1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelPartlist As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxPartlist As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelColor1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxColor1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelDT1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxDT1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelDT2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxDT2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelDT3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxDT3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelNum1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxNum1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelNum2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxNum2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelNum3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxNum3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBoxCheckF1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxCheckF2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxCheckF3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Button_OKExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button_Cancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelIndex As DevComponents.DotNetBar.LabelX
End Class
End Namespace
