Option Strict Off
Option Explicit On

Partial Public Class dsSynelia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SYNELIA_ARTIKLIDataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_ARTIKLIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MJERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VRSTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVRSTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDV_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDV_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDV_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDV_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDVUG_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDVUG_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDVUG_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDVUG_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PP_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TROSARINA_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTROSARINA_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TROSARINA_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTROSARINA_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RABATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRABAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MINMARZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMINMARZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POPUSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KATBROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKATBROJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KATNAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKATNAZIV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BARCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BARCODE_EXPANDEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE_EXPANDED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CUSTOM_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOM_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OSTALI_PODACIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSTALI_PODACI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PODGRUPA_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPODGRUPA_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TARIFA_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIFA_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TARIFA_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIFA_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VPMJERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPMJERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRMJERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRMJERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MJERA_U_VPMJERIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERA_U_VPMJERI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MJERA_U_TRMJERIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJERA_U_TRMJERI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AMBALAZA_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMBALAZA_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AMBALAZA_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMBALAZA_NAZIV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AMBALAZA_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMBALAZA_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AMBALAZA_MPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMBALAZA_MPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KALOTRG_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKALOTRG_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KALOUG_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKALOUG_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KALOPR_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKALOPR_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEZINA_BRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEZINA_BRUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEZINA_NETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEZINA_NETO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DUZINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUZINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SIRINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VISINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVISINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOLUMENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLUMEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOD_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOD_OPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEB_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_OPIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEB_AKTIVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_AKTIVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPUTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPUTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JAMSTVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJAMSTVO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JAMSTVENI_ROKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJAMSTVENI_ROK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SERVISNI_INTERVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERVISNI_INTERVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROIZVODJAC_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROIZVODJAC_CID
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
        Public ReadOnly Property FIKSNA_MPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIKSNA_MPC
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
        Public ReadOnly Property IMPORT_VPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORT_VPC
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SYNELIA_ARTIKLIRow
            Get
                Return CType(Me.Rows(index),SYNELIA_ARTIKLIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSYNELIA_ARTIKLIRow(ByVal row As SYNELIA_ARTIKLIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSYNELIA_ARTIKLIRow(ByVal SIFRA As String, ByVal NAZIV As String, ByVal NAZIV_SKRACENI As String, ByVal AKTIVAN As Boolean, ByVal CJENIK As Boolean, ByVal UGO_AKTIVAN As Boolean, ByVal SERIJSKI_BROJ As Boolean, ByVal MJERA As String, ByVal VRSTA As String, ByVal PDV_CID As Integer, ByVal PDV_SIFRA As String, ByVal PDVUG_CID As Integer, ByVal PDVUG_SIFRA As String, ByVal PP_CID As Integer, ByVal PP_SIFRA As String, ByVal TROSARINA_CID As Integer, ByVal TROSARINA_SIFRA As String, ByVal RABAT As Decimal, ByVal MINMARZA As Decimal, ByVal POPUST As Decimal, ByVal KATBROJ As String, ByVal KATNAZIV As String, ByVal BARCODE As String, ByVal BARCODE_EXPANDED As String, ByVal CUSTOM_SIFRA As String, ByVal OSTALI_PODACI As String, ByVal PODGRUPA_CID As Integer, ByVal TARIFA_CID As Integer, ByVal TARIFA_SIFRA As String, ByVal VPMJERA As String, ByVal TRMJERA As String, ByVal MJERA_U_VPMJERI As Decimal, ByVal MJERA_U_TRMJERI As Decimal, ByVal AMBALAZA_CID As Integer, ByVal AMBALAZA_NAZIV As String, ByVal AMBALAZA_SIFRA As String, ByVal AMBALAZA_MPC As Decimal, ByVal KALOTRG_CID As Integer, ByVal KALOUG_CID As Integer, ByVal KALOPR_CID As Integer, ByVal TEZINA_BRUTO As Decimal, ByVal TEZINA_NETO As Decimal, ByVal DUZINA As Decimal, ByVal SIRINA As Decimal, ByVal VISINA As Decimal, ByVal VOLUMEN As Decimal, ByVal DOD_OPIS As String, ByVal WEB_OPIS As String, ByVal WEB_AKTIVAN As Boolean, ByVal UPUTA As String, ByVal JAMSTVO As String, ByVal JAMSTVENI_ROK As Integer, ByVal SERVISNI_INTERVAL As Integer, ByVal PROIZVODJAC_CID As Integer, ByVal DRZAVA_CID As Integer, ByVal DRZAVA_NAZIV As String, ByVal KONTO_OBRADE_CID As Integer, ByVal KONTO_OBRADE As String, ByVal FIKSNA_MPC As Decimal, ByVal IMPORT_MPC As Decimal, ByVal IMPORT_VPC As Decimal, ByVal IMPORT_NC As Decimal, ByVal TRZISNA_INSPEKCIJA As Boolean, ByVal SANITARNA_INSPEKCIJA As Boolean, ByVal MASAMJERA As String, ByVal KNUP_VEZA As String, ByVal ILUX_VEZA As String, ByVal PPMIPO_VEZA As String, ByVal KEUB_VEZA As String, ByVal VAGA As Integer, ByVal PLU As Integer, ByVal VAGANJE As Boolean, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date) As SYNELIA_ARTIKLIRow
            Dim rowSYNELIA_ARTIKLIRow As SYNELIA_ARTIKLIRow = CType(Me.NewRow,SYNELIA_ARTIKLIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SIFRA, NAZIV, NAZIV_SKRACENI, AKTIVAN, CJENIK, UGO_AKTIVAN, SERIJSKI_BROJ, MJERA, VRSTA, PDV_CID, PDV_SIFRA, PDVUG_CID, PDVUG_SIFRA, PP_CID, PP_SIFRA, TROSARINA_CID, TROSARINA_SIFRA, RABAT, MINMARZA, POPUST, KATBROJ, KATNAZIV, BARCODE, BARCODE_EXPANDED, CUSTOM_SIFRA, OSTALI_PODACI, PODGRUPA_CID, TARIFA_CID, TARIFA_SIFRA, VPMJERA, TRMJERA, MJERA_U_VPMJERI, MJERA_U_TRMJERI, AMBALAZA_CID, AMBALAZA_NAZIV, AMBALAZA_SIFRA, AMBALAZA_MPC, KALOTRG_CID, KALOUG_CID, KALOPR_CID, TEZINA_BRUTO, TEZINA_NETO, DUZINA, SIRINA, VISINA, VOLUMEN, DOD_OPIS, WEB_OPIS, WEB_AKTIVAN, UPUTA, JAMSTVO, JAMSTVENI_ROK, SERVISNI_INTERVAL, PROIZVODJAC_CID, DRZAVA_CID, DRZAVA_NAZIV, KONTO_OBRADE_CID, KONTO_OBRADE, FIKSNA_MPC, IMPORT_MPC, IMPORT_VPC, IMPORT_NC, TRZISNA_INSPEKCIJA, SANITARNA_INSPEKCIJA, MASAMJERA, KNUP_VEZA, ILUX_VEZA, PPMIPO_VEZA, KEUB_VEZA, VAGA, PLU, VAGANJE, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED}
            rowSYNELIA_ARTIKLIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSYNELIA_ARTIKLIRow)
            Return rowSYNELIA_ARTIKLIRow
        End Function
    End Class
    
    Partial Public Class SYNELIA_SKLADISTADataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_SKLADISTARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIFRA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SYNELIA_SKLADISTARow
            Get
                Return CType(Me.Rows(index),SYNELIA_SKLADISTARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSYNELIA_SKLADISTARow(ByVal row As SYNELIA_SKLADISTARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSYNELIA_SKLADISTARow(ByVal SIFRA As String) As SYNELIA_SKLADISTARow
            Dim rowSYNELIA_SKLADISTARow As SYNELIA_SKLADISTARow = CType(Me.NewRow,SYNELIA_SKLADISTARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SIFRA}
            rowSYNELIA_SKLADISTARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSYNELIA_SKLADISTARow)
            Return rowSYNELIA_SKLADISTARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCID(ByVal CID As Integer) As SYNELIA_SKLADISTARow
            Return CType(Me.Rows.Find(New Object() {CID}),SYNELIA_SKLADISTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SYNELIA_SKLADISTADataTable = CType(MyBase.Clone,SYNELIA_SKLADISTADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SYNELIA_SKLADISTADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCID = MyBase.Columns("CID")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCID = New Global.System.Data.DataColumn("CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCID)
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCID}, true))
            Me.columnCID.AutoIncrement = true
            Me.columnCID.AutoIncrementSeed = -1
            Me.columnCID.AutoIncrementStep = -1
            Me.columnCID.AllowDBNull = false
            Me.columnCID.ReadOnly = true
            Me.columnCID.Unique = true
            Me.columnSIFRA.AllowDBNull = false
            Me.columnSIFRA.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSYNELIA_SKLADISTARow() As SYNELIA_SKLADISTARow
            Return CType(Me.NewRow,SYNELIA_SKLADISTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SYNELIA_SKLADISTARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SYNELIA_SKLADISTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SYNELIA_SKLADISTARowChangedEvent) Is Nothing) Then
                RaiseEvent SYNELIA_SKLADISTARowChanged(Me, New SYNELIA_SKLADISTARowChangeEvent(CType(e.Row,SYNELIA_SKLADISTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SYNELIA_SKLADISTARowChangingEvent) Is Nothing) Then
                RaiseEvent SYNELIA_SKLADISTARowChanging(Me, New SYNELIA_SKLADISTARowChangeEvent(CType(e.Row,SYNELIA_SKLADISTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SYNELIA_SKLADISTARowDeletedEvent) Is Nothing) Then
                RaiseEvent SYNELIA_SKLADISTARowDeleted(Me, New SYNELIA_SKLADISTARowChangeEvent(CType(e.Row,SYNELIA_SKLADISTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SYNELIA_SKLADISTARowDeletingEvent) Is Nothing) Then
                RaiseEvent SYNELIA_SKLADISTARowDeleting(Me, New SYNELIA_SKLADISTARowChangeEvent(CType(e.Row,SYNELIA_SKLADISTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSYNELIA_SKLADISTARow(ByVal row As SYNELIA_SKLADISTARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSynelia = New dsSynelia()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SYNELIA_SKLADISTADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SYNELIA_PLACANJADataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_PLACANJARow)
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnSIFRA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SYNELIA_PLACANJA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIFRA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SYNELIA_PLACANJARow
            Get
                Return CType(Me.Rows(index),SYNELIA_PLACANJARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_PLACANJARowChanging As SYNELIA_PLACANJARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_PLACANJARowChanged As SYNELIA_PLACANJARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_PLACANJARowDeleting As SYNELIA_PLACANJARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_PLACANJARowDeleted As SYNELIA_PLACANJARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSYNELIA_PLACANJARow(ByVal row As SYNELIA_PLACANJARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSYNELIA_PLACANJARow(ByVal SIFRA As String) As SYNELIA_PLACANJARow
            Dim rowSYNELIA_PLACANJARow As SYNELIA_PLACANJARow = CType(Me.NewRow,SYNELIA_PLACANJARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SIFRA}
            rowSYNELIA_PLACANJARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSYNELIA_PLACANJARow)
            Return rowSYNELIA_PLACANJARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCID(ByVal CID As Integer) As SYNELIA_PLACANJARow
            Return CType(Me.Rows.Find(New Object() {CID}),SYNELIA_PLACANJARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SYNELIA_PLACANJADataTable = CType(MyBase.Clone,SYNELIA_PLACANJADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SYNELIA_PLACANJADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCID = MyBase.Columns("CID")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCID = New Global.System.Data.DataColumn("CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCID)
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCID}, true))
            Me.columnCID.AutoIncrement = true
            Me.columnCID.AutoIncrementSeed = -1
            Me.columnCID.AutoIncrementStep = -1
            Me.columnCID.AllowDBNull = false
            Me.columnCID.ReadOnly = true
            Me.columnCID.Unique = true
            Me.columnSIFRA.AllowDBNull = false
            Me.columnSIFRA.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSYNELIA_PLACANJARow() As SYNELIA_PLACANJARow
            Return CType(Me.NewRow,SYNELIA_PLACANJARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SYNELIA_PLACANJARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SYNELIA_PLACANJARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SYNELIA_PLACANJARowChangedEvent) Is Nothing) Then
                RaiseEvent SYNELIA_PLACANJARowChanged(Me, New SYNELIA_PLACANJARowChangeEvent(CType(e.Row,SYNELIA_PLACANJARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SYNELIA_PLACANJARowChangingEvent) Is Nothing) Then
                RaiseEvent SYNELIA_PLACANJARowChanging(Me, New SYNELIA_PLACANJARowChangeEvent(CType(e.Row,SYNELIA_PLACANJARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SYNELIA_PLACANJARowDeletedEvent) Is Nothing) Then
                RaiseEvent SYNELIA_PLACANJARowDeleted(Me, New SYNELIA_PLACANJARowChangeEvent(CType(e.Row,SYNELIA_PLACANJARow), e.Action))
            End If
        End Sub
    End Class
    
End Class
