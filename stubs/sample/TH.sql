-- Sample delivery, housing tax (TH): rows of the commune databases (layout and marks: see CAD.sql).
-- Minimal rows for the start and a first search; the memos hold only the record codes that the
-- entities look for, their fields come with the description rows of src/Schema/desc_TH.sql.

-- @db BD99001
INSERT INTO TH (numtax, ifp, libcom, nomcpt, accesNom1, libvoie, numimm, ccoriv, ccdif, csect, memo) VALUES
 (0, '001', 'SAINT-EXEMPLE', NULL, NULL, NULL, NULL, NULL, NULL, NULL, pack('A1')),
 (NULL, '001', 'SAINT-EXEMPLE', NULL, NULL, NULL, NULL, NULL, NULL, NULL, pack('A2@A3')),
 (1, '001', NULL, 'DURAND MARIE', 'DURAND', 'RUE DES LILAS', '0012', '0010', 1, 1, pack('C1@P1')),
 (2, '001', NULL, 'MARTIN PIERRE', 'MARTIN', 'CHEMIN DU MOULIN', '0003', '0020', 1, 1, pack('C1@P1'));

-- @db BD99002
INSERT INTO TH (numtax, ifp, libcom, nomcpt, accesNom1, libvoie, numimm, ccoriv, ccdif, csect, memo) VALUES
 (0, '002', 'VILLEBELLE', NULL, NULL, NULL, NULL, NULL, NULL, NULL, pack('A1')),
 (1, '002', NULL, 'BERNARD LUC', 'BERNARD', 'PLACE DE LA MAIRIE', '0001', '0005', 1, 2, pack('C1@P1'));
