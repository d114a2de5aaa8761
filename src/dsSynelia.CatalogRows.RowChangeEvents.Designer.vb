Option Strict Off
Option Explicit On

Partial Public Class dsSynelia
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SYNELIA_ARTIKLIRow
        Inherits Global.System.Data.DataRow
        
        Private tableSYNELIA_ARTIKLI As SYNELIA_ARTIKLIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSYNELIA_ARTIKLI = CType(Me.Table,SYNELIA_ARTIKLIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.CIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAZIV() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAZIV_SKRACENI() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.NAZIV_SKRACENIColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.NAZIV_SKRACENIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AKTIVAN() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.AKTIVANColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.AKTIVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CJENIK() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.CJENIKColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.CJENIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UGO_AKTIVAN() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.UGO_AKTIVANColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.UGO_AKTIVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SERIJSKI_BROJ() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.SERIJSKI_BROJColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.SERIJSKI_BROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJERA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.MJERAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.MJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRSTA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.VRSTAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.VRSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDV_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.PDV_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDV_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.PDV_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDV_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.PDV_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.PDV_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDVUG_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.PDVUG_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDVUG_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.PDVUG_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDVUG_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.PDVUG_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.PDVUG_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PP_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.PP_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PP_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.PP_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PP_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.PP_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.PP_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TROSARINA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.TROSARINA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TROSARINA_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.TROSARINA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TROSARINA_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.TROSARINA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.TROSARINA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RABAT() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.RABATColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.RABATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MINMARZA() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.MINMARZAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.MINMARZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POPUST() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.POPUSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.POPUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KATBROJ() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.KATBROJColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.KATBROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KATNAZIV() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.KATNAZIVColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.KATNAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BARCODE() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.BARCODEColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.BARCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BARCODE_EXPANDED() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.BARCODE_EXPANDEDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.BARCODE_EXPANDEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUSTOM_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.CUSTOM_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.CUSTOM_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OSTALI_PODACI() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.OSTALI_PODACIColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.OSTALI_PODACIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PODGRUPA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.PODGRUPA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PODGRUPA_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.PODGRUPA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TARIFA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.TARIFA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIFA_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.TARIFA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TARIFA_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.TARIFA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.TARIFA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPMJERA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.VPMJERAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.VPMJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRMJERA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.TRMJERAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.TRMJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJERA_U_VPMJERI() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.MJERA_U_VPMJERIColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.MJERA_U_VPMJERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJERA_U_TRMJERI() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.MJERA_U_TRMJERIColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.MJERA_U_TRMJERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMBALAZA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.AMBALAZA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMBALAZA_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.AMBALAZA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMBALAZA_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.AMBALAZA_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMBALAZA_NAZIV' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.AMBALAZA_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMBALAZA_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.AMBALAZA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.AMBALAZA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMBALAZA_MPC() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.AMBALAZA_MPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.AMBALAZA_MPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOTRG_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.KALOTRG_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOTRG_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.KALOTRG_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOUG_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.KALOUG_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOUG_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.KALOUG_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOPR_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.KALOPR_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOPR_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.KALOPR_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEZINA_BRUTO() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.TEZINA_BRUTOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.TEZINA_BRUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEZINA_NETO() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.TEZINA_NETOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.TEZINA_NETOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DUZINA() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.DUZINAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.DUZINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIRINA() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.SIRINAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.SIRINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VISINA() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.VISINAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.VISINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOLUMEN() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.VOLUMENColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.VOLUMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOD_OPIS() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.DOD_OPISColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.DOD_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_OPIS() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.WEB_OPISColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.WEB_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_AKTIVAN() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.WEB_AKTIVANColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.WEB_AKTIVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPUTA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.UPUTAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.UPUTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JAMSTVO() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.JAMSTVOColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.JAMSTVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JAMSTVENI_ROK() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.JAMSTVENI_ROKColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.JAMSTVENI_ROKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SERVISNI_INTERVAL() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.SERVISNI_INTERVALColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.SERVISNI_INTERVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROIZVODJAC_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.PROIZVODJAC_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROIZVODJAC_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.PROIZVODJAC_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DRZAVA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.DRZAVA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRZAVA_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.DRZAVA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DRZAVA_NAZIV() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.DRZAVA_NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.DRZAVA_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KONTO_OBRADE_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.KONTO_OBRADE_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KONTO_OBRADE_CID' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.KONTO_OBRADE_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KONTO_OBRADE() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.KONTO_OBRADEColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.KONTO_OBRADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIKSNA_MPC() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.FIKSNA_MPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.FIKSNA_MPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORT_MPC() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.IMPORT_MPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.IMPORT_MPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORT_VPC() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.IMPORT_VPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.IMPORT_VPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORT_NC() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.IMPORT_NCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.IMPORT_NCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRZISNA_INSPEKCIJA() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.TRZISNA_INSPEKCIJAColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.TRZISNA_INSPEKCIJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SANITARNA_INSPEKCIJA() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.SANITARNA_INSPEKCIJAColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.SANITARNA_INSPEKCIJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MASAMJERA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.MASAMJERAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.MASAMJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KNUP_VEZA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.KNUP_VEZAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.KNUP_VEZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ILUX_VEZA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.ILUX_VEZAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.ILUX_VEZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PPMIPO_VEZA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.PPMIPO_VEZAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.PPMIPO_VEZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEUB_VEZA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.KEUB_VEZAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.KEUB_VEZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VAGA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.VAGAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAGA' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.VAGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_ARTIKLI.PLUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'SYNELIA_ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.PLUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VAGANJE() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.VAGANJEColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.VAGANJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERCREATED() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.USERCREATEDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.USERCREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATECREATED() As Date
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.DATECREATEDColumn),Date)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.DATECREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERMODIFIED() As String
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.USERMODIFIEDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.USERMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATEMODIFIED() As Date
            Get
                Return CType(Me(Me.tableSYNELIA_ARTIKLI.DATEMODIFIEDColumn),Date)
            End Get
            Set
                Me(Me.tableSYNELIA_ARTIKLI.DATEMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPDV_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.PDV_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPDV_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.PDV_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPDVUG_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.PDVUG_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPDVUG_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.PDVUG_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPP_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.PP_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPP_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.PP_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTROSARINA_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.TROSARINA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTROSARINA_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.TROSARINA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPODGRUPA_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.PODGRUPA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPODGRUPA_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.PODGRUPA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTARIFA_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.TARIFA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTARIFA_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.TARIFA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAMBALAZA_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.AMBALAZA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAMBALAZA_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.AMBALAZA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAMBALAZA_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.AMBALAZA_NAZIVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAMBALAZA_NAZIVNull()
            Me(Me.tableSYNELIA_ARTIKLI.AMBALAZA_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKALOTRG_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.KALOTRG_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKALOTRG_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.KALOTRG_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKALOUG_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.KALOUG_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKALOUG_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.KALOUG_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKALOPR_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.KALOPR_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKALOPR_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.KALOPR_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROIZVODJAC_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.PROIZVODJAC_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROIZVODJAC_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.PROIZVODJAC_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDRZAVA_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.DRZAVA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDRZAVA_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.DRZAVA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKONTO_OBRADE_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.KONTO_OBRADE_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKONTO_OBRADE_CIDNull()
            Me(Me.tableSYNELIA_ARTIKLI.KONTO_OBRADE_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVAGANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.VAGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVAGANull()
            Me(Me.tableSYNELIA_ARTIKLI.VAGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_ARTIKLI.PLUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPLUNull()
            Me(Me.tableSYNELIA_ARTIKLI.PLUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SYNELIA_POREZIRow
        Inherits Global.System.Data.DataRow
        
        Private tableSYNELIA_POREZI As SYNELIA_POREZIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSYNELIA_POREZI = CType(Me.Table,SYNELIA_POREZIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_POREZI.CIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_POREZI.SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAZIV() As String
            Get
                Return CType(Me(Me.tableSYNELIA_POREZI.NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STOPA() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_POREZI.STOPAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.STOPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IZNOS() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_POREZI.IZNOSColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRSTA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_POREZI.VRSTAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.VRSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATUMDO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_POREZI.DATUMDOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUMDO' in table 'SYNELIA_POREZI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.DATUMDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERCREATED() As String
            Get
                Return CType(Me(Me.tableSYNELIA_POREZI.USERCREATEDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.USERCREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATECREATED() As Date
            Get
                Return CType(Me(Me.tableSYNELIA_POREZI.DATECREATEDColumn),Date)
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.DATECREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERMODIFIED() As String
            Get
                Return CType(Me(Me.tableSYNELIA_POREZI.USERMODIFIEDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.USERMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATEMODIFIED() As Date
            Get
                Return CType(Me(Me.tableSYNELIA_POREZI.DATEMODIFIEDColumn),Date)
            End Get
            Set
                Me(Me.tableSYNELIA_POREZI.DATEMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATUMDONull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_POREZI.DATUMDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATUMDONull()
            Me(Me.tableSYNELIA_POREZI.DATUMDOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SYNELIA_SKLADISTARow
        Inherits Global.System.Data.DataRow
        
        Private tableSYNELIA_SKLADISTA As SYNELIA_SKLADISTADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSYNELIA_SKLADISTA = CType(Me.Table,SYNELIA_SKLADISTADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_SKLADISTA.CIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_SKLADISTA.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_SKLADISTA.SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_SKLADISTA.SIFRAColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SYNELIA_PLACANJARow
        Inherits Global.System.Data.DataRow
        
        Private tableSYNELIA_PLACANJA As SYNELIA_PLACANJADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSYNELIA_PLACANJA = CType(Me.Table,SYNELIA_PLACANJADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_PLACANJA.CIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_PLACANJA.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_PLACANJA.SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_PLACANJA.SIFRAColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SYNELIA_KASA_ZAGRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SYNELIA_KASA_ZAGRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SYNELIA_KASA_ZAGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As SYNELIA_KASA_ZAGRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SYNELIA_KASA_STARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SYNELIA_KASA_STARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SYNELIA_KASA_STARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As SYNELIA_KASA_STARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SYNELIA_ARTIKLIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SYNELIA_ARTIKLIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SYNELIA_ARTIKLIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As SYNELIA_ARTIKLIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SYNELIA_POREZIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SYNELIA_POREZIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SYNELIA_POREZIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As SYNELIA_POREZIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SYNELIA_SKLADISTARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SYNELIA_SKLADISTARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SYNELIA_SKLADISTARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As SYNELIA_SKLADISTARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SYNELIA_PLACANJARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SYNELIA_PLACANJARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SYNELIA_PLACANJARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As SYNELIA_PLACANJARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
