' Stands in for the Infragistics grid-to-Excel exporter that src uses. Built on
' System.Windows.Forms (the grid's shown rows) and NPOI (the workbook's cells).

Imports NPOI.SS.UserModel
Imports Infragistics.Documents.Excel

Namespace Infragistics.Win.UltraWinGrid.ExcelExport

    ''' <summary>
    ''' Writes a grid into a workbook's first worksheet (one is added when there is none): a header
    ''' row with the caption (else the key) of each visible band-0 column in VisiblePosition order,
    ''' then one row per shown grid row. Numbers are written as numbers, dates as dates.
    ''' </summary>
    Public Class UltraGridExcelExporter
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            MyBase.New()
            container.Add(Me)
        End Sub

        Public Sub Export(ByVal grid As UltraGrid, ByVal workbook As Workbook)
            Dim worksheet As Worksheet
            If workbook.Worksheets.Count = 0 Then
                worksheet = workbook.Worksheets.Add("Sheet1")
            Else
                worksheet = workbook.Worksheets(0)
            End If
            Dim sheet As ISheet = worksheet.Sheet
            Dim book As IWorkbook = workbook.Book

            Dim columns As New List(Of UltraGridColumn)
            Dim index As Integer = 0
            ' Only band 0 is read, so rows of child bands never reach the sheet; the Infragistics
            ' exporter also writes the rows of child bands below their parent rows.
            For Each column As UltraGridColumn In grid.DisplayLayout.Bands(0).Columns
                column.ListIndex = index
                index += 1
                If Not column.Hidden AndAlso Not column.IsChaptered Then columns.Add(column)
            Next
            columns = columns.OrderBy(Function(c) c.OrderPosition).ThenBy(Function(c) c.ListIndex).ToList()

            Dim headerStyle As ICellStyle = book.CreateCellStyle()
            Dim headerFont As IFont = book.CreateFont()
            headerFont.IsBold = True
            headerStyle.SetFont(headerFont)
            Dim dateStyle As ICellStyle = book.CreateCellStyle()
            dateStyle.DataFormat = book.CreateDataFormat().GetFormat("dd.mm.yyyy")

            Dim header As IRow = sheet.CreateRow(0)
            For i As Integer = 0 To columns.Count - 1
                Dim cell As ICell = header.CreateCell(i)
                cell.SetCellValue(columns(i).ShownCaption)
                cell.CellStyle = headerStyle
            Next

            Dim rowIndex As Integer = 1
            For Each shown As DataGridViewRow In grid.Rows
                If shown.IsNewRow OrElse Not shown.Visible OrElse shown.DataBoundItem Is Nothing Then Continue For
                Dim row As IRow = sheet.CreateRow(rowIndex)
                rowIndex += 1
                For i As Integer = 0 To columns.Count - 1
                    Dim descriptor As PropertyDescriptor = columns(i).Descriptor
                    If descriptor Is Nothing Then Continue For
                    Dim value As Object = descriptor.GetValue(shown.DataBoundItem)
                    If value Is Nothing OrElse value Is DBNull.Value Then Continue For
                    Dim cell As ICell = row.CreateCell(i)
                    If TypeOf value Is Date Then
                        cell.SetCellValue(DirectCast(value, Date))
                        cell.CellStyle = dateStyle
                    ElseIf TypeOf value Is Boolean Then
                        cell.SetCellValue(DirectCast(value, Boolean))
                    ElseIf IsNumber(value) Then
                        cell.SetCellValue(Convert.ToDouble(value))
                    Else
                        cell.SetCellValue(value.ToString())
                    End If
                Next
            Next
        End Sub

        Private Shared Function IsNumber(ByVal value As Object) As Boolean
            Select Case Type.GetTypeCode(value.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Return True
            End Select
            Return False
        End Function
    End Class

End Namespace
