Imports DominoConverter

''' <summary>
''' The screens that trade only files (Norvotix, RalveVio, TaskInterface, VelsaLix, ZalvoNo), run
''' on a copy of stubs/Domino as the ERP leaves it in the /PATH folder.
''' </summary>
Public Class SmallFormsTests
    Implements IDisposable

    ''' <summary>
    ''' Only the record-layout test writes here. xUnit creates the class anew for each test and
    ''' calls Dispose after it, so this folder is removed after every test, unlike the HandOver
    ''' copies.
    ''' </summary>
    Private Shared ReadOnly Scratch As String = Path.Combine(Path.GetTempPath(), "smallforms-tests")


    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deletes recursively; if no test created the folder, nothing is done.
        If Directory.Exists(Scratch) Then Directory.Delete(Scratch, True)
    End Sub

    ''' <summary>The named columns of each row, joined with "|".</summary>
    Private Shared Function Lines(rows As IEnumerable(Of DataRow), ParamArray columns() As String) As String()
        ' Convert.ToString turns DBNull into an empty field and formats numbers and dates in the
        ' hr-HR culture that Gui.Run sets on its thread, hence values such as 122,00.
        Return rows.Select(Function(r) String.Join("|", columns.Select(Function(c) Convert.ToString(r(c))))).ToArray()
    End Function

    Private Shared Function Table(file As String, name As String) As IEnumerable(Of DataRow)
        Dim ds As New DataSet()
        ' Reads the whole hand-over file into a fresh DataSet, so each call sees the file as it is
        ' on disk at that moment.
        ds.ReadXml(file)
        Return ds.Tables(name).Rows.Cast(Of DataRow)()
    End Function

    Private Shared Function GridRows(grid As GenericGrid) As IEnumerable(Of DataRow)
        ' Reads the rows of the bound list, so rows the grid hides are still included; GridShows
        ' gives the visible ones.
        Return CType(grid.DataSource, BindingSource).List.Cast(Of DataRowView)().Select(Function(v) v.Row)
    End Function

    ''' <summary>The summary line the grid shows below itself.</summary>
    Private Shared Function Footer(grid As Infragistics.Win.UltraWinGrid.UltraGrid) As String
        ' The footer is the visible label whose top edge lies exactly on the grid's bottom edge.
        ' Single fails if no label or more than one label sits there.
        Return grid.Parent.Controls.OfType(Of Label)().Single(Function(l) l.Visible AndAlso l.Bounds.Top = grid.Bounds.Bottom).Text
    End Function

    ''' <summary>The rows the grid shows, the named columns joined with "|".</summary>
    Friend Shared Function GridShows(grid As Infragistics.Win.UltraWinGrid.UltraGrid, ParamArray columns() As String) As String()
        ' Skips hidden rows and the new-row placeholder, then reads each named column from the
        ' DataRowView behind the row.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible AndAlso Not r.IsNewRow).
            Select(Function(r) String.Join("|", columns.Select(Function(c) Convert.ToString(CType(r.DataBoundItem, DataRowView)(c))))).ToArray()
    End Function

    ''' <summary>Norvotix started as Main starts it; Shown asks for Schkr.dat and converts it.</summary>
    Private Shared Function Norvotix(dir As String) As Norvotix
        ' DataPath ends in a backslash, as Main sets it.
        Dim form As New Norvotix With {.DataPath = dir & "\"}
        ' Queued before Open because the Shown handler opens the file dialog immediately.
        Gui.Answer(Path.Combine(dir, "Norvotix", "Sijecanj", "Schkr.dat"))
        Gui.Open(form)
        Return form
    End Function

    <Fact>
    Public Sub Norvotix_Izbor_turns_the_dat_files_into_IRA_rows_with_their_partners()
        Gui.Run(Sub()
                    ' Each test works on its own fresh copy of stubs/Domino, so one test never
                    ' sees another's output.
                    Dim dir = Erp.HandOver()
                    Dim form = Norvotix(dir)
                    ' BAR and BRU up to number 100000 are left out; GU becomes BGU and BRU/BGU are
                    ' negated; customers are found by MB, EKSTERNA_SIFRA or "S-" code, else NEPOZNAT;
                    ' store 870100 and the rebooking to OJ 89 become the collective partner.
                    Assert.Equal({"Račun 1001|AS|K-00101|000123|OJ-87|122,00|2",
                                  "Račun 1002|AS|K-00102|000124|OJ-87|244,00|2",
                                  "Račun 1003|AS|S-000125|000125|OJ-87|61,00|2",
                                  "Račun 1004|AS|NEPOZNAT|000126|OJ-87|12,20|2",
                                  "Račun 1005|DFB|S-KKG870100|870100|OJ-87|50,00|2",
                                  "Račun 1006|DFB|S-KKG870100|870100|OJ-87|30,00|2",
                                  "Račun 1007|DFB|S-KKG870100|000123|OJ-89|24,40|2",
                                  "Račun 1008|BGU|NEPOZNAT|000125|OJ-87|-36,60|2",
                                  "Račun 100001|BRU|K-00101|000123|OJ-87|-61,00|1",
                                  "Račun 1010|ASN|KKI-INTEREUROPA|870100|OJ-87|12,20|2"},
                                 Lines(GridRows(form.gridZaglavlja), "OPIS", "DOD_OPIS", "PARTNER", "PARTNER_EKSTERNI", "MT", "IZNOSRACUNA", "TIP"))
                    ' For the first row, base 100 plus VAT 22,00 gives the 122,00 total above. The
                    ' MB and name come from the external customer record.
                    Assert.Equal("100|22,00|01234567|Trgovina Lipa", Lines(GridRows(form.gridZaglavlja).Take(1), "OSNOVICA_PDV_B", "PDVB", "PARTNER_MB", "PARTNER_EKSTERNI_NAZIV").Single())
                    ' The partner combo shows the name of the chosen partner.
                    Assert.Equal("Trgovina Lipa d.o.o.", form.gridZaglavlja.Rows(0).Cells("PARTNER").FormattedValue)
                    ' Exactly one message box is shown: the warning about unassigned partners.
                    Assert.StartsWith("Postoji jedan ili više partnera koji nisu pripasani!", Gui.Messages.Single())
                    ' after the warning the grid shows only the rows with an unknown partner, totalled below it
                    Assert.Equal({"Račun 1004", "Račun 1008"}, GridShows(form.gridZaglavlja, "OPIS"))
                    ' The footer totals only the two shown rows: 12,20 + (-36,60) = -24,40, with
                    ' bases 10 + (-30) = -20,00 and VAT 2,20 + (-6,60) = -4,40.
                    Assert.Equal("UKUPNO:   Osnovica -20,00   PDV -4,40   Ukupno -24,40", Footer(form.gridZaglavlja))
                    ' After the conversion, Kunden.dat beside Schkr.dat is expected to begin with
                    ' this header line.
                    Assert.StartsWith("Partner;Partner_naziv;", File.ReadAllText(Path.Combine(dir, "Norvotix", "Sijecanj", "Kunden.dat")))
                End Sub)
    End Sub

    <Fact>
    Public Sub Norvotix_Domino_writes_the_booked_IRA_rows_and_new_partners_and_exits()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim form = Norvotix(dir)
                    ' Counts the partners before booking so that Skip(handed) below isolates the
                    ' ones Domino appends.
                    Dim handed = Table(Path.Combine(dir, "dsSifrarnici.xml"), "PARTNERI").Count()
                    ' No replies are queued, so each message box during Domino gets OK or Yes.
                    Gui.Answer()
                    ' The button is found by its text among the controls inside txtPodaci, then
                    ' clicked.
                    Gui.Press(form.txtPodaci, "Domino")
                    Assert.True(form.IsDisposed)
                    ' Rows 1005 and 1006 share partner, OJ and date and merge into one Utržak row:
                    ' 50,00 + 30,00 = 80,00. Row 1007 stays apart because it has OJ-89. Unknown
                    ' partners are booked as S- plus their external code, so the 10 reviewed rows
                    ' become 9.
                    Assert.Equal({"Račun 1001|AS|K-00101|OJ-87|1200|7611|122,00",
                                  "Račun 1002|AS|K-00102|OJ-87|1200|7611|244,00",
                                  "Račun 1003|AS|S-000125|OJ-87|1200|7611|61,00",
                                  "Račun 1004|AS|S-000126|OJ-87|1200|7611|12,20",
                                  "Utržak S-KKG870100/OJ-87/15.1.2024.|DFB|S-KKG870100|OJ-87|1204|7612|80,00",
                                  "Utržak S-KKG870100/OJ-89/15.1.2024.|DFB|S-KKG870100|OJ-89|1204|7612|24,40",
                                  "Račun 1008|BGU|S-000125|OJ-87|1200|7612|-36,60",
                                  "Račun 100001|BRU|K-00101|OJ-87|1800|2800|-61,00",
                                  "Račun 1010|ASN|KKI-INTEREUROPA|OJ-87|1207|7612|12,20"},
                                 Lines(Table(Path.Combine(dir, "dsPrometi.xml"), "IRA"), "OPIS", "DOD_OPIS", "PARTNER", "MT", "KONTOK", "KONTOP", "IZNOSRACUNA"))
                    ' Only S-000126 is new; S-000125 already existed, since row 1003 was matched
                    ' to it.
                    Dim partners = Table(Path.Combine(dir, "dsSifrarnici.xml"), "PARTNERI")
                    Assert.Equal({"S-000126|Novi kupac d.o.o.|99887766|Vukovarska 5|*|031/200-300"},
                                 Lines(partners.Skip(handed), "SIFRA", "NAZIV", "MB", "ADRESA", "MJESTO", "TELEFON"))
                    ' The reviewed rows, before merging, stay beside Schkr.dat for "Stari".
                    Assert.Equal(10, Table(Path.Combine(dir, "Norvotix", "Sijecanj", "dsPrometi.xml"), "IRA").Count())
                End Sub)
    End Sub

    <Fact>
    Public Sub Norvotix_Excel_exports_the_rows_the_grid_shows_to_a_workbook()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim form = Norvotix(dir)
                    ' a cancelled save dialog writes nothing and leaves the screen open
                    Gui.Answer(New Object() {Nothing})
                    Gui.Press(form.txtPodaci, "Excel")
                    Assert.False(form.IsDisposed)
                    ' Written by NPOI as a workbook, whatever the extension.
                    Dim file = Path.Combine(dir, "Podaci.xml")
                    Gui.Answer(file)
                    Gui.Press(form.txtPodaci, "Excel")
                    Dim sheet = NPOI.SS.UserModel.WorkbookFactory.Create(file).GetSheetAt(0)
                    Dim cells = Function(i As Integer) String.Join("|", sheet.GetRow(i).Cells.Select(Function(c) c.ToString()))
                    ' the grid shows the rows whose partner is unknown, and those are written
                    Assert.Equal(2, sheet.LastRowNum)
                    Assert.Equal("Datum|Kupac|Jedinica|Račun broj|Vrsta računa|Ukupno|Osnovica|PDV|Norvotixov Kupac", cells(0))
                    ' Numbers are written as numbers and shown in hr-HR form without trailing
                    ' zeros: base 10 + VAT 2,2 = 12,2.
                    Assert.Equal("16.01.2024|NEPOZNAT|OJ-87|Račun 1004|AS|12,2|10|2,2|Novi kupac d.o.o.", cells(1))
                    Assert.Equal("16.01.2024|NEPOZNAT|OJ-87|Račun 1008|BGU|-36,6|-30|-6,6|Ribarnica Skarpina", cells(2))
                End Sub)
    End Sub

    <Fact>
    Public Sub Norvotix_Stari_reopens_an_earlier_conversion_with_the_users_choices()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim form = Norvotix(dir)
                    ' Row index 3 is Račun 1004, whose partner was NEPOZNAT; this mimics the user
                    ' picking K-00102 before booking.
                    form.gridZaglavlja.Rows(3).Cells("PARTNER").Value = "K-00102"
                    Gui.Answer()
                    Gui.Press(form.txtPodaci, "Domino")

                    Dim again As New Norvotix With {.DataPath = dir & "\"}
                    ' Nothing cancels the Schkr.dat dialog that Shown opens; the path then answers
                    ' the dialog that Stari opens.
                    Gui.Answer(Nothing, Path.Combine(dir, "Norvotix", "Sijecanj", "dsPrometi.xml"))
                    Gui.Open(again)
                    Gui.Press(again.txtPodaci, "Stari")
                    Dim rows = Lines(GridRows(again.gridZaglavlja), "OPIS", "PARTNER")
                    Assert.Equal(10, rows.Length)
                    ' Stari restores the user's choice from the saved file. Row 1008 comes back
                    ' NEPOZNAT, not as the S- code it was booked with.
                    Assert.Contains("Račun 1004|K-00102", rows)
                    Assert.Contains("Račun 1008|NEPOZNAT", rows)
                End Sub)
    End Sub

    <Fact>
    Public Sub Norvotix_OZNAKA_rules_and_accounts()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim folder = Path.Combine(dir, "Norvotix", "Sijecanj")
                    ' Builds one semicolon-separated Schkr.dat line with the tested fields at
                    ' fixed positions; the amount appears twice.
                    Dim row = Function(broj As Integer, oznaka As String, k2 As String, k4 As String, partner As String, mpw As String) _
                                  String.Join(";", {"20240115", oznaka, "1", k2, "01", k4, mpw, partner, "20240130", "", broj.ToString(), "KN", "0.00", "1.000000", "0.00", "0.00", mpw, "", "", "", ""})
                    ' Lines end in CRLF, and so does the last line.
                    Dim dat = Sub(file As String, lines As String()) IO.File.WriteAllText(file, String.Join(vbCrLf, lines) & vbCrLf)
                    dat(Path.Combine(folder, "Schkr.dat"), {
                        row(2001, "", "120", "001", "000123", "10.00"),
                        row(2002, "AR", "120", "001", "000123", "10.00"),
                        row(2003, "AS", "000", "000", "000123", "10.00"),
                        row(2004, "AS", "000", "001", "000123", "10.00"),
                        row(2005, "BAZ", "120", "001", "000123", "10.00"),
                        row(2006, "GUS", "120", "001", "870100", "61.00"),
                        row(2007, "GUS", "120", "001", "000123", "12.20"),
                        row(2008, "AS", "120", "001", "000123", "0.01"),
                        row(2009, "GU", "120", "001", "910000", "24.40"),
                        row(2010, "GU", "120", "001", "800000", "12.20")})
                    dat(Path.Combine(folder, "Kunden.dat"), {
                        "123;Kupac;;Ilica 10;;Zagreb;;MB: 01234567;;;0;;;;;;;", "870100;MP 87;;;;;;;;;0;;;;;;;",
                        "910000;MP 91;;;;;;;;;0;;;;;;;", "800000;MP 80;;;;;;;;;0;;;;;;;"})
                    ' The test replaces the handed-over rebooking file with its own single rule.
                    dat(Path.Combine(dir, "Norvotix", "Preknjizenja.dat"), {"87 - 9.999"})
                    Dim form = Norvotix(dir)
                    Gui.Answer()
                    Gui.Press(form.txtPodaci, "Domino")
                    ' IRA in the main dsPrometi.xml holds the booked rows after Domino.
                    Dim ira = Table(Path.Combine(dir, "dsPrometi.xml"), "IRA")
                    ' k2 = k4 = 000 rows are left out; AR becomes AS; an empty OZNAKA is no BAZ or BRU;
                    ' GUS is BGU only for 870100.
                    Assert.Equal({"Račun 2001||K-00101|OJ-87|1200|7611|10,00|2",
                                  "Račun 2002|AS|K-00101|OJ-87|1200|7611|10,00|2",
                                  "Račun 2004|AS|K-00101|OJ-87|1200|7611|10,00|2",
                                  "Račun 2005|BAZ|K-00101|OJ-87|1800|2800|10,00|1",
                                  "Utržak S-KKG870100/OJ-87/15.1.2024.|BGU|S-KKG870100|OJ-87|1204|7612|-61,00|2",
                                  "Račun 2007|GUS|K-00101|OJ-87|1200|7611|-12,20|2",
                                  "Račun 2008|AS|K-00101|OJ-87|1210|7610|0,01|4",
                                  "Utržak S-KKK900000/OJ-89/15.1.2024.|BGU|S-KKK900000|OJ-89|1205|7612|-24,40|2",
                                  "Utržak S-KKČ800000/OJ-87/15.1.2024.|BGU|S-KKČ800000|OJ-87|1100|7612|-12,20|2"},
                                 Lines(ira, "OPIS", "DOD_OPIS", "PARTNER", "MT", "KONTOK", "KONTOP", "IZNOSRACUNA", "TIP"))
                    ' The 0,01 amount goes to OSLOBODJENO_IZVOZ with a zero VAT base, matching its
                    ' TIP 4 and accounts 1210/7610 above.
                    Assert.Equal("0,01|0", Lines(ira.Where(Function(r) r("OPIS").Equals("Račun 2008")), "OSLOBODJENO_IZVOZ", "OSNOVICA_PDV_B").Single())
                End Sub)
    End Sub

    <Fact>
    Public Sub RalveVio_Izbor_reads_the_text_file_and_Domino_writes_IRA_and_IRA_OSTALO()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    ' The input file is answered before Open because opening the screen asks for
                    ' it.
                    Dim form As New RalveVio With {.DataPath = dir & "\"}
                    Gui.Answer(Path.Combine(dir, "RalveVio", "IRA_2401.txt"))
                    Gui.Open(form)
                    ' The grid holds one line per partner and account, so invoice 101 appears
                    ' twice: 1250,00 and 625,00.
                    Assert.Equal({"K-00101|75000|Trgovina Lipa d.o.o.|1250,00",
                                  "K-00101|75010|Trgovina Lipa d.o.o.|625,00",
                                  "K-00102|75000|Obrt Čvor|-100,00"},
                                 Lines(CType(form.gridZaglavlja.DataSource, DataTable).Rows.Cast(Of DataRow)(), "SIFRA", "KONTO", "NAZIV", "IZNOS"))
                    Gui.Answer()
                    Gui.Press(form.txtPodaci, "Domino")
                    Dim file = Path.Combine(dir, "dsPrometi.xml")
                    ' IRA holds one row per invoice with its base and VAT, for example 1000,00 +
                    ' 250,00 = 1250,00 and -80,00 + -20,00 = -100,00. Dates print in hr-HR form.
                    Assert.Equal({"101|101|K-00101|75000|1200|7075|1250,00|1000,00|250,00|15.1.2024. 0:00:00|30.1.2024. 0:00:00",
                                  "102|102|K-00102|75000|1200|7075|-100,00|-80,00|-20,00|16.1.2024. 0:00:00|15.2.2024. 0:00:00"},
                                 Lines(Table(file, "IRA"), "OPIS", "PARTNER_CID", "PARTNER", "KONTOP", "KONTOK", "KONTOK_CID", "IZNOSRACUNA", "OSNOVICA_PDV_B", "PDVB", "DATUM", "VALUTA"))
                    ' Every account line goes to IRA_OSTALO, marked as an item of the invoice
                    ' named in DOD_OPIS.
                    Assert.Equal({"101|75000|1250,00|True", "101|75010|625,00|True", "102|75000|-100,00|True"},
                                 Lines(Table(file, "IRA_OSTALO"), "DOD_OPIS", "KONTOP", "IZNOSRACUNA", "IRA_STAVKA"))
                End Sub)
    End Sub

    <Fact>
    Public Sub RalveVio_Domino_after_a_failed_load_leaves_the_hand_over_files_as_they_were()
        Gui.Run(Sub()
                    ' A bad amount in the file's last record: none of its records is taken.
                    Dim dir = Erp.HandOver()
                    Dim txt = Path.Combine(dir, "RalveVio", "IRA_2401.txt")
                    ' Turns the last record's amount into text that cannot be parsed.
                    IO.File.WriteAllText(txt, IO.File.ReadAllText(txt).Replace("-     100,00", "-     1x0,00"))
                    Dim file = Path.Combine(dir, "dsPrometi.xml")
                    ' Snapshot of the invoice descriptions before the failed load, compared after
                    ' Domino.
                    Dim before = Lines(Table(file, "IRA"), "OPIS")
                    Dim form As New RalveVio With {.DataPath = dir & "\"}
                    Gui.Answer(txt)
                    Gui.Open(form)
                    Assert.StartsWith("Dogodila se greška i nisu preuzete sve stavke.", Gui.Messages.Single())
                    Gui.Press(form.txtPodaci, "Domino")
                    ' Domino after the failed load leaves IRA exactly as it was handed over.
                    Assert.Equal(before, Lines(Table(file, "IRA"), "OPIS"))

                    ' dsPrometi.xml missing: nothing is loaded, and Domino writes nothing.
                    dir = Erp.HandOver()
                    IO.File.Delete(Path.Combine(dir, "dsPrometi.xml"))
                    Dim sifrarnici = IO.File.ReadAllText(Path.Combine(dir, "dsSifrarnici.xml"))
                    form = New RalveVio With {.DataPath = dir & "\"}
                    ' No replies are queued: any dialog is cancelled and the message box gets OK.
                    Gui.Answer()
                    Gui.Open(form)
                    ' The message names the missing file by DataPath, with a backslash before the
                    ' file name.
                    Assert.Equal({"Datoteka " & dir & "\dsPrometi.xml nije pronađena!"}, Gui.Messages)
                    Gui.Press(form.txtPodaci, "Domino")
                    ' Neither hand-over file is rewritten or recreated.
                    Assert.Equal(sifrarnici, IO.File.ReadAllText(Path.Combine(dir, "dsSifrarnici.xml")))
                    Assert.False(IO.File.Exists(Path.Combine(dir, "dsPrometi.xml")))
                End Sub)
    End Sub

    <Fact>
    Public Sub RalveVio_record_layout()
        Gui.Run(Sub()
                    ' Header layout: code padded to 17, number zero-padded to 8 ("201" becomes
                    ' "00000201"), two ddMMyy dates, 13 spaces, then the amount right-aligned in
                    ' 12 characters.
                    Dim head = Function(code As String, broj As String, datum As String, valuta As String, iznos As String) _
                                   code.PadRight(17) & broj.PadLeft(8, "0"c) & datum & valuta & Space(13) & iznos.PadLeft(12)
                    Dim file = Path.Combine(Directory.CreateDirectory(Scratch).FullName, "IRA.txt")
                    ' Each record is a header, an account line and a VAT line whose amount starts
                    ' after 50 characters. There is a leading form feed and a 999999 line that
                    ' yields no row. The third record's date "3x0224" cannot be parsed.
                    IO.File.WriteAllText(file, String.Join(vbCrLf, {
                        ChrW(12) & head("K-00101", "201", "010224", "290224", "+   1.000,00"), "0000     75000", "0000" & Space(46) & "+     200,00", "",
                        head("K-00102", "202", "020224", "030324", "-      50,00"), "0000     75010", "0000" & Space(46) & "-      10,00",
                        "999999" & Space(44) & "+     950,00",
                        head("K-00103", "203", "3x0224", "030324", "+      10,00"), "0000     75000", "0000" & Space(46) & "+       2,00", ""}))
                    ' The caller supplies the typed columns that Convert fills.
                    Dim zelina As New DataTable()
                    zelina.Columns.Add("SIFRA") : zelina.Columns.Add("KONTO") : zelina.Columns.Add("NAZIV")
                    zelina.Columns.Add("BROJ", GetType(Integer)) : zelina.Columns.Add("DATUM", GetType(Date)) : zelina.Columns.Add("VALUTA", GetType(Date))
                    zelina.Columns.Add("IZNOS", GetType(Decimal)) : zelina.Columns.Add("PDV", GetType(Decimal))
                    Gui.Answer()
                    ' Convert is called without opening the screen. It returns False on the bad
                    ' third record but keeps the two rows read before it.
                    Assert.False(New RalveVio().Convert(zelina, file))
                    Assert.StartsWith("Dogodila se greška i nisu preuzete sve stavke.", Gui.Messages.Single())
                    ' "010224" becomes 1.2.2024, and "+   1.000,00" becomes 1000,00.
                    Assert.Equal({"K-00101|75000|201|1.2.2024. 0:00:00|29.2.2024. 0:00:00|1000,00|200,00",
                                  "K-00102|75010|202|2.2.2024. 0:00:00|3.3.2024. 0:00:00|-50,00|-10,00"},
                                 Lines(zelina.Rows.Cast(Of DataRow)(), "SIFRA", "KONTO", "BROJ", "DATUM", "VALUTA", "IZNOS", "PDV"))
                End Sub)
    End Sub

    <Fact>
    Public Sub TaskInterface_Isporuci_writes_Racuni_and_Partneri()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim form As New TaskInterface With {.DataPath = dir & "\"}
                    ' Opened first, because only the Isporuči button asks for the folder that is
                    ' answered next.
                    Gui.Open(form)
                    Gui.Answer(dir)
                    Gui.Press(form.txtPodaci, "Isporuči")
                    ' Amounts use a decimal point despite hr-HR, for example 180.50 + 45.13 =
                    ' 225.63.
                    Assert.Equal({"1201;2024-01-15;2024-01-30;12345678901;1100.00;1000.00;100.00;0.00;1000.00;250.00;0.00;1250.00;EUR;1000.00;D;1;False;Prodaja robe. siječanj",
                                  "1202;2024-01-16;2024-01-31;;80.50;80.50;0.00;0.00;80.50;0.00;10.47;90.97;EUR;80.50;F;2;False;Prodaja ribe",
                                  "1203;2024-01-17;2024-02-16;45678901234;200.00;180.50;10.00;9.50;180.50;45.13;0.00;225.63;EUR;180.50;D;1;False;Prodaja robe"},
                                 File.ReadAllLines(Path.Combine(dir, "Racuni.txt")))
                    ' A partner without an OIB gets an empty first field; only the first four
                    ' lines are compared.
                    Assert.Equal({"12345678901;Trgovina Lipa d.o.o.;Ilica 10;10000;Zagreb;Grad Zagreb;Hrvatska;01/4555-111;01/4555-112;091/111-2222;lipa@lipa.hr;",
                                  "23456789012;Obrt Čvor;Trg bana Jelačića 3;40000;Čakovec;Međimurska;Hrvatska;040/310-200;;;cvor@cvor.hr;",
                                  ";Ribarnica Škarpina;Obala 7;21000;Split;Splitsko-dalmatinska;Hrvatska;021/345-678;;;;",
                                  "34567890123;Norvotix maloprodaja;Savska 1;10000;Zagreb;Grad Zagreb;Hrvatska;;;;;"},
                                 File.ReadAllLines(Path.Combine(dir, "Partneri.txt")).Take(4))
                    ' The message lists each partner missing an OIB, the last one followed by
                    ' Environment.NewLine.
                    Assert.Equal("Slijedeći kupci nemaju definirane OIB-e:" & vbCrLf & "Ribarnica Škarpina" & Environment.NewLine, Gui.Messages.Single())
                End Sub)
    End Sub

    <Fact>
    Public Sub VelsaLix_Isporuci_writes_one_windows_1250_file_per_order()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim target = Directory.CreateDirectory(Path.Combine(dir, "Narudzbe")).FullName
                    Dim form As New VelsaLix With {.DataPath = dir & "\"}
                    Gui.Open(form)
                    ' With no reply queued, the folder dialog is cancelled: no message is shown
                    ' and the screen stays open.
                    Gui.Answer()
                    Gui.Press(form.txtPodaci, "Isporuči")
                    Assert.Empty(Gui.Messages)
                    Assert.False(form.IsDisposed)
                    Gui.Answer(target)
                    Gui.Press(form.txtPodaci, "Isporuči")
                    Assert.Equal("Podaci su uspješno izvezeni!", Gui.Messages.Single())
                    Assert.True(form.IsDisposed)
                    Dim cp1250 = Text.Encoding.GetEncoding("windows-1250")
                    ' One file per order, named with the order number and its date as yyyyMMdd.
                    Assert.Equal({"1441_PN0037_20240115.txt", "1441_PN0038_20240116.txt"}, Directory.GetFiles(target).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
                    ' A G header line is followed by P item lines, pipe-separated with a trailing
                    ' pipe. Quantities are in hr-HR form (1.234,50), and the final newline leaves
                    ' an empty last element.
                    Assert.Equal({"G|K-00102|K-00102|37|15.01.2024|30.01.2024|Obrt Čvor|Dostava ujutro|PO-2024-11|",
                                  "P|3850000000011|12,00|Vijak M6x40|",
                                  "P|3850000000028|1.234,50|Matica M6|", ""},
                                 File.ReadAllText(Path.Combine(target, "1441_PN0037_20240115.txt"), cp1250).Split({Environment.NewLine}, StringSplitOptions.None))
                    Assert.Equal({"G|K-00101|K-00101|38|16.01.2024|31.01.2024|Trgovina Lipa d.o.o.|||",
                                  "P|3850000000035|3,00|Podloška 6 mm|", ""},
                                 File.ReadAllText(Path.Combine(target, "1441_PN0038_20240116.txt"), cp1250).Split({Environment.NewLine}, StringSplitOptions.None))
                End Sub)
    End Sub

    <Fact>
    Public Sub ZalvoNo_Izbor_reads_zalvono_txt_and_Domino_appends_the_articles()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim form As New ZalvoNo With {.DataPath = dir & "\"}
                    ' Opened before the reply is queued, because the file dialog belongs to Izbor.
                    Gui.Open(form)
                    Gui.Answer(Path.Combine(dir, "ZalvoNo", "zalvono.txt"))
                    Gui.Press(form.txtPodaci, "Izbor")
                    Assert.Equal("Priprema za preuzimanje je uspješno obavljena!", Gui.Messages.Single())
                    ' One grid row per article read from zalvono.txt.
                    Assert.Equal(3, form.gridZaglavlja.Rows.Count)
                    Dim articles = {"ART-001|EAN 3850000000011|Vijak M6x40 pocincani, DIN 933, razred cvrstoce 8.|100|12,50",
                                    "ART-002|EAN 3850000000028|Matica M6|100|3,20",
                                    "ART-003|EAN 3850000000035|Podloska 6 mm|1000|0,50"}
                    Assert.Equal(articles, Lines(form.DsFreeTables1.Tables("ZALVONO").Rows.Cast(Of DataRow)(), "SIFRA", "OSTALI_PODACI", "NAZIV", "MJERA_U_TRMJERI", "IMPORT_VPC"))
                    Dim handed = Table(Path.Combine(dir, "dsSifrarnici.xml"), "ARTIKLI").Count()
                    ' Yes answers the confirmation that Domino asks before appending.
                    Gui.Answer(DialogResult.Yes)
                    Gui.Press(form.txtPodaci, "Domino")
                    Assert.True(form.IsDisposed)
                    ' The articles appended after the handed-over ones equal those read by Izbor.
                    Assert.Equal(articles, Lines(Table(Path.Combine(dir, "dsSifrarnici.xml"), "ARTIKLI").Skip(handed), "SIFRA", "OSTALI_PODACI", "NAZIV", "MJERA_U_TRMJERI", "IMPORT_VPC"))
                End Sub)
    End Sub
End Class
