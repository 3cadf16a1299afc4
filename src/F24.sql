-- Schema of the tables the F24 module reads and writes (PostgreSQL).
-- Host tables (company, accounts, banks, ABI/CAB directory, tribute codes, counters, VAT
-- settlements, withholding payments, towns) hold only the columns the module uses.

CREATE TABLE tabanaz (
    codditt      varchar(12) PRIMARY KEY,
    az_ragsoc    varchar(80) NOT NULL DEFAULT '',
    az_persgiur  char(1)     NOT NULL DEFAULT 'N',   -- 'S' legal person
    az_sia       varchar(5)  NOT NULL DEFAULT '',
    az_codfis    varchar(16) NOT NULL DEFAULT '',
    az_pariva    varchar(11) NOT NULL DEFAULT '',
    az_indir     varchar(80) NOT NULL DEFAULT '',
    az_cap       varchar(5)  NOT NULL DEFAULT '',
    az_comune    varchar(40) NOT NULL DEFAULT '',
    az_prov      varchar(2)  NOT NULL DEFAULT '',
    az_abi       integer     NOT NULL DEFAULT 0,     -- proposing bank
    az_cab       integer     NOT NULL DEFAULT 0,
    az_codbanc   integer     NOT NULL DEFAULT 0      -- TABBANC code of the debit bank
);

CREATE TABLE tababi (
    ba_abi    integer PRIMARY KEY,
    ba_descr  varchar(50) NOT NULL DEFAULT ''
);

CREATE TABLE tabcab (
    cb_abi    integer NOT NULL REFERENCES tababi (ba_abi),
    cb_cab    integer NOT NULL,
    cb_descr  varchar(50) NOT NULL DEFAULT '',
    PRIMARY KEY (cb_abi, cb_cab)
);

CREATE TABLE anagra (
    codditt    varchar(12) NOT NULL,
    an_conto   integer     NOT NULL,
    an_tipo    char(1)     NOT NULL DEFAULT 'C',
    an_descr1  varchar(50) NOT NULL DEFAULT '',
    an_abi     integer     NOT NULL DEFAULT 0,
    an_cab     integer     NOT NULL DEFAULT 0,
    PRIMARY KEY (codditt, an_conto)
);

CREATE TABLE tabbanc (
    codditt      varchar(12) NOT NULL,
    tb_codbanc   integer     NOT NULL,
    tb_descr     varchar(50) NOT NULL DEFAULT '',
    tb_abi       integer     NOT NULL DEFAULT 0,
    tb_cab       integer     NOT NULL DEFAULT 0,
    tb_csbf      varchar(12) NOT NULL DEFAULT '',
    tb_cin       varchar(1)  NOT NULL DEFAULT '',
    tb_prefiban  varchar(4)  NOT NULL DEFAULT '',
    PRIMARY KEY (codditt, tb_codbanc)
);

-- Tribute codes: section 2 erario, 3 INPS, 4 regioni, 5 ICI/IMU e tributi locali,
-- 6 altri enti (subsection 1 INAIL, 2 altri enti previdenziali).
CREATE TABLE tabtrib (
    tr_codtrib   varchar(6)  PRIMARY KEY,
    tr_descr     varchar(80) NOT NULL DEFAULT '',
    tr_sezione   smallint    NOT NULL,
    tr_sottosez  smallint    NOT NULL DEFAULT 0
);

CREATE TABLE tabnuma (
    codditt    varchar(12) NOT NULL,
    nu_tipo    varchar(2)  NOT NULL,
    nu_serie   varchar(3)  NOT NULL,
    nu_anno    integer     NOT NULL,
    nu_numero  integer     NOT NULL DEFAULT 0,     -- last number given
    PRIMARY KEY (codditt, nu_tipo, nu_serie, nu_anno)
);

CREATE TABLE testf24 (
    codditt      varchar(12)   NOT NULL,
    tf_anno      integer       NOT NULL,
    tf_mese      integer       NOT NULL,
    tf_num       integer       NOT NULL,
    tf_datscad   date          NOT NULL,
    tf_datpag    date,
    tf_totdoc    numeric(15,2) NOT NULL DEFAULT 0,
    tf_abi       integer       NOT NULL DEFAULT 0,
    tf_cab       integer       NOT NULL DEFAULT 0,
    tf_banc1     varchar(50)   NOT NULL DEFAULT '',
    tf_banc2     varchar(50)   NOT NULL DEFAULT '',
    tf_abibon    integer       NOT NULL DEFAULT 0,
    tf_cabbon    integer       NOT NULL DEFAULT 0,
    tf_ccbon     varchar(12)   NOT NULL DEFAULT '',
    tf_firma     varchar(40)   NOT NULL DEFAULT '',
    tf_nonsol    char(1)       NOT NULL DEFAULT 'N',
    tf_erede     char(1)       NOT NULL DEFAULT 'N',
    tf_prodef    char(1)       NOT NULL DEFAULT 'P',
    tf_contocli  integer       NOT NULL DEFAULT 0,
    tf_cferede   varchar(16)   NOT NULL DEFAULT '',
    tf_iderede   varchar(2)    NOT NULL DEFAULT '',
    tf_codbanc   integer       NOT NULL DEFAULT 0,
    tf_idoptrib  varchar(18)   NOT NULL DEFAULT '',
    PRIMARY KEY (codditt, tf_anno, tf_mese, tf_num)
);

CREATE TABLE movf24 (
    codditt       varchar(12)   NOT NULL,
    mf_anno       integer       NOT NULL,
    mf_mese       integer       NOT NULL,
    mf_num        integer       NOT NULL,
    mf_sezione    char(1)       NOT NULL,
    mf_riga       smallint      NOT NULL,
    mf_progr      integer       NOT NULL,
    mf_codtrib    varchar(6)    NOT NULL DEFAULT '',
    mf_rate       varchar(6)    NOT NULL DEFAULT '',
    mf_annorif    integer       NOT NULL DEFAULT 0,
    mf_importo    numeric(15,2) NOT NULL DEFAULT 0,
    mf_note       varchar(255)  NOT NULL DEFAULT '',
    mf_ufficio    varchar(3)    NOT NULL DEFAULT '',
    mf_matr       varchar(20)   NOT NULL DEFAULT '',
    mf_sede       varchar(6)    NOT NULL DEFAULT '',
    mf_periododa  integer       NOT NULL DEFAULT 0,
    mf_periodoa   integer       NOT NULL DEFAULT 0,
    mf_ente       varchar(6)    NOT NULL DEFAULT '',
    mf_icirav     char(1)       NOT NULL DEFAULT 'N',
    mf_icivar     char(1)       NOT NULL DEFAULT 'N',
    mf_iciacc     char(1)       NOT NULL DEFAULT 'N',
    mf_icisald    char(1)       NOT NULL DEFAULT 'N',
    mf_iciimm     integer       NOT NULL DEFAULT 0,
    mf_detrici    numeric(15,2) NOT NULL DEFAULT 0,
    mf_inailcc    varchar(3)    NOT NULL DEFAULT '',
    mf_inailnum   varchar(8)    NOT NULL DEFAULT '',
    mf_inailcaus  varchar(1)    NOT NULL DEFAULT '',
    PRIMARY KEY (codditt, mf_anno, mf_mese, mf_num, mf_sezione, mf_riga),
    UNIQUE (codditt, mf_progr),
    FOREIGN KEY (codditt, mf_anno, mf_mese, mf_num) REFERENCES testf24 ON DELETE CASCADE
);

-- VAT periodic settlements: tb_lpmentri 'M' monthly, 'T' quarterly, 'A' annual (month 0);
-- month 13 is the December advance. The amount payable is tb_lipedebito - tb_lipecredito.
CREATE TABLE tablipe (
    codditt          varchar(12)   NOT NULL,
    tb_lipecodatti   integer       NOT NULL DEFAULT 0,
    tb_lpmentri      char(1)       NOT NULL,
    tb_lipeanno      integer       NOT NULL,
    tb_lipemese      integer       NOT NULL,
    tb_lipedebito    numeric(15,2) NOT NULL DEFAULT 0,
    tb_lipecredito   numeric(15,2) NOT NULL DEFAULT 0,
    tb_lipecredcomp  numeric(15,2) NOT NULL DEFAULT 0,  -- compensable credit carried to next year
    tb_lipecrednew   numeric(15,2) NOT NULL DEFAULT 0,  -- credit of the year turned compensable
    tb_lipeusiva     numeric(15,2) NOT NULL DEFAULT 0,  -- compensable credit used in VAT
    tb_lipedaivaf24  numeric(15,2) NOT NULL DEFAULT 0,  -- moved from VAT to F24
    tb_lipedaf24iva  numeric(15,2) NOT NULL DEFAULT 0,  -- moved from F24 to VAT
    tb_f24progr      integer       NOT NULL DEFAULT 0,  -- mf_progr of the F24 row that paid it
    PRIMARY KEY (codditt, tb_lipecodatti, tb_lpmentri, tb_lipeanno, tb_lipemese)
);

-- Withholding tax payments, paid in the month/year of payment.
CREATE TABLE ritpag (
    codditt         varchar(12)   NOT NULL,
    rtp_progr       integer       NOT NULL,
    rtp_numrata     integer       NOT NULL DEFAULT 1,
    rtp_7cdtri      varchar(6)    NOT NULL DEFAULT '',
    rtp_impritenut  numeric(15,2) NOT NULL DEFAULT 0,
    rtp_annopag     integer       NOT NULL,
    rtp_mesepag     integer       NOT NULL,
    rtp_f24progr    integer       NOT NULL DEFAULT 0,   -- mf_progr of the F24 row that paid it
    PRIMARY KEY (codditt, rtp_progr, rtp_numrata)
);

CREATE TABLE tabcomu (
    co_codice  varchar(4)  PRIMARY KEY,
    co_descr   varchar(40) NOT NULL DEFAULT '',
    co_prov    varchar(2)  NOT NULL DEFAULT '',
    co_cap     varchar(5)  NOT NULL DEFAULT ''
);
