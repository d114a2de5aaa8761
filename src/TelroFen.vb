' Imports invoice headers and their line items from an XML file into a preview, then appends them
' to a local dataset file. Choosing a file through the txtPodaci editor button deserializes it.
' TakeData then turns each header and item into VPIZLAZI_ZAG and VPIZLAZI_STA rows of DsTelroFen.
' Along the way it resolves each partner by OIB or PDV ID, inserting one in the database when none
' matches, and each article by CID. Header and item rows share a generated GUID pair,
' REPLICATION_ID and PARENT_REPLICATION_ID, which FilterRow uses to show only the active header's
' items. btnUvezi_Click copies the preview rows into dsPrometi.xml under DataPath and closes the
' application.
Option Strict On
Partial Public Class TelroFen
    Inherits DominoConverter.BaseImporterForm
    Friend Type As ConvertAndImportTargetType = ConvertAndImportTargetType.Racuni
    Private dsImported As New DataSet
    ''' <summary>
    ''' dsPrometi and dsSifrarnici are reloaded from XML files under DataPath on each btnUvezi
    ''' click, and only dsPrometi is written back.
    ''' </summary>
    Private dsPrometi As New DataSet
    Private dsSifrarnici As New DataSet
    Private bsPartneri As New BindingSource
    Private bsArtikli As New BindingSource
    Private bsPorezi As New BindingSource
    Private bsPlacanja As New BindingSource
    Private bsTipovi As New BindingSource
    Private bsLager As New BindingSource
    Private bsSkladista As New BindingSource

    ''' <summary>
    ''' Checked by gridZaglavlja_AfterRowActivate: while it is True, activating a header leaves
    ''' bsStavke's filter as it is.
    ''' </summary>
    Private BindingSuppressed As Boolean = False
    ''' <summary>
    ''' These adapters are shared by every partner and article lookup. TelroFen_Load sets
    ''' ClearBeforeFill on both, so each Fill replaces the target table's rows instead of appending
    ''' to them.
    ''' </summary>
    Private PartneriTableAdapter As New dsTelroFenTableAdapters.PARTNERITableAdapter
    Private ArtikliTableAdapter As New dsTelroFenTableAdapters.ARTIKLITableAdapter
    ''' <summary>
    ''' Supplies the next partner code when DohvatiPartnerovuSifru has to create a partner.
    ''' </summary>
    Private TaHelper As New dsTelroFenTableAdapters.TAHelperTelroFen
    Private Sub txtPodaci_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtPodaci.EditorButtonClick
        ' Only the first right-side button of txtPodaci starts the import; other editor buttons
        ' are ignored.
        If e.Button Is txtPodaci.ButtonsRight(0) Then
            PerformButtonClick()
        End If
    End Sub
    Private Sub PerformButtonClick()
        GetXMLFilesLocation()
    End Sub

    Private Sub GetXMLFilesLocation()
        Try
            ' The current directory is saved here and restored after the dialog, because a file
            ' dialog can change it.
            Dim cdir As String = System.Environment.CurrentDirectory
            Dim IzabraniDokument As String = ""
            Dim train As String = ""
            Dim OpenFileDialog As New System.Windows.Forms.OpenFileDialog
            Dim xmlObject As DominoConverter.TelroFenImport.ArrayOfRacunZaglavlje = Nothing
            Dim sTemp As String = ""

            OpenFileDialog.AddExtension = True
            OpenFileDialog.CheckFileExists = False
            OpenFileDialog.DefaultExt = "XML"
            OpenFileDialog.Filter = "XML datoteka (*.XML)|*.XML|Sve datoteke (*.*)|*.*"
            OpenFileDialog.RestoreDirectory = True
            OpenFileDialog.ShowHelp = False
            OpenFileDialog.Title = "Izaberite datoteku"
            ' This text is reset before the dialog opens. A cancelled dialog or a file that fails
            ' to load therefore leaves it in place, and the real path is shown only after
            ' deserialization succeeds.
            txtPodaci.Text = "Podaci nisu izabrani"
            'Ako je izabrao željenu datoteku, unesi puni put u textbox
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                IzabraniDokument = OpenFileDialog.FileName
                If IzabraniDokument <> "" Then
                    Try
                        Dim myRootGroup As New DominoConverter.TelroFenImport.ArrayOfRacunZaglavlje
                        Using myReader As New System.IO.StreamReader(IzabraniDokument)
                        ' The whole file must match ArrayOfRacunZaglavlje. Any XML or type error
                        ' lands in the catch below, which shows the message and returns without
                        ' touching the preview.
                        Dim mySerializer As New System.Xml.Serialization.XmlSerializer(GetType(DominoConverter.TelroFenImport.ArrayOfRacunZaglavlje))
                        xmlObject = CType(mySerializer.Deserialize(myReader), DominoConverter.TelroFenImport.ArrayOfRacunZaglavlje)
                        txtPodaci.Text = IzabraniDokument
                        End Using
                    Catch ex As Exception
                        MsgBox("Greška prilikom preuzimanja datoteke " & ex.Message & vbNewLine & ex.StackTrace.ToString)
                        Exit Sub
                    End Try
                End If
            End If
            System.Environment.CurrentDirectory = cdir
            ' xmlObject stays Nothing when the dialog is cancelled, so in that case the existing
            ' preview rows are kept.
            If Not xmlObject Is Nothing Then
                TakeData(xmlObject)
            End If
        Catch oEx As Exception
            MsgBox(oEx.Message & oEx.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try
    End Sub

    Private Sub FilterRow()
        Dim drvZaglavlje As DataRow
        Try
            ' Example: a current header whose REPLICATION_ID is G gives the filter
            ' PARENT_REPLICATION_ID=CONVERT('{G}','System.Guid'). Only the items TakeData created
            ' under that header stay visible.
            If bsZaglavlja.Current Is Nothing = False Then
                drvZaglavlje = (DirectCast(bsZaglavlja.Current, DataRowView).Row)
                bsStavke.Filter = "PARENT_REPLICATION_ID=CONVERT('{" & drvZaglavlje.Item("REPLICATION_ID").ToString & "}','System.Guid')"
            Else
                ' With no current header, a fresh GUID is used that no item row carries, so the
                ' item grid shows nothing.
                bsStavke.Filter = "PARENT_REPLICATION_ID=CONVERT('{" & Guid.NewGuid.ToString & "}','System.Guid')"
            End If
        Catch oEx As Exception
            MsgBox(oEx.Message & oEx.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try
    End Sub

    Private Sub MakeGridsReadonly()
        ' Both grids become display-only at band 0, so imported values cannot be edited in the
        ' preview.
        With gridZaglavlja.DisplayLayout.Bands(0)
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        End With
        With gridStavke.DisplayLayout.Bands(0)
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

        End With


        ' All columns are hidden first, and NameColumn unhides only those it captions. Reversing
        ' the order would leave both grids with no visible columns.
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
        NameColumn(gridStavke, "PC", "Cijena")
        NameColumn(gridStavke, "PW", "Iznos")
        With gridStavke.DisplayLayout
            .Bands(0).SummaryFooterCaption = "UKUPNO:"
            ' Clearing first keeps a repeated call from stacking a second sum. The entry just
            ' added is then the last one, hence Count - 1 below.
            .Bands(0).Summaries.Clear()
            .Bands(0).Summaries.Add("Sum", Infragistics.Win.UltraWinGrid.SummaryType.Sum, .Bands(0).Columns("PW"))
            With .Bands(0).Summaries(.Bands(0).Summaries.Count - 1)
                .Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                ' With comma grouping and a period decimal, a PW total of 1234567.5 displays as
                ' 1,234,567.50.
                .DisplayFormat = "{0:###,###,##0.00}"
            End With
        End With
    End Sub

    ''' <summary>
    ''' Searches band 0 for a column whose key matches colName. A key that is not there is passed
    ''' over without error.
    ''' </summary>
    Private Sub NameColumn(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal colName As String, ByVal colCaption As String)
        Dim column As Infragistics.Win.UltraWinGrid.UltraGridColumn
        For Each column In Grid.DisplayLayout.Bands(0).Columns
            If column.Key = colName Then
                column.Hidden = False
                column.Header.Caption = colCaption
            End If
        Next
    End Sub
    Private Sub HideColumns(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid)
        Dim column As Infragistics.Win.UltraWinGrid.UltraGridColumn
        For Each column In Grid.DisplayLayout.Bands(0).Columns
            column.Hidden = True
        Next
    End Sub
    Private Sub gridZaglavlja_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridZaglavlja.AfterRowActivate
        If BindingSuppressed = False Then
            FilterRow()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds DsTelroFen from scratch: existing preview rows are cleared before any header is
    ''' read, so loading a second file replaces the preview rather than adding to it.
    ''' </summary>
    Private Sub TakeData(ByVal xmlObject As DominoConverter.TelroFenImport.ArrayOfRacunZaglavlje)
        Dim VPIZLAZI_ZAG As dsTelroFen.VPIZLAZI_ZAGRow = Nothing
        Dim VPIZLAZI_STA As dsTelroFen.VPIZLAZI_STARow = Nothing
        Dim PARTNERI As dsTelroFen.PARTNERIRow = Nothing
        Dim ARTIKLI As dsTelroFen.ARTIKLIRow = Nothing
        Dim RACUN As DominoConverter.TelroFenImport.ArrayOfRacunZaglavljeRacunZaglavlje = Nothing
        Dim RACUN_STAVKA As DominoConverter.TelroFenImport.ArrayOfRacunZaglavljeRacunZaglavljeRacunStavka = Nothing
        Dim PARTNER As DominoConverter.TelroFenImport.ArrayOfRacunZaglavljeRacunZaglavljePartner = Nothing
        DsTelroFen.Clear()
        For Each RACUN In xmlObject.RacunZaglavlje
            VPIZLAZI_ZAG = CType(DsTelroFen.VPIZLAZI_ZAG.NewRow, dsTelroFen.VPIZLAZI_ZAGRow)
            With VPIZLAZI_ZAG
                .TIPDOKUMENTA = RACUN.TIPDOKUMENTA
                .TIP_CID = RACUN.TIP_CID
                .TIP = RACUN.TIP
                .STRVALUTA = RACUN.STRVALUTA
                .TECAJ = RACUN.TECAJ
                .PLACANJE_CID = RACUN.PLACANJE_CID
                .PLACANJE = RACUN.PLACANJE
                .PLACANJE_NAZIV = RACUN.PLACANJE_NAZIV
                .OTPREMA_CID = RACUN.OTPREMA_CID
                .OTPREMA = RACUN.OTPREMA
                .OTPREMA_NAZIV = RACUN.OTPREMA_NAZIV
                ' The status, fiscal and cancellation flags start False for every imported header,
                ' whatever the XML holds.
                .STATUS = False
                .STATUSR = False
                .STATUSFISK = False
                .JEDINICA = RACUN.JEDINICA
                .POREZNA_VRSTA = CInt(RACUN.POREZNA_VRSTA)
                .VRSTA_PRODAJE = RACUN.VRSTA_PRODAJE
                .VRSTA_RACUNA = CInt(RACUN.VRSTA_RACUNA)
                .ODJAVA = False
                .MODEL = RACUN.MODEL
                .DATUM = RACUN.DATUM
                .VALUTA = RACUN.VALUTA
                .DATUM_OTPREME = RACUN.DATUM_OTPREME
                .PARTNER_STRANAC = RACUN.PARTNER_STRANAC
                .NAPOMENA = RACUN.NAPOMENA
                .KOMENTAR = RACUN.KOMENTAR
                ' Each header gets a new GUID. Its items copy it into PARENT_REPLICATION_ID, and
                ' FilterRow matches on it.
                .REPLICATION_ID = Guid.NewGuid
            End With
            PARTNER = RACUN.Partner
            Try
                PARTNERI = DohvatiPartnerovuSifru(PARTNER, RACUN)
            Catch ex As Exception
                ' A partner that cannot be resolved clears everything imported so far and stops
                ' the loop, leaving the preview empty rather than partial.
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Greška")
                DsTelroFen.Clear()
                Exit For
            End Try
            ' Partner fields are taken from the database row, not the XML, so the header carries
            ' the stored code, CID, name, OIB and PDV ID.
            VPIZLAZI_ZAG.PARTNER = PARTNERI.SIFRA
            VPIZLAZI_ZAG.PARTNER_CID = PARTNERI.CID
            VPIZLAZI_ZAG.PARTNER_NAZIV = PARTNERI.NAZIV
            VPIZLAZI_ZAG.PARTNER_OIB = PARTNERI.OIB
            VPIZLAZI_ZAG.PARTNER_PDVID = PARTNERI.PDVID
            ' This runs before Rows.Add so that required columns the XML left unset hold defaults
            ' and the add is not rejected for nulls.
            FillAllNonNullColumnsWithDefaultValues(VPIZLAZI_ZAG)
            DsTelroFen.VPIZLAZI_ZAG.Rows.Add(VPIZLAZI_ZAG)
            VPIZLAZI_ZAG.EndEdit()
            ' Each line item in RACUN.RacunStavka becomes an item row of this header.
            For Each RACUN_STAVKA In RACUN.RacunStavka
                VPIZLAZI_STA = DsTelroFen.VPIZLAZI_STA.NewVPIZLAZI_STARow
                With VPIZLAZI_STA
                    .ARTIKL_MJERA_U_VPMJERI = CDec(RACUN_STAVKA.ARTIKL_MJERA_U_VPMJERI)
                    .ARTIKL_MJERA = RACUN_STAVKA.ARTIKL_MJERA
                    .ARTIKL_VPMJERA = RACUN_STAVKA.ARTIKL_VPMJERA
                    .KOLICINA = RACUN_STAVKA.KOLICINA
                    .REZERVACIJA = RACUN_STAVKA.REZERVACIJA
                    .FPCBOD = RACUN_STAVKA.FPCBOD
                    .CIJENA = RACUN_STAVKA.CIJENA
                    .CIJENA_BOD = RACUN_STAVKA.CIJENA_BOD
                    .RABAT_A = RACUN_STAVKA.RABAT_A
                    .RABAT_A_KOMAD = RACUN_STAVKA.RABAT_A_KOMAD
                    .RABAT_A_IZNOS = RACUN_STAVKA.RABAT_A_IZNOS
                    .RABAT_B = RACUN_STAVKA.RABAT_B
                    .RABAT_B_KOMAD = RACUN_STAVKA.RABAT_B_KOMAD
                    .RABAT_B_IZNOS = RACUN_STAVKA.RABAT_B_IZNOS
                    .PDV_CID = RACUN_STAVKA.PDV_CID
                    .PDV_SIFRA = RACUN_STAVKA.PDV_SIFRA
                    .POVRATNA_NAKNADA = RACUN_STAVKA.POVRATNA_NAKNADA
                    .SKLADISTE_CID = RACUN_STAVKA.SKLADISTE_CID
                    .SKLADISTE_SIFRA = RACUN_STAVKA.SKLADISTE_SIFRA
                    .ISPISANO = RACUN_STAVKA.ISPISANO
                    .SLIKA_IZBOR = RACUN_STAVKA.SLIKA_IZBOR
                    .ARTIKL_CID = RACUN_STAVKA.ARTIKL_CID
                    .ARTIKL_SIFRA = RACUN_STAVKA.ARTIKL_SIFRA
                    .ARTIKL_NAZIV = RACUN_STAVKA.ARTIKL_NAZIV
                    .ARTIKL_OPIS = RACUN_STAVKA.ARTIKL_OPIS
                    .FPC = RACUN_STAVKA.FPC
                    .FPW = RACUN_STAVKA.FPW
                    .PC = RACUN_STAVKA.PC
                    .PW = RACUN_STAVKA.PW
                    .PDV_STOPA = RACUN_STAVKA.PDV_STOPA
                    .REPLICATION_ID = Guid.NewGuid
                    ' Links this item to its header so FilterRow can find it.
                    .PARENT_REPLICATION_ID = VPIZLAZI_ZAG.REPLICATION_ID
                End With
                FillAllNonNullColumnsWithDefaultValues(VPIZLAZI_STA)
                ' If no article has this ARTIKL_CID, Rows(0) throws here. The exception leaves
                ' TakeData and is shown by the outer handler in GetXMLFilesLocation. The preview is
                ' cleared first, so no header is left without its items.
                Try
                    ARTIKLI = DohvatiArtiklovuSifru(RACUN_STAVKA)
                Catch
                    DsTelroFen.Clear()
                    Throw
                End Try
                ' The article name stored in the database replaces the ARTIKL_NAZIV taken from the
                ' XML.
                VPIZLAZI_STA.ARTIKL_NAZIV = ARTIKLI.NAZIV
                DsTelroFen.VPIZLAZI_STA.Rows.Add(VPIZLAZI_STA)
                VPIZLAZI_STA.EndEdit()
            Next
        Next
    End Sub


    ''' <summary>
    ''' Looks the partner up by OIB when one is given, otherwise by PDV ID. With neither it throws,
    ''' and TakeData reports that and abandons the import.
    ''' </summary>
    Private Function DohvatiPartnerovuSifru(ByVal xmlPartner As DominoConverter.TelroFenImport.ArrayOfRacunZaglavljeRacunZaglavljePartner, ByVal xmlZaglavlje As DominoConverter.TelroFenImport.ArrayOfRacunZaglavljeRacunZaglavlje) As dsTelroFen.PARTNERIRow
        Dim tblPartneri As New dsTelroFen.PARTNERIDataTable
        If Not String.IsNullOrEmpty(xmlPartner.OIB) Then
            PartneriTableAdapter.FillUsingOIB(tblPartneri, xmlPartner.OIB)
        ElseIf Not String.IsNullOrEmpty(xmlPartner.PDVID) Then
            PartneriTableAdapter.FillUsingPDVID(tblPartneri, xmlPartner.PDVID)
        Else
            Throw New Exception("Nedostaje OIB ili PDV ID za partnera: '" & xmlPartner.NAZIV & "'")
        End If

        ' When nothing matches, a partner is inserted under the next code from TaHelper. It is
        ' then read back by the same key used for the search, so the caller receives the database
        ' row.
        If tblPartneri.Rows.Count = 0 Then
            Dim sIduciaSifra As String = CStr(TaHelper.DohvatiIducuSifruPartnera)
            ' Each text is padded to 100 characters, cut to its first 50 and trimmed, which caps
            ' it at 50 characters without failing on short values. A 70-character name keeps its
            ' first 50 characters, while 'ABC' comes back as 'ABC'. If(x, "") first turns a
            ' missing address, place, phone or e-mail into an empty string.
            PartneriTableAdapter.Insert(sIduciaSifra, xmlPartner.NAZIV.PadRight(100).Substring(0, 50).Trim, "", True, False, "", xmlPartner.OIB, xmlPartner.PDVID, "", 1, xmlPartner.STRANAC, "Pravna osoba", If(xmlPartner.ADRESA, "").PadRight(100).Substring(0, 50).Trim, Nothing, "", xmlPartner.MJESTO_CID, If(xmlPartner.MJESTO, "").PadRight(100).Substring(0, 50).Trim, If(xmlPartner.TELEFON, "").PadRight(100).Substring(0, 50).Trim, "", "", "", Nothing, "", "", "", If(xmlPartner.EMAIL, "").PadRight(100).Substring(0, 50).Trim, "", 0D, 0D, False, 0, 0, 0, 0D, False, CInt(xmlZaglavlje.POREZNA_VRSTA), Nothing, "", Nothing, "", "", "", False, False, xmlZaglavlje.STRVALUTA, "SYSTEM", Now, "", Now)
            If Not String.IsNullOrEmpty(xmlPartner.OIB) Then
                PartneriTableAdapter.FillUsingOIB(tblPartneri, xmlPartner.OIB)
            Else
                PartneriTableAdapter.FillUsingPDVID(tblPartneri, xmlPartner.PDVID)
            End If

        End If
        ' When several partners share the key, the first row returned is used.
        Dim drv As dsTelroFen.PARTNERIRow = CType(tblPartneri.Rows(0), dsTelroFen.PARTNERIRow)
        Return drv
    End Function

    Private Function DohvatiArtiklovuSifru(ByVal xmlStavka As DominoConverter.TelroFenImport.ArrayOfRacunZaglavljeRacunZaglavljeRacunStavka) As dsTelroFen.ARTIKLIRow
        Dim tblArtikli As New dsTelroFen.ARTIKLIDataTable
        ' The article is found by ARTIKL_CID alone; the article code in the XML plays no part in
        ' this lookup.
        ArtikliTableAdapter.FillUsingCID(tblArtikli, xmlStavka.ARTIKL_CID)
        Dim drv As dsTelroFen.ARTIKLIRow = CType(tblArtikli.Rows(0), dsTelroFen.ARTIKLIRow)
        Return drv
    End Function

    Private Sub TelroFen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PartneriTableAdapter.ClearBeforeFill = True
        ArtikliTableAdapter.ClearBeforeFill = True
    End Sub

    ''' <summary>
    ''' Touches only columns that forbid DBNull and are still DBNull, so values already set are
    ''' kept. Strings get "", Decimal and Int32 get 0, DateTime gets the current time and Boolean
    ''' gets False. A required column of any other type stays null.
    ''' </summary>
    Private Sub FillAllNonNullColumnsWithDefaultValues(ByVal row As DataRow)
        For Each col As DataColumn In row.Table.Columns
            If col.AllowDBNull = False AndAlso IsDBNull(row.Item(col.ColumnName)) Then
                If col.DataType Is GetType(String) Then
                    row.Item(col.ColumnName) = ""
                ElseIf col.DataType Is GetType(Decimal) Then
                    row.Item(col.ColumnName) = 0
                ElseIf col.DataType Is GetType(Int32) Then
                    row.Item(col.ColumnName) = 0
                ElseIf col.DataType Is GetType(DateTime) Then
                    row.Item(col.ColumnName) = Now()
                ElseIf col.DataType Is GetType(Boolean) Then
                    row.Item(col.ColumnName) = False
                End If
            End If
        Next
        row.EndEdit()
    End Sub

    ''' <summary>
    ''' Gives the header grid a filter row that is evaluated on every cell change and defaults to
    ''' starts-with matching.
    ''' </summary>
    Private Sub gridZaglavlja_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles gridZaglavlja.InitializeLayout
        With e.Layout
            .Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
            .Override.FilterEvaluationTrigger = Infragistics.Win.UltraWinGrid.FilterEvaluationTrigger.OnCellValueChange
            .Override.FilterOperatorLocation = CType(3, Infragistics.Win.UltraWinGrid.FilterOperatorLocation)
            .Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.StartsWith
            .Override.FixedRowStyle = Infragistics.Win.UltraWinGrid.FixedRowStyle.Top
            .Override.FixedRowIndicator = Infragistics.Win.UltraWinGrid.FixedRowIndicator.Button
            .Override.FixedRowSortOrder = Infragistics.Win.UltraWinGrid.FixedRowSortOrder.Sorted
            .UseFixedHeaders = True

        End With
    End Sub

    ''' <summary>
    ''' Uses the same filter-row and fixed-row setup as the header grid, so both grids filter alike.
    ''' </summary>
    Private Sub gridStavke_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles gridStavke.InitializeLayout
        With e.Layout
            .Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
            .Override.FilterEvaluationTrigger = Infragistics.Win.UltraWinGrid.FilterEvaluationTrigger.OnCellValueChange
            .Override.FilterOperatorLocation = CType(3, Infragistics.Win.UltraWinGrid.FilterOperatorLocation)
            .Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.StartsWith
            .Override.FixedRowStyle = Infragistics.Win.UltraWinGrid.FixedRowStyle.Top
            .Override.FixedRowIndicator = Infragistics.Win.UltraWinGrid.FixedRowIndicator.Button
            .Override.FixedRowSortOrder = Infragistics.Win.UltraWinGrid.FixedRowSortOrder.Sorted
            .UseFixedHeaders = True

        End With
    End Sub


    Private Sub btnUvezi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUvezi.Click
        ' Both datasets lose their tables before ReadXml, so each click loads the files' schemas
        ' and rows afresh.
        dsPrometi.Tables.Clear()
        dsSifrarnici.Tables.Clear()
        dsPrometi.ReadXml(System.IO.Path.Combine(DataPath, "dsPrometi.xml"))
        dsSifrarnici.ReadXml(System.IO.Path.Combine(DataPath, "dsSifrarnici.xml"))
        ' Constraint checks are turned off before rows are copied in, so keys or relations read
        ' from the files are not enforced on the copied rows.
        dsPrometi.EnforceConstraints = False
        dsSifrarnici.EnforceConstraints = False

        CopyRows(Me.DsTelroFen.VPIZLAZI_ZAG, dsPrometi.Tables("VPIZLAZI_ZAG"))
        CopyRows(Me.DsTelroFen.VPIZLAZI_STA, dsPrometi.Tables("VPIZLAZI_STA"))

        ' The file is written with its schema so that the ReadXml above gets the same table layout
        ' back next time. dsSifrarnici is not saved.
        dsPrometi.WriteXml(System.IO.Path.Combine(DataPath, "dsPrometi.xml"), XmlWriteMode.WriteSchema)

        ' The application closes right after saving, so one session of this form performs one
        ' import.
        System.Windows.Forms.Application.Exit()
    End Sub
End Class
