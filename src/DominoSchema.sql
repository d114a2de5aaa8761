-- Domino ERP database: the tables and columns that DominoConverter's typed DataSets and
-- TableAdapters read and write (src/ds*.Designer.vb, src/ds*TableAdapters). The SQL Server
-- stand-in (stubs/SqlServer) creates each catalog from this script. The views the adapters join
-- (PAUSALI_VIEW, OBRADE_RACUN_VIEW, VPIZLAZI_STA_SUMVIEW, ...) are plain tables here.
-- OPCINE.PRIREZ and the rates in POREZI_DOPRINOSI are read by the procedure dbo.KASA_DrugiDohodak.

CREATE TABLE ARTIKLI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    SIFRA varchar(15),
    NAZIV varchar(50),
    NAZIV_SKRACENI varchar(30),
    AKTIVAN bit,
    CJENIK bit,
    UGO_AKTIVAN bit,
    SERIJSKI_BROJ bit,
    MJERA varchar(15),
    VRSTA varchar(2),
    PDV_CID int,
    PDV_SIFRA varchar(15),
    PDVUG_CID int,
    PDVUG_SIFRA varchar(15),
    PP_CID int,
    PP_SIFRA varchar(15),
    TROSARINA_CID int,
    TROSARINA_SIFRA varchar(15),
    RABAT decimal(5,2),
    MINMARZA decimal(9,2),
    POPUST decimal(5,2),
    KATBROJ varchar(15),
    KATNAZIV varchar(50),
    BARCODE varchar(15),
    BARCODE_EXPANDED varchar(2000),
    CUSTOM_SIFRA varchar(15),
    OSTALI_PODACI text,
    PODGRUPA_CID int,
    TARIFA_CID int,
    TARIFA_SIFRA varchar(15),
    VPMJERA varchar(15),
    TRMJERA varchar(15),
    MJERA_U_VPMJERI decimal(14,6),
    MJERA_U_TRMJERI decimal(14,6),
    AMBALAZA_CID int,
    AMBALAZA_NAZIV varchar(50),
    AMBALAZA_SIFRA varchar(15),
    AMBALAZA_MPC decimal(12,2),
    KALOTRG_CID int,
    KALOUG_CID int,
    KALOPR_CID int,
    TEZINA_BRUTO decimal(14,6),
    TEZINA_NETO decimal(14,6),
    DUZINA decimal(14,6),
    SIRINA decimal(14,6),
    VISINA decimal(14,6),
    VOLUMEN decimal(14,6),
    DOD_OPIS text,
    WEB_OPIS text,
    WEB_AKTIVAN bit,
    UPUTA text,
    JAMSTVO text,
    JAMSTVENI_ROK int,
    SERVISNI_INTERVAL int,
    PROIZVODJAC_CID int,
    DRZAVA_CID int,
    DRZAVA_NAZIV varchar(50),
    KONTO_OBRADE_CID int,
    KONTO_OBRADE varchar(15),
    FIKSNA_MPC decimal(14,2),
    IMPORT_MPC decimal(14,2),
    IMPORT_VPC decimal(14,6),
    IMPORT_NC decimal(14,6),
    TRZISNA_INSPEKCIJA bit,
    SANITARNA_INSPEKCIJA bit,
    MASAMJERA varchar(15),
    KNUP_VEZA varchar(15),
    ILUX_VEZA varchar(15),
    PPMIPO_VEZA varchar(15),
    KEUB_VEZA varchar(15),
    VAGA int,
    PLU int,
    VAGANJE bit,
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime,
    DEKLARACIJA text,
    IMPORT_VPCBOD decimal(14,6)
);

CREATE TABLE ARTIKLI_KODNE_ZAMJENE (
    ARTIKL_CID int,
    KODNA_ZAMJENA varchar(15),
    PARTNER_CID int
);

CREATE TABLE BANKE (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    NAZIV varchar(50)
);

CREATE TABLE CARTARIFE (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    IZNOS decimal(14,6),
    STOPA decimal(14,6)
);

CREATE TABLE DRZAVE (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    NAZIV varchar(50)
);

CREATE TABLE GRUPE (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    NAZIV varchar(50),
    SIFRA varchar(15)
);

-- The distributor list file (HRDS_<PC>.txt, one customer a line, fields split at "|") as the
-- procedure dbo.TELNEREX_DistributorListUpdater loads it before updating PARTNERI and RADNICI.
CREATE TABLE HRDS_UVOZ (
    SIFRA varchar(15),
    PREZIME varchar(50),
    IME varchar(50),
    SREDNJE_IME varchar(50),
    OIB varchar(11),
    MIROVINSKI_STUP varchar(1),
    VRSTA varchar(1),
    OZNAKA1 varchar(15),
    OZNAKA2 varchar(15),
    ADRESA varchar(50),
    MJESTO varchar(50),
    POSTA varchar(15),
    ADRESA_DOSTAVE varchar(50),
    MJESTO_DOSTAVE varchar(50),
    POSTA_DOSTAVE varchar(15),
    NAZIV_OBRTA varchar(50),
    KRAJ varchar(1)
);

CREATE TABLE Izuzeci (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    Datum datetime,
    IzuzetoOdRabata text,
    IzuzetoOdOtpreme text,
    IzuzetoOdPakiranja text,
    IzuzetoOdManipulativnih text,
    EarnBaseArtikli text
);

CREATE TABLE KALA (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    OPIS varchar(200),
    STOPA decimal(14,6)
);

CREATE TABLE KASA_STA (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    PARENT_CID int,
    ARTIKL_CID int,
    ARTIKL_SIFRA varchar(15),
    ARTIKL_BARCODE varchar(15),
    ARTIKL_NAZIV_SKRACENI varchar(30),
    ARTIKL_NAZIV varchar(50),
    ARTIKL_MJERA varchar(15),
    ARTIKL_VPMJERA varchar(15),
    ARTIKL_MJERA_U_VPMJERI decimal(14,6),
    KOLICINA decimal(14,5),
    CIJENA decimal(16,2),
    POPUST_POSTO decimal(5,2),
    POPUST_IZNOS decimal(14,5),
    IZNOS_STAVKE decimal(14,5),
    PLACANJE_POPUST decimal(12,2),
    UKUPNO decimal(12,2),
    POVRATNA_NAKNADA decimal(12,2),
    OSNOVICA_PDV decimal(14,6),
    OSNOVICA_PP decimal(14,6),
    PDV_CID int,
    PDV_SIFRA varchar(15),
    PDV_STOPA decimal(14,6),
    PP_CID int,
    PP_SIFRA varchar(15),
    PP_STOPA decimal(14,6),
    NARUCENO bit,
    ISPISANO bit,
    SKLADISTE_CID int,
    SKLADISTE_SIFRA varchar(15),
    PONUDA_STAVKA_CID int,
    NARUDZBA_STAVKA_CID int,
    IMPORT_ID varchar(50),
    REPLICATION_ID uniqueidentifier,
    PARENT_REPLICATION_ID uniqueidentifier,
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime
);

CREATE TABLE KASA_ZAG (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    BROJ bigint,
    BLAGAJNA int,
    DATUM datetime,
    PLACANJE_A_CID int,
    PLACANJE_A_SIFRA varchar(15),
    PLACANJE_A_IZNOS_BRUTO decimal(14,2),
    PLACANJE_A_POPUST decimal(6,2),
    PLACANJE_A_IZNOS decimal(14,2),
    PLACANJE_B_CID int,
    PLACANJE_B_SIFRA varchar(15),
    PLACANJE_B_IZNOS decimal(14,2),
    PLACANJE_B_POPUST decimal(6,2),
    PLACANJE_B_IZNOS_BRUTO decimal(14,2),
    PLACANJE_C_CID int,
    PLACANJE_C_SIFRA varchar(15),
    PLACANJE_C_IZNOS_BRUTO decimal(14,2),
    PLACANJE_C_POPUST decimal(6,2),
    PLACANJE_C_IZNOS decimal(14,2),
    IZNOS_RACUNA decimal(14,2),
    PLACANJE_POPUST decimal(14,2),
    UKUPNO decimal(14,2),
    VRSTA_PRODAJE varchar(15),
    VRSTA_RACUNA int,
    R1R2_RACUN bit,
    PUTOVNICA varchar(50),
    BROJ_STOLA int,
    PARTNER_CID int,
    PARTNER varchar(15),
    PARTNER_NAZIV varchar(50),
    PARTNER_ADRESA varchar(50),
    PARTNER_KVART varchar(50),
    PARTNER_POSTA varchar(15),
    PARTNER_MJESTO varchar(50),
    PARTNER_ZUPANIJA varchar(50),
    PARTNER_DRZAVA varchar(50),
    PARTNER_MB varchar(13),
    PARTNER_OIB varchar(11),
    PARTNER_PDVID varchar(15),
    NARUDZBA varchar(50),
    NAPOMENA text,
    DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM datetime,
    DATUM_FISKALIZACIJE datetime,
    ZASTITNI_KOD varchar(32),
    JIR varchar(36),
    OPERATER varchar(50),
    VRIJEME_IZDAVANJA datetime,
    OPERATER_PREZIME_IME varchar(50),
    ZATVOREN bit,
    STATUS bit,
    STATUSR bit,
    JEDINICA int,
    ZAPISNIK_CID int,
    TEMELJ_CID int,
    IMPORT_ID varchar(50),
    REPLICATION_ID uniqueidentifier,
    PLACE_STA_CID int,
    SERIJSKI_BROJ varchar(30),
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime
);

CREATE TABLE KOMERCIJALISTI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    KOMERCIJALIST varchar(50)
);

CREATE TABLE KOMITENTI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    KOMITENTID int,
    KOMITENT varchar(50),
    NEAKTIVAN bit,
    VALUTA varchar(3),
    POCETAK_FISKALIZACIJE datetime,
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime
);

CREATE TABLE KOMITENTIGODINE (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    KOMITENTID int,
    KOMITENT varchar(50),
    KOMITENT_2 varchar(50),
    GODINA int,
    DATABASENAME varchar(50),
    NEAKTIVAN bit,
    VRSTA_SUBJEKTA varchar(20),
    MB varchar(13),
    POREZNI_BROJ varchar(13),
    OIB varchar(11),
    OVLASTENA_OSOBA varchar(50),
    DJELATNOST varchar(200),
    SIFRA_DJELATNOSTI varchar(10),
    REGBROJMIO varchar(15),
    REGBROJZO varchar(15),
    VLASNISTVO int,
    R1R2 int,
    SIFRA_OPCINE varchar(15),
    NAZIV_OPCINE varchar(50),
    SIFRA_ZUPANIJE varchar(15),
    ZUPANIJA varchar(50),
    SIFRA_IPU varchar(15),
    NAZIV_IPU varchar(50),
    REGOS_SIFRA_OBVEZNIKA varchar(2),
    ULICA varchar(30),
    MJESTO varchar(50),
    POSTA varchar(5),
    NAZIV_DRZAVE varchar(50),
    DRZAVA_KOD2 varchar(2),
    DRZAVA_KOD3 varchar(3),
    DRZAVA_CARINSKI_KOD varchar(3),
    TELEFON varchar(50),
    REKLAMTEL varchar(50),
    REKLAMOSOB varchar(50),
    FAX varchar(50),
    MOBITEL varchar(50),
    WWW varchar(50),
    E_MAIL varchar(50),
    BANKA varchar(50),
    BANKA_ULICA varchar(50),
    BANKA_MJESTO varchar(50),
    BANKA_POSTA varchar(50),
    BANKA_BIC varchar(15),
    POSLOVNI_RACUN varchar(50),
    BANKA_2 varchar(50),
    BANKA_2_ULICA varchar(50),
    BANKA_2_MJESTO varchar(50),
    BANKA_2_POSTA varchar(50),
    BANKA_2_BIC varchar(15),
    POSLOVNI_RACUN_2 varchar(50),
    BANKA_3 varchar(50),
    BANKA_3_ULICA varchar(50),
    BANKA_3_MJESTO varchar(50),
    BANKA_3_POSTA varchar(50),
    BANKA_3_BIC varchar(15),
    POSLOVNI_RACUN_3 varchar(50),
    KNJIZENJEUNAPRIJED int,
    KNJIZENJEUNATRAG int,
    LOGOTIP image,
    KONTNI_PLAN varchar(15),
    DATUMPG_OD datetime,
    DATUMPG_DO datetime,
    EDOK_NAZIV varchar(50),
    EDOK_NAZIV_2 varchar(50),
    EDOK_MB varchar(13),
    EDOK_OIB varchar(11),
    EDOK_ULICA varchar(30),
    EDOK_POSTA varchar(5),
    EDOK_MJESTO varchar(50),
    EDOK_TELEFON varchar(50),
    EDOK_FAX varchar(50),
    EDOK_WWW varchar(50),
    EDOK_E_MAIL varchar(50),
    EDOK_KONTAKT varchar(50),
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime
);

CREATE TABLE KONTA (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    OPIS varchar(200)
);

CREATE TABLE KVARTOVI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    NAZIV varchar(50)
);

CREATE TABLE LAGER (
    ARTIKL_CID int,
    GODINA int,
    JEDINICA int,
    LOKACIJA varchar(15),
    SKLADISTE_CID int
);

CREATE TABLE MJESTA (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    KOD varchar(15),
    NAZIV varchar(50),
    ZUPANIJA_CID int
);

CREATE TABLE MT (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    OPIS varchar(50)
);

CREATE TABLE NAKNADE_PLACA (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    SIFRA varchar(15),
    NAZIV varchar(50),
    NALOG_ZA_PLACANJE int,
    OSLOBODJENO_POSEBNOG_POREZA bit,
    KOEFICIJENT_DOHOTKA decimal(9,4),
    BRUTO_NETO varchar(5),
    MINULI_RAD bit,
    M4P varchar(3),
    VRSTA_PLACE varchar(50),
    REGOS_OSNOVAOSIGURANJA_CID int,
    REGOS_OSNOVAOSIGURANJA_SIFRA varchar(2),
    REGOS_OSNOVAOSIGURANJA_OPIS varchar(500),
    IDD_KOLONA int,
    ID1_KOLONA int,
    UMANJENJE_PRIMITKA decimal(12,2),
    PAUSALNI_IZDATAK decimal(12,2),
    KONTO_OBVEZE_CID int,
    KONTO_OBVEZE varchar(15),
    KONTO_OBVEZE_OPIS varchar(200),
    KONTO_TROSKA_CID int,
    KONTO_TROSKA varchar(15),
    KONTO_TROSKA_OPIS varchar(200),
    ER1 bit,
    JOPPD_PRIMICI_SIFRA varchar(15),
    JOPPD_STJECATELJ_PRIMITKA_SIFRA varchar(15),
    JOPPD_OPCINA_RADA bit,
    JOPPD_OZNAKA_MJESECA varchar(15),
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime
);

CREATE TABLE NARUDZBE_STA (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    PARENT_CID int
);

CREATE TABLE NARUDZBE_ZAG (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    BROJ int
);

CREATE TABLE OBRADE_RACUN_VIEW (
    RACUN_STAVKA_CID int
);

CREATE TABLE OPCINE (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    ZUPANIJA_CID int,
    PRIREZ decimal(5,2)
);

CREATE TABLE OTPREME (
    CID INT IDENTITY(1,1) PRIMARY KEY
);

CREATE TABLE PARITETI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    NAZIV varchar(50)
);

CREATE TABLE PARTNERI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    SIFRA varchar(15),
    NAZIV varchar(50),
    NAZIV2 varchar(50),
    AKTIVAN bit,
    CLAN_GRUPACIJE bit,
    MB varchar(13),
    OIB varchar(11),
    PDVID varchar(15),
    GLN varchar(15),
    R1R2 int,
    STRANAC bit,
    PRAVNI_SUBJEKT varchar(50),
    ADRESA varchar(50),
    KVART_CID int,
    KVART_NAZIV varchar(50),
    MJESTO_CID int,
    MJESTO varchar(50),
    TELEFON varchar(50),
    MOBITEL varchar(50),
    FAX varchar(50),
    ZIRO varchar(50),
    BANKA_CID int,
    BANKA_SIFRA varchar(15),
    BANKA varchar(50),
    KONTAKT varchar(50),
    EMAIL varchar(50),
    WWW varchar(50),
    RABAT decimal(5,2),
    MINMARZA decimal(9,2),
    MATRICA_AKTIVNA bit,
    ODGODA int,
    DOZVOLA_KASNJENJA int,
    LIMIT_PLACANJA decimal(12,2),
    TUZENA bit,
    POREZNA_VRSTA int,
    PARENT_PARTNERI_CID int,
    PARENT_PARTNERI_SIFRA varchar(15),
    KOMERCIJALIST_CID int,
    KOMERCIJALIST_SIFRA varchar(15),
    NAPOMENA text,
    EKSTERNA_SIFRA varchar(15),
    KREDITOR bit,
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime,
    ODGODA_NABAVA int,
    CJENIK_U_BODOVIMA bit,
    STRVALUTA varchar(3)
);

CREATE TABLE PAUSALI_VIEW (
    PARTNER_CID int,
    PAUSAL decimal(12,2),
    PAUSALA bit
);

CREATE TABLE PLACANJA (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    SIFRA varchar(15)
);

CREATE TABLE PODGRUPE (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    GRUPA_CID int,
    NAZIV varchar(50),
    SIFRA varchar(15)
);

CREATE TABLE POREZI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    SIFRA varchar(15),
    NAZIV varchar(50),
    STOPA decimal(14,6),
    IZNOS decimal(14,6),
    VRSTA varchar(50),
    DATUMDO datetime,
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime
);

CREATE TABLE POREZI_DOPRINOSI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    MIOI decimal(5,2),
    MIOII decimal(5,2),
    ZO decimal(5,2),
    POREZ decimal(5,2),
    NAZIV varchar(50)
);

CREATE TABLE PRNALOZI_ZAG (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    BROJ int
);

CREATE TABLE RADNICI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    SIFRA varchar(15),
    IME varchar(50),
    PREZIME varchar(50),
    MBG varchar(13),
    OIB varchar(11),
    RADNO_MJESTO varchar(50),
    OSOBNI_BROJ_OSIGURANIKA varchar(15),
    HZZO_BROJ varchar(50),
    SPREMA_CID int,
    SPREMA_OZNAKA varchar(3),
    MT_CID int,
    MT_SIFRA varchar(15),
    MT_OPIS varchar(50),
    ADRESA varchar(50),
    OPCINA_STAN_CID int,
    OPCINA_STAN_SIFRA varchar(15),
    OPCINA_STAN_NAZIV varchar(50),
    MJESTO_STAN_CID int,
    MJESTO_STAN_KOD varchar(15),
    MJESTO_STAN_NAZIV varchar(50),
    OPCINA_RADA_CID int,
    OPCINA_RADA_SIFRA varchar(15),
    OPCINA_RADA_NAZIV varchar(50),
    POREZNA_UPRAVA_CID int,
    POREZNA_UPRAVA_NAZIV varchar(50),
    POREZNA_UPRAVA_SIFRA varchar(15),
    ZUPANIJA_CID int,
    ZUPANIJA_NAZIV varchar(50),
    ZUPANIJA_SIFRA varchar(15),
    TELEFON varchar(50),
    MOBITEL varchar(50),
    EMAIL varchar(50),
    NAZIV_ALT varchar(50),
    ADRESA_ALT varchar(50),
    MJESTO_ALT_CID int,
    MJESTO_ALT_KOD varchar(15),
    MJESTO_ALT_NAZIV varchar(50),
    INDEKS_OSOBNOG_ODBITKA decimal(9,2),
    IDENTIFIKATOR_IP int,
    KOEFICIJENT_SATA decimal(9,4),
    BANKA_CID int,
    BANKA_SIFRA varchar(15),
    SIFRA_KOMITENTA_U_BANCI varchar(15),
    TEKUCI_RACUN varchar(50),
    OVRHA_BANKA_CID int,
    OVRHA_BANKA_SIFRA varchar(15),
    OVRHA_TEKUCI_RACUN varchar(50),
    ZIRO_RACUN varchar(50),
    POJEDINACNI_VIRMAN bit,
    REGOS_INVALIDNOST_CID int,
    REGOS_INVALIDNOST_SIFRA varchar(1),
    REGOS_INVALIDNOST_OPIS varchar(500),
    REGOS_ZDRAVSTVO_CID int,
    REGOS_ZDRAVSTVO_SIFRA varchar(1),
    REGOS_ZDRAVSTVO_OPIS varchar(500),
    REGOS_STAZ_CID int,
    REGOS_STAZ_SIFRA varchar(1),
    REGOS_STAZ_OPIS varchar(500),
    GODINA_STAZA int,
    MJESECI_RADA int,
    DANA_STAZA int,
    PD_HONORARI_CID int,
    PD_PLACE_CID int,
    PD_UGOVORI_CID int,
    PD_PLACE_NAZIV varchar(50),
    PD_HONORARI_NAZIV varchar(50),
    PD_UGOVORI_NAZIV varchar(50),
    POSEBAN_STATUS varchar(50),
    SATI_U_DANU decimal(5,2),
    PREMIJA_ZIVOTNO decimal(12,2),
    PREMIJA_ZDRAVSTVO decimal(12,2),
    PREMIJA_MIO decimal(12,2),
    ZANIMANJE varchar(50),
    IME_OCA varchar(50),
    IME_MAJKE varchar(50),
    SPOL varchar(50),
    DATUM_RODJENJA datetime,
    MJESTO_RODJENJA varchar(50),
    OPCINA_RODJENJA_CID int,
    OPCINA_RODJENJA_SIFRA varchar(15),
    OPCINA_RODJENJA_NAZIV varchar(50),
    RADNO_VRIJEME varchar(50),
    RADNA_KNJIZICA_SERIJSKI_BROJ varchar(50),
    RADNA_KNJIZICA_REG_BROJ varchar(50),
    OPCINA_RADNA_KNJIZICA_CID int,
    OPCINA_RADNA_KNJIZICA_NAZIV varchar(50),
    ERV bit,
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime,
    SLIKA image
);

CREATE TABLE REGOS_INVALIDNOSTI (
    CID INT IDENTITY(1,1) PRIMARY KEY
);

CREATE TABLE REGOS_OSNOVAOSIGURANJA (
    CID INT IDENTITY(1,1) PRIMARY KEY
);

CREATE TABLE REGOS_STAZ (
    CID INT IDENTITY(1,1) PRIMARY KEY
);

CREATE TABLE REGOS_ZDRAVSTVO (
    CID INT IDENTITY(1,1) PRIMARY KEY
);

CREATE TABLE SKLADISTA (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    SIFRA varchar(15),
    NAZIV varchar(50)
);

CREATE TABLE STRUCNE_SPREME (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    KOEFICIJENT decimal(9,4)
);

CREATE TABLE TIPOVI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    OPIS varchar(50)
);

CREATE TABLE VPIZLAZI_STA (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    PARENT_CID int,
    ARTIKL_CID int,
    ARTIKL_SIFRA varchar(15),
    ARTIKL_BARCODE varchar(15),
    ARTIKL_KATBROJ varchar(15),
    ARTIKL_NAZIV varchar(50),
    ARTIKL_OPIS text,
    ARTIKL_MJERA_U_VPMJERI decimal(14,6),
    ARTIKL_MJERA varchar(15),
    ARTIKL_VPMJERA varchar(15),
    KOLICINA decimal(14,5),
    SERIJSKI_BROJ varchar(30),
    REZERVACIJA bit,
    FPCBOD decimal(16,6),
    CIJENA decimal(16,6),
    CIJENA_BOD decimal(16,6),
    FPC decimal(16,6),
    FPW decimal(14,2),
    RABAT_A decimal(5,2),
    RABAT_A_KOMAD decimal(14,6),
    RABAT_A_IZNOS decimal(14,2),
    RABAT_B decimal(5,2),
    RABAT_B_KOMAD decimal(14,6),
    RABAT_B_IZNOS decimal(14,2),
    PC decimal(16,6),
    PW decimal(14,2),
    PDV_CID int,
    PDV_SIFRA varchar(15),
    PDV_STOPA decimal(14,6),
    POVRATNA_NAKNADA decimal(12,2),
    SKLADISTE_CID int,
    SKLADISTE_SIFRA varchar(15),
    ISPISANO bit,
    PONUDA_STAVKA_CID int,
    NARUDZBA_STAVKA_CID int,
    SLIKA image,
    SLIKA_IZBOR varchar(15),
    IMPORT_ID varchar(50),
    REPLICATION_ID uniqueidentifier,
    PARENT_REPLICATION_ID uniqueidentifier,
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime
);

CREATE TABLE VPIZLAZI_STA_PONUDAREALIZACIJA (
    KOLICINA decimal(16,6),
    PONUDA_STAVKA_CID int
);

CREATE TABLE VPIZLAZI_STA_REZERVACIJAVIEW (
    PARENT_CID int,
    POSTOJI bit
);

CREATE TABLE VPIZLAZI_STA_SUMVIEW (
    FPW decimal(14,2),
    RABAT_A_IZNOS decimal(14,2),
    RABAT_B_IZNOS decimal(14,2),
    PW decimal(14,2),
    PDV_IZNOS decimal(14,2),
    MPW decimal(14,2),
    PARENT_CID int
);

CREATE TABLE VPIZLAZI_ZAG (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    PARTNER_CID int,
    JEDINICA int,
    DATUM datetime,
    TIPDOKUMENTA varchar(3),
    TEMELJ_CID int,
    BROJ int,
    TIP_CID int,
    TIP varchar(15),
    BROJ_TIP int,
    DATUM_OTPREME datetime,
    VALUTA datetime,
    PARTNER varchar(15),
    IRA_CID int,
    PARTNER_STRANAC bit,
    MT_CID int,
    MT_SIFRA varchar(15),
    STRVALUTA varchar(3),
    TECAJ decimal(12,6),
    NARUDZBA varchar(50),
    NAPOMENA text,
    KOMENTAR text,
    PLACANJE_CID int,
    PLACANJE varchar(15),
    PLACANJE_NAZIV varchar(50),
    OTPREMA_CID int,
    OTPREMA varchar(15),
    OTPREMA_NAZIV varchar(50),
    DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM datetime,
    DATUM_FISKALIZACIJE datetime,
    ZASTITNI_KOD varchar(32),
    JIR varchar(36),
    OPERATER varchar(50),
    VRIJEME_IZDAVANJA datetime,
    STATUS bit,
    STATUSR bit,
    POREZNA_VRSTA int,
    ZAPISNIK_CID int,
    VRSTA_PRODAJE varchar(15),
    VRSTA_RACUNA int,
    ODJAVA bit,
    PRIMARNO_SKLADISTE_CID int,
    PRIMARNO_SKLADISTE_SIFRA varchar(15),
    KOMERCIJALIST_CID int,
    KOMERCIJALIST_SIFRA varchar(15),
    REPLICATION_ID uniqueidentifier,
    IMPORT_ID varchar(50),
    DOSTAVA_NASLOV varchar(50),
    FAKTURIRANJE_MATICNOM_PARTNERU bit,
    RN_CID int,
    MODEL varchar(4),
    POZIVNABROJ varchar(50),
    PARITET_CID int,
    PARITET varchar(15),
    USERCREATED varchar(50),
    DATECREATED datetime,
    USERMODIFIED varchar(50),
    DATEMODIFIED datetime
);

CREATE TABLE VPIZLAZI_ZAG_PONUDAREALIZACIJA (
    PARENT_CID int,
    REALIZIRANO bit
);

CREATE TABLE ZUPANIJE (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    DRZAVA_CID int,
    NAZIV varchar(50)
);
