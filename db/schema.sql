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

-- The retail register (BNREGSRE): articles, VAT codes, price lists, stock, cash registers, currencies.
CREATE TABLE IF NOT EXISTS artico (
  codditt VARCHAR(12) NOT NULL,
  ar_codart VARCHAR(50) NOT NULL,
  ar_descr VARCHAR(100) NOT NULL DEFAULT ' ',
  ar_unmis VARCHAR(3) NOT NULL DEFAULT ' ',
  ar_codiva SMALLINT NOT NULL DEFAULT 0,
  ar_reparto SMALLINT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, ar_codart)
);

CREATE TABLE IF NOT EXISTS tabciva (
  codditt VARCHAR(12) NOT NULL,
  tb_codciva SMALLINT NOT NULL,
  tb_desciva VARCHAR(50) NOT NULL DEFAULT ' ',
  tb_aliq DECIMAL(6,2) NOT NULL DEFAULT 0,
  tb_reparto SMALLINT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, tb_codciva)
);

CREATE TABLE IF NOT EXISTS listini (
  codditt VARCHAR(12) NOT NULL,
  lc_codart VARCHAR(50) NOT NULL,
  lc_listino SMALLINT NOT NULL,
  lc_prezzo DECIMAL(18,4) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, lc_codart, lc_listino)
);

CREATE TABLE IF NOT EXISTS artpro (
  codditt VARCHAR(12) NOT NULL,
  ap_codart VARCHAR(50) NOT NULL,
  ap_magaz SMALLINT NOT NULL,
  ap_fase INT NOT NULL DEFAULT 0,
  ap_esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  ap_ordin DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, ap_codart, ap_magaz, ap_fase)
);

-- The cash registers: the file the register reads (tb_nomefile, in the Asc folder unless it names one), the
-- length of the descriptions it prints, and its settings.
CREATE TABLE IF NOT EXISTS tabregi (
  codditt VARCHAR(12) NOT NULL,
  tb_codregi SMALLINT NOT NULL,
  tb_desregi VARCHAR(50) NOT NULL DEFAULT ' ',
  tb_nomefile VARCHAR(255) NOT NULL DEFAULT 'SAREMA.TXT',
  tb_maxchardes SMALLINT NOT NULL DEFAULT 32,
  tb_cfgchk1 CHAR(1) NOT NULL DEFAULT 'N',
  tb_saqtaprzdescr CHAR(1) NOT NULL DEFAULT 'N',
  PRIMARY KEY (codditt, tb_codregi)
);

CREATE TABLE IF NOT EXISTS tabvalu (
  codditt VARCHAR(12) NOT NULL,
  tb_codvalu SMALLINT NOT NULL,
  tb_desvalu VARCHAR(50) NOT NULL DEFAULT ' ',
  tb_ndec SMALLINT NOT NULL DEFAULT 2,
  PRIMARY KEY (codditt, tb_codvalu)
);
