Imports System.Text
Imports DominoConverter

''' <summary>
''' AlroRen: "Isporuči" exports invoice /ZAGROW_CID from the ERP's database (the SQL Server
''' stand-in) to &lt;Broj&gt;.txt in the folder the user picks.
''' </summary>
Public Class AlroRenTests
    Implements IDisposable

    Private Shared ReadOnly Scratch As String = Path.Combine(Path.GetTempPath(), "alroren-tests")

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(Scratch) Then Directory.Delete(Scratch, True)
    End Sub

    ''' <summary>
    ''' Invoice 17 in the year database: three items at 25 % and 13 %, one with a deposit
    ''' (POVRATNA_NAKNADA) per unit. Returns its CID.
    ''' </summary>
    Private Shared Function Invoice(db As String) As Integer
        SqlStandIn.Execute(db, "INSERT INTO VPIZLAZI_ZAG (BROJ, DATUM, VALUTA, VRSTA_RACUNA, STRVALUTA, MODEL, POZIVNABROJ, NAPOMENA, JEDINICA, NARUDZBA) " &
                               "VALUES (17, '2024-03-05', '2024-04-04', 1, 'EUR', 'HR01', '17-2024', @p0, 1, 'NAR-9')", "Isporuka u skladište" & vbCrLf & "Zagreb")
        Dim cid = CInt(SqlStandIn.Execute(db, "SELECT MAX(CID) FROM VPIZLAZI_ZAG"))
        Dim item = "INSERT INTO VPIZLAZI_STA (PARENT_CID, ARTIKL_SIFRA, ARTIKL_NAZIV, KOLICINA, ARTIKL_MJERA, FPC, RABAT_A, RABAT_B, PC, PW, PDV_SIFRA, PDV_STOPA, POVRATNA_NAKNADA) VALUES "
        SqlStandIn.Execute(db, item & "(@p0, 'A1', 'Čokolada mliječna', 2, 'kom', 10, 10, 0, 9, 18, 'PDV25', 25, 0)", cid)
        SqlStandIn.Execute(db, item & "(@p0, 'A2', 'Sok jabuka 1L', 6, 'kom', 1.5, 0, 0, 1.5, 9, 'PDV25', 25, 0.07)", cid)
        SqlStandIn.Execute(db, item & "(@p0, 'A3', 'Kruh', 3, 'kg', 1.2, 0, 0, 1.2, 3.6, 'PDV13', 13, 0)", cid)
        Return cid
    End Function

    ''' <summary>The company's working period for the year database, in the company database AlroRen.</summary>
    Private Shared Sub Period(db As String)
        ErpDb.Insert(SqlStandIn.ConnectionString("AlroRen"), New dsAlroRen.KOMITENTIGODINEDataTable, "KOMITENT", "Alroren d.o.o. za proizvodnju i trgovinu hrane", "DATABASENAME", ErpDb.Catalog(db), "OIB", "12345678901",
                 "MJESTO", "Zagreb", "ULICA", "Ilica 1", "DATUMPG_OD", #1/1/2024#, "DATUMPG_DO", #12/31/2024#)
    End Sub

    ''' <summary>The screen as Main starts it for /SubType=ALROREN with the connection switches.</summary>
    Private Shared Function Start(db As String, cid As Integer) As AlroRen
        ErpDb.Connect(db)
        GlobFunc.ZagRow_CID = cid
        Dim form As New AlroRen With {.WaitForExit = True, .DataPath = Scratch & "\"}
        Gui.Open(form)
        Return form
    End Function

    <Fact>
    Public Sub Isporuci_writes_the_invoice_as_ZA_TB_and_ST_records_in_windows_1250()
        Gui.Run(Sub()
                    Dim folder = Path.Combine(Scratch, Guid.NewGuid().ToString("N"))
                    Directory.CreateDirectory(folder)
                    Dim db = SqlStandIn.NewCatalog("AlroRen")
                    Dim cid = Invoice(db)
                    Period(db)
                    Dim form = Start(db, cid)
                    ' a cancelled folder dialog writes nothing and leaves the screen open
                    Gui.Answer(New Object() {Nothing})
                    Gui.Press(form.txtPodaci, "Isporuči")
                    Assert.Empty(Gui.Messages)
                    Assert.True(form.Visible)
                    Assert.Empty(Directory.GetFiles(folder))

                    Gui.Answer(folder)
                    Gui.Press(form.txtPodaci, "Isporuči")
                    Assert.Equal({"Podaci su uspješno izvezeni!"}, Gui.Messages)
                    Dim bytes = File.ReadAllBytes(Path.Combine(folder, "17.txt"))
                    Assert.Contains(CByte(&HC8), bytes)     ' "Č" in windows-1250
                    Dim lines = Encoding.GetEncoding(1250).GetString(bytes).Replace(vbCr, "").TrimEnd(ChrW(10)).Split(ChrW(10))
                    ' ZA: the send time (GETDATE) sits at 32..45; the totals PW 30,60 + VAT 7,22 + deposits
                    ' 6 x 0,07 = 38,24 carry two implied decimals; the notes lose their line break; the
                    ' company name is cut to its 30 characters.
                    Assert.Matches("^\d{14}$", lines(0).Substring(32, 14))
                    Assert.Equal(String.Concat("00001ZA", "17-VP0-1".PadRight(25), "<sent>", "20240305", "20240305", "20240404",
                                               "12345678901", "Alroren d.o.o. za proizvodnju ", "Zagreb".PadRight(20), "Ilica 1".PadRight(50),
                                               "11", "00000 ", "R1   ", "1000072005", "EUR",
                                               "00000003060 ", "00000000722 ", "00000000042 ", "00000003824 ",
                                               "01", "17-2024".PadRight(22), "Isporuka u skladišteZagreb".PadRight(70), "".PadRight(70), "00003"),
                                 lines(0).Remove(32, 14).Insert(32, "<sent>"))
                    ' TB: one per tax rate, VAT rounded per rate; ST: one per item, quantity written twice.
                    Assert.Equal({"00002TBPDV1300000000360 1300 00000000047 ",
                                  "00003TBPDV2500000002700 2500 00000000675 ",
                                  String.Concat("00004ST", "A1".PadRight(17), "Čokolada mliječna".PadRight(50), "000002000 000002000 KOM",
                                                "00000001000 ", "1000 ", "00000000900 ", "PDV25", "NAR-9".PadRight(25), "     "),
                                  String.Concat("00005ST", "A2".PadRight(17), "Sok jabuka 1L".PadRight(50), "000006000 000006000 KOM",
                                                "00000000150 ", "0000 ", "00000000150 ", "PDV25", "NAR-9".PadRight(25), "     "),
                                  String.Concat("00006ST", "A3".PadRight(17), "Kruh".PadRight(50), "000003000 000003000 KG ",
                                                "00000000120 ", "0000 ", "00000000120 ", "PDV13", "NAR-9".PadRight(25), "     ")},
                                 lines.Skip(1).ToArray())
                End Sub)
    End Sub

    <Fact>
    Public Sub Isporuci_for_an_invoice_id_the_database_does_not_hold_says_so_and_writes_nothing()
        Gui.Run(Sub()
                    Dim db = SqlStandIn.NewCatalog("AlroRen")
                    Invoice(db)
                    Period(db)
                    Dim form = Start(db, 999)
                    Gui.Answer(Scratch)
                    Gui.Press(form.txtPodaci, "Isporuči")
                    Assert.Equal({"CID je prazan!"}, Gui.Messages)
                    Assert.False(File.Exists(Path.Combine(Scratch, "17.txt")))
                End Sub)
    End Sub

    <Fact>
    Public Sub Isporuci_when_no_working_period_covers_the_invoice_date_says_so_and_writes_nothing()
        Gui.Run(Sub()
                    Dim db = SqlStandIn.NewCatalog("AlroRen")
                    Dim cid = Invoice(db)
                    Dim form = Start(db, cid)
                    Gui.Answer(Scratch)
                    Gui.Press(form.txtPodaci, "Isporuči")
                    Assert.Equal({"Nije moguće dohvatiti radni period!"}, Gui.Messages)
                    Assert.False(File.Exists(Path.Combine(Scratch, "17.txt")))
                End Sub)
    End Sub
End Class

''' <summary>
''' LanveMex (/SubType=TOL:...) and VelveLor: "Pokreni preuzimanje" runs the ERP database's import
''' procedures (the SQL Server stand-in's) for the working period and lists the invoices whose
''' partner Domino does not know.
''' </summary>
Public Class LanveMexVelveLorTests

    ''' <summary>A working period of the year database, kept in the company database.</summary>
    Private Shared Sub Period(company As String, table As DataTable, db As String, od As Date, [do] As Date)
        ErpDb.Insert(SqlStandIn.ConnectionString(company), table, "KOMITENT", company, "DATABASENAME", ErpDb.Catalog(db), "DATUMPG_OD", od, "DATUMPG_DO", [do])
    End Sub

    ''' <summary>Partners Domino knows (by SIFRA) and invoices the CRM hands over, in the year database.</summary>
    Private Shared Sub Crm(db As String, partners() As String, ParamArray invoices() As String)
        For Each sifra In partners
            SqlStandIn.Execute(db, "INSERT INTO PARTNERI (SIFRA, NAZIV) VALUES (@p0, @p0)", sifra)
        Next
        For Each invoice In invoices     ' "KNJIGA|LOC_ID|BROJ|DATUM|PARTNER_ID"
            Dim f = invoice.Split("|"c)
            SqlStandIn.Execute(db, "INSERT INTO CRM_RACUNI (KNJIGA, LOC_ID, BROJ, DATUM, PARTNER_ID, PARTNER_NAZIV, PARTNER_OIB, IZNOS) " &
                                   "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, '12345678903', 100)",
                               f(0), CInt(f(1)), f(2), Date.Parse(f(3), Globalization.CultureInfo.InvariantCulture), f(4), "Kupac " & f(4))
        Next
    End Sub

    ''' <summary>LanveMex as Main starts it for /TYPE; the user enters the business year and runs.</summary>
    Private Shared Function LanveMex(db As String, type As ConvertAndImportTargetType, od As Date, [do] As Date) As LanveMex
        ErpDb.Connect(db)
        Dim form As New LanveMex With {.WaitForExit = True, .TargetType = type}
        Gui.Open(form)
        form.icDatumOd.Value = od
        form.icDatumDo.Value = [do]
        Gui.Answer()
        Gui.Press(form, "Pokreni preuzimanje")
        Return form
    End Function

    ''' <summary>VelveLor as Main starts it for /TYPE=KNJIGAIRA; the user enters the year and runs.</summary>
    Private Shared Function VelveLor(db As String, year As Integer) As VelveLor
        ErpDb.Connect(db)
        Dim form As New VelveLor With {.WaitForExit = True, .TargetType = ConvertAndImportTargetType.KnjigaIra}
        Gui.Open(form)
        form.icGodina.Value = year
        Gui.Answer()
        Gui.Press(form, "Pokreni preuzimanje")
        Return form
    End Function

    ''' <summary>The rows of the table the grid shows, the named columns joined with "|".</summary>
    Private Shared Function Shown(grid As Infragistics.Win.UltraWinGrid.UltraGrid, ParamArray columns() As String) As String()
        Assert.True(grid.Visible)
        Return CType(grid.DataSource, DataSet).Tables(grid.DataMember).Rows.Cast(Of DataRow)() _
            .Select(Function(r) String.Join("|", columns.Select(Function(c) Convert.ToString(r(c))))).ToArray()
    End Function

    Private Const NotFound As String = "Jedan ili više partnera nisu pronađeni u Domino IS-u"

    <Fact>
    Public Sub LanveMex_KnjigaIra_lists_the_invoices_of_all_shops_whose_partner_is_not_found()
        Gui.Run(Sub()
                    Dim db = SqlStandIn.NewCatalog("LanveMex")
                    Period("LanveMex", New dsLanveMex.KOMITENTIGODINEDataTable, db, #10/1/2023#, #9/30/2024#)
                    ' Shop 7's partners are "4K-" + the CRM number, shop 10's "EC-" + it; the shop 8
                    ' invoice is after the period and the URA one belongs to the other book.
                    Crm(db, {"100", "4K-101", "EC-300"},
                        "IRA|1|R1-1|2023-11-02|100", "IRA|1|R1-2|2023-11-03|105", "IRA|7|R7-1|2024-01-10|101",
                        "IRA|7|R7-2|2024-02-10|102", "IRA|10|R10-1|2024-03-01|300", "IRA|10|R10-2|2024-03-02|301",
                        "IRA|8|R8-1|2024-10-05|800", "URA|1|U-1|2024-01-05|900")
                    Dim form = LanveMex(db, ConvertAndImportTargetType.KnjigaIra, #10/1/2023#, #9/30/2024#)
                    Assert.Equal({NotFound}, Gui.Messages)
                    Assert.Equal("IMPORT_IRA_TOL", form.UltraGrid1.DataMember)
                    Assert.Equal({"1|MT-1|R1-2|105", "7|MT-2|R7-2|4K-102", "10|MT-3|R10-2|EC-301"},
                                 Shown(form.UltraGrid1, "LOC_ID", "MT", "BROJ", "PARTNER_SIFRA"))
                End Sub)
    End Sub

    <Fact>
    Public Sub LanveMex_run_again_in_the_same_window_shows_exactly_the_new_result()
        Gui.Run(Sub()
                    Dim db = SqlStandIn.NewCatalog("LanveMex")
                    Period("LanveMex", New dsLanveMex.KOMITENTIGODINEDataTable, db, #10/1/2023#, #9/30/2024#)
                    Crm(db, {}, "IRA|1|R1-1|2023-11-02|100", "IRA|1|R1-2|2023-11-03|105", "IRA|7|R7-1|2024-01-10|101")
                    Dim form = LanveMex(db, ConvertAndImportTargetType.KnjigaIra, #10/1/2023#, #9/30/2024#)
                    Assert.Equal({"R1-1", "R1-2", "R7-1"}, SmallFormsTests.GridShows(form.UltraGrid1, "BROJ"))
                    ' the user adds partner 105 in Domino and runs the import again
                    Crm(db, {"105"})
                    Gui.Answer()
                    Gui.Press(form, "Pokreni preuzimanje")
                    Assert.Equal({NotFound}, Gui.Messages)
                    Assert.Equal({"R1-1", "R7-1"}, SmallFormsTests.GridShows(form.UltraGrid1, "BROJ"))
                End Sub)
    End Sub

    <Fact>
    Public Sub LanveMex_KnjigaUra_lists_the_received_invoices_whose_partner_is_not_found()
        Gui.Run(Sub()
                    Dim db = SqlStandIn.NewCatalog("LanveMex")
                    Period("LanveMex", New dsLanveMex.KOMITENTIGODINEDataTable, db, #10/1/2023#, #9/30/2024#)
                    Crm(db, {"700"}, "URA|1|U-1|2024-01-05|700", "URA|1|U-2|2024-01-06|701", "IRA|1|R-1|2024-01-07|702")
                    Dim form = LanveMex(db, ConvertAndImportTargetType.KnjigaUra, #10/1/2023#, #9/30/2024#)
                    Assert.Equal({NotFound}, Gui.Messages)
                    Assert.Equal("IMPORT_URA_TOL", form.UltraGrid1.DataMember)
                    Assert.Equal({"U-2|701"}, Shown(form.UltraGrid1, "BROJ", "PARTNER_SIFRA"))
                End Sub)
    End Sub

    <Fact>
    Public Sub VelveLor_KnjigaIra_lists_the_year_s_invoices_whose_partner_is_not_found()
        Gui.Run(Sub()
                    ' The company database is the year database's name less its last seven characters.
                    Dim db = SqlStandIn.NewCatalog("VelveLor0022")
                    Period("VelveLor", New dsVelveLor.KOMITENTIGODINEDataTable, db, #1/1/2024#, #12/31/2024#)
                    Crm(db, {"11"}, "IRA|0|V-1|2024-02-01|11", "IRA|0|V-2|2024-06-01|12", "IRA|0|V-3|2025-01-02|13")
                    Dim form = VelveLor(db, 2024)
                    Assert.Equal({NotFound}, Gui.Messages)
                    Assert.Equal("IMPORT_IRA_VELVELOR", form.UltraGrid1.DataMember)
                    Assert.Equal({"V-2|12"}, Shown(form.UltraGrid1, "BROJ", "PARTNER_SIFRA"))
                End Sub)
    End Sub

    <Fact>
    Public Sub VelveLor_when_every_partner_is_found_reports_success()
        Gui.Run(Sub()
                    Dim db = SqlStandIn.NewCatalog("VelveLor0022")
                    Period("VelveLor", New dsVelveLor.KOMITENTIGODINEDataTable, db, #1/1/2023#, #12/31/2023#)
                    Crm(db, {"11"}, "IRA|0|V-1|2023-02-01|11")
                    Dim form = VelveLor(db, 2023)
                    Assert.Equal({"Uvoz podataka je uspješno obavljen!"}, Gui.Messages)
                    Assert.False(form.UltraGrid1.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub LanveMex_for_a_period_with_no_working_year_says_so()
        Gui.Run(Sub()
                    Dim form = LanveMex(SqlStandIn.NewCatalog("LanveMex"), ConvertAndImportTargetType.KnjigaIra, #10/1/2019#, #9/30/2020#)
                    Assert.Equal({"Nije moguće dohvatiti radni period!"}, Gui.Messages)
                    Assert.False(form.UltraGrid1.Visible)
                End Sub)
    End Sub
End Class

''' <summary>The ERP's databases on the SQL Server stand-in, as the screens reach them.</summary>
Friend Module ErpDb
    Public Function Catalog(connection As String) As String
        Return New SqlClient.SqlConnectionStringBuilder(connection).InitialCatalog
    End Function

    ''' <summary>The connection switches Main keeps in GlobFunc (/SQLHOST /SQLDB /SQLUSER /SQLPASSWORD).</summary>
    Public Sub Connect(connection As String)
        Dim cs As New SqlClient.SqlConnectionStringBuilder(connection)
        GlobFunc.SQLHost = cs.DataSource
        GlobFunc.SQLDB = cs.InitialCatalog
        GlobFunc.SQLUSER = cs.UserID
        GlobFunc.SQLPASSWORD = cs.Password
    End Sub

    ''' <summary>
    ''' Inserts a row into the table a typed DataTable reads: the named values, and an empty value of
    ''' its type in each other column the DataTable does not allow to be null.
    ''' </summary>
    Public Sub Insert(connection As String, table As DataTable, ParamArray values() As Object)
        Dim row As New Dictionary(Of String, Object)
        For i = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        For Each c As DataColumn In table.Columns
            If c.AllowDBNull OrElse c.AutoIncrement OrElse row.ContainsKey(c.ColumnName) Then Continue For
            row(c.ColumnName) = If(c.DataType Is GetType(String), "", If(c.DataType Is GetType(Date), Date.Today, Activator.CreateInstance(c.DataType)))
        Next
        SqlStandIn.Execute(connection, "INSERT INTO " & table.TableName & " (" & String.Join(", ", row.Keys) & ") VALUES (" &
                                       String.Join(", ", row.Keys.Select(Function(k, i) "@p" & i)) & ")", row.Values.ToArray())
    End Sub
End Module
