Option Strict Off
Option Explicit On

Partial Public Class dsGalbelixServer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PARTNERIDataTable
        Inherits Global.System.Data.TypedTableBase(Of PARTNERIRow)
        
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As PARTNERIRow
            Get
                Return CType(Me.Rows(index),PARTNERIRow)
            End Get
        End Property
        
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
        Public Overloads Sub AddPARTNERIRow(ByVal row As PARTNERIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPARTNERIRow( _
                    ByVal SIFRA As String,  _
                    ByVal NAZIV As String,  _
                    ByVal NAZIV2 As String,  _
                    ByVal AKTIVAN As Boolean,  _
                    ByVal CLAN_GRUPACIJE As Boolean,  _
                    ByVal MB As String,  _
                    ByVal OIB As String,  _
                    ByVal PDVID As String,  _
                    ByVal GLN As String,  _
                    ByVal R1R2 As Integer,  _
                    ByVal STRANAC As Boolean,  _
                    ByVal PRAVNI_SUBJEKT As String,  _
                    ByVal ADRESA As String,  _
                    ByVal KVART_CID As Integer,  _
                    ByVal KVART_NAZIV As String,  _
                    ByVal MJESTO_CID As Integer,  _
                    ByVal MJESTO As String,  _
                    ByVal POSTA As String,  _
                    ByVal ZUPANIJA As String,  _
                    ByVal DRZAVA As String,  _
                    ByVal TELEFON As String,  _
                    ByVal MOBITEL As String,  _
                    ByVal FAX As String,  _
                    ByVal ZIRO As String,  _
                    ByVal BANKA_CID As Integer,  _
                    ByVal BANKA_SIFRA As String,  _
                    ByVal BANKA_NAZIV As String,  _
                    ByVal BANKA As String,  _
                    ByVal KONTAKT As String,  _
                    ByVal EMAIL As String,  _
                    ByVal WWW As String,  _
                    ByVal RABAT As Decimal,  _
                    ByVal MINMARZA As Decimal,  _
                    ByVal MATRICA_AKTIVNA As Boolean,  _
                    ByVal ODGODA As Integer,  _
                    ByVal DOZVOLA_KASNJENJA As Integer,  _
                    ByVal LIMIT_PLACANJA As Decimal,  _
                    ByVal TUZENA As Boolean,  _
                    ByVal POREZNA_VRSTA As String,  _
                    ByVal PARENT_PARTNERI_CID As Integer,  _
                    ByVal PARENT_PARTNERI_SIFRA As String,  _
                    ByVal PARENT_PARTNERI_NAZIV As String,  _
                    ByVal PARENT_PARTNERI_NAZIV2 As String,  _
                    ByVal PARENT_PARTNERI_ADRESA As String,  _
                    ByVal PARENT_PARTNERI_MJESTO As String,  _
                    ByVal PARENT_PARTNERI_POSTA As String,  _
                    ByVal KOMERCIJALIST_CID As Integer,  _
                    ByVal KOMERCIJALIST_SIFRA As String,  _
                    ByVal KOMERCIJALIST As String,  _
                    ByVal NAPOMENA As String,  _
                    ByVal EKSTERNA_SIFRA As String,  _
                    ByVal KREDITOR As Boolean,  _
                    ByVal PAUSAL As Decimal,  _
                    ByVal IMA_PAUSAL As Boolean,  _
                    ByVal USERCREATED As String,  _
                    ByVal DATECREATED As Date,  _
                    ByVal USERMODIFIED As String,  _
                    ByVal DATEMODIFIED As Date) As PARTNERIRow
            Dim rowPARTNERIRow As PARTNERIRow = CType(Me.NewRow,PARTNERIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SIFRA, NAZIV, NAZIV2, AKTIVAN, CLAN_GRUPACIJE, MB, OIB, PDVID, GLN, R1R2, STRANAC, PRAVNI_SUBJEKT, ADRESA, KVART_CID, KVART_NAZIV, MJESTO_CID, MJESTO, POSTA, ZUPANIJA, DRZAVA, TELEFON, MOBITEL, FAX, ZIRO, BANKA_CID, BANKA_SIFRA, BANKA_NAZIV, BANKA, KONTAKT, EMAIL, WWW, RABAT, MINMARZA, MATRICA_AKTIVNA, ODGODA, DOZVOLA_KASNJENJA, LIMIT_PLACANJA, TUZENA, POREZNA_VRSTA, PARENT_PARTNERI_CID, PARENT_PARTNERI_SIFRA, PARENT_PARTNERI_NAZIV, PARENT_PARTNERI_NAZIV2, PARENT_PARTNERI_ADRESA, PARENT_PARTNERI_MJESTO, PARENT_PARTNERI_POSTA, KOMERCIJALIST_CID, KOMERCIJALIST_SIFRA, KOMERCIJALIST, NAPOMENA, EKSTERNA_SIFRA, KREDITOR, PAUSAL, IMA_PAUSAL, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED}
            rowPARTNERIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPARTNERIRow)
            Return rowPARTNERIRow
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
            Me.columnPOSTA = MyBase.Columns("POSTA")
            Me.columnZUPANIJA = MyBase.Columns("ZUPANIJA")
            Me.columnDRZAVA = MyBase.Columns("DRZAVA")
            Me.columnTELEFON = MyBase.Columns("TELEFON")
            Me.columnMOBITEL = MyBase.Columns("MOBITEL")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnZIRO = MyBase.Columns("ZIRO")
            Me.columnBANKA_CID = MyBase.Columns("BANKA_CID")
            Me.columnBANKA_SIFRA = MyBase.Columns("BANKA_SIFRA")
            Me.columnBANKA_NAZIV = MyBase.Columns("BANKA_NAZIV")
            Me.columnBANKA = MyBase.Columns("BANKA")
            Me.columnKONTAKT = MyBase.Columns("KONTAKT")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnWWW = MyBase.Columns("WWW")
            Me.columnRABAT = MyBase.Columns("RABAT")
            Me.columnMINMARZA = MyBase.Columns("MINMARZA")
            Me.columnMATRICA_AKTIVNA = MyBase.Columns("MATRICA_AKTIVNA")
            Me.columnODGODA = MyBase.Columns("ODGODA")
            Me.columnDOZVOLA_KASNJENJA = MyBase.Columns("DOZVOLA_KASNJENJA")
            Me.columnLIMIT_PLACANJA = MyBase.Columns("LIMIT_PLACANJA")
            Me.columnTUZENA = MyBase.Columns("TUZENA")
            Me.columnPOREZNA_VRSTA = MyBase.Columns("POREZNA_VRSTA")
            Me.columnPARENT_PARTNERI_CID = MyBase.Columns("PARENT_PARTNERI_CID")
            Me.columnPARENT_PARTNERI_SIFRA = MyBase.Columns("PARENT_PARTNERI_SIFRA")
            Me.columnPARENT_PARTNERI_NAZIV = MyBase.Columns("PARENT_PARTNERI_NAZIV")
            Me.columnPARENT_PARTNERI_NAZIV2 = MyBase.Columns("PARENT_PARTNERI_NAZIV2")
            Me.columnPARENT_PARTNERI_ADRESA = MyBase.Columns("PARENT_PARTNERI_ADRESA")
            Me.columnPARENT_PARTNERI_MJESTO = MyBase.Columns("PARENT_PARTNERI_MJESTO")
            Me.columnPARENT_PARTNERI_POSTA = MyBase.Columns("PARENT_PARTNERI_POSTA")
            Me.columnKOMERCIJALIST_CID = MyBase.Columns("KOMERCIJALIST_CID")
            Me.columnKOMERCIJALIST_SIFRA = MyBase.Columns("KOMERCIJALIST_SIFRA")
            Me.columnKOMERCIJALIST = MyBase.Columns("KOMERCIJALIST")
            Me.columnNAPOMENA = MyBase.Columns("NAPOMENA")
            Me.columnEKSTERNA_SIFRA = MyBase.Columns("EKSTERNA_SIFRA")
            Me.columnKREDITOR = MyBase.Columns("KREDITOR")
            Me.columnPAUSAL = MyBase.Columns("PAUSAL")
            Me.columnIMA_PAUSAL = MyBase.Columns("IMA_PAUSAL")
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
            Me.columnPOSTA = New Global.System.Data.DataColumn("POSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSTA)
            Me.columnZUPANIJA = New Global.System.Data.DataColumn("ZUPANIJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZUPANIJA)
            Me.columnDRZAVA = New Global.System.Data.DataColumn("DRZAVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRZAVA)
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
            Me.columnBANKA_NAZIV = New Global.System.Data.DataColumn("BANKA_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKA_NAZIV)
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
            Me.columnDOZVOLA_KASNJENJA = New Global.System.Data.DataColumn("DOZVOLA_KASNJENJA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOZVOLA_KASNJENJA)
            Me.columnLIMIT_PLACANJA = New Global.System.Data.DataColumn("LIMIT_PLACANJA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIMIT_PLACANJA)
            Me.columnTUZENA = New Global.System.Data.DataColumn("TUZENA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUZENA)
            Me.columnPOREZNA_VRSTA = New Global.System.Data.DataColumn("POREZNA_VRSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOREZNA_VRSTA)
            Me.columnPARENT_PARTNERI_CID = New Global.System.Data.DataColumn("PARENT_PARTNERI_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_CID)
            Me.columnPARENT_PARTNERI_SIFRA = New Global.System.Data.DataColumn("PARENT_PARTNERI_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_SIFRA)
            Me.columnPARENT_PARTNERI_NAZIV = New Global.System.Data.DataColumn("PARENT_PARTNERI_NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_NAZIV)
            Me.columnPARENT_PARTNERI_NAZIV2 = New Global.System.Data.DataColumn("PARENT_PARTNERI_NAZIV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_NAZIV2)
            Me.columnPARENT_PARTNERI_ADRESA = New Global.System.Data.DataColumn("PARENT_PARTNERI_ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_ADRESA)
            Me.columnPARENT_PARTNERI_MJESTO = New Global.System.Data.DataColumn("PARENT_PARTNERI_MJESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_MJESTO)
            Me.columnPARENT_PARTNERI_POSTA = New Global.System.Data.DataColumn("PARENT_PARTNERI_POSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_PARTNERI_POSTA)
            Me.columnKOMERCIJALIST_CID = New Global.System.Data.DataColumn("KOMERCIJALIST_CID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMERCIJALIST_CID)
            Me.columnKOMERCIJALIST_SIFRA = New Global.System.Data.DataColumn("KOMERCIJALIST_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMERCIJALIST_SIFRA)
            Me.columnKOMERCIJALIST = New Global.System.Data.DataColumn("KOMERCIJALIST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMERCIJALIST)
            Me.columnNAPOMENA = New Global.System.Data.DataColumn("NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPOMENA)
            Me.columnEKSTERNA_SIFRA = New Global.System.Data.DataColumn("EKSTERNA_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEKSTERNA_SIFRA)
            Me.columnKREDITOR = New Global.System.Data.DataColumn("KREDITOR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKREDITOR)
            Me.columnPAUSAL = New Global.System.Data.DataColumn("PAUSAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAUSAL)
            Me.columnIMA_PAUSAL = New Global.System.Data.DataColumn("IMA_PAUSAL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMA_PAUSAL)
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
            Me.columnGLN.MaxLength = 15
            Me.columnR1R2.AllowDBNull = false
            Me.columnSTRANAC.AllowDBNull = false
            Me.columnPRAVNI_SUBJEKT.AllowDBNull = false
            Me.columnPRAVNI_SUBJEKT.MaxLength = 50
            Me.columnADRESA.AllowDBNull = false
            Me.columnADRESA.MaxLength = 50
            Me.columnKVART_NAZIV.MaxLength = 50
            Me.columnMJESTO.AllowDBNull = false
            Me.columnMJESTO.MaxLength = 50
            Me.columnPOSTA.MaxLength = 15
            Me.columnZUPANIJA.MaxLength = 50
            Me.columnDRZAVA.MaxLength = 50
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
            Me.columnBANKA_NAZIV.ReadOnly = true
            Me.columnBANKA_NAZIV.MaxLength = 50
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
            Me.columnDOZVOLA_KASNJENJA.AllowDBNull = false
            Me.columnLIMIT_PLACANJA.AllowDBNull = false
            Me.columnTUZENA.AllowDBNull = false
            Me.columnPOREZNA_VRSTA.AllowDBNull = false
            Me.columnPOREZNA_VRSTA.MaxLength = 50
            Me.columnPARENT_PARTNERI_SIFRA.AllowDBNull = false
            Me.columnPARENT_PARTNERI_SIFRA.MaxLength = 15
            Me.columnPARENT_PARTNERI_NAZIV.MaxLength = 50
            Me.columnPARENT_PARTNERI_NAZIV2.MaxLength = 50
            Me.columnPARENT_PARTNERI_ADRESA.MaxLength = 50
            Me.columnPARENT_PARTNERI_MJESTO.MaxLength = 50
            Me.columnPARENT_PARTNERI_POSTA.MaxLength = 15
            Me.columnKOMERCIJALIST_SIFRA.AllowDBNull = false
            Me.columnKOMERCIJALIST_SIFRA.MaxLength = 15
            Me.columnKOMERCIJALIST.MaxLength = 50
            Me.columnNAPOMENA.AllowDBNull = false
            Me.columnNAPOMENA.MaxLength = 2147483647
            Me.columnEKSTERNA_SIFRA.AllowDBNull = false
            Me.columnEKSTERNA_SIFRA.MaxLength = 15
            Me.columnKREDITOR.AllowDBNull = false
            Me.columnPAUSAL.ReadOnly = true
            Me.columnIMA_PAUSAL.ReadOnly = true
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
            If (Not (Me.PARTNERIRowChangedEvent) Is Nothing) Then
                RaiseEvent PARTNERIRowChanged(Me, New PARTNERIRowChangeEvent(CType(e.Row,PARTNERIRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
