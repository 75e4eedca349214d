Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_SelectWg
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_SelectWg))
        Me.Button_OKExit = New DevComponents.DotNetBar.ButtonX
        Me.ListBoxAdv1 = New DevComponents.DotNetBar.ListBoxAdv
        Me.SuspendLayout()
        '
        'Button_OKExit
        '
        Me.Button_OKExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_OKExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button_OKExit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button_OKExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_OKExit.Image = CType(resources.GetObject("Button_OKExit.Image"), System.Drawing.Image)
        Me.Button_OKExit.Location = New System.Drawing.Point(0, 401)
        Me.Button_OKExit.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_OKExit.Name = "Button_OKExit"
        Me.Button_OKExit.Size = New System.Drawing.Size(301, 44)
        Me.Button_OKExit.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Button_OKExit.TabIndex = 5
        Me.Button_OKExit.Text = "OK"
        '
        'ListBoxAdv1
        '
        Me.ListBoxAdv1.AutoScroll = True
        '
        '
        '
        Me.ListBoxAdv1.BackgroundStyle.Class = "ListBoxAdv"
        Me.ListBoxAdv1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ListBoxAdv1.CheckStateMember = Nothing
        Me.ListBoxAdv1.ContainerControlProcessDialogKey = True
        Me.ListBoxAdv1.DragDropSupport = True
        Me.ListBoxAdv1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ListBoxAdv1.Location = New System.Drawing.Point(9, 12)
        Me.ListBoxAdv1.Name = "ListBoxAdv1"
        Me.ListBoxAdv1.SelectionMode = CType(2, DevComponents.DotNetBar.eSelectionMode)
        Me.ListBoxAdv1.Size = New System.Drawing.Size(280, 384)
        Me.ListBoxAdv1.TabIndex = 6
        Me.ListBoxAdv1.Text = "ListBoxAdv1"
        '
        'Form_SelectWg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(301, 445)
        Me.Controls.Add(Me.ListBoxAdv1)
        Me.Controls.Add(Me.Button_OKExit)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_SelectWg"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Form_SelectWg"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_OKExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ListBoxAdv1 As DevComponents.DotNetBar.ListBoxAdv
End Class
End Namespace
