Option Strict Off
Option Explicit On

Partial Public Class dsSynelia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SYNELIA_KASA_STADataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_KASA_STARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCID = MyBase.Columns("CID")
            Me.columnPARENT_CID = MyBase.Columns("PARENT_CID")
            Me.columnARTIKL_CID = MyBase.Columns("ARTIKL_CID")
            Me.columnARTIKL_SIFRA = MyBase.Columns("ARTIKL_SIFRA")
            Me.columnARTIKL_BARCODE = MyBase.Columns("ARTIKL_BARCODE")
            Me.columnARTIKL_NAZIV_SKRACENI = MyBase.Columns("ARTIKL_NAZIV_SKRACENI")
            Me.columnARTIKL_NAZIV = MyBase.Columns("ARTIKL_NAZIV")
            Me.columnARTIKL_MJERA = MyBase.Columns("ARTIKL_MJERA")
            Me.columnARTIKL_VPMJERA = MyBase.Columns("ARTIKL_VPMJERA")
            Me.columnARTIKL_MJERA_U_VPMJERI = MyBase.Columns("ARTIKL_MJERA_U_VPMJERI")
            Me.columnKOLICINA = MyBase.Columns("KOLICINA")
            Me.columnCIJENA = MyBase.Columns("CIJENA")
            Me.columnPOPUST_POSTO = MyBase.Columns("POPUST_POSTO")
            Me.columnPOPUST_IZNOS = MyBase.Columns("POPUST_IZNOS")
            Me.columnIZNOS_STAVKE = MyBase.Columns("IZNOS_STAVKE")
            Me.columnPLACANJE_POPUST = MyBase.Columns("PLACANJE_POPUST")
            Me.columnUKUPNO = MyBase.Columns("UKUPNO")
            Me.columnPOVRATNA_NAKNADA = MyBase.Columns("POVRATNA_NAKNADA")
            Me.columnOSNOVICA_PDV = MyBase.Columns("OSNOVICA_PDV")
            Me.columnOSNOVICA_PP = MyBase.Columns("OSNOVICA_PP")
            Me.columnPDV_CID = MyBase.Columns("PDV_CID")
            Me.columnPDV_SIFRA = MyBase.Columns("PDV_SIFRA")
            Me.columnPDV_STOPA = MyBase.Columns("PDV_STOPA")
            Me.columnPP_CID = MyBase.Columns("PP_CID")
            Me.columnPP_SIFRA = MyBase.Columns("PP_SIFRA")
            Me.columnPP_STOPA = MyBase.Columns("PP_STOPA")
            Me.columnNARUCENO = MyBase.Columns("NARUCENO")
            Me.columnISPISANO = MyBase.Columns("ISPISANO")
            Me.columnSKLADISTE_CID = MyBase.Columns("SKLADISTE_CID")
            Me.columnSKLADISTE_SIFRA = MyBase.Columns("SKLADISTE_SIFRA")
            Me.columnPONUDA_STAVKA_CID = MyBase.Columns("PONUDA_STAVKA_CID")
            Me.columnNARUDZBA_STAVKA_CID = MyBase.Columns("NARUDZBA_STAVKA_CID")
            Me.columnIMPORT_ID = MyBase.Columns("IMPORT_ID")
            Me.columnREPLICATION_ID = MyBase.Columns("REPLICATION_ID")
            Me.columnPARENT_REPLICATION_ID = MyBase.Columns("PARENT_REPLICATION_ID")
            Me.columnUSERCREATED = MyBase.Columns("USERCREATED")
            Me.columnDATECREATED = MyBase.Columns("DATECREATED")
            Me.columnUSERMODIFIED = MyBase.Columns("USERMODIFIED")
            Me.columnDATEMODIFIED = MyBase.Columns("DATEMODIFIED")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCID = New Global.System.Data.DataColumn("CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCID)
            Me.columnPARENT_CID = New Global.System.Data.DataColumn("PARENT_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_CID)
            Me.columnARTIKL_CID = New Global.System.Data.DataColumn("ARTIKL_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_CID)
            Me.columnARTIKL_SIFRA = New Global.System.Data.DataColumn("ARTIKL_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_SIFRA)
            Me.columnARTIKL_BARCODE = New Global.System.Data.DataColumn("ARTIKL_BARCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_BARCODE)
            Me.columnARTIKL_NAZIV_SKRACENI = New Global.System.Data.DataColumn("ARTIKL_NAZIV_SKRACENI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_NAZIV_SKRACENI)
            Me.columnARTIKL_NAZIV = New Global.System.Data.DataColumn("ARTIKL_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_NAZIV)
            Me.columnARTIKL_MJERA = New Global.System.Data.DataColumn("ARTIKL_MJERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_MJERA)
            Me.columnARTIKL_VPMJERA = New Global.System.Data.DataColumn("ARTIKL_VPMJERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_VPMJERA)
            Me.columnARTIKL_MJERA_U_VPMJERI = New Global.System.Data.DataColumn("ARTIKL_MJERA_U_VPMJERI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_MJERA_U_VPMJERI)
            Me.columnKOLICINA = New Global.System.Data.DataColumn("KOLICINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOLICINA)
            Me.columnCIJENA = New Global.System.Data.DataColumn("CIJENA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIJENA)
            Me.columnPOPUST_POSTO = New Global.System.Data.DataColumn("POPUST_POSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUST_POSTO)
            Me.columnPOPUST_IZNOS = New Global.System.Data.DataColumn("POPUST_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUST_IZNOS)
            Me.columnIZNOS_STAVKE = New Global.System.Data.DataColumn("IZNOS_STAVKE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIZNOS_STAVKE)
            Me.columnPLACANJE_POPUST = New Global.System.Data.DataColumn("PLACANJE_POPUST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_POPUST)
            Me.columnUKUPNO = New Global.System.Data.DataColumn("UKUPNO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUKUPNO)
            Me.columnPOVRATNA_NAKNADA = New Global.System.Data.DataColumn("POVRATNA_NAKNADA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOVRATNA_NAKNADA)
            Me.columnOSNOVICA_PDV = New Global.System.Data.DataColumn("OSNOVICA_PDV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNOVICA_PDV)
            Me.columnOSNOVICA_PP = New Global.System.Data.DataColumn("OSNOVICA_PP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNOVICA_PP)
            Me.columnPDV_CID = New Global.System.Data.DataColumn("PDV_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_CID)
            Me.columnPDV_SIFRA = New Global.System.Data.DataColumn("PDV_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_SIFRA)
            Me.columnPDV_STOPA = New Global.System.Data.DataColumn("PDV_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_STOPA)
            Me.columnPP_CID = New Global.System.Data.DataColumn("PP_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_CID)
            Me.columnPP_SIFRA = New Global.System.Data.DataColumn("PP_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_SIFRA)
            Me.columnPP_STOPA = New Global.System.Data.DataColumn("PP_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_STOPA)
            Me.columnNARUCENO = New Global.System.Data.DataColumn("NARUCENO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUCENO)
            Me.columnISPISANO = New Global.System.Data.DataColumn("ISPISANO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISPISANO)
            Me.columnSKLADISTE_CID = New Global.System.Data.DataColumn("SKLADISTE_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKLADISTE_CID)
            Me.columnSKLADISTE_SIFRA = New Global.System.Data.DataColumn("SKLADISTE_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKLADISTE_SIFRA)
            Me.columnPONUDA_STAVKA_CID = New Global.System.Data.DataColumn("PONUDA_STAVKA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONUDA_STAVKA_CID)
            Me.columnNARUDZBA_STAVKA_CID = New Global.System.Data.DataColumn("NARUDZBA_STAVKA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUDZBA_STAVKA_CID)
            Me.columnIMPORT_ID = New Global.System.Data.DataColumn("IMPORT_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_ID)
            Me.columnREPLICATION_ID = New Global.System.Data.DataColumn("REPLICATION_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPLICATION_ID)
            Me.columnPARENT_REPLICATION_ID = New Global.System.Data.DataColumn("PARENT_REPLICATION_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_REPLICATION_ID)
            Me.columnUSERCREATED = New Global.System.Data.DataColumn("USERCREATED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERCREATED)
            Me.columnDATECREATED = New Global.System.Data.DataColumn("DATECREATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATECREATED)
            Me.columnUSERMODIFIED = New Global.System.Data.DataColumn("USERMODIFIED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERMODIFIED)
            Me.columnDATEMODIFIED = New Global.System.Data.DataColumn("DATEMODIFIED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEMODIFIED)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCID}, true))
            Me.columnCID.AutoIncrement = true
            Me.columnCID.AutoIncrementSeed = -1
            Me.columnCID.AutoIncrementStep = -1
            Me.columnCID.AllowDBNull = false
            Me.columnCID.ReadOnly = true
            Me.columnCID.Unique = true
            Me.columnARTIKL_SIFRA.MaxLength = 15
            Me.columnARTIKL_BARCODE.MaxLength = 15
            Me.columnARTIKL_NAZIV_SKRACENI.MaxLength = 30
            Me.columnARTIKL_NAZIV.MaxLength = 50
            Me.columnARTIKL_MJERA.MaxLength = 15
            Me.columnARTIKL_VPMJERA.MaxLength = 15
            Me.columnPOPUST_POSTO.AllowDBNull = false
            Me.columnPOPUST_IZNOS.AllowDBNull = false
            Me.columnIZNOS_STAVKE.AllowDBNull = false
            Me.columnPLACANJE_POPUST.AllowDBNull = false
            Me.columnUKUPNO.AllowDBNull = false
            Me.columnOSNOVICA_PDV.AllowDBNull = false
            Me.columnOSNOVICA_PP.AllowDBNull = false
            Me.columnPDV_SIFRA.MaxLength = 15
            Me.columnPP_SIFRA.MaxLength = 15
            Me.columnNARUCENO.AllowDBNull = false
            Me.columnISPISANO.AllowDBNull = false
            Me.columnSKLADISTE_SIFRA.AllowDBNull = false
            Me.columnSKLADISTE_SIFRA.MaxLength = 15
            Me.columnIMPORT_ID.AllowDBNull = false
            Me.columnIMPORT_ID.MaxLength = 50
            Me.columnREPLICATION_ID.AllowDBNull = false
            Me.columnPARENT_REPLICATION_ID.AllowDBNull = false
            Me.columnUSERCREATED.AllowDBNull = false
            Me.columnUSERCREATED.MaxLength = 50
            Me.columnDATECREATED.AllowDBNull = false
            Me.columnUSERMODIFIED.AllowDBNull = false
            Me.columnUSERMODIFIED.MaxLength = 50
            Me.columnDATEMODIFIED.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSYNELIA_KASA_STARow() As SYNELIA_KASA_STARow
            Return CType(Me.NewRow,SYNELIA_KASA_STARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SYNELIA_KASA_STARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SYNELIA_KASA_STARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SYNELIA_KASA_STARowChangedEvent) Is Nothing) Then
                RaiseEvent SYNELIA_KASA_STARowChanged(Me, New SYNELIA_KASA_STARowChangeEvent(CType(e.Row,SYNELIA_KASA_STARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SYNELIA_KASA_STARowChangingEvent) Is Nothing) Then
                RaiseEvent SYNELIA_KASA_STARowChanging(Me, New SYNELIA_KASA_STARowChangeEvent(CType(e.Row,SYNELIA_KASA_STARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SYNELIA_KASA_STARowDeletedEvent) Is Nothing) Then
                RaiseEvent SYNELIA_KASA_STARowDeleted(Me, New SYNELIA_KASA_STARowChangeEvent(CType(e.Row,SYNELIA_KASA_STARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SYNELIA_KASA_STARowDeletingEvent) Is Nothing) Then
                RaiseEvent SYNELIA_KASA_STARowDeleting(Me, New SYNELIA_KASA_STARowChangeEvent(CType(e.Row,SYNELIA_KASA_STARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSYNELIA_KASA_STARow(ByVal row As SYNELIA_KASA_STARow)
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
            attribute2.FixedValue = "SYNELIA_KASA_STADataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SYNELIA_ARTIKLIDataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_ARTIKLIRow)
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnSIFRA As Global.System.Data.DataColumn
        
        Private columnNAZIV As Global.System.Data.DataColumn
        
        Private columnNAZIV_SKRACENI As Global.System.Data.DataColumn
        
        Private columnAKTIVAN As Global.System.Data.DataColumn
        
        Private columnCJENIK As Global.System.Data.DataColumn
        
        Private columnUGO_AKTIVAN As Global.System.Data.DataColumn
        
        Private columnSERIJSKI_BROJ As Global.System.Data.DataColumn
        
        Private columnMJERA As Global.System.Data.DataColumn
        
        Private columnVRSTA As Global.System.Data.DataColumn
        
        Private columnPDV_CID As Global.System.Data.DataColumn
        
        Private columnPDV_SIFRA As Global.System.Data.DataColumn
        
        Private columnPDVUG_CID As Global.System.Data.DataColumn
        
        Private columnPDVUG_SIFRA As Global.System.Data.DataColumn
        
        Private columnPP_CID As Global.System.Data.DataColumn
        
        Private columnPP_SIFRA As Global.System.Data.DataColumn
        
        Private columnTROSARINA_CID As Global.System.Data.DataColumn
        
        Private columnTROSARINA_SIFRA As Global.System.Data.DataColumn
        
        Private columnRABAT As Global.System.Data.DataColumn
        
        Private columnMINMARZA As Global.System.Data.DataColumn
        
        Private columnPOPUST As Global.System.Data.DataColumn
        
        Private columnKATBROJ As Global.System.Data.DataColumn
        
        Private columnKATNAZIV As Global.System.Data.DataColumn
        
        Private columnBARCODE As Global.System.Data.DataColumn
        
        Private columnBARCODE_EXPANDED As Global.System.Data.DataColumn
        
        Private columnCUSTOM_SIFRA As Global.System.Data.DataColumn
        
        Private columnOSTALI_PODACI As Global.System.Data.DataColumn
        
        Private columnPODGRUPA_CID As Global.System.Data.DataColumn
        
        Private columnTARIFA_CID As Global.System.Data.DataColumn
        
        Private columnTARIFA_SIFRA As Global.System.Data.DataColumn
        
        Private columnVPMJERA As Global.System.Data.DataColumn
        
        Private columnTRMJERA As Global.System.Data.DataColumn
        
        Private columnMJERA_U_VPMJERI As Global.System.Data.DataColumn
        
        Private columnMJERA_U_TRMJERI As Global.System.Data.DataColumn
        
        Private columnAMBALAZA_CID As Global.System.Data.DataColumn
        
        Private columnAMBALAZA_NAZIV As Global.System.Data.DataColumn
        
        Private columnAMBALAZA_SIFRA As Global.System.Data.DataColumn
        
        Private columnAMBALAZA_MPC As Global.System.Data.DataColumn
        
        Private columnKALOTRG_CID As Global.System.Data.DataColumn
        
        Private columnKALOUG_CID As Global.System.Data.DataColumn
        
        Private columnKALOPR_CID As Global.System.Data.DataColumn
        
        Private columnTEZINA_BRUTO As Global.System.Data.DataColumn
        
        Private columnTEZINA_NETO As Global.System.Data.DataColumn
        
        Private columnDUZINA As Global.System.Data.DataColumn
        
        Private columnSIRINA As Global.System.Data.DataColumn
        
        Private columnVISINA As Global.System.Data.DataColumn
        
        Private columnVOLUMEN As Global.System.Data.DataColumn
        
        Private columnDOD_OPIS As Global.System.Data.DataColumn
        
        Private columnWEB_OPIS As Global.System.Data.DataColumn
        
        Private columnWEB_AKTIVAN As Global.System.Data.DataColumn
        
        Private columnUPUTA As Global.System.Data.DataColumn
        
        Private columnJAMSTVO As Global.System.Data.DataColumn
        
        Private columnJAMSTVENI_ROK As Global.System.Data.DataColumn
        
        Private columnSERVISNI_INTERVAL As Global.System.Data.DataColumn
        
        Private columnPROIZVODJAC_CID As Global.System.Data.DataColumn
        
        Private columnDRZAVA_CID As Global.System.Data.DataColumn
        
        Private columnDRZAVA_NAZIV As Global.System.Data.DataColumn
        
        Private columnKONTO_OBRADE_CID As Global.System.Data.DataColumn
        
        Private columnKONTO_OBRADE As Global.System.Data.DataColumn
        
        Private columnFIKSNA_MPC As Global.System.Data.DataColumn
        
        Private columnIMPORT_MPC As Global.System.Data.DataColumn
        
        Private columnIMPORT_VPC As Global.System.Data.DataColumn
        
        Private columnIMPORT_NC As Global.System.Data.DataColumn
        
        Private columnTRZISNA_INSPEKCIJA As Global.System.Data.DataColumn
        
        Private columnSANITARNA_INSPEKCIJA As Global.System.Data.DataColumn
        
        Private columnMASAMJERA As Global.System.Data.DataColumn
        
        Private columnKNUP_VEZA As Global.System.Data.DataColumn
        
        Private columnILUX_VEZA As Global.System.Data.DataColumn
        
        Private columnPPMIPO_VEZA As Global.System.Data.DataColumn
        
        Private columnKEUB_VEZA As Global.System.Data.DataColumn
        
        Private columnVAGA As Global.System.Data.DataColumn
        
        Private columnPLU As Global.System.Data.DataColumn
        
        Private columnVAGANJE As Global.System.Data.DataColumn
        
        Private columnUSERCREATED As Global.System.Data.DataColumn
        
        Private columnDATECREATED As Global.System.Data.DataColumn
        
        Private columnUSERMODIFIED As Global.System.Data.DataColumn
        
        Private columnDATEMODIFIED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SYNELIA_ARTIKLI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAZIV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAZIV_SKRACENIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAZIV_SKRACENI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AKTIVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAKTIVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CJENIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCJENIK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UGO_AKTIVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUGO_AKTIVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SERIJSKI_BROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIJSKI_BROJ
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_ARTIKLIRowChanging As SYNELIA_ARTIKLIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_ARTIKLIRowChanged As SYNELIA_ARTIKLIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_ARTIKLIRowDeleting As SYNELIA_ARTIKLIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_ARTIKLIRowDeleted As SYNELIA_ARTIKLIRowChangeEventHandler
        
    End Class
    
End Class
