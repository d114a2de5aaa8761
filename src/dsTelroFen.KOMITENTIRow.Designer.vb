Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTIKLIDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTIKLIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTelroFen = New dsTelroFen()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ARTIKLIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KOMITENTIRow
        Inherits Global.System.Data.DataRow
        
        Private tableKOMITENTI As KOMITENTIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKOMITENTI = CType(Me.Table,KOMITENTIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Return CType(Me(Me.tableKOMITENTI.CIDColumn),Integer)
            End Get
            Set
                Me(Me.tableKOMITENTI.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOMITENTID() As Integer
            Get
                Return CType(Me(Me.tableKOMITENTI.KOMITENTIDColumn),Integer)
            End Get
            Set
                Me(Me.tableKOMITENTI.KOMITENTIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOMITENT() As String
            Get
                Return CType(Me(Me.tableKOMITENTI.KOMITENTColumn),String)
            End Get
            Set
                Me(Me.tableKOMITENTI.KOMITENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEAKTIVAN() As Boolean
            Get
                Return CType(Me(Me.tableKOMITENTI.NEAKTIVANColumn),Boolean)
            End Get
            Set
                Me(Me.tableKOMITENTI.NEAKTIVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALUTA() As String
            Get
                Return CType(Me(Me.tableKOMITENTI.VALUTAColumn),String)
            End Get
            Set
                Me(Me.tableKOMITENTI.VALUTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POCETAK_FISKALIZACIJE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKOMITENTI.POCETAK_FISKALIZACIJEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POCETAK_FISKALIZACIJE' in table 'KOMITENTI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKOMITENTI.POCETAK_FISKALIZACIJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERCREATED() As String
            Get
                Return CType(Me(Me.tableKOMITENTI.USERCREATEDColumn),String)
            End Get
            Set
                Me(Me.tableKOMITENTI.USERCREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATECREATED() As Date
            Get
                Return CType(Me(Me.tableKOMITENTI.DATECREATEDColumn),Date)
            End Get
            Set
                Me(Me.tableKOMITENTI.DATECREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERMODIFIED() As String
            Get
                Return CType(Me(Me.tableKOMITENTI.USERMODIFIEDColumn),String)
            End Get
            Set
                Me(Me.tableKOMITENTI.USERMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATEMODIFIED() As Date
            Get
                Return CType(Me(Me.tableKOMITENTI.DATEMODIFIEDColumn),Date)
            End Get
            Set
                Me(Me.tableKOMITENTI.DATEMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOCETAK_FISKALIZACIJENull() As Boolean
            Return Me.IsNull(Me.tableKOMITENTI.POCETAK_FISKALIZACIJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOCETAK_FISKALIZACIJENull()
            Me(Me.tableKOMITENTI.POCETAK_FISKALIZACIJEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VPIZLAZI_ZAGRow
        Inherits Global.System.Data.DataRow
        
        Private tableVPIZLAZI_ZAG As VPIZLAZI_ZAGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVPIZLAZI_ZAG = CType(Me.Table,VPIZLAZI_ZAGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPDOKUMENTA() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.TIPDOKUMENTAColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.TIPDOKUMENTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEMELJ_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.TEMELJ_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMELJ_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.TEMELJ_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BROJ() As Integer
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.BROJColumn),Integer)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.BROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIP_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.TIP_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIP_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.TIP_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIP() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.TIPColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.TIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BROJ_TIP() As Integer
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.BROJ_TIPColumn),Integer)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.BROJ_TIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATUM() As Date
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.DATUMColumn),Date)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.DATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATUM_OTPREME() As Date
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.DATUM_OTPREMEColumn),Date)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.DATUM_OTPREMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALUTA() As Date
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.VALUTAColumn),Date)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.VALUTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNERColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IRA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.IRA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRA_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.IRA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_STRANAC() As Boolean
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_STRANACColumn),Boolean)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_STRANACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MT_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.MT_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MT_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.MT_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MT_SIFRA() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.MT_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.MT_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STRVALUTA() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.STRVALUTAColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.STRVALUTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TECAJ() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.TECAJColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.TECAJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NARUDZBA() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.NARUDZBAColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.NARUDZBAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAPOMENA() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.NAPOMENAColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.NAPOMENAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOMENTAR() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.KOMENTARColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.KOMENTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PLACANJE_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACANJE_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PLACANJE_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.PLACANJEColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PLACANJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_NAZIV() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.PLACANJE_NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PLACANJE_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTPREMA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.OTPREMA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTPREMA_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.OTPREMA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTPREMA() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.OTPREMAColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.OTPREMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTPREMA_NAZIV() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.OTPREMA_NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.OTPREMA_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.DATUM_ZAHTJEVA_ZA_FISKALIZACIJOMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM' in table 'VPIZLAZI_ZAG' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.DATUM_ZAHTJEVA_ZA_FISKALIZACIJOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATUM_FISKALIZACIJE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.DATUM_FISKALIZACIJEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUM_FISKALIZACIJE' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.DATUM_FISKALIZACIJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZASTITNI_KOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.ZASTITNI_KODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZASTITNI_KOD' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.ZASTITNI_KODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JIR() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.JIRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JIR' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.JIRColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
