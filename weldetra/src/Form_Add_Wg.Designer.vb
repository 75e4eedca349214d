Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Add_Wg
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
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_Add = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Delete = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Close = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 9)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(400, 44)
        Me.LabelX1.TabIndex = 5
        Me.LabelX1.Text = "LabelX1"
        Me.LabelX1.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX1.WordWrap = True
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.Location = New System.Drawing.Point(12, 59)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox1.Size = New System.Drawing.Size(280, 300)
        Me.ListBox1.Sorted = False
        Me.ListBox1.TabIndex = 3
        '
        'TextBoxX1
        '
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Location = New System.Drawing.Point(12, 368)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(280, 20)
        Me.TextBoxX1.TabIndex = 0
        Me.TextBoxX1.WatermarkText = "Neuer Eintrag..."
        '
        'ButtonX_Add
        '
        Me.ButtonX_Add.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Add.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_Add.Location = New System.Drawing.Point(302, 366)
        Me.ButtonX_Add.Name = "ButtonX_Add"
        Me.ButtonX_Add.Size = New System.Drawing.Size(110, 23)
        Me.ButtonX_Add.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Add.TabIndex = 1
        Me.ButtonX_Add.Text = "Hinzufügen"
        '
        'ButtonX_Delete
        '
        Me.ButtonX_Delete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Delete.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Delete.Location = New System.Drawing.Point(302, 59)
        Me.ButtonX_Delete.Name = "ButtonX_Delete"
        Me.ButtonX_Delete.Size = New System.Drawing.Size(110, 23)
        Me.ButtonX_Delete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Delete.TabIndex = 4
        Me.ButtonX_Delete.Text = "Markierte löschen"
        '
        'ButtonX_Close
        '
        Me.ButtonX_Close.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Close.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX_Close.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonX_Close.Location = New System.Drawing.Point(302, 400)
        Me.ButtonX_Close.Name = "ButtonX_Close"
        Me.ButtonX_Close.Size = New System.Drawing.Size(110, 26)
        Me.ButtonX_Close.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Close.TabIndex = 2
        Me.ButtonX_Close.Text = "Schließen"
        '
        'Form_Add_Wg
        '
        Me.AcceptButton = Me.ButtonX_Add
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonX_Close
        Me.ClientSize = New System.Drawing.Size(424, 438)
        Me.Controls.Add(Me.ButtonX_Close)
        Me.Controls.Add(Me.ButtonX_Delete)
        Me.Controls.Add(Me.ButtonX_Add)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.LabelX1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Add_Wg"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_Add_Wg"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Delete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Close As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
