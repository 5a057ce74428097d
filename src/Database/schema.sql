-- SytaVan: the tables of the lead windows and the lookup rows they need.

CREATE TABLE leads (
    codditt varchar(12) NOT NULL,
    le_codlead integer NOT NULL,
    le_titolo varchar(8) NOT NULL DEFAULT '',
    le_descr1 varchar(50) NOT NULL DEFAULT '',
    le_descr2 varchar(50) NOT NULL DEFAULT '',
    le_indir varchar(70) NOT NULL DEFAULT '',
    le_cap varchar(9) NOT NULL DEFAULT '',
    le_citta varchar(50) NOT NULL DEFAULT '',
    le_prov varchar(2) NOT NULL DEFAULT '',
    le_stato varchar(3) NOT NULL DEFAULT '',
    le_codfis varchar(16) NOT NULL DEFAULT '',
    le_pariva varchar(11) NOT NULL DEFAULT '',
    le_siglaric varchar(15) NOT NULL DEFAULT '',
    le_telef varchar(18) NOT NULL DEFAULT '',
    le_faxtlx varchar(18) NOT NULL DEFAULT '',
    le_cell varchar(18) NOT NULL DEFAULT '',
    le_email varchar(100) NOT NULL DEFAULT '',
    le_usaem varchar(1) NOT NULL DEFAULT 'S',
    le_contatt varchar(30) NOT NULL DEFAULT '',
    le_privacy varchar(1) NOT NULL DEFAULT ' ',
    le_contattato varchar(1) NOT NULL DEFAULT 'N',
    le_nonint varchar(1) NOT NULL DEFAULT 'N',
    le_latitud varchar(20) NOT NULL DEFAULT '',
    le_longitud varchar(20) NOT NULL DEFAULT '',
    le_inlavoraz varchar(30) NOT NULL DEFAULT '',
    le_status varchar(1) NOT NULL DEFAULT 'P',
    le_conto integer NOT NULL DEFAULT 0,
    le_coddest integer NOT NULL DEFAULT 0,
    le_zona integer NOT NULL DEFAULT 0,
    le_categ integer NOT NULL DEFAULT 0,
    le_agente integer NOT NULL DEFAULT 0,
    le_agente2 integer NOT NULL DEFAULT 0,
    le_codcana integer NOT NULL DEFAULT 0,
    le_codcptr integer NOT NULL DEFAULT 0,
    le_codpartn integer NOT NULL DEFAULT 0,
    le_codperv integer NOT NULL DEFAULT 0,
    le_codling integer NOT NULL DEFAULT 0,
    le_note varchar(100) NOT NULL DEFAULT '',
    le_abi integer NOT NULL DEFAULT 0,
    le_banc1 varchar(50) NOT NULL DEFAULT '',
    le_cab integer NOT NULL DEFAULT 0,
    le_banc2 varchar(50) NOT NULL DEFAULT '',
    le_listino integer NOT NULL DEFAULT 0,
    le_clascon integer NOT NULL DEFAULT 0,
    le_website varchar(100) NOT NULL DEFAULT '',
    le_webuid varchar(30) NOT NULL DEFAULT '',
    le_webpwd varchar(30) NOT NULL DEFAULT '',
    le_codcamp integer NOT NULL DEFAULT 0,
    le_capogruppo integer NOT NULL DEFAULT 0,
    le_codstco integer NOT NULL DEFAULT 0,
    le_note2 text NOT NULL DEFAULT '',
    le_notelead text NOT NULL DEFAULT '',
    PRIMARY KEY (codditt, le_codlead)
);

CREATE TABLE organig (
    codditt varchar(12) NOT NULL,
    og_progr integer NOT NULL,
    og_tipork varchar(1) NOT NULL DEFAULT 'L',
    og_conto integer NOT NULL DEFAULT 0,
    og_coddest integer NOT NULL DEFAULT 0,
    og_codlead integer NOT NULL DEFAULT 0,
    og_sede varchar(30) NOT NULL DEFAULT '',
    og_divis varchar(30) NOT NULL DEFAULT '',
    og_rep varchar(30) NOT NULL DEFAULT '',
    og_codruaz varchar(3) NOT NULL DEFAULT '',
    og_codcont integer NOT NULL DEFAULT 0,
    og_titolo varchar(8) NOT NULL DEFAULT '',
    og_descont varchar(30) NOT NULL DEFAULT '',
    og_descont2 varchar(20) NOT NULL DEFAULT '',
    og_indir varchar(70) NOT NULL DEFAULT '',
    og_cap varchar(5) NOT NULL DEFAULT '',
    og_citta varchar(28) NOT NULL DEFAULT '',
    og_prov varchar(2) NOT NULL DEFAULT '',
    og_stato varchar(3) NOT NULL DEFAULT '',
    og_telef varchar(18) NOT NULL DEFAULT '',
    og_cell varchar(18) NOT NULL DEFAULT '',
    og_fax varchar(18) NOT NULL DEFAULT '',
    og_email varchar(100) NOT NULL DEFAULT '',
    og_sesso varchar(1) NOT NULL DEFAULT '',
    og_datnasc date NOT NULL DEFAULT '1900-01-01',
    og_dtiniz date NOT NULL DEFAULT '1900-01-01',
    og_dtfine date NOT NULL DEFAULT '1900-01-01',
    og_usaem varchar(1) NOT NULL DEFAULT '',
    og_mansioni text NOT NULL DEFAULT '',
    PRIMARY KEY (codditt, og_progr)
);

-- The extension fields of a lead (ae_tipo 'L'): one row a field.
CREATE TABLE anaext (
    codditt varchar(12) NOT NULL,
    ae_tipo varchar(1) NOT NULL,
    ae_codice integer NOT NULL,
    ae_campo varchar(30) NOT NULL,
    ae_valore varchar(100) NOT NULL DEFAULT '',
    PRIMARY KEY (codditt, ae_tipo, ae_codice, ae_campo)
);

-- The operators who may see (opcr_crmvis) and change (opcr_crmmod) a lead.
CREATE TABLE acclead (
    codditt varchar(12) NOT NULL,
    opcr_codlead integer NOT NULL,
    opcr_opnome varchar(20) NOT NULL,
    opcr_crmvis varchar(1) NOT NULL DEFAULT 'S',
    opcr_crmmod varchar(1) NOT NULL DEFAULT 'S',
    PRIMARY KEY (codditt, opcr_codlead, opcr_opnome)
);

-- The counters: LE leads, OG contacts, C7 activities.
CREATE TABLE numeraz (
    codditt varchar(12) NOT NULL,
    nu_tipo varchar(2) NOT NULL,
    nu_serie varchar(3) NOT NULL,
    nu_anno integer NOT NULL,
    nu_valore integer NOT NULL,
    PRIMARY KEY (codditt, nu_tipo, nu_serie, nu_anno)
);

-- The options read by the menu's GetSettingBus; a missing one takes the default of its caller.
CREATE TABLE registro (
    rg_programma varchar(20) NOT NULL,
    rg_sezione varchar(20) NOT NULL,
    rg_sottosezione varchar(20) NOT NULL,
    rg_chiave varchar(50) NOT NULL,
    rg_valore varchar(100) NOT NULL,
    PRIMARY KEY (rg_programma, rg_sezione, rg_sottosezione, rg_chiave)
);

CREATE TABLE operat (
    codditt varchar(12) NOT NULL,
    op_nome varchar(20) NOT NULL,
    op_descr varchar(50) NOT NULL DEFAULT '',
    op_crmuser varchar(1) NOT NULL DEFAULT 'N',
    op_profcrm varchar(20) NOT NULL DEFAULT '',
    PRIMARY KEY (codditt, op_nome)
);

-- The posts of the social panel, keyed by the record they belong to.
CREATE TABLE socpost (
    codditt varchar(12) NOT NULL,
    spd_tipo varchar(1) NOT NULL,
    spd_int1 integer NOT NULL,
    spd_progr serial,
    spd_testo text NOT NULL DEFAULT '',
    PRIMARY KEY (codditt, spd_progr)
);

CREATE TABLE anagra (codditt varchar(12) NOT NULL, an_conto integer NOT NULL, an_descr1 varchar(50) NOT NULL DEFAULT '',
    an_codpag integer NOT NULL DEFAULT 0, an_porto varchar(1) NOT NULL DEFAULT '', PRIMARY KEY (codditt, an_conto));
CREATE TABLE destdiv (codditt varchar(12) NOT NULL, dd_conto integer NOT NULL, dd_coddest integer NOT NULL,
    dd_nomdest varchar(50) NOT NULL DEFAULT '', PRIMARY KEY (codditt, dd_conto, dd_coddest));
CREATE TABLE comuni (codditt varchar(12) NOT NULL, co_codcomu varchar(4) NOT NULL, co_denom varchar(50) NOT NULL,
    co_cap varchar(5) NOT NULL DEFAULT '', co_prov varchar(2) NOT NULL DEFAULT '', PRIMARY KEY (codditt, co_codcomu));
CREATE TABLE tabstco (codditt varchar(12) NOT NULL, tb_codstco integer NOT NULL, tb_desstco varchar(50) NOT NULL,
    tb_tipo varchar(1) NOT NULL DEFAULT 'L', PRIMARY KEY (codditt, tb_codstco));
CREATE TABLE tabstat (codditt varchar(12) NOT NULL, tb_codstat varchar(3) NOT NULL, tb_desstat varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codstat));
CREATE TABLE tabruaz (codditt varchar(12) NOT NULL, tb_codruaz varchar(3) NOT NULL, tb_desruaz varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codruaz));
CREATE TABLE tabport (codditt varchar(12) NOT NULL, tb_codport varchar(1) NOT NULL, tb_desport varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codport));
CREATE TABLE tabpaga (codditt varchar(12) NOT NULL, tb_codpaga integer NOT NULL, tb_despaga varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codpaga));
CREATE TABLE tabcont (codditt varchar(12) NOT NULL, tb_codcont integer NOT NULL, tb_descont varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codcont));
CREATE TABLE tabzone (codditt varchar(12) NOT NULL, tb_codzone integer NOT NULL, tb_deszone varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codzone));
CREATE TABLE tabcate (codditt varchar(12) NOT NULL, tb_codcate integer NOT NULL, tb_descate varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codcate));
CREATE TABLE tabcage (codditt varchar(12) NOT NULL, tb_codcage integer NOT NULL, tb_descage varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codcage));
CREATE TABLE tabcana (codditt varchar(12) NOT NULL, tb_codcana integer NOT NULL, tb_descana varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codcana));
CREATE TABLE tabcptr (codditt varchar(12) NOT NULL, tb_codcptr integer NOT NULL, tb_descptr varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codcptr));
CREATE TABLE tabpart (codditt varchar(12) NOT NULL, tb_codpart integer NOT NULL, tb_despart varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codpart));
CREATE TABLE tabperv (codditt varchar(12) NOT NULL, tb_codperv integer NOT NULL, tb_desperv varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codperv));
CREATE TABLE tabling (codditt varchar(12) NOT NULL, tb_codling integer NOT NULL, tb_desling varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codling));
CREATE TABLE tablist (codditt varchar(12) NOT NULL, tb_codlist integer NOT NULL, tb_deslist varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codlist));
CREATE TABLE tabcscl (codditt varchar(12) NOT NULL, tb_codcscl integer NOT NULL, tb_descscl varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codcscl));
CREATE TABLE tabcamp (codditt varchar(12) NOT NULL, tb_codcamp integer NOT NULL, tb_descamp varchar(50) NOT NULL, PRIMARY KEY (codditt, tb_codcamp));

-- The company PROVA: the operator of the settings, the fictitious lead -1, and a few lookup rows.
INSERT INTO operat VALUES ('PROVA', 'Admin', 'Amministratore', 'N', ''), ('PROVA', 'Rossi', 'Mario Rossi', 'S', 'CRM'), ('PROVA', 'Bianchi', 'Anna Bianchi', 'N', '');
INSERT INTO leads (codditt, le_codlead, le_descr1) VALUES ('PROVA', -1, 'Lead fittizio');
INSERT INTO tabstat VALUES ('PROVA', 'I', 'Italia'), ('PROVA', 'F', 'Francia'), ('PROVA', 'D', 'Germania');
INSERT INTO comuni VALUES ('PROVA', 'F205', 'Milano', '20121', 'MI'), ('PROVA', 'H501', 'Roma', '00118', 'RM'), ('PROVA', 'L219', 'Torino', '10121', 'TO');
INSERT INTO tabstco VALUES ('PROVA', 1, 'Primo contatto', 'L'), ('PROVA', 2, 'Offerta inviata', 'L'), ('PROVA', 3, 'Cliente fidelizzato', 'C');
INSERT INTO tabpaga VALUES ('PROVA', 1, 'Rimessa diretta'), ('PROVA', 2, 'Bonifico 30 gg');
INSERT INTO tabport VALUES ('PROVA', 'F', 'Franco'), ('PROVA', 'A', 'Assegnato');
INSERT INTO anagra VALUES ('PROVA', 1001, 'Bianchi S.p.A.', 2, 'F');
INSERT INTO destdiv VALUES ('PROVA', 1001, 1, 'Magazzino di Torino');
INSERT INTO tabruaz VALUES ('PROVA', 'DIR', 'Direttore'), ('PROVA', 'ACQ', 'Responsabile acquisti');
INSERT INTO tabcont VALUES ('PROVA', 1, 'Risorsa interna');
INSERT INTO tabzone VALUES ('PROVA', 1, 'Nord'), ('PROVA', 2, 'Centro'), ('PROVA', 3, 'Sud');
INSERT INTO tabcate VALUES ('PROVA', 1, 'Industria'), ('PROVA', 2, 'Commercio');
INSERT INTO tabcage VALUES ('PROVA', 1, 'Agente Verdi'), ('PROVA', 2, 'Agente Neri');
INSERT INTO tabcana VALUES ('PROVA', 1, 'Diretto'), ('PROVA', 2, 'Rivenditori');
INSERT INTO tabcptr VALUES ('PROVA', 1, 'Concorrente Alfa');
INSERT INTO tabpart VALUES ('PROVA', 1, 'Partner Beta');
INSERT INTO tabperv VALUES ('PROVA', 1, 'Fiera'), ('PROVA', 2, 'Sito web');
INSERT INTO tabling VALUES ('PROVA', 1, 'Italiano'), ('PROVA', 2, 'Inglese');
INSERT INTO tablist VALUES ('PROVA', 1, 'Listino base');
INSERT INTO tabcscl VALUES ('PROVA', 1, 'Sconto rivenditori');
INSERT INTO tabcamp VALUES ('PROVA', 1, 'Campagna primavera');
