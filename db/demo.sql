-- A few rows of the demo company DEMO, for trying the programs.
INSERT IGNORE INTO tabhhco (codditt, tb_codhhco, tb_deshhco, tb_deshhcoen) VALUES
  ('DEMO', 1, 'BIANCO', 'WHITE'), ('DEMO', 2, 'NERO', 'BLACK'), ('DEMO', 3, 'ROSSO', 'RED');
INSERT IGNORE INTO tabhhtg (codditt, tb_codhhtg, tb_deshhtg, tb_deshhtgen) VALUES ('DEMO', 1, 'S', 'S'), ('DEMO', 2, 'M', 'M');
INSERT IGNORE INTO tabhhsc (codditt, tb_codhhsc, tb_codhhco, tb_deshhsc, tb_deshhscen) VALUES ('DEMO', 101, 1, 'AVORIO', 'IVORY');
INSERT IGNORE INTO tabhhne (codditt, tb_codhhne, tb_deshhne, tb_contohhne, tb_magazhhne, tb_gruppohhne, tb_tiporkhhne) VALUES
  ('DEMO', 1, 'NEGOZIO CENTRO', 1001, 1, 0, 'X'), ('DEMO', 2, 'NEGOZIO MARE', 1002, 1, 0, 'X');
INSERT IGNORE INTO valhhne (codditt, ne_codhhne, ne_gruppo, ne_polrio, ne_quant) VALUES ('DEMO', 1, 1, 'S', 10);
INSERT IGNORE INTO tabmaga (codditt, tb_codmaga, tb_desmaga) VALUES ('DEMO', 1, 'MAGAZZINO SEDE');
INSERT IGNORE INTO tabgmer (codditt, tb_codgmer, tb_desgmer) VALUES ('DEMO', 1, 'ABBIGLIAMENTO'), ('DEMO', 2, 'CALZATURE');
INSERT IGNORE INTO artico (codditt, ar_codart, ar_descr, ar_gruppo) VALUES
  ('DEMO', 'MAGLIA01', 'MAGLIA COTONE', 1), ('DEMO', 'SCARPA01', 'SCARPA PELLE', 2);
INSERT IGNORE INTO hhartpro (codditt, ap_codnegozio, ap_codart, ap_magaz, ap_esist) VALUES
  ('DEMO', 1, 'MAGLIA01', 1, 5), ('DEMO', 2, 'MAGLIA01', 1, 3), ('DEMO', 1, 'SCARPA01', 1, 2);
INSERT IGNORE INTO artpro (codditt, ap_codart, ap_magaz, ap_esist, ap_ordin) VALUES ('DEMO', 'MAGLIA01', 1, 40, 10), ('DEMO', 'SCARPA01', 1, 12, 0);
INSERT IGNORE INTO anagra (codditt, an_conto, an_descr1) VALUES ('DEMO', 1001, 'NEGOZIO CENTRO SRL'), ('DEMO', 1002, 'NEGOZIO MARE SRL');
INSERT IGNORE INTO tabciva (codditt, tb_codciva, tb_desciva, tb_aliq, tb_reparto) VALUES ('DEMO', 22, 'IVA 22%', 22, 1);
INSERT IGNORE INTO artico (codditt, ar_codart, ar_descr, ar_unmis, ar_codiva, ar_reparto) VALUES
  ('DEMO', 'MAGLIA', 'MAGLIA COTONE BLU', 'PZ', 22, 0), ('DEMO', 'SCIARPA', 'SCIARPA LANA', 'PZ', 22, 0);
INSERT IGNORE INTO listini (codditt, lc_codart, lc_listino, lc_prezzo) VALUES ('DEMO', 'MAGLIA', 1, 24.40), ('DEMO', 'SCIARPA', 1, 12.20);
INSERT IGNORE INTO artpro (codditt, ap_codart, ap_magaz, ap_fase, ap_esist) VALUES ('DEMO', 'MAGLIA', 1, 0, 8), ('DEMO', 'SCIARPA', 1, 0, 3);
INSERT IGNORE INTO tabregi (codditt, tb_codregi, tb_desregi) VALUES ('DEMO', 1, 'CASSA 1');
INSERT IGNORE INTO regbus (codditt, rb_prog, rb_sez, rb_subsez, rb_nome, rb_valore) VALUES
  ('DEMO', 'Bsregsre', 'Opzioni', 'admin', 'CausaleFallato', '9'), ('DEMO', 'Bsregsre', 'Opzioni', 'admin', 'MagazzinoFallato', '2');
-- Invoicing of the stores (BNARSITD): two stores of type X in group 1, their customers, articles and sales.
INSERT IGNORE INTO tabhhne (codditt, tb_codhhne, tb_deshhne, tb_contohhne, tb_magazhhne, tb_gruppohhne, tb_tiporkhhne) VALUES
  ('DEMO', 3, 'PUNTO VENDITA LAGO', 1003, 1, 1, 'X'), ('DEMO', 4, 'PUNTO VENDITA MONTE', 1004, 1, 1, 'X');
INSERT IGNORE INTO anagra (codditt, an_conto, an_descr1, an_listino, an_codpag, an_vett) VALUES
  ('DEMO', 1003, 'LAGO SRL', 1, 0, 0), ('DEMO', 1004, 'MONTE SNC', 0, 0, 1);
INSERT IGNORE INTO tabpaga (codditt, tb_codpaga, tb_despaga) VALUES ('DEMO', 1, 'RIMESSA DIRETTA');
INSERT IGNORE INTO artico (codditt, ar_codart, ar_descr, ar_unmis, ar_blocco) VALUES
  ('DEMO', 'MAGLIA', 'MAGLIA COTONE', 'PZ', 'N'), ('DEMO', 'PANTALONE', 'PANTALONE LINO', 'PZ', 'N'), ('DEMO', 'GIACCA', 'GIACCA LANA', 'PZ', 'S');
INSERT IGNORE INTO hhmovmag (codditt, mm_tipork, mm_anno, mm_serie, mm_numdoc, mm_riga, mm_codnegozio, mm_datdoc, mm_codart, mm_quant, mm_codiva, mm_prezzo) VALUES
  ('DEMO', 'S', 2024, ' ', 1, 1, 3, '2024-03-01', 'MAGLIA', 2, 22, 19.90), ('DEMO', 'S', 2024, ' ', 1, 2, 3, '2024-03-01', 'GIACCA', 1, 22, 120),
  ('DEMO', 'S', 2024, ' ', 2, 1, 4, '2024-03-02', 'PANTALONE', 3, 22, 49.50), ('DEMO', 'S', 2024, ' ', 2, 2, 4, '2024-03-02', 'MAGLIA', 1, 22, 19.90);
-- Re-assortment of the stores (BNARSITC): store 2 orders what it sold (rule V) of the clothing group.
INSERT IGNORE INTO valhhne (codditt, ne_codhhne, ne_gruppo, ne_polrio, ne_quant) VALUES ('DEMO', 2, 1, 'V', 0);
UPDATE hhartpro SET ap_scacli = 4 WHERE codditt = 'DEMO' AND ap_codnegozio = 2 AND ap_codart = 'MAGLIA01';
-- Import of received documents (BNARDOCL): the settings that must be filled in, the causal, the options (the FTP
-- server that the README starts on 127.0.0.1:2121, shop 1, supplier account 1001, price list 1).
INSERT IGNORE INTO tabpeve (codditt, tb_codpeve) VALUES ('DEMO', 1);
INSERT IGNORE INTO tabpeac (codditt, tb_codpeac) VALUES ('DEMO', 1);
INSERT IGNORE INTO tabcaum (codditt, tb_codcaum, tb_descaum, tb_causec) VALUES ('DEMO', 1, 'CARICO DA NEGOZIO', 0);
INSERT IGNORE INTO regbus (codditt, rb_prog, rb_sez, rb_subsez, rb_nome, rb_valore) VALUES
  ('', 'BSARDOCL', 'OPZIONI', '.', 'FTPServer', 'ftp://127.0.0.1:2121'), ('', 'BSARDOCL', 'OPZIONI', '.', 'User', 'sytavan'),
  ('', 'BSARDOCL', 'OPZIONI', '.', 'Password', 'sytavan'), ('', 'BSARDOCL', 'OPZIONI', '.', 'ContoNegozio', '1'),
  ('', 'BSARDOCL', 'OPZIONI', '.', 'ContoForn', '1001'), ('', 'BSARDOCL', 'OPZIONI', '.', 'Listino', '1');
-- The README's example for 001 and 012: the lines of goods group 5, and the operator admin in the company
-- structure (organig) with its resource (tabcope: default work, hourly cost, cost centre) and cost centre.
INSERT IGNORE INTO tabgmer (codditt, tb_codgmer, tb_desgmer) VALUES ('DEMO', 5, 'MAGLIERIA');
INSERT IGNORE INTO tabling (tb_codling, tb_desling) VALUES (1, 'UOMO'), (2, 'DONNA');
INSERT IGNORE INTO gmerlin (codditt, tl_codgmer, tl_codling) VALUES ('DEMO', 5, 1), ('DEMO', 5, 2);
INSERT IGNORE INTO organig (codditt, og_coperat, og_codcope) VALUES ('DEMO', 'admin', 1);
INSERT IGNORE INTO tabcope (codditt, tb_codcope, tb_descope, tb_ocodlavo, tb_ocosoras, tb_ocodcena) VALUES ('DEMO', 1, 'AMMINISTRATORE', 1, 30, 10);
INSERT IGNORE INTO tabcena (codditt, tb_codcena, tb_descena) VALUES ('DEMO', 10, 'NEGOZI');
