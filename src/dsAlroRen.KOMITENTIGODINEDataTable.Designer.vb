Option Strict Off
Option Explicit On

Partial Public Class dsAlroRen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KOMITENTIGODINEDataTable
        Inherits Global.System.Data.TypedTableBase(Of KOMITENTIGODINERow)
        
        Private columnDATUMPG_OD As Global.System.Data.DataColumn
        
        Private columnDATUMPG_DO As Global.System.Data.DataColumn
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnKOMITENTID As Global.System.Data.DataColumn
        
        Private columnKOMITENT As Global.System.Data.DataColumn
        
        Private columnKOMITENT_2 As Global.System.Data.DataColumn
        
        Private columnGODINA As Global.System.Data.DataColumn
        
        Private columnDATABASENAME As Global.System.Data.DataColumn
        
        Private columnNEAKTIVAN As Global.System.Data.DataColumn
        
        Private columnVRSTA_SUBJEKTA As Global.System.Data.DataColumn
        
        Private columnMB As Global.System.Data.DataColumn
        
        Private columnPOREZNI_BROJ As Global.System.Data.DataColumn
        
        Private columnOIB As Global.System.Data.DataColumn
        
        Private columnOVLASTENA_OSOBA As Global.System.Data.DataColumn
        
        Private columnDJELATNOST As Global.System.Data.DataColumn
        
        Private columnSIFRA_DJELATNOSTI As Global.System.Data.DataColumn
        
        Private columnREGBROJMIO As Global.System.Data.DataColumn
        
        Private columnREGBROJZO As Global.System.Data.DataColumn
        
        Private columnVLASNISTVO As Global.System.Data.DataColumn
        
        Private columnR1R2 As Global.System.Data.DataColumn
        
        Private columnSIFRA_OPCINE As Global.System.Data.DataColumn
        
        Private columnNAZIV_OPCINE As Global.System.Data.DataColumn
        
        Private columnSIFRA_ZUPANIJE As Global.System.Data.DataColumn
        
        Private columnZUPANIJA As Global.System.Data.DataColumn
        
        Private columnSIFRA_IPU As Global.System.Data.DataColumn
        
        Private columnNAZIV_IPU As Global.System.Data.DataColumn
        
        Private columnREGOS_SIFRA_OBVEZNIKA As Global.System.Data.DataColumn
        
        Private columnULICA As Global.System.Data.DataColumn
        
        Private columnMJESTO As Global.System.Data.DataColumn
        
        Private columnPOSTA As Global.System.Data.DataColumn
        
        Private columnNAZIV_DRZAVE As Global.System.Data.DataColumn
        
        Private columnTELEFON As Global.System.Data.DataColumn
        
        Private columnREKLAMTEL As Global.System.Data.DataColumn
        
        Private columnREKLAMOSOB As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnMOBITEL As Global.System.Data.DataColumn
        
        Private columnWWW As Global.System.Data.DataColumn
        
        Private columnE_MAIL As Global.System.Data.DataColumn
        
        Private columnBANKA As Global.System.Data.DataColumn
        
        Private columnPOSLOVNI_RACUN As Global.System.Data.DataColumn
        
        Private columnBANKA_2 As Global.System.Data.DataColumn
        
        Private columnPOSLOVNI_RACUN_2 As Global.System.Data.DataColumn
        
        Private columnBANKA_3 As Global.System.Data.DataColumn
        
        Private columnPOSLOVNI_RACUN_3 As Global.System.Data.DataColumn
        
        Private columnKNJIZENJEUNAPRIJED As Global.System.Data.DataColumn
        
        Private columnKNJIZENJEUNATRAG As Global.System.Data.DataColumn
        
        Private columnLOGOTIP As Global.System.Data.DataColumn
        
        Private columnKONTNI_PLAN As Global.System.Data.DataColumn
        
        Private columnUSERCREATED As Global.System.Data.DataColumn
        
        Private columnDATECREATED As Global.System.Data.DataColumn
        
        Private columnUSERMODIFIED As Global.System.Data.DataColumn
        
        Private columnDATEMODIFIED As Global.System.Data.DataColumn
        
        Private columnDRZAVA_KOD2 As Global.System.Data.DataColumn
        
        Private columnDRZAVA_KOD3 As Global.System.Data.DataColumn
        
        Private columnDRZAVA_CARINSKI_KOD As Global.System.Data.DataColumn
        
        Private columnBANKA_ULICA As Global.System.Data.DataColumn
        
        Private columnBANKA_MJESTO As Global.System.Data.DataColumn
        
        Private columnBANKA_POSTA As Global.System.Data.DataColumn
        
        Private columnBANKA_BIC As Global.System.Data.DataColumn
        
        Private columnBANKA_2_ULICA As Global.System.Data.DataColumn
        
        Private columnBANKA_2_MJESTO As Global.System.Data.DataColumn
        
        Private columnBANKA_2_POSTA As Global.System.Data.DataColumn
        
        Private columnBANKA_2_BIC As Global.System.Data.DataColumn
        
        Private columnBANKA_3_ULICA As Global.System.Data.DataColumn
        
        Private columnBANKA_3_MJESTO As Global.System.Data.DataColumn
        
        Private columnBANKA_3_POSTA As Global.System.Data.DataColumn
        
        Private columnBANKA_3_BIC As Global.System.Data.DataColumn
        
        Private columnEDOK_NAZIV As Global.System.Data.DataColumn
        
        Private columnEDOK_NAZIV_2 As Global.System.Data.DataColumn
        
        Private columnEDOK_MB As Global.System.Data.DataColumn
        
        Private columnEDOK_OIB As Global.System.Data.DataColumn
        
        Private columnEDOK_ULICA As Global.System.Data.DataColumn
        
        Private columnEDOK_POSTA As Global.System.Data.DataColumn
        
        Private columnEDOK_MJESTO As Global.System.Data.DataColumn
        
        Private columnEDOK_TELEFON As Global.System.Data.DataColumn
        
        Private columnEDOK_FAX As Global.System.Data.DataColumn
        
        Private columnEDOK_WWW As Global.System.Data.DataColumn
        
        Private columnEDOK_E_MAIL As Global.System.Data.DataColumn
        
        Private columnEDOK_KONTAKT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EDOK_E_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDOK_E_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EDOK_KONTAKTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDOK_KONTAKT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KOMITENTIGODINERow
            Get
                Return CType(Me.Rows(index),KOMITENTIGODINERow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KOMITENTIGODINERowChanging As KOMITENTIGODINERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KOMITENTIGODINERowChanged As KOMITENTIGODINERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KOMITENTIGODINERowDeleting As KOMITENTIGODINERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KOMITENTIGODINERowDeleted As KOMITENTIGODINERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddKOMITENTIGODINERow(ByVal row As KOMITENTIGODINERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddKOMITENTIGODINERow( _
                    ByVal DATUMPG_OD As Date,  _
                    ByVal DATUMPG_DO As Date,  _
                    ByVal KOMITENTID As Integer,  _
                    ByVal KOMITENT As String,  _
                    ByVal KOMITENT_2 As String,  _
                    ByVal GODINA As Integer,  _
                    ByVal DATABASENAME As String,  _
                    ByVal NEAKTIVAN As Boolean,  _
                    ByVal VRSTA_SUBJEKTA As String,  _
                    ByVal MB As String,  _
                    ByVal POREZNI_BROJ As String,  _
                    ByVal OIB As String,  _
                    ByVal OVLASTENA_OSOBA As String,  _
                    ByVal DJELATNOST As String,  _
                    ByVal SIFRA_DJELATNOSTI As String,  _
                    ByVal REGBROJMIO As String,  _
                    ByVal REGBROJZO As String,  _
                    ByVal VLASNISTVO As Integer,  _
                    ByVal R1R2 As Integer,  _
                    ByVal SIFRA_OPCINE As String,  _
                    ByVal NAZIV_OPCINE As String,  _
                    ByVal SIFRA_ZUPANIJE As String,  _
                    ByVal ZUPANIJA As String,  _
                    ByVal SIFRA_IPU As String,  _
                    ByVal NAZIV_IPU As String,  _
                    ByVal REGOS_SIFRA_OBVEZNIKA As String,  _
                    ByVal ULICA As String,  _
                    ByVal MJESTO As String,  _
                    ByVal POSTA As String,  _
                    ByVal NAZIV_DRZAVE As String,  _
                    ByVal TELEFON As String,  _
                    ByVal REKLAMTEL As String,  _
                    ByVal REKLAMOSOB As String,  _
                    ByVal FAX As String,  _
                    ByVal MOBITEL As String,  _
                    ByVal WWW As String,  _
                    ByVal E_MAIL As String,  _
                    ByVal BANKA As String,  _
                    ByVal POSLOVNI_RACUN As String,  _
                    ByVal BANKA_2 As String,  _
                    ByVal POSLOVNI_RACUN_2 As String,  _
                    ByVal BANKA_3 As String,  _
                    ByVal POSLOVNI_RACUN_3 As String,  _
                    ByVal KNJIZENJEUNAPRIJED As Integer,  _
                    ByVal KNJIZENJEUNATRAG As Integer,  _
                    ByVal LOGOTIP() As Byte,  _
                    ByVal KONTNI_PLAN As String,  _
                    ByVal USERCREATED As String,  _
                    ByVal DATECREATED As Date,  _
                    ByVal USERMODIFIED As String,  _
                    ByVal DATEMODIFIED As Date,  _
                    ByVal DRZAVA_KOD2 As String,  _
                    ByVal DRZAVA_KOD3 As String,  _
                    ByVal DRZAVA_CARINSKI_KOD As String,  _
                    ByVal BANKA_ULICA As String,  _
                    ByVal BANKA_MJESTO As String,  _
                    ByVal BANKA_POSTA As String,  _
                    ByVal BANKA_BIC As String,  _
                    ByVal BANKA_2_ULICA As String,  _
                    ByVal BANKA_2_MJESTO As String,  _
                    ByVal BANKA_2_POSTA As String,  _
                    ByVal BANKA_2_BIC As String,  _
                    ByVal BANKA_3_ULICA As String,  _
                    ByVal BANKA_3_MJESTO As String,  _
                    ByVal BANKA_3_POSTA As String,  _
                    ByVal BANKA_3_BIC As String,  _
                    ByVal EDOK_NAZIV As String,  _
                    ByVal EDOK_NAZIV_2 As String,  _
                    ByVal EDOK_MB As String,  _
                    ByVal EDOK_OIB As String,  _
                    ByVal EDOK_ULICA As String,  _
                    ByVal EDOK_POSTA As String,  _
                    ByVal EDOK_MJESTO As String,  _
                    ByVal EDOK_TELEFON As String,  _
                    ByVal EDOK_FAX As String,  _
                    ByVal EDOK_WWW As String,  _
                    ByVal EDOK_E_MAIL As String,  _
                    ByVal EDOK_KONTAKT As String) As KOMITENTIGODINERow
            Dim rowKOMITENTIGODINERow As KOMITENTIGODINERow = CType(Me.NewRow,KOMITENTIGODINERow)
            Dim columnValuesArray() As Object = New Object() {DATUMPG_OD, DATUMPG_DO, Nothing, KOMITENTID, KOMITENT, KOMITENT_2, GODINA, DATABASENAME, NEAKTIVAN, VRSTA_SUBJEKTA, MB, POREZNI_BROJ, OIB, OVLASTENA_OSOBA, DJELATNOST, SIFRA_DJELATNOSTI, REGBROJMIO, REGBROJZO, VLASNISTVO, R1R2, SIFRA_OPCINE, NAZIV_OPCINE, SIFRA_ZUPANIJE, ZUPANIJA, SIFRA_IPU, NAZIV_IPU, REGOS_SIFRA_OBVEZNIKA, ULICA, MJESTO, POSTA, NAZIV_DRZAVE, TELEFON, REKLAMTEL, REKLAMOSOB, FAX, MOBITEL, WWW, E_MAIL, BANKA, POSLOVNI_RACUN, BANKA_2, POSLOVNI_RACUN_2, BANKA_3, POSLOVNI_RACUN_3, KNJIZENJEUNAPRIJED, KNJIZENJEUNATRAG, LOGOTIP, KONTNI_PLAN, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED, DRZAVA_KOD2, DRZAVA_KOD3, DRZAVA_CARINSKI_KOD, BANKA_ULICA, BANKA_MJESTO, BANKA_POSTA, BANKA_BIC, BANKA_2_ULICA, BANKA_2_MJESTO, BANKA_2_POSTA, BANKA_2_BIC, BANKA_3_ULICA, BANKA_3_MJESTO, BANKA_3_POSTA, BANKA_3_BIC, EDOK_NAZIV, EDOK_NAZIV_2, EDOK_MB, EDOK_OIB, EDOK_ULICA, EDOK_POSTA, EDOK_MJESTO, EDOK_TELEFON, EDOK_FAX, EDOK_WWW, EDOK_E_MAIL, EDOK_KONTAKT}
            rowKOMITENTIGODINERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKOMITENTIGODINERow)
            Return rowKOMITENTIGODINERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCID(ByVal CID As Integer) As KOMITENTIGODINERow
            Return CType(Me.Rows.Find(New Object() {CID}),KOMITENTIGODINERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KOMITENTIGODINEDataTable = CType(MyBase.Clone,KOMITENTIGODINEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KOMITENTIGODINEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDATUMPG_OD = MyBase.Columns("DATUMPG_OD")
            Me.columnDATUMPG_DO = MyBase.Columns("DATUMPG_DO")
            Me.columnCID = MyBase.Columns("CID")
            Me.columnKOMITENTID = MyBase.Columns("KOMITENTID")
            Me.columnKOMITENT = MyBase.Columns("KOMITENT")
            Me.columnKOMITENT_2 = MyBase.Columns("KOMITENT_2")
            Me.columnGODINA = MyBase.Columns("GODINA")
            Me.columnDATABASENAME = MyBase.Columns("DATABASENAME")
            Me.columnNEAKTIVAN = MyBase.Columns("NEAKTIVAN")
            Me.columnVRSTA_SUBJEKTA = MyBase.Columns("VRSTA_SUBJEKTA")
            Me.columnMB = MyBase.Columns("MB")
            Me.columnPOREZNI_BROJ = MyBase.Columns("POREZNI_BROJ")
            Me.columnOIB = MyBase.Columns("OIB")
            Me.columnOVLASTENA_OSOBA = MyBase.Columns("OVLASTENA_OSOBA")
            Me.columnDJELATNOST = MyBase.Columns("DJELATNOST")
            Me.columnSIFRA_DJELATNOSTI = MyBase.Columns("SIFRA_DJELATNOSTI")
            Me.columnREGBROJMIO = MyBase.Columns("REGBROJMIO")
            Me.columnREGBROJZO = MyBase.Columns("REGBROJZO")
            Me.columnVLASNISTVO = MyBase.Columns("VLASNISTVO")
            Me.columnR1R2 = MyBase.Columns("R1R2")
            Me.columnSIFRA_OPCINE = MyBase.Columns("SIFRA_OPCINE")
            Me.columnNAZIV_OPCINE = MyBase.Columns("NAZIV_OPCINE")
            Me.columnSIFRA_ZUPANIJE = MyBase.Columns("SIFRA_ZUPANIJE")
            Me.columnZUPANIJA = MyBase.Columns("ZUPANIJA")
            Me.columnSIFRA_IPU = MyBase.Columns("SIFRA_IPU")
            Me.columnNAZIV_IPU = MyBase.Columns("NAZIV_IPU")
            Me.columnREGOS_SIFRA_OBVEZNIKA = MyBase.Columns("REGOS_SIFRA_OBVEZNIKA")
            Me.columnULICA = MyBase.Columns("ULICA")
            Me.columnMJESTO = MyBase.Columns("MJESTO")
            Me.columnPOSTA = MyBase.Columns("POSTA")
            Me.columnNAZIV_DRZAVE = MyBase.Columns("NAZIV_DRZAVE")
            Me.columnTELEFON = MyBase.Columns("TELEFON")
            Me.columnREKLAMTEL = MyBase.Columns("REKLAMTEL")
            Me.columnREKLAMOSOB = MyBase.Columns("REKLAMOSOB")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnMOBITEL = MyBase.Columns("MOBITEL")
            Me.columnWWW = MyBase.Columns("WWW")
            Me.columnE_MAIL = MyBase.Columns("E_MAIL")
            Me.columnBANKA = MyBase.Columns("BANKA")
            Me.columnPOSLOVNI_RACUN = MyBase.Columns("POSLOVNI_RACUN")
            Me.columnBANKA_2 = MyBase.Columns("BANKA_2")
            Me.columnPOSLOVNI_RACUN_2 = MyBase.Columns("POSLOVNI_RACUN_2")
            Me.columnBANKA_3 = MyBase.Columns("BANKA_3")
            Me.columnPOSLOVNI_RACUN_3 = MyBase.Columns("POSLOVNI_RACUN_3")
            Me.columnKNJIZENJEUNAPRIJED = MyBase.Columns("KNJIZENJEUNAPRIJED")
            Me.columnKNJIZENJEUNATRAG = MyBase.Columns("KNJIZENJEUNATRAG")
            Me.columnLOGOTIP = MyBase.Columns("LOGOTIP")
            Me.columnKONTNI_PLAN = MyBase.Columns("KONTNI_PLAN")
            Me.columnUSERCREATED = MyBase.Columns("USERCREATED")
            Me.columnDATECREATED = MyBase.Columns("DATECREATED")
            Me.columnUSERMODIFIED = MyBase.Columns("USERMODIFIED")
            Me.columnDATEMODIFIED = MyBase.Columns("DATEMODIFIED")
            Me.columnDRZAVA_KOD2 = MyBase.Columns("DRZAVA_KOD2")
            Me.columnDRZAVA_KOD3 = MyBase.Columns("DRZAVA_KOD3")
            Me.columnDRZAVA_CARINSKI_KOD = MyBase.Columns("DRZAVA_CARINSKI_KOD")
            Me.columnBANKA_ULICA = MyBase.Columns("BANKA_ULICA")
            Me.columnBANKA_MJESTO = MyBase.Columns("BANKA_MJESTO")
            Me.columnBANKA_POSTA = MyBase.Columns("BANKA_POSTA")
            Me.columnBANKA_BIC = MyBase.Columns("BANKA_BIC")
            Me.columnBANKA_2_ULICA = MyBase.Columns("BANKA_2_ULICA")
            Me.columnBANKA_2_MJESTO = MyBase.Columns("BANKA_2_MJESTO")
            Me.columnBANKA_2_POSTA = MyBase.Columns("BANKA_2_POSTA")
            Me.columnBANKA_2_BIC = MyBase.Columns("BANKA_2_BIC")
            Me.columnBANKA_3_ULICA = MyBase.Columns("BANKA_3_ULICA")
            Me.columnBANKA_3_MJESTO = MyBase.Columns("BANKA_3_MJESTO")
            Me.columnBANKA_3_POSTA = MyBase.Columns("BANKA_3_POSTA")
            Me.columnBANKA_3_BIC = MyBase.Columns("BANKA_3_BIC")
            Me.columnEDOK_NAZIV = MyBase.Columns("EDOK_NAZIV")
            Me.columnEDOK_NAZIV_2 = MyBase.Columns("EDOK_NAZIV_2")
            Me.columnEDOK_MB = MyBase.Columns("EDOK_MB")
            Me.columnEDOK_OIB = MyBase.Columns("EDOK_OIB")
            Me.columnEDOK_ULICA = MyBase.Columns("EDOK_ULICA")
            Me.columnEDOK_POSTA = MyBase.Columns("EDOK_POSTA")
            Me.columnEDOK_MJESTO = MyBase.Columns("EDOK_MJESTO")
            Me.columnEDOK_TELEFON = MyBase.Columns("EDOK_TELEFON")
            Me.columnEDOK_FAX = MyBase.Columns("EDOK_FAX")
            Me.columnEDOK_WWW = MyBase.Columns("EDOK_WWW")
            Me.columnEDOK_E_MAIL = MyBase.Columns("EDOK_E_MAIL")
            Me.columnEDOK_KONTAKT = MyBase.Columns("EDOK_KONTAKT")
        End Sub
        
    End Class
    
End Class
