Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_About))
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.TBS4 = New System.Windows.Forms.TextBox
        Me.TBS3 = New System.Windows.Forms.TextBox
        Me.TBS2 = New System.Windows.Forms.TextBox
        Me.TBS1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TBVersion = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 188)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Version:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(15, 76)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(422, 91)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "xxx"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 279)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Produkt im Web:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(118, 276)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(255, 16)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.vendor.example/pellerix-lite-win.htm"
        '
        'TBS4
        '
        Me.TBS4.Cursor = System.Windows.Forms.Cursors.No
        Me.TBS4.Enabled = False
        Me.TBS4.Location = New System.Drawing.Point(360, 231)
        Me.TBS4.Name = "TBS4"
        Me.TBS4.Size = New System.Drawing.Size(77, 20)
        Me.TBS4.TabIndex = 12
        '
        'TBS3
        '
        Me.TBS3.Cursor = System.Windows.Forms.Cursors.No
        Me.TBS3.Enabled = False
        Me.TBS3.Location = New System.Drawing.Point(277, 231)
        Me.TBS3.Name = "TBS3"
        Me.TBS3.Size = New System.Drawing.Size(77, 20)
        Me.TBS3.TabIndex = 11
        Me.TBS3.UseSystemPasswordChar = True
        '
        'TBS2
        '
        Me.TBS2.Cursor = System.Windows.Forms.Cursors.No
        Me.TBS2.Enabled = False
        Me.TBS2.Location = New System.Drawing.Point(194, 231)
        Me.TBS2.Name = "TBS2"
        Me.TBS2.Size = New System.Drawing.Size(77, 20)
        Me.TBS2.TabIndex = 10
        Me.TBS2.UseSystemPasswordChar = True
        '
        'TBS1
        '
        Me.TBS1.Cursor = System.Windows.Forms.Cursors.No
        Me.TBS1.Enabled = False
        Me.TBS1.Location = New System.Drawing.Point(121, 231)
        Me.TBS1.Name = "TBS1"
        Me.TBS1.Size = New System.Drawing.Size(67, 20)
        Me.TBS1.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 233)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Produkt ID:"
        '
        'TBVersion
        '
        Me.TBVersion.Cursor = System.Windows.Forms.Cursors.No
        Me.TBVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBVersion.Location = New System.Drawing.Point(121, 184)
        Me.TBVersion.Name = "TBVersion"
        Me.TBVersion.ReadOnly = True
        Me.TBVersion.Size = New System.Drawing.Size(124, 22)
        Me.TBVersion.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 314)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(308, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "(c) XY Beispiel www.vendor.example, DE-00000 Musterstadt"
        '
        'ButtonX_Exit
        '
        Me.ButtonX_Exit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Exit.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Exit.Image = CType(resources.GetObject("ButtonX_Exit.Image"), System.Drawing.Image)
        Me.ButtonX_Exit.Location = New System.Drawing.Point(0, 353)
        Me.ButtonX_Exit.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(448, 50)
        Me.ButtonX_Exit.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX_Exit.TabIndex = 0
        Me.ButtonX_Exit.Text = "Exit"
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.Location = New System.Drawing.Point(121, 10)
        Me.ReflectionLabel1.Margin = New System.Windows.Forms.Padding(2)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(166, 61)
        Me.ReflectionLabel1.TabIndex = 16
        Me.ReflectionLabel1.Text = "<b><font size=""+6""><i>XY</i><font color=""#B02B2C"">PELLERIX-Lite2-WIN</font></font></b"& _
            ">"
        '
        'FormAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.ButtonX_Exit
        Me.ClientSize = New System.Drawing.Size(448, 403)
        Me.Controls.Add(Me.ReflectionLabel1)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TBVersion)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TBS4)
        Me.Controls.Add(Me.TBS3)
        Me.Controls.Add(Me.TBS2)
        Me.Controls.Add(Me.TBS1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PELLERIX-Lite2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TBS4 As System.Windows.Forms.TextBox
    Friend WithEvents TBS3 As System.Windows.Forms.TextBox
    Friend WithEvents TBS2 As System.Windows.Forms.TextBox
    Friend WithEvents TBS1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TBVersion As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
End Class
End Namespace
