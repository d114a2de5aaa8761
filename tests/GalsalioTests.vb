Imports DominoConverter
Imports NPOI.SS.UserModel

''' <summary>
''' Galsalio: an Excel pay sheet into pay rows, and "Domino" into PLACE_PODSTA of dsPrometi.xml,
''' run on a copy of stubs/Domino as the ERP leaves it in the /PATH folder.
''' </summary>
Public Class GalsalioTests
    Implements IDisposable

    Private Shared ReadOnly Scratch As String = Path.Combine(Path.GetTempPath(), "galsalio-tests")

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(Scratch) Then Directory.Delete(Scratch, True)
    End Sub

    ''' <summary>A fresh copy of stubs/Domino.</summary>
    Private Shared Function HandOver() As String
        Dim root = Path.GetDirectoryName(GetType(GalsalioTests).Assembly.Location)
        Do Until Directory.Exists(Path.Combine(root, "stubs", "Domino"))
            root = Path.GetDirectoryName(root)
        Loop
        Dim source = Path.Combine(root, "stubs", "Domino")
        Dim target = Path.Combine(Scratch, Guid.NewGuid().ToString("N"))
        For Each file In Directory.GetFiles(source, "*", SearchOption.AllDirectories)
            Dim copy = target & file.Substring(source.Length)
            Directory.CreateDirectory(Path.GetDirectoryName(copy))
            IO.File.Copy(file, copy)
        Next
        Return target
    End Function

    ''' <summary>A cell value written in a bold (or else italic) font.</summary>
    Private Class Styled
        Public Value As Object, Bold As Boolean
    End Class

    Private Shared Function B(value As Object) As Object
        Return New Styled With {.Value = value, .Bold = True}
    End Function

    Private Shared Function I(value As Object) As Object
        Return New Styled With {.Value = value}
    End Function

    ''' <summary>Writes the rows into the first sheet of a new .xls or .xlsx file (Nothing = no cell).</summary>
    Private Shared Function Sheet(file As String, ParamArray rows()() As Object) As String
        Dim book As IWorkbook = If(file.EndsWith(".xlsx"), CType(New NPOI.XSSF.UserModel.XSSFWorkbook(), IWorkbook), New NPOI.HSSF.UserModel.HSSFWorkbook())
        Dim fonts = {True, False}.ToDictionary(Function(bold) bold, Function(bold)
                                                                     Dim style = book.CreateCellStyle()
                                                                     Dim font = book.CreateFont()
                                                                     If bold Then font.IsBold = True Else font.IsItalic = True
                                                                     style.SetFont(font)
                                                                     Return style
                                                                 End Function)
        Dim ws = book.CreateSheet("Obračun")
        For r = 0 To rows.Length - 1
            Dim row = ws.CreateRow(r)
            For c = 0 To rows(r).Length - 1
                Dim value = rows(r)(c)
                If value Is Nothing Then Continue For
                Dim cell = row.CreateCell(c)
                Dim styled = TryCast(value, Styled)
                If styled IsNot Nothing Then cell.CellStyle = fonts(styled.Bold) : value = styled.Value
                If TypeOf value Is String Then cell.SetCellValue(CStr(value)) Else cell.SetCellValue(CDbl(value))
            Next
        Next
        book.CreateSheet("Drugi").CreateRow(0).CreateCell(0).SetCellValue("nije MT")
        Using stream As New FileStream(file, FileMode.Create)
            book.Write(stream)
        End Using
        Return file
    End Function

    ''' <summary>
    ''' Two employees for January 2024 (Excel serials 45292..45322): plain hours under 100 with an
    ''' ST-100 bonus, italic sick-leave pay under 300 with its hours in the "*" column to its left,
    ''' bold amounts under 400; a totals row without MT.
    ''' </summary>
    Private Shared Function PaySheet(file As String, Optional surname As String = "Horvat") As String
        Return Sheet(file,
                     {"MT", "Šifra", "Prezime", "Ime", "OIB", "Satnica", "Sati", "Od", "Do", "100", "ST-100", "*", "300", "400"},
                     {"01", "101", surname, "Ana", "12345678903", 10, 176, 45292, 45322, 160, 0.1, 16, I(250.5), B(500)},
                     {"02", "102", "Kovač", "Ivo", "98765432106", 12.345, 7.5, 45292, 45322, 7.5, Nothing, Nothing, Nothing, B(100)},
                     {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 183.5, Nothing, Nothing, 167.5, Nothing, 16, 250.5, 600})
    End Function

    ''' <summary>Galsalio started as Main starts it.</summary>
    Private Shared Function Galsalio(dir As String) As Galsalio
        Dim form As New Galsalio With {.DataPath = dir & "\", .WaitForExit = True, .TargetType = ConvertAndImportTargetType.Place}
        Gui.Open(form)
        Return form
    End Function

    Private Shared Function Lines(rows As IEnumerable(Of DataRow), ParamArray columns() As String) As String()
        Return rows.Select(Function(r) String.Join("|", columns.Select(Function(c) Convert.ToString(r(c))))).ToArray()
    End Function

    Private Shared Function GridRows(form As Galsalio) As IEnumerable(Of DataRow)
        Return CType(form.UltraGrid1.DataSource, BindingSource).List.Cast(Of DataRowView)().Select(Function(v) v.Row)
    End Function

    <Fact>
    Public Sub Izbor_turns_plain_italic_and_bold_pay_cells_into_grid_rows()
        Gui.Run(Sub()
                    Dim dir = HandOver()
                    Dim form = Galsalio(dir)
                    Gui.Answer(PaySheet(Path.Combine(dir, "place.xlsx")))
                    Gui.Press(form, "Izbor datoteke")
                    Assert.Empty(Gui.Messages)
                    ' Plain: hours at the base rate of column F, with the ST- fraction as percent.
                    ' Italic: an amount with the hours to its left. Bold: an amount only.
                    Assert.Equal({"01|101|Horvat Ana|100|0|10|160|10,0",
                                  "01|101|Horvat Ana|300|250,5|0|16|0",
                                  "01|101|Horvat Ana|400|500|0|0|0",
                                  "02|102|Kovač Ivo|100|0|12,345|7,5|0",
                                  "02|102|Kovač Ivo|400|100|0|0|0"},
                                 Lines(GridRows(form), "MT", "RADNIK_SIFRA", "RADNIK_PREZIME_IME", "NAKNADE_PLACE_SIFRA", "IZNOS", "OSNOVNA_SATNICA", "SATI", "STIMULACIJA_POSTO"))
                    Assert.All(GridRows(form), Sub(r) Assert.Equal(New Date(2024, 1, 1) & "|" & New Date(2024, 1, 31), r("DATUMOD") & "|" & r("DATUMDO")))
                End Sub)
    End Sub

    <Fact>
    Public Sub Izbor_refuses_a_sheet_without_MT_in_A1()
        Gui.Run(Sub()
                    Dim dir = HandOver()
                    Dim form = Galsalio(dir)
                    Gui.Answer(Sheet(Path.Combine(dir, "place.xls"),
                                     {"Mjesto", "Šifra", "Prezime", "Ime", "OIB", "Satnica", "Sati", "Od", "Do", "100"},
                                     {"01", "101", "Horvat", "Ana", "12345678903", 10, 160, 45292, 45322, 160}))
                    Gui.Press(form, "Izbor datoteke")
                    Assert.Equal("Datoteka nije ispravna. Kolona A1 mora biti mjesto troška.", Gui.Messages.Single())
                    Assert.Empty(GridRows(form))
                End Sub)
    End Sub

End Class
