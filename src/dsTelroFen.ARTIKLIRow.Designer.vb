Option Strict Off
Option Explicit On

Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTIKLIRow
        Inherits Global.System.Data.DataRow
        
        Private tableARTIKLI As ARTIKLIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PP_STOPA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.PP_STOPAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PP_STOPA' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.PP_STOPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TROSARINA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.TROSARINA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TROSARINA_CID' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.TROSARINA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TROSARINA_SIFRA() As String
            Get
                Return CType(Me(Me.tableARTIKLI.TROSARINA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.TROSARINA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TROSARINA_STOPA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.TROSARINA_STOPAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TROSARINA_STOPA' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.TROSARINA_STOPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TROSARINA_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.TROSARINA_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TROSARINA_IZNOS' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.TROSARINA_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RABAT() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.RABATColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.RABATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MINMARZA() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.MINMARZAColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.MINMARZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POPUST() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.POPUSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.POPUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KATBROJ() As String
            Get
                Return CType(Me(Me.tableARTIKLI.KATBROJColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.KATBROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KATNAZIV() As String
            Get
                Return CType(Me(Me.tableARTIKLI.KATNAZIVColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.KATNAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BARCODE() As String
            Get
                Return CType(Me(Me.tableARTIKLI.BARCODEColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.BARCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BARCODE_EXPANDED() As String
            Get
                Return CType(Me(Me.tableARTIKLI.BARCODE_EXPANDEDColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.BARCODE_EXPANDEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUSTOM_SIFRA() As String
            Get
                Return CType(Me(Me.tableARTIKLI.CUSTOM_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.CUSTOM_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OSTALI_PODACI() As String
            Get
                Return CType(Me(Me.tableARTIKLI.OSTALI_PODACIColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.OSTALI_PODACIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PODGRUPA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.PODGRUPA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PODGRUPA_CID' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.PODGRUPA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PODGRUPA_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.PODGRUPA_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PODGRUPA_NAZIV' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.PODGRUPA_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PODGRUPA_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.PODGRUPA_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PODGRUPA_SIFRA' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.PODGRUPA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUPA_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.GRUPA_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA_SIFRA' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.GRUPA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUPA_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.GRUPA_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA_NAZIV' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.GRUPA_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TARIFA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.TARIFA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIFA_CID' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.TARIFA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TARIFA_SIFRA() As String
            Get
                Return CType(Me(Me.tableARTIKLI.TARIFA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.TARIFA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TARIFA_STOPA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.TARIFA_STOPAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIFA_STOPA' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.TARIFA_STOPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TARIFA_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.TARIFA_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIFA_IZNOS' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.TARIFA_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPMJERA() As String
            Get
                Return CType(Me(Me.tableARTIKLI.VPMJERAColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.VPMJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRMJERA() As String
            Get
                Return CType(Me(Me.tableARTIKLI.TRMJERAColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.TRMJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJERA_U_VPMJERI() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.MJERA_U_VPMJERIColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.MJERA_U_VPMJERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJERA_U_TRMJERI() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.MJERA_U_TRMJERIColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.MJERA_U_TRMJERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMBALAZA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.AMBALAZA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMBALAZA_CID' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.AMBALAZA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMBALAZA_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.AMBALAZA_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMBALAZA_NAZIV' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.AMBALAZA_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMBALAZA_SIFRA() As String
            Get
                Return CType(Me(Me.tableARTIKLI.AMBALAZA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.AMBALAZA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMBALAZA_MPC() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.AMBALAZA_MPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.AMBALAZA_MPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOTRG_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.KALOTRG_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOTRG_CID' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.KALOTRG_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOTRG_OPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.KALOTRG_OPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOTRG_OPIS' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.KALOTRG_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOTRG_STOPA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.KALOTRG_STOPAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOTRG_STOPA' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.KALOTRG_STOPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOUG_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.KALOUG_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOUG_CID' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.KALOUG_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOUG_OPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.KALOUG_OPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOUG_OPIS' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.KALOUG_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOUG_STOPA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.KALOUG_STOPAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOUG_STOPA' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.KALOUG_STOPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOPR_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.KALOPR_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOPR_CID' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.KALOPR_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOPR_OPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.KALOPR_OPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOPR_OPIS' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.KALOPR_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KALOPR_STOPA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKLI.KALOPR_STOPAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KALOPR_STOPA' in table 'ARTIKLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKLI.KALOPR_STOPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEZINA_BRUTO() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.TEZINA_BRUTOColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.TEZINA_BRUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEZINA_NETO() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.TEZINA_NETOColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.TEZINA_NETOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DUZINA() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.DUZINAColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.DUZINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIRINA() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.SIRINAColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.SIRINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VISINA() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.VISINAColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.VISINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOLUMEN() As Decimal
            Get
                Return CType(Me(Me.tableARTIKLI.VOLUMENColumn),Decimal)
            End Get
            Set
                Me(Me.tableARTIKLI.VOLUMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOD_OPIS() As String
            Get
                Return CType(Me(Me.tableARTIKLI.DOD_OPISColumn),String)
            End Get
            Set
                Me(Me.tableARTIKLI.DOD_OPISColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
