' Looks up the partner code typed into icPartner and fills the customer fields from its PARTNERI
' row. When there is a matching RADNICI row, it also sets the pension option and the REGOS
' picture. It then computes discount, VAT and totals in the form's numeric controls. The button
' handler loads both tables, checks OIB and address, calls OsnovniIzracun, and then picks one of
' three calculations from EKSTERNA_SIFRA ("1", "2" or "3"). PassesRegosRegistration is reset by
' the handler before each lookup and is read by IzracunIndependentDistributor, while FillMjesta
' and the Isprazni helpers prepare or reset groups of fields.
Partial Public Class GalbeLixZagreb
    Inherits DominoConverter.BaseImporterForm

    ''' <summary>
    ''' Places are loaded first so icPostalCode already has items when POSTA is assigned. Both
    ''' tables are filled with the same trimmed code, and a failure in either fill ends the handler
    ''' before any field changes.
    ''' </summary>
    Private Sub btnProvjera_i_Izracun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProvjera_i_Izracun.Click
        FillMjesta()
        Try
            PartneriTableAdapter.Fill(DsGalbeLixServer1.PARTNERI, icPartner.Text.Trim)
        Catch ex As Exception
            ' On a constraint failure, the first errored row's RowError column text is shown if
            ' the table has that column; otherwise the raw exception message is shown.
            If ex.Message.ToUpper.Contains("FAILED TO ENABLE CONSTRAINTS") Then
                Dim err() As DataRow = DsGalbeLixServer1.PARTNERI.GetErrors
                If err.Length > 0 AndAlso err(0).Table.Columns.Contains("RowError") Then
                    MsgBox(err(0)("RowError").ToString, MsgBoxStyle.Critical, "Greška")
                    Exit Sub
                End If
            End If
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Greška")
            Exit Sub
        End Try

        Try
            RadniciTableAdapter1.Fill(DsGalbeLixServer1.RADNICI, icPartner.Text.Trim)
        Catch ex As Exception
            If ex.Message.ToUpper.Contains("FAILED TO ENABLE CONSTRAINTS") Then
                Dim err() As DataRow = DsGalbeLixServer1.RADNICI.GetErrors
                If err.Length > 0 AndAlso err(0).Table.Columns.Contains("RowError") Then
                    MsgBox(err(0)("RowError").ToString, MsgBoxStyle.Critical, "Greška")
                    Exit Sub
                End If
            End If
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Greška")
            Exit Sub
        End Try

        ' Find returns -1 when no row has that SIFRA. A missing partner row means an unknown
        ' customer, while a missing worker row changes the pension choice and later blocks the
        ' type "1" calculation.
        Dim row As Integer = bsPartneri.Find("SIFRA", icPartner.Text.Trim)
        Dim RadnikRow As Integer = bsRadnici.Find("SIFRA", icPartner.Text.Trim)

        ' The REGOS state is reset on every lookup so an earlier partner's result does not carry
        ' over; only a type index 0 worker whose registration number is not REGOS_VERIFIED sets it
        ' to False.
        pictRegos.Image = Nothing
        PassesRegosRegistration = True

        ' For an unknown partner the customer fields are cleared and focus moves to the first name
        ' for manual entry, and no calculation runs.
        If row = -1 Then
            FillMjesta()
            IsprazniPoljaKupca()
            Me.ActiveControl = icFirstName
            icFirstName.Focus()
            icFirstName.Select()
            Exit Sub
        End If

        Dim red As DataRow = (DirectCast(bsPartneri(row), DataRowView)).Row
        Dim Pozicija As String = ""

        Try
            FillMjesta()
            icAddress.Value = red("ADRESA")
            icCity.Value = red("MJESTO")
            ' EKSTERNA_SIFRA "1", "2" or "3" maps to index 0, 1 or 2, and any other text falls
            ' back to 1, giving index 0. For example "3" gives 2, and "X" gives 0.
            icDistributorType.CheckedIndex = If(Array.IndexOf(New String() {"1", "2", "3"}, red("EKSTERNA_SIFRA").ToString) = -1, 1, Int32.Parse(red("EKSTERNA_SIFRA").ToString)) - 1
            ' Index 1 takes the person's name from NAZIV2 and keeps NAZIV as the trade name, while
            ' the other types split NAZIV. The split is at the first space, so "Ana Marija Horvat"
            ' gives first name "Ana" and last name "Marija Horvat". With no space, the whole text
            ' goes to the first name and the last name is left as it was.
            If icDistributorType.CheckedIndex = 1 Then
                If red("NAZIV2").ToString.IndexOf(" ") > -1 Then
                    icFirstName.Value = red("NAZIV2").ToString.Substring(0, red("NAZIV2").ToString.IndexOf(" "))
                    icLastName.Value = red("NAZIV2").ToString.Substring(red("NAZIV2").ToString.IndexOf(" ") + 1)
                Else
                    icFirstName.Value = red("NAZIV2")
                End If
                icObrtName.Value = red("NAZIV")
            Else
                If red("NAZIV").ToString.IndexOf(" ") > -1 Then
                    icFirstName.Value = red("NAZIV").ToString.Substring(0, red("NAZIV").ToString.IndexOf(" "))
                    icLastName.Value = red("NAZIV").ToString.Substring(red("NAZIV").ToString.IndexOf(" ") + 1)
                Else
                    icFirstName.Value = red("NAZIV")
                End If
                icObrtName.Value = ""
            End If
            icOIB.Value = red("OIB")

            ' With no worker row the pension index is 1. For a type index 0 worker it is chosen
            ' from the PD_UGOVORI_NAZIV text, and text matching none of the three values leaves
            ' the current selection. Other types get index 2.
            If RadnikRow = -1 Then
                icPensionFond.CheckedIndex = 1
            Else
                If icDistributorType.CheckedIndex = 0 Then 'fizička osoba, tj. radnik

                    Dim RadnikData As dsGalbelixServer.RADNICIRow = DirectCast(bsRadnici(RadnikRow), DataRowView).Row

                    If RadnikData.RADNA_KNJIZICA_REG_BROJ = "REGOS_VERIFIED" Then
                        pictRegos.Image = My.Resources.regos_verified
                    Else
                        PassesRegosRegistration = False
                        pictRegos.Image = My.Resources.regos_not_verified
                    End If

                    Dim T As String = RadnikData("PD_UGOVORI_NAZIV").ToString
                    If T = "Drugi dohodak - I. stup" Then
                        icPensionFond.CheckedIndex = 0
                    ElseIf T = "Drugi dohodak - I. i II. stup" Then
                        icPensionFond.CheckedIndex = 1
                    ElseIf T = "Drugi dohodak - umirovljenici" Then
                        icPensionFond.CheckedIndex = 2
                    End If

                Else
                    icPensionFond.CheckedIndex = 2
                End If
            End If

            ' icCity is also overwritten by icPostalCode_ValueChanged whenever the postal code
            ' value changes.
            icPostalCode.Text = red("POSTA")

            ' The trimmed OIB must be at least 11 characters long and equal to what
            ' TaHelper1.iso7064 returns for it. If not, amounts are cleared and focus returns to
            ' the field so it can be corrected.
            If icOIB.Text.Trim.Length < 11 OrElse icOIB.Text.Trim.Trim <> TaHelper1.iso7064(icOIB.Text.Trim) Then
                MsgBox("OIB broj nije ispravan!" & vbNewLine & "Ispravite ga i kliknite na 'Spremi'!", MsgBoxStyle.OkOnly, "Upozorenje")
                Me.ActiveControl = icOIB
                icOIB.Focus()
                icOIB.Select()
                IsprazniPoljaIznosa()
                Exit Sub
            End If

            If icAddress.Text.Trim.Equals("") Then
                MsgBox("Ulica i kućni broj nisu ispravni!" & vbNewLine & "Ispravite podatak i kliknite na 'Spremi'!", MsgBoxStyle.OkOnly, "Upozorenje")
                Me.ActiveControl = icAddress
                icAddress.Focus()
                icAddress.Select()
                IsprazniPoljaIznosa()
                Exit Sub
            End If

        Catch ex As Exception
            ' Any error while copying row values into controls shows the message with its stack
            ' trace and stops before any calculation.
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, MsgBoxStyle.OkOnly, "Upozorenje")
            Exit Sub
        End Try

        ' OsnovniIzracun runs for every partner that passed the checks, before the type-specific
        ' calculation is chosen.
        OsnovniIzracun()

        ' Type "1" needs a worker row, and without one the amounts are cleared. Codes other than
        ' "1", "2" and "3" also clear amounts here, because the fallback index from the mapping
        ' above does not apply to this dispatch.
        If RadnikRow = -1 AndAlso red("EKSTERNA_SIFRA") = "1" Then
            MsgBox("Ovaj distributer nema ispravno upisane postavke o  o drugom dohotku." & vbNewLine & "Izračun nije moguć.", MsgBoxStyle.OkOnly, "Upozorenje")
            IsprazniPoljaIznosa()
            Exit Sub
        ElseIf RadnikRow <> -1 AndAlso red("EKSTERNA_SIFRA") = "1" Then
            IzracunIndependentDistributor()
        ElseIf red("EKSTERNA_SIFRA") = "2" Then
            IzracunSalesCraftsmen()
        ElseIf red("EKSTERNA_SIFRA") = "3" Then
            IzracunRPO()
        Else
            IsprazniPoljaIznosa()
            MsgBox("Ovaj distributer nema ispravno definiran podatak EKSTERNA_SIFRA" & vbNewLine & "Javite se tehničkoj podršci!", MsgBoxStyle.OkOnly, "Upozorenje")
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' The allowed rate is the normal-product rate, or the special rate when the EAB and RTL values
    ''' differ. The rate above that limit takes its proportional share of the discount amount. For
    ''' example, an amount of 100 at real rate 25 with limit 20 gives an additional rate of 5 and an
    ''' additional discount of round(100 / 25 * 5, 2) = 20.00.
    ''' </summary>
    Private Sub IzracunIndependentDistributor()
        Dim RetailPopustStvarno As Decimal = Me.AllowedDiscountRateForNormalProducts
        If Me.icProductEAB.Value <> Me.icProductRTL.Value Then
            RetailPopustStvarno = Me.AllowedDiscountRateForSpecialProducts
        End If

        Dim PDV As Decimal = StopaPdvPremaVrsti("PDV (B stopa)")
        Dim DrugiDohodak As Decimal = 0.0

        ' A zero discount rate stops here and leaves the earlier results in place.
        If Me.icDiscountRate.Value = 0.0 Then
            MsgBox("Postotak popusta nije dobro upisan!", MsgBoxStyle.OkOnly, "Upozorenje")
            Exit Sub
        End If

        If Me.icRealDiscountRate.Value > RetailPopustStvarno Then
            Me.icAdditionalDiscountRate.Value = Me.icRealDiscountRate.Value - RetailPopustStvarno
            Me.icAdditionalDiscount.Value = Math.Round(Me.icDiscountAmount.Value / Me.icRealDiscountRate.Value * Me.icAdditionalDiscountRate.Value, 2, MidpointRounding.AwayFromZero)

            ' An excess of 0.50 or less is dropped together with its rate, so no withholding
            ' lookup happens for it.
            If Me.icAdditionalDiscount.Value <= 0.5 Then
                Me.icAdditionalDiscount.Value = 0
                Me.icAdditionalDiscountRate.Value = 0
            End If

            DrugiDohodak = CDec(Me.icAdditionalDiscount.Value)

            If Me.icAdditionalDiscount.Value <> 0 Then
                ' The adapter is filled with the partner code, the amount and -1, and the first
                ' returned row's six components are summed into icWithHoldings.
                KasA_DrugiDohodakTableAdapter1.Fill(DsGalbeLixServer1.KASA_DrugiDohodak, CStr(Me.icPartner.Value), DrugiDohodak, -1)
                Dim RowDrugiDohodak As dsGalbelixServer.KASA_DrugiDohodakRow = DsGalbeLixServer1.KASA_DrugiDohodak.Rows(0)
                Me.icWithHoldings.Value = RowDrugiDohodak.MIOI + RowDrugiDohodak.MIOII + RowDrugiDohodak.POREZ + RowDrugiDohodak.PP_RAZLIKA + RowDrugiDohodak.PRIREZ + RowDrugiDohodak.ZO
            End If

            Me.icAdditionalDiscount.Value = DrugiDohodak
        End If

        ' The net amount adds the additional discount back, and VAT is rounded separately for each
        ' part. For example, a total of 200, an additional 20 and a rate of 25 give 50.00 + 5.00 =
        ' 55.00 VAT and a gross of 220 - 20 + 55 = 255.
        Me.icIznosBezPDV.Value = Me.icTotalAmount.Value + Me.icAdditionalDiscount.Value
        Me.icPDV.Value = Math.Round(Me.icTotalAmount.Value * PDV / 100, 2, MidpointRounding.AwayFromZero) + Math.Round(Me.icAdditionalDiscount.Value * PDV / 100, 2, MidpointRounding.AwayFromZero)

        Me.icIznosSaPDV.Value = Me.icIznosBezPDV.Value - Me.icAdditionalDiscount.Value + Me.icPDV.Value
        Me.icUmanjenjePopusta.Value = -Me.icAdditionalDiscount.Value


        ' The grand total adds VAT and withholdings to the base amount but not the additional
        ' discount.
        Me.icTotal.Value = Me.icTotalAmount.Value + Me.icPDV.Value + Me.icWithHoldings.Value
        ' With no additional discount the REGOS status does not matter, so the picture and flag
        ' are reset. Otherwise an unverified worker triggers a beep and a warning.
        If CDec(Me.icAdditionalDiscount.Value) = 0 Then
            pictRegos.Image = Nothing
            PassesRegosRegistration = True
        Else
            If Not PassesRegosRegistration Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
                MsgBox("Morate zatražiti da kupac donese potvrdu od REGOS-a o članstvu" & vbNewLine & _
                                "Račun se neće moći preuzeti zbog obračuna drugog dohotka!", MsgBoxStyle.OkOnly, "VAŽNO UPOZORENJE")
            End If
        End If

    End Sub

    ''' <summary>
    ''' This uses the same excess-discount split, but with no 0.50 cutoff and no withholdings, and
    ''' the total is the amount plus VAT. If the real rate is not above the limit,
    ''' icAdditionalDiscount keeps its current value.
    ''' </summary>
    Private Sub IzracunRPO()
        Dim RetailPopustStvarno As Decimal = Me.AllowedDiscountRateForNormalProducts
        If Me.icProductEAB.Value <> Me.icProductRTL.Value Then
            RetailPopustStvarno = Me.AllowedDiscountRateForSpecialProducts
        End If


        Dim PDV As Decimal = StopaPdvPremaVrsti("PDV (B stopa)")
        Dim DrugiDohodak As Decimal = 0.0

        If Me.icRealDiscountRate.Value = 0 Then
            MsgBox("Postotak popusta nije dobro upisan!", MsgBoxStyle.OkOnly, "Upozorenje")
            Exit Sub
        End If

        If Me.icRealDiscountRate.Value > RetailPopustStvarno Then
            Me.icAdditionalDiscountRate.Value = Me.icRealDiscountRate.Value - RetailPopustStvarno
            Me.icAdditionalDiscount.Value = Math.Round(Me.icDiscountAmount.Value / Me.icRealDiscountRate.Value * Me.icAdditionalDiscountRate.Value, 2, MidpointRounding.AwayFromZero)
        End If

        Me.icIznosBezPDV.Value = Me.icTotalAmount.Value + Me.icAdditionalDiscount.Value

        Me.icPDV.Value = Math.Round(Me.icTotalAmount.Value * PDV / 100, 2, MidpointRounding.AwayFromZero) + _
                         Math.Round(Me.icAdditionalDiscount.Value * PDV / 100, 2, MidpointRounding.AwayFromZero)
        Me.icIznosSaPDV.Value = Me.icIznosBezPDV.Value - Me.icAdditionalDiscount.Value + Me.icPDV.Value
        Me.icUmanjenjePopusta.Value = -Me.icAdditionalDiscount.Value

        Me.icTotal.Value = Me.icTotalAmount.Value + Me.icPDV.Value

    End Sub

    ''' <summary>
    ''' Everything is priced at retail: VAT is charged on the whole amount, there is no discount
    ''' reduction, and the total equals the gross amount.
    ''' </summary>
    Private Sub IzracunSalesCraftsmen()
        Dim PDV As Decimal = StopaPdvPremaVrsti("PDV (B stopa)")
        Dim DrugiDohodak As Decimal = 0.0

        Me.icIznosBezPDV.Value = Me.icTotalAmount.Value   'sve je po MPC - storno robe nema prava na popust
        Me.icPDV.Value = Math.Round(Me.icIznosBezPDV.Value * PDV / 100, 2, MidpointRounding.AwayFromZero)
        Me.icIznosSaPDV.Value = Me.icIznosBezPDV.Value + Me.icPDV.Value
        Me.icUmanjenjePopusta.Value = 0
        Me.icTotal.Value = Me.icIznosSaPDV.Value
    End Sub

    ''' <summary>
    ''' The list is loaded only while MJESTA is empty, so later calls do nothing. Each item is added
    ''' with NAZIV first and KOD second, and the ValueChanged handler copies the selected item's
    ''' DataValue into icCity.
    ''' </summary>
    Private Sub FillMjesta()
        If DsGalbeLixServer1.MJESTA.Rows.Count = 0 Then
            Try
                MjestaTableAdapter1.Fill(DsGalbeLixServer1.MJESTA)
                Me.icPostalCode.Items.Clear()
                For Each R As dsGalbelixServer.MJESTARow In DsGalbeLixServer1.MJESTA.Rows
                    Me.icPostalCode.Items.Add(R.NAZIV, R.KOD)
                Next
                Me.icPostalCode.Text = "10000"
            Catch ex As Exception
                MsgBox("Nije moguće dohvatiti popis mjesta u RH!" & vbNewLine & ex.Message, MsgBoxStyle.OkOnly, "Upozorenje")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Zeroes every amount, including the entered discount and product values.
    ''' IsprazniPoljaIzracunatihIznosa clears only a subset, keeping the discount amount and rate,
    ''' retail, freight, PH and product values.
    ''' </summary>
    Private Sub IsprazniPoljaIznosa()
        Me.icAdditionalDiscount.Value = 0
        Me.icAdditionalDiscountRate.Value = 0
        Me.icDiscountAmount.Value = 0
        Me.icDiscountRate.Value = 0
        Me.icRealDiscountRate.Value = 0
        Me.icIznosBezPDV.Value = 0
        Me.icUmanjenjePopusta.Value = 0
        Me.icPDV.Value = 0
        Me.icIznosSaPDV.Value = 0
        Me.icTotal.Value = 0
        Me.icTotalAmount.Value = 0
        Me.icWithHoldings.Value = 0
        Me.icTotalRetail.Value = 0
        Me.icTotalFreight.Value = 0
        Me.icTotalPH.Value = 0
        Me.icProductEAB.Value = 0
        Me.icProductRTL.Value = 0
    End Sub

    Private Sub IsprazniPoljaIzracunatihIznosa()
        Me.icRealDiscountRate.Value = 0
        Me.icAdditionalDiscount.Value = 0
        Me.icAdditionalDiscountRate.Value = 0
        Me.icIznosBezPDV.Value = 0
        Me.icUmanjenjePopusta.Value = 0
        Me.icPDV.Value = 0
        Me.icIznosSaPDV.Value = 0
        Me.icTotal.Value = 0
        Me.icWithHoldings.Value = 0
        Me.icTotalAmount.Value = 0
    End Sub

    ''' <summary>
    ''' Sets the defaults for a new customer: type index 0, pension index 1 and postal code 10000.
    ''' </summary>
    Private Sub IsprazniPoljaKupca()
        Me.icAddress.Value = ""
        Me.icCity.Value = ""
        Me.icDistributorType.CheckedIndex = 0
        Me.icFirstName.Value = ""
        Me.icLastName.Value = ""
        Me.icOIB.Value = ""
        Me.icPensionFond.CheckedIndex = 1
        Me.icPostalCode.Text = "10000"
    End Sub

    ''' <summary>
    ''' If there is no selected item or reading it fails, the exception is caught and a message
    ''' shown, and icCity keeps its previous value.
    ''' </summary>
    Private Sub icPostalCode_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles icPostalCode.ValueChanged
        Try
            icCity.Value = icPostalCode.SelectedItem.DataValue
        Catch ex As Exception
            MsgBox("Poštanski broj za ovog distributera nije ispravan!", MsgBoxStyle.OkOnly, "Greška")
        End Try
    End Sub

End Class
