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
    Public Class VPIZLAZI_ZAGTableAdapter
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
            tableMapping.DataSetTable = "VPIZLAZI_ZAG"
            tableMapping.ColumnMappings.Add("CID", "CID")
            tableMapping.ColumnMappings.Add("TIPDOKUMENTA", "TIPDOKUMENTA")
            tableMapping.ColumnMappings.Add("TEMELJ_CID", "TEMELJ_CID")
            tableMapping.ColumnMappings.Add("BROJ", "BROJ")
            tableMapping.ColumnMappings.Add("TIP_CID", "TIP_CID")
            tableMapping.ColumnMappings.Add("TIP", "TIP")
            tableMapping.ColumnMappings.Add("BROJ_TIP", "BROJ_TIP")
            tableMapping.ColumnMappings.Add("DATUM", "DATUM")
            tableMapping.ColumnMappings.Add("DATUM_OTPREME", "DATUM_OTPREME")
            tableMapping.ColumnMappings.Add("VALUTA", "VALUTA")
            tableMapping.ColumnMappings.Add("PARTNER_CID", "PARTNER_CID")
            tableMapping.ColumnMappings.Add("PARTNER", "PARTNER")
            tableMapping.ColumnMappings.Add("IRA_CID", "IRA_CID")
            tableMapping.ColumnMappings.Add("PARTNER_STRANAC", "PARTNER_STRANAC")
            tableMapping.ColumnMappings.Add("MT_CID", "MT_CID")
            tableMapping.ColumnMappings.Add("MT_SIFRA", "MT_SIFRA")
            tableMapping.ColumnMappings.Add("STRVALUTA", "STRVALUTA")
            tableMapping.ColumnMappings.Add("TECAJ", "TECAJ")
            tableMapping.ColumnMappings.Add("NARUDZBA", "NARUDZBA")
            tableMapping.ColumnMappings.Add("NAPOMENA", "NAPOMENA")
            tableMapping.ColumnMappings.Add("KOMENTAR", "KOMENTAR")
            tableMapping.ColumnMappings.Add("PLACANJE_CID", "PLACANJE_CID")
            tableMapping.ColumnMappings.Add("PLACANJE", "PLACANJE")
            tableMapping.ColumnMappings.Add("PLACANJE_NAZIV", "PLACANJE_NAZIV")
            tableMapping.ColumnMappings.Add("OTPREMA_CID", "OTPREMA_CID")
            tableMapping.ColumnMappings.Add("OTPREMA", "OTPREMA")
            tableMapping.ColumnMappings.Add("OTPREMA_NAZIV", "OTPREMA_NAZIV")
            tableMapping.ColumnMappings.Add("DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", "DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM")
            tableMapping.ColumnMappings.Add("DATUM_FISKALIZACIJE", "DATUM_FISKALIZACIJE")
            tableMapping.ColumnMappings.Add("ZASTITNI_KOD", "ZASTITNI_KOD")
            tableMapping.ColumnMappings.Add("JIR", "JIR")
            tableMapping.ColumnMappings.Add("OPERATER", "OPERATER")
            tableMapping.ColumnMappings.Add("VRIJEME_IZDAVANJA", "VRIJEME_IZDAVANJA")
            tableMapping.ColumnMappings.Add("STATUS", "STATUS")
            tableMapping.ColumnMappings.Add("STATUSR", "STATUSR")
            tableMapping.ColumnMappings.Add("JEDINICA", "JEDINICA")
            tableMapping.ColumnMappings.Add("POREZNA_VRSTA", "POREZNA_VRSTA")
            tableMapping.ColumnMappings.Add("ZAPISNIK_CID", "ZAPISNIK_CID")
            tableMapping.ColumnMappings.Add("VRSTA_PRODAJE", "VRSTA_PRODAJE")
            tableMapping.ColumnMappings.Add("VRSTA_RACUNA", "VRSTA_RACUNA")
            tableMapping.ColumnMappings.Add("ODJAVA", "ODJAVA")
            tableMapping.ColumnMappings.Add("PRIMARNO_SKLADISTE_CID", "PRIMARNO_SKLADISTE_CID")
            tableMapping.ColumnMappings.Add("PRIMARNO_SKLADISTE_SIFRA", "PRIMARNO_SKLADISTE_SIFRA")
            tableMapping.ColumnMappings.Add("KOMERCIJALIST_CID", "KOMERCIJALIST_CID")
            tableMapping.ColumnMappings.Add("KOMERCIJALIST_SIFRA", "KOMERCIJALIST_SIFRA")
            tableMapping.ColumnMappings.Add("REPLICATION_ID", "REPLICATION_ID")
            tableMapping.ColumnMappings.Add("IMPORT_ID", "IMPORT_ID")
            tableMapping.ColumnMappings.Add("DOSTAVA_NASLOV", "DOSTAVA_NASLOV")
            tableMapping.ColumnMappings.Add("FAKTURIRANJE_MATICNOM_PARTNERU", "FAKTURIRANJE_MATICNOM_PARTNERU")
            tableMapping.ColumnMappings.Add("RN_CID", "RN_CID")
            tableMapping.ColumnMappings.Add("MODEL", "MODEL")
            tableMapping.ColumnMappings.Add("POZIVNABROJ", "POZIVNABROJ")
            tableMapping.ColumnMappings.Add("PARITET_CID", "PARITET_CID")
            tableMapping.ColumnMappings.Add("PARITET", "PARITET")
            tableMapping.ColumnMappings.Add("USERCREATED", "USERCREATED")
            tableMapping.ColumnMappings.Add("DATECREATED", "DATECREATED")
            tableMapping.ColumnMappings.Add("USERMODIFIED", "USERMODIFIED")
            tableMapping.ColumnMappings.Add("DATEMODIFIED", "DATEMODIFIED")
            tableMapping.ColumnMappings.Add("TIP_OPIS", "TIP_OPIS")
            tableMapping.ColumnMappings.Add("PARTNER_NAZIV", "PARTNER_NAZIV")
            tableMapping.ColumnMappings.Add("PARTNER_NAZIV2", "PARTNER_NAZIV2")
            tableMapping.ColumnMappings.Add("PARTNER_ADRESA", "PARTNER_ADRESA")
            tableMapping.ColumnMappings.Add("PARTNER_KVART_NAZIV", "PARTNER_KVART_NAZIV")
            tableMapping.ColumnMappings.Add("PARTNER_POSTA", "PARTNER_POSTA")
            tableMapping.ColumnMappings.Add("PARTNER_MJESTO", "PARTNER_MJESTO")
            tableMapping.ColumnMappings.Add("PARTNER_ZUPANIJA", "PARTNER_ZUPANIJA")
            tableMapping.ColumnMappings.Add("PARTNER_DRZAVA", "PARTNER_DRZAVA")
            tableMapping.ColumnMappings.Add("PARTNER_MB", "PARTNER_MB")
            tableMapping.ColumnMappings.Add("PARTNER_OIB", "PARTNER_OIB")
            tableMapping.ColumnMappings.Add("PARTNER_PDVID", "PARTNER_PDVID")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_SIFRA", "PARENT_PARTNERI_SIFRA")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_ADRESA", "PARENT_PARTNERI_ADRESA")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_NAZIV", "PARENT_PARTNERI_NAZIV")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_NAZIV2", "PARENT_PARTNERI_NAZIV2")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_POSTA", "PARENT_PARTNERI_POSTA")
            tableMapping.ColumnMappings.Add("PARENT_PARTNERI_MJESTO", "PARENT_PARTNERI_MJESTO")
            tableMapping.ColumnMappings.Add("MT_OPIS", "MT_OPIS")
            tableMapping.ColumnMappings.Add("REZERVACIJA", "REZERVACIJA")
            tableMapping.ColumnMappings.Add("REALIZIRANO", "REALIZIRANO")
            tableMapping.ColumnMappings.Add("STATUSFISK", "STATUSFISK")
            tableMapping.ColumnMappings.Add("PRIMARNO_SKLADISTE_NAZIV", "PRIMARNO_SKLADISTE_NAZIV")
            tableMapping.ColumnMappings.Add("KOMERCIJALIST", "KOMERCIJALIST")
            tableMapping.ColumnMappings.Add("RN_BROJ", "RN_BROJ")
            tableMapping.ColumnMappings.Add("FPW", "FPW")
            tableMapping.ColumnMappings.Add("RABAT_A_IZNOS", "RABAT_A_IZNOS")
            tableMapping.ColumnMappings.Add("RABAT_B_IZNOS", "RABAT_B_IZNOS")
            tableMapping.ColumnMappings.Add("PW", "PW")
            tableMapping.ColumnMappings.Add("PDV_IZNOS", "PDV_IZNOS")
            tableMapping.ColumnMappings.Add("MPW", "MPW")
            tableMapping.ColumnMappings.Add("PARITET_NAZIV", "PARITET_NAZIV")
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
            Me._commandCollection(0).CommandText = "Select VPIZLAZI_ZAG.CID, VPIZLAZI_ZAG.TIPDOKUMENTA, VPIZLAZI_ZAG.TEMELJ_CID, VPIZ"& _ 
                "LAZI_ZAG.BROJ, VPIZLAZI_ZAG.TIP_CID, VPIZLAZI_ZAG.TIP, TIPOVI1.OPIS AS TIP_OPIS"& _ 
                ", VPIZLAZI_ZAG.BROJ_TIP, VPIZLAZI_ZAG.DATUM, VPIZLAZI_ZAG.DATUM_OTPREME, VPIZLAZ"& _ 
                "I_ZAG.VALUTA, VPIZLAZI_ZAG.PARTNER_CID, VPIZLAZI_ZAG.PARTNER, PARTNERI1.NAZIV AS"& _ 
                " PARTNER_NAZIV, PARTNERI1.NAZIV2 AS PARTNER_NAZIV2, VPIZLAZI_ZAG.IRA_CID, PARTNE"& _ 
                "RI1.ADRESA AS PARTNER_ADRESA, KVARTOVI1.NAZIV AS PARTNER_KVART_NAZIV, MJESTA1.KO"& _ 
                "D AS PARTNER_POSTA, MJESTA1.NAZIV AS PARTNER_MJESTO, ZUPANIJE1.NAZIV AS PARTNER_Z"& _ 
                "UPANIJA, DRZAVE1.NAZIV AS PARTNER_DRZAVA, VPIZLAZI_ZAG.PARTNER_STRANAC, ISNULL(PA"& _ 
                "RTNERI1.MB, convert(varchar(13),'')) AS PARTNER_MB, ISNULL(PARTNERI1.OIB, conver"& _ 
                "t(varchar(11),'')) AS PARTNER_OIB, ISNULL(PARTNERI1.PDVID, convert(varchar(15),'"& _ 
                "')) AS PARTNER_PDVID, PARTNERI2.SIFRA AS PARENT_PARTNERI_SIFRA, PARTNERI2.ADRESA"& _ 
                " AS PARENT_PARTNERI_ADRESA, PARTNERI2.NAZIV AS PARENT_PARTNERI_NAZIV, PARTNERI2."& _ 
                "NAZIV2 AS PARENT_PARTNERI_NAZIV2, MJESTA2.KOD AS PARENT_PARTNERI_POSTA, MJESTA2."& _ 
                "NAZIV AS PARENT_PARTNERI_MJESTO, VPIZLAZI_ZAG.MT_CID, VPIZLAZI_ZAG.MT_SIFRA, ISNU"& _ 
                "LL(MT1.OPIS, convert(varchar(50),'')) AS MT_OPIS, VPIZLAZI_ZAG.STRVALUTA, VPIZLAZ"& _ 
                "I_ZAG.TECAJ, VPIZLAZI_ZAG.NARUDZBA, ISNULL(VPIZLAZI_STA_REZERVACIJAVIEW1.POSTOJI"& _ 
                ", convert(bit,(0))) AS REZERVACIJA, ISNULL(VPIZLAZI_ZAG_PONUDAREALIZACIJA1.REALIZ"& _ 
                "IRANO, convert(bit,(0))) AS REALIZIRANO, VPIZLAZI_ZAG.NAPOMENA, VPIZLAZI_ZAG.KOM"& _ 
                "ENTAR, VPIZLAZI_ZAG.PLACANJE_CID, VPIZLAZI_ZAG.PLACANJE, VPIZLAZI_ZAG.PLACANJE_N"& _ 
                "AZIV, VPIZLAZI_ZAG.OTPREMA_CID, VPIZLAZI_ZAG.OTPREMA, VPIZLAZI_ZAG.OTPREMA_NAZIV"& _ 
                ", VPIZLAZI_ZAG.DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM, VPIZLAZI_ZAG.DATUM_FISKALIZACIJ"& _ 
                "E, VPIZLAZI_ZAG.ZASTITNI_KOD, VPIZLAZI_ZAG.JIR, VPIZLAZI_ZAG.OPERATER, VPIZLAZI_Z"& _ 
                "AG.VRIJEME_IZDAVANJA, STATUSFISK=((CASE WHEN (VPIZLAZI_ZAG.DATUM_ZAHTJEVA_ZA_FIS"& _ 
                "KALIZACIJOM IS NULL) THEN NULL ELSE (CASE WHEN VPIZLAZI_ZAG.JIR IS NULL THEN CONV"& _ 
                "ERT(BIT, 0) ELSE CONVERT(BIT, 1) END) END)) , VPIZLAZI_ZAG.STATUS, VPIZLAZI_ZAG.S"& _ 
                "TATUSR, VPIZLAZI_ZAG.JEDINICA, VPIZLAZI_ZAG.POREZNA_VRSTA, VPIZLAZI_ZAG.ZAPISNIK_"& _ 
                "CID, VPIZLAZI_ZAG.VRSTA_PRODAJE, VPIZLAZI_ZAG.VRSTA_RACUNA, VPIZLAZI_ZAG.ODJAVA, "& _ 
                "VPIZLAZI_ZAG.PRIMARNO_SKLADISTE_CID, VPIZLAZI_ZAG.PRIMARNO_SKLADISTE_SIFRA, SKLAD"& _ 
                "ISTA1.NAZIV AS PRIMARNO_SKLADISTE_NAZIV, VPIZLAZI_ZAG.KOMERCIJALIST_CID, VPIZLAZI"& _ 
                "_ZAG.KOMERCIJALIST_SIFRA, KOMERCIJALISTI1.KOMERCIJALIST AS KOMERCIJALIST, VPIZLAZ"& _ 
                "I_ZAG.REPLICATION_ID, VPIZLAZI_ZAG.IMPORT_ID, VPIZLAZI_ZAG.DOSTAVA_NASLOV, VPIZL"& _ 
                "AZI_ZAG.FAKTURIRANJE_MATICNOM_PARTNERU, VPIZLAZI_ZAG.RN_CID, PRNALOZI_ZAG1.BROJ "& _ 
                "AS RN_BROJ, ISNULL(VPIZLAZI_STA_SUMVIEW1.FPW, convert(decimal(14,2),(0))) AS FPW,"& _ 
                " ISNULL(VPIZLAZI_STA_SUMVIEW1.RABAT_A_IZNOS, convert(decimal(14,2),(0))) AS RABAT"& _ 
                "_A_IZNOS, ISNULL(VPIZLAZI_STA_SUMVIEW1.RABAT_B_IZNOS, convert(decimal(14,2),(0)))"& _ 
                " AS RABAT_B_IZNOS, ISNULL(VPIZLAZI_STA_SUMVIEW1.PW, convert(decimal(14,2),(0))) AS"& _ 
                " PW, ISNULL(VPIZLAZI_STA_SUMVIEW1.PDV_IZNOS, convert(decimal(14,2),(0))) AS PDV_I"& _ 
                "ZNOS, ISNULL(VPIZLAZI_STA_SUMVIEW1.MPW, convert(decimal(14,2),(0))) AS MPW, VPIZL"& _ 
                "AZI_ZAG.MODEL, VPIZLAZI_ZAG.POZIVNABROJ, VPIZLAZI_ZAG.PARITET_CID, VPIZLAZI_ZAG."& _ 
                "PARITET, PARITETI1.NAZIV AS PARITET_NAZIV, VPIZLAZI_ZAG.USERCREATED, VPIZLAZI_ZAG"& _ 
                ".DATECREATED, VPIZLAZI_ZAG.USERMODIFIED, VPIZLAZI_ZAG.DATEMODIFIED from VPIZLAZI"& _ 
                "_ZAG LEFT OUTER JOIN TIPOVI TIPOVI1 ON vpizlazi_zag.tip_cid=TIPOVI1.cid LEFT OUT"& _ 
                "ER JOIN PARTNERI PARTNERI1 ON vpizlazi_zag.partner_cid=PARTNERI1.cid LEFT OUTER J"& _ 
                "OIN KVARTOVI KVARTOVI1 ON partneri1.kvart_cid=KVARTOVI1.cid LEFT OUTER JOIN MJES"& _ 
                "TA MJESTA1 ON partneri1.mjesto_cid=MJESTA1.cid LEFT OUTER JOIN ZUPANIJE ZUPANIJE"& _ 
                "1 ON mjesta1.zupanija_cid=ZUPANIJE1.cid LEFT OUTER JOIN DRZAVE DRZAVE1 ON zupani"& _ 
                "je1.drzava_cid=DRZAVE1.cid LEFT OUTER JOIN PARTNERI PARTNERI2 ON partneri1.paren"& _ 
                "t_partneri_cid=PARTNERI2.cid LEFT OUTER JOIN MJESTA MJESTA2 ON partneri2.mjesto_"& _ 
                "cid=MJESTA2.cid LEFT OUTER JOIN MT MT1 ON VPIZLAZI_ZAG.MT_CID=MT1.CID LEFT OUTER "& _ 
                "MERGE JOIN VPIZLAZI_STA_REZERVACIJAVIEW VPIZLAZI_STA_REZERVACIJAVIEW1 ON VPIZLAZI"& _ 
                "_ZAG.CID=VPIZLAZI_STA_REZERVACIJAVIEW1.PARENT_CID LEFT OUTER MERGE JOIN VPIZLAZI_"& _ 
                "ZAG_PONUDAREALIZACIJA VPIZLAZI_ZAG_PONUDAREALIZACIJA1 ON VPIZLAZI_ZAG.CID=VPIZLA"& _ 
                "ZI_ZAG_PONUDAREALIZACIJA1.PARENT_CID LEFT OUTER JOIN PLACANJA PLACANJA1 ON vpizl"& _ 
                "azi_zag.placanje_cid=PLACANJA1.cid LEFT OUTER JOIN OTPREME OTPREME1 ON vpizlazi_"& _ 
                "zag.otprema_cid=OTPREME1.cid LEFT OUTER JOIN SKLADISTA SKLADISTA1 ON VPIZLAZI_ZAG"& _ 
                ".PRIMARNO_SKLADISTE_CID=SKLADISTA1.CID LEFT OUTER JOIN KOMERCIJALISTI KOMERCIJALI"& _ 
                "STI1 ON VPIZLAZI_ZAG.KOMERCIJALIST_CID=KOMERCIJALISTI1.CID LEFT OUTER JOIN PRNALO"& _ 
                "ZI_ZAG PRNALOZI_ZAG1 ON VPIZLAZI_ZAG.RN_CID=PRNALOZI_ZAG1.CID LEFT OUTER MERGE J"& _ 
                "OIN VPIZLAZI_STA_SUMVIEW VPIZLAZI_STA_SUMVIEW1 ON vpizlazi_zag.cid=VPIZLAZI_STA_S"& _ 
                "UMVIEW1.parent_cid LEFT OUTER JOIN PARITETI PARITETI1 ON vpizlazi_zag.paritet_cid"& _ 
                "=PARITETI1.cid"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsTelroFen.VPIZLAZI_ZAGDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
