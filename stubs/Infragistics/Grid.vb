' Stands in for the Infragistics UltraWinGrid grid that src uses. Built on
' System.Windows.Forms.DataGridView: the grid shows its bound DataSource/DataMember, keeps the
' layout (bands, columns, overrides) that src reads and sets, applies column Hidden, Caption,
' Width, VisiblePosition, Format and the combo cell editor to the shown columns, and raises
' InitializeLayout after binding and AfterRowActivate when the current row changes. It shows only
' the rows that meet band 0's column filters and, below the grid, band 0's summaries over those
' rows. Appearance, scrolling and drawing settings are kept as plain values.

Namespace Infragistics.Win.UltraWinGrid

    Public Enum Activation
        [Default] = 0
        AllowEdit
    End Enum

    Public Enum AllowAddNew
        [Default] = 0
        No
        Yes
    End Enum

    <Flags()>
    Public Enum AllowMultiCellOperation
        [Default] = 0
        Copy = 1
    End Enum

    Public Enum AutoFitStyle
        [Default] = 0
        ResizeAllColumns
    End Enum

    Public Enum CellClickAction
        [Default] = 0
        EditAndSelectText
        RowSelect
    End Enum

    Public Enum CellDisplayStyle
        [Default] = 0
        FullEditorDisplay
    End Enum

    Public Enum EmptyRowStyle
        [Default] = 0
        AlignWithDataRows
    End Enum

    Public Enum FilterComparisionOperator
        [Default] = 0
        Match
    End Enum

    Public Enum FilterEvaluationTrigger
        [Default] = 0
        OnCellValueChange
    End Enum

    Public Enum FilterOperatorDefaultValue
        [Default] = 0
        StartsWith
    End Enum

    Public Enum FilterOperatorLocation
        [Default] = 0
        WithOperand
        Hidden
    End Enum

    Public Enum FilterUIType
        [Default] = 0
        FilterRow
    End Enum

    Public Enum FixedRowIndicator
        [Default] = 0
        Button
    End Enum

    Public Enum FixedRowSortOrder
        [Default] = 0
        Sorted
    End Enum

    Public Enum FixedRowStyle
        [Default] = 0
        Top
    End Enum

    Public Enum HeaderClickAction
        [Default] = 0
        SortMulti
    End Enum

    Public Enum RowSelectorHeaderStyle
        [Default] = 0
        SeparateElement
        ColumnChooserButton
    End Enum

    Public Enum RowSelectorNumberStyle
        [Default] = 0
        RowIndex
    End Enum

    Public Enum ScrollBounds
        [Default] = 0
        ScrollToFill
        ScrollToLastItem
    End Enum

    Public Enum ScrollStyle
        [Default] = 0
        Immediate
    End Enum

    Public Enum SummaryType
        [Default] = 0
        Sum
    End Enum

    Public Enum ViewStyleBand
        [Default] = 0
        OutlookGroupBy
    End Enum

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs

        Private ReadOnly _layout As UltraGridLayout

        Friend Sub New(ByVal layout As UltraGridLayout)
            _layout = layout
        End Sub

        Public ReadOnly Property Layout As UltraGridLayout
            Get
                Return _layout
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A cell as a draw filter sees it. The stand-in draws no elements, so none is ever made.
    ''' </summary>
    Public Class CellUIElement
        Private _rect As Rectangle

        Friend Sub New()
        End Sub

        Public ReadOnly Property Rect As Rectangle
            Get
                Return _rect
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The grid. Band 0 is the shown list; band 1 is its first child relation, kept for its
    ''' column settings only.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView
        Implements ISupportInitialize

        Private ReadOnly _layout As UltraGridLayout
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _initializing As Boolean
        Private _bindPending As Boolean
        Private _rebinding As Boolean
        Private _schema As String = ""
        Private _watched As BindingSource
        Private _currency As CurrencyManager
        Private _activeRow As Object
        Private _footer As Label

        Public Event InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs)
        Public Event AfterRowActivate As EventHandler

        Public Sub New()
            MyBase.New()
            _layout = New UltraGridLayout(Me)
            AutoGenerateColumns = False
            ApplyEditRights()
        End Sub

        Public ReadOnly Property DisplayLayout As UltraGridLayout
            Get
                Return _layout
            End Get
        End Property

        ''' <summary>
        ''' The draw filter is only stored. This stub never calls it, while UltraGrid calls a draw
        ''' filter as it draws its elements.
        ''' </summary>
        Public Property DrawFilter As IUIElementDrawFilter

        Public Shadows Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                If value Is _dataSource AndAlso Unchanged() Then Return
                _dataSource = value
                BindData()
            End Set
        End Property

        Public Shadows Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(ByVal value As String)
                If If(value, "") = _dataMember AndAlso Unchanged() Then Return
                _dataMember = If(value, "")
                BindData()
            End Set
        End Property

        ''' <summary>
        ''' Setting DataSource or DataMember to the value it has does nothing while the bound
        ''' list keeps its shape.
        ''' </summary>
        Private Function Unchanged() As Boolean
            If _initializing OrElse _bindPending OrElse _schema = "" Then Return False
            Return SchemaText(ReadSchema(_dataSource, EffectiveMember())) = _schema
        End Function

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            If _bindPending Then BindData()
        End Sub

        ''' <summary>
        ''' A DataSet without DataMember shows its first table.
        ''' </summary>
        Private Function EffectiveMember() As String
            Dim ds As DataSet = TryCast(_dataSource, DataSet)
            If ds IsNot Nothing AndAlso _dataMember = "" AndAlso ds.Tables.Count > 0 Then
                Return ds.Tables(0).TableName
            End If
            Return _dataMember
        End Function

        ''' <summary>
        ''' Binds the shown columns and rows to DataSource/DataMember, rebuilds the bands from the
        ''' list's schema (keeping the settings of bands and columns with the same keys) and
        ''' raises InitializeLayout.
        ''' </summary>
        Private Sub BindData()
            If _initializing Then
                _bindPending = True
                Return
            End If
            _bindPending = False

            WatchBindingSource(TryCast(_dataSource, BindingSource))
            Dim member As String = EffectiveMember()
            Dim schema As List(Of BandSchema) = ReadSchema(_dataSource, member)
            _schema = SchemaText(schema)

            _rebinding = True
            Try
                MyBase.DataSource = Nothing
                _layout.LoadBands(schema)
                Attach(member)
            Finally
                _rebinding = False
            End Try
            HookCurrency()
            ShowRows()

            If schema.Count > 0 AndAlso schema(0).Properties.Count > 0 Then RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(_layout))
        End Sub

        Friend Class BandSchema
            Public Key As String
            Public Properties As PropertyDescriptorCollection
        End Class

        Private Shared Function ReadSchema(ByVal source As Object, ByVal member As String) As List(Of BandSchema)
            Dim result As New List(Of BandSchema)
            Dim list As Object = ResolveList(source, member)
            If list Is Nothing Then Return result
            Dim props As PropertyDescriptorCollection = ItemProperties(list)
            result.Add(New BandSchema With {.Key = ListKey(list), .Properties = props})

            For Each prop As PropertyDescriptor In props
                If IsChildList(prop) Then
                    result.Add(New BandSchema With {.Key = prop.Name, .Properties = ChildProperties(list, prop)})
                    ' Only the first child list becomes a band here. UltraGrid makes a child band
                    ' for each child relation of the list.
                    Exit For
                End If
            Next
            Return result
        End Function

        ''' <summary>
        ''' The list that DataSource/DataMember name: a table's view for a DataSet member or a
        ''' DataTable, the list of a BindingSource.
        ''' </summary>
        Friend Shared Function ResolveList(ByVal source As Object, ByVal member As String) As Object
            If source Is Nothing Then Return Nothing
            Dim bs As BindingSource = TryCast(source, BindingSource)
            If bs IsNot Nothing AndAlso member = "" Then Return bs.List
            Dim ds As DataSet = TryCast(source, DataSet)
            If ds IsNot Nothing Then
                If ds.Tables.Contains(member) Then Return ds.Tables(member).DefaultView
                Return Nothing
            End If
            Dim table As DataTable = TryCast(source, DataTable)
            If table IsNot Nothing Then Return table.DefaultView
            Dim listSource As IListSource = TryCast(source, IListSource)
            If listSource IsNot Nothing Then Return listSource.GetList()
            Return TryCast(source, IList)
        End Function

        Private Shared Function ItemProperties(ByVal list As Object) As PropertyDescriptorCollection
            Dim typed As ITypedList = TryCast(list, ITypedList)
            If typed IsNot Nothing Then Return typed.GetItemProperties(Nothing)
            Dim items As IList = TryCast(list, IList)
            If items IsNot Nothing AndAlso items.Count > 0 AndAlso items(0) IsNot Nothing Then Return TypeDescriptor.GetProperties(items(0))
            Return New PropertyDescriptorCollection(New PropertyDescriptor() {})
        End Function

        ''' <summary>
        ''' The columns of a child list: the child table of a DataRelation.
        ''' </summary>
        Private Shared Function ChildProperties(ByVal list As Object, ByVal prop As PropertyDescriptor) As PropertyDescriptorCollection
            Dim view As DataView = TryCast(list, DataView)
            If view IsNot Nothing AndAlso view.Table IsNot Nothing AndAlso view.Table.ChildRelations.Contains(prop.Name) Then
                Return ItemProperties(view.Table.ChildRelations(prop.Name).ChildTable.DefaultView)
            End If
            Return DirectCast(list, ITypedList).GetItemProperties(New PropertyDescriptor() {prop})
        End Function

        Private Shared Function SchemaText(ByVal schema As List(Of BandSchema)) As String
            Dim text As New System.Text.StringBuilder()
            For Each band As BandSchema In schema
                text.Append(band.Key).Append(":")
                For Each prop As PropertyDescriptor In band.Properties
                    text.Append(prop.Name).Append(",")
                Next
                text.Append(";")
            Next
            Return text.ToString()
        End Function

        ''' <summary>
        ''' The band key of a list: its table's name when it is a view of a DataTable.
        ''' </summary>
        Private Shared Function ListKey(ByVal list As Object) As String
            Dim bs As BindingSource = TryCast(list, BindingSource)
            If bs IsNot Nothing Then list = bs.List
            Dim view As DataView = TryCast(list, DataView)
            If view IsNot Nothing AndAlso view.Table IsNot Nothing Then Return view.Table.TableName
            Dim typed As ITypedList = TryCast(list, ITypedList)
            If typed IsNot Nothing Then Return typed.GetListName(Nothing)
            Return ""
        End Function

        Friend Shared Function IsChildList(ByVal prop As PropertyDescriptor) As Boolean
            Return GetType(IList).IsAssignableFrom(prop.PropertyType)
        End Function

        ''' <summary>
        ''' A bound BindingSource whose list changes shape (another DataMember or DataSource) is
        ''' bound again, as if it had been set anew.
        ''' </summary>
        Private Sub WatchBindingSource(ByVal bs As BindingSource)
            If bs Is _watched Then Return
            If _watched IsNot Nothing Then RemoveHandler _watched.ListChanged, AddressOf Watched_ListChanged
            _watched = bs
            If _watched IsNot Nothing Then AddHandler _watched.ListChanged, AddressOf Watched_ListChanged
        End Sub

        Private Sub Watched_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If _rebinding OrElse _initializing Then Return
            Select Case e.ListChangedType
                Case ListChangedType.Reset, ListChangedType.PropertyDescriptorAdded, ListChangedType.PropertyDescriptorChanged, ListChangedType.PropertyDescriptorDeleted
                    If SchemaText(ReadSchema(_dataSource, EffectiveMember())) <> _schema Then BindData()
            End Select
        End Sub

        ''' <summary>
        ''' Makes the shown columns and binds them. The columns are added in display order,
        ''' since DataGridView on Mono does not reorder by DisplayIndex reliably; the data source is
        ''' set before the data member, as Mono's DataGridView needs.
        ''' </summary>
        Private Sub Attach(ByVal member As String)
            MyBase.DataSource = Nothing
            MyBase.DataMember = ""
            BuildColumns()
            If _dataSource IsNot Nothing Then
                MyBase.DataSource = _dataSource
                If member <> "" Then MyBase.DataMember = member
            End If
            ApplyEditRights()
        End Sub

        ''' <summary>
        ''' One shown column per band-0 column (child relations are not shown), ordered by
        ''' Header.VisiblePosition; unset positions keep list order.
        ''' </summary>
        Private Sub BuildColumns()
            MyBase.Columns.Clear()
            If _layout.Bands.Count = 0 Then Return
            Dim columns As New List(Of UltraGridColumn)
            Dim index As Integer = 0
            For Each column As UltraGridColumn In _layout.Bands(0).Columns
                column.ListIndex = index
                index += 1
                column.GridColumn = Nothing
                If Not column.IsChaptered Then columns.Add(column)
            Next
            For Each column As UltraGridColumn In columns.OrderBy(Function(c) c.OrderPosition).ThenBy(Function(c) c.ListIndex)
                Dim shown As DataGridViewColumn = MakeGridColumn(column)
                column.GridColumn = shown
                MyBase.Columns.Add(shown)
                column.ApplyToGrid()
            Next
        End Sub

        Private Shared Function MakeGridColumn(ByVal column As UltraGridColumn) As DataGridViewColumn
            Dim shown As DataGridViewColumn
            Dim combo As UltraWinEditors.UltraComboEditor = TryCast(column.EditorComponent, UltraWinEditors.UltraComboEditor)
            If combo IsNot Nothing AndAlso combo.DataSource IsNot Nothing Then
                Dim comboColumn As New DataGridViewComboBoxColumn()
                comboColumn.CellTemplate = New ValueListCell()
                comboColumn.DataSource = combo.DataSource
                comboColumn.DisplayMember = combo.DisplayMember
                comboColumn.ValueMember = combo.ValueMember
                shown = comboColumn
            ElseIf column.DataType Is GetType(Boolean) Then
                shown = New DataGridViewCheckBoxColumn()
            Else
                shown = New DataGridViewTextBoxColumn()
            End If
            shown.Name = column.Key
            shown.DataPropertyName = column.Key
            ' DataGridView's automatic sorting orders by one column at a time.
            ' HeaderClickAction.SortMulti, which in UltraGrid lets the user sort by several
            ' columns, has no effect here.
            shown.SortMode = DataGridViewColumnSortMode.Automatic
            Return shown
        End Function

        ''' <summary>
        ''' Called when a band-0 column gets another cell editor or position: the shown columns
        ''' are made again.
        ''' </summary>
        Friend Sub RebuildColumns()
            If _initializing OrElse _layout.Bands.Count = 0 OrElse MyBase.Columns.Count = 0 Then Return
            Dim wasRebinding As Boolean = _rebinding
            _rebinding = True
            Try
                Attach(EffectiveMember())
            Finally
                _rebinding = wasRebinding
            End Try
            ShowRows()
        End Sub

        ''' <summary>
        ''' Band 0's Override, else the layout's, decides editing, deleting and adding rows; a grid
        ''' whose cells can't be updated has no row for adding either.
        ''' </summary>
        Friend Sub ApplyEditRights()
            Dim layoutOverride As UltraGridOverride = _layout.Override
            Dim bandOverride As UltraGridOverride = Nothing
            If _layout.Bands.Count > 0 Then bandOverride = _layout.Bands(0).Override

            Dim update As DefaultableBoolean = Resolve(bandOverride, layoutOverride, Function(o) o.AllowUpdate)
            Dim delete As DefaultableBoolean = Resolve(bandOverride, layoutOverride, Function(o) o.AllowDelete)
            Dim addNew As AllowAddNew = layoutOverride.AllowAddNew
            If bandOverride IsNot Nothing AndAlso bandOverride.AllowAddNew <> AllowAddNew.Default Then addNew = bandOverride.AllowAddNew

            MyBase.ReadOnly = (update = DefaultableBoolean.False)
            AllowUserToDeleteRows = (delete <> DefaultableBoolean.False)
            AllowUserToAddRows = (addNew = AllowAddNew.Yes AndAlso Not MyBase.ReadOnly)
        End Sub

        Private Shared Function Resolve(ByVal first As UltraGridOverride, ByVal second As UltraGridOverride, ByVal getter As Func(Of UltraGridOverride, DefaultableBoolean)) As DefaultableBoolean
            If first IsNot Nothing AndAlso getter(first) <> DefaultableBoolean.Default Then Return getter(first)
            Return getter(second)
        End Function

        Private Sub HookCurrency()
            Dim cm As CurrencyManager = Nothing
            If _dataSource IsNot Nothing Then
                Dim member As String = EffectiveMember()
                Dim provider As ICurrencyManagerProvider = TryCast(_dataSource, ICurrencyManagerProvider)
                If provider IsNot Nothing Then
                    cm = provider.CurrencyManager
                ElseIf BindingContext IsNot Nothing Then
                    cm = TryCast(BindingContext(_dataSource, member), CurrencyManager)
                End If
            End If
            If cm IsNot _currency Then
                If _currency IsNot Nothing Then
                    RemoveHandler _currency.CurrentChanged, AddressOf Currency_CurrentChanged
                    RemoveHandler _currency.ListChanged, AddressOf Currency_ListChanged
                End If
                _currency = cm
                If _currency IsNot Nothing Then
                    AddHandler _currency.CurrentChanged, AddressOf Currency_CurrentChanged
                    AddHandler _currency.ListChanged, AddressOf Currency_ListChanged
                End If
            End If
            _activeRow = ActiveItem(_currency)
        End Sub

        Private Shared Function ActiveItem(ByVal cm As CurrencyManager) As Object
            If cm Is Nothing OrElse cm.Position < 0 OrElse cm.Position >= cm.Count Then Return Nothing
            Dim item As Object = cm.Current
            Dim view As DataRowView = TryCast(item, DataRowView)
            If view IsNot Nothing Then Return view.Row
            Return item
        End Function

        Private Sub Currency_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _rebinding Then Return
            Dim row As Object = ActiveItem(_currency)
            If row Is _activeRow Then Return
            _activeRow = row
            If row IsNot Nothing Then RaiseEvent AfterRowActivate(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Rows added to the bound list, or a new list, meet the filters; any change moves the sums.
        ''' </summary>
        Private Sub Currency_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If _rebinding Then Return
            If e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.ItemAdded Then
                ShowRows()
            Else
                UpdateFooter()
            End If
        End Sub

        ''' <summary>
        ''' Shows the bound rows that meet band 0's column filters and hides the others. The row
        ''' at the list's position can't be hidden: the position moves to the first shown row, and
        ''' where there is none, that row stays.
        ''' </summary>
        Friend Sub ShowRows()
            Dim filters As ColumnFiltersCollection = _layout.Bands(0).ColumnFilters
            Dim shown As New List(Of Boolean)
            Dim first As Integer = -1
            For Each row As DataGridViewRow In Rows
                Dim bound As Boolean = Not row.IsNewRow AndAlso row.DataBoundItem IsNot Nothing
                shown.Add(Not bound OrElse filters.Accepts(row.DataBoundItem))
                If bound AndAlso first < 0 AndAlso shown(row.Index) Then first = row.Index
            Next
            Dim position As Integer = If(_currency Is Nothing, -1, _currency.Position)
            If position >= 0 AndAlso position < shown.Count AndAlso Not shown(position) Then
                If first >= 0 Then _currency.Position = first Else shown(position) = True
            End If
            For i As Integer = 0 To shown.Count - 1
                If Rows(i).Visible <> shown(i) Then Rows(i).Visible = shown(i)
            Next
            UpdateFooter()
        End Sub

        ''' <summary>
        ''' Band 0's summaries, in a line that the grid gives up at its bottom edge: the
        ''' SummaryFooterCaption, then each summary's column caption and sum over the shown rows in
        ''' its DisplayFormat.
        ''' </summary>
        Friend Sub UpdateFooter()
            Dim band As UltraGridBand = _layout.Bands(0)
            If _footer Is Nothing Then
                If band.Summaries.Count = 0 OrElse Parent Is Nothing Then Return
                ' The summaries show in a separate label put into the grid's parent, not in
                ' UltraGrid's summary footer drawn inside the grid under the band's rows. A grid
                ' that has no parent yet gets no label here.
                _footer = New Label With {.AutoSize = False, .Height = FontHeight + 6, .TextAlign = ContentAlignment.MiddleLeft}
                If Dock = DockStyle.None Then
                    _footer.SetBounds(Left, Bottom - _footer.Height, Width, _footer.Height)
                    _footer.Anchor = If((Anchor And AnchorStyles.Bottom) <> 0, AnchorStyles.Bottom, AnchorStyles.Top) Or (Anchor And (AnchorStyles.Left Or AnchorStyles.Right))
                    Height -= _footer.Height
                Else
                    _footer.Dock = DockStyle.Bottom
                End If
                Parent.Controls.Add(_footer)
                ' docked just before the grid, so it takes the strip below it
                Parent.Controls.SetChildIndex(_footer, Parent.Controls.GetChildIndex(Me) + 1)
            End If
            Dim text As New List(Of String) From {band.SummaryFooterCaption}
            For Each summary As SummarySettings In band.Summaries
                text.Add(summary.SourceColumn.ShownCaption.Replace(vbCrLf, " ") & " " & String.Format(If(String.IsNullOrEmpty(summary.DisplayFormat), "{0}", summary.DisplayFormat), ShownSum(summary.SourceColumn)))
            Next
            _footer.Text = String.Join("   ", text)
            _footer.Visible = Visible AndAlso band.Summaries.Count > 0
        End Sub

        Private Function ShownSum(ByVal column As UltraGridColumn) As Decimal
            Dim total As Decimal = 0
            If column.Descriptor Is Nothing Then Return total
            For Each row As DataGridViewRow In Rows
                If row.IsNewRow OrElse Not row.Visible OrElse row.DataBoundItem Is Nothing Then Continue For
                Dim value As Object = column.Descriptor.GetValue(row.DataBoundItem)
                If value IsNot Nothing AndAlso value IsNot DBNull.Value Then total += Convert.ToDecimal(value)
            Next
            Return total
        End Function

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If _footer IsNot Nothing Then UpdateFooter()
        End Sub

        ''' <summary>
        ''' A grid bound before it was put on a form finds its list's position once it has a
        ''' BindingContext.
        ''' </summary>
        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            If Not _rebinding AndAlso Not _initializing Then HookCurrency()
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If Not _rebinding AndAlso Not _initializing AndAlso _currency Is Nothing Then HookCurrency()
        End Sub

        ''' <summary>
        ''' Moving the current cell to another row moves the bound list's position with it.
        ''' </summary>
        Protected Overrides Sub OnCurrentCellChanged(ByVal e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            If _rebinding OrElse _currency Is Nothing OrElse CurrentCell Is Nothing Then Return
            Dim rowIndex As Integer = CurrentCell.RowIndex
            If rowIndex >= 0 AndAlso rowIndex < _currency.Count AndAlso rowIndex <> _currency.Position Then
                _currency.Position = rowIndex
            End If
        End Sub

        ''' <summary>
        ''' A combo cell whose value is not among the combo's items shows the value as it is,
        ''' without an error dialog.
        ''' </summary>
        Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            MyBase.OnDataError(False, e)
        End Sub
    End Class

    ''' <summary>
    ''' The cell of a column whose editor is a bound combo: it shows the DisplayMember of the item
    ''' whose ValueMember is the cell's value and stores the ValueMember of the item picked by its
    ''' shown text (Mono's combo cell does neither by itself).
    ''' </summary>
    Friend Class ValueListCell
        Inherits DataGridViewComboBoxCell

        Private Function FindItem(ByVal member As String, ByVal value As Object) As Object
            If DataSource Is Nothing OrElse value Is Nothing OrElse value Is DBNull.Value Then Return Nothing
            Dim items As IList = TryCast(UltraGrid.ResolveList(DataSource, ""), IList)
            If items Is Nothing Then Return Nothing
            For Each item As Object In items
                Dim prop As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(member, True)
                If prop IsNot Nothing AndAlso String.Equals(Convert.ToString(prop.GetValue(item)), Convert.ToString(value)) Then Return item
            Next
            Return Nothing
        End Function

        Private Shared Function MemberValue(ByVal item As Object, ByVal member As String) As Object
            Return TypeDescriptor.GetProperties(item).Find(member, True).GetValue(item)
        End Function

        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As TypeConverter, ByVal formattedValueTypeConverter As TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            Dim item As Object = FindItem(ValueMember, value)
            If item IsNot Nothing Then Return Convert.ToString(MemberValue(item, DisplayMember))
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            Return Convert.ToString(value)
        End Function

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
            Dim item As Object = FindItem(DisplayMember, formattedValue)
            If item IsNot Nothing Then Return MemberValue(item, ValueMember)
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

    Public Class UltraGridLayout
        Private ReadOnly _grid As UltraGrid
        Private ReadOnly _override As UltraGridOverride
        Private ReadOnly _bands As BandsCollection
        Private ReadOnly _serializer As BandsSerializer

        Friend Sub New(ByVal grid As UltraGrid)
            _grid = grid
            _override = New UltraGridOverride(Me)
            _bands = New BandsCollection()
            _serializer = New BandsSerializer()
            Dim unbound As New UltraGridBand("", -1)
            unbound.Layout = Me
            _bands.Items.Add(unbound)
        End Sub

        Friend ReadOnly Property Grid As UltraGrid
            Get
                Return _grid
            End Get
        End Property

        ''' <summary>
        ''' These layout settings are only stored and none changes the shown DataGridView.
        ''' AutoFitStyle.ResizeAllColumns does not fit the columns to the grid's width,
        ''' ViewStyleBand.OutlookGroupBy and GroupByBox show no group-by box, CaptionVisible shows
        ''' no caption and UseFixedHeaders fixes no columns, as they would in UltraGrid.
        ''' </summary>
        Public Property Appearance As New Appearance()
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionAppearance As New Appearance()
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GroupByBox()
        Public ReadOnly Property EmptyRowSettings As New EmptyRowSettings()
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyleBand As ViewStyleBand
        Public Property AutoFitStyle As AutoFitStyle
        Public Property UseFixedHeaders As Boolean

        Public ReadOnly Property Override As UltraGridOverride
            Get
                Return _override
            End Get
        End Property

        Public ReadOnly Property Bands As BandsCollection
            Get
                Return _bands
            End Get
        End Property

        ''' <summary>
        ''' The designer's predefined bands: their settings apply to the bound band with the same
        ''' key.
        ''' </summary>
        Public ReadOnly Property BandsSerializer As BandsSerializer
            Get
                Return _serializer
            End Get
        End Property

        ''' <summary>
        ''' Makes the bands of a new binding. A band whose key was seen before (or predefined by
        ''' the designer) is kept with its settings.
        ''' </summary>
        Friend Sub LoadBands(ByVal schema As List(Of UltraGrid.BandSchema))
            _bands.Items.Clear()
            For i As Integer = 0 To schema.Count - 1
                Dim key As String = schema(i).Key
                Dim band As UltraGridBand = _serializer.Find(key)
                If band Is Nothing Then
                    band = New UltraGridBand(key, If(i = 0, -1, 0))
                    _serializer.Items.Add(band)
                End If
                band.Layout = Me
                band.Columns.Load(schema(i).Properties)
                _bands.Items.Add(band)
            Next
            If _bands.Items.Count = 0 Then
                Dim unbound As New UltraGridBand("", -1)
                unbound.Layout = Me
                _bands.Items.Add(unbound)
            End If
        End Sub
    End Class

    Public Class BandsSerializer
        Friend ReadOnly Items As New List(Of UltraGridBand)

        Friend Sub New()
        End Sub

        Public Sub Add(ByVal band As UltraGridBand)
            Items.Add(band)
        End Sub

        Friend Function Find(ByVal key As String) As UltraGridBand
            For Each band As UltraGridBand In Items
                If String.Equals(band.Key, key, StringComparison.OrdinalIgnoreCase) Then Return band
            Next
            Return Nothing
        End Function
    End Class

    Public Class BandsCollection
        Friend ReadOnly Items As New List(Of UltraGridBand)

        Friend Sub New()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridBand
            Get
                Return Items(index)
            End Get
        End Property

        Public Function GetEnumerator() As BandEnumerator
            Return New BandEnumerator(Items)
        End Function
    End Class

    Public Class BandEnumerator
        Private ReadOnly _items As List(Of UltraGridBand)
        Private _index As Integer = -1

        Friend Sub New(ByVal items As List(Of UltraGridBand))
            _items = items
        End Sub

        Public Function MoveNext() As Boolean
            _index += 1
            Return _index < _items.Count
        End Function

        Public ReadOnly Property Current As UltraGridBand
            Get
                Return _items(_index)
            End Get
        End Property
    End Class

    Public Class GroupByBox
        Public Property Appearance As New Appearance()
        Public Property BandLabelAppearance As New Appearance()
        Public Property PromptAppearance As New Appearance()
        Public Property BorderStyle As UIElementBorderStyle
        Public Property Prompt As String
    End Class

    Public Class EmptyRowSettings
        ''' <summary>
        ''' ShowEmptyRows is only stored. UltraGrid fills the space below the last row with empty
        ''' rows when it is set, and this stub does not.
        ''' </summary>
        Public Property ShowEmptyRows As Boolean
        Public Property Style As EmptyRowStyle
    End Class

    ''' <summary>
    ''' Settings for a layout or band. AllowUpdate, AllowDelete and AllowAddNew decide the grid's
    ''' editing; the others are kept as given.
    ''' </summary>
    Public Class UltraGridOverride
        Private ReadOnly _layout As UltraGridLayout
        Private ReadOnly _band As UltraGridBand
        Private _allowAddNew As AllowAddNew
        Private _allowDelete As DefaultableBoolean
        Private _allowUpdate As DefaultableBoolean

        Friend Sub New(ByVal layout As UltraGridLayout)
            _layout = layout
        End Sub

        Friend Sub New(ByVal band As UltraGridBand)
            _band = band
        End Sub

        Private Sub EditRightsChanged()
            Dim layout As UltraGridLayout = If(_band IsNot Nothing, _band.Layout, _layout)
            If layout IsNot Nothing Then layout.Grid.ApplyEditRights()
        End Sub

        Public Property AllowAddNew As AllowAddNew
            Get
                Return _allowAddNew
            End Get
            Set(ByVal value As AllowAddNew)
                _allowAddNew = value
                EditRightsChanged()
            End Set
        End Property

        Public Property AllowDelete As DefaultableBoolean
            Get
                Return _allowDelete
            End Get
            Set(ByVal value As DefaultableBoolean)
                _allowDelete = value
                EditRightsChanged()
            End Set
        End Property

        Public Property AllowUpdate As DefaultableBoolean
            Get
                Return _allowUpdate
            End Get
            Set(ByVal value As DefaultableBoolean)
                _allowUpdate = value
                EditRightsChanged()
            End Set
        End Property

        Public Property ActiveCellAppearance As New Appearance()
        Public Property ActiveRowAppearance As New Appearance()
        Public Property CardAreaAppearance As New Appearance()
        Public Property CellAppearance As New Appearance()
        Public Property FilterRowAppearance As New Appearance()
        Public Property FilterRowSelectorAppearance As New Appearance()
        Public Property FixedCellAppearance As New Appearance()
        Public Property FixedRowAppearance As New Appearance()
        Public Property GroupByRowAppearance As New Appearance()
        Public Property HeaderAppearance As New Appearance()
        Public Property RowAppearance As New Appearance()
        Public Property RowSelectorAppearance As New Appearance()
        Public Property TemplateAddRowAppearance As New Appearance()
        ''' <summary>
        ''' AllowRowFiltering and FilterUIType.FilterRow show no filter row here, unlike UltraGrid,
        ''' so only ColumnFilters conditions added in code hide rows. NullText, RowSelectors,
        ''' CellMultiLine, CellClickAction and HeaderClickAction likewise leave the DataGridView as
        ''' it is.
        ''' </summary>
        Public Property AllowGroupBy As DefaultableBoolean
        Public Property AllowMultiCellOperations As AllowMultiCellOperation
        Public Property AllowRowFiltering As DefaultableBoolean
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleHeader As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property CellClickAction As CellClickAction
        Public Property CellMultiLine As DefaultableBoolean
        Public Property CellPadding As Integer
        Public Property FilterEvaluationTrigger As FilterEvaluationTrigger
        Public Property FilterOperatorDefaultValue As FilterOperatorDefaultValue
        Public Property FilterOperatorLocation As FilterOperatorLocation
        Public Property FilterUIType As FilterUIType
        Public Property FixedRowIndicator As FixedRowIndicator
        Public Property FixedRowSortOrder As FixedRowSortOrder
        Public Property FixedRowStyle As FixedRowStyle
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property NullText As String
        Public Property RowSelectorHeaderStyle As RowSelectorHeaderStyle
        Public Property RowSelectorNumberStyle As RowSelectorNumberStyle
        Public Property RowSelectors As DefaultableBoolean
        Public Property RowSelectorStyle As HeaderStyle
    End Class

    Public Class UltraGridBand
        Private ReadOnly _key As String
        Private ReadOnly _columns As ColumnsCollection
        Private ReadOnly _override As UltraGridOverride

        ''' <summary>
        ''' parentIndex is ignored. UltraGrid uses it to name the band's parent band, while here
        ''' band order comes only from the bound list's schema in LoadBands.
        ''' </summary>
        Public Sub New(ByVal key As String, ByVal parentIndex As Integer)
            _key = key
            _columns = New ColumnsCollection(Me)
            _override = New UltraGridOverride(Me)
        End Sub

        Friend ReadOnly Property Key As String
            Get
                Return _key
            End Get
        End Property

        Friend Property Layout As UltraGridLayout

        Public ReadOnly Property Columns As ColumnsCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property Override As UltraGridOverride
            Get
                Return _override
            End Get
        End Property

        Public ReadOnly Property Summaries As New SummarySettingsCollection(Me)
        Public ReadOnly Property ColumnFilters As New ColumnFiltersCollection(Me)
        Public Property SummaryFooterCaption As String
        ''' <summary>
        ''' ColHeaderLines is only stored. UltraGrid gives column headers that many lines of text,
        ''' and this stub does not.
        ''' </summary>
        Public Property ColHeaderLines As Integer

        ''' <summary>
        ''' The grid that shows this band, when it is its band 0.
        ''' </summary>
        Friend ReadOnly Property ShownBy As UltraGrid
            Get
                If Layout Is Nothing OrElse Layout.Bands.Count = 0 OrElse Layout.Bands(0) IsNot Me Then Return Nothing
                Return Layout.Grid
            End Get
        End Property
    End Class

    Public Class ColumnsCollection
        Implements IEnumerable

        Private ReadOnly _band As UltraGridBand
        Private ReadOnly _items As New List(Of UltraGridColumn)
        Private ReadOnly _known As New Dictionary(Of String, UltraGridColumn)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal band As UltraGridBand)
            _band = band
        End Sub

        Public Sub AddRange(ByVal columns As Object())
            For Each column As UltraGridColumn In columns
                column.Band = _band
                _items.Add(column)
                _known(column.Key) = column
            Next
        End Sub

        ''' <summary>
        ''' Takes the columns of a bound list; a column already known by key keeps its settings.
        ''' </summary>
        Friend Sub Load(ByVal props As PropertyDescriptorCollection)
            _items.Clear()
            For Each prop As PropertyDescriptor In props
                Dim column As UltraGridColumn = Nothing
                If Not _known.TryGetValue(prop.Name, column) Then
                    column = New UltraGridColumn(prop.Name)
                    _known(prop.Name) = column
                End If
                column.Band = _band
                column.Descriptor = prop
                column.DataType = prop.PropertyType
                column.IsChaptered = UltraGrid.IsChildList(prop)
                _items.Add(column)
            Next
        End Sub

        Public Function Contains(ByVal key As String) As Boolean
            Return Find(key) IsNot Nothing
        End Function

        Default Public ReadOnly Property Item(ByVal key As String) As UltraGridColumn
            Get
                Dim column As UltraGridColumn = Find(key)
                If column Is Nothing Then Throw New ArgumentException("Key not found: " & key, "key")
                Return column
            End Get
        End Property

        Private Function Find(ByVal key As String) As UltraGridColumn
            For Each column As UltraGridColumn In _items
                If String.Equals(column.Key, key, StringComparison.OrdinalIgnoreCase) Then Return column
            Next
            Return Nothing
        End Function

        Public Function GetEnumerator() As ColumnEnumerator
            Return New ColumnEnumerator(_items.ToArray())
        End Function

        Private Function GetObjectEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class ColumnEnumerator
        Implements IEnumerator

        Private ReadOnly _items As UltraGridColumn()
        Private _index As Integer = -1

        Friend Sub New(ByVal items As UltraGridColumn())
            _items = items
        End Sub

        Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
            _index += 1
            Return _index < _items.Length
        End Function

        Public ReadOnly Property Current As UltraGridColumn
            Get
                Return _items(_index)
            End Get
        End Property

        Private ReadOnly Property CurrentObject As Object Implements IEnumerator.Current
            Get
                Return Current
            End Get
        End Property

        Private Sub Reset() Implements IEnumerator.Reset
            _index = -1
        End Sub
    End Class

    Public Class ColumnHeader
        Private ReadOnly _column As UltraGridColumn
        Private _caption As String
        Private _visiblePosition As Integer = -1

        Friend Sub New(ByVal column As UltraGridColumn)
            _column = column
        End Sub

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                _column.ApplyToGrid()
            End Set
        End Property

        Public Property VisiblePosition As Integer
            Get
                Return _visiblePosition
            End Get
            Set(ByVal value As Integer)
                _visiblePosition = value
                Dim grid As UltraGrid = _column.ShownBy
                If grid IsNot Nothing Then grid.RebuildColumns()
            End Set
        End Property
    End Class

    Public Class UltraGridColumn
        Private ReadOnly _key As String
        Private ReadOnly _header As ColumnHeader
        Private _hidden As Boolean
        Private _width As Integer
        Private _format As String
        Private _editorComponent As Object

        Public Sub New(ByVal key As String)
            _key = key
            _header = New ColumnHeader(Me)
        End Sub

        Public ReadOnly Property Key As String
            Get
                Return _key
            End Get
        End Property

        Public ReadOnly Property Header As ColumnHeader
            Get
                Return _header
            End Get
        End Property

        Public Property Hidden As Boolean
            Get
                Return _hidden
            End Get
            Set(ByVal value As Boolean)
                _hidden = value
                ApplyToGrid()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                ApplyToGrid()
            End Set
        End Property

        Public Property Format As String
            Get
                Return _format
            End Get
            Set(ByVal value As String)
                _format = value
                ApplyToGrid()
            End Set
        End Property

        ''' <summary>
        ''' An UltraComboEditor with a DataSource makes the shown column a combo of its items.
        ''' </summary>
        Public Property EditorComponent As Object
            Get
                Return _editorComponent
            End Get
            Set(ByVal value As Object)
                If value Is _editorComponent Then Return
                _editorComponent = value
                Dim grid As UltraGrid = ShownBy
                If grid IsNot Nothing Then grid.RebuildColumns()
            End Set
        End Property

        Public Property CellAppearance As New Appearance()
        ''' <summary>
        ''' CellActivation, CellDisplayStyle and AutoCompleteMode are only stored. Whether a cell
        ''' can be edited here depends only on the Override's AllowUpdate, not on the column's
        ''' activation as in UltraGrid.
        ''' </summary>
        Public Property CellActivation As Activation
        Public Property CellClickAction As CellClickAction
        Public Property CellDisplayStyle As CellDisplayStyle
        Public Property AutoCompleteMode As AutoCompleteMode

        Friend Property Band As UltraGridBand
        Friend Property Descriptor As PropertyDescriptor
        Friend Property DataType As Type
        Friend Property IsChaptered As Boolean
        Friend Property ListIndex As Integer
        Friend Property GridColumn As DataGridViewColumn

        Friend ReadOnly Property OrderPosition As Integer
            Get
                If _header.VisiblePosition >= 0 Then Return _header.VisiblePosition
                Return ListIndex
            End Get
        End Property

        Friend ReadOnly Property ShownBy As UltraGrid
            Get
                If Band Is Nothing Then Return Nothing
                Return Band.ShownBy
            End Get
        End Property

        ''' <summary>
        ''' The caption shown: Header.Caption, else the key.
        ''' </summary>
        Friend ReadOnly Property ShownCaption As String
            Get
                If String.IsNullOrEmpty(_header.Caption) Then Return _key
                Return _header.Caption
            End Get
        End Property

        Friend Sub ApplyToGrid()
            If GridColumn Is Nothing OrElse ShownBy Is Nothing Then Return
            GridColumn.Visible = Not _hidden
            GridColumn.HeaderText = ShownCaption
            If _width > 0 Then GridColumn.Width = _width
            GridColumn.DefaultCellStyle.Format = If(_format, "")
        End Sub
    End Class

    Public Class SummarySettings
        Private ReadOnly _key As String

        Friend Sub New(ByVal key As String, ByVal type As SummaryType, ByVal column As UltraGridColumn)
            _key = key
            ' The type is kept, but UpdateFooter shows a sum over the shown rows whatever the type
            ' is.
            SummaryType = type
            SourceColumn = column
        End Sub

        Friend ReadOnly Property SummaryType As SummaryType
        Friend ReadOnly Property SourceColumn As UltraGridColumn
        ''' <summary>
        ''' The summary's Appearance is only stored and does not style the footer label.
        ''' </summary>
        Public ReadOnly Property Appearance As New Appearance()

        Private _displayFormat As String

        Public Property DisplayFormat As String
            Get
                Return _displayFormat
            End Get
            Set(ByVal value As String)
                _displayFormat = value
                Dim grid As UltraGrid = SourceColumn.ShownBy
                If grid IsNot Nothing Then grid.UpdateFooter()
            End Set
        End Property
    End Class

    Public Class SummarySettingsCollection
        Implements IEnumerable

        Private ReadOnly _band As UltraGridBand
        Private ReadOnly _items As New List(Of SummarySettings)

        Friend Sub New(ByVal band As UltraGridBand)
            _band = band
        End Sub

        Public Function Add(ByVal key As String, ByVal summaryType As SummaryType, ByVal sourceColumn As UltraGridColumn) As SummarySettings
            Dim summary As New SummarySettings(key, summaryType, sourceColumn)
            _items.Add(summary)
            Changed()
            Return summary
        End Function

        Public Sub Clear()
            _items.Clear()
            Changed()
        End Sub

        Private Sub Changed()
            Dim grid As UltraGrid = _band.ShownBy
            If grid IsNot Nothing Then grid.UpdateFooter()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As SummarySettings
            Get
                Return _items(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class ColumnFiltersCollection
        Private ReadOnly _band As UltraGridBand
        Private ReadOnly _items As New Dictionary(Of String, ColumnFilter)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal band As UltraGridBand)
            _band = band
        End Sub

        Default Public ReadOnly Property Item(ByVal key As String) As ColumnFilter
            Get
                Dim filter As ColumnFilter = Nothing
                If Not _items.TryGetValue(key, filter) Then
                    filter = New ColumnFilter(_band)
                    _items(key) = filter
                End If
                Return filter
            End Get
        End Property

        ''' <summary>
        ''' A bound item is shown when its value in each filtered column meets all that column's
        ''' conditions.
        ''' </summary>
        Friend Function Accepts(ByVal item As Object) As Boolean
            For Each filter As KeyValuePair(Of String, ColumnFilter) In _items
                If Not _band.Columns.Contains(filter.Key) Then Continue For
                Dim descriptor As PropertyDescriptor = _band.Columns(filter.Key).Descriptor
                If descriptor IsNot Nothing AndAlso Not filter.Value.FilterConditions.Accepts(descriptor.GetValue(item)) Then Return False
            Next
            Return True
        End Function
    End Class

    Public Class ColumnFilter
        Friend Sub New(ByVal band As UltraGridBand)
            FilterConditions = New FilterConditionsCollection(band)
        End Sub

        Public ReadOnly Property FilterConditions As FilterConditionsCollection
    End Class

    Public Class FilterConditionsCollection
        Private ReadOnly _band As UltraGridBand
        Private ReadOnly _items As New List(Of KeyValuePair(Of FilterComparisionOperator, Object))

        Friend Sub New(ByVal band As UltraGridBand)
            _band = band
        End Sub

        Public Sub Add(ByVal comparisionOperator As FilterComparisionOperator, ByVal compareValue As Object)
            _items.Add(New KeyValuePair(Of FilterComparisionOperator, Object)(comparisionOperator, compareValue))
            Dim grid As UltraGrid = _band.ShownBy
            If grid IsNot Nothing Then grid.ShowRows()
        End Sub

        ''' <summary>
        ''' Match: the value's text holds a match of the regular expression, case aside.
        ''' </summary>
        Friend Function Accepts(ByVal value As Object) As Boolean
            For Each condition As KeyValuePair(Of FilterComparisionOperator, Object) In _items
                If condition.Key = FilterComparisionOperator.Match AndAlso
                   Not Text.RegularExpressions.Regex.IsMatch(Convert.ToString(value), Convert.ToString(condition.Value), Text.RegularExpressions.RegexOptions.IgnoreCase) Then Return False
            Next
            Return True
        End Function
    End Class

End Namespace
