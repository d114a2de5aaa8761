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
