Namespace dsSyneliaTableAdapters
    
    Partial Public Class SYNELIA_ARTIKLITableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update(ByVal SIFRA As String, ByVal NAZIV As String, ByVal NAZIV_SKRACENI As String, ByVal AKTIVAN As Boolean, ByVal CJENIK As Boolean, ByVal UGO_AKTIVAN As Boolean, ByVal SERIJSKI_BROJ As Boolean, ByVal MJERA As String, ByVal VRSTA As String, ByVal PDV_CID As Global.System.Nullable(Of Integer), ByVal PDV_SIFRA As String, ByVal PDVUG_CID As Global.System.Nullable(Of Integer), ByVal PDVUG_SIFRA As String, ByVal PP_CID As Global.System.Nullable(Of Integer), ByVal PP_SIFRA As String, ByVal TROSARINA_CID As Global.System.Nullable(Of Integer), ByVal TROSARINA_SIFRA As String, ByVal RABAT As Decimal, ByVal MINMARZA As Decimal, ByVal POPUST As Decimal, ByVal KATBROJ As String, ByVal KATNAZIV As String, ByVal BARCODE As String, ByVal BARCODE_EXPANDED As String, ByVal CUSTOM_SIFRA As String, ByVal OSTALI_PODACI As String, ByVal PODGRUPA_CID As Global.System.Nullable(Of Integer), ByVal TARIFA_CID As Global.System.Nullable(Of Integer), ByVal TARIFA_SIFRA As String, ByVal VPMJERA As String, ByVal TRMJERA As String, ByVal MJERA_U_VPMJERI As Decimal, ByVal MJERA_U_TRMJERI As Decimal, ByVal AMBALAZA_CID As Global.System.Nullable(Of Integer), ByVal AMBALAZA_NAZIV As String, ByVal AMBALAZA_SIFRA As String, ByVal AMBALAZA_MPC As Decimal, ByVal KALOTRG_CID As Global.System.Nullable(Of Integer), ByVal KALOUG_CID As Global.System.Nullable(Of Integer), ByVal KALOPR_CID As Global.System.Nullable(Of Integer), ByVal TEZINA_BRUTO As Decimal, ByVal TEZINA_NETO As Decimal, ByVal DUZINA As Decimal, ByVal SIRINA As Decimal, ByVal VISINA As Decimal, ByVal VOLUMEN As Decimal, ByVal DOD_OPIS As String, ByVal WEB_OPIS As String, ByVal WEB_AKTIVAN As Boolean, ByVal UPUTA As String, ByVal JAMSTVO As String, ByVal JAMSTVENI_ROK As Integer, ByVal SERVISNI_INTERVAL As Integer, ByVal PROIZVODJAC_CID As Global.System.Nullable(Of Integer), ByVal DRZAVA_CID As Global.System.Nullable(Of Integer), ByVal DRZAVA_NAZIV As String, ByVal KONTO_OBRADE_CID As Global.System.Nullable(Of Integer), ByVal KONTO_OBRADE As String, ByVal FIKSNA_MPC As Decimal, ByVal IMPORT_MPC As Decimal, ByVal IMPORT_VPC As Decimal, ByVal IMPORT_NC As Decimal, ByVal TRZISNA_INSPEKCIJA As Boolean, ByVal SANITARNA_INSPEKCIJA As Boolean, ByVal MASAMJERA As String, ByVal KNUP_VEZA As String, ByVal ILUX_VEZA As String, ByVal PPMIPO_VEZA As String, ByVal KEUB_VEZA As String, ByVal VAGA As Global.System.Nullable(Of Integer), ByVal PLU As Global.System.Nullable(Of Integer), ByVal VAGANJE As Boolean, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date, ByVal Original_CID As Integer, ByVal Original_SIFRA As String, ByVal Original_NAZIV As String, ByVal Original_NAZIV_SKRACENI As String, ByVal Original_AKTIVAN As Boolean, ByVal Original_CJENIK As Boolean, ByVal Original_UGO_AKTIVAN As Boolean, ByVal Original_SERIJSKI_BROJ As Boolean, ByVal Original_MJERA As String, ByVal Original_VRSTA As String, ByVal Original_PDV_CID As Global.System.Nullable(Of Integer), ByVal Original_PDV_SIFRA As String, ByVal Original_PDVUG_CID As Global.System.Nullable(Of Integer), ByVal Original_PDVUG_SIFRA As String, ByVal Original_PP_CID As Global.System.Nullable(Of Integer), ByVal Original_PP_SIFRA As String, ByVal Original_TROSARINA_CID As Global.System.Nullable(Of Integer), ByVal Original_TROSARINA_SIFRA As String, ByVal Original_RABAT As Decimal, ByVal Original_MINMARZA As Decimal, ByVal Original_POPUST As Decimal, ByVal Original_KATBROJ As String, ByVal Original_KATNAZIV As String, ByVal Original_BARCODE As String, ByVal Original_BARCODE_EXPANDED As String, ByVal Original_CUSTOM_SIFRA As String, ByVal Original_PODGRUPA_CID As Global.System.Nullable(Of Integer), ByVal Original_TARIFA_CID As Global.System.Nullable(Of Integer), ByVal Original_TARIFA_SIFRA As String, ByVal Original_VPMJERA As String, ByVal Original_TRMJERA As String, ByVal Original_MJERA_U_VPMJERI As Decimal, ByVal Original_MJERA_U_TRMJERI As Decimal, ByVal Original_AMBALAZA_CID As Global.System.Nullable(Of Integer), ByVal Original_AMBALAZA_NAZIV As String, ByVal Original_AMBALAZA_SIFRA As String, ByVal Original_AMBALAZA_MPC As Decimal, ByVal Original_KALOTRG_CID As Global.System.Nullable(Of Integer), ByVal Original_KALOUG_CID As Global.System.Nullable(Of Integer), ByVal Original_KALOPR_CID As Global.System.Nullable(Of Integer), ByVal Original_TEZINA_BRUTO As Decimal, ByVal Original_TEZINA_NETO As Decimal, ByVal Original_DUZINA As Decimal, ByVal Original_SIRINA As Decimal, ByVal Original_VISINA As Decimal, ByVal Original_VOLUMEN As Decimal, ByVal Original_WEB_AKTIVAN As Boolean, ByVal Original_JAMSTVENI_ROK As Integer, ByVal Original_SERVISNI_INTERVAL As Integer, ByVal Original_PROIZVODJAC_CID As Global.System.Nullable(Of Integer), ByVal Original_DRZAVA_CID As Global.System.Nullable(Of Integer), ByVal Original_DRZAVA_NAZIV As String, ByVal Original_KONTO_OBRADE_CID As Global.System.Nullable(Of Integer), ByVal Original_KONTO_OBRADE As String, ByVal Original_FIKSNA_MPC As Decimal, ByVal Original_IMPORT_MPC As Decimal, ByVal Original_IMPORT_VPC As Decimal, ByVal Original_IMPORT_NC As Decimal, ByVal Original_TRZISNA_INSPEKCIJA As Boolean, ByVal Original_SANITARNA_INSPEKCIJA As Boolean, ByVal Original_MASAMJERA As String, ByVal Original_KNUP_VEZA As String, ByVal Original_ILUX_VEZA As String, ByVal Original_PPMIPO_VEZA As String, ByVal Original_KEUB_VEZA As String, ByVal Original_VAGA As Global.System.Nullable(Of Integer), ByVal Original_PLU As Global.System.Nullable(Of Integer), ByVal Original_VAGANJE As Boolean, ByVal Original_USERCREATED As String, ByVal Original_DATECREATED As Date, ByVal Original_USERMODIFIED As String, ByVal Original_DATEMODIFIED As Date, ByVal CID As Integer) As Integer
            If (SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SIFRA,String)
            End If
            If (NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAZIV")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NAZIV,String)
            End If
            If (NAZIV_SKRACENI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAZIV_SKRACENI")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(NAZIV_SKRACENI,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AKTIVAN,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CJENIK,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(UGO_AKTIVAN,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SERIJSKI_BROJ,Boolean)
            If (MJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MJERA")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MJERA,String)
            End If
            If (VRSTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VRSTA")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(VRSTA,String)
            End If
            If (PDV_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PDV_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PDV_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PDV_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PDV_SIFRA,String)
            End If
            If (PDVUG_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PDVUG_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PDVUG_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PDVUG_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PDVUG_SIFRA,String)
            End If
            If (PP_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PP_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (PP_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PP_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PP_SIFRA,String)
            End If
            If (TROSARINA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TROSARINA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TROSARINA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TROSARINA_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TROSARINA_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(RABAT,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MINMARZA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(POPUST,Decimal)
            If (KATBROJ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KATBROJ")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(KATBROJ,String)
            End If
            If (KATNAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KATNAZIV")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(KATNAZIV,String)
            End If
            If (BARCODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BARCODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(BARCODE,String)
            End If
            If (BARCODE_EXPANDED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BARCODE_EXPANDED")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(BARCODE_EXPANDED,String)
            End If
            If (CUSTOM_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CUSTOM_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CUSTOM_SIFRA,String)
            End If
            If (OSTALI_PODACI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OSTALI_PODACI")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(OSTALI_PODACI,String)
            End If
            If (PODGRUPA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PODGRUPA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TARIFA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TARIFA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TARIFA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TARIFA_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TARIFA_SIFRA,String)
            End If
            If (VPMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VPMJERA")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(VPMJERA,String)
            End If
            If (TRMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TRMJERA")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(TRMJERA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(MJERA_U_VPMJERI,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(MJERA_U_TRMJERI,Decimal)
            If (AMBALAZA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(AMBALAZA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (AMBALAZA_NAZIV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(AMBALAZA_NAZIV,String)
            End If
            If (AMBALAZA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AMBALAZA_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(AMBALAZA_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(AMBALAZA_MPC,Decimal)
            If (KALOTRG_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(KALOTRG_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (KALOUG_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(KALOUG_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (KALOPR_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(KALOPR_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(TEZINA_BRUTO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(TEZINA_NETO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(DUZINA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(SIRINA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(VISINA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(VOLUMEN,Decimal)
            If (DOD_OPIS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOD_OPIS")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(DOD_OPIS,String)
            End If
            If (WEB_OPIS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WEB_OPIS")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(WEB_OPIS,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(WEB_AKTIVAN,Boolean)
            If (UPUTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPUTA")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(UPUTA,String)
            End If
            If (JAMSTVO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("JAMSTVO")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(JAMSTVO,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(JAMSTVENI_ROK,Integer)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(SERVISNI_INTERVAL,Integer)
            If (PROIZVODJAC_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PROIZVODJAC_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DRZAVA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(DRZAVA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DRZAVA_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRZAVA_NAZIV")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(DRZAVA_NAZIV,String)
            End If
            If (KONTO_OBRADE_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(KONTO_OBRADE_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (KONTO_OBRADE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KONTO_OBRADE")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(KONTO_OBRADE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(FIKSNA_MPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(IMPORT_MPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(IMPORT_VPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(IMPORT_NC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(TRZISNA_INSPEKCIJA,Boolean)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(SANITARNA_INSPEKCIJA,Boolean)
            If (MASAMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MASAMJERA")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(MASAMJERA,String)
            End If
            If (KNUP_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KNUP_VEZA")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(KNUP_VEZA,String)
            End If
            If (ILUX_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ILUX_VEZA")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(ILUX_VEZA,String)
            End If
            If (PPMIPO_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PPMIPO_VEZA")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(PPMIPO_VEZA,String)
            End If
            If (KEUB_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KEUB_VEZA")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(KEUB_VEZA,String)
            End If
            If (VAGA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(VAGA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PLU.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(PLU.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(VAGANJE,Boolean)
            If (USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERCREATED")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(USERCREATED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(DATECREATED,Date)
            If (USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERMODIFIED")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(USERMODIFIED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(DATEMODIFIED,Date)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_CID,Integer)
            If (Original_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_SIFRA,String)
            End If
            If (Original_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NAZIV")
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_NAZIV,String)
            End If
            If (Original_NAZIV_SKRACENI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NAZIV_SKRACENI")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_NAZIV_SKRACENI,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_AKTIVAN,Boolean)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_CJENIK,Boolean)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_UGO_AKTIVAN,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_SERIJSKI_BROJ,Boolean)
            If (Original_MJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MJERA")
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_MJERA,String)
            End If
            If (Original_VRSTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VRSTA")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_VRSTA,String)
            End If
            If (Original_PDV_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_PDV_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_PDV_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PDV_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_PDV_SIFRA,String)
            End If
            If (Original_PDVUG_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_PDVUG_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_PDVUG_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PDVUG_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_PDVUG_SIFRA,String)
            End If
            If (Original_PP_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_PP_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_PP_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PP_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_PP_SIFRA,String)
            End If
            If (Original_TROSARINA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_TROSARINA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_TROSARINA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TROSARINA_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_TROSARINA_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_RABAT,Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_MINMARZA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_POPUST,Decimal)
            If (Original_KATBROJ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KATBROJ")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_KATBROJ,String)
            End If
            If (Original_KATNAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KATNAZIV")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_KATNAZIV,String)
            End If
            If (Original_BARCODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BARCODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_BARCODE,String)
            End If
            If (Original_BARCODE_EXPANDED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BARCODE_EXPANDED")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_BARCODE_EXPANDED,String)
            End If
            If (Original_CUSTOM_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CUSTOM_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_CUSTOM_SIFRA,String)
            End If
            If (Original_PODGRUPA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_PODGRUPA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_TARIFA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_TARIFA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_TARIFA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TARIFA_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_TARIFA_SIFRA,String)
            End If
            If (Original_VPMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VPMJERA")
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_VPMJERA,String)
            End If
            If (Original_TRMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TRMJERA")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_TRMJERA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_MJERA_U_VPMJERI,Decimal)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_MJERA_U_TRMJERI,Decimal)
            If (Original_AMBALAZA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_AMBALAZA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_AMBALAZA_NAZIV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_AMBALAZA_NAZIV,String)
            End If
            If (Original_AMBALAZA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AMBALAZA_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_AMBALAZA_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_AMBALAZA_MPC,Decimal)
            If (Original_KALOTRG_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_KALOTRG_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_KALOUG_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_KALOUG_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_KALOPR_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_KALOPR_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_TEZINA_BRUTO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_TEZINA_NETO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_DUZINA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_SIRINA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_VISINA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_VOLUMEN,Decimal)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_WEB_AKTIVAN,Boolean)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_JAMSTVENI_ROK,Integer)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_SERVISNI_INTERVAL,Integer)
            If (Original_PROIZVODJAC_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_PROIZVODJAC_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_DRZAVA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_DRZAVA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_DRZAVA_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DRZAVA_NAZIV")
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_DRZAVA_NAZIV,String)
            End If
            If (Original_KONTO_OBRADE_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_KONTO_OBRADE_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_KONTO_OBRADE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KONTO_OBRADE")
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_KONTO_OBRADE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_FIKSNA_MPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_IMPORT_MPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_IMPORT_VPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_IMPORT_NC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_TRZISNA_INSPEKCIJA,Boolean)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_SANITARNA_INSPEKCIJA,Boolean)
            If (Original_MASAMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MASAMJERA")
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_MASAMJERA,String)
            End If
            If (Original_KNUP_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KNUP_VEZA")
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_KNUP_VEZA,String)
            End If
            If (Original_ILUX_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ILUX_VEZA")
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_ILUX_VEZA,String)
            End If
            If (Original_PPMIPO_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PPMIPO_VEZA")
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_PPMIPO_VEZA,String)
            End If
            If (Original_KEUB_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KEUB_VEZA")
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_KEUB_VEZA,String)
            End If
            If (Original_VAGA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_VAGA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_PLU.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_PLU.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_VAGANJE,Boolean)
            If (Original_USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERCREATED")
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_USERCREATED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_DATECREATED,Date)
            If (Original_USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERMODIFIED")
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_USERMODIFIED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_DATEMODIFIED,Date)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(CID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
