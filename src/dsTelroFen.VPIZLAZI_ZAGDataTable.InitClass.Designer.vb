Option Strict Off
Option Explicit On

Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VPIZLAZI_ZAGDataTable
        Inherits Global.System.Data.TypedTableBase(Of VPIZLAZI_ZAGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCID = New Global.System.Data.DataColumn("CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCID)
            Me.columnTIPDOKUMENTA = New Global.System.Data.DataColumn("TIPDOKUMENTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPDOKUMENTA)
            Me.columnTEMELJ_CID = New Global.System.Data.DataColumn("TEMELJ_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMELJ_CID)
            Me.columnBROJ = New Global.System.Data.DataColumn("BROJ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROJ)
            Me.columnTIP_CID = New Global.System.Data.DataColumn("TIP_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIP_CID)
            Me.columnTIP = New Global.System.Data.DataColumn("TIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIP)
            Me.columnBROJ_TIP = New Global.System.Data.DataColumn("BROJ_TIP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROJ_TIP)
            Me.columnDATUM = New Global.System.Data.DataColumn("DATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM)
            Me.columnDATUM_OTPREME = New Global.System.Data.DataColumn("DATUM_OTPREME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM_OTPREME)
            Me.columnVALUTA = New Global.System.Data.DataColumn("VALUTA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALUTA)
            Me.columnPARTNER_CID = New Global.System.Data.DataColumn("PARTNER_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_CID)
            Me.columnPARTNER = New Global.System.Data.DataColumn("PARTNER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER)
            Me.columnIRA_CID = New Global.System.Data.DataColumn("IRA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIRA_CID)
            Me.columnPARTNER_STRANAC = New Global.System.Data.DataColumn("PARTNER_STRANAC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_STRANAC)
            Me.columnMT_CID = New Global.System.Data.DataColumn("MT_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_CID)
            Me.columnMT_SIFRA = New Global.System.Data.DataColumn("MT_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_SIFRA)
            Me.columnSTRVALUTA = New Global.System.Data.DataColumn("STRVALUTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTRVALUTA)
            Me.columnTECAJ = New Global.System.Data.DataColumn("TECAJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTECAJ)
            Me.columnNARUDZBA = New Global.System.Data.DataColumn("NARUDZBA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUDZBA)
            Me.columnNAPOMENA = New Global.System.Data.DataColumn("NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA)
            Me.columnKOMENTAR = New Global.System.Data.DataColumn("KOMENTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMENTAR)
            Me.columnPLACANJE_CID = New Global.System.Data.DataColumn("PLACANJE_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_CID)
            Me.columnPLACANJE = New Global.System.Data.DataColumn("PLACANJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE)
            Me.columnPLACANJE_NAZIV = New Global.System.Data.DataColumn("PLACANJE_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_NAZIV)
            Me.columnOTPREMA_CID = New Global.System.Data.DataColumn("OTPREMA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTPREMA_CID)
            Me.columnOTPREMA = New Global.System.Data.DataColumn("OTPREMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTPREMA)
            Me.columnOTPREMA_NAZIV = New Global.System.Data.DataColumn("OTPREMA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTPREMA_NAZIV)
            Me.columnDATUM_ZAHTJEVA_ZA_FISKALIZACIJOM = New Global.System.Data.DataColumn("DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM_ZAHTJEVA_ZA_FISKALIZACIJOM)
            Me.columnDATUM_FISKALIZACIJE = New Global.System.Data.DataColumn("DATUM_FISKALIZACIJE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM_FISKALIZACIJE)
            Me.columnZASTITNI_KOD = New Global.System.Data.DataColumn("ZASTITNI_KOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZASTITNI_KOD)
            Me.columnJIR = New Global.System.Data.DataColumn("JIR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJIR)
            Me.columnOPERATER = New Global.System.Data.DataColumn("OPERATER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPERATER)
            Me.columnVRIJEME_IZDAVANJA = New Global.System.Data.DataColumn("VRIJEME_IZDAVANJA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRIJEME_IZDAVANJA)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnSTATUSR = New Global.System.Data.DataColumn("STATUSR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUSR)
            Me.columnJEDINICA = New Global.System.Data.DataColumn("JEDINICA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJEDINICA)
            Me.columnPOREZNA_VRSTA = New Global.System.Data.DataColumn("POREZNA_VRSTA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZNA_VRSTA)
            Me.columnZAPISNIK_CID = New Global.System.Data.DataColumn("ZAPISNIK_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZAPISNIK_CID)
            Me.columnVRSTA_PRODAJE = New Global.System.Data.DataColumn("VRSTA_PRODAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTA_PRODAJE)
            Me.columnVRSTA_RACUNA = New Global.System.Data.DataColumn("VRSTA_RACUNA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTA_RACUNA)
            Me.columnODJAVA = New Global.System.Data.DataColumn("ODJAVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnODJAVA)
            Me.columnPRIMARNO_SKLADISTE_CID = New Global.System.Data.DataColumn("PRIMARNO_SKLADISTE_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIMARNO_SKLADISTE_CID)
            Me.columnPRIMARNO_SKLADISTE_SIFRA = New Global.System.Data.DataColumn("PRIMARNO_SKLADISTE_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIMARNO_SKLADISTE_SIFRA)
            Me.columnKOMERCIJALIST_CID = New Global.System.Data.DataColumn("KOMERCIJALIST_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMERCIJALIST_CID)
            Me.columnKOMERCIJALIST_SIFRA = New Global.System.Data.DataColumn("KOMERCIJALIST_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMERCIJALIST_SIFRA)
            Me.columnREPLICATION_ID = New Global.System.Data.DataColumn("REPLICATION_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPLICATION_ID)
            Me.columnIMPORT_ID = New Global.System.Data.DataColumn("IMPORT_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_ID)
            Me.columnDOSTAVA_NASLOV = New Global.System.Data.DataColumn("DOSTAVA_NASLOV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOSTAVA_NASLOV)
            Me.columnFAKTURIRANJE_MATICNOM_PARTNERU = New Global.System.Data.DataColumn("FAKTURIRANJE_MATICNOM_PARTNERU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAKTURIRANJE_MATICNOM_PARTNERU)
            Me.columnRN_CID = New Global.System.Data.DataColumn("RN_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRN_CID)
            Me.columnMODEL = New Global.System.Data.DataColumn("MODEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODEL)
            Me.columnPOZIVNABROJ = New Global.System.Data.DataColumn("POZIVNABROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOZIVNABROJ)
            Me.columnPARITET_CID = New Global.System.Data.DataColumn("PARITET_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARITET_CID)
            Me.columnPARITET = New Global.System.Data.DataColumn("PARITET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARITET)
            Me.columnUSERCREATED = New Global.System.Data.DataColumn("USERCREATED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERCREATED)
            Me.columnDATECREATED = New Global.System.Data.DataColumn("DATECREATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATECREATED)
            Me.columnUSERMODIFIED = New Global.System.Data.DataColumn("USERMODIFIED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERMODIFIED)
            Me.columnDATEMODIFIED = New Global.System.Data.DataColumn("DATEMODIFIED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEMODIFIED)
            Me.columnTIP_OPIS = New Global.System.Data.DataColumn("TIP_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIP_OPIS)
            Me.columnPARTNER_NAZIV = New Global.System.Data.DataColumn("PARTNER_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_NAZIV)
            Me.columnPARTNER_NAZIV2 = New Global.System.Data.DataColumn("PARTNER_NAZIV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_NAZIV2)
            Me.columnPARTNER_ADRESA = New Global.System.Data.DataColumn("PARTNER_ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_ADRESA)
            Me.columnPARTNER_KVART_NAZIV = New Global.System.Data.DataColumn("PARTNER_KVART_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_KVART_NAZIV)
            Me.columnPARTNER_POSTA = New Global.System.Data.DataColumn("PARTNER_POSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_POSTA)
            Me.columnPARTNER_MJESTO = New Global.System.Data.DataColumn("PARTNER_MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_MJESTO)
            Me.columnPARTNER_ZUPANIJA = New Global.System.Data.DataColumn("PARTNER_ZUPANIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_ZUPANIJA)
            Me.columnPARTNER_DRZAVA = New Global.System.Data.DataColumn("PARTNER_DRZAVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_DRZAVA)
            Me.columnPARTNER_MB = New Global.System.Data.DataColumn("PARTNER_MB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_MB)
            Me.columnPARTNER_OIB = New Global.System.Data.DataColumn("PARTNER_OIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_OIB)
            Me.columnPARTNER_PDVID = New Global.System.Data.DataColumn("PARTNER_PDVID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_PDVID)
            Me.columnPARENT_PARTNERI_SIFRA = New Global.System.Data.DataColumn("PARENT_PARTNERI_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_SIFRA)
            Me.columnPARENT_PARTNERI_ADRESA = New Global.System.Data.DataColumn("PARENT_PARTNERI_ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_ADRESA)
            Me.columnPARENT_PARTNERI_NAZIV = New Global.System.Data.DataColumn("PARENT_PARTNERI_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_NAZIV)
            Me.columnPARENT_PARTNERI_NAZIV2 = New Global.System.Data.DataColumn("PARENT_PARTNERI_NAZIV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_NAZIV2)
            Me.columnPARENT_PARTNERI_POSTA = New Global.System.Data.DataColumn("PARENT_PARTNERI_POSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_POSTA)
            Me.columnPARENT_PARTNERI_MJESTO = New Global.System.Data.DataColumn("PARENT_PARTNERI_MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_MJESTO)
            Me.columnMT_OPIS = New Global.System.Data.DataColumn("MT_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_OPIS)
            Me.columnREZERVACIJA = New Global.System.Data.DataColumn("REZERVACIJA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZERVACIJA)
            Me.columnREALIZIRANO = New Global.System.Data.DataColumn("REALIZIRANO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREALIZIRANO)
            Me.columnSTATUSFISK = New Global.System.Data.DataColumn("STATUSFISK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUSFISK)
            Me.columnPRIMARNO_SKLADISTE_NAZIV = New Global.System.Data.DataColumn("PRIMARNO_SKLADISTE_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIMARNO_SKLADISTE_NAZIV)
            Me.columnKOMERCIJALIST = New Global.System.Data.DataColumn("KOMERCIJALIST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMERCIJALIST)
            Me.columnRN_BROJ = New Global.System.Data.DataColumn("RN_BROJ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRN_BROJ)
            Me.columnFPW = New Global.System.Data.DataColumn("FPW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPW)
            Me.columnRABAT_A_IZNOS = New Global.System.Data.DataColumn("RABAT_A_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT_A_IZNOS)
            Me.columnRABAT_B_IZNOS = New Global.System.Data.DataColumn("RABAT_B_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT_B_IZNOS)
            Me.columnPW = New Global.System.Data.DataColumn("PW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPW)
            Me.columnPDV_IZNOS = New Global.System.Data.DataColumn("PDV_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_IZNOS)
            Me.columnMPW = New Global.System.Data.DataColumn("MPW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPW)
            Me.columnPARITET_NAZIV = New Global.System.Data.DataColumn("PARITET_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARITET_NAZIV)
            Me.columnCID.ReadOnly = true
            Me.columnTIPDOKUMENTA.AllowDBNull = false
            Me.columnTIPDOKUMENTA.MaxLength = 3
            Me.columnBROJ.AllowDBNull = false
            Me.columnTIP.AllowDBNull = false
            Me.columnTIP.MaxLength = 15
            Me.columnBROJ_TIP.AllowDBNull = false
            Me.columnDATUM.AllowDBNull = false
            Me.columnDATUM_OTPREME.AllowDBNull = false
            Me.columnVALUTA.AllowDBNull = false
            Me.columnPARTNER.AllowDBNull = false
            Me.columnPARTNER.MaxLength = 15
            Me.columnPARTNER_STRANAC.AllowDBNull = false
            Me.columnMT_SIFRA.AllowDBNull = false
            Me.columnMT_SIFRA.MaxLength = 15
            Me.columnSTRVALUTA.AllowDBNull = false
            Me.columnSTRVALUTA.MaxLength = 3
            Me.columnTECAJ.AllowDBNull = false
            Me.columnNARUDZBA.AllowDBNull = false
            Me.columnNARUDZBA.MaxLength = 50
            Me.columnNAPOMENA.AllowDBNull = false
            Me.columnNAPOMENA.MaxLength = 2147483647
            Me.columnKOMENTAR.AllowDBNull = false
            Me.columnKOMENTAR.MaxLength = 2147483647
            Me.columnPLACANJE.AllowDBNull = false
            Me.columnPLACANJE.MaxLength = 15
            Me.columnPLACANJE_NAZIV.AllowDBNull = false
            Me.columnPLACANJE_NAZIV.MaxLength = 50
            Me.columnOTPREMA.AllowDBNull = false
            Me.columnOTPREMA.MaxLength = 15
            Me.columnOTPREMA_NAZIV.AllowDBNull = false
            Me.columnOTPREMA_NAZIV.MaxLength = 50
            Me.columnZASTITNI_KOD.MaxLength = 32
            Me.columnJIR.MaxLength = 36
            Me.columnOPERATER.AllowDBNull = false
            Me.columnOPERATER.MaxLength = 50
            Me.columnSTATUS.AllowDBNull = false
            Me.columnSTATUSR.AllowDBNull = false
            Me.columnJEDINICA.AllowDBNull = false
            Me.columnPOREZNA_VRSTA.AllowDBNull = false
            Me.columnVRSTA_PRODAJE.AllowDBNull = false
            Me.columnVRSTA_PRODAJE.MaxLength = 15
            Me.columnVRSTA_RACUNA.AllowDBNull = false
            Me.columnODJAVA.AllowDBNull = false
            Me.columnPRIMARNO_SKLADISTE_SIFRA.AllowDBNull = false
            Me.columnPRIMARNO_SKLADISTE_SIFRA.MaxLength = 15
            Me.columnKOMERCIJALIST_SIFRA.AllowDBNull = false
            Me.columnKOMERCIJALIST_SIFRA.MaxLength = 15
            Me.columnREPLICATION_ID.AllowDBNull = false
            Me.columnIMPORT_ID.AllowDBNull = false
            Me.columnIMPORT_ID.MaxLength = 50
            Me.columnDOSTAVA_NASLOV.AllowDBNull = false
            Me.columnDOSTAVA_NASLOV.MaxLength = 50
            Me.columnFAKTURIRANJE_MATICNOM_PARTNERU.AllowDBNull = false
            Me.columnMODEL.AllowDBNull = false
            Me.columnMODEL.MaxLength = 4
            Me.columnPOZIVNABROJ.AllowDBNull = false
            Me.columnPOZIVNABROJ.MaxLength = 50
            Me.columnPARITET.AllowDBNull = false
            Me.columnPARITET.MaxLength = 15
            Me.columnUSERCREATED.AllowDBNull = false
            Me.columnUSERCREATED.MaxLength = 50
            Me.columnDATECREATED.AllowDBNull = false
            Me.columnUSERMODIFIED.AllowDBNull = false
            Me.columnUSERMODIFIED.MaxLength = 50
            Me.columnDATEMODIFIED.AllowDBNull = false
            Me.columnTIP_OPIS.MaxLength = 50
            Me.columnPARTNER_NAZIV.MaxLength = 50
            Me.columnPARTNER_NAZIV2.MaxLength = 50
            Me.columnPARTNER_ADRESA.MaxLength = 50
            Me.columnPARTNER_KVART_NAZIV.MaxLength = 50
            Me.columnPARTNER_POSTA.MaxLength = 15
            Me.columnPARTNER_MJESTO.MaxLength = 50
            Me.columnPARTNER_ZUPANIJA.MaxLength = 50
            Me.columnPARTNER_DRZAVA.MaxLength = 50
            Me.columnPARTNER_MB.ReadOnly = true
            Me.columnPARTNER_MB.MaxLength = 13
            Me.columnPARTNER_OIB.ReadOnly = true
            Me.columnPARTNER_OIB.MaxLength = 11
            Me.columnPARTNER_PDVID.ReadOnly = true
            Me.columnPARTNER_PDVID.MaxLength = 15
            Me.columnPARENT_PARTNERI_SIFRA.MaxLength = 15
            Me.columnPARENT_PARTNERI_ADRESA.MaxLength = 50
            Me.columnPARENT_PARTNERI_NAZIV.MaxLength = 50
            Me.columnPARENT_PARTNERI_NAZIV2.MaxLength = 50
            Me.columnPARENT_PARTNERI_POSTA.MaxLength = 15
            Me.columnPARENT_PARTNERI_MJESTO.MaxLength = 50
            Me.columnMT_OPIS.ReadOnly = true
            Me.columnMT_OPIS.MaxLength = 50
            Me.columnREZERVACIJA.ReadOnly = true
            Me.columnREALIZIRANO.ReadOnly = true
            Me.columnSTATUSFISK.ReadOnly = true
            Me.columnPRIMARNO_SKLADISTE_NAZIV.MaxLength = 50
            Me.columnKOMERCIJALIST.MaxLength = 50
            Me.columnFPW.ReadOnly = true
            Me.columnRABAT_A_IZNOS.ReadOnly = true
            Me.columnRABAT_B_IZNOS.ReadOnly = true
            Me.columnPW.ReadOnly = true
            Me.columnPDV_IZNOS.ReadOnly = true
            Me.columnMPW.ReadOnly = true
            Me.columnPARITET_NAZIV.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVPIZLAZI_ZAGRow() As VPIZLAZI_ZAGRow
            Return CType(Me.NewRow,VPIZLAZI_ZAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VPIZLAZI_ZAGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VPIZLAZI_ZAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VPIZLAZI_ZAGRowChanged(Me, New VPIZLAZI_ZAGRowChangeEvent(CType(e.Row,VPIZLAZI_ZAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VPIZLAZI_ZAGRowChanging(Me, New VPIZLAZI_ZAGRowChangeEvent(CType(e.Row,VPIZLAZI_ZAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VPIZLAZI_ZAGRowDeleted(Me, New VPIZLAZI_ZAGRowChangeEvent(CType(e.Row,VPIZLAZI_ZAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VPIZLAZI_ZAGRowDeleting(Me, New VPIZLAZI_ZAGRowChangeEvent(CType(e.Row,VPIZLAZI_ZAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVPIZLAZI_ZAGRow(ByVal row As VPIZLAZI_ZAGRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
