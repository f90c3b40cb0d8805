-- Sample delivery, income tax (IR): rows of the commune databases (layout and marks: see CAD.sql).
-- Minimal rows for the start and a first search; the memos hold only the record codes that the
-- entities look for, their fields come with the description rows of src/Schema/desc_IR.sql.
-- bconf: the tax offices of the department (csper '000'), listed in IRCdi.

INSERT INTO bconf (csdep, csdir, csci, cscb, cssa, csper, LSCD, LSSA, memo) VALUES
 ('99', '990', '01', '01', '01', '000', 'CDI DE SAINT-EXEMPLE', 'SIP DE SAINT-EXEMPLE', pack('20'));

-- @db BD99001
INSERT INTO commune (nomCommune, libelleVoie) VALUES
 ('SAINT-EXEMPLE', 'RUE DES LILAS'),
 ('SAINT-EXEMPLE', 'CHEMIN DU MOULIN');
INSERT INTO IR (nsco, zgl1av, ccodep, ccodir, csci, cscb, cssa, csdir, kccof, kccos, cncof, ltafr1, ltafb1, ltdabp, memo) VALUES
 (1000001, 'DURAND MARIE', '99', '990', '01', '01', '01', '990', '01', '01', 'A', 'RUE DES LILAS', 'SAINT-EXEMPLE', 'SAINT-EXEMPLE', pack('01@20')),
 (1000002, 'MARTIN PIERRE', '99', '990', '01', '01', '01', '990', '01', '01', 'A', 'CHEMIN DU MOULIN', 'SAINT-EXEMPLE', 'SAINT-EXEMPLE', pack('01@20'));

-- @db BD99002
INSERT INTO commune (nomCommune, libelleVoie) VALUES
 ('VILLEBELLE', 'PLACE DE LA MAIRIE');
INSERT INTO IR (nsco, zgl1av, ccodep, ccodir, csci, cscb, cssa, csdir, kccof, kccos, cncof, ltafr1, ltafb1, ltdabp, memo) VALUES
 (1000003, 'BERNARD LUC', '99', '990', '01', '01', '01', '990', '01', '01', 'A', 'PLACE DE LA MAIRIE', 'VILLEBELLE', 'VILLEBELLE', pack('01@20'));
