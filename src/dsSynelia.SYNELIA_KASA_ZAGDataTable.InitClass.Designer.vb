Partial Public Class dsSynelia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SYNELIA_KASA_ZAGDataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_KASA_ZAGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCID = MyBase.Columns("CID")
            Me.columnBROJ = MyBase.Columns("BROJ")
            Me.columnBLAGAJNA = MyBase.Columns("BLAGAJNA")
            Me.columnDATUM = MyBase.Columns("DATUM")
            Me.columnPLACANJE_A_CID = MyBase.Columns("PLACANJE_A_CID")
            Me.columnPLACANJE_A_SIFRA = MyBase.Columns("PLACANJE_A_SIFRA")
            Me.columnPLACANJE_A_IZNOS_BRUTO = MyBase.Columns("PLACANJE_A_IZNOS_BRUTO")
            Me.columnPLACANJE_A_POPUST = MyBase.Columns("PLACANJE_A_POPUST")
            Me.columnPLACANJE_A_IZNOS = MyBase.Columns("PLACANJE_A_IZNOS")
            Me.columnPLACANJE_B_CID = MyBase.Columns("PLACANJE_B_CID")
            Me.columnPLACANJE_B_SIFRA = MyBase.Columns("PLACANJE_B_SIFRA")
            Me.columnPLACANJE_B_IZNOS = MyBase.Columns("PLACANJE_B_IZNOS")
            Me.columnPLACANJE_B_POPUST = MyBase.Columns("PLACANJE_B_POPUST")
            Me.columnPLACANJE_B_IZNOS_BRUTO = MyBase.Columns("PLACANJE_B_IZNOS_BRUTO")
            Me.columnPLACANJE_C_CID = MyBase.Columns("PLACANJE_C_CID")
            Me.columnPLACANJE_C_SIFRA = MyBase.Columns("PLACANJE_C_SIFRA")
            Me.columnPLACANJE_C_IZNOS_BRUTO = MyBase.Columns("PLACANJE_C_IZNOS_BRUTO")
            Me.columnPLACANJE_C_POPUST = MyBase.Columns("PLACANJE_C_POPUST")
            Me.columnPLACANJE_C_IZNOS = MyBase.Columns("PLACANJE_C_IZNOS")
            Me.columnIZNOS_RACUNA = MyBase.Columns("IZNOS_RACUNA")
            Me.columnPLACANJE_POPUST = MyBase.Columns("PLACANJE_POPUST")
            Me.columnUKUPNO = MyBase.Columns("UKUPNO")
            Me.columnVRSTA_PRODAJE = MyBase.Columns("VRSTA_PRODAJE")
            Me.columnVRSTA_RACUNA = MyBase.Columns("VRSTA_RACUNA")
            Me.columnR1R2_RACUN = MyBase.Columns("R1R2_RACUN")
            Me.columnPUTOVNICA = MyBase.Columns("PUTOVNICA")
            Me.columnBROJ_STOLA = MyBase.Columns("BROJ_STOLA")
            Me.columnPARTNER_CID = MyBase.Columns("PARTNER_CID")
            Me.columnPARTNER = MyBase.Columns("PARTNER")
            Me.columnPARTNER_NAZIV = MyBase.Columns("PARTNER_NAZIV")
            Me.columnPARTNER_ADRESA = MyBase.Columns("PARTNER_ADRESA")
            Me.columnPARTNER_KVART = MyBase.Columns("PARTNER_KVART")
            Me.columnPARTNER_POSTA = MyBase.Columns("PARTNER_POSTA")
            Me.columnPARTNER_MJESTO = MyBase.Columns("PARTNER_MJESTO")
            Me.columnPARTNER_ZUPANIJA = MyBase.Columns("PARTNER_ZUPANIJA")
            Me.columnPARTNER_DRZAVA = MyBase.Columns("PARTNER_DRZAVA")
            Me.columnPARTNER_MB = MyBase.Columns("PARTNER_MB")
            Me.columnPARTNER_OIB = MyBase.Columns("PARTNER_OIB")
            Me.columnPARTNER_PDVID = MyBase.Columns("PARTNER_PDVID")
            Me.columnNARUDZBA = MyBase.Columns("NARUDZBA")
            Me.columnNAPOMENA = MyBase.Columns("NAPOMENA")
            Me.columnDATUM_ZAHTJEVA_ZA_FISKALIZACIJOM = MyBase.Columns("DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM")
            Me.columnDATUM_FISKALIZACIJE = MyBase.Columns("DATUM_FISKALIZACIJE")
            Me.columnZASTITNI_KOD = MyBase.Columns("ZASTITNI_KOD")
            Me.columnJIR = MyBase.Columns("JIR")
            Me.columnOPERATER = MyBase.Columns("OPERATER")
            Me.columnVRIJEME_IZDAVANJA = MyBase.Columns("VRIJEME_IZDAVANJA")
            Me.columnOPERATER_PREZIME_IME = MyBase.Columns("OPERATER_PREZIME_IME")
            Me.columnZATVOREN = MyBase.Columns("ZATVOREN")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnSTATUSR = MyBase.Columns("STATUSR")
            Me.columnJEDINICA = MyBase.Columns("JEDINICA")
            Me.columnZAPISNIK_CID = MyBase.Columns("ZAPISNIK_CID")
            Me.columnTEMELJ_CID = MyBase.Columns("TEMELJ_CID")
            Me.columnIMPORT_ID = MyBase.Columns("IMPORT_ID")
            Me.columnREPLICATION_ID = MyBase.Columns("REPLICATION_ID")
            Me.columnPLACE_STA_CID = MyBase.Columns("PLACE_STA_CID")
            Me.columnSERIJSKI_BROJ = MyBase.Columns("SERIJSKI_BROJ")
            Me.columnUSERCREATED = MyBase.Columns("USERCREATED")
            Me.columnDATECREATED = MyBase.Columns("DATECREATED")
            Me.columnUSERMODIFIED = MyBase.Columns("USERMODIFIED")
            Me.columnDATEMODIFIED = MyBase.Columns("DATEMODIFIED")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCID = New Global.System.Data.DataColumn("CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCID)
            Me.columnBROJ = New Global.System.Data.DataColumn("BROJ", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROJ)
            Me.columnBLAGAJNA = New Global.System.Data.DataColumn("BLAGAJNA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLAGAJNA)
            Me.columnDATUM = New Global.System.Data.DataColumn("DATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM)
            Me.columnPLACANJE_A_CID = New Global.System.Data.DataColumn("PLACANJE_A_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_A_CID)
            Me.columnPLACANJE_A_SIFRA = New Global.System.Data.DataColumn("PLACANJE_A_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_A_SIFRA)
            Me.columnPLACANJE_A_IZNOS_BRUTO = New Global.System.Data.DataColumn("PLACANJE_A_IZNOS_BRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_A_IZNOS_BRUTO)
            Me.columnPLACANJE_A_POPUST = New Global.System.Data.DataColumn("PLACANJE_A_POPUST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_A_POPUST)
            Me.columnPLACANJE_A_IZNOS = New Global.System.Data.DataColumn("PLACANJE_A_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_A_IZNOS)
            Me.columnPLACANJE_B_CID = New Global.System.Data.DataColumn("PLACANJE_B_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_B_CID)
            Me.columnPLACANJE_B_SIFRA = New Global.System.Data.DataColumn("PLACANJE_B_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_B_SIFRA)
            Me.columnPLACANJE_B_IZNOS = New Global.System.Data.DataColumn("PLACANJE_B_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_B_IZNOS)
            Me.columnPLACANJE_B_POPUST = New Global.System.Data.DataColumn("PLACANJE_B_POPUST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_B_POPUST)
            Me.columnPLACANJE_B_IZNOS_BRUTO = New Global.System.Data.DataColumn("PLACANJE_B_IZNOS_BRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_B_IZNOS_BRUTO)
            Me.columnPLACANJE_C_CID = New Global.System.Data.DataColumn("PLACANJE_C_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_C_CID)
            Me.columnPLACANJE_C_SIFRA = New Global.System.Data.DataColumn("PLACANJE_C_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_C_SIFRA)
            Me.columnPLACANJE_C_IZNOS_BRUTO = New Global.System.Data.DataColumn("PLACANJE_C_IZNOS_BRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_C_IZNOS_BRUTO)
            Me.columnPLACANJE_C_POPUST = New Global.System.Data.DataColumn("PLACANJE_C_POPUST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_C_POPUST)
            Me.columnPLACANJE_C_IZNOS = New Global.System.Data.DataColumn("PLACANJE_C_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_C_IZNOS)
            Me.columnIZNOS_RACUNA = New Global.System.Data.DataColumn("IZNOS_RACUNA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIZNOS_RACUNA)
            Me.columnPLACANJE_POPUST = New Global.System.Data.DataColumn("PLACANJE_POPUST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACANJE_POPUST)
            Me.columnUKUPNO = New Global.System.Data.DataColumn("UKUPNO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUKUPNO)
            Me.columnVRSTA_PRODAJE = New Global.System.Data.DataColumn("VRSTA_PRODAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTA_PRODAJE)
            Me.columnVRSTA_RACUNA = New Global.System.Data.DataColumn("VRSTA_RACUNA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTA_RACUNA)
            Me.columnR1R2_RACUN = New Global.System.Data.DataColumn("R1R2_RACUN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR1R2_RACUN)
            Me.columnPUTOVNICA = New Global.System.Data.DataColumn("PUTOVNICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUTOVNICA)
            Me.columnBROJ_STOLA = New Global.System.Data.DataColumn("BROJ_STOLA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROJ_STOLA)
            Me.columnPARTNER_CID = New Global.System.Data.DataColumn("PARTNER_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_CID)
            Me.columnPARTNER = New Global.System.Data.DataColumn("PARTNER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER)
            Me.columnPARTNER_NAZIV = New Global.System.Data.DataColumn("PARTNER_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_NAZIV)
            Me.columnPARTNER_ADRESA = New Global.System.Data.DataColumn("PARTNER_ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_ADRESA)
            Me.columnPARTNER_KVART = New Global.System.Data.DataColumn("PARTNER_KVART", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNER_KVART)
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
            Me.columnNARUDZBA = New Global.System.Data.DataColumn("NARUDZBA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUDZBA)
            Me.columnNAPOMENA = New Global.System.Data.DataColumn("NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA)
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
            Me.columnOPERATER_PREZIME_IME = New Global.System.Data.DataColumn("OPERATER_PREZIME_IME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPERATER_PREZIME_IME)
            Me.columnZATVOREN = New Global.System.Data.DataColumn("ZATVOREN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZATVOREN)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnSTATUSR = New Global.System.Data.DataColumn("STATUSR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUSR)
            Me.columnJEDINICA = New Global.System.Data.DataColumn("JEDINICA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJEDINICA)
            Me.columnZAPISNIK_CID = New Global.System.Data.DataColumn("ZAPISNIK_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZAPISNIK_CID)
            Me.columnTEMELJ_CID = New Global.System.Data.DataColumn("TEMELJ_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMELJ_CID)
            Me.columnIMPORT_ID = New Global.System.Data.DataColumn("IMPORT_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_ID)
            Me.columnREPLICATION_ID = New Global.System.Data.DataColumn("REPLICATION_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPLICATION_ID)
            Me.columnPLACE_STA_CID = New Global.System.Data.DataColumn("PLACE_STA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACE_STA_CID)
            Me.columnSERIJSKI_BROJ = New Global.System.Data.DataColumn("SERIJSKI_BROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIJSKI_BROJ)
            Me.columnUSERCREATED = New Global.System.Data.DataColumn("USERCREATED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERCREATED)
            Me.columnDATECREATED = New Global.System.Data.DataColumn("DATECREATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATECREATED)
            Me.columnUSERMODIFIED = New Global.System.Data.DataColumn("USERMODIFIED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERMODIFIED)
            Me.columnDATEMODIFIED = New Global.System.Data.DataColumn("DATEMODIFIED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEMODIFIED)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCID}, true))
            Me.columnCID.AutoIncrement = true
            Me.columnCID.AutoIncrementSeed = -1
            Me.columnCID.AutoIncrementStep = -1
            Me.columnCID.AllowDBNull = false
            Me.columnCID.ReadOnly = true
            Me.columnCID.Unique = true
            Me.columnBROJ.AllowDBNull = false
            Me.columnBLAGAJNA.AllowDBNull = false
            Me.columnDATUM.AllowDBNull = false
            Me.columnPLACANJE_A_SIFRA.AllowDBNull = false
            Me.columnPLACANJE_A_SIFRA.MaxLength = 15
            Me.columnPLACANJE_A_IZNOS_BRUTO.AllowDBNull = false
            Me.columnPLACANJE_A_POPUST.AllowDBNull = false
            Me.columnPLACANJE_A_IZNOS.AllowDBNull = false
            Me.columnPLACANJE_B_SIFRA.AllowDBNull = false
            Me.columnPLACANJE_B_SIFRA.MaxLength = 15
            Me.columnPLACANJE_B_IZNOS.AllowDBNull = false
            Me.columnPLACANJE_B_POPUST.AllowDBNull = false
            Me.columnPLACANJE_B_IZNOS_BRUTO.AllowDBNull = false
            Me.columnPLACANJE_C_SIFRA.AllowDBNull = false
            Me.columnPLACANJE_C_SIFRA.MaxLength = 15
            Me.columnPLACANJE_C_IZNOS_BRUTO.AllowDBNull = false
            Me.columnPLACANJE_C_POPUST.AllowDBNull = false
            Me.columnPLACANJE_C_IZNOS.AllowDBNull = false
            Me.columnIZNOS_RACUNA.AllowDBNull = false
            Me.columnPLACANJE_POPUST.AllowDBNull = false
            Me.columnUKUPNO.AllowDBNull = false
            Me.columnVRSTA_PRODAJE.AllowDBNull = false
            Me.columnVRSTA_PRODAJE.MaxLength = 15
            Me.columnVRSTA_RACUNA.AllowDBNull = false
            Me.columnR1R2_RACUN.AllowDBNull = false
            Me.columnPUTOVNICA.AllowDBNull = false
            Me.columnPUTOVNICA.MaxLength = 50
            Me.columnBROJ_STOLA.AllowDBNull = false
            Me.columnPARTNER.AllowDBNull = false
            Me.columnPARTNER.MaxLength = 15
            Me.columnPARTNER_NAZIV.AllowDBNull = false
            Me.columnPARTNER_NAZIV.MaxLength = 50
            Me.columnPARTNER_ADRESA.AllowDBNull = false
            Me.columnPARTNER_ADRESA.MaxLength = 50
            Me.columnPARTNER_KVART.MaxLength = 50
            Me.columnPARTNER_POSTA.AllowDBNull = false
            Me.columnPARTNER_POSTA.MaxLength = 15
            Me.columnPARTNER_MJESTO.AllowDBNull = false
            Me.columnPARTNER_MJESTO.MaxLength = 50
            Me.columnPARTNER_ZUPANIJA.MaxLength = 50
            Me.columnPARTNER_DRZAVA.MaxLength = 50
            Me.columnPARTNER_MB.AllowDBNull = false
            Me.columnPARTNER_MB.MaxLength = 13
            Me.columnPARTNER_OIB.AllowDBNull = false
            Me.columnPARTNER_OIB.MaxLength = 11
            Me.columnPARTNER_PDVID.AllowDBNull = false
            Me.columnPARTNER_PDVID.MaxLength = 15
            Me.columnNARUDZBA.AllowDBNull = false
            Me.columnNARUDZBA.MaxLength = 50
            Me.columnNAPOMENA.AllowDBNull = false
            Me.columnNAPOMENA.MaxLength = 2147483647
            Me.columnZASTITNI_KOD.MaxLength = 32
            Me.columnJIR.MaxLength = 36
            Me.columnOPERATER.AllowDBNull = false
            Me.columnOPERATER.MaxLength = 50
            Me.columnOPERATER_PREZIME_IME.AllowDBNull = false
            Me.columnOPERATER_PREZIME_IME.MaxLength = 50
            Me.columnZATVOREN.AllowDBNull = false
            Me.columnSTATUS.AllowDBNull = false
            Me.columnSTATUSR.AllowDBNull = false
            Me.columnJEDINICA.AllowDBNull = false
            Me.columnIMPORT_ID.AllowDBNull = false
            Me.columnIMPORT_ID.MaxLength = 50
            Me.columnREPLICATION_ID.AllowDBNull = false
            Me.columnSERIJSKI_BROJ.AllowDBNull = false
            Me.columnSERIJSKI_BROJ.MaxLength = 30
            Me.columnUSERCREATED.AllowDBNull = false
            Me.columnUSERCREATED.MaxLength = 50
            Me.columnDATECREATED.AllowDBNull = false
            Me.columnUSERMODIFIED.AllowDBNull = false
            Me.columnUSERMODIFIED.MaxLength = 50
            Me.columnDATEMODIFIED.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSYNELIA_KASA_ZAGRow() As SYNELIA_KASA_ZAGRow
            Return CType(Me.NewRow,SYNELIA_KASA_ZAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SYNELIA_KASA_ZAGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SYNELIA_KASA_ZAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SYNELIA_KASA_ZAGRowChanged(Me, New SYNELIA_KASA_ZAGRowChangeEvent(CType(e.Row,SYNELIA_KASA_ZAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SYNELIA_KASA_ZAGRowChanging(Me, New SYNELIA_KASA_ZAGRowChangeEvent(CType(e.Row,SYNELIA_KASA_ZAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SYNELIA_KASA_ZAGRowDeleted(Me, New SYNELIA_KASA_ZAGRowChangeEvent(CType(e.Row,SYNELIA_KASA_ZAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SYNELIA_KASA_ZAGRowDeleting(Me, New SYNELIA_KASA_ZAGRowChangeEvent(CType(e.Row,SYNELIA_KASA_ZAGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSYNELIA_KASA_ZAGRow(ByVal row As SYNELIA_KASA_ZAGRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
