Namespace dsTelroFenTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PARTNERITableAdapter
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
            tableMapping.DataSetTable = "PARTNERI"
            tableMapping.ColumnMappings.Add("CID", "CID")
            tableMapping.ColumnMappings.Add("SIFRA", "SIFRA")
            tableMapping.ColumnMappings.Add("NAZIV", "NAZIV")
            tableMapping.ColumnMappings.Add("NAZIV2", "NAZIV2")
            tableMapping.ColumnMappings.Add("AKTIVAN", "AKTIVAN")
            tableMapping.ColumnMappings.Add("CLAN_GRUPACIJE", "CLAN_GRUPACIJE")
            tableMapping.ColumnMappings.Add("MB", "MB")
            tableMapping.ColumnMappings.Add("OIB", "OIB")
            tableMapping.ColumnMappings.Add("PDVID", "PDVID")
            tableMapping.ColumnMappings.Add("GLN", "GLN")
            tableMapping.ColumnMappings.Add("R1R2", "R1R2")
            tableMapping.ColumnMappings.Add("STRANAC", "STRANAC")
            tableMapping.ColumnMappings.Add("PRAVNI_SUBJEKT", "PRAVNI_SUBJEKT")
            tableMapping.ColumnMappings.Add("ADRESA", "ADRESA")
            tableMapping.ColumnMappings.Add("KVART_CID", "KVART_CID")
            tableMapping.ColumnMappings.Add("KVART_NAZIV", "KVART_NAZIV")
            tableMapping.ColumnMappings.Add("MJESTO_CID", "MJESTO_CID")
            tableMapping.ColumnMappings.Add("MJESTO", "MJESTO")
            tableMapping.ColumnMappings.Add("TELEFON", "TELEFON")
            tableMapping.ColumnMappings.Add("MOBITEL", "MOBITEL")
            tableMapping.ColumnMappings.Add("FAX", "FAX")
            tableMapping.ColumnMappings.Add("ZIRO", "ZIRO")
            tableMapping.ColumnMappings.Add("BANKA_CID", "BANKA_CID")
            tableMapping.ColumnMappings.Add("BANKA_SIFRA", "BANKA_SIFRA")
            tableMapping.ColumnMappings.Add("BANKA", "BANKA")
            tableMapping.ColumnMappings.Add("KONTAKT", "KONTAKT")
            tableMapping.ColumnMappings.Add("EMAIL", "EMAIL")
            tableMapping.ColumnMappings.Add("WWW", "WWW")
            tableMapping.ColumnMappings.Add("RABAT", "RABAT")
            tableMapping.ColumnMappings.Add("MINMARZA", "MINMARZA")
            tableMapping.ColumnMappings.Add("MATRICA_AKTIVNA", "MATRICA_AKTIVNA")
            tableMapping.ColumnMappings.Add("ODGODA", "ODGODA")
            tableMapping.ColumnMappings.Add("ODGODA_NABAVA", "ODGODA_NABAVA")
            tableMapping.ColumnMappings.Add("DOZVOLA_KASNJENJA", "DOZVOLA_KASNJENJA")
            tableMapping.ColumnMappings.Add("LIMIT_PLACANJA", "LIMIT_PLACANJA")
            tableMapping.ColumnMappings.Add("TUZENA", "TUZENA")
            tableMapping.ColumnMappings.Add("POREZNA_VRSTA", "POREZNA_VRSTA")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_CID", "PARENT_PARTNERI_CID")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_SIFRA", "PARENT_PARTNERI_SIFRA")
            tableMapping.ColumnMappings.Add("KOMERCIJALIST_CID", "KOMERCIJALIST_CID")
            tableMapping.ColumnMappings.Add("KOMERCIJALIST_SIFRA", "KOMERCIJALIST_SIFRA")
            tableMapping.ColumnMappings.Add("NAPOMENA", "NAPOMENA")
            tableMapping.ColumnMappings.Add("EKSTERNA_SIFRA", "EKSTERNA_SIFRA")
            tableMapping.ColumnMappings.Add("KREDITOR", "KREDITOR")
            tableMapping.ColumnMappings.Add("CJENIK_U_BODOVIMA", "CJENIK_U_BODOVIMA")
            tableMapping.ColumnMappings.Add("STRVALUTA", "STRVALUTA")
            tableMapping.ColumnMappings.Add("USERCREATED", "USERCREATED")
            tableMapping.ColumnMappings.Add("DATECREATED", "DATECREATED")
            tableMapping.ColumnMappings.Add("USERMODIFIED", "USERMODIFIED")
            tableMapping.ColumnMappings.Add("DATEMODIFIED", "DATEMODIFIED")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PARTNERI] WHERE (([CID] = @Original_CID) AND ([SIFRA] = @Original_SI"& _ 
                "FRA) AND ([NAZIV] = @Original_NAZIV) AND ([NAZIV2] = @Original_NAZIV2) AND ([AKT"& _ 
                "IVAN] = @Original_AKTIVAN) AND ([CLAN_GRUPACIJE] = @Original_CLAN_GRUPACIJE) AND"& _ 
                " ([MB] = @Original_MB) AND ([OIB] = @Original_OIB) AND ([PDVID] = @Original_PDVI"& _ 
                "D) AND ([GLN] = @Original_GLN) AND ([R1R2] = @Original_R1R2) AND ([STRANAC] = @Or"& _ 
                "iginal_STRANAC) AND ([PRAVNI_SUBJEKT] = @Original_PRAVNI_SUBJEKT) AND ([ADRESA] ="& _ 
                " @Original_ADRESA) AND ((@IsNull_KVART_CID = 1 AND [KVART_CID] IS NULL) OR ([KVA"& _ 
                "RT_CID] = @Original_KVART_CID)) AND ((@IsNull_KVART_NAZIV = 1 AND [KVART_NAZIV] "& _ 
                "IS NULL) OR ([KVART_NAZIV] = @Original_KVART_NAZIV)) AND ((@IsNull_MJESTO_CID = "& _ 
                "1 AND [MJESTO_CID] IS NULL) OR ([MJESTO_CID] = @Original_MJESTO_CID)) AND ([MJES"& _ 
                "TO] = @Original_MJESTO) AND ([TELEFON] = @Original_TELEFON) AND ([MOBITEL] = @Ori"& _ 
                "ginal_MOBITEL) AND ([FAX] = @Original_FAX) AND ([ZIRO] = @Original_ZIRO) AND ((@"& _ 
                "IsNull_BANKA_CID = 1 AND [BANKA_CID] IS NULL) OR ([BANKA_CID] = @Original_BANKA_"& _ 
                "CID)) AND ([BANKA_SIFRA] = @Original_BANKA_SIFRA) AND ([BANKA] = @Original_BANKA"& _ 
                ") AND ([KONTAKT] = @Original_KONTAKT) AND ([EMAIL] = @Original_EMAIL) AND ([WWW]"& _ 
                " = @Original_WWW) AND ([RABAT] = @Original_RABAT) AND ([MINMARZA] = @Original_MI"& _ 
                "NMARZA) AND ([MATRICA_AKTIVNA] = @Original_MATRICA_AKTIVNA) AND ([ODGODA] = @Ori"& _ 
                "ginal_ODGODA) AND ([ODGODA_NABAVA] = @Original_ODGODA_NABAVA) AND ([DOZVOLA_KASN"& _ 
                "JENJA] = @Original_DOZVOLA_KASNJENJA) AND ([LIMIT_PLACANJA] = @Original_LIMIT_PL"& _ 
                "ACANJA) AND ([TUZENA] = @Original_TUZENA) AND ([POREZNA_VRSTA] = @Original_POREZ"& _ 
                "NA_VRSTA) AND ((@IsNull_PARENT_PARTNERI_CID = 1 AND [PARENT_PARTNERI_CID] IS NULL"& _ 
                ") OR ([PARENT_PARTNERI_CID] = @Original_PARENT_PARTNERI_CID)) AND ([PARENT_PARTN"& _ 
                "ERI_SIFRA] = @Original_PARENT_PARTNERI_SIFRA) AND ((@IsNull_KOMERCIJALIST_CID = "& _ 
                "1 AND [KOMERCIJALIST_CID] IS NULL) OR ([KOMERCIJALIST_CID] = @Original_KOMERCIJA"& _ 
                "LIST_CID)) AND ([KOMERCIJALIST_SIFRA] = @Original_KOMERCIJALIST_SIFRA) AND ([EKS"& _ 
                "TERNA_SIFRA] = @Original_EKSTERNA_SIFRA) AND ([KREDITOR] = @Original_KREDITOR) A"& _ 
                "ND ([CJENIK_U_BODOVIMA] = @Original_CJENIK_U_BODOVIMA) AND ([STRVALUTA] = @Origin"& _ 
                "al_STRVALUTA) AND ([USERCREATED] = @Original_USERCREATED) AND ([DATECREATED] = @"& _ 
                "Original_DATECREATED) AND ([USERMODIFIED] = @Original_USERMODIFIED) AND ([DATEMO"& _ 
                "DIFIED] = @Original_DATEMODIFIED))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NAZIV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAZIV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NAZIV2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAZIV2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AKTIVAN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AKTIVAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CLAN_GRUPACIJE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CLAN_GRUPACIJE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OIB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OIB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PDVID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDVID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GLN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_R1R2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "R1R2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_STRANAC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STRANAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRAVNI_SUBJEKT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRAVNI_SUBJEKT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ADRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ADRESA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_KVART_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KVART_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KVART_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KVART_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_KVART_NAZIV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KVART_NAZIV", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KVART_NAZIV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KVART_NAZIV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MJESTO_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MJESTO_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MJESTO_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MJESTO_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MJESTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MJESTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TELEFON", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TELEFON", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MOBITEL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MOBITEL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FAX", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FAX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ZIRO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZIRO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BANKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKA_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BANKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKA_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BANKA_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKA_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BANKA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KONTAKT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KONTAKT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EMAIL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMAIL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WWW", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WWW", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RABAT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "RABAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MINMARZA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 2, "MINMARZA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MATRICA_AKTIVNA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MATRICA_AKTIVNA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ODGODA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ODGODA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ODGODA_NABAVA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ODGODA_NABAVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DOZVOLA_KASNJENJA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOZVOLA_KASNJENJA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LIMIT_PLACANJA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "LIMIT_PLACANJA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TUZENA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TUZENA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POREZNA_VRSTA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POREZNA_VRSTA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARENT_PARTNERI_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARENT_PARTNERI_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARENT_PARTNERI_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_KOMERCIJALIST_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KOMERCIJALIST_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KOMERCIJALIST_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EKSTERNA_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EKSTERNA_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KREDITOR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KREDITOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CJENIK_U_BODOVIMA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CJENIK_U_BODOVIMA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_STRVALUTA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STRVALUTA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USERCREATED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO PARTNERI (SIFRA, NAZIV, NAZIV2, AKTIVAN, CLAN_GRUPACIJE, MB, OIB, PDVI"& _ 
                "D, GLN, R1R2, STRANAC, PRAVNI_SUBJEKT, ADRESA, KVART_CID, KVART_NAZIV, MJESTO_CI"& _ 
                "D, MJESTO, TELEFON, MOBITEL, FAX, ZIRO, BANKA_CID, BANKA_SIFRA, BANKA, KONTAKT, "& _ 
                "EMAIL, WWW, RABAT, MINMARZA, MATRICA_AKTIVNA, ODGODA, ODGODA_NABAVA, DOZVOLA_KAS"& _ 
                "NJENJA, LIMIT_PLACANJA, TUZENA, POREZNA_VRSTA, PARENT_PARTNERI_CID, PARENT_PARTN"& _ 
                "ERI_SIFRA, KOMERCIJALIST_CID, KOMERCIJALIST_SIFRA, NAPOMENA, EKSTERNA_SIFRA, KRE"& _ 
                "DITOR, CJENIK_U_BODOVIMA, STRVALUTA, USERCREATED, DATECREATED, USERMODIFIED, DAT"& _ 
                "EMODIFIED) VALUES (@SIFRA, @NAZIV, @NAZIV2, @AKTIVAN, @CLAN_GRUPACIJE, @MB, @OIB"& _ 
                ", @PDVID, @GLN, @R1R2, @STRANAC, @PRAVNI_SUBJEKT, @ADRESA, @KVART_CID, @KVART_NA"& _ 
                "ZIV, @MJESTO_CID, @MJESTO, @TELEFON, @MOBITEL, @FAX, @ZIRO, @BANKA_CID, @BANKA_S"& _ 
                "IFRA, @BANKA, @KONTAKT, @EMAIL, @WWW, @RABAT, @MINMARZA, @MATRICA_AKTIVNA, @ODGO"& _ 
                "DA, @ODGODA_NABAVA, @DOZVOLA_KASNJENJA, @LIMIT_PLACANJA, @TUZENA, @POREZNA_VRSTA"& _ 
                ", @PARENT_PARTNERI_CID, @PARENT_PARTNERI_SIFRA, @KOMERCIJALIST_CID, @KOMERCIJALI"& _ 
                "ST_SIFRA, @NAPOMENA, @EKSTERNA_SIFRA, @KREDITOR, @CJENIK_U_BODOVIMA, @STRVALUTA,"& _ 
                " @USERCREATED, @DATECREATED, @USERMODIFIED, @DATEMODIFIED) ; SELECT CID, SIFRA, "& _ 
                "NAZIV, NAZIV2, AKTIVAN, CLAN_GRUPACIJE, MB, OIB, PDVID, GLN, R1R2, STRANAC, PRAV"& _ 
                "NI_SUBJEKT, ADRESA, KVART_CID, KVART_NAZIV, MJESTO_CID, MJESTO, TELEFON, MOBITEL"& _ 
                ", FAX, ZIRO, BANKA_CID, BANKA_SIFRA, BANKA, KONTAKT, EMAIL, WWW, RABAT, MINMARZA"& _ 
                ", MATRICA_AKTIVNA, ODGODA, ODGODA_NABAVA, DOZVOLA_KASNJENJA, LIMIT_PLACANJA, TUZ"& _ 
                "ENA, POREZNA_VRSTA, PARENT_PARTNERI_CID, PARENT_PARTNERI_SIFRA, KOMERCIJALIST_CI"& _ 
                "D, KOMERCIJALIST_SIFRA, NAPOMENA, EKSTERNA_SIFRA, KREDITOR, CJENIK_U_BODOVIMA, S"& _ 
                "TRVALUTA, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED FROM PARTNERI WHE"& _ 
                "RE (CID = @@IDENTITY)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAZIV", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NAZIV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAZIV2", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NAZIV2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AKTIVAN", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "AKTIVAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CLAN_GRUPACIJE", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "CLAN_GRUPACIJE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MB", Global.System.Data.SqlDbType.VarChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "MB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OIB", Global.System.Data.SqlDbType.VarChar, 11, Global.System.Data.ParameterDirection.Input, 0, 0, "OIB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDVID", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "PDVID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GLN", Global.System.Data.SqlDbType.VarChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "GLN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@R1R2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "R1R2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STRANAC", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "STRANAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRAVNI_SUBJEKT", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "PRAVNI_SUBJEKT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ADRESA", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ADRESA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KVART_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "KVART_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KVART_NAZIV", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "KVART_NAZIV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MJESTO_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MJESTO_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MJESTO", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MJESTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TELEFON", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "TELEFON", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MOBITEL", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MOBITEL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FAX", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "FAX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZIRO", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ZIRO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BANKA_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKA_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BANKA_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKA_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BANKA", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KONTAKT", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "KONTAKT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMAIL", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "EMAIL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WWW", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "WWW", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RABAT", Global.System.Data.SqlDbType.Decimal, 5, Global.System.Data.ParameterDirection.Input, 5, 2, "RABAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MINMARZA", Global.System.Data.SqlDbType.Decimal, 5, Global.System.Data.ParameterDirection.Input, 9, 2, "MINMARZA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MATRICA_AKTIVNA", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "MATRICA_AKTIVNA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODGODA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ODGODA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODGODA_NABAVA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ODGODA_NABAVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOZVOLA_KASNJENJA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DOZVOLA_KASNJENJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LIMIT_PLACANJA", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 12, 2, "LIMIT_PLACANJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TUZENA", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "TUZENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POREZNA_VRSTA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "POREZNA_VRSTA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_PARTNERI_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_PARTNERI_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KOMERCIJALIST_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KOMERCIJALIST_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAPOMENA", Global.System.Data.SqlDbType.Text, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "NAPOMENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EKSTERNA_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "EKSTERNA_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KREDITOR", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "KREDITOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CJENIK_U_BODOVIMA", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "CJENIK_U_BODOVIMA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STRVALUTA", Global.System.Data.SqlDbType.VarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "STRVALUTA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERCREATED", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATECREATED", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE PARTNERI SET SIFRA = @SIFRA, NAZIV = @NAZIV, NAZIV2 = @NAZIV2, AKTIVAN = @"& _ 
                "AKTIVAN, CLAN_GRUPACIJE = @CLAN_GRUPACIJE, MB = @MB, OIB = @OIB, PDVID = @PDVID,"& _ 
                " GLN = @GLN, R1R2 = @R1R2, STRANAC = @STRANAC, PRAVNI_SUBJEKT = @PRAVNI_SUBJEKT,"& _ 
                " ADRESA = @ADRESA, KVART_CID = @KVART_CID, KVART_NAZIV = @KVART_NAZIV, MJESTO_CI"& _ 
                "D = @MJESTO_CID, MJESTO = @MJESTO, TELEFON = @TELEFON, MOBITEL = @MOBITEL, FAX ="& _ 
                " @FAX, ZIRO = @ZIRO, BANKA_CID = @BANKA_CID, BANKA_SIFRA = @BANKA_SIFRA, BANKA ="& _ 
                " @BANKA, KONTAKT = @KONTAKT, EMAIL = @EMAIL, WWW = @WWW, RABAT = @RABAT, MINMAR"& _ 
                "ZA = @MINMARZA, MATRICA_AKTIVNA = @MATRICA_AKTIVNA, ODGODA = @ODGODA, ODGODA_NAB"& _ 
                "AVA = @ODGODA_NABAVA, DOZVOLA_KASNJENJA = @DOZVOLA_KASNJENJA, LIMIT_PLACANJA = @"& _ 
                "LIMIT_PLACANJA, TUZENA = @TUZENA, POREZNA_VRSTA = @POREZNA_VRSTA, PARENT_PARTNER"& _ 
                "I_CID = @PARENT_PARTNERI_CID, PARENT_PARTNERI_SIFRA = @PARENT_PARTNERI_SIFRA, KO"& _ 
                "MERCIJALIST_CID = @KOMERCIJALIST_CID, KOMERCIJALIST_SIFRA = @KOMERCIJALIST_SIFRA"& _ 
                ", NAPOMENA = @NAPOMENA, EKSTERNA_SIFRA = @EKSTERNA_SIFRA, KREDITOR = @KREDITOR, "& _ 
                "CJENIK_U_BODOVIMA = @CJENIK_U_BODOVIMA, STRVALUTA = @STRVALUTA, USERCREATED = @U"& _ 
                "SERCREATED, DATECREATED = @DATECREATED, USERMODIFIED = @USERMODIFIED, DATEMODIFI"& _ 
                "ED = @DATEMODIFIED WHERE (CID = @CID) ; SELECT CID, SIFRA, NAZIV, NAZIV2, AKTIVA"& _ 
                "N, CLAN_GRUPACIJE, MB, OIB, PDVID, GLN, R1R2, STRANAC, PRAVNI_SUBJEKT, ADRESA, K"& _ 
                "VART_CID, KVART_NAZIV, MJESTO_CID, MJESTO, TELEFON, MOBITEL, FAX, ZIRO, BANKA_CI"& _ 
                "D, BANKA_SIFRA, BANKA, KONTAKT, EMAIL, WWW, RABAT, MINMARZA, MATRICA_AKTIVNA, OD"& _ 
                "GODA, ODGODA_NABAVA, DOZVOLA_KASNJENJA, LIMIT_PLACANJA, TUZENA, POREZNA_VRSTA, P"& _ 
                "ARENT_PARTNERI_CID, PARENT_PARTNERI_SIFRA, KOMERCIJALIST_CID, KOMERCIJALIST_SIFR"& _ 
                "A, NAPOMENA, EKSTERNA_SIFRA, KREDITOR, CJENIK_U_BODOVIMA, STRVALUTA, USERCREATED"& _ 
                ", DATECREATED, USERMODIFIED, DATEMODIFIED FROM PARTNERI WHERE (CID = @Original_C"& _ 
                "ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAZIV", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NAZIV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAZIV2", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NAZIV2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AKTIVAN", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "AKTIVAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CLAN_GRUPACIJE", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "CLAN_GRUPACIJE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MB", Global.System.Data.SqlDbType.VarChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "MB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OIB", Global.System.Data.SqlDbType.VarChar, 11, Global.System.Data.ParameterDirection.Input, 0, 0, "OIB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDVID", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "PDVID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GLN", Global.System.Data.SqlDbType.VarChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "GLN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@R1R2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "R1R2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STRANAC", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "STRANAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRAVNI_SUBJEKT", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "PRAVNI_SUBJEKT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ADRESA", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ADRESA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KVART_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "KVART_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KVART_NAZIV", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "KVART_NAZIV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MJESTO_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MJESTO_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MJESTO", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MJESTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TELEFON", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "TELEFON", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MOBITEL", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MOBITEL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FAX", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "FAX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZIRO", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ZIRO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BANKA_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKA_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BANKA_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKA_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BANKA", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KONTAKT", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "KONTAKT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMAIL", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "EMAIL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WWW", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "WWW", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RABAT", Global.System.Data.SqlDbType.Decimal, 5, Global.System.Data.ParameterDirection.Input, 5, 2, "RABAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MINMARZA", Global.System.Data.SqlDbType.Decimal, 5, Global.System.Data.ParameterDirection.Input, 9, 2, "MINMARZA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MATRICA_AKTIVNA", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "MATRICA_AKTIVNA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODGODA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ODGODA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODGODA_NABAVA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ODGODA_NABAVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOZVOLA_KASNJENJA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DOZVOLA_KASNJENJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LIMIT_PLACANJA", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 12, 2, "LIMIT_PLACANJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TUZENA", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "TUZENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POREZNA_VRSTA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "POREZNA_VRSTA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_PARTNERI_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_PARTNERI_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KOMERCIJALIST_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KOMERCIJALIST_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAPOMENA", Global.System.Data.SqlDbType.Text, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "NAPOMENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EKSTERNA_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "EKSTERNA_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KREDITOR", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "KREDITOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CJENIK_U_BODOVIMA", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "CJENIK_U_BODOVIMA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STRVALUTA", Global.System.Data.SqlDbType.VarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "STRVALUTA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERCREATED", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATECREATED", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TelroFen_SpecificConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select PARTNERI.CID, PARTNERI.SIFRA, PARTNERI.NAZIV, PARTNERI.NAZIV2, PARTNERI.A"& _ 
                "KTIVAN, PARTNERI.CLAN_GRUPACIJE, PARTNERI.MB, PARTNERI.OIB, PARTNERI.PDVID, PART"& _ 
                "NERI.GLN, PARTNERI.R1R2, PARTNERI.STRANAC, PARTNERI.PRAVNI_SUBJEKT, PARTNERI.ADRE"& _ 
                "SA, PARTNERI.KVART_CID, PARTNERI.KVART_NAZIV, PARTNERI.MJESTO_CID, PARTNERI.MJES"& _ 
                "TO, PARTNERI.TELEFON, PARTNERI.MOBITEL, PARTNERI.FAX, PARTNERI.ZIRO, PARTNERI.BAN"& _ 
                "KA_CID, PARTNERI.BANKA_SIFRA, PARTNERI.BANKA, PARTNERI.KONTAKT, PARTNERI.EMAIL, P"& _ 
                "ARTNERI.WWW, PARTNERI.RABAT, PARTNERI.MINMARZA, PARTNERI.MATRICA_AKTIVNA, PARTNER"& _ 
                "I.ODGODA, PARTNERI.ODGODA_NABAVA, PARTNERI.DOZVOLA_KASNJENJA, PARTNERI.LIMIT_PLAC"& _ 
                "ANJA, PARTNERI.TUZENA, PARTNERI.POREZNA_VRSTA, PARTNERI.PARENT_PARTNERI_CID, PART"& _ 
                "NERI.PARENT_PARTNERI_SIFRA, PARTNERI.KOMERCIJALIST_CID, PARTNERI.KOMERCIJALIST_SI"& _ 
                "FRA, PARTNERI.NAPOMENA, PARTNERI.EKSTERNA_SIFRA, PARTNERI.KREDITOR, PARTNERI.CJEN"& _ 
                "IK_U_BODOVIMA, PARTNERI.STRVALUTA, PARTNERI.USERCREATED, PARTNERI.DATECREATED, P"& _ 
                "ARTNERI.USERMODIFIED, PARTNERI.DATEMODIFIED from PARTNERI"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "Select PARTNERI.CID, PARTNERI.SIFRA, PARTNERI.NAZIV, PARTNERI.NAZIV2, PARTNERI.A"& _ 
                "KTIVAN, PARTNERI.CLAN_GRUPACIJE, PARTNERI.MB, PARTNERI.OIB, PARTNERI.PDVID, PART"& _ 
                "NERI.GLN, PARTNERI.R1R2, PARTNERI.STRANAC, PARTNERI.PRAVNI_SUBJEKT, PARTNERI.ADRE"& _ 
                "SA, PARTNERI.KVART_CID, PARTNERI.KVART_NAZIV, PARTNERI.MJESTO_CID, PARTNERI.MJES"& _ 
                "TO, PARTNERI.TELEFON, PARTNERI.MOBITEL, PARTNERI.FAX, PARTNERI.ZIRO, PARTNERI.BAN"& _ 
                "KA_CID, PARTNERI.BANKA_SIFRA, PARTNERI.BANKA, PARTNERI.KONTAKT, PARTNERI.EMAIL, P"& _ 
                "ARTNERI.WWW, PARTNERI.RABAT, PARTNERI.MINMARZA, PARTNERI.MATRICA_AKTIVNA, PARTNER"& _ 
                "I.ODGODA, PARTNERI.ODGODA_NABAVA, PARTNERI.DOZVOLA_KASNJENJA, PARTNERI.LIMIT_PLAC"& _ 
                "ANJA, PARTNERI.TUZENA, PARTNERI.POREZNA_VRSTA, PARTNERI.PARENT_PARTNERI_CID, PART"& _ 
                "NERI.PARENT_PARTNERI_SIFRA, PARTNERI.KOMERCIJALIST_CID, PARTNERI.KOMERCIJALIST_SI"& _ 
                "FRA, PARTNERI.NAPOMENA, PARTNERI.EKSTERNA_SIFRA, PARTNERI.KREDITOR, PARTNERI.CJEN"& _ 
                "IK_U_BODOVIMA, PARTNERI.STRVALUTA, PARTNERI.USERCREATED, PARTNERI.DATECREATED, P"& _ 
                "ARTNERI.USERMODIFIED, PARTNERI.DATEMODIFIED from PARTNERI WHERE OIB=@OIB AND PART"& _ 
                "NERI.PARENT_PARTNERI_CID IS NULL"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OIB", Global.System.Data.SqlDbType.VarChar, 11, Global.System.Data.ParameterDirection.Input, 0, 0, "OIB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "Select PARTNERI.CID, PARTNERI.SIFRA, PARTNERI.NAZIV, PARTNERI.NAZIV2, PARTNERI.A"& _ 
                "KTIVAN, PARTNERI.CLAN_GRUPACIJE, PARTNERI.MB, PARTNERI.OIB, PARTNERI.PDVID, PART"& _ 
                "NERI.GLN, PARTNERI.R1R2, PARTNERI.STRANAC, PARTNERI.PRAVNI_SUBJEKT, PARTNERI.ADRE"& _ 
                "SA, PARTNERI.KVART_CID, PARTNERI.KVART_NAZIV, PARTNERI.MJESTO_CID, PARTNERI.MJES"& _ 
                "TO, PARTNERI.TELEFON, PARTNERI.MOBITEL, PARTNERI.FAX, PARTNERI.ZIRO, PARTNERI.BAN"& _ 
                "KA_CID, PARTNERI.BANKA_SIFRA, PARTNERI.BANKA, PARTNERI.KONTAKT, PARTNERI.EMAIL, P"& _ 
                "ARTNERI.WWW, PARTNERI.RABAT, PARTNERI.MINMARZA, PARTNERI.MATRICA_AKTIVNA, PARTNER"& _ 
                "I.ODGODA, PARTNERI.ODGODA_NABAVA, PARTNERI.DOZVOLA_KASNJENJA, PARTNERI.LIMIT_PLAC"& _ 
                "ANJA, PARTNERI.TUZENA, PARTNERI.POREZNA_VRSTA, PARTNERI.PARENT_PARTNERI_CID, PART"& _ 
                "NERI.PARENT_PARTNERI_SIFRA, PARTNERI.KOMERCIJALIST_CID, PARTNERI.KOMERCIJALIST_SI"& _ 
                "FRA, PARTNERI.NAPOMENA, PARTNERI.EKSTERNA_SIFRA, PARTNERI.KREDITOR, PARTNERI.CJEN"& _ 
                "IK_U_BODOVIMA, PARTNERI.STRVALUTA, PARTNERI.USERCREATED, PARTNERI.DATECREATED, P"& _ 
                "ARTNERI.USERMODIFIED, PARTNERI.DATEMODIFIED from PARTNERI WHERE PDVID=@PDVID AND"& _ 
                " PARTNERI.PARENT_PARTNERI_CID IS NULL"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDVID", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "PDVID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsTelroFen.PARTNERIDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillUsingOIB(ByVal dataTable As dsTelroFen.PARTNERIDataTable, ByVal OIB As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (OIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OIB")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(OIB,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillUsingPDVID(ByVal dataTable As dsTelroFen.PARTNERIDataTable, ByVal PDVID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (PDVID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PDVID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PDVID,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsTelroFen.PARTNERIDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsTelroFen) As Integer
            Return Me.Adapter.Update(dataSet, "PARTNERI")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_CID As Integer,  _
                    ByVal Original_SIFRA As String,  _
                    ByVal Original_NAZIV As String,  _
                    ByVal Original_NAZIV2 As String,  _
                    ByVal Original_AKTIVAN As Boolean,  _
                    ByVal Original_CLAN_GRUPACIJE As Boolean,  _
                    ByVal Original_MB As String,  _
                    ByVal Original_OIB As String,  _
                    ByVal Original_PDVID As String,  _
                    ByVal Original_GLN As String,  _
                    ByVal Original_R1R2 As Integer,  _
                    ByVal Original_STRANAC As Boolean,  _
                    ByVal Original_PRAVNI_SUBJEKT As String,  _
                    ByVal Original_ADRESA As String,  _
                    ByVal Original_KVART_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KVART_NAZIV As String,  _
                    ByVal Original_MJESTO_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MJESTO As String,  _
                    ByVal Original_TELEFON As String,  _
                    ByVal Original_MOBITEL As String,  _
                    ByVal Original_FAX As String,  _
                    ByVal Original_ZIRO As String,  _
                    ByVal Original_BANKA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BANKA_SIFRA As String,  _
                    ByVal Original_BANKA As String,  _
                    ByVal Original_KONTAKT As String,  _
                    ByVal Original_EMAIL As String,  _
                    ByVal Original_WWW As String,  _
                    ByVal Original_RABAT As Decimal,  _
                    ByVal Original_MINMARZA As Decimal,  _
                    ByVal Original_MATRICA_AKTIVNA As Boolean,  _
                    ByVal Original_ODGODA As Integer,  _
                    ByVal Original_ODGODA_NABAVA As Integer,  _
                    ByVal Original_DOZVOLA_KASNJENJA As Integer,  _
                    ByVal Original_LIMIT_PLACANJA As Decimal,  _
                    ByVal Original_TUZENA As Boolean,  _
                    ByVal Original_POREZNA_VRSTA As Integer,  _
                    ByVal Original_PARENT_PARTNERI_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PARENT_PARTNERI_SIFRA As String,  _
                    ByVal Original_KOMERCIJALIST_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KOMERCIJALIST_SIFRA As String,  _
                    ByVal Original_EKSTERNA_SIFRA As String,  _
                    ByVal Original_KREDITOR As Boolean,  _
                    ByVal Original_CJENIK_U_BODOVIMA As Boolean,  _
                    ByVal Original_STRVALUTA As String,  _
                    ByVal Original_USERCREATED As String,  _
                    ByVal Original_DATECREATED As Date,  _
                    ByVal Original_USERMODIFIED As String,  _
                    ByVal Original_DATEMODIFIED As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CID,Integer)
            If (Original_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_SIFRA,String)
            End If
            If (Original_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NAZIV")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_NAZIV,String)
            End If
            If (Original_NAZIV2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NAZIV2")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_NAZIV2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AKTIVAN,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_CLAN_GRUPACIJE,Boolean)
            If (Original_MB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MB")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_MB,String)
            End If
            If (Original_OIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OIB")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_OIB,String)
            End If
            If (Original_PDVID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PDVID")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PDVID,String)
            End If
            If (Original_GLN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GLN")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_GLN,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_R1R2,Integer)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_STRANAC,Boolean)
            If (Original_PRAVNI_SUBJEKT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PRAVNI_SUBJEKT")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_PRAVNI_SUBJEKT,String)
            End If
            If (Original_ADRESA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ADRESA")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_ADRESA,String)
            End If
            If (Original_KVART_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_KVART_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_KVART_NAZIV Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_KVART_NAZIV,String)
            End If
            If (Original_MJESTO_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_MJESTO_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_MJESTO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MJESTO")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_MJESTO,String)
            End If
            If (Original_TELEFON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TELEFON")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_TELEFON,String)
            End If
            If (Original_MOBITEL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MOBITEL")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_MOBITEL,String)
            End If
            If (Original_FAX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FAX")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_FAX,String)
            End If
            If (Original_ZIRO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ZIRO")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_ZIRO,String)
            End If
            If (Original_BANKA_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_BANKA_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_BANKA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BANKA_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_BANKA_SIFRA,String)
            End If
            If (Original_BANKA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BANKA")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_BANKA,String)
            End If
            If (Original_KONTAKT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KONTAKT")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_KONTAKT,String)
            End If
            If (Original_EMAIL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMAIL")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_EMAIL,String)
            End If
            If (Original_WWW Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WWW")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_WWW,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_RABAT,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_MINMARZA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_MATRICA_AKTIVNA,Boolean)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_ODGODA,Integer)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_ODGODA_NABAVA,Integer)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_DOZVOLA_KASNJENJA,Integer)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_LIMIT_PLACANJA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_TUZENA,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_POREZNA_VRSTA,Integer)
            If (Original_PARENT_PARTNERI_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_PARENT_PARTNERI_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_PARENT_PARTNERI_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARENT_PARTNERI_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_PARENT_PARTNERI_SIFRA,String)
            End If
            If (Original_KOMERCIJALIST_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_KOMERCIJALIST_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_KOMERCIJALIST_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KOMERCIJALIST_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_KOMERCIJALIST_SIFRA,String)
            End If
            If (Original_EKSTERNA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EKSTERNA_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_EKSTERNA_SIFRA,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_KREDITOR,Boolean)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_CJENIK_U_BODOVIMA,Boolean)
            If (Original_STRVALUTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_STRVALUTA")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_STRVALUTA,String)
            End If
            If (Original_USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERCREATED")
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_USERCREATED,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_DATECREATED,Date)
            If (Original_USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERMODIFIED")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_USERMODIFIED,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_DATEMODIFIED,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal SIFRA As String,  _
                    ByVal NAZIV As String,  _
                    ByVal NAZIV2 As String,  _
                    ByVal AKTIVAN As Boolean,  _
                    ByVal CLAN_GRUPACIJE As Boolean,  _
                    ByVal MB As String,  _
                    ByVal OIB As String,  _
                    ByVal PDVID As String,  _
                    ByVal GLN As String,  _
                    ByVal R1R2 As Integer,  _
                    ByVal STRANAC As Boolean,  _
                    ByVal PRAVNI_SUBJEKT As String,  _
                    ByVal ADRESA As String,  _
                    ByVal KVART_CID As Global.System.Nullable(Of Integer),  _
                    ByVal KVART_NAZIV As String,  _
                    ByVal MJESTO_CID As Global.System.Nullable(Of Integer),  _
                    ByVal MJESTO As String,  _
                    ByVal TELEFON As String,  _
                    ByVal MOBITEL As String,  _
                    ByVal FAX As String,  _
                    ByVal ZIRO As String,  _
                    ByVal BANKA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal BANKA_SIFRA As String,  _
                    ByVal BANKA As String,  _
                    ByVal KONTAKT As String,  _
                    ByVal EMAIL As String,  _
                    ByVal WWW As String,  _
                    ByVal RABAT As Decimal,  _
                    ByVal MINMARZA As Decimal,  _
                    ByVal MATRICA_AKTIVNA As Boolean,  _
                    ByVal ODGODA As Integer,  _
                    ByVal ODGODA_NABAVA As Integer,  _
                    ByVal DOZVOLA_KASNJENJA As Integer,  _
                    ByVal LIMIT_PLACANJA As Decimal,  _
                    ByVal TUZENA As Boolean,  _
                    ByVal POREZNA_VRSTA As Integer,  _
                    ByVal PARENT_PARTNERI_CID As Global.System.Nullable(Of Integer),  _
                    ByVal PARENT_PARTNERI_SIFRA As String,  _
                    ByVal KOMERCIJALIST_CID As Global.System.Nullable(Of Integer),  _
                    ByVal KOMERCIJALIST_SIFRA As String,  _
                    ByVal NAPOMENA As String,  _
                    ByVal EKSTERNA_SIFRA As String,  _
                    ByVal KREDITOR As Boolean,  _
                    ByVal CJENIK_U_BODOVIMA As Boolean,  _
                    ByVal STRVALUTA As String,  _
                    ByVal USERCREATED As String,  _
                    ByVal DATECREATED As Date,  _
                    ByVal USERMODIFIED As String,  _
                    ByVal DATEMODIFIED As Date) As Integer
            If (SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(SIFRA,String)
            End If
            If (NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAZIV")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NAZIV,String)
            End If
            If (NAZIV2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAZIV2")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NAZIV2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(AKTIVAN,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(CLAN_GRUPACIJE,Boolean)
            If (MB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MB")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MB,String)
            End If
            If (OIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OIB")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(OIB,String)
            End If
            If (PDVID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PDVID")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PDVID,String)
            End If
            If (GLN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GLN")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(GLN,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(R1R2,Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(STRANAC,Boolean)
            If (PRAVNI_SUBJEKT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PRAVNI_SUBJEKT")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PRAVNI_SUBJEKT,String)
            End If
            If (ADRESA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ADRESA")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ADRESA,String)
            End If
            If (KVART_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(KVART_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (KVART_NAZIV Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(KVART_NAZIV,String)
            End If
            If (MJESTO_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MJESTO_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MJESTO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MJESTO")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MJESTO,String)
            End If
            If (TELEFON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TELEFON")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(TELEFON,String)
            End If
            If (MOBITEL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MOBITEL")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MOBITEL,String)
            End If
            If (FAX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FAX")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(FAX,String)
            End If
            If (ZIRO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ZIRO")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ZIRO,String)
            End If
            If (BANKA_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(BANKA_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BANKA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BANKA_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(BANKA_SIFRA,String)
            End If
            If (BANKA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BANKA")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(BANKA,String)
            End If
            If (KONTAKT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KONTAKT")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(KONTAKT,String)
            End If
            If (EMAIL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMAIL")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(EMAIL,String)
            End If
            If (WWW Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WWW")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(WWW,String)
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(RABAT,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(MINMARZA,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(MATRICA_AKTIVNA,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(ODGODA,Integer)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(ODGODA_NABAVA,Integer)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(DOZVOLA_KASNJENJA,Integer)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(LIMIT_PLACANJA,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(TUZENA,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(POREZNA_VRSTA,Integer)
            If (PARENT_PARTNERI_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PARENT_PARTNERI_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (PARENT_PARTNERI_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARENT_PARTNERI_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PARENT_PARTNERI_SIFRA,String)
            End If
            If (KOMERCIJALIST_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(KOMERCIJALIST_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (KOMERCIJALIST_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KOMERCIJALIST_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(KOMERCIJALIST_SIFRA,String)
            End If
            If (NAPOMENA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAPOMENA")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(NAPOMENA,String)
            End If
            If (EKSTERNA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EKSTERNA_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(EKSTERNA_SIFRA,String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(KREDITOR,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(CJENIK_U_BODOVIMA,Boolean)
            If (STRVALUTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("STRVALUTA")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(STRVALUTA,String)
            End If
            If (USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERCREATED")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(USERCREATED,String)
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(DATECREATED,Date)
            If (USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERMODIFIED")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(USERMODIFIED,String)
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(DATEMODIFIED,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal SIFRA As String,  _
                    ByVal NAZIV As String,  _
                    ByVal NAZIV2 As String,  _
                    ByVal AKTIVAN As Boolean,  _
                    ByVal CLAN_GRUPACIJE As Boolean,  _
                    ByVal MB As String,  _
                    ByVal OIB As String,  _
                    ByVal PDVID As String,  _
                    ByVal GLN As String,  _
                    ByVal R1R2 As Integer,  _
                    ByVal STRANAC As Boolean,  _
                    ByVal PRAVNI_SUBJEKT As String,  _
                    ByVal ADRESA As String,  _
                    ByVal KVART_CID As Global.System.Nullable(Of Integer),  _
                    ByVal KVART_NAZIV As String,  _
                    ByVal MJESTO_CID As Global.System.Nullable(Of Integer),  _
                    ByVal MJESTO As String,  _
                    ByVal TELEFON As String,  _
                    ByVal MOBITEL As String,  _
                    ByVal FAX As String,  _
                    ByVal ZIRO As String,  _
                    ByVal BANKA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal BANKA_SIFRA As String,  _
                    ByVal BANKA As String,  _
                    ByVal KONTAKT As String,  _
                    ByVal EMAIL As String,  _
                    ByVal WWW As String,  _
                    ByVal RABAT As Decimal,  _
                    ByVal MINMARZA As Decimal,  _
                    ByVal MATRICA_AKTIVNA As Boolean,  _
                    ByVal ODGODA As Integer,  _
                    ByVal ODGODA_NABAVA As Integer,  _
                    ByVal DOZVOLA_KASNJENJA As Integer,  _
                    ByVal LIMIT_PLACANJA As Decimal,  _
                    ByVal TUZENA As Boolean,  _
                    ByVal POREZNA_VRSTA As Integer,  _
                    ByVal PARENT_PARTNERI_CID As Global.System.Nullable(Of Integer),  _
                    ByVal PARENT_PARTNERI_SIFRA As String,  _
                    ByVal KOMERCIJALIST_CID As Global.System.Nullable(Of Integer),  _
                    ByVal KOMERCIJALIST_SIFRA As String,  _
                    ByVal NAPOMENA As String,  _
                    ByVal EKSTERNA_SIFRA As String,  _
                    ByVal KREDITOR As Boolean,  _
                    ByVal CJENIK_U_BODOVIMA As Boolean,  _
                    ByVal STRVALUTA As String,  _
                    ByVal USERCREATED As String,  _
                    ByVal DATECREATED As Date,  _
                    ByVal USERMODIFIED As String,  _
                    ByVal DATEMODIFIED As Date,  _
                    ByVal CID As Integer,  _
                    ByVal Original_CID As Integer) As Integer
            If (SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SIFRA,String)
            End If
            If (NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAZIV")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NAZIV,String)
            End If
            If (NAZIV2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAZIV2")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(NAZIV2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AKTIVAN,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CLAN_GRUPACIJE,Boolean)
            If (MB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MB")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MB,String)
            End If
            If (OIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OIB")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(OIB,String)
            End If
            If (PDVID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PDVID")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PDVID,String)
            End If
            If (GLN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GLN")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(GLN,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(R1R2,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(STRANAC,Boolean)
            If (PRAVNI_SUBJEKT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PRAVNI_SUBJEKT")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PRAVNI_SUBJEKT,String)
            End If
            If (ADRESA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ADRESA")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ADRESA,String)
            End If
            If (KVART_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(KVART_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (KVART_NAZIV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(KVART_NAZIV,String)
            End If
            If (MJESTO_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MJESTO_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MJESTO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MJESTO")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MJESTO,String)
            End If
            If (TELEFON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TELEFON")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TELEFON,String)
            End If
            If (MOBITEL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MOBITEL")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MOBITEL,String)
            End If
            If (FAX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FAX")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(FAX,String)
            End If
            If (ZIRO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ZIRO")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ZIRO,String)
            End If
            If (BANKA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(BANKA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BANKA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BANKA_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(BANKA_SIFRA,String)
            End If
            If (BANKA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BANKA")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(BANKA,String)
            End If
            If (KONTAKT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KONTAKT")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(KONTAKT,String)
            End If
            If (EMAIL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMAIL")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(EMAIL,String)
            End If
            If (WWW Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WWW")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(WWW,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(RABAT,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(MINMARZA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(MATRICA_AKTIVNA,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ODGODA,Integer)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ODGODA_NABAVA,Integer)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DOZVOLA_KASNJENJA,Integer)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(LIMIT_PLACANJA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(TUZENA,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(POREZNA_VRSTA,Integer)
            If (PARENT_PARTNERI_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PARENT_PARTNERI_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (PARENT_PARTNERI_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARENT_PARTNERI_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PARENT_PARTNERI_SIFRA,String)
            End If
            If (KOMERCIJALIST_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(KOMERCIJALIST_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (KOMERCIJALIST_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KOMERCIJALIST_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(KOMERCIJALIST_SIFRA,String)
            End If
            If (NAPOMENA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAPOMENA")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(NAPOMENA,String)
            End If
            If (EKSTERNA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EKSTERNA_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(EKSTERNA_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(KREDITOR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(CJENIK_U_BODOVIMA,Boolean)
            If (STRVALUTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("STRVALUTA")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(STRVALUTA,String)
            End If
            If (USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERCREATED")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(USERCREATED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(DATECREATED,Date)
            If (USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERMODIFIED")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(USERMODIFIED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(DATEMODIFIED,Date)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(CID,Integer)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_CID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
