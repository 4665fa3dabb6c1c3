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
