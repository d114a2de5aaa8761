Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PARTNERIDataTable
        Inherits Global.System.Data.TypedTableBase(Of PARTNERIRow)
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnSIFRA As Global.System.Data.DataColumn
        
        Private columnNAZIV As Global.System.Data.DataColumn
        
        Private columnNAZIV2 As Global.System.Data.DataColumn
        
        Private columnAKTIVAN As Global.System.Data.DataColumn
        
        Private columnCLAN_GRUPACIJE As Global.System.Data.DataColumn
        
        Private columnMB As Global.System.Data.DataColumn
        
        Private columnOIB As Global.System.Data.DataColumn
        
        Private columnPDVID As Global.System.Data.DataColumn
        
        Private columnGLN As Global.System.Data.DataColumn
        
        Private columnR1R2 As Global.System.Data.DataColumn
        
        Private columnSTRANAC As Global.System.Data.DataColumn
        
        Private columnPRAVNI_SUBJEKT As Global.System.Data.DataColumn
        
        Private columnADRESA As Global.System.Data.DataColumn
        
        Private columnKVART_CID As Global.System.Data.DataColumn
        
        Private columnKVART_NAZIV As Global.System.Data.DataColumn
        
        Private columnMJESTO_CID As Global.System.Data.DataColumn
        
        Private columnMJESTO As Global.System.Data.DataColumn
        
        Private columnTELEFON As Global.System.Data.DataColumn
        
        Private columnMOBITEL As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnZIRO As Global.System.Data.DataColumn
        
        Private columnBANKA_CID As Global.System.Data.DataColumn
        
        Private columnBANKA_SIFRA As Global.System.Data.DataColumn
        
        Private columnBANKA As Global.System.Data.DataColumn
        
        Private columnKONTAKT As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnWWW As Global.System.Data.DataColumn
        
        Private columnRABAT As Global.System.Data.DataColumn
        
        Private columnMINMARZA As Global.System.Data.DataColumn
        
        Private columnMATRICA_AKTIVNA As Global.System.Data.DataColumn
        
        Private columnODGODA As Global.System.Data.DataColumn
        
        Private columnODGODA_NABAVA As Global.System.Data.DataColumn
        
        Private columnDOZVOLA_KASNJENJA As Global.System.Data.DataColumn
        
        Private columnLIMIT_PLACANJA As Global.System.Data.DataColumn
        
        Private columnTUZENA As Global.System.Data.DataColumn
        
        Private columnPOREZNA_VRSTA As Global.System.Data.DataColumn
        
        Private columnPARENT_PARTNERI_CID As Global.System.Data.DataColumn
        
        Private columnPARENT_PARTNERI_SIFRA As Global.System.Data.DataColumn
        
        Private columnKOMERCIJALIST_CID As Global.System.Data.DataColumn
        
        Private columnKOMERCIJALIST_SIFRA As Global.System.Data.DataColumn
        
        Private columnNAPOMENA As Global.System.Data.DataColumn
        
        Private columnEKSTERNA_SIFRA As Global.System.Data.DataColumn
        
        Private columnKREDITOR As Global.System.Data.DataColumn
        
        Private columnCJENIK_U_BODOVIMA As Global.System.Data.DataColumn
        
        Private columnSTRVALUTA As Global.System.Data.DataColumn
        
        Private columnUSERCREATED As Global.System.Data.DataColumn
        
        Private columnDATECREATED As Global.System.Data.DataColumn
        
        Private columnUSERMODIFIED As Global.System.Data.DataColumn
        
        Private columnDATEMODIFIED As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARTNERIRowChanging As PARTNERIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARTNERIRowChanged As PARTNERIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARTNERIRowDeleting As PARTNERIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARTNERIRowDeleted As PARTNERIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCID(ByVal CID As Integer) As PARTNERIRow
            Return CType(Me.Rows.Find(New Object() {CID}),PARTNERIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PARTNERIDataTable = CType(MyBase.Clone,PARTNERIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PARTNERIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCID = MyBase.Columns("CID")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
            Me.columnNAZIV = MyBase.Columns("NAZIV")
            Me.columnNAZIV2 = MyBase.Columns("NAZIV2")
            Me.columnAKTIVAN = MyBase.Columns("AKTIVAN")
            Me.columnCLAN_GRUPACIJE = MyBase.Columns("CLAN_GRUPACIJE")
            Me.columnMB = MyBase.Columns("MB")
            Me.columnOIB = MyBase.Columns("OIB")
            Me.columnPDVID = MyBase.Columns("PDVID")
            Me.columnGLN = MyBase.Columns("GLN")
            Me.columnR1R2 = MyBase.Columns("R1R2")
            Me.columnSTRANAC = MyBase.Columns("STRANAC")
            Me.columnPRAVNI_SUBJEKT = MyBase.Columns("PRAVNI_SUBJEKT")
            Me.columnADRESA = MyBase.Columns("ADRESA")
            Me.columnKVART_CID = MyBase.Columns("KVART_CID")
            Me.columnKVART_NAZIV = MyBase.Columns("KVART_NAZIV")
            Me.columnMJESTO_CID = MyBase.Columns("MJESTO_CID")
            Me.columnMJESTO = MyBase.Columns("MJESTO")
            Me.columnTELEFON = MyBase.Columns("TELEFON")
            Me.columnMOBITEL = MyBase.Columns("MOBITEL")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnZIRO = MyBase.Columns("ZIRO")
            Me.columnBANKA_CID = MyBase.Columns("BANKA_CID")
            Me.columnBANKA_SIFRA = MyBase.Columns("BANKA_SIFRA")
            Me.columnBANKA = MyBase.Columns("BANKA")
            Me.columnKONTAKT = MyBase.Columns("KONTAKT")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnWWW = MyBase.Columns("WWW")
            Me.columnRABAT = MyBase.Columns("RABAT")
            Me.columnMINMARZA = MyBase.Columns("MINMARZA")
            Me.columnMATRICA_AKTIVNA = MyBase.Columns("MATRICA_AKTIVNA")
            Me.columnODGODA = MyBase.Columns("ODGODA")
            Me.columnODGODA_NABAVA = MyBase.Columns("ODGODA_NABAVA")
            Me.columnDOZVOLA_KASNJENJA = MyBase.Columns("DOZVOLA_KASNJENJA")
            Me.columnLIMIT_PLACANJA = MyBase.Columns("LIMIT_PLACANJA")
            Me.columnTUZENA = MyBase.Columns("TUZENA")
            Me.columnPOREZNA_VRSTA = MyBase.Columns("POREZNA_VRSTA")
            Me.columnPARENT_PARTNERI_CID = MyBase.Columns("PARENT_PARTNERI_CID")
            Me.columnPARENT_PARTNERI_SIFRA = MyBase.Columns("PARENT_PARTNERI_SIFRA")
            Me.columnKOMERCIJALIST_CID = MyBase.Columns("KOMERCIJALIST_CID")
            Me.columnKOMERCIJALIST_SIFRA = MyBase.Columns("KOMERCIJALIST_SIFRA")
            Me.columnNAPOMENA = MyBase.Columns("NAPOMENA")
            Me.columnEKSTERNA_SIFRA = MyBase.Columns("EKSTERNA_SIFRA")
            Me.columnKREDITOR = MyBase.Columns("KREDITOR")
            Me.columnCJENIK_U_BODOVIMA = MyBase.Columns("CJENIK_U_BODOVIMA")
            Me.columnSTRVALUTA = MyBase.Columns("STRVALUTA")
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
            Me.columnNAZIV2 = New Global.System.Data.DataColumn("NAZIV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV2)
            Me.columnAKTIVAN = New Global.System.Data.DataColumn("AKTIVAN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKTIVAN)
            Me.columnCLAN_GRUPACIJE = New Global.System.Data.DataColumn("CLAN_GRUPACIJE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLAN_GRUPACIJE)
            Me.columnMB = New Global.System.Data.DataColumn("MB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMB)
            Me.columnOIB = New Global.System.Data.DataColumn("OIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOIB)
            Me.columnPDVID = New Global.System.Data.DataColumn("PDVID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDVID)
            Me.columnGLN = New Global.System.Data.DataColumn("GLN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLN)
            Me.columnR1R2 = New Global.System.Data.DataColumn("R1R2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR1R2)
            Me.columnSTRANAC = New Global.System.Data.DataColumn("STRANAC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTRANAC)
            Me.columnPRAVNI_SUBJEKT = New Global.System.Data.DataColumn("PRAVNI_SUBJEKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRAVNI_SUBJEKT)
            Me.columnADRESA = New Global.System.Data.DataColumn("ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESA)
            Me.columnKVART_CID = New Global.System.Data.DataColumn("KVART_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVART_CID)
            Me.columnKVART_NAZIV = New Global.System.Data.DataColumn("KVART_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVART_NAZIV)
            Me.columnMJESTO_CID = New Global.System.Data.DataColumn("MJESTO_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTO_CID)
            Me.columnMJESTO = New Global.System.Data.DataColumn("MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJESTO)
            Me.columnTELEFON = New Global.System.Data.DataColumn("TELEFON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEFON)
            Me.columnMOBITEL = New Global.System.Data.DataColumn("MOBITEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOBITEL)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnZIRO = New Global.System.Data.DataColumn("ZIRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZIRO)
            Me.columnBANKA_CID = New Global.System.Data.DataColumn("BANKA_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_CID)
            Me.columnBANKA_SIFRA = New Global.System.Data.DataColumn("BANKA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_SIFRA)
            Me.columnBANKA = New Global.System.Data.DataColumn("BANKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA)
            Me.columnKONTAKT = New Global.System.Data.DataColumn("KONTAKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONTAKT)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnWWW = New Global.System.Data.DataColumn("WWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWWW)
            Me.columnRABAT = New Global.System.Data.DataColumn("RABAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABAT)
            Me.columnMINMARZA = New Global.System.Data.DataColumn("MINMARZA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMINMARZA)
            Me.columnMATRICA_AKTIVNA = New Global.System.Data.DataColumn("MATRICA_AKTIVNA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATRICA_AKTIVNA)
            Me.columnODGODA = New Global.System.Data.DataColumn("ODGODA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnODGODA)
            Me.columnODGODA_NABAVA = New Global.System.Data.DataColumn("ODGODA_NABAVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnODGODA_NABAVA)
            Me.columnDOZVOLA_KASNJENJA = New Global.System.Data.DataColumn("DOZVOLA_KASNJENJA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOZVOLA_KASNJENJA)
            Me.columnLIMIT_PLACANJA = New Global.System.Data.DataColumn("LIMIT_PLACANJA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIMIT_PLACANJA)
            Me.columnTUZENA = New Global.System.Data.DataColumn("TUZENA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUZENA)
            Me.columnPOREZNA_VRSTA = New Global.System.Data.DataColumn("POREZNA_VRSTA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZNA_VRSTA)
            Me.columnPARENT_PARTNERI_CID = New Global.System.Data.DataColumn("PARENT_PARTNERI_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_CID)
            Me.columnPARENT_PARTNERI_SIFRA = New Global.System.Data.DataColumn("PARENT_PARTNERI_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_SIFRA)
            Me.columnKOMERCIJALIST_CID = New Global.System.Data.DataColumn("KOMERCIJALIST_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMERCIJALIST_CID)
            Me.columnKOMERCIJALIST_SIFRA = New Global.System.Data.DataColumn("KOMERCIJALIST_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMERCIJALIST_SIFRA)
            Me.columnNAPOMENA = New Global.System.Data.DataColumn("NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA)
            Me.columnEKSTERNA_SIFRA = New Global.System.Data.DataColumn("EKSTERNA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEKSTERNA_SIFRA)
            Me.columnKREDITOR = New Global.System.Data.DataColumn("KREDITOR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKREDITOR)
            Me.columnCJENIK_U_BODOVIMA = New Global.System.Data.DataColumn("CJENIK_U_BODOVIMA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCJENIK_U_BODOVIMA)
            Me.columnSTRVALUTA = New Global.System.Data.DataColumn("STRVALUTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTRVALUTA)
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
            Me.columnNAZIV2.AllowDBNull = false
            Me.columnNAZIV2.MaxLength = 50
            Me.columnAKTIVAN.AllowDBNull = false
            Me.columnCLAN_GRUPACIJE.AllowDBNull = false
            Me.columnMB.AllowDBNull = false
            Me.columnMB.MaxLength = 13
            Me.columnOIB.AllowDBNull = false
            Me.columnOIB.MaxLength = 11
            Me.columnPDVID.AllowDBNull = false
            Me.columnPDVID.MaxLength = 15
            Me.columnGLN.AllowDBNull = false
            Me.columnGLN.MaxLength = 13
            Me.columnR1R2.AllowDBNull = false
            Me.columnSTRANAC.AllowDBNull = false
            Me.columnPRAVNI_SUBJEKT.AllowDBNull = false
            Me.columnPRAVNI_SUBJEKT.MaxLength = 50
            Me.columnADRESA.AllowDBNull = false
            Me.columnADRESA.MaxLength = 50
            Me.columnKVART_NAZIV.MaxLength = 50
            Me.columnMJESTO.AllowDBNull = false
            Me.columnMJESTO.MaxLength = 50
            Me.columnTELEFON.AllowDBNull = false
            Me.columnTELEFON.MaxLength = 50
            Me.columnMOBITEL.AllowDBNull = false
            Me.columnMOBITEL.MaxLength = 50
            Me.columnFAX.AllowDBNull = false
            Me.columnFAX.MaxLength = 50
            Me.columnZIRO.AllowDBNull = false
            Me.columnZIRO.MaxLength = 50
            Me.columnBANKA_SIFRA.AllowDBNull = false
            Me.columnBANKA_SIFRA.MaxLength = 15
            Me.columnBANKA.AllowDBNull = false
            Me.columnBANKA.MaxLength = 50
            Me.columnKONTAKT.AllowDBNull = false
            Me.columnKONTAKT.MaxLength = 50
            Me.columnEMAIL.AllowDBNull = false
            Me.columnEMAIL.MaxLength = 50
            Me.columnWWW.AllowDBNull = false
            Me.columnWWW.MaxLength = 50
            Me.columnRABAT.AllowDBNull = false
            Me.columnMINMARZA.AllowDBNull = false
            Me.columnMATRICA_AKTIVNA.AllowDBNull = false
            Me.columnODGODA.AllowDBNull = false
            Me.columnODGODA_NABAVA.AllowDBNull = false
            Me.columnDOZVOLA_KASNJENJA.AllowDBNull = false
            Me.columnLIMIT_PLACANJA.AllowDBNull = false
            Me.columnTUZENA.AllowDBNull = false
            Me.columnPOREZNA_VRSTA.AllowDBNull = false
            Me.columnPARENT_PARTNERI_SIFRA.AllowDBNull = false
            Me.columnPARENT_PARTNERI_SIFRA.MaxLength = 15
            Me.columnKOMERCIJALIST_SIFRA.AllowDBNull = false
            Me.columnKOMERCIJALIST_SIFRA.MaxLength = 15
            Me.columnNAPOMENA.AllowDBNull = false
            Me.columnNAPOMENA.MaxLength = Integer.MaxValue
            Me.columnEKSTERNA_SIFRA.AllowDBNull = false
            Me.columnEKSTERNA_SIFRA.MaxLength = 15
            Me.columnKREDITOR.AllowDBNull = false
            Me.columnCJENIK_U_BODOVIMA.AllowDBNull = false
            Me.columnSTRVALUTA.AllowDBNull = false
            Me.columnSTRVALUTA.MaxLength = 3
            Me.columnUSERCREATED.AllowDBNull = false
            Me.columnUSERCREATED.MaxLength = 50
            Me.columnDATECREATED.AllowDBNull = false
            Me.columnUSERMODIFIED.AllowDBNull = false
            Me.columnUSERMODIFIED.MaxLength = 50
            Me.columnDATEMODIFIED.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPARTNERIRow() As PARTNERIRow
            Return CType(Me.NewRow,PARTNERIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PARTNERIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PARTNERIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PARTNERIRowChanged(Me, New PARTNERIRowChangeEvent(CType(e.Row,PARTNERIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PARTNERIRowChanging(Me, New PARTNERIRowChangeEvent(CType(e.Row,PARTNERIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PARTNERIRowDeleted(Me, New PARTNERIRowChangeEvent(CType(e.Row,PARTNERIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PARTNERIRowDeleting(Me, New PARTNERIRowChangeEvent(CType(e.Row,PARTNERIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePARTNERIRow(ByVal row As PARTNERIRow)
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
            attribute2.FixedValue = "PARTNERIDataTable"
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
