Namespace dsSyneliaTableAdapters
    
    Partial Public Class SYNELIA_ARTIKLITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SIFRA As String, ByVal NAZIV As String, ByVal NAZIV_SKRACENI As String, ByVal AKTIVAN As Boolean, ByVal CJENIK As Boolean, ByVal UGO_AKTIVAN As Boolean, ByVal SERIJSKI_BROJ As Boolean, ByVal MJERA As String, ByVal VRSTA As String, ByVal PDV_CID As Global.System.Nullable(Of Integer), ByVal PDV_SIFRA As String, ByVal PDVUG_CID As Global.System.Nullable(Of Integer), ByVal PDVUG_SIFRA As String, ByVal PP_CID As Global.System.Nullable(Of Integer), ByVal PP_SIFRA As String, ByVal TROSARINA_CID As Global.System.Nullable(Of Integer), ByVal TROSARINA_SIFRA As String, ByVal RABAT As Decimal, ByVal MINMARZA As Decimal, ByVal POPUST As Decimal, ByVal KATBROJ As String, ByVal KATNAZIV As String, ByVal BARCODE As String, ByVal BARCODE_EXPANDED As String, ByVal CUSTOM_SIFRA As String, ByVal OSTALI_PODACI As String, ByVal PODGRUPA_CID As Global.System.Nullable(Of Integer), ByVal TARIFA_CID As Global.System.Nullable(Of Integer), ByVal TARIFA_SIFRA As String, ByVal VPMJERA As String, ByVal TRMJERA As String, ByVal MJERA_U_VPMJERI As Decimal, ByVal MJERA_U_TRMJERI As Decimal, ByVal AMBALAZA_CID As Global.System.Nullable(Of Integer), ByVal AMBALAZA_NAZIV As String, ByVal AMBALAZA_SIFRA As String, ByVal AMBALAZA_MPC As Decimal, ByVal KALOTRG_CID As Global.System.Nullable(Of Integer), ByVal KALOUG_CID As Global.System.Nullable(Of Integer), ByVal KALOPR_CID As Global.System.Nullable(Of Integer), ByVal TEZINA_BRUTO As Decimal, ByVal TEZINA_NETO As Decimal, ByVal DUZINA As Decimal, ByVal SIRINA As Decimal, ByVal VISINA As Decimal, ByVal VOLUMEN As Decimal, ByVal DOD_OPIS As String, ByVal WEB_OPIS As String, ByVal WEB_AKTIVAN As Boolean, ByVal UPUTA As String, ByVal JAMSTVO As String, ByVal JAMSTVENI_ROK As Integer, ByVal SERVISNI_INTERVAL As Integer, ByVal PROIZVODJAC_CID As Global.System.Nullable(Of Integer), ByVal DRZAVA_CID As Global.System.Nullable(Of Integer), ByVal DRZAVA_NAZIV As String, ByVal KONTO_OBRADE_CID As Global.System.Nullable(Of Integer), ByVal KONTO_OBRADE As String, ByVal FIKSNA_MPC As Decimal, ByVal IMPORT_MPC As Decimal, ByVal IMPORT_VPC As Decimal, ByVal IMPORT_NC As Decimal, ByVal TRZISNA_INSPEKCIJA As Boolean, ByVal SANITARNA_INSPEKCIJA As Boolean, ByVal MASAMJERA As String, ByVal KNUP_VEZA As String, ByVal ILUX_VEZA As String, ByVal PPMIPO_VEZA As String, ByVal KEUB_VEZA As String, ByVal VAGA As Global.System.Nullable(Of Integer), ByVal PLU As Global.System.Nullable(Of Integer), ByVal VAGANJE As Boolean, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date) As Integer
            If (SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(SIFRA,String)
            End If
            If (NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAZIV")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NAZIV,String)
            End If
            If (NAZIV_SKRACENI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAZIV_SKRACENI")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NAZIV_SKRACENI,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(AKTIVAN,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(CJENIK,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(UGO_AKTIVAN,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(SERIJSKI_BROJ,Boolean)
            If (MJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MJERA")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MJERA,String)
            End If
            If (VRSTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VRSTA")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(VRSTA,String)
            End If
            If (PDV_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PDV_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PDV_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PDV_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PDV_SIFRA,String)
            End If
            If (PDVUG_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PDVUG_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PDVUG_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PDVUG_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PDVUG_SIFRA,String)
            End If
            If (PP_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PP_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (PP_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PP_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(PP_SIFRA,String)
            End If
            If (TROSARINA_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(TROSARINA_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TROSARINA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TROSARINA_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TROSARINA_SIFRA,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(RABAT,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(MINMARZA,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(POPUST,Decimal)
            If (KATBROJ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KATBROJ")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(KATBROJ,String)
            End If
            If (KATNAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KATNAZIV")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(KATNAZIV,String)
            End If
            If (BARCODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BARCODE")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(BARCODE,String)
            End If
            If (BARCODE_EXPANDED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BARCODE_EXPANDED")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(BARCODE_EXPANDED,String)
            End If
            If (CUSTOM_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CUSTOM_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CUSTOM_SIFRA,String)
            End If
            If (OSTALI_PODACI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OSTALI_PODACI")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(OSTALI_PODACI,String)
            End If
            If (PODGRUPA_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PODGRUPA_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TARIFA_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(TARIFA_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TARIFA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TARIFA_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(TARIFA_SIFRA,String)
            End If
            If (VPMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VPMJERA")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(VPMJERA,String)
            End If
            If (TRMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TRMJERA")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(TRMJERA,String)
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(MJERA_U_VPMJERI,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(MJERA_U_TRMJERI,Decimal)
            If (AMBALAZA_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(AMBALAZA_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (AMBALAZA_NAZIV Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(AMBALAZA_NAZIV,String)
            End If
            If (AMBALAZA_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AMBALAZA_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(AMBALAZA_SIFRA,String)
            End If
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(AMBALAZA_MPC,Decimal)
            If (KALOTRG_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(KALOTRG_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (KALOUG_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(KALOUG_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (KALOPR_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(KALOPR_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(TEZINA_BRUTO,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(TEZINA_NETO,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(DUZINA,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(SIRINA,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(VISINA,Decimal)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(VOLUMEN,Decimal)
            If (DOD_OPIS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DOD_OPIS")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DOD_OPIS,String)
            End If
            If (WEB_OPIS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WEB_OPIS")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(WEB_OPIS,String)
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(WEB_AKTIVAN,Boolean)
            If (UPUTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPUTA")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(UPUTA,String)
            End If
            If (JAMSTVO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("JAMSTVO")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(JAMSTVO,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(JAMSTVENI_ROK,Integer)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(SERVISNI_INTERVAL,Integer)
            If (PROIZVODJAC_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PROIZVODJAC_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DRZAVA_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DRZAVA_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DRZAVA_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRZAVA_NAZIV")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DRZAVA_NAZIV,String)
            End If
            If (KONTO_OBRADE_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(KONTO_OBRADE_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (KONTO_OBRADE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KONTO_OBRADE")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(KONTO_OBRADE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(FIKSNA_MPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(IMPORT_MPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(IMPORT_VPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(IMPORT_NC,Decimal)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(TRZISNA_INSPEKCIJA,Boolean)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(SANITARNA_INSPEKCIJA,Boolean)
            If (MASAMJERA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MASAMJERA")
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(MASAMJERA,String)
            End If
            If (KNUP_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KNUP_VEZA")
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(KNUP_VEZA,String)
            End If
            If (ILUX_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ILUX_VEZA")
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ILUX_VEZA,String)
            End If
            If (PPMIPO_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PPMIPO_VEZA")
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(PPMIPO_VEZA,String)
            End If
            If (KEUB_VEZA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KEUB_VEZA")
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(KEUB_VEZA,String)
            End If
            If (VAGA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(VAGA.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PLU.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PLU.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(VAGANJE,Boolean)
            If (USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERCREATED")
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(USERCREATED,String)
            End If
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(DATECREATED,Date)
            If (USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERMODIFIED")
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(USERMODIFIED,String)
            End If
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(DATEMODIFIED,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
