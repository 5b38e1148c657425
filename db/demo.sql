-- A few rows of the demo company DEMO, for trying the programs.
INSERT IGNORE INTO tabhhco (codditt, tb_codhhco, tb_deshhco, tb_deshhcoen) VALUES
  ('DEMO', 1, 'BIANCO', 'WHITE'), ('DEMO', 2, 'NERO', 'BLACK'), ('DEMO', 3, 'ROSSO', 'RED');
