' Stands in for the Synelia web service (DominoService.asmx, SOAP 1.1, namespace http://tempuri.org/)
' that SyneliaKasa calls through SyneliaWDSLService.DominoService. It answers DohvatiRacune(korisnickoIme,
' lozinka, odDatumaIVremena, doDatumaIVremena) with the receipts (Racun elements) of its data file whose
' VRIJEME_IZDAVANJA falls within the period; sign-in is not checked.
' Usage: mono SyneliaService.exe [service URL] [data file]
'   defaults: http://127.0.0.1:14331/Services/DominoService.asmx and racuni.xml beside the program.

Module Program

    Sub Main(ByVal args As String())
        Dim url As String = If(args.Length > 0, args(0), "http://127.0.0.1:14331/Services/DominoService.asmx")
        Dim dataFile As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "racuni.xml"))
        Dim server As New SyneliaServer(url, dataFile)
        server.Start()
        Console.WriteLine("SyneliaService listening on " & url & " with " & dataFile)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module

''' <summary>
''' The SOAP endpoint: one POST path, one method. The data file holds an ArrayOfRacun in the service's
''' namespace, each Racun in the shape the generated proxy reads; it is read anew on every call.
''' </summary>
Public Class SyneliaServer

    Private Shared ReadOnly Tns As XNamespace = "http://tempuri.org/"
    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly listener As New HttpListener()
    Private ReadOnly servicePath As String
    Private ReadOnly dataFile As String

    Public Sub New(ByVal url As String, ByVal dataFile As String)
        Dim uri As New Uri(url)
        listener.Prefixes.Add(uri.GetLeftPart(UriPartial.Authority) & "/")
        servicePath = uri.AbsolutePath
        Me.dataFile = dataFile
    End Sub

    Public Sub Start()
        listener.Start()
        Dim worker As New Threading.Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Return ' listener closed
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        If context.Request.HttpMethod <> "POST" OrElse Not String.Equals(context.Request.Url.AbsolutePath, servicePath, StringComparison.OrdinalIgnoreCase) Then
            context.Response.StatusCode = 404
            context.Response.Close()
            Return
        End If
        Dim status As Integer = 200
        Dim body As XElement
        Try
            Dim request As XDocument
            Using reader As New StreamReader(context.Request.InputStream, Text.Encoding.UTF8)
                request = XDocument.Load(reader)
            End Using
            Dim method As XElement = request.Descendants(Tns + "DohvatiRacune").FirstOrDefault()
            If method Is Nothing Then
                Throw New InvalidOperationException("Server did not recognize the value of HTTP Header SOAPAction: " & context.Request.Headers("SOAPAction") & ".")
            End If
            Dim odDatuma As Date = XmlConvert.ToDateTime(method.Element(Tns + "odDatumaIVremena").Value, XmlDateTimeSerializationMode.Unspecified)
            Dim doDatuma As Date = XmlConvert.ToDateTime(method.Element(Tns + "doDatumaIVremena").Value, XmlDateTimeSerializationMode.Unspecified)
            body = New XElement(Tns + "DohvatiRacuneResponse", New XElement(Tns + "DohvatiRacuneResult", Racuni(odDatuma, doDatuma)))
        Catch ex As Exception
            status = 500
            body = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))
        End Try
        Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName), New XElement(Soap + "Body", body))
        Dim bytes As Byte() = New Text.UTF8Encoding(False).GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & envelope.ToString(SaveOptions.DisableFormatting))
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>
    ''' The receipts issued from odDatuma to doDatuma inclusive. VRIJEME_IZDAVANJA is text in the file
    ''' (yyyy-MM-dd HH:mm:ss), as the proxy's Racun carries it.
    ''' </summary>
    Private Function Racuni(ByVal odDatuma As Date, ByVal doDatuma As Date) As List(Of XElement)
        Dim data As XDocument = XDocument.Load(dataFile)
        Return data.Root.Elements(Tns + "Racun").Where(
            Function(r)
                Dim issued As Date = Date.Parse(r.Element(Tns + "VRIJEME_IZDAVANJA").Value, CultureInfo.InvariantCulture)
                Return issued >= odDatuma AndAlso issued <= doDatuma
            End Function).ToList()
    End Function

End Class
