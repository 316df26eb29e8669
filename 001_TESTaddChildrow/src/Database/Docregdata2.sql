-- The program's database Docregdata2: its tables, keys and stored procedures, taken from the typed
-- DataSet Docregdata2DataSet, the TableAdapters' SQL and the forms' calls. Run it on a new, empty
-- database. It holds no rows: the first user and werk are added by hand (see the README).
-- GetVerzondenNaarTekeningen2 takes @Datum but does not compare it: its caller sends the date as
-- its list shows it, in the user's own date format.

CREATE TABLE dbo.Bedrijven (
    BedrijvenID int IDENTITY(1,1) NOT NULL,
    Bedrijfsnaam nvarchar(50) NOT NULL,
    Plaats nvarchar(50) NULL,
    Adres nvarchar(50) NULL,
    [Postcode 1] nvarchar(50) NULL,
    Postbus nvarchar(50) NULL,
    [Postcode 2] nvarchar(50) NULL,
    Telefoon nvarchar(15) NULL,
    Fax nvarchar(15) NULL,
    CONSTRAINT PK_Bedrijven PRIMARY KEY (BedrijvenID)
);
GO

CREATE TABLE dbo.Contacten (
    ContactenID int IDENTITY(1,1) NOT NULL,
    Contactpersoon nvarchar(50) NULL,
    BedrijvenID int NOT NULL,
    [Mobiele telefoon] nvarchar(15) NULL,
    [E-mail] nvarchar(MAX) NULL,
    CONSTRAINT PK_Contacten PRIMARY KEY (ContactenID),
    CONSTRAINT FK_Contacten_Bedrijven FOREIGN KEY (BedrijvenID) REFERENCES dbo.Bedrijven (BedrijvenID)
);
GO

CREATE TABLE dbo.Gebruikers (
    GebruikersID int IDENTITY(1,1) NOT NULL,
    Gebruikersnaam nvarchar(50) NOT NULL,
    Wachtwoord nvarchar(10) NOT NULL,
    [E-mail] nvarchar(50) NOT NULL,
    Functie nvarchar(50) NULL,
    CONSTRAINT PK_Gebruikers PRIMARY KEY (GebruikersID)
);
GO

CREATE TABLE dbo.Werken (
    Werknummer nvarchar(20) NOT NULL,
    Werkomschrijving nvarchar(50) NOT NULL,
    Plaats nvarchar(50) NULL,
    Architect nvarchar(50) NULL,
    Constructeur nvarchar(50) NULL
);
GO

CREATE TABLE dbo.Tekeningen (
    TekeningID int IDENTITY(1,1) NOT NULL,
    Naam nvarchar(50) NOT NULL,
    Bladnummer nvarchar(50) NOT NULL,
    BedrijvenID int NOT NULL,
    Werknummer nvarchar(20) NOT NULL,
    Tekenkastnr int NULL,
    CONSTRAINT PK_Tekeningen PRIMARY KEY (TekeningID),
    CONSTRAINT FK_Tekeningen_Bedrijven FOREIGN KEY (BedrijvenID) REFERENCES dbo.Bedrijven (BedrijvenID)
);
GO

CREATE TABLE dbo.Datums (
    DatumID int IDENTITY(1,1) NOT NULL,
    Datum datetime NOT NULL,
    TekeningID int NOT NULL,
    Binnenkomst datetime NOT NULL,
    CONSTRAINT PK_Datums PRIMARY KEY (DatumID),
    CONSTRAINT FK_Datums_Tekeningen FOREIGN KEY (TekeningID) REFERENCES dbo.Tekeningen (TekeningID)
);
GO

CREATE TABLE dbo.Status (
    StatusID int IDENTITY(1,1) NOT NULL,
    StatusNaam nvarchar(50) NOT NULL,
    DatumID int NOT NULL,
    CONSTRAINT PK_Status PRIMARY KEY (StatusID),
    CONSTRAINT FK_Status_Datums FOREIGN KEY (DatumID) REFERENCES dbo.Datums (DatumID)
);
GO

CREATE TABLE dbo.Tekeningenlijst (
    Bedrijfsnaam nvarchar(50) NULL,
    Bladnr nvarchar(20) NULL,
    Naam nvarchar(50) NULL,
    Datum1 nvarchar(15) NULL,
    Datum2 nvarchar(15) NULL,
    Datum3 nvarchar(15) NULL,
    Datum4 nvarchar(15) NULL,
    Datum5 nvarchar(15) NULL,
    Datum6 nvarchar(15) NULL,
    Datum7 nvarchar(15) NULL,
    Datum8 nvarchar(15) NULL,
    Datum9 nvarchar(15) NULL,
    Datum10 nvarchar(15) NULL,
    Status nvarchar(25) NULL,
    Tekenkastnr int NULL
);
GO

CREATE TABLE dbo.Verzonden_Tekeningen (
    Verzonden_ID int IDENTITY(1,1) NOT NULL,
    Werknummer nvarchar(20) NULL,
    VerzendDatum datetime NULL,
    Verzonden_Naar nvarchar(50) NULL,
    Tekening_Bladnummer nvarchar(50) NULL,
    Tekening_Naam nvarchar(50) NULL,
    Tekening_Datum datetime NULL,
    Tekening_Status nvarchar(50) NULL,
    Bestandsnaam_verzendbrief nvarchar(MAX) NULL,
    Retour_gevraagd datetime NULL,
    Retour_binnen datetime NULL,
    CONSTRAINT PK_Verzonden_Tekeningen PRIMARY KEY (Verzonden_ID)
);
GO

CREATE TABLE dbo.Verzonden_Tekeningen2 (
    Verzonden_ID int IDENTITY(1,1) NOT NULL,
    TekeningID int NOT NULL,
    DatumID int NOT NULL,
    StatusID int NOT NULL,
    Verzonden_naar int NOT NULL,
    Verzenddatum datetime NOT NULL,
    Werknummer nvarchar(15) NOT NULL,
    Retour_gevraagd datetime NULL,
    Retour_binnen datetime NULL,
    Bestandsnaam_verzendbrief nvarchar(100) NOT NULL,
    CONSTRAINT PK_Verzonden_Tekeningen2 PRIMARY KEY (Verzonden_ID)
);
GO

CREATE PROCEDURE dbo.Goedgekeurde_gebruiker @gebruikersnaam nvarchar(50), @paswoord nvarchar(50) AS
BEGIN
    SET NOCOUNT ON;
    RETURN (SELECT COUNT(*) FROM dbo.Gebruikers WHERE Gebruikersnaam = @gebruikersnaam AND Wachtwoord = @paswoord);
END
GO

CREATE PROCEDURE dbo.GetInfoTekeningen5 @BedrijvenID int, @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    SELECT TekeningID, Bladnummer, Naam, Tekenkastnr
    FROM dbo.Tekeningen
    WHERE BedrijvenID = @BedrijvenID AND Werknummer = @Werknummer
    ORDER BY Bladnummer;
END
GO

CREATE PROCEDURE dbo.SelectieTekeningBinnenkomst2 @Binnenkomst datetime, @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    SELECT b.Bedrijfsnaam, t.Bladnummer, t.Naam, d.Datum, d.Binnenkomst
    FROM dbo.Datums d
    JOIN dbo.Tekeningen t ON t.TekeningID = d.TekeningID
    JOIN dbo.Bedrijven b ON b.BedrijvenID = t.BedrijvenID
    WHERE t.Werknummer = @Werknummer AND d.Binnenkomst <= @Binnenkomst
    ORDER BY d.Binnenkomst, b.Bedrijfsnaam, t.Bladnummer;
END
GO

CREATE PROCEDURE dbo.Verwijderen_Data_Werk @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM dbo.Verzonden_Tekeningen2 WHERE Werknummer = @Werknummer;
    DELETE FROM dbo.Verzonden_Tekeningen WHERE Werknummer = @Werknummer;
    DELETE FROM dbo.Status WHERE DatumID IN (SELECT d.DatumID FROM dbo.Datums d JOIN dbo.Tekeningen t ON t.TekeningID = d.TekeningID WHERE t.Werknummer = @Werknummer);
    DELETE FROM dbo.Datums WHERE TekeningID IN (SELECT TekeningID FROM dbo.Tekeningen WHERE Werknummer = @Werknummer);
    DELETE FROM dbo.Tekeningen WHERE Werknummer = @Werknummer;
    DELETE FROM dbo.Werken WHERE Werknummer = @Werknummer;
END
GO

CREATE PROCEDURE dbo.Vullen_Tekeningenlijst7 @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM dbo.Tekeningenlijst;
    INSERT INTO dbo.Tekeningenlijst (Bedrijfsnaam, Bladnr, Naam, Datum1, Datum2, Datum3, Datum4, Datum5, Datum6, Datum7, Datum8, Datum9, Datum10, Status, Tekenkastnr)
    SELECT b.Bedrijfsnaam, t.Bladnummer, t.Naam,
        (SELECT CONVERT(nvarchar(10), MIN(d.Datum), 105) FROM dbo.Datums d WHERE d.TekeningID = t.TekeningID AND (SELECT COUNT(*) FROM dbo.Datums e WHERE e.TekeningID = t.TekeningID AND e.Datum < d.Datum) = 0),
        (SELECT CONVERT(nvarchar(10), MIN(d.Datum), 105) FROM dbo.Datums d WHERE d.TekeningID = t.TekeningID AND (SELECT COUNT(*) FROM dbo.Datums e WHERE e.TekeningID = t.TekeningID AND e.Datum < d.Datum) = 1),
        (SELECT CONVERT(nvarchar(10), MIN(d.Datum), 105) FROM dbo.Datums d WHERE d.TekeningID = t.TekeningID AND (SELECT COUNT(*) FROM dbo.Datums e WHERE e.TekeningID = t.TekeningID AND e.Datum < d.Datum) = 2),
        (SELECT CONVERT(nvarchar(10), MIN(d.Datum), 105) FROM dbo.Datums d WHERE d.TekeningID = t.TekeningID AND (SELECT COUNT(*) FROM dbo.Datums e WHERE e.TekeningID = t.TekeningID AND e.Datum < d.Datum) = 3),
        (SELECT CONVERT(nvarchar(10), MIN(d.Datum), 105) FROM dbo.Datums d WHERE d.TekeningID = t.TekeningID AND (SELECT COUNT(*) FROM dbo.Datums e WHERE e.TekeningID = t.TekeningID AND e.Datum < d.Datum) = 4),
        (SELECT CONVERT(nvarchar(10), MIN(d.Datum), 105) FROM dbo.Datums d WHERE d.TekeningID = t.TekeningID AND (SELECT COUNT(*) FROM dbo.Datums e WHERE e.TekeningID = t.TekeningID AND e.Datum < d.Datum) = 5),
        (SELECT CONVERT(nvarchar(10), MIN(d.Datum), 105) FROM dbo.Datums d WHERE d.TekeningID = t.TekeningID AND (SELECT COUNT(*) FROM dbo.Datums e WHERE e.TekeningID = t.TekeningID AND e.Datum < d.Datum) = 6),
        (SELECT CONVERT(nvarchar(10), MIN(d.Datum), 105) FROM dbo.Datums d WHERE d.TekeningID = t.TekeningID AND (SELECT COUNT(*) FROM dbo.Datums e WHERE e.TekeningID = t.TekeningID AND e.Datum < d.Datum) = 7),
        (SELECT CONVERT(nvarchar(10), MIN(d.Datum), 105) FROM dbo.Datums d WHERE d.TekeningID = t.TekeningID AND (SELECT COUNT(*) FROM dbo.Datums e WHERE e.TekeningID = t.TekeningID AND e.Datum < d.Datum) = 8),
        (SELECT CONVERT(nvarchar(10), MIN(d.Datum), 105) FROM dbo.Datums d WHERE d.TekeningID = t.TekeningID AND (SELECT COUNT(*) FROM dbo.Datums e WHERE e.TekeningID = t.TekeningID AND e.Datum < d.Datum) = 9),
        (SELECT s.StatusNaam FROM dbo.Status s WHERE s.StatusID = (SELECT MAX(s2.StatusID) FROM dbo.Status s2 JOIN dbo.Datums d2 ON d2.DatumID = s2.DatumID WHERE d2.TekeningID = t.TekeningID AND d2.Datum = (SELECT MAX(d3.Datum) FROM dbo.Datums d3 WHERE d3.TekeningID = t.TekeningID))),
        t.Tekenkastnr
    FROM dbo.Tekeningen t
    JOIN dbo.Bedrijven b ON b.BedrijvenID = t.BedrijvenID
    WHERE t.Werknummer = @Werknummer;
    SELECT Bedrijfsnaam, Bladnr, Naam, Datum1, Datum2, Datum3, Datum4, Datum5, Datum6, Datum7, Datum8, Datum9, Datum10, Status, Tekenkastnr
    FROM dbo.Tekeningenlijst
    ORDER BY Bedrijfsnaam, Bladnr;
END
GO

CREATE PROCEDURE dbo.Nieuwe_Tekening_Tabel_tekeningen @BedrijvenID int, @Bladnummer nvarchar(50), @Naam nvarchar(50), @Werknummer nvarchar(20), @Tekenkastnr int AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO dbo.Tekeningen (Naam, Bladnummer, BedrijvenID, Werknummer, Tekenkastnr) VALUES (@Naam, @Bladnummer, @BedrijvenID, @Werknummer, @Tekenkastnr);
    SELECT SCOPE_IDENTITY();
END
GO

CREATE PROCEDURE dbo.NieuweDatumNieuweTekening2 @TekeningID int, @Datum datetime, @Binnenkomst datetime AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO dbo.Datums (Datum, TekeningID, Binnenkomst) VALUES (@Datum, @TekeningID, @Binnenkomst);
    SELECT SCOPE_IDENTITY();
END
GO

CREATE PROCEDURE dbo.NieuweDatumTekening2 @TekeningID int, @Datum datetime, @Binnenkomst datetime AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO dbo.Datums (Datum, TekeningID, Binnenkomst) VALUES (@Datum, @TekeningID, @Binnenkomst);
    SELECT SCOPE_IDENTITY();
END
GO

CREATE PROCEDURE dbo.NieuweStatusNieuweTekening @DatumID int, @Statusnaam nvarchar(50) AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO dbo.Status (StatusNaam, DatumID) VALUES (@Statusnaam, @DatumID);
END
GO

CREATE PROCEDURE dbo.GetBladnummerNaamTekening5 @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    SELECT t.BedrijvenID, t.TekeningID, t.Bladnummer, t.Naam, d.Datum, d.DatumID, s.StatusNaam, s.StatusID
    FROM dbo.Tekeningen t
    JOIN dbo.Datums d ON d.TekeningID = t.TekeningID
    JOIN dbo.Status s ON s.DatumID = d.DatumID
    WHERE t.Werknummer = @Werknummer
    ORDER BY t.Bladnummer, d.Datum;
END
GO

CREATE PROCEDURE dbo.GetBladnummerNaamTekening4 @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    SELECT t.BedrijvenID, t.TekeningID, t.Bladnummer, t.Naam, d.Datum, d.DatumID, s.StatusNaam, s.StatusID
    FROM dbo.Tekeningen t
    JOIN dbo.Datums d ON d.TekeningID = t.TekeningID
    JOIN dbo.Status s ON s.DatumID = d.DatumID
    WHERE t.Werknummer = @Werknummer
    ORDER BY t.Bladnummer, d.Datum;
END
GO

CREATE PROCEDURE dbo.AlleTekeningen @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    SELECT t.BedrijvenID, t.TekeningID, t.Bladnummer, t.Naam, d.Datum, d.DatumID, s.StatusNaam, s.StatusID
    FROM dbo.Tekeningen t
    JOIN dbo.Datums d ON d.TekeningID = t.TekeningID
    JOIN dbo.Status s ON s.DatumID = d.DatumID
    WHERE t.Werknummer = @Werknummer
    ORDER BY t.Bladnummer, d.Datum;
END
GO

CREATE PROCEDURE dbo.NieuweRijVerzonden_Tekeningen2 @Werknummer nvarchar(20), @Tekening_bladnummer nvarchar(50), @Tekening_naam nvarchar(50), @Tekening_datum datetime, @Tekening_status nvarchar(50), @VerzendDatum datetime, @Verzonden_Naar nvarchar(50), @Bestandsnaam_verzendbrief nvarchar(MAX), @Retour_gevraagd datetime AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO dbo.Verzonden_Tekeningen (Werknummer, VerzendDatum, Verzonden_Naar, Tekening_Bladnummer, Tekening_Naam, Tekening_Datum, Tekening_Status, Bestandsnaam_verzendbrief, Retour_gevraagd)
    VALUES (@Werknummer, @VerzendDatum, @Verzonden_Naar, @Tekening_bladnummer, @Tekening_naam, @Tekening_datum, @Tekening_status, @Bestandsnaam_verzendbrief, @Retour_gevraagd);
END
GO

CREATE PROCEDURE dbo.NieuweRijVerzonden_Tekeningen3 @Werknummer nvarchar(15), @TekeningID int, @DatumID int, @StatusID int, @VerzendDatum datetime, @Verzonden_Naar int, @Bestandsnaam_verzendbrief nvarchar(100), @Retour_gevraagd datetime AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO dbo.Verzonden_Tekeningen2 (TekeningID, DatumID, StatusID, Verzonden_naar, Verzenddatum, Werknummer, Retour_gevraagd, Bestandsnaam_verzendbrief)
    VALUES (@TekeningID, @DatumID, @StatusID, @Verzonden_Naar, @VerzendDatum, @Werknummer, @Retour_gevraagd, @Bestandsnaam_verzendbrief);
END
GO

CREATE PROCEDURE dbo.GetVerzondenNaarTekeningen2 @Bladnummer nvarchar(50), @Tekeningnaam nvarchar(50), @Datum nvarchar(50), @Status nvarchar(50), @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    SELECT Verzonden_ID, Werknummer, VerzendDatum, Verzonden_Naar, Tekening_Bladnummer, Tekening_Naam, Tekening_Datum, Tekening_Status, Bestandsnaam_verzendbrief, Retour_gevraagd, Retour_binnen
    FROM dbo.Verzonden_Tekeningen
    WHERE Tekening_Bladnummer = @Bladnummer AND Tekening_Naam = @Tekeningnaam AND Tekening_Status = @Status AND Werknummer = @Werknummer
    ORDER BY VerzendDatum, Verzonden_Naar;
END
GO

CREATE PROCEDURE dbo.selectieverzonden2 @BedrID int, @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    SELECT v.Werknummer AS Werknr, b.Bedrijfsnaam AS [Verzonden naar], t.Bladnummer, t.Naam, d.Datum, s.StatusNaam, v.Verzenddatum, v.Retour_gevraagd, v.Retour_binnen, v.Bestandsnaam_verzendbrief
    FROM dbo.Verzonden_Tekeningen2 v
    JOIN dbo.Bedrijven b ON b.BedrijvenID = v.Verzonden_naar
    JOIN dbo.Tekeningen t ON t.TekeningID = v.TekeningID
    JOIN dbo.Datums d ON d.DatumID = v.DatumID
    JOIN dbo.Status s ON s.StatusID = v.StatusID
    WHERE v.Verzonden_naar = @BedrID AND v.Werknummer = @Werknummer
    ORDER BY v.Verzenddatum, t.Bladnummer;
END
GO

CREATE PROCEDURE dbo.GetVerzondenNaarTekeningen3 @TekeningID int, @DatumID int, @StatusID int, @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    SELECT b.Bedrijfsnaam AS [Verzonden naar], v.Verzenddatum, v.Retour_gevraagd, v.Retour_binnen, v.Bestandsnaam_verzendbrief
    FROM dbo.Verzonden_Tekeningen2 v
    JOIN dbo.Bedrijven b ON b.BedrijvenID = v.Verzonden_naar
    WHERE v.TekeningID = @TekeningID AND v.DatumID = @DatumID AND v.StatusID = @StatusID AND v.Werknummer = @Werknummer
    ORDER BY v.Verzenddatum, b.Bedrijfsnaam;
END
GO

CREATE PROCEDURE dbo.SelectieTekeningRetourgevraagd3 @Standdatum datetime, @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    SELECT v.Verzonden_naar, b.Bedrijfsnaam, v.TekeningID, t.Bladnummer, t.Naam, d.Datum, d.DatumID, s.StatusNaam, s.StatusID, t.BedrijvenID, v.Retour_gevraagd, v.Verzenddatum
    FROM dbo.Verzonden_Tekeningen2 v
    JOIN dbo.Bedrijven b ON b.BedrijvenID = v.Verzonden_naar
    JOIN dbo.Tekeningen t ON t.TekeningID = v.TekeningID
    JOIN dbo.Datums d ON d.DatumID = v.DatumID
    JOIN dbo.Status s ON s.StatusID = v.StatusID
    WHERE v.Werknummer = @Werknummer AND v.Retour_gevraagd <= @Standdatum AND v.Retour_binnen IS NULL
    ORDER BY v.Retour_gevraagd, b.Bedrijfsnaam, t.Bladnummer;
END
GO

CREATE PROCEDURE dbo.UpdateVerzonden2 @Verzonden_naar int, @Retourdatum datetime, @TekeningID int, @DatumID int, @StatusID int, @Verzenddatum datetime AS
BEGIN
    SET NOCOUNT ON;
    UPDATE dbo.Verzonden_Tekeningen2 SET Retour_binnen = @Retourdatum
    WHERE Verzonden_naar = @Verzonden_naar AND TekeningID = @TekeningID AND DatumID = @DatumID AND StatusID = @StatusID AND Verzenddatum = @Verzenddatum;
END
GO

CREATE PROCEDURE dbo.SelectieTekeningRetourgevraagd2 @Standdatum datetime, @Werknummer nvarchar(20) AS
BEGIN
    SET NOCOUNT ON;
    SELECT Verzonden_Naar, Tekening_Bladnummer, Tekening_Naam, Tekening_Datum, Tekening_Status, Retour_gevraagd, VerzendDatum
    FROM dbo.Verzonden_Tekeningen
    WHERE Werknummer = @Werknummer AND Retour_gevraagd <= @Standdatum AND Retour_binnen IS NULL
    ORDER BY Retour_gevraagd, Verzonden_Naar, Tekening_Bladnummer;
END
GO

CREATE PROCEDURE dbo.UpdateVerzonden @Verzonden_naar nvarchar(50), @Retourdatum datetime, @Bladnummer nvarchar(50), @Naam nvarchar(50), @Datum datetime, @Status nvarchar(50) AS
BEGIN
    SET NOCOUNT ON;
    UPDATE dbo.Verzonden_Tekeningen SET Retour_binnen = @Retourdatum
    WHERE Verzonden_Naar = @Verzonden_naar AND Tekening_Bladnummer = @Bladnummer AND Tekening_Naam = @Naam AND Tekening_Datum = @Datum AND Tekening_Status = @Status;
END
GO
