' Stands in for the Infragistics buttons, labels, group boxes, panels, status bar, tab control and
' calendar combo that src uses, each built on its System.Windows.Forms counterpart (Button,
' Label, GroupBox, Panel, StatusStrip, TabControl, DateTimePicker). Look-only settings are kept as
' plain values.

Namespace Infragistics.Win.Misc

    Public Enum GroupBoxViewStyle
        [Default] = 0
        Office2007
        Office2010
    End Enum

    Public Enum GroupBoxHeaderPosition
        [Default] = 0
        BottomCenter
    End Enum

    ''' <summary>
    ''' A Button, so it also serves as a form's AcceptButton or CancelButton.
    ''' </summary>
    Public Class UltraButton
        Inherits Button

        ''' <summary>
        ''' Appearance and ImageSize are only kept here. The Button is drawn with its own colours
        ''' and image size, unlike Infragistics, where these settings change how the button looks.
        ''' </summary>
        Public Property Appearance As New Appearance()
        Public Property ImageSize As Size
    End Class

    Public Class UltraLabel
        Inherits Label

        Public Property Appearance As New Appearance()
    End Class

    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' ViewStyle and HeaderPosition are only kept. GroupBox always draws its caption at the
        ''' top, so BottomCenter changes nothing here, unlike Infragistics.
        ''' </summary>
        Public Property ViewStyle As GroupBoxViewStyle
        Public Property HeaderPosition As GroupBoxHeaderPosition
    End Class

    ''' <summary>
    ''' A Panel whose client area is the panel itself.
    ''' </summary>
    Public Class UltraPanel
        Inherits Panel

        Public ReadOnly Property ClientArea As Panel
            Get
                ' Returns the panel itself, so controls added to ClientArea sit straight on the
                ' panel. In Infragistics, ClientArea is a separate child area inside the panel.
                Return Me
            End Get
        End Property
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinStatusBar

    Public Enum PanelSizingMode
        [Default] = 0
        Spring
    End Enum

    Public Enum PanelStyle
        [Default] = 0
        ProgressBar
    End Enum

    Public Class ProgressBarInfo
        Private ReadOnly _panel As UltraStatusPanel
        Private _value As Integer

        Friend Sub New(ByVal panel As UltraStatusPanel)
            _panel = panel
        End Sub

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(ByVal value As Integer)
                _value = value
                _panel.Show()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A status bar panel: a label, or a progress bar when Style is ProgressBar.
    ''' </summary>
    Public Class UltraStatusPanel
        Private _text As String = ""
        Private _visible As Boolean = True
        Private _width As Integer
        Private ReadOnly _progressBarInfo As ProgressBarInfo

        Friend Property Item As ToolStripItem

        Public Sub New()
            _progressBarInfo = New ProgressBarInfo(Me)
        End Sub

        Public Property SizingMode As PanelSizingMode
        Public Property Style As PanelStyle

        Public ReadOnly Property ProgressBarInfo As ProgressBarInfo
            Get
                Return _progressBarInfo
            End Get
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                Show()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Show()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                Show()
            End Set
        End Property

        Friend Function MakeItem() As ToolStripItem
            ' Style and SizingMode are read only here, when AddRange adds the panel. Changing them
            ' later does not swap or resize the shown item, unlike Infragistics, where the panel
            ' takes its new style.
            If Style = PanelStyle.ProgressBar Then
                Item = New ToolStripProgressBar()
            Else
                Dim label As New ToolStripStatusLabel()
                label.Spring = (SizingMode = PanelSizingMode.Spring)
                label.TextAlign = ContentAlignment.MiddleLeft
                Item = label
            End If
            Show()
            Return Item
        End Function

        Friend Sub Show()
            If Item Is Nothing Then Return
            Item.Visible = _visible
            If _width > 0 Then
                Item.AutoSize = False
                Item.Width = _width
            End If
            Dim bar As ToolStripProgressBar = TryCast(Item, ToolStripProgressBar)
            If bar IsNot Nothing Then
                bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, _progressBarInfo.Value))
            Else
                Item.Text = _text
            End If
        End Sub
    End Class

    Public Class UltraStatusPanelsCollection
        Private ReadOnly _owner As UltraStatusBar
        Private ReadOnly _items As New List(Of UltraStatusPanel)

        Friend Sub New(ByVal owner As UltraStatusBar)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal panels As UltraStatusPanel())
            For Each panel As UltraStatusPanel In panels
                _items.Add(panel)
                _owner.Items.Add(panel.MakeItem())
            Next
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraStatusPanel
            Get
                Return _items(index)
            End Get
        End Property
    End Class

    Public Class UltraStatusBar
        Inherits StatusStrip
        Implements ISupportInitialize

        Private ReadOnly _panels As UltraStatusPanelsCollection

        Public Sub New()
            MyBase.New()
            _panels = New UltraStatusPanelsCollection(Me)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property Panels As UltraStatusPanelsCollection
            Get
                Return _panels
            End Get
        End Property
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinTabControl

    ''' <summary>
    ''' A tab: its caption and the page it shows.
    ''' </summary>
    Public Class UltraTab
        Private _text As String = ""
        Private _tabPage As UltraTabPageControl

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                If _tabPage IsNot Nothing Then _tabPage.Text = _text
            End Set
        End Property

        Public Property TabPage As UltraTabPageControl
            Get
                Return _tabPage
            End Get
            Set(ByVal value As UltraTabPageControl)
                _tabPage = value
                If _tabPage IsNot Nothing Then
                    _tabPage.Tab = Me
                    _tabPage.Text = _text
                End If
            End Set
        End Property
    End Class

    Public Class UltraTabPageControl
        Inherits TabPage

        Private _tab As UltraTab

        Public Property Tab As UltraTab
            Get
                Return _tab
            End Get
            Friend Set(ByVal value As UltraTab)
                _tab = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The page for controls shown on every tab. The stand-in shows no such page.
    ''' </summary>
    Public Class UltraTabSharedControlsPage
        Inherits Panel
    End Class

    Public Class SelectedTabChangedEventArgs
        Inherits EventArgs

        Private ReadOnly _tab As UltraTab

        Friend Sub New(ByVal tab As UltraTab)
            _tab = tab
        End Sub

        Public ReadOnly Property Tab As UltraTab
            Get
                Return _tab
            End Get
        End Property
    End Class

    Public Class UltraTabsCollection
        Private ReadOnly _owner As UltraTabControl
        Private ReadOnly _items As New List(Of UltraTab)

        Friend Sub New(ByVal owner As UltraTabControl)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal tabs As UltraTab())
            _items.AddRange(tabs)
            _owner.ArrangePages()
        End Sub

        Friend ReadOnly Property List As List(Of UltraTab)
            Get
                Return _items
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A TabControl whose pages follow the order of Tabs. SelectedTabChanged is raised when the
    ''' user or code selects another tab (not while the designer builds the control).
    ''' </summary>
    Public Class UltraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly _tabs As UltraTabsCollection
        Private _quiet As Boolean

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As SelectedTabChangedEventArgs)

        Public Sub New()
            MyBase.New()
            _tabs = New UltraTabsCollection(Me)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
            _quiet = True
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            _quiet = False
        End Sub

        Public ReadOnly Property Tabs As UltraTabsCollection
            Get
                Return _tabs
            End Get
        End Property

        Public Property SharedControlsPage As UltraTabSharedControlsPage

        Friend Sub ArrangePages()
            Dim wasQuiet As Boolean = _quiet
            _quiet = True
            Try
                For Each tab As UltraTab In _tabs.List
                    If tab.TabPage IsNot Nothing AndAlso TabPages.Contains(tab.TabPage) Then TabPages.Remove(tab.TabPage)
                Next
                For Each tab As UltraTab In _tabs.List
                    If tab.TabPage IsNot Nothing Then TabPages.Add(tab.TabPage)
                Next
                If TabPages.Count > 0 Then SelectedIndex = 0
            Finally
                _quiet = wasQuiet
            End Try
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _quiet Then Return
            Dim page As UltraTabPageControl = TryCast(SelectedTab, UltraTabPageControl)
            If page IsNot Nothing AndAlso page.Tab IsNot Nothing Then
                RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs(page.Tab))
            End If
        End Sub

        Protected Overrides Function CreateControlsInstance() As Control.ControlCollection
            Return New PageCollection(Me)
        End Function

        ''' <summary>
        ''' Takes tab pages only: the shared controls page is not shown as a tab.
        ''' </summary>
        Private Class PageCollection
            Inherits TabControl.ControlCollection

            Public Sub New(ByVal owner As TabControl)
                MyBase.New(owner)
            End Sub

            Public Overrides Sub Add(ByVal value As Control)
                ' Any other control is dropped without error. A plain TabControl throws for a
                ' child that is not a TabPage.
                If TypeOf value Is TabPage Then MyBase.Add(value)
            End Sub
        End Class
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinSchedule

    ''' <summary>
    ''' A DateTimePicker whose Value is an Object holding a Date (today, without time, at first).
    ''' </summary>
    Public Class UltraCalendarCombo
        Inherits DateTimePicker
        Implements ISupportInitialize

        Private ReadOnly _dateButtons As New CalendarCombo.DateButtonsCollection()

        Public Sub New()
            MyBase.New()
            Format = DateTimePickerFormat.Short
            MyBase.Value = Date.Today
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Shadows Property Value As Object
            Get
                Return MyBase.Value
            End Get
            Set(ByVal value As Object)
                ' Nothing or DBNull gives today's date here, because a DateTimePicker always holds
                ' a date. The Infragistics calendar combo can be left with no date.
                If value Is Nothing OrElse value Is DBNull.Value Then
                    MyBase.Value = Date.Today
                Else
                    MyBase.Value = Convert.ToDateTime(value)
                End If
            End Set
        End Property

        Public ReadOnly Property DateButtons As CalendarCombo.DateButtonsCollection
            Get
                Return _dateButtons
            End Get
        End Property

        Public Property NonAutoSizeHeight As Integer
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinSchedule.CalendarCombo

    ''' <summary>
    ''' A quick-pick button of the calendar drop-down; kept, not shown.
    ''' </summary>
    Public Class DateButton
    End Class

    Public Class DateButtonsCollection
        Private ReadOnly _items As New List(Of DateButton)

        Friend Sub New()
        End Sub

        Public Sub Add(ByVal button As DateButton)
            _items.Add(button)
        End Sub
    End Class

End Namespace
