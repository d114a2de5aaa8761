' A form that sends the text in txtSMS to the number in txtMobileNumber through an HTTP SMS
' gateway. Clicking the number field's editor button checks the length, filters the text down to a
' fixed character set and writes it back into the box. It then sends a GET request and reads a
' numeric status out of the gateway's tagged reply. A status of 10 closes the form with OK.
Imports System.Net
Imports System.Web

Public Class TELNEREX_SMS

    ''' <summary>
    ''' The gateway base URL is read from application settings, and the query string is appended in
    ''' the click handler.
    ''' </summary>
    Private SMSServer As String = My.Settings.TELNEREX_SMSGatewayUrl
    Public SenderInfo As String = "GALBELIX"


    Private Sub txtMobileNumber_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtMobileNumber.EditorButtonClick

        ' Length is checked before filtering, and filtering only removes characters, so the text
        ' that is sent stays within 160.
        If txtSMS.Text.Trim.Length > 160 Then
            MsgBox("Poruke ne smiju sadržavati više od 160 znakova.")
            Exit Sub
        End If

        Dim FilteredSMS As String = ""

        FilteredSMS = StripSMSMessage(txtSMS.Text.Trim)

        ' If every character was filtered out, nothing is sent and no message is shown.
        If FilteredSMS = "" Then Exit Sub

        txtSMS.Text = FilteredSMS

        txtSMS.Refresh()

        Try

            Using objMyClient As WebClient = New WebClient()

            ' Only the message text is URL-encoded, and the number loses any "+", so "+385..." is
            ' sent as "385...".
            Dim Url As String = String.Concat(SMSServer, "?source=", Me.SenderInfo, "&dest=", txtMobileNumber.Text.Trim.Replace("+", ""), "&text=", HttpUtility.UrlEncode(txtSMS.Text.Trim))

            Dim SenderResult As String = objMyClient.DownloadString(Url)
            Dim intResult As Integer = 0

            ' A status that is not an integer, or any value other than 10, is reported with the
            ' same failure message.
            If Integer.TryParse(StripResult(SenderResult), intResult) = True Then
                If intResult = 10 Then
                    System.Media.SystemSounds.Asterisk.Play()
                    MsgBox("Poruka je uspješno poslana!")
                    ' DialogResult is set before Close so that a caller showing the form modally
                    ' sees OK.
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                Else
                    System.Media.SystemSounds.Exclamation.Play()
                    MsgBox("Poruka nije uspješno poslana." & vbCrLf & "Provjerite broj telefona i tekst poruke!" & vbCrLf & "Broj telefona počinjati sa 38......., a tekst poruke ne smije sadržavati specijalne znakove.", vbCritical Or vbOKOnly, "Greška")
                End If
            Else
                System.Media.SystemSounds.Exclamation.Play()
                MsgBox("Poruka nije uspješno poslana." & vbCrLf & "Provjerite broj telefona i tekst poruke!" & vbCrLf & "Broj telefona počinjati sa 38......., a tekst poruke ne smije sadržavati specijalne znakove.", vbCritical Or vbOKOnly, "Greška")
            End If

            End Using

        Catch ex As Exception
            System.Media.SystemSounds.Exclamation.Play()
            MsgBox(ex.Message & vbCrLf & ex.StackTrace.ToString, vbCritical, "Greška")
        End Try

    End Sub

    Private Function StripResult(ByVal input As String) As String
        ' For example, "<r><status>10</status></r>" is cut to "<status>10" and then to "10". A
        ' reply without a status tag makes Substring throw, and the handler's Catch reports it.
        input = input.Substring(input.IndexOf("<status"))
        input = input.Substring(0, input.IndexOf("</status"))
        input = input.Replace("<status>", "")

        Return input
    End Function

    Private Function StripSMSMessage(ByVal input As String) As String

        Dim FilteredString As New Text.StringBuilder

        Dim bInvalidChar As Boolean = False

        For i As Integer = 0 To input.Length - 1
            ' Only space, ASCII letters, digits, comma, period and hyphen are kept, so "Bok! Ćao"
            ' becomes "Bok ao".
            If " ABCDEFGHIJKLMNOPQRSTUVWZYXabcdefghijklmnopqrstuvwzyx0123456789,.-".Contains(input.Substring(i, 1)) Then
                FilteredString.Append(input.Substring(i, 1))
            End If
        Next

        Return FilteredString.ToString

    End Function
End Class
