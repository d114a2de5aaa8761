Imports System.Net
Imports System.Net.Sockets
Imports DominoConverter

''' <summary>
''' SyneliaKasa started as Main starts it for /SubType=SYNELIA: "Dohvati sa Web-a" fetches the receipts
''' of a period from the Synelia web service stand-in (stubs/SyneliaService, its racuni.xml) into the
''' grid; "Preuzmi u Domino IS" inserts the new ones into KASA_ZAG/KASA_STA on the SQL Server stand-in.
''' </summary>
Public Class SyneliaTests

    Private Shared serviceUrl As String

    ''' <summary>The web service stand-in, started once on a free port with the example receipts.</summary>
    Private Shared Function Service() As String
        SyncLock GetType(SyneliaTests)
            If serviceUrl Is Nothing Then
                Dim probe As New TcpListener(IPAddress.Loopback, 0)
                probe.Start()
                serviceUrl = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/Services/DominoService.asmx"
                probe.Stop()
                Call New SyneliaService.SyneliaServer(serviceUrl, Path.Combine(SqlStandIn.RepoRoot, "stubs", "SyneliaService", "racuni.xml")).Start()
            End If
            Return serviceUrl
        End SyncLock
    End Function

    ''' <summary>
    ''' A new catalog with the code lists the receipts use: articles A1-A3 (PP tax PP0), taxes PDV25 and
    ''' PP0, payments G and K, warehouses MP1 and MP2; no X9 article.
    ''' </summary>
    Private Shared Function Database() As String
        Dim db = SqlStandIn.NewCatalog("Synelia")
        For Each sifra In {"A1", "A2", "A3"}
            ErpDb.Insert(db, New dsSynelia.SYNELIA_ARTIKLIDataTable With {.TableName = "ARTIKLI"}, "SIFRA", sifra, "NAZIV", "Artikl " & sifra,
                         "NAZIV_SKRACENI", "Art " & sifra, "BARCODE", "3850" & sifra, "MJERA", "kom", "VPMJERA", "pak", "MJERA_U_VPMJERI", 6D, "PP_SIFRA", "PP0")
        Next
        ErpDb.Insert(db, New dsSynelia.SYNELIA_POREZIDataTable With {.TableName = "POREZI"}, "SIFRA", "PDV25", "STOPA", 25D)
        ErpDb.Insert(db, New dsSynelia.SYNELIA_POREZIDataTable With {.TableName = "POREZI"}, "SIFRA", "PP0", "STOPA", 0D)
        For Each sifra In {"G", "K"}
            SqlStandIn.Execute(db, "INSERT INTO PLACANJA (SIFRA) VALUES (@p0)", sifra)
        Next
        For Each sifra In {"MP1", "MP2"}
            SqlStandIn.Execute(db, "INSERT INTO SKLADISTA (SIFRA) VALUES (@p0)", sifra)
        Next
        Return db
    End Function

    ''' <summary>The screen as Main opens it, with the SQL login connection string Main writes.</summary>
    Private Shared Function Start(db As String) As SyneliaKasa
        Dim cs As New SqlClient.SqlConnectionStringBuilder(db)
        DominoConverter.My.MySettings.Default("DefaultConnectionStringSpecific") = "Data Source=" & cs.DataSource & ";Initial Catalog=" & cs.InitialCatalog &
            ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & cs.UserID & ";Password=" & cs.Password
        DominoConverter.My.MySettings.Default("DominoConverter_SyneliaWDSLService_DominoService") = Service()
        Dim form As New SyneliaKasa With {.WaitForExit = True, .DataPath = Path.GetTempPath() & "\"}
        Gui.Open(form)
        Return form
    End Function

    ''' <summary>Picks the period and clicks "Dohvati sa Web-a"; waits for the screen's closing message.</summary>
    Private Shared Sub Fetch(form As SyneliaKasa, od As Date, doDatuma As Date)
        form.icDatumOd.Value = od
        form.icDatumDo.Value = doDatuma
        Gui.Answer()
        Gui.Press(form, "Dohvati sa Web-a")
        Pump(Function() Gui.Messages.Count > 0)
    End Sub

    ''' <summary>Lets the form take its messages until the condition holds (or 30 s pass).</summary>
    Private Shared Sub Pump(condition As Func(Of Boolean))
        Dim limit = Now.AddSeconds(30)
        Do Until condition() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>The rows of a query, each as its values joined with "|".</summary>
    Private Shared Function Query(db As String, sql As String) As String()
        Dim table As New DataTable()
        Using adapter As New SqlClient.SqlDataAdapter(sql, db)
            adapter.Fill(table)
        End Using
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Convert.ToString(v)))).ToArray()
    End Function

    Private Shared Function Items(form As SyneliaKasa) As String()
        Return form.DsSynelia1.SYNELIA_KASA_STA.Select(Function(s) String.Join("|", s.PARENT_CID, s.ARTIKL_SIFRA, s.ARTIKL_CID, s.ARTIKL_NAZIV, s.ARTIKL_MJERA_U_VPMJERI.ToString("0.##"),
                                                                                 s.KOLICINA.ToString("0.##"), s.POPUST_POSTO.ToString("0.##"), s.PDV_CID, s.PP_CID, s.PP_SIFRA, s.SKLADISTE_CID)).ToArray()
    End Function

    <Fact>
    Public Sub Dohvati_fills_the_grid_with_the_periods_receipts_and_Preuzmi_inserts_them_once()
        Gui.Run(Sub()
                    Dim db = Database()
                    Dim form = Start(db)
                    Fetch(form, #10/1/2013#, #10/31/2013#)

                    Assert.Equal({"Operacija je izvršena."}, Gui.Messages)
                    Assert.Equal("Dohvati sa Web-a", form.btnGetUsingService.Text)
                    ' October's two receipts (November's is left out); payment G is CID 1, K is CID 2;
                    ' the header discount is 100 * (49 - 45) / 49 rounded.
                    Assert.Equal({"1|101|1|8,16|05.10.2013. 10:15:30|ana", "2|102|2|0|20.10.2013. 18:40:00|ivo"},
                                 form.DsSynelia1.SYNELIA_KASA_ZAG.Select(Function(z) String.Join("|", z.CID, z.BROJ, z.PLACANJE_A_CID, z.PLACANJE_A_POPUST.ToString("0.##"),
                                                                                                z.VRIJEME_IZDAVANJA.ToString("dd.MM.yyyy. HH:mm:ss"), z.OPERATER)).ToArray())
                    ' Articles, taxes and warehouses looked up by code; the line discount percent from its amount.
                    Assert.Equal({"1|A1|1|Artikl A1|6|2|0|1|2|PP0|1", "1|A2|2|Artikl A2|6|1|20|1|2|PP0|1", "1|A3|3|Artikl A3|6|3|0|1|2|PP0|2",
                                  "2|A2|2|Artikl A2|6|1|0|1|2|PP0|1", "2|A3|3|Artikl A3|6|4|0|1|2|PP0|1"}, Items(form))

                    Gui.Answer()
                    Gui.Press(form, "Preuzmi u Domino IS")
                    Assert.Equal({"Operacija je izvršena."}, Gui.Messages)
                    Assert.Equal(0, form.DsSynelia1.SYNELIA_KASA_ZAG.Count)
                    ' Each item carries the CID its receipt got in KASA_ZAG.
                    Dim stored = {"101|45,00|G|ZK101|JIR-101|A1", "101|45,00|G|ZK101|JIR-101|A2", "101|45,00|G|ZK101|JIR-101|A3", "102|32,00|K|ZK102|JIR-102|A2", "102|32,00|K|ZK102|JIR-102|A3"}
                    Const Sql = "SELECT z.BROJ, z.IZNOS_RACUNA, z.PLACANJE_A_SIFRA, z.ZASTITNI_KOD, z.JIR, s.ARTIKL_SIFRA FROM KASA_STA s INNER JOIN KASA_ZAG z ON z.CID = s.PARENT_CID ORDER BY s.CID"
                    Assert.Equal(stored, Query(db, Sql))
                    Assert.Equal(5, CInt(SqlStandIn.Execute(db, "SELECT COUNT(*) FROM KASA_STA")))

                    Gui.Press(form, "Preuzmi u Domino IS")
                    Assert.Equal(stored, Query(db, Sql))
                    Assert.Equal(2, CInt(SqlStandIn.Execute(db, "SELECT COUNT(*) FROM KASA_ZAG")))
                End Sub)
    End Sub

    <Fact>
    Public Sub Prekid_cancels_the_download_and_the_grid_stays_empty()
        Gui.Run(Sub()
                    Dim form = Start(Database())
                    form.icDatumOd.Value = #10/1/2013#
                    form.icDatumDo.Value = #10/31/2013#
                    Gui.Answer()
                    ' Two clicks before the answer can arrive: the second reads "Prekid".
                    form.btnGetUsingService.PerformClick()
                    Assert.Equal("Prekid", form.btnGetUsingService.Text)
                    form.btnGetUsingService.PerformClick()
                    Dim waitUntil = Now.AddSeconds(2)
                    Pump(Function() Now > waitUntil)

                    Assert.Equal("Dohvati sa Web-a", form.btnGetUsingService.Text)
                    Assert.Empty(Gui.Messages)
                    Assert.Equal(0, form.DsSynelia1.SYNELIA_KASA_ZAG.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub A_period_without_receipts_empties_the_grid()
        Gui.Run(Sub()
                    Dim form = Start(Database())
                    Fetch(form, #10/1/2013#, #10/31/2013#)
                    Assert.Equal(2, form.DsSynelia1.SYNELIA_KASA_ZAG.Count)

                    form.icDatumOd.Value = #1/1/2014#
                    form.icDatumDo.Value = #1/31/2014#
                    Gui.Answer()
                    Gui.Press(form, "Dohvati sa Web-a")
                    Pump(Function() form.DsSynelia1.SYNELIA_KASA_ZAG.Count = 0)

                    Assert.Equal(0, form.DsSynelia1.SYNELIA_KASA_ZAG.Count)
                    Assert.Equal(0, form.DsSynelia1.SYNELIA_KASA_STA.Count)
                    Assert.Empty(Gui.Messages)
                    Assert.Equal("Dohvati sa Web-a", form.btnGetUsingService.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Preuzmi_skips_a_receipt_whose_number_the_year_already_has()
        Gui.Run(Sub()
                    Dim db = Database()
                    ' Receipt 101 is already in 2013; number 102 exists only in 2012.
                    ErpDb.Insert(db, New dsSynelia.SYNELIA_KASA_ZAGDataTable With {.TableName = "KASA_ZAG"}, "BROJ", 101L, "DATUM", #3/1/2013#, "REPLICATION_ID", Guid.NewGuid())
                    ErpDb.Insert(db, New dsSynelia.SYNELIA_KASA_ZAGDataTable With {.TableName = "KASA_ZAG"}, "BROJ", 102L, "DATUM", #12/31/2012#, "REPLICATION_ID", Guid.NewGuid())
                    Dim form = Start(db)
                    Fetch(form, #10/1/2013#, #10/31/2013#)
                    Gui.Answer()
                    Gui.Press(form, "Preuzmi u Domino IS")

                    Assert.Equal({"Operacija je izvršena."}, Gui.Messages)
                    Assert.Equal({"101|", "102|", "102|ivo"}, Query(db, "SELECT BROJ, OPERATER FROM KASA_ZAG ORDER BY CID"))
                    Assert.Equal({"102|A2", "102|A3"}, Query(db, "SELECT z.BROJ, s.ARTIKL_SIFRA FROM KASA_STA s INNER JOIN KASA_ZAG z ON z.CID = s.PARENT_CID ORDER BY s.CID"))
                End Sub)
    End Sub

    <Fact>
    Public Sub An_article_code_missing_from_ARTIKLI_stops_the_download_with_a_message()
        Gui.Run(Sub()
                    Dim form = Start(Database())
                    Fetch(form, #12/1/2013#, #12/31/2013#)

                    Assert.Equal({"Artikl sa šifrom X9 nije pronađen u Domino IS bazi podataka." & vbCrLf & "Operacija je prekinuta."}, Gui.Messages)
                    ' Receipt 104 stays in the grid with the item read before X9.
                    Assert.Equal({104L}, form.DsSynelia1.SYNELIA_KASA_ZAG.Select(Function(z) z.BROJ).ToArray())
                    Assert.Equal({"1|A1|1|Artikl A1|6|1|0|1|2|PP0|1"}, Items(form))
                    Assert.Equal("Dohvati sa Web-a", form.btnGetUsingService.Text)
                End Sub)
    End Sub
End Class
