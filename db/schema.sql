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
  al_testo TEXT NOT NULL,
  al_chiave VARCHAR(100) NOT NULL DEFAULT '',
  al_tipoogg VARCHAR(1) NOT NULL DEFAULT '',
  al_tipooper VARCHAR(1) NOT NULL DEFAULT '',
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
  an_listino SMALLINT NOT NULL DEFAULT 0,
  an_codpag SMALLINT NOT NULL DEFAULT 0,
  an_vett INT NOT NULL DEFAULT 0,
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

-- The articles (artico), their stock in each store by warehouse (hhartpro), the instance ids
-- of the work tables (tblinstid, GetTblInstId) and the work table of the stock of the stores by article
-- (HHTTESISTXNEG: one run's rows under its instance id, the stock of store n in tt_nNesist).
CREATE TABLE IF NOT EXISTS artico (
  codditt VARCHAR(12) NOT NULL,
  ar_codart VARCHAR(50) NOT NULL,
  ar_descr VARCHAR(100) NOT NULL DEFAULT ' ',
  ar_gruppo SMALLINT NOT NULL DEFAULT 0,
  ar_desint VARCHAR(100) NOT NULL DEFAULT ' ',
  ar_unmis VARCHAR(3) NOT NULL DEFAULT ' ',
  ar_codiva SMALLINT NOT NULL DEFAULT 0,
  ar_controp SMALLINT NOT NULL DEFAULT 0,
  ar_famprod VARCHAR(6) NOT NULL DEFAULT ' ',
  ar_misura1 DECIMAL(18,3) NOT NULL DEFAULT 0,
  ar_misura2 DECIMAL(18,3) NOT NULL DEFAULT 0,
  ar_misura3 DECIMAL(18,3) NOT NULL DEFAULT 0,
  ar_blocco VARCHAR(1) NOT NULL DEFAULT 'N',
  ar_reparto SMALLINT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, ar_codart)
);

CREATE TABLE IF NOT EXISTS hhartpro (
  codditt VARCHAR(12) NOT NULL,
  ap_codnegozio SMALLINT NOT NULL,
  ap_codart VARCHAR(50) NOT NULL,
  ap_magaz SMALLINT NOT NULL,
  ap_esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  ap_scacli DECIMAL(18,3) NOT NULL DEFAULT 0,
  ap_fase INT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, ap_codnegozio, ap_codart, ap_magaz)
);

CREATE TABLE IF NOT EXISTS tblinstid (
  ti_instid INT NOT NULL AUTO_INCREMENT,
  ti_tabella VARCHAR(50) NOT NULL,
  ti_data DATETIME NOT NULL,
  ti_opnome VARCHAR(50) NOT NULL DEFAULT '',
  PRIMARY KEY (ti_instid)
);

CREATE TABLE IF NOT EXISTS hhttesistxneg (
  codditt VARCHAR(12) NOT NULL,
  instid INT NOT NULL,
  tt_codart VARCHAR(50) NOT NULL,
  tt_desart VARCHAR(100) NOT NULL DEFAULT ' ',
  tt_magaz SMALLINT NOT NULL DEFAULT 0,
  tt_n1esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n2esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n3esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n4esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n5esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n6esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n7esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n8esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n9esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n10esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n11esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n12esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n13esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n14esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n15esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n16esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n17esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n18esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n19esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n20esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n21esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n22esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n23esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n24esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n25esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n26esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n27esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n28esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n29esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n30esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n31esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n32esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n33esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n34esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n35esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n36esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n37esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n38esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n39esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n40esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n41esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n42esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n43esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n44esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n45esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n46esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n47esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n48esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n49esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n50esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n51esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n52esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n53esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n54esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n55esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n56esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n57esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n58esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n59esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n60esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n61esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n62esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n63esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n64esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n65esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n66esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n67esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n68esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n69esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n70esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n71esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n72esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n73esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n74esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n75esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n76esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n77esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n78esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n79esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n80esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n81esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n82esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n83esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n84esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n85esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n86esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n87esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n88esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n89esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n90esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n91esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n92esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n93esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n94esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n95esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n96esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n97esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n98esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n99esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n100esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, instid, tt_codart, tt_magaz)
);

CREATE TABLE IF NOT EXISTS artpro (
  codditt VARCHAR(12) NOT NULL,
  ap_codart VARCHAR(50) NOT NULL,
  ap_magaz SMALLINT NOT NULL,
  ap_esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  ap_ordin DECIMAL(18,3) NOT NULL DEFAULT 0,
  ap_fase INT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, ap_codart, ap_magaz)
);

CREATE TABLE IF NOT EXISTS tabpaga (
  codditt VARCHAR(12) NOT NULL,
  tb_codpaga SMALLINT NOT NULL,
  tb_despaga VARCHAR(50) NOT NULL DEFAULT ' ',
  PRIMARY KEY (codditt, tb_codpaga)
);

-- Numbering counters: the last number taken by type, series and year.
CREATE TABLE IF NOT EXISTS tabnuma (
  codditt VARCHAR(12) NOT NULL,
  tb_numtipo VARCHAR(3) NOT NULL,
  tb_numserie VARCHAR(3) NOT NULL,
  tb_numanno SMALLINT NOT NULL,
  tb_numprog INT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, tb_numtipo, tb_numserie, tb_numanno)
);

CREATE TABLE IF NOT EXISTS testord (
  codditt VARCHAR(12) NOT NULL,
  td_tipork VARCHAR(1) NOT NULL DEFAULT ' ',
  td_anno SMALLINT NOT NULL DEFAULT 0,
  td_serie VARCHAR(3) NOT NULL DEFAULT ' ',
  td_numord INT NOT NULL DEFAULT 0,
  td_datdoc DATE NULL,
  td_datcons DATE NULL,
  td_conto INT NOT NULL DEFAULT 0,
  td_tipobf SMALLINT NOT NULL DEFAULT 0,
  td_acuradi VARCHAR(1) NOT NULL DEFAULT ' ',
  td_magaz SMALLINT NOT NULL DEFAULT 0,
  td_magaz2 SMALLINT NOT NULL DEFAULT 0,
  td_magimp SMALLINT NOT NULL DEFAULT 0,
  td_valuta SMALLINT NOT NULL DEFAULT 0,
  td_codpaga SMALLINT NOT NULL DEFAULT 0,
  td_listino SMALLINT NOT NULL DEFAULT 0,
  td_controp SMALLINT NOT NULL DEFAULT 0,
  td_codese SMALLINT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, td_tipork, td_anno, td_serie, td_numord)
);

CREATE TABLE IF NOT EXISTS movord (
  codditt VARCHAR(12) NOT NULL,
  mo_tipork VARCHAR(1) NOT NULL DEFAULT ' ',
  mo_anno SMALLINT NOT NULL DEFAULT 0,
  mo_serie VARCHAR(3) NOT NULL DEFAULT ' ',
  mo_numord INT NOT NULL DEFAULT 0,
  mo_riga INT NOT NULL DEFAULT 0,
  mo_codart VARCHAR(50) NOT NULL DEFAULT ' ',
  mo_fase INT NOT NULL DEFAULT 0,
  mo_descr VARCHAR(100) NOT NULL DEFAULT ' ',
  mo_desint VARCHAR(100) NOT NULL DEFAULT ' ',
  mo_magaz SMALLINT NOT NULL DEFAULT 0,
  mo_magaz2 SMALLINT NOT NULL DEFAULT 0,
  mo_flkit VARCHAR(1) NOT NULL DEFAULT ' ',
  mo_controp SMALLINT NOT NULL DEFAULT 0,
  mo_codiva SMALLINT NOT NULL DEFAULT 0,
  mo_datcons DATE NULL,
  mo_stasino VARCHAR(1) NOT NULL DEFAULT 'S',
  mo_codcfam VARCHAR(6) NOT NULL DEFAULT ' ',
  mo_commeca INT NOT NULL DEFAULT 0,
  mo_subcommeca VARCHAR(20) NOT NULL DEFAULT ' ',
  mo_codcena INT NOT NULL DEFAULT 0,
  mo_lotto INT NOT NULL DEFAULT 0,
  mo_datini DATE NULL,
  mo_datfin DATE NULL,
  mo_misura1 DECIMAL(18,3) NOT NULL DEFAULT 0,
  mo_misura2 DECIMAL(18,3) NOT NULL DEFAULT 0,
  mo_misura3 DECIMAL(18,3) NOT NULL DEFAULT 0,
  mo_unmis VARCHAR(3) NOT NULL DEFAULT ' ',
  mo_ump VARCHAR(3) NOT NULL DEFAULT ' ',
  mo_colli DECIMAL(18,3) NOT NULL DEFAULT 0,
  mo_quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, mo_tipork, mo_anno, mo_serie, mo_numord, mo_riga)
);

CREATE TABLE IF NOT EXISTS hhttriapproxneg (
  codditt VARCHAR(12) NOT NULL,
  tt_grupponeg SMALLINT NOT NULL DEFAULT 0,
  tt_codart VARCHAR(50) NOT NULL,
  tt_desart VARCHAR(100) NOT NULL DEFAULT ' ',
  tt_magaz SMALLINT NOT NULL DEFAULT 0,
  tt_esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_ordin DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n1esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n2esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n3esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n4esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n5esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n6esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n7esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n8esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n9esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n10esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n11esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n12esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n13esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n14esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n15esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n16esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n17esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n18esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n19esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n20esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n21esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n22esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n23esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n24esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n25esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n26esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n27esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n28esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n29esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n30esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n31esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n32esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n33esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n34esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n35esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n36esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n37esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n38esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n39esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n40esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n41esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n42esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n43esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n44esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n45esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n46esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n47esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n48esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n49esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n50esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n51esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n52esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n53esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n54esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n55esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n56esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n57esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n58esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n59esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n60esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n61esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n62esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n63esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n64esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n65esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n66esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n67esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n68esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n69esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n70esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n71esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n72esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n73esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n74esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n75esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n76esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n77esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n78esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n79esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n80esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n81esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n82esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n83esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n84esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n85esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n86esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n87esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n88esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n89esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n90esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n91esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n92esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n93esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n94esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n95esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n96esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n97esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n98esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n99esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n100esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_totale DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, tt_codart, tt_magaz)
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
  lc_conto INT NOT NULL DEFAULT 0,
  lc_unmis VARCHAR(3) NOT NULL DEFAULT ' ',
  lc_datagg DATE NOT NULL DEFAULT '1900-01-01',
  lc_datscad DATE NOT NULL DEFAULT '2099-12-31',
  lc_prezzo DECIMAL(18,4) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, lc_codart, lc_listino, lc_conto, lc_unmis, lc_datagg)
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

-- BNARSITD (invoicing of the stores): the stores' movements and which of them are billed, the work
-- table of the stores' quantities, articles, customers' terms, payments, the documents (head and rows) and
-- their numbering counters; the activity log's other columns.
CREATE TABLE IF NOT EXISTS hhmovmag (
  codditt VARCHAR(12) NOT NULL,
  mm_tipork VARCHAR(1) NOT NULL,
  mm_anno SMALLINT NOT NULL,
  mm_serie VARCHAR(3) NOT NULL DEFAULT ' ',
  mm_numdoc INT NOT NULL,
  mm_riga INT NOT NULL,
  mm_codnegozio SMALLINT NOT NULL DEFAULT 0,
  mm_datdoc DATE NOT NULL,
  mm_codart VARCHAR(50) NOT NULL DEFAULT ' ',
  mm_quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  mm_codiva SMALLINT NOT NULL DEFAULT 0,
  mm_prezzo DECIMAL(18,4) NOT NULL DEFAULT 0,
  mm_hhscoeff DECIMAL(9,2) NOT NULL DEFAULT 0,
  mm_hhscopv DECIMAL(9,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, mm_tipork, mm_anno, mm_serie, mm_numdoc, mm_riga)
);

-- A store's movement billed: the movement's key, the invoice's date and key (in this order: it is written by position).
CREATE TABLE IF NOT EXISTS hhmovmagfat (
  codditt VARCHAR(12) NOT NULL,
  mm_codnegozio SMALLINT NOT NULL DEFAULT 0,
  mm_tipork VARCHAR(1) NOT NULL,
  mm_anno SMALLINT NOT NULL,
  mm_serie VARCHAR(3) NOT NULL DEFAULT ' ',
  mm_numdoc INT NOT NULL,
  mm_riga INT NOT NULL,
  mm_datfat DATE NOT NULL,
  mm_tiporkfat VARCHAR(1) NOT NULL,
  mm_annofat SMALLINT NOT NULL,
  mm_seriefat VARCHAR(3) NOT NULL DEFAULT ' ',
  mm_numdocfat INT NOT NULL,
  PRIMARY KEY (codditt, mm_tipork, mm_anno, mm_serie, mm_numdoc, mm_riga, mm_tiporkfat, mm_annofat, mm_seriefat, mm_numdocfat)
);

-- The quantities to bill: one row per article, one column per store (tt_n<store>esist).
CREATE TABLE IF NOT EXISTS hhttfatturazione (
  codditt VARCHAR(12) NOT NULL,
  instid INT NOT NULL DEFAULT 0,
  tt_codart VARCHAR(50) NOT NULL,
  tt_desart VARCHAR(100) NOT NULL DEFAULT ' ',
  tt_grupponeg SMALLINT NOT NULL DEFAULT 0,
  tt_dadata DATE NULL,
  tt_adata DATE NULL,
  tt_n1esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n2esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n3esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n4esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n5esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n6esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n7esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n8esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n9esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n10esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n11esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n12esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n13esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n14esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n15esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n16esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n17esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n18esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n19esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n20esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n21esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n22esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n23esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n24esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n25esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n26esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n27esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n28esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n29esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n30esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n31esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n32esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n33esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n34esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n35esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n36esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n37esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n38esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n39esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n40esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n41esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n42esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n43esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n44esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n45esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n46esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n47esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n48esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n49esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n50esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n51esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n52esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n53esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n54esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n55esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n56esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n57esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n58esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n59esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n60esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n61esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n62esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n63esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n64esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n65esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n66esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n67esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n68esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n69esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n70esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n71esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n72esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n73esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n74esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n75esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n76esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n77esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n78esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n79esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n80esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n81esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n82esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n83esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n84esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n85esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n86esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n87esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n88esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n89esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n90esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n91esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n92esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n93esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n94esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n95esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n96esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n97esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n98esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n99esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n100esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, instid, tt_codart)
);

-- Documents: the head (tm_…) and its rows (mm_…).
CREATE TABLE IF NOT EXISTS testmag (
  codditt VARCHAR(12) NOT NULL,
  tm_tipork VARCHAR(1) NOT NULL,
  tm_anno SMALLINT NOT NULL,
  tm_serie VARCHAR(3) NOT NULL DEFAULT ' ',
  tm_numdoc INT NOT NULL,
  tm_datdoc DATE NULL,
  tm_conto INT NOT NULL DEFAULT 0,
  tm_tipobf SMALLINT NOT NULL DEFAULT 0,
  tm_acuradi VARCHAR(1) NOT NULL DEFAULT ' ',
  tm_magaz SMALLINT NOT NULL DEFAULT 0,
  tm_magaz2 SMALLINT NOT NULL DEFAULT 0,
  tm_magimp SMALLINT NOT NULL DEFAULT 0,
  tm_valuta SMALLINT NOT NULL DEFAULT 0,
  tm_codpaga SMALLINT NOT NULL DEFAULT 0,
  tm_listino SMALLINT NOT NULL DEFAULT 0,
  tm_controp INT NOT NULL DEFAULT 0,
  tm_codese SMALLINT NOT NULL DEFAULT 0,
  tm_conto2 INT NOT NULL DEFAULT 0,
  tm_riferim VARCHAR(50) NOT NULL DEFAULT ' ',
  tm_datapag DATE NULL,
  tm_codagen INT NOT NULL DEFAULT 0,
  tm_scont1 DECIMAL(9,2) NOT NULL DEFAULT 0,
  tm_scont2 DECIMAL(9,2) NOT NULL DEFAULT 0,
  tm_scopag DECIMAL(9,2) NOT NULL DEFAULT 0,
  tm_bolli DECIMAL(18,2) NOT NULL DEFAULT 0,
  tm_speinc DECIMAL(18,2) NOT NULL DEFAULT 0,
  tm_speacc DECIMAL(18,2) NOT NULL DEFAULT 0,
  tm_speaccv DECIMAL(18,2) NOT NULL DEFAULT 0,
  tm_cambio DECIMAL(18,6) NOT NULL DEFAULT 0,
  tm_scorpo VARCHAR(1) NOT NULL DEFAULT 'N',
  tm_causale SMALLINT NOT NULL DEFAULT 0,
  tm_opnome VARCHAR(50) NOT NULL DEFAULT ' ',
  tm_ultagg DATETIME NULL,
  tm_dtiniz DATE NULL,
  tm_oriniz SMALLINT NOT NULL DEFAULT 0,
  tm_annpar SMALLINT NOT NULL DEFAULT 0,
  tm_alfpar VARCHAR(3) NOT NULL DEFAULT ' ',
  tm_numpar INT NOT NULL DEFAULT 0,
  tm_datpar DATE NULL,
  tm_totdoc DECIMAL(18,2) NOT NULL DEFAULT 0,
  tm_totcolli DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, tm_tipork, tm_anno, tm_serie, tm_numdoc)
);

CREATE TABLE IF NOT EXISTS movmag (
  codditt VARCHAR(12) NOT NULL,
  mm_tipork VARCHAR(1) NOT NULL,
  mm_anno SMALLINT NOT NULL,
  mm_serie VARCHAR(3) NOT NULL DEFAULT ' ',
  mm_numdoc INT NOT NULL,
  mm_riga INT NOT NULL,
  mm_codart VARCHAR(50) NOT NULL DEFAULT ' ',
  mm_fase SMALLINT NOT NULL DEFAULT 0,
  mm_descr VARCHAR(100) NOT NULL DEFAULT ' ',
  mm_desint VARCHAR(100) NOT NULL DEFAULT ' ',
  mm_magaz SMALLINT NOT NULL DEFAULT 0,
  mm_magaz2 SMALLINT NOT NULL DEFAULT 0,
  mm_flkit VARCHAR(1) NOT NULL DEFAULT ' ',
  mm_controp INT NOT NULL DEFAULT 0,
  mm_codiva SMALLINT NOT NULL DEFAULT 0,
  mm_stasino VARCHAR(1) NOT NULL DEFAULT 'S',
  mm_codcfam VARCHAR(10) NOT NULL DEFAULT ' ',
  mm_commeca INT NOT NULL DEFAULT 0,
  mm_subcommeca VARCHAR(30) NOT NULL DEFAULT ' ',
  mm_codcena INT NOT NULL DEFAULT 0,
  mm_lotto INT NOT NULL DEFAULT 0,
  mm_datini DATE NULL,
  mm_datfin DATE NULL,
  mm_misura1 DECIMAL(18,3) NOT NULL DEFAULT 0,
  mm_misura2 DECIMAL(18,3) NOT NULL DEFAULT 0,
  mm_misura3 DECIMAL(18,3) NOT NULL DEFAULT 0,
  mm_unmis VARCHAR(3) NOT NULL DEFAULT ' ',
  mm_ump VARCHAR(3) NOT NULL DEFAULT ' ',
  mm_colli DECIMAL(18,3) NOT NULL DEFAULT 0,
  mm_quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  mm_prezzo DECIMAL(18,4) NOT NULL DEFAULT 0,
  mm_scont1 DECIMAL(9,2) NOT NULL DEFAULT 0,
  mm_scont2 DECIMAL(9,2) NOT NULL DEFAULT 0,
  mm_flprznet VARCHAR(1) NOT NULL DEFAULT 'N',
  mm_causale SMALLINT NOT NULL DEFAULT 0,
  mm_causale2 SMALLINT NOT NULL DEFAULT 0,
  mm_preziva DECIMAL(18,4) NOT NULL DEFAULT 0,
  mm_prelist DECIMAL(18,4) NOT NULL DEFAULT 0,
  mm_valore DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, mm_tipork, mm_anno, mm_serie, mm_numdoc, mm_riga)
);

-- BNARDOCL (import of received documents): the article lists (tablsar, the list; listsar, its rows), the
-- sales and purchase settings that must be filled in (tabpeve, tabpeac), the warehouse causals with their second
-- causal (tabcaum) and the production documents' heads (testprb).
CREATE TABLE IF NOT EXISTS tablsar (
  codditt VARCHAR(12) NOT NULL,
  tb_codlsar SMALLINT NOT NULL,
  PRIMARY KEY (codditt, tb_codlsar)
);

CREATE TABLE IF NOT EXISTS listsar (
  codditt VARCHAR(12) NOT NULL,
  lsa_codlsar SMALLINT NOT NULL,
  lsa_riga INT NOT NULL,
  lsa_codart VARCHAR(50) NOT NULL DEFAULT ' ',
  lsa_fase SMALLINT NOT NULL DEFAULT 0,
  lsa_lotto INT NOT NULL DEFAULT 0,
  lsa_esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, lsa_codlsar, lsa_riga)
);

CREATE TABLE IF NOT EXISTS tabpeve (
  codditt VARCHAR(12) NOT NULL,
  tb_codpeve SMALLINT NOT NULL,
  PRIMARY KEY (codditt, tb_codpeve)
);

CREATE TABLE IF NOT EXISTS tabpeac (
  codditt VARCHAR(12) NOT NULL,
  tb_codpeac SMALLINT NOT NULL,
  PRIMARY KEY (codditt, tb_codpeac)
);

CREATE TABLE IF NOT EXISTS tabcaum (
  codditt VARCHAR(12) NOT NULL,
  tb_codcaum SMALLINT NOT NULL,
  tb_descaum VARCHAR(50) NOT NULL DEFAULT ' ',
  tb_causec SMALLINT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, tb_codcaum)
);

CREATE TABLE IF NOT EXISTS testprb (
  codditt VARCHAR(12) NOT NULL,
  tm_tipork VARCHAR(1) NOT NULL,
  tm_anno SMALLINT NOT NULL,
  tm_serie VARCHAR(3) NOT NULL DEFAULT ' ',
  tm_numdoc INT NOT NULL,
  PRIMARY KEY (codditt, tm_tipork, tm_anno, tm_serie, tm_numdoc)
);

-- BNARSITC: the work table of the re-assortment (HHTTRIASSORTXNEG: the company's session, for store n its
-- order rule tt_nNpolrio, group quantity, stock, sold and quantity) and the stores' history of what they sold (hhartprostorias).
CREATE TABLE IF NOT EXISTS hhttriassortxneg (
  codditt VARCHAR(12) NOT NULL,
  tt_grupponeg SMALLINT NOT NULL DEFAULT 0,
  tt_codart VARCHAR(50) NOT NULL,
  tt_desart VARCHAR(100) NOT NULL DEFAULT ' ',
  tt_gruppo SMALLINT NOT NULL DEFAULT 0,
  tt_desgruppo VARCHAR(50) NULL,
  tt_magaz SMALLINT NOT NULL DEFAULT 0,
  tt_esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_ordin DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n1polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n1quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n1esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n1vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n1quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n2polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n2quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n2esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n2vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n2quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n3polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n3quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n3esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n3vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n3quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n4polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n4quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n4esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n4vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n4quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n5polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n5quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n5esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n5vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n5quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n6polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n6quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n6esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n6vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n6quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n7polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n7quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n7esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n7vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n7quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n8polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n8quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n8esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n8vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n8quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n9polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n9quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n9esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n9vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n9quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n10polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n10quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n10esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n10vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n10quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n11polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n11quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n11esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n11vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n11quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n12polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n12quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n12esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n12vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n12quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n13polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n13quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n13esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n13vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n13quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n14polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n14quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n14esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n14vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n14quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n15polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n15quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n15esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n15vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n15quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n16polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n16quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n16esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n16vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n16quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n17polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n17quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n17esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n17vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n17quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n18polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n18quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n18esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n18vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n18quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n19polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n19quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n19esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n19vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n19quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n20polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n20quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n20esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n20vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n20quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n21polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n21quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n21esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n21vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n21quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n22polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n22quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n22esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n22vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n22quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n23polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n23quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n23esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n23vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n23quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n24polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n24quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n24esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n24vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n24quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n25polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n25quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n25esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n25vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n25quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n26polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n26quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n26esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n26vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n26quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n27polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n27quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n27esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n27vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n27quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n28polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n28quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n28esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n28vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n28quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n29polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n29quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n29esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n29vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n29quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n30polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n30quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n30esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n30vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n30quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n31polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n31quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n31esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n31vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n31quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n32polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n32quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n32esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n32vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n32quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n33polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n33quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n33esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n33vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n33quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n34polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n34quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n34esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n34vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n34quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n35polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n35quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n35esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n35vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n35quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n36polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n36quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n36esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n36vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n36quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n37polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n37quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n37esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n37vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n37quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n38polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n38quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n38esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n38vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n38quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n39polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n39quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n39esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n39vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n39quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n40polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n40quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n40esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n40vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n40quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n41polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n41quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n41esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n41vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n41quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n42polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n42quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n42esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n42vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n42quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n43polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n43quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n43esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n43vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n43quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n44polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n44quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n44esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n44vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n44quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n45polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n45quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n45esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n45vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n45quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n46polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n46quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n46esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n46vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n46quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n47polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n47quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n47esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n47vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n47quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n48polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n48quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n48esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n48vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n48quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n49polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n49quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n49esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n49vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n49quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n50polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n50quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n50esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n50vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n50quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n51polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n51quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n51esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n51vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n51quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n52polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n52quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n52esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n52vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n52quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n53polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n53quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n53esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n53vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n53quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n54polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n54quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n54esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n54vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n54quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n55polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n55quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n55esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n55vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n55quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n56polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n56quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n56esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n56vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n56quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n57polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n57quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n57esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n57vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n57quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n58polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n58quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n58esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n58vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n58quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n59polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n59quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n59esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n59vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n59quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n60polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n60quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n60esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n60vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n60quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n61polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n61quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n61esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n61vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n61quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n62polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n62quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n62esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n62vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n62quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n63polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n63quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n63esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n63vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n63quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n64polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n64quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n64esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n64vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n64quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n65polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n65quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n65esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n65vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n65quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n66polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n66quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n66esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n66vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n66quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n67polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n67quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n67esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n67vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n67quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n68polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n68quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n68esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n68vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n68quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n69polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n69quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n69esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n69vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n69quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n70polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n70quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n70esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n70vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n70quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n71polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n71quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n71esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n71vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n71quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n72polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n72quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n72esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n72vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n72quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n73polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n73quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n73esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n73vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n73quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n74polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n74quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n74esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n74vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n74quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n75polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n75quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n75esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n75vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n75quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n76polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n76quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n76esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n76vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n76quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n77polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n77quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n77esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n77vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n77quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n78polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n78quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n78esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n78vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n78quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n79polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n79quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n79esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n79vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n79quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n80polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n80quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n80esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n80vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n80quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n81polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n81quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n81esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n81vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n81quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n82polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n82quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n82esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n82vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n82quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n83polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n83quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n83esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n83vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n83quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n84polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n84quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n84esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n84vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n84quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n85polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n85quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n85esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n85vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n85quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n86polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n86quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n86esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n86vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n86quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n87polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n87quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n87esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n87vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n87quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n88polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n88quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n88esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n88vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n88quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n89polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n89quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n89esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n89vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n89quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n90polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n90quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n90esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n90vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n90quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n91polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n91quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n91esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n91vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n91quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n92polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n92quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n92esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n92vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n92quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n93polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n93quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n93esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n93vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n93quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n94polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n94quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n94esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n94vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n94quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n95polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n95quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n95esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n95vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n95quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n96polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n96quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n96esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n96vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n96quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n97polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n97quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n97esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n97vend DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n97quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n98polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n98quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n98esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n98vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n98quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n99polrio VARCHAR(1) NOT NULL DEFAULT ' ', tt_n99quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_n99esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n99vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n99quant DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n100polrio VARCHAR(1) NOT NULL DEFAULT ' ',
  tt_n100quantgruppo DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n100esist DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n100vend DECIMAL(18,3) NOT NULL DEFAULT 0, tt_n100quant DECIMAL(18,3) NOT NULL DEFAULT 0,
  tt_totale DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, tt_codart, tt_magaz)
);

CREATE TABLE IF NOT EXISTS hhartprostorias (
  codditt VARCHAR(12) NOT NULL,
  ap_data DATE NOT NULL,
  ap_codnegozio SMALLINT NOT NULL,
  ap_codart VARCHAR(50) NOT NULL,
  ap_magaz SMALLINT NOT NULL,
  ap_esist DECIMAL(18,3) NOT NULL DEFAULT 0,
  ap_scacli DECIMAL(18,3) NOT NULL DEFAULT 0,
  ap_fase INT NOT NULL DEFAULT 0,
  PRIMARY KEY (codditt, ap_data, ap_codnegozio, ap_codart, ap_magaz)
);

