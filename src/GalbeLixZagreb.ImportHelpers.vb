' Helper routines for a form that loads orders from semicolon-delimited text files and from XML
' code tables, then shows headers and items in two grids. The Load handler reads three XML files
' and binds the BindingSources that the lookups here search: payments, stock, articles, taxes and
' warehouses. Load also sets VrstaBaze from the target type, and MakeGridsReadonly later uses it
' to pick which item columns and totals to show, so Load must run first. Activating a header row
' re-filters the items by that header's REPLICATION_ID. OnStock writes back into the stock rows,
' so repeated calls for one article draw down a shared balance.
Imports DominoConverter.DominoCOM
Imports System.Data.OleDb
Imports DominoConverter.Ext
Imports System.IO
Imports Infragistics.Win.UltraWinGrid

Partial Public Class GalbeLixZagreb : Inherits BaseImporterForm

    ''' <summary>
    ''' Maps an external payment description to a row of the PLACANJA code table, matched by NAZIV.
    ''' The tests are case-sensitive and run on Vrsta as given, not on its upper-cased copy. When
    ''' the second block matches, it overrides the first. For example, "MASTERCARD/VISA" first
    ''' becomes "MASTERCARD", then matches "CARD" and ends as "POS". A name missing from the table
    ''' shows a message and returns Nothing.
    ''' </summary>
    Private Function Prevedi_u_nase_placanje(ByVal Vrsta As String) As DataRow
        Dim Rezultat As String = ""
        ' Text matching neither block is looked up upper-cased as it stands.
        Rezultat = Vrsta.ToUpper
        If Vrsta.IndexOf("EURO TO KUNA") > -1 Then
            Rezultat = "Gotovina"
        ElseIf Vrsta.IndexOf("WIRE TRANSFER") > -1 Then
            Rezultat = "Virman"
        ElseIf Vrsta.IndexOf("MASTERCARD/VISA") > -1 Then
            Rezultat = "MASTERCARD"
        ElseIf Vrsta.IndexOf("DINERS CARD") > -1 Then
            Rezultat = "DINERS"
        ElseIf Vrsta.IndexOf("CROATIA") > -1 Then
            Rezultat = "POS"
        End If


        If Vrsta.IndexOf("CASH") > -1 Then
            Rezultat = "NOVČANICE"
        ElseIf Vrsta.IndexOf("WIRE") > -1 Then
            Rezultat = "TRANSAKCIJSKI RAČUN"
        ElseIf Vrsta.IndexOf("CARD") > -1 Then
            Rezultat = "POS"
        End If

        ' Find returns -1 when no row has this NAZIV.
        Dim i As Integer = bsPlacanja.Find("NAZIV", Rezultat)
        If i = -1 Then
            MsgBox("Plaćanje " & Rezultat & " nije pronađeno u šifrarniku plaćanja!", MsgBoxStyle.OkOnly, "Greška")
            Prevedi_u_nase_placanje = Nothing
        Else
            Prevedi_u_nase_placanje = CType(bsPlacanja.List(i), DataRowView).Row
        End If
    End Function
    ''' <summary>
    ''' Linear scan that returns the first row whose GRUPA and TIP both equal the arguments, or
    ''' Nothing. The comparisons are late-bound because row values are Object.
    ''' </summary>
    Private Function FindTip(ByVal tbl As DataTable, ByVal Grupa As String, ByVal Tip As String) As DataRow
        For Each row As DataRow In tbl.Rows
            If row("GRUPA") = Grupa AndAlso row("TIP") = Tip Then
                Return row
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the PC price of the article's LAGER row. A missing article yields 0, which callers
    ''' cannot tell apart from a real zero price, and shows a warning unless ignorewarning is set.
    ''' </summary>
    Private Function FindCijenaPC(ByVal Sifra As String, ByVal Naziv As String, Optional ByVal ignorewarning As Boolean = False) As Decimal
        Dim i As Integer = -1
        i = bsLager.Find("ARTIKL_SIFRA", Sifra)
        If i = -1 Then
            If Not ignorewarning Then
                MsgBox("Artikl " + Naziv + " (" + Sifra + ") nije aktiviran na veleprodajnom skladištu!", MsgBoxStyle.OkOnly, "Upozorenje")
            End If
            Return 0.0D
        Else
            Return CDec(CType(bsLager(i), DataRowView).Row("PC"))
        End If
    End Function
    ''' <summary>
    ''' Same lookup as FindCijenaPC on the same bsLager source, but reads MPC and words its warning
    ''' for the retail warehouse.
    ''' </summary>
    Private Function FindCijenaMPC(ByVal Sifra As String, ByVal Naziv As String, Optional ByVal ignorewarning As Boolean = False) As Decimal
        Dim i As Integer = -1
        i = bsLager.Find("ARTIKL_SIFRA", Sifra)
        If i = -1 Then
            If Not ignorewarning Then
                MsgBox("Artikl " + Naziv + " (" + Sifra + ") nije aktiviran na maloprodajnom skladištu!", MsgBoxStyle.OkOnly, "Upozorenje")
            End If
            Return 0.0D
        Else
            Return CDec(CType(bsLager(i), DataRowView).Row("MPC"))
        End If
    End Function
    ''' <summary>
    ''' Restricts bsStavke to the items of the current header. The REPLICATION_ID text is wrapped in
    ''' braces and converted to System.Guid inside the filter expression, so it compares against a
    ''' Guid-typed PARENT_REPLICATION_ID column.
    ''' </summary>
    Private Sub FilterRow()
        Try
            If Not bsZaglavlja.Current Is Nothing Then
                Dim dr As DataRow = CType(bsZaglavlja.Current, DataRowView).Row
                bsStavke.Filter = "PARENT_REPLICATION_ID=CONVERT('{" + dr("REPLICATION_ID").ToString + "}','System.Guid')"
            Else
                ' With no current header, the thrown exception is caught just below and shown as
                ' an error, and the item filter is left as it was.
                Throw New Exception("Datoteka zaglavlja je prazna.")
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try
    End Sub
    ''' <summary>
    ''' Hides every column first, so only the columns passed to NameColumn afterwards become
    ''' visible. Reversing these steps would hide all columns again.
    ''' </summary>
    Private Sub MakeGridsReadonly()
        gridZaglavlja.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        gridStavke.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]

        HideColumns(gridZaglavlja)
        HideColumns(gridStavke)

        NameColumn(gridZaglavlja, "PARTNER", "Šifra")
        NameColumn(gridZaglavlja, "PARTNER_NAZIV", "Poslovni partner")
        NameColumn(gridZaglavlja, "NARUDZBA", "Broj narudžbe")
        NameColumn(gridZaglavlja, "USERCREATED", "Posebna oznaka")
        NameColumn(gridZaglavlja, "DOSTAVA_NASLOV", "Dostava u")

        NameColumn(gridStavke, "ARTIKL_SIFRA", "Šifra")
        NameColumn(gridStavke, "ARTIKL_NAZIV", "Artikl")
        NameColumn(gridStavke, "KOLICINA", "Količina")
        ' VPIZLAZI is set in Load for any target other than Kasa. That path shows invoice price,
        ' rebate and net columns, while the other path shows price, discount and total.
        If VrstaBaze = "VPIZLAZI" Then
            NameColumn(gridStavke, "FPC", "Fakturna" & vbCrLf & "cijena")
            NameColumn(gridStavke, "FPW", "Fakturni" & vbCrLf & "iznos")
            NameColumn(gridStavke, "RABAT_A", "Rabat %")
            NameColumn(gridStavke, "RABAT_A_KOMAD", "Rabat za" & vbCrLf & "komad")
            NameColumn(gridStavke, "RABAT_A_IZNOS", "Rabat ukupno")
            NameColumn(gridStavke, "PC", "Cijena")
            NameColumn(gridStavke, "PW", "Iznos")
        Else
            NameColumn(gridStavke, "CIJENA", "Cijena")
            NameColumn(gridStavke, "POPUST_POSTO", "Popust %")
            NameColumn(gridStavke, "POPUST_IZNOS", "Iznos" & vbCrLf & "popusta")
            NameColumn(gridStavke, "UKUPNO", "Iznos")
        End If

        ' Clearing first lets a repeated call start from an empty set of summaries. In the
        ' non-VPIZLAZI branch, the key "SumPW" is reused for the UKUPNO column.
        Dim summary As SummarySettings
        With gridStavke.DisplayLayout
            .Bands(0).SummaryFooterCaption = "UKUPNO:"
            .Bands(0).Summaries.Clear()
            If VrstaBaze = "VPIZLAZI" Then
                .Bands(0).Summaries.Add("SumFPW", SummaryType.Sum, .Bands(0).Columns("FPW"))
                .Bands(0).Summaries.Add("SumRABAT_A_IZNOS", SummaryType.Sum, .Bands(0).Columns("RABAT_A_IZNOS"))
                .Bands(0).Summaries.Add("SumPW", SummaryType.Sum, .Bands(0).Columns("PW"))
            Else
                .Bands(0).Summaries.Add("SumPOPUST_IZNOS", SummaryType.Sum, .Bands(0).Columns("POPUST_IZNOS"))
                .Bands(0).Summaries.Add("SumPW", SummaryType.Sum, .Bands(0).Columns("UKUPNO"))
            End If
            For Each summary In .Bands(0).Summaries
                summary.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                ' The pattern groups thousands and keeps two decimals, so 1234.5 shows as
                ' 1,234.50, with separators taken from the current culture.
                summary.DisplayFormat = "{0:###,###,##0.00}"
            Next
        End With
    End Sub
    ''' <summary>
    ''' Unhides and captions the band-0 column whose Key equals colName, compared case-sensitively.
    ''' An unknown name changes nothing.
    ''' </summary>
    Private Sub NameColumn(ByVal Grid As UltraGrid, ByVal colName As String, ByVal colCaption As String)
        Dim col As UltraGridColumn
        Dim ce As ColumnEnumerator = Grid.DisplayLayout.Bands(0).Columns.GetEnumerator()
        While ce.MoveNext()
            col = ce.Current
            If col.Key = colName Then
                col.Hidden = False
                col.Header.Caption = colCaption
            End If
        End While
    End Sub
    Private Sub HideColumns(ByVal Grid As UltraGrid)
        Dim col As UltraGridColumn
        Dim ce As ColumnEnumerator = Grid.DisplayLayout.Bands(0).Columns.GetEnumerator()
        While ce.MoveNext()
            col = ce.Current
            col.Hidden = True
        End While
    End Sub
    Private Function GetFirstSheetName(ByVal conn As OleDbConnection) As String 'odredi ime prve tabele
        ' Reads the provider's table list and returns the TABLE_NAME of its first row, or an empty
        ' string when the list is missing or empty.
        Dim systbl As DataTable = conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing)
        If Not systbl Is Nothing AndAlso systbl.Rows.Count > 0 Then
            Dim firstrow As DataRow = systbl.Rows(0)
            Return firstrow("TABLE_NAME")
        End If
        Return ""
    End Function
    Private Sub gridZaglavlja_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridZaglavlja.AfterRowActivate
        ' While BindingSuppressed is set, row activation leaves the item filter untouched.
        If Not BindingSuppressed Then
            FilterRow()
        End If
    End Sub
    Private Function FindParentOrdRow(ByVal bsPORD As BindingSource, ByVal OrderNumber As String) As DataRow
        ' Order headers loaded from text keep the order number in column F1, so the lookup
        ' searches that column. A result of -1 yields Nothing.
        Dim pord_rno As Integer = bsPORD.Find("F1", OrderNumber)
        If pord_rno >= 0 Then
            Return CType(bsPORD.List(pord_rno), DataRowView).Row
        End If
        Return Nothing
    End Function
    Private Function FindParentXLSOrdRow(ByVal bsPxlsOrd As BindingSource, ByVal OrderNumber As String) As DataRow
        ' Same lookup for sources whose order-number column is named OrderNumber.
        Dim pord_rno As Integer = bsPxlsOrd.Find("OrderNumber", OrderNumber)
        If pord_rno >= 0 Then
            Return CType(bsPxlsOrd.List(pord_rno), DataRowView).Row
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes the needed quantity from the LAGER row and returns how much could be supplied. With 3
    ''' in stock and 5 needed, it returns 3 and leaves KOLICINA at 0. A later call for that article
    ''' then returns 0, as does a missing article.
    ''' </summary>
    Private Function OnStock(ByVal SifraArtikla As String, ByVal PotrebnaKolicina As Decimal) As Decimal
        Dim i As Integer = bsLager.Find("ARTIKL_SIFRA", SifraArtikla)
        Dim drLager As DataRow
        Dim DostupnaKolicina As Decimal = 0.0D
        If i >= 0 Then
            drLager = CType(bsLager.List(i), DataRowView).Row
            ' Late-bound comparison of the Object cell with the Decimal. EndEdit commits the
            ' changed KOLICINA so later Find calls see the reduced balance.
            If drLager("KOLICINA") >= PotrebnaKolicina Then
                drLager("KOLICINA") -= PotrebnaKolicina
                drLager.EndEdit()
                Return PotrebnaKolicina
            ElseIf drLager("KOLICINA") < PotrebnaKolicina And drLager("KOLICINA") > 0 Then
                DostupnaKolicina = drLager("KOLICINA")
                drLager("KOLICINA") -= DostupnaKolicina
                drLager.EndEdit()
                Return DostupnaKolicina
            Else
                Return 0
            End If
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Two-step lookup: the article's SIFRA gives PDV_CID, that value is found as CID in POREZI,
    ''' and the row's STOPA is returned. Neither Find result is checked, so the article and its tax
    ''' row must both exist.
    ''' </summary>
    Private Function StopaPdv(ByVal SifraArtikla As String) As Decimal
        Dim iArtikl, iPdv As Integer
        iArtikl = bsArtikli.Find("SIFRA", SifraArtikla)
        iPdv = CType(bsArtikli.List(iArtikl), DataRowView).Row("PDV_CID")

        Dim iPorez As Integer = bsPorezi.Find("CID", iPdv)

        Dim resStopaPdv As Decimal = CType(bsPorezi.List(iPorez), DataRowView).Row("STOPA")
        Return resStopaPdv
    End Function
    ''' <summary>
    ''' Returns STOPA from the first POREZI row of the given VRSTA that has no DATUMDO. With no such
    ''' row, reading List(0) throws.
    ''' </summary>
    Private Function StopaPdvPremaVrsti(ByVal Vrsta As String) As Decimal
        Dim iPdv As Integer = -1
        iPdv = bsPorezi.Find("VRSTA", Vrsta)
        bsPorezi.Filter = "VRSTA='" + Vrsta + "' AND DATUMDO IS NULL"
        Dim resStopaPdv As Decimal
        Try
            resStopaPdv = CType(bsPorezi.List(0), DataRowView).Row("STOPA")
        Finally
            ' Runs even when the read throws, and always leaves bsPorezi unfiltered, whatever
            ' filter it had before the call.
            bsPorezi.Filter = ""
        End Try
        Return resStopaPdv
    End Function
    Private Function PostojiLiSkladiste(ByVal Sifra As String) As Boolean
        ' True when any SKLADISTA row has this SIFRA.
        Dim i As Integer = bsSkladista.Find("SIFRA", Sifra)
        If i > -1 Then
            Return True
        End If
        Return False
    End Function
    Private Sub GalbeLixZagreb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The target type fixes the warehouse code and VrstaBaze. VrstaBaze later drives the grid
        ' layout in MakeGridsReadonly.
        If Type = ConvertAndImportTargetType.Kasa Then
            SifraSkladista = "MP1"
            VrstaBaze = "KASA"
        Else
            SifraSkladista = "VP1"
            VrstaBaze = "VPIZLAZI"
        End If

        Try
            ' Each missing file shows an error and leaves Load before any dataset is read, so all
            ' bindings below stay unset.
            If Not File.Exists(DataPath & "dsPrometi.xml") Then MsgBox("Datoteka " & DataPath & "dsPrometi.xml nije pronađena!", MsgBoxStyle.Critical, "Greška") : Exit Sub
            If Not File.Exists(DataPath & "dsSifrarnici.xml") Then MsgBox("Datoteka " & DataPath & "dsSifrarnici.xml nije pronađena!", MsgBoxStyle.Critical, "Greška") : Exit Sub
            If Not File.Exists(DataPath & "dsNotForReplicationSifrarnici.xml") Then MsgBox("Datoteka " & DataPath & "dsNotForReplicationSifrarnici.xml nije pronađena!", MsgBoxStyle.Critical, "Greška") : Exit Sub

            dsPrometi.Tables.Clear()
            dsSifrarnici.Tables.Clear()
            dsPrometi.ReadXml(Path.Combine(DataPath, "dsPrometi.xml"))
            dsSifrarnici.ReadXml(Path.Combine(DataPath, "dsSifrarnici.xml"))
            dsNotForReplicationSifrarnici.ReadXml(Path.Combine(DataPath, "dsNotForReplicationSifrarnici.xml"))
            ' Constraints are turned off after reading, so rows changed later are not checked
            ' against the XML schema's keys or relations.
            dsPrometi.EnforceConstraints = False
            dsSifrarnici.EnforceConstraints = False
            dsNotForReplicationSifrarnici.EnforceConstraints = False

            bsTipovi.DataSource = dsSifrarnici
            bsTipovi.DataMember = "TIPOVI"
            ' Partners and workers are bound to DsGalbeLixServer1, not to the XML files read
            ' above.
            bsPartneri.DataSource = DsGalbeLixServer1
            bsPartneri.DataMember = "PARTNERI"

            bsRadnici.DataSource = DsGalbeLixServer1
            bsRadnici.DataMember = "RADNICI"

            bsArtikli.DataSource = dsSifrarnici
            bsArtikli.DataMember = "ARTIKLI"

            bsPorezi.DataSource = dsSifrarnici
            bsPorezi.DataMember = "POREZI"

            bsPlacanja.DataSource = dsSifrarnici
            bsPlacanja.DataMember = "PLACANJA"

            bsLager.DataSource = dsPrometi
            bsLager.DataMember = "LAGER"

            bsSkladista.DataSource = dsSifrarnici
            bsSkladista.DataMember = "SKLADISTA"

            ' Without WaitForExit the form shrinks to a 145-pixel window with the tab control
            ' hidden. Otherwise the three SMS buttons are hidden and the height drops by 68.
            If Not WaitForExit Then
                UltraTabControl1.Visible = False
                Me.Height = 145
                WindowState = FormWindowState.Normal
                Icon = My.Resources.Start_32
                Me.Text = "Alat za slanje SMS-a"
            Else
                btnSMS_Confirmal.Visible = False
                btnSMS_CreditCardDenial.Visible = False
                btnSMS_Request.Visible = False
                Me.Height = Me.Height - 68
            End If

        Catch ex As Exception
            MsgBox(ex.Message + ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try

    End Sub
    ''' <summary>
    ''' Prepares both text files and then fills ORD (49 columns) and ORDR (13 columns) in dsImported
    ''' from them.
    ''' </summary>
    Private Sub CreateTextDataset(ByVal Path As String, ByVal PickedFileZaglavlja As String, ByVal PickedFileStavke As String)
        Dim strZaglavlje As String = VFPToolkit.VFPToolkit.strings.FileToStr(PickedFileZaglavlja)
        Dim strStavke As String = VFPToolkit.VFPToolkit.strings.FileToStr(PickedFileStavke)
        ' A file without the synthetic header gets one prepended, has its double quotes stripped
        ' and is rewritten in place. Later runs on that file find "P1;P2;P3" and skip this step.
        If strZaglavlje.IndexOf("P1;P2;P3") = -1 Then
            strZaglavlje = "P1;P2;P3;P4;P5;P6;P7;P8;P9;P10;P11;P12;P13;P14;P15;P16;P17;P18;P19;P20;P21;P22;P23;P24;PAllowedDiscountRateForNormalProducts;P26;P27;P28;P29;P30;P31;P32;P33;P34;P35;P36;P37;P38;P39;P40;P41;P42;P43;P44;P45;P46;P47;P48;P49;" & vbNewLine + strZaglavlje.Replace("""", "")
            VFPToolkit.VFPToolkit.strings.StrToFile(strZaglavlje, PickedFileZaglavlja)
        End If
        If strStavke.IndexOf("D1;D2;D3") = -1 Then
            strStavke = "D1;D2;D3;D4;D5;D6;D7;D8;D9;D10;D11;D12;D13;" & vbNewLine + strStavke.Replace("""", "")
            ' Applies only on the first pass, when the header is added. Every comma in the item
            ' file, text fields included, becomes the culture's currency decimal separator, so
            ' "12,50" turns into "12.50" where that separator is ".".
            If Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalSeparator <> "," Then
                strStavke = strStavke.Replace(",", Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalSeparator)
            End If
            VFPToolkit.VFPToolkit.strings.StrToFile(strStavke, PickedFileStavke)
        End If

        ' The names and order here match the header lines written above. Column 25 of ORD is
        ' PAllowedDiscountRateForNormalProducts instead of P25. Both tables must already exist in
        ' dsImported. Columns.Add throws on a name that is already present, so the tables must not
        ' hold these columns yet.
        CreateTextColumn(dsImported.Tables("ORD"), "P1", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P2", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P3", GetType(Date))
        CreateTextColumn(dsImported.Tables("ORD"), "P4", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P5", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P6", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P7", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P8", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P9", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORD"), "P10", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORD"), "P11", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P12", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P13", GetType(Date))
        CreateTextColumn(dsImported.Tables("ORD"), "P14", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORD"), "P15", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORD"), "P16", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P17", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P18", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P19", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORD"), "P20", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P21", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P22", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P23", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P24", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "PAllowedDiscountRateForNormalProducts", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P26", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P27", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P28", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P29", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P30", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P31", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P32", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P33", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P34", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORD"), "P35", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P36", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P37", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P38", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P39", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORD"), "P40", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P41", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P42", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P43", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORD"), "P44", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P45", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P46", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P47", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P48", GetType(String))
        CreateTextColumn(dsImported.Tables("ORD"), "P49", GetType(String))

        CreateTextColumn(dsImported.Tables("ORDR"), "D1", GetType(String))
        CreateTextColumn(dsImported.Tables("ORDR"), "D2", GetType(String))
        CreateTextColumn(dsImported.Tables("ORDR"), "D3", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORDR"), "D4", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORDR"), "D5", GetType(String))
        CreateTextColumn(dsImported.Tables("ORDR"), "D6", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORDR"), "D7", GetType(String))
        CreateTextColumn(dsImported.Tables("ORDR"), "D8", GetType(String))
        CreateTextColumn(dsImported.Tables("ORDR"), "D9", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORDR"), "D10", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORDR"), "D11", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORDR"), "D12", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("ORDR"), "D13", GetType(String))

        ' Each converter gets its table, the ";" separator, the rewritten file and vbLf as the
        ' line break.
        Dim converterStavke, converterZaglavlja As TextConverter
        converterZaglavlja = New TextConverter
        converterZaglavlja.Convert(dsImported.Tables("ORD"), ";", PickedFileZaglavlja, vbLf)

        converterStavke = New TextConverter
        converterStavke.Convert(dsImported.Tables("ORDR"), ";", PickedFileStavke, vbLf)

    End Sub
    ''' <summary>
    ''' Adds one column of the given name and type. A duplicate name makes Columns.Add throw.
    ''' </summary>
    Private Sub CreateTextColumn(ByVal table As DataTable, ByVal ColumnName As String, ByVal ColumnType As System.Type)
        Dim dc As DataColumn
        dc = New DataColumn
        With dc
            .ColumnName = ColumnName
            .DataType = ColumnType
        End With
        table.Columns.Add(dc)
    End Sub
    ''' <summary>
    ''' Removes every "%" from the string returned by NullFunc.ToString, trims it and parses it in
    ''' the current culture, so "15%" gives 15. Text that is not a number makes Decimal.Parse throw
    ''' a FormatException. The result comes back boxed as Object.
    ''' </summary>
    Private Function DiscountToDecimal(ByVal DiscountRate As String) As Object
        Return Decimal.Parse(NullFunc.ToString(DiscountRate, "0").Replace("%", "").Trim())
    End Function
End Class
