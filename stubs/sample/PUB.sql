-- Sample delivery, publicity of the tax (PUB): rows of the commune databases (layout and marks: see CAD.sql).
-- Minimal rows for the start and a first search; the memos hold only the record codes that the
-- entities look for, their fields come with the description rows of src/Schema/desc_PUB.sql.
-- The PUB database lists its communes and streets in table commune (ComboVille is refilled from
-- it once the first database is open).

-- @db BD99001
INSERT INTO commune (nomCommune, libelleVoie) VALUES
 ('SAINT-EXEMPLE', 'RUE DES LILAS'),
 ('SAINT-EXEMPLE', 'CHEMIN DU MOULIN'),
 ('VILLEBELLE', 'PLACE DE LA MAIRIE');
INSERT INTO PUB (nsco, lncon, lncons, lncopl, zltafc, niaf, ctafb, ltafr, ctafr, memo) VALUES
 (1, 'DURAND', NULL, 'MARIE', 'SAINT-EXEMPLE', '0012', NULL, 'RUE DES LILAS', '0010', pack('P600')),
 (2, 'MARTIN', NULL, 'PIERRE', 'SAINT-EXEMPLE', '0003', 'B', 'CHEMIN DU MOULIN', '0020', pack('P600')),
 (3, 'BERNARD', NULL, 'LUC', 'VILLEBELLE', '0001', NULL, 'PLACE DE LA MAIRIE', '0005', pack('P600'));

-- @db BD99002
INSERT INTO commune (nomCommune, libelleVoie) VALUES
 ('VILLEBELLE', 'PLACE DE LA MAIRIE');
INSERT INTO PUB (nsco, lncon, lncons, lncopl, zltafc, niaf, ctafb, ltafr, ctafr, memo) VALUES
 (3, 'BERNARD', NULL, 'LUC', 'VILLEBELLE', '0001', NULL, 'PLACE DE LA MAIRIE', '0005', pack('P600'));
