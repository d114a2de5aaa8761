Option Strict Off
Option Explicit On

Namespace dsSyneliaTableAdapters
    
    Partial Public Class SYNELIA_KASA_ZAGTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal BROJ As Long, ByVal BLAGAJNA As Integer, ByVal DATUM As Date, ByVal PLACANJE_A_CID As Global.System.Nullable(Of Integer), ByVal PLACANJE_A_SIFRA As String, ByVal PLACANJE_A_IZNOS_BRUTO As Decimal, ByVal PLACANJE_A_POPUST As Decimal, ByVal PLACANJE_A_IZNOS As Decimal, ByVal PLACANJE_B_CID As Global.System.Nullable(Of Integer), ByVal PLACANJE_B_SIFRA As String, ByVal PLACANJE_B_IZNOS As Decimal, ByVal PLACANJE_B_POPUST As Decimal, ByVal PLACANJE_B_IZNOS_BRUTO As Decimal, ByVal PLACANJE_C_CID As Global.System.Nullable(Of Integer), ByVal PLACANJE_C_SIFRA As String, ByVal PLACANJE_C_IZNOS_BRUTO As Decimal, ByVal PLACANJE_C_POPUST As Decimal, ByVal PLACANJE_C_IZNOS As Decimal, ByVal IZNOS_RACUNA As Decimal, ByVal PLACANJE_POPUST As Decimal, ByVal UKUPNO As Decimal, ByVal VRSTA_PRODAJE As String, ByVal VRSTA_RACUNA As Integer, ByVal R1R2_RACUN As Boolean, ByVal PUTOVNICA As String, ByVal BROJ_STOLA As Integer, ByVal PARTNER_CID As Global.System.Nullable(Of Integer), ByVal PARTNER As String, ByVal PARTNER_NAZIV As String, ByVal PARTNER_ADRESA As String, ByVal PARTNER_KVART As String, ByVal PARTNER_POSTA As String, ByVal PARTNER_MJESTO As String, ByVal PARTNER_ZUPANIJA As String, ByVal PARTNER_DRZAVA As String, ByVal PARTNER_MB As String, ByVal PARTNER_OIB As String, ByVal PARTNER_PDVID As String, ByVal NARUDZBA As String, ByVal NAPOMENA As String, ByVal DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM As Global.System.Nullable(Of Date), ByVal DATUM_FISKALIZACIJE As Global.System.Nullable(Of Date), ByVal ZASTITNI_KOD As String, ByVal JIR As String, ByVal OPERATER As String, ByVal VRIJEME_IZDAVANJA As Global.System.Nullable(Of Date), ByVal OPERATER_PREZIME_IME As String, ByVal ZATVOREN As Boolean, ByVal STATUS As Boolean, ByVal STATUSR As Boolean, ByVal JEDINICA As Integer, ByVal ZAPISNIK_CID As Global.System.Nullable(Of Integer), ByVal TEMELJ_CID As Global.System.Nullable(Of Integer), ByVal IMPORT_ID As String, ByVal REPLICATION_ID As Global.System.Guid, ByVal PLACE_STA_CID As Global.System.Nullable(Of Integer), ByVal SERIJSKI_BROJ As String, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date, ByVal Original_CID As Integer, ByVal Original_BROJ As Long, ByVal Original_BLAGAJNA As Integer, ByVal Original_DATUM As Date, ByVal Original_PLACANJE_A_CID As Global.System.Nullable(Of Integer), ByVal Original_PLACANJE_A_SIFRA As String, ByVal Original_PLACANJE_A_IZNOS_BRUTO As Decimal, ByVal Original_PLACANJE_A_POPUST As Decimal, ByVal Original_PLACANJE_A_IZNOS As Decimal, ByVal Original_PLACANJE_B_CID As Global.System.Nullable(Of Integer), ByVal Original_PLACANJE_B_SIFRA As String, ByVal Original_PLACANJE_B_IZNOS As Decimal, ByVal Original_PLACANJE_B_POPUST As Decimal, ByVal Original_PLACANJE_B_IZNOS_BRUTO As Decimal, ByVal Original_PLACANJE_C_CID As Global.System.Nullable(Of Integer), ByVal Original_PLACANJE_C_SIFRA As String, ByVal Original_PLACANJE_C_IZNOS_BRUTO As Decimal, ByVal Original_PLACANJE_C_POPUST As Decimal, ByVal Original_PLACANJE_C_IZNOS As Decimal, ByVal Original_IZNOS_RACUNA As Decimal, ByVal Original_PLACANJE_POPUST As Decimal, ByVal Original_UKUPNO As Decimal, ByVal Original_VRSTA_PRODAJE As String, ByVal Original_VRSTA_RACUNA As Integer, ByVal Original_R1R2_RACUN As Boolean, ByVal Original_PUTOVNICA As String, ByVal Original_BROJ_STOLA As Integer, ByVal Original_PARTNER_CID As Global.System.Nullable(Of Integer), ByVal Original_PARTNER As String, ByVal Original_PARTNER_NAZIV As String, ByVal Original_PARTNER_ADRESA As String, ByVal Original_PARTNER_KVART As String, ByVal Original_PARTNER_POSTA As String, ByVal Original_PARTNER_MJESTO As String, ByVal Original_PARTNER_ZUPANIJA As String, ByVal Original_PARTNER_DRZAVA As String, ByVal Original_PARTNER_MB As String, ByVal Original_PARTNER_OIB As String, ByVal Original_PARTNER_PDVID As String, ByVal Original_NARUDZBA As String, ByVal Original_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM As Global.System.Nullable(Of Date), ByVal Original_DATUM_FISKALIZACIJE As Global.System.Nullable(Of Date), ByVal Original_ZASTITNI_KOD As String, ByVal Original_JIR As String, ByVal Original_OPERATER As String, ByVal Original_VRIJEME_IZDAVANJA As Global.System.Nullable(Of Date), ByVal Original_OPERATER_PREZIME_IME As String, ByVal Original_ZATVOREN As Boolean, ByVal Original_STATUS As Boolean, ByVal Original_STATUSR As Boolean, ByVal Original_JEDINICA As Integer, ByVal Original_ZAPISNIK_CID As Global.System.Nullable(Of Integer), ByVal Original_TEMELJ_CID As Global.System.Nullable(Of Integer), ByVal Original_IMPORT_ID As String, ByVal Original_REPLICATION_ID As Global.System.Guid, ByVal Original_PLACE_STA_CID As Global.System.Nullable(Of Integer), ByVal Original_SERIJSKI_BROJ As String, ByVal Original_USERCREATED As String, ByVal Original_DATECREATED As Date, ByVal Original_USERMODIFIED As String, ByVal Original_DATEMODIFIED As Date, ByVal CID As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(BROJ,Long)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(BLAGAJNA,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DATUM,Date)
            If (PLACANJE_A_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PLACANJE_A_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PLACANJE_A_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PLACANJE_A_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PLACANJE_A_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PLACANJE_A_IZNOS_BRUTO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PLACANJE_A_POPUST,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PLACANJE_A_IZNOS,Decimal)
            If (PLACANJE_B_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PLACANJE_B_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PLACANJE_B_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PLACANJE_B_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PLACANJE_B_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PLACANJE_B_IZNOS,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PLACANJE_B_POPUST,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PLACANJE_B_IZNOS_BRUTO,Decimal)
            If (PLACANJE_C_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PLACANJE_C_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (PLACANJE_C_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PLACANJE_C_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PLACANJE_C_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PLACANJE_C_IZNOS_BRUTO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(PLACANJE_C_POPUST,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(PLACANJE_C_IZNOS,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(IZNOS_RACUNA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PLACANJE_POPUST,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(UKUPNO,Decimal)
            If (VRSTA_PRODAJE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VRSTA_PRODAJE")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(VRSTA_PRODAJE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(VRSTA_RACUNA,Integer)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(R1R2_RACUN,Boolean)
            If (PUTOVNICA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PUTOVNICA")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PUTOVNICA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(BROJ_STOLA,Integer)
            If (PARTNER_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PARTNER_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (PARTNER Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PARTNER,String)
            End If
            If (PARTNER_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_NAZIV")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PARTNER_NAZIV,String)
            End If
            If (PARTNER_ADRESA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_ADRESA")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PARTNER_ADRESA,String)
            End If
            If (PARTNER_KVART Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PARTNER_KVART,String)
            End If
            If (PARTNER_POSTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_POSTA")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(PARTNER_POSTA,String)
            End If
            If (PARTNER_MJESTO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_MJESTO")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PARTNER_MJESTO,String)
            End If
            If (PARTNER_ZUPANIJA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PARTNER_ZUPANIJA,String)
            End If
            If (PARTNER_DRZAVA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(PARTNER_DRZAVA,String)
            End If
            If (PARTNER_MB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_MB")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PARTNER_MB,String)
            End If
            If (PARTNER_OIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_OIB")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PARTNER_OIB,String)
            End If
            If (PARTNER_PDVID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_PDVID")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PARTNER_PDVID,String)
            End If
            If (NARUDZBA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NARUDZBA")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(NARUDZBA,String)
            End If
            If (NAPOMENA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAPOMENA")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(NAPOMENA,String)
            End If
            If (DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DATUM_FISKALIZACIJE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DATUM_FISKALIZACIJE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ZASTITNI_KOD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(ZASTITNI_KOD,String)
            End If
            If (JIR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(JIR,String)
            End If
            If (OPERATER Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OPERATER")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(OPERATER,String)
            End If
            If (VRIJEME_IZDAVANJA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(VRIJEME_IZDAVANJA.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (OPERATER_PREZIME_IME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OPERATER_PREZIME_IME")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(OPERATER_PREZIME_IME,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ZATVOREN,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(STATUS,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(STATUSR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(JEDINICA,Integer)
            If (ZAPISNIK_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ZAPISNIK_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TEMELJ_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(TEMELJ_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (IMPORT_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IMPORT_ID")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(IMPORT_ID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(REPLICATION_ID,Global.System.Guid)
            If (PLACE_STA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(PLACE_STA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (SERIJSKI_BROJ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SERIJSKI_BROJ")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(SERIJSKI_BROJ,String)
            End If
            If (USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERCREATED")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(USERCREATED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(DATECREATED,Date)
            If (USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERMODIFIED")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(USERMODIFIED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(DATEMODIFIED,Date)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_CID,Integer)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_BROJ,Long)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_BLAGAJNA,Integer)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_DATUM,Date)
            If (Original_PLACANJE_A_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_PLACANJE_A_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_PLACANJE_A_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PLACANJE_A_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_PLACANJE_A_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_PLACANJE_A_IZNOS_BRUTO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_PLACANJE_A_POPUST,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_PLACANJE_A_IZNOS,Decimal)
            If (Original_PLACANJE_B_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_PLACANJE_B_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_PLACANJE_B_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PLACANJE_B_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_PLACANJE_B_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_PLACANJE_B_IZNOS,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_PLACANJE_B_POPUST,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_PLACANJE_B_IZNOS_BRUTO,Decimal)
            If (Original_PLACANJE_C_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_PLACANJE_C_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_PLACANJE_C_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PLACANJE_C_SIFRA")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_PLACANJE_C_SIFRA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_PLACANJE_C_IZNOS_BRUTO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_PLACANJE_C_POPUST,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_PLACANJE_C_IZNOS,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_IZNOS_RACUNA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_PLACANJE_POPUST,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_UKUPNO,Decimal)
            If (Original_VRSTA_PRODAJE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VRSTA_PRODAJE")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_VRSTA_PRODAJE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_VRSTA_RACUNA,Integer)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_R1R2_RACUN,Boolean)
            If (Original_PUTOVNICA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PUTOVNICA")
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_PUTOVNICA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_BROJ_STOLA,Integer)
            If (Original_PARTNER_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_PARTNER_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_PARTNER Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_PARTNER,String)
            End If
            If (Original_PARTNER_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_NAZIV")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_PARTNER_NAZIV,String)
            End If
            If (Original_PARTNER_ADRESA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_ADRESA")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_PARTNER_ADRESA,String)
            End If
            If (Original_PARTNER_KVART Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_PARTNER_KVART,String)
            End If
            If (Original_PARTNER_POSTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_POSTA")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_PARTNER_POSTA,String)
            End If
            If (Original_PARTNER_MJESTO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_MJESTO")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_PARTNER_MJESTO,String)
            End If
            If (Original_PARTNER_ZUPANIJA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_PARTNER_ZUPANIJA,String)
            End If
            If (Original_PARTNER_DRZAVA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_PARTNER_DRZAVA,String)
            End If
            If (Original_PARTNER_MB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_MB")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_PARTNER_MB,String)
            End If
            If (Original_PARTNER_OIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_OIB")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_PARTNER_OIB,String)
            End If
            If (Original_PARTNER_PDVID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_PDVID")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_PARTNER_PDVID,String)
            End If
            If (Original_NARUDZBA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NARUDZBA")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_NARUDZBA,String)
            End If
            If (Original_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_DATUM_FISKALIZACIJE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_DATUM_FISKALIZACIJE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_ZASTITNI_KOD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_ZASTITNI_KOD,String)
            End If
            If (Original_JIR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_JIR,String)
            End If
            If (Original_OPERATER Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OPERATER")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_OPERATER,String)
            End If
            If (Original_VRIJEME_IZDAVANJA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_VRIJEME_IZDAVANJA.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_OPERATER_PREZIME_IME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OPERATER_PREZIME_IME")
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_OPERATER_PREZIME_IME,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_ZATVOREN,Boolean)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_STATUS,Boolean)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_STATUSR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_JEDINICA,Integer)
            If (Original_ZAPISNIK_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_ZAPISNIK_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_TEMELJ_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_TEMELJ_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_IMPORT_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IMPORT_ID")
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_IMPORT_ID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_REPLICATION_ID,Global.System.Guid)
            If (Original_PLACE_STA_CID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_PLACE_STA_CID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_SERIJSKI_BROJ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SERIJSKI_BROJ")
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_SERIJSKI_BROJ,String)
            End If
            If (Original_USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERCREATED")
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_USERCREATED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_DATECREATED,Date)
            If (Original_USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERMODIFIED")
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_USERMODIFIED,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_DATEMODIFIED,Date)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(CID,Integer)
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
