Option Strict Off
Option Explicit On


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
    Public Class RADNICITableAdapter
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
            tableMapping.DataSetTable = "RADNICI"
            tableMapping.ColumnMappings.Add("CID", "CID")
            tableMapping.ColumnMappings.Add("SIFRA", "SIFRA")
            tableMapping.ColumnMappings.Add("IME", "IME")
            tableMapping.ColumnMappings.Add("PREZIME", "PREZIME")
            tableMapping.ColumnMappings.Add("MBG", "MBG")
            tableMapping.ColumnMappings.Add("OIB", "OIB")
            tableMapping.ColumnMappings.Add("RADNO_MJESTO", "RADNO_MJESTO")
            tableMapping.ColumnMappings.Add("OSOBNI_BROJ_OSIGURANIKA", "OSOBNI_BROJ_OSIGURANIKA")
            tableMapping.ColumnMappings.Add("HZZO_BROJ", "HZZO_BROJ")
            tableMapping.ColumnMappings.Add("SPREMA_CID", "SPREMA_CID")
            tableMapping.ColumnMappings.Add("SPREMA_OZNAKA", "SPREMA_OZNAKA")
            tableMapping.ColumnMappings.Add("SPREMA_KOEFICIJENT", "SPREMA_KOEFICIJENT")
            tableMapping.ColumnMappings.Add("MT_CID", "MT_CID")
            tableMapping.ColumnMappings.Add("MT_SIFRA", "MT_SIFRA")
            tableMapping.ColumnMappings.Add("MT_OPIS", "MT_OPIS")
            tableMapping.ColumnMappings.Add("ADRESA", "ADRESA")
            tableMapping.ColumnMappings.Add("OPCINA_STAN_CID", "OPCINA_STAN_CID")
            tableMapping.ColumnMappings.Add("OPCINA_STAN_SIFRA", "OPCINA_STAN_SIFRA")
            tableMapping.ColumnMappings.Add("OPCINA_STAN_NAZIV", "OPCINA_STAN_NAZIV")
            tableMapping.ColumnMappings.Add("MJESTO_STAN_CID", "MJESTO_STAN_CID")
            tableMapping.ColumnMappings.Add("MJESTO_STAN_KOD", "MJESTO_STAN_KOD")
            tableMapping.ColumnMappings.Add("MJESTO_STAN_NAZIV", "MJESTO_STAN_NAZIV")
            tableMapping.ColumnMappings.Add("OPCINA_RADA_CID", "OPCINA_RADA_CID")
            tableMapping.ColumnMappings.Add("OPCINA_RADA_SIFRA", "OPCINA_RADA_SIFRA")
            tableMapping.ColumnMappings.Add("OPCINA_RADA_NAZIV", "OPCINA_RADA_NAZIV")
            tableMapping.ColumnMappings.Add("POREZNA_UPRAVA_CID", "POREZNA_UPRAVA_CID")
            tableMapping.ColumnMappings.Add("POREZNA_UPRAVA_NAZIV", "POREZNA_UPRAVA_NAZIV")
            tableMapping.ColumnMappings.Add("POREZNA_UPRAVA_SIFRA", "POREZNA_UPRAVA_SIFRA")
            tableMapping.ColumnMappings.Add("ZUPANIJA_CID", "ZUPANIJA_CID")
            tableMapping.ColumnMappings.Add("ZUPANIJA_NAZIV", "ZUPANIJA_NAZIV")
            tableMapping.ColumnMappings.Add("ZUPANIJA_SIFRA", "ZUPANIJA_SIFRA")
            tableMapping.ColumnMappings.Add("TELEFON", "TELEFON")
            tableMapping.ColumnMappings.Add("MOBITEL", "MOBITEL")
            tableMapping.ColumnMappings.Add("EMAIL", "EMAIL")
            tableMapping.ColumnMappings.Add("NAZIV_ALT", "NAZIV_ALT")
            tableMapping.ColumnMappings.Add("ADRESA_ALT", "ADRESA_ALT")
            tableMapping.ColumnMappings.Add("MJESTO_ALT_CID", "MJESTO_ALT_CID")
            tableMapping.ColumnMappings.Add("MJESTO_ALT_KOD", "MJESTO_ALT_KOD")
            tableMapping.ColumnMappings.Add("MJESTO_ALT_NAZIV", "MJESTO_ALT_NAZIV")
            tableMapping.ColumnMappings.Add("INDEKS_OSOBNOG_ODBITKA", "INDEKS_OSOBNOG_ODBITKA")
            tableMapping.ColumnMappings.Add("IDENTIFIKATOR_IP", "IDENTIFIKATOR_IP")
            tableMapping.ColumnMappings.Add("KOEFICIJENT_SATA", "KOEFICIJENT_SATA")
            tableMapping.ColumnMappings.Add("BANKA_CID", "BANKA_CID")
            tableMapping.ColumnMappings.Add("BANKA_SIFRA", "BANKA_SIFRA")
            tableMapping.ColumnMappings.Add("BANKA_NAZIV", "BANKA_NAZIV")
            tableMapping.ColumnMappings.Add("SIFRA_KOMITENTA_U_BANCI", "SIFRA_KOMITENTA_U_BANCI")
            tableMapping.ColumnMappings.Add("TEKUCI_RACUN", "TEKUCI_RACUN")
            tableMapping.ColumnMappings.Add("OVRHA_BANKA_CID", "OVRHA_BANKA_CID")
            tableMapping.ColumnMappings.Add("OVRHA_BANKA_SIFRA", "OVRHA_BANKA_SIFRA")
            tableMapping.ColumnMappings.Add("OVRHA_BANKA_NAZIV", "OVRHA_BANKA_NAZIV")
            tableMapping.ColumnMappings.Add("OVRHA_TEKUCI_RACUN", "OVRHA_TEKUCI_RACUN")
            tableMapping.ColumnMappings.Add("ZIRO_RACUN", "ZIRO_RACUN")
            tableMapping.ColumnMappings.Add("POJEDINACNI_VIRMAN", "POJEDINACNI_VIRMAN")
            tableMapping.ColumnMappings.Add("REGOS_INVALIDNOST_CID", "REGOS_INVALIDNOST_CID")
            tableMapping.ColumnMappings.Add("REGOS_INVALIDNOST_SIFRA", "REGOS_INVALIDNOST_SIFRA")
            tableMapping.ColumnMappings.Add("REGOS_INVALIDNOST_OPIS", "REGOS_INVALIDNOST_OPIS")
            tableMapping.ColumnMappings.Add("REGOS_ZDRAVSTVO_CID", "REGOS_ZDRAVSTVO_CID")
            tableMapping.ColumnMappings.Add("REGOS_ZDRAVSTVO_SIFRA", "REGOS_ZDRAVSTVO_SIFRA")
            tableMapping.ColumnMappings.Add("REGOS_ZDRAVSTVO_OPIS", "REGOS_ZDRAVSTVO_OPIS")
            tableMapping.ColumnMappings.Add("REGOS_STAZ_CID", "REGOS_STAZ_CID")
            tableMapping.ColumnMappings.Add("REGOS_STAZ_SIFRA", "REGOS_STAZ_SIFRA")
            tableMapping.ColumnMappings.Add("REGOS_STAZ_OPIS", "REGOS_STAZ_OPIS")
            tableMapping.ColumnMappings.Add("GODINA_STAZA", "GODINA_STAZA")
            tableMapping.ColumnMappings.Add("MJESECI_RADA", "MJESECI_RADA")
            tableMapping.ColumnMappings.Add("DANA_STAZA", "DANA_STAZA")
            tableMapping.ColumnMappings.Add("PD_HONORARI_CID", "PD_HONORARI_CID")
            tableMapping.ColumnMappings.Add("PD_PLACE_CID", "PD_PLACE_CID")
            tableMapping.ColumnMappings.Add("PD_UGOVORI_CID", "PD_UGOVORI_CID")
            tableMapping.ColumnMappings.Add("PD_PLACE_NAZIV", "PD_PLACE_NAZIV")
            tableMapping.ColumnMappings.Add("PD_HONORARI_NAZIV", "PD_HONORARI_NAZIV")
            tableMapping.ColumnMappings.Add("PD_UGOVORI_NAZIV", "PD_UGOVORI_NAZIV")
            tableMapping.ColumnMappings.Add("POSEBAN_STATUS", "POSEBAN_STATUS")
            tableMapping.ColumnMappings.Add("SATI_U_DANU", "SATI_U_DANU")
            tableMapping.ColumnMappings.Add("PREMIJA_ZIVOTNO", "PREMIJA_ZIVOTNO")
            tableMapping.ColumnMappings.Add("PREMIJA_ZDRAVSTVO", "PREMIJA_ZDRAVSTVO")
            tableMapping.ColumnMappings.Add("PREMIJA_MIO", "PREMIJA_MIO")
            tableMapping.ColumnMappings.Add("ZANIMANJE", "ZANIMANJE")
            tableMapping.ColumnMappings.Add("IME_OCA", "IME_OCA")
            tableMapping.ColumnMappings.Add("IME_MAJKE", "IME_MAJKE")
            tableMapping.ColumnMappings.Add("SPOL", "SPOL")
            tableMapping.ColumnMappings.Add("DATUM_RODJENJA", "DATUM_RODJENJA")
            tableMapping.ColumnMappings.Add("MJESTO_RODJENJA", "MJESTO_RODJENJA")
            tableMapping.ColumnMappings.Add("OPCINA_RODJENJA_CID", "OPCINA_RODJENJA_CID")
            tableMapping.ColumnMappings.Add("OPCINA_RODJENJA_SIFRA", "OPCINA_RODJENJA_SIFRA")
            tableMapping.ColumnMappings.Add("OPCINA_RODJENJA_NAZIV", "OPCINA_RODJENJA_NAZIV")
            tableMapping.ColumnMappings.Add("ZUPANIJA_RODJENJA_NAZIV", "ZUPANIJA_RODJENJA_NAZIV")
            tableMapping.ColumnMappings.Add("DRZAVA_RODJENJA_NAZIV", "DRZAVA_RODJENJA_NAZIV")
            tableMapping.ColumnMappings.Add("RADNO_VRIJEME", "RADNO_VRIJEME")
            tableMapping.ColumnMappings.Add("RADNA_KNJIZICA_SERIJSKI_BROJ", "RADNA_KNJIZICA_SERIJSKI_BROJ")
            tableMapping.ColumnMappings.Add("RADNA_KNJIZICA_REG_BROJ", "RADNA_KNJIZICA_REG_BROJ")
            tableMapping.ColumnMappings.Add("OPCINA_RADNA_KNJIZICA_CID", "OPCINA_RADNA_KNJIZICA_CID")
            tableMapping.ColumnMappings.Add("OPCINA_RADNA_KNJIZICA_NAZIV", "OPCINA_RADNA_KNJIZICA_NAZIV")
            tableMapping.ColumnMappings.Add("SLIKA", "SLIKA")
            tableMapping.ColumnMappings.Add("ERV", "ERV")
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
            Me._connection.ConnectionString = Global.DominoConverter.My.MySettings.Default.TELNEREX_SpecificConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select RADNICI.CID, RADNICI.SIFRA, RADNICI.IME, RADNICI.PREZIME, RADNICI.MBG, RAD"& _ 
                "NICI.OIB, RADNICI.RADNO_MJESTO, RADNICI.OSOBNI_BROJ_OSIGURANIKA, RADNICI.HZZO_BR"& _ 
                "OJ, RADNICI.SPREMA_CID, RADNICI.SPREMA_OZNAKA, STRUCNE_SPREME1.KOEFICIJENT AS SP"& _ 
                "REMA_KOEFICIJENT, RADNICI.MT_CID, RADNICI.MT_SIFRA, RADNICI.MT_OPIS, RADNICI.ADR"& _ 
                "ESA, RADNICI.OPCINA_STAN_CID, RADNICI.OPCINA_STAN_SIFRA, RADNICI.OPCINA_STAN_NAZ"& _ 
                "IV, RADNICI.MJESTO_STAN_CID, RADNICI.MJESTO_STAN_KOD, RADNICI.MJESTO_STAN_NAZIV,"& _ 
                " RADNICI.OPCINA_RADA_CID, RADNICI.OPCINA_RADA_SIFRA, RADNICI.OPCINA_RADA_NAZIV, "& _ 
                "RADNICI.POREZNA_UPRAVA_CID, RADNICI.POREZNA_UPRAVA_NAZIV, RADNICI.POREZNA_UPRAVA"& _ 
                "_SIFRA, RADNICI.ZUPANIJA_CID, RADNICI.ZUPANIJA_NAZIV, RADNICI.ZUPANIJA_SIFRA, RA"& _ 
                "DNICI.TELEFON, RADNICI.MOBITEL, RADNICI.EMAIL, RADNICI.NAZIV_ALT, RADNICI.ADRESA"& _ 
                "_ALT, RADNICI.MJESTO_ALT_CID, RADNICI.MJESTO_ALT_KOD, RADNICI.MJESTO_ALT_NAZIV, "& _ 
                "RADNICI.INDEKS_OSOBNOG_ODBITKA, RADNICI.IDENTIFIKATOR_IP, RADNICI.KOEFICIJENT_SA"& _ 
                "TA, RADNICI.BANKA_CID, RADNICI.BANKA_SIFRA, ISNULL(BANKE1.NAZIV, convert(varchar"& _ 
                "(50),'')) AS BANKA_NAZIV, RADNICI.SIFRA_KOMITENTA_U_BANCI, RADNICI.TEKUCI_RACUN,"& _ 
                " RADNICI.OVRHA_BANKA_CID, RADNICI.OVRHA_BANKA_SIFRA, ISNULL(BANKE2.NAZIV, conver"& _ 
                "t(varchar(50),'')) AS OVRHA_BANKA_NAZIV, RADNICI.OVRHA_TEKUCI_RACUN, RADNICI.ZIR"& _ 
                "O_RACUN, RADNICI.POJEDINACNI_VIRMAN, RADNICI.REGOS_INVALIDNOST_CID, RADNICI.REGO"& _ 
                "S_INVALIDNOST_SIFRA, RADNICI.REGOS_INVALIDNOST_OPIS, RADNICI.REGOS_ZDRAVSTVO_CID"& _ 
                ", RADNICI.REGOS_ZDRAVSTVO_SIFRA, RADNICI.REGOS_ZDRAVSTVO_OPIS, RADNICI.REGOS_STAZ"& _ 
                "_CID, RADNICI.REGOS_STAZ_SIFRA, RADNICI.REGOS_STAZ_OPIS, RADNICI.GODINA_STAZA, R"& _ 
                "ADNICI.MJESECI_RADA, RADNICI.DANA_STAZA, RADNICI.PD_HONORARI_CID, RADNICI.PD_PLA"& _ 
                "CE_CID, RADNICI.PD_UGOVORI_CID, RADNICI.PD_PLACE_NAZIV, RADNICI.PD_HONORARI_NAZI"& _ 
                "V, RADNICI.PD_UGOVORI_NAZIV, RADNICI.POSEBAN_STATUS, RADNICI.SATI_U_DANU, RADNIC"& _ 
                "I.PREMIJA_ZIVOTNO, RADNICI.PREMIJA_ZDRAVSTVO, RADNICI.PREMIJA_MIO, RADNICI.ZANIM"& _ 
                "ANJE, RADNICI.IME_OCA, RADNICI.IME_MAJKE, RADNICI.SPOL, RADNICI.DATUM_RODJENJA, "& _ 
                "RADNICI.MJESTO_RODJENJA, RADNICI.OPCINA_RODJENJA_CID, RADNICI.OPCINA_RODJENJA_SI"& _ 
                "FRA, RADNICI.OPCINA_RODJENJA_NAZIV, ZUPANIJE1.NAZIV AS ZUPANIJA_RODJENJA_NAZIV, "& _ 
                "DRZAVE1.NAZIV AS DRZAVA_RODJENJA_NAZIV, RADNICI.RADNO_VRIJEME, RADNICI.RADNA_KNJ"& _ 
                "IZICA_SERIJSKI_BROJ, RADNICI.RADNA_KNJIZICA_REG_BROJ, RADNICI.OPCINA_RADNA_KNJIZ"& _ 
                "ICA_CID, RADNICI.OPCINA_RADNA_KNJIZICA_NAZIV, RADNICI.SLIKA, RADNICI.ERV, RADNIC"& _ 
                "I.USERCREATED, RADNICI.DATECREATED, RADNICI.USERMODIFIED, RADNICI.DATEMODIFIED f"& _ 
                "rom RADNICI LEFT OUTER JOIN STRUCNE_SPREME STRUCNE_SPREME1 ON RADNICI.SPREMA_CID"& _ 
                "=STRUCNE_SPREME1.CID LEFT OUTER JOIN MT MT1 ON RADNICI.MT_CID=MT1.CID LEFT OUTER"& _ 
                " JOIN OPCINE OPCINE1 ON RADNICI.OPCINA_STAN_CID=OPCINE1.CID LEFT OUTER JOIN MJEST"& _ 
                "A MJESTA1 ON RADNICI.MJESTO_STAN_CID=MJESTA1.CID LEFT OUTER JOIN OPCINE OPCINE2 "& _ 
                "ON RADNICI.OPCINA_RADA_CID=OPCINE2.CID LEFT OUTER JOIN MJESTA MJESTA2 ON RADNICI."& _ 
                "MJESTO_ALT_CID=MJESTA2.CID LEFT OUTER JOIN BANKE BANKE1 ON RADNICI.BANKA_CID=BAN"& _ 
                "KE1.CID LEFT OUTER JOIN BANKE BANKE2 ON RADNICI.OVRHA_BANKA_CID=BANKE2.CID LEFT "& _ 
                "OUTER JOIN REGOS_INVALIDNOSTI REGOS_INVALIDNOSTI1 ON RADNICI.REGOS_INVALIDNOST_CI"& _ 
                "D=REGOS_INVALIDNOSTI1.CID LEFT OUTER JOIN REGOS_ZDRAVSTVO REGOS_ZDRAVSTVO1 ON RAD"& _ 
                "NICI.REGOS_ZDRAVSTVO_CID=REGOS_ZDRAVSTVO1.CID LEFT OUTER JOIN REGOS_STAZ REGOS_S"& _ 
                "TAZ1 ON RADNICI.REGOS_STAZ_CID=REGOS_STAZ1.CID LEFT OUTER JOIN POREZI_DOPRINOSI "& _ 
                "POREZI_DOPRINOSI1 ON RADNICI.PD_HONORARI_CID=POREZI_DOPRINOSI1.CID LEFT OUTER JOI"& _ 
                "N POREZI_DOPRINOSI POREZI_DOPRINOSI2 ON RADNICI.PD_PLACE_CID=POREZI_DOPRINOSI2.C"& _ 
                "ID LEFT OUTER JOIN POREZI_DOPRINOSI POREZI_DOPRINOSI3 ON RADNICI.PD_UGOVORI_CID="& _ 
                "POREZI_DOPRINOSI3.CID LEFT OUTER JOIN OPCINE OPCINE3 ON radnici.opcina_rodjenja_"& _ 
                "cid=OPCINE3.cid LEFT OUTER JOIN ZUPANIJE ZUPANIJE1 ON opcine3.zupanija_cid=ZUPAN"& _ 
                "IJE1.cid LEFT OUTER JOIN DRZAVE DRZAVE1 ON zupanije1.drzava_cid=DRZAVE1.cid LEFT "& _ 
                "OUTER JOIN OPCINE OPCINE4 ON radnici.opcina_radna_knjizica_cid=OPCINE4.cid WHERE"& _ 
                " RADNICI.SIFRA=@Sifra"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sifra", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsGalbelixServer.RADNICIDataTable, ByVal Sifra As String) As Integer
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
    End Class
    
End Namespace
