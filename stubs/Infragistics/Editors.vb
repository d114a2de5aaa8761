' Stands in for the Infragistics UltraWinEditors controls that src uses, built on
' System.Windows.Forms: text and numeric editors are a TextBox with real Button controls for
' their ButtonsLeft/ButtonsRight, the combo editor is a ComboBox, the check editor a CheckBox, the
' option set a group of RadioButtons and the picture box a PictureBox.

Namespace Infragistics.Win

    ''' <summary>
    ''' The items of a combo editor or option set. The owner is told of every change.
    ''' </summary>
    Public Class ValueListItemsCollection
        Private ReadOnly _items As New List(Of ValueListItem)
        Private ReadOnly _changed As Action

        Friend Sub New(ByVal changed As Action)
            _changed = changed
        End Sub

        Public Function Add(ByVal dataValue As Object, ByVal displayText As String) As ValueListItem
            Dim item As New ValueListItem()
            item.DataValue = dataValue
            item.DisplayText = displayText
            _items.Add(item)
            _changed()
            Return item
        End Function

        Public Sub AddRange(ByVal items As ValueListItem())
            _items.AddRange(items)
            _changed()
        End Sub

        Public Sub Clear()
            _items.Clear()
            _changed()
        End Sub

        Friend ReadOnly Property List As List(Of ValueListItem)
            Get
                Return _items
            End Get
        End Property
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinEditors

    Public Enum NumericType
        [Integer] = 0
        [Double]
        [Decimal]
    End Enum

    Public Enum StateButtonDisplayStyle
        [Default] = 0
        ButtonAppearance
    End Enum

    ''' <summary>
    ''' A button beside an editor's text. Each one is shown as a real Button whose Text is this
    ''' button's Text.
    ''' </summary>
    Public Class EditorButton
        Private _text As String = ""
        Private _width As Integer

        Friend Property Control As Button

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                If Control IsNot Nothing Then
                    Control.Text = _text
                    Control.Width = ShownWidth(Control)
                End If
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                If Control IsNot Nothing Then Control.Width = ShownWidth(Control)
            End Set
        End Property

        ''' <summary>
        ''' ButtonStyle and Appearance are only kept. EditorButtonControl paints a standard face,
        ''' unlike Infragistics, where these settings change how the button looks.
        ''' </summary>
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property Appearance As New Appearance()

        Friend Function ShownWidth(ByVal shown As Button) As Integer
            If _width > 0 Then Return _width
            Return TextRenderer.MeasureText(_text, shown.Font).Width + 16
        End Function
    End Class

    Public Class StateEditorButton
        Inherits EditorButton

        Public Property DisplayStyle As StateButtonDisplayStyle
    End Class

    Public Class EditorButtonsCollection
        Private ReadOnly _items As New List(Of EditorButton)
        Private ReadOnly _added As Action(Of EditorButton)

        Friend Sub New(ByVal added As Action(Of EditorButton))
            _added = added
        End Sub

        Public Sub Add(ByVal button As EditorButton)
            _items.Add(button)
            _added(button)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As EditorButton
            Get
                Return _items(index)
            End Get
        End Property

        Friend ReadOnly Property List As List(Of EditorButton)
            Get
                Return _items
            End Get
        End Property
    End Class

    Public Class EditorButtonEventArgs
        Inherits EventArgs

        Private ReadOnly _button As EditorButton

        Friend Sub New(ByVal button As EditorButton)
            _button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
            Get
                Return _button
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The Button shown for an EditorButton. It paints its own face and one line of text, so the
    ''' text also shows on an editor as low as a text box (Mono's Button drops text that does not
    ''' fit its inner margins).
    ''' </summary>
    Friend Class EditorButtonControl
        Inherits Button

        Private _pressed As Boolean

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            _pressed = True
            MyBase.OnMouseDown(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            _pressed = False
            MyBase.OnMouseUp(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            ControlPaint.DrawButton(e.Graphics, ClientRectangle, If(_pressed, ButtonState.Pushed, ButtonState.Normal))
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    ''' <summary>
    ''' The inside of a text or numeric editor: the TextBox filling it and the Buttons docked to
    ''' its left and right.
    ''' </summary>
    Friend NotInheritable Class EditorFrame
        Private ReadOnly _owner As Control
        Private ReadOnly _click As Action(Of EditorButton)
        Friend ReadOnly Box As New TextBox()
        Friend ReadOnly ButtonsLeft As EditorButtonsCollection
        Friend ReadOnly ButtonsRight As EditorButtonsCollection

        Friend Sub New(ByVal owner As Control, ByVal click As Action(Of EditorButton))
            _owner = owner
            _click = click
            ButtonsLeft = New EditorButtonsCollection(AddressOf Added)
            ButtonsRight = New EditorButtonsCollection(AddressOf Added)
            Box.Dock = DockStyle.Fill
            _owner.Controls.Add(Box)
            ' the editor passes its focus, tab stop and back colour on to the box
            AddHandler _owner.GotFocus, Sub(sender As Object, e As EventArgs) Box.Focus()
            AddHandler _owner.TabStopChanged, Sub(sender As Object, e As EventArgs) Box.TabStop = _owner.TabStop
            AddHandler _owner.BackColorChanged, Sub(sender As Object, e As EventArgs) Box.BackColor = _owner.BackColor
        End Sub

        Private Sub Added(ByVal button As EditorButton)
            Dim shown As New EditorButtonControl()
            shown.Text = button.Text
            shown.TabStop = False
            shown.Dock = If(ButtonsLeft.List.Contains(button), DockStyle.Left, DockStyle.Right)
            shown.Width = button.ShownWidth(shown)
            button.Control = shown
            AddHandler shown.Click, Sub(sender As Object, e As EventArgs) _click(button)
            _owner.Controls.Add(shown)
            Arrange()
        End Sub

        ''' <summary>
        ''' Docking goes from the last child to the first, so the box comes first, then the right
        ''' buttons, then the left ones from last to first: left buttons read left to right in
        ''' order, and so do right ones.
        ''' </summary>
        Private Sub Arrange()
            Dim order As New List(Of Control)
            order.Add(Box)
            For Each button As EditorButton In ButtonsRight.List
                order.Add(button.Control)
            Next
            For i As Integer = ButtonsLeft.List.Count - 1 To 0 Step -1
                order.Add(ButtonsLeft.List(i).Control)
            Next
            For i As Integer = 0 To order.Count - 1
                _owner.Controls.SetChildIndex(order(i), i)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A text box with buttons. Clicking a button raises EditorButtonClick with that button.
    ''' KeyDown, KeyPress, KeyUp and TextChanged of the text box are raised by the editor itself.
    ''' </summary>
    Public Class UltraTextEditor
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _frame As EditorFrame

        Public Event EditorButtonClick(ByVal sender As Object, ByVal e As EditorButtonEventArgs)

        Public Sub New()
            MyBase.New()
            SetStyle(ControlStyles.Selectable, False)
            _frame = New EditorFrame(Me, Sub(button) RaiseEvent EditorButtonClick(Me, New EditorButtonEventArgs(button)))
            AddHandler _frame.Box.KeyDown, Sub(sender As Object, e As KeyEventArgs) OnKeyDown(e)
            AddHandler _frame.Box.KeyPress, Sub(sender As Object, e As KeyPressEventArgs) OnKeyPress(e)
            AddHandler _frame.Box.KeyUp, Sub(sender As Object, e As KeyEventArgs) OnKeyUp(e)
            AddHandler _frame.Box.TextChanged, Sub(sender As Object, e As EventArgs) OnTextChanged(e)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property ButtonsLeft As EditorButtonsCollection
            Get
                Return _frame.ButtonsLeft
            End Get
        End Property

        Public ReadOnly Property ButtonsRight As EditorButtonsCollection
            Get
                Return _frame.ButtonsRight
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                If _frame Is Nothing Then Return MyBase.Text
                Return _frame.Box.Text
            End Get
            Set(ByVal value As String)
                If _frame Is Nothing Then
                    MyBase.Text = value
                Else
                    _frame.Box.Text = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The text as an Object; setting Nothing empties it.
        ''' </summary>
        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse value Is DBNull.Value Then
                    Text = ""
                Else
                    Text = value.ToString()
                End If
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _frame.Box.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                _frame.Box.ReadOnly = value
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return _frame.Box.MaxLength
            End Get
            Set(ByVal value As Integer)
                _frame.Box.MaxLength = value
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return _frame.Box.CharacterCasing
            End Get
            Set(ByVal value As CharacterCasing)
                _frame.Box.CharacterCasing = value
            End Set
        End Property

        Public Property Multiline As Boolean
            Get
                Return _frame.Box.Multiline
            End Get
            Set(ByVal value As Boolean)
                _frame.Box.Multiline = value
                If value Then _frame.Box.ScrollBars = ScrollBars.Vertical
            End Set
        End Property

        ''' <summary>
        ''' Kept only. The box keeps its own colours and font, unlike Infragistics, which applies
        ''' the appearance to the editor.
        ''' </summary>
        Public Property Appearance As New Appearance()

        Public Sub SelectAll()
            _frame.Box.SelectAll()
        End Sub

        Public Shadows Function Focus() As Boolean
            Return _frame.Box.Focus()
        End Function

        Public Shadows Sub [Select]()
            _frame.Box.Select()
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 21)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A number editor. Value holds a number of NumericType (0 when the text is empty), kept
    ''' within MinValue and MaxValue; setting Text or typing parses it with the current culture.
    ''' </summary>
    Public Class UltraNumericEditor
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _frame As EditorFrame
        Private _value As Object = 0
        Private _numericType As NumericType = NumericType.Integer
        Private _showing As Boolean

        Public Sub New()
            MyBase.New()
            SetStyle(ControlStyles.Selectable, False)
            ' Clicking this editor's buttons does nothing, and it has no EditorButtonClick event.
            ' The Infragistics numeric editor raises that event.
            _frame = New EditorFrame(Me, Sub(button)
                                         End Sub)
            _frame.Box.TextAlign = HorizontalAlignment.Right
            _frame.Box.Text = ShownText()
            AddHandler _frame.Box.KeyDown, Sub(sender As Object, e As KeyEventArgs) OnKeyDown(e)
            AddHandler _frame.Box.KeyPress, Sub(sender As Object, e As KeyPressEventArgs) OnKeyPress(e)
            AddHandler _frame.Box.KeyUp, Sub(sender As Object, e As KeyEventArgs) OnKeyUp(e)
            AddHandler _frame.Box.TextChanged, AddressOf Box_TextChanged
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property ButtonsLeft As EditorButtonsCollection
            Get
                Return _frame.ButtonsLeft
            End Get
        End Property

        Public Property NumericType As NumericType
            Get
                Return _numericType
            End Get
            Set(ByVal value As NumericType)
                _numericType = value
                _value = ToNumber(_value)
                ShowValue()
            End Set
        End Property

        Public Property MinValue As Object
        Public Property MaxValue As Object

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = Clamp(ToNumber(value))
                ShowValue()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If _frame Is Nothing Then Return MyBase.Text
                Return _frame.Box.Text
            End Get
            Set(ByVal value As String)
                If _frame Is Nothing Then
                    MyBase.Text = value
                Else
                    _frame.Box.Text = value
                    ShowValue()
                End If
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _frame.Box.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                _frame.Box.ReadOnly = value
            End Set
        End Property

        ''' <summary>
        ''' FormatString, FormatProvider, MaskInput, TabNavigation and BorderStyle are only kept.
        ''' The text always comes from Convert.ToString with the current culture, so 1234.5 shows
        ''' with no group separators or fixed decimals, unlike Infragistics, which formats or masks
        ''' it.
        ''' </summary>
        Public Property FormatString As String
        Public Property FormatProvider As IFormatProvider
        Public Property MaskInput As String
        Public Property TabNavigation As UltraWinMaskedEdit.MaskedEditTabNavigation
        Public Property BorderStyle As UIElementBorderStyle
        Public Property Appearance As New Appearance()

        Public Sub SelectAll()
            _frame.Box.SelectAll()
        End Sub

        Public Shadows Function Focus() As Boolean
            Return _frame.Box.Focus()
        End Function

        Public Shadows Sub [Select]()
            _frame.Box.Select()
        End Sub

        Private Sub Box_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not _showing Then
                Dim text As String = _frame.Box.Text.Trim()
                Dim parsed As Decimal
                If text = "" Then
                    _value = Clamp(ToNumber(0))
                ElseIf Decimal.TryParse(text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, parsed) Then
                    _value = Clamp(ToNumber(parsed))
                End If
            End If
            OnTextChanged(e)
        End Sub

        ''' <summary>
        ''' On leaving, the text shows the value that was taken from it.
        ''' </summary>
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            ShowValue()
        End Sub

        Private Sub ShowValue()
            If _frame Is Nothing Then Return
            Dim shown As String = ShownText()
            If _frame.Box.Text = shown Then Return
            _showing = True
            Try
                _frame.Box.Text = shown
            Finally
                _showing = False
            End Try
        End Sub

        Private Function ShownText() As String
            Return Convert.ToString(_value, Globalization.CultureInfo.CurrentCulture)
        End Function

        Private Function ToNumber(ByVal value As Object) As Object
            If value Is Nothing OrElse value Is DBNull.Value Then value = 0
            If TypeOf value Is String Then
                Dim parsed As Decimal
                If Not Decimal.TryParse(DirectCast(value, String).Trim(), Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, parsed) Then parsed = 0
                value = parsed
            End If
            Select Case _numericType
                Case NumericType.Double
                    Return Convert.ToDouble(value, Globalization.CultureInfo.CurrentCulture)
                Case NumericType.Decimal
                    Return Convert.ToDecimal(value, Globalization.CultureInfo.CurrentCulture)
                Case Else
                    Return Convert.ToInt32(value, Globalization.CultureInfo.CurrentCulture)
            End Select
        End Function

        Private Function Clamp(ByVal value As Object) As Object
            Dim number As Decimal = Convert.ToDecimal(value)
            If MinValue IsNot Nothing AndAlso number < Convert.ToDecimal(MinValue) Then Return ToNumber(MinValue)
            If MaxValue IsNot Nothing AndAlso number > Convert.ToDecimal(MaxValue) Then Return ToNumber(MaxValue)
            Return value
        End Function

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 21)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A combo box of ValueListItems (Items.Add(dataValue, displayText)) or of a bound list
    ''' (DataSource/DisplayMember/ValueMember). SelectedItem is the item whose text is shown, or
    ''' Nothing; ValueChanged is raised when the selected item or text changes.
    ''' </summary>
    Public Class UltraComboEditor
        Inherits ComboBox
        Implements ISupportInitialize

        Private ReadOnly _items As ValueListItemsCollection
        ''' <summary>
        ''' Buttons added here are stored but never shown, unlike Infragistics, which draws them
        ''' beside the combo.
        ''' </summary>
        Private ReadOnly _buttonsLeft As New EditorButtonsCollection(Sub(button)
                                                                      End Sub)
        Private _lastValue As Object
        Private _dropDownStyle As DropDownStyle

        Public Event ValueChanged As EventHandler

        Public Sub New()
            MyBase.New()
            _items = New ValueListItemsCollection(AddressOf ItemsChanged)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Shadows ReadOnly Property Items As ValueListItemsCollection
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property ButtonsLeft As EditorButtonsCollection
            Get
                Return _buttonsLeft
            End Get
        End Property

        Public Shadows Property DropDownStyle As DropDownStyle
            Get
                Return _dropDownStyle
            End Get
            Set(ByVal value As DropDownStyle)
                ' The chosen style is stored, but the box always allows typing. DropDownList
                ' therefore does not limit the text to list items, as it does in Infragistics.
                _dropDownStyle = value
                MyBase.DropDownStyle = ComboBoxStyle.DropDown
            End Set
        End Property

        ''' <summary>
        ''' Both are only kept. Items stay in the order they were added, unlike Infragistics, which
        ''' sorts them according to SortStyle.
        ''' </summary>
        Public Property SortStyle As ValueListSortStyle
        Public Property DisplayStyle As EmbeddableElementDisplayStyle

        Public Shadows ReadOnly Property SelectedItem As ValueListItem
            Get
                Dim selected As ValueListItem = TryCast(MyBase.SelectedItem, ValueListItem)
                If selected IsNot Nothing AndAlso selected.ToString() = Text Then Return selected
                For Each item As ValueListItem In _items.List
                    If item.ToString() = Text Then Return item
                Next
                Return Nothing
            End Get
        End Property

        Private Sub ItemsChanged()
            MyBase.Items.Clear()
            For Each item As ValueListItem In _items.List
                MyBase.Items.Add(item)
            Next
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            CheckValue()
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            CheckValue()
        End Sub

        Private Sub CheckValue()
            If _items Is Nothing Then Return
            Dim item As ValueListItem = SelectedItem
            Dim current As Object = If(item IsNot Nothing, CObj(item), Text)
            If Equals(current, _lastValue) Then Return
            _lastValue = current
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class UltraCheckEditor
        Inherits CheckBox
        Implements ISupportInitialize

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property BackColorInternal As Color
    End Class

    ''' <summary>
    ''' A set of radio buttons, one per item. CheckedIndex may be set before the items exist.
    ''' </summary>
    Public Class UltraOptionSet
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Private ReadOnly _items As ValueListItemsCollection
        Private ReadOnly _radios As New List(Of RadioButton)
        Private _checkedIndex As Integer = -1

        Public Sub New()
            MyBase.New()
            _items = New ValueListItemsCollection(AddressOf ItemsChanged)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property Items As ValueListItemsCollection
            Get
                Return _items
            End Get
        End Property

        Public Property BackColorInternal As Color

        Public Property CheckedIndex As Integer
            Get
                For i As Integer = 0 To _radios.Count - 1
                    If _radios(i).Checked Then Return i
                Next
                If _radios.Count = 0 Then Return _checkedIndex
                Return -1
            End Get
            Set(ByVal value As Integer)
                _checkedIndex = value
                For i As Integer = 0 To _radios.Count - 1
                    _radios(i).Checked = (i = value)
                Next
            End Set
        End Property

        Public ReadOnly Property CheckedItem As ValueListItem
            Get
                Dim index As Integer = CheckedIndex
                If index < 0 OrElse index >= _items.List.Count Then Return Nothing
                Return _items.List(index)
            End Get
        End Property

        Private Sub ItemsChanged()
            For Each radio As RadioButton In _radios
                Controls.Remove(radio)
                radio.Dispose()
            Next
            _radios.Clear()
            For Each item As ValueListItem In _items.List
                Dim radio As New RadioButton()
                radio.Text = item.ToString()
                radio.AutoSize = True
                _radios.Add(radio)
                Controls.Add(radio)
            Next
            CheckedIndex = _checkedIndex
        End Sub
    End Class

    Public Class UltraPictureBox
        Inherits PictureBox
        Implements ISupportInitialize

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' ScaleImage is only kept. The image is placed by PictureBox's SizeMode, unlike
        ''' Infragistics, which scales it by this setting.
        ''' </summary>
        Public Property ScaleImage As ScaleImage
        Public Property BorderShadowColor As Color
    End Class

End Namespace
