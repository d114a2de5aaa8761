' Exports one document, selected by GlobFunc.ZagRow_CID, to a fixed-width text file in a folder
' the user picks. The button handler runs Export. Export loads the document's header, lines,
' per-rate tax summary and totals into DsAlroRen1, and loads customer data for the header's date.
' It then writes ZA header records, then TB tax records, then ST line records, each on its own
' line, numbered by one counter that runs across all three kinds. Text fields are padded to fixed
' widths, and amounts are written as digits with the decimal separator removed.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors, System.Text, Infragistics.Win
Public Class AlroRen
    ''' <summary>
    ''' Right button 0 starts the export. Right button 1 closes the application without exporting.
    ''' </summary>
    Private Sub txtPodaci_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtPodaci.EditorButtonClick
        If e.Button Is txtPodaci.ButtonsRight(0) Then
            Export()
        ElseIf e.Button Is txtPodaci.ButtonsRight(1) Then
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Ends early with a message if the document has no header or no customer period is found. If
    ''' the folder dialog is cancelled, nothing is written. Any exception outside the file write is
    ''' shown with its stack trace, and the grid is then bound to DsAlroRen1.
    ''' </summary>
    Private Sub Export()
        Dim _t As String = ""
        Dim fBrowser As New FolderBrowserDialog
        Dim lokacijaSave As String = ""
        Dim redniBroj As Integer = 0
        Dim artikliBnd As New BindingSource
        Dim _zag As dsAlroRen.KOMITENTIGODINEDataTable
        Dim _initialized As Boolean
        Dim _zagRows As DataRow = Nothing
        Dim _Row As dsAlroRen.KOMITENTIGODINERow
        Dim _detailCount As Integer
        Dim _PorezPoStopama As dsAlroRen.VPIZLAZI_STA_POREZIDataTable
        Dim _IzlaziStavke As dsAlroRen.VPIZLAZI_STADataTable
        Dim _IzlaziAnaliticki As dsAlroRen.VPIZLAZI_STA_TOTALDataTable
        Dim _IzlaziAnalitikaRow As dsAlroRen.VPIZLAZI_STA_TOTALRow
        Dim _ZaglavljaIzlaziRows As dsAlroRen.VPIZLAZI_ZAGDataTable

        Dim SpecifikacijaZaglRow As dsAlroRen.VPIZLAZI_ZAGRow

        Dim strBuilder As StringBuilder
        Dim lokacijaS As String
        Dim ZaglavljeI As dsAlroRen.VPIZLAZI_ZAGRow

        Dim StavkeIAnalitikaPoPostotku As dsAlroRen.VPIZLAZI_STA_POREZIRow
        Dim StavkeIRow As dsAlroRen.VPIZLAZI_STARow
        Dim writer As IO.StreamWriter

        Try
            ' Both connection strings are built from the GlobFunc host and credentials and saved.
            ' The first uses GlobFunc.SQLDB, and the second always targets the AlroRen catalog.
            My.Settings("DefaultConnectionStringSpecific") = "Data Source=" & GlobFunc.SQLHost & ";Initial Catalog=" & GlobFunc.SQLDB & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & GlobFunc.SQLUSER & ";Password=" & GlobFunc.SQLPASSWORD
            My.Settings("DefaultConnectionString") = "Data Source=" & GlobFunc.SQLHost & ";Initial Catalog=AlroRen;application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & GlobFunc.SQLUSER & ";Password=" & GlobFunc.SQLPASSWORD
            My.Settings.Save()

            _zag = New dsAlroRen.KOMITENTIGODINEDataTable
            _initialized = False

            ' All four tables are filled by the same document key, so every record written below
            ' belongs to one document.
            VpizlazI_ZAGTableAdapter1.Fill(DsAlroRen1.VPIZLAZI_ZAG, GlobFunc.ZagRow_CID)
            VpizlazI_STATableAdapter1.Fill(DsAlroRen1.VPIZLAZI_STA, GlobFunc.ZagRow_CID)
            VpizlazI_STA_POREZITableAdapter1.Fill(DsAlroRen1.VPIZLAZI_STA_POREZI, GlobFunc.ZagRow_CID)
            VpizlazI_STA_TOTALTableAdapter1.Fill(DsAlroRen1.VPIZLAZI_STA_TOTAL, GlobFunc.ZagRow_CID)

            ' SpecifikacijaZaglRow stays Nothing when no header row came back. This is the only
            ' guard on an empty result for this key.
            If DsAlroRen1.VPIZLAZI_ZAG.Rows.Count > 0 Then
                SpecifikacijaZaglRow = DsAlroRen1.VPIZLAZI_ZAG.Rows(0)
            End If
            If SpecifikacijaZaglRow Is Nothing Then
                MsgBox("CID je prazan!")
                Return
            End If

            ' The customer and period row is looked up by database name and the header's date.
            ' Only its first row is used, for every header record.
            KomitentigodineTableAdapter1.Fill(DsAlroRen1.KOMITENTIGODINE, GlobFunc.SQLDB, SpecifikacijaZaglRow.Datum)

            If DsAlroRen1.KOMITENTIGODINE.Rows.Count = 0 Then
                MsgBox("Nije moguće dohvatiti radni period!", MsgBoxStyle.OkOnly, "Greška")
                Return
            End If

            _Row = CType(DsAlroRen1.KOMITENTIGODINE.Rows(0), dsAlroRen.KOMITENTIGODINERow)

            _ZaglavljaIzlaziRows = DsAlroRen1.VPIZLAZI_ZAG
            _IzlaziStavke = DsAlroRen1.VPIZLAZI_STA
            _PorezPoStopama = DsAlroRen1.VPIZLAZI_STA_POREZI
            _IzlaziAnaliticki = DsAlroRen1.VPIZLAZI_STA_TOTAL
            ' Only the first totals row is read, and all ZA records take their amounts and item
            ' count from it. An empty totals table throws here, and the outer handler catches it.
            _IzlaziAnalitikaRow = DsAlroRen1.VPIZLAZI_STA_TOTAL.Rows(0)


            fBrowser.Description = "Izaberite lokaciju"
            fBrowser.RootFolder = Environment.SpecialFolder.Desktop

            If fBrowser.ShowDialog() = DialogResult.OK Then
                lokacijaS = fBrowser.SelectedPath
                txtPodaci.Text = lokacijaS

                ' The counter is reset once and not per section. With one header and two tax
                ' rates, the lines start 00001ZA, 00002TB, 00003TB, and the first ST record is
                ' 00004.
                _detailCount = 0
                strBuilder = New StringBuilder
                For Each ZaglavljeI In _ZaglavljaIzlaziRows.Rows

                    _detailCount = _detailCount + 1

                    With ZaglavljeI

                        strBuilder.Append(_detailCount.ToString.PadLeft(5, "0"c))
                        strBuilder.Append("ZA")
                        ' PadRight only pads and never truncates, so a longer invoice number
                        ' widens the record and shifts every later column. The same holds for
                        ' every PadRight field below but the customer's name, town and street,
                        ' which are cut to their width.
                        strBuilder.Append((.Broj.ToString & "-VP0-1").PadRight(25))
                        ' The send timestamp takes 14 digits, followed by three 8-digit dates: the
                        ' document date twice, then the due date.
                        strBuilder.Append(.Datum_Slanja.ToString("yyyyMMddHHmmss"))
                        strBuilder.Append(.Datum.ToString("yyyyMMdd"))
                        strBuilder.Append(.Datum.ToString("yyyyMMdd"))
                        strBuilder.Append(.Dospijece.ToString("yyyyMMdd"))
                        strBuilder.Append(_Row.OIB.PadRight(11))
                        ' Name, town and street are padded and then cut, so they always take
                        ' exactly 30, 20 and 50 characters.
                        strBuilder.Append(_Row.KOMITENT.PadRight(30).Substring(0, 30))
                        strBuilder.Append(_Row.MJESTO.PadRight(20).Substring(0, 20))
                        strBuilder.Append(_Row.ULICA.PadRight(50).Substring(0, 50))
                        strBuilder.Append("11") 'RCA SIFRA - HRK
                        strBuilder.Append("00000".PadRight(6)) 'SIFRA PREDMETA
                        ' "R1" padded to 50 and cut to 5 gives "R1" plus three spaces.
                        strBuilder.Append("R1".PadRight(50).Substring(0, 5))
                        strBuilder.Append("1000072005".PadRight(10))
                        strBuilder.Append(.STRVALUTA.PadRight(3))
                        ' Each amount is formatted with nine integer and two decimal digits, and
                        ' the separator is stripped whatever the culture. For example, 1234.5
                        ' becomes "000001234.50", then "00000123450", 11 characters padded to 12.
                        ' A negative value fills all 12 through its minus sign.
                        strBuilder.Append(_IzlaziAnalitikaRow.PW.ToString("000000000.00").Replace(",", "").Replace(".", "").PadRight(12))
                        strBuilder.Append(_IzlaziAnalitikaRow.PDV_IZNOS.ToString("000000000.00").Replace(",", "").Replace(".", "").PadRight(12))
                        strBuilder.Append(_IzlaziAnalitikaRow.NEOPOREZIVO.ToString("000000000.00").Replace(",", "").Replace(".", "").PadRight(12))
                        ' The gross field is the sum of the untaxed, net and tax amounts,
                        ' formatted the same way.
                        strBuilder.Append((_IzlaziAnalitikaRow.NEOPOREZIVO + _IzlaziAnalitikaRow.PW + _IzlaziAnalitikaRow.PDV_IZNOS).ToString("000000000.00").Replace(",", "").Replace(".", "").PadRight(12))
                        ' Any "HR" text is removed from the model before padding, so "HR01" is
                        ' written as "01".
                        strBuilder.Append(.MODEL.Replace("HR", "").Trim().PadRight(2))
                        strBuilder.Append(.POZIVNABROJ.PadRight(22))
                        ' Carriage returns and line feeds are removed so a multi-line note cannot
                        ' break a record across lines.
                        strBuilder.Append(.NAPOMENA1.Replace(vbCr, "").Replace(vbLf, "").PadRight(70))
                        strBuilder.Append(.NAPOMENA2.Replace(vbCr, "").Replace(vbLf, "").PadRight(70))
                        ' The item count comes from the totals row, zero-padded to five digits.
                        strBuilder.Append(_IzlaziAnalitikaRow.STAVAKA.ToString().PadLeft(5, "0"c))
                        strBuilder.AppendLine()
                    End With
                Next

                For Each StavkeIAnalitikaPoPostotku In DsAlroRen1.VPIZLAZI_STA_POREZI.Rows

                    _detailCount = _detailCount + 1

                    With StavkeIAnalitikaPoPostotku

                        strBuilder.Append(_detailCount.ToString.PadLeft(5, "0"c))
                        strBuilder.Append("TB")
                        strBuilder.Append(.PDV_SIFRA.PadRight(5))
                        strBuilder.Append(.PW.ToString("000000000.00").Replace(",", "").Replace(".", "").PadRight(12))
                        ' A rate of 25 formats as "25.00", which becomes "2500", padded to 5.
                        strBuilder.Append(.PDV_STOPA.ToString("00.00").Replace(",", "").Replace(".", "").PadRight(5))
                        strBuilder.Append(.PDV_IZNOS.ToString("000000000.00").Replace(",", "").Replace(".", "").PadRight(12))
                        strBuilder.AppendLine()

                    End With

                Next

                For Each StavkeIRow In DsAlroRen1.VPIZLAZI_STA.Rows

                    _detailCount = _detailCount + 1

                    With StavkeIRow

                        strBuilder.Append(_detailCount.ToString.PadLeft(5, "0"c))
                        strBuilder.Append("ST")
                        strBuilder.Append(.ARTIKL_SIFRA.PadRight(17))
                        strBuilder.Append(.ARTIKL_NAZIV.PadRight(50))
                        ' Quantity uses three decimals: 2.5 becomes "000002.500", then
                        ' "000002500", padded to 10. The same value is written twice in a row.
                        strBuilder.Append(.KOLICINA.ToString("000000.000").Replace(",", "").Replace(".", "").PadRight(10))
                        strBuilder.Append(.KOLICINA.ToString("000000.000").Replace(",", "").Replace(".", "").PadRight(10))
                        strBuilder.Append(.ARTIKL_MJERA.ToUpper().PadRight(3))
                        strBuilder.Append(.FPC.ToString("000000000.00").Replace(",", "").Replace(".", "").PadRight(12))
                        strBuilder.Append(.RABAT.ToString("00.00").Replace(",", "").Replace(".", "").PadRight(5))
                        strBuilder.Append(.PC.ToString("000000000.00").Replace(",", "").Replace(".", "").PadRight(12))
                        strBuilder.Append(.PDV_SIFRA.PadRight(5))
                        strBuilder.Append(.NARUDZBA.PadRight(25))
                        ' Five blanks close each ST record.
                        strBuilder.Append("".PadRight(5))
                        strBuilder.AppendLine()
                    End With

                Next
                Try
                    'Create a file for export
                    writer = New IO.StreamWriter(lokacijaS & "\" & SpecifikacijaZaglRow.Broj.ToString & ".txt", False, System.Text.Encoding.GetEncoding("windows-1250"))
                    writer.Write(strBuilder.ToString())
                    writer.Close()

                Catch ex As Exception
                    ' A write failure returns straight away, so the success message, the exit and
                    ' the grid binding are all skipped.
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Greška")
                    Return
                End Try


            MsgBox("Podaci su uspješno izvezeni!", MsgBoxStyle.Information, "Informacija")
            ' The exit is requested only after a successful write. This call returns, so execution
            ' still reaches the grid binding below.
            Application.Exit()
            End If

        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try
        gridZaglavlja.DataSource = DsAlroRen1
    End Sub


End Class
