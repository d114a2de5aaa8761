-- Stored procedures of the Domino ERP database whose bodies are not in src, written for the SQL
-- Server stand-in from the tables in src/DominoSchema.sql. Pass this script after the schema:
--   mono SqlServer.exe <port> <dataFolder> src/DominoSchema.sql stubs/SqlServer/procedures.sql
-- One procedure per batch; statements end with ";" (see Procedures.vb for what a body may hold).

-- Taxes and contributions on a "drugi dohodak" (second income) of @Bruto paid to the worker whose
-- RADNICI.SIFRA is @Partner: pension insurance MIO I and MIO II and health insurance ZO at the rates
-- of the worker's contract (RADNICI.PD_UGOVORI_CID -> POREZI_DOPRINOSI), income tax on the amount
-- less MIO, surtax (prirez) at the rate of the worker's home municipality (OPCINE) on the tax, and
-- PP_RAZLIKA, the cent that rounding tax and surtax apart loses against rounding them together.
-- A saved till receipt (@Kasa_cid, -1 for none) carries the amount on its SPECID0 line; @Bruto
-- returns the amount used. One row: BRUTO, ZO, MIOI, MIOII, POREZ, PRIREZ, NETO, PP_RAZLIKA, ZAISPLATU.
CREATE PROCEDURE dbo.KASA_DrugiDohodak
    @Partner varchar(15),
    @Bruto decimal(12,2) OUTPUT,
    @Kasa_cid int
AS
BEGIN
    DECLARE @StopaMIOI decimal(5,2), @StopaMIOII decimal(5,2), @StopaZO decimal(5,2), @StopaPoreza decimal(5,2), @StopaPrireza decimal(5,2);
    DECLARE @MIOI decimal(12,2), @MIOII decimal(12,2), @ZO decimal(12,2), @Porez decimal(12,2), @Prirez decimal(12,2), @PP_Razlika decimal(12,2), @Neto decimal(12,2);

    SELECT @Bruto = ISNULL(SUM(IZNOS_STAVKE), @Bruto) FROM KASA_STA WHERE PARENT_CID = @Kasa_cid AND ARTIKL_SIFRA = 'SPECID0';

    SELECT @StopaMIOI = PD.MIOI, @StopaMIOII = PD.MIOII, @StopaZO = PD.ZO, @StopaPoreza = PD.POREZ, @StopaPrireza = O.PRIREZ
    FROM RADNICI R
    JOIN POREZI_DOPRINOSI PD ON PD.CID = R.PD_UGOVORI_CID
    LEFT OUTER JOIN OPCINE O ON O.CID = R.OPCINA_STAN_CID
    WHERE R.SIFRA = @Partner;

    SET @MIOI = ROUND(@Bruto * ISNULL(@StopaMIOI, 0) / 100, 2);
    SET @MIOII = ROUND(@Bruto * ISNULL(@StopaMIOII, 0) / 100, 2);
    SET @ZO = ROUND(@Bruto * ISNULL(@StopaZO, 0) / 100, 2);
    SET @Porez = ROUND((@Bruto - @MIOI - @MIOII) * ISNULL(@StopaPoreza, 0) / 100, 2);
    SET @Prirez = ROUND(@Porez * ISNULL(@StopaPrireza, 0) / 100, 2);
    SET @PP_Razlika = ROUND((@Bruto - @MIOI - @MIOII) * ISNULL(@StopaPoreza, 0) / 100 * (100 + ISNULL(@StopaPrireza, 0)) / 100, 2) - @Porez - @Prirez;
    SET @Neto = @Bruto - @MIOI - @MIOII - @Porez - @Prirez - @PP_Razlika;

    SELECT @Bruto AS BRUTO, @ZO AS ZO, @MIOI AS MIOI, @MIOII AS MIOII, @Porez AS POREZ, @Prirez AS PRIREZ,
           @Neto AS NETO, @PP_Razlika AS PP_RAZLIKA, @Neto AS ZAISPLATU;
    RETURN 0;
END

GO

-- Invoices the clients' CRM system hands to the ERP's import procedures (IMPORT_IRA_TOL,
-- IMPORT_URA_TOL, IMPORT_IRA_VELVELOR): one row per invoice; KNJIGA is IRA (issued) or URA
-- (received), LOC_ID the shop that issued it, PARTNER_ID the partner's number in the CRM.
CREATE TABLE CRM_RACUNI (
    CID INT IDENTITY(1,1) PRIMARY KEY,
    KNJIGA varchar(3),
    LOC_ID int,
    BROJ varchar(50),
    DATUM datetime,
    PARTNER_ID varchar(15),
    PARTNER_NAZIV varchar(50),
    PARTNER_OIB varchar(11),
    IZNOS decimal(14,2)
);
GO

-- Issued invoices of shop @LocID dated in @DatumOd..@DatumDo whose partner, the CRM number behind
-- the shop's prefix @LocPrefix, is not in PARTNERI; each row carries the shop and its MT.
CREATE PROCEDURE dbo.IMPORT_IRA_TOL
    @DatumOd datetime,
    @DatumDo datetime,
    @LocID int,
    @LocPrefix varchar(15),
    @MT varchar(15)
AS
BEGIN
    SELECT r.LOC_ID, @MT AS MT, r.BROJ, r.DATUM, @LocPrefix + r.PARTNER_ID AS PARTNER_SIFRA, r.PARTNER_NAZIV, r.PARTNER_OIB, r.IZNOS
    FROM CRM_RACUNI r
    WHERE r.KNJIGA = 'IRA' AND r.LOC_ID = @LocID AND r.DATUM >= @DatumOd AND r.DATUM <= @DatumDo
      AND NOT EXISTS (SELECT 1 FROM PARTNERI p WHERE p.SIFRA = @LocPrefix + r.PARTNER_ID)
    ORDER BY r.DATUM, r.BROJ;
    RETURN 0;
END
GO

-- Received invoices dated in @DatumOd..@DatumDo whose partner (PARTNERI.SIFRA = the CRM number)
-- is not in PARTNERI.
CREATE PROCEDURE dbo.IMPORT_URA_TOL
    @DatumOd datetime,
    @DatumDo datetime
AS
BEGIN
    SELECT r.BROJ, r.DATUM, r.PARTNER_ID AS PARTNER_SIFRA, r.PARTNER_NAZIV, r.PARTNER_OIB, r.IZNOS
    FROM CRM_RACUNI r
    WHERE r.KNJIGA = 'URA' AND r.DATUM >= @DatumOd AND r.DATUM <= @DatumDo
      AND NOT EXISTS (SELECT 1 FROM PARTNERI p WHERE p.SIFRA = r.PARTNER_ID)
    ORDER BY r.DATUM, r.BROJ;
    RETURN 0;
END
GO

-- Issued invoices dated in @DatumOd..@DatumDo whose partner (PARTNERI.SIFRA = the CRM number) is
-- not in PARTNERI.
CREATE PROCEDURE dbo.IMPORT_IRA_VELVELOR
    @DatumOd datetime,
    @DatumDo datetime
AS
BEGIN
    SELECT r.BROJ, r.DATUM, r.PARTNER_ID AS PARTNER_SIFRA, r.PARTNER_NAZIV, r.PARTNER_OIB, r.IZNOS
    FROM CRM_RACUNI r
    WHERE r.KNJIGA = 'IRA' AND r.DATUM >= @DatumOd AND r.DATUM <= @DatumDo
      AND NOT EXISTS (SELECT 1 FROM PARTNERI p WHERE p.SIFRA = r.PARTNER_ID)
    ORDER BY r.DATUM, r.BROJ;
    RETURN 0;
END

GO

-- ISO 7064 MOD 11,10 check of an OIB: the first ten digits followed by the check digit computed
-- from them, so a valid OIB comes back unchanged; '' for anything but eleven digits.
CREATE PROCEDURE dbo.iso7064
    @OIB varchar(11)
AS
BEGIN
    DECLARE @Ostatak int = 10;
    IF LEN(@OIB) <> 11 OR ISNUMERIC(@OIB) = 0 OR CHARINDEX('.', @OIB) > 0 OR CHARINDEX(',', @OIB) > 0 OR CHARINDEX('-', @OIB) > 0
    BEGIN
        SELECT '' AS OIB;
        RETURN 0;
    END
    SET @Ostatak = (@Ostatak + CAST(SUBSTRING(@OIB, 1, 1) AS int)) % 10; IF @Ostatak = 0 SET @Ostatak = 10; SET @Ostatak = @Ostatak * 2 % 11;
    SET @Ostatak = (@Ostatak + CAST(SUBSTRING(@OIB, 2, 1) AS int)) % 10; IF @Ostatak = 0 SET @Ostatak = 10; SET @Ostatak = @Ostatak * 2 % 11;
    SET @Ostatak = (@Ostatak + CAST(SUBSTRING(@OIB, 3, 1) AS int)) % 10; IF @Ostatak = 0 SET @Ostatak = 10; SET @Ostatak = @Ostatak * 2 % 11;
    SET @Ostatak = (@Ostatak + CAST(SUBSTRING(@OIB, 4, 1) AS int)) % 10; IF @Ostatak = 0 SET @Ostatak = 10; SET @Ostatak = @Ostatak * 2 % 11;
    SET @Ostatak = (@Ostatak + CAST(SUBSTRING(@OIB, 5, 1) AS int)) % 10; IF @Ostatak = 0 SET @Ostatak = 10; SET @Ostatak = @Ostatak * 2 % 11;
    SET @Ostatak = (@Ostatak + CAST(SUBSTRING(@OIB, 6, 1) AS int)) % 10; IF @Ostatak = 0 SET @Ostatak = 10; SET @Ostatak = @Ostatak * 2 % 11;
    SET @Ostatak = (@Ostatak + CAST(SUBSTRING(@OIB, 7, 1) AS int)) % 10; IF @Ostatak = 0 SET @Ostatak = 10; SET @Ostatak = @Ostatak * 2 % 11;
    SET @Ostatak = (@Ostatak + CAST(SUBSTRING(@OIB, 8, 1) AS int)) % 10; IF @Ostatak = 0 SET @Ostatak = 10; SET @Ostatak = @Ostatak * 2 % 11;
    SET @Ostatak = (@Ostatak + CAST(SUBSTRING(@OIB, 9, 1) AS int)) % 10; IF @Ostatak = 0 SET @Ostatak = 10; SET @Ostatak = @Ostatak * 2 % 11;
    SET @Ostatak = (@Ostatak + CAST(SUBSTRING(@OIB, 10, 1) AS int)) % 10; IF @Ostatak = 0 SET @Ostatak = 10; SET @Ostatak = @Ostatak * 2 % 11;
    SELECT SUBSTRING(@OIB, 1, 10) + CAST((11 - @Ostatak) % 10 AS varchar(1)) AS OIB;
    RETURN 0;
END
GO

-- Loads the distributor list file @FileName in @Folder (HRDS_<PC>.txt, written by "Spremi kupca":
-- SIFRA|PREZIME|IME||OIB|pension pillar 1/2/R|type 1/2/3|DS|DS|address|place|postal code|delivery
-- address|place|postal code|trade name|) and brings PARTNERI up to it: the name (for a craftsman,
-- type 2, the trade name, with the person in NAZIV2), OIB, address, place and type (EKSTERNA_SIFRA);
-- customers not there yet are added. Type 1 customers, paid as "drugi dohodak", also get their
-- RADNICI row with the contract of their pension pillar; a new worker is not REGOS verified.
CREATE PROCEDURE dbo.TELNEREX_DistributorListUpdater
    @Folder varchar(255),
    @FileName varchar(255)
AS
BEGIN
    DECLARE @Sql varchar(1000);
    DELETE FROM HRDS_UVOZ;
    SET @Sql = 'BULK INSERT HRDS_UVOZ FROM ''' + @Folder + '\' + @FileName + ''' WITH (FIELDTERMINATOR = ''|'', CODEPAGE = ''65001'')';
    EXEC (@Sql);

    UPDATE PARTNERI SET
        NAZIV = (SELECT CASE WHEN H.VRSTA = '2' THEN H.NAZIV_OBRTA ELSE H.IME + ' ' + H.PREZIME END FROM HRDS_UVOZ H WHERE H.SIFRA = PARTNERI.SIFRA),
        NAZIV2 = (SELECT CASE WHEN H.VRSTA = '2' THEN H.IME + ' ' + H.PREZIME ELSE '' END FROM HRDS_UVOZ H WHERE H.SIFRA = PARTNERI.SIFRA),
        OIB = (SELECT H.OIB FROM HRDS_UVOZ H WHERE H.SIFRA = PARTNERI.SIFRA),
        ADRESA = (SELECT H.ADRESA FROM HRDS_UVOZ H WHERE H.SIFRA = PARTNERI.SIFRA),
        MJESTO = (SELECT H.MJESTO FROM HRDS_UVOZ H WHERE H.SIFRA = PARTNERI.SIFRA),
        MJESTO_CID = (SELECT (SELECT MIN(M.CID) FROM MJESTA M WHERE M.KOD = H.POSTA) FROM HRDS_UVOZ H WHERE H.SIFRA = PARTNERI.SIFRA),
        EKSTERNA_SIFRA = (SELECT H.VRSTA FROM HRDS_UVOZ H WHERE H.SIFRA = PARTNERI.SIFRA),
        USERMODIFIED = 'HRDS', DATEMODIFIED = GETDATE()
    WHERE SIFRA IN (SELECT H.SIFRA FROM HRDS_UVOZ H);
    INSERT INTO PARTNERI (SIFRA, NAZIV, NAZIV2, AKTIVAN, CLAN_GRUPACIJE, MB, OIB, PDVID, GLN, R1R2,
        STRANAC, PRAVNI_SUBJEKT, ADRESA, MJESTO_CID, MJESTO, TELEFON, MOBITEL, FAX, ZIRO,
        BANKA_SIFRA, BANKA, KONTAKT, EMAIL, WWW, RABAT, MINMARZA, MATRICA_AKTIVNA, ODGODA,
        DOZVOLA_KASNJENJA, LIMIT_PLACANJA, TUZENA, POREZNA_VRSTA, PARENT_PARTNERI_SIFRA,
        KOMERCIJALIST_SIFRA, NAPOMENA, EKSTERNA_SIFRA, KREDITOR, USERCREATED, DATECREATED,
        USERMODIFIED, DATEMODIFIED)
    SELECT H.SIFRA, CASE WHEN H.VRSTA = '2' THEN H.NAZIV_OBRTA ELSE H.IME + ' ' + H.PREZIME END,
        CASE WHEN H.VRSTA = '2' THEN H.IME + ' ' + H.PREZIME ELSE '' END, 1, 0, '', H.OIB, '', '',
        0, 0, '', H.ADRESA, (SELECT MIN(M.CID) FROM MJESTA M WHERE M.KOD = H.POSTA), H.MJESTO, '',
        '', '', '', '', '', '', '', '', 0, 0, 0, 0, 0, 0, 0, '', '', '', '', H.VRSTA, 0, 'HRDS',
        GETDATE(), 'HRDS', GETDATE()
    FROM HRDS_UVOZ H WHERE H.SIFRA NOT IN (SELECT P.SIFRA FROM PARTNERI P);

    UPDATE RADNICI SET
        IME = (SELECT H.IME FROM HRDS_UVOZ H WHERE H.SIFRA = RADNICI.SIFRA),
        PREZIME = (SELECT H.PREZIME FROM HRDS_UVOZ H WHERE H.SIFRA = RADNICI.SIFRA),
        OIB = (SELECT H.OIB FROM HRDS_UVOZ H WHERE H.SIFRA = RADNICI.SIFRA),
        ADRESA = (SELECT H.ADRESA FROM HRDS_UVOZ H WHERE H.SIFRA = RADNICI.SIFRA),
        MJESTO_STAN_KOD = (SELECT H.POSTA FROM HRDS_UVOZ H WHERE H.SIFRA = RADNICI.SIFRA),
        MJESTO_STAN_NAZIV = (SELECT H.MJESTO FROM HRDS_UVOZ H WHERE H.SIFRA = RADNICI.SIFRA),
        PD_UGOVORI_CID = (SELECT (SELECT MIN(PD.CID) FROM POREZI_DOPRINOSI PD WHERE PD.NAZIV = CASE H.MIROVINSKI_STUP WHEN '1' THEN 'Drugi dohodak - I. stup' WHEN '2' THEN 'Drugi dohodak - I. i II. stup' ELSE 'Drugi dohodak - umirovljenici' END) FROM HRDS_UVOZ H WHERE H.SIFRA = RADNICI.SIFRA),
        PD_UGOVORI_NAZIV = (SELECT CASE H.MIROVINSKI_STUP WHEN '1' THEN 'Drugi dohodak - I. stup' WHEN '2' THEN 'Drugi dohodak - I. i II. stup' ELSE 'Drugi dohodak - umirovljenici' END FROM HRDS_UVOZ H WHERE H.SIFRA = RADNICI.SIFRA),
        USERMODIFIED = 'HRDS', DATEMODIFIED = GETDATE()
    WHERE SIFRA IN (SELECT H.SIFRA FROM HRDS_UVOZ H WHERE H.VRSTA = '1');
    INSERT INTO RADNICI (SIFRA, IME, PREZIME, MBG, OIB, RADNO_MJESTO, OSOBNI_BROJ_OSIGURANIKA,
        HZZO_BROJ, SPREMA_OZNAKA, MT_SIFRA, MT_OPIS, ADRESA, OPCINA_STAN_SIFRA, OPCINA_STAN_NAZIV,
        MJESTO_STAN_KOD, MJESTO_STAN_NAZIV, OPCINA_RADA_SIFRA, OPCINA_RADA_NAZIV,
        POREZNA_UPRAVA_NAZIV, POREZNA_UPRAVA_SIFRA, ZUPANIJA_NAZIV, ZUPANIJA_SIFRA, TELEFON,
        MOBITEL, EMAIL, NAZIV_ALT, ADRESA_ALT, MJESTO_ALT_KOD, MJESTO_ALT_NAZIV,
        INDEKS_OSOBNOG_ODBITKA, IDENTIFIKATOR_IP, KOEFICIJENT_SATA, BANKA_SIFRA,
        SIFRA_KOMITENTA_U_BANCI, TEKUCI_RACUN, OVRHA_BANKA_SIFRA, OVRHA_TEKUCI_RACUN, ZIRO_RACUN,
        POJEDINACNI_VIRMAN, REGOS_INVALIDNOST_SIFRA, REGOS_INVALIDNOST_OPIS, REGOS_ZDRAVSTVO_SIFRA,
        REGOS_ZDRAVSTVO_OPIS, REGOS_STAZ_SIFRA, REGOS_STAZ_OPIS, GODINA_STAZA, MJESECI_RADA,
        DANA_STAZA, PD_UGOVORI_CID, PD_PLACE_NAZIV, PD_HONORARI_NAZIV, PD_UGOVORI_NAZIV,
        POSEBAN_STATUS, SATI_U_DANU, PREMIJA_ZIVOTNO, PREMIJA_ZDRAVSTVO, PREMIJA_MIO, ZANIMANJE,
        IME_OCA, IME_MAJKE, SPOL, MJESTO_RODJENJA, OPCINA_RODJENJA_SIFRA, OPCINA_RODJENJA_NAZIV,
        RADNO_VRIJEME, RADNA_KNJIZICA_SERIJSKI_BROJ, RADNA_KNJIZICA_REG_BROJ,
        OPCINA_RADNA_KNJIZICA_NAZIV, ERV, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED)
    SELECT H.SIFRA, H.IME, H.PREZIME, '', H.OIB, '', '', '', '', '', '', H.ADRESA, '', '', H.POSTA,
        H.MJESTO, '', '', '', '', '', '', '', '', '', '', '', '', '', 0, 0, 0, '', '', '', '', '',
        '', 0, '', '', '', '', '', '', 0, 0, 0,
        (SELECT MIN(PD.CID) FROM POREZI_DOPRINOSI PD WHERE PD.NAZIV = CASE H.MIROVINSKI_STUP WHEN '1' THEN 'Drugi dohodak - I. stup' WHEN '2' THEN 'Drugi dohodak - I. i II. stup' ELSE 'Drugi dohodak - umirovljenici' END),
        '', '',
        CASE H.MIROVINSKI_STUP WHEN '1' THEN 'Drugi dohodak - I. stup' WHEN '2' THEN 'Drugi dohodak - I. i II. stup' ELSE 'Drugi dohodak - umirovljenici' END,
        '', 0, 0, 0, 0, '', '', '', '', '', '', '', '', '', '', '', 0, 'HRDS', GETDATE(), 'HRDS',
        GETDATE()
    FROM HRDS_UVOZ H WHERE H.VRSTA = '1' AND H.SIFRA NOT IN (SELECT R.SIFRA FROM RADNICI R);
    RETURN 0;
END
