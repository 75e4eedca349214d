Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_PELLERIXBatch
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
        Me.TB_Art = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TB_Buchungsdaten = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.BT_Start = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.SuspendLayout()
        '
        'TB_Art
        '
        Me.TB_Art.Border.Class = "TextBoxBorder"
        Me.TB_Art.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Art.Location = New System.Drawing.Point(102, 41)
        Me.TB_Art.Name = "TB_Art"
        Me.TB_Art.PreventEnterBeep = True
        Me.TB_Art.Size = New System.Drawing.Size(286, 20)
        Me.TB_Art.TabIndex = 0
        Me.TB_Art.TabStop = False
        '
        'TB_Buchungsdaten
        '
        Me.TB_Buchungsdaten.Border.Class = "TextBoxBorder"
        Me.TB_Buchungsdaten.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Buchungsdaten.Location = New System.Drawing.Point(102, 106)
        Me.TB_Buchungsdaten.Name = "TB_Buchungsdaten"
        Me.TB_Buchungsdaten.PreventEnterBeep = True
        Me.TB_Buchungsdaten.Size = New System.Drawing.Size(286, 20)
        Me.TB_Buchungsdaten.TabIndex = 1
        Me.TB_Buchungsdaten.TabStop = False
        '
        'BT_Start
        '
        Me.BT_Start.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Start.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_Start.Location = New System.Drawing.Point(103, 158)
        Me.BT_Start.Name = "BT_Start"
        Me.BT_Start.Size = New System.Drawing.Size(285, 31)
        Me.BT_Start.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Start.TabIndex = 2
        Me.BT_Start.Text = "t_StartErfassungsvorgang"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(103, 205)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(285, 31)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 3
        Me.ButtonX1.Text = "t_StartExternDaten"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(103, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(178, 23)
        Me.LabelX1.TabIndex = 7
        Me.LabelX1.Text = "t_SpeicherortArtikeldatei"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(103, 77)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(178, 23)
        Me.LabelX2.TabIndex = 8
        Me.LabelX2.Text = "t_SpeicherortBuchungsdaten"
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(102, 243)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(286, 50)
        Me.LabelX3.TabIndex = 9
        Me.LabelX3.Text = "t_PELLERIXInfotext"
        Me.LabelX3.WordWrap = True
        '
        'Form_PELLERIXBatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(472, 305)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.BT_Start)
        Me.Controls.Add(Me.TB_Buchungsdaten)
        Me.Controls.Add(Me.TB_Art)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_PELLERIXBatch"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PELLERIX_Batch"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TB_Art As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Buchungsdaten As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BT_Start As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
End Class
End Namespace
