-- Database of one commune (SQLite here), opened by BD_ChangeConnection under the name given in the
-- commune list file. A delivery of one type fills only its own tables; the others stay empty.
-- Columns are those the queries, the search criteria, the entities (ColIdent, ColAffiche,
-- Titrelst) and the screens (same-named controls) read. INTEGER where the SQL compares without
-- quotes; TEXT elsewhere. An absent value is NULL, not '' (criteria turn ="" into "is null").
-- memo: the records of the row, packed by AnalyseChaine (see desc_*.sql).

-- Cadastre (CAD) ---------------------------------------------------------------------------

CREATE TABLE Parcelle (
    ccopre   TEXT,
    ccosec   TEXT,
    dnupla   INTEGER,
    dnupro   TEXT,
    ccoriv   TEXT,
    dnvoiri  TEXT,
    dindic   TEXT,
    CCPPER   TEXT,
    memo     TEXT
);

CREATE TABLE Bati (
    invar    TEXT,
    ccopre   TEXT,
    ccosec   TEXT,
    dnupla   INTEGER,
    dnupro   TEXT,
    ccoriv   TEXT,
    dnvoiri  TEXT,
    dindic   TEXT,
    dnubat   TEXT,
    "Desc"   TEXT,
    dniv     TEXT,
    dpor     TEXT,
    toprev   TEXT,
    gpdl     TEXT,
    CCPPER   TEXT,
    memo     TEXT
);

CREATE TABLE Prop (
    dnupro   TEXT,
    dnulp    INTEGER,
    dnuper   TEXT,
    ccodir   TEXT,
    ddenom   TEXT,
    dnomlp   TEXT,
    dnomus   TEXT,
    DPrnUs   TEXT,
    memo     TEXT
);

CREATE TABLE Voie (
    ccoriv   TEXT,
    ccovoi   TEXT,
    Libelle  TEXT,
    Typvoie  TEXT,
    memo     TEXT
);

CREATE TABLE PDL (
    ccopre   TEXT,
    ccosec   TEXT,
    dnupla   INTEGER,
    dnupdl   INTEGER,
    dnupro   TEXT,
    ctpdl    TEXT,
    memo     TEXT
);

CREATE TABLE Lot (
    ccopre   TEXT,
    ccosec   TEXT,
    dnupla   INTEGER,
    dnupdl   INTEGER,
    dnulot   TEXT,
    memo     TEXT
);

-- Forms 6034/6035: memopdf holds the PDF in Base64, compressed (Base64CompresseeVersFichier).
CREATE TABLE MEMOPDF (
    clememo   TEXT,
    typememo  TEXT,
    memopdf   TEXT
);

-- Property tax (TF): numtax 0 = commune rates row, NULL = aggregate rows -------------------

CREATE TABLE TF (
    numtax      INTEGER,
    ifp         TEXT,
    libcom      TEXT,
    serierole   TEXT,
    premzone    TEXT,
    premzone2   TEXT,
    accesNom1   TEXT,
    accesNom2   TEXT,
    debmajic1   TEXT,
    debmajic2   TEXT,
    numSpi1     TEXT,
    numSpi2     TEXT,
    dnupro      TEXT,
    ccdif       INTEGER,
    csect       INTEGER,
    numfact     TEXT,
    HCNT        TEXT,
    BOND        TEXT,
    memo        TEXT
);

-- Housing tax (TH): numtax 0 = commune row, NULL = aggregate rows -------------------------

CREATE TABLE TH (
    numtax       INTEGER,
    ifp          TEXT,
    libcom       TEXT,
    nomcpt       TEXT,
    nomsuitecpt  TEXT,
    accesNom1    TEXT,
    accesNom2    TEXT,
    libvoie      TEXT,
    numimm       TEXT,
    btq          TEXT,
    ccoriv       TEXT,
    ccdif        INTEGER,
    csect        INTEGER,
    invarloc1    TEXT,
    invarloc2    TEXT,
    invarloc3    TEXT,
    invarloc4    TEXT,
    numfact      TEXT,
    numfip       TEXT,
    numSpi1      TEXT,
    numSpi2      TEXT,
    codtax       TEXT,
    codrol       TEXT,
    memo         TEXT
);

-- Business tax (TP, CFE/IFER): ncco NULL = commune rows (libcom set) and aggregate rows ----

CREATE TABLE TP (
    ncco       INTEGER,
    ifp        TEXT,
    libcom     TEXT,
    zrad11     TEXT,
    QualPers   TEXT,
    liacp0     TEXT,
    cnac       TEXT,
    nuedscp    TEXT,
    nuetsn     TEXT,
    nuetni     TEXT,
    csre       TEXT,
    csreif     TEXT,
    cscicb     TEXT,
    cssatp     TEXT,
    ltafvo     TEXT,
    ctadr0     TEXT,
    niaf       TEXT,
    niafbt     TEXT,
    indicdep   TEXT,
    indicreg   TEXT,
    indicepci  TEXT,
    indiccom   TEXT,
    memo       TEXT
);

-- Publicity of the tax (PUB) ----------------------------------------------------------------

CREATE TABLE PUB (
    nsco     INTEGER,
    lncon    TEXT,
    lncons   TEXT,
    lncopl   TEXT,
    zltafc   TEXT,
    niaf     TEXT,
    ctafb    TEXT,
    ltafr    TEXT,
    ctafr    TEXT,
    memo     TEXT
);

-- Income tax (IR) ----------------------------------------------------------------------------

CREATE TABLE IR (
    nsco     INTEGER,
    zgl1av   TEXT,
    ccodep   TEXT,
    ccodir   TEXT,
    csci     TEXT,
    cscb     TEXT,
    cssa     TEXT,
    csdir    TEXT,
    kccof    TEXT,
    kccos    TEXT,
    cncof    TEXT,
    ltafr1   TEXT,
    ltafb1   TEXT,
    ltdabp   TEXT,
    memo     TEXT
);

-- Tax offices (IR): LSCD name of the office (CDI), LSSA name of the service.
CREATE TABLE bconf (
    csdep   TEXT,
    csdir   TEXT,
    csci    TEXT,
    cscb    TEXT,
    cssa    TEXT,
    csper   TEXT,
    LSCD    TEXT,
    LSSA    TEXT,
    memo    TEXT
);

-- Communes and streets of a PUB or IR database (commune and street lists of the search panel).
CREATE TABLE commune (
    nomCommune   TEXT,
    libelleVoie  TEXT
);
