-- The company database: every table and column that the code reads or writes, in its plainest form.
-- Primary keys: the company (codditt) plus the code columns, so that CLD__BASE can write tables back.

CREATE TABLE IF NOT EXISTS tabhhco (
  codditt VARCHAR(12) NOT NULL,
  tb_codhhco SMALLINT NOT NULL,
  tb_deshhco VARCHAR(50) NOT NULL DEFAULT ' ',
  tb_deshhcoen VARCHAR(50) NOT NULL DEFAULT ' ',
  PRIMARY KEY (codditt, tb_codhhco)
);

-- Program options (GetSettingBus: codditt ''; GetSettingBusDitt: the company's own).
CREATE TABLE IF NOT EXISTS regbus (
  codditt VARCHAR(12) NOT NULL DEFAULT '',
  rb_prog VARCHAR(30) NOT NULL,
  rb_sez VARCHAR(30) NOT NULL,
  rb_subsez VARCHAR(30) NOT NULL,
  rb_nome VARCHAR(50) NOT NULL,
  rb_valore VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (codditt, rb_prog, rb_sez, rb_subsez, rb_nome)
);

-- Activity log.
CREATE TABLE IF NOT EXISTS actlog (
  al_id INT NOT NULL AUTO_INCREMENT,
  codditt VARCHAR(12) NOT NULL,
  al_data DATETIME NOT NULL,
  al_opnome VARCHAR(50) NOT NULL DEFAULT '',
  al_prog VARCHAR(30) NOT NULL DEFAULT '',
  al_nomogg VARCHAR(30) NOT NULL DEFAULT '',
  al_deslog VARCHAR(100) NOT NULL DEFAULT '',
  al_testo VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (al_id)
);

CREATE TABLE IF NOT EXISTS tabhhtg (
  codditt VARCHAR(12) NOT NULL,
  tb_codhhtg SMALLINT NOT NULL,
  tb_deshhtg VARCHAR(50) NOT NULL DEFAULT ' ',
  tb_deshhtgen VARCHAR(50) NOT NULL DEFAULT ' ',
  PRIMARY KEY (codditt, tb_codhhtg)
);

-- Sub-colours: tb_codhhsc is the colour's code followed by two digits, the sub-colour's own number.
CREATE TABLE IF NOT EXISTS tabhhsc (
  codditt VARCHAR(12) NOT NULL,
  tb_codhhsc INT NOT NULL,
  tb_codhhco SMALLINT NOT NULL DEFAULT 0,
  tb_deshhsc VARCHAR(50) NOT NULL DEFAULT ' ',
  tb_deshhscen VARCHAR(50) NOT NULL DEFAULT ' ',
  PRIMARY KEY (codditt, tb_codhhsc)
);

-- Stores, and their detail rows by goods group.
CREATE TABLE IF NOT EXISTS tabhhne (
  codditt VARCHAR(12) NOT NULL,
  tb_codhhne SMALLINT NOT NULL,
  tb_deshhne VARCHAR(100) NOT NULL DEFAULT ' ',
  tb_contohhne INT NOT NULL DEFAULT 0,
  tb_magazhhne SMALLINT NOT NULL DEFAULT 0,
  tb_gruppohhne SMALLINT NOT NULL DEFAULT 0,
  tb_tiporkhhne VARCHAR(1) NOT NULL DEFAULT 'R',
  PRIMARY KEY (codditt, tb_codhhne)
);

CREATE TABLE IF NOT EXISTS valhhne (
  codditt VARCHAR(12) NOT NULL,
  ne_codhhne SMALLINT NOT NULL,
  ne_gruppo SMALLINT NOT NULL DEFAULT 0,
  ne_polrio VARCHAR(1) NOT NULL DEFAULT 'S',
  ne_quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, ne_codhhne, ne_gruppo)
);

CREATE TABLE IF NOT EXISTS tabmaga (
  codditt VARCHAR(12) NOT NULL,
  tb_codmaga SMALLINT NOT NULL,
  tb_desmaga VARCHAR(50) NOT NULL DEFAULT ' ',
  PRIMARY KEY (codditt, tb_codmaga)
);

CREATE TABLE IF NOT EXISTS tabgmer (
  codditt VARCHAR(12) NOT NULL,
  tb_codgmer SMALLINT NOT NULL,
  tb_desgmer VARCHAR(50) NOT NULL DEFAULT ' ',
  PRIMARY KEY (codditt, tb_codgmer)
);

CREATE TABLE IF NOT EXISTS anagra (
  codditt VARCHAR(12) NOT NULL,
  an_conto INT NOT NULL,
  an_descr1 VARCHAR(100) NOT NULL DEFAULT ' ',
  PRIMARY KEY (codditt, an_conto)
);

-- Product lines (tabling, shared by the companies) and the lines of each goods group (gmerlin).
CREATE TABLE IF NOT EXISTS tabling (
  tb_codling INT NOT NULL,
  tb_desling VARCHAR(50) NOT NULL DEFAULT ' ',
  PRIMARY KEY (tb_codling)
);
CREATE TABLE IF NOT EXISTS gmerlin (
  codditt VARCHAR(12) NOT NULL,
  tl_codgmer INT NOT NULL,
  tl_codling INT NOT NULL,
  PRIMARY KEY (codditt, tl_codgmer, tl_codling)
);

-- Labour hours (CLECXLAVQ on the stand-in CLECXLAVM): the operators of the company structure (organig: login
-- name og_coperat → operator code), their records (tabcope: default work, hourly cost, own cost centre), the
-- cost centres (tabcena) and the rows of hours (lavmano, lcm_quanthhmm in hh.mm, lcm_quantda in hours).
CREATE TABLE IF NOT EXISTS organig (
  codditt VARCHAR(12) NOT NULL,
  og_coperat VARCHAR(50) NOT NULL,
  og_codcope INT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, og_coperat)
);
CREATE TABLE IF NOT EXISTS tabcope (
  codditt VARCHAR(12) NOT NULL,
  tb_codcope INT NOT NULL,
  tb_descope VARCHAR(50) NOT NULL DEFAULT ' ',
  tb_ocodlavo INT NOT NULL DEFAULT 0,
  tb_ocosoras DECIMAL(15,4) NOT NULL DEFAULT 0,
  tb_ocodcena INT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, tb_codcope)
);
CREATE TABLE IF NOT EXISTS tabcena (
  codditt VARCHAR(12) NOT NULL,
  tb_codcena INT NOT NULL,
  tb_descena VARCHAR(50) NOT NULL DEFAULT ' ',
  PRIMARY KEY (codditt, tb_codcena)
);
CREATE TABLE IF NOT EXISTS lavmano (
  codditt VARCHAR(12) NOT NULL,
  lcm_progr INT NOT NULL,
  lcm_codcope INT NOT NULL DEFAULT 0,
  lcm_escomp SMALLINT NOT NULL DEFAULT 0,
  lcm_codcaca INT NOT NULL DEFAULT 0,
  lcm_datreg DATE NULL,
  lcm_quanthhmm DECIMAL(9,2) NOT NULL DEFAULT 0,
  lcm_quantda DECIMAL(13,4) NOT NULL DEFAULT 0,
  lcm_importoda DECIMAL(15,2) NOT NULL DEFAULT 0,
  lcm_tipore VARCHAR(1) NOT NULL DEFAULT ' ',
  lcm_codlavo INT NOT NULL DEFAULT 0,
  lcm_codcli INT NOT NULL DEFAULT 0,
  lcm_commeca INT NOT NULL DEFAULT 0,
  lcm_codcena INT NOT NULL DEFAULT 0,
  lcm_codcenad INT NOT NULL DEFAULT 0,
  lcm_note VARCHAR(255) NOT NULL DEFAULT ' ',
  PRIMARY KEY (codditt, lcm_progr)
);
