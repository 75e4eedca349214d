Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_InputBoxNumeric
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
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BT_OK = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX_00 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_0 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Clr = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_9 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_8 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_6 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_1 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.BT_OK)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(13, 13)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(390, 242)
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
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 0
        Me.GroupPanel1.Text = "Input"
        '
        'BT_OK
        '
        Me.BT_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_OK.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BT_OK.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BT_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_OK.Location = New System.Drawing.Point(0, 142)
        Me.BT_OK.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_OK.Name = "BT_OK"
        Me.BT_OK.Size = New System.Drawing.Size(384, 79)
        Me.BT_OK.TabIndex = 3
        Me.BT_OK.Text = "Save / OK"
        '
        'TextBoxX1
        '
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.Location = New System.Drawing.Point(4, 22)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(377, 38)
        Me.TextBoxX1.TabIndex = 0
        Me.TextBoxX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.ButtonX_00)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_0)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_Clr)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_9)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_8)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_7)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_6)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_5)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_4)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_3)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_2)
        Me.GroupPanel3.Controls.Add(Me.ButtonX_1)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(409, 12)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(164, 243)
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
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 16
        Me.GroupPanel3.Text = "1-2-3"
        '
        'ButtonX_00
        '
        Me.ButtonX_00.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_00.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_00.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_00.Location = New System.Drawing.Point(106, 169)
        Me.ButtonX_00.Name = "ButtonX_00"
        Me.ButtonX_00.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_00.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_00.TabIndex = 11
        Me.ButtonX_00.TabStop = False
        Me.ButtonX_00.Text = "00"
        '
        'ButtonX_0
        '
        Me.ButtonX_0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_0.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_0.Location = New System.Drawing.Point(55, 169)
        Me.ButtonX_0.Name = "ButtonX_0"
        Me.ButtonX_0.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_0.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_0.TabIndex = 10
        Me.ButtonX_0.TabStop = False
        Me.ButtonX_0.Text = "0"
        '
        'ButtonX_Clr
        '
        Me.ButtonX_Clr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Clr.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_Clr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Clr.Location = New System.Drawing.Point(4, 169)
        Me.ButtonX_Clr.Name = "ButtonX_Clr"
        Me.ButtonX_Clr.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_Clr.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Clr.TabIndex = 9
        Me.ButtonX_Clr.TabStop = False
        Me.ButtonX_Clr.Text = "CLR"
        '
        'ButtonX_9
        '
        Me.ButtonX_9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_9.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_9.Location = New System.Drawing.Point(106, 118)
        Me.ButtonX_9.Name = "ButtonX_9"
        Me.ButtonX_9.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_9.TabIndex = 8
        Me.ButtonX_9.TabStop = False
        Me.ButtonX_9.Text = "9"
        '
        'ButtonX_8
        '
        Me.ButtonX_8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_8.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_8.Location = New System.Drawing.Point(55, 118)
        Me.ButtonX_8.Name = "ButtonX_8"
        Me.ButtonX_8.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_8.TabIndex = 7
        Me.ButtonX_8.TabStop = False
        Me.ButtonX_8.Text = "8"
        '
        'ButtonX_7
        '
        Me.ButtonX_7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_7.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_7.Location = New System.Drawing.Point(4, 118)
        Me.ButtonX_7.Name = "ButtonX_7"
        Me.ButtonX_7.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_7.TabIndex = 6
        Me.ButtonX_7.TabStop = False
        Me.ButtonX_7.Text = "7"
        '
        'ButtonX_6
        '
        Me.ButtonX_6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_6.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_6.Location = New System.Drawing.Point(106, 67)
        Me.ButtonX_6.Name = "ButtonX_6"
        Me.ButtonX_6.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_6.TabIndex = 5
        Me.ButtonX_6.TabStop = False
        Me.ButtonX_6.Text = "6"
        '
        'ButtonX_5
        '
        Me.ButtonX_5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_5.Location = New System.Drawing.Point(55, 67)
        Me.ButtonX_5.Name = "ButtonX_5"
        Me.ButtonX_5.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_5.TabIndex = 4
        Me.ButtonX_5.TabStop = False
        Me.ButtonX_5.Text = "5"
        '
        'ButtonX_4
        '
        Me.ButtonX_4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_4.Location = New System.Drawing.Point(4, 67)
        Me.ButtonX_4.Name = "ButtonX_4"
        Me.ButtonX_4.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_4.TabIndex = 3
        Me.ButtonX_4.TabStop = False
        Me.ButtonX_4.Text = "4"
        '
        'ButtonX_3
        '
        Me.ButtonX_3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_3.Location = New System.Drawing.Point(106, 16)
        Me.ButtonX_3.Name = "ButtonX_3"
        Me.ButtonX_3.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_3.TabIndex = 2
        Me.ButtonX_3.TabStop = False
        Me.ButtonX_3.Text = "3"
        '
        'ButtonX_2
        '
        Me.ButtonX_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_2.Location = New System.Drawing.Point(55, 16)
        Me.ButtonX_2.Name = "ButtonX_2"
        Me.ButtonX_2.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_2.TabIndex = 1
        Me.ButtonX_2.TabStop = False
        Me.ButtonX_2.Text = "2"
        '
        'ButtonX_1
        '
        Me.ButtonX_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_1.Location = New System.Drawing.Point(4, 16)
        Me.ButtonX_1.Name = "ButtonX_1"
        Me.ButtonX_1.Size = New System.Drawing.Size(45, 45)
        Me.ButtonX_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_1.TabIndex = 0
        Me.ButtonX_1.TabStop = False
        Me.ButtonX_1.Text = "1"
        '
        'Form_InputBoxNumeric
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(589, 263)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.GroupPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_InputBoxNumeric"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX_00 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_0 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Clr As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_OK As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
