Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Partlist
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
        Me.BindingSource_Partlist = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelX_Artikel = New DevComponents.DotNetBar.LabelX()
        Me.LabelX_Datei = New DevComponents.DotNetBar.LabelX()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Col_ArtNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_ArtText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_Menge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_Abgang = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_Zugang = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelX_ArtNr = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_ArtNr = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX_Menge = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_Menge = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX_Abgang = New DevComponents.DotNetBar.LabelX()
        Me.CB_Abgang = New System.Windows.Forms.ComboBox()
        Me.LabelX_Zugang = New DevComponents.DotNetBar.LabelX()
        Me.CB_Zugang = New System.Windows.Forms.ComboBox()
        Me.ButtonX_Add = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Remove = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Save = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Cancel = New DevComponents.DotNetBar.ButtonX()
        CType(Me.BindingSource_Partlist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelX_Artikel
        '
        Me.LabelX_Artikel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX_Artikel.Location = New System.Drawing.Point(12, 9)
        Me.LabelX_Artikel.Name = "LabelX_Artikel"
        Me.LabelX_Artikel.Size = New System.Drawing.Size(640, 23)
        Me.LabelX_Artikel.TabIndex = 0
        Me.LabelX_Artikel.Text = "LabelX_Artikel"
        '
        'LabelX_Datei
        '
        Me.LabelX_Datei.Location = New System.Drawing.Point(12, 33)
        Me.LabelX_Datei.Name = "LabelX_Datei"
        Me.LabelX_Datei.Size = New System.Drawing.Size(640, 20)
        Me.LabelX_Datei.TabIndex = 1
        Me.LabelX_Datei.Text = "LabelX_Datei"
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewX1.AutoGenerateColumns = False
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Col_ArtNr, Me.Col_ArtText, Me.Col_Menge, Me.Col_Abgang, Me.Col_Zugang})
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(12, 56)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewX1.Size = New System.Drawing.Size(640, 250)
        Me.DataGridViewX1.TabIndex = 2
        '
        'Col_ArtNr
        '
        Me.Col_ArtNr.DataPropertyName = "Partlist_ArtNr"
        Me.Col_ArtNr.HeaderText = "ArtNr"
        Me.Col_ArtNr.Name = "Col_ArtNr"
        Me.Col_ArtNr.ReadOnly = True
        Me.Col_ArtNr.Width = 120
        '
        'Col_ArtText
        '
        Me.Col_ArtText.DataPropertyName = "Partlist_ArtText"
        Me.Col_ArtText.HeaderText = "ArtText"
        Me.Col_ArtText.Name = "Col_ArtText"
        Me.Col_ArtText.ReadOnly = True
        Me.Col_ArtText.Width = 260
        '
        'Col_Menge
        '
        Me.Col_Menge.DataPropertyName = "PartList_Menge"
        Me.Col_Menge.HeaderText = "Menge"
        Me.Col_Menge.Name = "Col_Menge"
        Me.Col_Menge.Width = 80
        '
        'Col_Abgang
        '
        Me.Col_Abgang.DataPropertyName = "Partlist_Abgang"
        Me.Col_Abgang.HeaderText = "Abgang"
        Me.Col_Abgang.Name = "Col_Abgang"
        Me.Col_Abgang.Width = 70
        '
        'Col_Zugang
        '
        Me.Col_Zugang.DataPropertyName = "Partlist_Zugang"
        Me.Col_Zugang.HeaderText = "Zugang"
        Me.Col_Zugang.Name = "Col_Zugang"
        Me.Col_Zugang.Width = 70
        '
        'LabelX_ArtNr
        '
        Me.LabelX_ArtNr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelX_ArtNr.Location = New System.Drawing.Point(12, 314)
        Me.LabelX_ArtNr.Name = "LabelX_ArtNr"
        Me.LabelX_ArtNr.Size = New System.Drawing.Size(150, 20)
        Me.LabelX_ArtNr.TabIndex = 3
        Me.LabelX_ArtNr.Text = "ArtNr"
        '
        'TextBoxX_ArtNr
        '
        Me.TextBoxX_ArtNr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxX_ArtNr.Border.Class = "TextBoxBorder"
        Me.TextBoxX_ArtNr.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_ArtNr.Location = New System.Drawing.Point(12, 336)
        Me.TextBoxX_ArtNr.Name = "TextBoxX_ArtNr"
        Me.TextBoxX_ArtNr.PreventEnterBeep = True
        Me.TextBoxX_ArtNr.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxX_ArtNr.TabIndex = 4
        '
        'LabelX_Menge
        '
        Me.LabelX_Menge.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelX_Menge.Location = New System.Drawing.Point(170, 314)
        Me.LabelX_Menge.Name = "LabelX_Menge"
        Me.LabelX_Menge.Size = New System.Drawing.Size(80, 20)
        Me.LabelX_Menge.TabIndex = 5
        Me.LabelX_Menge.Text = "Menge"
        '
        'TextBoxX_Menge
        '
        Me.TextBoxX_Menge.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxX_Menge.Border.Class = "TextBoxBorder"
        Me.TextBoxX_Menge.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_Menge.Location = New System.Drawing.Point(170, 336)
        Me.TextBoxX_Menge.Name = "TextBoxX_Menge"
        Me.TextBoxX_Menge.PreventEnterBeep = True
        Me.TextBoxX_Menge.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxX_Menge.TabIndex = 6
        Me.TextBoxX_Menge.Text = "1"
        '
        'LabelX_Abgang
        '
        Me.LabelX_Abgang.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelX_Abgang.Location = New System.Drawing.Point(258, 314)
        Me.LabelX_Abgang.Name = "LabelX_Abgang"
        Me.LabelX_Abgang.Size = New System.Drawing.Size(70, 20)
        Me.LabelX_Abgang.TabIndex = 7
        Me.LabelX_Abgang.Text = "Abgang"
        '
        'CB_Abgang
        '
        Me.CB_Abgang.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CB_Abgang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Abgang.FormattingEnabled = True
        Me.CB_Abgang.Items.AddRange(New Object() {"-", "+"})
        Me.CB_Abgang.Location = New System.Drawing.Point(258, 336)
        Me.CB_Abgang.Name = "CB_Abgang"
        Me.CB_Abgang.Size = New System.Drawing.Size(70, 21)
        Me.CB_Abgang.TabIndex = 8
        '
        'LabelX_Zugang
        '
        Me.LabelX_Zugang.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelX_Zugang.Location = New System.Drawing.Point(336, 314)
        Me.LabelX_Zugang.Name = "LabelX_Zugang"
        Me.LabelX_Zugang.Size = New System.Drawing.Size(70, 20)
        Me.LabelX_Zugang.TabIndex = 9
        Me.LabelX_Zugang.Text = "Zugang"
        '
        'CB_Zugang
        '
        Me.CB_Zugang.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CB_Zugang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Zugang.FormattingEnabled = True
        Me.CB_Zugang.Items.AddRange(New Object() {"+", "-"})
        Me.CB_Zugang.Location = New System.Drawing.Point(336, 336)
        Me.CB_Zugang.Name = "CB_Zugang"
        Me.CB_Zugang.Size = New System.Drawing.Size(70, 21)
        Me.CB_Zugang.TabIndex = 10
        '
        'ButtonX_Add
        '
        Me.ButtonX_Add.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonX_Add.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_Add.Location = New System.Drawing.Point(414, 334)
        Me.ButtonX_Add.Name = "ButtonX_Add"
        Me.ButtonX_Add.Size = New System.Drawing.Size(110, 23)
        Me.ButtonX_Add.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Add.TabIndex = 11
        Me.ButtonX_Add.Text = "Hinzufügen"
        '
        'ButtonX_Remove
        '
        Me.ButtonX_Remove.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Remove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonX_Remove.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX_Remove.Location = New System.Drawing.Point(532, 334)
        Me.ButtonX_Remove.Name = "ButtonX_Remove"
        Me.ButtonX_Remove.Size = New System.Drawing.Size(120, 23)
        Me.ButtonX_Remove.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Remove.TabIndex = 12
        Me.ButtonX_Remove.Text = "Zeile entfernen"
        '
        'ButtonX_Save
        '
        Me.ButtonX_Save.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX_Save.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_Save.Location = New System.Drawing.Point(414, 370)
        Me.ButtonX_Save.Name = "ButtonX_Save"
        Me.ButtonX_Save.Size = New System.Drawing.Size(110, 30)
        Me.ButtonX_Save.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Save.TabIndex = 13
        Me.ButtonX_Save.Text = "Speichern"
        '
        'ButtonX_Cancel
        '
        Me.ButtonX_Cancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX_Cancel.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Cancel.Location = New System.Drawing.Point(532, 370)
        Me.ButtonX_Cancel.Name = "ButtonX_Cancel"
        Me.ButtonX_Cancel.Size = New System.Drawing.Size(120, 30)
        Me.ButtonX_Cancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Cancel.TabIndex = 14
        Me.ButtonX_Cancel.Text = "Abbrechen"
        '
        'Form_Partlist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonX_Cancel
        Me.ClientSize = New System.Drawing.Size(664, 412)
        Me.Controls.Add(Me.ButtonX_Cancel)
        Me.Controls.Add(Me.ButtonX_Save)
        Me.Controls.Add(Me.ButtonX_Remove)
        Me.Controls.Add(Me.ButtonX_Add)
        Me.Controls.Add(Me.CB_Zugang)
        Me.Controls.Add(Me.LabelX_Zugang)
        Me.Controls.Add(Me.CB_Abgang)
        Me.Controls.Add(Me.LabelX_Abgang)
        Me.Controls.Add(Me.TextBoxX_Menge)
        Me.Controls.Add(Me.LabelX_Menge)
        Me.Controls.Add(Me.TextBoxX_ArtNr)
        Me.Controls.Add(Me.LabelX_ArtNr)
        Me.Controls.Add(Me.DataGridViewX1)
        Me.Controls.Add(Me.LabelX_Datei)
        Me.Controls.Add(Me.LabelX_Artikel)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(680, 450)
        Me.Name = "Form_Partlist"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "t_PARTLIST_EINGABE"
        CType(Me.BindingSource_Partlist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingSource_Partlist As System.Windows.Forms.BindingSource
    Friend WithEvents LabelX_Artikel As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX_Datei As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Col_ArtNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_ArtText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_Menge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_Abgang As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col_Zugang As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelX_ArtNr As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_ArtNr As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX_Menge As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_Menge As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX_Abgang As DevComponents.DotNetBar.LabelX
    Friend WithEvents CB_Abgang As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX_Zugang As DevComponents.DotNetBar.LabelX
    Friend WithEvents CB_Zugang As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonX_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Remove As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Save As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Cancel As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
