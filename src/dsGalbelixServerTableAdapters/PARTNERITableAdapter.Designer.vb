Namespace dsGalbelixServerTableAdapters
    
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
            tableMapping.ColumnMappings.Add("POSTA", "POSTA")
            tableMapping.ColumnMappings.Add("ZUPANIJA", "ZUPANIJA")
            tableMapping.ColumnMappings.Add("DRZAVA", "DRZAVA")
            tableMapping.ColumnMappings.Add("TELEFON", "TELEFON")
            tableMapping.ColumnMappings.Add("MOBITEL", "MOBITEL")
            tableMapping.ColumnMappings.Add("FAX", "FAX")
            tableMapping.ColumnMappings.Add("ZIRO", "ZIRO")
            tableMapping.ColumnMappings.Add("BANKA_CID", "BANKA_CID")
            tableMapping.ColumnMappings.Add("BANKA_SIFRA", "BANKA_SIFRA")
            tableMapping.ColumnMappings.Add("BANKA_NAZIV", "BANKA_NAZIV")
            tableMapping.ColumnMappings.Add("BANKA", "BANKA")
            tableMapping.ColumnMappings.Add("KONTAKT", "KONTAKT")
            tableMapping.ColumnMappings.Add("EMAIL", "EMAIL")
            tableMapping.ColumnMappings.Add("WWW", "WWW")
            tableMapping.ColumnMappings.Add("RABAT", "RABAT")
            tableMapping.ColumnMappings.Add("MINMARZA", "MINMARZA")
            tableMapping.ColumnMappings.Add("MATRICA_AKTIVNA", "MATRICA_AKTIVNA")
            tableMapping.ColumnMappings.Add("ODGODA", "ODGODA")
            tableMapping.ColumnMappings.Add("DOZVOLA_KASNJENJA", "DOZVOLA_KASNJENJA")
            tableMapping.ColumnMappings.Add("LIMIT_PLACANJA", "LIMIT_PLACANJA")
            tableMapping.ColumnMappings.Add("TUZENA", "TUZENA")
            tableMapping.ColumnMappings.Add("POREZNA_VRSTA", "POREZNA_VRSTA")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_CID", "PARENT_PARTNERI_CID")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_SIFRA", "PARENT_PARTNERI_SIFRA")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_NAZIV", "PARENT_PARTNERI_NAZIV")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_NAZIV2", "PARENT_PARTNERI_NAZIV2")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_ADRESA", "PARENT_PARTNERI_ADRESA")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_MJESTO", "PARENT_PARTNERI_MJESTO")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_POSTA", "PARENT_PARTNERI_POSTA")
            tableMapping.ColumnMappings.Add("KOMERCIJALIST_CID", "KOMERCIJALIST_CID")
            tableMapping.ColumnMappings.Add("KOMERCIJALIST_SIFRA", "KOMERCIJALIST_SIFRA")
            tableMapping.ColumnMappings.Add("KOMERCIJALIST", "KOMERCIJALIST")
            tableMapping.ColumnMappings.Add("NAPOMENA", "NAPOMENA")
            tableMapping.ColumnMappings.Add("EKSTERNA_SIFRA", "EKSTERNA_SIFRA")
            tableMapping.ColumnMappings.Add("KREDITOR", "KREDITOR")
            tableMapping.ColumnMappings.Add("PAUSAL", "PAUSAL")
            tableMapping.ColumnMappings.Add("IMA_PAUSAL", "IMA_PAUSAL")
            tableMapping.ColumnMappings.Add("USERCREATED", "USERCREATED")
            tableMapping.ColumnMappings.Add("DATECREATED", "DATECREATED")
            tableMapping.ColumnMappings.Add("USERMODIFIED", "USERMODIFIED")
            tableMapping.ColumnMappings.Add("DATEMODIFIED", "DATEMODIFIED")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM PARTNERI WHERE (CID = @Original_CID)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO PARTNERI (SIFRA, NAZIV, NAZIV2, AKTIVAN, CLAN_GRUPACIJE, MB, OIB, PDV"& _ 
                "ID, GLN, R1R2, STRANAC, PRAVNI_SUBJEKT, ADRESA, KVART_CID, KVART_NAZIV, MJESTO_CI"& _ 
                "D, MJESTO, TELEFON, MOBITEL, FAX, ZIRO, BANKA_CID, BANKA_SIFRA, BANKA, KONTAKT, "& _ 
                "EMAIL, WWW, RABAT, MINMARZA, MATRICA_AKTIVNA, ODGODA, DOZVOLA_KASNJENJA, LIMIT_P"& _ 
                "LACANJA, TUZENA, POREZNA_VRSTA, PARENT_PARTNERI_CID, PARENT_PARTNERI_SIFRA, KOMER"& _ 
                "CIJALIST_CID, KOMERCIJALIST_SIFRA, NAPOMENA, EKSTERNA_SIFRA, KREDITOR, USERCREAT"& _ 
                "ED, DATECREATED, USERMODIFIED, DATEMODIFIED) VALUES (@SIFRA, @NAZIV, @NAZIV2, @A"& _ 
                "KTIVAN, @CLAN_GRUPACIJE, @MB, @OIB, @PDVID, @GLN, @R1R2, @STRANAC, @PRAVNI_SUBJE"& _ 
                "KT, @ADRESA, @KVART_CID, @KVART_NAZIV, @MJESTO_CID, @MJESTO, @TELEFON, @MOBITEL,"& _ 
                " @FAX, @ZIRO, @BANKA_CID, @BANKA_SIFRA, @BANKA, @KONTAKT, @EMAIL, @WWW, @RABAT, "& _ 
                "@MINMARZA, @MATRICA_AKTIVNA, @ODGODA, @DOZVOLA_KASNJENJA, @LIMIT_PLACANJA, @TUZE"& _ 
                "NA, @POREZNA_VRSTA, @PARENT_PARTNERI_CID, @PARENT_PARTNERI_SIFRA, @KOMERCIJALIST"& _ 
                "_CID, @KOMERCIJALIST_SIFRA, @NAPOMENA, @EKSTERNA_SIFRA, @KREDITOR, @USERCREATED"& _ 
                ", @DATECREATED, @USERMODIFIED, @DATEMODIFIED) ; SELECT CID, SIFRA, NAZIV, NAZIV2"& _ 
                ", AKTIVAN, CLAN_GRUPACIJE, MB, OIB, PDVID, GLN, R1R2, STRANAC, PRAVNI_SUBJEKT, AD"& _ 
                "RESA, KVART_CID, KVART_NAZIV, MJESTO_CID, MJESTO, TELEFON, MOBITEL, FAX, ZIRO, BA"& _ 
                "NKA_CID, BANKA_SIFRA, BANKA, KONTAKT, EMAIL, WWW, RABAT, MINMARZA, MATRICA_AKTIV"& _ 
                "NA, ODGODA, DOZVOLA_KASNJENJA, LIMIT_PLACANJA, TUZENA, POREZNA_VRSTA, PARENT_PAR"& _ 
                "TNERI_CID, PARENT_PARTNERI_SIFRA, KOMERCIJALIST_CID, KOMERCIJALIST_SIFRA, NAPOMEN"& _ 
                "A, EKSTERNA_SIFRA, KREDITOR, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIE"& _ 
                "D FROM PARTNERI WHERE (CID = @@IDENTITY)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAZIV", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NAZIV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAZIV2", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NAZIV2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AKTIVAN", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "AKTIVAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CLAN_GRUPACIJE", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "CLAN_GRUPACIJE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MB", Global.System.Data.SqlDbType.VarChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "MB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OIB", Global.System.Data.SqlDbType.VarChar, 11, Global.System.Data.ParameterDirection.Input, 0, 0, "OIB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDVID", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "PDVID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GLN", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "GLN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOZVOLA_KASNJENJA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DOZVOLA_KASNJENJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LIMIT_PLACANJA", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 12, 2, "LIMIT_PLACANJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TUZENA", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "TUZENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POREZNA_VRSTA", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "POREZNA_VRSTA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_PARTNERI_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_PARTNERI_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KOMERCIJALIST_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KOMERCIJALIST_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAPOMENA", Global.System.Data.SqlDbType.Text, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "NAPOMENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EKSTERNA_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "EKSTERNA_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KREDITOR", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "KREDITOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
                " @BANKA, KONTAKT = @KONTAKT, EMAIL = @EMAIL, WWW = @WWW, RABAT = @RABAT, MINMARZ"& _ 
                "A = @MINMARZA, MATRICA_AKTIVNA = @MATRICA_AKTIVNA, ODGODA = @ODGODA, DOZVOLA_KAS"& _ 
                "NJENJA = @DOZVOLA_KASNJENJA, LIMIT_PLACANJA = @LIMIT_PLACANJA, TUZENA = @TUZENA,"& _ 
                " POREZNA_VRSTA = @POREZNA_VRSTA, PARENT_PARTNERI_CID = @PARENT_PARTNERI_CID, PARE"& _ 
                "NT_PARTNERI_SIFRA = @PARENT_PARTNERI_SIFRA, KOMERCIJALIST_CID = @KOMERCIJALIST_C"& _ 
                "ID, KOMERCIJALIST_SIFRA = @KOMERCIJALIST_SIFRA, NAPOMENA = @NAPOMENA, EKSTERNA_S"& _ 
                "IFRA = @EKSTERNA_SIFRA, KREDITOR = @KREDITOR, USERCREATED = @USERCREATED, DATECR"& _ 
                "EATED = @DATECREATED, USERMODIFIED = @USERMODIFIED, DATEMODIFIED = @DATEMODIFIED"& _ 
                " WHERE (CID = @CID) ; SELECT CID, SIFRA, NAZIV, NAZIV2, AKTIVAN, CLAN_GRUPACIJE,"& _ 
                " MB, OIB, PDVID, GLN, R1R2, STRANAC, PRAVNI_SUBJEKT, ADRESA, KVART_CID, KVART_NAZ"& _ 
                "IV, MJESTO_CID, MJESTO, TELEFON, MOBITEL, FAX, ZIRO, BANKA_CID, BANKA_SIFRA, BANK"& _ 
                "A, KONTAKT, EMAIL, WWW, RABAT, MINMARZA, MATRICA_AKTIVNA, ODGODA, DOZVOLA_KASNJEN"& _ 
                "JA, LIMIT_PLACANJA, TUZENA, POREZNA_VRSTA, PARENT_PARTNERI_CID, PARENT_PARTNERI_S"& _ 
                "IFRA, KOMERCIJALIST_CID, KOMERCIJALIST_SIFRA, NAPOMENA, EKSTERNA_SIFRA, KREDITOR"& _ 
                ", USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED FROM PARTNERI WHERE (CID ="& _ 
                " @Original_CID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAZIV", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NAZIV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAZIV2", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NAZIV2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AKTIVAN", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "AKTIVAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CLAN_GRUPACIJE", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "CLAN_GRUPACIJE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MB", Global.System.Data.SqlDbType.VarChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "MB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OIB", Global.System.Data.SqlDbType.VarChar, 11, Global.System.Data.ParameterDirection.Input, 0, 0, "OIB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDVID", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "PDVID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GLN", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "GLN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOZVOLA_KASNJENJA", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DOZVOLA_KASNJENJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LIMIT_PLACANJA", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 12, 2, "LIMIT_PLACANJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TUZENA", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "TUZENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POREZNA_VRSTA", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "POREZNA_VRSTA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_PARTNERI_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARENT_PARTNERI_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "PARENT_PARTNERI_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KOMERCIJALIST_CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KOMERCIJALIST_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "KOMERCIJALIST_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAPOMENA", Global.System.Data.SqlDbType.Text, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "NAPOMENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EKSTERNA_SIFRA", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "EKSTERNA_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KREDITOR", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "KREDITOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._connection.ConnectionString = My.MySettings.Default.TELNEREX_SpecificConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select PARTNERI.CID, PARTNERI.SIFRA, PARTNERI.NAZIV, PARTNERI.NAZIV2, PARTNERI.A"& _ 
                "KTIVAN, PARTNERI.CLAN_GRUPACIJE, PARTNERI.MB, PARTNERI.OIB, PARTNERI.PDVID, PART"& _ 
                "NERI.GLN, PARTNERI.R1R2, PARTNERI.STRANAC, PARTNERI.PRAVNI_SUBJEKT, PARTNERI.ADR"& _ 
                "ESA, PARTNERI.KVART_CID, PARTNERI.KVART_NAZIV, PARTNERI.MJESTO_CID, PARTNERI.MJE"& _ 
                "STO, MJESTA1.KOD AS POSTA, ZUPANIJE1.NAZIV AS ZUPANIJA, DRZAVE1.NAZIV AS DRZAVA,"& _ 
                " PARTNERI.TELEFON, PARTNERI.MOBITEL, PARTNERI.FAX, PARTNERI.ZIRO, PARTNERI.BANKA_"& _ 
                "CID, PARTNERI.BANKA_SIFRA, ISNULL(BANKE1.NAZIV, convert(varchar(50),'')) AS BANKA"& _ 
                "_NAZIV, PARTNERI.BANKA, PARTNERI.KONTAKT, PARTNERI.EMAIL, PARTNERI.WWW, PARTNERI."& _ 
                "RABAT, PARTNERI.MINMARZA, PARTNERI.MATRICA_AKTIVNA, PARTNERI.ODGODA, PARTNERI.DOZ"& _ 
                "VOLA_KASNJENJA, PARTNERI.LIMIT_PLACANJA, PARTNERI.TUZENA, PARTNERI.POREZNA_VRSTA,"& _ 
                " PARTNERI.PARENT_PARTNERI_CID, PARTNERI.PARENT_PARTNERI_SIFRA, PARTNERI1.NAZIV AS"& _ 
                " PARENT_PARTNERI_NAZIV, PARTNERI1.NAZIV2 AS PARENT_PARTNERI_NAZIV2, PARTNERI1.ADR"& _ 
                "ESA AS PARENT_PARTNERI_ADRESA, MJESTA2.NAZIV AS PARENT_PARTNERI_MJESTO, MJESTA2.K"& _ 
                "OD AS PARENT_PARTNERI_POSTA, PARTNERI.KOMERCIJALIST_CID, PARTNERI.KOMERCIJALIST_S"& _ 
                "IFRA, KOMERCIJALISTI1.KOMERCIJALIST AS KOMERCIJALIST, PARTNERI.NAPOMENA, PARTNERI"& _ 
                ".EKSTERNA_SIFRA, PARTNERI.KREDITOR, ISNULL(PAUSALI_VIEW1.PAUSAL, convert(decimal("& _ 
                "12,2),(0))) AS PAUSAL, ISNULL(PAUSALI_VIEW1.PAUSALA, convert(bit,(0))) AS IMA_PAU"& _ 
                "SAL, PARTNERI.USERCREATED, PARTNERI.DATECREATED, PARTNERI.USERMODIFIED, PARTNERI."& _ 
                "DATEMODIFIED from PARTNERI LEFT OUTER JOIN KVARTOVI KVARTOVI1 ON partneri.kvart_"& _ 
                "cid=KVARTOVI1.cid LEFT OUTER JOIN MJESTA MJESTA1 ON partneri.mjesto_cid=MJESTA1."& _ 
                "cid LEFT OUTER JOIN ZUPANIJE ZUPANIJE1 ON mjesta1.zupanija_cid=ZUPANIJE1.cid LEF"& _ 
                "T OUTER JOIN DRZAVE DRZAVE1 ON zupanije1.drzava_cid=DRZAVE1.cid LEFT OUTER JOIN B"& _ 
                "ANKE BANKE1 ON PARTNERI.BANKA_CID=BANKE1.CID LEFT OUTER JOIN PARTNERI PARTNERI1 "& _ 
                "ON partneri.parent_partneri_cid=PARTNERI1.cid LEFT OUTER JOIN MJESTA MJESTA2 ON "& _ 
                "partneri1.mjesto_cid=MJESTA2.cid LEFT OUTER JOIN KOMERCIJALISTI KOMERCIJALISTI1 "& _ 
                "ON PARTNERI.KOMERCIJALIST_CID=KOMERCIJALISTI1.CID LEFT OUTER JOIN PAUSALI_VIEW P"& _ 
                "AUSALI_VIEW1 ON partneri.cid=PAUSALI_VIEW1.partner_cid WHERE PARTNERI.SIFRA=@Sif"& _ 
                "ra"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sifra", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsGalbelixServer.PARTNERIDataTable, ByVal Sifra As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Sifra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sifra")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Sifra,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal Sifra As String) As dsGalbelixServer.PARTNERIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Sifra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sifra")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Sifra,String)
            End If
            Dim dataTable As dsGalbelixServer.PARTNERIDataTable = New dsGalbelixServer.PARTNERIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsGalbelixServer.PARTNERIDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsGalbelixServer) As Integer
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
    End Class
    
End Namespace
