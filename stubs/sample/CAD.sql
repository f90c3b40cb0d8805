-- Sample delivery, cadastre (CAD): rows of the commune databases.
-- make-sample.sh runs the lines before the first "-- @db" mark against every commune database,
-- and the lines after "-- @db NAME" against database NAME only (NAME as in communes.tsv).
-- pack('...') marks a memo written in clear: records separated by @, fields by $, field 0 the
-- record code; make-sample.sh packs it as AnalyseChaine does before loading. Absent values NULL.
-- Parcel memo, record 10 (src/Schema/desc_CAD.sql NBAT/10): 10$ccodir$ccopre$ccosec$dnupla$
-- dcntpa$dsrpar$dnupro$jdatat$dreflf$gpdl$cprsecr$ccosecr$dnuplar$dnupldl$gurbpa$dparpi$ccoarp$
-- gparnf$gparbat$gpafpd$dnvoiri$dindic$ccovoi$ccoriv$ccocif

-- @db BD99001
INSERT INTO Voie (ccoriv, ccovoi, Libelle, Typvoie, memo) VALUES
 ('0010', '00010', 'DES LILAS', 'RUE', ''),
 ('0020', '00020', 'DU MOULIN', 'CHEMIN', ''),
 ('B001', '00030', 'LES GRANDS CHAMPS', 'LIEU-DIT', '');

INSERT INTO Prop (dnupro, dnulp, dnuper, ccodir, ddenom, dnomlp, dnomus, DPrnUs, memo) VALUES
 ('A00012', 1, '000101', '0', 'MARTIN/PIERRE', 'MARTIN', 'MARTIN', 'PIERRE', ''),
 ('A00012', 2, '000102', '0', 'MARTIN/ANNE', 'MARTIN', 'LEROY', 'ANNE', ''),
 ('A00020', 1, '000200', '0', 'COMMUNE DE SAINT-EXEMPLE', NULL, NULL, NULL, '');

INSERT INTO Parcelle (ccopre, ccosec, dnupla, dnupro, ccoriv, dnvoiri, dindic, CCPPER, memo) VALUES
 (NULL, 'AB', 12, 'A00012', '0010', '0012', NULL, NULL,
  pack('10$0$$AB$0012$000001250$T$A00012$15032010$$0$$$$$U$$$$1$$0012$$00010$0010$9901')),
 (NULL, 'AB', 13, 'A00012', 'B001', NULL, NULL, NULL,
  pack('10$0$$AB$0013$000012000$T$A00012$15032010$$0$$$$$N$$$1$$$$$00030$B001$9901')),
 ('001', 'ZC', 5, 'A00020', '0020', '0003', 'B', NULL,
  pack('10$0$001$ZC$0005$000000480$T$A00020$02112001$$0$$$$$U$$$$1$$0003$B$00020$0020$9901'));

-- @db BD99002
INSERT INTO Voie (ccoriv, ccovoi, Libelle, Typvoie, memo) VALUES
 ('0005', '00005', 'DE LA MAIRIE', 'PLACE', '');

INSERT INTO Prop (dnupro, dnulp, dnuper, ccodir, ddenom, dnomlp, dnomus, DPrnUs, memo) VALUES
 ('A00001', 1, '000011', '0', 'BERNARD/LUC', 'BERNARD', 'BERNARD', 'LUC', '');

INSERT INTO Parcelle (ccopre, ccosec, dnupla, dnupro, ccoriv, dnvoiri, dindic, CCPPER, memo) VALUES
 (NULL, 'A', 1, 'A00001', '0005', '0001', NULL, NULL,
  pack('10$0$$A$0001$000000950$T$A00001$30061998$$0$$$$$U$$$$1$$0001$$00005$0005$9902'));
