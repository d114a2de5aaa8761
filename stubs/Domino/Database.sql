-- Rows the Domino ERP's database holds for the example hand-over in stubs/Domino, so that the
-- screens that read the database find something when started by hand. The SQL Server stand-in runs
-- this script after src/DominoSchema.sql and stubs/SqlServer/procedures.sql for every new catalog:
--   mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe 14330 /tmp/domino-sql src/DominoSchema.sql stubs/SqlServer/procedures.sql stubs/Domino/Database.sql
-- Every catalog gets all rows; the KOMITENTIGODINE rows name the year catalogs /SQLDB=AlroRen0012024,
-- LanveMex0012024 and VelveLor0012024 (read from the company catalogs AlroRen, LanveMex, VelveLor).
-- Columns that the typed DataSets do not allow to be null hold a value, as the ERP's rows do.
-- Dates are written in full (yyyy-MM-dd HH:mm:ss.fff), the form in which the stand-in keeps and compares them.

-- TelroFen (TelroFen/Racuni.xml): articles A100 and B200 are CID 1 and 2; the partner with OIB
-- 12345678903 is known, the other two are added on loading.
-- SyneliaKasa (stubs/SyneliaService/racuni.xml): articles A1-A3 with PP tax PP0; X9 is missing.
INSERT INTO ARTIKLI (SIFRA, NAZIV, NAZIV_SKRACENI, AKTIVAN, CJENIK, UGO_AKTIVAN, SERIJSKI_BROJ, MJERA, VRSTA, PDV_SIFRA, PDVUG_SIFRA,
    PP_SIFRA, TROSARINA_SIFRA, RABAT, MINMARZA, POPUST, KATBROJ, KATNAZIV, BARCODE, BARCODE_EXPANDED, CUSTOM_SIFRA, OSTALI_PODACI,
    TARIFA_SIFRA, VPMJERA, TRMJERA, MJERA_U_VPMJERI, MJERA_U_TRMJERI, AMBALAZA_SIFRA, AMBALAZA_MPC, TEZINA_BRUTO, TEZINA_NETO, DUZINA,
    SIRINA, VISINA, VOLUMEN, DOD_OPIS, WEB_OPIS, WEB_AKTIVAN, UPUTA, DEKLARACIJA, JAMSTVO, JAMSTVENI_ROK, SERVISNI_INTERVAL,
    DRZAVA_NAZIV, KONTO_OBRADE, IMPORT_NC, IMPORT_VPC, IMPORT_VPCBOD, IMPORT_MPC, FIKSNA_MPC, TRZISNA_INSPEKCIJA,
    SANITARNA_INSPEKCIJA, MASAMJERA, KNUP_VEZA, ILUX_VEZA, PPMIPO_VEZA, KEUB_VEZA, VAGANJE, USERCREATED, DATECREATED, USERMODIFIED,
    DATEMODIFIED) VALUES
    ('A100', 'Vijak M8', 'Vijak M8', 1, 1, 0, 0, 'kom', 'R', 'PDV25', '', 'PP0', '', 0, 0, 0, '', '', '3850000000100', '', '', '',
     '', 'kom', 'kom', 1, 1, '', 0, 0, 0, 0, 0, 0, 0, '', '', 0, '', '', '', 0, 0, '', '', 0, 0, 0, 0, 0, 0, 0, '', '', '', '', '', 0,
     'SYSTEM', '2024-01-01 00:00:00.000', '', '2024-01-01 00:00:00.000'),
    ('B200', 'Matica M8', 'Matica M8', 1, 1, 0, 0, 'kom', 'R', 'PDV25', '', 'PP0', '', 0, 0, 0, '', '', '3850000000200', '', '', '',
     '', 'kom', 'kom', 1, 1, '', 0, 0, 0, 0, 0, 0, 0, '', '', 0, '', '', '', 0, 0, '', '', 0, 0, 0, 0, 0, 0, 0, '', '', '', '', '', 0,
     'SYSTEM', '2024-01-01 00:00:00.000', '', '2024-01-01 00:00:00.000'),
    ('A1', 'Artikl A1', 'Art A1', 1, 1, 0, 0, 'kom', 'R', 'PDV25', '', 'PP0', '', 0, 0, 0, '', '', '3850A1', '', '', '',
     '', 'pak', 'kom', 6, 1, '', 0, 0, 0, 0, 0, 0, 0, '', '', 0, '', '', '', 0, 0, '', '', 0, 0, 0, 0, 0, 0, 0, '', '', '', '', '', 0,
     'SYSTEM', '2013-01-01 00:00:00.000', '', '2013-01-01 00:00:00.000'),
    ('A2', 'Artikl A2', 'Art A2', 1, 1, 0, 0, 'kom', 'R', 'PDV25', '', 'PP0', '', 0, 0, 0, '', '', '3850A2', '', '', '',
     '', 'pak', 'kom', 6, 1, '', 0, 0, 0, 0, 0, 0, 0, '', '', 0, '', '', '', 0, 0, '', '', 0, 0, 0, 0, 0, 0, 0, '', '', '', '', '', 0,
     'SYSTEM', '2013-01-01 00:00:00.000', '', '2013-01-01 00:00:00.000'),
    ('A3', 'Artikl A3', 'Art A3', 1, 1, 0, 0, 'kom', 'R', 'PDV25', '', 'PP0', '', 0, 0, 0, '', '', '3850A3', '', '', '',
     '', 'pak', 'kom', 6, 1, '', 0, 0, 0, 0, 0, 0, 0, '', '', 0, '', '', '', 0, 0, '', '', 0, 0, 0, 0, 0, 0, 0, '', '', '', '', '', 0,
     'SYSTEM', '2013-01-01 00:00:00.000', '', '2013-01-01 00:00:00.000');

-- TelroFen's known partner; also the known partner of the CRM invoices below (LanveMex, VelveLor).
INSERT INTO PARTNERI (SIFRA, NAZIV, NAZIV2, AKTIVAN, CLAN_GRUPACIJE, MB, OIB, PDVID, GLN, R1R2, STRANAC, PRAVNI_SUBJEKT, ADRESA,
    MJESTO, TELEFON, MOBITEL, FAX, ZIRO, BANKA_SIFRA, BANKA, KONTAKT, EMAIL, WWW, RABAT, MINMARZA, MATRICA_AKTIVNA, ODGODA,
    ODGODA_NABAVA, DOZVOLA_KASNJENJA, LIMIT_PLACANJA, TUZENA, POREZNA_VRSTA, PARENT_PARTNERI_SIFRA, KOMERCIJALIST_SIFRA, NAPOMENA,
    EKSTERNA_SIFRA, KREDITOR, CJENIK_U_BODOVIMA, STRVALUTA, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED) VALUES
    ('41', 'Lipa d.d.', '', 1, 0, '', '12345678903', 'HR12345678903', '', 1, 0, 'Pravna osoba', 'Ilica 10',
     'Zagreb', '01 555 0101', '', '', '', '', '', '', 'ured@lipa.example', '', 0, 0, 0, 0,
     0, 0, 0, 0, 1, '', '', '',
     '', 0, 0, 'EUR', 'SYSTEM', '2024-01-01 00:00:00.000', '', '2024-01-01 00:00:00.000');

-- SyneliaKasa: the receipts' tax, payment and warehouse codes (PDV25 is CID 1, PP0 CID 2).
INSERT INTO POREZI (SIFRA, NAZIV, STOPA, IZNOS, VRSTA, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED) VALUES
    ('PDV25', 'PDV 25%', 25, 0, 'PDV', 'SYSTEM', '2013-01-01 00:00:00.000', '', '2013-01-01 00:00:00.000'),
    ('PP0', 'Porez na potrošnju 0%', 0, 0, 'PP', 'SYSTEM', '2013-01-01 00:00:00.000', '', '2013-01-01 00:00:00.000');
INSERT INTO PLACANJA (SIFRA) VALUES ('G'), ('K');
INSERT INTO SKLADISTA (SIFRA) VALUES ('MP1'), ('MP2');

-- AlroRen (/ZAGROW_CID=1): invoice 17 with items at 25 % (one with a deposit per unit) and 13 %.
INSERT INTO VPIZLAZI_ZAG (BROJ, DATUM, VALUTA, VRSTA_RACUNA, STRVALUTA, MODEL, POZIVNABROJ, NAPOMENA, JEDINICA, NARUDZBA) VALUES
    (17, '2024-03-05 00:00:00.000', '2024-04-04 00:00:00.000', 1, 'EUR', 'HR01', '17-2024', 'Isporuka u skladište Zagreb', 1, 'NAR-9');
INSERT INTO VPIZLAZI_STA (PARENT_CID, ARTIKL_SIFRA, ARTIKL_NAZIV, KOLICINA, ARTIKL_MJERA, FPC, RABAT_A, RABAT_B, PC, PW, PDV_SIFRA,
    PDV_STOPA, POVRATNA_NAKNADA) VALUES
    (1, 'A1', 'Čokolada mliječna', 2, 'kom', 10, 10, 0, 9, 18, 'PDV25', 25, 0),
    (1, 'A2', 'Sok jabuka 1L', 6, 'kom', 1.5, 0, 0, 1.5, 9, 'PDV25', 25, 0.07),
    (1, 'A3', 'Kruh', 3, 'kg', 1.2, 0, 0, 1.2, 3.6, 'PDV13', 13, 0);

-- Working periods of the year catalogs, kept in the company catalogs (AlroRen, LanveMex and
-- VelveLor, the last being /SQLDB less its last seven characters).
INSERT INTO KOMITENTIGODINE (KOMITENTID, KOMITENT, KOMITENT_2, GODINA, DATABASENAME, NEAKTIVAN, VRSTA_SUBJEKTA, MB, POREZNI_BROJ,
    OIB, OVLASTENA_OSOBA, DJELATNOST, SIFRA_DJELATNOSTI, REGBROJMIO, REGBROJZO, VLASNISTVO, R1R2, SIFRA_OPCINE, NAZIV_OPCINE,
    SIFRA_ZUPANIJE, ZUPANIJA, SIFRA_IPU, NAZIV_IPU, REGOS_SIFRA_OBVEZNIKA, ULICA, MJESTO, POSTA, NAZIV_DRZAVE, DRZAVA_KOD2,
    DRZAVA_KOD3, DRZAVA_CARINSKI_KOD, TELEFON, REKLAMTEL, REKLAMOSOB, FAX, MOBITEL, WWW, E_MAIL, BANKA, BANKA_ULICA, BANKA_MJESTO,
    BANKA_POSTA, BANKA_BIC, POSLOVNI_RACUN, BANKA_2, BANKA_2_ULICA, BANKA_2_MJESTO, BANKA_2_POSTA, BANKA_2_BIC, POSLOVNI_RACUN_2,
    BANKA_3, BANKA_3_ULICA, BANKA_3_MJESTO, BANKA_3_POSTA, BANKA_3_BIC, POSLOVNI_RACUN_3, KNJIZENJEUNAPRIJED, KNJIZENJEUNATRAG,
    KONTNI_PLAN, DATUMPG_OD, DATUMPG_DO, EDOK_NAZIV, EDOK_NAZIV_2, EDOK_MB, EDOK_OIB, EDOK_ULICA, EDOK_POSTA, EDOK_MJESTO,
    EDOK_TELEFON, EDOK_FAX, EDOK_WWW, EDOK_E_MAIL, EDOK_KONTAKT, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED) VALUES
    (1, 'Alroren d.o.o.', '', 2024, 'AlroRen0012024', 0, '', '', '',
     '12345678901', '', '', '', '', '', 0, 0, '', '',
     '', '', '', '', '', 'Ilica 1', 'Zagreb', '10000', 'Hrvatska', 'HR',
     'HRV', '', '', '', '', '', '', '', '', '', '', '',
     '', '', '', '', '', '', '', '', '',
     '', '', '', '', '', '', 0, 0,
     '', '2024-01-01 00:00:00.000', '2024-12-31 00:00:00.000', '', '', '', '', '', '', '',
     '', '', '', '', '', 'SYSTEM', '2024-01-01 00:00:00.000', '', '2024-01-01 00:00:00.000');
INSERT INTO KOMITENTIGODINE (KOMITENTID, KOMITENT, GODINA, DATABASENAME, DATUMPG_OD, DATUMPG_DO) VALUES
    (2, 'LanveMex d.o.o.', 2024, 'LanveMex0012024', '2023-10-01 00:00:00.000', '2024-09-30 00:00:00.000'),
    (3, 'VelveLor d.o.o.', 2024, 'VelveLor0012024', '2024-01-01 00:00:00.000', '2024-12-31 00:00:00.000');

-- Invoices the CRM hands to IMPORT_IRA_TOL, IMPORT_URA_TOL and IMPORT_IRA_VELVELOR: partner 41 is
-- known, 105 (shop 1), 4K-102 (shop 7; 102 for VelveLor) and 701 (received) are not.
INSERT INTO CRM_RACUNI (KNJIGA, LOC_ID, BROJ, DATUM, PARTNER_ID, PARTNER_NAZIV, PARTNER_OIB, IZNOS) VALUES
    ('IRA', 1, 'R1-1', '2024-02-01 00:00:00.000', '41', 'Lipa d.d.', '12345678903', 125),
    ('IRA', 1, 'R1-2', '2024-02-15 00:00:00.000', '105', 'Kupac 105', '98765432106', 250),
    ('IRA', 7, 'R7-1', '2024-03-10 00:00:00.000', '102', 'Kupac 102', '11111111118', 80),
    ('URA', 1, 'U-1', '2024-02-05 00:00:00.000', '41', 'Lipa d.d.', '12345678903', 400),
    ('URA', 1, 'U-2', '2024-02-20 00:00:00.000', '701', 'Dobavljač 701', '22222222226', 60);

-- Galsalio (Galsalio/Place.xls): employees 101 and 102 and the sheet's pay types.
INSERT INTO RADNICI (SIFRA, IME, PREZIME, KOEFICIJENT_SATA) VALUES
    ('101', 'Ana', 'Horvat', 1.2),
    ('102', 'Ivo', 'Kovač', 1);
INSERT INTO NAKNADE_PLACA (SIFRA, NAZIV, NALOG_ZA_PLACANJE, OSLOBODJENO_POSEBNOG_POREZA, KOEFICIJENT_DOHOTKA, BRUTO_NETO, MINULI_RAD,
    M4P, VRSTA_PLACE, REGOS_OSNOVAOSIGURANJA_SIFRA, REGOS_OSNOVAOSIGURANJA_OPIS, IDD_KOLONA, ID1_KOLONA, UMANJENJE_PRIMITKA,
    PAUSALNI_IZDATAK, KONTO_OBVEZE, KONTO_OBVEZE_OPIS, KONTO_TROSKA, KONTO_TROSKA_OPIS, ER1, JOPPD_PRIMICI_SIFRA,
    JOPPD_STJECATELJ_PRIMITKA_SIFRA, JOPPD_OPCINA_RADA, JOPPD_OZNAKA_MJESECA, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED) VALUES
    ('100', 'Redovni rad', 1, 0, 1.5, 'BRUTO', 1, '1', 'Plaća', '', '', 1, 1, 0,
     0, '', '', '', '', 0, '0001', '0001', 1, '0', 'SYSTEM', '2024-01-01 00:00:00.000', '', '2024-01-01 00:00:00.000'),
    ('300', 'Bolovanje', 1, 0, 0.7, 'BRUTO', 1, '1', 'Plaća', '', '', 1, 1, 0,
     0, '', '', '', '', 0, '0001', '0001', 1, '0', 'SYSTEM', '2024-01-01 00:00:00.000', '', '2024-01-01 00:00:00.000'),
    ('400', 'Nagrada', 1, 0, 1, 'BRUTO', 1, '1', 'Plaća', '', '', 1, 1, 0,
     0, '', '', '', '', 0, '0001', '0001', 1, '1', 'SYSTEM', '2024-01-01 00:00:00.000', '', '2024-01-01 00:00:00.000');

-- GalbeLix (GalbeLix/): the distributors that the user pastes from HSM (PURCHASER ID) into
-- GalbeLixZagreb and that the example orders name: D100 a REGOS-verified worker (EKSTERNA_SIFRA 1)
-- paid second income, with the mobile number the SMS buttons of both screens look up; D200 the
-- craftsman (2) of HROBRT_ORD0001.TXT; D300 the company (3) of HRSREGRPO_ORD0001.TXT. MJESTA gives
-- their postal codes (CID 1 and 2); KASA_DrugiDohodak taxes D100 at the rates of its contract
-- (POREZI_DOPRINOSI CID 1) and the surtax of its municipality (OPCINE CID 1).
INSERT INTO MJESTA (KOD, NAZIV) VALUES ('10000', 'Zagreb'), ('21000', 'Split');
INSERT INTO OPCINE (PRIREZ) VALUES (18);
INSERT INTO POREZI_DOPRINOSI (NAZIV, MIOI, MIOII, ZO, POREZ) VALUES ('Drugi dohodak - I. i II. stup', 15, 5, 15, 20);
INSERT INTO PARTNERI (SIFRA, NAZIV, NAZIV2, AKTIVAN, CLAN_GRUPACIJE, MB, OIB, PDVID, GLN, R1R2, STRANAC, PRAVNI_SUBJEKT, ADRESA,
    MJESTO_CID, MJESTO, TELEFON, MOBITEL, FAX, ZIRO, BANKA_SIFRA, BANKA, KONTAKT, EMAIL, WWW, RABAT, MINMARZA, MATRICA_AKTIVNA,
    ODGODA, DOZVOLA_KASNJENJA, LIMIT_PLACANJA, TUZENA, POREZNA_VRSTA, PARENT_PARTNERI_SIFRA, KOMERCIJALIST_SIFRA, NAPOMENA,
    EKSTERNA_SIFRA, KREDITOR, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED) VALUES
    ('D100', 'Ivana Horvat', '', 1, 0, '', '44444444446', '', '', 0, 0, '', 'Ilica 1',
     1, 'Zagreb', '', '+385911111111', '', '', '', '', '', '', '', 0, 0, 0,
     0, 0, 1000000, 0, 13, '', '', '',
     '1', 0, 'SYSTEM', '2025-01-01 00:00:00.000', '', '2025-01-01 00:00:00.000'),
    ('D200', 'Obrt Marić', 'Marko Marić', 1, 0, '', '69400012348', '', '', 0, 0, '', 'Riva 2',
     2, 'Split', '', '', '', '', '', '', '', '', '', 0, 0, 0,
     0, 0, 1000000, 0, 13, '', '', '',
     '2', 0, 'SYSTEM', '2025-01-01 00:00:00.000', '', '2025-01-01 00:00:00.000'),
    ('D300', 'Ana Kovač', '', 1, 0, '', '55555555551', '', '', 0, 0, '', 'Vukovarska 3',
     1, 'Zagreb', '', '', '', '', '', '', '', '', '', 0, 0, 0,
     0, 0, 1000000, 0, 13, '', '', '',
     '3', 0, 'SYSTEM', '2025-01-01 00:00:00.000', '', '2025-01-01 00:00:00.000');
INSERT INTO RADNICI (SIFRA, IME, PREZIME, MBG, OIB, RADNO_MJESTO, OSOBNI_BROJ_OSIGURANIKA, HZZO_BROJ, SPREMA_OZNAKA, MT_SIFRA,
    MT_OPIS, ADRESA, OPCINA_STAN_CID, OPCINA_STAN_SIFRA, OPCINA_STAN_NAZIV, MJESTO_STAN_KOD, MJESTO_STAN_NAZIV, OPCINA_RADA_SIFRA,
    OPCINA_RADA_NAZIV, POREZNA_UPRAVA_NAZIV, POREZNA_UPRAVA_SIFRA, ZUPANIJA_NAZIV, ZUPANIJA_SIFRA, TELEFON, MOBITEL, EMAIL,
    NAZIV_ALT, ADRESA_ALT, MJESTO_ALT_KOD, MJESTO_ALT_NAZIV, INDEKS_OSOBNOG_ODBITKA, IDENTIFIKATOR_IP, KOEFICIJENT_SATA,
    BANKA_SIFRA, SIFRA_KOMITENTA_U_BANCI, TEKUCI_RACUN, OVRHA_BANKA_SIFRA, OVRHA_TEKUCI_RACUN, ZIRO_RACUN, POJEDINACNI_VIRMAN,
    REGOS_INVALIDNOST_SIFRA, REGOS_INVALIDNOST_OPIS, REGOS_ZDRAVSTVO_SIFRA, REGOS_ZDRAVSTVO_OPIS, REGOS_STAZ_SIFRA,
    REGOS_STAZ_OPIS, GODINA_STAZA, MJESECI_RADA, DANA_STAZA, PD_UGOVORI_CID, PD_PLACE_NAZIV, PD_HONORARI_NAZIV,
    PD_UGOVORI_NAZIV, POSEBAN_STATUS, SATI_U_DANU, PREMIJA_ZIVOTNO, PREMIJA_ZDRAVSTVO, PREMIJA_MIO, ZANIMANJE, IME_OCA,
    IME_MAJKE, SPOL, MJESTO_RODJENJA, OPCINA_RODJENJA_SIFRA, OPCINA_RODJENJA_NAZIV, RADNO_VRIJEME,
    RADNA_KNJIZICA_SERIJSKI_BROJ, RADNA_KNJIZICA_REG_BROJ, OPCINA_RADNA_KNJIZICA_NAZIV, ERV, USERCREATED, DATECREATED,
    USERMODIFIED, DATEMODIFIED) VALUES
    ('D100', 'Ivana', 'Horvat', '', '44444444446', '', '', '', '', '',
     '', 'Ilica 1', 1, '', '', '10000', 'Zagreb', '',
     '', '', '', '', '', '', '', '',
     '', '', '', '', 0, 0, 0,
     '', '', '', '', '', '', 0,
     '', '', '', '', '',
     '', 0, 0, 0, 1, '', '',
     'Drugi dohodak - I. i II. stup', '', 0, 0, 0, 0, '', '',
     '', '', '', '', '', '',
     '', 'REGOS_VERIFIED', '', 0, 'SYSTEM', '2025-01-01 00:00:00.000',
     '', '2025-01-01 00:00:00.000');

-- GalbeLixOstali, Slovenija/Srbija KASA "Domino": volume points per unit (VOLUMEN) of A300 of
-- 5YR3001.TXT; the till and invoice lines of the partner's year are summed with them.
INSERT INTO ARTIKLI (SIFRA, NAZIV, NAZIV_SKRACENI, AKTIVAN, CJENIK, UGO_AKTIVAN, SERIJSKI_BROJ, MJERA, VRSTA, PDV_SIFRA, PDVUG_SIFRA,
    PP_SIFRA, TROSARINA_SIFRA, RABAT, MINMARZA, POPUST, KATBROJ, KATNAZIV, BARCODE, BARCODE_EXPANDED, CUSTOM_SIFRA, OSTALI_PODACI,
    TARIFA_SIFRA, VPMJERA, TRMJERA, MJERA_U_VPMJERI, MJERA_U_TRMJERI, AMBALAZA_SIFRA, AMBALAZA_MPC, TEZINA_BRUTO, TEZINA_NETO, DUZINA,
    SIRINA, VISINA, VOLUMEN, DOD_OPIS, WEB_OPIS, WEB_AKTIVAN, UPUTA, DEKLARACIJA, JAMSTVO, JAMSTVENI_ROK, SERVISNI_INTERVAL,
    DRZAVA_NAZIV, KONTO_OBRADE, IMPORT_NC, IMPORT_VPC, IMPORT_VPCBOD, IMPORT_MPC, FIKSNA_MPC, TRZISNA_INSPEKCIJA,
    SANITARNA_INSPEKCIJA, MASAMJERA, KNUP_VEZA, ILUX_VEZA, PPMIPO_VEZA, KEUB_VEZA, VAGANJE, USERCREATED, DATECREATED, USERMODIFIED,
    DATEMODIFIED) VALUES
    ('A300', 'Proteinska pločica', 'Proteinska pločica', 1, 1, 0, 0, 'kom', 'R', 'PDV25', '', 'PP0', '', 0, 0, 0, '', '', '3850000000300', '', '', '',
     '', 'kom', 'kom', 1, 1, '', 0, 0, 0, 0, 0, 0, 10, '', '', 0, '', '', '', 0, 0, '', '', 0, 0, 0, 0, 0, 0, 0, '', '', '', '', '', 0,
     'SYSTEM', '2025-01-01 00:00:00.000', '', '2025-01-01 00:00:00.000');
