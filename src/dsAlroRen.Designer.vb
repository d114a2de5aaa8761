Option Strict Off
Option Explicit On

Partial Public Class dsAlroRen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VPIZLAZI_ZAGDataTable
        Inherits Global.System.Data.TypedTableBase(Of VPIZLAZI_ZAGRow)
        
        Private columnBroj As Global.System.Data.DataColumn
        
        Private columnDatum_Slanja As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnDospijece As Global.System.Data.DataColumn
        
        Private columnSTRVALUTA As Global.System.Data.DataColumn
        
        Private columnMODEL As Global.System.Data.DataColumn
        
        Private columnPOZIVNABROJ As Global.System.Data.DataColumn
        
        Private columnNAPOMENA1 As Global.System.Data.DataColumn
        
        Private columnNAPOMENA2 As Global.System.Data.DataColumn
        
        Private columnJEDINICA As Global.System.Data.DataColumn
        
        Private columnVRSTA_RACUNA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVPIZLAZI_ZAGRow(ByVal Broj As Integer, ByVal Datum_Slanja As Date, ByVal Datum As Date, ByVal Dospijece As Date, ByVal STRVALUTA As String, ByVal MODEL As String, ByVal POZIVNABROJ As String, ByVal NAPOMENA1 As String, ByVal NAPOMENA2 As String, ByVal JEDINICA As Integer, ByVal VRSTA_RACUNA As Integer) As VPIZLAZI_ZAGRow
            Dim rowVPIZLAZI_ZAGRow As VPIZLAZI_ZAGRow = CType(Me.NewRow,VPIZLAZI_ZAGRow)
            Dim columnValuesArray() As Object = New Object() {Broj, Datum_Slanja, Datum, Dospijece, STRVALUTA, MODEL, POZIVNABROJ, NAPOMENA1, NAPOMENA2, JEDINICA, VRSTA_RACUNA}
            rowVPIZLAZI_ZAGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVPIZLAZI_ZAGRow)
            Return rowVPIZLAZI_ZAGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VPIZLAZI_ZAGDataTable = CType(MyBase.Clone,VPIZLAZI_ZAGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VPIZLAZI_ZAGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBroj = MyBase.Columns("Broj")
            Me.columnDatum_Slanja = MyBase.Columns("Datum_Slanja")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDospijece = MyBase.Columns("Dospijece")
            Me.columnSTRVALUTA = MyBase.Columns("STRVALUTA")
            Me.columnMODEL = MyBase.Columns("MODEL")
            Me.columnPOZIVNABROJ = MyBase.Columns("POZIVNABROJ")
            Me.columnNAPOMENA1 = MyBase.Columns("NAPOMENA1")
            Me.columnNAPOMENA2 = MyBase.Columns("NAPOMENA2")
            Me.columnJEDINICA = MyBase.Columns("JEDINICA")
            Me.columnVRSTA_RACUNA = MyBase.Columns("VRSTA_RACUNA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBroj = New Global.System.Data.DataColumn("Broj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBroj)
            Me.columnDatum_Slanja = New Global.System.Data.DataColumn("Datum_Slanja", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum_Slanja)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnDospijece = New Global.System.Data.DataColumn("Dospijece", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDospijece)
            Me.columnSTRVALUTA = New Global.System.Data.DataColumn("STRVALUTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTRVALUTA)
            Me.columnMODEL = New Global.System.Data.DataColumn("MODEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODEL)
            Me.columnPOZIVNABROJ = New Global.System.Data.DataColumn("POZIVNABROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOZIVNABROJ)
            Me.columnNAPOMENA1 = New Global.System.Data.DataColumn("NAPOMENA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA1)
            Me.columnNAPOMENA2 = New Global.System.Data.DataColumn("NAPOMENA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA2)
            Me.columnJEDINICA = New Global.System.Data.DataColumn("JEDINICA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJEDINICA)
            Me.columnVRSTA_RACUNA = New Global.System.Data.DataColumn("VRSTA_RACUNA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTA_RACUNA)
            Me.columnBroj.AllowDBNull = false
            Me.columnDatum_Slanja.ReadOnly = true
            Me.columnDatum.AllowDBNull = false
            Me.columnDospijece.AllowDBNull = false
            Me.columnSTRVALUTA.AllowDBNull = false
            Me.columnSTRVALUTA.MaxLength = 3
            Me.columnMODEL.AllowDBNull = false
            Me.columnMODEL.MaxLength = 4
            Me.columnPOZIVNABROJ.AllowDBNull = false
            Me.columnPOZIVNABROJ.MaxLength = 50
            Me.columnNAPOMENA1.ReadOnly = true
            Me.columnNAPOMENA1.MaxLength = 70
            Me.columnNAPOMENA2.ReadOnly = true
            Me.columnNAPOMENA2.MaxLength = 70
            Me.columnJEDINICA.AllowDBNull = false
            Me.columnVRSTA_RACUNA.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVPIZLAZI_ZAGRow() As VPIZLAZI_ZAGRow
            Return CType(Me.NewRow,VPIZLAZI_ZAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VPIZLAZI_ZAGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VPIZLAZI_ZAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VPIZLAZI_ZAGRowChangedEvent) Is Nothing) Then
                RaiseEvent VPIZLAZI_ZAGRowChanged(Me, New VPIZLAZI_ZAGRowChangeEvent(CType(e.Row,VPIZLAZI_ZAGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VPIZLAZI_ZAGRowChangingEvent) Is Nothing) Then
                RaiseEvent VPIZLAZI_ZAGRowChanging(Me, New VPIZLAZI_ZAGRowChangeEvent(CType(e.Row,VPIZLAZI_ZAGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VPIZLAZI_ZAGRowDeletedEvent) Is Nothing) Then
                RaiseEvent VPIZLAZI_ZAGRowDeleted(Me, New VPIZLAZI_ZAGRowChangeEvent(CType(e.Row,VPIZLAZI_ZAGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VPIZLAZI_ZAGRowDeletingEvent) Is Nothing) Then
                RaiseEvent VPIZLAZI_ZAGRowDeleting(Me, New VPIZLAZI_ZAGRowChangeEvent(CType(e.Row,VPIZLAZI_ZAGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVPIZLAZI_ZAGRow(ByVal row As VPIZLAZI_ZAGRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAlroRen = New dsAlroRen()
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
            attribute2.FixedValue = "VPIZLAZI_ZAGDataTable"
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
    Partial Public Class VPIZLAZI_STADataTable
        Inherits Global.System.Data.TypedTableBase(Of VPIZLAZI_STARow)
        
        Private columnARTIKL_BARCODE As Global.System.Data.DataColumn
        
        Private columnARTIKL_NAZIV As Global.System.Data.DataColumn
        
        Private columnKOLICINA As Global.System.Data.DataColumn
        
        Private columnKOLICINA1 As Global.System.Data.DataColumn
        
        Private columnARTIKL_MJERA As Global.System.Data.DataColumn
        
        Private columnFPC As Global.System.Data.DataColumn
        
        Private columnRABAT As Global.System.Data.DataColumn
        
        Private columnPC As Global.System.Data.DataColumn
        
        Private columnPDV_SIFRA As Global.System.Data.DataColumn
        
        Private columnNARUDZBA As Global.System.Data.DataColumn
        
        Private columnARTIKL_SIFRA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VPIZLAZI_STA"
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
        Public ReadOnly Property ARTIKL_BARCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_BARCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_NAZIV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KOLICINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOLICINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KOLICINA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOLICINA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_MJERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_MJERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RABATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRABAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDV_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDV_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NARUDZBAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUDZBA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VPIZLAZI_STARow
            Get
                Return CType(Me.Rows(index),VPIZLAZI_STARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VPIZLAZI_STARowChanging As VPIZLAZI_STARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VPIZLAZI_STARowChanged As VPIZLAZI_STARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VPIZLAZI_STARowDeleting As VPIZLAZI_STARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VPIZLAZI_STARowDeleted As VPIZLAZI_STARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVPIZLAZI_STARow(ByVal row As VPIZLAZI_STARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVPIZLAZI_STARow(ByVal ARTIKL_BARCODE As String, ByVal ARTIKL_NAZIV As String, ByVal KOLICINA As Decimal, ByVal KOLICINA1 As Decimal, ByVal ARTIKL_MJERA As String, ByVal FPC As Decimal, ByVal RABAT As Decimal, ByVal PC As Decimal, ByVal PDV_SIFRA As String, ByVal NARUDZBA As String, ByVal ARTIKL_SIFRA As String) As VPIZLAZI_STARow
            Dim rowVPIZLAZI_STARow As VPIZLAZI_STARow = CType(Me.NewRow,VPIZLAZI_STARow)
            Dim columnValuesArray() As Object = New Object() {ARTIKL_BARCODE, ARTIKL_NAZIV, KOLICINA, KOLICINA1, ARTIKL_MJERA, FPC, RABAT, PC, PDV_SIFRA, NARUDZBA, ARTIKL_SIFRA}
            rowVPIZLAZI_STARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVPIZLAZI_STARow)
            Return rowVPIZLAZI_STARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VPIZLAZI_STADataTable = CType(MyBase.Clone,VPIZLAZI_STADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VPIZLAZI_STADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnARTIKL_BARCODE = MyBase.Columns("ARTIKL_BARCODE")
            Me.columnARTIKL_NAZIV = MyBase.Columns("ARTIKL_NAZIV")
            Me.columnKOLICINA = MyBase.Columns("KOLICINA")
            Me.columnKOLICINA1 = MyBase.Columns("KOLICINA1")
            Me.columnARTIKL_MJERA = MyBase.Columns("ARTIKL_MJERA")
            Me.columnFPC = MyBase.Columns("FPC")
            Me.columnRABAT = MyBase.Columns("RABAT")
            Me.columnPC = MyBase.Columns("PC")
            Me.columnPDV_SIFRA = MyBase.Columns("PDV_SIFRA")
            Me.columnNARUDZBA = MyBase.Columns("NARUDZBA")
            Me.columnARTIKL_SIFRA = MyBase.Columns("ARTIKL_SIFRA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnARTIKL_BARCODE = New Global.System.Data.DataColumn("ARTIKL_BARCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_BARCODE)
            Me.columnARTIKL_NAZIV = New Global.System.Data.DataColumn("ARTIKL_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_NAZIV)
            Me.columnKOLICINA = New Global.System.Data.DataColumn("KOLICINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOLICINA)
            Me.columnKOLICINA1 = New Global.System.Data.DataColumn("KOLICINA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOLICINA1)
            Me.columnARTIKL_MJERA = New Global.System.Data.DataColumn("ARTIKL_MJERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_MJERA)
            Me.columnFPC = New Global.System.Data.DataColumn("FPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPC)
            Me.columnRABAT = New Global.System.Data.DataColumn("RABAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT)
            Me.columnPC = New Global.System.Data.DataColumn("PC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC)
            Me.columnPDV_SIFRA = New Global.System.Data.DataColumn("PDV_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_SIFRA)
            Me.columnNARUDZBA = New Global.System.Data.DataColumn("NARUDZBA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUDZBA)
            Me.columnARTIKL_SIFRA = New Global.System.Data.DataColumn("ARTIKL_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_SIFRA)
            Me.columnARTIKL_BARCODE.MaxLength = 15
            Me.columnARTIKL_NAZIV.MaxLength = 50
            Me.columnKOLICINA.AllowDBNull = false
            Me.columnKOLICINA1.AllowDBNull = false
            Me.columnARTIKL_MJERA.MaxLength = 15
            Me.columnFPC.AllowDBNull = false
            Me.columnRABAT.ReadOnly = true
            Me.columnPC.AllowDBNull = false
            Me.columnPDV_SIFRA.MaxLength = 15
            Me.columnNARUDZBA.AllowDBNull = false
            Me.columnNARUDZBA.MaxLength = 50
            Me.columnARTIKL_SIFRA.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVPIZLAZI_STARow() As VPIZLAZI_STARow
            Return CType(Me.NewRow,VPIZLAZI_STARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VPIZLAZI_STARow(builder)
        End Function
        
    End Class
    
End Class
