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
    Public Class VPIZLAZI_STATableAdapter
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
            tableMapping.DataSetTable = "VPIZLAZI_STA"
            tableMapping.ColumnMappings.Add("CID", "CID")
            tableMapping.ColumnMappings.Add("PARENT_CID", "PARENT_CID")
            tableMapping.ColumnMappings.Add("ARTIKL_CID", "ARTIKL_CID")
            tableMapping.ColumnMappings.Add("ARTIKL_SIFRA", "ARTIKL_SIFRA")
            tableMapping.ColumnMappings.Add("ARTIKL_BARCODE", "ARTIKL_BARCODE")
            tableMapping.ColumnMappings.Add("ARTIKL_KATBROJ", "ARTIKL_KATBROJ")
            tableMapping.ColumnMappings.Add("ARTIKL_KATNAZIV", "ARTIKL_KATNAZIV")
            tableMapping.ColumnMappings.Add("ARTIKL_NAZIV", "ARTIKL_NAZIV")
            tableMapping.ColumnMappings.Add("ARTIKL_OPIS", "ARTIKL_OPIS")
            tableMapping.ColumnMappings.Add("ARTIKL_MJERA_U_VPMJERI", "ARTIKL_MJERA_U_VPMJERI")
            tableMapping.ColumnMappings.Add("ARTIKL_MJERA", "ARTIKL_MJERA")
            tableMapping.ColumnMappings.Add("ARTIKL_VPMJERA", "ARTIKL_VPMJERA")
            tableMapping.ColumnMappings.Add("ARTIKL_LOKACIJA", "ARTIKL_LOKACIJA")
            tableMapping.ColumnMappings.Add("ARTIKL_DOD_OPIS", "ARTIKL_DOD_OPIS")
            tableMapping.ColumnMappings.Add("ARTIKL_CUSTOM_SIFRA", "ARTIKL_CUSTOM_SIFRA")
            tableMapping.ColumnMappings.Add("ARTIKL_OSTALI_PODACI", "ARTIKL_OSTALI_PODACI")
            tableMapping.ColumnMappings.Add("ARTIKL_TRMJERA", "ARTIKL_TRMJERA")
            tableMapping.ColumnMappings.Add("ARTIKL_MJERA_U_TRMJERI", "ARTIKL_MJERA_U_TRMJERI")
            tableMapping.ColumnMappings.Add("ARTIKL_AMBALAZA_SIFRA", "ARTIKL_AMBALAZA_SIFRA")
            tableMapping.ColumnMappings.Add("ARTIKL_AMBALAZA_NAZIV", "ARTIKL_AMBALAZA_NAZIV")
            tableMapping.ColumnMappings.Add("ARTIKL_TEZINA_BRUTO", "ARTIKL_TEZINA_BRUTO")
            tableMapping.ColumnMappings.Add("ARTIKL_TEZINA_NETO", "ARTIKL_TEZINA_NETO")
            tableMapping.ColumnMappings.Add("ARTIKL_DUZINA", "ARTIKL_DUZINA")
            tableMapping.ColumnMappings.Add("ARTIKL_SIRINA", "ARTIKL_SIRINA")
            tableMapping.ColumnMappings.Add("ARTIKL_VISINA", "ARTIKL_VISINA")
            tableMapping.ColumnMappings.Add("ARTIKL_UPUTA", "ARTIKL_UPUTA")
            tableMapping.ColumnMappings.Add("ARTIKL_VOLUMEN", "ARTIKL_VOLUMEN")
            tableMapping.ColumnMappings.Add("ARTIKL_JAMSTVO", "ARTIKL_JAMSTVO")
            tableMapping.ColumnMappings.Add("ARTIKL_JAMSTVENI_ROK", "ARTIKL_JAMSTVENI_ROK")
            tableMapping.ColumnMappings.Add("ARTIKL_SERVISNI_INTERVAL", "ARTIKL_SERVISNI_INTERVAL")
            tableMapping.ColumnMappings.Add("PODGRUPA", "PODGRUPA")
            tableMapping.ColumnMappings.Add("GRUPA", "GRUPA")
            tableMapping.ColumnMappings.Add("KOLICINA", "KOLICINA")
            tableMapping.ColumnMappings.Add("SERIJSKI_BROJ", "SERIJSKI_BROJ")
            tableMapping.ColumnMappings.Add("REZERVACIJA", "REZERVACIJA")
            tableMapping.ColumnMappings.Add("REALIZIRANO", "REALIZIRANO")
            tableMapping.ColumnMappings.Add("ISPORUCENO", "ISPORUCENO")
            tableMapping.ColumnMappings.Add("FPCBOD", "FPCBOD")
            tableMapping.ColumnMappings.Add("CIJENA", "CIJENA")
            tableMapping.ColumnMappings.Add("CIJENA_BOD", "CIJENA_BOD")
            tableMapping.ColumnMappings.Add("FPC", "FPC")
            tableMapping.ColumnMappings.Add("FPW", "FPW")
            tableMapping.ColumnMappings.Add("RABAT_A", "RABAT_A")
            tableMapping.ColumnMappings.Add("RABAT_A_KOMAD", "RABAT_A_KOMAD")
            tableMapping.ColumnMappings.Add("RABAT_A_IZNOS", "RABAT_A_IZNOS")
            tableMapping.ColumnMappings.Add("RABAT_B", "RABAT_B")
            tableMapping.ColumnMappings.Add("RABAT_B_KOMAD", "RABAT_B_KOMAD")
            tableMapping.ColumnMappings.Add("RABAT_B_IZNOS", "RABAT_B_IZNOS")
            tableMapping.ColumnMappings.Add("PC", "PC")
            tableMapping.ColumnMappings.Add("PW", "PW")
            tableMapping.ColumnMappings.Add("PDV_CID", "PDV_CID")
            tableMapping.ColumnMappings.Add("PDV_SIFRA", "PDV_SIFRA")
            tableMapping.ColumnMappings.Add("PDV_STOPA", "PDV_STOPA")
            tableMapping.ColumnMappings.Add("POVRATNA_NAKNADA", "POVRATNA_NAKNADA")
            tableMapping.ColumnMappings.Add("SKLADISTE_CID", "SKLADISTE_CID")
            tableMapping.ColumnMappings.Add("SKLADISTE_SIFRA", "SKLADISTE_SIFRA")
            tableMapping.ColumnMappings.Add("ISPISANO", "ISPISANO")
            tableMapping.ColumnMappings.Add("PONUDA_STAVKA_CID", "PONUDA_STAVKA_CID")
            tableMapping.ColumnMappings.Add("PONUDA_STAVKA_BROJ", "PONUDA_STAVKA_BROJ")
            tableMapping.ColumnMappings.Add("NARUDZBA_STAVKA_CID", "NARUDZBA_STAVKA_CID")
            tableMapping.ColumnMappings.Add("NARUDZBA_STAVKA_BROJ", "NARUDZBA_STAVKA_BROJ")
            tableMapping.ColumnMappings.Add("VEZA_ARTIKLI_CID", "VEZA_ARTIKLI_CID")
            tableMapping.ColumnMappings.Add("SLIKA", "SLIKA")
            tableMapping.ColumnMappings.Add("SLIKA_IZBOR", "SLIKA_IZBOR")
            tableMapping.ColumnMappings.Add("KODNA_ZAMJENA", "KODNA_ZAMJENA")
            tableMapping.ColumnMappings.Add("IMPORT_ID", "IMPORT_ID")
            tableMapping.ColumnMappings.Add("REPLICATION_ID", "REPLICATION_ID")
            tableMapping.ColumnMappings.Add("PARENT_REPLICATION_ID", "PARENT_REPLICATION_ID")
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
            Me._connection.ConnectionString = Global.DominoConverter.My.MySettings.Default.TelroFen_SpecificConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select VPIZLAZI_STA.CID, VPIZLAZI_STA.PARENT_CID, VPIZLAZI_STA.ARTIKL_CID, VPIZLA"& _ 
                "ZI_STA.ARTIKL_SIFRA, VPIZLAZI_STA.ARTIKL_BARCODE, VPIZLAZI_STA.ARTIKL_KATBROJ, A"& _ 
                "RTIKLI1.KATNAZIV AS ARTIKL_KATNAZIV, VPIZLAZI_STA.ARTIKL_NAZIV, VPIZLAZI_STA.ART"& _ 
                "IKL_OPIS, VPIZLAZI_STA.ARTIKL_MJERA_U_VPMJERI, VPIZLAZI_STA.ARTIKL_MJERA, VPIZLAZ"& _ 
                "I_STA.ARTIKL_VPMJERA, LAGER1.LOKACIJA AS ARTIKL_LOKACIJA, ARTIKLI1.DOD_OPIS AS AR"& _ 
                "TIKL_DOD_OPIS, ARTIKLI1.CUSTOM_SIFRA AS ARTIKL_CUSTOM_SIFRA, ARTIKLI1.OSTALI_PODA"& _ 
                "CI AS ARTIKL_OSTALI_PODACI, ARTIKLI1.TRMJERA AS ARTIKL_TRMJERA, ARTIKLI1.MJERA_U_"& _ 
                "TRMJERI AS ARTIKL_MJERA_U_TRMJERI, ARTIKLI1.AMBALAZA_SIFRA AS ARTIKL_AMBALAZA_SIF"& _ 
                "RA, ARTIKLI1.AMBALAZA_NAZIV AS ARTIKL_AMBALAZA_NAZIV, ARTIKLI1.TEZINA_BRUTO AS AR"& _ 
                "TIKL_TEZINA_BRUTO, ARTIKLI1.TEZINA_NETO AS ARTIKL_TEZINA_NETO, ARTIKLI1.DUZINA AS"& _ 
                " ARTIKL_DUZINA, ARTIKLI1.SIRINA AS ARTIKL_SIRINA, ARTIKLI1.VISINA AS ARTIKL_VISIN"& _ 
                "A, ARTIKLI1.UPUTA AS ARTIKL_UPUTA, ARTIKLI1.VOLUMEN AS ARTIKL_VOLUMEN, ARTIKLI1.J"& _ 
                "AMSTVO AS ARTIKL_JAMSTVO, ARTIKLI1.JAMSTVENI_ROK AS ARTIKL_JAMSTVENI_ROK, ARTIKLI"& _ 
                "1.SERVISNI_INTERVAL AS ARTIKL_SERVISNI_INTERVAL, PODGRUPE1.NAZIV AS PODGRUPA, GRU"& _ 
                "PE1.NAZIV AS GRUPA, VPIZLAZI_STA.KOLICINA, VPIZLAZI_STA.SERIJSKI_BROJ, VPIZLAZI_S"& _ 
                "TA.REZERVACIJA, ISNULL(VPIZLAZI_STA_PONUDAREALIZACIJA1.KOLICINA, convert(decimal("& _ 
                "16,6),(0))) AS REALIZIRANO, ISNULL(OBRADE_RACUN_VIEW1.RACUN_STAVKA_CID, convert("& _ 
                "decimal(14,5),(0))) AS ISPORUCENO, VPIZLAZI_STA.FPCBOD, VPIZLAZI_STA.CIJENA, VPIZ"& _ 
                "LAZI_STA.CIJENA_BOD, VPIZLAZI_STA.FPC, VPIZLAZI_STA.FPW, VPIZLAZI_STA.RABAT_A, VP"& _ 
                "IZLAZI_STA.RABAT_A_KOMAD, VPIZLAZI_STA.RABAT_A_IZNOS, VPIZLAZI_STA.RABAT_B, VPIZLA"& _ 
                "ZI_STA.RABAT_B_KOMAD, VPIZLAZI_STA.RABAT_B_IZNOS, VPIZLAZI_STA.PC, VPIZLAZI_STA.PW"& _ 
                ", VPIZLAZI_STA.PDV_CID, VPIZLAZI_STA.PDV_SIFRA, VPIZLAZI_STA.PDV_STOPA, VPIZLAZI_S"& _ 
                "TA.POVRATNA_NAKNADA, VPIZLAZI_STA.SKLADISTE_CID, VPIZLAZI_STA.SKLADISTE_SIFRA, VP"& _ 
                "IZLAZI_STA.ISPISANO, VPIZLAZI_STA.PONUDA_STAVKA_CID, VPIZLAZI_ZAG2.BROJ AS PONUDA"& _ 
                "_STAVKA_BROJ, VPIZLAZI_STA.NARUDZBA_STAVKA_CID, NARUDZBE_ZAG1.BROJ AS NARUDZBA_ST"& _ 
                "AVKA_BROJ, ARTIKLI1.CID AS VEZA_ARTIKLI_CID, VPIZLAZI_STA.SLIKA, VPIZLAZI_STA.SLI"& _ 
                "KA_IZBOR, KODNA_ZAMJENA=((ISNULL((SELECT TOP 1 KZ1.KODNA_ZAMJENA FROM ARTIKLI_KOD"& _ 
                "NE_ZAMJENE KZ1 WHERE KZ1.ARTIKL_CID=VPIZLAZI_STA.ARTIKL_CID AND KZ1.PARTNER_CID="& _ 
                "VPIZLAZI_ZAG1.PARTNER_CID), ISNULL((SELECT TOP 1 KZ2.KODNA_ZAMJENA FROM ARTIKLI_K"& _ 
                "ODNE_ZAMJENE KZ2 LEFT OUTER JOIN PARTNERI PAR1 ON PAR1.CID=VPIZLAZI_ZAG1.PARTNER_"& _ 
                "CID WHERE KZ2.ARTIKL_CID=VPIZLAZI_STA.ARTIKL_CID AND KZ2.PARTNER_CID=PAR1.PARENT_"& _ 
                "PARTNERI_CID),'')))) , VPIZLAZI_STA.IMPORT_ID, VPIZLAZI_STA.REPLICATION_ID, VPIZLA"& _ 
                "ZI_STA.PARENT_REPLICATION_ID, VPIZLAZI_STA.USERCREATED, VPIZLAZI_STA.DATECREATED,"& _ 
                " VPIZLAZI_STA.USERMODIFIED, VPIZLAZI_STA.DATEMODIFIED from VPIZLAZI_STA LEFT OUTE"& _ 
                "R JOIN VPIZLAZI_ZAG VPIZLAZI_ZAG1 ON vpizlazi_sta.parent_cid=VPIZLAZI_ZAG1.cid L"& _ 
                "EFT OUTER JOIN LAGER LAGER1 ON vpizlazi_sta.artikl_cid=LAGER1.artikl_cid and vpiz"& _ 
                "lazi_sta.skladiste_cid=LAGER1.skladiste_cid and vpizlazi_zag1.jedinica=LAGER1.jed"& _ 
                "inica and DATEPART(Year, vpizlazi_zag1.datum)=LAGER1.godina LEFT OUTER JOIN ARTIK"& _ 
                "LI ARTIKLI1 ON vpizlazi_sta.artikl_cid=ARTIKLI1.cid LEFT OUTER JOIN PODGRUPE PODG"& _ 
                "RUPE1 ON artikli1.podgrupa_cid=PODGRUPE1.cid LEFT OUTER JOIN GRUPE GRUPE1 ON podg"& _ 
                "rupe1.grupa_cid=GRUPE1.cid LEFT OUTER MERGE JOIN VPIZLAZI_STA_PONUDAREALIZACIJA V"& _ 
                "PIZLAZI_STA_PONUDAREALIZACIJA1 ON VPIZLAZI_STA.CID=VPIZLAZI_STA_PONUDAREALIZACIJA"& _ 
                "1.PONUDA_STAVKA_CID LEFT OUTER MERGE JOIN OBRADE_RACUN_VIEW OBRADE_RACUN_VIEW1 ON"& _ 
                " vpizlazi_sta.cid=OBRADE_RACUN_VIEW1.racun_stavka_cid LEFT OUTER JOIN VPIZLAZI_ST"& _ 
                "A VPIZLAZI_STA1 ON vpizlazi_sta.ponuda_stavka_cid=vpizlazi_sta1.cid LEFT OUTER JO"& _ 
                "IN VPIZLAZI_ZAG VPIZLAZI_ZAG2 ON vpizlazi_sta1.parent_cid=VPIZLAZI_ZAG2.cid LEFT "& _ 
                "OUTER JOIN NARUDZBE_STA NARUDZBE_STA1 ON vpizlazi_sta.narudzba_stavka_cid=NARUDZB"& _ 
                "E_STA1.cid LEFT OUTER JOIN NARUDZBE_ZAG NARUDZBE_ZAG1 ON narudzbe_sta1.parent_cid"& _ 
                "=NARUDZBE_ZAG1.cid"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsTelroFen.VPIZLAZI_STADataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
