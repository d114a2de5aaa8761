Option Strict Off
Option Explicit On

Partial Public Class dsSynelia
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SYNELIA_KASA_ZAGRowChangeEventHandler(ByVal sender As Object, ByVal e As SYNELIA_KASA_ZAGRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SYNELIA_KASA_STARowChangeEventHandler(ByVal sender As Object, ByVal e As SYNELIA_KASA_STARowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SYNELIA_ARTIKLIRowChangeEventHandler(ByVal sender As Object, ByVal e As SYNELIA_ARTIKLIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SYNELIA_POREZIRowChangeEventHandler(ByVal sender As Object, ByVal e As SYNELIA_POREZIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SYNELIA_SKLADISTARowChangeEventHandler(ByVal sender As Object, ByVal e As SYNELIA_SKLADISTARowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SYNELIA_PLACANJARowChangeEventHandler(ByVal sender As Object, ByVal e As SYNELIA_PLACANJARowChangeEvent)
    
    Partial Public Class SYNELIA_KASA_ZAGDataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_KASA_ZAGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_A_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_A_IZNOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_B_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_B_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_B_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_B_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_B_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_B_IZNOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_B_POPUSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_B_POPUST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_B_IZNOS_BRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_B_IZNOS_BRUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_C_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_C_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_C_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_C_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_C_IZNOS_BRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_C_IZNOS_BRUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_C_POPUSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_C_POPUST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_C_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_C_IZNOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IZNOS_RACUNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIZNOS_RACUNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_POPUSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_POPUST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UKUPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUKUPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VRSTA_PRODAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVRSTA_PRODAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VRSTA_RACUNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVRSTA_RACUNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R1R2_RACUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR1R2_RACUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PUTOVNICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUTOVNICA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BROJ_STOLAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROJ_STOLA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_NAZIV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_ADRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_ADRESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_KVARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_KVART
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_POSTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_POSTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_MJESTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_MJESTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_ZUPANIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_ZUPANIJA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_DRZAVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_DRZAVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_MBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_MB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_OIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_OIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTNER_PDVIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_PDVID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NARUDZBAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUDZBA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAPOMENA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATUM_ZAHTJEVA_ZA_FISKALIZACIJOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUM_ZAHTJEVA_ZA_FISKALIZACIJOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATUM_FISKALIZACIJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUM_FISKALIZACIJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZASTITNI_KODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZASTITNI_KOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPERATERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPERATER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VRIJEME_IZDAVANJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVRIJEME_IZDAVANJA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPERATER_PREZIME_IMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPERATER_PREZIME_IME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZATVORENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZATVOREN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATUSRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUSR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JEDINICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJEDINICA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZAPISNIK_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZAPISNIK_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEMELJ_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMELJ_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMPORT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REPLICATION_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPLICATION_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACE_STA_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACE_STA_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SERIJSKI_BROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIJSKI_BROJ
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SYNELIA_KASA_ZAGRow
            Get
                Return CType(Me.Rows(index),SYNELIA_KASA_ZAGRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSYNELIA_KASA_ZAGRow(ByVal row As SYNELIA_KASA_ZAGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSYNELIA_KASA_ZAGRow(ByVal BROJ As Long, ByVal BLAGAJNA As Integer, ByVal DATUM As Date, ByVal PLACANJE_A_CID As Integer, ByVal PLACANJE_A_SIFRA As String, ByVal PLACANJE_A_IZNOS_BRUTO As Decimal, ByVal PLACANJE_A_POPUST As Decimal, ByVal PLACANJE_A_IZNOS As Decimal, ByVal PLACANJE_B_CID As Integer, ByVal PLACANJE_B_SIFRA As String, ByVal PLACANJE_B_IZNOS As Decimal, ByVal PLACANJE_B_POPUST As Decimal, ByVal PLACANJE_B_IZNOS_BRUTO As Decimal, ByVal PLACANJE_C_CID As Integer, ByVal PLACANJE_C_SIFRA As String, ByVal PLACANJE_C_IZNOS_BRUTO As Decimal, ByVal PLACANJE_C_POPUST As Decimal, ByVal PLACANJE_C_IZNOS As Decimal, ByVal IZNOS_RACUNA As Decimal, ByVal PLACANJE_POPUST As Decimal, ByVal UKUPNO As Decimal, ByVal VRSTA_PRODAJE As String, ByVal VRSTA_RACUNA As Integer, ByVal R1R2_RACUN As Boolean, ByVal PUTOVNICA As String, ByVal BROJ_STOLA As Integer, ByVal PARTNER_CID As Integer, ByVal PARTNER As String, ByVal PARTNER_NAZIV As String, ByVal PARTNER_ADRESA As String, ByVal PARTNER_KVART As String, ByVal PARTNER_POSTA As String, ByVal PARTNER_MJESTO As String, ByVal PARTNER_ZUPANIJA As String, ByVal PARTNER_DRZAVA As String, ByVal PARTNER_MB As String, ByVal PARTNER_OIB As String, ByVal PARTNER_PDVID As String, ByVal NARUDZBA As String, ByVal NAPOMENA As String, ByVal DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM As Date, ByVal DATUM_FISKALIZACIJE As Date, ByVal ZASTITNI_KOD As String, ByVal JIR As String, ByVal OPERATER As String, ByVal VRIJEME_IZDAVANJA As Date, ByVal OPERATER_PREZIME_IME As String, ByVal ZATVOREN As Boolean, ByVal STATUS As Boolean, ByVal STATUSR As Boolean, ByVal JEDINICA As Integer, ByVal ZAPISNIK_CID As Integer, ByVal TEMELJ_CID As Integer, ByVal IMPORT_ID As String, ByVal REPLICATION_ID As Global.System.Guid, ByVal PLACE_STA_CID As Integer, ByVal SERIJSKI_BROJ As String, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date) As SYNELIA_KASA_ZAGRow
            Dim rowSYNELIA_KASA_ZAGRow As SYNELIA_KASA_ZAGRow = CType(Me.NewRow,SYNELIA_KASA_ZAGRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, BROJ, BLAGAJNA, DATUM, PLACANJE_A_CID, PLACANJE_A_SIFRA, PLACANJE_A_IZNOS_BRUTO, PLACANJE_A_POPUST, PLACANJE_A_IZNOS, PLACANJE_B_CID, PLACANJE_B_SIFRA, PLACANJE_B_IZNOS, PLACANJE_B_POPUST, PLACANJE_B_IZNOS_BRUTO, PLACANJE_C_CID, PLACANJE_C_SIFRA, PLACANJE_C_IZNOS_BRUTO, PLACANJE_C_POPUST, PLACANJE_C_IZNOS, IZNOS_RACUNA, PLACANJE_POPUST, UKUPNO, VRSTA_PRODAJE, VRSTA_RACUNA, R1R2_RACUN, PUTOVNICA, BROJ_STOLA, PARTNER_CID, PARTNER, PARTNER_NAZIV, PARTNER_ADRESA, PARTNER_KVART, PARTNER_POSTA, PARTNER_MJESTO, PARTNER_ZUPANIJA, PARTNER_DRZAVA, PARTNER_MB, PARTNER_OIB, PARTNER_PDVID, NARUDZBA, NAPOMENA, DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM, DATUM_FISKALIZACIJE, ZASTITNI_KOD, JIR, OPERATER, VRIJEME_IZDAVANJA, OPERATER_PREZIME_IME, ZATVOREN, STATUS, STATUSR, JEDINICA, ZAPISNIK_CID, TEMELJ_CID, IMPORT_ID, REPLICATION_ID, PLACE_STA_CID, SERIJSKI_BROJ, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED}
            rowSYNELIA_KASA_ZAGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSYNELIA_KASA_ZAGRow)
            Return rowSYNELIA_KASA_ZAGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCID(ByVal CID As Integer) As SYNELIA_KASA_ZAGRow
            Return CType(Me.Rows.Find(New Object() {CID}),SYNELIA_KASA_ZAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SYNELIA_KASA_ZAGDataTable = CType(MyBase.Clone,SYNELIA_KASA_ZAGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SYNELIA_KASA_ZAGDataTable()
        End Function
        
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
            attribute2.FixedValue = "SYNELIA_KASA_ZAGDataTable"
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
    Partial Public Class SYNELIA_KASA_STADataTable
        Inherits Global.System.Data.TypedTableBase(Of SYNELIA_KASA_STARow)
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnPARENT_CID As Global.System.Data.DataColumn
        
        Private columnARTIKL_CID As Global.System.Data.DataColumn
        
        Private columnARTIKL_SIFRA As Global.System.Data.DataColumn
        
        Private columnARTIKL_BARCODE As Global.System.Data.DataColumn
        
        Private columnARTIKL_NAZIV_SKRACENI As Global.System.Data.DataColumn
        
        Private columnARTIKL_NAZIV As Global.System.Data.DataColumn
        
        Private columnARTIKL_MJERA As Global.System.Data.DataColumn
        
        Private columnARTIKL_VPMJERA As Global.System.Data.DataColumn
        
        Private columnARTIKL_MJERA_U_VPMJERI As Global.System.Data.DataColumn
        
        Private columnKOLICINA As Global.System.Data.DataColumn
        
        Private columnCIJENA As Global.System.Data.DataColumn
        
        Private columnPOPUST_POSTO As Global.System.Data.DataColumn
        
        Private columnPOPUST_IZNOS As Global.System.Data.DataColumn
        
        Private columnIZNOS_STAVKE As Global.System.Data.DataColumn
        
        Private columnPLACANJE_POPUST As Global.System.Data.DataColumn
        
        Private columnUKUPNO As Global.System.Data.DataColumn
        
        Private columnPOVRATNA_NAKNADA As Global.System.Data.DataColumn
        
        Private columnOSNOVICA_PDV As Global.System.Data.DataColumn
        
        Private columnOSNOVICA_PP As Global.System.Data.DataColumn
        
        Private columnPDV_CID As Global.System.Data.DataColumn
        
        Private columnPDV_SIFRA As Global.System.Data.DataColumn
        
        Private columnPDV_STOPA As Global.System.Data.DataColumn
        
        Private columnPP_CID As Global.System.Data.DataColumn
        
        Private columnPP_SIFRA As Global.System.Data.DataColumn
        
        Private columnPP_STOPA As Global.System.Data.DataColumn
        
        Private columnNARUCENO As Global.System.Data.DataColumn
        
        Private columnISPISANO As Global.System.Data.DataColumn
        
        Private columnSKLADISTE_CID As Global.System.Data.DataColumn
        
        Private columnSKLADISTE_SIFRA As Global.System.Data.DataColumn
        
        Private columnPONUDA_STAVKA_CID As Global.System.Data.DataColumn
        
        Private columnNARUDZBA_STAVKA_CID As Global.System.Data.DataColumn
        
        Private columnIMPORT_ID As Global.System.Data.DataColumn
        
        Private columnREPLICATION_ID As Global.System.Data.DataColumn
        
        Private columnPARENT_REPLICATION_ID As Global.System.Data.DataColumn
        
        Private columnUSERCREATED As Global.System.Data.DataColumn
        
        Private columnDATECREATED As Global.System.Data.DataColumn
        
        Private columnUSERMODIFIED As Global.System.Data.DataColumn
        
        Private columnDATEMODIFIED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SYNELIA_KASA_STA"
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
        Public ReadOnly Property PARENT_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARENT_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_BARCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_BARCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_NAZIV_SKRACENIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_NAZIV_SKRACENI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_NAZIV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_MJERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_MJERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_VPMJERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_VPMJERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARTIKL_MJERA_U_VPMJERIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKL_MJERA_U_VPMJERI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KOLICINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOLICINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CIJENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIJENA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POPUST_POSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUST_POSTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POPUST_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPUST_IZNOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IZNOS_STAVKEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIZNOS_STAVKE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLACANJE_POPUSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACANJE_POPUST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UKUPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUKUPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POVRATNA_NAKNADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOVRATNA_NAKNADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OSNOVICA_PDVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSNOVICA_PDV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OSNOVICA_PPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSNOVICA_PP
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
        Public ReadOnly Property PDV_STOPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDV_STOPA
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
        Public ReadOnly Property PP_STOPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP_STOPA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NARUCENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUCENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISPISANOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISPISANO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SKLADISTE_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKLADISTE_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SKLADISTE_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKLADISTE_SIFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PONUDA_STAVKA_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONUDA_STAVKA_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NARUDZBA_STAVKA_CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNARUDZBA_STAVKA_CID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMPORT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REPLICATION_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPLICATION_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARENT_REPLICATION_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARENT_REPLICATION_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SYNELIA_KASA_STARow
            Get
                Return CType(Me.Rows(index),SYNELIA_KASA_STARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_KASA_STARowChanging As SYNELIA_KASA_STARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_KASA_STARowChanged As SYNELIA_KASA_STARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_KASA_STARowDeleting As SYNELIA_KASA_STARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SYNELIA_KASA_STARowDeleted As SYNELIA_KASA_STARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSYNELIA_KASA_STARow(ByVal row As SYNELIA_KASA_STARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSYNELIA_KASA_STARow(ByVal parentSYNELIA_KASA_ZAGRowBySYNELIA_KASA_ZAG_SYNELIA_KASA_STA As SYNELIA_KASA_ZAGRow, ByVal ARTIKL_CID As Integer, ByVal ARTIKL_SIFRA As String, ByVal ARTIKL_BARCODE As String, ByVal ARTIKL_NAZIV_SKRACENI As String, ByVal ARTIKL_NAZIV As String, ByVal ARTIKL_MJERA As String, ByVal ARTIKL_VPMJERA As String, ByVal ARTIKL_MJERA_U_VPMJERI As Decimal, ByVal KOLICINA As Decimal, ByVal CIJENA As Decimal, ByVal POPUST_POSTO As Decimal, ByVal POPUST_IZNOS As Decimal, ByVal IZNOS_STAVKE As Decimal, ByVal PLACANJE_POPUST As Decimal, ByVal UKUPNO As Decimal, ByVal POVRATNA_NAKNADA As Decimal, ByVal OSNOVICA_PDV As Decimal, ByVal OSNOVICA_PP As Decimal, ByVal PDV_CID As Integer, ByVal PDV_SIFRA As String, ByVal PDV_STOPA As Decimal, ByVal PP_CID As Integer, ByVal PP_SIFRA As String, ByVal PP_STOPA As Decimal, ByVal NARUCENO As Boolean, ByVal ISPISANO As Boolean, ByVal SKLADISTE_CID As Integer, ByVal SKLADISTE_SIFRA As String, ByVal PONUDA_STAVKA_CID As Integer, ByVal NARUDZBA_STAVKA_CID As Integer, ByVal IMPORT_ID As String, ByVal REPLICATION_ID As Global.System.Guid, ByVal PARENT_REPLICATION_ID As Global.System.Guid, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date) As SYNELIA_KASA_STARow
            Dim rowSYNELIA_KASA_STARow As SYNELIA_KASA_STARow = CType(Me.NewRow,SYNELIA_KASA_STARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, ARTIKL_CID, ARTIKL_SIFRA, ARTIKL_BARCODE, ARTIKL_NAZIV_SKRACENI, ARTIKL_NAZIV, ARTIKL_MJERA, ARTIKL_VPMJERA, ARTIKL_MJERA_U_VPMJERI, KOLICINA, CIJENA, POPUST_POSTO, POPUST_IZNOS, IZNOS_STAVKE, PLACANJE_POPUST, UKUPNO, POVRATNA_NAKNADA, OSNOVICA_PDV, OSNOVICA_PP, PDV_CID, PDV_SIFRA, PDV_STOPA, PP_CID, PP_SIFRA, PP_STOPA, NARUCENO, ISPISANO, SKLADISTE_CID, SKLADISTE_SIFRA, PONUDA_STAVKA_CID, NARUDZBA_STAVKA_CID, IMPORT_ID, REPLICATION_ID, PARENT_REPLICATION_ID, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED}
            If (Not (parentSYNELIA_KASA_ZAGRowBySYNELIA_KASA_ZAG_SYNELIA_KASA_STA) Is Nothing) Then
                columnValuesArray(1) = parentSYNELIA_KASA_ZAGRowBySYNELIA_KASA_ZAG_SYNELIA_KASA_STA(0)
            End If
            rowSYNELIA_KASA_STARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSYNELIA_KASA_STARow)
            Return rowSYNELIA_KASA_STARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCID(ByVal CID As Integer) As SYNELIA_KASA_STARow
            Return CType(Me.Rows.Find(New Object() {CID}),SYNELIA_KASA_STARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SYNELIA_KASA_STADataTable = CType(MyBase.Clone,SYNELIA_KASA_STADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SYNELIA_KASA_STADataTable()
        End Function
    End Class
    
End Class
