' DominoService is a SOAP client for the remote DohvatiRacune operation, which takes
' korisnickoIme, lozinka and two Date bounds and answers with a Racun array, each Racun holding
' its Stavka array. The synchronous path runs DohvatiRacune through Invoke and casts the first
' result. The asynchronous path runs DohvatiRacuneAsync through InvokeAsync to
' OnDohvatiRacuneOperationCompleted, which raises DohvatiRacuneCompleted with a
' DohvatiRacuneCompletedEventArgs. The shadowed Url and UseDefaultCredentials share the
' useDefaultCredentialsSetExplicitly flag, so default credentials switched on for a localhost
' endpoint are switched off when the endpoint moves elsewhere, unless the caller set them. Racun
' and Stavka only carry data for XML serialization.
Namespace SyneliaWDSLService
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Web.Services.WebServiceBindingAttribute(Name:="DominoServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class DominoService
        Inherits Global.System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync; it is created on the first asynchronous call
        ''' and then reused by every later call on this instance.
        ''' </summary>
        Private DohvatiRacuneOperationCompleted As Global.System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials are still the value the constructor chose for a
        ''' local endpoint; the Url setter checks it before turning them off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, and not only the base
            ' property, so the credential rule applies here as well.
            Me.Url = My.MySettings.Default.DominoConverter_SyneliaWDSLService_DominoService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the check, because the check has to read
                ' the old address from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts, even one that repeats the current value, and the flag is
                ' never cleared again, so later Url changes leave the credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event DohvatiRacuneCompleted As DohvatiRacuneCompletedEventHandler
        
        '''<remarks/>
        <Global.System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DohvatiRacune", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=Global.System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=Global.System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DohvatiRacune(ByVal korisnickoIme As String, ByVal lozinka As String, ByVal odDatumaIVremena As Date, ByVal doDatumaIVremena As Date) As Racun()
            ' Invoke sends the arguments in this order as the operation's wrapped parameters and
            ' returns the deserialized response parts; element 0 is the return value. A server
            ' fault or transport error is thrown from Invoke and not returned.
            Dim results() As Object = Me.Invoke("DohvatiRacune", New Object() {korisnickoIme, lozinka, odDatumaIVremena, doDatumaIVremena})
            ' A response with no Racun elements may come back as Nothing and not as an empty
            ' array, so callers should check before looping.
            Return CType(results(0),Racun())
        End Function
        
        '''<remarks/>
        Public Overloads Sub DohvatiRacuneAsync(ByVal korisnickoIme As String, ByVal lozinka As String, ByVal odDatumaIVremena As Date, ByVal doDatumaIVremena As Date)
            ' Passes Nothing as the user state, so the result cannot be told apart from other
            ' calls started the same way.
            Me.DohvatiRacuneAsync(korisnickoIme, lozinka, odDatumaIVremena, doDatumaIVremena, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DohvatiRacuneAsync(ByVal korisnickoIme As String, ByVal lozinka As String, ByVal odDatumaIVremena As Date, ByVal doDatumaIVremena As Date, ByVal userState As Object)
            ' The delegate is created lazily, once, and is shared by all pending asynchronous
            ' calls.
            If (Me.DohvatiRacuneOperationCompleted Is Nothing) Then
                Me.DohvatiRacuneOperationCompleted = AddressOf Me.OnDohvatiRacuneOperationCompleted
            End If
            ' userState travels unchanged to the completion event and is also the key CancelAsync
            ' uses to find this call.
            Me.InvokeAsync("DohvatiRacune", New Object() {korisnickoIme, lozinka, odDatumaIVremena, doDatumaIVremena}, Me.DohvatiRacuneOperationCompleted, userState)
        End Sub
        
        Private Sub OnDohvatiRacuneOperationCompleted(ByVal arg As Object)
            ' DohvatiRacuneCompletedEvent is the backing delegate of the DohvatiRacuneCompleted
            ' event; it is Nothing when no handler is attached, and then the finished result is
            ' dropped without notice.
            If (Not (Me.DohvatiRacuneCompletedEvent) Is Nothing) Then
                ' The base class calls back with InvokeCompletedEventArgs, which holds the
                ' results, any error, the cancel flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are passed on unread, so an error or cancellation surfaces only when a
                ' handler reads Result.
                RaiseEvent DohvatiRacuneCompleted(Me, New DohvatiRacuneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call that was started with this userState; its completion then
            ' reports Cancelled, and reading Result throws.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Racun
        
        ''' <summary>
        ''' The fields of Racun are plain storage behind properties of the same name; the XML
        ''' serializer fills them from the response elements.
        ''' </summary>
        Private bROJField As Integer
        
        Private dATUMField As Date
        
        ''' <summary>
        ''' The String fields stay Nothing when the matching element is missing from the response.
        ''' </summary>
        Private pLACANJE_A_SIFRAField As String
        
        Private pLACANJE_A_IZNOS_BRUTOField As Decimal
        
        Private pLACANJE_A_POPUSTField As Decimal
        
        Private pLACANJE_A_IZNOSField As Decimal
        
        Private sTAVKE_MPWField As Decimal
        
        Private sTAVKE_POPUST_IZNOSField As Decimal
        
        Private iZNOS_RACUNAField As Decimal
        
        Private pLACANJE_POPUSTField As Decimal
        
        Private uKUPNOField As Decimal
        
        ''' <summary>
        ''' The Date fields are value types, so a missing element leaves them at Date.MinValue and
        ''' not Nothing.
        ''' </summary>
        Private dATUM_ZAHTJEVA_ZA_FISKALIZACIJOMField As Date
        
        Private dATUM_FISKALIZACIJEField As Date
        
        Private zASTITNI_KODField As String
        
        Private jIRField As String
        
        Private oPERATERField As String
        
        ''' <summary>
        ''' VRIJEME_IZDAVANJA is kept as the string the service sent and is not parsed into a Date.
        ''' </summary>
        Private vRIJEME_IZDAVANJAField As String
        
        ''' <summary>
        ''' The Stavka array for this Racun; it can be Nothing when the response carries no Stavka
        ''' elements.
        ''' </summary>
        Private stavkeField() As Stavka
        
        '''<remarks/>
        Public Property BROJ() As Integer
            Get
                Return Me.bROJField
            End Get
            Set
                Me.bROJField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DATUM() As Date
            Get
                Return Me.dATUMField
            End Get
            Set
                Me.dATUMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PLACANJE_A_SIFRA() As String
            Get
                Return Me.pLACANJE_A_SIFRAField
            End Get
            Set
                Me.pLACANJE_A_SIFRAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PLACANJE_A_IZNOS_BRUTO() As Decimal
            Get
                Return Me.pLACANJE_A_IZNOS_BRUTOField
            End Get
            Set
                Me.pLACANJE_A_IZNOS_BRUTOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PLACANJE_A_POPUST() As Decimal
            Get
                Return Me.pLACANJE_A_POPUSTField
            End Get
            Set
                Me.pLACANJE_A_POPUSTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PLACANJE_A_IZNOS() As Decimal
            Get
                Return Me.pLACANJE_A_IZNOSField
            End Get
            Set
                Me.pLACANJE_A_IZNOSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property STAVKE_MPW() As Decimal
            Get
                Return Me.sTAVKE_MPWField
            End Get
            Set
                Me.sTAVKE_MPWField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property STAVKE_POPUST_IZNOS() As Decimal
            Get
                Return Me.sTAVKE_POPUST_IZNOSField
            End Get
            Set
                Me.sTAVKE_POPUST_IZNOSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IZNOS_RACUNA() As Decimal
            Get
                Return Me.iZNOS_RACUNAField
            End Get
            Set
                Me.iZNOS_RACUNAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PLACANJE_POPUST() As Decimal
            Get
                Return Me.pLACANJE_POPUSTField
            End Get
            Set
                Me.pLACANJE_POPUSTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UKUPNO() As Decimal
            Get
                Return Me.uKUPNOField
            End Get
            Set
                Me.uKUPNOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM() As Date
            Get
                Return Me.dATUM_ZAHTJEVA_ZA_FISKALIZACIJOMField
            End Get
            Set
                Me.dATUM_ZAHTJEVA_ZA_FISKALIZACIJOMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DATUM_FISKALIZACIJE() As Date
            Get
                Return Me.dATUM_FISKALIZACIJEField
            End Get
            Set
                Me.dATUM_FISKALIZACIJEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ZASTITNI_KOD() As String
            Get
                Return Me.zASTITNI_KODField
            End Get
            Set
                Me.zASTITNI_KODField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property JIR() As String
            Get
                Return Me.jIRField
            End Get
            Set
                Me.jIRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OPERATER() As String
            Get
                Return Me.oPERATERField
            End Get
            Set
                Me.oPERATERField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VRIJEME_IZDAVANJA() As String
            Get
                Return Me.vRIJEME_IZDAVANJAField
            End Get
            Set
                Me.vRIJEME_IZDAVANJAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Stavke() As Stavka()
            Get
                Return Me.stavkeField
            End Get
            Set
                Me.stavkeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Stavka
        
        ''' <summary>
        ''' The fields of Stavka are plain storage read and written only through the properties
        ''' below; the codes are strings and the amounts are Decimal.
        ''' </summary>
        Private aRTIKL_SIFRAField As String
        
        Private kOLICINAField As Decimal
        
        Private cIJENAField As Decimal
        
        Private pOPUST_POSTOField As Decimal
        
        Private pOPUST_IZNOSField As Decimal
        
        Private iZNOS_STAVKEField As Decimal
        
        Private pLACANJE_POPUSTField As Decimal
        
        Private uKUPNOField As Decimal
        
        Private pDV_SIFRAField As String
        
        ''' <summary>
        ''' PDV_STOPA is stored exactly as received, with no scaling or range check.
        ''' </summary>
        Private pDV_STOPAField As Decimal
        
        Private sKLADISTE_SIFRAField As String
        
        '''<remarks/>
        Public Property ARTIKL_SIFRA() As String
            Get
                Return Me.aRTIKL_SIFRAField
            End Get
            Set
                Me.aRTIKL_SIFRAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property KOLICINA() As Decimal
            Get
                Return Me.kOLICINAField
            End Get
            Set
                Me.kOLICINAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CIJENA() As Decimal
            Get
                Return Me.cIJENAField
            End Get
            Set
                Me.cIJENAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property POPUST_POSTO() As Decimal
            Get
                Return Me.pOPUST_POSTOField
            End Get
            Set
                Me.pOPUST_POSTOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property POPUST_IZNOS() As Decimal
            Get
                Return Me.pOPUST_IZNOSField
            End Get
            Set
                Me.pOPUST_IZNOSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IZNOS_STAVKE() As Decimal
            Get
                Return Me.iZNOS_STAVKEField
            End Get
            Set
                Me.iZNOS_STAVKEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PLACANJE_POPUST() As Decimal
            Get
                Return Me.pLACANJE_POPUSTField
            End Get
            Set
                Me.pLACANJE_POPUSTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UKUPNO() As Decimal
            Get
                Return Me.uKUPNOField
            End Get
            Set
                Me.uKUPNOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PDV_SIFRA() As String
            Get
                Return Me.pDV_SIFRAField
            End Get
            Set
                Me.pDV_SIFRAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PDV_STOPA() As Decimal
            Get
                Return Me.pDV_STOPAField
            End Get
            Set
                Me.pDV_STOPAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SKLADISTE_SIFRA() As String
            Get
                Return Me.sKLADISTE_SIFRAField
            End Get
            Set
                Me.sKLADISTE_SIFRAField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DohvatiRacuneCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw response parts from InvokeCompletedEventArgs; element 0 holds the Racun array
        ''' whenever the call succeeded.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancel flag and userState, which
            ' RaiseExceptionIfNecessary checks later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Racun()
            Get
                ' This throws a TargetInvocationException that wraps the call's error, or an
                ' InvalidOperationException if the call was cancelled, so the array below is read
                ' only after a successful call.
                Me.RaiseExceptionIfNecessary
                ' The cast can still give Nothing when the service returned no Racun elements.
                Return CType(Me.results(0),Racun())
            End Get
        End Property
    End Class
    
End Namespace
