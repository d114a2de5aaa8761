Partial Public Class dsAlroRen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KOMITENTIGODINEDataTable
        Inherits Global.System.Data.TypedTableBase(Of KOMITENTIGODINERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDATUMPG_OD = New Global.System.Data.DataColumn("DATUMPG_OD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUMPG_OD)
            Me.columnDATUMPG_DO = New Global.System.Data.DataColumn("DATUMPG_DO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUMPG_DO)
            Me.columnCID = New Global.System.Data.DataColumn("CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCID)
            Me.columnKOMITENTID = New Global.System.Data.DataColumn("KOMITENTID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMITENTID)
            Me.columnKOMITENT = New Global.System.Data.DataColumn("KOMITENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMITENT)
            Me.columnKOMITENT_2 = New Global.System.Data.DataColumn("KOMITENT_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMITENT_2)
            Me.columnGODINA = New Global.System.Data.DataColumn("GODINA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGODINA)
            Me.columnDATABASENAME = New Global.System.Data.DataColumn("DATABASENAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATABASENAME)
            Me.columnNEAKTIVAN = New Global.System.Data.DataColumn("NEAKTIVAN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEAKTIVAN)
            Me.columnVRSTA_SUBJEKTA = New Global.System.Data.DataColumn("VRSTA_SUBJEKTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTA_SUBJEKTA)
            Me.columnMB = New Global.System.Data.DataColumn("MB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMB)
            Me.columnPOREZNI_BROJ = New Global.System.Data.DataColumn("POREZNI_BROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZNI_BROJ)
            Me.columnOIB = New Global.System.Data.DataColumn("OIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOIB)
            Me.columnOVLASTENA_OSOBA = New Global.System.Data.DataColumn("OVLASTENA_OSOBA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVLASTENA_OSOBA)
            Me.columnDJELATNOST = New Global.System.Data.DataColumn("DJELATNOST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDJELATNOST)
            Me.columnSIFRA_DJELATNOSTI = New Global.System.Data.DataColumn("SIFRA_DJELATNOSTI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA_DJELATNOSTI)
            Me.columnREGBROJMIO = New Global.System.Data.DataColumn("REGBROJMIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGBROJMIO)
            Me.columnREGBROJZO = New Global.System.Data.DataColumn("REGBROJZO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGBROJZO)
            Me.columnVLASNISTVO = New Global.System.Data.DataColumn("VLASNISTVO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVLASNISTVO)
            Me.columnR1R2 = New Global.System.Data.DataColumn("R1R2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR1R2)
            Me.columnSIFRA_OPCINE = New Global.System.Data.DataColumn("SIFRA_OPCINE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA_OPCINE)
            Me.columnNAZIV_OPCINE = New Global.System.Data.DataColumn("NAZIV_OPCINE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV_OPCINE)
            Me.columnSIFRA_ZUPANIJE = New Global.System.Data.DataColumn("SIFRA_ZUPANIJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA_ZUPANIJE)
            Me.columnZUPANIJA = New Global.System.Data.DataColumn("ZUPANIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZUPANIJA)
            Me.columnSIFRA_IPU = New Global.System.Data.DataColumn("SIFRA_IPU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA_IPU)
            Me.columnNAZIV_IPU = New Global.System.Data.DataColumn("NAZIV_IPU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV_IPU)
            Me.columnREGOS_SIFRA_OBVEZNIKA = New Global.System.Data.DataColumn("REGOS_SIFRA_OBVEZNIKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_SIFRA_OBVEZNIKA)
            Me.columnULICA = New Global.System.Data.DataColumn("ULICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnULICA)
            Me.columnMJESTO = New Global.System.Data.DataColumn("MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTO)
            Me.columnPOSTA = New Global.System.Data.DataColumn("POSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSTA)
            Me.columnNAZIV_DRZAVE = New Global.System.Data.DataColumn("NAZIV_DRZAVE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV_DRZAVE)
            Me.columnTELEFON = New Global.System.Data.DataColumn("TELEFON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEFON)
            Me.columnREKLAMTEL = New Global.System.Data.DataColumn("REKLAMTEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREKLAMTEL)
            Me.columnREKLAMOSOB = New Global.System.Data.DataColumn("REKLAMOSOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREKLAMOSOB)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnMOBITEL = New Global.System.Data.DataColumn("MOBITEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOBITEL)
            Me.columnWWW = New Global.System.Data.DataColumn("WWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWWW)
            Me.columnE_MAIL = New Global.System.Data.DataColumn("E_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_MAIL)
            Me.columnBANKA = New Global.System.Data.DataColumn("BANKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA)
            Me.columnPOSLOVNI_RACUN = New Global.System.Data.DataColumn("POSLOVNI_RACUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSLOVNI_RACUN)
            Me.columnBANKA_2 = New Global.System.Data.DataColumn("BANKA_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_2)
            Me.columnPOSLOVNI_RACUN_2 = New Global.System.Data.DataColumn("POSLOVNI_RACUN_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSLOVNI_RACUN_2)
            Me.columnBANKA_3 = New Global.System.Data.DataColumn("BANKA_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_3)
            Me.columnPOSLOVNI_RACUN_3 = New Global.System.Data.DataColumn("POSLOVNI_RACUN_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSLOVNI_RACUN_3)
            Me.columnKNJIZENJEUNAPRIJED = New Global.System.Data.DataColumn("KNJIZENJEUNAPRIJED", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKNJIZENJEUNAPRIJED)
            Me.columnKNJIZENJEUNATRAG = New Global.System.Data.DataColumn("KNJIZENJEUNATRAG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKNJIZENJEUNATRAG)
            Me.columnLOGOTIP = New Global.System.Data.DataColumn("LOGOTIP", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGOTIP)
            Me.columnKONTNI_PLAN = New Global.System.Data.DataColumn("KONTNI_PLAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTNI_PLAN)
            Me.columnUSERCREATED = New Global.System.Data.DataColumn("USERCREATED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERCREATED)
            Me.columnDATECREATED = New Global.System.Data.DataColumn("DATECREATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATECREATED)
            Me.columnUSERMODIFIED = New Global.System.Data.DataColumn("USERMODIFIED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERMODIFIED)
            Me.columnDATEMODIFIED = New Global.System.Data.DataColumn("DATEMODIFIED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEMODIFIED)
            Me.columnDRZAVA_KOD2 = New Global.System.Data.DataColumn("DRZAVA_KOD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA_KOD2)
            Me.columnDRZAVA_KOD3 = New Global.System.Data.DataColumn("DRZAVA_KOD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA_KOD3)
            Me.columnDRZAVA_CARINSKI_KOD = New Global.System.Data.DataColumn("DRZAVA_CARINSKI_KOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA_CARINSKI_KOD)
            Me.columnBANKA_ULICA = New Global.System.Data.DataColumn("BANKA_ULICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_ULICA)
            Me.columnBANKA_MJESTO = New Global.System.Data.DataColumn("BANKA_MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_MJESTO)
            Me.columnBANKA_POSTA = New Global.System.Data.DataColumn("BANKA_POSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_POSTA)
            Me.columnBANKA_BIC = New Global.System.Data.DataColumn("BANKA_BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_BIC)
            Me.columnBANKA_2_ULICA = New Global.System.Data.DataColumn("BANKA_2_ULICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_2_ULICA)
            Me.columnBANKA_2_MJESTO = New Global.System.Data.DataColumn("BANKA_2_MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_2_MJESTO)
            Me.columnBANKA_2_POSTA = New Global.System.Data.DataColumn("BANKA_2_POSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_2_POSTA)
            Me.columnBANKA_2_BIC = New Global.System.Data.DataColumn("BANKA_2_BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_2_BIC)
            Me.columnBANKA_3_ULICA = New Global.System.Data.DataColumn("BANKA_3_ULICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_3_ULICA)
            Me.columnBANKA_3_MJESTO = New Global.System.Data.DataColumn("BANKA_3_MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_3_MJESTO)
            Me.columnBANKA_3_POSTA = New Global.System.Data.DataColumn("BANKA_3_POSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_3_POSTA)
            Me.columnBANKA_3_BIC = New Global.System.Data.DataColumn("BANKA_3_BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_3_BIC)
            Me.columnEDOK_NAZIV = New Global.System.Data.DataColumn("EDOK_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_NAZIV)
            Me.columnEDOK_NAZIV_2 = New Global.System.Data.DataColumn("EDOK_NAZIV_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_NAZIV_2)
            Me.columnEDOK_MB = New Global.System.Data.DataColumn("EDOK_MB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_MB)
            Me.columnEDOK_OIB = New Global.System.Data.DataColumn("EDOK_OIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_OIB)
            Me.columnEDOK_ULICA = New Global.System.Data.DataColumn("EDOK_ULICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_ULICA)
            Me.columnEDOK_POSTA = New Global.System.Data.DataColumn("EDOK_POSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_POSTA)
            Me.columnEDOK_MJESTO = New Global.System.Data.DataColumn("EDOK_MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_MJESTO)
            Me.columnEDOK_TELEFON = New Global.System.Data.DataColumn("EDOK_TELEFON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_TELEFON)
            Me.columnEDOK_FAX = New Global.System.Data.DataColumn("EDOK_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_FAX)
            Me.columnEDOK_WWW = New Global.System.Data.DataColumn("EDOK_WWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_WWW)
            Me.columnEDOK_E_MAIL = New Global.System.Data.DataColumn("EDOK_E_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_E_MAIL)
            Me.columnEDOK_KONTAKT = New Global.System.Data.DataColumn("EDOK_KONTAKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOK_KONTAKT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCID}, true))
            Me.columnCID.AutoIncrement = true
            Me.columnCID.AutoIncrementSeed = -1
            Me.columnCID.AutoIncrementStep = -1
            Me.columnCID.AllowDBNull = false
            Me.columnCID.ReadOnly = true
            Me.columnCID.Unique = true
            Me.columnKOMITENTID.AllowDBNull = false
            Me.columnKOMITENT.AllowDBNull = false
            Me.columnKOMITENT.MaxLength = 50
            Me.columnKOMITENT_2.AllowDBNull = false
            Me.columnKOMITENT_2.MaxLength = 50
            Me.columnGODINA.AllowDBNull = false
            Me.columnDATABASENAME.AllowDBNull = false
            Me.columnDATABASENAME.MaxLength = 50
            Me.columnNEAKTIVAN.AllowDBNull = false
            Me.columnVRSTA_SUBJEKTA.AllowDBNull = false
            Me.columnVRSTA_SUBJEKTA.MaxLength = 20
            Me.columnMB.AllowDBNull = false
            Me.columnMB.MaxLength = 13
            Me.columnPOREZNI_BROJ.AllowDBNull = false
            Me.columnPOREZNI_BROJ.MaxLength = 13
            Me.columnOIB.AllowDBNull = false
            Me.columnOIB.MaxLength = 11
            Me.columnOVLASTENA_OSOBA.AllowDBNull = false
            Me.columnOVLASTENA_OSOBA.MaxLength = 50
            Me.columnDJELATNOST.AllowDBNull = false
            Me.columnDJELATNOST.MaxLength = 200
            Me.columnSIFRA_DJELATNOSTI.AllowDBNull = false
            Me.columnSIFRA_DJELATNOSTI.MaxLength = 10
            Me.columnREGBROJMIO.AllowDBNull = false
            Me.columnREGBROJMIO.MaxLength = 15
            Me.columnREGBROJZO.AllowDBNull = false
            Me.columnREGBROJZO.MaxLength = 15
            Me.columnVLASNISTVO.AllowDBNull = false
            Me.columnR1R2.AllowDBNull = false
            Me.columnSIFRA_OPCINE.AllowDBNull = false
            Me.columnSIFRA_OPCINE.MaxLength = 15
            Me.columnNAZIV_OPCINE.AllowDBNull = false
            Me.columnNAZIV_OPCINE.MaxLength = 50
            Me.columnSIFRA_ZUPANIJE.AllowDBNull = false
            Me.columnSIFRA_ZUPANIJE.MaxLength = 15
            Me.columnZUPANIJA.AllowDBNull = false
            Me.columnZUPANIJA.MaxLength = 50
            Me.columnSIFRA_IPU.AllowDBNull = false
            Me.columnSIFRA_IPU.MaxLength = 15
            Me.columnNAZIV_IPU.AllowDBNull = false
            Me.columnNAZIV_IPU.MaxLength = 50
            Me.columnREGOS_SIFRA_OBVEZNIKA.AllowDBNull = false
            Me.columnREGOS_SIFRA_OBVEZNIKA.MaxLength = 2
            Me.columnULICA.AllowDBNull = false
            Me.columnULICA.MaxLength = 30
            Me.columnMJESTO.AllowDBNull = false
            Me.columnMJESTO.MaxLength = 50
            Me.columnPOSTA.AllowDBNull = false
            Me.columnPOSTA.MaxLength = 5
            Me.columnNAZIV_DRZAVE.AllowDBNull = false
            Me.columnNAZIV_DRZAVE.MaxLength = 50
            Me.columnTELEFON.AllowDBNull = false
            Me.columnTELEFON.MaxLength = 50
            Me.columnREKLAMTEL.AllowDBNull = false
            Me.columnREKLAMTEL.MaxLength = 50
            Me.columnREKLAMOSOB.AllowDBNull = false
            Me.columnREKLAMOSOB.MaxLength = 50
            Me.columnFAX.AllowDBNull = false
            Me.columnFAX.MaxLength = 50
            Me.columnMOBITEL.AllowDBNull = false
            Me.columnMOBITEL.MaxLength = 50
            Me.columnWWW.AllowDBNull = false
            Me.columnWWW.MaxLength = 50
            Me.columnE_MAIL.AllowDBNull = false
            Me.columnE_MAIL.MaxLength = 50
            Me.columnBANKA.AllowDBNull = false
            Me.columnBANKA.MaxLength = 50
            Me.columnPOSLOVNI_RACUN.AllowDBNull = false
            Me.columnPOSLOVNI_RACUN.MaxLength = 50
            Me.columnBANKA_2.AllowDBNull = false
            Me.columnBANKA_2.MaxLength = 50
            Me.columnPOSLOVNI_RACUN_2.AllowDBNull = false
            Me.columnPOSLOVNI_RACUN_2.MaxLength = 50
            Me.columnBANKA_3.AllowDBNull = false
            Me.columnBANKA_3.MaxLength = 50
            Me.columnPOSLOVNI_RACUN_3.AllowDBNull = false
            Me.columnPOSLOVNI_RACUN_3.MaxLength = 50
            Me.columnKNJIZENJEUNAPRIJED.AllowDBNull = false
            Me.columnKNJIZENJEUNATRAG.AllowDBNull = false
            Me.columnKONTNI_PLAN.AllowDBNull = false
            Me.columnKONTNI_PLAN.MaxLength = 15
            Me.columnUSERCREATED.AllowDBNull = false
            Me.columnUSERCREATED.MaxLength = 50
            Me.columnDATECREATED.AllowDBNull = false
            Me.columnUSERMODIFIED.AllowDBNull = false
            Me.columnUSERMODIFIED.MaxLength = 50
            Me.columnDATEMODIFIED.AllowDBNull = false
            Me.columnDRZAVA_KOD2.AllowDBNull = false
            Me.columnDRZAVA_KOD2.MaxLength = 2
            Me.columnDRZAVA_KOD3.AllowDBNull = false
            Me.columnDRZAVA_KOD3.MaxLength = 3
            Me.columnDRZAVA_CARINSKI_KOD.AllowDBNull = false
            Me.columnDRZAVA_CARINSKI_KOD.MaxLength = 3
            Me.columnBANKA_ULICA.AllowDBNull = false
            Me.columnBANKA_ULICA.MaxLength = 50
            Me.columnBANKA_MJESTO.AllowDBNull = false
            Me.columnBANKA_MJESTO.MaxLength = 50
            Me.columnBANKA_POSTA.AllowDBNull = false
            Me.columnBANKA_POSTA.MaxLength = 50
            Me.columnBANKA_BIC.AllowDBNull = false
            Me.columnBANKA_BIC.MaxLength = 15
            Me.columnBANKA_2_ULICA.AllowDBNull = false
            Me.columnBANKA_2_ULICA.MaxLength = 50
            Me.columnBANKA_2_MJESTO.AllowDBNull = false
            Me.columnBANKA_2_MJESTO.MaxLength = 50
            Me.columnBANKA_2_POSTA.AllowDBNull = false
            Me.columnBANKA_2_POSTA.MaxLength = 50
            Me.columnBANKA_2_BIC.AllowDBNull = false
            Me.columnBANKA_2_BIC.MaxLength = 15
            Me.columnBANKA_3_ULICA.AllowDBNull = false
            Me.columnBANKA_3_ULICA.MaxLength = 50
            Me.columnBANKA_3_MJESTO.AllowDBNull = false
            Me.columnBANKA_3_MJESTO.MaxLength = 50
            Me.columnBANKA_3_POSTA.AllowDBNull = false
            Me.columnBANKA_3_POSTA.MaxLength = 50
            Me.columnBANKA_3_BIC.AllowDBNull = false
            Me.columnBANKA_3_BIC.MaxLength = 15
            Me.columnEDOK_NAZIV.AllowDBNull = false
            Me.columnEDOK_NAZIV.MaxLength = 50
            Me.columnEDOK_NAZIV_2.AllowDBNull = false
            Me.columnEDOK_NAZIV_2.MaxLength = 50
            Me.columnEDOK_MB.AllowDBNull = false
            Me.columnEDOK_MB.MaxLength = 13
            Me.columnEDOK_OIB.AllowDBNull = false
            Me.columnEDOK_OIB.MaxLength = 11
            Me.columnEDOK_ULICA.AllowDBNull = false
            Me.columnEDOK_ULICA.MaxLength = 30
            Me.columnEDOK_POSTA.AllowDBNull = false
            Me.columnEDOK_POSTA.MaxLength = 5
            Me.columnEDOK_MJESTO.AllowDBNull = false
            Me.columnEDOK_MJESTO.MaxLength = 50
            Me.columnEDOK_TELEFON.AllowDBNull = false
            Me.columnEDOK_TELEFON.MaxLength = 50
            Me.columnEDOK_FAX.AllowDBNull = false
            Me.columnEDOK_FAX.MaxLength = 50
            Me.columnEDOK_WWW.AllowDBNull = false
            Me.columnEDOK_WWW.MaxLength = 50
            Me.columnEDOK_E_MAIL.AllowDBNull = false
            Me.columnEDOK_E_MAIL.MaxLength = 50
            Me.columnEDOK_KONTAKT.AllowDBNull = false
            Me.columnEDOK_KONTAKT.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewKOMITENTIGODINERow() As KOMITENTIGODINERow
            Return CType(Me.NewRow,KOMITENTIGODINERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KOMITENTIGODINERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KOMITENTIGODINERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KOMITENTIGODINERowChangedEvent) Is Nothing) Then
                RaiseEvent KOMITENTIGODINERowChanged(Me, New KOMITENTIGODINERowChangeEvent(CType(e.Row,KOMITENTIGODINERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KOMITENTIGODINERowChangingEvent) Is Nothing) Then
                RaiseEvent KOMITENTIGODINERowChanging(Me, New KOMITENTIGODINERowChangeEvent(CType(e.Row,KOMITENTIGODINERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KOMITENTIGODINERowDeletedEvent) Is Nothing) Then
                RaiseEvent KOMITENTIGODINERowDeleted(Me, New KOMITENTIGODINERowChangeEvent(CType(e.Row,KOMITENTIGODINERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KOMITENTIGODINERowDeletingEvent) Is Nothing) Then
                RaiseEvent KOMITENTIGODINERowDeleting(Me, New KOMITENTIGODINERowChangeEvent(CType(e.Row,KOMITENTIGODINERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveKOMITENTIGODINERow(ByVal row As KOMITENTIGODINERow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
