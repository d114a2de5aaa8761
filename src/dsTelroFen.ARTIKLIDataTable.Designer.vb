Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTIKLIDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTIKLIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROIZVODJAC_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROIZVODJAC_NAZIV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DRZAVA_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRZAVA_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DRZAVA_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRZAVA_NAZIV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KONTO_OBRADE_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO_OBRADE_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KONTO_OBRADEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO_OBRADE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KONTO_OBRADE_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKONTO_OBRADE_OPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMPORT_NCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORT_NC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMPORT_VPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORT_VPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMPORT_VPCBODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORT_VPCBOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMPORT_MPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORT_MPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIKSNA_MPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIKSNA_MPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRZISNA_INSPEKCIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRZISNA_INSPEKCIJA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SANITARNA_INSPEKCIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSANITARNA_INSPEKCIJA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MASAMJERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMASAMJERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KNUP_VEZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKNUP_VEZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ILUX_VEZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnILUX_VEZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PPMIPO_VEZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPMIPO_VEZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KEUB_VEZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKEUB_VEZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VAGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VAGANJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAGANJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USERCREATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSERCREATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATECREATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATECREATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USERMODIFIEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSERMODIFIED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATEMODIFIEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEMODIFIED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ARTIKLIRow
            Get
                Return CType(Me.Rows(index),ARTIKLIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTIKLIRowChanging As ARTIKLIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTIKLIRowChanged As ARTIKLIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTIKLIRowDeleting As ARTIKLIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTIKLIRowDeleted As ARTIKLIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddARTIKLIRow(ByVal row As ARTIKLIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddARTIKLIRow( _
                    ByVal SIFRA As String,  _
                    ByVal NAZIV As String,  _
                    ByVal NAZIV_SKRACENI As String,  _
                    ByVal AKTIVAN As Boolean,  _
                    ByVal CJENIK As Boolean,  _
                    ByVal UGO_AKTIVAN As Boolean,  _
                    ByVal SERIJSKI_BROJ As Boolean,  _
                    ByVal MJERA As String,  _
                    ByVal VRSTA As String,  _
                    ByVal PDV_CID As Integer,  _
                    ByVal PDV_SIFRA As String,  _
                    ByVal PDV_STOPA As Decimal,  _
                    ByVal PDVUG_CID As Integer,  _
                    ByVal PDVUG_SIFRA As String,  _
                    ByVal PDVUG_STOPA As Decimal,  _
                    ByVal PP_CID As Integer,  _
                    ByVal PP_SIFRA As String,  _
                    ByVal PP_STOPA As Decimal,  _
                    ByVal TROSARINA_CID As Integer,  _
                    ByVal TROSARINA_SIFRA As String,  _
                    ByVal TROSARINA_STOPA As Decimal,  _
                    ByVal TROSARINA_IZNOS As Decimal,  _
                    ByVal RABAT As Decimal,  _
                    ByVal MINMARZA As Decimal,  _
                    ByVal POPUST As Decimal,  _
                    ByVal KATBROJ As String,  _
                    ByVal KATNAZIV As String,  _
                    ByVal BARCODE As String,  _
                    ByVal BARCODE_EXPANDED As String,  _
                    ByVal CUSTOM_SIFRA As String,  _
                    ByVal OSTALI_PODACI As String,  _
                    ByVal PODGRUPA_CID As Integer,  _
                    ByVal PODGRUPA_NAZIV As String,  _
                    ByVal PODGRUPA_SIFRA As String,  _
                    ByVal GRUPA_SIFRA As String,  _
                    ByVal GRUPA_NAZIV As String,  _
                    ByVal TARIFA_CID As Integer,  _
                    ByVal TARIFA_SIFRA As String,  _
                    ByVal TARIFA_STOPA As Decimal,  _
                    ByVal TARIFA_IZNOS As Decimal,  _
                    ByVal VPMJERA As String,  _
                    ByVal TRMJERA As String,  _
                    ByVal MJERA_U_VPMJERI As Decimal,  _
                    ByVal MJERA_U_TRMJERI As Decimal,  _
                    ByVal AMBALAZA_CID As Integer,  _
                    ByVal AMBALAZA_NAZIV As String,  _
                    ByVal AMBALAZA_SIFRA As String,  _
                    ByVal AMBALAZA_MPC As Decimal,  _
                    ByVal KALOTRG_CID As Integer,  _
                    ByVal KALOTRG_OPIS As String,  _
                    ByVal KALOTRG_STOPA As Decimal,  _
                    ByVal KALOUG_CID As Integer,  _
                    ByVal KALOUG_OPIS As String,  _
                    ByVal KALOUG_STOPA As Decimal,  _
                    ByVal KALOPR_CID As Integer,  _
                    ByVal KALOPR_OPIS As String,  _
                    ByVal KALOPR_STOPA As Decimal,  _
                    ByVal TEZINA_BRUTO As Decimal,  _
                    ByVal TEZINA_NETO As Decimal,  _
                    ByVal DUZINA As Decimal,  _
                    ByVal SIRINA As Decimal,  _
                    ByVal VISINA As Decimal,  _
                    ByVal VOLUMEN As Decimal,  _
                    ByVal DOD_OPIS As String,  _
                    ByVal WEB_OPIS As String,  _
                    ByVal WEB_AKTIVAN As Boolean,  _
                    ByVal UPUTA As String,  _
                    ByVal DEKLARACIJA As String,  _
                    ByVal JAMSTVO As String,  _
                    ByVal JAMSTVENI_ROK As Integer,  _
                    ByVal SERVISNI_INTERVAL As Integer,  _
                    ByVal PROIZVODJAC_CID As Integer,  _
                    ByVal PROIZVODJAC As String,  _
                    ByVal PROIZVODJAC_NAZIV As String,  _
                    ByVal DRZAVA_CID As Integer,  _
                    ByVal DRZAVA_NAZIV As String,  _
                    ByVal KONTO_OBRADE_CID As Integer,  _
                    ByVal KONTO_OBRADE As String,  _
                    ByVal KONTO_OBRADE_OPIS As String,  _
                    ByVal IMPORT_NC As Decimal,  _
                    ByVal IMPORT_VPC As Decimal,  _
                    ByVal IMPORT_VPCBOD As Decimal,  _
                    ByVal IMPORT_MPC As Decimal,  _
                    ByVal FIKSNA_MPC As Decimal,  _
                    ByVal TRZISNA_INSPEKCIJA As Boolean,  _
                    ByVal SANITARNA_INSPEKCIJA As Boolean,  _
                    ByVal MASAMJERA As String,  _
                    ByVal KNUP_VEZA As String,  _
                    ByVal ILUX_VEZA As String,  _
                    ByVal PPMIPO_VEZA As String,  _
                    ByVal KEUB_VEZA As String,  _
                    ByVal VAGA As Integer,  _
                    ByVal PLU As Integer,  _
                    ByVal VAGANJE As Boolean,  _
                    ByVal USERCREATED As String,  _
                    ByVal DATECREATED As Date,  _
                    ByVal USERMODIFIED As String,  _
                    ByVal DATEMODIFIED As Date) As ARTIKLIRow
            Dim rowARTIKLIRow As ARTIKLIRow = CType(Me.NewRow,ARTIKLIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SIFRA, NAZIV, NAZIV_SKRACENI, AKTIVAN, CJENIK, UGO_AKTIVAN, SERIJSKI_BROJ, MJERA, VRSTA, PDV_CID, PDV_SIFRA, PDV_STOPA, PDVUG_CID, PDVUG_SIFRA, PDVUG_STOPA, PP_CID, PP_SIFRA, PP_STOPA, TROSARINA_CID, TROSARINA_SIFRA, TROSARINA_STOPA, TROSARINA_IZNOS, RABAT, MINMARZA, POPUST, KATBROJ, KATNAZIV, BARCODE, BARCODE_EXPANDED, CUSTOM_SIFRA, OSTALI_PODACI, PODGRUPA_CID, PODGRUPA_NAZIV, PODGRUPA_SIFRA, GRUPA_SIFRA, GRUPA_NAZIV, TARIFA_CID, TARIFA_SIFRA, TARIFA_STOPA, TARIFA_IZNOS, VPMJERA, TRMJERA, MJERA_U_VPMJERI, MJERA_U_TRMJERI, AMBALAZA_CID, AMBALAZA_NAZIV, AMBALAZA_SIFRA, AMBALAZA_MPC, KALOTRG_CID, KALOTRG_OPIS, KALOTRG_STOPA, KALOUG_CID, KALOUG_OPIS, KALOUG_STOPA, KALOPR_CID, KALOPR_OPIS, KALOPR_STOPA, TEZINA_BRUTO, TEZINA_NETO, DUZINA, SIRINA, VISINA, VOLUMEN, DOD_OPIS, WEB_OPIS, WEB_AKTIVAN, UPUTA, DEKLARACIJA, JAMSTVO, JAMSTVENI_ROK, SERVISNI_INTERVAL, PROIZVODJAC_CID, PROIZVODJAC, PROIZVODJAC_NAZIV, DRZAVA_CID, DRZAVA_NAZIV, KONTO_OBRADE_CID, KONTO_OBRADE, KONTO_OBRADE_OPIS, IMPORT_NC, IMPORT_VPC, IMPORT_VPCBOD, IMPORT_MPC, FIKSNA_MPC, TRZISNA_INSPEKCIJA, SANITARNA_INSPEKCIJA, MASAMJERA, KNUP_VEZA, ILUX_VEZA, PPMIPO_VEZA, KEUB_VEZA, VAGA, PLU, VAGANJE, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED}
            rowARTIKLIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowARTIKLIRow)
            Return rowARTIKLIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARTIKLIDataTable = CType(MyBase.Clone,ARTIKLIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARTIKLIDataTable()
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
            Me.columnPDV_STOPA = MyBase.Columns("PDV_STOPA")
            Me.columnPDVUG_CID = MyBase.Columns("PDVUG_CID")
            Me.columnPDVUG_SIFRA = MyBase.Columns("PDVUG_SIFRA")
            Me.columnPDVUG_STOPA = MyBase.Columns("PDVUG_STOPA")
            Me.columnPP_CID = MyBase.Columns("PP_CID")
            Me.columnPP_SIFRA = MyBase.Columns("PP_SIFRA")
            Me.columnPP_STOPA = MyBase.Columns("PP_STOPA")
            Me.columnTROSARINA_CID = MyBase.Columns("TROSARINA_CID")
            Me.columnTROSARINA_SIFRA = MyBase.Columns("TROSARINA_SIFRA")
            Me.columnTROSARINA_STOPA = MyBase.Columns("TROSARINA_STOPA")
            Me.columnTROSARINA_IZNOS = MyBase.Columns("TROSARINA_IZNOS")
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
            Me.columnPODGRUPA_NAZIV = MyBase.Columns("PODGRUPA_NAZIV")
            Me.columnPODGRUPA_SIFRA = MyBase.Columns("PODGRUPA_SIFRA")
            Me.columnGRUPA_SIFRA = MyBase.Columns("GRUPA_SIFRA")
            Me.columnGRUPA_NAZIV = MyBase.Columns("GRUPA_NAZIV")
            Me.columnTARIFA_CID = MyBase.Columns("TARIFA_CID")
            Me.columnTARIFA_SIFRA = MyBase.Columns("TARIFA_SIFRA")
            Me.columnTARIFA_STOPA = MyBase.Columns("TARIFA_STOPA")
            Me.columnTARIFA_IZNOS = MyBase.Columns("TARIFA_IZNOS")
            Me.columnVPMJERA = MyBase.Columns("VPMJERA")
            Me.columnTRMJERA = MyBase.Columns("TRMJERA")
            Me.columnMJERA_U_VPMJERI = MyBase.Columns("MJERA_U_VPMJERI")
            Me.columnMJERA_U_TRMJERI = MyBase.Columns("MJERA_U_TRMJERI")
            Me.columnAMBALAZA_CID = MyBase.Columns("AMBALAZA_CID")
            Me.columnAMBALAZA_NAZIV = MyBase.Columns("AMBALAZA_NAZIV")
            Me.columnAMBALAZA_SIFRA = MyBase.Columns("AMBALAZA_SIFRA")
            Me.columnAMBALAZA_MPC = MyBase.Columns("AMBALAZA_MPC")
            Me.columnKALOTRG_CID = MyBase.Columns("KALOTRG_CID")
            Me.columnKALOTRG_OPIS = MyBase.Columns("KALOTRG_OPIS")
            Me.columnKALOTRG_STOPA = MyBase.Columns("KALOTRG_STOPA")
            Me.columnKALOUG_CID = MyBase.Columns("KALOUG_CID")
            Me.columnKALOUG_OPIS = MyBase.Columns("KALOUG_OPIS")
            Me.columnKALOUG_STOPA = MyBase.Columns("KALOUG_STOPA")
            Me.columnKALOPR_CID = MyBase.Columns("KALOPR_CID")
            Me.columnKALOPR_OPIS = MyBase.Columns("KALOPR_OPIS")
            Me.columnKALOPR_STOPA = MyBase.Columns("KALOPR_STOPA")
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
            Me.columnDEKLARACIJA = MyBase.Columns("DEKLARACIJA")
            Me.columnJAMSTVO = MyBase.Columns("JAMSTVO")
            Me.columnJAMSTVENI_ROK = MyBase.Columns("JAMSTVENI_ROK")
            Me.columnSERVISNI_INTERVAL = MyBase.Columns("SERVISNI_INTERVAL")
            Me.columnPROIZVODJAC_CID = MyBase.Columns("PROIZVODJAC_CID")
            Me.columnPROIZVODJAC = MyBase.Columns("PROIZVODJAC")
            Me.columnPROIZVODJAC_NAZIV = MyBase.Columns("PROIZVODJAC_NAZIV")
            Me.columnDRZAVA_CID = MyBase.Columns("DRZAVA_CID")
            Me.columnDRZAVA_NAZIV = MyBase.Columns("DRZAVA_NAZIV")
            Me.columnKONTO_OBRADE_CID = MyBase.Columns("KONTO_OBRADE_CID")
            Me.columnKONTO_OBRADE = MyBase.Columns("KONTO_OBRADE")
            Me.columnKONTO_OBRADE_OPIS = MyBase.Columns("KONTO_OBRADE_OPIS")
            Me.columnIMPORT_NC = MyBase.Columns("IMPORT_NC")
            Me.columnIMPORT_VPC = MyBase.Columns("IMPORT_VPC")
            Me.columnIMPORT_VPCBOD = MyBase.Columns("IMPORT_VPCBOD")
            Me.columnIMPORT_MPC = MyBase.Columns("IMPORT_MPC")
            Me.columnFIKSNA_MPC = MyBase.Columns("FIKSNA_MPC")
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
        
    End Class
    
End Class
