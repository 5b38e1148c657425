-- A few rows of the demo company DEMO, for trying the programs.
INSERT IGNORE INTO tabhhco (codditt, tb_codhhco, tb_deshhco, tb_deshhcoen) VALUES
  ('DEMO', 1, 'BIANCO', 'WHITE'), ('DEMO', 2, 'NERO', 'BLACK'), ('DEMO', 3, 'ROSSO', 'RED');
INSERT IGNORE INTO tabciva (codditt, tb_codciva, tb_desciva, tb_aliq, tb_reparto) VALUES ('DEMO', 22, 'IVA 22%', 22, 1);
INSERT IGNORE INTO artico (codditt, ar_codart, ar_descr, ar_unmis, ar_codiva, ar_reparto) VALUES
  ('DEMO', 'MAGLIA', 'MAGLIA COTONE BLU', 'PZ', 22, 0), ('DEMO', 'SCIARPA', 'SCIARPA LANA', 'PZ', 22, 0);
INSERT IGNORE INTO listini (codditt, lc_codart, lc_listino, lc_prezzo) VALUES ('DEMO', 'MAGLIA', 1, 24.40), ('DEMO', 'SCIARPA', 1, 12.20);
INSERT IGNORE INTO artpro (codditt, ap_codart, ap_magaz, ap_fase, ap_esist) VALUES ('DEMO', 'MAGLIA', 1, 0, 8), ('DEMO', 'SCIARPA', 1, 0, 3);
INSERT IGNORE INTO tabregi (codditt, tb_codregi, tb_desregi) VALUES ('DEMO', 1, 'CASSA 1');
INSERT IGNORE INTO regbus (codditt, rb_prog, rb_sez, rb_subsez, rb_nome, rb_valore) VALUES
  ('DEMO', 'Bsregsre', 'Opzioni', 'admin', 'CausaleFallato', '9'), ('DEMO', 'Bsregsre', 'Opzioni', 'admin', 'MagazzinoFallato', '2');
