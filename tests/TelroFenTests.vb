Imports DominoConverter

''' <summary>
''' TelroFen started as Main starts it for a Bradaza catalog on the SQL Server stand-in: an invoice
''' file previewed with its partners and articles from the database, then "Uvezi" into the /PATH
''' folder's dsPrometi.xml.
''' </summary>
Public Class TelroFenTests
    ''' <summary>
    ''' Inserts a row given as column/value pairs that, like the ERP's rows, holds a value in every
    ''' column the typed table requires ("", 0, False or now).
    ''' </summary>
    Private Shared Sub Insert(db As String, table As String, ParamArray pairs() As Object)
        Dim values As New Dictionary(Of String, Object)
        For i = 0 To pairs.Length - 1 Step 2
            values(CStr(pairs(i))) = pairs(i + 1)
        Next
        For Each col As DataColumn In New dsTelroFen().Tables(table).Columns
            If Not col.AllowDBNull AndAlso col.ColumnName <> "CID" AndAlso Not values.ContainsKey(col.ColumnName) Then
                values(col.ColumnName) = If(col.DataType Is GetType(String), "", If(col.DataType Is GetType(Date), Now, Activator.CreateInstance(col.DataType)))
            End If
        Next
        SqlStandIn.Execute(db, "INSERT INTO " & table & " (" & String.Join(", ", values.Keys) & ") VALUES (" &
                           String.Join(", ", values.Keys.Select(Function(k, i) "@p" & i)) & ")", values.Values.ToArray())
    End Sub

    ''' <summary>
    ''' A new catalog holding one known partner and the two articles of the example invoices; the
    ''' connection settings written as Main writes them for a Bradaza catalog.
    ''' </summary>
    Private Shared Function Database() As String
        Dim db = SqlStandIn.NewCatalog("Bradaza")
        Insert(db, "PARTNERI", "SIFRA", "41", "NAZIV", "Lipa d.d. (iz baze)", "OIB", "12345678903", "PDVID", "HR12345678903")
        Insert(db, "ARTIKLI", "SIFRA", "A100", "NAZIV", "Vijak M8")
        Insert(db, "ARTIKLI", "SIFRA", "B200", "NAZIV", "Matica M8")
        Dim main = New SqlClient.SqlConnectionStringBuilder(db)
        Dim specific = "Data Source=" & main.DataSource & ";Initial Catalog=" & main.InitialCatalog & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & main.UserID & ";Password=" & main.Password
        DominoConverter.My.MySettings.Default("TelroFen_SpecificConnectionString") = specific
        DominoConverter.My.MySettings.Default("TelroFen_InterfaceConnectionString") = specific.Replace(main.InitialCatalog, "TELNEREX_Interface")
        Return db
    End Function

    ''' <summary>TelroFen opened as Main opens it, with the invoice file chosen by its search button.</summary>
    Private Shared Function Load(dir As String, file As String) As TelroFen
        Dim form As New TelroFen With {.DataPath = dir & "\", .Type = ConvertAndImportTargetType.Racuni}
        Gui.Open(form)
        Gui.Answer(file)
        Gui.Press(form.txtPodaci, "")
        Return form
    End Function

    ''' <summary>The named columns of the rows a grid shows, joined with "|".</summary>
    Private Shared Function Rows(grid As GenericGrid, ParamArray columns() As String) As String()
        Return CType(grid.DataSource, BindingSource).List.Cast(Of DataRowView)().Select(Function(v) String.Join("|", columns.Select(Function(c) Convert.ToString(v(c))))).ToArray()
    End Function

    <Fact>
    Public Sub Search_button_previews_the_invoices_with_partners_and_articles_from_the_database()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Database()
                    Dim form = Load(dir, Path.Combine(dir, "TelroFen", "Racuni.xml"))
                    Assert.Empty(Gui.Messages)
                    ' The known partner keeps its code and stored name; the two unknown ones get the
                    ' next numeric codes.
                    Assert.Equal({"41|Lipa d.d. (iz baze)|12345678903", "42|Novi kupac j.d.o.o.|98765432106", "43|Alpen Handel GmbH|"},
                                 Rows(form.gridZaglavlja, "PARTNER", "PARTNER_NAZIV", "PARTNER_OIB"))
                    ' Activating a header shows its own item, named from ARTIKLI.
                    form.bsZaglavlja.Position = 1
                    Application.DoEvents()
                    Assert.Equal({"B200|Matica M8|3|30,00"}, Rows(form.gridStavke, "ARTIKL_SIFRA", "ARTIKL_NAZIV", "KOLICINA", "PW"))
                    form.bsZaglavlja.Position = 2
                    Application.DoEvents()
                    Assert.Equal({"A100|Vijak M8|10"}, Rows(form.gridStavke, "ARTIKL_SIFRA", "ARTIKL_NAZIV", "KOLICINA"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Uvezi_appends_the_previewed_rows_to_dsPrometi_and_exits()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Database()
                    ' The last invoice gets a second line item, that of the second invoice.
                    Dim file = Path.Combine(dir, "TelroFen", "Racuni.xml")
                    Dim text = IO.File.ReadAllText(file)
                    Dim items = Regex.Matches(text, "<RacunStavka>.*?</RacunStavka>", RegexOptions.Singleline)
                    IO.File.WriteAllText(file, text.Insert(items(2).Index + items(2).Length, items(1).Value))
                    Dim form = Load(dir, file)
                    Gui.Press(form, "Uvezi")
                    Assert.Empty(Gui.Messages)
                    Assert.Empty(Application.OpenForms)
                    Dim prometi As New DataSet()
                    prometi.ReadXml(Path.Combine(dir, "dsPrometi.xml"))
                    Dim zag = prometi.Tables("VPIZLAZI_ZAG").Rows.Cast(Of DataRow)().ToList()
                    Dim sta = prometi.Tables("VPIZLAZI_STA").Rows.Cast(Of DataRow)().ToList()
                    ' The ERP's own row stays first; each new header keeps its typed columns and is
                    ' followed by its items through REPLICATION_ID.
                    Assert.Equal({"7", "41", "42", "43"}, zag.Select(Function(r) CStr(r("PARTNER"))))
                    Assert.Equal({"A100", "A100", "B200", "A100", "B200"}, sta.Select(Function(r) CStr(r("ARTIKL_SIFRA"))))
                    Assert.Equal(zag(3)("REPLICATION_ID"), sta(4)("PARENT_REPLICATION_ID"))
                    Assert.Equal(New Date(2024, 3, 5), CDate(zag(2)("DATUM")))
                    Assert.Equal(30D, CDec(sta(2)("PW")))
                    For i = 1 To 3
                        Assert.Equal(zag(i)("REPLICATION_ID"), sta(i)("PARENT_REPLICATION_ID"))
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub Partners_are_found_by_OIB_else_PDVID_and_unknown_ones_are_inserted_with_the_next_numeric_code()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Dim db = Database()
                    ' Codes that are not plain numbers under nine characters do not count.
                    Insert(db, "PARTNERI", "SIFRA", "K-900", "OIB", "55555555555")
                    Insert(db, "PARTNERI", "SIFRA", "1,5", "OIB", "66666666666")
                    Insert(db, "PARTNERI", "SIFRA", "123456789", "OIB", "77777777777")
                    Dim file = Path.Combine(dir, "TelroFen", "Racuni.xml")
                    Dim longName = "Novi kupac j.d.o.o. za trgovinu, usluge i zastupanje"
                    ' Alpen Handel comes without its optional phone and e-mail.
                    IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace("Novi kupac j.d.o.o.", longName).Replace("<TELEFON>+43 316 555</TELEFON>", "").Replace("<EMAIL>office@alpen.example</EMAIL>", ""))
                    Load(dir, file).Dispose()
                    Load(dir, file)
                    Assert.Empty(Gui.Messages)
                    Dim stored = Function(key As String) SqlStandIn.Execute(db, "SELECT SIFRA + '|' + NAZIV + '|' + OIB + '|' + PDVID + '|' + PRAVNI_SUBJEKT + '|' + USERCREATED + '|' + CONVERT(varchar, R1R2) FROM PARTNERI WHERE " & key)
                    ' The second load finds the partners the first one inserted.
                    Assert.Equal(6, SqlStandIn.Execute(db, "SELECT COUNT(*) FROM PARTNERI"))
                    Assert.Equal("42|" & longName.Substring(0, 50) & "|98765432106|HR98765432106|Pravna osoba|SYSTEM|1", stored("OIB = '98765432106'"))
                    Assert.Equal("43|Alpen Handel GmbH||ATU12345678|Pravna osoba|SYSTEM|1", stored("PDVID = 'ATU12345678'"))
                    Assert.Equal("|", SqlStandIn.Execute(db, "SELECT TELEFON + '|' + EMAIL FROM PARTNERI WHERE SIFRA = '43'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub An_invoice_whose_partner_has_neither_OIB_nor_PDVID_shows_its_message_and_empties_the_preview()
        Gui.Run(Sub()
                    Dim dir = Erp.HandOver()
                    Database()
                    Dim file = Path.Combine(dir, "TelroFen", "Racuni.xml")
                    IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace("<PDVID>ATU12345678</PDVID>", "<PDVID xsi:nil=""true"" />"))
                    Dim form = Load(dir, file)
                    Assert.Equal({"Nedostaje OIB ili PDV ID za partnera: 'Alpen Handel GmbH'"}, Gui.Messages)
                    Assert.Equal(0, form.DsTelroFen.Tables("VPIZLAZI_ZAG").Rows.Count)
                    Assert.Equal(0, form.DsTelroFen.Tables("VPIZLAZI_STA").Rows.Count)
                End Sub)
    End Sub
End Class
