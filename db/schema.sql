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
