Imports DominoConverter

''' <summary>The ERP's example files and the SMS gateway stand-in, for the GalbeLix screens.</summary>
Friend Module GalbeLixData
    Friend ReadOnly Root As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(GalbeLixData).Assembly.Location), "..", "..", "..", ".."))

    ''' <summary>A fresh copy of stubs/Domino/GalbeLix, as the ERP hands the folder over.</summary>
    Friend Function ExampleFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "galbelix_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        For Each f In Directory.GetFiles(Path.Combine(Root, "stubs", "Domino", "GalbeLix"))
            File.Copy(f, Path.Combine(dir, Path.GetFileName(f)))
        Next
        Return dir
    End Function

    Private messagesFile As String

    ''' <summary>
    ''' Starts the SMS gateway stand-in once, points the program's gateway setting at it as the
    ''' config file does, and returns the messages it has accepted so far (source, dest, text).
    ''' </summary>
    Friend Function SentSms() As List(Of String)
        If messagesFile Is Nothing Then
            messagesFile = Path.Combine(Path.GetTempPath(), "galbelix_sms_" & Guid.NewGuid().ToString("N") & ".txt")
            Dim gateway As New Threading.Thread(Sub() SmsGateway.Gateway.Main({"14332", messagesFile})) With {.IsBackground = True}
            gateway.Start()
            Global.DominoConverter.My.MySettings.Default("TELNEREX_SMSGatewayUrl") = "http://127.0.0.1:14332/sms/5192"
            Threading.Thread.Sleep(500)
        End If
        If Not File.Exists(messagesFile) Then Return New List(Of String)
        Return File.ReadAllLines(messagesFile).Select(Function(l) l.Substring(l.IndexOf(vbTab) + 1)).ToList()
    End Function
End Module

Public Class GalbeLixZagrebTests

    <Fact>
    Public Sub Sms_text_is_limited_to_160_characters_and_stripped_of_other_characters()
        Gui.Run(Sub()
                    Dim before = GalbeLixData.SentSms().Count
                    Dim sms As New TELNEREX_SMS With {.SenderInfo = "INFO"}
                    Gui.Open(sms)
                    sms.txtMobileNumber.Text = "+385911234567"
                    sms.txtSMS.Text = New String("x"c, 161)
                    Gui.Answer()
                    Gui.Press(sms, "Šalji")
                    Assert.Contains("160", Gui.Messages.Single())
                    Assert.Equal(before, GalbeLixData.SentSms().Count)

                    sms.txtSMS.Text = "Uplata: 100,50 kn za narudžbu 7!"
                    Gui.Answer()
                    Gui.Press(sms, "Šalji")
                    Assert.Equal("Poruka je uspješno poslana!", Gui.Messages.Single())
                    Assert.Equal(DialogResult.OK, sms.DialogResult)
                    Assert.Equal("INFO" & vbTab & "385911234567" & vbTab & "Uplata 100,50 kn za narudbu 7", GalbeLixData.SentSms().Last())
                End Sub)
    End Sub
End Class
