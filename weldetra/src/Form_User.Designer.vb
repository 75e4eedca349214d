Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_User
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_User))
        Me.TBRechner = New System.Windows.Forms.TextBox()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxUser = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelUser = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel_ProduktId = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxX_License = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BT_SaveId = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel_ProduktId.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TBRechner
        '
        Me.TBRechner.Cursor = System.Windows.Forms.Cursors.No
        Me.TBRechner.Location = New System.Drawing.Point(149, 63)
        Me.TBRechner.Name = "TBRechner"
        Me.TBRechner.ReadOnly = True
        Me.TBRechner.Size = New System.Drawing.Size(191, 20)
        Me.TBRechner.TabIndex = 69
        Me.TBRechner.TabStop = False
        Me.TBRechner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(0, 107)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(485, 54)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 2
        Me.ButtonX1.Text = "OK / START"
        '
        'TextBoxUser
        '
        Me.TextBoxUser.Border.Class = "TextBoxBorder"
        Me.TextBoxUser.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxUser.FocusHighlightEnabled = True
        Me.TextBoxUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUser.Location = New System.Drawing.Point(149, 2)
        Me.TextBoxUser.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxUser.Name = "TextBoxUser"
        Me.TextBoxUser.Size = New System.Drawing.Size(191, 26)
        Me.TextBoxUser.TabIndex = 0
        Me.TextBoxUser.Text = "User"
        Me.TextBoxUser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(3, 61)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(141, 23)
        Me.LabelX1.TabIndex = 74
        Me.LabelX1.Text = "Computer"
        '
        'LabelUser
        '
        Me.LabelUser.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelUser.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelUser.Location = New System.Drawing.Point(3, 5)
        Me.LabelUser.Name = "LabelUser"
        Me.LabelUser.Size = New System.Drawing.Size(141, 23)
        Me.LabelUser.TabIndex = 0
        Me.LabelUser.Text = "t_LabelUser"
        '
        'GroupPanel_ProduktId
        '
        Me.GroupPanel_ProduktId.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_ProduktId.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_ProduktId.Controls.Add(Me.TextBoxX_License)
        Me.GroupPanel_ProduktId.Controls.Add(Me.BT_SaveId)
        Me.GroupPanel_ProduktId.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_ProduktId.Location = New System.Drawing.Point(12, 200)
        Me.GroupPanel_ProduktId.Name = "GroupPanel_ProduktId"
        Me.GroupPanel_ProduktId.Size = New System.Drawing.Size(491, 79)
        '
        '
        '
        Me.GroupPanel_ProduktId.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GroupPanel_ProduktId.Style.BackColorGradientAngle = 90
        Me.GroupPanel_ProduktId.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.GroupPanel_ProduktId.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ProduktId.Style.BorderBottomWidth = 1
        Me.GroupPanel_ProduktId.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_ProduktId.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ProduktId.Style.BorderLeftWidth = 1
        Me.GroupPanel_ProduktId.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ProduktId.Style.BorderRightWidth = 1
        Me.GroupPanel_ProduktId.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ProduktId.Style.BorderTopWidth = 1
        Me.GroupPanel_ProduktId.Style.CornerDiameter = 4
        Me.GroupPanel_ProduktId.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_ProduktId.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_ProduktId.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel_ProduktId.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel_ProduktId.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel_ProduktId.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_ProduktId.TabIndex = 0
        Me.GroupPanel_ProduktId.Text = "t_ProduktId"
        '
        'TextBoxX_License
        '
        Me.TextBoxX_License.Border.Class = "TextBoxBorder"
        Me.TextBoxX_License.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_License.FocusHighlightEnabled = True
        Me.TextBoxX_License.Location = New System.Drawing.Point(84, 2)
        Me.TextBoxX_License.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxX_License.Name = "TextBoxX_License"
        Me.TextBoxX_License.PreventEnterBeep = True
        Me.TextBoxX_License.Size = New System.Drawing.Size(316, 20)
        Me.TextBoxX_License.TabIndex = 1
        Me.TextBoxX_License.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BT_SaveId
        '
        Me.BT_SaveId.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_SaveId.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_SaveId.Enabled = False
        Me.BT_SaveId.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_SaveId.Location = New System.Drawing.Point(84, 26)
        Me.BT_SaveId.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_SaveId.Name = "BT_SaveId"
        Me.BT_SaveId.Size = New System.Drawing.Size(316, 26)
        Me.BT_SaveId.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_SaveId.TabIndex = 2
        Me.BT_SaveId.Text = "t_IdSpeichern"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        Me.GroupPanel1.Controls.Add(Me.TextBoxUser)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.LabelUser)
        Me.GroupPanel1.Controls.Add(Me.TBRechner)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(491, 182)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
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
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 0
        Me.GroupPanel1.Text = "Login Data"
        '
        'Form_User
        '
        Me.AcceptButton = Me.ButtonX1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Orange
        Me.ClientSize = New System.Drawing.Size(513, 285)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel_ProduktId)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_User"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PELLERIX Lite Login"
        Me.GroupPanel_ProduktId.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TBRechner As System.Windows.Forms.TextBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelUser As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel_ProduktId As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxUser As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BT_SaveId As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxX_License As DevComponents.DotNetBar.Controls.TextBoxX
End Class
End Namespace
