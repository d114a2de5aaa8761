Imports System.Data.SqlClient
Imports DominoConverter
Imports NPOI.SS.UserModel

''' <summary>
''' Galsalio: an Excel pay sheet into pay rows, and "Domino" into PLACE_PODSTA of dsPrometi.xml,
''' run on a copy of stubs/Domino as the ERP leaves it in the /PATH folder.
''' </summary>
Public Class GalsalioTests
    ''' <summary>A cell value written in a bold (or else italic) font.</summary>
    Private Class Styled
        Public Value As Object, Bold As Boolean
    End Class

    ''' <summary>
    ''' Returns Object so a bold cell can sit among plain values in the Object row arrays passed to
    ''' Sheet.
    ''' </summary>
    Private Shared Function B(value As Object) As Object
        Return New Styled With {.Value = value, .Bold = True}
    End Function

    ''' <summary>
    ''' Bold keeps its default of False, which Sheet turns into an italic font.
    ''' </summary>
    Private Shared Function I(value As Object) As Object
        Return New Styled With {.Value = value}
    End Function

    ''' <summary>Writes the rows into the first sheet of a new .xls or .xlsx file (Nothing = no cell).</summary>
    Private Shared Function Sheet(file As String, ParamArray rows()() As Object) As String
        ' Only a name ending in .xlsx gets the XSSF workbook; every other name, .xls included,
        ' gets the older HSSF format.
        Dim book As IWorkbook = If(file.EndsWith(".xlsx"), CType(New NPOI.XSSF.UserModel.XSSFWorkbook(), IWorkbook), New NPOI.HSSF.UserModel.HSSFWorkbook())
        ' Builds exactly two cell styles per workbook, keyed by the bold flag, so every styled
        ' cell shares one of them instead of creating a style per cell.
        Dim fonts = {True, False}.ToDictionary(Function(bold) bold, Function(bold)
                                                                     Dim style = book.CreateCellStyle()
                                                                     Dim font = book.CreateFont()
                                                                     If bold Then font.IsBold = True Else font.IsItalic = True
                                                                     style.SetFont(font)
                                                                     Return style
                                                                 End Function)
        ' The pay data goes into the sheet created first; the sheet added after the loop holds
        ' only text that is not MT in A1.
        Dim ws = book.CreateSheet("Obračun")
        For r = 0 To rows.Length - 1
            Dim row = ws.CreateRow(r)
            For c = 0 To rows(r).Length - 1
                Dim value = rows(r)(c)
                ' Nothing leaves the cell uncreated rather than empty, so readers of the file find
                ' no cell at all there, as in the totals row's first columns.
                If value Is Nothing Then Continue For
                Dim cell = row.CreateCell(c)
                Dim styled = TryCast(value, Styled)
                ' The style is taken from the wrapper before the value is unwrapped, so the next
                ' line writes the inner value and not the Styled object.
                If styled IsNot Nothing Then cell.CellStyle = fonts(styled.Bold) : value = styled.Value
                ' Everything that is not a String goes through CDbl, so integers, decimals like
                ' 12.345 and date serials like 45292 all become numeric cells.
                If TypeOf value Is String Then cell.SetCellValue(CStr(value)) Else cell.SetCellValue(CDbl(value))
            Next
        Next
        ' A second sheet whose A1 is not MT, so the workbook holds more than the pay sheet.
        book.CreateSheet("Drugi").CreateRow(0).CreateCell(0).SetCellValue("nije MT")
        ' FileMode.Create replaces an existing file, so a test can write the same path again.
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
        ' The first employee has 160 plain hours under 100 with an ST-100 fraction of 0.1, 16
        ' hours in the "*" column left of an italic 250.5 under 300, and a bold 500 under 400. The
        ' second has rate 12.345, 7.5 plain hours, no bonus and a bold 100. The surname argument
        ' lets a test make the first name disagree with the database.
        Return Sheet(file,
                     {"MT", "Šifra", "Prezime", "Ime", "OIB", "Satnica", "Sati", "Od", "Do", "100", "ST-100", "*", "300", "400"},
                     {"01", "101", surname, "Ana", "12345678903", 10, 176, 45292, 45322, 160, 0.1, 16, I(250.5), B(500)},
                     {"02", "102", "Kovač", "Ivo", "98765432106", 12.345, 7.5, 45292, 45322, 7.5, Nothing, Nothing, Nothing, B(100)},
                     {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 183.5, Nothing, Nothing, 167.5, Nothing, 16, 250.5, 600})
    End Function

    ''' <summary>Galsalio started as Main starts it.</summary>
    Private Shared Function Galsalio(dir As String) As Galsalio
        ' The object initializer sets DataPath, WaitForExit and TargetType before Gui.Open runs,
        ' so they are in place when the form loads.
        Dim form As New Galsalio With {.DataPath = dir & "\", .WaitForExit = True, .TargetType = ConvertAndImportTargetType.Place}
        Gui.Open(form)
        Return form
    End Function

    ''' <summary>
    ''' A new catalog on the SQL Server stand-in, named in GlobFunc as Main names it, with employees
    ''' 101 Horvat Ana (hour coefficient 1,2) and 102 Kovač Ivo, and pay types 100, 100-02 (for
    ''' MT 02), 300 and 400.
    ''' </summary>
    Private Shared Function Database() As String
        ' The connection string's parts are copied into GlobFunc, which the form's Load reads, so
        ' Database must run before Galsalio in any test that touches SQL.
        Dim cs = SqlStandIn.NewCatalog("Galsalio")
        Dim parts As New SqlConnectionStringBuilder(cs)
        GlobFunc.SQLHost = parts.DataSource
        GlobFunc.SQLDB = parts.InitialCatalog
        GlobFunc.SQLUSER = parts.UserID
        GlobFunc.SQLPASSWORD = parts.Password
        ' Horvat's hour coefficient of 1.2 enters the computed rate; the trailing space after
        ' Kovač is stored as is, and the Domino test still expects no name mismatch for employee
        ' 102.
        For Each radnik In {New Object() {"101", "Ana", "Horvat", 1.2D}, New Object() {"102", "Ivo", "Kovač ", 1D}}
            SqlStandIn.Execute(cs, "INSERT INTO RADNICI (SIFRA, IME, PREZIME, KOEFICIJENT_SATA) VALUES (@p0, @p1, @p2, @p3)", radnik)
        Next
        ' Income coefficients are 1.5 for 100, 1 for 100-02 and 400, and 0.7 for 300; the last
        ' value becomes JOPPD_OZNAKA_MJESECA, which is 1 only for 400.
        For Each naknada In {New Object() {"100", "Redovni rad", 1.5D, "0"}, New Object() {"100-02", "Redovni rad MT 02", 1D, "0"},
                             New Object() {"300", "Bolovanje", 0.7D, "0"}, New Object() {"400", "Nagrada", 1D, "1"}}
            ' The fixed columns give every pay type BRUTO and creator SYSTEM, which the Domino
            ' test expects on each output row, MINULI_RAD 1 and ER1 0, read back as True and
            ' False, and NULL account ids, which the fill test checks.
            SqlStandIn.Execute(cs, "INSERT INTO NAKNADE_PLACA (SIFRA, NAZIV, NALOG_ZA_PLACANJE, OSLOBODJENO_POSEBNOG_POREZA, KOEFICIJENT_DOHOTKA, BRUTO_NETO, MINULI_RAD, M4P, " &
                               "VRSTA_PLACE, REGOS_OSNOVAOSIGURANJA_CID, REGOS_OSNOVAOSIGURANJA_SIFRA, REGOS_OSNOVAOSIGURANJA_OPIS, IDD_KOLONA, ID1_KOLONA, UMANJENJE_PRIMITKA, " &
                               "PAUSALNI_IZDATAK, KONTO_OBVEZE_CID, KONTO_OBVEZE, KONTO_OBVEZE_OPIS, KONTO_TROSKA_CID, KONTO_TROSKA, KONTO_TROSKA_OPIS, ER1, JOPPD_PRIMICI_SIFRA, " &
                               "JOPPD_STJECATELJ_PRIMITKA_SIFRA, JOPPD_OPCINA_RADA, JOPPD_OZNAKA_MJESECA, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED) VALUES " &
                               "(@p0, @p1, 1, 0, @p2, 'BRUTO', 1, '1', 'Plaća', NULL, '', '', 1, 1, 0, 0, NULL, '', '', NULL, '', '', 0, '0001', '0001', 1, @p3, " &
                               "'SYSTEM', '2024-01-01', '', '2024-01-01')", naknada)
        Next
        Return cs
    End Function

    ''' <summary>The named columns of each row joined with "|", decimals without trailing zeros, dates as d.M.yyyy.</summary>
    Private Shared Function Lines(rows As IEnumerable(Of DataRow), ParamArray columns() As String) As String()
        ' Decimal and Date values are formatted in the current culture; the expected strings use a
        ' decimal comma, for example 12,345, and other types, doubles included, go through
        ' Convert.ToString.
        Return rows.Select(Function(r) String.Join("|", columns.Select(Function(c) If(TypeOf r(c) Is Decimal, CDec(r(c)).ToString("0.######"), If(TypeOf r(c) Is Date, CDate(r(c)).ToString("d.M.yyyy"), Convert.ToString(r(c))))))).ToArray()
    End Function

    ''' <summary>
    ''' Each call reads the whole XML file anew, so the result reflects what is on disk at that
    ''' moment; a missing table name gives Nothing from Tables and fails on Rows.
    ''' </summary>
    Private Shared Function Table(file As String, name As String) As IEnumerable(Of DataRow)
        Dim ds As New DataSet()
        ds.ReadXml(file)
        Return ds.Tables(name).Rows.Cast(Of DataRow)()
    End Function

    Private Shared Function GridRows(form As Galsalio) As IEnumerable(Of DataRow)
        ' Reads the rows through the BindingSource's List, that is the rows the grid is bound to,
        ' and fails if DataSource is anything else.
        Return CType(form.UltraGrid1.DataSource, BindingSource).List.Cast(Of DataRowView)().Select(Function(v) v.Row)
    End Function

    ''' <summary>
    ''' The sheet's totals row has no MT, so only the two employees' five pay cells become grid
    ''' rows.
    ''' </summary>
    <Fact>
    Public Sub Izbor_turns_plain_italic_and_bold_pay_cells_into_grid_rows()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim form = Galsalio(dir)
                    ' Gui.Answer queues the file name before the button opens the file dialog, so
                    ' it must come first.
                    Gui.Answer(PaySheet(Path.Combine(dir, "place.xlsx")))
                    Gui.Press(form, "Izbor datoteke")
                    Assert.Empty(Gui.Messages)
                    ' Plain: hours at the base rate of column F, with the ST- fraction as percent.
                    ' Italic: an amount with the hours to its left. Bold: an amount only.
                    Assert.Equal({"01|101|Horvat Ana|100|0|10|160|10",
                                  "01|101|Horvat Ana|300|250,5|0|16|0",
                                  "01|101|Horvat Ana|400|500|0|0|0",
                                  "02|102|Kovač Ivo|100|0|12,345|7,5|0",
                                  "02|102|Kovač Ivo|400|100|0|0|0"},
                                 Lines(GridRows(form), "MT", "RADNIK_SIFRA", "RADNIK_PREZIME_IME", "NAKNADE_PLACE_SIFRA", "IZNOS", "OSNOVNA_SATNICA", "SATI", "STIMULACIJA_POSTO"))
                    ' Every row carries the same period taken from the Od and Do serials, so
                    ' Distinct leaves one line.
                    Assert.Equal({"1.1.2024|31.1.2024"}, Lines(GridRows(form), "DATUMOD", "DATUMDO").Distinct())
                End Sub)
    End Sub

    ''' <summary>
    ''' The second selection replaces the grid rows of the first rather than adding to them.
    ''' </summary>
    <Fact>
    Public Sub Izbor_of_another_sheet_shows_only_its_rows_and_takes_numeric_cost_centres()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim form = Galsalio(dir)
                    Gui.Answer(PaySheet(Path.Combine(dir, "place.xlsx")))
                    Gui.Press(form, "Izbor datoteke")
                    Gui.Answer(Sheet(Path.Combine(dir, "druga.xls"),
                                     {"MT", "Šifra", "Prezime", "Ime", "OIB", "Satnica", "Sati", "Od", "Do", "100"},
                                     {3, "103", "Babić", "Iva", "12345678903", 10, 8, 45292, 45322, 8}))
                    Gui.Press(form, "Izbor datoteke")
                    Assert.Empty(Gui.Messages)
                    ' The numeric MT 3 is taken as the cost centre and shown as 3; the header
                    ' names only column 100, so one row results.
                    Assert.Equal({"3|103|Babić Iva|100|8"}, Lines(GridRows(form), "MT", "RADNIK_SIFRA", "RADNIK_PREZIME_IME", "NAKNADE_PLACE_SIFRA", "SATI"))
                End Sub)
    End Sub

    ''' <summary>
    ''' A1 reads Mjesto instead of MT, so the file is refused with one message and the grid stays
    ''' empty.
    ''' </summary>
    <Fact>
    Public Sub Izbor_refuses_a_sheet_without_MT_in_A1()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim form = Galsalio(dir)
                    Gui.Answer(Sheet(Path.Combine(dir, "place.xls"),
                                     {"Mjesto", "Šifra", "Prezime", "Ime", "OIB", "Satnica", "Sati", "Od", "Do", "100"},
                                     {"01", "101", "Horvat", "Ana", "12345678903", 10, 160, 45292, 45322, 160}))
                    Gui.Press(form, "Izbor datoteke")
                    Assert.Equal("Datoteka nije ispravna. Kolona A1 mora biti mjesto troška.", Gui.Messages.Single())
                    Assert.Empty(GridRows(form))
                End Sub)
    End Sub

    ''' <summary>
    ''' After a successful import the form closes itself, which Application.OpenForms being empty
    ''' confirms.
    ''' </summary>
    <Fact>
    Public Sub Domino_writes_PLACE_PODSTA_rows_with_rate_and_amount_and_exits()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Database()
                    Dim form = Galsalio(dir)
                    Gui.Answer(PaySheet(Path.Combine(dir, "place.xls")))
                    Gui.Press(form, "Izbor datoteke")
                    Gui.Press(form, "Preuzmi u Domino IS")
                    Assert.Empty(Gui.Messages)
                    Assert.Empty(Application.OpenForms)
                    Dim file = Path.Combine(dir, "dsPrometi.xml")
                    ' The rows of the earlier import are gone. Hours at the base rate: rate = F x
                    ' income coefficient x hour coefficient (10 x 1,5 x 1,2), amount = hours x rate
                    ' rounded to cents (7,5 x 12,345 = 92,5875); pay type 100-02 wins for MT 02.
                    ' Italic and bold cells carry their amount.
                    Assert.Equal({"100|Redovni rad|1|101|01|160|10|18|2880|10|2880|1,2|1,5|0",
                                  "300|Bolovanje|1|101|01|16|0|0|250,5|0|250,5|1,2|0,7|0",
                                  "400|Nagrada|1|101|01|0|0|0|500|0|500|1,2|1|1",
                                  "100-02|Redovni rad MT 02|2|102|02|7,5|12,345|12,345|92,59|0|92,59|1|1|0",
                                  "400|Nagrada|2|102|02|0|0|0|100|0|100|1|1|1"},
                                 Lines(Table(file, "PLACE_PODSTA"), "NAKNADE_PLACE_SIFRA", "NAKNADE_PLACE_NAZIV", "RADNIK_CID", "RADNIK_SIFRA", "MT", "SATI", "SATNICA_OSNOVNA",
                                       "SATNICA", "NAKNADA", "STIMULACIJA_POSTO", "NAKNADA_UKUPNO", "KOEFICIJENT_SATA", "KOEFICIJENT_DOHOTKA", "JOPPD_OZNAKA_MJESECA"))
                    ' BRUTO_NETO comes from the pay type and the period from the sheet's Od and Do
                    ' columns, the same for all five rows.
                    Assert.All(Table(file, "PLACE_PODSTA"), Sub(r) Assert.Equal("BRUTO|SYSTEM|1.1.2024|31.1.2024",
                                                                                Lines({r}, "BRUTO_NETO", "USERCREATED", "DATUM_OD", "DATUM_DO").Single()))
                    ' The other tables of the hand-over file are written back as they were.
                    Assert.Equal(2, Table(file, "NARUDZBE_ZAG").Count())
                End Sub)
    End Sub

    ''' <summary>
    ''' The sheet gives Horvath where the database has Horvat for code 101.
    ''' </summary>
    <Fact>
    Public Sub Domino_stops_at_an_employee_whose_name_does_not_match()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Database()
                    Dim file = Path.Combine(dir, "dsPrometi.xml")
                    Dim before = IO.File.ReadAllText(file)
                    Dim form = Galsalio(dir)
                    Gui.Answer(PaySheet(Path.Combine(dir, "place.xlsx"), "Horvath"))
                    Gui.Press(form, "Izbor datoteke")
                    Gui.Press(form, "Preuzmi u Domino IS")
                    ' The message names the database's name first and the sheet's second.
                    Assert.Equal("Radnik sa šifrom 101 ima drugačije ime/prezime." & vbNewLine & "Horvat Ana se razlikuje od Horvath Ana.", Gui.Messages.Single())
                    ' The file is compared as text with its content before the import, showing
                    ' that nothing was written.
                    Assert.Equal(before, IO.File.ReadAllText(file))
                    Assert.True(form.Visible)
                End Sub)
    End Sub

    ''' <summary>
    ''' Database runs before the form is created, since Load builds the adapters' connection string
    ''' from GlobFunc.
    ''' </summary>
    <Fact>
    Public Sub TableAdapters_fill_seeded_rows_and_a_missing_table_raises_an_error()
        Gui.Run(Sub()
                    Dim cs = Database()
                    ' The form's Load writes GalsalioSpecificConnectionString, which its adapters read.
                    Dim form = Galsalio(Erp.HandOver())
                    ' SCOPE_IDENTITY returns the new account's id, later compared with
                    ' KONTO_OBVEZE_CID through CInt.
                    Dim konto = SqlStandIn.Execute(cs, "INSERT INTO KONTA (OPIS) VALUES ('Obveze za plaće'); SELECT SCOPE_IDENTITY()")
                    SqlStandIn.Execute(cs, "UPDATE NAKNADE_PLACA SET KONTO_OBVEZE_CID = @p0, KONTO_OBVEZE = '2300', KONTO_OBVEZE_OPIS = 'Obveze za plaće' WHERE SIFRA = '400'", konto)
                    Dim ds = form.DsGalsalio1
                    ' Fill returns the number of rows loaded; the ids 1 and 2 follow the insert
                    ' order in Database.
                    Assert.Equal(2, form.TARadnici.Fill(ds.RADNICI))
                    Assert.Equal({"1|101|Ana|Horvat|1,2", "2|102|Ivo|Kovač |1"}, Lines(ds.RADNICI.Rows.Cast(Of DataRow)(), "CID", "SIFRA", "IME", "PREZIME", "KOEFICIJENT_SATA"))
                    Assert.Equal(4, form.TANaknade_Placa.Fill(ds.NAKNADE_PLACA))
                    Dim nagrada = ds.NAKNADE_PLACA.Single(Function(r) r.SIFRA = "400")
                    Assert.Equal("Nagrada|1|BRUTO|True|False|2300|Obveze za plaće|0001|1|1.1.2024",
                                 Lines({nagrada}, "NAZIV", "KOEFICIJENT_DOHOTKA", "BRUTO_NETO", "MINULI_RAD", "ER1", "KONTO_OBVEZE", "KONTO_OBVEZE_OPIS", "JOPPD_PRIMICI_SIFRA",
                                       "JOPPD_OZNAKA_MJESECA", "DATECREATED").Single())
                    Assert.Equal(CInt(konto), nagrada.KONTO_OBVEZE_CID)
                    ' KONTO_TROSKA_CID was inserted as NULL and stays null after the update, which
                    ' touched only the obligation account.
                    Assert.True(nagrada.IsKONTO_TROSKA_CIDNull())

                    SqlStandIn.Execute(cs, "DROP TABLE NAKNADE_PLACA")
                    Dim missing = Assert.Throws(Of SqlException)(Sub() form.TANaknade_Placa.Fill(ds.NAKNADE_PLACA))
                    ' SQL Server error 208 is an invalid object name, raised because the adapter's
                    ' table was dropped.
                    Assert.Equal(208, missing.Number)
                End Sub)
    End Sub

End Class
