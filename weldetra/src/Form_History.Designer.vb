Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_History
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BT_Zeitraum = New DevComponents.DotNetBar.ButtonX()
        Me.BT_FilterAnpassen = New DevComponents.DotNetBar.ButtonX()
        Me.BT_FilterAus = New DevComponents.DotNetBar.ButtonX()
        Me.BT_Statistik = New DevComponents.DotNetBar.ButtonX()
        Me.BT_Druckspalten = New DevComponents.DotNetBar.ButtonX()
        Me.BT_Drucken = New DevComponents.DotNetBar.ButtonX()
        Me.BT_Close = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX_Filter = New DevComponents.DotNetBar.LabelX()
        Me.DataGridViewLog = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Idx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.xArtikel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.xArtText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aktion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vorgang = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id_Kst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mrk2Int = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Print = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridViewLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Print, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BT_Zeitraum
        '
        Me.BT_Zeitraum.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Zeitraum.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Zeitraum.Location = New System.Drawing.Point(12, 8)
        Me.BT_Zeitraum.Name = "BT_Zeitraum"
        Me.BT_Zeitraum.Size = New System.Drawing.Size(120, 30)
        Me.BT_Zeitraum.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Zeitraum.TabIndex = 0
        Me.BT_Zeitraum.Text = "t_Zeitraum"
        '
        'BT_FilterAnpassen
        '
        Me.BT_FilterAnpassen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_FilterAnpassen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_FilterAnpassen.Location = New System.Drawing.Point(138, 8)
        Me.BT_FilterAnpassen.Name = "BT_FilterAnpassen"
        Me.BT_FilterAnpassen.Size = New System.Drawing.Size(120, 30)
        Me.BT_FilterAnpassen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_FilterAnpassen.TabIndex = 1
        Me.BT_FilterAnpassen.Text = "t_FilterAnpassen"
        '
        'BT_FilterAus
        '
        Me.BT_FilterAus.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_FilterAus.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.BT_FilterAus.Location = New System.Drawing.Point(264, 8)
        Me.BT_FilterAus.Name = "BT_FilterAus"
        Me.BT_FilterAus.Size = New System.Drawing.Size(130, 30)
        Me.BT_FilterAus.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_FilterAus.TabIndex = 2
        Me.BT_FilterAus.Text = "t_WeiterOhneFilter"
        '
        'BT_Statistik
        '
        Me.BT_Statistik.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Statistik.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_Statistik.Location = New System.Drawing.Point(412, 8)
        Me.BT_Statistik.Name = "BT_Statistik"
        Me.BT_Statistik.Size = New System.Drawing.Size(110, 30)
        Me.BT_Statistik.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Statistik.TabIndex = 3
        Me.BT_Statistik.Text = "t_Statistik"
        '
        'BT_Druckspalten
        '
        Me.BT_Druckspalten.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Druckspalten.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_Druckspalten.Location = New System.Drawing.Point(540, 8)
        Me.BT_Druckspalten.Name = "BT_Druckspalten"
        Me.BT_Druckspalten.Size = New System.Drawing.Size(110, 30)
        Me.BT_Druckspalten.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Druckspalten.TabIndex = 4
        Me.BT_Druckspalten.Text = "t_DruckspaltenDefinieren"
        '
        'BT_Drucken
        '
        Me.BT_Drucken.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Drucken.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_Drucken.Location = New System.Drawing.Point(656, 8)
        Me.BT_Drucken.Name = "BT_Drucken"
        Me.BT_Drucken.Size = New System.Drawing.Size(110, 30)
        Me.BT_Drucken.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Drucken.TabIndex = 5
        Me.BT_Drucken.Text = "Drucken"
        '
        'BT_Close
        '
        Me.BT_Close.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_Close.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.BT_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_Close.Location = New System.Drawing.Point(878, 8)
        Me.BT_Close.Name = "BT_Close"
        Me.BT_Close.Size = New System.Drawing.Size(110, 30)
        Me.BT_Close.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Close.TabIndex = 6
        Me.BT_Close.Text = "Schließen"
        '
        'LabelX_Filter
        '
        Me.LabelX_Filter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX_Filter.Location = New System.Drawing.Point(12, 44)
        Me.LabelX_Filter.Name = "LabelX_Filter"
        Me.LabelX_Filter.Size = New System.Drawing.Size(976, 20)
        Me.LabelX_Filter.TabIndex = 7
        Me.LabelX_Filter.Text = "Filter OFF"
        '
        'DataGridViewLog
        '
        Me.DataGridViewLog.AllowUserToAddRows = False
        Me.DataGridViewLog.AllowUserToDeleteRows = False
        Me.DataGridViewLog.AllowUserToOrderColumns = True
        Me.DataGridViewLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewLog.AutoGenerateColumns = False
        Me.DataGridViewLog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewLog.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Datum, Me.User, Me.Idx, Me.xArtikel, Me.xArtText, Me.Aktion, Me.Vorgang, Me.Id_Kst, Me.Mrk2Int})
        Me.DataGridViewLog.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.DataGridViewLog.Location = New System.Drawing.Point(12, 68)
        Me.DataGridViewLog.Name = "DataGridViewLog"
        Me.DataGridViewLog.ReadOnly = True
        Me.DataGridViewLog.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewLog.Size = New System.Drawing.Size(976, 570)
        Me.DataGridViewLog.TabIndex = 8
        '
        'Datum
        '
        Me.Datum.DataPropertyName = "Datum"
        DataGridViewCellStyle1.Format = "g"
        Me.Datum.DefaultCellStyle = DataGridViewCellStyle1
        Me.Datum.HeaderText = "Datum"
        Me.Datum.Name = "Datum"
        Me.Datum.ReadOnly = True
        Me.Datum.Width = 120
        '
        'User
        '
        Me.User.DataPropertyName = "AppUser"
        Me.User.HeaderText = "User"
        Me.User.Name = "User"
        Me.User.ReadOnly = True
        Me.User.Width = 90
        '
        'Idx
        '
        Me.Idx.DataPropertyName = "Idx"
        Me.Idx.HeaderText = "Idx"
        Me.Idx.Name = "Idx"
        Me.Idx.ReadOnly = True
        Me.Idx.Width = 50
        '
        'xArtikel
        '
        Me.xArtikel.DataPropertyName = "Artikel"
        Me.xArtikel.HeaderText = "Artikel"
        Me.xArtikel.Name = "xArtikel"
        Me.xArtikel.ReadOnly = True
        Me.xArtikel.Width = 120
        '
        'xArtText
        '
        Me.xArtText.DataPropertyName = "Hist_ArtText"
        Me.xArtText.HeaderText = "Artikeltext"
        Me.xArtText.Name = "xArtText"
        Me.xArtText.ReadOnly = True
        Me.xArtText.Width = 220
        '
        'Aktion
        '
        Me.Aktion.DataPropertyName = "Aktion"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Aktion.DefaultCellStyle = DataGridViewCellStyle2
        Me.Aktion.HeaderText = "Aktion"
        Me.Aktion.Name = "Aktion"
        Me.Aktion.ReadOnly = True
        Me.Aktion.Width = 110
        '
        'Vorgang
        '
        Me.Vorgang.DataPropertyName = "Vorgang"
        Me.Vorgang.HeaderText = "Vorgang"
        Me.Vorgang.Name = "Vorgang"
        Me.Vorgang.ReadOnly = True
        Me.Vorgang.Width = 130
        '
        'Id_Kst
        '
        Me.Id_Kst.DataPropertyName = "Id_Kst"
        Me.Id_Kst.HeaderText = "ID / Kst"
        Me.Id_Kst.Name = "Id_Kst"
        Me.Id_Kst.ReadOnly = True
        Me.Id_Kst.Width = 90
        '
        'Mrk2Int
        '
        Me.Mrk2Int.DataPropertyName = "Mrk2Int"
        Me.Mrk2Int.HeaderText = "Mrk2Int"
        Me.Mrk2Int.Name = "Mrk2Int"
        Me.Mrk2Int.ReadOnly = True
        Me.Mrk2Int.Visible = False
        '
        'DGV_Print
        '
        Me.DGV_Print.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Print.Location = New System.Drawing.Point(12, 68)
        Me.DGV_Print.Name = "DGV_Print"
        Me.DGV_Print.Size = New System.Drawing.Size(300, 150)
        Me.DGV_Print.TabIndex = 9
        Me.DGV_Print.TabStop = False
        Me.DGV_Print.Visible = False
        '
        'Form_History
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BT_Close
        Me.ClientSize = New System.Drawing.Size(1000, 650)
        Me.Controls.Add(Me.DGV_Print)
        Me.Controls.Add(Me.DataGridViewLog)
        Me.Controls.Add(Me.LabelX_Filter)
        Me.Controls.Add(Me.BT_Close)
        Me.Controls.Add(Me.BT_Drucken)
        Me.Controls.Add(Me.BT_Druckspalten)
        Me.Controls.Add(Me.BT_Statistik)
        Me.Controls.Add(Me.BT_FilterAus)
        Me.Controls.Add(Me.BT_FilterAnpassen)
        Me.Controls.Add(Me.BT_Zeitraum)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "Form_History"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "t_History_Details"
        CType(Me.DataGridViewLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Print, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BT_Zeitraum As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_FilterAnpassen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_FilterAus As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_Statistik As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_Druckspalten As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_Drucken As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_Close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX_Filter As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewLog As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents User As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Idx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xArtikel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xArtText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aktion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vorgang As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id_Kst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mrk2Int As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Print As System.Windows.Forms.DataGridView
End Class
End Namespace
