Option Strict Off
Option Explicit On

Partial Public Class dsTelroFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VPIZLAZI_ZAGRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPERATER() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.OPERATERColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.OPERATERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRIJEME_IZDAVANJA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.VRIJEME_IZDAVANJAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRIJEME_IZDAVANJA' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.VRIJEME_IZDAVANJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATUS() As Boolean
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.STATUSColumn),Boolean)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATUSR() As Boolean
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.STATUSRColumn),Boolean)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.STATUSRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JEDINICA() As Integer
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.JEDINICAColumn),Integer)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.JEDINICAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POREZNA_VRSTA() As Integer
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.POREZNA_VRSTAColumn),Integer)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.POREZNA_VRSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZAPISNIK_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.ZAPISNIK_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZAPISNIK_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.ZAPISNIK_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRSTA_PRODAJE() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.VRSTA_PRODAJEColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.VRSTA_PRODAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRSTA_RACUNA() As Integer
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.VRSTA_RACUNAColumn),Integer)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.VRSTA_RACUNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ODJAVA() As Boolean
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.ODJAVAColumn),Boolean)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.ODJAVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIMARNO_SKLADISTE_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PRIMARNO_SKLADISTE_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIMARNO_SKLADISTE_CID' in table 'VPIZLAZI_ZAG' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PRIMARNO_SKLADISTE_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIMARNO_SKLADISTE_SIFRA() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.PRIMARNO_SKLADISTE_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PRIMARNO_SKLADISTE_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOMERCIJALIST_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.KOMERCIJALIST_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOMERCIJALIST_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.KOMERCIJALIST_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOMERCIJALIST_SIFRA() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.KOMERCIJALIST_SIFRAColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.KOMERCIJALIST_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REPLICATION_ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableVPIZLAZI_ZAG.REPLICATION_IDColumn)
                If (value Is Nothing) OrElse Global.System.Convert.IsDBNull(value) Then
                    Return CType(System.Guid.Empty,Global.System.Guid)
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.REPLICATION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPORT_ID() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.IMPORT_IDColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.IMPORT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOSTAVA_NASLOV() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.DOSTAVA_NASLOVColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.DOSTAVA_NASLOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FAKTURIRANJE_MATICNOM_PARTNERU() As Boolean
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.FAKTURIRANJE_MATICNOM_PARTNERUColumn),Boolean)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.FAKTURIRANJE_MATICNOM_PARTNERUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RN_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.RN_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RN_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.RN_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MODEL() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.MODELColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POZIVNABROJ() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.POZIVNABROJColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.POZIVNABROJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARITET_CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARITET_CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARITET_CID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARITET_CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARITET() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.PARITETColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARITETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERCREATED() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.USERCREATEDColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.USERCREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATECREATED() As Date
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.DATECREATEDColumn),Date)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.DATECREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USERMODIFIED() As String
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.USERMODIFIEDColumn),String)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.USERMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATEMODIFIED() As Date
            Get
                Return CType(Me(Me.tableVPIZLAZI_ZAG.DATEMODIFIEDColumn),Date)
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.DATEMODIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIP_OPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.TIP_OPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIP_OPIS' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.TIP_OPISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_NAZIV' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_NAZIV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_NAZIV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_NAZIV2' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_NAZIV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_ADRESA' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_ADRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_KVART_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_KVART_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_KVART_NAZIV' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_KVART_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_POSTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_POSTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_POSTA' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_POSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_MJESTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_MJESTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_MJESTO' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_MJESTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_ZUPANIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_ZUPANIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_ZUPANIJA' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_ZUPANIJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_DRZAVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_DRZAVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_DRZAVA' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_DRZAVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_MB() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_MBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_MB' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_MBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_OIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_OIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_OIB' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_OIBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNER_PDVID() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARTNER_PDVIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_PDVID' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARTNER_PDVIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_PARTNERI_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARENT_PARTNERI_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_PARTNERI_SIFRA' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARENT_PARTNERI_SIFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_PARTNERI_ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARENT_PARTNERI_ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_PARTNERI_ADRESA' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARENT_PARTNERI_ADRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_PARTNERI_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARENT_PARTNERI_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_PARTNERI_NAZIV' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARENT_PARTNERI_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_PARTNERI_NAZIV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVPIZLAZI_ZAG.PARENT_PARTNERI_NAZIV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_PARTNERI_NAZIV2' in table 'VPIZLAZI_ZAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVPIZLAZI_ZAG.PARENT_PARTNERI_NAZIV2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
