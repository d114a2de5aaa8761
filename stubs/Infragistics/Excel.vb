' Stands in for Infragistics.Documents.Excel as src uses it, built on NPOI: a workbook is read
' from .xls or .xlsx, its cells give their values (a Double for a number, a String for text,
' Nothing for an empty or missing cell) and the bold/italic of their font; a new workbook is
' saved in the .xls format.

Imports NPOI.SS.UserModel
Imports NPOI.HSSF.UserModel

Namespace Infragistics.Documents.Excel

    Public Enum ExcelDefaultableBoolean
        [Default] = 0
        [True] = 1
        ''' <summary>
        ''' Only True or False comes out, with False also for a cell that has no font. Infragistics
        ''' can also give Default, for a bold or italic setting that the cell's format leaves unset.
        ''' </summary>
        [False] = 2
    End Enum

    Public Class Workbook
        Private ReadOnly _book As IWorkbook
        Private ReadOnly _worksheets As WorksheetCollection

        ''' <summary>
        ''' A new, empty workbook in the .xls format.
        ''' </summary>
        Public Sub New()
            Me.New(New HSSFWorkbook())
        End Sub

        Private Sub New(ByVal book As IWorkbook)
            _book = book
            _worksheets = New WorksheetCollection(Me)
        End Sub

        ''' <summary>
        ''' Reads an .xls or .xlsx file; the format is told from its content.
        ''' </summary>
        Public Shared Function Load(ByVal fileName As String) As Workbook
            Dim bytes As Byte() = IO.File.ReadAllBytes(fileName)
            Using stream As New IO.MemoryStream(bytes)
                Return New Workbook(WorkbookFactory.Create(stream))
            End Using
        End Function

        Public ReadOnly Property Worksheets As WorksheetCollection
            Get
                Return _worksheets
            End Get
        End Property

        Public Sub Save(ByVal fileName As String)
            Using stream As New IO.FileStream(fileName, IO.FileMode.Create, IO.FileAccess.Write)
                _book.Write(stream)
            End Using
        End Sub

        Friend ReadOnly Property Book As IWorkbook
            Get
                Return _book
            End Get
        End Property
    End Class

    Public Class WorksheetCollection
        Private ReadOnly _workbook As Workbook

        Friend Sub New(ByVal workbook As Workbook)
            _workbook = workbook
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Worksheet
            Get
                Return New Worksheet(_workbook, _workbook.Book.GetSheetAt(index))
            End Get
        End Property

        Public Function Add(ByVal name As String) As Worksheet
            Return New Worksheet(_workbook, _workbook.Book.CreateSheet(name))
        End Function

        Friend ReadOnly Property Count As Integer
            Get
                Return _workbook.Book.NumberOfSheets
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly _workbook As Workbook
        Private ReadOnly _sheet As ISheet

        Friend Sub New(ByVal workbook As Workbook, ByVal sheet As ISheet)
            _workbook = workbook
            _sheet = sheet
        End Sub

        Friend ReadOnly Property Sheet As ISheet
            Get
                Return _sheet
            End Get
        End Property

        Friend ReadOnly Property Workbook As Workbook
            Get
                Return _workbook
            End Get
        End Property

        ''' <summary>
        ''' The rows that hold cells, in order; Rows(i) is row i whether or not it holds any.
        ''' </summary>
        Public ReadOnly Property Rows As WorksheetRowCollection
            Get
                Return New WorksheetRowCollection(Me)
            End Get
        End Property

        ''' <summary>
        ''' The columns that hold cells in any row, in order.
        ''' </summary>
        Public ReadOnly Property Columns As WorksheetColumnCollection
            Get
                Return New WorksheetColumnCollection(Me)
            End Get
        End Property

        ''' <summary>
        ''' The cell at an A1-style address.
        ''' </summary>
        Public Function GetCell(ByVal address As String) As WorksheetCell
            Dim reference As New NPOI.SS.Util.CellReference(address)
            Return New WorksheetCell(Me, reference.Row, reference.Col)
        End Function
    End Class

    Public Class WorksheetRowCollection
        Implements IEnumerable

        Private ReadOnly _worksheet As Worksheet

        Friend Sub New(ByVal worksheet As Worksheet)
            _worksheet = worksheet
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As WorksheetRow
            Get
                Return New WorksheetRow(_worksheet, index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim rows As New List(Of WorksheetRow)
            Dim sheet As ISheet = _worksheet.Sheet
            For i As Integer = Math.Max(sheet.FirstRowNum, 0) To sheet.LastRowNum
                Dim row As IRow = sheet.GetRow(i)
                If row IsNot Nothing AndAlso row.PhysicalNumberOfCells > 0 Then rows.Add(New WorksheetRow(_worksheet, i))
            Next
            Return rows.GetEnumerator()
        End Function
    End Class

    Public Class WorksheetColumnCollection
        Implements IEnumerable

        Private ReadOnly _worksheet As Worksheet

        Friend Sub New(ByVal worksheet As Worksheet)
            _worksheet = worksheet
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim indexes As New SortedSet(Of Integer)
            Dim sheet As ISheet = _worksheet.Sheet
            For i As Integer = Math.Max(sheet.FirstRowNum, 0) To sheet.LastRowNum
                Dim row As IRow = sheet.GetRow(i)
                If row Is Nothing Then Continue For
                For Each cell As ICell In row.Cells
                    indexes.Add(cell.ColumnIndex)
                Next
            Next
            Return indexes.Select(Function(index) New WorksheetColumn(index)).ToList().GetEnumerator()
        End Function
    End Class

    Public Class WorksheetColumn
        Private ReadOnly _index As Integer

        Friend Sub New(ByVal index As Integer)
            _index = index
        End Sub

        Public ReadOnly Property Index As Integer
            Get
                Return _index
            End Get
        End Property
    End Class

    Public Class WorksheetRow
        Private ReadOnly _worksheet As Worksheet
        Private ReadOnly _index As Integer

        Friend Sub New(ByVal worksheet As Worksheet, ByVal index As Integer)
            _worksheet = worksheet
            _index = index
        End Sub

        Public ReadOnly Property Index As Integer
            Get
                Return _index
            End Get
        End Property

        Public ReadOnly Property Cells As WorksheetCellCollection
            Get
                Return New WorksheetCellCollection(_worksheet, _index)
            End Get
        End Property
    End Class

    Public Class WorksheetCellCollection
        Private ReadOnly _worksheet As Worksheet
        Private ReadOnly _rowIndex As Integer

        Friend Sub New(ByVal worksheet As Worksheet, ByVal rowIndex As Integer)
            _worksheet = worksheet
            _rowIndex = rowIndex
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As WorksheetCell
            Get
                Return New WorksheetCell(_worksheet, _rowIndex, index)
            End Get
        End Property
    End Class

    Public Class WorksheetCell
        Private ReadOnly _worksheet As Worksheet
        Private ReadOnly _rowIndex As Integer
        Private ReadOnly _columnIndex As Integer

        Friend Sub New(ByVal worksheet As Worksheet, ByVal rowIndex As Integer, ByVal columnIndex As Integer)
            _worksheet = worksheet
            _rowIndex = rowIndex
            _columnIndex = columnIndex
        End Sub

        Private Function FindCell() As ICell
            If _rowIndex < 0 OrElse _columnIndex < 0 Then Return Nothing
            Dim row As IRow = _worksheet.Sheet.GetRow(_rowIndex)
            If row Is Nothing Then Return Nothing
            Return row.GetCell(_columnIndex)
        End Function

        ''' <summary>
        ''' A Double for a number (dates too, as serial numbers), a String for text, a Boolean for
        ''' a logical value; a formula gives its last result. Nothing for an empty or missing cell
        ''' (an empty text counts as empty).
        ''' </summary>
        Public ReadOnly Property Value As Object
            Get
                Dim cell As ICell = FindCell()
                If cell Is Nothing Then Return Nothing
                Dim type As CellType = cell.CellType
                If type = CellType.Formula Then type = cell.CachedFormulaResultType
                Select Case type
                    Case CellType.Numeric
                        Return cell.NumericCellValue
                    Case CellType.String
                        If String.IsNullOrEmpty(cell.StringCellValue) Then Return Nothing
                        Return cell.StringCellValue
                    Case CellType.Boolean
                        Return cell.BooleanCellValue
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        Public ReadOnly Property CellFormat As WorksheetCellFormat
            Get
                Dim cell As ICell = FindCell()
                Dim font As IFont = Nothing
                If cell IsNot Nothing AndAlso cell.CellStyle IsNot Nothing Then
                    font = cell.CellStyle.GetFont(_worksheet.Workbook.Book)
                End If
                Return New WorksheetCellFormat(New WorkbookFont(font))
            End Get
        End Property
    End Class

    Public Class WorksheetCellFormat
        Private ReadOnly _font As WorkbookFont

        Friend Sub New(ByVal font As WorkbookFont)
            _font = font
        End Sub

        Public ReadOnly Property Font As WorkbookFont
            Get
                Return _font
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A cell's font as read from the file.
    ''' </summary>
    Public Class WorkbookFont
        Private ReadOnly _font As IFont

        Friend Sub New(ByVal font As IFont)
            _font = font
        End Sub

        Public ReadOnly Property Bold As ExcelDefaultableBoolean
            Get
                Return If(_font IsNot Nothing AndAlso _font.IsBold, ExcelDefaultableBoolean.True, ExcelDefaultableBoolean.False)
            End Get
        End Property

        Public ReadOnly Property Italic As ExcelDefaultableBoolean
            Get
                Return If(_font IsNot Nothing AndAlso _font.IsItalic, ExcelDefaultableBoolean.True, ExcelDefaultableBoolean.False)
            End Get
        End Property
    End Class

End Namespace
