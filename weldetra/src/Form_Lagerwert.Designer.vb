Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Lagerwert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Lagerwert))
        Me.TextBoxSumme = New System.Windows.Forms.TextBox()
        Me.LabelDateTime = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxBestand = New System.Windows.Forms.TextBox()
        Me.TextBoxPos = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX()
        Me.TB_Summe2 = New System.Windows.Forms.TextBox()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.SuspendLayout()
        '
        'TextBoxSumme
        '
        Me.TextBoxSumme.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSumme.Location = New System.Drawing.Point(224, 36)
        Me.TextBoxSumme.Name = "TextBoxSumme"
        Me.TextBoxSumme.ReadOnly = True
        Me.TextBoxSumme.Size = New System.Drawing.Size(229, 26)
        Me.TextBoxSumme.TabIndex = 0
        Me.TextBoxSumme.TabStop = False
        Me.TextBoxSumme.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelDateTime
        '
        Me.LabelDateTime.AutoSize = True
        Me.LabelDateTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDateTime.Location = New System.Drawing.Point(459, 109)
        Me.LabelDateTime.Name = "LabelDateTime"
        Me.LabelDateTime.Size = New System.Drawing.Size(91, 13)
        Me.LabelDateTime.TabIndex = 1
        Me.LabelDateTime.Text = "31.12.2008 12:45"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(189, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "t_AKTUELLER_LAGERWERT"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "t_BESTAENDE"
        '
        'TextBoxBestand
        '
        Me.TextBoxBestand.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBestand.Location = New System.Drawing.Point(224, 68)
        Me.TextBoxBestand.Name = "TextBoxBestand"
        Me.TextBoxBestand.ReadOnly = True
        Me.TextBoxBestand.Size = New System.Drawing.Size(229, 26)
        Me.TextBoxBestand.TabIndex = 11
        Me.TextBoxBestand.TabStop = False
        Me.TextBoxBestand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPos
        '
        Me.TextBoxPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPos.Location = New System.Drawing.Point(224, 100)
        Me.TextBoxPos.Name = "TextBoxPos"
        Me.TextBoxPos.ReadOnly = True
        Me.TextBoxPos.Size = New System.Drawing.Size(229, 26)
        Me.TextBoxPos.TabIndex = 12
        Me.TextBoxPos.TabStop = False
        Me.TextBoxPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "t_ANZAHL_POSITIONEN"
        '
        'ButtonX_Exit
        '
        Me.ButtonX_Exit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Exit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Exit.Image = CType(resources.GetObject("ButtonX_Exit.Image"), System.Drawing.Image)
        Me.ButtonX_Exit.Location = New System.Drawing.Point(0, 149)
        Me.ButtonX_Exit.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(704, 48)
        Me.ButtonX_Exit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Exit.TabIndex = 8
        Me.ButtonX_Exit.Text = "Exit"
        '
        'TB_Summe2
        '
        Me.TB_Summe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Summe2.Location = New System.Drawing.Point(459, 36)
        Me.TB_Summe2.Name = "TB_Summe2"
        Me.TB_Summe2.ReadOnly = True
        Me.TB_Summe2.Size = New System.Drawing.Size(229, 26)
        Me.TB_Summe2.TabIndex = 14
        Me.TB_Summe2.TabStop = False
        Me.TB_Summe2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(224, 7)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(116, 23)
        Me.LabelX1.TabIndex = 15
        Me.LabelX1.Text = "LabelX1"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(459, 7)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(116, 23)
        Me.LabelX2.TabIndex = 16
        Me.LabelX2.Text = "LabelX2"
        '
        'Form_Lagerwert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CancelButton = Me.ButtonX_Exit
        Me.ClientSize = New System.Drawing.Size(704, 197)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.TB_Summe2)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxPos)
        Me.Controls.Add(Me.TextBoxBestand)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelDateTime)
        Me.Controls.Add(Me.TextBoxSumme)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Lagerwert"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "t_LagerwertToolStripMenuItem"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxSumme As System.Windows.Forms.TextBox
    Friend WithEvents LabelDateTime As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBestand As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPos As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TB_Summe2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
End Class
End Namespace
