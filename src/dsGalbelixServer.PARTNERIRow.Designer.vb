Partial Public Class dsGalbelixServer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PARTNERIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVART_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.KVART_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KVART_CID' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.KVART_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVART_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.KVART_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KVART_NAZIV' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.KVART_NAZIVColumn) = value
            End Set
        End Property
        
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
        Public Property POSTA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.POSTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSTA' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.POSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZUPANIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.ZUPANIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZUPANIJA' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.ZUPANIJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DRZAVA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.DRZAVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRZAVA' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.DRZAVAColumn) = value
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
        Public Property BANKA_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.BANKA_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKA_NAZIV' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.BANKA_NAZIVColumn) = value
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
        Public Property POREZNA_VRSTA() As String
            Get
                Return CType(Me(Me.tablePARTNERI.POREZNA_VRSTAColumn),String)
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
        Public Property PARENT_PARTNERI_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.PARENT_PARTNERI_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_PARTNERI_NAZIV' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.PARENT_PARTNERI_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_PARTNERI_NAZIV2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.PARENT_PARTNERI_NAZIV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_PARTNERI_NAZIV2' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.PARENT_PARTNERI_NAZIV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_PARTNERI_ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.PARENT_PARTNERI_ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_PARTNERI_ADRESA' in table 'PARTNERI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.PARENT_PARTNERI_ADRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_PARTNERI_MJESTO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.PARENT_PARTNERI_MJESTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_PARTNERI_MJESTO' in table 'PARTNERI' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.PARENT_PARTNERI_MJESTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_PARTNERI_POSTA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.PARENT_PARTNERI_POSTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_PARTNERI_POSTA' in table 'PARTNERI' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.PARENT_PARTNERI_POSTAColumn) = value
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
        Public Property KOMERCIJALIST() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.KOMERCIJALISTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOMERCIJALIST' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.KOMERCIJALISTColumn) = value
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
        Public Property PAUSAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.PAUSALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAUSAL' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.PAUSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMA_PAUSAL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePARTNERI.IMA_PAUSALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMA_PAUSAL' in table 'PARTNERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTNERI.IMA_PAUSALColumn) = value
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
        Public Function IsPOSTANull() As Boolean
            Return Me.IsNull(Me.tablePARTNERI.POSTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOSTANull()
            Me(Me.tablePARTNERI.POSTAColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
