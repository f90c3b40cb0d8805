-- Admin database <D:>SQPX0NBL (SQLite here): the communes of the delivery and the description of
-- the memo records (which control each position fills, with its format and nature), read at start
-- by BD_ConnexionACCESS, DORROREL_CreerTableNomChamps, DORROREL_CollEquivalence and
-- DORROREL_CollChampsNonVisible. The description rows come from desc_<TYPE>.sql.

-- One row per commune; BD_ConnexionACCESS matches NomCommune with the name in the commune list
-- file. CodeCommune is the INSEE code as a number (shown as Format "0####", last three digits in
-- ComboInsee); Id_Commune is the combo's item data and the key of collCodeCommune.
CREATE TABLE Commune (
    Id_Commune   INTEGER PRIMARY KEY,
    NomCommune   TEXT NOT NULL,
    CodeCommune  INTEGER NOT NULL
);

-- Per file code (fic: NBAT, BATI, PROP, FANR, FPDL, DLOT, TF, TH, TP, PUB, IR, BCONF) and record
-- code (codenr, field 0 of a memo record), memo holds one entry per memo position, separated by
-- "$": the control names (DescriptionTable), display formats (DescriptionFormat) and natures
-- (DescriptionNature). The three tables are read side by side in "order by fic,codenr", so each
-- must hold the same (fic, codenr) rows with the same number of positions.
CREATE TABLE DescriptionTable (
    fic     TEXT NOT NULL,
    codenr  TEXT,
    memo    TEXT NOT NULL
);
CREATE TABLE DescriptionFormat (
    fic     TEXT NOT NULL,
    codenr  TEXT,
    memo    TEXT NOT NULL
);
CREATE TABLE DescriptionNature (
    fic     TEXT NOT NULL,
    codenr  TEXT,
    memo    TEXT NOT NULL
);

-- Code lists: the text shown instead of a coded value. Key = upper case of
-- NomFichier & NomChamps & Enr & Code (file code, control name, record code, value).
CREATE TABLE EquivalenceListe (
    NomFichier  TEXT,
    NomChamps   TEXT,
    Enr         TEXT,
    Code        TEXT,
    Valeur      TEXT
);

-- Controls hidden outside a service database. Key = NomFichier & Enr & NomChamps.
CREATE TABLE NonVisible (
    NomFichier  TEXT,
    Enr         TEXT,
    NomChamps   TEXT
);
