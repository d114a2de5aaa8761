Option Strict Off
Option Explicit On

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
    Public Class ARTIKLITableAdapter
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
            tableMapping.DataSetTable = "ARTIKLI"
            tableMapping.ColumnMappings.Add("CID", "CID")
            tableMapping.ColumnMappings.Add("SIFRA", "SIFRA")
            tableMapping.ColumnMappings.Add("NAZIV", "NAZIV")
            tableMapping.ColumnMappings.Add("NAZIV_SKRACENI", "NAZIV_SKRACENI")
            tableMapping.ColumnMappings.Add("AKTIVAN", "AKTIVAN")
            tableMapping.ColumnMappings.Add("CJENIK", "CJENIK")
            tableMapping.ColumnMappings.Add("UGO_AKTIVAN", "UGO_AKTIVAN")
            tableMapping.ColumnMappings.Add("SERIJSKI_BROJ", "SERIJSKI_BROJ")
            tableMapping.ColumnMappings.Add("MJERA", "MJERA")
            tableMapping.ColumnMappings.Add("VRSTA", "VRSTA")
            tableMapping.ColumnMappings.Add("PDV_CID", "PDV_CID")
            tableMapping.ColumnMappings.Add("PDV_SIFRA", "PDV_SIFRA")
            tableMapping.ColumnMappings.Add("PDV_STOPA", "PDV_STOPA")
            tableMapping.ColumnMappings.Add("PDVUG_CID", "PDVUG_CID")
            tableMapping.ColumnMappings.Add("PDVUG_SIFRA", "PDVUG_SIFRA")
            tableMapping.ColumnMappings.Add("PDVUG_STOPA", "PDVUG_STOPA")
            tableMapping.ColumnMappings.Add("PP_CID", "PP_CID")
            tableMapping.ColumnMappings.Add("PP_SIFRA", "PP_SIFRA")
            tableMapping.ColumnMappings.Add("PP_STOPA", "PP_STOPA")
            tableMapping.ColumnMappings.Add("TROSARINA_CID", "TROSARINA_CID")
            tableMapping.ColumnMappings.Add("TROSARINA_SIFRA", "TROSARINA_SIFRA")
            tableMapping.ColumnMappings.Add("TROSARINA_STOPA", "TROSARINA_STOPA")
            tableMapping.ColumnMappings.Add("TROSARINA_IZNOS", "TROSARINA_IZNOS")
            tableMapping.ColumnMappings.Add("RABAT", "RABAT")
            tableMapping.ColumnMappings.Add("MINMARZA", "MINMARZA")
            tableMapping.ColumnMappings.Add("POPUST", "POPUST")
            tableMapping.ColumnMappings.Add("KATBROJ", "KATBROJ")
            tableMapping.ColumnMappings.Add("KATNAZIV", "KATNAZIV")
            tableMapping.ColumnMappings.Add("BARCODE", "BARCODE")
            tableMapping.ColumnMappings.Add("BARCODE_EXPANDED", "BARCODE_EXPANDED")
            tableMapping.ColumnMappings.Add("CUSTOM_SIFRA", "CUSTOM_SIFRA")
            tableMapping.ColumnMappings.Add("OSTALI_PODACI", "OSTALI_PODACI")
            tableMapping.ColumnMappings.Add("PODGRUPA_CID", "PODGRUPA_CID")
            tableMapping.ColumnMappings.Add("PODGRUPA_NAZIV", "PODGRUPA_NAZIV")
            tableMapping.ColumnMappings.Add("PODGRUPA_SIFRA", "PODGRUPA_SIFRA")
            tableMapping.ColumnMappings.Add("GRUPA_SIFRA", "GRUPA_SIFRA")
            tableMapping.ColumnMappings.Add("GRUPA_NAZIV", "GRUPA_NAZIV")
            tableMapping.ColumnMappings.Add("TARIFA_CID", "TARIFA_CID")
            tableMapping.ColumnMappings.Add("TARIFA_SIFRA", "TARIFA_SIFRA")
            tableMapping.ColumnMappings.Add("TARIFA_STOPA", "TARIFA_STOPA")
            tableMapping.ColumnMappings.Add("TARIFA_IZNOS", "TARIFA_IZNOS")
            tableMapping.ColumnMappings.Add("VPMJERA", "VPMJERA")
            tableMapping.ColumnMappings.Add("TRMJERA", "TRMJERA")
            tableMapping.ColumnMappings.Add("MJERA_U_VPMJERI", "MJERA_U_VPMJERI")
            tableMapping.ColumnMappings.Add("MJERA_U_TRMJERI", "MJERA_U_TRMJERI")
            tableMapping.ColumnMappings.Add("AMBALAZA_CID", "AMBALAZA_CID")
            tableMapping.ColumnMappings.Add("AMBALAZA_NAZIV", "AMBALAZA_NAZIV")
            tableMapping.ColumnMappings.Add("AMBALAZA_SIFRA", "AMBALAZA_SIFRA")
            tableMapping.ColumnMappings.Add("AMBALAZA_MPC", "AMBALAZA_MPC")
            tableMapping.ColumnMappings.Add("KALOTRG_CID", "KALOTRG_CID")
            tableMapping.ColumnMappings.Add("KALOTRG_OPIS", "KALOTRG_OPIS")
            tableMapping.ColumnMappings.Add("KALOTRG_STOPA", "KALOTRG_STOPA")
            tableMapping.ColumnMappings.Add("KALOUG_CID", "KALOUG_CID")
            tableMapping.ColumnMappings.Add("KALOUG_OPIS", "KALOUG_OPIS")
            tableMapping.ColumnMappings.Add("KALOUG_STOPA", "KALOUG_STOPA")
            tableMapping.ColumnMappings.Add("KALOPR_CID", "KALOPR_CID")
            tableMapping.ColumnMappings.Add("KALOPR_OPIS", "KALOPR_OPIS")
            tableMapping.ColumnMappings.Add("KALOPR_STOPA", "KALOPR_STOPA")
            tableMapping.ColumnMappings.Add("TEZINA_BRUTO", "TEZINA_BRUTO")
            tableMapping.ColumnMappings.Add("TEZINA_NETO", "TEZINA_NETO")
            tableMapping.ColumnMappings.Add("DUZINA", "DUZINA")
            tableMapping.ColumnMappings.Add("SIRINA", "SIRINA")
            tableMapping.ColumnMappings.Add("VISINA", "VISINA")
            tableMapping.ColumnMappings.Add("VOLUMEN", "VOLUMEN")
            tableMapping.ColumnMappings.Add("DOD_OPIS", "DOD_OPIS")
            tableMapping.ColumnMappings.Add("WEB_OPIS", "WEB_OPIS")
            tableMapping.ColumnMappings.Add("WEB_AKTIVAN", "WEB_AKTIVAN")
            tableMapping.ColumnMappings.Add("UPUTA", "UPUTA")
            tableMapping.ColumnMappings.Add("DEKLARACIJA", "DEKLARACIJA")
            tableMapping.ColumnMappings.Add("JAMSTVO", "JAMSTVO")
            tableMapping.ColumnMappings.Add("JAMSTVENI_ROK", "JAMSTVENI_ROK")
            tableMapping.ColumnMappings.Add("SERVISNI_INTERVAL", "SERVISNI_INTERVAL")
            tableMapping.ColumnMappings.Add("PROIZVODJAC_CID", "PROIZVODJAC_CID")
            tableMapping.ColumnMappings.Add("PROIZVODJAC", "PROIZVODJAC")
            tableMapping.ColumnMappings.Add("PROIZVODJAC_NAZIV", "PROIZVODJAC_NAZIV")
            tableMapping.ColumnMappings.Add("DRZAVA_CID", "DRZAVA_CID")
            tableMapping.ColumnMappings.Add("DRZAVA_NAZIV", "DRZAVA_NAZIV")
            tableMapping.ColumnMappings.Add("KONTO_OBRADE_CID", "KONTO_OBRADE_CID")
            tableMapping.ColumnMappings.Add("KONTO_OBRADE", "KONTO_OBRADE")
            tableMapping.ColumnMappings.Add("KONTO_OBRADE_OPIS", "KONTO_OBRADE_OPIS")
            tableMapping.ColumnMappings.Add("IMPORT_NC", "IMPORT_NC")
            tableMapping.ColumnMappings.Add("IMPORT_VPC", "IMPORT_VPC")
            tableMapping.ColumnMappings.Add("IMPORT_VPCBOD", "IMPORT_VPCBOD")
            tableMapping.ColumnMappings.Add("IMPORT_MPC", "IMPORT_MPC")
            tableMapping.ColumnMappings.Add("FIKSNA_MPC", "FIKSNA_MPC")
            tableMapping.ColumnMappings.Add("TRZISNA_INSPEKCIJA", "TRZISNA_INSPEKCIJA")
            tableMapping.ColumnMappings.Add("SANITARNA_INSPEKCIJA", "SANITARNA_INSPEKCIJA")
            tableMapping.ColumnMappings.Add("MASAMJERA", "MASAMJERA")
            tableMapping.ColumnMappings.Add("KNUP_VEZA", "KNUP_VEZA")
            tableMapping.ColumnMappings.Add("ILUX_VEZA", "ILUX_VEZA")
            tableMapping.ColumnMappings.Add("PPMIPO_VEZA", "PPMIPO_VEZA")
            tableMapping.ColumnMappings.Add("KEUB_VEZA", "KEUB_VEZA")
            tableMapping.ColumnMappings.Add("VAGA", "VAGA")
            tableMapping.ColumnMappings.Add("PLU", "PLU")
            tableMapping.ColumnMappings.Add("VAGANJE", "VAGANJE")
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
            Me._connection.ConnectionString = My.MySettings.Default.TelroFen_SpecificConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select ARTIKLI.CID, ARTIKLI.SIFRA, ARTIKLI.NAZIV, ARTIKLI.NAZIV_SKRACENI, ARTIKLI"& _ 
                ".AKTIVAN, ARTIKLI.CJENIK, ARTIKLI.UGO_AKTIVAN, ARTIKLI.SERIJSKI_BROJ, ARTIKLI.MJ"& _ 
                "ERA, ARTIKLI.VRSTA, ARTIKLI.PDV_CID, ARTIKLI.PDV_SIFRA, POREZI1.STOPA AS PDV_STO"& _ 
                "PA, ARTIKLI.PDVUG_CID, ARTIKLI.PDVUG_SIFRA, POREZI2.STOPA AS PDVUG_STOPA, ARTIKL"& _ 
                "I.PP_CID, ARTIKLI.PP_SIFRA, POREZI3.STOPA AS PP_STOPA, ARTIKLI.TROSARINA_CID, AR"& _ 
                "TIKLI.TROSARINA_SIFRA, POREZI4.STOPA AS TROSARINA_STOPA, POREZI4.IZNOS AS TROSARI"& _ 
                "NA_IZNOS, ARTIKLI.RABAT, ARTIKLI.MINMARZA, ARTIKLI.POPUST, ARTIKLI.KATBROJ, ARTIK"& _ 
                "LI.KATNAZIV, ARTIKLI.BARCODE, ARTIKLI.BARCODE_EXPANDED, ARTIKLI.CUSTOM_SIFRA, ART"& _ 
                "IKLI.OSTALI_PODACI, ARTIKLI.PODGRUPA_CID, PODGRUPE1.NAZIV AS PODGRUPA_NAZIV, PODG"& _ 
                "RUPE1.SIFRA AS PODGRUPA_SIFRA, GRUPE1.SIFRA AS GRUPA_SIFRA, GRUPE1.NAZIV AS GRUPA"& _ 
                "_NAZIV, ARTIKLI.TARIFA_CID, ARTIKLI.TARIFA_SIFRA, CARTARIFE1.STOPA AS TARIFA_STOP"& _ 
                "A, CARTARIFE1.IZNOS AS TARIFA_IZNOS, ARTIKLI.VPMJERA, ARTIKLI.TRMJERA, ARTIKLI.MJ"& _ 
                "ERA_U_VPMJERI, ARTIKLI.MJERA_U_TRMJERI, ARTIKLI.AMBALAZA_CID, ARTIKLI.AMBALAZA_NA"& _ 
                "ZIV, ARTIKLI.AMBALAZA_SIFRA, ARTIKLI.AMBALAZA_MPC, ARTIKLI.KALOTRG_CID, KALA1.OPI"& _ 
                "S AS KALOTRG_OPIS, KALA1.STOPA AS KALOTRG_STOPA, ARTIKLI.KALOUG_CID, KALA2.OPIS A"& _ 
                "S KALOUG_OPIS, KALA2.STOPA AS KALOUG_STOPA, ARTIKLI.KALOPR_CID, KALA3.OPIS AS KAL"& _ 
                "OPR_OPIS, KALA3.STOPA AS KALOPR_STOPA, ARTIKLI.TEZINA_BRUTO, ARTIKLI.TEZINA_NETO,"& _ 
                " ARTIKLI.DUZINA, ARTIKLI.SIRINA, ARTIKLI.VISINA, ARTIKLI.VOLUMEN, ARTIKLI.DOD_OPI"& _ 
                "S, ARTIKLI.WEB_OPIS, ARTIKLI.WEB_AKTIVAN, ARTIKLI.UPUTA, ARTIKLI.DEKLARACIJA, ART"& _ 
                "IKLI.JAMSTVO, ARTIKLI.JAMSTVENI_ROK, ARTIKLI.SERVISNI_INTERVAL, ARTIKLI.PROIZVODJ"& _ 
                "AC_CID, PARTNERI1.SIFRA AS PROIZVODJAC, PARTNERI1.NAZIV AS PROIZVODJAC_NAZIV, ART"& _ 
                "IKLI.DRZAVA_CID, ARTIKLI.DRZAVA_NAZIV, ARTIKLI.KONTO_OBRADE_CID, ARTIKLI.KONTO_OB"& _ 
                "RADE, KONTA1.OPIS AS KONTO_OBRADE_OPIS, ARTIKLI.IMPORT_NC, ARTIKLI.IMPORT_VPC, AR"& _ 
                "TIKLI.IMPORT_VPCBOD, ARTIKLI.IMPORT_MPC, ARTIKLI.FIKSNA_MPC, ARTIKLI.TRZISNA_INSP"& _ 
                "EKCIJA, ARTIKLI.SANITARNA_INSPEKCIJA, ARTIKLI.MASAMJERA, ARTIKLI.KNUP_VEZA, ARTIK"& _ 
                "LI.ILUX_VEZA, ARTIKLI.PPMIPO_VEZA, ARTIKLI.KEUB_VEZA, ARTIKLI.VAGA, ARTIKLI.PLU, "& _ 
                "ARTIKLI.VAGANJE, ARTIKLI.USERCREATED, ARTIKLI.DATECREATED, ARTIKLI.USERMODIFIED,"& _ 
                " ARTIKLI.DATEMODIFIED from ARTIKLI LEFT OUTER JOIN POREZI POREZI1 ON artikli.pdv"& _ 
                "_cid=POREZI1.cid LEFT OUTER JOIN POREZI POREZI2 ON artikli.pdvug_cid=POREZI2.cid "& _ 
                "LEFT OUTER JOIN POREZI POREZI3 ON artikli.pp_cid=POREZI3.cid LEFT OUTER JOIN POR"& _ 
                "EZI POREZI4 ON artikli.trosarina_cid=POREZI4.cid LEFT OUTER JOIN PODGRUPE PODGRU"& _ 
                "PE1 ON artikli.podgrupa_cid=PODGRUPE1.cid LEFT OUTER JOIN GRUPE GRUPE1 ON podgrup"& _ 
                "e1.grupa_cid=GRUPE1.cid LEFT OUTER JOIN CARTARIFE CARTARIFE1 ON artikli.tarifa_ci"& _ 
                "d=CARTARIFE1.cid LEFT OUTER JOIN ARTIKLI ARTIKLI1 ON artikli.ambalaza_cid=ARTIKLI"& _ 
                "1.cid LEFT OUTER JOIN KALA KALA1 ON ARTIKLI.KALOTRG_CID=KALA1.CID LEFT OUTER JOIN"& _ 
                " KALA KALA2 ON ARTIKLI.KALOUG_CID=KALA2.CID LEFT OUTER JOIN KALA KALA3 ON ARTIKLI"& _ 
                ".KALOPR_CID=KALA3.CID LEFT OUTER JOIN PARTNERI PARTNERI1 ON artikli.proizvodjac_"& _ 
                "cid=PARTNERI1.cid LEFT OUTER JOIN DRZAVE DRZAVE1 ON artikli.drzava_cid=DRZAVE1.ci"& _ 
                "d LEFT OUTER JOIN KONTA KONTA1 ON ARTIKLI.KONTO_OBRADE_CID=KONTA1.CID WHERE ARTIK"& _ 
                "LI.CID=@CID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillUsingCID(ByVal dataTable As dsTelroFen.ARTIKLIDataTable, ByVal CID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CID
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TAHelperTelroFen
        Inherits Global.System.ComponentModel.Component
        
        Private _commandCollection() As Global.System.Data.IDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.IDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.IDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TelroFen_SpecificConnectionString)
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).CommandText = "Select CONVERT(int, ISNULL(MAX(CONVERT(INT, SIFRA)),'0'))+1 FROM PARTNERI WHERE "& _ 
                "ISNUMERIC(PARTNERI.SIFRA)=1 AND LEN(LTRIM(PARTNERI.SIFRA))<9 AND CHARINDEX(',',P"& _ 
                "ARTNERI.SIFRA)=0"
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function DohvatiIducuSifruPartnera() As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(0),Global.System.Data.SqlClient.SqlCommand)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
End Namespace
