-- Schema of the program's database (DBPreventiviPrivirio.mdb), run on SQLite as one script.
-- Column types after the typed DataSet: String -> VARCHAR(MaxLength), or TEXT where it has none;
-- Short -> SMALLINT, Integer -> INT, autonumber -> INTEGER PRIMARY KEY AUTOINCREMENT,
-- Single -> REAL, Boolean -> BOOLEAN (0/1), Date -> DATETIME (ISO-8601 text).
-- Text compares without case (COLLATE NOCASE), as the original database did.
CREATE TABLE Accesso (
    Login TEXT COLLATE NOCASE PRIMARY KEY,
    Hash TEXT COLLATE NOCASE,
    Salt TEXT COLLATE NOCASE
);

CREATE TABLE Clienti (
    cli_ditta SMALLINT NOT NULL,
    cli_codice TEXT COLLATE NOCASE NOT NULL,
    cli_ragsoc TEXT COLLATE NOCASE,
    cli_ragsoc2 TEXT COLLATE NOCASE,
    cli_indirizzo TEXT COLLATE NOCASE,
    cli_localita TEXT COLLATE NOCASE,
    cli_cap TEXT COLLATE NOCASE,
    cli_provincia TEXT COLLATE NOCASE,
    cli_stato TEXT COLLATE NOCASE,
    cli_telefono1 TEXT COLLATE NOCASE,
    cli_telefono2 TEXT COLLATE NOCASE,
    cli_fax TEXT COLLATE NOCASE,
    cli_telex TEXT COLLATE NOCASE,
    cli_piva TEXT COLLATE NOCASE,
    cli_codfis TEXT COLLATE NOCASE,
    cli_banca TEXT COLLATE NOCASE,
    cli_cin TEXT COLLATE NOCASE,
    cli_abi TEXT COLLATE NOCASE,
    cli_cab TEXT COLLATE NOCASE,
    cli_clifor TEXT COLLATE NOCASE,
    cli_persona1 TEXT COLLATE NOCASE,
    cli_persona2 TEXT COLLATE NOCASE,
    cli_persona3 TEXT COLLATE NOCASE,
    cli_ccn TEXT COLLATE NOCASE,
    cli_note TEXT COLLATE NOCASE,
    cli_codpag TEXT COLLATE NOCASE,
    cli_aliiva SMALLINT,
    cli_eseiva SMALLINT,
    cli_dicese TEXT COLLATE NOCASE,
    cli_listino SMALLINT,
    cli_scprz1 SMALLINT,
    cli_scprz2 SMALLINT,
    cli_sc_fattura SMALLINT,
    cli_sn_bolli TEXT COLLATE NOCASE,
    cli_sn_incasso TEXT COLLATE NOCASE,
    cli_sp_trasporto REAL,
    cli_sp_imballo REAL,
    cli_sp_varie REAL,
    cli_codric TEXT COLLATE NOCASE,
    cli_email TEXT COLLATE NOCASE,
    cli_codage TEXT COLLATE NOCASE,
    cli_codzona TEXT COLLATE NOCASE,
    cli_codvett TEXT COLLATE NOCASE,
    cli_codsett TEXT COLLATE NOCASE,
    cli_codporto TEXT COLLATE NOCASE,
    cli_codclasse TEXT COLLATE NOCASE,
    cli_destdiv TEXT COLLATE NOCASE,
    cli_codvaluta TEXT COLLATE NOCASE,
    cli_codgruppo TEXT COLLATE NOCASE,
    cli_codstato TEXT COLLATE NOCASE,
    cli_codcategoria TEXT COLLATE NOCASE,
    cli_internet TEXT COLLATE NOCASE,
    cli_iban_paese TEXT COLLATE NOCASE,
    cli_iban_cineur TEXT COLLATE NOCASE,
    PRIMARY KEY (cli_ditta, cli_codice)
);

CREATE TABLE Operatori (
    ope_sigla VARCHAR(3) COLLATE NOCASE NOT NULL PRIMARY KEY,
    Operatore VARCHAR(70) COLLATE NOCASE
);

CREATE TABLE Lingue (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Codice VARCHAR(100) COLLATE NOCASE,
    Descrizione VARCHAR(100) COLLATE NOCASE
);

CREATE TABLE NumeroCopie (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Codice VARCHAR(100) COLLATE NOCASE,
    Descrizione VARCHAR(100) COLLATE NOCASE
);

CREATE TABLE TipoOre (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Codice VARCHAR(100) COLLATE NOCASE,
    Descrizione VARCHAR(100) COLLATE NOCASE
);

CREATE TABLE TipoDocumento (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Codice VARCHAR(100) COLLATE NOCASE,
    Descrizione VARCHAR(100) COLLATE NOCASE
);

CREATE TABLE TipoServizio (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Codice VARCHAR(100) COLLATE NOCASE,
    Descrizione VARCHAR(100) COLLATE NOCASE
);

CREATE TABLE SupportoFinaleDocumento (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Codice VARCHAR(100) COLLATE NOCASE,
    Descrizione VARCHAR(100) COLLATE NOCASE
);

CREATE TABLE Preventivi_locale (
    pre_id INTEGER PRIMARY KEY AUTOINCREMENT,
    pre_idprec INT,
    pre_id_rifest INT,
    pre_data DATETIME,
    pre_codcli VARCHAR(6) COLLATE NOCASE,
    pre_descrizione TEXT COLLATE NOCASE,
    pre_referente VARCHAR(100) COLLATE NOCASE,
    pre_consegna VARCHAR(100) COLLATE NOCASE,
    pre_validita VARCHAR(100) COLLATE NOCASE,
    pre_cpg VARCHAR(3) COLLATE NOCASE,
    pre_ppg VARCHAR(3) COLLATE NOCASE,
    pre_cpt VARCHAR(3) COLLATE NOCASE,
    pre_note TEXT COLLATE NOCASE,
    pre_tipodocumento VARCHAR(50) COLLATE NOCASE,
    pre_tiposervizio VARCHAR(50) COLLATE NOCASE,
    pre_ragionesocialecostruttore VARCHAR(100) COLLATE NOCASE,
    pre_referentedelcostruttore VARCHAR(100) COLLATE NOCASE,
    pre_modello VARCHAR(100) COLLATE NOCASE,
    pre_notegenerali TEXT COLLATE NOCASE,
    pre_accettato BOOLEAN DEFAULT 0,
    pre_dir BOOLEAN DEFAULT 0,
    pre_tipomacchina VARCHAR(100) COLLATE NOCASE,
    pre_annocostruzione VARCHAR(50) COLLATE NOCASE,
    pre_destinazioneuso VARCHAR(100) COLLATE NOCASE,
    pre_formatoeditoriale VARCHAR(100) COLLATE NOCASE,
    pre_formatodocumentofinale TEXT COLLATE NOCASE
);

CREATE TABLE RighePreventivo (
    rigpre_id INTEGER PRIMARY KEY AUTOINCREMENT,
    pre_id INT,
    codart TEXT COLLATE NOCASE,
    qta REAL
);

CREATE TABLE Articoli (
    art_ditta SMALLINT NOT NULL,
    art_codice TEXT COLLATE NOCASE NOT NULL,
    art_descri TEXT COLLATE NOCASE,
    art_um TEXT COLLATE NOCASE,
    PRIMARY KEY (art_ditta, art_codice)
);

CREATE TABLE Traduzioni (
    tr_id INTEGER PRIMARY KEY AUTOINCREMENT,
    pre_id INT,
    tr_cod_lingua_orig TEXT COLLATE NOCASE,
    tr_cod_lingua_dest TEXT COLLATE NOCASE,
    tr_cod_tipo_supporto_finale TEXT COLLATE NOCASE
);

CREATE TABLE MaterialeFornito (
    mtr_id INTEGER PRIMARY KEY AUTOINCREMENT,
    pre_id INT,
    descrizione VARCHAR(200) COLLATE NOCASE,
    nomeFile VARCHAR(200) COLLATE NOCASE,
    id_formato_file VARCHAR(50) COLLATE NOCASE,
    id_supporto_file VARCHAR(50) COLLATE NOCASE
);

CREATE TABLE FormatoFile (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Codice VARCHAR(100) COLLATE NOCASE,
    Descrizione VARCHAR(100) COLLATE NOCASE
);

CREATE TABLE DesVar (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Tipo VARCHAR(100) COLLATE NOCASE,
    Codice VARCHAR(100) COLLATE NOCASE,
    Descrizione VARCHAR(100) COLLATE NOCASE,
    sequenza INT
);
