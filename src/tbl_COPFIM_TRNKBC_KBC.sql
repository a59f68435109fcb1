-- The transactions table of the misFIM database: the columns of misFIM_KBC_Transfers.tbl_COPFIM_TRNKBC_KBCDataTable.
-- Datum and Valuta are TEXT: the KBC import writes them as text such as '02/01/2023'.
CREATE TABLE tbl_COPFIM_TRNKBC_KBC (
    KBC_ID INTEGER PRIMARY KEY AUTOINCREMENT,
    RekeningNummer VARCHAR(255),
    Rubrieknaam VARCHAR(255),
    Naam VARCHAR(255),
    Munt VARCHAR(255),
    Afschriftnummer INTEGER,
    Datum TEXT,
    Omschrijving VARCHAR(255),
    Valuta TEXT,
    Bedrag DECIMAL,
    Saldo DECIMAL,
    KBC_Archived BIT DEFAULT 0,
    Credit DECIMAL,
    Debet DECIMAL,
    [Rekening tegenpartij] VARCHAR(255),
    [Naam tegenpartij] VARCHAR(255),
    [BIC code tegenpartij] VARCHAR(255),
    [Adres tegenpartij] VARCHAR(255),
    [gestructureerde mededeling] VARCHAR(255),
    [vrije mededeling] VARCHAR(255)
);
