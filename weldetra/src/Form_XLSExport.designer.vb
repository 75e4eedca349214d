Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_XLSExport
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_XLSExport))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.dgvKonfig = New System.Windows.Forms.DataGridView()
        Me.ColExport = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ColHeadertext = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColFeldname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonHochkomma = New System.Windows.Forms.RadioButton()
        Me.RadioButtonReplace = New System.Windows.Forms.RadioButton()
        Me.RadioButtonIgnore = New System.Windows.Forms.RadioButton()
        Me.CB_ExportHeader = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX()
        Me.BT_ExportSelected = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvKonfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(406, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(229, 93)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "t_Bitte_Trennzeichen_Waehlen"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(6, 64)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(107, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Komma /Comma ,"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(6, 41)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(44, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "TAB"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(79, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Semikolon ;"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Bar1)
        Me.GroupBox2.Controls.Add(Me.dgvKonfig)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(390, 547)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Export"
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem1, Me.ButtonItem3, Me.ButtonItem4})
        Me.Bar1.ItemSpacing = 10
        Me.Bar1.Location = New System.Drawing.Point(3, 16)
        Me.Bar1.Margin = New System.Windows.Forms.Padding(2)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(384, 25)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Bar1.TabIndex = 7
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Standard"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Select All"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Unselect All"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Select Saved"
        '
        'dgvKonfig
        '
        Me.dgvKonfig.AllowUserToAddRows = False
        Me.dgvKonfig.AllowUserToDeleteRows = False
        Me.dgvKonfig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKonfig.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKonfig.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColExport, Me.ColHeadertext, Me.ColFeldname})
        Me.dgvKonfig.Location = New System.Drawing.Point(6, 45)
        Me.dgvKonfig.Name = "dgvKonfig"
        Me.dgvKonfig.RowHeadersVisible = False
        Me.dgvKonfig.RowTemplate.Height = 24
        Me.dgvKonfig.Size = New System.Drawing.Size(378, 496)
        Me.dgvKonfig.TabIndex = 6
        '
        'ColExport
        '
        Me.ColExport.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColExport.HeaderText = "Export"
        Me.ColExport.Name = "ColExport"
        Me.ColExport.Width = 43
        '
        'ColHeadertext
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ColHeadertext.DefaultCellStyle = DataGridViewCellStyle12
        Me.ColHeadertext.HeaderText = "Text"
        Me.ColHeadertext.Name = "ColHeadertext"
        Me.ColHeadertext.ReadOnly = True
        '
        'ColFeldname
        '
        Me.ColFeldname.HeaderText = "Feld"
        Me.ColFeldname.Name = "ColFeldname"
        Me.ColFeldname.ReadOnly = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButtonHochkomma)
        Me.GroupBox4.Controls.Add(Me.RadioButtonReplace)
        Me.GroupBox4.Controls.Add(Me.RadioButtonIgnore)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(406, 109)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(229, 87)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "CRLF (ENTER) in Export Data"
        '
        'RadioButtonHochkomma
        '
        Me.RadioButtonHochkomma.AutoSize = True
        Me.RadioButtonHochkomma.Location = New System.Drawing.Point(5, 63)
        Me.RadioButtonHochkomma.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonHochkomma.Name = "RadioButtonHochkomma"
        Me.RadioButtonHochkomma.Size = New System.Drawing.Size(100, 17)
        Me.RadioButtonHochkomma.TabIndex = 2
        Me.RadioButtonHochkomma.TabStop = True
        Me.RadioButtonHochkomma.Text = "t_Hochkommata"
        Me.RadioButtonHochkomma.UseVisualStyleBackColor = True
        '
        'RadioButtonReplace
        '
        Me.RadioButtonReplace.AutoSize = True
        Me.RadioButtonReplace.Location = New System.Drawing.Point(5, 41)
        Me.RadioButtonReplace.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonReplace.Name = "RadioButtonReplace"
        Me.RadioButtonReplace.Size = New System.Drawing.Size(75, 17)
        Me.RadioButtonReplace.TabIndex = 1
        Me.RadioButtonReplace.TabStop = True
        Me.RadioButtonReplace.Text = "t_Ersetzen"
        Me.RadioButtonReplace.UseVisualStyleBackColor = True
        '
        'RadioButtonIgnore
        '
        Me.RadioButtonIgnore.AutoSize = True
        Me.RadioButtonIgnore.Checked = True
        Me.RadioButtonIgnore.Location = New System.Drawing.Point(5, 18)
        Me.RadioButtonIgnore.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonIgnore.Name = "RadioButtonIgnore"
        Me.RadioButtonIgnore.Size = New System.Drawing.Size(81, 17)
        Me.RadioButtonIgnore.TabIndex = 0
        Me.RadioButtonIgnore.TabStop = True
        Me.RadioButtonIgnore.Text = "t_Ignorieren"
        Me.RadioButtonIgnore.UseVisualStyleBackColor = True
        '
        'CB_ExportHeader
        '
        Me.CB_ExportHeader.AutoSize = True
        Me.CB_ExportHeader.Checked = True
        Me.CB_ExportHeader.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_ExportHeader.Location = New System.Drawing.Point(5, 41)
        Me.CB_ExportHeader.Name = "CB_ExportHeader"
        Me.CB_ExportHeader.Size = New System.Drawing.Size(114, 17)
        Me.CB_ExportHeader.TabIndex = 10
        Me.CB_ExportHeader.Text = "t_Export_Kopfzeile"
        Me.CB_ExportHeader.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(5, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(147, 17)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "t_Remove_Last_Delimiter"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ButtonX_Exit
        '
        Me.ButtonX_Exit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Exit.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Exit.Image = CType(resources.GetObject("ButtonX_Exit.Image"), System.Drawing.Image)
        Me.ButtonX_Exit.Location = New System.Drawing.Point(0, 574)
        Me.ButtonX_Exit.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(647, 50)
        Me.ButtonX_Exit.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX_Exit.TabIndex = 9
        Me.ButtonX_Exit.Text = "Exit"
        '
        'BT_ExportSelected
        '
        Me.BT_ExportSelected.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_ExportSelected.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.BT_ExportSelected.Image = CType(resources.GetObject("BT_ExportSelected.Image"), System.Drawing.Image)
        Me.BT_ExportSelected.Location = New System.Drawing.Point(406, 305)
        Me.BT_ExportSelected.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_ExportSelected.Name = "BT_ExportSelected"
        Me.BT_ExportSelected.Size = New System.Drawing.Size(229, 45)
        Me.BT_ExportSelected.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BT_ExportSelected.TabIndex = 15
        Me.BT_ExportSelected.TabStop = False
        Me.BT_ExportSelected.Text = "Export Selected"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.CB_ExportHeader)
        Me.GroupBox3.Location = New System.Drawing.Point(406, 200)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(229, 64)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        '
        'Form_XLSExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonX_Exit
        Me.ClientSize = New System.Drawing.Size(647, 624)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.BT_ExportSelected)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_XLSExport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_XLSExport"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvKonfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvKonfig As System.Windows.Forms.DataGridView
    Friend WithEvents ColExport As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColHeadertext As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColFeldname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ExportHeader As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonHochkomma As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonReplace As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonIgnore As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_ExportSelected As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
End Class
End Namespace
