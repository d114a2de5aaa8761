Option Strict Off
Option Explicit On


Namespace dsGalsalioTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class NAKNADE_PLACATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "NAKNADE_PLACA"
            tableMapping.ColumnMappings.Add("CID", "CID")
            tableMapping.ColumnMappings.Add("SIFRA", "SIFRA")
            tableMapping.ColumnMappings.Add("NAZIV", "NAZIV")
            tableMapping.ColumnMappings.Add("NALOG_ZA_PLACANJE", "NALOG_ZA_PLACANJE")
            tableMapping.ColumnMappings.Add("OSLOBODJENO_POSEBNOG_POREZA", "OSLOBODJENO_POSEBNOG_POREZA")
            tableMapping.ColumnMappings.Add("KOEFICIJENT_DOHOTKA", "KOEFICIJENT_DOHOTKA")
            tableMapping.ColumnMappings.Add("BRUTO_NETO", "BRUTO_NETO")
            tableMapping.ColumnMappings.Add("MINULI_RAD", "MINULI_RAD")
            tableMapping.ColumnMappings.Add("M4P", "M4P")
            tableMapping.ColumnMappings.Add("VRSTA_PLACE", "VRSTA_PLACE")
            tableMapping.ColumnMappings.Add("REGOS_OSNOVAOSIGURANJA_CID", "REGOS_OSNOVAOSIGURANJA_CID")
            tableMapping.ColumnMappings.Add("REGOS_OSNOVAOSIGURANJA_SIFRA", "REGOS_OSNOVAOSIGURANJA_SIFRA")
            tableMapping.ColumnMappings.Add("REGOS_OSNOVAOSIGURANJA_OPIS", "REGOS_OSNOVAOSIGURANJA_OPIS")
            tableMapping.ColumnMappings.Add("IDD_KOLONA", "IDD_KOLONA")
            tableMapping.ColumnMappings.Add("ID1_KOLONA", "ID1_KOLONA")
            tableMapping.ColumnMappings.Add("UMANJENJE_PRIMITKA", "UMANJENJE_PRIMITKA")
            tableMapping.ColumnMappings.Add("PAUSALNI_IZDATAK", "PAUSALNI_IZDATAK")
            tableMapping.ColumnMappings.Add("KONTO_OBVEZE_CID", "KONTO_OBVEZE_CID")
            tableMapping.ColumnMappings.Add("KONTO_OBVEZE", "KONTO_OBVEZE")
            tableMapping.ColumnMappings.Add("KONTO_OBVEZE_OPIS", "KONTO_OBVEZE_OPIS")
            tableMapping.ColumnMappings.Add("KONTO_TROSKA_CID", "KONTO_TROSKA_CID")
            tableMapping.ColumnMappings.Add("KONTO_TROSKA", "KONTO_TROSKA")
            tableMapping.ColumnMappings.Add("KONTO_TROSKA_OPIS", "KONTO_TROSKA_OPIS")
            tableMapping.ColumnMappings.Add("ER1", "ER1")
            tableMapping.ColumnMappings.Add("JOPPD_PRIMICI_SIFRA", "JOPPD_PRIMICI_SIFRA")
            tableMapping.ColumnMappings.Add("JOPPD_STJECATELJ_PRIMITKA_SIFRA", "JOPPD_STJECATELJ_PRIMITKA_SIFRA")
            tableMapping.ColumnMappings.Add("JOPPD_OPCINA_RADA", "JOPPD_OPCINA_RADA")
            tableMapping.ColumnMappings.Add("JOPPD_OZNAKA_MJESECA", "JOPPD_OZNAKA_MJESECA")
            tableMapping.ColumnMappings.Add("USERCREATED", "USERCREATED")
            tableMapping.ColumnMappings.Add("DATECREATED", "DATECREATED")
            tableMapping.ColumnMappings.Add("USERMODIFIED", "USERMODIFIED")
            tableMapping.ColumnMappings.Add("DATEMODIFIED", "DATEMODIFIED")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.DominoConverter.My.MySettings.Default.GalsalioSpecificConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select NAKNADE_PLACA.CID, NAKNADE_PLACA.SIFRA, NAKNADE_PLACA.NAZIV, NAKNADE_PLAC"& _ 
                "A.NALOG_ZA_PLACANJE, NAKNADE_PLACA.OSLOBODJENO_POSEBNOG_POREZA, NAKNADE_PLACA.KO"& _ 
                "EFICIJENT_DOHOTKA, NAKNADE_PLACA.BRUTO_NETO, NAKNADE_PLACA.MINULI_RAD, NAKNADE_P"& _ 
                "LACA.M4P, NAKNADE_PLACA.VRSTA_PLACE, NAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_CID, N"& _ 
                "AKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_SIFRA, NAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_"& _ 
                "OPIS, NAKNADE_PLACA.IDD_KOLONA, NAKNADE_PLACA.ID1_KOLONA, NAKNADE_PLACA.UMANJENJ"& _ 
                "E_PRIMITKA, NAKNADE_PLACA.PAUSALNI_IZDATAK, NAKNADE_PLACA.KONTO_OBVEZE_CID, NAKN"& _ 
                "ADE_PLACA.KONTO_OBVEZE, NAKNADE_PLACA.KONTO_OBVEZE_OPIS, NAKNADE_PLACA.KONTO_TRO"& _ 
                "SKA_CID, NAKNADE_PLACA.KONTO_TROSKA, NAKNADE_PLACA.KONTO_TROSKA_OPIS, NAKNADE_PL"& _ 
                "ACA.ER1, NAKNADE_PLACA.JOPPD_PRIMICI_SIFRA, NAKNADE_PLACA.JOPPD_STJECATELJ_PRIMI"& _ 
                "TKA_SIFRA, NAKNADE_PLACA.JOPPD_OPCINA_RADA, NAKNADE_PLACA.JOPPD_OZNAKA_MJESECA, "& _ 
                "NAKNADE_PLACA.USERCREATED, NAKNADE_PLACA.DATECREATED, NAKNADE_PLACA.USERMODIFIED"& _ 
                ", NAKNADE_PLACA.DATEMODIFIED from NAKNADE_PLACA LEFT OUTER JOIN REGOS_OSNOVAOSIG"& _ 
                "URANJA REGOS_OSNOVAOSIGURANJA1 ON NAKNADE_PLACA.REGOS_OSNOVAOSIGURANJA_CID=REGOS"& _ 
                "_OSNOVAOSIGURANJA1.CID LEFT OUTER JOIN KONTA KONTA1 ON NAKNADE_PLACA.KONTO_OBVEZ"& _ 
                "E_CID=KONTA1.CID LEFT OUTER JOIN KONTA KONTA2 ON NAKNADE_PLACA.KONTO_TROSKA_CID="& _ 
                "KONTA2.CID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsGalsalio.NAKNADE_PLACADataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
