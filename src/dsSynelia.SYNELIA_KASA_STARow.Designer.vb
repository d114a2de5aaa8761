Option Strict Off
Option Explicit On

Partial Public Class dsSynelia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SYNELIA_KASA_STARow
        Inherits Global.System.Data.DataRow
        
        Private tableSYNELIA_KASA_STA As SYNELIA_KASA_STADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.ARTIKL_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_NAZIV' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.ARTIKL_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_MJERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.ARTIKL_MJERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_MJERA' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.ARTIKL_MJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_VPMJERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.ARTIKL_VPMJERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_VPMJERA' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.ARTIKL_VPMJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_MJERA_U_VPMJERI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.ARTIKL_MJERA_U_VPMJERIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_MJERA_U_VPMJERI' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.ARTIKL_MJERA_U_VPMJERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOLICINA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.KOLICINAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOLICINA' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.KOLICINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CIJENA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.CIJENAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIJENA' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.CIJENAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POPUST_POSTO() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.POPUST_POSTOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.POPUST_POSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POPUST_IZNOS() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.POPUST_IZNOSColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.POPUST_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IZNOS_STAVKE() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.IZNOS_STAVKEColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.IZNOS_STAVKEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLACANJE_POPUST() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.PLACANJE_POPUSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.PLACANJE_POPUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UKUPNO() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.UKUPNOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.UKUPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POVRATNA_NAKNADA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.POVRATNA_NAKNADAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POVRATNA_NAKNADA' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.POVRATNA_NAKNADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OSNOVICA_PDV() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.OSNOVICA_PDVColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.OSNOVICA_PDVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OSNOVICA_PP() As Decimal
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.OSNOVICA_PPColumn),Decimal)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.OSNOVICA_PPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDV_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.PDV_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDV_CID' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.PDV_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDV_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.PDV_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDV_SIFRA' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.PDV_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDV_STOPA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.PDV_STOPAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDV_STOPA' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.PDV_STOPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PP_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.PP_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PP_CID' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.PP_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PP_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.PP_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PP_SIFRA' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.PP_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PP_STOPA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.PP_STOPAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PP_STOPA' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.PP_STOPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NARUCENO() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.NARUCENOColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.NARUCENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISPISANO() As Boolean
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.ISPISANOColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.ISPISANOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SKLADISTE_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.SKLADISTE_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SKLADISTE_CID' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.SKLADISTE_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SKLADISTE_SIFRA() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.SKLADISTE_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.SKLADISTE_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PONUDA_STAVKA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.PONUDA_STAVKA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PONUDA_STAVKA_CID' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.PONUDA_STAVKA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NARUDZBA_STAVKA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSYNELIA_KASA_STA.NARUDZBA_STAVKA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NARUDZBA_STAVKA_CID' in table 'SYNELIA_KASA_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.NARUDZBA_STAVKA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORT_ID() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.IMPORT_IDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.IMPORT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REPLICATION_ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableSYNELIA_KASA_STA.REPLICATION_IDColumn)
                If (value Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.REPLICATION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_REPLICATION_ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableSYNELIA_KASA_STA.PARENT_REPLICATION_IDColumn)
                If (value Is Nothing) Then
                    Return Nothing
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.PARENT_REPLICATION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERCREATED() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.USERCREATEDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.USERCREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATECREATED() As Date
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.DATECREATEDColumn),Date)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.DATECREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERMODIFIED() As String
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.USERMODIFIEDColumn),String)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.USERMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATEMODIFIED() As Date
            Get
                Return CType(Me(Me.tableSYNELIA_KASA_STA.DATEMODIFIEDColumn),Date)
            End Get
            Set
                Me(Me.tableSYNELIA_KASA_STA.DATEMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SYNELIA_KASA_ZAGRow() As SYNELIA_KASA_ZAGRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SYNELIA_KASA_ZAG_SYNELIA_KASA_STA")),SYNELIA_KASA_ZAGRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SYNELIA_KASA_ZAG_SYNELIA_KASA_STA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPARENT_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.PARENT_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPARENT_CIDNull()
            Me(Me.tableSYNELIA_KASA_STA.PARENT_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARTIKL_CIDNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.ARTIKL_CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARTIKL_CIDNull()
            Me(Me.tableSYNELIA_KASA_STA.ARTIKL_CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARTIKL_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.ARTIKL_SIFRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARTIKL_SIFRANull()
            Me(Me.tableSYNELIA_KASA_STA.ARTIKL_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARTIKL_BARCODENull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.ARTIKL_BARCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARTIKL_BARCODENull()
            Me(Me.tableSYNELIA_KASA_STA.ARTIKL_BARCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARTIKL_NAZIV_SKRACENINull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.ARTIKL_NAZIV_SKRACENIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARTIKL_NAZIV_SKRACENINull()
            Me(Me.tableSYNELIA_KASA_STA.ARTIKL_NAZIV_SKRACENIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARTIKL_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.ARTIKL_NAZIVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARTIKL_NAZIVNull()
            Me(Me.tableSYNELIA_KASA_STA.ARTIKL_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARTIKL_MJERANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.ARTIKL_MJERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARTIKL_MJERANull()
            Me(Me.tableSYNELIA_KASA_STA.ARTIKL_MJERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARTIKL_VPMJERANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.ARTIKL_VPMJERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARTIKL_VPMJERANull()
            Me(Me.tableSYNELIA_KASA_STA.ARTIKL_VPMJERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARTIKL_MJERA_U_VPMJERINull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.ARTIKL_MJERA_U_VPMJERIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARTIKL_MJERA_U_VPMJERINull()
            Me(Me.tableSYNELIA_KASA_STA.ARTIKL_MJERA_U_VPMJERIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKOLICINANull() As Boolean
            Return Me.IsNull(Me.tableSYNELIA_KASA_STA.KOLICINAColumn)
        End Function
        
    End Class
    
End Class
