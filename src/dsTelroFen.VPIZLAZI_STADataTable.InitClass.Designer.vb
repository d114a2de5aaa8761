Option Strict Off
Option Explicit On

Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VPIZLAZI_STADataTable
        Inherits Global.System.Data.TypedTableBase(Of VPIZLAZI_STARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCID = New Global.System.Data.DataColumn("CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCID)
            Me.columnPARENT_CID = New Global.System.Data.DataColumn("PARENT_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_CID)
            Me.columnARTIKL_CID = New Global.System.Data.DataColumn("ARTIKL_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_CID)
            Me.columnARTIKL_SIFRA = New Global.System.Data.DataColumn("ARTIKL_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_SIFRA)
            Me.columnARTIKL_BARCODE = New Global.System.Data.DataColumn("ARTIKL_BARCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_BARCODE)
            Me.columnARTIKL_KATBROJ = New Global.System.Data.DataColumn("ARTIKL_KATBROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_KATBROJ)
            Me.columnARTIKL_KATNAZIV = New Global.System.Data.DataColumn("ARTIKL_KATNAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_KATNAZIV)
            Me.columnARTIKL_NAZIV = New Global.System.Data.DataColumn("ARTIKL_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_NAZIV)
            Me.columnARTIKL_OPIS = New Global.System.Data.DataColumn("ARTIKL_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_OPIS)
            Me.columnARTIKL_MJERA_U_VPMJERI = New Global.System.Data.DataColumn("ARTIKL_MJERA_U_VPMJERI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_MJERA_U_VPMJERI)
            Me.columnARTIKL_MJERA = New Global.System.Data.DataColumn("ARTIKL_MJERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_MJERA)
            Me.columnARTIKL_VPMJERA = New Global.System.Data.DataColumn("ARTIKL_VPMJERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_VPMJERA)
            Me.columnARTIKL_LOKACIJA = New Global.System.Data.DataColumn("ARTIKL_LOKACIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_LOKACIJA)
            Me.columnARTIKL_DOD_OPIS = New Global.System.Data.DataColumn("ARTIKL_DOD_OPIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_DOD_OPIS)
            Me.columnARTIKL_CUSTOM_SIFRA = New Global.System.Data.DataColumn("ARTIKL_CUSTOM_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_CUSTOM_SIFRA)
            Me.columnARTIKL_OSTALI_PODACI = New Global.System.Data.DataColumn("ARTIKL_OSTALI_PODACI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_OSTALI_PODACI)
            Me.columnARTIKL_TRMJERA = New Global.System.Data.DataColumn("ARTIKL_TRMJERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_TRMJERA)
            Me.columnARTIKL_MJERA_U_TRMJERI = New Global.System.Data.DataColumn("ARTIKL_MJERA_U_TRMJERI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_MJERA_U_TRMJERI)
            Me.columnARTIKL_AMBALAZA_SIFRA = New Global.System.Data.DataColumn("ARTIKL_AMBALAZA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_AMBALAZA_SIFRA)
            Me.columnARTIKL_AMBALAZA_NAZIV = New Global.System.Data.DataColumn("ARTIKL_AMBALAZA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_AMBALAZA_NAZIV)
            Me.columnARTIKL_TEZINA_BRUTO = New Global.System.Data.DataColumn("ARTIKL_TEZINA_BRUTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_TEZINA_BRUTO)
            Me.columnARTIKL_TEZINA_NETO = New Global.System.Data.DataColumn("ARTIKL_TEZINA_NETO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_TEZINA_NETO)
            Me.columnARTIKL_DUZINA = New Global.System.Data.DataColumn("ARTIKL_DUZINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_DUZINA)
            Me.columnARTIKL_SIRINA = New Global.System.Data.DataColumn("ARTIKL_SIRINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_SIRINA)
            Me.columnARTIKL_VISINA = New Global.System.Data.DataColumn("ARTIKL_VISINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_VISINA)
            Me.columnARTIKL_UPUTA = New Global.System.Data.DataColumn("ARTIKL_UPUTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_UPUTA)
            Me.columnARTIKL_VOLUMEN = New Global.System.Data.DataColumn("ARTIKL_VOLUMEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_VOLUMEN)
            Me.columnARTIKL_JAMSTVO = New Global.System.Data.DataColumn("ARTIKL_JAMSTVO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_JAMSTVO)
            Me.columnARTIKL_JAMSTVENI_ROK = New Global.System.Data.DataColumn("ARTIKL_JAMSTVENI_ROK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_JAMSTVENI_ROK)
            Me.columnARTIKL_SERVISNI_INTERVAL = New Global.System.Data.DataColumn("ARTIKL_SERVISNI_INTERVAL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTIKL_SERVISNI_INTERVAL)
            Me.columnPODGRUPA = New Global.System.Data.DataColumn("PODGRUPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPODGRUPA)
            Me.columnGRUPA = New Global.System.Data.DataColumn("GRUPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA)
            Me.columnKOLICINA = New Global.System.Data.DataColumn("KOLICINA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOLICINA)
            Me.columnSERIJSKI_BROJ = New Global.System.Data.DataColumn("SERIJSKI_BROJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIJSKI_BROJ)
            Me.columnREZERVACIJA = New Global.System.Data.DataColumn("REZERVACIJA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREZERVACIJA)
            Me.columnREALIZIRANO = New Global.System.Data.DataColumn("REALIZIRANO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREALIZIRANO)
            Me.columnISPORUCENO = New Global.System.Data.DataColumn("ISPORUCENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISPORUCENO)
            Me.columnFPCBOD = New Global.System.Data.DataColumn("FPCBOD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPCBOD)
            Me.columnCIJENA = New Global.System.Data.DataColumn("CIJENA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIJENA)
            Me.columnCIJENA_BOD = New Global.System.Data.DataColumn("CIJENA_BOD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIJENA_BOD)
            Me.columnFPC = New Global.System.Data.DataColumn("FPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPC)
            Me.columnFPW = New Global.System.Data.DataColumn("FPW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPW)
            Me.columnRABAT_A = New Global.System.Data.DataColumn("RABAT_A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT_A)
            Me.columnRABAT_A_KOMAD = New Global.System.Data.DataColumn("RABAT_A_KOMAD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT_A_KOMAD)
            Me.columnRABAT_A_IZNOS = New Global.System.Data.DataColumn("RABAT_A_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT_A_IZNOS)
            Me.columnRABAT_B = New Global.System.Data.DataColumn("RABAT_B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT_B)
            Me.columnRABAT_B_KOMAD = New Global.System.Data.DataColumn("RABAT_B_KOMAD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT_B_KOMAD)
            Me.columnRABAT_B_IZNOS = New Global.System.Data.DataColumn("RABAT_B_IZNOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT_B_IZNOS)
            Me.columnPC = New Global.System.Data.DataColumn("PC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC)
            Me.columnPW = New Global.System.Data.DataColumn("PW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPW)
            Me.columnPDV_CID = New Global.System.Data.DataColumn("PDV_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_CID)
            Me.columnPDV_SIFRA = New Global.System.Data.DataColumn("PDV_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_SIFRA)
            Me.columnPDV_STOPA = New Global.System.Data.DataColumn("PDV_STOPA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV_STOPA)
            Me.columnPOVRATNA_NAKNADA = New Global.System.Data.DataColumn("POVRATNA_NAKNADA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOVRATNA_NAKNADA)
            Me.columnSKLADISTE_CID = New Global.System.Data.DataColumn("SKLADISTE_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKLADISTE_CID)
            Me.columnSKLADISTE_SIFRA = New Global.System.Data.DataColumn("SKLADISTE_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKLADISTE_SIFRA)
            Me.columnISPISANO = New Global.System.Data.DataColumn("ISPISANO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISPISANO)
            Me.columnPONUDA_STAVKA_CID = New Global.System.Data.DataColumn("PONUDA_STAVKA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONUDA_STAVKA_CID)
            Me.columnPONUDA_STAVKA_BROJ = New Global.System.Data.DataColumn("PONUDA_STAVKA_BROJ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONUDA_STAVKA_BROJ)
            Me.columnNARUDZBA_STAVKA_CID = New Global.System.Data.DataColumn("NARUDZBA_STAVKA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUDZBA_STAVKA_CID)
            Me.columnNARUDZBA_STAVKA_BROJ = New Global.System.Data.DataColumn("NARUDZBA_STAVKA_BROJ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNARUDZBA_STAVKA_BROJ)
            Me.columnVEZA_ARTIKLI_CID = New Global.System.Data.DataColumn("VEZA_ARTIKLI_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEZA_ARTIKLI_CID)
            Me.columnSLIKA = New Global.System.Data.DataColumn("SLIKA", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLIKA)
            Me.columnSLIKA_IZBOR = New Global.System.Data.DataColumn("SLIKA_IZBOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLIKA_IZBOR)
            Me.columnKODNA_ZAMJENA = New Global.System.Data.DataColumn("KODNA_ZAMJENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKODNA_ZAMJENA)
            Me.columnIMPORT_ID = New Global.System.Data.DataColumn("IMPORT_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORT_ID)
            Me.columnREPLICATION_ID = New Global.System.Data.DataColumn("REPLICATION_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPLICATION_ID)
            Me.columnPARENT_REPLICATION_ID = New Global.System.Data.DataColumn("PARENT_REPLICATION_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_REPLICATION_ID)
            Me.columnUSERCREATED = New Global.System.Data.DataColumn("USERCREATED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERCREATED)
            Me.columnDATECREATED = New Global.System.Data.DataColumn("DATECREATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATECREATED)
            Me.columnUSERMODIFIED = New Global.System.Data.DataColumn("USERMODIFIED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERMODIFIED)
            Me.columnDATEMODIFIED = New Global.System.Data.DataColumn("DATEMODIFIED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEMODIFIED)
            Me.columnCID.ReadOnly = true
            Me.columnARTIKL_SIFRA.MaxLength = 15
            Me.columnARTIKL_BARCODE.MaxLength = 15
            Me.columnARTIKL_KATBROJ.MaxLength = 15
            Me.columnARTIKL_KATNAZIV.MaxLength = 50
            Me.columnARTIKL_NAZIV.MaxLength = 50
            Me.columnARTIKL_OPIS.AllowDBNull = false
            Me.columnARTIKL_OPIS.MaxLength = 2147483647
            Me.columnARTIKL_MJERA.MaxLength = 15
            Me.columnARTIKL_VPMJERA.MaxLength = 15
            Me.columnARTIKL_LOKACIJA.MaxLength = 15
            Me.columnARTIKL_DOD_OPIS.MaxLength = 2147483647
            Me.columnARTIKL_CUSTOM_SIFRA.MaxLength = 15
            Me.columnARTIKL_OSTALI_PODACI.MaxLength = 2147483647
            Me.columnARTIKL_TRMJERA.MaxLength = 15
            Me.columnARTIKL_AMBALAZA_SIFRA.MaxLength = 15
            Me.columnARTIKL_AMBALAZA_NAZIV.MaxLength = 50
            Me.columnARTIKL_UPUTA.MaxLength = 2147483647
            Me.columnARTIKL_JAMSTVO.MaxLength = 2147483647
            Me.columnPODGRUPA.MaxLength = 50
            Me.columnGRUPA.MaxLength = 50
            Me.columnKOLICINA.AllowDBNull = false
            Me.columnSERIJSKI_BROJ.AllowDBNull = false
            Me.columnSERIJSKI_BROJ.MaxLength = 30
            Me.columnREZERVACIJA.AllowDBNull = false
            Me.columnREALIZIRANO.ReadOnly = true
            Me.columnISPORUCENO.ReadOnly = true
            Me.columnFPCBOD.AllowDBNull = false
            Me.columnCIJENA.AllowDBNull = false
            Me.columnCIJENA_BOD.AllowDBNull = false
            Me.columnFPC.AllowDBNull = false
            Me.columnFPW.AllowDBNull = false
            Me.columnRABAT_A.AllowDBNull = false
            Me.columnRABAT_A_KOMAD.AllowDBNull = false
            Me.columnRABAT_A_IZNOS.AllowDBNull = false
            Me.columnRABAT_B.AllowDBNull = false
            Me.columnRABAT_B_KOMAD.AllowDBNull = false
            Me.columnRABAT_B_IZNOS.AllowDBNull = false
            Me.columnPC.AllowDBNull = false
            Me.columnPW.AllowDBNull = false
            Me.columnPDV_SIFRA.MaxLength = 15
            Me.columnSKLADISTE_SIFRA.AllowDBNull = false
            Me.columnSKLADISTE_SIFRA.MaxLength = 15
            Me.columnISPISANO.AllowDBNull = false
            Me.columnVEZA_ARTIKLI_CID.AutoIncrement = true
            Me.columnVEZA_ARTIKLI_CID.AutoIncrementSeed = -1
            Me.columnVEZA_ARTIKLI_CID.AutoIncrementStep = -1
            Me.columnVEZA_ARTIKLI_CID.ReadOnly = true
            Me.columnSLIKA_IZBOR.AllowDBNull = false
            Me.columnSLIKA_IZBOR.MaxLength = 15
            Me.columnKODNA_ZAMJENA.ReadOnly = true
            Me.columnKODNA_ZAMJENA.MaxLength = 15
            Me.columnIMPORT_ID.AllowDBNull = false
            Me.columnIMPORT_ID.MaxLength = 50
            Me.columnREPLICATION_ID.AllowDBNull = false
            Me.columnPARENT_REPLICATION_ID.AllowDBNull = false
            Me.columnUSERCREATED.AllowDBNull = false
            Me.columnUSERCREATED.MaxLength = 50
            Me.columnDATECREATED.AllowDBNull = false
            Me.columnUSERMODIFIED.AllowDBNull = false
            Me.columnUSERMODIFIED.MaxLength = 50
            Me.columnDATEMODIFIED.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVPIZLAZI_STARow() As VPIZLAZI_STARow
            Return CType(Me.NewRow,VPIZLAZI_STARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VPIZLAZI_STARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VPIZLAZI_STARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VPIZLAZI_STARowChanged(Me, New VPIZLAZI_STARowChangeEvent(CType(e.Row,VPIZLAZI_STARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VPIZLAZI_STARowChanging(Me, New VPIZLAZI_STARowChangeEvent(CType(e.Row,VPIZLAZI_STARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VPIZLAZI_STARowDeleted(Me, New VPIZLAZI_STARowChangeEvent(CType(e.Row,VPIZLAZI_STARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VPIZLAZI_STARowDeleting(Me, New VPIZLAZI_STARowChangeEvent(CType(e.Row,VPIZLAZI_STARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVPIZLAZI_STARow(ByVal row As VPIZLAZI_STARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTelroFen = New dsTelroFen()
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
            attribute2.FixedValue = "VPIZLAZI_STADataTable"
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
    
End Class
