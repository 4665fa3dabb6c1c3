-- The program's database, CLE_db.MDB, as SQLite (see stubs/OleDb.vb). Columns are in the order
-- the code reads them. Type words: TEXT, INTEGER, REAL, YESNO (Jet Yes/No), DATETEXT (a Jet date
-- kept as text).

-- Indice: the analysis header, one row per CLE (ID_CLE = cod_prov & cod_com).
CREATE TABLE Indice (
  data_in DATETEXT, regione TEXT, cod_reg TEXT, provincia TEXT, cod_prov TEXT, comune TEXT,
  cod_com TEXT, soggetto TEXT, ufficio TEXT, responsabile TEXT, ID_CLE TEXT PRIMARY KEY
);

-- Metadati: in the order of the INSERT in Importa_cle.vb.
CREATE TABLE Metadati (
  id_metadato TEXT NOT NULL, liv_gerarchico TEXT, resp_metadato_nome TEXT, resp_metadato_email TEXT,
  resp_metadato_sito TEXT, data_metadato DATETEXT, srs_dati INTEGER, proprieta_dato_nome TEXT,
  proprieta_dato_email TEXT, proprieta_dato_sito TEXT, data_dato DATETEXT, ruolo TEXT, desc_dato TEXT,
  formato TEXT, tipo_dato TEXT, contatto_dato_nome TEXT, contatto_dato_email TEXT,
  contatto_dato_sito TEXT, keywords TEXT, keywords_inspire TEXT, limitazione TEXT,
  vincoli_accesso TEXT, vincoli_fruibilita TEXT, vincoli_sicurezza TEXT, scala INTEGER,
  categoria_iso TEXT, estensione_ovest REAL, estensione_est REAL, estensione_sud REAL,
  estensione_nord REAL, formato_dati TEXT, distributore_dato_nome TEXT,
  distributore_dato_telefono TEXT, distributore_dato_email TEXT, distributore_dato_sito TEXT,
  url_accesso_dato TEXT, funzione_accesso_dato TEXT, precisione REAL, genealogia TEXT
);

-- Lookup data (sample rows, not a full list): use codes, and the location cascade.
CREATE TABLE Decodifiche02 (Codice TEXT PRIMARY KEY, Descrizione TEXT NOT NULL);
INSERT INTO Decodifiche02 VALUES ('01', 'Residenziale');
INSERT INTO Decodifiche02 VALUES ('02', 'Uffici pubblici');
INSERT INTO Decodifiche02 VALUES ('03', 'Scuola');
INSERT INTO Decodifiche02 VALUES ('04', 'Ospedale');
INSERT INTO Decodifiche02 VALUES ('05', 'Caserma');

CREATE TABLE Comuni (regione TEXT, cod_reg TEXT, provincia TEXT, cod_prov TEXT, comune TEXT, cod_com TEXT);
INSERT INTO Comuni VALUES ('Lazio', '12', 'Rieti', '057', 'Accumoli', '001');
INSERT INTO Comuni VALUES ('Lazio', '12', 'Rieti', '057', 'Amatrice', '002');
INSERT INTO Comuni VALUES ('Lazio', '12', 'Roma', '058', 'Roma', '091');
INSERT INTO Comuni VALUES ('Abruzzo', '13', 'L''Aquila', '066', 'L''Aquila', '049');

CREATE TABLE Località (cod_prov TEXT, cod_com TEXT, località TEXT, cod_local TEXT);
INSERT INTO Località VALUES ('057', '001', 'Accumoli', '10001');
INSERT INTO Località VALUES ('057', '002', 'Amatrice', '10001');
INSERT INTO Località VALUES ('057', '002', 'Sommati', '10002');
INSERT INTO Località VALUES ('058', '091', 'Roma', '10001');
INSERT INTO Località VALUES ('066', '049', 'L''Aquila', '10001');
INSERT INTO Località VALUES ('066', '049', 'Paganica', '10002');
