-- Schema of the program's SQLite database (MiniESSO.sqlite), derived from the SQL of the TableAdapters and forms.
-- ---------------------------------------------------------------- persons (анкеты ЗЛ)
CREATE TABLE anketa (
    n          INTEGER PRIMARY KEY AUTOINCREMENT,   -- Long; inserts never pass n (except anketa_vig/FaktNazn generic Insert)
    SNILS      TEXT,          -- 14, 'XXX-XXX-XXX YY'
    fa         TEXT,          -- 50
    im         TEXT,          -- 50
    ot         TEXT,          -- 50
    dr         DATETIME,      -- Date; imports write it as text literal
    pol        TEXT,          -- 1  ('М'/'Ж')
    gorod      TEXT,          -- 50
    raion      TEXT,          -- 50
    oblast     TEXT,          -- 50
    strana     TEXT,          -- 50
    ident      INTEGER,       -- Long 0/1 (identified)
    verif      INTEGER,       -- Long 0/1 (validated)
    vibor      BOOLEAN,       -- Integer 0/1 (selected for export); adapter SQLiteType "boolean"
    id_postav  INTEGER,       -- Long -> Postav.id
    vedom      TEXT           -- 100
);

-- documents of a person (Doc_Form); no key in the DataTable, updated by id_anketa
CREATE TABLE doc (
    id_anketa  INTEGER,       -- Long -> anketa.n
    SNILS      TEXT,
    pas_seria  TEXT,          -- 4
    pas_nomer  TEXT,          -- 6
    pas_date   DATETIME,
    pas_kem    TEXT,          -- 200
    in_nomer   TEXT,          -- 25
    in_date    DATETIME,
    in_kem     TEXT,          -- 200
    rogd_seria TEXT,          -- 6
    rogd_nomer TEXT,          -- 6
    rogd_date  DATETIME,
    rogd_kem   TEXT,          -- 200
    p1         INTEGER,       -- Integer
    p2         TEXT
);

-- suppliers (поставщики)
CREATE TABLE Postav (
    id            INTEGER PRIMARY KEY AUTOINCREMENT,  -- Long; DataSet Insert omits id
    region        TEXT,       -- NChar 3 in adapter; region code
    kod_postav    TEXT,       -- NChar 3 in adapter, but forms treat it as 'dddd.dddddd'
    number_export INTEGER,    -- Long; incremented by UpdateNumberExport
    Name_postav   TEXT        -- 200
);

-- ---------------------------------------------------------------- classifiers
CREATE TABLE kl_msz (           -- categories of recipients (КМСЗ категории)
    kod     TEXT,               -- 11
    name    TEXT,               -- 500
    prim    TEXT,               -- 500
    kod_old TEXT,
    stat    INTEGER             -- Integer
);
CREATE TABLE kl_mer_soc_zach (KOD TEXT, NAME TEXT);      -- measures (КМСЗ)
CREATE TABLE kl_forma        (kod TEXT, Name TEXT);      -- provision forms, kod 2 / Name 100
CREATE TABLE kl_ist_fin      (kod TEXT, Name TEXT);      -- funding sources
CREATE TABLE kl_period_pred  (kod TEXT, name TEXT);      -- periodicity
CREATE TABLE kl_rubricator   (kod TEXT, name TEXT);
CREATE TABLE kl_spr_uroven   (kod TEXT, name TEXT);      -- NPA level
CREATE TABLE kl_ed_izm       (kod TEXT, name_long TEXT, name_short TEXT, kod_OKEI TEXT);

-- single-row password store (new_pass form: SELECT pass / UPDATE users SET pass = ...)
CREATE TABLE users (pass TEXT);   -- 100; UPDATE without WHERE => needs one seeded row

-- import of PFR answers/requests (Import_ANS_Form, Import_xml_Form)
CREATE TABLE import_table (
    SNILS  TEXT,
    f      TEXT,
    i      TEXT,
    o      TEXT,
    dr     TEXT,          -- raw 'YYYY-MM-DD' from XML
    post   TEXT,          -- supplier part of the file name
    pol    TEXT,          -- 'I' / 'V' (Import_xml_Form)
    tip    TEXT,          -- 'IDENTIFICATION' / 'VALIDATION' (Import_ANS_Form)
    result TEXT           -- answer status (Import_ANS_Form)
);

-- ---------------------------------------------------------------- facts of assignment
CREATE TABLE Fakt_nazn (
    id              TEXT PRIMARY KEY,   -- GUID string (36)
    nomer_export    INTEGER,            -- Integer
    LMSZID          TEXT,               -- -> LOC_KL_MSZ.ID
    categoryID      TEXT,               -- -> LOC_CATEGORY.ID
    decision_date   DATETIME,
    dateStart       DATETIME,
    dateFinish      DATETIME,
    usingSign       BOOLEAN,            -- Devart NumericBoolean (0/1)
    criteria        TEXT,
    formCode        TEXT,               -- -> kl_forma.kod
    amount          DOUBLE,             -- Double
    maesuryCode     TEXT,               -- -> kl_ed_izm.kod
    monetization    BOOLEAN,            -- NumericBoolean (0/1)
    content         TEXT,
    comment         TEXT,
    kod_post        TEXT                -- supplier code (global_kod_postav)
);

CREATE TABLE recipient (               -- recipient of a fact (1 per fact)
    id        INTEGER PRIMARY KEY AUTOINCREMENT,
    id_fakt   TEXT,                      -- -> Fakt_nazn.id
    snils     TEXT,
    id_anketa INTEGER                    -- -> anketa.n, filled later by UPDATE ... (SELECT n ...)
);

CREATE TABLE reason (                  -- "reason" persons of a fact (0..n per fact)
    id        INTEGER PRIMARY KEY AUTOINCREMENT,
    id_fakt   TEXT,
    id_anketa INTEGER,
    snils     TEXT
);

-- ---------------------------------------------------------------- local measures (ЛМСЗ)
CREATE TABLE LOC_KL_MSZ (
    ID                TEXT PRIMARY KEY,  -- GUID / id from XML (50); duplicates must fail (import swallows the error)
    code              TEXT,              -- 20
    title             TEXT,              -- 500
    dateEnact         DATETIME,
    dateexpiration    DATETIME,
    periodicityCode   TEXT,              -- 2  -> kl_period_pred.kod
    codePartKMSZ      TEXT,              -- 6
    codeMSZ           TEXT,              -- 4  -> kl_mer_soc_zach.KOD
    codeProvisionForm TEXT,              -- 2  -> kl_forma.kod
    codeLevelNPA      TEXT,              -- 2  -> kl_spr_uroven.kod
    KBK               TEXT,              -- 20
    status            TEXT,              -- 15 ('Импортировано')
    p1                INTEGER,
    p2                TEXT,              -- 25, supplier code (Postav.kod_postav / id_postav)
    estimation        TEXT               -- 100
);

CREATE TABLE LOC_CATEGORY (
    ID               TEXT PRIMARY KEY,   -- GUID; repeated inserts of a shared category must fail quietly
    code             TEXT,
    title            TEXT,
    codeCategoryKMSZ TEXT                -- -> kl_msz.kod (without spaces)
);

CREATE TABLE LOC_sub_Category (          -- measure <-> category link
    ID_LOC_MSZ      TEXT,                -- 50
    ID_LOC_CATEGORY TEXT,                -- 50
    stat            INTEGER,             -- selected only; type unknown (guess)
    PRIMARY KEY (ID_LOC_MSZ, ID_LOC_CATEGORY)
);

CREATE TABLE LOC_sub_NPA (
    ID_LOC_MSZ TEXT,
    id         INTEGER PRIMARY KEY AUTOINCREMENT,
    number     TEXT,                     -- 20
    dateDoc    DATETIME,
    title      TEXT,                     -- 100
    Authority  TEXT,                     -- 100
    URL        TEXT                      -- 100
);

CREATE TABLE LOC_sub_istFIN (
    ID_LOC_MSZ        TEXT,
    id                INTEGER PRIMARY KEY AUTOINCREMENT,
    codeFundingSource TEXT,              -- 4 -> kl_ist_fin.kod
    quota             DECIMAL,           -- Decimal (adapter SQLiteType Double)
    estimation        TEXT               -- 100
);

CREATE TABLE LOC_sub_territories (
    ID_LOC_MSZ TEXT,
    ID         INTEGER PRIMARY KEY AUTOINCREMENT,
    codeOKTMO  TEXT                      -- 8
);

-- CSV reconciliation of local measures (LocMSZ kl_msz_csv / kl_msz_csv1 / DataTable1 adapters)
CREATE TABLE kl_msz_csv (
    id    TEXT,
    kod   TEXT,
    title TEXT,
    type  INTEGER                         -- 1 / 0 distinguishes the two adapters
);

-- One row for the password table: "UPDATE users SET pass = ..." has no WHERE. It holds the empty password as
-- the program stores passwords (Encrypt("")), so the first change takes an empty old password.
INSERT INTO users (pass) VALUES ('mB33645tfM++aiIqtS3cPg==');
