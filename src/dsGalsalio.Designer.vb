'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsGalsalio"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsGalsalio
    Inherits Global.System.Data.DataSet
    
    Private tableRADNICI As RADNICIDataTable
    
    Private tableNAKNADE_PLACA As NAKNADE_PLACADataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("RADNICI")) Is Nothing) Then
                MyBase.Tables.Add(New RADNICIDataTable(ds.Tables("RADNICI")))
            End If
            If (Not (ds.Tables("NAKNADE_PLACA")) Is Nothing) Then
                MyBase.Tables.Add(New NAKNADE_PLACADataTable(ds.Tables("NAKNADE_PLACA")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RADNICI() As RADNICIDataTable
        Get
            Return Me.tableRADNICI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAKNADE_PLACA() As NAKNADE_PLACADataTable
        Get
            Return Me.tableNAKNADE_PLACA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsGalsalio = CType(MyBase.Clone,dsGalsalio)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("RADNICI")) Is Nothing) Then
                MyBase.Tables.Add(New RADNICIDataTable(ds.Tables("RADNICI")))
            End If
            If (Not (ds.Tables("NAKNADE_PLACA")) Is Nothing) Then
                MyBase.Tables.Add(New NAKNADE_PLACADataTable(ds.Tables("NAKNADE_PLACA")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRADNICI = CType(MyBase.Tables("RADNICI"),RADNICIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRADNICI) Is Nothing) Then
                Me.tableRADNICI.InitVars
            End If
        End If
        Me.tableNAKNADE_PLACA = CType(MyBase.Tables("NAKNADE_PLACA"),NAKNADE_PLACADataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAKNADE_PLACA) Is Nothing) Then
                Me.tableNAKNADE_PLACA.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsGalsalio"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsGalsalio.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRADNICI = New RADNICIDataTable()
        MyBase.Tables.Add(Me.tableRADNICI)
        Me.tableNAKNADE_PLACA = New NAKNADE_PLACADataTable()
        MyBase.Tables.Add(Me.tableNAKNADE_PLACA)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRADNICI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNAKNADE_PLACA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsGalsalio = New dsGalsalio()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RADNICIRowChangeEventHandler(ByVal sender As Object, ByVal e As RADNICIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub NAKNADE_PLACARowChangeEventHandler(ByVal sender As Object, ByVal e As NAKNADE_PLACARowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RADNICIDataTable
        Inherits Global.System.Data.TypedTableBase(Of RADNICIRow)
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnSIFRA As Global.System.Data.DataColumn
        
        Private columnIME As Global.System.Data.DataColumn
        
        Private columnPREZIME As Global.System.Data.DataColumn
        
        Private columnKOEFICIJENT_SATA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RADNICI"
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
        Public ReadOnly Property IMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREZIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREZIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KOEFICIJENT_SATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOEFICIJENT_SATA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RADNICIRow
            Get
                Return CType(Me.Rows(index),RADNICIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RADNICIRowChanging As RADNICIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RADNICIRowChanged As RADNICIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RADNICIRowDeleting As RADNICIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RADNICIRowDeleted As RADNICIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRADNICIRow(ByVal row As RADNICIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRADNICIRow(ByVal SIFRA As String, ByVal IME As String, ByVal PREZIME As String, ByVal KOEFICIJENT_SATA As Decimal) As RADNICIRow
            Dim rowRADNICIRow As RADNICIRow = CType(Me.NewRow,RADNICIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SIFRA, IME, PREZIME, KOEFICIJENT_SATA}
            rowRADNICIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRADNICIRow)
            Return rowRADNICIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCID(ByVal CID As Integer) As RADNICIRow
            Return CType(Me.Rows.Find(New Object() {CID}),RADNICIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RADNICIDataTable = CType(MyBase.Clone,RADNICIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RADNICIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCID = MyBase.Columns("CID")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
            Me.columnIME = MyBase.Columns("IME")
            Me.columnPREZIME = MyBase.Columns("PREZIME")
            Me.columnKOEFICIJENT_SATA = MyBase.Columns("KOEFICIJENT_SATA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCID = New Global.System.Data.DataColumn("CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCID)
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
            Me.columnIME = New Global.System.Data.DataColumn("IME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME)
            Me.columnPREZIME = New Global.System.Data.DataColumn("PREZIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREZIME)
            Me.columnKOEFICIJENT_SATA = New Global.System.Data.DataColumn("KOEFICIJENT_SATA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOEFICIJENT_SATA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCID}, true))
            Me.columnCID.AutoIncrement = true
            Me.columnCID.AutoIncrementSeed = -1
            Me.columnCID.AutoIncrementStep = -1
            Me.columnCID.AllowDBNull = false
            Me.columnCID.ReadOnly = true
            Me.columnCID.Unique = true
            Me.columnSIFRA.AllowDBNull = false
            Me.columnSIFRA.MaxLength = 15
            Me.columnIME.AllowDBNull = false
            Me.columnIME.MaxLength = 50
            Me.columnPREZIME.AllowDBNull = false
            Me.columnPREZIME.MaxLength = 50
            Me.columnKOEFICIJENT_SATA.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRADNICIRow() As RADNICIRow
            Return CType(Me.NewRow,RADNICIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RADNICIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RADNICIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RADNICIRowChangedEvent) Is Nothing) Then
                RaiseEvent RADNICIRowChanged(Me, New RADNICIRowChangeEvent(CType(e.Row,RADNICIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RADNICIRowChangingEvent) Is Nothing) Then
                RaiseEvent RADNICIRowChanging(Me, New RADNICIRowChangeEvent(CType(e.Row,RADNICIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RADNICIRowDeletedEvent) Is Nothing) Then
                RaiseEvent RADNICIRowDeleted(Me, New RADNICIRowChangeEvent(CType(e.Row,RADNICIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RADNICIRowDeletingEvent) Is Nothing) Then
                RaiseEvent RADNICIRowDeleting(Me, New RADNICIRowChangeEvent(CType(e.Row,RADNICIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRADNICIRow(ByVal row As RADNICIRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsGalsalio = New dsGalsalio()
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
            attribute2.FixedValue = "RADNICIDataTable"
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
    Partial Public Class NAKNADE_PLACADataTable
        Inherits Global.System.Data.TypedTableBase(Of NAKNADE_PLACARow)
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnSIFRA As Global.System.Data.DataColumn
        
        Private columnNAZIV As Global.System.Data.DataColumn
        
        Private columnNALOG_ZA_PLACANJE As Global.System.Data.DataColumn
        
        Private columnOSLOBODJENO_POSEBNOG_POREZA As Global.System.Data.DataColumn
        
        Private columnKOEFICIJENT_DOHOTKA As Global.System.Data.DataColumn
        
        Private columnBRUTO_NETO As Global.System.Data.DataColumn
        
        Private columnMINULI_RAD As Global.System.Data.DataColumn
        
        Private columnM4P As Global.System.Data.DataColumn
        
        Private columnVRSTA_PLACE As Global.System.Data.DataColumn
        
        Private columnREGOS_OSNOVAOSIGURANJA_CID As Global.System.Data.DataColumn
        
        Private columnREGOS_OSNOVAOSIGURANJA_SIFRA As Global.System.Data.DataColumn
        
        Private columnREGOS_OSNOVAOSIGURANJA_OPIS As Global.System.Data.DataColumn
        
        Private columnIDD_KOLONA As Global.System.Data.DataColumn
        
        Private columnID1_KOLONA As Global.System.Data.DataColumn
        
        Private columnUMANJENJE_PRIMITKA As Global.System.Data.DataColumn
        
        Private columnPAUSALNI_IZDATAK As Global.System.Data.DataColumn
        
        Private columnKONTO_OBVEZE_CID As Global.System.Data.DataColumn
        
        Private columnKONTO_OBVEZE As Global.System.Data.DataColumn
        
        Private columnKONTO_OBVEZE_OPIS As Global.System.Data.DataColumn
        
        Private columnKONTO_TROSKA_CID As Global.System.Data.DataColumn
        
        Private columnKONTO_TROSKA As Global.System.Data.DataColumn
        
        Private columnKONTO_TROSKA_OPIS As Global.System.Data.DataColumn
        
        Private columnER1 As Global.System.Data.DataColumn
        
        Private columnJOPPD_PRIMICI_SIFRA As Global.System.Data.DataColumn
        
        Private columnJOPPD_STJECATELJ_PRIMITKA_SIFRA As Global.System.Data.DataColumn
        
        Private columnJOPPD_OPCINA_RADA As Global.System.Data.DataColumn
        
        Private columnJOPPD_OZNAKA_MJESECA As Global.System.Data.DataColumn
        
        Private columnUSERCREATED As Global.System.Data.DataColumn
        
        Private columnDATECREATED As Global.System.Data.DataColumn
        
        Private columnUSERMODIFIED As Global.System.Data.DataColumn
        
        Private columnDATEMODIFIED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NAKNADE_PLACA"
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
        Public ReadOnly Property NALOG_ZA_PLACANJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNALOG_ZA_PLACANJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OSLOBODJENO_POSEBNOG_POREZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSLOBODJENO_POSEBNOG_POREZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KOEFICIJENT_DOHOTKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOEFICIJENT_DOHOTKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BRUTO_NETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRUTO_NETO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MINULI_RADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMINULI_RAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M4PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VRSTA_PLACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVRSTA_PLACE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REGOS_OSNOVAOSIGURANJA_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGOS_OSNOVAOSIGURANJA_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REGOS_OSNOVAOSIGURANJA_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGOS_OSNOVAOSIGURANJA_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REGOS_OSNOVAOSIGURANJA_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGOS_OSNOVAOSIGURANJA_OPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDD_KOLONAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDD_KOLONA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID1_KOLONAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1_KOLONA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UMANJENJE_PRIMITKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUMANJENJE_PRIMITKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PAUSALNI_IZDATAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAUSALNI_IZDATAK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KONTO_OBVEZE_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO_OBVEZE_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KONTO_OBVEZEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO_OBVEZE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KONTO_OBVEZE_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO_OBVEZE_OPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KONTO_TROSKA_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO_TROSKA_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KONTO_TROSKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO_TROSKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KONTO_TROSKA_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO_TROSKA_OPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnER1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOPPD_PRIMICI_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOPPD_PRIMICI_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOPPD_STJECATELJ_PRIMITKA_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOPPD_STJECATELJ_PRIMITKA_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOPPD_OPCINA_RADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOPPD_OPCINA_RADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOPPD_OZNAKA_MJESECAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOPPD_OZNAKA_MJESECA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USERCREATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSERCREATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATECREATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATECREATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USERMODIFIEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSERMODIFIED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATEMODIFIEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEMODIFIED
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NAKNADE_PLACARow
            Get
                Return CType(Me.Rows(index),NAKNADE_PLACARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAKNADE_PLACARowChanging As NAKNADE_PLACARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAKNADE_PLACARowChanged As NAKNADE_PLACARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAKNADE_PLACARowDeleting As NAKNADE_PLACARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAKNADE_PLACARowDeleted As NAKNADE_PLACARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNAKNADE_PLACARow(ByVal row As NAKNADE_PLACARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNAKNADE_PLACARow( _
                    ByVal SIFRA As String,  _
                    ByVal NAZIV As String,  _
                    ByVal NALOG_ZA_PLACANJE As Integer,  _
                    ByVal OSLOBODJENO_POSEBNOG_POREZA As Boolean,  _
                    ByVal KOEFICIJENT_DOHOTKA As Decimal,  _
                    ByVal BRUTO_NETO As String,  _
                    ByVal MINULI_RAD As Boolean,  _
                    ByVal M4P As String,  _
                    ByVal VRSTA_PLACE As String,  _
                    ByVal REGOS_OSNOVAOSIGURANJA_CID As Integer,  _
                    ByVal REGOS_OSNOVAOSIGURANJA_SIFRA As String,  _
                    ByVal REGOS_OSNOVAOSIGURANJA_OPIS As String,  _
                    ByVal IDD_KOLONA As Integer,  _
                    ByVal ID1_KOLONA As Integer,  _
                    ByVal UMANJENJE_PRIMITKA As Decimal,  _
                    ByVal PAUSALNI_IZDATAK As Decimal,  _
                    ByVal KONTO_OBVEZE_CID As Integer,  _
                    ByVal KONTO_OBVEZE As String,  _
                    ByVal KONTO_OBVEZE_OPIS As String,  _
                    ByVal KONTO_TROSKA_CID As Integer,  _
                    ByVal KONTO_TROSKA As String,  _
                    ByVal KONTO_TROSKA_OPIS As String,  _
                    ByVal ER1 As Boolean,  _
                    ByVal JOPPD_PRIMICI_SIFRA As String,  _
                    ByVal JOPPD_STJECATELJ_PRIMITKA_SIFRA As String,  _
                    ByVal JOPPD_OPCINA_RADA As Boolean,  _
                    ByVal JOPPD_OZNAKA_MJESECA As String,  _
                    ByVal USERCREATED As String,  _
                    ByVal DATECREATED As Date,  _
                    ByVal USERMODIFIED As String,  _
                    ByVal DATEMODIFIED As Date) As NAKNADE_PLACARow
            Dim rowNAKNADE_PLACARow As NAKNADE_PLACARow = CType(Me.NewRow,NAKNADE_PLACARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SIFRA, NAZIV, NALOG_ZA_PLACANJE, OSLOBODJENO_POSEBNOG_POREZA, KOEFICIJENT_DOHOTKA, BRUTO_NETO, MINULI_RAD, M4P, VRSTA_PLACE, REGOS_OSNOVAOSIGURANJA_CID, REGOS_OSNOVAOSIGURANJA_SIFRA, REGOS_OSNOVAOSIGURANJA_OPIS, IDD_KOLONA, ID1_KOLONA, UMANJENJE_PRIMITKA, PAUSALNI_IZDATAK, KONTO_OBVEZE_CID, KONTO_OBVEZE, KONTO_OBVEZE_OPIS, KONTO_TROSKA_CID, KONTO_TROSKA, KONTO_TROSKA_OPIS, ER1, JOPPD_PRIMICI_SIFRA, JOPPD_STJECATELJ_PRIMITKA_SIFRA, JOPPD_OPCINA_RADA, JOPPD_OZNAKA_MJESECA, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED}
            rowNAKNADE_PLACARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAKNADE_PLACARow)
            Return rowNAKNADE_PLACARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCID(ByVal CID As Integer) As NAKNADE_PLACARow
            Return CType(Me.Rows.Find(New Object() {CID}),NAKNADE_PLACARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NAKNADE_PLACADataTable = CType(MyBase.Clone,NAKNADE_PLACADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NAKNADE_PLACADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCID = MyBase.Columns("CID")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
            Me.columnNAZIV = MyBase.Columns("NAZIV")
            Me.columnNALOG_ZA_PLACANJE = MyBase.Columns("NALOG_ZA_PLACANJE")
            Me.columnOSLOBODJENO_POSEBNOG_POREZA = MyBase.Columns("OSLOBODJENO_POSEBNOG_POREZA")
            Me.columnKOEFICIJENT_DOHOTKA = MyBase.Columns("KOEFICIJENT_DOHOTKA")
            Me.columnBRUTO_NETO = MyBase.Columns("BRUTO_NETO")
            Me.columnMINULI_RAD = MyBase.Columns("MINULI_RAD")
            Me.columnM4P = MyBase.Columns("M4P")
            Me.columnVRSTA_PLACE = MyBase.Columns("VRSTA_PLACE")
            Me.columnREGOS_OSNOVAOSIGURANJA_CID = MyBase.Columns("REGOS_OSNOVAOSIGURANJA_CID")
            Me.columnREGOS_OSNOVAOSIGURANJA_SIFRA = MyBase.Columns("REGOS_OSNOVAOSIGURANJA_SIFRA")
            Me.columnREGOS_OSNOVAOSIGURANJA_OPIS = MyBase.Columns("REGOS_OSNOVAOSIGURANJA_OPIS")
            Me.columnIDD_KOLONA = MyBase.Columns("IDD_KOLONA")
            Me.columnID1_KOLONA = MyBase.Columns("ID1_KOLONA")
            Me.columnUMANJENJE_PRIMITKA = MyBase.Columns("UMANJENJE_PRIMITKA")
            Me.columnPAUSALNI_IZDATAK = MyBase.Columns("PAUSALNI_IZDATAK")
            Me.columnKONTO_OBVEZE_CID = MyBase.Columns("KONTO_OBVEZE_CID")
            Me.columnKONTO_OBVEZE = MyBase.Columns("KONTO_OBVEZE")
            Me.columnKONTO_OBVEZE_OPIS = MyBase.Columns("KONTO_OBVEZE_OPIS")
            Me.columnKONTO_TROSKA_CID = MyBase.Columns("KONTO_TROSKA_CID")
            Me.columnKONTO_TROSKA = MyBase.Columns("KONTO_TROSKA")
            Me.columnKONTO_TROSKA_OPIS = MyBase.Columns("KONTO_TROSKA_OPIS")
            Me.columnER1 = MyBase.Columns("ER1")
            Me.columnJOPPD_PRIMICI_SIFRA = MyBase.Columns("JOPPD_PRIMICI_SIFRA")
            Me.columnJOPPD_STJECATELJ_PRIMITKA_SIFRA = MyBase.Columns("JOPPD_STJECATELJ_PRIMITKA_SIFRA")
            Me.columnJOPPD_OPCINA_RADA = MyBase.Columns("JOPPD_OPCINA_RADA")
            Me.columnJOPPD_OZNAKA_MJESECA = MyBase.Columns("JOPPD_OZNAKA_MJESECA")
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
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
            Me.columnNAZIV = New Global.System.Data.DataColumn("NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV)
            Me.columnNALOG_ZA_PLACANJE = New Global.System.Data.DataColumn("NALOG_ZA_PLACANJE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNALOG_ZA_PLACANJE)
            Me.columnOSLOBODJENO_POSEBNOG_POREZA = New Global.System.Data.DataColumn("OSLOBODJENO_POSEBNOG_POREZA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSLOBODJENO_POSEBNOG_POREZA)
            Me.columnKOEFICIJENT_DOHOTKA = New Global.System.Data.DataColumn("KOEFICIJENT_DOHOTKA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOEFICIJENT_DOHOTKA)
            Me.columnBRUTO_NETO = New Global.System.Data.DataColumn("BRUTO_NETO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRUTO_NETO)
            Me.columnMINULI_RAD = New Global.System.Data.DataColumn("MINULI_RAD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMINULI_RAD)
            Me.columnM4P = New Global.System.Data.DataColumn("M4P", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM4P)
            Me.columnVRSTA_PLACE = New Global.System.Data.DataColumn("VRSTA_PLACE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTA_PLACE)
            Me.columnREGOS_OSNOVAOSIGURANJA_CID = New Global.System.Data.DataColumn("REGOS_OSNOVAOSIGURANJA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_OSNOVAOSIGURANJA_CID)
            Me.columnREGOS_OSNOVAOSIGURANJA_SIFRA = New Global.System.Data.DataColumn("REGOS_OSNOVAOSIGURANJA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_OSNOVAOSIGURANJA_SIFRA)
            Me.columnREGOS_OSNOVAOSIGURANJA_OPIS = New Global.System.Data.DataColumn("REGOS_OSNOVAOSIGURANJA_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_OSNOVAOSIGURANJA_OPIS)
            Me.columnIDD_KOLONA = New Global.System.Data.DataColumn("IDD_KOLONA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDD_KOLONA)
            Me.columnID1_KOLONA = New Global.System.Data.DataColumn("ID1_KOLONA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1_KOLONA)
            Me.columnUMANJENJE_PRIMITKA = New Global.System.Data.DataColumn("UMANJENJE_PRIMITKA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUMANJENJE_PRIMITKA)
            Me.columnPAUSALNI_IZDATAK = New Global.System.Data.DataColumn("PAUSALNI_IZDATAK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAUSALNI_IZDATAK)
            Me.columnKONTO_OBVEZE_CID = New Global.System.Data.DataColumn("KONTO_OBVEZE_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_OBVEZE_CID)
            Me.columnKONTO_OBVEZE = New Global.System.Data.DataColumn("KONTO_OBVEZE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_OBVEZE)
            Me.columnKONTO_OBVEZE_OPIS = New Global.System.Data.DataColumn("KONTO_OBVEZE_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_OBVEZE_OPIS)
            Me.columnKONTO_TROSKA_CID = New Global.System.Data.DataColumn("KONTO_TROSKA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_TROSKA_CID)
            Me.columnKONTO_TROSKA = New Global.System.Data.DataColumn("KONTO_TROSKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_TROSKA)
            Me.columnKONTO_TROSKA_OPIS = New Global.System.Data.DataColumn("KONTO_TROSKA_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_TROSKA_OPIS)
            Me.columnER1 = New Global.System.Data.DataColumn("ER1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnER1)
            Me.columnJOPPD_PRIMICI_SIFRA = New Global.System.Data.DataColumn("JOPPD_PRIMICI_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOPPD_PRIMICI_SIFRA)
            Me.columnJOPPD_STJECATELJ_PRIMITKA_SIFRA = New Global.System.Data.DataColumn("JOPPD_STJECATELJ_PRIMITKA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOPPD_STJECATELJ_PRIMITKA_SIFRA)
            Me.columnJOPPD_OPCINA_RADA = New Global.System.Data.DataColumn("JOPPD_OPCINA_RADA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOPPD_OPCINA_RADA)
            Me.columnJOPPD_OZNAKA_MJESECA = New Global.System.Data.DataColumn("JOPPD_OZNAKA_MJESECA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOPPD_OZNAKA_MJESECA)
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
            Me.columnSIFRA.AllowDBNull = false
            Me.columnSIFRA.MaxLength = 15
            Me.columnNAZIV.AllowDBNull = false
            Me.columnNAZIV.MaxLength = 50
            Me.columnNALOG_ZA_PLACANJE.AllowDBNull = false
            Me.columnOSLOBODJENO_POSEBNOG_POREZA.AllowDBNull = false
            Me.columnKOEFICIJENT_DOHOTKA.AllowDBNull = false
            Me.columnBRUTO_NETO.AllowDBNull = false
            Me.columnBRUTO_NETO.MaxLength = 5
            Me.columnMINULI_RAD.AllowDBNull = false
            Me.columnM4P.AllowDBNull = false
            Me.columnM4P.MaxLength = 3
            Me.columnVRSTA_PLACE.AllowDBNull = false
            Me.columnVRSTA_PLACE.MaxLength = 50
            Me.columnREGOS_OSNOVAOSIGURANJA_SIFRA.AllowDBNull = false
            Me.columnREGOS_OSNOVAOSIGURANJA_SIFRA.MaxLength = 2
            Me.columnREGOS_OSNOVAOSIGURANJA_OPIS.AllowDBNull = false
            Me.columnREGOS_OSNOVAOSIGURANJA_OPIS.MaxLength = 500
            Me.columnIDD_KOLONA.AllowDBNull = false
            Me.columnID1_KOLONA.AllowDBNull = false
            Me.columnUMANJENJE_PRIMITKA.AllowDBNull = false
            Me.columnPAUSALNI_IZDATAK.AllowDBNull = false
            Me.columnKONTO_OBVEZE.AllowDBNull = false
            Me.columnKONTO_OBVEZE.MaxLength = 15
            Me.columnKONTO_OBVEZE_OPIS.AllowDBNull = false
            Me.columnKONTO_OBVEZE_OPIS.MaxLength = 200
            Me.columnKONTO_TROSKA.AllowDBNull = false
            Me.columnKONTO_TROSKA.MaxLength = 15
            Me.columnKONTO_TROSKA_OPIS.AllowDBNull = false
            Me.columnKONTO_TROSKA_OPIS.MaxLength = 200
            Me.columnER1.AllowDBNull = false
            Me.columnJOPPD_PRIMICI_SIFRA.AllowDBNull = false
            Me.columnJOPPD_PRIMICI_SIFRA.MaxLength = 15
            Me.columnJOPPD_STJECATELJ_PRIMITKA_SIFRA.AllowDBNull = false
            Me.columnJOPPD_STJECATELJ_PRIMITKA_SIFRA.MaxLength = 15
            Me.columnJOPPD_OPCINA_RADA.AllowDBNull = false
            Me.columnJOPPD_OZNAKA_MJESECA.AllowDBNull = false
            Me.columnJOPPD_OZNAKA_MJESECA.MaxLength = 15
            Me.columnUSERCREATED.AllowDBNull = false
            Me.columnUSERCREATED.MaxLength = 50
            Me.columnDATECREATED.AllowDBNull = false
            Me.columnUSERMODIFIED.AllowDBNull = false
            Me.columnUSERMODIFIED.MaxLength = 50
            Me.columnDATEMODIFIED.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNAKNADE_PLACARow() As NAKNADE_PLACARow
            Return CType(Me.NewRow,NAKNADE_PLACARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAKNADE_PLACARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAKNADE_PLACARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NAKNADE_PLACARowChangedEvent) Is Nothing) Then
                RaiseEvent NAKNADE_PLACARowChanged(Me, New NAKNADE_PLACARowChangeEvent(CType(e.Row,NAKNADE_PLACARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NAKNADE_PLACARowChangingEvent) Is Nothing) Then
                RaiseEvent NAKNADE_PLACARowChanging(Me, New NAKNADE_PLACARowChangeEvent(CType(e.Row,NAKNADE_PLACARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NAKNADE_PLACARowDeletedEvent) Is Nothing) Then
                RaiseEvent NAKNADE_PLACARowDeleted(Me, New NAKNADE_PLACARowChangeEvent(CType(e.Row,NAKNADE_PLACARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NAKNADE_PLACARowDeletingEvent) Is Nothing) Then
                RaiseEvent NAKNADE_PLACARowDeleting(Me, New NAKNADE_PLACARowChangeEvent(CType(e.Row,NAKNADE_PLACARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNAKNADE_PLACARow(ByVal row As NAKNADE_PLACARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsGalsalio = New dsGalsalio()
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
            attribute2.FixedValue = "NAKNADE_PLACADataTable"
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
    Partial Public Class RADNICIRow
        Inherits Global.System.Data.DataRow
        
        Private tableRADNICI As RADNICIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRADNICI = CType(Me.Table,RADNICIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Return CType(Me(Me.tableRADNICI.CIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRADNICI.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIFRA() As String
            Get
                Return CType(Me(Me.tableRADNICI.SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IME() As String
            Get
                Return CType(Me(Me.tableRADNICI.IMEColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.IMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREZIME() As String
            Get
                Return CType(Me(Me.tableRADNICI.PREZIMEColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.PREZIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOEFICIJENT_SATA() As Decimal
            Get
                Return CType(Me(Me.tableRADNICI.KOEFICIJENT_SATAColumn),Decimal)
            End Get
            Set
                Me(Me.tableRADNICI.KOEFICIJENT_SATAColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NAKNADE_PLACARow
        Inherits Global.System.Data.DataRow
        
        Private tableNAKNADE_PLACA As NAKNADE_PLACADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAKNADE_PLACA = CType(Me.Table,NAKNADE_PLACADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.CIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIFRA() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAZIV() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NALOG_ZA_PLACANJE() As Integer
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.NALOG_ZA_PLACANJEColumn),Integer)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.NALOG_ZA_PLACANJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OSLOBODJENO_POSEBNOG_POREZA() As Boolean
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.OSLOBODJENO_POSEBNOG_POREZAColumn),Boolean)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.OSLOBODJENO_POSEBNOG_POREZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOEFICIJENT_DOHOTKA() As Decimal
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.KOEFICIJENT_DOHOTKAColumn),Decimal)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.KOEFICIJENT_DOHOTKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BRUTO_NETO() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.BRUTO_NETOColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.BRUTO_NETOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MINULI_RAD() As Boolean
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.MINULI_RADColumn),Boolean)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.MINULI_RADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M4P() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.M4PColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.M4PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRSTA_PLACE() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.VRSTA_PLACEColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.VRSTA_PLACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_OSNOVAOSIGURANJA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGOS_OSNOVAOSIGURANJA_CID' in table 'NAKNADE_PLACA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_OSNOVAOSIGURANJA_SIFRA() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_OSNOVAOSIGURANJA_OPIS() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_OPISColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDD_KOLONA() As Integer
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.IDD_KOLONAColumn),Integer)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.IDD_KOLONAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID1_KOLONA() As Integer
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.ID1_KOLONAColumn),Integer)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.ID1_KOLONAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UMANJENJE_PRIMITKA() As Decimal
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.UMANJENJE_PRIMITKAColumn),Decimal)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.UMANJENJE_PRIMITKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAUSALNI_IZDATAK() As Decimal
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.PAUSALNI_IZDATAKColumn),Decimal)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.PAUSALNI_IZDATAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KONTO_OBVEZE_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAKNADE_PLACA.KONTO_OBVEZE_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KONTO_OBVEZE_CID' in table 'NAKNADE_PLACA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.KONTO_OBVEZE_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KONTO_OBVEZE() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.KONTO_OBVEZEColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.KONTO_OBVEZEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KONTO_OBVEZE_OPIS() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.KONTO_OBVEZE_OPISColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.KONTO_OBVEZE_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KONTO_TROSKA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAKNADE_PLACA.KONTO_TROSKA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KONTO_TROSKA_CID' in table 'NAKNADE_PLACA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.KONTO_TROSKA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KONTO_TROSKA() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.KONTO_TROSKAColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.KONTO_TROSKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KONTO_TROSKA_OPIS() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.KONTO_TROSKA_OPISColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.KONTO_TROSKA_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER1() As Boolean
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.ER1Column),Boolean)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.ER1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOPPD_PRIMICI_SIFRA() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.JOPPD_PRIMICI_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.JOPPD_PRIMICI_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOPPD_STJECATELJ_PRIMITKA_SIFRA() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.JOPPD_STJECATELJ_PRIMITKA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.JOPPD_STJECATELJ_PRIMITKA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOPPD_OPCINA_RADA() As Boolean
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.JOPPD_OPCINA_RADAColumn),Boolean)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.JOPPD_OPCINA_RADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOPPD_OZNAKA_MJESECA() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.JOPPD_OZNAKA_MJESECAColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.JOPPD_OZNAKA_MJESECAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERCREATED() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.USERCREATEDColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.USERCREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATECREATED() As Date
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.DATECREATEDColumn),Date)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.DATECREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERMODIFIED() As String
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.USERMODIFIEDColumn),String)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.USERMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATEMODIFIED() As Date
            Get
                Return CType(Me(Me.tableNAKNADE_PLACA.DATEMODIFIEDColumn),Date)
            End Get
            Set
                Me(Me.tableNAKNADE_PLACA.DATEMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsREGOS_OSNOVAOSIGURANJA_CIDNull() As Boolean
            Return Me.IsNull(Me.tableNAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetREGOS_OSNOVAOSIGURANJA_CIDNull()
            Me(Me.tableNAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKONTO_OBVEZE_CIDNull() As Boolean
            Return Me.IsNull(Me.tableNAKNADE_PLACA.KONTO_OBVEZE_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKONTO_OBVEZE_CIDNull()
            Me(Me.tableNAKNADE_PLACA.KONTO_OBVEZE_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKONTO_TROSKA_CIDNull() As Boolean
            Return Me.IsNull(Me.tableNAKNADE_PLACA.KONTO_TROSKA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKONTO_TROSKA_CIDNull()
            Me(Me.tableNAKNADE_PLACA.KONTO_TROSKA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class RADNICIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RADNICIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As RADNICIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As RADNICIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class NAKNADE_PLACARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NAKNADE_PLACARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As NAKNADE_PLACARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As NAKNADE_PLACARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
