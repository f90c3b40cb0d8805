-- Sample delivery, property tax (TF): rows of the commune databases (layout and marks: see CAD.sql).
-- Minimal rows for the start and a first search; the memos hold only the record codes that the
-- entities look for, their fields come with the description rows of src/Schema/desc_TF.sql.

-- @db BD99001
INSERT INTO TF (numtax, ifp, libcom, serierole, premzone, accesNom1, dnupro, ccdif, csect, memo) VALUES
 (0, '001', 'SAINT-EXEMPLE', NULL, NULL, NULL, NULL, NULL, NULL, pack('A1')),
 (NULL, NULL, NULL, '001', NULL, NULL, NULL, NULL, NULL, pack('A2@A3')),
 (1, '001', NULL, NULL, 'DURAND MARIE', 'DURAND', 'A00012', 1, 1, pack('C1@C2')),
 (2, '001', NULL, NULL, 'MARTIN PIERRE', 'MARTIN', 'A00020', 1, 1, pack('C1@C2'));

-- @db BD99002
INSERT INTO TF (numtax, ifp, libcom, serierole, premzone, accesNom1, dnupro, ccdif, csect, memo) VALUES
 (0, '002', 'VILLEBELLE', NULL, NULL, NULL, NULL, NULL, NULL, pack('A1')),
 (1, '002', NULL, NULL, 'BERNARD LUC', 'BERNARD', 'A00001', 1, 2, pack('C1@C2'));
