Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Open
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
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX_OpenXML = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_SQL = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Cancel = New DevComponents.DotNetBar.ButtonX()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(360, 40)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Bitte öffnen Sie eine XML Lagerdatei oder starten Sie mit SQL Anmeldung."
        Me.LabelX1.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX1.WordWrap = True
        '
        'ButtonX_OpenXML
        '
        Me.ButtonX_OpenXML.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_OpenXML.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_OpenXML.Location = New System.Drawing.Point(12, 62)
        Me.ButtonX_OpenXML.Name = "ButtonX_OpenXML"
        Me.ButtonX_OpenXML.Size = New System.Drawing.Size(360, 32)
        Me.ButtonX_OpenXML.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_OpenXML.TabIndex = 1
        Me.ButtonX_OpenXML.Text = "Öffnen..."
        '
        'ButtonX_SQL
        '
        Me.ButtonX_SQL.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_SQL.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_SQL.Location = New System.Drawing.Point(12, 100)
        Me.ButtonX_SQL.Name = "ButtonX_SQL"
        Me.ButtonX_SQL.Size = New System.Drawing.Size(360, 32)
        Me.ButtonX_SQL.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_SQL.TabIndex = 2
        Me.ButtonX_SQL.Text = "SQL Anmeldung"
        '
        'ButtonX_Cancel
        '
        Me.ButtonX_Cancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Cancel.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Cancel.Location = New System.Drawing.Point(272, 148)
        Me.ButtonX_Cancel.Name = "ButtonX_Cancel"
        Me.ButtonX_Cancel.Size = New System.Drawing.Size(100, 26)
        Me.ButtonX_Cancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Cancel.TabIndex = 3
        Me.ButtonX_Cancel.Text = "Abbrechen"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "XML Lagerdatei (*.xml)|*.xml|Alle Dateien (*.*)|*.*"
        Me.OpenFileDialog1.Title = "PELLERIX Lite Lagerdatei auswählen"
        '
        'Form_Open
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonX_Cancel
        Me.ClientSize = New System.Drawing.Size(384, 186)
        Me.Controls.Add(Me.ButtonX_Cancel)
        Me.Controls.Add(Me.ButtonX_SQL)
        Me.Controls.Add(Me.ButtonX_OpenXML)
        Me.Controls.Add(Me.LabelX1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Open"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELLERIX Lite Lagerdatei auswählen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX_OpenXML As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_SQL As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Cancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
End Namespace
