' Sends one SMS about the current order. When the total is zero it first runs the
' paste-and-calculate handler, and when no order number is set it asks for one in a manual-entry
' dialog. It then fills the template for the chosen type and opens the send form with the
' customer's mobile number. If that number is edited and the user confirms, the new number is
' saved for the partner.
Partial Public Class GalbeLixZagreb
	Inherits DominoConverter.BaseImporterForm

#Region "Sending SMS"
	Private Sub SendSMS(ByVal msg As String, tip As DominoConverter.smsType)
		Try
			' Cleared so that only an order number set during this call counts.
			BrojNarudzbe = ""
			If CDec(icTotal.Value) = 0 Then
				btnPasteAndCalculate_Click(Me, New EventArgs)
			End If

			If String.IsNullOrEmpty(BrojNarudzbe) Then
				Dim smsForm As New SMSRucniUpis
				smsForm.StartPosition = FormStartPosition.CenterScreen

				smsForm.icPartner.Text = icPartner.Text : smsForm.icPartner.ReadOnly = True : smsForm.icPartner.TabStop = False
				smsForm.lblPartner_Naziv.Text = icFirstName.Text & " " & icLastName.Text
				smsForm.icBodovnaMasa.Value = BodovnaMasa
				smsForm.icIznosNarudzbe.Value = icTotal.Value

				Dim Rezultat As DialogResult
				Rezultat = smsForm.ShowDialog

				icPartner.Text = smsForm.icPartner.Text
				BrojNarudzbe = smsForm.icNarudzba.Text
				' The partner and order number are copied back before the Cancel check. Any other
				' result continues, but an empty order number still sends nothing.
				If Rezultat = Windows.Forms.DialogResult.Cancel Then
					Exit Sub
				End If
			End If

			If Not String.IsNullOrEmpty(BrojNarudzbe) Then
				'slanje jedne poruke...
				Dim frmSendMessage As New TELNEREX_SMS
				frmSendMessage.SenderInfo = "INFO"

				' Plus signs are stripped so the comparison after sending sees only digits.
				Dim MobileNumber As String = TaHelper1.BrojMobitelaKupca(icPartner.Text.Trim).ToString.Replace("+", "")
				Select Case tip
					Case smsType.Molba
						' Molba placeholders are {0} total, {1} currency, {2} reference and {3}
						' order number. A total of 1234.5 formats as 1,234.50, with separators
						' following the current culture.
						frmSendMessage.txtSMS.Text = String.Format(msg, CDec(icTotal.Value).ToString("###,###,##0.00"), "kn", "1234567-1234567890", BrojNarudzbe)
					Case smsType.Potvrda
						' Potvrda placeholders are {0} order number, {1} points, {2} total and {3}
						' currency.
						frmSendMessage.txtSMS.Text = String.Format(msg, BrojNarudzbe, BodovnaMasa.ToString("###,###,##0.00"), CDec(icTotal.Value).ToString("###,###,##0.00"), "kn")
					Case smsType.Odbijenica
						frmSendMessage.txtSMS.Text = String.Format(msg, BrojNarudzbe)
				End Select
				frmSendMessage.txtMobileNumber.Text = MobileNumber
				frmSendMessage.StartPosition = FormStartPosition.CenterScreen
				If frmSendMessage.ShowDialog = DialogResult.OK Then
					' Only a real change of digits prompts saving, and the number is stored with a
					' single leading plus.
					If MobileNumber.Replace("+", "") <> frmSendMessage.txtMobileNumber.Text.Trim.Replace("+", "") Then
						If MsgBox("Ispravili ste broj mobitela." & vbNewLine & "Želite li ga zapisati na tom distributeru?", vbYesNo, "Upit") = MsgBoxResult.Yes Then
							' A failed save shows its own error and does not reach the outer
							' handler.
							Try
								TaHelper1.UpisiBrojMobitelaKupca("+" & frmSendMessage.txtMobileNumber.Text.Trim.Replace("+", ""), icPartner.Text.Trim)
							Catch ex As Exception
								MsgBox(ex.Message & vbNewLine & ex.StackTrace.ToString, MsgBoxStyle.Critical, "Greška")
							End Try
						End If
					End If
				End If
			End If

		Catch ex As Exception
			MsgBox(ex.Message & vbNewLine & ex.StackTrace.ToString, MsgBoxStyle.Critical, "Greška")
		End Try
	End Sub
#End Region

End Class
