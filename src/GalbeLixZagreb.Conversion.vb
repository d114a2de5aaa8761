' Converts imported order headers (ORD) and order lines (ORDR) from dsImported into invoice
' headers and lines in the dsPrometi tables VrstaBaze & "_ZAG" and VrstaBaze & "_STA". VrstaBaze
' selects either the VPIZLAZI layout (net prices, one payment) or the KASA layout (VAT-inclusive
' prices, payment slots A to C). For each order a header is built and validated, and the order's
' lines are found through bsOrdr filtered on D1 equal to the order number P1. Extra discount above
' the allowed limit, packing and shipping become synthetic SPECID rows appended to ORDR, and every
' line is then copied into the target table with a price check against the catalog. Afterwards
' both binding sources are reattached, KASA payment totals are written per header, and the grids
' are shown read-only.
Partial Public Class GalbeLixZagreb
    Inherits BaseImporterForm

    ''' <summary>
    ''' Returns True only when every order converts. Each validation failure shows a message box and
    ''' returns False at once, and the four target tables are cleared only on the missing-price and
    ''' price-mismatch paths. Any exception is caught at the end, reported with its stack trace, and
    ''' returns False.
    ''' </summary>
    Private Function ConvertFromGalbeLixZagreb() As Boolean

        Try

            Dim dtDominoOrdr As DataTable = dsImported.Tables("ORDR") 'Domino tablica novih stavki
            Dim dtOrd As DataTable = dsImported.Tables("ORD") 'Galbelix tablica importiranih narudžbi

            ' Setting DataSource and DataMember to Nothing and "" before reassigning them makes
            ' bsOrdr rebind to the current ORDR table. The per-order filters applied below depend
            ' on this binding.
            bsOrdr.DataSource = Nothing
            bsOrdr.DataMember = ""
            bsOrdr.DataSource = dsImported
            bsOrdr.DataMember = "ORDR"

            ' Checked once before any row is built, because SifraSkladista is stamped on every
            ' target line.
            If (Not PostojiLiSkladiste(SifraSkladista)) Then
                MsgBox(String.Concat("Skladište sa šifrom ", SifraSkladista, " ne postoji. Prijenos je prekinut!"), vbOKOnly + vbCritical, "Greška")
                Return False
            End If

            'Pronalazim tip dokumenta
            Dim drPnr As DataRow = FindTip(dsSifrarnici.Tables("TIPOVI"), "IzlazniRacun", "Ambulantna")
            ' drPnr supplies TIP_CID and TIP only in VPIZLAZI mode, but its absence aborts the
            ' transfer in both modes.
            If drPnr Is Nothing Then
                MsgBox("Tip dokumenta Predračuni (IzlazniRacun/Ambulantna) ne postoji. Prijenos je prekinut.", MsgBoxStyle.OkOnly, "Greška")
                Return False
            End If

            'Prolazim po tablici Galbelix narudžbi i za svaku pojedinu kreiram novu narudžbu
            Dim prevBroj As String = "" 'broj dosadašnje narudžbe
            Dim imaPrethodni As Boolean = False 'indikator da se dosadašnja narudžba ubraja u većinu
            Dim dtDomZag As DataTable = dsPrometi.Tables(VrstaBaze & "_ZAG") 'Domino zaglavlja
            Dim dtDomSta As DataTable = dsPrometi.Tables(VrstaBaze & "_STA") 'Domino stavke
            Dim daPartneri As dsGalbelixServer.PARTNERIDataTable = DsGalbeLixServer1.PARTNERI

            ' One header per source order. The header row stays detached until the end of the
            ' iteration, after all of its lines have passed the checks. Lines are added to
            ' dtDomSta as each one is built.
            For Each drOrd As DataRow In dtOrd.Rows
                imaPrethodni = False
                Dim drDominoZag As DataRow = dtDomZag.NewRow()

                'Popunjavam zaglavlje novog računa
                drDominoZag("PARTNER") = drOrd.Item("P12") 'DistributorID
                ' The invoice date is the current system date, not a date taken from the source
                ' order.
                drDominoZag("DATUM") = SysDate()

                ' P34 and P11 are both required because they are rounded into NAPOMENA below, and
                ' a DBNull value would fail there.
                If drOrd.Item("P34") Is System.DBNull.Value Then
                    MsgBox("TotalVolumePoint je prazan na narudžbi " + drOrd.Item("P1") + ".", MsgBoxStyle.Critical Or vbOKOnly, "Greška")
                    Return False
                End If
                If drOrd.Item("P11") Is System.DBNull.Value Then
                    MsgBox("DiscountRate je prazan na narudžbi " + drOrd.Item("P1") + ".", MsgBoxStyle.Critical Or vbOKOnly, "Greška")
                    Return False
                End If

                ' NAPOMENA holds three lines: the order number, P34 rounded to two decimals, and
                ' the P11 discount rounded to two decimals. For example, P34 = 123.456 gives
                ' "123.46". In KASA mode a delivery address is appended to it later.
                drDominoZag("NAPOMENA") = String.Concat(drOrd.Item("P1").ToString, ControlChars.NewLine, Math.Round(drOrd.Item("P34"), 2).ToString, ControlChars.NewLine, Math.Round(DiscountToDecimal(drOrd.Item("P11")), 2).ToString)
                drDominoZag("NARUDZBA") = drOrd.Item("P1") 'broj narudžbe
                drDominoZag("PARTNER_NAZIV") = drOrd.Item("P23").ToString.Replace(";", " ") 'Naziv partnera (DistributorID + ime)
                Dim DbIznos As Decimal = 0
                ' The checks add up how many times the trimmed order number already appears in the
                ' register table and in the wholesale invoices. DbIznos is therefore a count, not
                ' an amount.
                DbIznos = DbIznos + TaHelper1.BrojNarudzaba_u_kasi(drDominoZag("NARUDZBA").ToString.Trim)
                DbIznos = DbIznos + TaHelper1.BrojNarudzaba_u_vp_racunima(drDominoZag("NARUDZBA").ToString.Trim)
                ' Any earlier occurrence aborts the whole transfer unless
                ' chkDopustiUvozIstihNarudzbi is checked.
                If DbIznos > 0 AndAlso chkDopustiUvozIstihNarudzbi.Checked = False Then
                    MsgBox("Narudžba broj " + drDominoZag("NARUDZBA").ToString.Trim + " je već zaprimljena u Domino IS-u!", vbOKOnly, "Upozorenje")
                    Return False
                End If

                ' PARTNER_NAZIV2 here and PARTNER_KVART_NAZIV below are blanked only in VPIZLAZI
                ' mode.
                If VrstaBaze = "VPIZLAZI" Then
                    drDominoZag("PARTNER_NAZIV2") = ""
                End If
                drDominoZag("PARTNER_ADRESA") = drOrd.Item("P5") 'adresa partnera
                drDominoZag("PARTNER_POSTA") = drOrd.Item("P7").ToString 'poštanski broj
                ' The value is padded to 50 characters so that Substring(5) cannot throw on short
                ' input, and then the first five characters are dropped. For example, "12345 Town"
                ' becomes "Town", and a value of five or fewer characters becomes "". Values
                ' longer than 50 keep all of their text after position five, because PadRight
                ' never truncates.
                drDominoZag("PARTNER_MJESTO") = drOrd.Item("P6").ToString.PadRight(50).Substring(5).Trim 'grad
                If VrstaBaze = "VPIZLAZI" Then
                    drDominoZag("PARTNER_KVART_NAZIV") = ""
                End If
                drDominoZag("PARTNER_DRZAVA") = "*"
                drDominoZag("PARTNER_ZUPANIJA") = "*"

                If VrstaBaze = "VPIZLAZI" Then
                    drDominoZag("TIP_CID") = drPnr.Item("CID")
                    drDominoZag("TIP") = drPnr.Item("TIP")
                End If

                ' A Nothing result aborts the transfer, and no message is shown at this point.
                Dim drPlac As DataRow = Prevedi_u_nase_placanje(drOrd.Item("P32"))
                If drPlac Is Nothing Then
                    Return False
                End If

                ' VPIZLAZI has a single payment. KASA has slots A, B and C: only slot A receives
                ' the mapped payment, while B and C are blanked. The slot amounts are filled after
                ' the loop, once all lines exist.
                If VrstaBaze = "VPIZLAZI" Then
                    drDominoZag("PLACANJE_CID") = drPlac.Item("CID")
                    drDominoZag("PLACANJE") = drPlac.Item("SIFRA")
                    drDominoZag("PLACANJE_NAZIV") = drPlac.Item("NAZIV")
                Else
                    drDominoZag("PLACANJE_A_CID") = drPlac.Item("CID")
                    drDominoZag("PLACANJE_A_SIFRA") = drPlac.Item("SIFRA")
                    drDominoZag("PLACANJE_A_NAZIV") = drPlac.Item("NAZIV")

                    drDominoZag("PLACANJE_B_CID") = DBNull.Value
                    drDominoZag("PLACANJE_B_SIFRA") = ""
                    drDominoZag("PLACANJE_B_NAZIV") = ""

                    drDominoZag("PLACANJE_C_CID") = DBNull.Value
                    drDominoZag("PLACANJE_C_SIFRA") = ""
                    drDominoZag("PLACANJE_C_NAZIV") = ""
                End If

                If VrstaBaze = "VPIZLAZI" Then
                    drDominoZag("POREZNA_VRSTA") = 13
                    drDominoZag("REZERVACIJA") = True
                    drDominoZag("TECAJ") = 1
                Else
                    drDominoZag("R1R2_RACUN") = False
                End If

                If VrstaBaze = "VPIZLAZI" Then
                    ' The delivery address goes into its own field in VPIZLAZI mode. In KASA mode
                    ' it is appended to NAPOMENA after the three lines written above.
                    drDominoZag("DOSTAVA_NASLOV") = NullFunc.ToString(drOrd.Item("P5"), "") & ", " & NullFunc.ToString(drOrd.Item("P6"), "")
                Else
                    drDominoZag("NAPOMENA") += ControlChars.NewLine & "Dostava u: " & ControlChars.NewLine & NullFunc.ToString(drOrd.Item("P5"), "")
                End If

                drDominoZag("VRSTA_RACUNA") = 1 'Obična prodaja
                ' This GUID is the key that ties lines to their header. Each line copies it into
                ' PARENT_REPLICATION_ID, and the KASA correction step sums lines by matching it.
                drDominoZag("REPLICATION_ID") = Guid.NewGuid
                drDominoZag.EndEdit()

                'Model promjene iznosa specijala sa obzirom da se u Gridu može vidjeti Retail i Earn base iznos, dopuštam samo dvije varijante:
                '- da svi proizvodi imaju earn base i retail cijene iste
                '- da svi proizvodi imaju razlike između earn base i retail iznosa
                'ostala kombinacija nije dopuštena
                bsOrdr.Filter = "D1='" + drOrd.Item("P1") + "'"
                ' Consistency check, skipped for Obrt distributors. Only lines with a nonzero D13
                ' are examined. The first such line fixes the state as "D10 differs from D12" or
                ' "D10 equals D12", and any later line in the other state aborts the transfer. For
                ' example, a line with D10 = D12 = 10 followed by one with D10 = 10 and D12 = 8
                ' triggers the error.
                If DistributorType <> DistributorTypeEnum.Obrt Then
                    Dim RetailCijeneSu As VrstaGalbelixZagrebStavke = VrstaGalbelixZagrebStavke.Unknown
                    For Each ordRowView As DataRowView In bsOrdr.List
                        Dim drOrdStav As DataRow = ordRowView.Row
                        If DiscountToDecimal(drOrdStav.Item("D13")) = 0 Then Continue For
                        If DiscountToDecimal(drOrdStav.Item("D10")) <> DiscountToDecimal(drOrdStav.Item("D12")) Then
                            If RetailCijeneSu = VrstaGalbelixZagrebStavke.Unknown Then
                                RetailCijeneSu = VrstaGalbelixZagrebStavke.RetailEarnBaseDiffers
                            ElseIf RetailCijeneSu <> VrstaGalbelixZagrebStavke.RetailEearnBaseEquals Then
                                Continue For
                            Else
                                MsgBox("Narudžba je neispravna jer na njoj moraju biti ili samo stavke kojima se Earn base i Retail cijena ne razlikuju ili samo one kojima se razlikuju. Kombinacija jednih i drugih nije dopuštena!", MsgBoxStyle.OkOnly, "Error")
                                Return False
                            End If
                        Else
                            If RetailCijeneSu = VrstaGalbelixZagrebStavke.Unknown Then
                                RetailCijeneSu = VrstaGalbelixZagrebStavke.RetailEearnBaseEquals
                            ElseIf RetailCijeneSu = VrstaGalbelixZagrebStavke.RetailEarnBaseDiffers Then
                                MsgBox("Narudžba je neispravna jer na njoj moraju biti ili samo stavke kojima se Earn base i Retail cijena ne razlikuju ili samo one kojima se razlikuju. Kombinacija jednih i drugih nije dopuštena!", MsgBoxStyle.OkOnly, "Error")
                                Return False
                            End If
                        End If
                    Next
                End If

                'Sad se ide portfolj po portfolj u narudžbi, te se provjeravaju limiti i obračunavaju povećanja Earn basea, prema potrebi
                Dim DodatniSpecijal As Decimal = 0

                'Pošto ne dopuštam kombinaciju, sad ili zaglavlje ima stavke kliijenata koji imaju iste cijene na Kasi ili Vp računu ili ima ona koja se razlikuju
                If VrstaBaze <> "VPIZLAZI" Then
                    ' Default serial value for KASA headers. It is overwritten below if any line
                    ' of the order meets the special-product condition.
                    drDominoZag("SERIJSKI_BROJ") = "25"
                End If
                'provjere za one koji imaju razlike

                For Each ordRowView As DataRowView In bsOrdr.List
                    ' Each line of the current order is checked against the discount limit.
                    ' DodatniSpecijal accumulates the per-line excess across the whole order.
                    Dim drOrdStav As DataRow = ordRowView.Row

                    'Najprije pitam za limit koji prihvaćamo u skladu sa vrstom partnera
                    Dim AllowedDiscountRate As Decimal = AllowedDiscountRateForNormalProducts

                    ' For ordinary lines the rate is D13 as given. Special lines replace it just
                    ' below.
                    Dim DiscountRate As Decimal = DiscountToDecimal(drOrdStav.Item("D13"))
                    ' For special lines, the rate is rebuilt as D11 / D10 × 100 and rounded to
                    ' five decimals away from zero. For example, D10 = 40 and D11 = 10 give 25.
                    ' The equality test uses NullFunc.ToDecimal, while the division uses
                    ' DiscountToDecimal.
                    If NullFunc.ToDecimal(drOrdStav.Item("D10")) <> NullFunc.ToDecimal(drOrdStav.Item("D12")) AndAlso NullFunc.ToDecimal(drOrdStav.Item("D10")) <> 0 Then ' stavke eksplicitno označene kao Special pregledavamo kao i sve ostale
                        'Pošto imam discount stotinicu, i stvrnu Earn base vrijednost, izračunam naknadno discout
                        DiscountRate = Math.Round((DiscountToDecimal(drOrdStav.Item("D11")) / DiscountToDecimal(drOrdStav.Item("D10"))) * 100, 5, MidpointRounding.AwayFromZero)
                        drOrdStav.Item("D13") = DiscountRate 'zapisati ovo u podatke, tako da automatski prođe i u novu bazu kao što se inače zapisuje kod računa
                        drOrdStav.EndEdit()
                        ' Lines with a nonzero D10 that differs from D12 are checked against the
                        ' special limit; all others keep the normal limit.
                        AllowedDiscountRate = AllowedDiscountRateForSpecialProducts 'Sad sa limitom koji vrijedi za "specijale"
                        ' In KASA mode, a single special line is enough to switch the header's
                        ' serial value.
                        If VrstaBaze <> "VPIZLAZI" Then
                            drDominoZag("SERIJSKI_BROJ") = "13"
                        End If
                    End If

                    'Treba odrediti stavke koje su "specijali" ("D10" <> "D12")
                    'Treba provjeriti da li je postotak popusta veći od dopuštenog limita
                    'Ako je, izračunava se iznos dodatnog popusta po stavci

                    If DistributorType <> DistributorTypeEnum.Obrt AndAlso DiscountRate > AllowedDiscountRate Then
                        ' D11 / rate is the discount per unit for each percentage point.
                        ' Multiplying by the points above the limit gives the excess per unit, and
                        ' multiplying by quantity D3 gives the line's excess. For example, D11 =
                        ' 10, rate 25, limit 20 and D3 = 3 give 0.4 × 5 × 3 = 6. D3 is read here
                        ' before a zero quantity is replaced with 1 further down, so a
                        ' zero-quantity line contributes nothing.
                        DodatniSpecijal = DodatniSpecijal + ((DiscountToDecimal(drOrdStav.Item("D11")) / DiscountRate) * (DiscountRate - AllowedDiscountRate)) * DiscountToDecimal(drOrdStav.Item("D3"))
                    End If
                Next

                ' Any total of 0.5 or less, including a negative one, is treated as no extra
                ' discount.
                If DodatniSpecijal <= 0.5 Then DodatniSpecijal = 0 'Toleranciju od 50 lipa ignoriram

                ' Two rows with equal values and opposite quantities are appended to ORDR. SPECID0
                ' at +1 raises the base and SPECID1 at −1 lowers the invoice by the same amount.
                ' Both have a nonzero D10 and the order's D1, so the copy loop below turns them
                ' into target lines, and both codes must exist in the catalog.
                If DistributorType <> DistributorTypeEnum.Obrt AndAlso DodatniSpecijal <> 0 Then
                    Dim drSpec As DataRow

                    drSpec = dtDominoOrdr.NewRow()
                    With drSpec
                        .Item("D1") = drOrd.Item("P1")
                        .Item("D2") = "SPECID0"
                        .Item("D3") = 1
                        .Item("D4") = DodatniSpecijal
                        .Item("D6") = 1
                        .Item("D7") = "L"
                        .Item("D8") = "Uvećanje PDV osnovice za dodatni popust"
                        .Item("D9") = "0"
                        .Item("D10") = .Item("D4")
                        .Item("D11") = 0
                        .Item("D12") = .Item("D4")
                        .Item("D13") = 0
                    End With
                    drSpec.EndEdit()
                    dtDominoOrdr.Rows.Add(drSpec)

                    drSpec = dtDominoOrdr.NewRow()
                    With drSpec
                        .Item("D1") = drOrd.Item("P1")
                        .Item("D2") = "SPECID1"
                        .Item("D3") = -1
                        .Item("D4") = DodatniSpecijal
                        .Item("D6") = -1
                        .Item("D7") = "L"
                        .Item("D8") = "Smanjenje iznosa računa za dodatni popust"
                        .Item("D9") = "0"
                        .Item("D10") = .Item("D4")
                        .Item("D11") = 0
                        .Item("D12") = .Item("D4")
                        .Item("D13") = 0
                    End With
                    drSpec.EndEdit()
                    dtDominoOrdr.Rows.Add(drSpec)

                    If DistributorType = DistributorTypeEnum.IndependentDistributor Then
                        ' Loads the tax and contribution figures for partner P12 on the
                        ' DodatniSpecijal amount. The first returned row is read directly, so an
                        ' empty result throws and ends up in the outer Catch.
                        KasA_DrugiDohodakTableAdapter1.Fill(DsGalbeLixServer1.KASA_DrugiDohodak, drOrd.Item("P12"), DodatniSpecijal, -1)
                        Dim drDD As dsGalbelixServer.KASA_DrugiDohodakRow = DsGalbeLixServer1.KASA_DrugiDohodak.Rows(0)
                        ' The six deduction components are added together into the amount of the
                        ' third synthetic row, SPECID5.
                        Dim iznosObustava As Decimal = drDD.MIOI + drDD.MIOII + drDD.POREZ + drDD.PP_RAZLIKA + drDD.PRIREZ + drDD.ZO

                        drSpec = dtDominoOrdr.NewRow()
                        With drSpec
                            .Item("D1") = drOrd.Item("P1")
                            .Item("D2") = "SPECID5"
                            .Item("D3") = 1
                            .Item("D4") = iznosObustava
                            .Item("D6") = 1
                            .Item("D7") = "L"
                            .Item("D8") = "Porezi i doprinosi za iznos dodatnog popusta"
                            .Item("D9") = "0"
                            .Item("D10") = .Item("D4")
                            .Item("D11") = 0
                            .Item("D12") = .Item("D4")
                            .Item("D13") = 0
                        End With
                        drSpec.EndEdit()
                        dtDominoOrdr.Rows.Add(drSpec)
                    End If
                End If

                'Troškovi pakiranja
                Dim troskoviPakiranja As Decimal = DiscountToDecimal(drOrd.Item("P15"))

                ' A packing-cost row, SPECID2, is added only for a positive P15. It is built like
                ' the SPECID rows above, with zero discount.
                If troskoviPakiranja > 0 Then
                    Dim drSpecPak As DataRow = dtDominoOrdr.NewRow()
                    With drSpecPak
                        .Item("D1") = drOrd.Item("P1")
                        .Item("D2") = "SPECID2"
                        .Item("D3") = 1
                        .Item("D4") = troskoviPakiranja

                        .Item("D6") = 1
                        .Item("D7") = "L"
                        .Item("D8") = "Manipulativni troškovi i troškovi pakiranja"
                        .Item("D9") = "0"
                        .Item("D10") = troskoviPakiranja
                        .Item("D11") = 0
                        .Item("D12") = troskoviPakiranja
                        .Item("D13") = 0
                    End With
                    drSpecPak.EndEdit()
                    dtDominoOrdr.Rows.Add(drSpecPak)
                End If

                Dim naplataTroskovaOtpreme As Decimal = DiscountToDecimal(drOrd.Item("P19"))

                ' Shipping costs (P19) follow the same pattern as the packing row, under code
                ' SPECID3, and only when positive.
                If naplataTroskovaOtpreme > 0 Then
                    Dim drPrijevoz As DataRow = dtDominoOrdr.NewRow()
                    With drPrijevoz
                        .Item("D1") = drOrd.Item("P1")
                        .Item("D2") = "SPECID3"
                        .Item("D3") = 1
                        .Item("D4") = naplataTroskovaOtpreme

                        .Item("D6") = 1
                        .Item("D7") = "L"
                        .Item("D8") = "Troškovi otpreme"
                        .Item("D9") = "0"
                        .Item("D10") = naplataTroskovaOtpreme
                        .Item("D11") = 0
                        .Item("D12") = naplataTroskovaOtpreme
                        .Item("D13") = 0
                    End With
                    drPrijevoz.EndEdit()
                    dtDominoOrdr.Rows.Add(drPrijevoz)
                End If

                'Upisivanje narudžbi za tekući klijent

                Dim vrstaStavke As String = ""

                ' The filter is removed and applied again after the SPECID rows were appended, so
                ' the list enumerated next covers the order's original lines and the synthetic
                ' ones.
                bsOrdr.RemoveFilter()
                bsOrdr.Filter = "D1='" + drOrd.Item("P1") + "'"

                Dim greskaArtikl As String = ""
                Dim drDominoStav As DataRow

                For Each ordRowView As DataRowView In bsOrdr.List
                    Dim drOrdStav As DataRow = ordRowView.Row

                    ' Lines whose D10 price is zero produce no target line.
                    If NullFunc.ToDecimal(drOrdStav.Item("D10")) = 0 Then Continue For

                    drDominoStav = dtDomSta.NewRow()
                    drDominoStav.Item("ARTIKL_NAZIV") = drOrdStav.Item("D8") 'naziv artikla u obliku šifra+naziv
                    If VrstaBaze = "VPIZLAZI" Then drDominoStav.Item("ARTIKL_OPIS") = ""
                    drDominoStav.Item("ARTIKL_SIFRA") = drOrdStav.Item("D2")
                    ' An item code missing from the catalog aborts the transfer. Its VRSTA is read
                    ' next and used later to exempt some item kinds from the price comparison.
                    If bsArtikli.Find("SIFRA", drDominoStav.Item("ARTIKL_SIFRA")) < 0 Then 'artikl nije pronađen u šifrarniku
                        MsgBox("Artikl " + drDominoStav.Item("ARTIKL_NAZIV") + " (Šifra " + drDominoStav.Item("ARTIKL_SIFRA") + ") " + "nije pronađen u šifrarniku!" + ControlChars.NewLine + "PRIJENOS JE PREKINUT!", MsgBoxStyle.Critical Or vbOKOnly, "Greška")
                        Return False
                    End If
                    vrstaStavke = CType(bsArtikli.List(bsArtikli.Find("SIFRA", drDominoStav.Item("ARTIKL_SIFRA"))), DataRowView).Row.Item("VRSTA")
                    Dim Popust_Flag As Boolean = True
                    ' A zero quantity is written back to the source row as 1, so the price,
                    ' discount and amount calculations below never use a zero quantity.
                    If NullFunc.ToDecimal(drOrdStav.Item("D3")) = 0 Then
                        drOrdStav.Item("D3") = 1
                        drOrdStav.EndEdit()
                    End If

                    Dim Stopa_Pdv As Decimal = StopaPdv(drDominoStav.Item("ARTIKL_SIFRA"))

                    ' VPIZLAZI works with net prices. For example, D10 = 40, D3 = 3 and D11 = 10
                    ' give FPW 120, RABAT_A_IZNOS 30, PC 30 and PW 90.
                    If VrstaBaze = "VPIZLAZI" Then
                        drDominoStav.Item("CIJENA") = NullFunc.ToDecimal(drOrdStav.Item("D10"))
                        drDominoStav.Item("CIJENA_BOD") = 0
                        drDominoStav.Item("FPC") = NullFunc.ToDecimal(drOrdStav.Item("D10"))
                        drDominoStav.Item("FPCBOD") = NullFunc.ToDecimal(drOrdStav.Item("D10"))
                        drDominoStav.Item("FPW") = NullFunc.ToDecimal(drOrdStav.Item("D10")) * (NullFunc.ToDecimal(drOrdStav.Item("D3")))
                        drDominoStav.Item("KOLICINA") = NullFunc.ToDecimal(drOrdStav.Item("D3"))
                        drDominoStav.Item("RABAT_A") = DiscountToDecimal(drOrdStav.Item("D13"))
                        drDominoStav.Item("RABAT_A_KOMAD") = NullFunc.ToDecimal(drOrdStav.Item("D11"))
                        drDominoStav.Item("RABAT_A_IZNOS") = Decimal.Round((drDominoStav.Item("RABAT_A_KOMAD") * drDominoStav.Item("KOLICINA")), 2, MidpointRounding.AwayFromZero)
                        drDominoStav.Item("PC") = drDominoStav.Item("FPC") - drDominoStav.Item("RABAT_A_KOMAD")
                        drDominoStav.Item("PW") = drDominoStav.Item("FPW") - drDominoStav.Item("RABAT_A_IZNOS")
                        drDominoStav.Item("REZERVACIJA") = True
                    Else
                        ' KASA works with VAT-inclusive prices. For example, D10 = 40, a 25 %
                        ' rate, D3 = 3 and D11 = 10 give CIJENA 50, POPUST_IZNOS round(30 × 125 /
                        ' 100) = 37.5, and IZNOS_STAVKE 150 − 37.5 = 112.5. The CIJENA rounding
                        ' uses Math.Round's default to-even mode, while the other roundings are
                        ' away from zero.
                        drDominoStav.Item("KOLICINA") = NullFunc.ToDecimal(drOrdStav.Item("D3"))
                        drDominoStav.Item("CIJENA") = Math.Round(((NullFunc.ToDecimal(drOrdStav.Item("D10")) * (100 + Stopa_Pdv)) / 100), 2)
                        drDominoStav.Item("POPUST_IZNOS") = Math.Round(Math.Round(NullFunc.ToDecimal(drOrdStav.Item("D11")) * drDominoStav.Item("KOLICINA"), 2, MidpointRounding.AwayFromZero) * (100 + Stopa_Pdv) / 100, 2)
                        drDominoStav.Item("IZNOS_STAVKE") = Math.Round((drDominoStav.Item("CIJENA") * drDominoStav.Item("KOLICINA")) - drDominoStav.Item("POPUST_IZNOS"), 2, MidpointRounding.AwayFromZero)
                        drDominoStav.Item("UKUPNO") = drDominoStav.Item("IZNOS_STAVKE")
                        drDominoStav.Item("POPUST_POSTO") = DiscountToDecimal(drOrdStav.Item("D13"))
                    End If

                    Dim cijenaDomino As Decimal = 0
                    Dim cijenaExcel As Decimal = drDominoStav.Item("CIJENA")
                    Dim naziv_artikla As String = drDominoStav.Item("ARTIKL_NAZIV")
                    Dim sifra_artikla As String = drDominoStav.Item("ARTIKL_SIFRA")
                    ' The catalog price used for the comparison is PC in VPIZLAZI mode and MPC in
                    ' KASA mode. In both cases it is compared against CIJENA as computed above.
                    If VrstaBaze = "VPIZLAZI" Then
                        cijenaDomino = FindCijenaPC(drDominoStav.Item("ARTIKL_SIFRA"), drDominoStav.Item("ARTIKL_NAZIV"), False)
                    Else
                        cijenaDomino = FindCijenaMPC(drDominoStav.Item("ARTIKL_SIFRA"), drDominoStav.Item("ARTIKL_NAZIV"), False)
                    End If
                    ' A zero catalog price clears all four target tables, including rows from
                    ' earlier orders, and aborts without a message at this point.
                    If cijenaDomino = 0 Then 'Ako se ne nadje u šifarniku prekida se prijenos
                        dsPrometi.Tables("VPIZLAZI_ZAG").Rows.Clear()
                        dsPrometi.Tables("VPIZLAZI_STA").Rows.Clear()
                        dsPrometi.Tables("KASA_ZAG").Rows.Clear()
                        dsPrometi.Tables("KASA_STA").Rows.Clear()
                        Return False
                    End If

                    ' A mismatch does not stop the loop. The line is still added, and every
                    ' mismatch is collected for a single report after the loop. The comparison is
                    ' skipped when VRSTA is a substring of "U,N", for example "U" or "N".
                    If drDominoStav.Item("CIJENA") <> cijenaDomino AndAlso ("U,N".Contains(vrstaStavke) = False) Then 'bodovi, Besplatni vauceri
                        greskaArtikl = greskaArtikl & naziv_artikla & " (" & sifra_artikla & "): " & cijenaExcel.ToString("###,##0.00") & " (HMS)<>" & cijenaDomino.ToString("###,##0.00") & " (Domino)" & ControlChars.NewLine
                    End If

                    drDominoStav.Item("SKLADISTE_SIFRA") = SifraSkladista
                    ' PARENT_REPLICATION_ID links this line to the header, which is itself added
                    ' to dtDomZag only at the end of the iteration.
                    drDominoStav.Item("PARENT_REPLICATION_ID") = drDominoZag.Item("REPLICATION_ID")
                    drDominoStav.Item("REPLICATION_ID") = Guid.NewGuid
                    drDominoStav.EndEdit()
                    dtDomSta.Rows.Add(drDominoStav)
                Next


                ' If any line mismatched, the whole list is shown, all four target tables are
                ' cleared and the transfer is aborted.
                If Not greskaArtikl.Equals("") Then
                    MsgBox("Retail cijena nije ista kao ona u definirana u maloprodaji!" + ControlChars.NewLine + "Javite se u knjigovodstvo!" + ControlChars.NewLine + ControlChars.NewLine + "Artikli:" + ControlChars.NewLine + greskaArtikl, MsgBoxStyle.OkOnly, "Greška")
                    dsPrometi.Tables("VPIZLAZI_ZAG").Rows.Clear()
                    dsPrometi.Tables("VPIZLAZI_STA").Rows.Clear()
                    dsPrometi.Tables("KASA_ZAG").Rows.Clear()
                    dsPrometi.Tables("KASA_STA").Rows.Clear()
                    Return False
                End If


                ' KASA only: a correction line makes the order's line total agree with icTotal.
                If VrstaBaze = "KASA" Then 'Narudžbe iz Galbelixa se ubačuju u obliku poznatom barem od prije 2014. godine
                    'Ako je vrsta baze kasa potrebno je dodati jednu stavku kako bi se uskladile
                    'Galbelix narudžbe koje se prebacuju u Domino sustav
                    Dim ukupanIznosStavki As Decimal = 0

                    ' Lines are matched to this order by PARENT_REPLICATION_ID, because dtDomSta
                    ' already holds the lines of earlier orders.
                    For Each drDomstav As DataRow In dtDomSta.Rows
                        ' UKUPNO is summed over this order's rows only.
                        If drDomstav.Item("PARENT_REPLICATION_ID").Equals(drDominoZag.Item("REPLICATION_ID")) Then ukupanIznosStavki += drDomstav.Item("UKUPNO")
                    Next

                    ' The same icTotal.Value is read for every order in the loop.
                    Dim hmsUkupno As Decimal = icTotal.Value


                    ' A total that rounds to zero aborts the transfer and asks the user to repeat
                    ' the paste.
                    If Math.Round(hmsUkupno, 2, MidpointRounding.AwayFromZero) = 0 Then
                        MsgBox("Vratite se na prethodni ekran i ponovite PASTE operaciju!", MsgBoxStyle.OkOnly, "Greška")
                        Return False
                    End If

                    Dim razlika As Decimal = Math.Round(icTotal.Value - ukupanIznosStavki, 2, MidpointRounding.AwayFromZero)


                    ' The correction line is added only when the difference is 3 or less,
                    ' including a difference of 0, which adds a zero line. Larger differences add
                    ' nothing and the order continues. For example, icTotal 112.40 against a sum
                    ' of 112.50 gives a SPECID4 line of −0.10.
                    If Math.Abs(ukupanIznosStavki - icTotal.Value) <= 3 Then


                        'Popunjavam stavku
                        drDominoStav = dtDomSta.NewRow()
                        drDominoStav.Item("ARTIKL_NAZIV") = "Korekcija naplate"
                        drDominoStav.Item("ARTIKL_SIFRA") = "SPECID4"

                        ' The correction item SPECID4 must exist in the catalog, otherwise the
                        ' transfer is aborted.
                        If bsArtikli.Find("SIFRA", drDominoStav.Item("ARTIKL_SIFRA")) < 0 Then 'artikl nije pronađen u šifrarniku
                            MsgBox("Artikl " + drDominoStav.Item("ARTIKL_NAZIV") + " (Šifra " + drDominoStav.Item("ARTIKL_SIFRA") + ") " + "nije pronađen u šifrarniku!" + ControlChars.NewLine + "PRIJENOS JE PREKINUT!", MsgBoxStyle.Critical Or vbOKOnly, "Greška")
                            Return False
                        End If


                        vrstaStavke = CType(bsArtikli.List(bsArtikli.Find("SIFRA", drDominoStav.Item("ARTIKL_SIFRA"))), DataRowView).Row.Item("VRSTA")

                        Dim Stopa_Pdv As Decimal = StopaPdv(drDominoStav.Item("ARTIKL_SIFRA"))

                        ' The correction is one unit priced at the difference, with no discount.
                        drDominoStav.Item("KOLICINA") = 1
                        drDominoStav.Item("CIJENA") = razlika
                        drDominoStav.Item("POPUST_IZNOS") = 0
                        drDominoStav.Item("IZNOS_STAVKE") = razlika
                        drDominoStav.Item("UKUPNO") = razlika
                        drDominoStav.Item("POPUST_POSTO") = 0
                        drDominoStav.Item("SKLADISTE_SIFRA") = SifraSkladista
                        drDominoStav.Item("PARENT_REPLICATION_ID") = drDominoZag.Item("REPLICATION_ID")
                        drDominoStav.Item("REPLICATION_ID") = Guid.NewGuid
                        drDominoStav.EndEdit()
                        dtDomSta.Rows.Add(drDominoStav)


                    End If

                End If

                'Punjenje tablice novih računa
                dtDomZag.Rows.Add(drDominoZag)

            Next

            ' The last order's filter is cleared so that bsOrdr shows every imported line again.
            bsOrdr.RemoveFilter()

            ' BindingSuppressed is True only while both binding sources are detached and
            ' reattached.
            BindingSuppressed = True

            ' Both sources are set to Nothing first and then bound to the table pair that matches
            ' VrstaBaze.
            bsZaglavlja.DataSource = Nothing
            bsZaglavlja.DataMember = ""

            bsStavke.DataSource = Nothing
            bsStavke.DataMember = ""

            bsZaglavlja.DataSource = dsPrometi
            bsZaglavlja.DataMember = VrstaBaze & "_ZAG"

            bsStavke.DataSource = dsPrometi
            bsStavke.DataMember = VrstaBaze & "_STA"

            BindingSuppressed = False

            'Izračun ukupnih iznosa plaćanja za svaki kasa račun
            If VrstaBaze = "KASA" Then
                ' The headers are walked by position. FilterRow is called before each sum, and the
                ' total covers whatever bsStavke.List holds after that call.
                bsZaglavlja.MoveFirst()

                If bsZaglavlja.Count > 0 Then
                    Do
                        Dim ukIznos As Decimal = 0
                        Dim drZag As DataRow = CType(bsZaglavlja.Current, DataRowView).Row
                        FilterRow()

                        For Each drv As DataRowView In bsStavke.List
                            ukIznos += drv.Row.Item("UKUPNO")
                        Next

                        ' The whole amount goes to payment slot A with no discount, and slots B
                        ' and C are zeroed.
                        drZag.Item("PLACANJE_A_IZNOS_BRUTO") = ukIznos
                        drZag.Item("PLACANJE_A_POPUST") = 0
                        drZag.Item("PLACANJE_A_IZNOS") = ukIznos

                        drZag.Item("PLACANJE_B_IZNOS_BRUTO") = 0
                        drZag.Item("PLACANJE_B_POPUST") = 0
                        drZag.Item("PLACANJE_B_IZNOS") = 0

                        drZag.Item("PLACANJE_C_IZNOS_BRUTO") = 0
                        drZag.Item("PLACANJE_C_POPUST") = 0
                        drZag.Item("PLACANJE_C_IZNOS") = 0

                        drZag.Item("IZNOS_RACUNA") = ukIznos
                        drZag.Item("PLACANJE_POPUST") = 0
                        drZag.Item("UKUPNO") = ukIznos

                        drZag.EndEdit()
                        drZag = Nothing

                        ' The loop stops at the last position. The Count > 0 guard above keeps an
                        ' empty table from entering the loop.
                        If bsZaglavlja.Position = bsZaglavlja.Count - 1 Then Exit Do
                        bsZaglavlja.MoveNext()
                    Loop
                End If
            End If

            ' The view returns to the first header, and FilterRow is called again before the grids
            ' are bound.
            bsZaglavlja.MoveFirst()
            FilterRow()

            gridZaglavlja.DataSource = bsZaglavlja
            gridStavke.DataSource = bsStavke

            MakeGridsReadonly()

            gridZaglavlja.Focus()
            gridZaglavlja.Select()

        Catch ex As Exception
            ' Rows already added to the target tables are not cleared on this path.
            MsgBox(ex.Message + ex.StackTrace, MsgBoxStyle.Critical Or vbOKOnly, "Greška")
            Return False
        End Try

        Return True

    End Function


End Class
