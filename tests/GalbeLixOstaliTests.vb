Imports DominoConverter

Public Class GalbeLixOstaliTests

    ''' <summary>The screen as MainProcMgr.Main starts it for /SubType=GALBELIX:market.</summary>
    Private Shared Function Screen(dir As String, market As MarketInfoEnum, type As ConvertAndImportTargetType) As GalbeLixOstali
        ' DataPath gets a trailing backslash. Type decides whether the tests see VPIZLAZI tables
        ' (Racuni) or KASA tables (Kasa), and Market selects the per-market behaviour checked
        ' below.
        Return New GalbeLixOstali With {.WaitForExit = True, .DataPath = dir & "\", .Type = type, .Market = market}
    End Function

    <Fact>
    Public Sub Xml_order_is_split_into_stock_and_advance_invoices_and_handed_to_Domino()
        Gui.Run(Sub()
                    ' Erp.HandOver gives the folder that holds the order files and receives
                    ' dsPrometi.xml and dsSifrarnici.xml. The file dialog shown on opening is
                    ' answered with the sample XML order.
                    Dim dir = Erp.HandOver("GalbeLix")
                    Dim form = Screen(dir, MarketInfoEnum.Bosna, ConvertAndImportTargetType.Racuni)
                    Gui.Answer(Path.Combine(dir, "NTS_Dummy_1001.XML"))
                    Gui.Open(form)
                    Assert.Empty(Gui.Messages)
                    ' Pressing the hand-over button writes the two DataSet files read back below;
                    ' they do not exist before it.
                    Gui.Press(form, "Domino")

                    Dim prometi As New DataSet(), sifrarnici As New DataSet()
                    prometi.ReadXml(Path.Combine(dir, "dsPrometi.xml"))
                    sifrarnici.ReadXml(Path.Combine(dir, "dsSifrarnici.xml"))
                    Dim zag = prometi.Tables("VPIZLAZI_ZAG").Rows.Cast(Of DataRow)().ToList()
                    ' One order becomes two invoices for the same cash-paying partner:
                    ' VRSTA_RACUNA 1 (Ambulantna) for what stock covers and 2 (Predujam) for the
                    ' rest. The customer's phone number goes into the first header's NAPOMENA.
                    Assert.Equal({1, 2}, zag.Select(Function(r) CInt(r("VRSTA_RACUNA"))))
                    Assert.Equal({"Ambulantna", "Predujam"}, zag.Select(Function(r) CStr(r("TIP"))))
                    Assert.True(zag.All(Function(r) CStr(r("PARTNER")) = "D777" AndAlso CStr(r("PLACANJE_NAZIV")) = "Gotovina"))
                    Assert.Contains("Tel: 38761123456", CStr(zag(0)("NAPOMENA")))
                    ' lines lists a header's item rows, matched by PARENT_REPLICATION_ID, as "code
                    ' quantity amount". The expected text has comma decimals, so the test depends
                    ' on a culture that formats decimals that way.
                    Dim lines = Function(header As DataRow) prometi.Tables("VPIZLAZI_STA").Rows.Cast(Of DataRow)().
                                    Where(Function(s) s("PARENT_REPLICATION_ID").Equals(header("REPLICATION_ID"))).
                                    Select(Function(s) String.Format("{0} {1:0.##} {2:0.00}", s("ARTIKL_SIFRA"), s("KOLICINA"), s("PW"))).ToList()
                    ' Worked split for A200: 4 ordered with 1 on hand, so the stock invoice gets 1
                    ' at 30,00 and the advance invoice the other 3 at 90,00. A100's 2 are fully
                    ' covered and leave 8 in LAGER.
                    Assert.Equal({"A100 2 157,00", "A200 1 30,00", "U900 1 10,00"}, lines(zag(0)))
                    Assert.Equal({"A200 3 90,00"}, lines(zag(1)))
                    Assert.Equal(8D, CDec(prometi.Tables("LAGER").Select("ARTIKL_SIFRA='A100'")(0)("KOLICINA")))
                    ' 4 A200 ordered with 1 on hand: the stock line takes 1 and leaves none.
                    Assert.Equal(0D, CDec(prometi.Tables("LAGER").Select("ARTIKL_SIFRA='A200'")(0)("KOLICINA")))
                    ' The customer missing from the catalog is added to PARTNERI in dsSifrarnici
                    ' with name and postal code from the order. FileRemoveHolder records the
                    ' processed XML's file name.
                    Dim partner = sifrarnici.Tables("PARTNERI").Select("SIFRA='D777'").Single()
                    Assert.Equal("Amra Hodžić", partner("NAZIV"))
                    Assert.Equal("71000", partner("POSTA"))
                    Assert.Equal("NTS_Dummy_1001.XML", prometi.Tables("FileRemoveHolder").Rows(0)("FileName"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Xml_that_is_no_regular_order_is_renamed_to_bak()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver("GalbeLix")
                    Dim source = Path.Combine(dir, "NTS_Dummy_1001.XML")
                    ' Replacing RSO with RET in a copy of the sample gives an order type the
                    ' screen rejects.
                    File.WriteAllText(Path.Combine(dir, "NTS_Dummy_1002.XML"), File.ReadAllText(source).Replace("RSO", "RET"))
                    Dim form = Screen(dir, MarketInfoEnum.Srbija, ConvertAndImportTargetType.Racuni)
                    Gui.Answer(Path.Combine(dir, "NTS_Dummy_1002.XML"))
                    Gui.Open(form)
                    ' The rejected file is reported on opening and renamed, in the same folder, to
                    ' a lowercase name with a .bak extension.
                    Assert.Contains("ne prestavlja regularnu narudžbu", Gui.Messages.Single())
                    Assert.False(File.Exists(Path.Combine(dir, "NTS_Dummy_1002.XML")))
                    Assert.True(File.Exists(Path.Combine(dir, "nts_dummy_1002.bak")))
                End Sub)
    End Sub

    <Fact>
    Public Sub Txt_pair_goes_to_the_till_and_Domino_warns_when_the_year_passes_5000_volume_points()
        Gui.Run(Sub()
                    ' A new catalog. The rows inserted next give D500 its points: A100 is worth 25
                    ' and A300 10, so 199 x 25 + 1 x 10 = 4985. The 50 A100 on the receipt from
                    ' the previous year are not counted.
                    Dim db = GalbeLixData.Database()
                    ' D500 has 4985 points this year: 199 x A100 at the till and 1 x A300 on an invoice
                    SqlStandIn.Execute(db, "INSERT INTO ARTIKLI (SIFRA, VOLUMEN) VALUES ('A100', 25); INSERT INTO ARTIKLI (SIFRA, VOLUMEN) VALUES ('A300', 10); " &
                                           "INSERT INTO KASA_ZAG (PARTNER, DATUM) VALUES ('D500', '2025-03-01'); INSERT INTO KASA_STA (PARENT_CID, ARTIKL_CID, KOLICINA) VALUES (1, 1, 199); " &
                                           "INSERT INTO KASA_ZAG (PARTNER, DATUM) VALUES ('D500', '2024-12-31'); INSERT INTO KASA_STA (PARENT_CID, ARTIKL_CID, KOLICINA) VALUES (2, 1, 50); " &
                                           "INSERT INTO VPIZLAZI_ZAG (PARTNER, DATUM) VALUES ('D500', '2025-02-01'); INSERT INTO VPIZLAZI_STA (PARENT_CID, ARTIKL_CID, KOLICINA) VALUES (1, 2, 1)")
                    Dim dir = Erp.HandOver("GalbeLix")
                    Dim form = Screen(dir, MarketInfoEnum.Slovenija, ConvertAndImportTargetType.Kasa)
                    ' The dialog on opening is answered with Nothing, so no file loads then; the
                    ' path answers the Izbor button's dialog. 5Y3001.TXT, the partner of the
                    ' chosen 5YR3001.TXT, is still in place afterwards with its F1;F2;F3 start.
                    Gui.Answer(Nothing, Path.Combine(dir, "5YR3001.TXT"))
                    Gui.Open(form)
                    form.chkForceTxt.Checked = True
                    Gui.Press(form, "Izbor")
                    Assert.Empty(Gui.Messages)
                    Assert.StartsWith("F1;F2;F3", File.ReadAllText(Path.Combine(dir, "5Y3001.TXT")))
                    ' this import adds 2 x A100 and 1 x A300: 60 points
                    Gui.Press(form, "Domino")
                    Assert.Equal("Preuzimanje narudžbe je upitno, jer se premašuje 5000 Volumepoint-a!", Gui.Messages.Single())

                    Dim prometi As New DataSet()
                    prometi.ReadXml(Path.Combine(dir, "dsPrometi.xml"))
                    Dim zag = prometi.Tables("KASA_ZAG").Rows.Cast(Of DataRow)().ToList()
                    ' The first receipt is 2 A100 at 108.75 = 217.5 and the second totals 21.75.
                    ' Both are cash for D500.
                    Assert.Equal({217.5D, 21.75D}, zag.Select(Function(r) CDec(r("UKUPNO"))))
                    Assert.True(zag.All(Function(r) CStr(r("PARTNER")) = "D500" AndAlso CStr(r("PLACANJE_A_NAZIV")) = "Gotovina"))
                    Assert.Equal(108.75D, CDec(prometi.Tables("KASA_STA").Select("ARTIKL_SIFRA='A100'").Single()("CIJENA")))
                End Sub)
    End Sub

    <Fact>
    Public Sub Second_import_in_the_same_window_takes_stock_and_partners_from_the_reloaded_tables()
        Gui.Run(Sub()
                    GalbeLixData.Database()
                    Dim dir = Erp.HandOver("GalbeLix")
                    ' a second order of D500 (not in PARTNERI), for 9 of the 10 A100 in LAGER
                    File.WriteAllText(Path.Combine(dir, "5Y3002.TXT"), File.ReadAllText(Path.Combine(dir, "5Y3001.TXT")).Replace("SI3001", "SI3002"))
                    File.WriteAllText(Path.Combine(dir, "5YR3002.TXT"), "SI3002;A100;9;100,00;;;;Shake vanilija;" & vbCrLf)
                    Dim form = Screen(dir, MarketInfoEnum.Slovenija, ConvertAndImportTargetType.Kasa)
                    ' An explicit one-element array is needed: passing Nothing alone to a
                    ' ParamArray passes no array at all. The Nothing answers the dialog on
                    ' opening, and each file is then chosen through Izbor.
                    Gui.Answer(New Object() {Nothing})
                    Gui.Open(form)
                    form.chkForceTxt.Checked = True
                    ' Both imports run in the same window, and only the second one is left in
                    ' dsPrometi.
                    For Each lines In {"5YR3001.TXT", "5YR3002.TXT"}
                        Gui.Answer(Path.Combine(dir, lines))
                        Gui.Press(form, "Izbor")
                    Next
                    Gui.Press(form, "Domino")

                    Dim prometi As New DataSet(), sifrarnici As New DataSet()
                    prometi.ReadXml(Path.Combine(dir, "dsPrometi.xml"))
                    sifrarnici.ReadXml(Path.Combine(dir, "dsSifrarnici.xml"))
                    ' Stock is read again for the second import. LAGER ends at 10 - 9 = 1, not
                    ' further reduced by the first file's 2. D500 appears only once in PARTNERI
                    ' although both orders bring it.
                    Assert.Equal({1}, prometi.Tables("KASA_ZAG").Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("VRSTA_RACUNA"))))
                    Assert.Equal(9D, CDec(prometi.Tables("KASA_STA").Rows.Cast(Of DataRow)().Single()("KOLICINA")))
                    Assert.Equal(1D, CDec(prometi.Tables("LAGER").Select("ARTIKL_SIFRA='A100'")(0)("KOLICINA")))
                    Assert.Single(sifrarnici.Tables("PARTNERI").Select("SIFRA='D500'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Sms_buttons_send_each_market_its_text_currency_and_account()
        Gui.Run(Sub()
                    GalbeLixData.Database()
                    ' The gateway's message file grows across tests, so only lines after the first
                    ' before entries belong to this test.
                    Dim before = GalbeLixData.SentSms().Count
                    For Each market In {MarketInfoEnum.Bosna, MarketInfoEnum.Makedonija, MarketInfoEnum.Srbija, MarketInfoEnum.Slovenija, MarketInfoEnum.Hrvatska}
                        Dim form = Screen(Erp.HandOver("GalbeLix"), market, ConvertAndImportTargetType.Racuni)
                        form.WaitForExit = False
                        Gui.Open(form)
                        ' The clipboard holds the order lines that ZAHTJEV reads: purchaser, order
                        ' number, retail total and volume points.
                        GalbeLixData.Copy("PURCHASER ID: D100", "ORDER ID: 555", "TOTAL RETAIL WITH VAT: 120.50", "TOTAL VOLUME POINTS: 30.00")
                        ' ZAHTJEV opens the SMS window modally. BeginInvoke posts the press of its
                        ' send button, so the press runs inside that window's message loop, after
                        ' it is shown.
                        Gui.Answer(New Action(Of Form)(Sub(f) f.BeginInvoke(New Action(Sub() Gui.Press(f, "Šalji")))))
                        Gui.Press(form, "ZAHTJEV")
                        form.Dispose()
                    Next
                    ' Five markets send four texts; the Hrvatska screen adds none here. Each text
                    ' carries its market's currency and account, shows 120.50 as 120,50, and goes
                    ' to D100's mobile without the plus sign.
                    Assert.Equal({"GALBELIX" & vbTab & "385911111111" & vbTab & "Molimo uplatite 120,50 BAM na racun 1000000000000001 s pozivom na broj  555. Hvala.",
                                  "GALBELIX" & vbTab & "385911111111" & vbTab & "Ve molime uplatete 120,50 MKD na smetka 200000000000002 so povikuvacki broj  555. Vi blagodarime.",
                                  "GALBELIX" & vbTab & "385911111111" & vbTab & "Molimo uplatite 120,50 RSD na racun 100-0000000000003-00 sa pozivom na broj  555. Hvala.",
                                  "GALBELIX" & vbTab & "385911111111" & vbTab & "Prosimo, placajte 120,50 EUR na racun 0000-0000-0000-004 s sklicem  555. Hvala."},
                                 GalbeLixData.SentSms().Skip(before))
                End Sub)
    End Sub
End Class
