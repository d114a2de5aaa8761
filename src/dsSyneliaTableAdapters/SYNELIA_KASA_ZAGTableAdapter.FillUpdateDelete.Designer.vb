Namespace dsSyneliaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class SYNELIA_KASA_ZAGTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DefaultConnectionStringSpecific
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select KASA_ZAG.CID, KASA_ZAG.BROJ, KASA_ZAG.BLAGAJNA, KASA_ZAG.DATUM, KASA_ZAG."& _ 
                "PLACANJE_A_CID, KASA_ZAG.PLACANJE_A_SIFRA, KASA_ZAG.PLACANJE_A_IZNOS_BRUTO, KASA"& _ 
                "_ZAG.PLACANJE_A_POPUST, KASA_ZAG.PLACANJE_A_IZNOS, KASA_ZAG.PLACANJE_B_CID, KASA_"& _ 
                "ZAG.PLACANJE_B_SIFRA, KASA_ZAG.PLACANJE_B_IZNOS, KASA_ZAG.PLACANJE_B_POPUST, KASA"& _ 
                "_ZAG.PLACANJE_B_IZNOS_BRUTO, KASA_ZAG.PLACANJE_C_CID, KASA_ZAG.PLACANJE_C_SIFRA,"& _ 
                " KASA_ZAG.PLACANJE_C_IZNOS_BRUTO, KASA_ZAG.PLACANJE_C_POPUST, KASA_ZAG.PLACANJE_C"& _ 
                "_IZNOS, KASA_ZAG.IZNOS_RACUNA, KASA_ZAG.PLACANJE_POPUST, KASA_ZAG.UKUPNO, KASA_ZA"& _ 
                "G.VRSTA_PRODAJE, KASA_ZAG.VRSTA_RACUNA, KASA_ZAG.R1R2_RACUN, KASA_ZAG.PUTOVNICA, "& _ 
                "KASA_ZAG.BROJ_STOLA, KASA_ZAG.PARTNER_CID, KASA_ZAG.PARTNER, KASA_ZAG.PARTNER_NA"& _ 
                "ZIV, KASA_ZAG.PARTNER_ADRESA, KASA_ZAG.PARTNER_KVART, KASA_ZAG.PARTNER_POSTA, KAS"& _ 
                "A_ZAG.PARTNER_MJESTO, KASA_ZAG.PARTNER_ZUPANIJA, KASA_ZAG.PARTNER_DRZAVA, KASA_ZA"& _ 
                "G.PARTNER_MB, KASA_ZAG.PARTNER_OIB, KASA_ZAG.PARTNER_PDVID, KASA_ZAG.NARUDZBA, KA"& _ 
                "SA_ZAG.NAPOMENA, KASA_ZAG.DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM, KASA_ZAG.DATUM_FISKAL"& _ 
                "IZACIJE, KASA_ZAG.ZASTITNI_KOD, KASA_ZAG.JIR, KASA_ZAG.OPERATER, KASA_ZAG.VRIJEME"& _ 
                "_IZDAVANJA, KASA_ZAG.OPERATER_PREZIME_IME, KASA_ZAG.ZATVOREN, KASA_ZAG.STATUS, KA"& _ 
                "SA_ZAG.STATUSR, KASA_ZAG.JEDINICA, KASA_ZAG.ZAPISNIK_CID, KASA_ZAG.TEMELJ_CID, KA"& _ 
                "SA_ZAG.IMPORT_ID, KASA_ZAG.REPLICATION_ID, KASA_ZAG.PLACE_STA_CID, KASA_ZAG.SERIJ"& _ 
                "SKI_BROJ, KASA_ZAG.USERCREATED, KASA_ZAG.DATECREATED, KASA_ZAG.USERMODIFIED, KASA"& _ 
                "_ZAG.DATEMODIFIED from KASA_ZAG"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsSynelia.SYNELIA_KASA_ZAGDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As dsSynelia.SYNELIA_KASA_ZAGDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As dsSynelia) As Integer
            Return Me.Adapter.Update(dataSet, "SYNELIA_KASA_ZAG")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_CID As Integer, ByVal Original_BROJ As Long, ByVal Original_BLAGAJNA As Integer, ByVal Original_DATUM As Date, ByVal Original_PLACANJE_A_CID As Global.System.Nullable(Of Integer), ByVal Original_PLACANJE_A_SIFRA As String, ByVal Original_PLACANJE_A_IZNOS_BRUTO As Decimal, ByVal Original_PLACANJE_A_POPUST As Decimal, ByVal Original_PLACANJE_A_IZNOS As Decimal, ByVal Original_PLACANJE_B_CID As Global.System.Nullable(Of Integer), ByVal Original_PLACANJE_B_SIFRA As String, ByVal Original_PLACANJE_B_IZNOS As Decimal, ByVal Original_PLACANJE_B_POPUST As Decimal, ByVal Original_PLACANJE_B_IZNOS_BRUTO As Decimal, ByVal Original_PLACANJE_C_CID As Global.System.Nullable(Of Integer), ByVal Original_PLACANJE_C_SIFRA As String, ByVal Original_PLACANJE_C_IZNOS_BRUTO As Decimal, ByVal Original_PLACANJE_C_POPUST As Decimal, ByVal Original_PLACANJE_C_IZNOS As Decimal, ByVal Original_IZNOS_RACUNA As Decimal, ByVal Original_PLACANJE_POPUST As Decimal, ByVal Original_UKUPNO As Decimal, ByVal Original_VRSTA_PRODAJE As String, ByVal Original_VRSTA_RACUNA As Integer, ByVal Original_R1R2_RACUN As Boolean, ByVal Original_PUTOVNICA As String, ByVal Original_BROJ_STOLA As Integer, ByVal Original_PARTNER_CID As Global.System.Nullable(Of Integer), ByVal Original_PARTNER As String, ByVal Original_PARTNER_NAZIV As String, ByVal Original_PARTNER_ADRESA As String, ByVal Original_PARTNER_KVART As String, ByVal Original_PARTNER_POSTA As String, ByVal Original_PARTNER_MJESTO As String, ByVal Original_PARTNER_ZUPANIJA As String, ByVal Original_PARTNER_DRZAVA As String, ByVal Original_PARTNER_MB As String, ByVal Original_PARTNER_OIB As String, ByVal Original_PARTNER_PDVID As String, ByVal Original_NARUDZBA As String, ByVal Original_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM As Global.System.Nullable(Of Date), ByVal Original_DATUM_FISKALIZACIJE As Global.System.Nullable(Of Date), ByVal Original_ZASTITNI_KOD As String, ByVal Original_JIR As String, ByVal Original_OPERATER As String, ByVal Original_VRIJEME_IZDAVANJA As Global.System.Nullable(Of Date), ByVal Original_OPERATER_PREZIME_IME As String, ByVal Original_ZATVOREN As Boolean, ByVal Original_STATUS As Boolean, ByVal Original_STATUSR As Boolean, ByVal Original_JEDINICA As Integer, ByVal Original_ZAPISNIK_CID As Global.System.Nullable(Of Integer), ByVal Original_TEMELJ_CID As Global.System.Nullable(Of Integer), ByVal Original_IMPORT_ID As String, ByVal Original_REPLICATION_ID As Global.System.Guid, ByVal Original_PLACE_STA_CID As Global.System.Nullable(Of Integer), ByVal Original_SERIJSKI_BROJ As String, ByVal Original_USERCREATED As String, ByVal Original_DATECREATED As Date, ByVal Original_USERMODIFIED As String, ByVal Original_DATEMODIFIED As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CID,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_BROJ,Long)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_BLAGAJNA,Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_DATUM,Date)
            If (Original_PLACANJE_A_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_PLACANJE_A_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_PLACANJE_A_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PLACANJE_A_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PLACANJE_A_SIFRA,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PLACANJE_A_IZNOS_BRUTO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PLACANJE_A_POPUST,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PLACANJE_A_IZNOS,Decimal)
            If (Original_PLACANJE_B_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PLACANJE_B_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_PLACANJE_B_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PLACANJE_B_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_PLACANJE_B_SIFRA,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_PLACANJE_B_IZNOS,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_PLACANJE_B_POPUST,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_PLACANJE_B_IZNOS_BRUTO,Decimal)
            If (Original_PLACANJE_C_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_PLACANJE_C_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_PLACANJE_C_SIFRA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PLACANJE_C_SIFRA")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_PLACANJE_C_SIFRA,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_PLACANJE_C_IZNOS_BRUTO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_PLACANJE_C_POPUST,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_PLACANJE_C_IZNOS,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_IZNOS_RACUNA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_PLACANJE_POPUST,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_UKUPNO,Decimal)
            If (Original_VRSTA_PRODAJE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VRSTA_PRODAJE")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_VRSTA_PRODAJE,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_VRSTA_RACUNA,Integer)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_R1R2_RACUN,Boolean)
            If (Original_PUTOVNICA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PUTOVNICA")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_PUTOVNICA,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_BROJ_STOLA,Integer)
            If (Original_PARTNER_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_PARTNER_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_PARTNER Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_PARTNER,String)
            End If
            If (Original_PARTNER_NAZIV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_NAZIV")
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_PARTNER_NAZIV,String)
            End If
            If (Original_PARTNER_ADRESA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_ADRESA")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_PARTNER_ADRESA,String)
            End If
            If (Original_PARTNER_KVART Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_PARTNER_KVART,String)
            End If
            If (Original_PARTNER_POSTA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_POSTA")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_PARTNER_POSTA,String)
            End If
            If (Original_PARTNER_MJESTO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_MJESTO")
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_PARTNER_MJESTO,String)
            End If
            If (Original_PARTNER_ZUPANIJA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_PARTNER_ZUPANIJA,String)
            End If
            If (Original_PARTNER_DRZAVA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_PARTNER_DRZAVA,String)
            End If
            If (Original_PARTNER_MB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_MB")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_PARTNER_MB,String)
            End If
            If (Original_PARTNER_OIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_OIB")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_PARTNER_OIB,String)
            End If
            If (Original_PARTNER_PDVID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PARTNER_PDVID")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_PARTNER_PDVID,String)
            End If
            If (Original_NARUDZBA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NARUDZBA")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_NARUDZBA,String)
            End If
            If (Original_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_DATUM_FISKALIZACIJE.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_DATUM_FISKALIZACIJE.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_ZASTITNI_KOD Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_ZASTITNI_KOD,String)
            End If
            If (Original_JIR Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_JIR,String)
            End If
            If (Original_OPERATER Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OPERATER")
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_OPERATER,String)
            End If
            If (Original_VRIJEME_IZDAVANJA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_VRIJEME_IZDAVANJA.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Original_OPERATER_PREZIME_IME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OPERATER_PREZIME_IME")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_OPERATER_PREZIME_IME,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_ZATVOREN,Boolean)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_STATUS,Boolean)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_STATUSR,Boolean)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_JEDINICA,Integer)
            If (Original_ZAPISNIK_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_ZAPISNIK_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_TEMELJ_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_TEMELJ_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_IMPORT_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IMPORT_ID")
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_IMPORT_ID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_REPLICATION_ID,System.Guid)
            If (Original_PLACE_STA_CID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_PLACE_STA_CID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_SERIJSKI_BROJ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SERIJSKI_BROJ")
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_SERIJSKI_BROJ,String)
            End If
            If (Original_USERCREATED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERCREATED")
            Else
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_USERCREATED,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_DATECREATED,Date)
            If (Original_USERMODIFIED Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_USERMODIFIED")
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_USERMODIFIED,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_DATEMODIFIED,Date)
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
