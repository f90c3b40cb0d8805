-- Sample delivery, publicity of the tax (PUB): rows of the commune databases (layout and marks: see CAD.sql).
-- Memo: one P600 record per taxpayer, its fields in the order of PUB/P600 in
-- src/Schema/desc_PUB.sql (year, processing, services, key, parts, role, dates, bases, duties ...).
-- The PUB database lists its communes and streets in table commune (ComboVille is refilled from
-- it once the first database is open).

-- @db BD99001
INSERT INTO commune (nomCommune, libelleVoie) VALUES
 ('SAINT-EXEMPLE', 'RUE DES LILAS'),
 ('SAINT-EXEMPLE', 'CHEMIN DU MOULIN'),
 ('VILLEBELLE', 'PLACE DE LA MAIRIE');
INSERT INTO PUB (nsco, lncon, lncons, lncopl, zltafc, niaf, ctafb, ltafr, ctafr, memo) VALUES
 (1, 'DURAND', NULL, 'MARIE', 'SAINT-EXEMPLE', '0012', NULL, 'RUE DES LILAS', '0010',
  pack('P600$2022$1$0$01$02$123$045$$01$02$A$K$1$2$7$1$31072023$$30$48000$$1200$0$300$46500$4120$*$150$1$A$$+$+$4270$$$250$$3970$$$$$15042023$')),
 (2, 'MARTIN', NULL, 'PIERRE', 'SAINT-EXEMPLE', '0003', 'B', 'CHEMIN DU MOULIN', '0020',
  pack('P600$2022$1$0$01$02$123$$078$01$02$B$M$2$1$12$1$31082023$S$30$9800$$$$$9500$40$$$1$A$$+$+$$$$$$$$$$$15042023$')),
 (3, 'BERNARD', NULL, 'LUC', 'VILLEBELLE', '0001', NULL, 'PLACE DE LA MAIRIE', '0005',
  pack('P600$2022$1$0$01$02$123$046$$01$02$C$P$1$3$3$2$31072023$$30$61000$$$$1100$60200$5890$*$$1$A$$+$+$5890$$$$$4790$$$$$15042023$'));

-- @db BD99002
INSERT INTO commune (nomCommune, libelleVoie) VALUES
 ('VILLEBELLE', 'PLACE DE LA MAIRIE');
INSERT INTO PUB (nsco, lncon, lncons, lncopl, zltafc, niaf, ctafb, ltafr, ctafr, memo) VALUES
 (3, 'BERNARD', NULL, 'LUC', 'VILLEBELLE', '0001', NULL, 'PLACE DE LA MAIRIE', '0005',
  pack('P600$2022$1$0$01$02$123$046$$01$02$C$P$1$3$3$2$31072023$$30$61000$$$$1100$60200$5890$*$$1$A$$+$+$5890$$$$$4790$$$$$15042023$'));
