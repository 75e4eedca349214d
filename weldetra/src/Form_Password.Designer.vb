Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Password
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Password))
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.LabelRole = New DevComponents.DotNetBar.LabelX
        Me.ComboBoxRole = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboItem1 = New DevComponents.Editors.ComboItem
        Me.ComboItem2 = New DevComponents.Editors.ComboItem
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.TextBoxPw1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxPwAlt = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelPassword = New DevComponents.DotNetBar.LabelX
        Me.LabelPwAlt = New DevComponents.DotNetBar.LabelX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxUser = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonOk = New DevComponents.DotNetBar.ButtonX
        Me.ButtonEsc = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.LabelRole)
        Me.GroupPanel1.Controls.Add(Me.ComboBoxRole)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxX1)
        Me.GroupPanel1.Controls.Add(Me.TextBoxPw1)
        Me.GroupPanel1.Controls.Add(Me.TextBoxPwAlt)
        Me.GroupPanel1.Controls.Add(Me.LabelPassword)
        Me.GroupPanel1.Controls.Add(Me.LabelPwAlt)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.TextBoxUser)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(9, 10)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(334, 211)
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
        '
        'LabelRole
        '
        Me.LabelRole.BackColor = System.Drawing.Color.Transparent
        Me.LabelRole.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelRole.Location = New System.Drawing.Point(6, 143)
        Me.LabelRole.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.LabelRole.Name = "LabelRole"
        Me.LabelRole.Size = New System.Drawing.Size(78, 19)
        Me.LabelRole.TabIndex = 7
        Me.LabelRole.Text = "Access"
        '
        'ComboBoxRole
        '
        Me.ComboBoxRole.DisplayMember = "Text"
        Me.ComboBoxRole.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxRole.FormattingEnabled = True
        Me.ComboBoxRole.ItemHeight = 16
        Me.ComboBoxRole.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.ComboBoxRole.Location = New System.Drawing.Point(104, 144)
        Me.ComboBoxRole.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ComboBoxRole.Name = "ComboBoxRole"
        Me.ComboBoxRole.Size = New System.Drawing.Size(203, 22)
        Me.ComboBoxRole.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxRole.TabIndex = 3
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Read Write"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Read Only"
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.Location = New System.Drawing.Point(205, 111)
        Me.CheckBoxX1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(103, 19)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 5
        Me.CheckBoxX1.TabStop = False
        Me.CheckBoxX1.Text = "Show Password"
        '
        'TextBoxPw1
        '
        Me.TextBoxPw1.Border.Class = "TextBoxBorder"
        Me.TextBoxPw1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxPw1.Location = New System.Drawing.Point(104, 88)
        Me.TextBoxPw1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBoxPw1.Name = "TextBoxPw1"
        Me.TextBoxPw1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPw1.PreventEnterBeep = True
        Me.TextBoxPw1.Size = New System.Drawing.Size(203, 20)
        Me.TextBoxPw1.TabIndex = 2
        '
        'TextBoxPwAlt
        '
        Me.TextBoxPwAlt.Border.Class = "TextBoxBorder"
        Me.TextBoxPwAlt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxPwAlt.Location = New System.Drawing.Point(104, 49)
        Me.TextBoxPwAlt.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBoxPwAlt.Name = "TextBoxPwAlt"
        Me.TextBoxPwAlt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPwAlt.PreventEnterBeep = True
        Me.TextBoxPwAlt.ReadOnly = True
        Me.TextBoxPwAlt.Size = New System.Drawing.Size(203, 20)
        Me.TextBoxPwAlt.TabIndex = 1
        Me.TextBoxPwAlt.TabStop = False
        '
        'LabelPassword
        '
        Me.LabelPassword.BackColor = System.Drawing.Color.Transparent
        Me.LabelPassword.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelPassword.Location = New System.Drawing.Point(6, 87)
        Me.LabelPassword.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(78, 19)
        Me.LabelPassword.TabIndex = 3
        Me.LabelPassword.Text = "NEW Password"
        '
        'LabelPwAlt
        '
        Me.LabelPwAlt.BackColor = System.Drawing.Color.Transparent
        Me.LabelPwAlt.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelPwAlt.Location = New System.Drawing.Point(6, 47)
        Me.LabelPwAlt.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.LabelPwAlt.Name = "LabelPwAlt"
        Me.LabelPwAlt.Size = New System.Drawing.Size(78, 19)
        Me.LabelPwAlt.TabIndex = 2
        Me.LabelPwAlt.Text = "Password"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(6, 13)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(78, 19)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "User"
        '
        'TextBoxUser
        '
        Me.TextBoxUser.Border.Class = "TextBoxBorder"
        Me.TextBoxUser.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxUser.Location = New System.Drawing.Point(104, 15)
        Me.TextBoxUser.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBoxUser.Name = "TextBoxUser"
        Me.TextBoxUser.PreventEnterBeep = True
        Me.TextBoxUser.Size = New System.Drawing.Size(203, 20)
        Me.TextBoxUser.TabIndex = 0
        '
        'ButtonOk
        '
        Me.ButtonOk.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonOk.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOk.Image = CType(resources.GetObject("ButtonOk.Image"), System.Drawing.Image)
        Me.ButtonOk.Location = New System.Drawing.Point(230, 237)
        Me.ButtonOk.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(113, 30)
        Me.ButtonOk.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonOk.TabIndex = 1
        Me.ButtonOk.Text = "OK"
        '
        'ButtonEsc
        '
        Me.ButtonEsc.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonEsc.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonEsc.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonEsc.Image = CType(resources.GetObject("ButtonEsc.Image"), System.Drawing.Image)
        Me.ButtonEsc.Location = New System.Drawing.Point(189, 237)
        Me.ButtonEsc.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ButtonEsc.Name = "ButtonEsc"
        Me.ButtonEsc.Size = New System.Drawing.Size(36, 30)
        Me.ButtonEsc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonEsc.TabIndex = 2
        Me.ButtonEsc.TabStop = False
        '
        'Form_Password
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonEsc
        Me.ClientSize = New System.Drawing.Size(370, 288)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonEsc)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Name = "Form_Password"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_Password"
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TextBoxPw1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxPwAlt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelPassword As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelPwAlt As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxUser As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelRole As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxRole As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ButtonOk As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonEsc As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
