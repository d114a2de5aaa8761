Option Strict Off
Option Explicit On

Partial Public Class dsSynelia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SYNELIA_PLACANJADataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_PLACANJARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SYNELIA_PLACANJARowDeletingEvent) Is Nothing) Then
                RaiseEvent SYNELIA_PLACANJARowDeleting(Me, New SYNELIA_PLACANJARowChangeEvent(CType(e.Row,SYNELIA_PLACANJARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSYNELIA_PLACANJARow(ByVal row As SYNELIA_PLACANJARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSynelia = New dsSynelia()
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
            attribute2.FixedValue = "SYNELIA_PLACANJADataTable"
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
    Partial Public Class SYNELIA_KASA_ZAGRow
        Inherits Global.System.Data.DataRow
        
        Private tableSYNELIA_KASA_ZAG As SYNELIA_KASA_ZAGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSYNELIA_KASA_ZAG = CType(Me.Table,SYNELIA_KASA_ZAGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.CIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BROJ() As Long
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.BROJColumn),Long)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.BROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLAGAJNA() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.BLAGAJNAColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.BLAGAJNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATUM() As Date
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.DATUMColumn),Date)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.DATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_A_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACANJE_A_CID' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_A_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_A_IZNOS_BRUTO() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_IZNOS_BRUTOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_IZNOS_BRUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_A_POPUST() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_POPUSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_POPUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_A_IZNOS() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_IZNOSColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_B_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACANJE_B_CID' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_B_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_B_IZNOS() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_IZNOSColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_B_POPUST() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_POPUSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_POPUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_B_IZNOS_BRUTO() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_IZNOS_BRUTOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_IZNOS_BRUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_C_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACANJE_C_CID' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_C_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_C_IZNOS_BRUTO() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_IZNOS_BRUTOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_IZNOS_BRUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_C_POPUST() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_POPUSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_POPUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_C_IZNOS() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_IZNOSColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IZNOS_RACUNA() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.IZNOS_RACUNAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.IZNOS_RACUNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_POPUST() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_POPUSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_POPUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UKUPNO() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.UKUPNOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.UKUPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRSTA_PRODAJE() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.VRSTA_PRODAJEColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.VRSTA_PRODAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRSTA_RACUNA() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.VRSTA_RACUNAColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.VRSTA_RACUNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R1R2_RACUN() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.R1R2_RACUNColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.R1R2_RACUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PUTOVNICA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PUTOVNICAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PUTOVNICAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BROJ_STOLA() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.BROJ_STOLAColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.BROJ_STOLAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_CID' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNERColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_NAZIV() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_ADRESA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_ADRESAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_ADRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_KVART() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_KVARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_KVART' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_KVARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_POSTA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_POSTAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_POSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_MJESTO() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_MJESTOColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_MJESTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_ZUPANIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_ZUPANIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_ZUPANIJA' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_ZUPANIJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_DRZAVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_DRZAVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_DRZAVA' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_DRZAVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_MB() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_MBColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_MBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_OIB() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_OIBColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_OIBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_PDVID() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_PDVIDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_PDVIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NARUDZBA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.NARUDZBAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.NARUDZBAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAPOMENA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.NAPOMENAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.NAPOMENAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.DATUM_ZAHTJEVA_ZA_FISKALIZACIJOMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM' in table 'SYNELIA_KASA_ZAG' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.DATUM_ZAHTJEVA_ZA_FISKALIZACIJOMColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
