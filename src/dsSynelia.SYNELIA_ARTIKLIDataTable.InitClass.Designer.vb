Option Strict Off
Option Explicit On

Partial Public Class dsSynelia
    Inherits Global.System.Data.DataSet
    Partial Public Class SYNELIA_ARTIKLIDataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_ARTIKLIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCID(ByVal CID As Integer) As SYNELIA_ARTIKLIRow
            Return CType(Me.Rows.Find(New Object() {CID}),SYNELIA_ARTIKLIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SYNELIA_ARTIKLIDataTable = CType(MyBase.Clone,SYNELIA_ARTIKLIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SYNELIA_ARTIKLIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCID = MyBase.Columns("CID")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
            Me.columnNAZIV = MyBase.Columns("NAZIV")
            Me.columnNAZIV_SKRACENI = MyBase.Columns("NAZIV_SKRACENI")
            Me.columnAKTIVAN = MyBase.Columns("AKTIVAN")
            Me.columnCJENIK = MyBase.Columns("CJENIK")
            Me.columnUGO_AKTIVAN = MyBase.Columns("UGO_AKTIVAN")
            Me.columnSERIJSKI_BROJ = MyBase.Columns("SERIJSKI_BROJ")
            Me.columnMJERA = MyBase.Columns("MJERA")
            Me.columnVRSTA = MyBase.Columns("VRSTA")
            Me.columnPDV_CID = MyBase.Columns("PDV_CID")
            Me.columnPDV_SIFRA = MyBase.Columns("PDV_SIFRA")
            Me.columnPDVUG_CID = MyBase.Columns("PDVUG_CID")
            Me.columnPDVUG_SIFRA = MyBase.Columns("PDVUG_SIFRA")
            Me.columnPP_CID = MyBase.Columns("PP_CID")
            Me.columnPP_SIFRA = MyBase.Columns("PP_SIFRA")
            Me.columnTROSARINA_CID = MyBase.Columns("TROSARINA_CID")
            Me.columnTROSARINA_SIFRA = MyBase.Columns("TROSARINA_SIFRA")
            Me.columnRABAT = MyBase.Columns("RABAT")
            Me.columnMINMARZA = MyBase.Columns("MINMARZA")
            Me.columnPOPUST = MyBase.Columns("POPUST")
            Me.columnKATBROJ = MyBase.Columns("KATBROJ")
            Me.columnKATNAZIV = MyBase.Columns("KATNAZIV")
            Me.columnBARCODE = MyBase.Columns("BARCODE")
            Me.columnBARCODE_EXPANDED = MyBase.Columns("BARCODE_EXPANDED")
            Me.columnCUSTOM_SIFRA = MyBase.Columns("CUSTOM_SIFRA")
            Me.columnOSTALI_PODACI = MyBase.Columns("OSTALI_PODACI")
            Me.columnPODGRUPA_CID = MyBase.Columns("PODGRUPA_CID")
            Me.columnTARIFA_CID = MyBase.Columns("TARIFA_CID")
            Me.columnTARIFA_SIFRA = MyBase.Columns("TARIFA_SIFRA")
            Me.columnVPMJERA = MyBase.Columns("VPMJERA")
            Me.columnTRMJERA = MyBase.Columns("TRMJERA")
            Me.columnMJERA_U_VPMJERI = MyBase.Columns("MJERA_U_VPMJERI")
            Me.columnMJERA_U_TRMJERI = MyBase.Columns("MJERA_U_TRMJERI")
            Me.columnAMBALAZA_CID = MyBase.Columns("AMBALAZA_CID")
            Me.columnAMBALAZA_NAZIV = MyBase.Columns("AMBALAZA_NAZIV")
            Me.columnAMBALAZA_SIFRA = MyBase.Columns("AMBALAZA_SIFRA")
            Me.columnAMBALAZA_MPC = MyBase.Columns("AMBALAZA_MPC")
            Me.columnKALOTRG_CID = MyBase.Columns("KALOTRG_CID")
            Me.columnKALOUG_CID = MyBase.Columns("KALOUG_CID")
            Me.columnKALOPR_CID = MyBase.Columns("KALOPR_CID")
            Me.columnTEZINA_BRUTO = MyBase.Columns("TEZINA_BRUTO")
            Me.columnTEZINA_NETO = MyBase.Columns("TEZINA_NETO")
            Me.columnDUZINA = MyBase.Columns("DUZINA")
            Me.columnSIRINA = MyBase.Columns("SIRINA")
            Me.columnVISINA = MyBase.Columns("VISINA")
            Me.columnVOLUMEN = MyBase.Columns("VOLUMEN")
            Me.columnDOD_OPIS = MyBase.Columns("DOD_OPIS")
            Me.columnWEB_OPIS = MyBase.Columns("WEB_OPIS")
            Me.columnWEB_AKTIVAN = MyBase.Columns("WEB_AKTIVAN")
            Me.columnUPUTA = MyBase.Columns("UPUTA")
            Me.columnJAMSTVO = MyBase.Columns("JAMSTVO")
            Me.columnJAMSTVENI_ROK = MyBase.Columns("JAMSTVENI_ROK")
            Me.columnSERVISNI_INTERVAL = MyBase.Columns("SERVISNI_INTERVAL")
            Me.columnPROIZVODJAC_CID = MyBase.Columns("PROIZVODJAC_CID")
            Me.columnDRZAVA_CID = MyBase.Columns("DRZAVA_CID")
            Me.columnDRZAVA_NAZIV = MyBase.Columns("DRZAVA_NAZIV")
            Me.columnKONTO_OBRADE_CID = MyBase.Columns("KONTO_OBRADE_CID")
            Me.columnKONTO_OBRADE = MyBase.Columns("KONTO_OBRADE")
            Me.columnFIKSNA_MPC = MyBase.Columns("FIKSNA_MPC")
            Me.columnIMPORT_MPC = MyBase.Columns("IMPORT_MPC")
            Me.columnIMPORT_VPC = MyBase.Columns("IMPORT_VPC")
            Me.columnIMPORT_NC = MyBase.Columns("IMPORT_NC")
            Me.columnTRZISNA_INSPEKCIJA = MyBase.Columns("TRZISNA_INSPEKCIJA")
            Me.columnSANITARNA_INSPEKCIJA = MyBase.Columns("SANITARNA_INSPEKCIJA")
            Me.columnMASAMJERA = MyBase.Columns("MASAMJERA")
            Me.columnKNUP_VEZA = MyBase.Columns("KNUP_VEZA")
            Me.columnILUX_VEZA = MyBase.Columns("ILUX_VEZA")
            Me.columnPPMIPO_VEZA = MyBase.Columns("PPMIPO_VEZA")
            Me.columnKEUB_VEZA = MyBase.Columns("KEUB_VEZA")
            Me.columnVAGA = MyBase.Columns("VAGA")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnVAGANJE = MyBase.Columns("VAGANJE")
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
            Me.columnPDVUG_CID = New Global.System.Data.DataColumn("PDVUG_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDVUG_CID)
            Me.columnPDVUG_SIFRA = New Global.System.Data.DataColumn("PDVUG_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDVUG_SIFRA)
            Me.columnPP_CID = New Global.System.Data.DataColumn("PP_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_CID)
            Me.columnPP_SIFRA = New Global.System.Data.DataColumn("PP_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_SIFRA)
            Me.columnTROSARINA_CID = New Global.System.Data.DataColumn("TROSARINA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTROSARINA_CID)
            Me.columnTROSARINA_SIFRA = New Global.System.Data.DataColumn("TROSARINA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTROSARINA_SIFRA)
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
            Me.columnTARIFA_CID = New Global.System.Data.DataColumn("TARIFA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIFA_CID)
            Me.columnTARIFA_SIFRA = New Global.System.Data.DataColumn("TARIFA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIFA_SIFRA)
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
            Me.columnKALOUG_CID = New Global.System.Data.DataColumn("KALOUG_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOUG_CID)
            Me.columnKALOPR_CID = New Global.System.Data.DataColumn("KALOPR_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKALOPR_CID)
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
            Me.columnJAMSTVO = New Global.System.Data.DataColumn("JAMSTVO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAMSTVO)
            Me.columnJAMSTVENI_ROK = New Global.System.Data.DataColumn("JAMSTVENI_ROK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAMSTVENI_ROK)
            Me.columnSERVISNI_INTERVAL = New Global.System.Data.DataColumn("SERVISNI_INTERVAL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERVISNI_INTERVAL)
            Me.columnPROIZVODJAC_CID = New Global.System.Data.DataColumn("PROIZVODJAC_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROIZVODJAC_CID)
            Me.columnDRZAVA_CID = New Global.System.Data.DataColumn("DRZAVA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA_CID)
            Me.columnDRZAVA_NAZIV = New Global.System.Data.DataColumn("DRZAVA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA_NAZIV)
            Me.columnKONTO_OBRADE_CID = New Global.System.Data.DataColumn("KONTO_OBRADE_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_OBRADE_CID)
            Me.columnKONTO_OBRADE = New Global.System.Data.DataColumn("KONTO_OBRADE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTO_OBRADE)
            Me.columnFIKSNA_MPC = New Global.System.Data.DataColumn("FIKSNA_MPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIKSNA_MPC)
            Me.columnIMPORT_MPC = New Global.System.Data.DataColumn("IMPORT_MPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_MPC)
            Me.columnIMPORT_VPC = New Global.System.Data.DataColumn("IMPORT_VPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_VPC)
            Me.columnIMPORT_NC = New Global.System.Data.DataColumn("IMPORT_NC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_NC)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCID}, true))
            Me.columnCID.AutoIncrement = true
            Me.columnCID.AutoIncrementSeed = -1
            Me.columnCID.AutoIncrementStep = -1
            Me.columnCID.AllowDBNull = false
            Me.columnCID.ReadOnly = true
            Me.columnCID.Unique = true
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
            Me.columnJAMSTVO.AllowDBNull = false
            Me.columnJAMSTVO.MaxLength = 2147483647
            Me.columnJAMSTVENI_ROK.AllowDBNull = false
            Me.columnSERVISNI_INTERVAL.AllowDBNull = false
            Me.columnDRZAVA_NAZIV.AllowDBNull = false
            Me.columnDRZAVA_NAZIV.MaxLength = 50
            Me.columnKONTO_OBRADE.AllowDBNull = false
            Me.columnKONTO_OBRADE.MaxLength = 15
            Me.columnFIKSNA_MPC.AllowDBNull = false
            Me.columnIMPORT_MPC.AllowDBNull = false
            Me.columnIMPORT_VPC.AllowDBNull = false
            Me.columnIMPORT_NC.AllowDBNull = false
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
        Public Function NewSYNELIA_ARTIKLIRow() As SYNELIA_ARTIKLIRow
            Return CType(Me.NewRow,SYNELIA_ARTIKLIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SYNELIA_ARTIKLIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SYNELIA_ARTIKLIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SYNELIA_ARTIKLIRowChangedEvent) Is Nothing) Then
                RaiseEvent SYNELIA_ARTIKLIRowChanged(Me, New SYNELIA_ARTIKLIRowChangeEvent(CType(e.Row,SYNELIA_ARTIKLIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SYNELIA_ARTIKLIRowChangingEvent) Is Nothing) Then
                RaiseEvent SYNELIA_ARTIKLIRowChanging(Me, New SYNELIA_ARTIKLIRowChangeEvent(CType(e.Row,SYNELIA_ARTIKLIRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
