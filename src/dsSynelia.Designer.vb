Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSynelia"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSynelia
    Inherits Global.System.Data.DataSet
    
    Private tableSYNELIA_KASA_ZAG As SYNELIA_KASA_ZAGDataTable
    
    Private tableSYNELIA_KASA_STA As SYNELIA_KASA_STADataTable
    
    Private tableSYNELIA_ARTIKLI As SYNELIA_ARTIKLIDataTable
    
    Private tableSYNELIA_POREZI As SYNELIA_POREZIDataTable
    
    Private tableSYNELIA_SKLADISTA As SYNELIA_SKLADISTADataTable
    
    Private tableSYNELIA_PLACANJA As SYNELIA_PLACANJADataTable
    
    Private relationSYNELIA_KASA_ZAG_SYNELIA_KASA_STA As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SYNELIA_KASA_ZAG")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_KASA_ZAGDataTable(ds.Tables("SYNELIA_KASA_ZAG")))
            End If
            If (Not (ds.Tables("SYNELIA_KASA_STA")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_KASA_STADataTable(ds.Tables("SYNELIA_KASA_STA")))
            End If
            If (Not (ds.Tables("SYNELIA_ARTIKLI")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_ARTIKLIDataTable(ds.Tables("SYNELIA_ARTIKLI")))
            End If
            If (Not (ds.Tables("SYNELIA_POREZI")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_POREZIDataTable(ds.Tables("SYNELIA_POREZI")))
            End If
            If (Not (ds.Tables("SYNELIA_SKLADISTA")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_SKLADISTADataTable(ds.Tables("SYNELIA_SKLADISTA")))
            End If
            If (Not (ds.Tables("SYNELIA_PLACANJA")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_PLACANJADataTable(ds.Tables("SYNELIA_PLACANJA")))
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
    Public ReadOnly Property SYNELIA_KASA_ZAG() As SYNELIA_KASA_ZAGDataTable
        Get
            Return Me.tableSYNELIA_KASA_ZAG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SYNELIA_KASA_STA() As SYNELIA_KASA_STADataTable
        Get
            Return Me.tableSYNELIA_KASA_STA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SYNELIA_ARTIKLI() As SYNELIA_ARTIKLIDataTable
        Get
            Return Me.tableSYNELIA_ARTIKLI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SYNELIA_POREZI() As SYNELIA_POREZIDataTable
        Get
            Return Me.tableSYNELIA_POREZI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SYNELIA_SKLADISTA() As SYNELIA_SKLADISTADataTable
        Get
            Return Me.tableSYNELIA_SKLADISTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SYNELIA_PLACANJA() As SYNELIA_PLACANJADataTable
        Get
            Return Me.tableSYNELIA_PLACANJA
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
        Dim cln As dsSynelia = CType(MyBase.Clone,dsSynelia)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("SYNELIA_KASA_ZAG")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_KASA_ZAGDataTable(ds.Tables("SYNELIA_KASA_ZAG")))
            End If
            If (Not (ds.Tables("SYNELIA_KASA_STA")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_KASA_STADataTable(ds.Tables("SYNELIA_KASA_STA")))
            End If
            If (Not (ds.Tables("SYNELIA_ARTIKLI")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_ARTIKLIDataTable(ds.Tables("SYNELIA_ARTIKLI")))
            End If
            If (Not (ds.Tables("SYNELIA_POREZI")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_POREZIDataTable(ds.Tables("SYNELIA_POREZI")))
            End If
            If (Not (ds.Tables("SYNELIA_SKLADISTA")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_SKLADISTADataTable(ds.Tables("SYNELIA_SKLADISTA")))
            End If
            If (Not (ds.Tables("SYNELIA_PLACANJA")) Is Nothing) Then
                MyBase.Tables.Add(New SYNELIA_PLACANJADataTable(ds.Tables("SYNELIA_PLACANJA")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableSYNELIA_KASA_ZAG = CType(MyBase.Tables("SYNELIA_KASA_ZAG"),SYNELIA_KASA_ZAGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSYNELIA_KASA_ZAG) Is Nothing) Then
                Me.tableSYNELIA_KASA_ZAG.InitVars
            End If
        End If
        Me.tableSYNELIA_KASA_STA = CType(MyBase.Tables("SYNELIA_KASA_STA"),SYNELIA_KASA_STADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSYNELIA_KASA_STA) Is Nothing) Then
                Me.tableSYNELIA_KASA_STA.InitVars
            End If
        End If
        Me.tableSYNELIA_ARTIKLI = CType(MyBase.Tables("SYNELIA_ARTIKLI"),SYNELIA_ARTIKLIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSYNELIA_ARTIKLI) Is Nothing) Then
                Me.tableSYNELIA_ARTIKLI.InitVars
            End If
        End If
        Me.tableSYNELIA_POREZI = CType(MyBase.Tables("SYNELIA_POREZI"),SYNELIA_POREZIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSYNELIA_POREZI) Is Nothing) Then
                Me.tableSYNELIA_POREZI.InitVars
            End If
        End If
        Me.tableSYNELIA_SKLADISTA = CType(MyBase.Tables("SYNELIA_SKLADISTA"),SYNELIA_SKLADISTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSYNELIA_SKLADISTA) Is Nothing) Then
                Me.tableSYNELIA_SKLADISTA.InitVars
            End If
        End If
        Me.tableSYNELIA_PLACANJA = CType(MyBase.Tables("SYNELIA_PLACANJA"),SYNELIA_PLACANJADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSYNELIA_PLACANJA) Is Nothing) Then
                Me.tableSYNELIA_PLACANJA.InitVars
            End If
        End If
        Me.relationSYNELIA_KASA_ZAG_SYNELIA_KASA_STA = Me.Relations("SYNELIA_KASA_ZAG_SYNELIA_KASA_STA")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSynelia"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSynelia.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSYNELIA_KASA_ZAG = New SYNELIA_KASA_ZAGDataTable
        MyBase.Tables.Add(Me.tableSYNELIA_KASA_ZAG)
        Me.tableSYNELIA_KASA_STA = New SYNELIA_KASA_STADataTable
        MyBase.Tables.Add(Me.tableSYNELIA_KASA_STA)
        Me.tableSYNELIA_ARTIKLI = New SYNELIA_ARTIKLIDataTable
        MyBase.Tables.Add(Me.tableSYNELIA_ARTIKLI)
        Me.tableSYNELIA_POREZI = New SYNELIA_POREZIDataTable
        MyBase.Tables.Add(Me.tableSYNELIA_POREZI)
        Me.tableSYNELIA_SKLADISTA = New SYNELIA_SKLADISTADataTable
        MyBase.Tables.Add(Me.tableSYNELIA_SKLADISTA)
        Me.tableSYNELIA_PLACANJA = New SYNELIA_PLACANJADataTable
        MyBase.Tables.Add(Me.tableSYNELIA_PLACANJA)
        Me.relationSYNELIA_KASA_ZAG_SYNELIA_KASA_STA = New Global.System.Data.DataRelation("SYNELIA_KASA_ZAG_SYNELIA_KASA_STA", New Global.System.Data.DataColumn() {Me.tableSYNELIA_KASA_ZAG.CIDColumn}, New Global.System.Data.DataColumn() {Me.tableSYNELIA_KASA_STA.PARENT_CIDColumn}, false)
        Me.Relations.Add(Me.relationSYNELIA_KASA_ZAG_SYNELIA_KASA_STA)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSYNELIA_KASA_ZAG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSYNELIA_KASA_STA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSYNELIA_ARTIKLI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSYNELIA_POREZI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSYNELIA_SKLADISTA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSYNELIA_PLACANJA() As Boolean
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
        Dim ds As dsSynelia = New dsSynelia
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SYNELIA_KASA_ZAGDataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_KASA_ZAGRow)
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnBROJ As Global.System.Data.DataColumn
        
        Private columnBLAGAJNA As Global.System.Data.DataColumn
        
        Private columnDATUM As Global.System.Data.DataColumn
        
        Private columnPLACANJE_A_CID As Global.System.Data.DataColumn
        
        Private columnPLACANJE_A_SIFRA As Global.System.Data.DataColumn
        
        Private columnPLACANJE_A_IZNOS_BRUTO As Global.System.Data.DataColumn
        
        Private columnPLACANJE_A_POPUST As Global.System.Data.DataColumn
        
        Private columnPLACANJE_A_IZNOS As Global.System.Data.DataColumn
        
        Private columnPLACANJE_B_CID As Global.System.Data.DataColumn
        
        Private columnPLACANJE_B_SIFRA As Global.System.Data.DataColumn
        
        Private columnPLACANJE_B_IZNOS As Global.System.Data.DataColumn
        
        Private columnPLACANJE_B_POPUST As Global.System.Data.DataColumn
        
        Private columnPLACANJE_B_IZNOS_BRUTO As Global.System.Data.DataColumn
        
        Private columnPLACANJE_C_CID As Global.System.Data.DataColumn
        
        Private columnPLACANJE_C_SIFRA As Global.System.Data.DataColumn
        
        Private columnPLACANJE_C_IZNOS_BRUTO As Global.System.Data.DataColumn
        
        Private columnPLACANJE_C_POPUST As Global.System.Data.DataColumn
        
        Private columnPLACANJE_C_IZNOS As Global.System.Data.DataColumn
        
        Private columnIZNOS_RACUNA As Global.System.Data.DataColumn
        
        Private columnPLACANJE_POPUST As Global.System.Data.DataColumn
        
        Private columnUKUPNO As Global.System.Data.DataColumn
        
        Private columnVRSTA_PRODAJE As Global.System.Data.DataColumn
        
        Private columnVRSTA_RACUNA As Global.System.Data.DataColumn
        
        Private columnR1R2_RACUN As Global.System.Data.DataColumn
        
        Private columnPUTOVNICA As Global.System.Data.DataColumn
        
        Private columnBROJ_STOLA As Global.System.Data.DataColumn
        
        Private columnPARTNER_CID As Global.System.Data.DataColumn
        
        Private columnPARTNER As Global.System.Data.DataColumn
        
        Private columnPARTNER_NAZIV As Global.System.Data.DataColumn
        
        Private columnPARTNER_ADRESA As Global.System.Data.DataColumn
        
        Private columnPARTNER_KVART As Global.System.Data.DataColumn
        
        Private columnPARTNER_POSTA As Global.System.Data.DataColumn
        
        Private columnPARTNER_MJESTO As Global.System.Data.DataColumn
        
        Private columnPARTNER_ZUPANIJA As Global.System.Data.DataColumn
        
        Private columnPARTNER_DRZAVA As Global.System.Data.DataColumn
        
        Private columnPARTNER_MB As Global.System.Data.DataColumn
        
        Private columnPARTNER_OIB As Global.System.Data.DataColumn
        
        Private columnPARTNER_PDVID As Global.System.Data.DataColumn
        
        Private columnNARUDZBA As Global.System.Data.DataColumn
        
        Private columnNAPOMENA As Global.System.Data.DataColumn
        
        Private columnDATUM_ZAHTJEVA_ZA_FISKALIZACIJOM As Global.System.Data.DataColumn
        
        Private columnDATUM_FISKALIZACIJE As Global.System.Data.DataColumn
        
        Private columnZASTITNI_KOD As Global.System.Data.DataColumn
        
        Private columnJIR As Global.System.Data.DataColumn
        
        Private columnOPERATER As Global.System.Data.DataColumn
        
        Private columnVRIJEME_IZDAVANJA As Global.System.Data.DataColumn
        
        Private columnOPERATER_PREZIME_IME As Global.System.Data.DataColumn
        
        Private columnZATVOREN As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnSTATUSR As Global.System.Data.DataColumn
        
        Private columnJEDINICA As Global.System.Data.DataColumn
        
        Private columnZAPISNIK_CID As Global.System.Data.DataColumn
        
        Private columnTEMELJ_CID As Global.System.Data.DataColumn
        
        Private columnIMPORT_ID As Global.System.Data.DataColumn
        
        Private columnREPLICATION_ID As Global.System.Data.DataColumn
        
        Private columnPLACE_STA_CID As Global.System.Data.DataColumn
        
        Private columnSERIJSKI_BROJ As Global.System.Data.DataColumn
        
        Private columnUSERCREATED As Global.System.Data.DataColumn
        
        Private columnDATECREATED As Global.System.Data.DataColumn
        
        Private columnUSERMODIFIED As Global.System.Data.DataColumn
        
        Private columnDATEMODIFIED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SYNELIA_KASA_ZAG"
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
        Public ReadOnly Property BROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLAGAJNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLAGAJNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_A_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_A_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_A_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_A_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_A_IZNOS_BRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_A_IZNOS_BRUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_A_POPUSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_A_POPUST
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_KASA_ZAGRowChanging As SYNELIA_KASA_ZAGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_KASA_ZAGRowChanged As SYNELIA_KASA_ZAGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_KASA_ZAGRowDeleting As SYNELIA_KASA_ZAGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_KASA_ZAGRowDeleted As SYNELIA_KASA_ZAGRowChangeEventHandler
        
    End Class
    
End Class
