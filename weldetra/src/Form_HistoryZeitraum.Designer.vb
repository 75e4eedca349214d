Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_HistoryZeitraum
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_HistoryZeitraum))
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Button_OKExit = New DevComponents.DotNetBar.ButtonX()
        Me.CheckBoxX5 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.DateTimeInput1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.CheckBoxX11 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX12 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX8 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX9 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX10 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX7 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX6 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX_Year = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel5.SuspendLayout()
        CType(Me.DateTimeInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupPanel5
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.Button_OKExit)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX5)
        Me.GroupPanel5.Controls.Add(Me.DateTimeInput1)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX11)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX12)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX8)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX9)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX10)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX7)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX6)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX4)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX3)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX2)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX1)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX_Year)
        Me.GroupPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel5.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(198, 275)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 0
        Me.GroupPanel5.Text = "t_Zeitraum"
        '
        'Button_OKExit
        '
        Me.Button_OKExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_OKExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button_OKExit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button_OKExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_OKExit.Image = CType(resources.GetObject("Button_OKExit.Image"), System.Drawing.Image)
        Me.Button_OKExit.Location = New System.Drawing.Point(0, 210)
        Me.Button_OKExit.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_OKExit.Name = "Button_OKExit"
        Me.Button_OKExit.Size = New System.Drawing.Size(192, 44)
        Me.Button_OKExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.Button_OKExit.TabIndex = 14
        Me.Button_OKExit.Text = "OK"
        '
        'CheckBoxX5
        '
        Me.CheckBoxX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX5.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX5.Location = New System.Drawing.Point(64, 71)
        Me.CheckBoxX5.Name = "CheckBoxX5"
        Me.CheckBoxX5.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX5.TabIndex = 5
        Me.CheckBoxX5.Text = "05"
        '
        'DateTimeInput1
        '
        Me.DateTimeInput1.AutoSelectDate = True
        '
        '
        '
        Me.DateTimeInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.DateTimeInput1.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInput1.ButtonDropDown.Visible = True
        Me.DateTimeInput1.IsPopupCalendarOpen = False
        Me.DateTimeInput1.Location = New System.Drawing.Point(4, 170)
        '
        '
        '
        Me.DateTimeInput1.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInput1.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.MonthCalendar.DisplayMonth = New Date(2015, 10, 1, 0, 0, 0, 0)
        Me.DateTimeInput1.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        '
        '
        '
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInput1.Name = "DateTimeInput1"
        Me.DateTimeInput1.Size = New System.Drawing.Size(141, 20)
        Me.DateTimeInput1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateTimeInput1.TabIndex = 13
        '
        'CheckBoxX11
        '
        Me.CheckBoxX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX11.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX11.Location = New System.Drawing.Point(64, 132)
        Me.CheckBoxX11.Name = "CheckBoxX11"
        Me.CheckBoxX11.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX11.TabIndex = 11
        Me.CheckBoxX11.Text = "11"
        '
        'CheckBoxX12
        '
        Me.CheckBoxX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX12.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX12.Location = New System.Drawing.Point(124, 132)
        Me.CheckBoxX12.Name = "CheckBoxX12"
        Me.CheckBoxX12.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX12.TabIndex = 12
        Me.CheckBoxX12.Text = "12"
        '
        'CheckBoxX8
        '
        Me.CheckBoxX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX8.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX8.Location = New System.Drawing.Point(64, 103)
        Me.CheckBoxX8.Name = "CheckBoxX8"
        Me.CheckBoxX8.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX8.TabIndex = 8
        Me.CheckBoxX8.Text = "08"
        '
        'CheckBoxX9
        '
        Me.CheckBoxX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX9.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX9.Location = New System.Drawing.Point(124, 103)
        Me.CheckBoxX9.Name = "CheckBoxX9"
        Me.CheckBoxX9.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX9.TabIndex = 9
        Me.CheckBoxX9.Text = "09"
        '
        'CheckBoxX10
        '
        Me.CheckBoxX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX10.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX10.Location = New System.Drawing.Point(4, 132)
        Me.CheckBoxX10.Name = "CheckBoxX10"
        Me.CheckBoxX10.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX10.TabIndex = 10
        Me.CheckBoxX10.Text = "10"
        '
        'CheckBoxX7
        '
        Me.CheckBoxX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX7.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX7.Location = New System.Drawing.Point(4, 103)
        Me.CheckBoxX7.Name = "CheckBoxX7"
        Me.CheckBoxX7.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX7.TabIndex = 7
        Me.CheckBoxX7.Text = "07"
        '
        'CheckBoxX6
        '
        Me.CheckBoxX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX6.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX6.Location = New System.Drawing.Point(124, 71)
        Me.CheckBoxX6.Name = "CheckBoxX6"
        Me.CheckBoxX6.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX6.TabIndex = 6
        Me.CheckBoxX6.Text = "06"
        '
        'CheckBoxX4
        '
        Me.CheckBoxX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX4.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX4.Location = New System.Drawing.Point(4, 71)
        Me.CheckBoxX4.Name = "CheckBoxX4"
        Me.CheckBoxX4.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX4.TabIndex = 4
        Me.CheckBoxX4.Text = "04"
        '
        'CheckBoxX3
        '
        Me.CheckBoxX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX3.Location = New System.Drawing.Point(124, 42)
        Me.CheckBoxX3.Name = "CheckBoxX3"
        Me.CheckBoxX3.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX3.TabIndex = 3
        Me.CheckBoxX3.Text = "03"
        '
        'CheckBoxX2
        '
        Me.CheckBoxX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX2.Location = New System.Drawing.Point(64, 42)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX2.TabIndex = 2
        Me.CheckBoxX2.Text = "02"
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX1.Location = New System.Drawing.Point(4, 42)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(54, 23)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 1
        Me.CheckBoxX1.Text = "01"
        '
        'CheckBoxX_Year
        '
        Me.CheckBoxX_Year.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_Year.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_Year.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX_Year.Location = New System.Drawing.Point(4, 4)
        Me.CheckBoxX_Year.Name = "CheckBoxX_Year"
        Me.CheckBoxX_Year.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX_Year.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_Year.TabIndex = 0
        Me.CheckBoxX_Year.Text = "t_AktJahr"
        '
        'Form_HistoryZeitraum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(231, 301)
        Me.Controls.Add(Me.GroupPanel5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_HistoryZeitraum"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupPanel5.ResumeLayout(False)
        CType(Me.DateTimeInput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CheckBoxX5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents DateTimeInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents CheckBoxX11 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX12 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX8 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX9 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX10 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX7 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX6 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX_Year As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Button_OKExit As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
