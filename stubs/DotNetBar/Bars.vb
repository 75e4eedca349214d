' A small working stand-in for the DevComponents DotNetBar controls, written from the program's
' uses (weldetra/src). Bars and tab hosts: Bar is a Windows Forms MenuStrip holding the items
' (ButtonItem, LabelItem, ...), BindingNavigatorEx a Bar that moves a BindingSource, and
' SuperTabControl a panel with a strip of SuperTabItems that shows one SuperTabControlPanel at a time.

Namespace DevComponents.DotNetBar

    ''' <summary>A menu bar, tool bar or status bar; its Items are BaseItems.</summary>
    Public Class Bar
        Inherits MenuStrip
        Implements ISupportInitialize

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property AntiAlias As Boolean
        Public Property BarType As eBarType
        Public Property DockSide As eDockSide
        Public Property IsMaximized As Boolean
        Public Property ItemSpacing As Integer
        Public Property MenuBar As Boolean
        ''' <summary>
        ''' Style is only stored here. In DotNetBar it selects the visual style the bar is drawn
        ''' with, while this stub keeps the MenuStrip's own rendering.
        ''' </summary>
        Public Property Style As eDotNetBarStyle
        Public Property WrapItemsDock As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A tab host: a strip of SuperTabItems (Tabs) and the SuperTabControlPanels they show;
    ''' only the panel of the selected tab is visible.</summary>
    Public Class SuperTabControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _strip As New ToolStrip
        Private _selectedTabIndex As Integer
        Private _tabAlignment As eTabStripAlignment
        Private _initializing As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            _strip.GripStyle = ToolStripGripStyle.Hidden
            _strip.Dock = DockStyle.Top
            _strip.CanOverflow = False
            AddHandler _strip.ItemAdded, Sub(sender, e) ShowSelectedTab()
            Controls.Add(_strip)
        End Sub

        Public ReadOnly Property ControlBox As New SuperTabControlBox
        ''' <summary>
        ''' ReorderTabsEnabled is only stored here. In DotNetBar it lets the user drag tabs to new
        ''' positions, which this ToolStrip-based strip does not do.
        ''' </summary>
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        Public Property TabHorizontalSpacing As Integer
        Public Property TabVerticalSpacing As Integer
        ''' <summary>
        ''' TabStyle is only stored here. In DotNetBar it sets the look of the tabs, while this stub
        ''' draws them as plain ToolStrip items.
        ''' </summary>
        Public Property TabStyle As eSuperTabStyle

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Tabs As ToolStripItemCollection
            Get
                Return _strip.Items
            End Get
        End Property

        Public Property TabAlignment As eTabStripAlignment
            Get
                Return _tabAlignment
            End Get
            Set(value As eTabStripAlignment)
                _tabAlignment = value
                If value = eTabStripAlignment.Left Then
                    _strip.Dock = DockStyle.Left
                    _strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
                Else
                    _strip.Dock = DockStyle.Top
                    _strip.LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow
                End If
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return _selectedTabIndex
            End Get
            Set(value As Integer)
                _selectedTabIndex = value
                ShowSelectedTab()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            ShowSelectedTab()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ' The strip is docked before the panels that fill the rest.
            If e.Control IsNot _strip Then _strip.SendToBack()
            ShowSelectedTab()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ShowSelectedTab()
        End Sub

        ''' <summary>Marks the selected tab and shows its panel, hiding the panels of the others.</summary>
        Friend Sub ShowSelectedTab()
            If _initializing Then Return
            For i As Integer = 0 To _strip.Items.Count - 1
                Dim tab As SuperTabItem = TryCast(_strip.Items(i), SuperTabItem)
                If tab Is Nothing Then Continue For
                Dim selected As Boolean = (i = _selectedTabIndex)
                tab.Checked = selected
                Dim font As Font = If(selected, SelectedTabFont, TabFont)
                If font IsNot Nothing Then tab.Font = font
                If tab.AttachedControl IsNot Nothing Then tab.AttachedControl.Visible = selected
            Next
        End Sub
    End Class

    ''' <summary>The page of one tab of a SuperTabControl.</summary>
    Public Class SuperTabControlPanel
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property TabItem As SuperTabItem
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A bar that moves through a BindingSource: its move, add and delete buttons act on it,
    ''' and the position box and count label follow it.</summary>
    Public Class BindingNavigatorEx
        Inherits Bar

        Private _bindingSource As BindingSource
        Private _moveFirst As BaseItem
        Private _movePrevious As BaseItem
        Private _moveNext As BaseItem
        Private _moveLast As BaseItem
        Private _addNew As BaseItem
        Private _delete As BaseItem
        Private _countLabel As LabelItem
        Private _positionTextBox As TextBoxItem
        Private _countLabelFormat As String = "of {0}"

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property PaddingBottom As Integer
            Get
                Return Padding.Bottom
            End Get
            Set(value As Integer)
                Padding = New Padding(Padding.Left, Padding.Top, Padding.Right, value)
            End Set
        End Property

        Public Property BindingSource As BindingSource
            Get
                Return _bindingSource
            End Get
            Set(value As BindingSource)
                If _bindingSource IsNot Nothing Then
                    RemoveHandler _bindingSource.ListChanged, AddressOf SourceChanged
                    RemoveHandler _bindingSource.PositionChanged, AddressOf SourceChanged
                End If
                _bindingSource = value
                If value IsNot Nothing Then
                    AddHandler value.ListChanged, AddressOf SourceChanged
                    AddHandler value.PositionChanged, AddressOf SourceChanged
                End If
                RefreshItems()
            End Set
        End Property

        Public Property MoveFirstButton As BaseItem
            Get
                Return _moveFirst
            End Get
            Set(value As BaseItem)
                SetButton(_moveFirst, value)
            End Set
        End Property

        Public Property MovePreviousButton As BaseItem
            Get
                Return _movePrevious
            End Get
            Set(value As BaseItem)
                SetButton(_movePrevious, value)
            End Set
        End Property

        Public Property MoveNextButton As BaseItem
            Get
                Return _moveNext
            End Get
            Set(value As BaseItem)
                SetButton(_moveNext, value)
            End Set
        End Property

        Public Property MoveLastButton As BaseItem
            Get
                Return _moveLast
            End Get
            Set(value As BaseItem)
                SetButton(_moveLast, value)
            End Set
        End Property

        Public Property AddNewRecordButton As BaseItem
            Get
                Return _addNew
            End Get
            Set(value As BaseItem)
                SetButton(_addNew, value)
            End Set
        End Property

        Public Property DeleteButton As BaseItem
            Get
                Return _delete
            End Get
            Set(value As BaseItem)
                SetButton(_delete, value)
            End Set
        End Property

        Public Property CountLabel As LabelItem
            Get
                Return _countLabel
            End Get
            Set(value As LabelItem)
                _countLabel = value
                RefreshItems()
            End Set
        End Property

        Public Property CountLabelFormat As String
            Get
                Return _countLabelFormat
            End Get
            Set(value As String)
                _countLabelFormat = value
                RefreshItems()
            End Set
        End Property

        ''' <summary>Shows the position (from 1); a number typed into it moves there.</summary>
        Public Property PositionTextBox As TextBoxItem
            Get
                Return _positionTextBox
            End Get
            Set(value As TextBoxItem)
                If _positionTextBox IsNot Nothing Then RemoveHandler _positionTextBox.TextChanged, AddressOf PositionTyped
                _positionTextBox = value
                If value IsNot Nothing Then AddHandler value.TextChanged, AddressOf PositionTyped
                RefreshItems()
            End Set
        End Property

        Public Overrides Sub Refresh()
            RefreshItems()
            MyBase.Refresh()
        End Sub

        Private Sub SetButton(ByRef field As BaseItem, value As BaseItem)
            If field IsNot Nothing Then RemoveHandler field.Click, AddressOf ButtonClicked
            field = value
            If value IsNot Nothing Then AddHandler value.Click, AddressOf ButtonClicked
            RefreshItems()
        End Sub

        Private Sub ButtonClicked(sender As Object, e As EventArgs)
            If _bindingSource Is Nothing Then Return
            If sender Is _moveFirst Then
                _bindingSource.MoveFirst()
            ElseIf sender Is _movePrevious Then
                _bindingSource.MovePrevious()
            ElseIf sender Is _moveNext Then
                _bindingSource.MoveNext()
            ElseIf sender Is _moveLast Then
                _bindingSource.MoveLast()
            ElseIf sender Is _addNew Then
                _bindingSource.AddNew()
            ElseIf sender Is _delete Then
                If _bindingSource.Count > 0 Then _bindingSource.RemoveCurrent()
            End If
            RefreshItems()
        End Sub

        Private Sub SourceChanged(sender As Object, e As EventArgs)
            RefreshItems()
        End Sub

        Private Sub PositionTyped(sender As Object, e As EventArgs)
            Dim typed As Integer
            If _bindingSource Is Nothing OrElse Not Integer.TryParse(_positionTextBox.Text, typed) Then Return
            If typed >= 1 AndAlso typed <= _bindingSource.Count AndAlso typed - 1 <> _bindingSource.Position Then
                _bindingSource.Position = typed - 1
            End If
        End Sub

        Private Sub RefreshItems()
            Dim count As Integer = 0
            Dim position As Integer = -1
            If _bindingSource IsNot Nothing Then
                count = _bindingSource.Count
                position = _bindingSource.Position
            End If
            If _countLabel IsNot Nothing Then _countLabel.Text = String.Format(_countLabelFormat, count)
            If _positionTextBox IsNot Nothing Then _positionTextBox.Text = (position + 1).ToString()
            If _moveFirst IsNot Nothing Then _moveFirst.Enabled = position > 0
            If _movePrevious IsNot Nothing Then _movePrevious.Enabled = position > 0
            If _moveNext IsNot Nothing Then _moveNext.Enabled = position < count - 1
            If _moveLast IsNot Nothing Then _moveLast.Enabled = position < count - 1
            If _addNew IsNot Nothing Then _addNew.Enabled = _bindingSource IsNot Nothing AndAlso _bindingSource.AllowNew
            If _delete IsNot Nothing Then _delete.Enabled = count > 0
        End Sub
    End Class

End Namespace
