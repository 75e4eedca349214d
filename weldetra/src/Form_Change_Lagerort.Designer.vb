Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Change_Lagerort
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
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.LabelItem_ArtNr = New DevComponents.DotNetBar.LabelItem()
        Me.LabelItem_ArtText = New DevComponents.DotNetBar.LabelItem()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX_Bestand = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_Bestand = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX_LagerortAlt = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_LagerortAlt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Panel_Neu = New System.Windows.Forms.Panel()
        Me.LabelX_LagerortNeu = New DevComponents.DotNetBar.LabelX()
        Me.TB_Lagerort1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Button_Cancel = New DevComponents.DotNetBar.ButtonX()
        Me.Button_OKExit = New DevComponents.DotNetBar.ButtonX()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        Me.Panel_Neu.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem_ArtNr, Me.LabelItem_ArtText})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(474, 25)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 0
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'LabelItem_ArtNr
        '
        Me.LabelItem_ArtNr.Name = "LabelItem_ArtNr"
        Me.LabelItem_ArtNr.Text = "ArtNr"
        '
        'LabelItem_ArtText
        '
        Me.LabelItem_ArtText.Name = "LabelItem_ArtText"
        Me.LabelItem_ArtText.Text = "ArtText"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.TextBoxX_LagerortAlt)
        Me.GroupPanel1.Controls.Add(Me.LabelX_LagerortAlt)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX_Bestand)
        Me.GroupPanel1.Controls.Add(Me.LabelX_Bestand)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupPanel1.Location = New System.Drawing.Point(0, 25)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(474, 84)
        '
        '
        '
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 1
        Me.GroupPanel1.Text = "Artikel / Article"
        '
        'LabelX_Bestand
        '
        Me.LabelX_Bestand.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_Bestand.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Bestand.Location = New System.Drawing.Point(10, 6)
        Me.LabelX_Bestand.Name = "LabelX_Bestand"
        Me.LabelX_Bestand.Size = New System.Drawing.Size(150, 23)
        Me.LabelX_Bestand.TabIndex = 0
        Me.LabelX_Bestand.Text = "StockQty"
        '
        'TextBoxX_Bestand
        '
        Me.TextBoxX_Bestand.Border.Class = "TextBoxBorder"
        Me.TextBoxX_Bestand.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_Bestand.Location = New System.Drawing.Point(166, 8)
        Me.TextBoxX_Bestand.Name = "TextBoxX_Bestand"
        Me.TextBoxX_Bestand.PreventEnterBeep = True
        Me.TextBoxX_Bestand.ReadOnly = True
        Me.TextBoxX_Bestand.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxX_Bestand.TabIndex = 1
        Me.TextBoxX_Bestand.TabStop = False
        Me.TextBoxX_Bestand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX_LagerortAlt
        '
        Me.LabelX_LagerortAlt.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_LagerortAlt.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_LagerortAlt.Location = New System.Drawing.Point(10, 34)
        Me.LabelX_LagerortAlt.Name = "LabelX_LagerortAlt"
        Me.LabelX_LagerortAlt.Size = New System.Drawing.Size(150, 23)
        Me.LabelX_LagerortAlt.TabIndex = 2
        Me.LabelX_LagerortAlt.Text = "StorageLocation"
        '
        'TextBoxX_LagerortAlt
        '
        Me.TextBoxX_LagerortAlt.Border.Class = "TextBoxBorder"
        Me.TextBoxX_LagerortAlt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_LagerortAlt.Location = New System.Drawing.Point(166, 36)
        Me.TextBoxX_LagerortAlt.Name = "TextBoxX_LagerortAlt"
        Me.TextBoxX_LagerortAlt.PreventEnterBeep = True
        Me.TextBoxX_LagerortAlt.ReadOnly = True
        Me.TextBoxX_LagerortAlt.Size = New System.Drawing.Size(290, 20)
        Me.TextBoxX_LagerortAlt.TabIndex = 3
        Me.TextBoxX_LagerortAlt.TabStop = False
        '
        'Panel_Neu
        '
        Me.Panel_Neu.Controls.Add(Me.Button_OKExit)
        Me.Panel_Neu.Controls.Add(Me.Button_Cancel)
        Me.Panel_Neu.Controls.Add(Me.TB_Lagerort1)
        Me.Panel_Neu.Controls.Add(Me.LabelX_LagerortNeu)
        Me.Panel_Neu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Neu.Location = New System.Drawing.Point(0, 109)
        Me.Panel_Neu.Name = "Panel_Neu"
        Me.Panel_Neu.Size = New System.Drawing.Size(474, 100)
        Me.Panel_Neu.TabIndex = 2
        '
        'LabelX_LagerortNeu
        '
        Me.LabelX_LagerortNeu.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_LagerortNeu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_LagerortNeu.Location = New System.Drawing.Point(12, 12)
        Me.LabelX_LagerortNeu.Name = "LabelX_LagerortNeu"
        Me.LabelX_LagerortNeu.Size = New System.Drawing.Size(150, 23)
        Me.LabelX_LagerortNeu.TabIndex = 2
        Me.LabelX_LagerortNeu.Text = "NEU / New:"
        '
        'TB_Lagerort1
        '
        Me.TB_Lagerort1.FormattingEnabled = True
        Me.TB_Lagerort1.Location = New System.Drawing.Point(168, 13)
        Me.TB_Lagerort1.Name = "TB_Lagerort1"
        Me.TB_Lagerort1.Size = New System.Drawing.Size(290, 21)
        Me.TB_Lagerort1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TB_Lagerort1.TabIndex = 0
        '
        'Button_Cancel
        '
        Me.Button_Cancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_Cancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Cancel.Location = New System.Drawing.Point(212, 52)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(120, 32)
        Me.Button_Cancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button_Cancel.TabIndex = 3
        Me.Button_Cancel.Text = "Abbrechen / Cancel"
        '
        'Button_OKExit
        '
        Me.Button_OKExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_OKExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button_OKExit.Location = New System.Drawing.Point(338, 52)
        Me.Button_OKExit.Name = "Button_OKExit"
        Me.Button_OKExit.Size = New System.Drawing.Size(120, 32)
        Me.Button_OKExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button_OKExit.TabIndex = 1
        Me.Button_OKExit.Text = "OK"
        '
        'Form_Change_Lagerort
        '
        Me.AcceptButton = Me.Button_OKExit
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.Button_Cancel
        Me.ClientSize = New System.Drawing.Size(474, 209)
        Me.Controls.Add(Me.Panel_Neu)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.Bar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Change_Lagerort"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Umlagerung"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.Panel_Neu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_ArtNr As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ArtText As DevComponents.DotNetBar.LabelItem
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX_Bestand As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_Bestand As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX_LagerortAlt As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_LagerortAlt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Panel_Neu As System.Windows.Forms.Panel
    Friend WithEvents LabelX_LagerortNeu As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Lagerort1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Button_Cancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button_OKExit As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
