' A dialog collects a partner code, an order number and two numeric values, and returns
' DialogResult.OK once they pass checks. Enter moves forward through the boxes and Up moves back.
' Leaving the partner box looks the code up in PARTNERI and writes the result into
' lblPartner_Naziv. btnOK_Click relies on that label, so the lookup must run before OK is
' accepted.
Imports Infragistics.Win.UltraWinEditors
Public Class SMSRucniUpis

    Private Sub icPartner_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles icPartner.KeyDown

        ' SendKeys Tab moves focus to the next control in tab order. Leaving icPartner this way
        ' raises icPartner_Validated, which runs the lookup.
        If e.KeyData = Keys.Enter Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyData = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If

    End Sub
    Private Sub icNarudzba_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles icNarudzba.KeyDown

        If e.KeyData = Keys.Enter Then
            ' Enter jumps to the first numeric box that is still zero, or to OK if both are
            ' filled; with amount 150 and icBodovnaMasa 0, focus lands on icBodovnaMasa.
            If Me.icIznosNarudzbe.Value = 0 Then
                icIznosNarudzbe.Select()
                icIznosNarudzbe.Focus()

            ElseIf Me.icBodovnaMasa.Value = 0 Then
                icBodovnaMasa.Select()
                icBodovnaMasa.Focus()
            Else
                btnOK.Select()
            End If
        ElseIf e.KeyData = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If


    End Sub
    ''' <summary>
    ''' Checks run top to bottom and the first failure shows its message and exits. A zero
    ''' icBodovnaMasa only warns, then falls through and closes with OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Checks the name label, which icPartner_Validated fills; it is empty until a lookup has
        ' run and holds the error text after a failed one.
        If Me.lblPartner_Naziv.Text.Trim().Equals("") OrElse Me.lblPartner_Naziv.Text.Equals("NEISPRAVNA ŠIFRA DISTRIBUTERA") Then
            MsgBox("Morate upisati partner-a", MsgBoxStyle.OkOnly, "Upozorenje")
            Exit Sub
        ElseIf Me.icNarudzba.Text.Trim().Equals("") Then
            MsgBox("Morate upisati broj narudžbe-a", MsgBoxStyle.OkOnly, "Upozorenje")
            Exit Sub
        ElseIf Me.icIznosNarudzbe.Value = 0 Then
            MsgBox("Morate upisati iznos narudžbe", MsgBoxStyle.OkOnly, "Upozorenje")
            Exit Sub
        ElseIf Me.icBodovnaMasa.Value = 0 Then
            MsgBox("Pripazite! Iznos bodovne mase nije upisan.", MsgBoxStyle.OkOnly, "Upozorenje")
        End If
        ' DialogResult is set before Close so a ShowDialog caller receives OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
    Private Sub icPartner_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles icPartner.Validated

        ' With no rows the label gets the exact error text that btnOK_Click rejects; otherwise the
        ' first row's NAZIV is shown.
        Me.PartneriTableAdapter1.Fill(Me.DsGalbelixServer1.PARTNERI, Me.icPartner.Text.Trim)
        If Me.DsGalbelixServer1.PARTNERI.Rows.Count = 0 Then
            Me.lblPartner_Naziv.Text = "NEISPRAVNA ŠIFRA DISTRIBUTERA"

        Else
            Me.lblPartner_Naziv.Text = Me.DsGalbelixServer1.PARTNERI(0).NAZIV
        End If

    End Sub
    Private Sub icIznosNarudzbe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles icIznosNarudzbe.KeyDown

        If e.KeyData = Keys.Enter Then
            ' This is the same skip as in icNarudzba_KeyDown, but only the last value box is left
            ' to check.
            If Me.icBodovnaMasa.Value = 0 Then
                icBodovnaMasa.Select()
                icBodovnaMasa.Focus()
            Else
                btnOK.Select()
            End If
        ElseIf e.KeyData = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If

    End Sub
    Private Sub icBodovnaMasa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles icBodovnaMasa.KeyDown

        If e.KeyData = Keys.Enter Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyData = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If

    End Sub
    Private Sub icPartner_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icPartner.Enter
        ' Selecting the whole contents on entry lets typing replace the old value.
        Me.icPartner.SelectAll()
    End Sub
    Private Sub icNarudzba_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icNarudzba.Enter
        Me.icNarudzba.SelectAll()
    End Sub
    Private Sub icIznosNarudzbe_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icIznosNarudzbe.Enter
        Me.icIznosNarudzbe.SelectAll()
    End Sub
    Private Sub icBodovnaMasa_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icBodovnaMasa.Enter
        Me.icBodovnaMasa.SelectAll()
    End Sub

End Class
