' Loads a partner and, if present, the matching worker by the code typed or pasted into icPartner.
' It fills the customer fields, checks the OIB and address, and checks REGOS status. It parses
' clipboard text with labelled lines into the amount fields and appends distributor records to a
' pipe-delimited file for an updater. It also derives the real discount rate and the total.
' ValidatePartner must fill the PARTNERI and RADNICI tables of DsGalbeLixServer1 before bsPartneri
' and bsRadnici are searched. The paste handler validates the partner before reading amounts, and
' it ends by calling the check-and-calculate handler. PassesRegosRegistration, BodovnaMasa and
' BrojNarudzbe hold the state shared with the rest of the form.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinEditors
Imports System.IO
Imports System.Threading
Imports Infragistics.Win.UltraWinTabControl
Imports System.Media
Imports VFPToolkit.VFPToolkit.strings

Partial Public Class GalbeLixZagreb
    Inherits BaseImporterForm

    ''' <summary>
    ''' Nothing is written unless the trimmed OIB has at least 11 characters and equals the value
    ''' TaHelper1.iso7064 returns for it, and the user confirms. Both icPensionFond and
    ''' icDistributorType must have a checked item, because their DataValue is read without a check.
    ''' </summary>
    Private Sub btnAddDistributor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddDistributor.Click

        'Provjerimo da li je uistinu tocno
        If icOIB.Text.Trim.Length < 11 OrElse icOIB.Text.Trim.Trim <> TaHelper1.iso7064(icOIB.Text.Trim) Then
            MsgBox("OIB broj nije ispravan!" & vbNewLine & "Ispravite ga i kliknite na 'Spremi'!", MsgBoxStyle.OkOnly, "Upozorenje")
            ActiveControl = icOIB
            icOIB.Focus()
            icOIB.Select()
            Return
        End If

        If MsgBox("Jeste li sigurni da su svi podaci o distributeru točni?", _
               MsgBoxStyle.YesNo, "Upit") = MsgBoxResult.Yes Then

            ' Spaces are removed from the machine name, so a computer named "OFFICE PC 2" writes
            ' to "HRDS_OFFICEPC2.txt".
            Dim strFileName As String = "HRDS_" & My.Computer.Name.Replace(" ", "") & ".txt"
            ' The line holds these fields in order: partner code, last name, first name, an empty
            ' field, OIB, pension fund value, distributor type value, "DS" twice, then address,
            ' city and postal code twice, and the trade name. It ends with a trailing pipe and a
            ' newline.
            Dim str As String = icPartner.Text.ToUpper.Trim & "|" & _
                                RemoveCroatianChars(icLastName.Text.ToUpper.Trim) & "|" & _
                                RemoveCroatianChars(icFirstName.Text.ToUpper.Trim) & "|" & "" & "|" & _
                                icOIB.Text.ToUpper.Trim & "|" & _
                                icPensionFond.CheckedItem.DataValue.ToString.Trim & "|" & _
                                icDistributorType.CheckedItem.DataValue.ToString.Trim & "|" & _
                                "DS" & "|" & "DS" & "|" & icAddress.Text.Trim & "|" & _
                                icCity.Text.Trim & "|" & icPostalCode.Text.Trim & "|" & _
                                icAddress.Text.Trim & "|" & icCity.Text.Trim & "|" & _
                                icPostalCode.Text.Trim & "|" & icObrtName.Text.Trim & "|" & vbNewLine

            StrToFile(str, IO.Path.Combine(GlobFunc.ExternalDataLocation, strFileName))
            Thread.Sleep(2000)
            ' The updater gets only the folder and the file name, so it has to read the line that
            ' StrToFile has just written there; the two-second pause runs before it is called.
            TaHelper1.TELNEREX_DistributorListUpdater(GlobFunc.ExternalDataLocation, strFileName)

            'pobrisimo podatke na formi
            ActiveControl = icPartner
            icPartner.Focus()
            ' Validation runs again for the same code, so the form is refilled from the server
            ' data after the update.
            Me.icPartner_Validated(Me, New System.EventArgs)

        End If

    End Sub

    ''' <summary>
    ''' Only the five Croatian letters in each case are replaced, and đ and Đ become two letters.
    ''' Callers upper-case the text first, so "ŠIMIĆ" leaves as "SIMIC".
    ''' </summary>
    Private Function RemoveCroatianChars(ByVal str As String)

        str = str.Replace("č", "c") 'Replace č
        str = str.Replace("ć", "c") 'Replace ć
        str = str.Replace("š", "s") 'Replace š
        str = str.Replace("đ", "dj") 'Replace đ
        str = str.Replace("ž", "z") 'Replace ž

        str = str.Replace("Č", "C") 'Replace Č
        str = str.Replace("Ć", "C") 'Replace Ć
        str = str.Replace("Š", "S") 'Replace Š
        str = str.Replace("Đ", "Dj") 'Replace Đ
        str = str.Replace("Ž", "Z") 'Replace Ž

        Return str

    End Function

    Private Sub GalbeLixZagreb_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ActiveControl = icPartner

    End Sub

    Private Sub UltraTabControl1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles UltraTabControl1.SelectedTabChanged

        ' Selecting the tab that belongs to UltraTabPageControl1 triggers the form's button
        ' action. Any other tab sends focus back to the partner code.
        If e.Tab Is UltraTabPageControl1.Tab Then
            Me.PerformButtonClick()
        Else
            ActiveControl = icPartner
            icPartner.Focus()
            icPartner.Select()
        End If

    End Sub

    ''' <summary>
    ''' The Boolean result is discarded here. btnAddDistributor calls this method directly to reload
    ''' the form.
    ''' </summary>
    Private Sub icPartner_Validated(ByVal sender As Object, ByVal e As System.EventArgs)

        ValidatePartner()

    End Sub

    ''' <summary>
    ''' Every call first clears the amount and customer fields, so a failed or empty lookup never
    ''' leaves the previous partner's data on screen.
    ''' </summary>
    Private Function ValidatePartner() As Boolean

        FillMjesta()
        IsprazniPoljaIznosa()
        IsprazniPoljaKupca()

        ' An empty code stops here with the fields already cleared.
        If icPartner.Text.Trim.Equals("") Then Return False

        Try
            ' Both tables are filled by the trimmed code. A load error stops validation with
            ' False.
            PartneriTableAdapter.Fill(DsGalbeLixServer1.PARTNERI, icPartner.Text.Trim)
        Catch ex As Exception
            ' A constraint failure is reported by the first error row's "RowError" column when
            ' that column exists; otherwise the raw exception text is shown.
            If ex.Message.ToUpper.Contains("FAILED TO ENABLE CONSTRAINTS") Then
                Dim RowErrors() As DataRow
                RowErrors = DsGalbeLixServer1.PARTNERI.GetErrors()
                If RowErrors.Length > 0 AndAlso RowErrors(0).Table.Columns.Contains("RowError") Then
                    MsgBox(RowErrors(0).Item("RowError").ToString, MsgBoxStyle.Critical, "Greška")
                    Return False
                End If
            End If
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Greška")
            Return False
        End Try

        Try
            RadniciTableAdapter1.Fill(DsGalbeLixServer1.RADNICI, icPartner.Text.Trim)
        Catch ex As Exception
            If ex.Message.ToUpper.Contains("FAILED TO ENABLE CONSTRAINTS") Then
                Dim RowErrors() As DataRow
                RowErrors = DsGalbeLixServer1.RADNICI.GetErrors()
                If RowErrors.Length > 0 AndAlso RowErrors(0).Table.Columns.Contains("RowError") Then
                    MsgBox(RowErrors(0).Item("RowError").ToString, MsgBoxStyle.Critical, "Greška")
                    Return False
                End If
            End If
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Greška")
            Return False
        End Try

        ' The REGOS flag starts as passed on every lookup. Only a worker whose distributor type is
        ' at index 0 and who is not verified can clear it below.
        pictRegos.Image = Nothing
        PassesRegosRegistration = True

        Dim pos_partner As Integer = bsPartneri.Find("SIFRA", icPartner.Text.Trim)
        Dim pos_radnik As Integer = bsRadnici.Find("SIFRA", icPartner.Text.Trim)

        ' An unknown partner is not an error. The fields stay empty for new entry, focus moves to
        ' the first name, and the method returns True.
        If pos_partner = -1 Then
            FillMjesta()
            IsprazniPoljaKupca()

            ActiveControl = icFirstName
            icFirstName.Focus()
            icFirstName.Select()
        Else
            Dim r As DataRow = DirectCast(bsPartneri.Item(pos_partner), DataRowView).Row
            Dim strDodatniNaziv As String = ""
            Try

                FillMjesta()

                'puni se adresa partnera
                icAddress.Value = r.Item("ADRESA")
                icCity.Value = r.Item("MJESTO")

                ' EKSTERNA_SIFRA 1, 2 or 3 selects option 0, 1 or 2, so "3" gives index 2. Any other
                ' value, an empty one included, selects option 0.
                icDistributorType.CheckedIndex = If(Array.IndexOf(New String() {"1", "2", "3"}, r.Item("EKSTERNA_SIFRA").ToString) = -1, 1, Integer.Parse(r.Item("EKSTERNA_SIFRA").ToString)) - 1

                If icDistributorType.CheckedIndex = 1 Then

                    ' The name splits at the first space only, so "Ana Marija Horvat" gives first
                    ' name "Ana" and last name "Marija Horvat". A name with no space fills the
                    ' first name alone.
                    If r.Item("NAZIV2").ToString.IndexOf(" ") > -1 Then
                        icFirstName.Value = r.Item("NAZIV2").ToString.Substring(0, r.Item("NAZIV2").ToString.IndexOf(" "))
                        icLastName.Value = r.Item("NAZIV2").ToString.Substring(r.Item("NAZIV2").ToString.IndexOf(" ") + 1)
                    Else
                        icFirstName.Value = r.Item("NAZIV2")
                    End If

                    icObrtName.Value = r.Item("NAZIV")

                Else
                    If r.Item("NAZIV").ToString.IndexOf(" ") > -1 Then
                        icFirstName.Value = r.Item("NAZIV").ToString.Substring(0, r.Item("NAZIV").ToString.IndexOf(" "))
                        icLastName.Value = r.Item("NAZIV").ToString.Substring(r.Item("NAZIV").ToString.IndexOf(" ") + 1)
                    Else
                        icFirstName.Value = r.Item("NAZIV")
                    End If

                    icObrtName.Value = ""
                End If


                icOIB.Value = r.Item("OIB")

                'Ukoliko je partner ujedno i radnik
                If pos_radnik = -1 Then
                    ' A partner who is not also a worker gets pension option 1.
                    icPensionFond.CheckedIndex = 1
                ElseIf icDistributorType.CheckedIndex = 0 Then
                    ' REGOS and pension scheme are read from the worker row only when the
                    ' distributor type is at index 0. A worker of any other type gets option 2.
                    Dim r_radnici As dsGalbelixServer.RADNICIRow = DirectCast(bsRadnici.Item(pos_radnik), DataRowView).Row
                    'Provjera da li je radnik registriran u regosu
                    If r_radnici.RADNA_KNJIZICA_REG_BROJ = "REGOS_VERIFIED" Then
                        pictRegos.Image = My.Resources.regos_verified
                    Else
                        ' An unverified worker clears PassesRegosRegistration and gets the warning
                        ' icon, a beep and a message. Validation still continues.
                        PassesRegosRegistration = False
                        pictRegos.Image = My.Resources.regos_not_verified
                        My.Computer.Audio.PlaySystemSound(SystemSounds.Beep)
                        MsgBox("Morate zatražiti potvrdu od REGOS-a o članstvu" & vbNewLine & _
                               "Račun se neće moći preuzeti u slučaju da ima osnovice za obračun drugog dohotka!", MsgBoxStyle.OkOnly, "VAŽNO UPOZORENJE")
                    End If

                    Dim strMirovinskaShema As String = r_radnici.Item("PD_UGOVORI_NAZIV").ToString

                    ' A scheme name matching none of the three cases leaves icPensionFond as it
                    ' was.
                    Select Case strMirovinskaShema
                        Case "Drugi dohodak - I. stup" : icPensionFond.CheckedIndex = 0
                        Case "Drugi dohodak - I. i II. stup" : icPensionFond.CheckedIndex = 1
                        Case "Drugi dohodak - umirovljenici" : icPensionFond.CheckedIndex = 2
                    End Select
                Else
                    icPensionFond.CheckedIndex = 2
                End If


                icPostalCode.Text = r.Item("POSTA")

                'Provjerimo da li je uistinu tocno
                If icOIB.Text.Trim.Length < 11 OrElse icOIB.Text.Trim.Trim <> TaHelper1.iso7064(icOIB.Text.Trim) Then
                    ' The OIB and address checks run after the fields are filled, so the user can
                    ' correct the loaded value. Each failure clears the amount fields and returns
                    ' False.
                    MsgBox("OIB broj nije ispravan!" & vbNewLine & "Ispravite ga i kliknite na 'Spremi'!", MsgBoxStyle.OkOnly, "Upozorenje")
                    ActiveControl = icOIB
                    icOIB.Focus()
                    icOIB.Select()
                    IsprazniPoljaIznosa()
                    Return False
                End If

                'Provjerima da li je unesena adresa
                If icAddress.Text.Trim.Equals("") Then
                    MsgBox("Ulica i kućni broj nisu ispravni!" & vbNewLine & "Ispravite podatak i kliknite na 'Spremi'!", MsgBoxStyle.OkOnly, "Upozorenje")
                    ActiveControl = icAddress
                    icAddress.Focus()
                    icAddress.Select()
                    IsprazniPoljaIznosa()
                    Return False
                End If

            Catch ex As Exception
                ' Any error while filling the fields shows its message and stack trace and returns
                ' False.
                MsgBox(ex.Message & vbNewLine & ex.StackTrace, MsgBoxStyle.OkOnly, "Upozorenje")
                Return False
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Changing any of these six inputs clears the computed amounts, so results have to be
    ''' recalculated before they are shown again.
    ''' </summary>
    Private Sub icUpisnaPolja_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles icDiscountAmount.Validated, icTotalRetail.Validated, icProductRTL.Validated, icProductEAB.Validated, icTotalFreight.Validated, icTotalPH.Validated
        IsprazniPoljaIzracunatihIznosa()
    End Sub

    ''' <summary>
    ''' EAB and RTL must both be zero or both be non-zero. When they differ and EAB is non-zero, the
    ''' real rate is the discount amount over RTL, to five decimals. A discount of 25 on an RTL of
    ''' 200 gives 12.5.
    ''' </summary>
    Private Sub OsnovniIzracun()

        If ((icProductEAB.Value <> 0 And icProductRTL.Value = 0) OrElse (icProductEAB.Value = 0 And icProductRTL.Value <> 0)) Then
            MsgBox("'I Product EAB' i 'Product RTL' moraju biti unešeni ili moraju oba podatka iznositi nula!", MsgBoxStyle.OkOnly, "Greška")
            IsprazniPoljaIzracunatihIznosa()
            Return
        End If

        If icProductEAB.Value <> icProductRTL.Value Then
            If icProductEAB.Value <> 0 Then
                icRealDiscountRate.Value = Math.Round(icDiscountAmount.Value / icProductRTL.Value * 100, 5, MidpointRounding.AwayFromZero)
            End If
        Else
            ' Equal EAB and RTL, both zeros included, keep the discount rate as entered.
            icRealDiscountRate.Value = icDiscountRate.Value
        End If

        ' With a retail total of 200, freight of 10, P&H of 5 and a discount of 25, the total is
        ' 190.
        icTotalAmount.Value = icTotalRetail.Value + icTotalFreight.Value + icTotalPH.Value - icDiscountAmount.Value

    End Sub

    Private Sub icOIB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles icOIB.KeyDown

        ' Enter moves on from the OIB field as Tab would.
        If e.KeyData = Keys.Enter Then SendKeys.Send("{TAB}")

    End Sub

    Private Sub btnPasteAndCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPasteAndCalculate.Click

        ' Clipboard text without a "PURCHASER ID:" line is rejected before any field or
        ' BodovnaMasa changes.
        If ((Clipboard.ContainsText = False)) Then
            MsgBox("Podaci nisu ispravno kopirani iz HSM-a!", MsgBoxStyle.OkOnly, "Upozorenje")
            Return
        End If

        If Not Clipboard.GetText.Contains("PURCHASER ID:") Then
            MsgBox("Podaci nisu ispravno kopirani iz HSM-a!", MsgBoxStyle.OkOnly, "Upozorenje")
            Return
        End If

        Dim strClipboard As String = Clipboard.GetText

        Dim splitClipBoard() As String
        Dim k As String

        splitClipBoard = strClipboard.Split(vbCrLf)
        ' BodovnaMasa is reset for each paste and then summed from the VP lines.
        BodovnaMasa = 0

        ' Each line is tested against the labels in order, and only the first label found in a
        ' line applies. Each value is the text between the first and second colon.
        For Each k In splitClipBoard

            If k.Contains("PURCHASER ID:") = True Then
                icPartner.Text = k.Split(":")(1).Trim
                ' The partner is validated as soon as its line is read. A failure ends the paste
                ' without calculating.
                If ValidatePartner() = False Then Exit Sub
            ElseIf k.Contains("ORDER ID:") = True Then
                'NAPOMNA BROJ NARUDZBE
                BrojNarudzbe = k.Split(":")(1)
            ElseIf k.Contains("DISCOUNT %:") = True Then
                ' Only the text between the first and second colon is kept. It is read with the
                ' invariant culture, so "12.50" parses as 12.5 whatever the machine's separator is.
                icDiscountRate.Text = Decimal.Parse(k.Split(":")(1).Replace("%", "").Trim, Globalization.CultureInfo.InvariantCulture)
            ElseIf k.Contains("TOTAL RETAIL:") = True Then
                icTotalRetail.Text = Decimal.Parse(k.Split(":")(1).Trim, Globalization.CultureInfo.InvariantCulture)
            ElseIf k.Contains("DISCOUNT AMOUNT:") = True Then
                icDiscountAmount.Text = Decimal.Parse(k.Split(":")(1).Trim, Globalization.CultureInfo.InvariantCulture)
            ElseIf k.Contains("P&H:") = True Then
                icTotalPH.Text = Decimal.Parse(k.Split(":")(1).Trim, Globalization.CultureInfo.InvariantCulture)
            ElseIf k.Contains("FREIGHT:") = True Then
                icTotalFreight.Text = Decimal.Parse(k.Split(":")(1).Trim, Globalization.CultureInfo.InvariantCulture)
            ElseIf k.Contains("PRODUCT EARN BASE:") = True Then
                icProductEAB.Text = Decimal.Parse(k.Split(":")(1).Trim, Globalization.CultureInfo.InvariantCulture)
            ElseIf k.Contains("PRODUCT RETAIL:") = True Then
                icProductRTL.Text = Decimal.Parse(k.Split(":")(1).Trim, Globalization.CultureInfo.InvariantCulture)
            ElseIf k.Contains("PRODUCT VP:") = True Then
                ' Product and promo VP lines add up, so "PRODUCT VP: 120.5" and "PROMO VP: 30"
                ' leave BodovnaMasa at 150.5.
                BodovnaMasa = BodovnaMasa + Decimal.Parse(k.Split(":")(1).Trim, Globalization.CultureInfo.InvariantCulture)
            ElseIf k.Contains("PROMO VP:") = True Then
                BodovnaMasa = BodovnaMasa + Decimal.Parse(k.Split(":")(1).Trim, Globalization.CultureInfo.InvariantCulture)

            End If

        Next

        ' The check-and-calculate step runs only after every line has been read.
        btnProvjera_i_Izracun_Click(Me, New System.EventArgs)

    End Sub

    ''' <summary>
    ''' The database server's current time is read with GETDATE through the
    ''' TELNEREX_SpecificConnectionString setting.
    ''' </summary>
    Function SysDate() As Date
        Dim conn As New SqlConnection(My.Settings.Item("TELNEREX_SpecificConnectionString"))

        Dim cmd As New SqlCommand("Select GETDATE()", conn)

        SysDate = Nothing

        Try
            conn.Open()
            SysDate = cmd.ExecuteScalar
            conn.Close()
        Catch ex As SqlException
            conn.Close()
            MsgBox(ex.Message & " " & ex.StackTrace, MsgBoxStyle.Critical, "Greška sa dohvatom datuma")
            SysDate = Date.Parse(Date.Now.ToShortDateString)
        End Try

        ' The time part is dropped by formatting and parsing the short date, so a server time of
        ' 14:35 comes back as midnight of the same day.
        Return CDate(SysDate.ToShortDateString)
    End Function

    Private Sub pictRegos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictRegos.Click

        ' After the user confirms, the REGOS status is approved on the server for the partner
        ' code. The add-distributor button then runs its own OIB check and confirmation before
        ' writing and reloading the partner.
        If MsgBox("Jeste li upisali podatak o pripadnosti REGOS mirostupu sa potvrde?", MsgBoxStyle.YesNo, "Upit") = MsgBoxResult.Yes Then
            'Odobrimo na serveru
            TaHelper1.PotvrdaRegosStatusa(icPartner.Text.Trim)
            'pokrenemo proces
            Me.btnAddDistributor.PerformClick()
        Else
            MsgBox("Morate prije upisati podatke o pripadnosti REGOS mirovinskom stupu sa potvrde!", MsgBoxStyle.OkOnly, "Informacija")
        End If

    End Sub

    ''' <summary>
    ''' Each SMS button passes its own resource text and matching smsType value to SendSMS.
    ''' </summary>
    Private Sub btnSMS_Confirmal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMS_Confirmal.Click
        SendSMS(My.Resources.HR_SMS_Potvrda_Uplate, smsType.Potvrda)
    End Sub

    Private Sub btnSMS_Request_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMS_Request.Click
        SendSMS(My.Resources.HR_SMS_Molba, smsType.Molba)
    End Sub

    Private Sub btnSMS_CreditCardDenial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMS_CreditCardDenial.Click
        SendSMS(My.Resources.HR_SMS_Odbitak_Kreditne_Kartice, smsType.Odbijenica)
    End Sub

End Class
