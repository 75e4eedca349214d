Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Input_Box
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Input_Box))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TbInfo = New System.Windows.Forms.TextBox
        Me.BT_OK = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX_Nr00 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX
        Me.Button_ESC = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ComboBox1.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(11, 109)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(465, 33)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Visible = False
        '
        'TbInfo
        '
        Me.TbInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbInfo.Location = New System.Drawing.Point(11, 148)
        Me.TbInfo.Multiline = True
        Me.TbInfo.Name = "TbInfo"
        Me.TbInfo.ReadOnly = True
        Me.TbInfo.Size = New System.Drawing.Size(450, 34)
        Me.TbInfo.TabIndex = 7
        Me.TbInfo.Text = "Info"
        Me.TbInfo.Visible = False
        '
        'BT_OK
        '
        Me.BT_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_OK.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_OK.Location = New System.Drawing.Point(289, 226)
        Me.BT_OK.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_OK.Name = "BT_OK"
        Me.BT_OK.Size = New System.Drawing.Size(187, 60)
        Me.BT_OK.Symbol = ChrW(&HF00C)
        Me.BT_OK.TabIndex = 2
        Me.BT_OK.Text = "Save / OK"
        '
        'TextBoxX1
        '
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.FocusHighlightEnabled = True
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.Location = New System.Drawing.Point(11, 22)
        Me.TextBoxX1.Multiline = True
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(465, 69)
        Me.TextBoxX1.TabIndex = 0
        Me.TextBoxX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.ButtonX12)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_Nr00)
        Me.GroupPanel3.Controls.Add(Me.ButtonX1)
        Me.GroupPanel3.Controls.Add(Me.ButtonX2)
        Me.GroupPanel3.Controls.Add(Me.ButtonX3)
        Me.GroupPanel3.Controls.Add(Me.ButtonX4)
        Me.GroupPanel3.Controls.Add(Me.ButtonX5)
        Me.GroupPanel3.Controls.Add(Me.ButtonX6)
        Me.GroupPanel3.Controls.Add(Me.ButtonX7)
        Me.GroupPanel3.Controls.Add(Me.ButtonX8)
        Me.GroupPanel3.Controls.Add(Me.ButtonX9)
        Me.GroupPanel3.Controls.Add(Me.ButtonX10)
        Me.GroupPanel3.Controls.Add(Me.ButtonX11)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(482, 12)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(164, 274)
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
        Me.GroupPanel3.TabIndex = 15
        Me.GroupPanel3.Text = "1-2-3"
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX12.Location = New System.Drawing.Point(4, 219)
        Me.ButtonX12.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(78, 29)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX12.Symbol = ChrW(&HF00A)
        Me.ButtonX12.TabIndex = 16
        Me.ButtonX12.TabStop = False
        '
        'ButtonX_Nr00
        '
        Me.ButtonX_Nr00.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Nr00.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Nr00.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Nr00.Location = New System.Drawing.Point(106, 169)
        Me.ButtonX_Nr00.Name = "ButtonX_Nr00"
        Me.ButtonX_Nr00.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_Nr00.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX_Nr00.TabIndex = 11
        Me.ButtonX_Nr00.TabStop = False
        Me.ButtonX_Nr00.Text = "00"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(55, 169)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX1.TabIndex = 10
        Me.ButtonX1.TabStop = False
        Me.ButtonX1.Text = "0"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(4, 169)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX2.TabIndex = 9
        Me.ButtonX2.TabStop = False
        Me.ButtonX2.Text = "CLR"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Location = New System.Drawing.Point(106, 118)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX3.TabIndex = 8
        Me.ButtonX3.TabStop = False
        Me.ButtonX3.Text = "9"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX4.Location = New System.Drawing.Point(55, 118)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX4.TabIndex = 7
        Me.ButtonX4.TabStop = False
        Me.ButtonX4.Text = "8"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX5.Location = New System.Drawing.Point(4, 118)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX5.TabIndex = 6
        Me.ButtonX5.TabStop = False
        Me.ButtonX5.Text = "7"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX6.Location = New System.Drawing.Point(106, 67)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX6.TabIndex = 5
        Me.ButtonX6.TabStop = False
        Me.ButtonX6.Text = "6"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX7.Location = New System.Drawing.Point(55, 67)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX7.TabIndex = 4
        Me.ButtonX7.TabStop = False
        Me.ButtonX7.Text = "5"
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.Location = New System.Drawing.Point(4, 67)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX8.TabIndex = 3
        Me.ButtonX8.TabStop = False
        Me.ButtonX8.Text = "4"
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX9.Location = New System.Drawing.Point(106, 16)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX9.TabIndex = 2
        Me.ButtonX9.TabStop = False
        Me.ButtonX9.Text = "3"
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX10.Location = New System.Drawing.Point(55, 16)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX10.TabIndex = 1
        Me.ButtonX10.TabStop = False
        Me.ButtonX10.Text = "2"
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX11.Location = New System.Drawing.Point(4, 16)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX11.TabIndex = 0
        Me.ButtonX11.TabStop = False
        Me.ButtonX11.Text = "1"
        '
        'Button_ESC
        '
        Me.Button_ESC.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_ESC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_ESC.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.Button_ESC.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_ESC.Image = CType(resources.GetObject("Button_ESC.Image"), System.Drawing.Image)
        Me.Button_ESC.Location = New System.Drawing.Point(239, 263)
        Me.Button_ESC.Name = "Button_ESC"
        Me.Button_ESC.Size = New System.Drawing.Size(45, 23)
        Me.Button_ESC.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.Button_ESC.TabIndex = 16
        '
        'Form_Input_Box
        '
        Me.AcceptButton = Me.BT_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_ESC
        Me.ClientSize = New System.Drawing.Size(658, 294)
        Me.Controls.Add(Me.Button_ESC)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.BT_OK)
        Me.Controls.Add(Me.TbInfo)
        Me.Controls.Add(Me.ComboBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Input_Box"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_Input_Box"
        Me.GroupPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TbInfo As System.Windows.Forms.TextBox
    Friend WithEvents BT_OK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX_Nr00 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button_ESC As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
