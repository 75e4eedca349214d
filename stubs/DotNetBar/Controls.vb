' A small working stand-in for the DevComponents DotNetBar controls, written from the program's
' uses (weldetra/src). Controls: each derives from the nearest Windows Forms control; the
' styling properties are kept and otherwise ignored. All accept Color.Transparent as BackColor.

Namespace DevComponents.DotNetBar

    Public Class ButtonX
        Inherits Button

        Private _checked As Boolean
        Private _enabled As Boolean = True

        ''' <summary>The button's own flag, as for BaseItem: a control reports False while its form is
        ''' disabled, as Mono's main window is while a dialog is open.</summary>
        Public Shadows Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                MyBase.Enabled = value
            End Set
        End Property

        ''' <summary>Clicks an enabled, visible button, also while a dialog is open over its form.</summary>
        Public Shadows Sub PerformClick()
            If _enabled AndAlso Visible Then OnClick(EventArgs.Empty)
        End Sub

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Shape As ShapeDescriptor
        ''' <summary>A glyph of an icon font in the original; kept, not drawn.</summary>
        Public Property Symbol As String = ""

        ''' <summary>A checked button is drawn with a frame.</summary>
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _checked Then
                Using pen As New Pen(SystemColors.Highlight, 2)
                    e.Graphics.DrawRectangle(pen, 1, 1, Width - 3, Height - 3)
                End Using
            End If
        End Sub
    End Class

    Public Class LabelX
        Inherits Label

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            TextAlign = ContentAlignment.MiddleLeft
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' Stored only, unlike DotNetBar's LabelX, where this property sets the vertical placement
        ''' of the text; here the text is placed by TextAlign, which the constructor sets to
        ''' MiddleLeft.
        ''' </summary>
        Public Property TextLineAlignment As StringAlignment
        Public Property ImageTextSpacing As Integer
        ''' <summary>
        ''' Stored only. With AutoSize off, the base Label wraps long text whatever this is set to,
        ''' while DotNetBar's LabelX wraps only when WordWrap is True.
        ''' </summary>
        Public Property WordWrap As Boolean
    End Class

    ''' <summary>A panel that shows its Text inside, aligned by Style.Alignment, with a line border
    ''' when Style.Border is SingleLine.</summary>
    Public Class PanelEx
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property ShowFocusRectangle As Boolean
        Public ReadOnly Property Style As New ItemStyle

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not String.IsNullOrEmpty(Text) Then
                Using format As New StringFormat With {.Alignment = Style.Alignment, .LineAlignment = StringAlignment.Center}
                    Using brush As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                        e.Graphics.DrawString(Text, Font, brush, ClientRectangle, format)
                    End Using
                End Using
            End If
            If Style.Border = eBorderType.SingleLine Then
                e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            End If
        End Sub
    End Class

    ''' <summary>A list box that raises ItemClick when an entry is clicked.</summary>
    Public Class ListBoxAdv
        Inherits ListBox

        Public Event ItemClick As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property AutoScroll As Boolean
        Public Property CheckStateMember As String
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If IndexFromPoint(e.Location) >= 0 Then RaiseEvent ItemClick(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A panel with a caption bar showing its Text. As in the original the caption lies
    ''' outside the area the child controls are placed in: when the panel is created its children
    ''' are moved down below the caption, and docked children fill the area under it.</summary>
    Public Class GroupPanel
        Inherits Panel

        Private _captionOffset As Integer = -1

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle

        Private ReadOnly Property CaptionHeight As Integer
            Get
                If String.IsNullOrEmpty(Text) Then Return 0
                Return Font.Height + 4
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim area As Rectangle = MyBase.DisplayRectangle
                Dim top As Integer = CaptionHeight
                Return New Rectangle(area.X + 1, area.Y + top, Math.Max(area.Width - 2, 0), Math.Max(area.Height - top - 1, 0))
            End Get
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If _captionOffset < 0 Then
                _captionOffset = CaptionHeight
                For Each child As Control In Controls
                    MoveBelowCaption(child)
                Next
            End If
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If _captionOffset >= 0 Then MoveBelowCaption(e.Control)
        End Sub

        Private Sub MoveBelowCaption(child As Control)
            If child.Dock = DockStyle.None AndAlso _captionOffset > 0 Then child.Top += _captionOffset
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim caption As Integer = CaptionHeight
            If caption > 0 Then
                Dim band As New Rectangle(0, 0, Width, caption)
                Using brush As New SolidBrush(SystemColors.ControlLight)
                    e.Graphics.FillRectangle(brush, band)
                End Using
                Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
                If Style.TextAlignment = eStyleTextAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
                band.Inflate(-4, 0)
                TextRenderer.DrawText(e.Graphics, Text, Font, band, If(Enabled, SystemColors.ControlText, SystemColors.GrayText), flags)
                e.Graphics.DrawLine(SystemPens.ControlDark, 0, caption, Width, caption)
            End If
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
        End Sub
    End Class

    ''' <summary>A check box; with CheckBoxStyle RadioButton checking it unchecks the other radio-style
    ''' CheckBoxX beside it, and clicking a checked one leaves it checked.</summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CheckBoxImageChecked As Image
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each other As Control In Parent.Controls
                    Dim box As CheckBoxX = TryCast(other, CheckBoxX)
                    If box IsNot Nothing AndAlso box IsNot Me AndAlso box.CheckBoxStyle = eCheckBoxStyle.RadioButton Then box.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Checked AndAlso AutoCheck Then
                AutoCheck = False
                MyBase.OnClick(e)
                AutoCheck = True
            Else
                MyBase.OnClick(e)
            End If
        End Sub
    End Class

    ''' <summary>A text box with a grey watermark text while it is empty and unfocused, and an
    ''' optional small button at its right end (ButtonCustom) that raises ButtonCustomClick.</summary>
    Public Class TextBoxX
        Inherits TextBox

        Private ReadOnly _customButton As New Label
        Private ReadOnly _watermark As New Label
        Private _watermarkText As String = ""

        Public Event ButtonCustomClick As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            _customButton.Visible = False
            _customButton.Cursor = Cursors.Default
            _customButton.AutoSize = False
            _customButton.BorderStyle = BorderStyle.FixedSingle
            _customButton.TextAlign = ContentAlignment.MiddleCenter
            _customButton.BackColor = SystemColors.Control
            AddHandler _customButton.Click, Sub(sender, e) RaiseEvent ButtonCustomClick(Me, EventArgs.Empty)
            _watermark.Visible = False
            _watermark.AutoSize = False
            _watermark.ForeColor = SystemColors.GrayText
            _watermark.Cursor = Cursors.IBeam
            AddHandler _watermark.Click, Sub(sender, e) Focus()
            Controls.Add(_customButton)
            Controls.Add(_watermark)
            AddHandler ButtonCustom.Changed, Sub(sender, e) ArrangeParts()
        End Sub

        Public ReadOnly Property ButtonCustom As New DevComponents.Editors.InputButtonSettings
        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        Public Property FocusHighlightEnabled As Boolean
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkImageAlignment As ContentAlignment

        Public Property WatermarkText As String
            Get
                Return _watermarkText
            End Get
            Set(value As String)
                _watermarkText = If(value, "")
                ArrangeParts()
            End Set
        End Property

        Private Sub ArrangeParts()
            ' The base constructor already raises some of the events below.
            If _customButton Is Nothing OrElse ButtonCustom Is Nothing Then Return
            Dim settings As DevComponents.Editors.InputButtonSettings = ButtonCustom
            Dim size As Size = ClientSize
            Dim buttonWidth As Integer = 0
            _customButton.Visible = settings.Visible
            If settings.Visible Then
                buttonWidth = Math.Max(Math.Min(size.Height + 4, 26), 20)
                _customButton.Image = settings.Image
                _customButton.Text = If(settings.Image IsNot Nothing, "", If(String.IsNullOrEmpty(settings.Text), "…", settings.Text))
                _customButton.SetBounds(size.Width - buttonWidth, 0, buttonWidth, size.Height)
            End If
            _watermark.Text = _watermarkText
            _watermark.Font = Font
            _watermark.BackColor = BackColor
            _watermark.SetBounds(1, 1, Math.Max(size.Width - buttonWidth - 2, 0), Math.Min(Font.Height + 2, Math.Max(size.Height - 2, 0)))
            _watermark.Visible = _watermarkText.Length > 0 AndAlso TextLength = 0 AndAlso Not Focused
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            ArrangeParts()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            ArrangeParts()
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            ArrangeParts()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            ArrangeParts()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            ArrangeParts()
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            ArrangeParts()
        End Sub
    End Class

    ''' <summary>A label whose Text may hold the original's small HTML-like markup (&lt;b&gt;,
    ''' &lt;font&gt;, ...); it shows the text without the tags, in bold.</summary>
    Public Class ReflectionLabel
        Inherits Label

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ' Unlike DotNetBar's ReflectionLabel, this stub draws no mirrored reflection of the
            ' text below it.
            Dim plain As String = System.Text.RegularExpressions.Regex.Replace(Text, "<[^>]*>", "")
            Using bold As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, plain, bold, ClientRectangle, ForeColor, TextFormatFlags.WordBreak Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
            End Using
        End Sub
    End Class

    Public Class ListViewEx
        Inherits ListView

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
    End Class

    ''' <summary>A horizontal line across the middle of the control, in its ForeColor.</summary>
    Public Class Line
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using pen As New Pen(ForeColor)
                e.Graphics.DrawLine(pen, 0, Height \ 2, Width, Height \ 2)
            End Using
        End Sub
    End Class

    ''' <summary>An on/off switch: a toggle button showing OnText or OffText; Value is its state and
    ''' ValueChanged is raised when it changes.</summary>
    Public Class SwitchButton
        Inherits CheckBox

        Private _onText As String = "ON"
        Private _offText As String = "OFF"

        Public Event ValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Appearance = Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
            Text = _offText
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Property Value As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Public Property OnText As String
            Get
                Return _onText
            End Get
            Set(value As String)
                _onText = value
                ShowState()
            End Set
        End Property

        Public Property OffText As String
            Get
                Return _offText
            End Get
            Set(value As String)
                _offText = value
                ShowState()
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            ShowState()
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub ShowState()
            Text = If(Checked, _onText, _offText)
        End Sub
    End Class

    ''' <summary>A combo box; when owner-drawn it draws its entries' display texts itself.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            MyBase.OnDrawItem(e)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
            e.DrawFocusRectangle()
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Keyboard

    ''' <summary>An on-screen keyboard in the original. This stand-in shows none: ShowKeyboard does
    ''' nothing and the physical keyboard is used.</summary>
    Public Class TouchKeyboard
        Inherits Component

        Public Sub ShowKeyboard(control As Control, style As TouchKeyboardStyle)
        End Sub
    End Class

End Namespace
