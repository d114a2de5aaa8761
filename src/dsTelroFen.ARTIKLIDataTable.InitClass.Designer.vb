Option Strict Off
Option Explicit On

Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTIKLIDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTIKLIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCID = New Global.System.Data.DataColumn("CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCID)
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
            Me.columnNAZIV = New Global.System.Data.DataColumn("NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV)
            Me.columnNAZIV_SKRACENI = New Global.System.Data.DataColumn("NAZIV_SKRACENI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV_SKRACENI)
            Me.columnAKTIVAN = New Global.System.Data.DataColumn("AKTIVAN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKTIVAN)
            Me.columnCJENIK = New Global.System.Data.DataColumn("CJENIK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCJENIK)
            Me.columnUGO_AKTIVAN = New Global.System.Data.DataColumn("UGO_AKTIVAN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUGO_AKTIVAN)
            Me.columnSERIJSKI_BROJ = New Global.System.Data.DataColumn("SERIJSKI_BROJ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIJSKI_BROJ)
            Me.columnMJERA = New Global.System.Data.DataColumn("MJERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERA)
            Me.columnVRSTA = New Global.System.Data.DataColumn("VRSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRSTA)
            Me.columnPDV_CID = New Global.System.Data.DataColumn("PDV_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_CID)
            Me.columnPDV_SIFRA = New Global.System.Data.DataColumn("PDV_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_SIFRA)
            Me.columnPDV_STOPA = New Global.System.Data.DataColumn("PDV_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_STOPA)
            Me.columnPDVUG_CID = New Global.System.Data.DataColumn("PDVUG_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDVUG_CID)
            Me.columnPDVUG_SIFRA = New Global.System.Data.DataColumn("PDVUG_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDVUG_SIFRA)
            Me.columnPDVUG_STOPA = New Global.System.Data.DataColumn("PDVUG_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDVUG_STOPA)
            Me.columnPP_CID = New Global.System.Data.DataColumn("PP_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_CID)
            Me.columnPP_SIFRA = New Global.System.Data.DataColumn("PP_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_SIFRA)
            Me.columnPP_STOPA = New Global.System.Data.DataColumn("PP_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_STOPA)
            Me.columnTROSARINA_CID = New Global.System.Data.DataColumn("TROSARINA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTROSARINA_CID)
            Me.columnTROSARINA_SIFRA = New Global.System.Data.DataColumn("TROSARINA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTROSARINA_SIFRA)
            Me.columnTROSARINA_STOPA = New Global.System.Data.DataColumn("TROSARINA_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTROSARINA_STOPA)
            Me.columnTROSARINA_IZNOS = New Global.System.Data.DataColumn("TROSARINA_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTROSARINA_IZNOS)
            Me.columnRABAT = New Global.System.Data.DataColumn("RABAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT)
            Me.columnMINMARZA = New Global.System.Data.DataColumn("MINMARZA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMINMARZA)
            Me.columnPOPUST = New Global.System.Data.DataColumn("POPUST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPUST)
            Me.columnKATBROJ = New Global.System.Data.DataColumn("KATBROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKATBROJ)
            Me.columnKATNAZIV = New Global.System.Data.DataColumn("KATNAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKATNAZIV)
            Me.columnBARCODE = New Global.System.Data.DataColumn("BARCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE)
            Me.columnBARCODE_EXPANDED = New Global.System.Data.DataColumn("BARCODE_EXPANDED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE_EXPANDED)
            Me.columnCUSTOM_SIFRA = New Global.System.Data.DataColumn("CUSTOM_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOM_SIFRA)
            Me.columnOSTALI_PODACI = New Global.System.Data.DataColumn("OSTALI_PODACI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSTALI_PODACI)
            Me.columnPODGRUPA_CID = New Global.System.Data.DataColumn("PODGRUPA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPODGRUPA_CID)
            Me.columnPODGRUPA_NAZIV = New Global.System.Data.DataColumn("PODGRUPA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPODGRUPA_NAZIV)
            Me.columnPODGRUPA_SIFRA = New Global.System.Data.DataColumn("PODGRUPA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPODGRUPA_SIFRA)
            Me.columnGRUPA_SIFRA = New Global.System.Data.DataColumn("GRUPA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA_SIFRA)
            Me.columnGRUPA_NAZIV = New Global.System.Data.DataColumn("GRUPA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA_NAZIV)
            Me.columnTARIFA_CID = New Global.System.Data.DataColumn("TARIFA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIFA_CID)
            Me.columnTARIFA_SIFRA = New Global.System.Data.DataColumn("TARIFA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIFA_SIFRA)
            Me.columnTARIFA_STOPA = New Global.System.Data.DataColumn("TARIFA_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIFA_STOPA)
            Me.columnTARIFA_IZNOS = New Global.System.Data.DataColumn("TARIFA_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIFA_IZNOS)
            Me.columnVPMJERA = New Global.System.Data.DataColumn("VPMJERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPMJERA)
            Me.columnTRMJERA = New Global.System.Data.DataColumn("TRMJERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRMJERA)
            Me.columnMJERA_U_VPMJERI = New Global.System.Data.DataColumn("MJERA_U_VPMJERI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERA_U_VPMJERI)
            Me.columnMJERA_U_TRMJERI = New Global.System.Data.DataColumn("MJERA_U_TRMJERI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJERA_U_TRMJERI)
            Me.columnAMBALAZA_CID = New Global.System.Data.DataColumn("AMBALAZA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMBALAZA_CID)
            Me.columnAMBALAZA_NAZIV = New Global.System.Data.DataColumn("AMBALAZA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMBALAZA_NAZIV)
            Me.columnAMBALAZA_SIFRA = New Global.System.Data.DataColumn("AMBALAZA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMBALAZA_SIFRA)
            Me.columnAMBALAZA_MPC = New Global.System.Data.DataColumn("AMBALAZA_MPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMBALAZA_MPC)
            Me.columnKALOTRG_CID = New Global.System.Data.DataColumn("KALOTRG_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOTRG_CID)
            Me.columnKALOTRG_OPIS = New Global.System.Data.DataColumn("KALOTRG_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOTRG_OPIS)
            Me.columnKALOTRG_STOPA = New Global.System.Data.DataColumn("KALOTRG_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOTRG_STOPA)
            Me.columnKALOUG_CID = New Global.System.Data.DataColumn("KALOUG_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOUG_CID)
            Me.columnKALOUG_OPIS = New Global.System.Data.DataColumn("KALOUG_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOUG_OPIS)
            Me.columnKALOUG_STOPA = New Global.System.Data.DataColumn("KALOUG_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOUG_STOPA)
            Me.columnKALOPR_CID = New Global.System.Data.DataColumn("KALOPR_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOPR_CID)
            Me.columnKALOPR_OPIS = New Global.System.Data.DataColumn("KALOPR_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOPR_OPIS)
            Me.columnKALOPR_STOPA = New Global.System.Data.DataColumn("KALOPR_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOPR_STOPA)
            Me.columnTEZINA_BRUTO = New Global.System.Data.DataColumn("TEZINA_BRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEZINA_BRUTO)
            Me.columnTEZINA_NETO = New Global.System.Data.DataColumn("TEZINA_NETO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEZINA_NETO)
            Me.columnDUZINA = New Global.System.Data.DataColumn("DUZINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUZINA)
            Me.columnSIRINA = New Global.System.Data.DataColumn("SIRINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIRINA)
            Me.columnVISINA = New Global.System.Data.DataColumn("VISINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVISINA)
            Me.columnVOLUMEN = New Global.System.Data.DataColumn("VOLUMEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUMEN)
            Me.columnDOD_OPIS = New Global.System.Data.DataColumn("DOD_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOD_OPIS)
            Me.columnWEB_OPIS = New Global.System.Data.DataColumn("WEB_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_OPIS)
            Me.columnWEB_AKTIVAN = New Global.System.Data.DataColumn("WEB_AKTIVAN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_AKTIVAN)
            Me.columnUPUTA = New Global.System.Data.DataColumn("UPUTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPUTA)
            Me.columnDEKLARACIJA = New Global.System.Data.DataColumn("DEKLARACIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEKLARACIJA)
            Me.columnJAMSTVO = New Global.System.Data.DataColumn("JAMSTVO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAMSTVO)
            Me.columnJAMSTVENI_ROK = New Global.System.Data.DataColumn("JAMSTVENI_ROK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAMSTVENI_ROK)
            Me.columnSERVISNI_INTERVAL = New Global.System.Data.DataColumn("SERVISNI_INTERVAL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERVISNI_INTERVAL)
            Me.columnPROIZVODJAC_CID = New Global.System.Data.DataColumn("PROIZVODJAC_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROIZVODJAC_CID)
            Me.columnPROIZVODJAC = New Global.System.Data.DataColumn("PROIZVODJAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROIZVODJAC)
            Me.columnPROIZVODJAC_NAZIV = New Global.System.Data.DataColumn("PROIZVODJAC_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROIZVODJAC_NAZIV)
            Me.columnDRZAVA_CID = New Global.System.Data.DataColumn("DRZAVA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA_CID)
            Me.columnDRZAVA_NAZIV = New Global.System.Data.DataColumn("DRZAVA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA_NAZIV)
            Me.columnKONTO_OBRADE_CID = New Global.System.Data.DataColumn("KONTO_OBRADE_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_OBRADE_CID)
            Me.columnKONTO_OBRADE = New Global.System.Data.DataColumn("KONTO_OBRADE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_OBRADE)
            Me.columnKONTO_OBRADE_OPIS = New Global.System.Data.DataColumn("KONTO_OBRADE_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_OBRADE_OPIS)
            Me.columnIMPORT_NC = New Global.System.Data.DataColumn("IMPORT_NC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_NC)
            Me.columnIMPORT_VPC = New Global.System.Data.DataColumn("IMPORT_VPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_VPC)
            Me.columnIMPORT_VPCBOD = New Global.System.Data.DataColumn("IMPORT_VPCBOD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_VPCBOD)
            Me.columnIMPORT_MPC = New Global.System.Data.DataColumn("IMPORT_MPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_MPC)
            Me.columnFIKSNA_MPC = New Global.System.Data.DataColumn("FIKSNA_MPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIKSNA_MPC)
            Me.columnTRZISNA_INSPEKCIJA = New Global.System.Data.DataColumn("TRZISNA_INSPEKCIJA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRZISNA_INSPEKCIJA)
            Me.columnSANITARNA_INSPEKCIJA = New Global.System.Data.DataColumn("SANITARNA_INSPEKCIJA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSANITARNA_INSPEKCIJA)
            Me.columnMASAMJERA = New Global.System.Data.DataColumn("MASAMJERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMASAMJERA)
            Me.columnKNUP_VEZA = New Global.System.Data.DataColumn("KNUP_VEZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKNUP_VEZA)
            Me.columnILUX_VEZA = New Global.System.Data.DataColumn("ILUX_VEZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnILUX_VEZA)
            Me.columnPPMIPO_VEZA = New Global.System.Data.DataColumn("PPMIPO_VEZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPMIPO_VEZA)
            Me.columnKEUB_VEZA = New Global.System.Data.DataColumn("KEUB_VEZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKEUB_VEZA)
            Me.columnVAGA = New Global.System.Data.DataColumn("VAGA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAGA)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnVAGANJE = New Global.System.Data.DataColumn("VAGANJE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAGANJE)
            Me.columnUSERCREATED = New Global.System.Data.DataColumn("USERCREATED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERCREATED)
            Me.columnDATECREATED = New Global.System.Data.DataColumn("DATECREATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATECREATED)
            Me.columnUSERMODIFIED = New Global.System.Data.DataColumn("USERMODIFIED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERMODIFIED)
            Me.columnDATEMODIFIED = New Global.System.Data.DataColumn("DATEMODIFIED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEMODIFIED)
            Me.columnCID.AutoIncrement = true
            Me.columnCID.AutoIncrementSeed = -1
            Me.columnCID.AutoIncrementStep = -1
            Me.columnCID.AllowDBNull = false
            Me.columnCID.ReadOnly = true
            Me.columnSIFRA.AllowDBNull = false
            Me.columnSIFRA.MaxLength = 15
            Me.columnNAZIV.AllowDBNull = false
            Me.columnNAZIV.MaxLength = 50
            Me.columnNAZIV_SKRACENI.AllowDBNull = false
            Me.columnNAZIV_SKRACENI.MaxLength = 30
            Me.columnAKTIVAN.AllowDBNull = false
            Me.columnCJENIK.AllowDBNull = false
            Me.columnUGO_AKTIVAN.AllowDBNull = false
            Me.columnSERIJSKI_BROJ.AllowDBNull = false
            Me.columnMJERA.AllowDBNull = false
            Me.columnMJERA.MaxLength = 15
            Me.columnVRSTA.AllowDBNull = false
            Me.columnVRSTA.MaxLength = 2
            Me.columnPDV_SIFRA.AllowDBNull = false
            Me.columnPDV_SIFRA.MaxLength = 15
            Me.columnPDVUG_SIFRA.AllowDBNull = false
            Me.columnPDVUG_SIFRA.MaxLength = 15
            Me.columnPP_SIFRA.AllowDBNull = false
            Me.columnPP_SIFRA.MaxLength = 15
            Me.columnTROSARINA_SIFRA.AllowDBNull = false
            Me.columnTROSARINA_SIFRA.MaxLength = 15
            Me.columnRABAT.AllowDBNull = false
            Me.columnMINMARZA.AllowDBNull = false
            Me.columnPOPUST.AllowDBNull = false
            Me.columnKATBROJ.AllowDBNull = false
            Me.columnKATBROJ.MaxLength = 15
            Me.columnKATNAZIV.AllowDBNull = false
            Me.columnKATNAZIV.MaxLength = 50
            Me.columnBARCODE.AllowDBNull = false
            Me.columnBARCODE.MaxLength = 15
            Me.columnBARCODE_EXPANDED.AllowDBNull = false
            Me.columnBARCODE_EXPANDED.MaxLength = 2000
            Me.columnCUSTOM_SIFRA.AllowDBNull = false
            Me.columnCUSTOM_SIFRA.MaxLength = 15
            Me.columnOSTALI_PODACI.AllowDBNull = false
            Me.columnOSTALI_PODACI.MaxLength = 2147483647
            Me.columnPODGRUPA_NAZIV.MaxLength = 50
            Me.columnPODGRUPA_SIFRA.MaxLength = 15
            Me.columnGRUPA_SIFRA.MaxLength = 15
            Me.columnGRUPA_NAZIV.MaxLength = 50
            Me.columnTARIFA_SIFRA.AllowDBNull = false
            Me.columnTARIFA_SIFRA.MaxLength = 15
            Me.columnVPMJERA.AllowDBNull = false
            Me.columnVPMJERA.MaxLength = 15
            Me.columnTRMJERA.AllowDBNull = false
            Me.columnTRMJERA.MaxLength = 15
            Me.columnMJERA_U_VPMJERI.AllowDBNull = false
            Me.columnMJERA_U_TRMJERI.AllowDBNull = false
            Me.columnAMBALAZA_NAZIV.MaxLength = 50
            Me.columnAMBALAZA_SIFRA.AllowDBNull = false
            Me.columnAMBALAZA_SIFRA.MaxLength = 15
            Me.columnAMBALAZA_MPC.AllowDBNull = false
            Me.columnKALOTRG_OPIS.MaxLength = 200
            Me.columnKALOUG_OPIS.MaxLength = 200
            Me.columnKALOPR_OPIS.MaxLength = 200
            Me.columnTEZINA_BRUTO.AllowDBNull = false
            Me.columnTEZINA_NETO.AllowDBNull = false
            Me.columnDUZINA.AllowDBNull = false
            Me.columnSIRINA.AllowDBNull = false
            Me.columnVISINA.AllowDBNull = false
            Me.columnVOLUMEN.AllowDBNull = false
            Me.columnDOD_OPIS.AllowDBNull = false
            Me.columnDOD_OPIS.MaxLength = 2147483647
            Me.columnWEB_OPIS.AllowDBNull = false
            Me.columnWEB_OPIS.MaxLength = 2147483647
            Me.columnWEB_AKTIVAN.AllowDBNull = false
            Me.columnUPUTA.AllowDBNull = false
            Me.columnUPUTA.MaxLength = 2147483647
            Me.columnDEKLARACIJA.AllowDBNull = false
            Me.columnDEKLARACIJA.MaxLength = 2147483647
            Me.columnJAMSTVO.AllowDBNull = false
            Me.columnJAMSTVO.MaxLength = 2147483647
            Me.columnJAMSTVENI_ROK.AllowDBNull = false
            Me.columnSERVISNI_INTERVAL.AllowDBNull = false
            Me.columnPROIZVODJAC.MaxLength = 15
            Me.columnPROIZVODJAC_NAZIV.MaxLength = 50
            Me.columnDRZAVA_NAZIV.AllowDBNull = false
            Me.columnDRZAVA_NAZIV.MaxLength = 50
            Me.columnKONTO_OBRADE.AllowDBNull = false
            Me.columnKONTO_OBRADE.MaxLength = 15
            Me.columnKONTO_OBRADE_OPIS.MaxLength = 200
            Me.columnIMPORT_NC.AllowDBNull = false
            Me.columnIMPORT_VPC.AllowDBNull = false
            Me.columnIMPORT_VPCBOD.AllowDBNull = false
            Me.columnIMPORT_MPC.AllowDBNull = false
            Me.columnFIKSNA_MPC.AllowDBNull = false
            Me.columnTRZISNA_INSPEKCIJA.AllowDBNull = false
            Me.columnSANITARNA_INSPEKCIJA.AllowDBNull = false
            Me.columnMASAMJERA.AllowDBNull = false
            Me.columnMASAMJERA.MaxLength = 15
            Me.columnKNUP_VEZA.AllowDBNull = false
            Me.columnKNUP_VEZA.MaxLength = 15
            Me.columnILUX_VEZA.AllowDBNull = false
            Me.columnILUX_VEZA.MaxLength = 15
            Me.columnPPMIPO_VEZA.AllowDBNull = false
            Me.columnPPMIPO_VEZA.MaxLength = 15
            Me.columnKEUB_VEZA.AllowDBNull = false
            Me.columnKEUB_VEZA.MaxLength = 15
            Me.columnVAGANJE.AllowDBNull = false
            Me.columnUSERCREATED.AllowDBNull = false
            Me.columnUSERCREATED.MaxLength = 50
            Me.columnDATECREATED.AllowDBNull = false
            Me.columnUSERMODIFIED.AllowDBNull = false
            Me.columnUSERMODIFIED.MaxLength = 50
            Me.columnDATEMODIFIED.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewARTIKLIRow() As ARTIKLIRow
            Return CType(Me.NewRow,ARTIKLIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARTIKLIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARTIKLIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ARTIKLIRowChanged(Me, New ARTIKLIRowChangeEvent(CType(e.Row,ARTIKLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ARTIKLIRowChanging(Me, New ARTIKLIRowChangeEvent(CType(e.Row,ARTIKLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ARTIKLIRowDeleted(Me, New ARTIKLIRowChangeEvent(CType(e.Row,ARTIKLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ARTIKLIRowDeleting(Me, New ARTIKLIRowChangeEvent(CType(e.Row,ARTIKLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveARTIKLIRow(ByVal row As ARTIKLIRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
