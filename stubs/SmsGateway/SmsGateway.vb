' Stands in for the HTTP SMS gateway that TELNEREX_SMS calls (setting TELNEREX_SMSGatewayUrl).
' It listens on 127.0.0.1 and answers GET <path>?source=..&dest=..&text=.. as the gateway does:
' <status>10</status> when the request names a number (digits only) and a non-empty text, and
' <status>20</status> otherwise. Each accepted message is appended to the messages file as one
' tab-separated line: time, source, dest, text.
' Usage: mono SmsGateway.exe [port (14332)] [messages file (sms_messages.txt)]
Imports System.Text
Imports System.Web

Public Module Gateway

    Public Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 14332)
        Dim messagesFile As String = Path.GetFullPath(If(args.Length > 1, args(1), "sms_messages.txt"))

        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("SMS gateway stand-in on 127.0.0.1:" & port & ", messages in " & messagesFile)

        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim status As Integer = Answer(context.Request, messagesFile)
            Dim body As Byte() = Encoding.UTF8.GetBytes("<response><status>" & status & "</status></response>")
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.ContentLength64 = body.Length
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    ''' <summary>
    ''' Checks the request and keeps an accepted message; returns the status to send back.
    ''' </summary>
    Private Function Answer(ByVal request As HttpListenerRequest, ByVal messagesFile As String) As Integer
        Dim query = HttpUtility.ParseQueryString(request.Url.Query, Encoding.UTF8)
        Dim source As String = If(query("source"), "")
        Dim dest As String = If(query("dest"), "")
        Dim text As String = If(query("text"), "")

        If dest = "" OrElse Not dest.All(AddressOf Char.IsDigit) OrElse text.Trim = "" Then Return 20

        File.AppendAllText(messagesFile, String.Join(vbTab, Date.Now.ToString("yyyy-MM-dd HH:mm:ss"), source, dest, text.Replace(vbTab, " ").Replace(vbLf, " ")) & vbLf, New UTF8Encoding(False))
        Return 10
    End Function

End Module
