Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Web_Viewer
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Web_Viewer))
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX_SaveValues = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX_Default = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxWeb = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxPassword = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxUser = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxZiel = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX_ViewBrowser = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX_StartTransfer = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX_Config = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.ButtonX_SaveValues)
        Me.GroupPanel1.Controls.Add(Me.ButtonX_Default)
        Me.GroupPanel1.Controls.Add(Me.TextBoxWeb)
        Me.GroupPanel1.Controls.Add(Me.TextBoxPassword)
        Me.GroupPanel1.Controls.Add(Me.TextBoxUser)
        Me.GroupPanel1.Controls.Add(Me.TextBoxZiel)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Enabled = False
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(583, 185)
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
        Me.GroupPanel1.TabIndex = 9
        Me.GroupPanel1.Text = "Online Parameter"
        '
        'ButtonX_SaveValues
        '
        Me.ButtonX_SaveValues.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_SaveValues.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_SaveValues.Image = CType(resources.GetObject("ButtonX_SaveValues.Image"), System.Drawing.Image)
        Me.ButtonX_SaveValues.Location = New System.Drawing.Point(193, 133)
        Me.ButtonX_SaveValues.Name = "ButtonX_SaveValues"
        Me.ButtonX_SaveValues.Size = New System.Drawing.Size(71, 23)
        Me.ButtonX_SaveValues.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_SaveValues.TabIndex = 7
        Me.ButtonX_SaveValues.TabStop = False
        Me.ButtonX_SaveValues.Text = "Save"
        '
        'ButtonX_Default
        '
        Me.ButtonX_Default.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Default.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Default.Location = New System.Drawing.Point(116, 133)
        Me.ButtonX_Default.Name = "ButtonX_Default"
        Me.ButtonX_Default.Size = New System.Drawing.Size(71, 23)
        Me.ButtonX_Default.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Default.TabIndex = 6
        Me.ButtonX_Default.TabStop = False
        Me.ButtonX_Default.Text = "Default"
        '
        'TextBoxWeb
        '
        '
        '
        '
        Me.TextBoxWeb.Border.Class = "TextBoxBorder"
        Me.TextBoxWeb.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxWeb.FocusHighlightEnabled = True
        Me.TextBoxWeb.Location = New System.Drawing.Point(116, 106)
        Me.TextBoxWeb.Name = "TextBoxWeb"
        Me.TextBoxWeb.PreventEnterBeep = True
        Me.TextBoxWeb.Size = New System.Drawing.Size(458, 20)
        Me.TextBoxWeb.TabIndex = 5
        '
        'TextBoxPassword
        '
        '
        '
        '
        Me.TextBoxPassword.Border.Class = "TextBoxBorder"
        Me.TextBoxPassword.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxPassword.FocusHighlightEnabled = True
        Me.TextBoxPassword.Location = New System.Drawing.Point(116, 77)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.PreventEnterBeep = True
        Me.TextBoxPassword.Size = New System.Drawing.Size(225, 20)
        Me.TextBoxPassword.TabIndex = 4
        Me.TextBoxPassword.TabStop = False
        '
        'TextBoxUser
        '
        '
        '
        '
        Me.TextBoxUser.Border.Class = "TextBoxBorder"
        Me.TextBoxUser.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxUser.FocusHighlightEnabled = True
        Me.TextBoxUser.Location = New System.Drawing.Point(116, 48)
        Me.TextBoxUser.Name = "TextBoxUser"
        Me.TextBoxUser.PreventEnterBeep = True
        Me.TextBoxUser.Size = New System.Drawing.Size(225, 20)
        Me.TextBoxUser.TabIndex = 3
        Me.TextBoxUser.TabStop = False
        '
        'TextBoxZiel
        '
        '
        '
        '
        Me.TextBoxZiel.Border.Class = "TextBoxBorder"
        Me.TextBoxZiel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZiel.FocusHighlightEnabled = True
        Me.TextBoxZiel.Location = New System.Drawing.Point(116, 19)
        Me.TextBoxZiel.Name = "TextBoxZiel"
        Me.TextBoxZiel.PreventEnterBeep = True
        Me.TextBoxZiel.Size = New System.Drawing.Size(458, 20)
        Me.TextBoxZiel.TabIndex = 1
        Me.TextBoxZiel.TabStop = False
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(6, 103)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(104, 23)
        Me.LabelX4.TabIndex = 3
        Me.LabelX4.Text = "Web Server http:"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(6, 74)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(104, 23)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "Password"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(6, 45)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(104, 23)
        Me.LabelX2.TabIndex = 1
        Me.LabelX2.Text = "User"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(6, 16)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(104, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "FTP Server ftp:"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.ButtonX_ViewBrowser)
        Me.GroupPanel2.Controls.Add(Me.ButtonX_StartTransfer)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(612, 12)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(207, 185)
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
        Me.GroupPanel2.TabIndex = 10
        Me.GroupPanel2.Text = "Aktion"
        '
        'ButtonX_ViewBrowser
        '
        Me.ButtonX_ViewBrowser.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_ViewBrowser.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_ViewBrowser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_ViewBrowser.Image = CType(resources.GetObject("ButtonX_ViewBrowser.Image"), System.Drawing.Image)
        Me.ButtonX_ViewBrowser.Location = New System.Drawing.Point(6, 73)
        Me.ButtonX_ViewBrowser.Name = "ButtonX_ViewBrowser"
        Me.ButtonX_ViewBrowser.Size = New System.Drawing.Size(192, 46)
        Me.ButtonX_ViewBrowser.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_ViewBrowser.TabIndex = 4
        Me.ButtonX_ViewBrowser.Text = "View Browser"
        '
        'ButtonX_StartTransfer
        '
        Me.ButtonX_StartTransfer.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_StartTransfer.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_StartTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_StartTransfer.Image = CType(resources.GetObject("ButtonX_StartTransfer.Image"), System.Drawing.Image)
        Me.ButtonX_StartTransfer.Location = New System.Drawing.Point(6, 20)
        Me.ButtonX_StartTransfer.Name = "ButtonX_StartTransfer"
        Me.ButtonX_StartTransfer.Size = New System.Drawing.Size(192, 46)
        Me.ButtonX_StartTransfer.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_StartTransfer.TabIndex = 3
        Me.ButtonX_StartTransfer.Text = "Start Transfer"
        '
        'ButtonX_Exit
        '
        Me.ButtonX_Exit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Exit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Exit.Image = CType(resources.GetObject("ButtonX_Exit.Image"), System.Drawing.Image)
        Me.ButtonX_Exit.Location = New System.Drawing.Point(0, 256)
        Me.ButtonX_Exit.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(831, 50)
        Me.ButtonX_Exit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Exit.TabIndex = 8
        Me.ButtonX_Exit.TabStop = False
        Me.ButtonX_Exit.Text = "Exit"
        '
        'ButtonX_Config
        '
        Me.ButtonX_Config.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Config.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Config.Image = CType(resources.GetObject("ButtonX_Config.Image"), System.Drawing.Image)
        Me.ButtonX_Config.Location = New System.Drawing.Point(21, 203)
        Me.ButtonX_Config.Name = "ButtonX_Config"
        Me.ButtonX_Config.Size = New System.Drawing.Size(71, 23)
        Me.ButtonX_Config.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Config.TabIndex = 11
        Me.ButtonX_Config.TabStop = False
        Me.ButtonX_Config.Text = "Config"
        '
        'Web_Viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.ButtonX_Exit
        Me.ClientSize = New System.Drawing.Size(831, 306)
        Me.Controls.Add(Me.ButtonX_Config)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Web_Viewer"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Web Viewer"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX_ViewBrowser As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_StartTransfer As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxZiel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxWeb As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxPassword As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxUser As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX_SaveValues As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Default As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Config As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
