<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TelroFen
    Inherits DominoConverter.BaseImporterForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim VPIZLAZI_ZAG_Band As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VPIZLAZI_ZAG", -1)
        Dim CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CID")
        Dim TIPDOKUMENTA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPDOKUMENTA")
        Dim TEMELJ_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TEMELJ_CID")
        Dim BROJ_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BROJ")
        Dim TIP_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIP_CID")
        Dim TIP_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIP")
        Dim BROJ_TIP_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BROJ_TIP")
        Dim DATUM_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DATUM")
        Dim DATUM_OTPREME_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DATUM_OTPREME")
        Dim VALUTA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VALUTA")
        Dim PARTNER_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_CID")
        Dim PARTNER_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER")
        Dim IRA_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IRA_CID")
        Dim PARTNER_STRANAC_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_STRANAC")
        Dim MT_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MT_CID")
        Dim MT_SIFRA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MT_SIFRA")
        Dim STRVALUTA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STRVALUTA")
        Dim TECAJ_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TECAJ")
        Dim NARUDZBA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NARUDZBA")
        Dim NAPOMENA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAPOMENA")
        Dim KOMENTAR_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KOMENTAR")
        Dim PLACANJE_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLACANJE_CID")
        Dim PLACANJE_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLACANJE")
        Dim PLACANJE_NAZIV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLACANJE_NAZIV")
        Dim OTPREMA_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OTPREMA_CID")
        Dim OTPREMA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OTPREMA")
        Dim OTPREMA_NAZIV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OTPREMA_NAZIV")
        Dim DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM")
        Dim DATUM_FISKALIZACIJE_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DATUM_FISKALIZACIJE")
        Dim ZASTITNI_KOD_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ZASTITNI_KOD")
        Dim JIR_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JIR")
        Dim OPERATER_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OPERATER")
        Dim VRIJEME_IZDAVANJA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VRIJEME_IZDAVANJA")
        Dim STATUS_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STATUS")
        Dim STATUSR_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STATUSR")
        Dim JEDINICA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JEDINICA")
        Dim POREZNA_VRSTA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("POREZNA_VRSTA")
        Dim ZAPISNIK_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ZAPISNIK_CID")
        Dim VRSTA_PRODAJE_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VRSTA_PRODAJE")
        Dim VRSTA_RACUNA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VRSTA_RACUNA")
        Dim ODJAVA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ODJAVA")
        Dim PRIMARNO_SKLADISTE_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PRIMARNO_SKLADISTE_CID")
        Dim PRIMARNO_SKLADISTE_SIFRA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PRIMARNO_SKLADISTE_SIFRA")
        Dim KOMERCIJALIST_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KOMERCIJALIST_CID")
        Dim KOMERCIJALIST_SIFRA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KOMERCIJALIST_SIFRA")
        Dim REPLICATION_ID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REPLICATION_ID")
        Dim IMPORT_ID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMPORT_ID")
        Dim DOSTAVA_NASLOV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DOSTAVA_NASLOV")
        Dim FAKTURIRANJE_MATICNOM_PARTNERU_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FAKTURIRANJE_MATICNOM_PARTNERU")
        Dim RN_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RN_CID")
        Dim MODEL_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MODEL")
        Dim POZIVNABROJ_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("POZIVNABROJ")
        Dim PARITET_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARITET_CID")
        Dim PARITET_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARITET")
        Dim USERCREATED_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("USERCREATED")
        Dim DATECREATED_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DATECREATED")
        Dim USERMODIFIED_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("USERMODIFIED")
        Dim DATEMODIFIED_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DATEMODIFIED")
        Dim TIP_OPIS_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIP_OPIS")
        Dim PARTNER_NAZIV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_NAZIV")
        Dim PARTNER_NAZIV2_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_NAZIV2")
        Dim PARTNER_ADRESA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_ADRESA")
        Dim PARTNER_KVART_NAZIV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_KVART_NAZIV")
        Dim PARTNER_POSTA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_POSTA")
        Dim PARTNER_MJESTO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_MJESTO")
        Dim PARTNER_ZUPANIJA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_ZUPANIJA")
        Dim PARTNER_DRZAVA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_DRZAVA")
        Dim PARTNER_MB_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_MB")
        Dim PARTNER_OIB_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_OIB")
        Dim PARTNER_PDVID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARTNER_PDVID")
        Dim PARENT_PARTNERI_SIFRA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARENT_PARTNERI_SIFRA")
        Dim PARENT_PARTNERI_ADRESA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARENT_PARTNERI_ADRESA")
        Dim PARENT_PARTNERI_NAZIV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARENT_PARTNERI_NAZIV")
        Dim PARENT_PARTNERI_NAZIV2_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARENT_PARTNERI_NAZIV2")
        Dim PARENT_PARTNERI_POSTA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARENT_PARTNERI_POSTA")
        Dim PARENT_PARTNERI_MJESTO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARENT_PARTNERI_MJESTO")
        Dim MT_OPIS_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MT_OPIS")
        Dim REZERVACIJA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REZERVACIJA")
        Dim REALIZIRANO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REALIZIRANO")
        Dim STATUSFISK_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STATUSFISK")
        Dim PRIMARNO_SKLADISTE_NAZIV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PRIMARNO_SKLADISTE_NAZIV")
        Dim KOMERCIJALIST_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KOMERCIJALIST")
        Dim RN_BROJ_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RN_BROJ")
        Dim FPW_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FPW")
        Dim RABAT_A_IZNOS_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RABAT_A_IZNOS")
        Dim RABAT_B_IZNOS_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RABAT_B_IZNOS")
        Dim PW_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PW")
        Dim PDV_IZNOS_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PDV_IZNOS")
        Dim MPW_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MPW")
        Dim PARITET_NAZIV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARITET_NAZIV")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim VPIZLAZI_STA_Band As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VPIZLAZI_STA", -1)
        Dim CID_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CID")
        Dim PARENT_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARENT_CID")
        Dim ARTIKL_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_CID")
        Dim ARTIKL_SIFRA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_SIFRA")
        Dim ARTIKL_BARCODE_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_BARCODE")
        Dim ARTIKL_KATBROJ_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_KATBROJ")
        Dim ARTIKL_KATNAZIV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_KATNAZIV")
        Dim ARTIKL_NAZIV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_NAZIV")
        Dim ARTIKL_OPIS_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_OPIS")
        Dim ARTIKL_MJERA_U_VPMJERI_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_MJERA_U_VPMJERI")
        Dim ARTIKL_MJERA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_MJERA")
        Dim ARTIKL_VPMJERA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_VPMJERA")
        Dim ARTIKL_LOKACIJA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_LOKACIJA")
        Dim ARTIKL_DOD_OPIS_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_DOD_OPIS")
        Dim ARTIKL_CUSTOM_SIFRA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_CUSTOM_SIFRA")
        Dim ARTIKL_OSTALI_PODACI_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_OSTALI_PODACI")
        Dim ARTIKL_TRMJERA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_TRMJERA")
        Dim ARTIKL_MJERA_U_TRMJERI_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_MJERA_U_TRMJERI")
        Dim ARTIKL_AMBALAZA_SIFRA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_AMBALAZA_SIFRA")
        Dim ARTIKL_AMBALAZA_NAZIV_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_AMBALAZA_NAZIV")
        Dim ARTIKL_TEZINA_BRUTO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_TEZINA_BRUTO")
        Dim ARTIKL_TEZINA_NETO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_TEZINA_NETO")
        Dim ARTIKL_DUZINA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_DUZINA")
        Dim ARTIKL_SIRINA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_SIRINA")
        Dim ARTIKL_VISINA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_VISINA")
        Dim ARTIKL_UPUTA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_UPUTA")
        Dim ARTIKL_VOLUMEN_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_VOLUMEN")
        Dim ARTIKL_JAMSTVO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_JAMSTVO")
        Dim ARTIKL_JAMSTVENI_ROK_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_JAMSTVENI_ROK")
        Dim ARTIKL_SERVISNI_INTERVAL_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARTIKL_SERVISNI_INTERVAL")
        Dim PODGRUPA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PODGRUPA")
        Dim GRUPA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GRUPA")
        Dim KOLICINA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KOLICINA")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SERIJSKI_BROJ_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SERIJSKI_BROJ")
        Dim REZERVACIJA_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REZERVACIJA")
        Dim REALIZIRANO_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REALIZIRANO")
        Dim ISPORUCENO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ISPORUCENO")
        Dim FPCBOD_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FPCBOD")
        Dim CIJENA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CIJENA")
        Dim CIJENA_BOD_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CIJENA_BOD")
        Dim FPC_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FPC")
        Dim FPW_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FPW")
        Dim RABAT_A_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RABAT_A")
        Dim RABAT_A_KOMAD_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RABAT_A_KOMAD")
        Dim RABAT_A_IZNOS_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RABAT_A_IZNOS")
        Dim RABAT_B_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RABAT_B")
        Dim RABAT_B_KOMAD_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RABAT_B_KOMAD")
        Dim RABAT_B_IZNOS_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RABAT_B_IZNOS")
        Dim PC_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PC")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PW_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PW")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PDV_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PDV_CID")
        Dim PDV_SIFRA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PDV_SIFRA")
        Dim PDV_STOPA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PDV_STOPA")
        Dim POVRATNA_NAKNADA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("POVRATNA_NAKNADA")
        Dim SKLADISTE_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SKLADISTE_CID")
        Dim SKLADISTE_SIFRA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SKLADISTE_SIFRA")
        Dim ISPISANO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ISPISANO")
        Dim PONUDA_STAVKA_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PONUDA_STAVKA_CID")
        Dim PONUDA_STAVKA_BROJ_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PONUDA_STAVKA_BROJ")
        Dim NARUDZBA_STAVKA_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NARUDZBA_STAVKA_CID")
        Dim NARUDZBA_STAVKA_BROJ_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NARUDZBA_STAVKA_BROJ")
        Dim VEZA_ARTIKLI_CID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VEZA_ARTIKLI_CID")
        Dim SLIKA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SLIKA")
        Dim SLIKA_IZBOR_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SLIKA_IZBOR")
        Dim KODNA_ZAMJENA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KODNA_ZAMJENA")
        Dim IMPORT_ID_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMPORT_ID")
        Dim REPLICATION_ID_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REPLICATION_ID")
        Dim PARENT_REPLICATION_ID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PARENT_REPLICATION_ID")
        Dim USERCREATED_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("USERCREATED")
        Dim DATECREATED_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DATECREATED")
        Dim USERMODIFIED_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("USERMODIFIED")
        Dim DATEMODIFIED_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DATEMODIFIED")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TelroFen))
        Me.txtPodaci = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.gridZaglavlja = New DominoConverter.GenericGrid()
        Me.bsZaglavlja = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTelroFen = New DominoConverter.dsTelroFen()
        Me.gridStavke = New DominoConverter.GenericGrid()
        Me.bsStavke = New System.Windows.Forms.BindingSource(Me.components)
        Me.VPIZLAZI_ZAGTableAdapter = New DominoConverter.dsTelroFenTableAdapters.VPIZLAZI_ZAGTableAdapter()
        Me.VPIZLAZI_STATableAdapter = New DominoConverter.dsTelroFenTableAdapters.VPIZLAZI_STATableAdapter()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.btnUvezi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox()
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsZaglavlja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTelroFen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPodaci
        '
        EditorButton1.ButtonStyle = CType(26, Infragistics.Win.UIElementButtonStyle)
        EditorButton1.Text = "Datoteka za uvoz"
        Me.txtPodaci.ButtonsLeft.Add(EditorButton1)
        Appearance1.FontData.SizeInPoints = 10.0!
        Appearance1.Image = My.Resources.Resources.Search16
        EditorButton2.Appearance = Appearance1
        EditorButton2.ButtonStyle = CType(26, Infragistics.Win.UIElementButtonStyle)
        EditorButton2.Text = ""
        Me.txtPodaci.ButtonsRight.Add(EditorButton2)
        Me.txtPodaci.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPodaci.Location = New System.Drawing.Point(8, 8)
        Me.txtPodaci.Name = "txtPodaci"
        Me.txtPodaci.Size = New System.Drawing.Size(864, 21)
        Me.txtPodaci.TabIndex = 0
        Me.txtPodaci.Text = "Izaberite datoteku s podacima za uvoz!"
        '
        'gridZaglavlja
        '
        Me.gridZaglavlja.DataSource = Me.bsZaglavlja
        Appearance2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridZaglavlja.DisplayLayout.Appearance = Appearance2
        Me.gridZaglavlja.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        VPIZLAZI_ZAG_Band.ColHeaderLines = 2
        CID_Column.Header.VisiblePosition = 0
        CID_Column.Hidden = True
        CID_Column.Width = 14
        TIPDOKUMENTA_Column.Header.VisiblePosition = 1
        TIPDOKUMENTA_Column.Hidden = True
        TIPDOKUMENTA_Column.Width = 14
        TEMELJ_CID_Column.Header.VisiblePosition = 2
        TEMELJ_CID_Column.Hidden = True
        TEMELJ_CID_Column.Width = 14
        BROJ_Column.Header.VisiblePosition = 3
        BROJ_Column.Hidden = True
        BROJ_Column.Width = 14
        TIP_CID_Column.Header.VisiblePosition = 4
        TIP_CID_Column.Hidden = True
        TIP_CID_Column.Width = 14
        TIP_Column.Header.VisiblePosition = 5
        TIP_Column.Hidden = True
        TIP_Column.Width = 14
        BROJ_TIP_Column.Header.VisiblePosition = 6
        BROJ_TIP_Column.Hidden = True
        BROJ_TIP_Column.Width = 14
        DATUM_Column.Header.Caption = "Datum"
        DATUM_Column.Header.VisiblePosition = 7
        DATUM_Column.Width = 111
        DATUM_OTPREME_Column.Header.VisiblePosition = 8
        DATUM_OTPREME_Column.Hidden = True
        DATUM_OTPREME_Column.Width = 118
        VALUTA_Column.Header.Caption = "Dospijeće"
        VALUTA_Column.Header.VisiblePosition = 9
        VALUTA_Column.Width = 112
        PARTNER_CID_Column.Header.VisiblePosition = 10
        PARTNER_CID_Column.Hidden = True
        PARTNER_CID_Column.Width = 14
        PARTNER_Column.Header.Caption = "Šifra partnera"
        PARTNER_Column.Header.VisiblePosition = 11
        PARTNER_Column.Width = 116
        IRA_CID_Column.Header.VisiblePosition = 12
        IRA_CID_Column.Hidden = True
        IRA_CID_Column.Width = 14
        PARTNER_STRANAC_Column.Header.VisiblePosition = 13
        PARTNER_STRANAC_Column.Hidden = True
        PARTNER_STRANAC_Column.Width = 23
        MT_CID_Column.Header.VisiblePosition = 14
        MT_CID_Column.Hidden = True
        MT_CID_Column.Width = 14
        MT_SIFRA_Column.Header.VisiblePosition = 15
        MT_SIFRA_Column.Hidden = True
        MT_SIFRA_Column.Width = 14
        STRVALUTA_Column.Header.VisiblePosition = 16
        STRVALUTA_Column.Hidden = True
        STRVALUTA_Column.Width = 14
        TECAJ_Column.Header.VisiblePosition = 17
        TECAJ_Column.Hidden = True
        TECAJ_Column.Width = 14
        NARUDZBA_Column.Header.VisiblePosition = 18
        NARUDZBA_Column.Hidden = True
        NARUDZBA_Column.Width = 14
        NAPOMENA_Column.Header.VisiblePosition = 19
        NAPOMENA_Column.Hidden = True
        NAPOMENA_Column.Width = 14
        KOMENTAR_Column.Header.VisiblePosition = 20
        KOMENTAR_Column.Hidden = True
        KOMENTAR_Column.Width = 14
        PLACANJE_CID_Column.Header.VisiblePosition = 21
        PLACANJE_CID_Column.Hidden = True
        PLACANJE_CID_Column.Width = 14
        PLACANJE_Column.Header.VisiblePosition = 22
        PLACANJE_Column.Hidden = True
        PLACANJE_Column.Width = 14
        PLACANJE_NAZIV_Column.Header.VisiblePosition = 23
        PLACANJE_NAZIV_Column.Hidden = True
        PLACANJE_NAZIV_Column.Width = 14
        OTPREMA_CID_Column.Header.VisiblePosition = 24
        OTPREMA_CID_Column.Hidden = True
        OTPREMA_CID_Column.Width = 14
        OTPREMA_Column.Header.VisiblePosition = 25
        OTPREMA_Column.Hidden = True
        OTPREMA_Column.Width = 14
        OTPREMA_NAZIV_Column.Header.VisiblePosition = 26
        OTPREMA_NAZIV_Column.Hidden = True
        OTPREMA_NAZIV_Column.Width = 14
        DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM_Column.Header.VisiblePosition = 27
        DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM_Column.Hidden = True
        DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM_Column.Width = 23
        DATUM_FISKALIZACIJE_Column.Header.VisiblePosition = 28
        DATUM_FISKALIZACIJE_Column.Hidden = True
        DATUM_FISKALIZACIJE_Column.Width = 23
        ZASTITNI_KOD_Column.Header.VisiblePosition = 29
        ZASTITNI_KOD_Column.Hidden = True
        ZASTITNI_KOD_Column.Width = 14
        JIR_Column.Header.VisiblePosition = 30
        JIR_Column.Hidden = True
        JIR_Column.Width = 14
        OPERATER_Column.Header.VisiblePosition = 31
        OPERATER_Column.Hidden = True
        OPERATER_Column.Width = 14
        VRIJEME_IZDAVANJA_Column.Header.VisiblePosition = 32
        VRIJEME_IZDAVANJA_Column.Hidden = True
        VRIJEME_IZDAVANJA_Column.Width = 23
        STATUS_Column.Header.VisiblePosition = 33
        STATUS_Column.Hidden = True
        STATUS_Column.Width = 23
        STATUSR_Column.Header.VisiblePosition = 34
        STATUSR_Column.Hidden = True
        STATUSR_Column.Width = 23
        JEDINICA_Column.Header.VisiblePosition = 35
        JEDINICA_Column.Hidden = True
        JEDINICA_Column.Width = 14
        POREZNA_VRSTA_Column.Header.VisiblePosition = 36
        POREZNA_VRSTA_Column.Hidden = True
        POREZNA_VRSTA_Column.Width = 14
        ZAPISNIK_CID_Column.Header.VisiblePosition = 37
        ZAPISNIK_CID_Column.Hidden = True
        ZAPISNIK_CID_Column.Width = 14
        VRSTA_PRODAJE_Column.Header.VisiblePosition = 38
        VRSTA_PRODAJE_Column.Hidden = True
        VRSTA_PRODAJE_Column.Width = 14
        VRSTA_RACUNA_Column.Header.VisiblePosition = 39
        VRSTA_RACUNA_Column.Hidden = True
        VRSTA_RACUNA_Column.Width = 14
        ODJAVA_Column.Header.VisiblePosition = 40
        ODJAVA_Column.Hidden = True
        ODJAVA_Column.Width = 23
        PRIMARNO_SKLADISTE_CID_Column.Header.VisiblePosition = 41
        PRIMARNO_SKLADISTE_CID_Column.Hidden = True
        PRIMARNO_SKLADISTE_CID_Column.Width = 14
        PRIMARNO_SKLADISTE_SIFRA_Column.Header.VisiblePosition = 42
        PRIMARNO_SKLADISTE_SIFRA_Column.Hidden = True
        PRIMARNO_SKLADISTE_SIFRA_Column.Width = 14
        KOMERCIJALIST_CID_Column.Header.VisiblePosition = 43
        KOMERCIJALIST_CID_Column.Hidden = True
        KOMERCIJALIST_CID_Column.Width = 14
        KOMERCIJALIST_SIFRA_Column.Header.VisiblePosition = 44
        KOMERCIJALIST_SIFRA_Column.Hidden = True
        KOMERCIJALIST_SIFRA_Column.Width = 14
        REPLICATION_ID_Column.Header.VisiblePosition = 45
        REPLICATION_ID_Column.Hidden = True
        REPLICATION_ID_Column.Width = 14
        IMPORT_ID_Column.Header.VisiblePosition = 46
        IMPORT_ID_Column.Hidden = True
        IMPORT_ID_Column.Width = 14
        DOSTAVA_NASLOV_Column.Header.VisiblePosition = 47
        DOSTAVA_NASLOV_Column.Hidden = True
        DOSTAVA_NASLOV_Column.Width = 14
        FAKTURIRANJE_MATICNOM_PARTNERU_Column.Header.VisiblePosition = 48
        FAKTURIRANJE_MATICNOM_PARTNERU_Column.Hidden = True
        FAKTURIRANJE_MATICNOM_PARTNERU_Column.Width = 23
        RN_CID_Column.Header.VisiblePosition = 49
        RN_CID_Column.Hidden = True
        RN_CID_Column.Width = 14
        MODEL_Column.Header.VisiblePosition = 50
        MODEL_Column.Hidden = True
        MODEL_Column.Width = 14
        POZIVNABROJ_Column.Header.VisiblePosition = 51
        POZIVNABROJ_Column.Hidden = True
        POZIVNABROJ_Column.Width = 14
        PARITET_CID_Column.Header.VisiblePosition = 52
        PARITET_CID_Column.Hidden = True
        PARITET_CID_Column.Width = 14
        PARITET_Column.Header.VisiblePosition = 53
        PARITET_Column.Hidden = True
        PARITET_Column.Width = 14
        USERCREATED_Column.Header.VisiblePosition = 54
        USERCREATED_Column.Hidden = True
        USERCREATED_Column.Width = 14
        DATECREATED_Column.Header.VisiblePosition = 55
        DATECREATED_Column.Hidden = True
        DATECREATED_Column.Width = 23
        USERMODIFIED_Column.Header.VisiblePosition = 56
        USERMODIFIED_Column.Hidden = True
        USERMODIFIED_Column.Width = 14
        DATEMODIFIED_Column.Header.VisiblePosition = 57
        DATEMODIFIED_Column.Hidden = True
        DATEMODIFIED_Column.Width = 23
        TIP_OPIS_Column.Header.VisiblePosition = 58
        TIP_OPIS_Column.Hidden = True
        TIP_OPIS_Column.Width = 14
        PARTNER_NAZIV_Column.Header.Caption = "Partner"
        PARTNER_NAZIV_Column.Header.VisiblePosition = 59
        PARTNER_NAZIV_Column.Width = 532
        PARTNER_NAZIV2_Column.Header.VisiblePosition = 60
        PARTNER_NAZIV2_Column.Hidden = True
        PARTNER_NAZIV2_Column.Width = 14
        PARTNER_ADRESA_Column.Header.VisiblePosition = 61
        PARTNER_ADRESA_Column.Hidden = True
        PARTNER_ADRESA_Column.Width = 14
        PARTNER_KVART_NAZIV_Column.Header.VisiblePosition = 62
        PARTNER_KVART_NAZIV_Column.Hidden = True
        PARTNER_KVART_NAZIV_Column.Width = 14
        PARTNER_POSTA_Column.Header.VisiblePosition = 63
        PARTNER_POSTA_Column.Hidden = True
        PARTNER_POSTA_Column.Width = 14
        PARTNER_MJESTO_Column.Header.VisiblePosition = 64
        PARTNER_MJESTO_Column.Hidden = True
        PARTNER_MJESTO_Column.Width = 14
        PARTNER_ZUPANIJA_Column.Header.VisiblePosition = 65
        PARTNER_ZUPANIJA_Column.Hidden = True
        PARTNER_ZUPANIJA_Column.Width = 14
        PARTNER_DRZAVA_Column.Header.VisiblePosition = 66
        PARTNER_DRZAVA_Column.Hidden = True
        PARTNER_DRZAVA_Column.Width = 14
        PARTNER_MB_Column.Header.VisiblePosition = 67
        PARTNER_MB_Column.Hidden = True
        PARTNER_MB_Column.Width = 14
        PARTNER_OIB_Column.Header.Caption = "OIB"
        PARTNER_OIB_Column.Header.VisiblePosition = 68
        PARTNER_OIB_Column.Width = 113
        PARTNER_PDVID_Column.Header.VisiblePosition = 69
        PARTNER_PDVID_Column.Hidden = True
        PARTNER_PDVID_Column.Width = 14
        PARENT_PARTNERI_SIFRA_Column.Header.VisiblePosition = 70
        PARENT_PARTNERI_SIFRA_Column.Hidden = True
        PARENT_PARTNERI_SIFRA_Column.Width = 14
        PARENT_PARTNERI_ADRESA_Column.Header.VisiblePosition = 71
        PARENT_PARTNERI_ADRESA_Column.Hidden = True
        PARENT_PARTNERI_ADRESA_Column.Width = 14
        PARENT_PARTNERI_NAZIV_Column.Header.VisiblePosition = 72
        PARENT_PARTNERI_NAZIV_Column.Hidden = True
        PARENT_PARTNERI_NAZIV_Column.Width = 14
        PARENT_PARTNERI_NAZIV2_Column.Header.VisiblePosition = 73
        PARENT_PARTNERI_NAZIV2_Column.Hidden = True
        PARENT_PARTNERI_NAZIV2_Column.Width = 14
        PARENT_PARTNERI_POSTA_Column.Header.VisiblePosition = 74
        PARENT_PARTNERI_POSTA_Column.Hidden = True
        PARENT_PARTNERI_POSTA_Column.Width = 14
        PARENT_PARTNERI_MJESTO_Column.Header.VisiblePosition = 75
        PARENT_PARTNERI_MJESTO_Column.Hidden = True
        PARENT_PARTNERI_MJESTO_Column.Width = 14
        MT_OPIS_Column.Header.VisiblePosition = 76
        MT_OPIS_Column.Hidden = True
        MT_OPIS_Column.Width = 14
        REZERVACIJA_Column.Header.VisiblePosition = 77
        REZERVACIJA_Column.Hidden = True
        REZERVACIJA_Column.Width = 23
        REALIZIRANO_Column.Header.VisiblePosition = 78
        REALIZIRANO_Column.Hidden = True
        REALIZIRANO_Column.Width = 23
        STATUSFISK_Column.Header.VisiblePosition = 79
        STATUSFISK_Column.Hidden = True
        STATUSFISK_Column.Width = 23
        PRIMARNO_SKLADISTE_NAZIV_Column.Header.VisiblePosition = 80
        PRIMARNO_SKLADISTE_NAZIV_Column.Hidden = True
        PRIMARNO_SKLADISTE_NAZIV_Column.Width = 14
        KOMERCIJALIST_Column.Header.VisiblePosition = 81
        KOMERCIJALIST_Column.Hidden = True
        KOMERCIJALIST_Column.Width = 14
        RN_BROJ_Column.Header.VisiblePosition = 82
        RN_BROJ_Column.Hidden = True
        RN_BROJ_Column.Width = 14
        FPW_Column.Header.VisiblePosition = 83
        FPW_Column.Hidden = True
        FPW_Column.Width = 14
        RABAT_A_IZNOS_Column.Header.VisiblePosition = 84
        RABAT_A_IZNOS_Column.Hidden = True
        RABAT_A_IZNOS_Column.Width = 14
        RABAT_B_IZNOS_Column.Header.VisiblePosition = 85
        RABAT_B_IZNOS_Column.Hidden = True
        RABAT_B_IZNOS_Column.Width = 14
        PW_Column.Header.VisiblePosition = 86
        PW_Column.Hidden = True
        PW_Column.Width = 14
        PDV_IZNOS_Column.Header.VisiblePosition = 87
        PDV_IZNOS_Column.Hidden = True
        PDV_IZNOS_Column.Width = 14
        MPW_Column.Header.VisiblePosition = 88
        MPW_Column.Hidden = True
        MPW_Column.Width = 14
        PARITET_NAZIV_Column.Header.VisiblePosition = 89
        PARITET_NAZIV_Column.Hidden = True
        PARITET_NAZIV_Column.Width = 14
        VPIZLAZI_ZAG_Band.Columns.AddRange(New Object() {CID_Column, TIPDOKUMENTA_Column, TEMELJ_CID_Column, BROJ_Column, TIP_CID_Column, TIP_Column, BROJ_TIP_Column, DATUM_Column, DATUM_OTPREME_Column, VALUTA_Column, PARTNER_CID_Column, PARTNER_Column, IRA_CID_Column, PARTNER_STRANAC_Column, MT_CID_Column, MT_SIFRA_Column, STRVALUTA_Column, TECAJ_Column, NARUDZBA_Column, NAPOMENA_Column, KOMENTAR_Column, PLACANJE_CID_Column, PLACANJE_Column, PLACANJE_NAZIV_Column, OTPREMA_CID_Column, OTPREMA_Column, OTPREMA_NAZIV_Column, DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM_Column, DATUM_FISKALIZACIJE_Column, ZASTITNI_KOD_Column, JIR_Column, OPERATER_Column, VRIJEME_IZDAVANJA_Column, STATUS_Column, STATUSR_Column, JEDINICA_Column, POREZNA_VRSTA_Column, ZAPISNIK_CID_Column, VRSTA_PRODAJE_Column, VRSTA_RACUNA_Column, ODJAVA_Column, PRIMARNO_SKLADISTE_CID_Column, PRIMARNO_SKLADISTE_SIFRA_Column, KOMERCIJALIST_CID_Column, KOMERCIJALIST_SIFRA_Column, REPLICATION_ID_Column, IMPORT_ID_Column, DOSTAVA_NASLOV_Column, FAKTURIRANJE_MATICNOM_PARTNERU_Column, RN_CID_Column, MODEL_Column, POZIVNABROJ_Column, PARITET_CID_Column, PARITET_Column, USERCREATED_Column, DATECREATED_Column, USERMODIFIED_Column, DATEMODIFIED_Column, TIP_OPIS_Column, PARTNER_NAZIV_Column, PARTNER_NAZIV2_Column, PARTNER_ADRESA_Column, PARTNER_KVART_NAZIV_Column, PARTNER_POSTA_Column, PARTNER_MJESTO_Column, PARTNER_ZUPANIJA_Column, PARTNER_DRZAVA_Column, PARTNER_MB_Column, PARTNER_OIB_Column, PARTNER_PDVID_Column, PARENT_PARTNERI_SIFRA_Column, PARENT_PARTNERI_ADRESA_Column, PARENT_PARTNERI_NAZIV_Column, PARENT_PARTNERI_NAZIV2_Column, PARENT_PARTNERI_POSTA_Column, PARENT_PARTNERI_MJESTO_Column, MT_OPIS_Column, REZERVACIJA_Column, REALIZIRANO_Column, STATUSFISK_Column, PRIMARNO_SKLADISTE_NAZIV_Column, KOMERCIJALIST_Column, RN_BROJ_Column, FPW_Column, RABAT_A_IZNOS_Column, RABAT_B_IZNOS_Column, PW_Column, PDV_IZNOS_Column, MPW_Column, PARITET_NAZIV_Column})
        VPIZLAZI_ZAG_Band.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridZaglavlja.DisplayLayout.BandsSerializer.Add(VPIZLAZI_ZAG_Band)
        Me.gridZaglavlja.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.TextHAlignAsString = "Left"
        Me.gridZaglavlja.DisplayLayout.CaptionAppearance = Appearance3
        Me.gridZaglavlja.DisplayLayout.EmptyRowSettings.Style = CType(0, Infragistics.Win.UltraWinGrid.EmptyRowStyle)
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance5
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridZaglavlja.DisplayLayout.GroupByBox.Prompt = "Dovucite ovdje naslov kolone, kako biste izvršili grupiranje po njoj!"
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance6.BackColor2 = System.Drawing.SystemColors.Control
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.PromptAppearance = Appearance6
        Me.gridZaglavlja.DisplayLayout.MaxColScrollRegions = 1
        Me.gridZaglavlja.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveCellAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.SystemColors.Highlight
        Appearance8.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.gridZaglavlja.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridZaglavlja.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridZaglavlja.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridZaglavlja.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.gridZaglavlja.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridZaglavlja.DisplayLayout.Override.CellAppearance = Appearance10
        Me.gridZaglavlja.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridZaglavlja.DisplayLayout.Override.CellMultiLine = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridZaglavlja.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Appearance12.FontData.BoldAsString = "False"
        Appearance12.TextHAlignAsString = "Center"
        Me.gridZaglavlja.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.gridZaglavlja.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridZaglavlja.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Me.gridZaglavlja.DisplayLayout.Override.NullText = ""
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.Color.Silver
        Me.gridZaglavlja.DisplayLayout.Override.RowAppearance = Appearance13
        Me.gridZaglavlja.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridZaglavlja.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.gridZaglavlja.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridZaglavlja.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridZaglavlja.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridZaglavlja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridZaglavlja.Location = New System.Drawing.Point(3, 3)
        Me.gridZaglavlja.Name = "gridZaglavlja"
        Me.gridZaglavlja.Size = New System.Drawing.Size(986, 314)
        Me.gridZaglavlja.TabIndex = 0
        Me.gridZaglavlja.Text = "Računi"
        '
        'bsZaglavlja
        '
        Me.bsZaglavlja.DataMember = "VPIZLAZI_ZAG"
        Me.bsZaglavlja.DataSource = Me.DsTelroFen
        '
        'DsTelroFen
        '
        Me.DsTelroFen.DataSetName = "dsTelroFen"
        Me.DsTelroFen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gridStavke
        '
        Me.gridStavke.DataSource = Me.bsStavke
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance15.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridStavke.DisplayLayout.Appearance = Appearance15
        Me.gridStavke.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        VPIZLAZI_STA_Band.ColHeaderLines = 2
        CID_Column1.Header.VisiblePosition = 0
        CID_Column1.Hidden = True
        CID_Column1.Width = 14
        PARENT_CID_Column.Header.VisiblePosition = 1
        PARENT_CID_Column.Hidden = True
        PARENT_CID_Column.Width = 14
        ARTIKL_CID_Column.Header.VisiblePosition = 2
        ARTIKL_CID_Column.Hidden = True
        ARTIKL_CID_Column.Width = 14
        ARTIKL_SIFRA_Column.Header.Caption = "Šifra artikla"
        ARTIKL_SIFRA_Column.Header.VisiblePosition = 3
        ARTIKL_SIFRA_Column.Width = 102
        ARTIKL_BARCODE_Column.Header.VisiblePosition = 4
        ARTIKL_BARCODE_Column.Hidden = True
        ARTIKL_BARCODE_Column.Width = 14
        ARTIKL_KATBROJ_Column.Header.VisiblePosition = 5
        ARTIKL_KATBROJ_Column.Hidden = True
        ARTIKL_KATBROJ_Column.Width = 14
        ARTIKL_KATNAZIV_Column.Header.VisiblePosition = 6
        ARTIKL_KATNAZIV_Column.Hidden = True
        ARTIKL_KATNAZIV_Column.Width = 14
        ARTIKL_NAZIV_Column.Header.Caption = "Artikl"
        ARTIKL_NAZIV_Column.Header.VisiblePosition = 7
        ARTIKL_NAZIV_Column.Width = 504
        ARTIKL_OPIS_Column.Header.VisiblePosition = 8
        ARTIKL_OPIS_Column.Hidden = True
        ARTIKL_OPIS_Column.Width = 14
        ARTIKL_MJERA_U_VPMJERI_Column.Header.VisiblePosition = 9
        ARTIKL_MJERA_U_VPMJERI_Column.Hidden = True
        ARTIKL_MJERA_U_VPMJERI_Column.Width = 14
        ARTIKL_MJERA_Column.Header.Caption = "Mjera"
        ARTIKL_MJERA_Column.Header.VisiblePosition = 10
        ARTIKL_MJERA_Column.Width = 67
        ARTIKL_VPMJERA_Column.Header.VisiblePosition = 11
        ARTIKL_VPMJERA_Column.Hidden = True
        ARTIKL_VPMJERA_Column.Width = 14
        ARTIKL_LOKACIJA_Column.Header.VisiblePosition = 12
        ARTIKL_LOKACIJA_Column.Hidden = True
        ARTIKL_LOKACIJA_Column.Width = 14
        ARTIKL_DOD_OPIS_Column.Header.VisiblePosition = 13
        ARTIKL_DOD_OPIS_Column.Hidden = True
        ARTIKL_DOD_OPIS_Column.Width = 14
        ARTIKL_CUSTOM_SIFRA_Column.Header.VisiblePosition = 14
        ARTIKL_CUSTOM_SIFRA_Column.Hidden = True
        ARTIKL_CUSTOM_SIFRA_Column.Width = 14
        ARTIKL_OSTALI_PODACI_Column.Header.VisiblePosition = 15
        ARTIKL_OSTALI_PODACI_Column.Hidden = True
        ARTIKL_OSTALI_PODACI_Column.Width = 14
        ARTIKL_TRMJERA_Column.Header.VisiblePosition = 16
        ARTIKL_TRMJERA_Column.Hidden = True
        ARTIKL_TRMJERA_Column.Width = 14
        ARTIKL_MJERA_U_TRMJERI_Column.Header.VisiblePosition = 17
        ARTIKL_MJERA_U_TRMJERI_Column.Hidden = True
        ARTIKL_MJERA_U_TRMJERI_Column.Width = 14
        ARTIKL_AMBALAZA_SIFRA_Column.Header.VisiblePosition = 18
        ARTIKL_AMBALAZA_SIFRA_Column.Hidden = True
        ARTIKL_AMBALAZA_SIFRA_Column.Width = 14
        ARTIKL_AMBALAZA_NAZIV_Column.Header.VisiblePosition = 19
        ARTIKL_AMBALAZA_NAZIV_Column.Hidden = True
        ARTIKL_AMBALAZA_NAZIV_Column.Width = 14
        ARTIKL_TEZINA_BRUTO_Column.Header.VisiblePosition = 20
        ARTIKL_TEZINA_BRUTO_Column.Hidden = True
        ARTIKL_TEZINA_BRUTO_Column.Width = 14
        ARTIKL_TEZINA_NETO_Column.Header.VisiblePosition = 21
        ARTIKL_TEZINA_NETO_Column.Hidden = True
        ARTIKL_TEZINA_NETO_Column.Width = 14
        ARTIKL_DUZINA_Column.Header.VisiblePosition = 22
        ARTIKL_DUZINA_Column.Hidden = True
        ARTIKL_DUZINA_Column.Width = 14
        ARTIKL_SIRINA_Column.Header.VisiblePosition = 23
        ARTIKL_SIRINA_Column.Hidden = True
        ARTIKL_SIRINA_Column.Width = 14
        ARTIKL_VISINA_Column.Header.VisiblePosition = 24
        ARTIKL_VISINA_Column.Hidden = True
        ARTIKL_VISINA_Column.Width = 14
        ARTIKL_UPUTA_Column.Header.VisiblePosition = 25
        ARTIKL_UPUTA_Column.Hidden = True
        ARTIKL_UPUTA_Column.Width = 14
        ARTIKL_VOLUMEN_Column.Header.VisiblePosition = 26
        ARTIKL_VOLUMEN_Column.Hidden = True
        ARTIKL_VOLUMEN_Column.Width = 14
        ARTIKL_JAMSTVO_Column.Header.VisiblePosition = 27
        ARTIKL_JAMSTVO_Column.Hidden = True
        ARTIKL_JAMSTVO_Column.Width = 14
        ARTIKL_JAMSTVENI_ROK_Column.Header.VisiblePosition = 28
        ARTIKL_JAMSTVENI_ROK_Column.Hidden = True
        ARTIKL_JAMSTVENI_ROK_Column.Width = 14
        ARTIKL_SERVISNI_INTERVAL_Column.Header.VisiblePosition = 29
        ARTIKL_SERVISNI_INTERVAL_Column.Hidden = True
        ARTIKL_SERVISNI_INTERVAL_Column.Width = 14
        PODGRUPA_Column.Header.VisiblePosition = 30
        PODGRUPA_Column.Hidden = True
        PODGRUPA_Column.Width = 14
        GRUPA_Column.Header.VisiblePosition = 31
        GRUPA_Column.Hidden = True
        GRUPA_Column.Width = 14
        Appearance16.TextHAlignAsString = "Right"
        KOLICINA_Column.CellAppearance = Appearance16
        KOLICINA_Column.Format = "###,###,##0.00####"
        KOLICINA_Column.Header.Caption = "Količina"
        KOLICINA_Column.Header.VisiblePosition = 32
        KOLICINA_Column.Width = 103
        SERIJSKI_BROJ_Column.Header.VisiblePosition = 33
        SERIJSKI_BROJ_Column.Hidden = True
        SERIJSKI_BROJ_Column.Width = 14
        REZERVACIJA_Column1.Header.VisiblePosition = 34
        REZERVACIJA_Column1.Hidden = True
        REZERVACIJA_Column1.Width = 23
        REALIZIRANO_Column1.Header.VisiblePosition = 35
        REALIZIRANO_Column1.Hidden = True
        REALIZIRANO_Column1.Width = 14
        ISPORUCENO_Column.Header.VisiblePosition = 36
        ISPORUCENO_Column.Hidden = True
        ISPORUCENO_Column.Width = 14
        FPCBOD_Column.Header.VisiblePosition = 37
        FPCBOD_Column.Hidden = True
        FPCBOD_Column.Width = 14
        CIJENA_Column.Header.VisiblePosition = 38
        CIJENA_Column.Hidden = True
        CIJENA_Column.Width = 14
        CIJENA_BOD_Column.Header.VisiblePosition = 39
        CIJENA_BOD_Column.Hidden = True
        CIJENA_BOD_Column.Width = 14
        FPC_Column.Header.VisiblePosition = 40
        FPC_Column.Hidden = True
        FPC_Column.Width = 14
        FPW_Column1.Header.VisiblePosition = 41
        FPW_Column1.Hidden = True
        FPW_Column1.Width = 14
        RABAT_A_Column.Header.VisiblePosition = 42
        RABAT_A_Column.Hidden = True
        RABAT_A_Column.Width = 14
        RABAT_A_KOMAD_Column.Header.VisiblePosition = 43
        RABAT_A_KOMAD_Column.Hidden = True
        RABAT_A_KOMAD_Column.Width = 14
        RABAT_A_IZNOS_Column1.Header.VisiblePosition = 44
        RABAT_A_IZNOS_Column1.Hidden = True
        RABAT_A_IZNOS_Column1.Width = 14
        RABAT_B_Column.Header.VisiblePosition = 45
        RABAT_B_Column.Hidden = True
        RABAT_B_Column.Width = 14
        RABAT_B_KOMAD_Column.Header.VisiblePosition = 46
        RABAT_B_KOMAD_Column.Hidden = True
        RABAT_B_KOMAD_Column.Width = 14
        RABAT_B_IZNOS_Column1.Header.VisiblePosition = 47
        RABAT_B_IZNOS_Column1.Hidden = True
        RABAT_B_IZNOS_Column1.Width = 14
        Appearance17.TextHAlignAsString = "Right"
        PC_Column.CellAppearance = Appearance17
        PC_Column.Format = "###,###,##0.00####"
        PC_Column.Header.Caption = "Prodajna cijena"
        PC_Column.Header.VisiblePosition = 48
        PC_Column.Width = 103
        Appearance18.TextHAlignAsString = "Right"
        PW_Column1.CellAppearance = Appearance18
        PW_Column1.Format = "###,###,##0.00####"
        PW_Column1.Header.Caption = "Prodajna vrijednost"
        PW_Column1.Header.VisiblePosition = 49
        PW_Column1.Width = 105
        PDV_CID_Column.Header.VisiblePosition = 50
        PDV_CID_Column.Hidden = True
        PDV_CID_Column.Width = 14
        PDV_SIFRA_Column.Header.VisiblePosition = 51
        PDV_SIFRA_Column.Hidden = True
        PDV_SIFRA_Column.Width = 14
        PDV_STOPA_Column.Header.VisiblePosition = 52
        PDV_STOPA_Column.Hidden = True
        PDV_STOPA_Column.Width = 14
        POVRATNA_NAKNADA_Column.Header.VisiblePosition = 53
        POVRATNA_NAKNADA_Column.Hidden = True
        POVRATNA_NAKNADA_Column.Width = 14
        SKLADISTE_CID_Column.Header.VisiblePosition = 54
        SKLADISTE_CID_Column.Hidden = True
        SKLADISTE_CID_Column.Width = 14
        SKLADISTE_SIFRA_Column.Header.VisiblePosition = 55
        SKLADISTE_SIFRA_Column.Hidden = True
        SKLADISTE_SIFRA_Column.Width = 14
        ISPISANO_Column.Header.VisiblePosition = 56
        ISPISANO_Column.Hidden = True
        ISPISANO_Column.Width = 23
        PONUDA_STAVKA_CID_Column.Header.VisiblePosition = 57
        PONUDA_STAVKA_CID_Column.Hidden = True
        PONUDA_STAVKA_CID_Column.Width = 14
        PONUDA_STAVKA_BROJ_Column.Header.VisiblePosition = 58
        PONUDA_STAVKA_BROJ_Column.Hidden = True
        PONUDA_STAVKA_BROJ_Column.Width = 14
        NARUDZBA_STAVKA_CID_Column.Header.VisiblePosition = 59
        NARUDZBA_STAVKA_CID_Column.Hidden = True
        NARUDZBA_STAVKA_CID_Column.Width = 14
        NARUDZBA_STAVKA_BROJ_Column.Header.VisiblePosition = 60
        NARUDZBA_STAVKA_BROJ_Column.Hidden = True
        NARUDZBA_STAVKA_BROJ_Column.Width = 14
        VEZA_ARTIKLI_CID_Column.Header.VisiblePosition = 61
        VEZA_ARTIKLI_CID_Column.Hidden = True
        VEZA_ARTIKLI_CID_Column.Width = 14
        SLIKA_Column.Header.VisiblePosition = 62
        SLIKA_Column.Hidden = True
        SLIKA_Column.Width = 14
        SLIKA_IZBOR_Column.Header.VisiblePosition = 63
        SLIKA_IZBOR_Column.Hidden = True
        SLIKA_IZBOR_Column.Width = 14
        KODNA_ZAMJENA_Column.Header.VisiblePosition = 64
        KODNA_ZAMJENA_Column.Hidden = True
        KODNA_ZAMJENA_Column.Width = 14
        IMPORT_ID_Column1.Header.VisiblePosition = 65
        IMPORT_ID_Column1.Hidden = True
        IMPORT_ID_Column1.Width = 14
        REPLICATION_ID_Column1.Header.VisiblePosition = 66
        REPLICATION_ID_Column1.Hidden = True
        REPLICATION_ID_Column1.Width = 14
        PARENT_REPLICATION_ID_Column.Header.VisiblePosition = 67
        PARENT_REPLICATION_ID_Column.Hidden = True
        PARENT_REPLICATION_ID_Column.Width = 14
        USERCREATED_Column1.Header.VisiblePosition = 68
        USERCREATED_Column1.Hidden = True
        USERCREATED_Column1.Width = 14
        DATECREATED_Column1.Header.VisiblePosition = 69
        DATECREATED_Column1.Hidden = True
        DATECREATED_Column1.Width = 23
        USERMODIFIED_Column1.Header.VisiblePosition = 70
        USERMODIFIED_Column1.Hidden = True
        USERMODIFIED_Column1.Width = 14
        DATEMODIFIED_Column1.Header.VisiblePosition = 71
        DATEMODIFIED_Column1.Hidden = True
        DATEMODIFIED_Column1.Width = 23
        VPIZLAZI_STA_Band.Columns.AddRange(New Object() {CID_Column1, PARENT_CID_Column, ARTIKL_CID_Column, ARTIKL_SIFRA_Column, ARTIKL_BARCODE_Column, ARTIKL_KATBROJ_Column, ARTIKL_KATNAZIV_Column, ARTIKL_NAZIV_Column, ARTIKL_OPIS_Column, ARTIKL_MJERA_U_VPMJERI_Column, ARTIKL_MJERA_Column, ARTIKL_VPMJERA_Column, ARTIKL_LOKACIJA_Column, ARTIKL_DOD_OPIS_Column, ARTIKL_CUSTOM_SIFRA_Column, ARTIKL_OSTALI_PODACI_Column, ARTIKL_TRMJERA_Column, ARTIKL_MJERA_U_TRMJERI_Column, ARTIKL_AMBALAZA_SIFRA_Column, ARTIKL_AMBALAZA_NAZIV_Column, ARTIKL_TEZINA_BRUTO_Column, ARTIKL_TEZINA_NETO_Column, ARTIKL_DUZINA_Column, ARTIKL_SIRINA_Column, ARTIKL_VISINA_Column, ARTIKL_UPUTA_Column, ARTIKL_VOLUMEN_Column, ARTIKL_JAMSTVO_Column, ARTIKL_JAMSTVENI_ROK_Column, ARTIKL_SERVISNI_INTERVAL_Column, PODGRUPA_Column, GRUPA_Column, KOLICINA_Column, SERIJSKI_BROJ_Column, REZERVACIJA_Column1, REALIZIRANO_Column1, ISPORUCENO_Column, FPCBOD_Column, CIJENA_Column, CIJENA_BOD_Column, FPC_Column, FPW_Column1, RABAT_A_Column, RABAT_A_KOMAD_Column, RABAT_A_IZNOS_Column1, RABAT_B_Column, RABAT_B_KOMAD_Column, RABAT_B_IZNOS_Column1, PC_Column, PW_Column1, PDV_CID_Column, PDV_SIFRA_Column, PDV_STOPA_Column, POVRATNA_NAKNADA_Column, SKLADISTE_CID_Column, SKLADISTE_SIFRA_Column, ISPISANO_Column, PONUDA_STAVKA_CID_Column, PONUDA_STAVKA_BROJ_Column, NARUDZBA_STAVKA_CID_Column, NARUDZBA_STAVKA_BROJ_Column, VEZA_ARTIKLI_CID_Column, SLIKA_Column, SLIKA_IZBOR_Column, KODNA_ZAMJENA_Column, IMPORT_ID_Column1, REPLICATION_ID_Column1, PARENT_REPLICATION_ID_Column, USERCREATED_Column1, DATECREATED_Column1, USERMODIFIED_Column1, DATEMODIFIED_Column1})
        VPIZLAZI_STA_Band.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridStavke.DisplayLayout.BandsSerializer.Add(VPIZLAZI_STA_Band)
        Me.gridStavke.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance19.TextHAlignAsString = "Left"
        Me.gridStavke.DisplayLayout.CaptionAppearance = Appearance19
        Me.gridStavke.DisplayLayout.EmptyRowSettings.Style = CType(0, Infragistics.Win.UltraWinGrid.EmptyRowStyle)
        Appearance20.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.gridStavke.DisplayLayout.GroupByBox.Appearance = Appearance20
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridStavke.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance21
        Me.gridStavke.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridStavke.DisplayLayout.GroupByBox.Prompt = "Dovucite ovdje naslov kolone, kako biste izvršili grupiranje po njoj!"
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance22.BackColor2 = System.Drawing.SystemColors.Control
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridStavke.DisplayLayout.GroupByBox.PromptAppearance = Appearance22
        Me.gridStavke.DisplayLayout.MaxColScrollRegions = 1
        Me.gridStavke.DisplayLayout.MaxRowScrollRegions = 1
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridStavke.DisplayLayout.Override.ActiveCellAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.SystemColors.Highlight
        Appearance24.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridStavke.DisplayLayout.Override.ActiveRowAppearance = Appearance24
        Me.gridStavke.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridStavke.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridStavke.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridStavke.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridStavke.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.gridStavke.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.gridStavke.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.gridStavke.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Me.gridStavke.DisplayLayout.Override.CardAreaAppearance = Appearance25
        Appearance26.BorderColor = System.Drawing.Color.Silver
        Appearance26.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridStavke.DisplayLayout.Override.CellAppearance = Appearance26
        Me.gridStavke.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridStavke.DisplayLayout.Override.CellMultiLine = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridStavke.DisplayLayout.Override.CellPadding = 0
        Appearance27.BackColor = System.Drawing.SystemColors.Control
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.gridStavke.DisplayLayout.Override.GroupByRowAppearance = Appearance27
        Appearance28.FontData.BoldAsString = "False"
        Appearance28.TextHAlignAsString = "Center"
        Me.gridStavke.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.gridStavke.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridStavke.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Me.gridStavke.DisplayLayout.Override.NullText = ""
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Me.gridStavke.DisplayLayout.Override.RowAppearance = Appearance29
        Me.gridStavke.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridStavke.DisplayLayout.Override.TemplateAddRowAppearance = Appearance30
        Me.gridStavke.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridStavke.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridStavke.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridStavke.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gridStavke.Location = New System.Drawing.Point(3, 317)
        Me.gridStavke.Name = "gridStavke"
        Me.gridStavke.Size = New System.Drawing.Size(986, 320)
        Me.gridStavke.TabIndex = 1
        Me.gridStavke.Text = "Stavke računa"
        '
        'bsStavke
        '
        Me.bsStavke.DataMember = "VPIZLAZI_STA"
        Me.bsStavke.DataSource = Me.DsTelroFen
        '
        'VPIZLAZI_ZAGTableAdapter
        '
        Me.VPIZLAZI_ZAGTableAdapter.ClearBeforeFill = True
        '
        'VPIZLAZI_STATableAdapter
        '
        Me.VPIZLAZI_STATableAdapter.ClearBeforeFill = True
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraGroupBox1.Controls.Add(Me.txtPodaci)
        Me.UltraGroupBox1.Controls.Add(Me.btnUvezi)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(992, 40)
        Me.UltraGroupBox1.TabIndex = 4
        '
        'btnUvezi
        '
        Appearance31.Image = My.Resources.Resources.Potvrda
        Me.btnUvezi.Appearance = Appearance31
        Me.btnUvezi.Location = New System.Drawing.Point(880, 8)
        Me.btnUvezi.Name = "btnUvezi"
        Me.btnUvezi.Size = New System.Drawing.Size(104, 21)
        Me.btnUvezi.TabIndex = 1
        Me.btnUvezi.Text = "Uvezi"
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraGroupBox2.Controls.Add(Me.gridZaglavlja)
        Me.UltraGroupBox2.Controls.Add(Me.gridStavke)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(8, 56)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(992, 640)
        Me.UltraGroupBox2.TabIndex = 6
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.UltraGroupBox1)
        Me.UltraGroupBox3.Controls.Add(Me.UltraGroupBox2)
        Me.UltraGroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(1008, 706)
        Me.UltraGroupBox3.TabIndex = 7
        '
        'TelroFen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.UltraGroupBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TelroFen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uvoz podataka u Domino IS - TelroFen"
        Me.Controls.SetChildIndex(Me.UltraGroupBox3, 0)
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsZaglavlja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTelroFen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridStavke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsStavke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtPodaci As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents gridZaglavlja As DominoConverter.GenericGrid
    Friend WithEvents gridStavke As DominoConverter.GenericGrid
    Friend WithEvents DsTelroFen As DominoConverter.dsTelroFen
    Friend WithEvents bsStavke As System.Windows.Forms.BindingSource
    Friend WithEvents bsZaglavlja As System.Windows.Forms.BindingSource
    Friend WithEvents VPIZLAZI_ZAGTableAdapter As DominoConverter.dsTelroFenTableAdapters.VPIZLAZI_ZAGTableAdapter
    Friend WithEvents VPIZLAZI_STATableAdapter As DominoConverter.dsTelroFenTableAdapters.VPIZLAZI_STATableAdapter
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents btnUvezi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
End Class
