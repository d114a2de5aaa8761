Option Strict Off
Option Explicit On

Namespace dsSyneliaTableAdapters
    
    Partial Public Class SYNELIA_KASA_ZAGTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal BROJ As Long, ByVal BLAGAJNA As Integer, ByVal DATUM As Date, ByVal PLACANJE_A_CID As Global.System.Nullable(Of Integer), ByVal PLACANJE_A_SIFRA As String, ByVal PLACANJE_A_IZNOS_BRUTO As Decimal, ByVal PLACANJE_A_POPUST As Decimal, ByVal PLACANJE_A_IZNOS As Decimal, ByVal PLACANJE_B_CID As Global.System.Nullable(Of Integer), ByVal PLACANJE_B_SIFRA As String, ByVal PLACANJE_B_IZNOS As Decimal, ByVal PLACANJE_B_POPUST As Decimal, ByVal PLACANJE_B_IZNOS_BRUTO As Decimal, ByVal PLACANJE_C_CID As Global.System.Nullable(Of Integer), ByVal PLACANJE_C_SIFRA As String, ByVal PLACANJE_C_IZNOS_BRUTO As Decimal, ByVal PLACANJE_C_POPUST As Decimal, ByVal PLACANJE_C_IZNOS As Decimal, ByVal IZNOS_RACUNA As Decimal, ByVal PLACANJE_POPUST As Decimal, ByVal UKUPNO As Decimal, ByVal VRSTA_PRODAJE As String, ByVal VRSTA_RACUNA As Integer, ByVal R1R2_RACUN As Boolean, ByVal PUTOVNICA As String, ByVal BROJ_STOLA As Integer, ByVal PARTNER_CID As Global.System.Nullable(Of Integer), ByVal PARTNER As String, ByVal PARTNER_NAZIV As String, ByVal PARTNER_ADRESA As String, ByVal PARTNER_KVART As String, ByVal PARTNER_POSTA As String, ByVal PARTNER_MJESTO As String, ByVal PARTNER_ZUPANIJA As String, ByVal PARTNER_DRZAVA As String, ByVal PARTNER_MB As String, ByVal PARTNER_OIB As String, ByVal PARTNER_PDVID As String, ByVal NARUDZBA As String, ByVal NAPOMENA As String, ByVal DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM As Global.System.Nullable(Of Date), ByVal DATUM_FISKALIZACIJE As Global.System.Nullable(Of Date), ByVal ZASTITNI_KOD As String, ByVal JIR As String, ByVal OPERATER As String, ByVal VRIJEME_IZDAVANJA As Global.System.Nullable(Of Date), ByVal OPERATER_PREZIME_IME As String, ByVal ZATVOREN As Boolean, ByVal STATUS As Boolean, ByVal STATUSR As Boolean, ByVal JEDINICA As Integer, ByVal ZAPISNIK_CID As Global.System.Nullable(Of Integer), ByVal TEMELJ_CID As Global.System.Nullable(Of Integer), ByVal IMPORT_ID As String, ByVal REPLICATION_ID As Global.System.Guid, ByVal PLACE_STA_CID As Global.System.Nullable(Of Integer), ByVal SERIJSKI_BROJ As String, ByVal USERCREATED As String, ByVal DATECREATED As Date, ByVal USERMODIFIED As String, ByVal DATEMODIFIED As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(BROJ,Long)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(BLAGAJNA,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(DATUM,Date)
            If (PLACANJE_A_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PLACANJE_A_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PLACANJE_A_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PLACANJE_A_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PLACANJE_A_SIFRA,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(PLACANJE_A_IZNOS_BRUTO,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(PLACANJE_A_POPUST,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PLACANJE_A_IZNOS,Decimal)
            If (PLACANJE_B_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PLACANJE_B_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PLACANJE_B_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PLACANJE_B_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PLACANJE_B_SIFRA,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(PLACANJE_B_IZNOS,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(PLACANJE_B_POPUST,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(PLACANJE_B_IZNOS_BRUTO,Decimal)
            If (PLACANJE_C_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PLACANJE_C_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (PLACANJE_C_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PLACANJE_C_SIFRA")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(PLACANJE_C_SIFRA,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(PLACANJE_C_IZNOS_BRUTO,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(PLACANJE_C_POPUST,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(PLACANJE_C_IZNOS,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(IZNOS_RACUNA,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(PLACANJE_POPUST,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(UKUPNO,Decimal)
            If (VRSTA_PRODAJE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VRSTA_PRODAJE")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(VRSTA_PRODAJE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(VRSTA_RACUNA,Integer)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(R1R2_RACUN,Boolean)
            If (PUTOVNICA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PUTOVNICA")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PUTOVNICA,String)
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(BROJ_STOLA,Integer)
            If (PARTNER_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PARTNER_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (PARTNER Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(PARTNER,String)
            End If
            If (PARTNER_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_NAZIV")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(PARTNER_NAZIV,String)
            End If
            If (PARTNER_ADRESA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_ADRESA")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PARTNER_ADRESA,String)
            End If
            If (PARTNER_KVART Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PARTNER_KVART,String)
            End If
            If (PARTNER_POSTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_POSTA")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PARTNER_POSTA,String)
            End If
            If (PARTNER_MJESTO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_MJESTO")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PARTNER_MJESTO,String)
            End If
            If (PARTNER_ZUPANIJA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PARTNER_ZUPANIJA,String)
            End If
            If (PARTNER_DRZAVA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(PARTNER_DRZAVA,String)
            End If
            If (PARTNER_MB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_MB")
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(PARTNER_MB,String)
            End If
            If (PARTNER_OIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_OIB")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PARTNER_OIB,String)
            End If
            If (PARTNER_PDVID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PARTNER_PDVID")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PARTNER_PDVID,String)
            End If
            If (NARUDZBA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NARUDZBA")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(NARUDZBA,String)
            End If
            If (NAPOMENA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAPOMENA")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(NAPOMENA,String)
            End If
            If (DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DATUM_FISKALIZACIJE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DATUM_FISKALIZACIJE.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ZASTITNI_KOD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ZASTITNI_KOD,String)
            End If
            If (JIR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(JIR,String)
            End If
            If (OPERATER Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OPERATER")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(OPERATER,String)
            End If
            If (VRIJEME_IZDAVANJA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(VRIJEME_IZDAVANJA.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (OPERATER_PREZIME_IME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OPERATER_PREZIME_IME")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(OPERATER_PREZIME_IME,String)
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(ZATVOREN,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(STATUS,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(STATUSR,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(JEDINICA,Integer)
            If (ZAPISNIK_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ZAPISNIK_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TEMELJ_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(TEMELJ_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (IMPORT_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IMPORT_ID")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(IMPORT_ID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(REPLICATION_ID,Global.System.Guid)
            If (PLACE_STA_CID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(PLACE_STA_CID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (SERIJSKI_BROJ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SERIJSKI_BROJ")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(SERIJSKI_BROJ,String)
            End If
            If (USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERCREATED")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(USERCREATED,String)
            End If
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(DATECREATED,Date)
            If (USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USERMODIFIED")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(USERMODIFIED,String)
            End If
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(DATEMODIFIED,Date)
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
