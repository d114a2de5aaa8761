Option Strict Off
Option Explicit On

Partial Public Class dsGalbelixServer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RADNICIRow
        Inherits Global.System.Data.DataRow
        
        Private tableRADNICI As RADNICIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADRESA_ALT() As String
            Get
                Return CType(Me(Me.tableRADNICI.ADRESA_ALTColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.ADRESA_ALTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJESTO_ALT_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.MJESTO_ALT_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJESTO_ALT_CID' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.MJESTO_ALT_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJESTO_ALT_KOD() As String
            Get
                Return CType(Me(Me.tableRADNICI.MJESTO_ALT_KODColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.MJESTO_ALT_KODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJESTO_ALT_NAZIV() As String
            Get
                Return CType(Me(Me.tableRADNICI.MJESTO_ALT_NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.MJESTO_ALT_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INDEKS_OSOBNOG_ODBITKA() As Decimal
            Get
                Return CType(Me(Me.tableRADNICI.INDEKS_OSOBNOG_ODBITKAColumn),Decimal)
            End Get
            Set
                Me(Me.tableRADNICI.INDEKS_OSOBNOG_ODBITKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDENTIFIKATOR_IP() As Integer
            Get
                Return CType(Me(Me.tableRADNICI.IDENTIFIKATOR_IPColumn),Integer)
            End Get
            Set
                Me(Me.tableRADNICI.IDENTIFIKATOR_IPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOEFICIJENT_SATA() As Decimal
            Get
                Return CType(Me(Me.tableRADNICI.KOEFICIJENT_SATAColumn),Decimal)
            End Get
            Set
                Me(Me.tableRADNICI.KOEFICIJENT_SATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANKA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.BANKA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKA_CID' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.BANKA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANKA_SIFRA() As String
            Get
                Return CType(Me(Me.tableRADNICI.BANKA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.BANKA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANKA_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.BANKA_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKA_NAZIV' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.BANKA_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIFRA_KOMITENTA_U_BANCI() As String
            Get
                Return CType(Me(Me.tableRADNICI.SIFRA_KOMITENTA_U_BANCIColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.SIFRA_KOMITENTA_U_BANCIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEKUCI_RACUN() As String
            Get
                Return CType(Me(Me.tableRADNICI.TEKUCI_RACUNColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.TEKUCI_RACUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OVRHA_BANKA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.OVRHA_BANKA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVRHA_BANKA_CID' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.OVRHA_BANKA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OVRHA_BANKA_SIFRA() As String
            Get
                Return CType(Me(Me.tableRADNICI.OVRHA_BANKA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.OVRHA_BANKA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OVRHA_BANKA_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.OVRHA_BANKA_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVRHA_BANKA_NAZIV' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.OVRHA_BANKA_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OVRHA_TEKUCI_RACUN() As String
            Get
                Return CType(Me(Me.tableRADNICI.OVRHA_TEKUCI_RACUNColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.OVRHA_TEKUCI_RACUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZIRO_RACUN() As String
            Get
                Return CType(Me(Me.tableRADNICI.ZIRO_RACUNColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.ZIRO_RACUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POJEDINACNI_VIRMAN() As Boolean
            Get
                Return CType(Me(Me.tableRADNICI.POJEDINACNI_VIRMANColumn),Boolean)
            End Get
            Set
                Me(Me.tableRADNICI.POJEDINACNI_VIRMANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_INVALIDNOST_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.REGOS_INVALIDNOST_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGOS_INVALIDNOST_CID' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.REGOS_INVALIDNOST_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_INVALIDNOST_SIFRA() As String
            Get
                Return CType(Me(Me.tableRADNICI.REGOS_INVALIDNOST_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.REGOS_INVALIDNOST_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_INVALIDNOST_OPIS() As String
            Get
                Return CType(Me(Me.tableRADNICI.REGOS_INVALIDNOST_OPISColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.REGOS_INVALIDNOST_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_ZDRAVSTVO_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.REGOS_ZDRAVSTVO_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGOS_ZDRAVSTVO_CID' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.REGOS_ZDRAVSTVO_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_ZDRAVSTVO_SIFRA() As String
            Get
                Return CType(Me(Me.tableRADNICI.REGOS_ZDRAVSTVO_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.REGOS_ZDRAVSTVO_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_ZDRAVSTVO_OPIS() As String
            Get
                Return CType(Me(Me.tableRADNICI.REGOS_ZDRAVSTVO_OPISColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.REGOS_ZDRAVSTVO_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_STAZ_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.REGOS_STAZ_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGOS_STAZ_CID' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.REGOS_STAZ_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_STAZ_SIFRA() As String
            Get
                Return CType(Me(Me.tableRADNICI.REGOS_STAZ_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.REGOS_STAZ_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGOS_STAZ_OPIS() As String
            Get
                Return CType(Me(Me.tableRADNICI.REGOS_STAZ_OPISColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.REGOS_STAZ_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GODINA_STAZA() As Integer
            Get
                Return CType(Me(Me.tableRADNICI.GODINA_STAZAColumn),Integer)
            End Get
            Set
                Me(Me.tableRADNICI.GODINA_STAZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJESECI_RADA() As Integer
            Get
                Return CType(Me(Me.tableRADNICI.MJESECI_RADAColumn),Integer)
            End Get
            Set
                Me(Me.tableRADNICI.MJESECI_RADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DANA_STAZA() As Integer
            Get
                Return CType(Me(Me.tableRADNICI.DANA_STAZAColumn),Integer)
            End Get
            Set
                Me(Me.tableRADNICI.DANA_STAZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PD_HONORARI_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.PD_HONORARI_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PD_HONORARI_CID' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.PD_HONORARI_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PD_PLACE_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.PD_PLACE_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PD_PLACE_CID' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.PD_PLACE_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PD_UGOVORI_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.PD_UGOVORI_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PD_UGOVORI_CID' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.PD_UGOVORI_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PD_PLACE_NAZIV() As String
            Get
                Return CType(Me(Me.tableRADNICI.PD_PLACE_NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.PD_PLACE_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PD_HONORARI_NAZIV() As String
            Get
                Return CType(Me(Me.tableRADNICI.PD_HONORARI_NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.PD_HONORARI_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PD_UGOVORI_NAZIV() As String
            Get
                Return CType(Me(Me.tableRADNICI.PD_UGOVORI_NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.PD_UGOVORI_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSEBAN_STATUS() As String
            Get
                Return CType(Me(Me.tableRADNICI.POSEBAN_STATUSColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.POSEBAN_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SATI_U_DANU() As Decimal
            Get
                Return CType(Me(Me.tableRADNICI.SATI_U_DANUColumn),Decimal)
            End Get
            Set
                Me(Me.tableRADNICI.SATI_U_DANUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREMIJA_ZIVOTNO() As Decimal
            Get
                Return CType(Me(Me.tableRADNICI.PREMIJA_ZIVOTNOColumn),Decimal)
            End Get
            Set
                Me(Me.tableRADNICI.PREMIJA_ZIVOTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREMIJA_ZDRAVSTVO() As Decimal
            Get
                Return CType(Me(Me.tableRADNICI.PREMIJA_ZDRAVSTVOColumn),Decimal)
            End Get
            Set
                Me(Me.tableRADNICI.PREMIJA_ZDRAVSTVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREMIJA_MIO() As Decimal
            Get
                Return CType(Me(Me.tableRADNICI.PREMIJA_MIOColumn),Decimal)
            End Get
            Set
                Me(Me.tableRADNICI.PREMIJA_MIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZANIMANJE() As String
            Get
                Return CType(Me(Me.tableRADNICI.ZANIMANJEColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.ZANIMANJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IME_OCA() As String
            Get
                Return CType(Me(Me.tableRADNICI.IME_OCAColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.IME_OCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IME_MAJKE() As String
            Get
                Return CType(Me(Me.tableRADNICI.IME_MAJKEColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.IME_MAJKEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPOL() As String
            Get
                Return CType(Me(Me.tableRADNICI.SPOLColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.SPOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATUM_RODJENJA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.DATUM_RODJENJAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUM_RODJENJA' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.DATUM_RODJENJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MJESTO_RODJENJA() As String
            Get
                Return CType(Me(Me.tableRADNICI.MJESTO_RODJENJAColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.MJESTO_RODJENJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPCINA_RODJENJA_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.OPCINA_RODJENJA_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPCINA_RODJENJA_CID' in table 'RADNICI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.OPCINA_RODJENJA_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPCINA_RODJENJA_SIFRA() As String
            Get
                Return CType(Me(Me.tableRADNICI.OPCINA_RODJENJA_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.OPCINA_RODJENJA_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPCINA_RODJENJA_NAZIV() As String
            Get
                Return CType(Me(Me.tableRADNICI.OPCINA_RODJENJA_NAZIVColumn),String)
            End Get
            Set
                Me(Me.tableRADNICI.OPCINA_RODJENJA_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZUPANIJA_RODJENJA_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRADNICI.ZUPANIJA_RODJENJA_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZUPANIJA_RODJENJA_NAZIV' in table 'RADNICI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRADNICI.ZUPANIJA_RODJENJA_NAZIVColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
