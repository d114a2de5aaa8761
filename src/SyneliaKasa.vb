''' <summary>
''' Form that downloads receipts into the dataset behind the grid and inserts the new ones into
''' the database. Receipt headers go into SYNELIA_KASA_ZAG and their items into
''' SYNELIA_KASA_STA.
''' </summary>
Public Class SyneliaKasa

    Private VrstaBaze As String = "KASA"
    ''' <summary>
    ''' One shared client instance; WithEvents lets svc_DohvatiRacuneCompleted receive its
    ''' completion event, and the button toggle keeps at most one download in progress on it.
    ''' </summary>
    Private WithEvents svc As SyneliaWDSLService.DominoService = New SyneliaWDSLService.DominoService()

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnGetUsingService_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGetUsingService.Click
        ' The button caption doubles as the state flag, so changing this text or the captions set
        ' below breaks the toggle between starting and cancelling.
        If btnGetUsingService.Text = "Dohvati sa Web-a" Then
            btnGetUsingService.Text = "Prekid"
            ' The end date gets 23:59:59 added so receipts issued during the whole last day are
            ' included; the form load sets it to midnight, so the last day ends at 23:59:59 of the
            ' same day.
            svc.DohvatiRacuneAsync("YOUR_USERNAME", "YOUR_PASSWORD", CDate(icDatumOd.Value), CDate(icDatumDo.Value).AddHours(23).AddMinutes(59).AddSeconds(59))
        Else
            ' The download was started without a user state, so cancelling with Nothing targets
            ' that same pending call.
            svc.CancelAsync(Nothing)
            btnGetUsingService.Text = "Dohvati sa Web-a"
        End If
    End Sub

    Private Sub btnSendToDomino_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSendToDomino.Click
        SendDatasets()
    End Sub

    ''' <summary>
    ''' The caption is reset only on error and on success; a cancelled call just returns, because
    ''' the Click handler already restored the caption when it cancelled.
    ''' </summary>
    Private Sub svc_DohvatiRacuneCompleted(ByVal sender As Object, ByVal e As SyneliaWDSLService.DohvatiRacuneCompletedEventArgs) Handles svc.DohvatiRacuneCompleted
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message, MsgBoxStyle.OkOnly, "Greška")
            btnGetUsingService.Text = "Dohvati sa Web-a"
            Return
        End If
        If e.Cancelled Then
            Return
        End If
        btnGetUsingService.Text = "Dohvati sa Web-a"
        FillDatasets(e.Result)
    End Sub

    ''' <summary>
    ''' Rebuilds the grid's dataset from the downloaded receipts. CIDs here are local sequence
    ''' numbers starting at 1 for each download. Processing stops at the first payment, item,
    ''' tax or warehouse code missing from the catalog, and rows added before that stay in the dataset.
    ''' </summary>
    Private Sub FillDatasets(ByRef obj As SyneliaWDSLService.Racun())
        ' Header and item CIDs are counted separately, and items are numbered across all receipts
        ' rather than from 1 for each receipt.
        Dim racunCounter, staCid As Integer
        Dim staRow As dsSynelia.SYNELIA_KASA_STARow
        Dim zagCid As Integer
        Dim zagRow As dsSynelia.SYNELIA_KASA_ZAGRow = Nothing
        staRow = Nothing
        zagCid = 1
        staCid = 1
        ' The article table is reloaded from the database on every download, while payments and
        ' taxes are loaded only when the form opens.
        DsSynelia1.SYNELIA_ARTIKLI.Clear()
        DsSynelia1.SYNELIA_ARTIKLI.AcceptChanges()
        SyneLia_ARTIKLITableAdapter1.Fill(DsSynelia1.SYNELIA_ARTIKLI)
        ' Clearing and accepting changes leaves both tables empty with no pending deletions; the
        ' CID columns are made writable because this method assigns CIDs itself.
        DsSynelia1.SYNELIA_KASA_ZAG.Rows.Clear()
        DsSynelia1.SYNELIA_KASA_ZAG.AcceptChanges()
        DsSynelia1.SYNELIA_KASA_ZAG.CIDColumn.ReadOnly = False
        DsSynelia1.SYNELIA_KASA_STA.Rows.Clear()
        DsSynelia1.SYNELIA_KASA_STA.AcceptChanges()
        DsSynelia1.SYNELIA_KASA_STA.CIDColumn.ReadOnly = False
        racunCounter = 0
        ' With an empty result the tables stay cleared and the method returns without a message,
        ' progress or status change.
        If obj.Length = 0 Then
            Return
        End If
        Dim racun As SyneliaWDSLService.Racun
        Dim placanjeRow As dsSynelia.SYNELIA_PLACANJARow
        Dim stavka As SyneliaWDSLService.Stavka
        Dim skladisteRow As dsSynelia.SYNELIA_SKLADISTARow
        Dim artiklRow As dsSynelia.SYNELIA_ARTIKLIRow
        Dim pdvRow, ppRow As dsSynelia.SYNELIA_POREZIRow
        For Each racun In obj
            ' A new row stays outside the table until Rows.Add, so a header that fails its payment
            ' lookup is never added.
            zagRow = CType(DsSynelia1.SYNELIA_KASA_ZAG.NewRow(), dsSynelia.SYNELIA_KASA_ZAGRow)
            ShowStatus("Dohvat računa br. " & racun.BROJ.ToString() & "...")
            With zagRow
                .BLAGAJNA = 1
                .BROJ = racun.BROJ
                .BROJ_STOLA = 0
                .CID = zagCid
                ' DateTime.Parse reads the issue time string with the current culture and throws
                ' on text it cannot parse; creation and modification times both take the issue
                ' time.
                .DATECREATED = DateTime.Parse(racun.VRIJEME_IZDAVANJA)
                .DATEMODIFIED = DateTime.Parse(racun.VRIJEME_IZDAVANJA)
                ' Converting through the short date string drops the time part, so a value at
                ' 14:20 becomes midnight of the same day.
                .DATUM = CDate(racun.DATUM.ToShortDateString())
                .DATUM_FISKALIZACIJE = CDate(racun.DATUM_FISKALIZACIJE.ToShortDateString())
                .DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM = CDate(racun.DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM.ToShortDateString())
                .IMPORT_ID = ""
                .IZNOS_RACUNA = racun.IZNOS_RACUNA
                .JEDINICA = 1
                .JIR = racun.JIR
                .NAPOMENA = ""
                .NARUDZBA = ""
                .OPERATER = racun.OPERATER
                .OPERATER_PREZIME_IME = ""
                .PARTNER = ""
                .PARTNER_ADRESA = ""
                .PARTNER_DRZAVA = ""
                .PARTNER_KVART = ""
                .PARTNER_MB = ""
                .PARTNER_MJESTO = ""
                .PARTNER_NAZIV = ""
                .PARTNER_OIB = ""
                .PARTNER_PDVID = ""
                .PARTNER_POSTA = ""
                .PARTNER_ZUPANIJA = ""
                .PLACANJE_A_SIFRA = racun.PLACANJE_A_SIFRA
                placanjeRow = Nothing
                If Not GetPlacanjeRow(racun.PLACANJE_A_SIFRA, placanjeRow) Then
                    MsgBox("Plaćanje sa šifrom " & racun.PLACANJE_A_SIFRA & " nije pronađen u Domino IS bazi podataka." & vbCrLf & "Operacija je prekinuta.", MsgBoxStyle.OkOnly, "Greška")
                    Return
                End If
                .Item("PLACANJE_A_CID") = placanjeRow.CID
                .PLACANJE_A_IZNOS = racun.PLACANJE_A_IZNOS
                .PLACANJE_A_IZNOS_BRUTO = racun.PLACANJE_A_IZNOS_BRUTO
                If racun.PLACANJE_A_IZNOS_BRUTO <> 0 Then
                    ' Discount percent from gross and net payment, e.g. gross 200 and net 180 give
                    ' 100 * 20 / 200 = 10.00; a zero gross amount skips it and leaves the column
                    ' unset.
                    .PLACANJE_A_POPUST = Math.Round(100 * (racun.PLACANJE_A_IZNOS_BRUTO - racun.PLACANJE_A_IZNOS) / racun.PLACANJE_A_IZNOS_BRUTO, 2, MidpointRounding.AwayFromZero)
                End If
                .PLACANJE_B_IZNOS = 0
                .PLACANJE_B_IZNOS_BRUTO = 0
                .PLACANJE_B_POPUST = 0
                .PLACANJE_B_SIFRA = ""
                .PLACANJE_C_IZNOS = 0
                .PLACANJE_C_IZNOS_BRUTO = 0
                .PLACANJE_C_POPUST = 0
                .PLACANJE_C_SIFRA = ""
                .PLACANJE_POPUST = racun.PLACANJE_POPUST
                .PUTOVNICA = ""
                .R1R2_RACUN = False
                ' This GUID links each item to its header through PARENT_REPLICATION_ID, and
                ' SendDatasets uses it to pick a header's items.
                .REPLICATION_ID = Guid.NewGuid()
                .SERIJSKI_BROJ = ""
                .STATUS = False
                .STATUSR = False
                .UKUPNO = racun.UKUPNO
                .USERCREATED = racun.OPERATER
                .USERMODIFIED = ""
                .VRSTA_PRODAJE = ""
                .VRSTA_RACUNA = 1
                .VRIJEME_IZDAVANJA = DateTime.Parse(racun.VRIJEME_IZDAVANJA)
                .ZASTITNI_KOD = racun.ZASTITNI_KOD
                .ZATVOREN = True
                ' The CID was already assigned above, so incrementing here only prepares the next
                ' header's number.
                zagCid += 1
                DsSynelia1.SYNELIA_KASA_ZAG.Rows.Add(zagRow)
            End With
            For Each stavka In racun.Stavke
                staRow = CType(DsSynelia1.SYNELIA_KASA_STA.NewRow(), dsSynelia.SYNELIA_KASA_STARow)
                skladisteRow = Nothing
                ' ClearBeforeFill is set, so the table holds only the rows for this warehouse
                ' code. An unknown code leaves it empty, and the operation then stops with a
                ' message.
                SyneLia_SKLADISTATableAdapter1.Fill(DsSynelia1.SYNELIA_SKLADISTA, stavka.SKLADISTE_SIFRA)
                If DsSynelia1.SYNELIA_SKLADISTA.Rows.Count = 0 Then
                    MsgBox("Skladište sa šifrom " & stavka.SKLADISTE_SIFRA & " nije pronađeno u Domino IS bazi podataka." & vbCrLf & "Operacija je prekinuta.", MsgBoxStyle.OkOnly, "Greška")
                    Return
                End If
                ' Only the first returned warehouse row is used.
                skladisteRow = CType(DsSynelia1.SYNELIA_SKLADISTA.Rows(0), dsSynelia.SYNELIA_SKLADISTARow)
                With staRow
                    artiklRow = Nothing
                    If Not GetArtiklRow(stavka.ARTIKL_SIFRA, artiklRow) Then
                        MsgBox("Artikl sa šifrom " & stavka.ARTIKL_SIFRA & " nije pronađen u Domino IS bazi podataka." & vbCrLf & "Operacija je prekinuta.", MsgBoxStyle.OkOnly, "Greška")
                        Return
                    End If
                    pdvRow = Nothing
                    ppRow = Nothing
                    ' The VAT code comes from the downloaded item, but the second tax code,
                    ' PP_SIFRA, comes from the article catalog row.
                    If Not GetPorezRow(stavka.PDV_SIFRA, pdvRow) Then
                        MsgBox("Porez sa šifrom " & stavka.PDV_SIFRA & " nije pronađen u Domino IS bazi podataka." & vbCrLf & "Operacija je prekinuta.", MsgBoxStyle.OkOnly, "Greška")
                        Return
                    End If
                    If Not GetPorezRow(artiklRow.PP_SIFRA, ppRow) Then
                        MsgBox("Porez sa šifrom " & artiklRow.PP_SIFRA & " nije pronađen u Domino IS bazi podataka." & vbCrLf & "Operacija je prekinuta.", MsgBoxStyle.OkOnly, "Greška")
                        Return
                    End If
                    .ARTIKL_CID = artiklRow.CID
                    .ARTIKL_BARCODE = artiklRow.BARCODE
                    .ARTIKL_MJERA = artiklRow.MJERA
                    .ARTIKL_MJERA_U_VPMJERI = artiklRow.MJERA_U_VPMJERI
                    .ARTIKL_NAZIV = artiklRow.NAZIV
                    .ARTIKL_NAZIV_SKRACENI = artiklRow.NAZIV_SKRACENI
                    .ARTIKL_SIFRA = stavka.ARTIKL_SIFRA
                    .ARTIKL_VPMJERA = artiklRow.VPMJERA
                    .CID = staCid
                    .CIJENA = stavka.CIJENA
                    ' Item timestamps and creator are copied from the header, so every item of a
                    ' receipt carries its issue time and operator.
                    .DATECREATED = zagRow.VRIJEME_IZDAVANJA
                    .USERCREATED = zagRow.OPERATER
                    .DATEMODIFIED = zagRow.VRIJEME_IZDAVANJA
                    .IMPORT_ID = ""
                    .ISPISANO = False
                    .IZNOS_STAVKE = stavka.IZNOS_STAVKE
                    .KOLICINA = stavka.KOLICINA
                    .POVRATNA_NAKNADA = 0
                    .NARUCENO = False
                    .OSNOVICA_PDV = 0
                    .OSNOVICA_PP = 0
                    ' Both the local parent CID and the parent GUID are stored, and the insert
                    ' step matches items to headers only through the GUID.
                    .PARENT_CID = zagRow.CID
                    .PARENT_REPLICATION_ID = zagRow.REPLICATION_ID
                    .PDV_CID = pdvRow.CID
                    .PDV_SIFRA = stavka.PDV_SIFRA
                    .PDV_STOPA = stavka.PDV_STOPA
                    .PLACANJE_POPUST = stavka.PLACANJE_POPUST
                    .POPUST_IZNOS = stavka.POPUST_IZNOS
                    ' Percent discount relative to quantity times price, e.g. quantity 2, price 50
                    ' and discount 10 give 100 * 10 / 100 = 10; unlike the header percentage it is
                    ' not rounded, and a zero product leaves it unset.
                    If stavka.KOLICINA * stavka.CIJENA <> 0 Then
                        .POPUST_POSTO = 100 * (stavka.POPUST_IZNOS / (stavka.KOLICINA * stavka.CIJENA))
                    End If
                    .PP_SIFRA = ppRow.SIFRA
                    .PP_STOPA = ppRow.STOPA
                    .PP_CID = ppRow.CID
                    .REPLICATION_ID = Guid.NewGuid()
                    .SKLADISTE_CID = skladisteRow.CID
                    .SKLADISTE_SIFRA = stavka.SKLADISTE_SIFRA
                    .UKUPNO = stavka.UKUPNO
                    ' USERMODIFIED is the header's empty string.
                    .USERMODIFIED = zagRow.USERMODIFIED
                    .USERCREATED = zagRow.USERCREATED
                End With
                ' Items are added one at a time, so a lookup failure later in the same receipt
                ' leaves that receipt in the tables with only some of its items.
                DsSynelia1.SYNELIA_KASA_STA.Rows.Add(staRow)
                staCid += 1
            Next
            racunCounter += 1
            ' Progress counts finished receipts, truncated, e.g. 3 of 8 gives 37.5, shown as 37.
            ShowProgress(Convert.ToInt32(Decimal.Truncate(CDec(racunCounter) / CDec(obj.Length) * 100D)))
        Next
        ' This runs only when every receipt succeeded; the early returns above skip it and leave
        ' the status text and progress bar as they were. After it all rows are Unchanged, so they
        ' are written later by explicit Insert calls, not by an adapter update.
        DsSynelia1.AcceptChanges()
        ShowProgress(0)
        HideStatus()
        btnGetUsingService.Text = "Dohvati sa Web-a"
        MsgBox("Operacija je izvršena.", MsgBoxStyle.OkOnly, "Izvještaj")
    End Sub

    Private Sub SendDatasets()
        Dim counter As Integer
        Dim yearEnd, yearStart As DateTime
        Dim staRow As dsSynelia.SYNELIA_KASA_STARow
        Dim zagRow As dsSynelia.SYNELIA_KASA_ZAGRow = Nothing
        staRow = Nothing
        counter = 1
        Dim rowView As DataRowView
        Dim parentCid As Integer?
        For Each zagRow In DsSynelia1.SYNELIA_KASA_ZAG
            ' Year bounds are built by parsing ISO strings, so a header dated in year Y gives the
            ' range from Y-01-01 to Y-12-31, both at midnight.
            yearStart = DateTime.Parse(zagRow.DATUM.Year.ToString() & "-01-01")
            yearEnd = DateTime.Parse(zagRow.DATUM.Year.ToString() & "-12-31")
            ShowStatus("Upis računa br. " & zagRow.BROJ.ToString() & "...")
            ' Headers for which PostojiRacun returns True for that year range and receipt number
            ' are skipped together with all their items.
            If Not SyneliaHelperTableAdapter1.PostojiRacun(yearStart, yearEnd, zagRow.BROJ) Then
                ' Arguments are positional and must follow the adapter's Insert parameter order
                ' exactly. Columns that FillDatasets leaves unset, such as PARTNER_CID, are read
                ' through the row indexer and passed through NullFunc with -1, because a typed
                ' property would throw on DBNull.
                SyneLia_KASA_ZAGTableAdapter1.Insert(zagRow.BROJ, zagRow.BLAGAJNA, zagRow.DATUM, NullFunc.ToIntegerIfNullable(zagRow("PLACANJE_A_CID"), -1), zagRow.PLACANJE_A_SIFRA, zagRow.PLACANJE_A_IZNOS_BRUTO, zagRow.PLACANJE_A_POPUST, zagRow.PLACANJE_A_IZNOS, NullFunc.ToIntegerIfNullable(zagRow("PLACANJE_B_CID"), -1), zagRow.PLACANJE_B_SIFRA, zagRow.PLACANJE_B_IZNOS, zagRow.PLACANJE_B_POPUST, zagRow.PLACANJE_B_IZNOS_BRUTO, NullFunc.ToIntegerIfNullable(zagRow("PLACANJE_C_CID"), -1), zagRow.PLACANJE_C_SIFRA, zagRow.PLACANJE_C_IZNOS_BRUTO, zagRow.PLACANJE_C_POPUST, zagRow.PLACANJE_C_IZNOS, zagRow.IZNOS_RACUNA, zagRow.PLACANJE_POPUST, zagRow.UKUPNO, zagRow.VRSTA_PRODAJE, zagRow.VRSTA_RACUNA, zagRow.R1R2_RACUN, zagRow.PUTOVNICA, zagRow.BROJ_STOLA, NullFunc.ToIntegerIfNullable(zagRow("PARTNER_CID"), -1), zagRow.PARTNER, zagRow.PARTNER_NAZIV, zagRow.PARTNER_ADRESA, zagRow.PARTNER_KVART, zagRow.PARTNER_POSTA, zagRow.PARTNER_MJESTO, zagRow.PARTNER_ZUPANIJA, zagRow.PARTNER_DRZAVA, zagRow.PARTNER_MB, zagRow.PARTNER_OIB, zagRow.PARTNER_PDVID, zagRow.NARUDZBA, zagRow.NAPOMENA, zagRow.DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM, zagRow.DATUM_FISKALIZACIJE, NullFunc.ToString(zagRow("ZASTITNI_KOD"), ""), NullFunc.ToString(zagRow("JIR"), ""), zagRow.OPERATER, zagRow.VRIJEME_IZDAVANJA, zagRow.OPERATER_PREZIME_IME, zagRow.ZATVOREN, zagRow.STATUS, zagRow.STATUSR, zagRow.JEDINICA, NullFunc.ToIntegerIfNullable(zagRow("ZAPISNIK_CID"), -1), NullFunc.ToIntegerIfNullable(zagRow("TEMELJ_CID"), -1), zagRow.IMPORT_ID, zagRow.REPLICATION_ID, NullFunc.ToIntegerIfNullable(zagRow("PLACE_STA_CID"), -1), zagRow.SERIJSKI_BROJ, zagRow.USERCREATED, zagRow.DATECREATED, zagRow.USERMODIFIED, zagRow.DATEMODIFIED)
                ' Narrows the item binding source to the rows whose PARENT_REPLICATION_ID matches
                ' this header's GUID; the filter is still set after the loop ends.
                bsKasa_sta.Filter = "PARENT_REPLICATION_ID='" & zagRow.REPLICATION_ID.ToString() & "'"
                For Each rowView In bsKasa_sta.List
                    staRow = CType(rowView.Row, dsSynelia.SYNELIA_KASA_STARow)
                    ' parentCid is never assigned, so every item is inserted with a null parent
                    ' CID and is tied to its header only by PARENT_REPLICATION_ID.
                    SyneLia_KASA_STATableAdapter1.Insert(parentCid, NullFunc.ToIntegerIfNullable(staRow("ARTIKL_CID"), -1), staRow.ARTIKL_SIFRA, staRow.ARTIKL_BARCODE, staRow.ARTIKL_NAZIV_SKRACENI, staRow.ARTIKL_NAZIV, staRow.ARTIKL_MJERA, staRow.ARTIKL_VPMJERA, staRow.ARTIKL_MJERA_U_VPMJERI, staRow.KOLICINA, staRow.CIJENA, staRow.POPUST_POSTO, staRow.POPUST_IZNOS, staRow.IZNOS_STAVKE, staRow.PLACANJE_POPUST, staRow.UKUPNO, staRow.POVRATNA_NAKNADA, staRow.OSNOVICA_PDV, staRow.OSNOVICA_PP, NullFunc.ToIntegerIfNullable(staRow("PDV_CID"), -1), staRow.PDV_SIFRA, staRow.PDV_STOPA, NullFunc.ToIntegerIfNullable(staRow("PP_CID"), -1), staRow.PP_SIFRA, staRow.PP_STOPA, staRow.NARUCENO, staRow.ISPISANO, NullFunc.ToIntegerIfNullable(staRow("SKLADISTE_CID"), -1), staRow.SKLADISTE_SIFRA, NullFunc.ToIntegerIfNullable(staRow("PONUDA_STAVKA_CID"), -1), NullFunc.ToIntegerIfNullable(staRow("NARUDZBA_STAVKA_CID"), -1), staRow.IMPORT_ID, staRow.REPLICATION_ID, staRow.PARENT_REPLICATION_ID, staRow.USERCREATED, staRow.DATECREATED, staRow.USERMODIFIED, staRow.DATEMODIFIED)
                Next
                ' Called once per inserted header, after all its items, with the GUID those items
                ' carry as PARENT_REPLICATION_ID.
                SyneliaHelperTableAdapter1.UskladiParent_cid(zagRow.REPLICATION_ID)
            End If
            ' Skipped headers count toward progress too, so the bar reaches 100 at the last
            ' header.
            ShowProgress(Convert.ToInt32(Decimal.Truncate(CDec(counter) / CDec(DsSynelia1.SYNELIA_KASA_ZAG.Rows.Count) * 100D)))
            counter += 1
        Next
        ' Both tables are emptied after the pass, including skipped receipts, so sending again
        ' requires a new download.
        DsSynelia1.SYNELIA_KASA_STA.Rows.Clear()
        DsSynelia1.SYNELIA_KASA_ZAG.Rows.Clear()
        DsSynelia1.AcceptChanges()
        ShowProgress(0)
        HideStatus()
        MsgBox("Operacija je izvršena.", MsgBoxStyle.OkOnly, "Izvještaj")
    End Sub

    Private Function GetArtiklRow(ByVal Sifra As String, ByRef row As dsSynelia.SYNELIA_ARTIKLIRow) As Boolean
        ' Find returns the index of the first row whose SIFRA matches, or -1; on -1 the function
        ' returns False and leaves the ByRef row untouched, so callers must check the result
        ' before using it.
        Dim index As Integer = bsArtikli.Find("SIFRA", Sifra)
        If index = -1 Then
            Return False
        End If
        row = CType(CType(bsArtikli.List(index), DataRowView).Row, dsSynelia.SYNELIA_ARTIKLIRow)
        Return True
    End Function

    Private Function GetPorezRow(ByVal Sifra As String, ByRef row As dsSynelia.SYNELIA_POREZIRow) As Boolean
        ' Same lookup on the tax binding source, used for both the item's VAT code and the
        ' article's PP code.
        Dim index As Integer = bsPorezi.Find("SIFRA", Sifra)
        If index = -1 Then
            Return False
        End If
        row = CType(CType(bsPorezi.List(index), DataRowView).Row, dsSynelia.SYNELIA_POREZIRow)
        Return True
    End Function

    Private Function GetPlacanjeRow(ByVal Sifra As String, ByRef row As dsSynelia.SYNELIA_PLACANJARow) As Boolean
        ' Same lookup on the payment binding source, used for the receipt's first payment code.
        Dim index As Integer = bsPlacanja.Find("SIFRA", Sifra)
        If index = -1 Then
            Return False
        End If
        row = CType(CType(bsPlacanja.List(index), DataRowView).Row, dsSynelia.SYNELIA_PLACANJARow)
        Return True
    End Function

    Private Sub SyneliaKasa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim prevMonth, nextMonthStart As DateTime
        ' Defaults the range to the whole previous month: the first day is parsed from year and
        ' month, and the last day is the first of the following month minus one day, which handles
        ' month lengths and the January-to-December year change.
        prevMonth = Now.AddMonths(-1)
        icDatumOd.Value = DateTime.Parse(prevMonth.Year.ToString() & "-" & prevMonth.Month.ToString() & "-01")
        nextMonthStart = CDate(prevMonth.AddMonths(1).Year.ToString() & "-" & prevMonth.AddMonths(1).Month.ToString() & "-01")
        icDatumDo.Value = nextMonthStart.AddDays(-1)
        ' Articles, payments and taxes are loaded here so the code lookups work; articles are
        ' loaded again on each download.
        SyneLia_ARTIKLITableAdapter1.Fill(DsSynelia1.SYNELIA_ARTIKLI)
        SyneLia_PLACANJATableAdapter1.Fill(DsSynelia1.SYNELIA_PLACANJA)
        SyneLia_POREZITableAdapter1.Fill(DsSynelia1.SYNELIA_POREZI)
        FormatDateAndTime(UltraGrid1.DisplayLayout.Bands(0).Columns("DATECREATED"))
        FormatDateAndTime(UltraGrid1.DisplayLayout.Bands(0).Columns("DATEMODIFIED"))
        FormatDateAndTime(UltraGrid1.DisplayLayout.Bands(0).Columns("VRIJEME_IZDAVANJA"))
        FormatDateAndTime(UltraGrid1.DisplayLayout.Bands(1).Columns("DATECREATED"))
        FormatDateAndTime(UltraGrid1.DisplayLayout.Bands(1).Columns("DATEMODIFIED"))
    End Sub

    Private Sub FormatDateAndTime(ByRef col As Infragistics.Win.UltraWinGrid.UltraGridColumn)
        ' Shows the date and time to the second in 24-hour form.
        col.Format = "dd/MM/yyyy HH:mm:ss"
    End Sub

End Class
