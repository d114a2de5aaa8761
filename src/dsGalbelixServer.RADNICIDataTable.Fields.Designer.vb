Option Strict Off
Option Explicit On

Partial Public Class dsGalbelixServer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RADNICIDataTable
        Inherits Global.System.Data.TypedTableBase(Of RADNICIRow)
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnSIFRA As Global.System.Data.DataColumn
        
        Private columnIME As Global.System.Data.DataColumn
        
        Private columnPREZIME As Global.System.Data.DataColumn
        
        Private columnMBG As Global.System.Data.DataColumn
        
        Private columnOIB As Global.System.Data.DataColumn
        
        Private columnRADNO_MJESTO As Global.System.Data.DataColumn
        
        Private columnOSOBNI_BROJ_OSIGURANIKA As Global.System.Data.DataColumn
        
        Private columnHZZO_BROJ As Global.System.Data.DataColumn
        
        Private columnSPREMA_CID As Global.System.Data.DataColumn
        
        Private columnSPREMA_OZNAKA As Global.System.Data.DataColumn
        
        Private columnSPREMA_KOEFICIJENT As Global.System.Data.DataColumn
        
        Private columnMT_CID As Global.System.Data.DataColumn
        
        Private columnMT_SIFRA As Global.System.Data.DataColumn
        
        Private columnMT_OPIS As Global.System.Data.DataColumn
        
        Private columnADRESA As Global.System.Data.DataColumn
        
        Private columnOPCINA_STAN_CID As Global.System.Data.DataColumn
        
        Private columnOPCINA_STAN_SIFRA As Global.System.Data.DataColumn
        
        Private columnOPCINA_STAN_NAZIV As Global.System.Data.DataColumn
        
        Private columnMJESTO_STAN_CID As Global.System.Data.DataColumn
        
        Private columnMJESTO_STAN_KOD As Global.System.Data.DataColumn
        
        Private columnMJESTO_STAN_NAZIV As Global.System.Data.DataColumn
        
        Private columnOPCINA_RADA_CID As Global.System.Data.DataColumn
        
        Private columnOPCINA_RADA_SIFRA As Global.System.Data.DataColumn
        
        Private columnOPCINA_RADA_NAZIV As Global.System.Data.DataColumn
        
        Private columnPOREZNA_UPRAVA_CID As Global.System.Data.DataColumn
        
        Private columnPOREZNA_UPRAVA_NAZIV As Global.System.Data.DataColumn
        
        Private columnPOREZNA_UPRAVA_SIFRA As Global.System.Data.DataColumn
        
        Private columnZUPANIJA_CID As Global.System.Data.DataColumn
        
        Private columnZUPANIJA_NAZIV As Global.System.Data.DataColumn
        
        Private columnZUPANIJA_SIFRA As Global.System.Data.DataColumn
        
        Private columnTELEFON As Global.System.Data.DataColumn
        
        Private columnMOBITEL As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnNAZIV_ALT As Global.System.Data.DataColumn
        
        Private columnADRESA_ALT As Global.System.Data.DataColumn
        
        Private columnMJESTO_ALT_CID As Global.System.Data.DataColumn
        
        Private columnMJESTO_ALT_KOD As Global.System.Data.DataColumn
        
        Private columnMJESTO_ALT_NAZIV As Global.System.Data.DataColumn
        
        Private columnINDEKS_OSOBNOG_ODBITKA As Global.System.Data.DataColumn
        
        Private columnIDENTIFIKATOR_IP As Global.System.Data.DataColumn
        
        Private columnKOEFICIJENT_SATA As Global.System.Data.DataColumn
        
        Private columnBANKA_CID As Global.System.Data.DataColumn
        
        Private columnBANKA_SIFRA As Global.System.Data.DataColumn
        
        Private columnBANKA_NAZIV As Global.System.Data.DataColumn
        
        Private columnSIFRA_KOMITENTA_U_BANCI As Global.System.Data.DataColumn
        
        Private columnTEKUCI_RACUN As Global.System.Data.DataColumn
        
        Private columnOVRHA_BANKA_CID As Global.System.Data.DataColumn
        
        Private columnOVRHA_BANKA_SIFRA As Global.System.Data.DataColumn
        
        Private columnOVRHA_BANKA_NAZIV As Global.System.Data.DataColumn
        
        Private columnOVRHA_TEKUCI_RACUN As Global.System.Data.DataColumn
        
        Private columnZIRO_RACUN As Global.System.Data.DataColumn
        
        Private columnPOJEDINACNI_VIRMAN As Global.System.Data.DataColumn
        
        Private columnREGOS_INVALIDNOST_CID As Global.System.Data.DataColumn
        
        Private columnREGOS_INVALIDNOST_SIFRA As Global.System.Data.DataColumn
        
        Private columnREGOS_INVALIDNOST_OPIS As Global.System.Data.DataColumn
        
        Private columnREGOS_ZDRAVSTVO_CID As Global.System.Data.DataColumn
        
        Private columnREGOS_ZDRAVSTVO_SIFRA As Global.System.Data.DataColumn
        
        Private columnREGOS_ZDRAVSTVO_OPIS As Global.System.Data.DataColumn
        
        Private columnREGOS_STAZ_CID As Global.System.Data.DataColumn
        
        Private columnREGOS_STAZ_SIFRA As Global.System.Data.DataColumn
        
        Private columnREGOS_STAZ_OPIS As Global.System.Data.DataColumn
        
        Private columnGODINA_STAZA As Global.System.Data.DataColumn
        
        Private columnMJESECI_RADA As Global.System.Data.DataColumn
        
        Private columnDANA_STAZA As Global.System.Data.DataColumn
        
        Private columnPD_HONORARI_CID As Global.System.Data.DataColumn
        
        Private columnPD_PLACE_CID As Global.System.Data.DataColumn
        
        Private columnPD_UGOVORI_CID As Global.System.Data.DataColumn
        
        Private columnPD_PLACE_NAZIV As Global.System.Data.DataColumn
        
        Private columnPD_HONORARI_NAZIV As Global.System.Data.DataColumn
        
        Private columnPD_UGOVORI_NAZIV As Global.System.Data.DataColumn
        
        Private columnPOSEBAN_STATUS As Global.System.Data.DataColumn
        
        Private columnSATI_U_DANU As Global.System.Data.DataColumn
        
        Private columnPREMIJA_ZIVOTNO As Global.System.Data.DataColumn
        
        Private columnPREMIJA_ZDRAVSTVO As Global.System.Data.DataColumn
        
        Private columnPREMIJA_MIO As Global.System.Data.DataColumn
        
        Private columnZANIMANJE As Global.System.Data.DataColumn
        
        Private columnIME_OCA As Global.System.Data.DataColumn
        
        Private columnIME_MAJKE As Global.System.Data.DataColumn
        
        Private columnSPOL As Global.System.Data.DataColumn
        
        Private columnDATUM_RODJENJA As Global.System.Data.DataColumn
        
        Private columnMJESTO_RODJENJA As Global.System.Data.DataColumn
        
        Private columnOPCINA_RODJENJA_CID As Global.System.Data.DataColumn
        
        Private columnOPCINA_RODJENJA_SIFRA As Global.System.Data.DataColumn
        
        Private columnOPCINA_RODJENJA_NAZIV As Global.System.Data.DataColumn
        
        Private columnZUPANIJA_RODJENJA_NAZIV As Global.System.Data.DataColumn
        
        Private columnDRZAVA_RODJENJA_NAZIV As Global.System.Data.DataColumn
        
        Private columnRADNO_VRIJEME As Global.System.Data.DataColumn
        
        Private columnRADNA_KNJIZICA_SERIJSKI_BROJ As Global.System.Data.DataColumn
        
        Private columnRADNA_KNJIZICA_REG_BROJ As Global.System.Data.DataColumn
        
        Private columnOPCINA_RADNA_KNJIZICA_CID As Global.System.Data.DataColumn
        
        Private columnOPCINA_RADNA_KNJIZICA_NAZIV As Global.System.Data.DataColumn
        
        Private columnSLIKA As Global.System.Data.DataColumn
        
        Private columnERV As Global.System.Data.DataColumn
        
        Private columnUSERCREATED As Global.System.Data.DataColumn
        
        Private columnDATECREATED As Global.System.Data.DataColumn
        
        Private columnUSERMODIFIED As Global.System.Data.DataColumn
        
        Private columnDATEMODIFIED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCID = MyBase.Columns("CID")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
            Me.columnIME = MyBase.Columns("IME")
            Me.columnPREZIME = MyBase.Columns("PREZIME")
            Me.columnMBG = MyBase.Columns("MBG")
            Me.columnOIB = MyBase.Columns("OIB")
            Me.columnRADNO_MJESTO = MyBase.Columns("RADNO_MJESTO")
            Me.columnOSOBNI_BROJ_OSIGURANIKA = MyBase.Columns("OSOBNI_BROJ_OSIGURANIKA")
            Me.columnHZZO_BROJ = MyBase.Columns("HZZO_BROJ")
            Me.columnSPREMA_CID = MyBase.Columns("SPREMA_CID")
            Me.columnSPREMA_OZNAKA = MyBase.Columns("SPREMA_OZNAKA")
            Me.columnSPREMA_KOEFICIJENT = MyBase.Columns("SPREMA_KOEFICIJENT")
            Me.columnMT_CID = MyBase.Columns("MT_CID")
            Me.columnMT_SIFRA = MyBase.Columns("MT_SIFRA")
            Me.columnMT_OPIS = MyBase.Columns("MT_OPIS")
            Me.columnADRESA = MyBase.Columns("ADRESA")
            Me.columnOPCINA_STAN_CID = MyBase.Columns("OPCINA_STAN_CID")
            Me.columnOPCINA_STAN_SIFRA = MyBase.Columns("OPCINA_STAN_SIFRA")
            Me.columnOPCINA_STAN_NAZIV = MyBase.Columns("OPCINA_STAN_NAZIV")
            Me.columnMJESTO_STAN_CID = MyBase.Columns("MJESTO_STAN_CID")
            Me.columnMJESTO_STAN_KOD = MyBase.Columns("MJESTO_STAN_KOD")
            Me.columnMJESTO_STAN_NAZIV = MyBase.Columns("MJESTO_STAN_NAZIV")
            Me.columnOPCINA_RADA_CID = MyBase.Columns("OPCINA_RADA_CID")
            Me.columnOPCINA_RADA_SIFRA = MyBase.Columns("OPCINA_RADA_SIFRA")
            Me.columnOPCINA_RADA_NAZIV = MyBase.Columns("OPCINA_RADA_NAZIV")
            Me.columnPOREZNA_UPRAVA_CID = MyBase.Columns("POREZNA_UPRAVA_CID")
            Me.columnPOREZNA_UPRAVA_NAZIV = MyBase.Columns("POREZNA_UPRAVA_NAZIV")
            Me.columnPOREZNA_UPRAVA_SIFRA = MyBase.Columns("POREZNA_UPRAVA_SIFRA")
            Me.columnZUPANIJA_CID = MyBase.Columns("ZUPANIJA_CID")
            Me.columnZUPANIJA_NAZIV = MyBase.Columns("ZUPANIJA_NAZIV")
            Me.columnZUPANIJA_SIFRA = MyBase.Columns("ZUPANIJA_SIFRA")
            Me.columnTELEFON = MyBase.Columns("TELEFON")
            Me.columnMOBITEL = MyBase.Columns("MOBITEL")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnNAZIV_ALT = MyBase.Columns("NAZIV_ALT")
            Me.columnADRESA_ALT = MyBase.Columns("ADRESA_ALT")
            Me.columnMJESTO_ALT_CID = MyBase.Columns("MJESTO_ALT_CID")
            Me.columnMJESTO_ALT_KOD = MyBase.Columns("MJESTO_ALT_KOD")
            Me.columnMJESTO_ALT_NAZIV = MyBase.Columns("MJESTO_ALT_NAZIV")
            Me.columnINDEKS_OSOBNOG_ODBITKA = MyBase.Columns("INDEKS_OSOBNOG_ODBITKA")
            Me.columnIDENTIFIKATOR_IP = MyBase.Columns("IDENTIFIKATOR_IP")
            Me.columnKOEFICIJENT_SATA = MyBase.Columns("KOEFICIJENT_SATA")
            Me.columnBANKA_CID = MyBase.Columns("BANKA_CID")
            Me.columnBANKA_SIFRA = MyBase.Columns("BANKA_SIFRA")
            Me.columnBANKA_NAZIV = MyBase.Columns("BANKA_NAZIV")
            Me.columnSIFRA_KOMITENTA_U_BANCI = MyBase.Columns("SIFRA_KOMITENTA_U_BANCI")
            Me.columnTEKUCI_RACUN = MyBase.Columns("TEKUCI_RACUN")
            Me.columnOVRHA_BANKA_CID = MyBase.Columns("OVRHA_BANKA_CID")
            Me.columnOVRHA_BANKA_SIFRA = MyBase.Columns("OVRHA_BANKA_SIFRA")
            Me.columnOVRHA_BANKA_NAZIV = MyBase.Columns("OVRHA_BANKA_NAZIV")
            Me.columnOVRHA_TEKUCI_RACUN = MyBase.Columns("OVRHA_TEKUCI_RACUN")
            Me.columnZIRO_RACUN = MyBase.Columns("ZIRO_RACUN")
            Me.columnPOJEDINACNI_VIRMAN = MyBase.Columns("POJEDINACNI_VIRMAN")
            Me.columnREGOS_INVALIDNOST_CID = MyBase.Columns("REGOS_INVALIDNOST_CID")
            Me.columnREGOS_INVALIDNOST_SIFRA = MyBase.Columns("REGOS_INVALIDNOST_SIFRA")
            Me.columnREGOS_INVALIDNOST_OPIS = MyBase.Columns("REGOS_INVALIDNOST_OPIS")
            Me.columnREGOS_ZDRAVSTVO_CID = MyBase.Columns("REGOS_ZDRAVSTVO_CID")
            Me.columnREGOS_ZDRAVSTVO_SIFRA = MyBase.Columns("REGOS_ZDRAVSTVO_SIFRA")
            Me.columnREGOS_ZDRAVSTVO_OPIS = MyBase.Columns("REGOS_ZDRAVSTVO_OPIS")
            Me.columnREGOS_STAZ_CID = MyBase.Columns("REGOS_STAZ_CID")
            Me.columnREGOS_STAZ_SIFRA = MyBase.Columns("REGOS_STAZ_SIFRA")
            Me.columnREGOS_STAZ_OPIS = MyBase.Columns("REGOS_STAZ_OPIS")
            Me.columnGODINA_STAZA = MyBase.Columns("GODINA_STAZA")
            Me.columnMJESECI_RADA = MyBase.Columns("MJESECI_RADA")
            Me.columnDANA_STAZA = MyBase.Columns("DANA_STAZA")
            Me.columnPD_HONORARI_CID = MyBase.Columns("PD_HONORARI_CID")
            Me.columnPD_PLACE_CID = MyBase.Columns("PD_PLACE_CID")
            Me.columnPD_UGOVORI_CID = MyBase.Columns("PD_UGOVORI_CID")
            Me.columnPD_PLACE_NAZIV = MyBase.Columns("PD_PLACE_NAZIV")
            Me.columnPD_HONORARI_NAZIV = MyBase.Columns("PD_HONORARI_NAZIV")
            Me.columnPD_UGOVORI_NAZIV = MyBase.Columns("PD_UGOVORI_NAZIV")
            Me.columnPOSEBAN_STATUS = MyBase.Columns("POSEBAN_STATUS")
            Me.columnSATI_U_DANU = MyBase.Columns("SATI_U_DANU")
            Me.columnPREMIJA_ZIVOTNO = MyBase.Columns("PREMIJA_ZIVOTNO")
            Me.columnPREMIJA_ZDRAVSTVO = MyBase.Columns("PREMIJA_ZDRAVSTVO")
            Me.columnPREMIJA_MIO = MyBase.Columns("PREMIJA_MIO")
            Me.columnZANIMANJE = MyBase.Columns("ZANIMANJE")
            Me.columnIME_OCA = MyBase.Columns("IME_OCA")
            Me.columnIME_MAJKE = MyBase.Columns("IME_MAJKE")
            Me.columnSPOL = MyBase.Columns("SPOL")
            Me.columnDATUM_RODJENJA = MyBase.Columns("DATUM_RODJENJA")
            Me.columnMJESTO_RODJENJA = MyBase.Columns("MJESTO_RODJENJA")
            Me.columnOPCINA_RODJENJA_CID = MyBase.Columns("OPCINA_RODJENJA_CID")
            Me.columnOPCINA_RODJENJA_SIFRA = MyBase.Columns("OPCINA_RODJENJA_SIFRA")
            Me.columnOPCINA_RODJENJA_NAZIV = MyBase.Columns("OPCINA_RODJENJA_NAZIV")
            Me.columnZUPANIJA_RODJENJA_NAZIV = MyBase.Columns("ZUPANIJA_RODJENJA_NAZIV")
            Me.columnDRZAVA_RODJENJA_NAZIV = MyBase.Columns("DRZAVA_RODJENJA_NAZIV")
            Me.columnRADNO_VRIJEME = MyBase.Columns("RADNO_VRIJEME")
            Me.columnRADNA_KNJIZICA_SERIJSKI_BROJ = MyBase.Columns("RADNA_KNJIZICA_SERIJSKI_BROJ")
            Me.columnRADNA_KNJIZICA_REG_BROJ = MyBase.Columns("RADNA_KNJIZICA_REG_BROJ")
            Me.columnOPCINA_RADNA_KNJIZICA_CID = MyBase.Columns("OPCINA_RADNA_KNJIZICA_CID")
            Me.columnOPCINA_RADNA_KNJIZICA_NAZIV = MyBase.Columns("OPCINA_RADNA_KNJIZICA_NAZIV")
            Me.columnSLIKA = MyBase.Columns("SLIKA")
            Me.columnERV = MyBase.Columns("ERV")
            Me.columnUSERCREATED = MyBase.Columns("USERCREATED")
            Me.columnDATECREATED = MyBase.Columns("DATECREATED")
            Me.columnUSERMODIFIED = MyBase.Columns("USERMODIFIED")
            Me.columnDATEMODIFIED = MyBase.Columns("DATEMODIFIED")
        End Sub
        
    End Class
    
End Class
