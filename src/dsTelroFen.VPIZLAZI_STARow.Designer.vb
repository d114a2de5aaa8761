Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VPIZLAZI_STARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_MJERA_U_VPMJERI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_MJERA_U_VPMJERIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_MJERA_U_VPMJERI' in table 'VPIZLAZI_STA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_MJERA_U_VPMJERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_MJERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_MJERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_MJERA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_MJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_VPMJERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_VPMJERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_VPMJERA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_VPMJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_LOKACIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_LOKACIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_LOKACIJA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_LOKACIJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_DOD_OPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_DOD_OPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_DOD_OPIS' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_DOD_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_CUSTOM_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_CUSTOM_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_CUSTOM_SIFRA' in table 'VPIZLAZI_STA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_CUSTOM_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_OSTALI_PODACI() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_OSTALI_PODACIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_OSTALI_PODACI' in table 'VPIZLAZI_STA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_OSTALI_PODACIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_TRMJERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_TRMJERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_TRMJERA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_TRMJERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_MJERA_U_TRMJERI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_MJERA_U_TRMJERIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_MJERA_U_TRMJERI' in table 'VPIZLAZI_STA' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_MJERA_U_TRMJERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_AMBALAZA_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_AMBALAZA_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_AMBALAZA_SIFRA' in table 'VPIZLAZI_STA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_AMBALAZA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_AMBALAZA_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_AMBALAZA_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_AMBALAZA_NAZIV' in table 'VPIZLAZI_STA' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_AMBALAZA_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_TEZINA_BRUTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_TEZINA_BRUTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_TEZINA_BRUTO' in table 'VPIZLAZI_STA' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_TEZINA_BRUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_TEZINA_NETO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_TEZINA_NETOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_TEZINA_NETO' in table 'VPIZLAZI_STA' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_TEZINA_NETOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_DUZINA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_DUZINAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_DUZINA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_DUZINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_SIRINA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_SIRINAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_SIRINA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_SIRINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_VISINA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_VISINAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_VISINA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_VISINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_UPUTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_UPUTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_UPUTA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_UPUTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_VOLUMEN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_VOLUMENColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_VOLUMEN' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_VOLUMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_JAMSTVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_JAMSTVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_JAMSTVO' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_JAMSTVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_JAMSTVENI_ROK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_JAMSTVENI_ROKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_JAMSTVENI_ROK' in table 'VPIZLAZI_STA' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_JAMSTVENI_ROKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKL_SERVISNI_INTERVAL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ARTIKL_SERVISNI_INTERVALColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKL_SERVISNI_INTERVAL' in table 'VPIZLAZI_STA' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ARTIKL_SERVISNI_INTERVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PODGRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.PODGRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PODGRUPA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.PODGRUPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.GRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.GRUPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOLICINA() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.KOLICINAColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.KOLICINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SERIJSKI_BROJ() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.SERIJSKI_BROJColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.SERIJSKI_BROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REZERVACIJA() As Boolean
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.REZERVACIJAColumn),Boolean)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.REZERVACIJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REALIZIRANO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.REALIZIRANOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REALIZIRANO' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.REALIZIRANOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISPORUCENO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_STA.ISPORUCENOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISPORUCENO' in table 'VPIZLAZI_STA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.ISPORUCENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPCBOD() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.FPCBODColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.FPCBODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CIJENA() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.CIJENAColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.CIJENAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CIJENA_BOD() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.CIJENA_BODColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.CIJENA_BODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPC() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.FPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.FPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPW() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.FPWColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.FPWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RABAT_A() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.RABAT_AColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.RABAT_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RABAT_A_KOMAD() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.RABAT_A_KOMADColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.RABAT_A_KOMADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RABAT_A_IZNOS() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.RABAT_A_IZNOSColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.RABAT_A_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RABAT_B() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.RABAT_BColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.RABAT_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RABAT_B_KOMAD() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.RABAT_B_KOMADColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.RABAT_B_KOMADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RABAT_B_IZNOS() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.RABAT_B_IZNOSColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.RABAT_B_IZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PC() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.PCColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PW() As Decimal
            Get
                Return CType(Me(Me.tableVPIZLAZI_STA.PWColumn),Decimal)
            End Get
            Set
                Me(Me.tableVPIZLAZI_STA.PWColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
