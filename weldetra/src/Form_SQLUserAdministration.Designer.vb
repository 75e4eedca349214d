Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_SQLUserAdministration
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_SQLUserAdministration))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BindingNavigatorEx1 = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
        Me.BindingSourceUser = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New DevComponents.DotNetBar.LabelItem()
        Me.BindingNavigatorMoveFirstItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMovePreviousItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorPositionItem = New DevComponents.DotNetBar.TextBoxItem()
        Me.BindingNavigatorMoveNextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMoveLastItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorAddNewItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorDeleteItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_KillUser = New DevComponents.DotNetBar.ButtonItem()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.SoftwareUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoftwareUserPw = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoftwareRights = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeStamp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SessionID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TB_UserMax = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.BindingNavigatorEx1)
        Me.GroupPanel1.Controls.Add(Me.DataGridViewX1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(10, 43)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(414, 254)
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
        Me.GroupPanel1.TabIndex = 0
        '
        'BindingNavigatorEx1
        '
        Me.BindingNavigatorEx1.AntiAlias = True
        Me.BindingNavigatorEx1.BindingSource = Me.BindingSourceUser
        Me.BindingNavigatorEx1.CountLabel = Me.BindingNavigatorCountItem
        Me.BindingNavigatorEx1.CountLabelFormat = "of {0}"
        Me.BindingNavigatorEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigatorEx1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorEx1.IsMaximized = False
        Me.BindingNavigatorEx1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BT_KillUser})
        Me.BindingNavigatorEx1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorEx1.Margin = New System.Windows.Forms.Padding(2)
        Me.BindingNavigatorEx1.MoveFirstButton = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigatorEx1.MoveLastButton = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorEx1.MoveNextButton = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigatorEx1.MovePreviousButton = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigatorEx1.Name = "BindingNavigatorEx1"
        Me.BindingNavigatorEx1.PositionTextBox = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorEx1.Size = New System.Drawing.Size(408, 25)
        Me.BindingNavigatorEx1.Stretch = True
        Me.BindingNavigatorEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BindingNavigatorEx1.TabIndex = 1
        Me.BindingNavigatorEx1.TabStop = False
        Me.BindingNavigatorEx1.Text = "BindingNavigatorEx1"
        '
        'BindingSourceUser
        '
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BT_KillUser
        '
        Me.BT_KillUser.Name = "BT_KillUser"
        Me.BT_KillUser.Text = "Kill All!"
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SoftwareUser, Me.SoftwareUserPw, Me.SoftwareRights, Me.TimeStamp, Me.SessionID})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewX1.EnableHeadersVisualStyles = False
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(3, 23)
        Me.DataGridViewX1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewX1.RowTemplate.Height = 24
        Me.DataGridViewX1.Size = New System.Drawing.Size(404, 223)
        Me.DataGridViewX1.TabIndex = 0
        '
        'SoftwareUser
        '
        Me.SoftwareUser.DataPropertyName = "SoftwareUser"
        Me.SoftwareUser.HeaderText = "SoftwareUser"
        Me.SoftwareUser.Name = "SoftwareUser"
        Me.SoftwareUser.ReadOnly = True
        Me.SoftwareUser.Visible = False
        '
        'SoftwareUserPw
        '
        Me.SoftwareUserPw.DataPropertyName = "SoftwareUserPw"
        Me.SoftwareUserPw.HeaderText = "SoftwareUserPw"
        Me.SoftwareUserPw.Name = "SoftwareUserPw"
        Me.SoftwareUserPw.ReadOnly = True
        Me.SoftwareUserPw.Visible = False
        '
        'SoftwareRights
        '
        Me.SoftwareRights.DataPropertyName = "SoftwareRights"
        Me.SoftwareRights.HeaderText = "SoftwareRights"
        Me.SoftwareRights.Name = "SoftwareRights"
        Me.SoftwareRights.ReadOnly = True
        Me.SoftwareRights.Visible = False
        '
        'TimeStamp
        '
        Me.TimeStamp.DataPropertyName = "TimeStamp"
        Me.TimeStamp.HeaderText = "TimeStamp"
        Me.TimeStamp.Name = "TimeStamp"
        Me.TimeStamp.ReadOnly = True
        Me.TimeStamp.Visible = False
        '
        'SessionID
        '
        Me.SessionID.DataPropertyName = "SessionID"
        Me.SessionID.HeaderText = "SessionID"
        Me.SessionID.Name = "SessionID"
        Me.SessionID.ReadOnly = True
        Me.SessionID.Width = 300
        '
        'ButtonX_Exit
        '
        Me.ButtonX_Exit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Exit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Exit.Image = CType(resources.GetObject("ButtonX_Exit.Image"), System.Drawing.Image)
        Me.ButtonX_Exit.Location = New System.Drawing.Point(0, 319)
        Me.ButtonX_Exit.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(433, 50)
        Me.ButtonX_Exit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Exit.TabIndex = 21
        Me.ButtonX_Exit.Text = "Exit"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 20)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(54, 19)
        Me.LabelX1.TabIndex = 22
        Me.LabelX1.Text = "Max. User:"
        '
        'TB_UserMax
        '
        '
        '
        '
        Me.TB_UserMax.Border.Class = "TextBoxBorder"
        Me.TB_UserMax.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_UserMax.Location = New System.Drawing.Point(71, 20)
        Me.TB_UserMax.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_UserMax.Name = "TB_UserMax"
        Me.TB_UserMax.PreventEnterBeep = True
        Me.TB_UserMax.ReadOnly = True
        Me.TB_UserMax.Size = New System.Drawing.Size(40, 20)
        Me.TB_UserMax.TabIndex = 23
        Me.TB_UserMax.TabStop = False
        '
        'Form_SQLUserAdministration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonX_Exit
        Me.ClientSize = New System.Drawing.Size(433, 369)
        Me.Controls.Add(Me.TB_UserMax)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_SQLUserAdministration"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_UserAdministration"
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents BindingSourceUser As System.Windows.Forms.BindingSource
    Friend WithEvents SoftwareUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoftwareUserPw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoftwareRights As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeStamp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SessionID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigatorEx1 As DevComponents.DotNetBar.Controls.BindingNavigatorEx
    Friend WithEvents BindingNavigatorCountItem As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BindingNavigatorMoveFirstItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMovePreviousItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorPositionItem As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents BindingNavigatorMoveNextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveLastItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorAddNewItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorDeleteItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_UserMax As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BT_KillUser As DevComponents.DotNetBar.ButtonItem
End Class
End Namespace
