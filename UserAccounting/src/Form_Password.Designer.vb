<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Password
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Password))
        Me.TextBoxPw1 = New System.Windows.Forms.TextBox
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.ButtonEsc = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelRole = New System.Windows.Forms.Label
        Me.ComboBoxRole = New System.Windows.Forms.ComboBox
        Me.LabelPassword = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxUser = New System.Windows.Forms.TextBox
        Me.TextBoxPwAlt = New System.Windows.Forms.TextBox
        Me.LabelPwAlt = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxPw1
        '
        Me.TextBoxPw1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPw1.Location = New System.Drawing.Point(105, 90)
        Me.TextBoxPw1.Name = "TextBoxPw1"
        Me.TextBoxPw1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPw1.Size = New System.Drawing.Size(204, 26)
        Me.TextBoxPw1.TabIndex = 1
        '
        'ButtonOk
        '
        Me.ButtonOk.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOk.Image = CType(resources.GetObject("ButtonOk.Image"), System.Drawing.Image)
        Me.ButtonOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOk.Location = New System.Drawing.Point(209, 237)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(113, 32)
        Me.ButtonOk.TabIndex = 1
        Me.ButtonOk.Text = "OK"
        Me.ButtonOk.UseVisualStyleBackColor = False
        '
        'ButtonEsc
        '
        Me.ButtonEsc.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonEsc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEsc.Image = CType(resources.GetObject("ButtonEsc.Image"), System.Drawing.Image)
        Me.ButtonEsc.Location = New System.Drawing.Point(169, 237)
        Me.ButtonEsc.Name = "ButtonEsc"
        Me.ButtonEsc.Size = New System.Drawing.Size(34, 32)
        Me.ButtonEsc.TabIndex = 2
        Me.ButtonEsc.TabStop = False
        Me.ButtonEsc.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(207, 122)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "Show Password"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelPwAlt)
        Me.GroupBox1.Controls.Add(Me.TextBoxPwAlt)
        Me.GroupBox1.Controls.Add(Me.LabelRole)
        Me.GroupBox1.Controls.Add(Me.ComboBoxRole)
        Me.GroupBox1.Controls.Add(Me.LabelPassword)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBoxUser)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.TextBoxPw1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(334, 218)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'LabelRole
        '
        Me.LabelRole.AutoSize = True
        Me.LabelRole.Location = New System.Drawing.Point(6, 153)
        Me.LabelRole.Name = "LabelRole"
        Me.LabelRole.Size = New System.Drawing.Size(42, 13)
        Me.LabelRole.TabIndex = 15
        Me.LabelRole.Text = "Rechte"
        '
        'ComboBoxRole
        '
        Me.ComboBoxRole.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRole.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRole.FormattingEnabled = True
        Me.ComboBoxRole.Items.AddRange(New Object() {"Read Write", "Read Only"})
        Me.ComboBoxRole.Location = New System.Drawing.Point(105, 145)
        Me.ComboBoxRole.Name = "ComboBoxRole"
        Me.ComboBoxRole.Size = New System.Drawing.Size(204, 28)
        Me.ComboBoxRole.TabIndex = 2
        '
        'LabelPassword
        '
        Me.LabelPassword.AutoSize = True
        Me.LabelPassword.Location = New System.Drawing.Point(6, 98)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(78, 13)
        Me.LabelPassword.TabIndex = 13
        Me.LabelPassword.Text = "New Password"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "User"
        '
        'TextBoxUser
        '
        Me.TextBoxUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUser.Location = New System.Drawing.Point(105, 26)
        Me.TextBoxUser.Name = "TextBoxUser"
        Me.TextBoxUser.Size = New System.Drawing.Size(204, 26)
        Me.TextBoxUser.TabIndex = 0
        '
        'TextBoxPwAlt
        '
        Me.TextBoxPwAlt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPwAlt.Location = New System.Drawing.Point(105, 58)
        Me.TextBoxPwAlt.Name = "TextBoxPwAlt"
        Me.TextBoxPwAlt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPwAlt.ReadOnly = True
        Me.TextBoxPwAlt.Size = New System.Drawing.Size(204, 26)
        Me.TextBoxPwAlt.TabIndex = 16
        Me.TextBoxPwAlt.TabStop = False
        '
        'LabelPwAlt
        '
        Me.LabelPwAlt.AutoSize = True
        Me.LabelPwAlt.Location = New System.Drawing.Point(6, 66)
        Me.LabelPwAlt.Name = "LabelPwAlt"
        Me.LabelPwAlt.Size = New System.Drawing.Size(53, 13)
        Me.LabelPwAlt.TabIndex = 17
        Me.LabelPwAlt.Text = "Password"
        '
        'Form_Password
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonEsc
        Me.ClientSize = New System.Drawing.Size(370, 288)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonEsc)
        Me.Controls.Add(Me.ButtonOk)
        Me.Name = "Form_Password"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_Password"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBoxPw1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonEsc As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxUser As System.Windows.Forms.TextBox
    Friend WithEvents LabelRole As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRole As System.Windows.Forms.ComboBox
    Friend WithEvents LabelPassword As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelPwAlt As System.Windows.Forms.Label
    Friend WithEvents TextBoxPwAlt As System.Windows.Forms.TextBox
End Class
