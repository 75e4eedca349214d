Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_HistoryTopList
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_HistoryTopList))
        Me.BindingSource_TopView = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.IND = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ANR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ATE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CTR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VAP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VPS1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VPS2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VAM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VMS1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VMS2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PR1 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
        Me.PR2 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
        Me.BindingNavigatorEx1 = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
        Me.BindingNavigatorCountItem = New DevComponents.DotNetBar.LabelItem
        Me.BindingNavigatorMoveFirstItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorMovePreviousItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorPositionItem = New DevComponents.DotNetBar.TextBoxItem
        Me.BindingNavigatorMoveNextItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorMoveLastItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorAddNewItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorDeleteItem = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.LB_Filter = New DevComponents.DotNetBar.LabelX
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem27 = New DevComponents.DotNetBar.ButtonItem
        CType(Me.BindingSource_TopView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.AllowUserToOrderColumns = True
        Me.DataGridViewX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IND, Me.ANR, Me.ATE, Me.CTR, Me.VAP, Me.VPS1, Me.VPS2, Me.VAM, Me.VMS1, Me.VMS2, Me.PR1, Me.PR2})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewX1.EnableHeadersVisualStyles = False
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(16, 33)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewX1.RowTemplate.Height = 30
        Me.DataGridViewX1.Size = New System.Drawing.Size(925, 516)
        Me.DataGridViewX1.TabIndex = 0
        '
        'IND
        '
        Me.IND.DataPropertyName = "Idx1"
        Me.IND.HeaderText = "IND"
        Me.IND.Name = "IND"
        Me.IND.ReadOnly = True
        Me.IND.Width = 50
        '
        'ANR
        '
        Me.ANR.DataPropertyName = "ArtNr"
        Me.ANR.HeaderText = "ANR"
        Me.ANR.Name = "ANR"
        Me.ANR.ReadOnly = True
        Me.ANR.Width = 150
        '
        'ATE
        '
        Me.ATE.DataPropertyName = "ArtText"
        Me.ATE.HeaderText = "ATE"
        Me.ATE.Name = "ATE"
        Me.ATE.ReadOnly = True
        Me.ATE.Width = 255
        '
        'CTR
        '
        Me.CTR.DataPropertyName = "Ctr1"
        Me.CTR.HeaderText = "t_Haeufigkeit"
        Me.CTR.Name = "CTR"
        Me.CTR.ReadOnly = True
        Me.CTR.Width = 75
        '
        'VAP
        '
        Me.VAP.DataPropertyName = "ValuePlus"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.VAP.DefaultCellStyle = DataGridViewCellStyle4
        Me.VAP.HeaderText = "VAP"
        Me.VAP.Name = "VAP"
        Me.VAP.ReadOnly = True
        '
        'VPS1
        '
        Me.VPS1.DataPropertyName = "ValuePlusSum1"
        Me.VPS1.HeaderText = "VPS1"
        Me.VPS1.Name = "VPS1"
        Me.VPS1.ReadOnly = True
        '
        'VPS2
        '
        Me.VPS2.DataPropertyName = "ValuePlusSum2"
        Me.VPS2.HeaderText = "VPS2"
        Me.VPS2.Name = "VPS2"
        Me.VPS2.ReadOnly = True
        '
        'VAM
        '
        Me.VAM.DataPropertyName = "ValueMinus"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.VAM.DefaultCellStyle = DataGridViewCellStyle5
        Me.VAM.HeaderText = "VAM"
        Me.VAM.Name = "VAM"
        Me.VAM.ReadOnly = True
        '
        'VMS1
        '
        Me.VMS1.DataPropertyName = "ValueMinusSum1"
        Me.VMS1.HeaderText = "VMS1"
        Me.VMS1.Name = "VMS1"
        Me.VMS1.ReadOnly = True
        '
        'VMS2
        '
        Me.VMS2.DataPropertyName = "ValueMinusSum2"
        Me.VMS2.HeaderText = "VMS2"
        Me.VMS2.Name = "VMS2"
        Me.VMS2.ReadOnly = True
        '
        'PR1
        '
        Me.PR1.DataPropertyName = "PR1"
        Me.PR1.HeaderText = "PR1"
        Me.PR1.Name = "PR1"
        Me.PR1.ReadOnly = True
        Me.PR1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PR1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PR2
        '
        Me.PR2.DataPropertyName = "PR2"
        Me.PR2.HeaderText = "PR2"
        Me.PR2.Name = "PR2"
        Me.PR2.ReadOnly = True
        '
        'BindingNavigatorEx1
        '
        Me.BindingNavigatorEx1.AntiAlias = True
        Me.BindingNavigatorEx1.CountLabel = Me.BindingNavigatorCountItem
        Me.BindingNavigatorEx1.CountLabelFormat = "of {0}"
        Me.BindingNavigatorEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigatorEx1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorEx1.IsMaximized = False
        Me.BindingNavigatorEx1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ButtonItem1})
        Me.BindingNavigatorEx1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorEx1.MoveFirstButton = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigatorEx1.MoveLastButton = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorEx1.MoveNextButton = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigatorEx1.MovePreviousButton = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigatorEx1.Name = "BindingNavigatorEx1"
        Me.BindingNavigatorEx1.PositionTextBox = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorEx1.Size = New System.Drawing.Size(978, 25)
        Me.BindingNavigatorEx1.Stretch = True
        Me.BindingNavigatorEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BindingNavigatorEx1.TabIndex = 1
        Me.BindingNavigatorEx1.TabStop = False
        Me.BindingNavigatorEx1.Text = "BindingNavigatorEx1"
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
        Me.BindingNavigatorPositionItem.Text = "0"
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
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'ButtonItem1
        '
        Me.ButtonItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem1.Image = CType(resources.GetObject("ButtonItem1.Image"), System.Drawing.Image)
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Calc Selected"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.LB_Filter)
        Me.GroupPanel1.Controls.Add(Me.DataGridViewX1)
        Me.GroupPanel1.Controls.Add(Me.BindingNavigatorEx1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 39)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(984, 611)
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
        Me.GroupPanel1.TabIndex = 2
        '
        'LB_Filter
        '
        '
        '
        '
        Me.LB_Filter.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_Filter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LB_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Filter.Location = New System.Drawing.Point(0, 582)
        Me.LB_Filter.Name = "LB_Filter"
        Me.LB_Filter.Size = New System.Drawing.Size(978, 23)
        Me.LB_Filter.TabIndex = 3
        Me.LB_Filter.Text = "Filter OFF"
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.BarType = DevComponents.DotNetBar.eBarType.MenuBar
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.IsMaximized = False
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem3})
        Me.Bar1.ItemSpacing = 20
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1008, 25)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 3
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "-Exit-"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.AutoExpandOnClick = True
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.ShowSubItems = False
        Me.ButtonItem3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem15, Me.ButtonItem27})
        Me.ButtonItem3.Text = "t_Daten"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.Image = CType(resources.GetObject("ButtonItem15.Image"), System.Drawing.Image)
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.Text = "CSV XLS Export"
        '
        'ButtonItem27
        '
        Me.ButtonItem27.Image = CType(resources.GetObject("ButtonItem27.Image"), System.Drawing.Image)
        Me.ButtonItem27.Name = "ButtonItem27"
        Me.ButtonItem27.Text = "XML Export"
        '
        'Form_HistoryTopList
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1008, 693)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.GroupPanel1)
        Me.MinimizeBox = False
        Me.Name = "Form_HistoryTopList"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_HistoryTopList"
        CType(Me.BindingSource_TopView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingSource_TopView As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents BindingNavigatorEx1 As DevComponents.DotNetBar.Controls.BindingNavigatorEx
    Friend WithEvents BindingNavigatorAddNewItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorCountItem As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BindingNavigatorDeleteItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveFirstItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMovePreviousItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorPositionItem As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents BindingNavigatorMoveNextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveLastItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LB_Filter As DevComponents.DotNetBar.LabelX
    Friend WithEvents IND As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ANR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ATE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CTR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VAP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VPS1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VPS2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VAM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VMS1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VMS2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR1 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents PR2 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem27 As DevComponents.DotNetBar.ButtonItem
End Class
End Namespace
