Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VPIZLAZI_STADataTable
        Inherits Global.System.Data.TypedTableBase(Of VPIZLAZI_STARow)
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnPARENT_CID As Global.System.Data.DataColumn
        
        Private columnARTIKL_CID As Global.System.Data.DataColumn
        
        Private columnARTIKL_SIFRA As Global.System.Data.DataColumn
        
        Private columnARTIKL_BARCODE As Global.System.Data.DataColumn
        
        Private columnARTIKL_KATBROJ As Global.System.Data.DataColumn
        
        Private columnARTIKL_KATNAZIV As Global.System.Data.DataColumn
        
        Private columnARTIKL_NAZIV As Global.System.Data.DataColumn
        
        Private columnARTIKL_OPIS As Global.System.Data.DataColumn
        
        Private columnARTIKL_MJERA_U_VPMJERI As Global.System.Data.DataColumn
        
        Private columnARTIKL_MJERA As Global.System.Data.DataColumn
        
        Private columnARTIKL_VPMJERA As Global.System.Data.DataColumn
        
        Private columnARTIKL_LOKACIJA As Global.System.Data.DataColumn
        
        Private columnARTIKL_DOD_OPIS As Global.System.Data.DataColumn
        
        Private columnARTIKL_CUSTOM_SIFRA As Global.System.Data.DataColumn
        
        Private columnARTIKL_OSTALI_PODACI As Global.System.Data.DataColumn
        
        Private columnARTIKL_TRMJERA As Global.System.Data.DataColumn
        
        Private columnARTIKL_MJERA_U_TRMJERI As Global.System.Data.DataColumn
        
        Private columnARTIKL_AMBALAZA_SIFRA As Global.System.Data.DataColumn
        
        Private columnARTIKL_AMBALAZA_NAZIV As Global.System.Data.DataColumn
        
        Private columnARTIKL_TEZINA_BRUTO As Global.System.Data.DataColumn
        
        Private columnARTIKL_TEZINA_NETO As Global.System.Data.DataColumn
        
        Private columnARTIKL_DUZINA As Global.System.Data.DataColumn
        
        Private columnARTIKL_SIRINA As Global.System.Data.DataColumn
        
        Private columnARTIKL_VISINA As Global.System.Data.DataColumn
        
        Private columnARTIKL_UPUTA As Global.System.Data.DataColumn
        
        Private columnARTIKL_VOLUMEN As Global.System.Data.DataColumn
        
        Private columnARTIKL_JAMSTVO As Global.System.Data.DataColumn
        
        Private columnARTIKL_JAMSTVENI_ROK As Global.System.Data.DataColumn
        
        Private columnARTIKL_SERVISNI_INTERVAL As Global.System.Data.DataColumn
        
        Private columnPODGRUPA As Global.System.Data.DataColumn
        
        Private columnGRUPA As Global.System.Data.DataColumn
        
        Private columnKOLICINA As Global.System.Data.DataColumn
        
        Private columnSERIJSKI_BROJ As Global.System.Data.DataColumn
        
        Private columnREZERVACIJA As Global.System.Data.DataColumn
        
        Private columnREALIZIRANO As Global.System.Data.DataColumn
        
        Private columnISPORUCENO As Global.System.Data.DataColumn
        
        Private columnFPCBOD As Global.System.Data.DataColumn
        
        Private columnCIJENA As Global.System.Data.DataColumn
        
        Private columnCIJENA_BOD As Global.System.Data.DataColumn
        
        Private columnFPC As Global.System.Data.DataColumn
        
        Private columnFPW As Global.System.Data.DataColumn
        
        Private columnRABAT_A As Global.System.Data.DataColumn
        
        Private columnRABAT_A_KOMAD As Global.System.Data.DataColumn
        
        Private columnRABAT_A_IZNOS As Global.System.Data.DataColumn
        
        Private columnRABAT_B As Global.System.Data.DataColumn
        
        Private columnRABAT_B_KOMAD As Global.System.Data.DataColumn
        
        Private columnRABAT_B_IZNOS As Global.System.Data.DataColumn
        
        Private columnPC As Global.System.Data.DataColumn
        
        Private columnPW As Global.System.Data.DataColumn
        
        Private columnPDV_CID As Global.System.Data.DataColumn
        
        Private columnPDV_SIFRA As Global.System.Data.DataColumn
        
        Private columnPDV_STOPA As Global.System.Data.DataColumn
        
        Private columnPOVRATNA_NAKNADA As Global.System.Data.DataColumn
        
        Private columnSKLADISTE_CID As Global.System.Data.DataColumn
        
        Private columnSKLADISTE_SIFRA As Global.System.Data.DataColumn
        
        Private columnISPISANO As Global.System.Data.DataColumn
        
        Private columnPONUDA_STAVKA_CID As Global.System.Data.DataColumn
        
        Private columnPONUDA_STAVKA_BROJ As Global.System.Data.DataColumn
        
        Private columnNARUDZBA_STAVKA_CID As Global.System.Data.DataColumn
        
        Private columnNARUDZBA_STAVKA_BROJ As Global.System.Data.DataColumn
        
        Private columnVEZA_ARTIKLI_CID As Global.System.Data.DataColumn
        
        Private columnSLIKA As Global.System.Data.DataColumn
        
        Private columnSLIKA_IZBOR As Global.System.Data.DataColumn
        
        Private columnKODNA_ZAMJENA As Global.System.Data.DataColumn
        
        Private columnIMPORT_ID As Global.System.Data.DataColumn
        
        Private columnREPLICATION_ID As Global.System.Data.DataColumn
        
        Private columnPARENT_REPLICATION_ID As Global.System.Data.DataColumn
        
        Private columnUSERCREATED As Global.System.Data.DataColumn
        
        Private columnDATECREATED As Global.System.Data.DataColumn
        
        Private columnUSERMODIFIED As Global.System.Data.DataColumn
        
        Private columnDATEMODIFIED As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VPIZLAZI_STARowChanging As VPIZLAZI_STARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VPIZLAZI_STARowChanged As VPIZLAZI_STARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VPIZLAZI_STARowDeleting As VPIZLAZI_STARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VPIZLAZI_STARowDeleted As VPIZLAZI_STARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVPIZLAZI_STARow(ByVal row As VPIZLAZI_STARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVPIZLAZI_STARow(ByVal CID As Integer, ByVal PARENT_CID As Integer, ByVal ARTIKL_CID As Integer, ByVal ARTIKL_SIFRA As String, ByVal ARTIKL_BARCODE As String, ByVal ARTIKL_KATBROJ As String, ByVal ARTIKL_KATNAZIV As String, ByVal ARTIKL_NAZIV As String, ByVal ARTIKL_OPIS As String, ByVal ARTIKL_MJERA_U_VPMJERI As Decimal, ByVal ARTIKL_MJERA As String, ByVal ARTIKL_VPMJERA As String, ByVal ARTIKL_LOKACIJA As String, ByVal ARTIKL_DOD_OPIS As String, ByVal ARTIKL_CUSTOM_SIFRA As String, ByVal ARTIKL_OSTALI_PODACI As String, ByVal ARTIKL_TRMJERA As String, ByVal ARTIKL_MJERA_U_TRMJERI As Decimal, ByVal ARTIKL_AMBALAZA_SIFRA As String, ByVal ARTIKL_AMBALAZA_NAZIV As String, ByVal ARTIKL_TEZINA_BRUTO As Decimal, ByVal ARTIKL_TEZINA_NETO As Decimal, ByVal ARTIKL_DUZINA As Decimal, ByVal ARTIKL_SIRINA As Decimal, ByVal ARTIKL_VISINA As Decimal, ByVal ARTIKL_UPUTA As String, ByVal ARTIKL_VOLUMEN As Decimal, ByVal ARTIKL_JAMSTVO As String, ByVal ARTIKL_JAMSTVENI_ROK As Integer, ByVal ARTIKL_SERVISNI_INTERVAL As Integer, ByVal PODGRUPA As String, ByVal GRUPA As String, ByVal KOLICINA As Decimal, ByVal SERIJSKI_BROJ As String, ByVal REZERVACIJA As Boolean, ByVal REALIZIRANO As Decimal, ByVal ISPORUCENO As Integer, ByVal FPCBOD As Decimal, ByVal CIJENA As Decimal, ByVal CIJENA_BOD As Decimal, ByVal FPC As Decimal, ByVal FPW As Decimal, ByVal RABAT_A As Decimal, ByVal RABAT_A_KOMAD As Decimal, ByVal RABAT_A_IZNOS As Decimal, ByVal RABAT_B As Decimal, ByVal RABAT_B_KOMAD As Decimal, ByVal RABAT_B_IZNOS As Decimal, ByVal PC As Decimal, ByVal PW As Decimal, ByVal PDV_CID As Integer, ByVal PDV_SIFRA As String, ByVal PDV_STOPA As Decimal, ByVal POVRATNA_NAKNADA As Decimal, ByVal SKLADISTE_CID As Integer, ByVal SKLADISTE_SIFRA As String, ByVal ISPISANO As Boolean, ByVal PONUDA_STAVKA_CID As Integer, ByVal PONUDA_STAVKA_BROJ As Integer, ByVal NARUDZBA_STAVKA_CID As Integer, ByVal NARUDZBA_STAVKA_BROJ As Integer, ByVal SLIKA() As Byte, ByVal SLIKA_IZBOR As String, ByVal KODNA_ZAMJENA As String, ByVal IMPORT_ID As String, ByVal REPLICATION_ID As Global.System.Guid, ByVal PARENT_REPLICATION_ID As Global.System.Guid, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date) As VPIZLAZI_STARow
            Dim rowVPIZLAZI_STARow As VPIZLAZI_STARow = CType(Me.NewRow,VPIZLAZI_STARow)
            Dim columnValuesArray() As Object = New Object() {CID, PARENT_CID, ARTIKL_CID, ARTIKL_SIFRA, ARTIKL_BARCODE, ARTIKL_KATBROJ, ARTIKL_KATNAZIV, ARTIKL_NAZIV, ARTIKL_OPIS, ARTIKL_MJERA_U_VPMJERI, ARTIKL_MJERA, ARTIKL_VPMJERA, ARTIKL_LOKACIJA, ARTIKL_DOD_OPIS, ARTIKL_CUSTOM_SIFRA, ARTIKL_OSTALI_PODACI, ARTIKL_TRMJERA, ARTIKL_MJERA_U_TRMJERI, ARTIKL_AMBALAZA_SIFRA, ARTIKL_AMBALAZA_NAZIV, ARTIKL_TEZINA_BRUTO, ARTIKL_TEZINA_NETO, ARTIKL_DUZINA, ARTIKL_SIRINA, ARTIKL_VISINA, ARTIKL_UPUTA, ARTIKL_VOLUMEN, ARTIKL_JAMSTVO, ARTIKL_JAMSTVENI_ROK, ARTIKL_SERVISNI_INTERVAL, PODGRUPA, GRUPA, KOLICINA, SERIJSKI_BROJ, REZERVACIJA, REALIZIRANO, ISPORUCENO, FPCBOD, CIJENA, CIJENA_BOD, FPC, FPW, RABAT_A, RABAT_A_KOMAD, RABAT_A_IZNOS, RABAT_B, RABAT_B_KOMAD, RABAT_B_IZNOS, PC, PW, PDV_CID, PDV_SIFRA, PDV_STOPA, POVRATNA_NAKNADA, SKLADISTE_CID, SKLADISTE_SIFRA, ISPISANO, PONUDA_STAVKA_CID, PONUDA_STAVKA_BROJ, NARUDZBA_STAVKA_CID, NARUDZBA_STAVKA_BROJ, Nothing, SLIKA, SLIKA_IZBOR, KODNA_ZAMJENA, IMPORT_ID, REPLICATION_ID, PARENT_REPLICATION_ID, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED}
            rowVPIZLAZI_STARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVPIZLAZI_STARow)
            Return rowVPIZLAZI_STARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VPIZLAZI_STADataTable = CType(MyBase.Clone,VPIZLAZI_STADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VPIZLAZI_STADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCID = MyBase.Columns("CID")
            Me.columnPARENT_CID = MyBase.Columns("PARENT_CID")
            Me.columnARTIKL_CID = MyBase.Columns("ARTIKL_CID")
            Me.columnARTIKL_SIFRA = MyBase.Columns("ARTIKL_SIFRA")
            Me.columnARTIKL_BARCODE = MyBase.Columns("ARTIKL_BARCODE")
            Me.columnARTIKL_KATBROJ = MyBase.Columns("ARTIKL_KATBROJ")
            Me.columnARTIKL_KATNAZIV = MyBase.Columns("ARTIKL_KATNAZIV")
            Me.columnARTIKL_NAZIV = MyBase.Columns("ARTIKL_NAZIV")
            Me.columnARTIKL_OPIS = MyBase.Columns("ARTIKL_OPIS")
            Me.columnARTIKL_MJERA_U_VPMJERI = MyBase.Columns("ARTIKL_MJERA_U_VPMJERI")
            Me.columnARTIKL_MJERA = MyBase.Columns("ARTIKL_MJERA")
            Me.columnARTIKL_VPMJERA = MyBase.Columns("ARTIKL_VPMJERA")
            Me.columnARTIKL_LOKACIJA = MyBase.Columns("ARTIKL_LOKACIJA")
            Me.columnARTIKL_DOD_OPIS = MyBase.Columns("ARTIKL_DOD_OPIS")
            Me.columnARTIKL_CUSTOM_SIFRA = MyBase.Columns("ARTIKL_CUSTOM_SIFRA")
            Me.columnARTIKL_OSTALI_PODACI = MyBase.Columns("ARTIKL_OSTALI_PODACI")
            Me.columnARTIKL_TRMJERA = MyBase.Columns("ARTIKL_TRMJERA")
            Me.columnARTIKL_MJERA_U_TRMJERI = MyBase.Columns("ARTIKL_MJERA_U_TRMJERI")
            Me.columnARTIKL_AMBALAZA_SIFRA = MyBase.Columns("ARTIKL_AMBALAZA_SIFRA")
            Me.columnARTIKL_AMBALAZA_NAZIV = MyBase.Columns("ARTIKL_AMBALAZA_NAZIV")
            Me.columnARTIKL_TEZINA_BRUTO = MyBase.Columns("ARTIKL_TEZINA_BRUTO")
            Me.columnARTIKL_TEZINA_NETO = MyBase.Columns("ARTIKL_TEZINA_NETO")
            Me.columnARTIKL_DUZINA = MyBase.Columns("ARTIKL_DUZINA")
            Me.columnARTIKL_SIRINA = MyBase.Columns("ARTIKL_SIRINA")
            Me.columnARTIKL_VISINA = MyBase.Columns("ARTIKL_VISINA")
            Me.columnARTIKL_UPUTA = MyBase.Columns("ARTIKL_UPUTA")
            Me.columnARTIKL_VOLUMEN = MyBase.Columns("ARTIKL_VOLUMEN")
            Me.columnARTIKL_JAMSTVO = MyBase.Columns("ARTIKL_JAMSTVO")
            Me.columnARTIKL_JAMSTVENI_ROK = MyBase.Columns("ARTIKL_JAMSTVENI_ROK")
            Me.columnARTIKL_SERVISNI_INTERVAL = MyBase.Columns("ARTIKL_SERVISNI_INTERVAL")
            Me.columnPODGRUPA = MyBase.Columns("PODGRUPA")
            Me.columnGRUPA = MyBase.Columns("GRUPA")
            Me.columnKOLICINA = MyBase.Columns("KOLICINA")
            Me.columnSERIJSKI_BROJ = MyBase.Columns("SERIJSKI_BROJ")
            Me.columnREZERVACIJA = MyBase.Columns("REZERVACIJA")
            Me.columnREALIZIRANO = MyBase.Columns("REALIZIRANO")
            Me.columnISPORUCENO = MyBase.Columns("ISPORUCENO")
            Me.columnFPCBOD = MyBase.Columns("FPCBOD")
            Me.columnCIJENA = MyBase.Columns("CIJENA")
            Me.columnCIJENA_BOD = MyBase.Columns("CIJENA_BOD")
            Me.columnFPC = MyBase.Columns("FPC")
            Me.columnFPW = MyBase.Columns("FPW")
            Me.columnRABAT_A = MyBase.Columns("RABAT_A")
            Me.columnRABAT_A_KOMAD = MyBase.Columns("RABAT_A_KOMAD")
            Me.columnRABAT_A_IZNOS = MyBase.Columns("RABAT_A_IZNOS")
            Me.columnRABAT_B = MyBase.Columns("RABAT_B")
            Me.columnRABAT_B_KOMAD = MyBase.Columns("RABAT_B_KOMAD")
            Me.columnRABAT_B_IZNOS = MyBase.Columns("RABAT_B_IZNOS")
            Me.columnPC = MyBase.Columns("PC")
            Me.columnPW = MyBase.Columns("PW")
            Me.columnPDV_CID = MyBase.Columns("PDV_CID")
            Me.columnPDV_SIFRA = MyBase.Columns("PDV_SIFRA")
            Me.columnPDV_STOPA = MyBase.Columns("PDV_STOPA")
            Me.columnPOVRATNA_NAKNADA = MyBase.Columns("POVRATNA_NAKNADA")
            Me.columnSKLADISTE_CID = MyBase.Columns("SKLADISTE_CID")
            Me.columnSKLADISTE_SIFRA = MyBase.Columns("SKLADISTE_SIFRA")
            Me.columnISPISANO = MyBase.Columns("ISPISANO")
            Me.columnPONUDA_STAVKA_CID = MyBase.Columns("PONUDA_STAVKA_CID")
            Me.columnPONUDA_STAVKA_BROJ = MyBase.Columns("PONUDA_STAVKA_BROJ")
            Me.columnNARUDZBA_STAVKA_CID = MyBase.Columns("NARUDZBA_STAVKA_CID")
            Me.columnNARUDZBA_STAVKA_BROJ = MyBase.Columns("NARUDZBA_STAVKA_BROJ")
            Me.columnVEZA_ARTIKLI_CID = MyBase.Columns("VEZA_ARTIKLI_CID")
            Me.columnSLIKA = MyBase.Columns("SLIKA")
            Me.columnSLIKA_IZBOR = MyBase.Columns("SLIKA_IZBOR")
            Me.columnKODNA_ZAMJENA = MyBase.Columns("KODNA_ZAMJENA")
            Me.columnIMPORT_ID = MyBase.Columns("IMPORT_ID")
            Me.columnREPLICATION_ID = MyBase.Columns("REPLICATION_ID")
            Me.columnPARENT_REPLICATION_ID = MyBase.Columns("PARENT_REPLICATION_ID")
            Me.columnUSERCREATED = MyBase.Columns("USERCREATED")
            Me.columnDATECREATED = MyBase.Columns("DATECREATED")
            Me.columnUSERMODIFIED = MyBase.Columns("USERMODIFIED")
            Me.columnDATEMODIFIED = MyBase.Columns("DATEMODIFIED")
        End Sub
        
    End Class
    
End Class
