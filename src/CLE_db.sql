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

-- scheda_ES: in the order of apri_ES (Edifici_strategici.vb) and of the INSERT in compila (scheda_ES.6.vb).
CREATE TABLE scheda_ES (
  data_es DATETEXT, regione TEXT, cod_reg TEXT, provincia TEXT, cod_prov TEXT, comune TEXT,
  cod_com TEXT, località TEXT, cod_local TEXT, sezione TEXT, ID_aggr TEXT, ID_unit TEXT,
  ID_area TEXT, ID_infra_a TEXT, ID_infra_b TEXT, ID_infra_c TEXT, ID_infra_d TEXT, indirizzo TEXT,
  civico TEXT, denom TEXT, isolato INTEGER, posizio INTEGER, fronte INTEGER, spec INTEGER,
  specialis INTEGER, n_piani INTEGER, n_interr INTEGER, alt_piano INTEGER, alt_totale INTEGER,
  vol_unico INTEGER, superf_m INTEGER, strutt_ver INTEGER, tipo_mur INTEGER, cord_cat INTEGER,
  pilastri INTEGER, pilotis INTEGER, sopraelev INTEGER, danno INTEGER, stato_man INTEGER,
  pr_pubb YESNO, pr_priv YESNO, morf INTEGER, ubic_sotto YESNO, ubic_sopra YESNO, zona_ms INTEGER,
  inst_fran YESNO, inst_liq YESNO, inst_fag YESNO, inst_ced YESNO, inst_cav YESNO, frana_ar YESNO,
  frana_mon YESNO, frana_val YESNO, pai INTEGER, alluvio INTEGER, ID_edif TEXT, emerg_1 YESNO,
  emerg_2 YESNO, emerg_3 YESNO, emerg_4 YESNO, emerg_5 YESNO, emerg_6 YESNO, uso_orig TEXT,
  uso_att TEXT, anno_prog TEXT, anno_cost TEXT, esp_pers INTEGER, esp_ore INTEGER, esp_mes INTEGER,
  interv INTEGER, interv_ann TEXT, interv_1 YESNO, interv_2 YESNO, interv_3 YESNO, interv_4 YESNO,
  interv_5 YESNO, interv_6 YESNO, interv_7 YESNO, evento_1 TEXT, data_ev_1 TEXT, tipo_1 TEXT,
  evento_2 TEXT, data_ev_2 TEXT, tipo_2 TEXT, evento_3 TEXT, data_ev_3 TEXT, tipo_3 TEXT,
  verif_sism INTEGER, ID_ES TEXT, test TEXT
);

-- scheda_AS
CREATE TABLE scheda_AS (
    data_as DATETEXT, regione TEXT, cod_reg TEXT, provincia TEXT, cod_prov TEXT, comune TEXT, cod_com TEXT,
    località TEXT, cod_local TEXT, sezione TEXT, ID_aggr TEXT, ID_area TEXT,
    ID_infra_a TEXT, ID_infra_b TEXT, ID_infra_c TEXT, ID_infra_d TEXT,
    unità_st INTEGER, edifici_st INTEGER, unità_GL INTEGER, murat INTEGER, ca INTEGER, altre_US INTEGER,
    alt_totale INTEGER, superf_m INTEGER, piani_min INTEGER, piani_max INTEGER, lungh INTEGER, n_interf TEXT,
    volte YESNO, rifusioni YESNO, reg_1 YESNO, reg_2 YESNO, reg_3 YESNO, reg_4 YESNO, reg_5 YESNO,
    vuln_1 YESNO, vuln_2 YESNO, vuln_3 YESNO, vuln_4 YESNO, vuln_5 YESNO, vuln_6 YESNO, rinf_1 YESNO, rinf_2 YESNO,
    morf INTEGER, ubic_sotto YESNO, ubic_sopra YESNO, zona_ms INTEGER,
    inst_fran YESNO, inst_liq YESNO, inst_fag YESNO, inst_ced YESNO, inst_cav YESNO,
    frana_ar YESNO, frana_mon YESNO, frana_val YESNO, pai INTEGER, alluvio YESNO, ID_AS TEXT, test TEXT
);

-- scheda_AC: the access/connection sheets, in the order of the INSERT in scheda_AC.3.vb.
CREATE TABLE scheda_AC (
  data_ac DATETEXT, regione TEXT, cod_reg TEXT, provincia TEXT, cod_prov TEXT, comune TEXT,
  cod_com TEXT, località TEXT, cod_local TEXT, tipo_infra INTEGER, ID_infra TEXT,
  strade_a YESNO, strade_b YESNO, strade_c YESNO, strade_d YESNO, strade_e YESNO, strade_f YESNO,
  largh_max INTEGER, largh_min INTEGER, lungh INTEGER, lungh_vuo INTEGER, pav_per INTEGER,
  ost_disc INTEGER, n_aggreg INTEGER, n_manuf INTEGER, el_ferrov INTEGER, el_pont INTEGER,
  el_tunn INTEGER, el_pont_at INTEGER, el_muri INTEGER, pendenza INTEGER, morf INTEGER,
  ubic_sotto YESNO, ubic_sopra YESNO, zona_ms INTEGER, inst_fran YESNO, inst_liq YESNO,
  inst_fag YESNO, inst_ced YESNO, inst_cav YESNO, frana_AC YESNO, frana_mon YESNO, frana_val YESNO,
  falda INTEGER, acq_sup INTEGER, pai INTEGER, alluvio YESNO, ID_AC TEXT PRIMARY KEY, test TEXT
);

-- scheda_AE: one row per emergency-area sheet, in the order of scheda_AE.colonne (compila writes
-- it, Aree_di_emergenza reads it by position). ID_AE = cod_prov & cod_com & ID_area.
CREATE TABLE scheda_AE (
  data_ae DATETEXT, regione TEXT, cod_reg TEXT, provincia TEXT, cod_prov TEXT, comune TEXT,
  cod_com TEXT, località TEXT, cod_local TEXT, tipo_area INTEGER, ID_area TEXT, denom TEXT,
  piano INTEGER, anno_piano TEXT, ID_infra_a TEXT, ID_infra_b TEXT, ID_infra_c TEXT, ID_infra_d TEXT,
  superf_m INTEGER, rett_max INTEGER, rett_min INTEGER, pav_per INTEGER, infra_acq INTEGER,
  infra_ele INTEGER, infra_fog INTEGER, n_aggreg INTEGER, n_manuf INTEGER, morf INTEGER,
  ubic_sotto YESNO, ubic_sopra YESNO, zona_ms INTEGER, inst_fran YESNO, inst_liq YESNO,
  inst_fag YESNO, inst_ced YESNO, inst_cav YESNO, frana_ar YESNO, frana_mon YESNO, frana_val YESNO,
  falda INTEGER, acq_sup INTEGER, pai INTEGER, alluvio YESNO, ID_AE TEXT, test TEXT
);

-- scheda_US: the structural units, in the order Unit_.2.vb recupero_dati reads them (+ test);
-- compila, modifica and Unità.apri_US share it (scheda_US.colonne_US).
CREATE TABLE scheda_US (
    data_us DATETEXT, regione TEXT, cod_reg TEXT, provincia TEXT, cod_prov TEXT, comune TEXT, cod_com TEXT,
    località TEXT, cod_local TEXT, sezione TEXT, ID_aggr TEXT, ID_unit TEXT, ID_area TEXT,
    ID_infra_a TEXT, ID_infra_b TEXT, ID_infra_c TEXT, ID_infra_d TEXT, indirizzo TEXT, civico TEXT,
    isolato YESNO, posizio INTEGER, fronte YESNO, spec YESNO, specialis INTEGER, n_piani INTEGER,
    n_interr INTEGER, alt_piano INTEGER, alt_totale INTEGER, vol_unico YESNO, superf_m INTEGER,
    strutt_ver INTEGER, tipo_mur INTEGER, cord_cat YESNO, pilastri YESNO, pilotis YESNO, sopraelev YESNO,
    danno INTEGER, stato_man INTEGER, pr_pubb YESNO, pr_priv YESNO, morf INTEGER,
    ubic_sotto YESNO, ubic_sopra YESNO, zona_ms INTEGER,
    inst_fran YESNO, inst_liq YESNO, inst_fag YESNO, inst_ced YESNO, inst_cav YESNO,
    frana_ar YESNO, frana_mon YESNO, frana_val YESNO, pai INTEGER, alluvio YESNO, uso_att TEXT,
    uso_a YESNO, uso_a_1 INTEGER, uso_b YESNO, uso_b_1 INTEGER, uso_c YESNO, uso_c_1 INTEGER,
    uso_d YESNO, uso_d_1 INTEGER, uso_e YESNO, uso_e_1 INTEGER, uso_f YESNO, uso_f_1 INTEGER,
    uso_g YESNO, uso_g_1 INTEGER,
    epoca_1 YESNO, epoca_2 YESNO, epoca_3 YESNO, epoca_4 YESNO, epoca_5 YESNO, epoca_6 YESNO,
    epoca_7 YESNO, epoca_8 YESNO, utilizz INTEGER, occupanti INTEGER, ID_US TEXT, test TEXT
);
