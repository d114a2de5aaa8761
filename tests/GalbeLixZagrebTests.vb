Imports DominoConverter

''' <summary>The SMS gateway stand-in and the ERP catalog for the GalbeLix screens.</summary>
Friend Module GalbeLixData
    ''' <summary>
    ''' Path of the file where the local SMS gateway appends accepted messages. It is Nothing until
    ''' SentSms first starts the gateway, so the gateway starts once per test run and all tests
    ''' share it.
    ''' </summary>
    Private messagesFile As String

    ''' <summary>
    ''' Starts the SMS gateway stand-in once, points the program's gateway setting at it as the
    ''' config file does, and returns the messages it has accepted so far (source, dest, text).
    ''' </summary>
    Friend Function SentSms() As List(Of String)
        If messagesFile Is Nothing Then
            messagesFile = Path.Combine(Path.GetTempPath(), "galbelix_sms_" & Guid.NewGuid().ToString("N") & ".txt")
            ' The gateway runs on a background thread listening on port 14332, so it does not keep
            ' the process alive. The program's gateway setting is pointed at the same port, and
            ' the half-second sleep gives the listener time to start.
            Dim gateway As New Threading.Thread(Sub() SmsGateway.Gateway.Main({"14332", messagesFile})) With {.IsBackground = True}
            gateway.Start()
            Global.DominoConverter.My.MySettings.Default("TELNEREX_SMSGatewayUrl") = "http://127.0.0.1:14332/sms/5192"
            Threading.Thread.Sleep(500)
        End If
        ' The file does not exist until the first message arrives, which counts as zero sent. Each
        ' line's first tab-separated field is dropped, leaving source, destination and text.
        If Not File.Exists(messagesFile) Then Return New List(Of String)
        Return File.ReadAllLines(messagesFile).Select(Function(l) l.Substring(l.IndexOf(vbTab) + 1)).ToList()
    End Function

    ''' <summary>
    ''' A new ERP catalog with places, a contract rate, a municipality and the customers the tests
    ''' look up: D100 a verified worker (type 1), D200 a craftsman (2), D300 a company (3), D900 with
    ''' a bad OIB and D901 without an address. The program's connection setting points at it, as
    ''' MainProcMgr.Main writes it.
    ''' </summary>
    Friend Function Database() As String
        ' Each call makes a new catalog and points the connection setting at it, so a test that
        ' calls it starts from these rows only.
        Dim db = SqlStandIn.NewCatalog("galbelix")
        ' MJESTA gets Zagreb before Split, and the customer rows below use MJESTO_CID 1 and 2 for
        ' them. The single OPCINE and POREZI_DOPRINOSI rows are what RADNICI's OPCINA_STAN_CID and
        ' PD_UGOVORI_CID of 1 point at.
        SqlStandIn.Execute(db, "INSERT INTO MJESTA (KOD, NAZIV) VALUES ('10000', 'Zagreb'); INSERT INTO MJESTA (KOD, NAZIV) VALUES ('21000', 'Split'); " &
                               "INSERT INTO OPCINE (PRIREZ) VALUES (18); INSERT INTO POREZI_DOPRINOSI (NAZIV, MIOI, MIOII, ZO, POREZ) VALUES ('Drugi dohodak - I. i II. stup', 15, 5, 15, 20)")
        ' The typed dataset is used only for its table schemas, which tell Seed which columns need
        ' values.
        Dim ds As New dsGalbelixServer()
        Seed(db, ds.Tables("PARTNERI"), "SIFRA", "D100", "NAZIV", "Ivana Horvat", "EKSTERNA_SIFRA", "1", "OIB", "12345678903", "ADRESA", "Ilica 1", "MJESTO", "Zagreb", "MJESTO_CID", 1, "MOBITEL", "+385911111111")
        ' D100 alone gets a RADNICI row, with the contract and the REGOS_VERIFIED value the worker
        ' path reads.
        Seed(db, ds.Tables("RADNICI"), "SIFRA", "D100", "PD_UGOVORI_CID", 1, "PD_UGOVORI_NAZIV", "Drugi dohodak - I. i II. stup", "OPCINA_STAN_CID", 1, "RADNA_KNJIZICA_REG_BROJ", "REGOS_VERIFIED")
        Seed(db, ds.Tables("PARTNERI"), "SIFRA", "D200", "NAZIV", "Obrt Marić", "NAZIV2", "Marko Marić", "EKSTERNA_SIFRA", "2", "OIB", "69400012348", "ADRESA", "Riva 2", "MJESTO", "Split", "MJESTO_CID", 2)
        Seed(db, ds.Tables("PARTNERI"), "SIFRA", "D300", "NAZIV", "Ana Kovač", "EKSTERNA_SIFRA", "3", "OIB", "55555555551", "ADRESA", "Vukovarska 3", "MJESTO", "Zagreb", "MJESTO_CID", 1)
        Seed(db, ds.Tables("PARTNERI"), "SIFRA", "D900", "NAZIV", "Krivi Oib", "EKSTERNA_SIFRA", "3", "OIB", "11111111111", "ADRESA", "Ilica 9", "MJESTO", "Zagreb", "MJESTO_CID", 1)
        Seed(db, ds.Tables("PARTNERI"), "SIFRA", "D901", "NAZIV", "Bez Adrese", "EKSTERNA_SIFRA", "3", "OIB", "22222222226", "ADRESA", "", "MJESTO", "Zagreb", "MJESTO_CID", 1)
        Global.DominoConverter.My.MySettings.Default("TELNEREX_SpecificConnectionString") = db
        Return db
    End Function

    ''' <summary>One row of an ERP table, the columns its DataSet table requires filled with blanks.</summary>
    Friend Sub Seed(db As String, table As DataTable, ParamArray pairs() As Object)
        Dim values As New Dictionary(Of String, Object)
        ' pairs alternate column name and value. An odd count fails at pairs(i + 1), and a
        ' repeated name keeps its last value.
        For i = 0 To pairs.Length - 1 Step 2
            values(CStr(pairs(i))) = pairs(i + 1)
        Next
        ' Columns that reject DBNull and are not auto-increment get a blank so the insert matches
        ' the schema: "" for strings, today for dates and 0 for everything else.
        For Each c As DataColumn In table.Columns
            If Not c.AllowDBNull AndAlso Not c.AutoIncrement AndAlso Not values.ContainsKey(c.ColumnName) Then
                values(c.ColumnName) = If(c.DataType Is GetType(String), "", If(c.DataType Is GetType(Date), CObj(Date.Today), CObj(0)))
            End If
        Next
        ' Keys and Values come from the same dictionary in the same order, so @pN lines up with
        ' the Nth column name. Only table and column names are put into the SQL text; values go in
        ' as parameters.
        SqlStandIn.Execute(db, "INSERT INTO " & table.TableName & " (" & String.Join(", ", values.Keys) & ") VALUES (" &
                               String.Join(", ", values.Keys.Select(Function(k, i) "@p" & i)) & ")", values.Values.ToArray())
    End Sub

    ''' <summary>Order data as the user copies it from HSM.</summary>
    Friend Sub Copy(ParamArray lines() As String)
        ' The lines go onto the clipboard as one CRLF-separated text.
        Clipboard.SetText(String.Join(vbCrLf, lines))
    End Sub
End Module

Public Class GalbeLixZagrebTests

    '''<summary>The screen as MainProcMgr.Main starts it for /SubType=GALBELIXZG.</summary>
    Private Shared Function Screen(dir As String, type As ConvertAndImportTargetType, Optional waitForExit As Boolean = True) As GalbeLixZagreb
        ' Unlike the other screen this one has no market. waitForExit defaults to True; only the
        ' SMS tool test turns it off.
        Return New GalbeLixZagreb With {.WaitForExit = waitForExit, .DataPath = dir & "\", .Type = type}
    End Function

    ''' <summary>
    ''' Shared order amounts: 35 % off 1000 retail is 10 points, or 100, above the 25 % the
    ''' calculation test refers to, plus 10 P&amp;H and 20 freight.
    ''' </summary>
    Private Shared ReadOnly Amounts As String() = {"DISCOUNT %: 35.00", "TOTAL RETAIL: 1000.00", "DISCOUNT AMOUNT: 350.00", "P&H: 10.00", "FREIGHT: 20.00", "PRODUCT VP: 100.50"}

    ''' <summary>
    ''' Puts the purchaser line and the given amount lines on the clipboard, clicks the paste button
    ''' and lets DoEvents finish the queued work. It returns the total, which is 0 when validation
    ''' stops the calculation.
    ''' </summary>
    Private Shared Function Paste(form As GalbeLixZagreb, partner As String, ParamArray lines() As String) As Decimal
        GalbeLixData.Copy({"PURCHASER ID: " & partner}.Concat(lines).ToArray())
        Gui.Answer()
        form.btnPasteAndCalculate.PerformClick()
        Application.DoEvents()
        Return CDec(form.icTotal.Value)
    End Function

    '''<summary>Selecting the tab "Preuzimanje računa" starts the import, as a click on it does.</summary>
    Private Shared Sub OpenImportTab(form As GalbeLixZagreb)
        ' Index 1 is the import tab; DoEvents lets the selection event run before the test checks
        ' its result.
        form.UltraTabControl1.SelectedIndex = 1
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Paste_and_calculate_follows_the_customer_type()
        Gui.Run(Sub()
                    GalbeLixData.Database()
                    Dim form = Screen(Erp.HandOver("GalbeLix"), ConvertAndImportTargetType.Racuni)
                    Gui.Open(form)
                    ' a worker: the additional discount above 25 % is second income, taxed through KASA_DrugiDohodak
                    Assert.Equal(928.88D, Paste(form, "D100", Amounts))
                    Assert.Empty(Gui.Messages)
                    ' The worker total is the company figure plus these withholdings: 875 + 53.88
                    ' = 928.88.
                    Assert.Equal(53.88D, CDec(form.icWithHoldings.Value))
                    ' NAZIV is split into first and last name, and the postal code comes from the
                    ' MJESTA row of the customer's place. The REGOS picture is set because D100 is
                    ' verified.
                    Assert.Equal({"Ivana", "Horvat", "Zagreb", "10000"}, {form.icFirstName.Text, form.icLastName.Text, form.icCity.Text, form.icPostalCode.Text})
                    Assert.NotNull(form.pictRegos.Image)
                    ' a craftsman pays the full retail price with VAT
                    Assert.Equal(850D, Paste(form, "D200", Amounts))
                    ' For a craftsman the person's name comes from NAZIV2, and NAZIV fills the
                    ' trade name.
                    Assert.Equal({"Marko", "Marić", "Obrt Marić", "Split"}, {form.icFirstName.Text, form.icLastName.Text, form.icObrtName.Text, form.icCity.Text})
                    ' a company: the additional discount only raises the VAT base
                    Assert.Equal(875D, Paste(form, "D300", Amounts))
                    ' A company has no withholdings, so its total is the base the worker's total
                    ' builds on.
                    Assert.Equal(0D, CDec(form.icWithHoldings.Value))
                    Assert.Empty(Gui.Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub Bad_oib_or_missing_address_stops_the_calculation_and_the_save()
        Gui.Run(Sub()
                    GalbeLixData.Database()
                    Dim form = Screen(Erp.HandOver("GalbeLix"), ConvertAndImportTargetType.Racuni)
                    Gui.Open(form)
                    ' Validation runs before the calculation: a bad OIB or an empty address leaves
                    ' the total at 0 and shows a message naming the fault.
                    Assert.Equal(0D, Paste(form, "D900", Amounts))
                    Assert.StartsWith("OIB broj nije ispravan!", Gui.Messages.Single())
                    Assert.Equal(0D, Paste(form, "D901", Amounts))
                    Assert.StartsWith("Ulica i kućni broj nisu ispravni!", Gui.Messages.Single())

                    ' ExternalDataLocation is where the distributor file is written. The empty
                    ' folder check below shows that a bad OIB typed into the form also stops the
                    ' save before any HRDS_ file exists.
                    GlobFunc.ExternalDataLocation = Erp.HandOver("GalbeLix")
                    form.icOIB.Text = "12345678901"
                    Gui.Answer()
                    form.btnAddDistributor.PerformClick()
                    Assert.StartsWith("OIB broj nije ispravan!", Gui.Messages.Single())
                    Assert.Empty(Directory.GetFiles(GlobFunc.ExternalDataLocation, "HRDS_*"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Saved_customer_reaches_the_distributor_list_and_regos_confirms_the_worker()
        Gui.Run(Sub()
                    Dim db = GalbeLixData.Database()
                    GlobFunc.ExternalDataLocation = Erp.HandOver("GalbeLix")
                    Dim form = Screen(Erp.HandOver("GalbeLix"), ConvertAndImportTargetType.Racuni)
                    Gui.Open(form)
                    ' D400 is not in the catalog, so the customer fields are filled in by hand
                    ' before saving.
                    Paste(form, "D400", "TOTAL RETAIL: 100.00")
                    form.icFirstName.Text = "Đuro"
                    form.icLastName.Text = "Šimić"
                    form.icOIB.Text = "33333333335"
                    form.icAddress.Text = "Ilica 5"
                    form.icCity.Text = "Zagreb"
                    form.icPensionFond.CheckedIndex = 1
                    Gui.Answer()
                    form.btnAddDistributor.PerformClick()

                    ' The file name carries the computer name with spaces removed. Names are
                    ' written in capitals with diacritics replaced, Š as S and Đ as Dj, giving
                    ' SIMIC and DjURO. Fields are pipe-separated and the address and place appear
                    ' twice.
                    Dim file = Path.Combine(GlobFunc.ExternalDataLocation, "HRDS_" & My.Computer.Name.Replace(" ", "") & ".txt")
                    Assert.Equal("D400|SIMIC|DjURO||33333333335|2|1|DS|DS|Ilica 5|Zagreb|10000|Ilica 5|Zagreb|10000||" & vbCrLf, IO.File.ReadAllText(file))
                    ' The same save creates the PARTNERI row, named first name then surname, and a
                    ' RADNICI row with the contract, so the customer is now a worker.
                    Assert.Equal("DjURO SIMIC", SqlStandIn.Execute(db, "SELECT NAZIV FROM PARTNERI WHERE SIFRA = 'D400'"))
                    Assert.Equal("Drugi dohodak - I. i II. stup", SqlStandIn.Execute(db, "SELECT PD_UGOVORI_NAZIV FROM RADNICI WHERE SIFRA = 'D400'"))
                    ' the form shows the customer as the ERP now holds it: a worker whose REGOS status is not confirmed
                    Assert.Equal({"DjURO", "SIMIC", "Zagreb"}, {form.icFirstName.Text, form.icLastName.Text, form.icCity.Text})
                    Assert.Contains(Gui.Messages, Function(m) m.StartsWith("Morate zatražiti potvrdu od REGOS-a"))

                    Gui.Answer()
                    ' The picture box has no public click method, so the protected Control.OnClick
                    ' is invoked through reflection, which raises Click as a user's click would.
                    ' The click stores the confirmation and clears the warning without adding a
                    ' second partner row.
                    GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.pictRegos, {EventArgs.Empty})
                    Assert.Equal("REGOS_VERIFIED", SqlStandIn.Execute(db, "SELECT RADNA_KNJIZICA_REG_BROJ FROM RADNICI WHERE SIFRA = 'D400'"))
                    Assert.DoesNotContain(Gui.Messages, Function(m) m.StartsWith("Morate zatražiti potvrdu od REGOS-a"))
                    Assert.Equal(1, SqlStandIn.Execute(db, "SELECT COUNT(*) FROM PARTNERI WHERE SIFRA = 'D400'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Craftsman_orders_are_imported_one_invoice_each_and_handed_to_Domino()
        Gui.Run(Sub()
                    GalbeLixData.Database()
                    Dim dir = Erp.HandOver("GalbeLix")
                    Dim form = Screen(dir, ConvertAndImportTargetType.Racuni)
                    Gui.Open(form)
                    Paste(form, "D200", Amounts)
                    ' Answer is primed with the order file before the tab opens, because opening
                    ' the tab starts the import.
                    Gui.Answer(Path.Combine(dir, "HROBRT_ORDR0001.TXT"))
                    OpenImportTab(form)
                    Assert.Empty(Gui.Messages)
                    Gui.Press(form, "Domino")

                    Dim prometi As New DataSet()
                    prometi.ReadXml(Path.Combine(dir, "dsPrometi.xml"))
                    Dim zag = prometi.Tables("VPIZLAZI_ZAG").Rows.Cast(Of DataRow)().ToList()
                    ' Each order in the file becomes its own VPIZLAZI invoice with its own payment
                    ' method, both for D200.
                    Assert.Equal({"O1001 D200 NOVČANICE Ambulantna", "O1002 D200 TRANSAKCIJSKI RAČUN Ambulantna"},
                                 zag.Select(Function(r) String.Join(" ", r("NARUDZBA"), r("PARTNER"), r("PLACANJE_NAZIV"), r("TIP"))))
                    Dim lines = Function(header As DataRow) prometi.Tables("VPIZLAZI_STA").Rows.Cast(Of DataRow)().
                                    Where(Function(s) s("PARENT_REPLICATION_ID").Equals(header("REPLICATION_ID"))).
                                    Select(Function(s) String.Format("{0} {1:0.##} {2:0.00}", s("ARTIKL_SIFRA"), s("KOLICINA"), s("PW"))).ToList()
                    ' Item lines keep file order and each invoice ends with a SPECID line, here
                    ' 12,50 and 5,00. HROBRT_ORD0001.TXT, the header partner of the lines file, is
                    ' still in place with its P1;P2;P3 start.
                    Assert.Equal({"A100 2 200,00", "U900 1 10,00", "SPECID2 1 12,50"}, lines(zag(0)))
                    Assert.Equal({"A200 3 120,00", "SPECID3 1 5,00"}, lines(zag(1)))
                    Assert.StartsWith("P1;P2;P3", IO.File.ReadAllText(Path.Combine(dir, "HROBRT_ORD0001.TXT")))
                End Sub)
    End Sub

    <Fact>
    Public Sub Till_orders_keep_their_own_lines_and_the_pasted_total_corrects_its_order()
        Gui.Run(Sub()
                    GalbeLixData.Database()
                    Dim dir = Erp.HandOver("GalbeLix")
                    Dim form = Screen(dir, ConvertAndImportTargetType.Kasa)
                    Gui.Open(form)
                    ' The pasted discount and amounts give 91.25, which becomes K2002's total
                    ' below.
                    Assert.Equal(91.25D, Paste(form, "D300", "DISCOUNT %: 8.75", "TOTAL RETAIL: 80.00", "DISCOUNT AMOUNT: 7.00"))
                    ' K2002 also holds a free line: a zero D10 with a retail D12; it gets no item row.
                    File.AppendAllText(Path.Combine(dir, "HRSREGRPO_ORDR0001.TXT"), "K2002;A300;1;0,00;;1;L;Poklon;0;0,00;0,00;12,00;0%;" & vbLf)
                    Gui.Answer(Path.Combine(dir, "HRSREGRPO_ORDR0001.TXT"))
                    OpenImportTab(form)
                    Assert.Empty(Gui.Messages)

                    ' Nothing is written to disk without the hand-over button, so the test reads
                    ' the form's private dsPrometi field through reflection.
                    Dim prometi = CType(GetType(GalbeLixZagreb).GetField("dsPrometi", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), DataSet)
                    Dim zag = prometi.Tables("KASA_ZAG").Rows.Cast(Of DataRow)().ToList()
                    ' Both till receipts are paid by POS. K2001 keeps its own total of 87.50, and
                    ' K2002 takes the pasted 91.25.
                    Assert.Equal({"K2001 POS 87,50", "K2002 POS 91,25"}, zag.Select(Function(r) String.Format("{0} {1} {2:0.00}", r("NARUDZBA"), r("PLACANJE_A_NAZIV"), r("UKUPNO"))))
                    Dim lines = Function(header As DataRow) prometi.Tables("KASA_STA").Rows.Cast(Of DataRow)().
                                    Where(Function(s) s("PARENT_REPLICATION_ID").Equals(header("REPLICATION_ID"))).
                                    Select(Function(s) String.Format("{0} {1:0.##} {2:0.00}", s("ARTIKL_SIFRA"), s("KOLICINA"), s("UKUPNO"))).ToList()
                    ' K2001's 30 % is 5 % over the limit: the extra discount goes on SPECID0/SPECID1
                    Assert.Equal({"A100 1 87,50", "SPECID0 1 6,25", "SPECID1 -1 -6,25"}, lines(zag(0)))
                    ' K2002's item line is 90.00, so SPECID4 adds the 1.25 needed to reach the
                    ' pasted 91.25. K2001's SPECID0 and SPECID1 cancel out, leaving its lines at
                    ' 87.50.
                    Assert.Equal({"A200 2 90,00", "SPECID4 1 1,25"}, lines(zag(1)))
                End Sub)
    End Sub

    <Fact>
    Public Sub Order_already_in_the_ERP_is_refused_unless_allowed()
        Gui.Run(Sub()
                    Dim db = GalbeLixData.Database()
                    ' O1001 is placed in KASA_ZAG although this import writes VPIZLAZI tables, so
                    ' the duplicate check also covers the till table.
                    SqlStandIn.Execute(db, "INSERT INTO KASA_ZAG (NARUDZBA, PARTNER) VALUES ('O1001', 'D200')")
                    Dim dir = Erp.HandOver("GalbeLix")
                    Dim form = Screen(dir, ConvertAndImportTargetType.Racuni)
                    Gui.Open(form)
                    Paste(form, "D200", Amounts)
                    Gui.Answer(Path.Combine(dir, "HROBRT_ORDR0001.TXT"))
                    OpenImportTab(form)
                    ' One duplicate rejects the whole file: only O1001 is named, yet O1002 is not
                    ' imported either.
                    Assert.Equal("Narudžba broj O1001 je već zaprimljena u Domino IS-u!", Gui.Messages.Single())
                    Dim prometi = CType(GetType(GalbeLixZagreb).GetField("dsPrometi", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), DataSet)
                    Assert.Equal(0, prometi.Tables("VPIZLAZI_ZAG").Rows.Count)

                    ' With the checkbox set, importing the same file again through Izbor brings in
                    ' both orders, and the dsPrometi instance read earlier now holds two headers.
                    form.chkDopustiUvozIstihNarudzbi.Checked = True
                    Gui.Answer(Path.Combine(dir, "HROBRT_ORDR0001.TXT"))
                    Gui.Press(form, "Izbor")
                    Assert.Empty(Gui.Messages)
                    Assert.Equal(2, prometi.Tables("VPIZLAZI_ZAG").Rows.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub Sms_tool_asks_for_the_missing_order_number_sends_the_request_and_keeps_the_corrected_number()
        Gui.Run(Sub()
                    Dim db = GalbeLixData.Database()
                    Dim before = GalbeLixData.SentSms().Count
                    Dim form = Screen(Erp.HandOver("GalbeLix"), ConvertAndImportTargetType.Racuni, waitForExit:=False)
                    Gui.Open(form)
                    ' The clipboard has no ORDER ID line, so the screen asks for the order number
                    ' in SMSRucniUpis. The two answers handle that dialog and then the SMS window,
                    ' in the order they open.
                    GalbeLixData.Copy({"PURCHASER ID: D100"}.Concat(Amounts).ToArray())
                    Dim shownNumber As String = Nothing
                    Gui.Answer(New Action(Of Form)(Sub(f)
                                                       CType(f, SMSRucniUpis).icNarudzba.Text = "777"
                                                       Gui.Press(f, "U redu")
                                                   End Sub),
                               New Action(Of Form)(Sub(f)
                                                       ' shownNumber captures the number the SMS window
                                                       ' proposes: D100's mobile without the plus sign.
                                                       ' Typing a different one makes the program offer to
                                                       ' store it, and BeginInvoke delays the press until
                                                       ' the modal window is running.
                                                       shownNumber = CType(f, TELNEREX_SMS).txtMobileNumber.Text
                                                       CType(f, TELNEREX_SMS).txtMobileNumber.Text = "385919999999"
                                                       f.BeginInvoke(New Action(Sub() Gui.Press(f, "Šalji")))
                                                   End Sub))
                    Gui.Press(form, "ZAHTJEV")
                    Assert.Equal("385911111111", shownNumber)
                    ' The offer is accepted, so PARTNERI gets the new number with a plus sign. The
                    ' text uses sender INFO, the worker total 928,88 from the shared amounts and
                    ' the typed order number.
                    Assert.Equal({"Poruka je uspješno poslana!", "Ispravili ste broj mobitela." & vbCrLf & "Želite li ga zapisati na tom distributeru?"}, Gui.Messages)
                    Assert.Equal(before + 1, GalbeLixData.SentSms().Count)
                    Assert.Equal("INFO" & vbTab & "385919999999" & vbTab & "Molimo uplatite 928,88 kn na racun 1234567-1234567890 s pozivom na broj 777. Hvala.", GalbeLixData.SentSms().Last())
                    Assert.Equal("+385919999999", SqlStandIn.Execute(db, "SELECT MOBITEL FROM PARTNERI WHERE SIFRA = 'D100'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Sms_text_is_limited_to_160_characters_and_stripped_of_other_characters()
        Gui.Run(Sub()
                    Dim before = GalbeLixData.SentSms().Count
                    ' The SMS window is opened on its own, with sender INFO, to check its send
                    ' rules.
                    Dim sms As New TELNEREX_SMS With {.SenderInfo = "INFO"}
                    Gui.Open(sms)
                    sms.txtMobileNumber.Text = "+385911234567"
                    ' 161 characters is one over the limit: the send is refused with a message
                    ' mentioning 160, and nothing reaches the gateway.
                    sms.txtSMS.Text = New String("x"c, 161)
                    Gui.Answer()
                    Gui.Press(sms, "Šalji")
                    Assert.Contains("160", Gui.Messages.Single())
                    Assert.Equal(before, GalbeLixData.SentSms().Count)

                    ' Disallowed characters are dropped before sending: the colon, the exclamation
                    ' mark and ž disappear, while letters, digits, comma and spaces stay. The plus
                    ' sign is removed from the number, and a successful send closes the window
                    ' with DialogResult.OK.
                    sms.txtSMS.Text = "Uplata: 100,50 kn za narudžbu 7!"
                    Gui.Answer()
                    Gui.Press(sms, "Šalji")
                    Assert.Equal("Poruka je uspješno poslana!", Gui.Messages.Single())
                    Assert.Equal(DialogResult.OK, sms.DialogResult)
                    Assert.Equal("INFO" & vbTab & "385911234567" & vbTab & "Uplata 100,50 kn za narudbu 7", GalbeLixData.SentSms().Last())
                End Sub)
    End Sub
End Class
