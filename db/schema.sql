-- Timeline2 database schema for PostgreSQL.
-- Creates the tables, columns and sequence that the table adapters in
-- src/ProduzioneTableAdapters and the typed dataset Produzione use.
-- Names are unquoted, so they are stored in lower case as the adapters write them.
-- Meant for a fresh, empty database: load it once with
--   psql -v ON_ERROR_STOP=1 -d timeline -f db/schema.sql

-- Operators who log in at the terminal.
CREATE TABLE operatore (
    idoperatore  integer      PRIMARY KEY,
    nome         varchar(150),
    password     varchar(150),
    multilavoro  integer
);

-- Machines (resources); macchine.risorsa is the machine id used by reports and maintenance.
CREATE TABLE macchine (
    risorsa          integer     PRIMARY KEY,
    descrizione      varchar(60),
    tempo            integer,
    tipolavorazione  varchar(60),
    qtatempo         integer
);

-- Lookup values by tipo: 'LAV' phases, 'TIP' note types, 'ANM' note descriptions.
CREATE TABLE tabelle (
    tipo         varchar(9)  NOT NULL,
    codice       varchar(30) NOT NULL,
    descrizione  varchar(90),
    valore       real,
    PRIMARY KEY (tipo, codice)
);

-- Phases (tabelle 'LAV' codes) that each terminal works on.
CREATE TABLE terminalelavorazioni (
    idterminale        integer     NOT NULL,
    codicelavorazione  varchar(30) NOT NULL,
    PRIMARY KEY (idterminale, codicelavorazione)
);

-- Order lines from the ERP; produz rows join them on
-- produz.provar__2 = comande.clirep AND produz.rigord = comande.rigord.
CREATE TABLE comande (
    clirep  varchar(30)  NOT NULL,
    rigord  integer      NOT NULL,
    ragsoc  varchar(254),
    desart  varchar(254),
    PRIMARY KEY (clirep, rigord)
);

-- Jobs: one row per order line and phase (fase). idriga is given by the database.
-- stato is text although the program writes the numbers 0 to 3 into it.
CREATE TABLE produz (
    idriga             bigserial    PRIMARY KEY,
    numord             varchar(30),
    codart             varchar(30),
    codcli             integer,
    compon             varchar(30),
    numblo             integer,
    datmax             varchar(30),
    datapr             varchar(30),
    seq                integer,
    tempo              integer,
    qta                real,
    qtapro             real,
    legami             varchar(30),
    prodot             varchar(30),
    assegn             varchar(30),
    fase               varchar(30),
    rispro             varchar(30),
    lavora             varchar(24),
    rigord             integer,
    provar__1          varchar(30),
    provar__2          varchar(30),
    provar__3          varchar(30),
    provar__4          varchar(30),
    provar__5          varchar(30),
    rowid              integer,
    stato              varchar(30),
    idoperatoreattivo  integer,
    ragsoc             varchar(254),
    desart             varchar(254),
    stato_riga         integer,
    idfile             integer,
    datpro             date
);

-- Work reports; idrapportino is taken from rapportino_id_seq by the program before the insert.
CREATE SEQUENCE rapportino_id_seq;

CREATE TABLE rapportino (
    idrapportino    integer    PRIMARY KEY,
    idriga          integer,
    idoperatore     integer,
    idmacchina      integer,
    inizio          timestamp,
    finedichiarata  timestamp,
    finereale       timestamp,
    qta             real,
    tipo            integer
);

-- Scheduled maintenance of a machine for a phase; the program shows rows with stato > 0.
CREATE TABLE manutenzione (
    id                       integer      PRIMARY KEY,
    id_macchina              integer,
    id_operatore             integer,
    lavorazione              varchar(30),
    descrizione              varchar(150),
    ripetizione              integer,
    prima_programmazione     date,
    prossima_programmazione  date,
    stato                    integer
);

-- Maintenance done: one row each time an operator confirms a manutenzione row (id_attivita).
CREATE TABLE manutenzionestorico (
    id_attivita     integer,
    id_operatore    integer,
    data_prevista   date,
    data_effettiva  timestamp,
    note            varchar(250)
);

-- Notes written by operators on an order line (rigord as text).
CREATE TABLE anomalia (
    id           bigserial    PRIMARY KEY,
    idoperatore  integer,
    tipo         varchar(6),
    anomalia     varchar(250),
    note         varchar(250),
    qta          real,
    data         timestamp,
    rigord       varchar(15)
);
