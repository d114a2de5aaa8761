Option Strict Off
Option Explicit On

Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PARTNERIRow
        Inherits Global.System.Data.DataRow
        
        Private tablePARTNERI As PARTNERIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJESTO_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.MJESTO_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJESTO_CID' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.MJESTO_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJESTO() As String
            Get
                Return CType(Me(Me.tablePARTNERI.MJESTOColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.MJESTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TELEFON() As String
            Get
                Return CType(Me(Me.tablePARTNERI.TELEFONColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.TELEFONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MOBITEL() As String
            Get
                Return CType(Me(Me.tablePARTNERI.MOBITELColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.MOBITELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FAX() As String
            Get
                Return CType(Me(Me.tablePARTNERI.FAXColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZIRO() As String
            Get
                Return CType(Me(Me.tablePARTNERI.ZIROColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.ZIROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANKA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.BANKA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKA_CID' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.BANKA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANKA_SIFRA() As String
            Get
                Return CType(Me(Me.tablePARTNERI.BANKA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.BANKA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANKA() As String
            Get
                Return CType(Me(Me.tablePARTNERI.BANKAColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.BANKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KONTAKT() As String
            Get
                Return CType(Me(Me.tablePARTNERI.KONTAKTColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.KONTAKTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL() As String
            Get
                Return CType(Me(Me.tablePARTNERI.EMAILColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WWW() As String
            Get
                Return CType(Me(Me.tablePARTNERI.WWWColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.WWWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RABAT() As Decimal
            Get
                Return CType(Me(Me.tablePARTNERI.RABATColumn),Decimal)
            End Get
            Set
                Me(Me.tablePARTNERI.RABATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MINMARZA() As Decimal
            Get
                Return CType(Me(Me.tablePARTNERI.MINMARZAColumn),Decimal)
            End Get
            Set
                Me(Me.tablePARTNERI.MINMARZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATRICA_AKTIVNA() As Boolean
            Get
                Return CType(Me(Me.tablePARTNERI.MATRICA_AKTIVNAColumn),Boolean)
            End Get
            Set
                Me(Me.tablePARTNERI.MATRICA_AKTIVNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ODGODA() As Integer
            Get
                Return CType(Me(Me.tablePARTNERI.ODGODAColumn),Integer)
            End Get
            Set
                Me(Me.tablePARTNERI.ODGODAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ODGODA_NABAVA() As Integer
            Get
                Return CType(Me(Me.tablePARTNERI.ODGODA_NABAVAColumn),Integer)
            End Get
            Set
                Me(Me.tablePARTNERI.ODGODA_NABAVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOZVOLA_KASNJENJA() As Integer
            Get
                Return CType(Me(Me.tablePARTNERI.DOZVOLA_KASNJENJAColumn),Integer)
            End Get
            Set
                Me(Me.tablePARTNERI.DOZVOLA_KASNJENJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LIMIT_PLACANJA() As Decimal
            Get
                Return CType(Me(Me.tablePARTNERI.LIMIT_PLACANJAColumn),Decimal)
            End Get
            Set
                Me(Me.tablePARTNERI.LIMIT_PLACANJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TUZENA() As Boolean
            Get
                Return CType(Me(Me.tablePARTNERI.TUZENAColumn),Boolean)
            End Get
            Set
                Me(Me.tablePARTNERI.TUZENAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POREZNA_VRSTA() As Integer
            Get
                Return CType(Me(Me.tablePARTNERI.POREZNA_VRSTAColumn),Integer)
            End Get
            Set
                Me(Me.tablePARTNERI.POREZNA_VRSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_PARTNERI_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.PARENT_PARTNERI_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_PARTNERI_CID' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.PARENT_PARTNERI_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_PARTNERI_SIFRA() As String
            Get
                Return CType(Me(Me.tablePARTNERI.PARENT_PARTNERI_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.PARENT_PARTNERI_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOMERCIJALIST_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.KOMERCIJALIST_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOMERCIJALIST_CID' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.KOMERCIJALIST_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOMERCIJALIST_SIFRA() As String
            Get
                Return CType(Me(Me.tablePARTNERI.KOMERCIJALIST_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.KOMERCIJALIST_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAPOMENA() As String
            Get
                Return CType(Me(Me.tablePARTNERI.NAPOMENAColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.NAPOMENAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EKSTERNA_SIFRA() As String
            Get
                Return CType(Me(Me.tablePARTNERI.EKSTERNA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.EKSTERNA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KREDITOR() As Boolean
            Get
                Return CType(Me(Me.tablePARTNERI.KREDITORColumn),Boolean)
            End Get
            Set
                Me(Me.tablePARTNERI.KREDITORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CJENIK_U_BODOVIMA() As Boolean
            Get
                Return CType(Me(Me.tablePARTNERI.CJENIK_U_BODOVIMAColumn),Boolean)
            End Get
            Set
                Me(Me.tablePARTNERI.CJENIK_U_BODOVIMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STRVALUTA() As String
            Get
                Return CType(Me(Me.tablePARTNERI.STRVALUTAColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.STRVALUTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERCREATED() As String
            Get
                Return CType(Me(Me.tablePARTNERI.USERCREATEDColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.USERCREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATECREATED() As Date
            Get
                Return CType(Me(Me.tablePARTNERI.DATECREATEDColumn),Date)
            End Get
            Set
                Me(Me.tablePARTNERI.DATECREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERMODIFIED() As String
            Get
                Return CType(Me(Me.tablePARTNERI.USERMODIFIEDColumn),String)
            End Get
            Set
                Me(Me.tablePARTNERI.USERMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATEMODIFIED() As Date
            Get
                Return CType(Me(Me.tablePARTNERI.DATEMODIFIEDColumn),Date)
            End Get
            Set
                Me(Me.tablePARTNERI.DATEMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKVART_CIDNull() As Boolean
            Return Me.IsNull(Me.tablePARTNERI.KVART_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKVART_CIDNull()
            Me(Me.tablePARTNERI.KVART_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKVART_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tablePARTNERI.KVART_NAZIVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKVART_NAZIVNull()
            Me(Me.tablePARTNERI.KVART_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMJESTO_CIDNull() As Boolean
            Return Me.IsNull(Me.tablePARTNERI.MJESTO_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMJESTO_CIDNull()
            Me(Me.tablePARTNERI.MJESTO_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANKA_CIDNull() As Boolean
            Return Me.IsNull(Me.tablePARTNERI.BANKA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANKA_CIDNull()
            Me(Me.tablePARTNERI.BANKA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPARENT_PARTNERI_CIDNull() As Boolean
            Return Me.IsNull(Me.tablePARTNERI.PARENT_PARTNERI_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPARENT_PARTNERI_CIDNull()
            Me(Me.tablePARTNERI.PARENT_PARTNERI_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKOMERCIJALIST_CIDNull() As Boolean
            Return Me.IsNull(Me.tablePARTNERI.KOMERCIJALIST_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKOMERCIJALIST_CIDNull()
            Me(Me.tablePARTNERI.KOMERCIJALIST_CIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VPIZLAZI_STARow
        Inherits Global.System.Data.DataRow
        
        Private tableVPIZLAZI_STA As VPIZLAZI_STADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVPIZLAZI_STA = CType(Me.Table,VPIZLAZI_STADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CID' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.PARENT_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_CID' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.PARENT_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_CID' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_SIFRA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_BARCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_BARCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_BARCODE' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_BARCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_KATBROJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_KATBROJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_KATBROJ' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_KATBROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_KATNAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_KATNAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_KATNAZIV' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_KATNAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_NAZIV' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_OPIS() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_OPISColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_OPISColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
