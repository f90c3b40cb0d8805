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

-- Reports
-- Owner B00100 (two role numbers CCPPER 101 and 102): parcels AC 20 (101) and AC 21 (102), a lot of
-- PDL 001 on parcel AC 22 (account B00200), locals 0010100001 (101, with an exoneration and a
-- garage) and 0010100002 (102, lot 0000005 of PDL 001 on AC 21): the Relevé de propriété and the
-- local sheet. MEMOPDF: forms 6034 and 6035, base64 of a gzip file whose header names the PDF.
-- @db BD99001
INSERT INTO Prop (dnupro, dnulp, dnuper, ccodir, ddenom, dnomlp, dnomus, DPrnUs, memo) VALUES
 ('B00100', 1, '000301', '0', 'DUPONT/JEAN', 'DUPONT', 'DUPONT', 'JEAN',
  pack('$B00100$01$000301$P$1$1$M$DUPONT/JEAN$DUPONT$JEAN$$DUPONT$JEAN$$$12031950$69 LYON$$$$$$$$1$$$0012 0010RUE DES LILAS$$99001 SAINT-EXEMPLE$$$$0$9901$$$')),
 ('B00100', 2, '000302', '0', 'DUPONT/MARIE', 'DURAND', 'DUPONT', 'MARIE',
  pack('$B00100$02$000302$U$1$2$MME$DUPONT/MARIE$DURAND$MARIE$NEE$DUPONT$MARIE$$$04071952$44 NANTES$$$$$$$$1$$$0012 0010RUE DES LILAS$$99001 SAINT-EXEMPLE$$$$0$9901$$$')),
 ('B00200', 1, '000400', '0', 'SYNDICAT DES COPROPRIETAIRES LES TILLEULS', NULL, NULL, NULL,
  pack('$B00200$01$000400$P$2$$$SYNDICAT DES COPROPRIETAIRES LES TILLEULS$$$$$$$$$$$$SDC$$$$$1$$$0006 0020CHEMIN DU MOULIN$$99001 SAINT-EXEMPLE$$$$0$9901$$$'));

INSERT INTO Parcelle (ccopre, ccosec, dnupla, dnupro, ccoriv, dnvoiri, dindic, CCPPER, memo) VALUES
 (NULL, 'AC', 20, 'B00100', '0010', '0015', NULL, '101',
  pack('10$0$$AC$0020$000000540$T$B00100$15032010$$0$$$$$U$$$$$1$0015$$00010$0010$9901$@21$$dnupro{B00100}$000000540$$A$$S$01$$$$$$$$$000001250$$$$$$$@36$$000001250$$000001250$000001250')),
 (NULL, 'AC', 21, 'B00100', '0020', '0004', 'B', '102',
  pack('10$0$$AC$0021$000000310$T$B00100$02052016$$1$$$$$U$$$$$1$0004$B$00020$0020$9901$@21$$dnupro{B00100}$000000310$$A$$S$02$$$$$$$$$000000840$$$$$$$@36$$000000840$$000000840$000000840')),
 (NULL, 'AC', 22, 'B00200', '0020', '0006', NULL, '101',
  pack('10$0$$AC$0022$000001200$T$B00200$15032019$$1$$$$$U$$$$$1$0006$$00020$0020$9901$@21$$dnupro{B00100}$000001200$$A$$S$02$$$$$$$$$000000300$$AC$22$1$0000012$$'));

INSERT INTO Bati (invar, ccopre, ccosec, dnupla, dnupro, ccoriv, dnvoiri, dindic, dnubat, "Desc", dniv, dpor, toprev, gpdl, CCPPER, memo) VALUES
 ('0010100001', NULL, 'AC', 20, 'B00100', '0010', '0015', NULL, 'A', '01', '00', '01001', '0', NULL, '101',
  pack('00$0$001$0010100001$$AC$0020$A$01$00$01001$0010$00010$0015$$9901$RUE DES LILAS$K$@10$$T$B00100$15032010$$C$1$P$$$MA$$$$$$P$$$$$1975$02$$$$$$$$$$$@21$001$H$A$05$1.10$1.00$000000085$000002950$000002950$$P$$0012$$$1.00$1.00$000008850$$$$$$$$$DUPONT JEAN$@30$001$ECO$C$5000$2021$2025$$$$$$$$$$000001475$$$$$$$@36$000002950$$000001475$000002950$$000002950$$000001475@60$001$GA$000000018$0.50$$$1.00$0.90$$$$$$$$000000004$$')),
 ('0010100002', NULL, 'AC', 21, 'B00100', '0020', '0004', 'B', 'B', '02', '03', '03002', '0', '1', '102',
  pack('00$0$001$0010100002$$AC$0021$B$02$03$03002$0020$00020$0004$B$9901$CHEMIN DU MOULIN$K$@10$1$T$B00100$15032010$$C$1$P$$$AP$$$$$$P$$$$$1975$02$$$$$$$$$$$@21$001$H$A$05$1.10$1.00$000000052$000001830$000001830$$P$$0012$$$1.00$1.00$000005490$$$$$$$$$MARTIN LUC$@36$000001830$$000001830$000001830$$000001830$$000001830'));

INSERT INTO PDL (ccopre, ccosec, dnupla, dnupdl, dnupro, ctpdl, memo) VALUES
 (NULL, 'AC', 22, 1, 'B00200', 'CL',
  pack('10$$AC$0022$001$B00200$CL$LES TILLEULS$$$$9901@20$$AC$22@30$$AC$0022$001$0000012$dnupro{B00100}$0000245$0010000$1$000000045$15032019$$$9901')),
 (NULL, 'AC', 21, 1, 'B00100', 'CL',
  pack('10$$AC$0021$001$B00100$CL$LES CHARMES$$$$9901@20$$AC$21@30$$AC$0021$001$0000005$dnupro{B00100}$0000120$0001000$2$000000052$02052016$$$9901'));

INSERT INTO Lot (ccopre, ccosec, dnupla, dnupdl, dnulot, memo) VALUES
 (NULL, 'AC', 21, 1, '0000005', pack('10$0000120$0001000$invarl{0010100002}'));

INSERT INTO MEMOPDF (clememo, typememo, memopdf) VALUES
 ('6034', 'pdf',
  'H4sICAAAAAAC/0ZJQ0hFNjAzNC5wZGYAbZJRb5swFIXf+RXnJWr3kGKDnaZTVYmkjhqNQBScqlK1B7dxUqoMJnCmrr++toPaaAwhBN8959xr7MHydjakFyygIKifXoPra4Ty72+NcKqM2tc7hEu10y0iK1jh5ibQ1cYJo57hqAt/lJsWj7GT/7Qp9aEyoCfG+L9G92y0lR77hAu9KdWkfsMjsYBfcYxZZPNWuq0PzbNt5Pyz2jr8CwXrBnS3bVsZm9aC/zM263X3GWFxeDL+00GKcKJafazc6f0fbcpndZLCT1JSXe3MC+hl5AStabT6FUykn4kyyC1GBJdjArkBHUOmOBcykZbGDEOk+TRZP+D27C6ZzC2f59k3nOF8mi8W60yAEIoimWdyKB7EYpkK60myTAhEJIq9tItYianIClHgOyLP75NUrFe+g5zfC8hcWmLLzI1jS04lpFtUN3a3vLdGbwOCUUA+L4w4jzm2+GJXOFaqL8bHPUYp77GI0R6L6QkzjSr3uvH/tyjfNUZ25+vaHaRuO1ujGuPn5DELBgORz4IPx7ROQ80CAAA='),
 ('6035', 'pdf',
  'H4sICAAAAAAC/0ZJQ0hFNjAzNS5wZGYAbVLdbpswGL3nKc5NtPYiwwZM06mqRDJHjUogAqeqVO3CbZyMKoUKnCrb08920BqNIYTgfOfP2KPV9/mYfo08CoLm+dW7uYEvfr0r+DOp5b7ZwV/JneoQGEKB21tP1RtLDAaCE8+/rzYdnkJL/2FcmkOtQc+E4X+F9tkqQz3l+Eu1qeS0OeKJGIBdM0yiwPgVqmsO7YsJsvp5YxTuhSLqC9rbxNbauHVg/9SOBunOwy8Pz9p9WpDCn8pOnSZ3av+hdPUiz1zYmUuq6p3+CXoVWUKnWyXfvKlwnWgEsUVMcDUhEBvQCUSKCy4SYdCQYYw0nyXrR6yKfM7LcpFnGU/LS3zBxSxfLtcZByEUZbLIxJg/8uUq5UaVGBpHQILQUXuTgs94VvIS3xA4/CFJ+bpwGWLxwCFyYRAzjmwhM7IsLuyy+uL9Ao+t2noEsUf+XogZM423+MSucZrUnxibDDBK2QALIjrAQnqG6VZWe9W6P1xWvxVis/dNY49Sv6Gdlq12PVkYe6MRz+feH6EBztHPAgAA');
