Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_PrintLabel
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
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BT_Print = New DevComponents.DotNetBar.ButtonX()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.LabelX_Info = New DevComponents.DotNetBar.LabelX()
        Me.LabelX_Count = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_FileData = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_FileName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxX1
        '
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.FocusHighlightEnabled = True
        Me.TextBoxX1.Location = New System.Drawing.Point(112, 109)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(178, 20)
        Me.TextBoxX1.TabIndex = 2
        Me.TextBoxX1.TabStop = False
        '
        'TextBoxX2
        '
        '
        '
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.FocusHighlightEnabled = True
        Me.TextBoxX2.Location = New System.Drawing.Point(112, 135)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.PreventEnterBeep = True
        Me.TextBoxX2.Size = New System.Drawing.Size(178, 20)
        Me.TextBoxX2.TabIndex = 3
        Me.TextBoxX2.TabStop = False
        '
        'BT_Print
        '
        Me.BT_Print.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Print.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.BT_Print.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BT_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Print.Location = New System.Drawing.Point(0, 329)
        Me.BT_Print.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_Print.Name = "BT_Print"
        Me.BT_Print.Size = New System.Drawing.Size(772, 45)
        Me.BT_Print.TabIndex = 1
        Me.BT_Print.Text = "PRINT!"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(112, 269)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown1.TabIndex = 0
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelX_Info
        '
        '
        '
        '
        Me.LabelX_Info.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Info.ForeColor = System.Drawing.Color.Green
        Me.LabelX_Info.Location = New System.Drawing.Point(12, 31)
        Me.LabelX_Info.Name = "LabelX_Info"
        Me.LabelX_Info.Size = New System.Drawing.Size(259, 37)
        Me.LabelX_Info.TabIndex = 4
        Me.LabelX_Info.Text = "xPrintInfo1"
        Me.LabelX_Info.WordWrap = True
        '
        'LabelX_Count
        '
        '
        '
        '
        Me.LabelX_Count.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Count.Location = New System.Drawing.Point(12, 266)
        Me.LabelX_Count.Name = "LabelX_Count"
        Me.LabelX_Count.Size = New System.Drawing.Size(93, 23)
        Me.LabelX_Count.TabIndex = 5
        Me.LabelX_Count.Text = "t_Anzahl"
        '
        'TextBoxX_FileData
        '
        Me.TextBoxX_FileData.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        '
        '
        Me.TextBoxX_FileData.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_FileData.Location = New System.Drawing.Point(318, 53)
        Me.TextBoxX_FileData.Multiline = True
        Me.TextBoxX_FileData.Name = "TextBoxX_FileData"
        Me.TextBoxX_FileData.PreventEnterBeep = True
        Me.TextBoxX_FileData.Size = New System.Drawing.Size(442, 262)
        Me.TextBoxX_FileData.TabIndex = 6
        Me.TextBoxX_FileData.TabStop = False
        '
        'TB_FileName
        '
        '
        '
        '
        Me.TB_FileName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_FileName.FocusHighlightEnabled = True
        Me.TB_FileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FileName.Location = New System.Drawing.Point(318, 31)
        Me.TB_FileName.Name = "TB_FileName"
        Me.TB_FileName.PreventEnterBeep = True
        Me.TB_FileName.Size = New System.Drawing.Size(442, 16)
        Me.TB_FileName.TabIndex = 7
        Me.TB_FileName.TabStop = False
        Me.TB_FileName.WatermarkText = "Barcode Template File"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 106)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(75, 23)
        Me.LabelX1.TabIndex = 8
        Me.LabelX1.Text = "LabelX1"
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(12, 132)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 9
        Me.LabelX2.Text = "LabelX2"
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(12, 161)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 23)
        Me.LabelX3.TabIndex = 13
        Me.LabelX3.Text = "LabelX3"
        '
        'TextBoxX3
        '
        '
        '
        '
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX3.FocusHighlightEnabled = True
        Me.TextBoxX3.Location = New System.Drawing.Point(112, 164)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.PreventEnterBeep = True
        Me.TextBoxX3.Size = New System.Drawing.Size(178, 20)
        Me.TextBoxX3.TabIndex = 12
        Me.TextBoxX3.TabStop = False
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(12, 187)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.TabIndex = 15
        Me.LabelX4.Text = "LabelX4"
        '
        'TextBoxX4
        '
        '
        '
        '
        Me.TextBoxX4.Border.Class = "TextBoxBorder"
        Me.TextBoxX4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX4.FocusHighlightEnabled = True
        Me.TextBoxX4.Location = New System.Drawing.Point(112, 190)
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.PreventEnterBeep = True
        Me.TextBoxX4.Size = New System.Drawing.Size(178, 20)
        Me.TextBoxX4.TabIndex = 14
        Me.TextBoxX4.TabStop = False
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(12, 213)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.TabIndex = 17
        Me.LabelX5.Text = "LabelX5"
        '
        'TextBoxX5
        '
        '
        '
        '
        Me.TextBoxX5.Border.Class = "TextBoxBorder"
        Me.TextBoxX5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX5.FocusHighlightEnabled = True
        Me.TextBoxX5.Location = New System.Drawing.Point(112, 216)
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.PreventEnterBeep = True
        Me.TextBoxX5.Size = New System.Drawing.Size(178, 20)
        Me.TextBoxX5.TabIndex = 16
        Me.TextBoxX5.TabStop = False
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.IsMaximized = False
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4, Me.ButtonItem1, Me.ButtonItem5})
        Me.Bar1.ItemSpacing = 5
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(772, 25)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.Bar1.TabIndex = 19
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "-Exit-"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.ShowSubItems = False
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem3})
        Me.ButtonItem1.Text = "Template File"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "t_Oeffnen2"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Refresh / Update"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "Print via File"
        '
        'Form_PrintLabel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 374)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.TextBoxX5)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.TextBoxX4)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.TextBoxX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.TB_FileName)
        Me.Controls.Add(Me.TextBoxX_FileData)
        Me.Controls.Add(Me.LabelX_Count)
        Me.Controls.Add(Me.LabelX_Info)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.BT_Print)
        Me.Controls.Add(Me.TextBoxX2)
        Me.Controls.Add(Me.TextBoxX1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_PrintLabel"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Form_PrintLabel"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BT_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelX_Info As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX_Count As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_FileData As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_FileName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
End Class
End Namespace
