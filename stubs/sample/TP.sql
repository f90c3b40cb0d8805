-- Sample delivery, business tax (TP): rows of the commune databases (layout and marks: see CAD.sql).
-- Minimal rows for the start and a first search; the memos hold only the record codes that the
-- entities look for, their fields come with the description rows of src/Schema/desc_TP.sql.

-- @db BD99001
INSERT INTO TP (ncco, ifp, libcom, zrad11, liacp0, ltafvo, ctadr0, niaf, nuetsn, nuetni, memo) VALUES
 (NULL, '001', 'SAINT-EXEMPLE', NULL, NULL, NULL, NULL, NULL, NULL, NULL, pack('A1')),
 (NULL, '001', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, pack('A2')),
 (1, '001', NULL, 'BOULANGERIE DU CENTRE', 'BOULANGERIE', 'RUE DES LILAS', '0010', '0012', '999000001', '00010', pack('C1@C2@P1@P2')),
 (2, '001', NULL, 'GARAGE DU MOULIN', 'GARAGE', 'CHEMIN DU MOULIN', '0020', '0003', '999000002', '00010', pack('C1@C2@P1@P2'));

-- @db BD99002
INSERT INTO TP (ncco, ifp, libcom, zrad11, liacp0, ltafvo, ctadr0, niaf, nuetsn, nuetni, memo) VALUES
 (NULL, '002', 'VILLEBELLE', NULL, NULL, NULL, NULL, NULL, NULL, NULL, pack('A1')),
 (1, '002', NULL, 'CAFE DE LA MAIRIE', 'CAFE', 'PLACE DE LA MAIRIE', '0005', '0001', '999000003', '00010', pack('C1@C2@P1@P2'));
