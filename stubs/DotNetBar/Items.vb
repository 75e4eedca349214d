' A small working stand-in for the DevComponents DotNetBar controls, written from the program's
' uses (weldetra/src). Items: the entries of bars, menus and tab strips. Each is a Windows Forms
' ToolStripMenuItem, so it clicks, checks and opens its SubItems as a drop-down like any menu item.

Namespace DevComponents.DotNetBar

    Public Class PopupOpenEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub PopupOpenEventHandler(sender As Object, e As PopupOpenEventArgs)

    ''' <summary>Base of all items: a menu item whose SubItems are its drop-down items.</summary>
    Public Class BaseItem
        Inherits ToolStripMenuItem

        Private _beginGroup As Boolean
        Private _enabled As Boolean = True

        ''' <summary>The item's own flag, as a DotNetBar item keeps it: a ToolStripItem reports False
        ''' while its owner is disabled, as Mono's main window is while a dialog is open.</summary>
        Public Overrides Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                MyBase.Enabled = value
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property SubItems As ToolStripItemCollection
            Get
                Return DropDownItems
            End Get
        End Property

        ''' <summary>Draws a separator line before the item.</summary>
        Public Property BeginGroup As Boolean
            Get
                Return _beginGroup
            End Get
            Set(value As Boolean)
                _beginGroup = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            DrawGroupLine(e.Graphics)
        End Sub

        Friend Sub DrawGroupLine(g As Graphics)
            If Not _beginGroup Then Return
            If IsOnDropDown Then
                g.DrawLine(SystemPens.ControlDark, 26, 0, Width, 0)
            Else
                g.DrawLine(SystemPens.ControlDark, 0, 3, 0, Height - 4)
            End If
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem

        Private _buttonStyle As eButtonStyle

        ''' <summary>Raised before the drop-down with the SubItems opens.</summary>
        Public Event PopupOpen As PopupOpenEventHandler

        Public Sub New()
            AddHandler DropDownOpening, Sub(sender, e) RaiseEvent PopupOpen(Me, New PopupOpenEventArgs())
        End Sub

        ''' <summary>A glyph of an icon font in the original; kept, not drawn.</summary>
        Public Property Symbol As String = ""
        Public Property AutoExpandOnClick As Boolean
        Public Property ShowSubItems As Boolean = True

        Public Property AutoCheckOnClick As Boolean
            Get
                Return CheckOnClick
            End Get
            Set(value As Boolean)
                CheckOnClick = value
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return ToolTipText
            End Get
            Set(value As String)
                ToolTipText = value
            End Set
        End Property

        Public Property ButtonStyle As eButtonStyle
            Get
                Return _buttonStyle
            End Get
            Set(value As eButtonStyle)
                _buttonStyle = value
                UpdateDisplayStyle()
            End Set
        End Property

        Public Overrides Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                MyBase.Image = value
                UpdateDisplayStyle()
            End Set
        End Property

        Protected Overrides Sub OnOwnerChanged(e As EventArgs)
            MyBase.OnOwnerChanged(e)
            UpdateDisplayStyle()
        End Sub

        ' By default an item on a bar that has an image shows only the image; in a drop-down, or with
        ' ImageAndText, it shows both.
        Private Sub UpdateDisplayStyle()
            If _buttonStyle = eButtonStyle.TextOnlyAlways Then
                DisplayStyle = ToolStripItemDisplayStyle.Text
            ElseIf _buttonStyle = 0 AndAlso MyBase.Image IsNot Nothing AndAlso Owner IsNot Nothing AndAlso Not IsOnDropDown Then
                DisplayStyle = ToolStripItemDisplayStyle.Image
            Else
                DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            End If
        End Sub
    End Class

    ''' <summary>A text that cannot be clicked, optionally with a line below it.</summary>
    Public Class LabelItem
        Inherits BaseItem

        Public Property BorderSide As eBorderSide
        Public Property BorderType As eBorderType
        Public Property SingleLineColor As Color = SystemColors.ControlDark

        ''' <summary>A set width turns off sizing to the text.</summary>
        Public Shadows Property Width As Integer
            Get
                Return MyBase.Width
            End Get
            Set(value As Integer)
                AutoSize = False
                MyBase.Width = value
            End Set
        End Property

        Public Property PaddingLeft As Integer
            Get
                Return Padding.Left
            End Get
            Set(value As Integer)
                Padding = New Padding(value, Padding.Top, Padding.Right, Padding.Bottom)
            End Set
        End Property

        Public Property PaddingTop As Integer
            Get
                Return Padding.Top
            End Get
            Set(value As Integer)
                Padding = New Padding(Padding.Left, value, Padding.Right, Padding.Bottom)
            End Set
        End Property

        Public Property PaddingBottom As Integer
            Get
                Return Padding.Bottom
            End Get
            Set(value As Integer)
                Padding = New Padding(Padding.Left, Padding.Top, Padding.Right, value)
            End Set
        End Property

        Public Overrides ReadOnly Property CanSelect As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If BorderType = eBorderType.SingleLine AndAlso BorderSide = eBorderSide.Bottom Then
                Using pen As New Pen(SingleLineColor)
                    e.Graphics.DrawLine(pen, 0, Height - 1, Width, Height - 1)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>A text field on a bar or menu: it shows its text in a box; a click opens a small
    ''' editor (Enter or a click elsewhere keeps the text, Esc drops it).</summary>
    Public Class TextBoxItem
        Inherits BaseItem

        Private _textBoxWidth As Integer = 64

        Public Sub New()
            DisplayStyle = ToolStripItemDisplayStyle.None
        End Sub

        Public Property PasswordChar As Char
        Public Property WatermarkColor As Color = SystemColors.GrayText

        ''' <summary>As in a text box, the alignment is a HorizontalAlignment.</summary>
        Public Shadows Property TextAlign As HorizontalAlignment

        Public Property TextBoxWidth As Integer
            Get
                Return _textBoxWidth
            End Get
            Set(value As Integer)
                _textBoxWidth = value
                Owner?.PerformLayout()
            End Set
        End Property

        Public Overrides Function GetPreferredSize(constrainingSize As Size) As Size
            Return New Size(_textBoxWidth + If(IsOnDropDown, 32, 4), 22)
        End Function

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        ' The box is drawn here in place of the menu item's own look.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim left As Integer = If(IsOnDropDown, 30, 2)
            Dim box As New Rectangle(left, 2, Math.Max(Width - left - 3, 10), Height - 5)
            e.Graphics.FillRectangle(SystemBrushes.Window, box)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, box)
            Dim shown As String = Text
            If PasswordChar <> ControlChars.NullChar Then shown = New String(PasswordChar, Text.Length)
            Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
            If TextAlign = HorizontalAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
            If TextAlign = HorizontalAlignment.Right Then flags = flags Or TextFormatFlags.Right
            TextRenderer.DrawText(e.Graphics, shown, Font, box, SystemColors.WindowText, flags)
            DrawGroupLine(e.Graphics)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            Dim at As Point = Cursor.Position
            If Owner IsNot Nothing Then at = Owner.PointToScreen(Bounds.Location)
            MyBase.OnClick(e)
            Dim box As New TextBox With {.Text = Text, .Width = Math.Max(Width, 80), .TextAlign = TextAlign}
            If PasswordChar <> ControlChars.NullChar Then box.PasswordChar = PasswordChar
            Dim popup As New ToolStripDropDown With {.Padding = Padding.Empty}
            popup.Items.Add(New ToolStripControlHost(box) With {.AutoSize = False, .Size = box.Size})
            AddHandler box.KeyDown,
                Sub(sender, k)
                    If k.KeyCode = Keys.Enter Then
                        k.SuppressKeyPress = True
                        popup.Close(ToolStripDropDownCloseReason.CloseCalled)
                    End If
                End Sub
            AddHandler popup.Closed,
                Sub(sender, c)
                    If c.CloseReason <> ToolStripDropDownCloseReason.Keyboard Then Text = box.Text
                End Sub
            popup.Show(at)
            box.Focus()
        End Sub
    End Class

    ''' <summary>A check box on a bar: a click toggles Checked unless AutoCheck is off.</summary>
    Public Class CheckBoxItem
        Inherits BaseItem

        Public Sub New()
            CheckOnClick = True
            Padding = New Padding(18, 0, 4, 0)
        End Sub

        Public Property CheckBoxImageChecked As Image

        Public Property AutoCheck As Boolean
            Get
                Return CheckOnClick
            End Get
            Set(value As Boolean)
                CheckOnClick = value
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not IsOnDropDown Then
                Dim state As ButtonState = If(Checked, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat
                ControlPaint.DrawCheckBox(e.Graphics, New Rectangle(3, (Height - 13) \ 2, 13, 13), state)
            End If
        End Sub
    End Class

    ''' <summary>A progress bar on a bar: Increment moves it towards Maximum.</summary>
    Public Class ProgressBarItem
        Inherits BaseItem

        Private _maximum As Integer = 100
        Private _value As Integer

        Public Sub New()
            AutoSize = False
            Size = New Size(100, 20)
            DisplayStyle = ToolStripItemDisplayStyle.None
        End Sub

        Public ReadOnly Property BackStyle As New ElementStyle
        Public Property ChunkGradientAngle As Integer
        Public Property MenuVisibility As eMenuVisibility
        Public Property RecentlyUsed As Boolean

        ''' <summary>Setting it starts the bar again from zero.</summary>
        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(value As Integer)
                _maximum = value
                _value = 0
                Invalidate()
            End Set
        End Property

        Public Sub Increment(value As Integer)
            _value = Math.Max(0, Math.Min(_maximum, _value + value))
            Invalidate()
        End Sub

        Public Overrides ReadOnly Property CanSelect As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim frame As New Rectangle(1, 3, Width - 3, Height - 7)
            e.Graphics.FillRectangle(SystemBrushes.Window, frame)
            If _maximum > 0 AndAlso _value > 0 Then
                Dim filled As Integer = CInt(CLng(frame.Width - 1) * _value \ _maximum)
                e.Graphics.FillRectangle(SystemBrushes.Highlight, frame.X + 1, frame.Y + 1, filled, frame.Height - 1)
            End If
            e.Graphics.DrawRectangle(SystemPens.ControlDark, frame)
        End Sub
    End Class

    Public Class ListBoxItem
        Inherits BaseItem
    End Class

    ''' <summary>A tab of a SuperTabControl; AttachedControl is the panel it shows.</summary>
    Public Class SuperTabItem
        Inherits BaseItem

        Private _attachedControl As Control

        Public Property GlobalItem As Boolean

        Public Property AttachedControl As Control
            Get
                Return _attachedControl
            End Get
            Set(value As Control)
                _attachedControl = value
                HostControl?.ShowSelectedTab()
            End Set
        End Property

        Private ReadOnly Property HostControl As SuperTabControl
            Get
                If Owner Is Nothing Then Return Nothing
                Return TryCast(Owner.Parent, SuperTabControl)
            End Get
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim host As SuperTabControl = HostControl
            If host IsNot Nothing Then host.SelectedTabIndex = host.Tabs.IndexOf(Me)
        End Sub
    End Class

    ''' <summary>The close and menu boxes of a tab strip; kept, not shown.</summary>
    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

End Namespace
