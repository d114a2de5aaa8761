Option Strict Off
Option Explicit On

Partial Public Class dsGalbelixServer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RADNICIDataTable
        Inherits Global.System.Data.TypedTableBase(Of RADNICIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCID = New Global.System.Data.DataColumn("CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCID)
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
            Me.columnIME = New Global.System.Data.DataColumn("IME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME)
            Me.columnPREZIME = New Global.System.Data.DataColumn("PREZIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREZIME)
            Me.columnMBG = New Global.System.Data.DataColumn("MBG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBG)
            Me.columnOIB = New Global.System.Data.DataColumn("OIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOIB)
            Me.columnRADNO_MJESTO = New Global.System.Data.DataColumn("RADNO_MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRADNO_MJESTO)
            Me.columnOSOBNI_BROJ_OSIGURANIKA = New Global.System.Data.DataColumn("OSOBNI_BROJ_OSIGURANIKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSOBNI_BROJ_OSIGURANIKA)
            Me.columnHZZO_BROJ = New Global.System.Data.DataColumn("HZZO_BROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHZZO_BROJ)
            Me.columnSPREMA_CID = New Global.System.Data.DataColumn("SPREMA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPREMA_CID)
            Me.columnSPREMA_OZNAKA = New Global.System.Data.DataColumn("SPREMA_OZNAKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPREMA_OZNAKA)
            Me.columnSPREMA_KOEFICIJENT = New Global.System.Data.DataColumn("SPREMA_KOEFICIJENT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPREMA_KOEFICIJENT)
            Me.columnMT_CID = New Global.System.Data.DataColumn("MT_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_CID)
            Me.columnMT_SIFRA = New Global.System.Data.DataColumn("MT_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_SIFRA)
            Me.columnMT_OPIS = New Global.System.Data.DataColumn("MT_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMT_OPIS)
            Me.columnADRESA = New Global.System.Data.DataColumn("ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESA)
            Me.columnOPCINA_STAN_CID = New Global.System.Data.DataColumn("OPCINA_STAN_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_STAN_CID)
            Me.columnOPCINA_STAN_SIFRA = New Global.System.Data.DataColumn("OPCINA_STAN_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_STAN_SIFRA)
            Me.columnOPCINA_STAN_NAZIV = New Global.System.Data.DataColumn("OPCINA_STAN_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_STAN_NAZIV)
            Me.columnMJESTO_STAN_CID = New Global.System.Data.DataColumn("MJESTO_STAN_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTO_STAN_CID)
            Me.columnMJESTO_STAN_KOD = New Global.System.Data.DataColumn("MJESTO_STAN_KOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTO_STAN_KOD)
            Me.columnMJESTO_STAN_NAZIV = New Global.System.Data.DataColumn("MJESTO_STAN_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTO_STAN_NAZIV)
            Me.columnOPCINA_RADA_CID = New Global.System.Data.DataColumn("OPCINA_RADA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_RADA_CID)
            Me.columnOPCINA_RADA_SIFRA = New Global.System.Data.DataColumn("OPCINA_RADA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_RADA_SIFRA)
            Me.columnOPCINA_RADA_NAZIV = New Global.System.Data.DataColumn("OPCINA_RADA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_RADA_NAZIV)
            Me.columnPOREZNA_UPRAVA_CID = New Global.System.Data.DataColumn("POREZNA_UPRAVA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZNA_UPRAVA_CID)
            Me.columnPOREZNA_UPRAVA_NAZIV = New Global.System.Data.DataColumn("POREZNA_UPRAVA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZNA_UPRAVA_NAZIV)
            Me.columnPOREZNA_UPRAVA_SIFRA = New Global.System.Data.DataColumn("POREZNA_UPRAVA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZNA_UPRAVA_SIFRA)
            Me.columnZUPANIJA_CID = New Global.System.Data.DataColumn("ZUPANIJA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZUPANIJA_CID)
            Me.columnZUPANIJA_NAZIV = New Global.System.Data.DataColumn("ZUPANIJA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZUPANIJA_NAZIV)
            Me.columnZUPANIJA_SIFRA = New Global.System.Data.DataColumn("ZUPANIJA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZUPANIJA_SIFRA)
            Me.columnTELEFON = New Global.System.Data.DataColumn("TELEFON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEFON)
            Me.columnMOBITEL = New Global.System.Data.DataColumn("MOBITEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOBITEL)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnNAZIV_ALT = New Global.System.Data.DataColumn("NAZIV_ALT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV_ALT)
            Me.columnADRESA_ALT = New Global.System.Data.DataColumn("ADRESA_ALT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESA_ALT)
            Me.columnMJESTO_ALT_CID = New Global.System.Data.DataColumn("MJESTO_ALT_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTO_ALT_CID)
            Me.columnMJESTO_ALT_KOD = New Global.System.Data.DataColumn("MJESTO_ALT_KOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTO_ALT_KOD)
            Me.columnMJESTO_ALT_NAZIV = New Global.System.Data.DataColumn("MJESTO_ALT_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTO_ALT_NAZIV)
            Me.columnINDEKS_OSOBNOG_ODBITKA = New Global.System.Data.DataColumn("INDEKS_OSOBNOG_ODBITKA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINDEKS_OSOBNOG_ODBITKA)
            Me.columnIDENTIFIKATOR_IP = New Global.System.Data.DataColumn("IDENTIFIKATOR_IP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDENTIFIKATOR_IP)
            Me.columnKOEFICIJENT_SATA = New Global.System.Data.DataColumn("KOEFICIJENT_SATA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOEFICIJENT_SATA)
            Me.columnBANKA_CID = New Global.System.Data.DataColumn("BANKA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_CID)
            Me.columnBANKA_SIFRA = New Global.System.Data.DataColumn("BANKA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_SIFRA)
            Me.columnBANKA_NAZIV = New Global.System.Data.DataColumn("BANKA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_NAZIV)
            Me.columnSIFRA_KOMITENTA_U_BANCI = New Global.System.Data.DataColumn("SIFRA_KOMITENTA_U_BANCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA_KOMITENTA_U_BANCI)
            Me.columnTEKUCI_RACUN = New Global.System.Data.DataColumn("TEKUCI_RACUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKUCI_RACUN)
            Me.columnOVRHA_BANKA_CID = New Global.System.Data.DataColumn("OVRHA_BANKA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVRHA_BANKA_CID)
            Me.columnOVRHA_BANKA_SIFRA = New Global.System.Data.DataColumn("OVRHA_BANKA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVRHA_BANKA_SIFRA)
            Me.columnOVRHA_BANKA_NAZIV = New Global.System.Data.DataColumn("OVRHA_BANKA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVRHA_BANKA_NAZIV)
            Me.columnOVRHA_TEKUCI_RACUN = New Global.System.Data.DataColumn("OVRHA_TEKUCI_RACUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVRHA_TEKUCI_RACUN)
            Me.columnZIRO_RACUN = New Global.System.Data.DataColumn("ZIRO_RACUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZIRO_RACUN)
            Me.columnPOJEDINACNI_VIRMAN = New Global.System.Data.DataColumn("POJEDINACNI_VIRMAN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOJEDINACNI_VIRMAN)
            Me.columnREGOS_INVALIDNOST_CID = New Global.System.Data.DataColumn("REGOS_INVALIDNOST_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_INVALIDNOST_CID)
            Me.columnREGOS_INVALIDNOST_SIFRA = New Global.System.Data.DataColumn("REGOS_INVALIDNOST_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_INVALIDNOST_SIFRA)
            Me.columnREGOS_INVALIDNOST_OPIS = New Global.System.Data.DataColumn("REGOS_INVALIDNOST_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_INVALIDNOST_OPIS)
            Me.columnREGOS_ZDRAVSTVO_CID = New Global.System.Data.DataColumn("REGOS_ZDRAVSTVO_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_ZDRAVSTVO_CID)
            Me.columnREGOS_ZDRAVSTVO_SIFRA = New Global.System.Data.DataColumn("REGOS_ZDRAVSTVO_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_ZDRAVSTVO_SIFRA)
            Me.columnREGOS_ZDRAVSTVO_OPIS = New Global.System.Data.DataColumn("REGOS_ZDRAVSTVO_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_ZDRAVSTVO_OPIS)
            Me.columnREGOS_STAZ_CID = New Global.System.Data.DataColumn("REGOS_STAZ_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_STAZ_CID)
            Me.columnREGOS_STAZ_SIFRA = New Global.System.Data.DataColumn("REGOS_STAZ_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_STAZ_SIFRA)
            Me.columnREGOS_STAZ_OPIS = New Global.System.Data.DataColumn("REGOS_STAZ_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGOS_STAZ_OPIS)
            Me.columnGODINA_STAZA = New Global.System.Data.DataColumn("GODINA_STAZA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGODINA_STAZA)
            Me.columnMJESECI_RADA = New Global.System.Data.DataColumn("MJESECI_RADA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESECI_RADA)
            Me.columnDANA_STAZA = New Global.System.Data.DataColumn("DANA_STAZA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDANA_STAZA)
            Me.columnPD_HONORARI_CID = New Global.System.Data.DataColumn("PD_HONORARI_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPD_HONORARI_CID)
            Me.columnPD_PLACE_CID = New Global.System.Data.DataColumn("PD_PLACE_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPD_PLACE_CID)
            Me.columnPD_UGOVORI_CID = New Global.System.Data.DataColumn("PD_UGOVORI_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPD_UGOVORI_CID)
            Me.columnPD_PLACE_NAZIV = New Global.System.Data.DataColumn("PD_PLACE_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPD_PLACE_NAZIV)
            Me.columnPD_HONORARI_NAZIV = New Global.System.Data.DataColumn("PD_HONORARI_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPD_HONORARI_NAZIV)
            Me.columnPD_UGOVORI_NAZIV = New Global.System.Data.DataColumn("PD_UGOVORI_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPD_UGOVORI_NAZIV)
            Me.columnPOSEBAN_STATUS = New Global.System.Data.DataColumn("POSEBAN_STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSEBAN_STATUS)
            Me.columnSATI_U_DANU = New Global.System.Data.DataColumn("SATI_U_DANU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATI_U_DANU)
            Me.columnPREMIJA_ZIVOTNO = New Global.System.Data.DataColumn("PREMIJA_ZIVOTNO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREMIJA_ZIVOTNO)
            Me.columnPREMIJA_ZDRAVSTVO = New Global.System.Data.DataColumn("PREMIJA_ZDRAVSTVO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREMIJA_ZDRAVSTVO)
            Me.columnPREMIJA_MIO = New Global.System.Data.DataColumn("PREMIJA_MIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREMIJA_MIO)
            Me.columnZANIMANJE = New Global.System.Data.DataColumn("ZANIMANJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZANIMANJE)
            Me.columnIME_OCA = New Global.System.Data.DataColumn("IME_OCA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME_OCA)
            Me.columnIME_MAJKE = New Global.System.Data.DataColumn("IME_MAJKE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME_MAJKE)
            Me.columnSPOL = New Global.System.Data.DataColumn("SPOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPOL)
            Me.columnDATUM_RODJENJA = New Global.System.Data.DataColumn("DATUM_RODJENJA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUM_RODJENJA)
            Me.columnMJESTO_RODJENJA = New Global.System.Data.DataColumn("MJESTO_RODJENJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTO_RODJENJA)
            Me.columnOPCINA_RODJENJA_CID = New Global.System.Data.DataColumn("OPCINA_RODJENJA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_RODJENJA_CID)
            Me.columnOPCINA_RODJENJA_SIFRA = New Global.System.Data.DataColumn("OPCINA_RODJENJA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_RODJENJA_SIFRA)
            Me.columnOPCINA_RODJENJA_NAZIV = New Global.System.Data.DataColumn("OPCINA_RODJENJA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_RODJENJA_NAZIV)
            Me.columnZUPANIJA_RODJENJA_NAZIV = New Global.System.Data.DataColumn("ZUPANIJA_RODJENJA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZUPANIJA_RODJENJA_NAZIV)
            Me.columnDRZAVA_RODJENJA_NAZIV = New Global.System.Data.DataColumn("DRZAVA_RODJENJA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA_RODJENJA_NAZIV)
            Me.columnRADNO_VRIJEME = New Global.System.Data.DataColumn("RADNO_VRIJEME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRADNO_VRIJEME)
            Me.columnRADNA_KNJIZICA_SERIJSKI_BROJ = New Global.System.Data.DataColumn("RADNA_KNJIZICA_SERIJSKI_BROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRADNA_KNJIZICA_SERIJSKI_BROJ)
            Me.columnRADNA_KNJIZICA_REG_BROJ = New Global.System.Data.DataColumn("RADNA_KNJIZICA_REG_BROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRADNA_KNJIZICA_REG_BROJ)
            Me.columnOPCINA_RADNA_KNJIZICA_CID = New Global.System.Data.DataColumn("OPCINA_RADNA_KNJIZICA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_RADNA_KNJIZICA_CID)
            Me.columnOPCINA_RADNA_KNJIZICA_NAZIV = New Global.System.Data.DataColumn("OPCINA_RADNA_KNJIZICA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCINA_RADNA_KNJIZICA_NAZIV)
            Me.columnSLIKA = New Global.System.Data.DataColumn("SLIKA", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLIKA)
            Me.columnERV = New Global.System.Data.DataColumn("ERV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERV)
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
            Me.columnSIFRA.AllowDBNull = false
            Me.columnSIFRA.MaxLength = 15
            Me.columnIME.AllowDBNull = false
            Me.columnIME.MaxLength = 50
            Me.columnPREZIME.AllowDBNull = false
            Me.columnPREZIME.MaxLength = 50
            Me.columnMBG.AllowDBNull = false
            Me.columnMBG.MaxLength = 13
            Me.columnOIB.AllowDBNull = false
            Me.columnOIB.MaxLength = 11
            Me.columnRADNO_MJESTO.AllowDBNull = false
            Me.columnRADNO_MJESTO.MaxLength = 50
            Me.columnOSOBNI_BROJ_OSIGURANIKA.AllowDBNull = false
            Me.columnOSOBNI_BROJ_OSIGURANIKA.MaxLength = 15
            Me.columnHZZO_BROJ.AllowDBNull = false
            Me.columnHZZO_BROJ.MaxLength = 50
            Me.columnSPREMA_OZNAKA.AllowDBNull = false
            Me.columnSPREMA_OZNAKA.MaxLength = 3
            Me.columnMT_SIFRA.AllowDBNull = false
            Me.columnMT_SIFRA.MaxLength = 15
            Me.columnMT_OPIS.AllowDBNull = false
            Me.columnMT_OPIS.MaxLength = 50
            Me.columnADRESA.AllowDBNull = false
            Me.columnADRESA.MaxLength = 50
            Me.columnOPCINA_STAN_SIFRA.AllowDBNull = false
            Me.columnOPCINA_STAN_SIFRA.MaxLength = 15
            Me.columnOPCINA_STAN_NAZIV.AllowDBNull = false
            Me.columnOPCINA_STAN_NAZIV.MaxLength = 50
            Me.columnMJESTO_STAN_KOD.AllowDBNull = false
            Me.columnMJESTO_STAN_KOD.MaxLength = 15
            Me.columnMJESTO_STAN_NAZIV.AllowDBNull = false
            Me.columnMJESTO_STAN_NAZIV.MaxLength = 50
            Me.columnOPCINA_RADA_SIFRA.AllowDBNull = false
            Me.columnOPCINA_RADA_SIFRA.MaxLength = 15
            Me.columnOPCINA_RADA_NAZIV.AllowDBNull = false
            Me.columnOPCINA_RADA_NAZIV.MaxLength = 50
            Me.columnPOREZNA_UPRAVA_NAZIV.AllowDBNull = false
            Me.columnPOREZNA_UPRAVA_NAZIV.MaxLength = 50
            Me.columnPOREZNA_UPRAVA_SIFRA.AllowDBNull = false
            Me.columnPOREZNA_UPRAVA_SIFRA.MaxLength = 15
            Me.columnZUPANIJA_NAZIV.AllowDBNull = false
            Me.columnZUPANIJA_NAZIV.MaxLength = 50
            Me.columnZUPANIJA_SIFRA.AllowDBNull = false
            Me.columnZUPANIJA_SIFRA.MaxLength = 15
            Me.columnTELEFON.AllowDBNull = false
            Me.columnTELEFON.MaxLength = 50
            Me.columnMOBITEL.AllowDBNull = false
            Me.columnMOBITEL.MaxLength = 50
            Me.columnEMAIL.AllowDBNull = false
            Me.columnEMAIL.MaxLength = 50
            Me.columnNAZIV_ALT.AllowDBNull = false
            Me.columnNAZIV_ALT.MaxLength = 50
            Me.columnADRESA_ALT.AllowDBNull = false
            Me.columnADRESA_ALT.MaxLength = 50
            Me.columnMJESTO_ALT_KOD.AllowDBNull = false
            Me.columnMJESTO_ALT_KOD.MaxLength = 15
            Me.columnMJESTO_ALT_NAZIV.AllowDBNull = false
            Me.columnMJESTO_ALT_NAZIV.MaxLength = 50
            Me.columnINDEKS_OSOBNOG_ODBITKA.AllowDBNull = false
            Me.columnIDENTIFIKATOR_IP.AllowDBNull = false
            Me.columnKOEFICIJENT_SATA.AllowDBNull = false
            Me.columnBANKA_SIFRA.AllowDBNull = false
            Me.columnBANKA_SIFRA.MaxLength = 15
            Me.columnBANKA_NAZIV.ReadOnly = true
            Me.columnBANKA_NAZIV.MaxLength = 50
            Me.columnSIFRA_KOMITENTA_U_BANCI.AllowDBNull = false
            Me.columnSIFRA_KOMITENTA_U_BANCI.MaxLength = 15
            Me.columnTEKUCI_RACUN.AllowDBNull = false
            Me.columnTEKUCI_RACUN.MaxLength = 50
            Me.columnOVRHA_BANKA_SIFRA.AllowDBNull = false
            Me.columnOVRHA_BANKA_SIFRA.MaxLength = 15
            Me.columnOVRHA_BANKA_NAZIV.ReadOnly = true
            Me.columnOVRHA_BANKA_NAZIV.MaxLength = 50
            Me.columnOVRHA_TEKUCI_RACUN.AllowDBNull = false
            Me.columnOVRHA_TEKUCI_RACUN.MaxLength = 50
            Me.columnZIRO_RACUN.AllowDBNull = false
            Me.columnZIRO_RACUN.MaxLength = 50
            Me.columnPOJEDINACNI_VIRMAN.AllowDBNull = false
            Me.columnREGOS_INVALIDNOST_SIFRA.AllowDBNull = false
            Me.columnREGOS_INVALIDNOST_SIFRA.MaxLength = 1
            Me.columnREGOS_INVALIDNOST_OPIS.AllowDBNull = false
            Me.columnREGOS_INVALIDNOST_OPIS.MaxLength = 500
            Me.columnREGOS_ZDRAVSTVO_SIFRA.AllowDBNull = false
            Me.columnREGOS_ZDRAVSTVO_SIFRA.MaxLength = 1
            Me.columnREGOS_ZDRAVSTVO_OPIS.AllowDBNull = false
            Me.columnREGOS_ZDRAVSTVO_OPIS.MaxLength = 500
            Me.columnREGOS_STAZ_SIFRA.AllowDBNull = false
            Me.columnREGOS_STAZ_SIFRA.MaxLength = 1
            Me.columnREGOS_STAZ_OPIS.AllowDBNull = false
            Me.columnREGOS_STAZ_OPIS.MaxLength = 500
            Me.columnGODINA_STAZA.AllowDBNull = false
            Me.columnMJESECI_RADA.AllowDBNull = false
            Me.columnDANA_STAZA.AllowDBNull = false
            Me.columnPD_PLACE_NAZIV.AllowDBNull = false
            Me.columnPD_PLACE_NAZIV.MaxLength = 50
            Me.columnPD_HONORARI_NAZIV.AllowDBNull = false
            Me.columnPD_HONORARI_NAZIV.MaxLength = 50
            Me.columnPD_UGOVORI_NAZIV.AllowDBNull = false
            Me.columnPD_UGOVORI_NAZIV.MaxLength = 50
            Me.columnPOSEBAN_STATUS.AllowDBNull = false
            Me.columnPOSEBAN_STATUS.MaxLength = 50
            Me.columnSATI_U_DANU.AllowDBNull = false
            Me.columnPREMIJA_ZIVOTNO.AllowDBNull = false
            Me.columnPREMIJA_ZDRAVSTVO.AllowDBNull = false
            Me.columnPREMIJA_MIO.AllowDBNull = false
            Me.columnZANIMANJE.AllowDBNull = false
            Me.columnZANIMANJE.MaxLength = 50
            Me.columnIME_OCA.AllowDBNull = false
            Me.columnIME_OCA.MaxLength = 50
            Me.columnIME_MAJKE.AllowDBNull = false
            Me.columnIME_MAJKE.MaxLength = 50
            Me.columnSPOL.AllowDBNull = false
            Me.columnSPOL.MaxLength = 50
            Me.columnMJESTO_RODJENJA.AllowDBNull = false
            Me.columnMJESTO_RODJENJA.MaxLength = 50
            Me.columnOPCINA_RODJENJA_SIFRA.AllowDBNull = false
            Me.columnOPCINA_RODJENJA_SIFRA.MaxLength = 15
            Me.columnOPCINA_RODJENJA_NAZIV.AllowDBNull = false
            Me.columnOPCINA_RODJENJA_NAZIV.MaxLength = 50
            Me.columnZUPANIJA_RODJENJA_NAZIV.MaxLength = 50
            Me.columnDRZAVA_RODJENJA_NAZIV.MaxLength = 50
            Me.columnRADNO_VRIJEME.AllowDBNull = false
            Me.columnRADNO_VRIJEME.MaxLength = 50
            Me.columnRADNA_KNJIZICA_SERIJSKI_BROJ.AllowDBNull = false
            Me.columnRADNA_KNJIZICA_SERIJSKI_BROJ.MaxLength = 50
            Me.columnRADNA_KNJIZICA_REG_BROJ.AllowDBNull = false
            Me.columnRADNA_KNJIZICA_REG_BROJ.MaxLength = 50
            Me.columnOPCINA_RADNA_KNJIZICA_NAZIV.AllowDBNull = false
            Me.columnOPCINA_RADNA_KNJIZICA_NAZIV.MaxLength = 50
            Me.columnERV.AllowDBNull = false
            Me.columnUSERCREATED.AllowDBNull = false
            Me.columnUSERCREATED.MaxLength = 50
            Me.columnDATECREATED.AllowDBNull = false
            Me.columnUSERMODIFIED.AllowDBNull = false
            Me.columnUSERMODIFIED.MaxLength = 50
            Me.columnDATEMODIFIED.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
