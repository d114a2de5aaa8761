Option Strict Off
Option Explicit On

Partial Public Class dsSynelia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SYNELIA_KASA_ZAGRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATUM_FISKALIZACIJE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.DATUM_FISKALIZACIJEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUM_FISKALIZACIJE' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.DATUM_FISKALIZACIJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZASTITNI_KOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.ZASTITNI_KODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZASTITNI_KOD' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.ZASTITNI_KODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JIR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.JIRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JIR' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.JIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPERATER() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.OPERATERColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.OPERATERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRIJEME_IZDAVANJA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.VRIJEME_IZDAVANJAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRIJEME_IZDAVANJA' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.VRIJEME_IZDAVANJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPERATER_PREZIME_IME() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.OPERATER_PREZIME_IMEColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.OPERATER_PREZIME_IMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZATVOREN() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.ZATVORENColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.ZATVORENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATUS() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.STATUSColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATUSR() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.STATUSRColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.STATUSRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JEDINICA() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.JEDINICAColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.JEDINICAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZAPISNIK_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.ZAPISNIK_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZAPISNIK_CID' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.ZAPISNIK_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEMELJ_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.TEMELJ_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMELJ_CID' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.TEMELJ_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORT_ID() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.IMPORT_IDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.IMPORT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REPLICATION_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.REPLICATION_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.REPLICATION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACE_STA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_ZAG.PLACE_STA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACE_STA_CID' in table 'SYNELIA_KASA_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.PLACE_STA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SERIJSKI_BROJ() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.SERIJSKI_BROJColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.SERIJSKI_BROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERCREATED() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.USERCREATEDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.USERCREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATECREATED() As Date
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.DATECREATEDColumn),Date)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.DATECREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERMODIFIED() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.USERMODIFIEDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.USERMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATEMODIFIED() As Date
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_ZAG.DATEMODIFIEDColumn),Date)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_ZAG.DATEMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPLACANJE_A_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPLACANJE_A_CIDNull()
            Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_A_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPLACANJE_B_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPLACANJE_B_CIDNull()
            Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_B_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPLACANJE_C_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPLACANJE_C_CIDNull()
            Me(Me.tableSYNELIA_KASA_ZAG.PLACANJE_C_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPARTNER_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.PARTNER_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPARTNER_CIDNull()
            Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPARTNER_KVARTNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.PARTNER_KVARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPARTNER_KVARTNull()
            Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_KVARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPARTNER_ZUPANIJANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.PARTNER_ZUPANIJAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPARTNER_ZUPANIJANull()
            Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_ZUPANIJAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPARTNER_DRZAVANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.PARTNER_DRZAVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPARTNER_DRZAVANull()
            Me(Me.tableSYNELIA_KASA_ZAG.PARTNER_DRZAVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATUM_ZAHTJEVA_ZA_FISKALIZACIJOMNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.DATUM_ZAHTJEVA_ZA_FISKALIZACIJOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATUM_ZAHTJEVA_ZA_FISKALIZACIJOMNull()
            Me(Me.tableSYNELIA_KASA_ZAG.DATUM_ZAHTJEVA_ZA_FISKALIZACIJOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATUM_FISKALIZACIJENull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.DATUM_FISKALIZACIJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATUM_FISKALIZACIJENull()
            Me(Me.tableSYNELIA_KASA_ZAG.DATUM_FISKALIZACIJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZASTITNI_KODNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.ZASTITNI_KODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZASTITNI_KODNull()
            Me(Me.tableSYNELIA_KASA_ZAG.ZASTITNI_KODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJIRNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.JIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJIRNull()
            Me(Me.tableSYNELIA_KASA_ZAG.JIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVRIJEME_IZDAVANJANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.VRIJEME_IZDAVANJAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVRIJEME_IZDAVANJANull()
            Me(Me.tableSYNELIA_KASA_ZAG.VRIJEME_IZDAVANJAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZAPISNIK_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.ZAPISNIK_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZAPISNIK_CIDNull()
            Me(Me.tableSYNELIA_KASA_ZAG.ZAPISNIK_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTEMELJ_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.TEMELJ_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTEMELJ_CIDNull()
            Me(Me.tableSYNELIA_KASA_ZAG.TEMELJ_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPLACE_STA_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_ZAG.PLACE_STA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPLACE_STA_CIDNull()
            Me(Me.tableSYNELIA_KASA_ZAG.PLACE_STA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSYNELIA_KASA_STARows() As SYNELIA_KASA_STARow()
            If (Me.Table.ChildRelations("SYNELIA_KASA_ZAG_SYNELIA_KASA_STA") Is Nothing) Then
                Return New SYNELIA_KASA_STARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("SYNELIA_KASA_ZAG_SYNELIA_KASA_STA")),SYNELIA_KASA_STARow())
            End If
        End Function
    End Class
    
    Partial Public Class SYNELIA_KASA_STARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSYNELIA_KASA_STA = CType(Me.Table,SYNELIA_KASA_STADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As Integer
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.CIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.PARENT_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_CID' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.PARENT_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.ARTIKL_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_CID' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.ARTIKL_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.ARTIKL_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_SIFRA' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.ARTIKL_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_BARCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.ARTIKL_BARCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_BARCODE' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.ARTIKL_BARCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_NAZIV_SKRACENI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.ARTIKL_NAZIV_SKRACENIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_NAZIV_SKRACENI' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.ARTIKL_NAZIV_SKRACENIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKOLICINANull()
            Me(Me.tableSYNELIA_KASA_STA.KOLICINAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCIJENANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.CIJENAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCIJENANull()
            Me(Me.tableSYNELIA_KASA_STA.CIJENAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOVRATNA_NAKNADANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.POVRATNA_NAKNADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOVRATNA_NAKNADANull()
            Me(Me.tableSYNELIA_KASA_STA.POVRATNA_NAKNADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPDV_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.PDV_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPDV_CIDNull()
            Me(Me.tableSYNELIA_KASA_STA.PDV_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPDV_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.PDV_SIFRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPDV_SIFRANull()
            Me(Me.tableSYNELIA_KASA_STA.PDV_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPDV_STOPANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.PDV_STOPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPDV_STOPANull()
            Me(Me.tableSYNELIA_KASA_STA.PDV_STOPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPP_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.PP_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPP_CIDNull()
            Me(Me.tableSYNELIA_KASA_STA.PP_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPP_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.PP_SIFRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPP_SIFRANull()
            Me(Me.tableSYNELIA_KASA_STA.PP_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPP_STOPANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.PP_STOPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPP_STOPANull()
            Me(Me.tableSYNELIA_KASA_STA.PP_STOPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSKLADISTE_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.SKLADISTE_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSKLADISTE_CIDNull()
            Me(Me.tableSYNELIA_KASA_STA.SKLADISTE_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPONUDA_STAVKA_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.PONUDA_STAVKA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPONUDA_STAVKA_CIDNull()
            Me(Me.tableSYNELIA_KASA_STA.PONUDA_STAVKA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNARUDZBA_STAVKA_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.NARUDZBA_STAVKA_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNARUDZBA_STAVKA_CIDNull()
            Me(Me.tableSYNELIA_KASA_STA.NARUDZBA_STAVKA_CIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
