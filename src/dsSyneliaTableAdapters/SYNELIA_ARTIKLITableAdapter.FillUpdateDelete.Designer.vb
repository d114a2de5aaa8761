Option Strict Off
Option Explicit On

Namespace dsSyneliaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class SYNELIA_ARTIKLITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.DominoConverter.My.MySettings.Default.DefaultConnectionStringSpecific
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select ARTIKLI.CID, ARTIKLI.SIFRA, ARTIKLI.NAZIV, ARTIKLI.NAZIV_SKRACENI, ARTIKLI." & _ 
                "AKTIVAN, ARTIKLI.CJENIK, ARTIKLI.UGO_AKTIVAN, ARTIKLI.SERIJSKI_BROJ, ARTIKLI.MJE" & _ 
                "RA, ARTIKLI.VRSTA, ARTIKLI.PDV_CID, ARTIKLI.PDV_SIFRA, ARTIKLI.PDVUG_CID, ARTIKLI" & _ 
                ".PDVUG_SIFRA, ARTIKLI.PP_CID, ARTIKLI.PP_SIFRA, ARTIKLI.TROSARINA_CID, ARTIKLI.TR" & _ 
                "OSARINA_SIFRA, ARTIKLI.RABAT, ARTIKLI.MINMARZA, ARTIKLI.POPUST, ARTIKLI.KATBROJ, " & _ 
                "ARTIKLI.KATNAZIV, ARTIKLI.BARCODE, ARTIKLI.BARCODE_EXPANDED, ARTIKLI.CUSTOM_SIFRA" & _ 
                ", ARTIKLI.OSTALI_PODACI, ARTIKLI.PODGRUPA_CID, ARTIKLI.TARIFA_CID, ARTIKLI.TARIFA" & _ 
                "_SIFRA, ARTIKLI.VPMJERA, ARTIKLI.TRMJERA, ARTIKLI.MJERA_U_VPMJERI, ARTIKLI.MJERA_" & _ 
                "U_TRMJERI, ARTIKLI.AMBALAZA_CID, ARTIKLI.AMBALAZA_NAZIV, ARTIKLI.AMBALAZA_SIFRA, " & _ 
                "ARTIKLI.AMBALAZA_MPC, ARTIKLI.KALOTRG_CID, ARTIKLI.KALOUG_CID, ARTIKLI.KALOPR_CID" & _ 
                ", ARTIKLI.TEZINA_BRUTO, ARTIKLI.TEZINA_NETO, ARTIKLI.DUZINA, ARTIKLI.SIRINA, ARTI" & _ 
                "KLI.VISINA, ARTIKLI.VOLUMEN, ARTIKLI.DOD_OPIS, ARTIKLI.WEB_OPIS, ARTIKLI.WEB_AKTI" & _ 
                "VAN, ARTIKLI.UPUTA, ARTIKLI.JAMSTVO, ARTIKLI.JAMSTVENI_ROK, ARTIKLI.SERVISNI_INTE" & _ 
                "RVAL, ARTIKLI.PROIZVODJAC_CID, ARTIKLI.DRZAVA_CID, ARTIKLI.DRZAVA_NAZIV, ARTIKLI." & _ 
                "KONTO_OBRADE_CID, ARTIKLI.KONTO_OBRADE, ARTIKLI.FIKSNA_MPC, ARTIKLI.IMPORT_MPC, A" & _ 
                "RTIKLI.IMPORT_VPC, ARTIKLI.IMPORT_NC, ARTIKLI.TRZISNA_INSPEKCIJA, ARTIKLI.SANITAR" & _ 
                "NA_INSPEKCIJA, ARTIKLI.MASAMJERA, ARTIKLI.KNUP_VEZA, ARTIKLI.ILUX_VEZA, ARTIKLI.P" & _ 
                "PMIPO_VEZA, ARTIKLI.KEUB_VEZA, ARTIKLI.VAGA, ARTIKLI.PLU, ARTIKLI.VAGANJE, ARTIKL" & _ 
                "I.USERCREATED, ARTIKLI.DATECREATED, ARTIKLI.USERMODIFIED, ARTIKLI.DATEMODIFIED fr" & _ 
                "om ARTIKLI"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsSynelia.SYNELIA_ARTIKLIDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsSynelia.SYNELIA_ARTIKLIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSynelia.SYNELIA_ARTIKLIDataTable = New dsSynelia.SYNELIA_ARTIKLIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsSynelia.SYNELIA_ARTIKLIDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsSynelia) As Integer
            Return Me.Adapter.Update(dataSet, "SYNELIA_ARTIKLI")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_CID As Integer, ByVal Original_SIFRA As String, ByVal Original_NAZIV As String, ByVal Original_NAZIV_SKRACENI As String, ByVal Original_AKTIVAN As Boolean, ByVal Original_CJENIK As Boolean, ByVal Original_UGO_AKTIVAN As Boolean, ByVal Original_SERIJSKI_BROJ As Boolean, ByVal Original_MJERA As String, ByVal Original_VRSTA As String, ByVal Original_PDV_CID As Global.System.Nullable(Of Integer), ByVal Original_PDV_SIFRA As String, ByVal Original_PDVUG_CID As Global.System.Nullable(Of Integer), ByVal Original_PDVUG_SIFRA As String, ByVal Original_PP_CID As Global.System.Nullable(Of Integer), ByVal Original_PP_SIFRA As String, ByVal Original_TROSARINA_CID As Global.System.Nullable(Of Integer), ByVal Original_TROSARINA_SIFRA As String, ByVal Original_RABAT As Decimal, ByVal Original_MINMARZA As Decimal, ByVal Original_POPUST As Decimal, ByVal Original_KATBROJ As String, ByVal Original_KATNAZIV As String, ByVal Original_BARCODE As String, ByVal Original_BARCODE_EXPANDED As String, ByVal Original_CUSTOM_SIFRA As String, ByVal Original_PODGRUPA_CID As Global.System.Nullable(Of Integer), ByVal Original_TARIFA_CID As Global.System.Nullable(Of Integer), ByVal Original_TARIFA_SIFRA As String, ByVal Original_VPMJERA As String, ByVal Original_TRMJERA As String, ByVal Original_MJERA_U_VPMJERI As Decimal, ByVal Original_MJERA_U_TRMJERI As Decimal, ByVal Original_AMBALAZA_CID As Global.System.Nullable(Of Integer), ByVal Original_AMBALAZA_NAZIV As String, ByVal Original_AMBALAZA_SIFRA As String, ByVal Original_AMBALAZA_MPC As Decimal, ByVal Original_KALOTRG_CID As Global.System.Nullable(Of Integer), ByVal Original_KALOUG_CID As Global.System.Nullable(Of Integer), ByVal Original_KALOPR_CID As Global.System.Nullable(Of Integer), ByVal Original_TEZINA_BRUTO As Decimal, ByVal Original_TEZINA_NETO As Decimal, ByVal Original_DUZINA As Decimal, ByVal Original_SIRINA As Decimal, ByVal Original_VISINA As Decimal, ByVal Original_VOLUMEN As Decimal, ByVal Original_WEB_AKTIVAN As Boolean, ByVal Original_JAMSTVENI_ROK As Integer, ByVal Original_SERVISNI_INTERVAL As Integer, ByVal Original_PROIZVODJAC_CID As Global.System.Nullable(Of Integer), ByVal Original_DRZAVA_CID As Global.System.Nullable(Of Integer), ByVal Original_DRZAVA_NAZIV As String, ByVal Original_KONTO_OBRADE_CID As Global.System.Nullable(Of Integer), ByVal Original_KONTO_OBRADE As String, ByVal Original_FIKSNA_MPC As Decimal, ByVal Original_IMPORT_MPC As Decimal, ByVal Original_IMPORT_VPC As Decimal, ByVal Original_IMPORT_NC As Decimal, ByVal Original_TRZISNA_INSPEKCIJA As Boolean, ByVal Original_SANITARNA_INSPEKCIJA As Boolean, ByVal Original_MASAMJERA As String, ByVal Original_KNUP_VEZA As String, ByVal Original_ILUX_VEZA As String, ByVal Original_PPMIPO_VEZA As String, ByVal Original_KEUB_VEZA As String, ByVal Original_VAGA As Global.System.Nullable(Of Integer), ByVal Original_PLU As Global.System.Nullable(Of Integer), ByVal Original_VAGANJE As Boolean, ByVal Original_USERCREATED As String, ByVal Original_DATECREATED As Date, ByVal Original_USERMODIFIED As String, ByVal Original_DATEMODIFIED As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CID,Integer)
            If (Original_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_SIFRA,String)
            End If
            If (Original_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NAZIV")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_NAZIV,String)
            End If
            If (Original_NAZIV_SKRACENI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NAZIV_SKRACENI")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_NAZIV_SKRACENI,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AKTIVAN,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_CJENIK,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_UGO_AKTIVAN,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_SERIJSKI_BROJ,Boolean)
            If (Original_MJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MJERA")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_MJERA,String)
            End If
            If (Original_VRSTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VRSTA")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_VRSTA,String)
            End If
            If (Original_PDV_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PDV_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_PDV_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PDV_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_PDV_SIFRA,String)
            End If
            If (Original_PDVUG_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_PDVUG_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_PDVUG_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PDVUG_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_PDVUG_SIFRA,String)
            End If
            If (Original_PP_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_PP_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_PP_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PP_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_PP_SIFRA,String)
            End If
            If (Original_TROSARINA_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_TROSARINA_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_TROSARINA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TROSARINA_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_TROSARINA_SIFRA,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_RABAT,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_MINMARZA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_POPUST,Decimal)
            If (Original_KATBROJ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KATBROJ")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_KATBROJ,String)
            End If
            If (Original_KATNAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KATNAZIV")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_KATNAZIV,String)
            End If
            If (Original_BARCODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BARCODE")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_BARCODE,String)
            End If
            If (Original_BARCODE_EXPANDED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BARCODE_EXPANDED")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_BARCODE_EXPANDED,String)
            End If
            If (Original_CUSTOM_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CUSTOM_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_CUSTOM_SIFRA,String)
            End If
            If (Original_PODGRUPA_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_PODGRUPA_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_TARIFA_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_TARIFA_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_TARIFA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TARIFA_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_TARIFA_SIFRA,String)
            End If
            If (Original_VPMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VPMJERA")
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_VPMJERA,String)
            End If
            If (Original_TRMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TRMJERA")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_TRMJERA,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_MJERA_U_VPMJERI,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_MJERA_U_TRMJERI,Decimal)
            If (Original_AMBALAZA_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_AMBALAZA_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_AMBALAZA_NAZIV Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_AMBALAZA_NAZIV,String)
            End If
            If (Original_AMBALAZA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AMBALAZA_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_AMBALAZA_SIFRA,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_AMBALAZA_MPC,Decimal)
            If (Original_KALOTRG_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_KALOTRG_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_KALOUG_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_KALOUG_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_KALOPR_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_KALOPR_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_TEZINA_BRUTO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_TEZINA_NETO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_DUZINA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_SIRINA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_VISINA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_VOLUMEN,Decimal)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_WEB_AKTIVAN,Boolean)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_JAMSTVENI_ROK,Integer)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_SERVISNI_INTERVAL,Integer)
            If (Original_PROIZVODJAC_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_PROIZVODJAC_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Original_DRZAVA_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_DRZAVA_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Original_DRZAVA_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DRZAVA_NAZIV")
            Else
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_DRZAVA_NAZIV,String)
            End If
            If (Original_KONTO_OBRADE_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_KONTO_OBRADE_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_KONTO_OBRADE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KONTO_OBRADE")
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_KONTO_OBRADE,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_FIKSNA_MPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_IMPORT_MPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_IMPORT_VPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_IMPORT_NC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_TRZISNA_INSPEKCIJA,Boolean)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_SANITARNA_INSPEKCIJA,Boolean)
            If (Original_MASAMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MASAMJERA")
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_MASAMJERA,String)
            End If
            If (Original_KNUP_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KNUP_VEZA")
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_KNUP_VEZA,String)
            End If
            If (Original_ILUX_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ILUX_VEZA")
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_ILUX_VEZA,String)
            End If
            If (Original_PPMIPO_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PPMIPO_VEZA")
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_PPMIPO_VEZA,String)
            End If
            If (Original_KEUB_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KEUB_VEZA")
            Else
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_KEUB_VEZA,String)
            End If
            If (Original_VAGA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_VAGA.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_PLU.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_PLU.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_VAGANJE,Boolean)
            If (Original_USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERCREATED")
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_USERCREATED,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_DATECREATED,Date)
            If (Original_USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERMODIFIED")
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_USERMODIFIED,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_DATEMODIFIED,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
