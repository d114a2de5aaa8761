Namespace dsSyneliaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SYNELIA_KASA_STATableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SYNELIA_KASA_STA"
            tableMapping.ColumnMappings.Add("CID", "CID")
            tableMapping.ColumnMappings.Add("PARENT_CID", "PARENT_CID")
            tableMapping.ColumnMappings.Add("ARTIKL_CID", "ARTIKL_CID")
            tableMapping.ColumnMappings.Add("ARTIKL_SIFRA", "ARTIKL_SIFRA")
            tableMapping.ColumnMappings.Add("ARTIKL_BARCODE", "ARTIKL_BARCODE")
            tableMapping.ColumnMappings.Add("ARTIKL_NAZIV_SKRACENI", "ARTIKL_NAZIV_SKRACENI")
            tableMapping.ColumnMappings.Add("ARTIKL_NAZIV", "ARTIKL_NAZIV")
            tableMapping.ColumnMappings.Add("ARTIKL_MJERA", "ARTIKL_MJERA")
            tableMapping.ColumnMappings.Add("ARTIKL_VPMJERA", "ARTIKL_VPMJERA")
            tableMapping.ColumnMappings.Add("ARTIKL_MJERA_U_VPMJERI", "ARTIKL_MJERA_U_VPMJERI")
            tableMapping.ColumnMappings.Add("KOLICINA", "KOLICINA")
            tableMapping.ColumnMappings.Add("CIJENA", "CIJENA")
            tableMapping.ColumnMappings.Add("POPUST_POSTO", "POPUST_POSTO")
            tableMapping.ColumnMappings.Add("POPUST_IZNOS", "POPUST_IZNOS")
            tableMapping.ColumnMappings.Add("IZNOS_STAVKE", "IZNOS_STAVKE")
            tableMapping.ColumnMappings.Add("PLACANJE_POPUST", "PLACANJE_POPUST")
            tableMapping.ColumnMappings.Add("UKUPNO", "UKUPNO")
            tableMapping.ColumnMappings.Add("POVRATNA_NAKNADA", "POVRATNA_NAKNADA")
            tableMapping.ColumnMappings.Add("OSNOVICA_PDV", "OSNOVICA_PDV")
            tableMapping.ColumnMappings.Add("OSNOVICA_PP", "OSNOVICA_PP")
            tableMapping.ColumnMappings.Add("PDV_CID", "PDV_CID")
            tableMapping.ColumnMappings.Add("PDV_SIFRA", "PDV_SIFRA")
            tableMapping.ColumnMappings.Add("PDV_STOPA", "PDV_STOPA")
            tableMapping.ColumnMappings.Add("PP_CID", "PP_CID")
            tableMapping.ColumnMappings.Add("PP_SIFRA", "PP_SIFRA")
            tableMapping.ColumnMappings.Add("PP_STOPA", "PP_STOPA")
            tableMapping.ColumnMappings.Add("NARUCENO", "NARUCENO")
            tableMapping.ColumnMappings.Add("ISPISANO", "ISPISANO")
            tableMapping.ColumnMappings.Add("SKLADISTE_CID", "SKLADISTE_CID")
            tableMapping.ColumnMappings.Add("SKLADISTE_SIFRA", "SKLADISTE_SIFRA")
            tableMapping.ColumnMappings.Add("PONUDA_STAVKA_CID", "PONUDA_STAVKA_CID")
            tableMapping.ColumnMappings.Add("NARUDZBA_STAVKA_CID", "NARUDZBA_STAVKA_CID")
            tableMapping.ColumnMappings.Add("IMPORT_ID", "IMPORT_ID")
            tableMapping.ColumnMappings.Add("REPLICATION_ID", "REPLICATION_ID")
            tableMapping.ColumnMappings.Add("PARENT_REPLICATION_ID", "PARENT_REPLICATION_ID")
            tableMapping.ColumnMappings.Add("USERCREATED", "USERCREATED")
            tableMapping.ColumnMappings.Add("DATECREATED", "DATECREATED")
            tableMapping.ColumnMappings.Add("USERMODIFIED", "USERMODIFIED")
            tableMapping.ColumnMappings.Add("DATEMODIFIED", "DATEMODIFIED")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [KASA_STA] WHERE (([CID] = @Original_CID) AND ((@IsNull_PARENT_CID = 1"& _ 
                " AND [PARENT_CID] IS NULL) OR ([PARENT_CID] = @Original_PARENT_CID)) AND ((@IsNu"& _ 
                "ll_ARTIKL_CID = 1 AND [ARTIKL_CID] IS NULL) OR ([ARTIKL_CID] = @Original_ARTIKL"& _ 
                "_CID)) AND ((@IsNull_ARTIKL_SIFRA = 1 AND [ARTIKL_SIFRA] IS NULL) OR ([ARTIKL_SI"& _ 
                "FRA] = @Original_ARTIKL_SIFRA)) AND ((@IsNull_ARTIKL_BARCODE = 1 AND [ARTIKL_BAR"& _ 
                "CODE] IS NULL) OR ([ARTIKL_BARCODE] = @Original_ARTIKL_BARCODE)) AND ((@IsNull_A"& _ 
                "RTIKL_NAZIV_SKRACENI = 1 AND [ARTIKL_NAZIV_SKRACENI] IS NULL) OR ([ARTIKL_NAZIV"& _ 
                "_SKRACENI] = @Original_ARTIKL_NAZIV_SKRACENI)) AND ((@IsNull_ARTIKL_NAZIV = 1 AN"& _ 
                "D [ARTIKL_NAZIV] IS NULL) OR ([ARTIKL_NAZIV] = @Original_ARTIKL_NAZIV)) AND ((@I"& _ 
                "sNull_ARTIKL_MJERA = 1 AND [ARTIKL_MJERA] IS NULL) OR ([ARTIKL_MJERA] = @Origina"& _ 
                "l_ARTIKL_MJERA)) AND ((@IsNull_ARTIKL_VPMJERA = 1 AND [ARTIKL_VPMJERA] IS NULL) "& _ 
                "OR ([ARTIKL_VPMJERA] = @Original_ARTIKL_VPMJERA)) AND ((@IsNull_ARTIKL_MJERA_U_V"& _ 
                "PMJERI = 1 AND [ARTIKL_MJERA_U_VPMJERI] IS NULL) OR ([ARTIKL_MJERA_U_VPMJERI] = "& _ 
                "@Original_ARTIKL_MJERA_U_VPMJERI)) AND ((@IsNull_KOLICINA = 1 AND [KOLICINA] IS "& _ 
                "NULL) OR ([KOLICINA] = @Original_KOLICINA)) AND ((@IsNull_CIJENA = 1 AND [CIJENA"& _ 
                "] IS NULL) OR ([CIJENA] = @Original_CIJENA)) AND ([POPUST_POSTO] = @Original_POP"& _ 
                "UST_POSTO) AND ([POPUST_IZNOS] = @Original_POPUST_IZNOS) AND ([IZNOS_STAVKE] = @O"& _ 
                "riginal_IZNOS_STAVKE) AND ([PLACANJE_POPUST] = @Original_PLACANJE_POPUST) AND ([U"& _ 
                "KUPNO] = @Original_UKUPNO) AND ((@IsNull_POVRATNA_NAKNADA = 1 AND [POVRATNA_NAKN"& _ 
                "ADA] IS NULL) OR ([POVRATNA_NAKNADA] = @Original_POVRATNA_NAKNADA)) AND ([OSNOVI"& _ 
                "CA_PDV] = @Original_OSNOVICA_PDV) AND ([OSNOVICA_PP] = @Original_OSNOVICA_PP) AND"& _ 
                " ((@IsNull_PDV_CID = 1 AND [PDV_CID] IS NULL) OR ([PDV_CID] = @Original_PDV_CID))"& _ 
                " AND ((@IsNull_PDV_SIFRA = 1 AND [PDV_SIFRA] IS NULL) OR ([PDV_SIFRA] = @Origina"& _ 
                "l_PDV_SIFRA)) AND ((@IsNull_PDV_STOPA = 1 AND [PDV_STOPA] IS NULL) OR ([PDV_STOPA"& _ 
                "] = @Original_PDV_STOPA)) AND ((@IsNull_PP_CID = 1 AND [PP_CID] IS NULL) OR ([PP_"& _ 
                "CID] = @Original_PP_CID)) AND ((@IsNull_PP_SIFRA = 1 AND [PP_SIFRA] IS NULL) OR ("& _ 
                "[PP_SIFRA] = @Original_PP_SIFRA)) AND ((@IsNull_PP_STOPA = 1 AND [PP_STOPA] IS NU"& _ 
                "LL) OR ([PP_STOPA] = @Original_PP_STOPA)) AND ([NARUCENO] = @Original_NARUCENO) A"& _ 
                "ND ([ISPISANO] = @Original_ISPISANO) AND ((@IsNull_SKLADISTE_CID = 1 AND [SKLADI"& _ 
                "STE_CID] IS NULL) OR ([SKLADISTE_CID] = @Original_SKLADISTE_CID)) AND ([SKLADIST"& _ 
                "E_SIFRA] = @Original_SKLADISTE_SIFRA) AND ((@IsNull_PONUDA_STAVKA_CID = 1 AND [P"& _ 
                "ONUDA_STAVKA_CID] IS NULL) OR ([PONUDA_STAVKA_CID] = @Original_PONUDA_STAVKA_CID)"& _ 
                ") AND ((@IsNull_NARUDZBA_STAVKA_CID = 1 AND [NARUDZBA_STAVKA_CID] IS NULL) OR (["& _ 
                "NARUDZBA_STAVKA_CID] = @Original_NARUDZBA_STAVKA_CID)) AND ([IMPORT_ID] = @Origi"& _ 
                "nal_IMPORT_ID) AND ([REPLICATION_ID] = @Original_REPLICATION_ID) AND ([PARENT_RE"& _ 
                "PLICATION_ID] = @Original_PARENT_REPLICATION_ID) AND ([USERCREATED] = @Original_"& _ 
                "USERCREATED) AND ([DATECREATED] = @Original_DATECREATED) AND ([USERMODIFIED] = @"& _ 
                "Original_USERMODIFIED) AND ([DATEMODIFIED] = @Original_DATEMODIFIED))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARENT_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARENT_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_SIFRA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_SIFRA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_BARCODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_BARCODE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_BARCODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_BARCODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_NAZIV_SKRACENI", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV_SKRACENI", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_NAZIV_SKRACENI", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV_SKRACENI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_NAZIV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_NAZIV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_MJERA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_MJERA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_MJERA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_MJERA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_VPMJERA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_VPMJERA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_VPMJERA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_VPMJERA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_MJERA_U_VPMJERI", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_MJERA_U_VPMJERI", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_MJERA_U_VPMJERI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "ARTIKL_MJERA_U_VPMJERI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_KOLICINA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KOLICINA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KOLICINA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "KOLICINA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CIJENA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CIJENA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CIJENA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 16, 2, "CIJENA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POPUST_POSTO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "POPUST_POSTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POPUST_IZNOS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "POPUST_IZNOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IZNOS_STAVKE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "IZNOS_STAVKE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_POPUST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "PLACANJE_POPUST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UKUPNO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "UKUPNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_POVRATNA_NAKNADA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POVRATNA_NAKNADA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POVRATNA_NAKNADA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "POVRATNA_NAKNADA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OSNOVICA_PDV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "OSNOVICA_PDV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OSNOVICA_PP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "OSNOVICA_PP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PDV_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PDV_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PDV_SIFRA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_SIFRA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PDV_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PDV_STOPA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_STOPA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PDV_STOPA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "PDV_STOPA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PP_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PP_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PP_SIFRA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_SIFRA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PP_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PP_STOPA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_STOPA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PP_STOPA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "PP_STOPA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NARUCENO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUCENO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ISPISANO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ISPISANO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SKLADISTE_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKLADISTE_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SKLADISTE_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKLADISTE_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SKLADISTE_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKLADISTE_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PONUDA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PONUDA_STAVKA_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PONUDA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PONUDA_STAVKA_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NARUDZBA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUDZBA_STAVKA_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NARUDZBA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUDZBA_STAVKA_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IMPORT_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IMPORT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REPLICATION_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARENT_REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_REPLICATION_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USERCREATED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [KASA_STA] ([PARENT_CID], [ARTIKL_CID], [ARTIKL_SIFRA], [ARTIKL_BARCO"& _ 
                "DE], [ARTIKL_NAZIV_SKRACENI], [ARTIKL_NAZIV], [ARTIKL_MJERA], [ARTIKL_VPMJERA], "& _ 
                "[ARTIKL_MJERA_U_VPMJERI], [KOLICINA], [CIJENA], [POPUST_POSTO], [POPUST_IZNOS], ["& _ 
                "IZNOS_STAVKE], [PLACANJE_POPUST], [UKUPNO], [POVRATNA_NAKNADA], [OSNOVICA_PDV], "& _ 
                "[OSNOVICA_PP], [PDV_CID], [PDV_SIFRA], [PDV_STOPA], [PP_CID], [PP_SIFRA], [PP_ST"& _ 
                "OPA], [NARUCENO], [ISPISANO], [SKLADISTE_CID], [SKLADISTE_SIFRA], [PONUDA_STAVKA"& _ 
                "_CID], [NARUDZBA_STAVKA_CID], [IMPORT_ID], [REPLICATION_ID], [PARENT_REPLICATION"& _ 
                "_ID], [USERCREATED], [DATECREATED], [USERMODIFIED], [DATEMODIFIED]) VALUES (@PAR"& _ 
                "ENT_CID, @ARTIKL_CID, @ARTIKL_SIFRA, @ARTIKL_BARCODE, @ARTIKL_NAZIV_SKRACENI, @A"& _ 
                "RTIKL_NAZIV, @ARTIKL_MJERA, @ARTIKL_VPMJERA, @ARTIKL_MJERA_U_VPMJERI, @KOLICINA,"& _ 
                " @CIJENA, @POPUST_POSTO, @POPUST_IZNOS, @IZNOS_STAVKE, @PLACANJE_POPUST, @UKUPNO"& _ 
                ", @POVRATNA_NAKNADA, @OSNOVICA_PDV, @OSNOVICA_PP, @PDV_CID, @PDV_SIFRA, @PDV_STO"& _ 
                "PA, @PP_CID, @PP_SIFRA, @PP_STOPA, @NARUCENO, @ISPISANO, @SKLADISTE_CID, @SKLADI"& _ 
                "STE_SIFRA, @PONUDA_STAVKA_CID, @NARUDZBA_STAVKA_CID, @IMPORT_ID, @REPLICATION_ID"& _ 
                ", @PARENT_REPLICATION_ID, @USERCREATED, @DATECREATED, @USERMODIFIED, @DATEMODIFI"& _ 
                "ED);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CID, PARENT_CID, ARTIKL_"& _ 
                "CID, ARTIKL_SIFRA, ARTIKL_BARCODE, ARTIKL_NAZIV_SKRACENI, ARTIKL_NAZIV, ARTIKL_M"& _ 
                "JERA, ARTIKL_VPMJERA, ARTIKL_MJERA_U_VPMJERI, KOLICINA, CIJENA, POPUST_POSTO, PO"& _ 
                "PUST_IZNOS, IZNOS_STAVKE, PLACANJE_POPUST, UKUPNO, POVRATNA_NAKNADA, OSNOVICA_PD"& _ 
                "V, OSNOVICA_PP, PDV_CID, PDV_SIFRA, PDV_STOPA, PP_CID, PP_SIFRA, PP_STOPA, NARUC"& _ 
                "ENO, ISPISANO, SKLADISTE_CID, SKLADISTE_SIFRA, PONUDA_STAVKA_CID, NARUDZBA_STAVK"& _ 
                "A_CID, IMPORT_ID, REPLICATION_ID, PARENT_REPLICATION_ID, USERCREATED, DATECREATE"& _ 
                "D, USERMODIFIED, DATEMODIFIED FROM KASA_STA WHERE (CID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_BARCODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_BARCODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_NAZIV_SKRACENI", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV_SKRACENI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_NAZIV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_MJERA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_MJERA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_VPMJERA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_VPMJERA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_MJERA_U_VPMJERI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "ARTIKL_MJERA_U_VPMJERI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KOLICINA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "KOLICINA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CIJENA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 16, 2, "CIJENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POPUST_POSTO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "POPUST_POSTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POPUST_IZNOS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "POPUST_IZNOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IZNOS_STAVKE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "IZNOS_STAVKE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_POPUST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "PLACANJE_POPUST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UKUPNO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "UKUPNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POVRATNA_NAKNADA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "POVRATNA_NAKNADA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OSNOVICA_PDV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "OSNOVICA_PDV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OSNOVICA_PP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "OSNOVICA_PP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDV_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDV_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDV_STOPA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "PDV_STOPA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP_STOPA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "PP_STOPA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NARUCENO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUCENO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ISPISANO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ISPISANO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SKLADISTE_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKLADISTE_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SKLADISTE_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKLADISTE_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PONUDA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PONUDA_STAVKA_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NARUDZBA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUDZBA_STAVKA_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IMPORT_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IMPORT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REPLICATION_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_REPLICATION_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERCREATED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [KASA_STA] SET [PARENT_CID] = @PARENT_CID, [ARTIKL_CID] = @ARTIKL_CID, [AR"& _ 
                "TIKL_SIFRA] = @ARTIKL_SIFRA, [ARTIKL_BARCODE] = @ARTIKL_BARCODE, [ARTIKL_NAZIV_S"& _ 
                "KRACENI] = @ARTIKL_NAZIV_SKRACENI, [ARTIKL_NAZIV] = @ARTIKL_NAZIV, [ARTIKL_MJERA"& _ 
                "] = @ARTIKL_MJERA, [ARTIKL_VPMJERA] = @ARTIKL_VPMJERA, [ARTIKL_MJERA_U_VPMJERI]"& _ 
                " = @ARTIKL_MJERA_U_VPMJERI, [KOLICINA] = @KOLICINA, [CIJENA] = @CIJENA, [POPUST_"& _ 
                "POSTO] = @POPUST_POSTO, [POPUST_IZNOS] = @POPUST_IZNOS, [IZNOS_STAVKE] = @IZNOS_S"& _ 
                "TAVKE, [PLACANJE_POPUST] = @PLACANJE_POPUST, [UKUPNO] = @UKUPNO, [POVRATNA_NAKNA"& _ 
                "DA] = @POVRATNA_NAKNADA, [OSNOVICA_PDV] = @OSNOVICA_PDV, [OSNOVICA_PP] = @OSNOVI"& _ 
                "CA_PP, [PDV_CID] = @PDV_CID, [PDV_SIFRA] = @PDV_SIFRA, [PDV_STOPA] = @PDV_STOPA,"& _ 
                " [PP_CID] = @PP_CID, [PP_SIFRA] = @PP_SIFRA, [PP_STOPA] = @PP_STOPA, [NARUCENO] ="& _ 
                " @NARUCENO, [ISPISANO] = @ISPISANO, [SKLADISTE_CID] = @SKLADISTE_CID, [SKLADISTE"& _ 
                "_SIFRA] = @SKLADISTE_SIFRA, [PONUDA_STAVKA_CID] = @PONUDA_STAVKA_CID, [NARUDZBA_"& _ 
                "STAVKA_CID] = @NARUDZBA_STAVKA_CID, [IMPORT_ID] = @IMPORT_ID, [REPLICATION_ID] ="& _ 
                " @REPLICATION_ID, [PARENT_REPLICATION_ID] = @PARENT_REPLICATION_ID, [USERCREATED"& _ 
                "] = @USERCREATED, [DATECREATED] = @DATECREATED, [USERMODIFIED] = @USERMODIFIED, "& _ 
                "[DATEMODIFIED] = @DATEMODIFIED WHERE (([CID] = @Original_CID) AND ((@IsNull_PARE"& _ 
                "NT_CID = 1 AND [PARENT_CID] IS NULL) OR ([PARENT_CID] = @Original_PARENT_CID)) A"& _ 
                "ND ((@IsNull_ARTIKL_CID = 1 AND [ARTIKL_CID] IS NULL) OR ([ARTIKL_CID] = @Origin"& _ 
                "al_ARTIKL_CID)) AND ((@IsNull_ARTIKL_SIFRA = 1 AND [ARTIKL_SIFRA] IS NULL) OR (["& _ 
                "ARTIKL_SIFRA] = @Original_ARTIKL_SIFRA)) AND ((@IsNull_ARTIKL_BARCODE = 1 AND [A"& _ 
                "RTIKL_BARCODE] IS NULL) OR ([ARTIKL_BARCODE] = @Original_ARTIKL_BARCODE)) AND (("& _ 
                "@IsNull_ARTIKL_NAZIV_SKRACENI = 1 AND [ARTIKL_NAZIV_SKRACENI] IS NULL) OR ([ARTI"& _ 
                "KL_NAZIV_SKRACENI] = @Original_ARTIKL_NAZIV_SKRACENI)) AND ((@IsNull_ARTIKL_NAZI"& _ 
                "V = 1 AND [ARTIKL_NAZIV] IS NULL) OR ([ARTIKL_NAZIV] = @Original_ARTIKL_NAZIV)) "& _ 
                "AND ((@IsNull_ARTIKL_MJERA = 1 AND [ARTIKL_MJERA] IS NULL) OR ([ARTIKL_MJERA] = "& _ 
                "@Original_ARTIKL_MJERA)) AND ((@IsNull_ARTIKL_VPMJERA = 1 AND [ARTIKL_VPMJERA] I"& _ 
                "S NULL) OR ([ARTIKL_VPMJERA] = @Original_ARTIKL_VPMJERA)) AND ((@IsNull_ARTIKL_M"& _ 
                "JERA_U_VPMJERI = 1 AND [ARTIKL_MJERA_U_VPMJERI] IS NULL) OR ([ARTIKL_MJERA_U_VPM"& _ 
                "JERI] = @Original_ARTIKL_MJERA_U_VPMJERI)) AND ((@IsNull_KOLICINA = 1 AND [KOLIC"& _ 
                "INA] IS NULL) OR ([KOLICINA] = @Original_KOLICINA)) AND ((@IsNull_CIJENA = 1 AND"& _ 
                " [CIJENA] IS NULL) OR ([CIJENA] = @Original_CIJENA)) AND ([POPUST_POSTO] = @Orig"& _ 
                "inal_POPUST_POSTO) AND ([POPUST_IZNOS] = @Original_POPUST_IZNOS) AND ([IZNOS_STA"& _ 
                "VKE] = @Original_IZNOS_STAVKE) AND ([PLACANJE_POPUST] = @Original_PLACANJE_POPUS"& _ 
                "T) AND ([UKUPNO] = @Original_UKUPNO) AND ((@IsNull_POVRATNA_NAKNADA = 1 AND [POV"& _ 
                "RATNA_NAKNADA] IS NULL) OR ([POVRATNA_NAKNADA] = @Original_POVRATNA_NAKNADA)) AN"& _ 
                "D ([OSNOVICA_PDV] = @Original_OSNOVICA_PDV) AND ([OSNOVICA_PP] = @Original_OSNOV"& _ 
                "ICA_PP) AND ((@IsNull_PDV_CID = 1 AND [PDV_CID] IS NULL) OR ([PDV_CID] = @Origin"& _ 
                "al_PDV_CID)) AND ((@IsNull_PDV_SIFRA = 1 AND [PDV_SIFRA] IS NULL) OR ([PDV_SIFRA"& _ 
                "] = @Original_PDV_SIFRA)) AND ((@IsNull_PDV_STOPA = 1 AND [PDV_STOPA] IS NULL) O"& _ 
                "R ([PDV_STOPA] = @Original_PDV_STOPA)) AND ((@IsNull_PP_CID = 1 AND [PP_CID] IS "& _ 
                "NULL) OR ([PP_CID] = @Original_PP_CID)) AND ((@IsNull_PP_SIFRA = 1 AND [PP_SIFRA"& _ 
                "] IS NULL) OR ([PP_SIFRA] = @Original_PP_SIFRA)) AND ((@IsNull_PP_STOPA = 1 AND "& _ 
                "[PP_STOPA] IS NULL) OR ([PP_STOPA] = @Original_PP_STOPA)) AND ([NARUCENO] = @Ori"& _ 
                "ginal_NARUCENO) AND ([ISPISANO] = @Original_ISPISANO) AND ((@IsNull_SKLADISTE_CI"& _ 
                "D = 1 AND [SKLADISTE_CID] IS NULL) OR ([SKLADISTE_CID] = @Original_SKLADISTE_CID"& _ 
                ")) AND ([SKLADISTE_SIFRA] = @Original_SKLADISTE_SIFRA) AND ((@IsNull_PONUDA_STAVK"& _ 
                "A_CID = 1 AND [PONUDA_STAVKA_CID] IS NULL) OR ([PONUDA_STAVKA_CID] = @Original_P"& _ 
                "ONUDA_STAVKA_CID)) AND ((@IsNull_NARUDZBA_STAVKA_CID = 1 AND [NARUDZBA_STAVKA_CI"& _ 
                "D] IS NULL) OR ([NARUDZBA_STAVKA_CID] = @Original_NARUDZBA_STAVKA_CID)) AND ([IM"& _ 
                "PORT_ID] = @Original_IMPORT_ID) AND ([REPLICATION_ID] = @Original_REPLICATION_ID"& _ 
                ") AND ([PARENT_REPLICATION_ID] = @Original_PARENT_REPLICATION_ID) AND ([USERCREA"& _ 
                "TED] = @Original_USERCREATED) AND ([DATECREATED] = @Original_DATECREATED) AND ([U"& _ 
                "SERMODIFIED] = @Original_USERMODIFIED) AND ([DATEMODIFIED] = @Original_DATEMODIF"& _ 
                "IED));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CID, PARENT_CID, ARTIKL_CID, ARTIKL_SIFRA, ART"& _ 
                "IKL_BARCODE, ARTIKL_NAZIV_SKRACENI, ARTIKL_NAZIV, ARTIKL_MJERA, ARTIKL_VPMJERA, A"& _ 
                "RTIKL_MJERA_U_VPMJERI, KOLICINA, CIJENA, POPUST_POSTO, POPUST_IZNOS, IZNOS_STAVKE"& _ 
                ", PLACANJE_POPUST, UKUPNO, POVRATNA_NAKNADA, OSNOVICA_PDV, OSNOVICA_PP, PDV_CID,"& _ 
                " PDV_SIFRA, PDV_STOPA, PP_CID, PP_SIFRA, PP_STOPA, NARUCENO, ISPISANO, SKLADISTE"& _ 
                "_CID, SKLADISTE_SIFRA, PONUDA_STAVKA_CID, NARUDZBA_STAVKA_CID, IMPORT_ID, REPLIC"& _ 
                "ATION_ID, PARENT_REPLICATION_ID, USERCREATED, DATECREATED, USERMODIFIED, DATEMOD"& _ 
                "IFIED FROM KASA_STA WHERE (CID = @CID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_BARCODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_BARCODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_NAZIV_SKRACENI", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV_SKRACENI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_NAZIV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_MJERA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_MJERA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_VPMJERA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_VPMJERA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARTIKL_MJERA_U_VPMJERI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "ARTIKL_MJERA_U_VPMJERI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KOLICINA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "KOLICINA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CIJENA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 16, 2, "CIJENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POPUST_POSTO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "POPUST_POSTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POPUST_IZNOS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "POPUST_IZNOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IZNOS_STAVKE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "IZNOS_STAVKE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_POPUST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "PLACANJE_POPUST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UKUPNO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "UKUPNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POVRATNA_NAKNADA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "POVRATNA_NAKNADA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OSNOVICA_PDV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "OSNOVICA_PDV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OSNOVICA_PP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "OSNOVICA_PP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDV_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDV_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDV_STOPA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "PDV_STOPA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PP_STOPA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "PP_STOPA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NARUCENO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUCENO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ISPISANO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ISPISANO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SKLADISTE_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKLADISTE_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SKLADISTE_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKLADISTE_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PONUDA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PONUDA_STAVKA_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NARUDZBA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUDZBA_STAVKA_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IMPORT_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IMPORT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REPLICATION_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_REPLICATION_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERCREATED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARENT_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARENT_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_SIFRA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_SIFRA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_BARCODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_BARCODE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_BARCODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_BARCODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_NAZIV_SKRACENI", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV_SKRACENI", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_NAZIV_SKRACENI", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV_SKRACENI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_NAZIV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_NAZIV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_NAZIV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_MJERA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_MJERA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_MJERA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_MJERA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_VPMJERA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_VPMJERA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_VPMJERA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_VPMJERA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ARTIKL_MJERA_U_VPMJERI", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARTIKL_MJERA_U_VPMJERI", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARTIKL_MJERA_U_VPMJERI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "ARTIKL_MJERA_U_VPMJERI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_KOLICINA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KOLICINA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KOLICINA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "KOLICINA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CIJENA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CIJENA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CIJENA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 16, 2, "CIJENA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POPUST_POSTO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "POPUST_POSTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POPUST_IZNOS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "POPUST_IZNOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IZNOS_STAVKE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "IZNOS_STAVKE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_POPUST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "PLACANJE_POPUST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UKUPNO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "UKUPNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_POVRATNA_NAKNADA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POVRATNA_NAKNADA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POVRATNA_NAKNADA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "POVRATNA_NAKNADA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OSNOVICA_PDV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "OSNOVICA_PDV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OSNOVICA_PP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "OSNOVICA_PP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PDV_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PDV_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PDV_SIFRA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_SIFRA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PDV_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PDV_STOPA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDV_STOPA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PDV_STOPA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "PDV_STOPA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PP_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PP_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PP_SIFRA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_SIFRA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PP_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PP_STOPA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PP_STOPA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PP_STOPA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 6, "PP_STOPA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NARUCENO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUCENO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ISPISANO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ISPISANO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SKLADISTE_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKLADISTE_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SKLADISTE_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKLADISTE_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SKLADISTE_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKLADISTE_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PONUDA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PONUDA_STAVKA_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PONUDA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PONUDA_STAVKA_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NARUDZBA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUDZBA_STAVKA_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NARUDZBA_STAVKA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUDZBA_STAVKA_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IMPORT_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IMPORT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REPLICATION_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARENT_REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_REPLICATION_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USERCREATED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.DefaultConnectionStringSpecific
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select KASA_STA.CID, KASA_STA.PARENT_CID, KASA_STA.ARTIKL_CID, KASA_STA.ARTIKL_SI"& _ 
                "FRA, KASA_STA.ARTIKL_BARCODE, KASA_STA.ARTIKL_NAZIV_SKRACENI, KASA_STA.ARTIKL_NA"& _ 
                "ZIV, KASA_STA.ARTIKL_MJERA, KASA_STA.ARTIKL_VPMJERA, KASA_STA.ARTIKL_MJERA_U_VPM"& _ 
                "JERI, KASA_STA.KOLICINA, KASA_STA.CIJENA, KASA_STA.POPUST_POSTO, KASA_STA.POPUST"& _ 
                "_IZNOS, KASA_STA.IZNOS_STAVKE, KASA_STA.PLACANJE_POPUST, KASA_STA.UKUPNO, KASA_S"& _ 
                "TA.POVRATNA_NAKNADA, KASA_STA.OSNOVICA_PDV, KASA_STA.OSNOVICA_PP, KASA_STA.PDV_C"& _ 
                "ID, KASA_STA.PDV_SIFRA, KASA_STA.PDV_STOPA, KASA_STA.PP_CID, KASA_STA.PP_SIFRA, "& _ 
                "KASA_STA.PP_STOPA, KASA_STA.NARUCENO, KASA_STA.ISPISANO, KASA_STA.SKLADISTE_CID,"& _ 
                " KASA_STA.SKLADISTE_SIFRA, KASA_STA.PONUDA_STAVKA_CID, KASA_STA.NARUDZBA_STAVKA_"& _ 
                "CID, KASA_STA.IMPORT_ID, KASA_STA.REPLICATION_ID, KASA_STA.PARENT_REPLICATION_ID"& _ 
                ", KASA_STA.USERCREATED, KASA_STA.DATECREATED, KASA_STA.USERMODIFIED, KASA_STA.DA"& _ 
                "TEMODIFIED from KASA_STA"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsSynelia.SYNELIA_KASA_STADataTable) As Integer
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsSynelia.SYNELIA_KASA_STADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSynelia.SYNELIA_KASA_STADataTable = New dsSynelia.SYNELIA_KASA_STADataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsSynelia.SYNELIA_KASA_STADataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsSynelia) As Integer
            Return Me.Adapter.Update(dataSet, "SYNELIA_KASA_STA")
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
        Public Overloads Overridable Function Delete(ByVal Original_CID As Integer, ByVal Original_PARENT_CID As Global.System.Nullable(Of Integer), ByVal Original_ARTIKL_CID As Global.System.Nullable(Of Integer), ByVal Original_ARTIKL_SIFRA As String, ByVal Original_ARTIKL_BARCODE As String, ByVal Original_ARTIKL_NAZIV_SKRACENI As String, ByVal Original_ARTIKL_NAZIV As String, ByVal Original_ARTIKL_MJERA As String, ByVal Original_ARTIKL_VPMJERA As String, ByVal Original_ARTIKL_MJERA_U_VPMJERI As Global.System.Nullable(Of Decimal), ByVal Original_KOLICINA As Global.System.Nullable(Of Decimal), ByVal Original_CIJENA As Global.System.Nullable(Of Decimal), ByVal Original_POPUST_POSTO As Decimal, ByVal Original_POPUST_IZNOS As Decimal, ByVal Original_IZNOS_STAVKE As Decimal, ByVal Original_PLACANJE_POPUST As Decimal, ByVal Original_UKUPNO As Decimal, ByVal Original_POVRATNA_NAKNADA As Global.System.Nullable(Of Decimal), ByVal Original_OSNOVICA_PDV As Decimal, ByVal Original_OSNOVICA_PP As Decimal, ByVal Original_PDV_CID As Global.System.Nullable(Of Integer), ByVal Original_PDV_SIFRA As String, ByVal Original_PDV_STOPA As Global.System.Nullable(Of Decimal), ByVal Original_PP_CID As Global.System.Nullable(Of Integer), ByVal Original_PP_SIFRA As String, ByVal Original_PP_STOPA As Global.System.Nullable(Of Decimal), ByVal Original_NARUCENO As Boolean, ByVal Original_ISPISANO As Boolean, ByVal Original_SKLADISTE_CID As Global.System.Nullable(Of Integer), ByVal Original_SKLADISTE_SIFRA As String, ByVal Original_PONUDA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal Original_NARUDZBA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal Original_IMPORT_ID As String, ByVal Original_REPLICATION_ID As Global.System.Guid, ByVal Original_PARENT_REPLICATION_ID As Global.System.Guid, ByVal Original_USERCREATED As String, ByVal Original_DATECREATED As Date, ByVal Original_USERMODIFIED As String, ByVal Original_DATEMODIFIED As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CID,Integer)
            If (Original_PARENT_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_PARENT_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_ARTIKL_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ARTIKL_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_ARTIKL_SIFRA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ARTIKL_SIFRA,String)
            End If
            If (Original_ARTIKL_BARCODE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ARTIKL_BARCODE,String)
            End If
            If (Original_ARTIKL_NAZIV_SKRACENI Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ARTIKL_NAZIV_SKRACENI,String)
            End If
            If (Original_ARTIKL_NAZIV Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ARTIKL_NAZIV,String)
            End If
            If (Original_ARTIKL_MJERA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ARTIKL_MJERA,String)
            End If
            If (Original_ARTIKL_VPMJERA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_ARTIKL_VPMJERA,String)
            End If
            If (Original_ARTIKL_MJERA_U_VPMJERI.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_ARTIKL_MJERA_U_VPMJERI.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_KOLICINA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_KOLICINA.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_CIJENA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_CIJENA.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_POPUST_POSTO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_POPUST_IZNOS,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_IZNOS_STAVKE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_PLACANJE_POPUST,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_UKUPNO,Decimal)
            If (Original_POVRATNA_NAKNADA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_POVRATNA_NAKNADA.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_OSNOVICA_PDV,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_OSNOVICA_PP,Decimal)
            If (Original_PDV_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_PDV_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_PDV_SIFRA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_PDV_SIFRA,String)
            End If
            If (Original_PDV_STOPA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_PDV_STOPA.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Original_PP_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_PP_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Original_PP_SIFRA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_PP_SIFRA,String)
            End If
            If (Original_PP_STOPA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_PP_STOPA.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_NARUCENO,Boolean)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_ISPISANO,Boolean)
            If (Original_SKLADISTE_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_SKLADISTE_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_SKLADISTE_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SKLADISTE_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_SKLADISTE_SIFRA,String)
            End If
            If (Original_PONUDA_STAVKA_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_PONUDA_STAVKA_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_NARUDZBA_STAVKA_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_NARUDZBA_STAVKA_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_IMPORT_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IMPORT_ID")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_IMPORT_ID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_REPLICATION_ID,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_PARENT_REPLICATION_ID,System.Guid)
            If (Original_USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERCREATED")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_USERCREATED,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_DATECREATED,Date)
            If (Original_USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERMODIFIED")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_USERMODIFIED,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_DATEMODIFIED,Date)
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
        Public Overloads Overridable Function Insert(ByVal PARENT_CID As Global.System.Nullable(Of Integer), ByVal ARTIKL_CID As Global.System.Nullable(Of Integer), ByVal ARTIKL_SIFRA As String, ByVal ARTIKL_BARCODE As String, ByVal ARTIKL_NAZIV_SKRACENI As String, ByVal ARTIKL_NAZIV As String, ByVal ARTIKL_MJERA As String, ByVal ARTIKL_VPMJERA As String, ByVal ARTIKL_MJERA_U_VPMJERI As Global.System.Nullable(Of Decimal), ByVal KOLICINA As Global.System.Nullable(Of Decimal), ByVal CIJENA As Global.System.Nullable(Of Decimal), ByVal POPUST_POSTO As Decimal, ByVal POPUST_IZNOS As Decimal, ByVal IZNOS_STAVKE As Decimal, ByVal PLACANJE_POPUST As Decimal, ByVal UKUPNO As Decimal, ByVal POVRATNA_NAKNADA As Global.System.Nullable(Of Decimal), ByVal OSNOVICA_PDV As Decimal, ByVal OSNOVICA_PP As Decimal, ByVal PDV_CID As Global.System.Nullable(Of Integer), ByVal PDV_SIFRA As String, ByVal PDV_STOPA As Global.System.Nullable(Of Decimal), ByVal PP_CID As Global.System.Nullable(Of Integer), ByVal PP_SIFRA As String, ByVal PP_STOPA As Global.System.Nullable(Of Decimal), ByVal NARUCENO As Boolean, ByVal ISPISANO As Boolean, ByVal SKLADISTE_CID As Global.System.Nullable(Of Integer), ByVal SKLADISTE_SIFRA As String, ByVal PONUDA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal NARUDZBA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal IMPORT_ID As String, ByVal REPLICATION_ID As Global.System.Guid, ByVal PARENT_REPLICATION_ID As Global.System.Guid, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date) As Integer
            If (PARENT_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PARENT_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ARTIKL_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ARTIKL_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ARTIKL_SIFRA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ARTIKL_SIFRA,String)
            End If
            If (ARTIKL_BARCODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ARTIKL_BARCODE,String)
            End If
            If (ARTIKL_NAZIV_SKRACENI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ARTIKL_NAZIV_SKRACENI,String)
            End If
            If (ARTIKL_NAZIV Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ARTIKL_NAZIV,String)
            End If
            If (ARTIKL_MJERA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ARTIKL_MJERA,String)
            End If
            If (ARTIKL_VPMJERA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ARTIKL_VPMJERA,String)
            End If
            If (ARTIKL_MJERA_U_VPMJERI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ARTIKL_MJERA_U_VPMJERI.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (KOLICINA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(KOLICINA.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CIJENA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CIJENA.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(POPUST_POSTO,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(POPUST_IZNOS,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(IZNOS_STAVKE,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(PLACANJE_POPUST,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(UKUPNO,Decimal)
            If (POVRATNA_NAKNADA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(POVRATNA_NAKNADA.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(OSNOVICA_PDV,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(OSNOVICA_PP,Decimal)
            If (PDV_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PDV_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (PDV_SIFRA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PDV_SIFRA,String)
            End If
            If (PDV_STOPA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PDV_STOPA.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PP_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PP_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PP_SIFRA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PP_SIFRA,String)
            End If
            If (PP_STOPA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PP_STOPA.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(NARUCENO,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(ISPISANO,Boolean)
            If (SKLADISTE_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SKLADISTE_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (SKLADISTE_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SKLADISTE_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(SKLADISTE_SIFRA,String)
            End If
            If (PONUDA_STAVKA_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PONUDA_STAVKA_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (NARUDZBA_STAVKA_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(NARUDZBA_STAVKA_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (IMPORT_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IMPORT_ID")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(IMPORT_ID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(REPLICATION_ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(PARENT_REPLICATION_ID,System.Guid)
            If (USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERCREATED")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(USERCREATED,String)
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(DATECREATED,Date)
            If (USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERMODIFIED")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(USERMODIFIED,String)
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(DATEMODIFIED,Date)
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
        Public Overloads Overridable Function Update(ByVal PARENT_CID As Global.System.Nullable(Of Integer), ByVal ARTIKL_CID As Global.System.Nullable(Of Integer), ByVal ARTIKL_SIFRA As String, ByVal ARTIKL_BARCODE As String, ByVal ARTIKL_NAZIV_SKRACENI As String, ByVal ARTIKL_NAZIV As String, ByVal ARTIKL_MJERA As String, ByVal ARTIKL_VPMJERA As String, ByVal ARTIKL_MJERA_U_VPMJERI As Global.System.Nullable(Of Decimal), ByVal KOLICINA As Global.System.Nullable(Of Decimal), ByVal CIJENA As Global.System.Nullable(Of Decimal), ByVal POPUST_POSTO As Decimal, ByVal POPUST_IZNOS As Decimal, ByVal IZNOS_STAVKE As Decimal, ByVal PLACANJE_POPUST As Decimal, ByVal UKUPNO As Decimal, ByVal POVRATNA_NAKNADA As Global.System.Nullable(Of Decimal), ByVal OSNOVICA_PDV As Decimal, ByVal OSNOVICA_PP As Decimal, ByVal PDV_CID As Global.System.Nullable(Of Integer), ByVal PDV_SIFRA As String, ByVal PDV_STOPA As Global.System.Nullable(Of Decimal), ByVal PP_CID As Global.System.Nullable(Of Integer), ByVal PP_SIFRA As String, ByVal PP_STOPA As Global.System.Nullable(Of Decimal), ByVal NARUCENO As Boolean, ByVal ISPISANO As Boolean, ByVal SKLADISTE_CID As Global.System.Nullable(Of Integer), ByVal SKLADISTE_SIFRA As String, ByVal PONUDA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal NARUDZBA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal IMPORT_ID As String, ByVal REPLICATION_ID As Global.System.Guid, ByVal PARENT_REPLICATION_ID As Global.System.Guid, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date, ByVal Original_CID As Integer, ByVal Original_PARENT_CID As Global.System.Nullable(Of Integer), ByVal Original_ARTIKL_CID As Global.System.Nullable(Of Integer), ByVal Original_ARTIKL_SIFRA As String, ByVal Original_ARTIKL_BARCODE As String, ByVal Original_ARTIKL_NAZIV_SKRACENI As String, ByVal Original_ARTIKL_NAZIV As String, ByVal Original_ARTIKL_MJERA As String, ByVal Original_ARTIKL_VPMJERA As String, ByVal Original_ARTIKL_MJERA_U_VPMJERI As Global.System.Nullable(Of Decimal), ByVal Original_KOLICINA As Global.System.Nullable(Of Decimal), ByVal Original_CIJENA As Global.System.Nullable(Of Decimal), ByVal Original_POPUST_POSTO As Decimal, ByVal Original_POPUST_IZNOS As Decimal, ByVal Original_IZNOS_STAVKE As Decimal, ByVal Original_PLACANJE_POPUST As Decimal, ByVal Original_UKUPNO As Decimal, ByVal Original_POVRATNA_NAKNADA As Global.System.Nullable(Of Decimal), ByVal Original_OSNOVICA_PDV As Decimal, ByVal Original_OSNOVICA_PP As Decimal, ByVal Original_PDV_CID As Global.System.Nullable(Of Integer), ByVal Original_PDV_SIFRA As String, ByVal Original_PDV_STOPA As Global.System.Nullable(Of Decimal), ByVal Original_PP_CID As Global.System.Nullable(Of Integer), ByVal Original_PP_SIFRA As String, ByVal Original_PP_STOPA As Global.System.Nullable(Of Decimal), ByVal Original_NARUCENO As Boolean, ByVal Original_ISPISANO As Boolean, ByVal Original_SKLADISTE_CID As Global.System.Nullable(Of Integer), ByVal Original_SKLADISTE_SIFRA As String, ByVal Original_PONUDA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal Original_NARUDZBA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal Original_IMPORT_ID As String, ByVal Original_REPLICATION_ID As Global.System.Guid, ByVal Original_PARENT_REPLICATION_ID As Global.System.Guid, ByVal Original_USERCREATED As String, ByVal Original_DATECREATED As Date, ByVal Original_USERMODIFIED As String, ByVal Original_DATEMODIFIED As Date, ByVal CID As Integer) As Integer
            If (PARENT_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PARENT_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ARTIKL_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ARTIKL_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ARTIKL_SIFRA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ARTIKL_SIFRA,String)
            End If
            If (ARTIKL_BARCODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ARTIKL_BARCODE,String)
            End If
            If (ARTIKL_NAZIV_SKRACENI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ARTIKL_NAZIV_SKRACENI,String)
            End If
            If (ARTIKL_NAZIV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ARTIKL_NAZIV,String)
            End If
            If (ARTIKL_MJERA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ARTIKL_MJERA,String)
            End If
            If (ARTIKL_VPMJERA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ARTIKL_VPMJERA,String)
            End If
            If (ARTIKL_MJERA_U_VPMJERI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ARTIKL_MJERA_U_VPMJERI.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (KOLICINA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(KOLICINA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CIJENA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CIJENA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(POPUST_POSTO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(POPUST_IZNOS,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IZNOS_STAVKE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PLACANJE_POPUST,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(UKUPNO,Decimal)
            If (POVRATNA_NAKNADA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(POVRATNA_NAKNADA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(OSNOVICA_PDV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(OSNOVICA_PP,Decimal)
            If (PDV_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PDV_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (PDV_SIFRA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(PDV_SIFRA,String)
            End If
            If (PDV_STOPA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PDV_STOPA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PP_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(PP_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PP_SIFRA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PP_SIFRA,String)
            End If
            If (PP_STOPA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PP_STOPA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(NARUCENO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ISPISANO,Boolean)
            If (SKLADISTE_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(SKLADISTE_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (SKLADISTE_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SKLADISTE_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(SKLADISTE_SIFRA,String)
            End If
            If (PONUDA_STAVKA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PONUDA_STAVKA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (NARUDZBA_STAVKA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(NARUDZBA_STAVKA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (IMPORT_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IMPORT_ID")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(IMPORT_ID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(REPLICATION_ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PARENT_REPLICATION_ID,System.Guid)
            If (USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERCREATED")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(USERCREATED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(DATECREATED,Date)
            If (USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERMODIFIED")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(USERMODIFIED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DATEMODIFIED,Date)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_CID,Integer)
            If (Original_PARENT_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_PARENT_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_ARTIKL_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_ARTIKL_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_ARTIKL_SIFRA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_ARTIKL_SIFRA,String)
            End If
            If (Original_ARTIKL_BARCODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_ARTIKL_BARCODE,String)
            End If
            If (Original_ARTIKL_NAZIV_SKRACENI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_ARTIKL_NAZIV_SKRACENI,String)
            End If
            If (Original_ARTIKL_NAZIV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_ARTIKL_NAZIV,String)
            End If
            If (Original_ARTIKL_MJERA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_ARTIKL_MJERA,String)
            End If
            If (Original_ARTIKL_VPMJERA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_ARTIKL_VPMJERA,String)
            End If
            If (Original_ARTIKL_MJERA_U_VPMJERI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_ARTIKL_MJERA_U_VPMJERI.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_KOLICINA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_KOLICINA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_CIJENA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_CIJENA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_POPUST_POSTO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_POPUST_IZNOS,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_IZNOS_STAVKE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_PLACANJE_POPUST,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_UKUPNO,Decimal)
            If (Original_POVRATNA_NAKNADA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_POVRATNA_NAKNADA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_OSNOVICA_PDV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_OSNOVICA_PP,Decimal)
            If (Original_PDV_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_PDV_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Original_PDV_SIFRA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_PDV_SIFRA,String)
            End If
            If (Original_PDV_STOPA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_PDV_STOPA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_PP_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_PP_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_PP_SIFRA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_PP_SIFRA,String)
            End If
            If (Original_PP_STOPA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_PP_STOPA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_NARUCENO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_ISPISANO,Boolean)
            If (Original_SKLADISTE_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_SKLADISTE_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_SKLADISTE_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SKLADISTE_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_SKLADISTE_SIFRA,String)
            End If
            If (Original_PONUDA_STAVKA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_PONUDA_STAVKA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_NARUDZBA_STAVKA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_NARUDZBA_STAVKA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_IMPORT_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IMPORT_ID")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_IMPORT_ID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_REPLICATION_ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_PARENT_REPLICATION_ID,System.Guid)
            If (Original_USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERCREATED")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_USERCREATED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_DATECREATED,Date)
            If (Original_USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERMODIFIED")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_USERMODIFIED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_DATEMODIFIED,Date)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(CID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PARENT_CID As Global.System.Nullable(Of Integer), ByVal ARTIKL_CID As Global.System.Nullable(Of Integer), ByVal ARTIKL_SIFRA As String, ByVal ARTIKL_BARCODE As String, ByVal ARTIKL_NAZIV_SKRACENI As String, ByVal ARTIKL_NAZIV As String, ByVal ARTIKL_MJERA As String, ByVal ARTIKL_VPMJERA As String, ByVal ARTIKL_MJERA_U_VPMJERI As Global.System.Nullable(Of Decimal), ByVal KOLICINA As Global.System.Nullable(Of Decimal), ByVal CIJENA As Global.System.Nullable(Of Decimal), ByVal POPUST_POSTO As Decimal, ByVal POPUST_IZNOS As Decimal, ByVal IZNOS_STAVKE As Decimal, ByVal PLACANJE_POPUST As Decimal, ByVal UKUPNO As Decimal, ByVal POVRATNA_NAKNADA As Global.System.Nullable(Of Decimal), ByVal OSNOVICA_PDV As Decimal, ByVal OSNOVICA_PP As Decimal, ByVal PDV_CID As Global.System.Nullable(Of Integer), ByVal PDV_SIFRA As String, ByVal PDV_STOPA As Global.System.Nullable(Of Decimal), ByVal PP_CID As Global.System.Nullable(Of Integer), ByVal PP_SIFRA As String, ByVal PP_STOPA As Global.System.Nullable(Of Decimal), ByVal NARUCENO As Boolean, ByVal ISPISANO As Boolean, ByVal SKLADISTE_CID As Global.System.Nullable(Of Integer), ByVal SKLADISTE_SIFRA As String, ByVal PONUDA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal NARUDZBA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal IMPORT_ID As String, ByVal REPLICATION_ID As Global.System.Guid, ByVal PARENT_REPLICATION_ID As Global.System.Guid, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date, ByVal Original_CID As Integer, ByVal Original_PARENT_CID As Global.System.Nullable(Of Integer), ByVal Original_ARTIKL_CID As Global.System.Nullable(Of Integer), ByVal Original_ARTIKL_SIFRA As String, ByVal Original_ARTIKL_BARCODE As String, ByVal Original_ARTIKL_NAZIV_SKRACENI As String, ByVal Original_ARTIKL_NAZIV As String, ByVal Original_ARTIKL_MJERA As String, ByVal Original_ARTIKL_VPMJERA As String, ByVal Original_ARTIKL_MJERA_U_VPMJERI As Global.System.Nullable(Of Decimal), ByVal Original_KOLICINA As Global.System.Nullable(Of Decimal), ByVal Original_CIJENA As Global.System.Nullable(Of Decimal), ByVal Original_POPUST_POSTO As Decimal, ByVal Original_POPUST_IZNOS As Decimal, ByVal Original_IZNOS_STAVKE As Decimal, ByVal Original_PLACANJE_POPUST As Decimal, ByVal Original_UKUPNO As Decimal, ByVal Original_POVRATNA_NAKNADA As Global.System.Nullable(Of Decimal), ByVal Original_OSNOVICA_PDV As Decimal, ByVal Original_OSNOVICA_PP As Decimal, ByVal Original_PDV_CID As Global.System.Nullable(Of Integer), ByVal Original_PDV_SIFRA As String, ByVal Original_PDV_STOPA As Global.System.Nullable(Of Decimal), ByVal Original_PP_CID As Global.System.Nullable(Of Integer), ByVal Original_PP_SIFRA As String, ByVal Original_PP_STOPA As Global.System.Nullable(Of Decimal), ByVal Original_NARUCENO As Boolean, ByVal Original_ISPISANO As Boolean, ByVal Original_SKLADISTE_CID As Global.System.Nullable(Of Integer), ByVal Original_SKLADISTE_SIFRA As String, ByVal Original_PONUDA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal Original_NARUDZBA_STAVKA_CID As Global.System.Nullable(Of Integer), ByVal Original_IMPORT_ID As String, ByVal Original_REPLICATION_ID As Global.System.Guid, ByVal Original_PARENT_REPLICATION_ID As Global.System.Guid, ByVal Original_USERCREATED As String, ByVal Original_DATECREATED As Date, ByVal Original_USERMODIFIED As String, ByVal Original_DATEMODIFIED As Date) As Integer
            Return Me.Update(PARENT_CID, ARTIKL_CID, ARTIKL_SIFRA, ARTIKL_BARCODE, ARTIKL_NAZIV_SKRACENI, ARTIKL_NAZIV, ARTIKL_MJERA, ARTIKL_VPMJERA, ARTIKL_MJERA_U_VPMJERI, KOLICINA, CIJENA, POPUST_POSTO, POPUST_IZNOS, IZNOS_STAVKE, PLACANJE_POPUST, UKUPNO, POVRATNA_NAKNADA, OSNOVICA_PDV, OSNOVICA_PP, PDV_CID, PDV_SIFRA, PDV_STOPA, PP_CID, PP_SIFRA, PP_STOPA, NARUCENO, ISPISANO, SKLADISTE_CID, SKLADISTE_SIFRA, PONUDA_STAVKA_CID, NARUDZBA_STAVKA_CID, IMPORT_ID, REPLICATION_ID, PARENT_REPLICATION_ID, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED, Original_CID, Original_PARENT_CID, Original_ARTIKL_CID, Original_ARTIKL_SIFRA, Original_ARTIKL_BARCODE, Original_ARTIKL_NAZIV_SKRACENI, Original_ARTIKL_NAZIV, Original_ARTIKL_MJERA, Original_ARTIKL_VPMJERA, Original_ARTIKL_MJERA_U_VPMJERI, Original_KOLICINA, Original_CIJENA, Original_POPUST_POSTO, Original_POPUST_IZNOS, Original_IZNOS_STAVKE, Original_PLACANJE_POPUST, Original_UKUPNO, Original_POVRATNA_NAKNADA, Original_OSNOVICA_PDV, Original_OSNOVICA_PP, Original_PDV_CID, Original_PDV_SIFRA, Original_PDV_STOPA, Original_PP_CID, Original_PP_SIFRA, Original_PP_STOPA, Original_NARUCENO, Original_ISPISANO, Original_SKLADISTE_CID, Original_SKLADISTE_SIFRA, Original_PONUDA_STAVKA_CID, Original_NARUDZBA_STAVKA_CID, Original_IMPORT_ID, Original_REPLICATION_ID, Original_PARENT_REPLICATION_ID, Original_USERCREATED, Original_DATECREATED, Original_USERMODIFIED, Original_DATEMODIFIED, Original_CID)
        End Function
    End Class
    
End Namespace
