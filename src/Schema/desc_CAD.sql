-- Cadastre (CAD): description of the memo records, loaded into the admin database after admin.sql.
-- One row per (fic, codenr) in each of DescriptionTable, DescriptionFormat and DescriptionNature,
-- with the same number of "$"-separated positions. Position 0 names the record code field (the
-- loaders start at 1); position i is the control that field i of the record fills.
-- Natures: N number (FormatAff "" gives #,###; "9999V99" an implied decimal point),
-- X text (through EquivalenceListe), D date (FormatAff AAAAMMJJ, JJMMAAAA, AAAA), "" raw text.
--
-- Files and records the CAD entities and screens look up (fic/codenr, entity -> screen):
--   NBAT/10 entiteParc -> frmParc        NBAT/21 entiteSUF -> frmSUF
--   NBAT/30 entiteExoSUF -> frmExoSUF    NBAT/36 entiteImpSUF -> frmImpSUF
--   BATI/00 and BATI/10 entiteBati -> frmBati (two pages)   BATI/21 entitePEV -> frmPEV
--   BATI/30 entiteExoPEV   BATI/36 entiteImpPEV   BATI/40 entiteDHA   BATI/50 entiteDNH
--   BATI/60 entiteDep      PROP/(empty) entiteProp -> frmProp   FANR/(empty) entiteVoie -> frmVoie
--   FPDL/10 entitePDL -> frmPDL   FPDL/20, FPDL/30 entiteLot -> frmLot   DLOT/10 lots (RP)
--   BATI/20, 38, 71, 72 and PROP records: read by the RP and local sheets (MDIDGI.7, .13).

-- NBAT/10: the parcel (frmParc). The columns of the search result (Parcelle.*, Voie.ccovoi,
-- Voie.Libelle, Voie.Typvoie) then fill the controls of the same name as they stand.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('NBAT', '10',
 'cenr$ccodir$ccopre$ccosec$dnupla$dcntpa$dsrpar$dnupro$jdatat$dreflf$gpdl$cprsecr$ccosecr$dnuplar$dnupldl$gurbpa$dparpi$ccoarp$gparnf$gparbat$gpafpd$dnvoiri$dindic$ccovoi$ccoriv$ccocif');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('NBAT', '10',
 '$$$$$$$$JJMMAAAA$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('NBAT', '10',
 'X$X$X$X$N$N$X$X$D$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X');

-- Code lists of the CAD records: key file & control & record & code.
INSERT INTO EquivalenceListe (NomFichier, NomChamps, Enr, Code, Valeur) VALUES
 ('NBAT', 'gurbpa', '10', 'U', 'URBAINE'),
 ('NBAT', 'gurbpa', '10', 'N', 'NON URBAINE');

-- Controls hidden outside a service database: (file, record, control).
INSERT INTO NonVisible (NomFichier, Enr, NomChamps) VALUES ('NBAT', '10', 'ccocif');

-- Reports
-- Records the Relevé de propriété (MDIDGI.13 EditerVueRP, MDIDGI.11/12 lots and parcels) and the
-- local sheet (MDIDGI.7 EditerFicheBatiCAD, DORROREL_Util.5 templates) read by field name;
-- the names are also the controls of frmProp, frmBati, frmPEV, frmExoPEV, frmDep, frmSUF,
-- frmImpSUF, frmPDL and frmLot. DLOT/10 is the record of the Lot table (invarl: the local).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('PROP', '',
 'cenr$ccocif$dnuper$ccodro$ccodem$gdesip$gtoper$ccoqua$dnatpr$ccogrm$dsglpm$dforme$ddenom$dlign3$gtyp4$dlign4$dlign5$dlign6$ccopay$ccoriv$dnvoiri$dindic$dqualp$dnomlp$dprnlp$jdatnss$dldnss$expnee$dnomcp$dprncp$dsiren$dformjur$dnomus$dprnus');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('PROP', '',
 '$$$$$$$$$$$$$$$$$$$$$$$$$JJMMAAAA$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('PROP', '',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$D$X$X$X$X$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '00',
 'cenr$ccopre$ccosec$dnupla$dnubat$desc$dniv$dpor$ccoriv$ccovoi$dnvoiri$dindic$ccocif$dvoilib$cleinvar$ccpper');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '00',
 '$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '00',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '10',
 'cenr$gpdl$dsrpar$dnupro$jdatat$dnufnl$ccoeva$dteloc$gtauom$dcomrd$ccoplc$cconlc$dvltrt$ccoape$cc48lc$dloy48a$top48a$dnatlc$dnupas$gnexcf$dtaucf$dnatcg$jdatcgl$dnutbx$dvltla$janloc$ccsloc$fburx$gimtom$toprev$postel$ccoifp$dnbniv$jannat$cchpr');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '10',
 '$$$$JJMMAAAA$$$$$$$$$$$$$$$$$$JJMMAAAA$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '10',
 'X$X$X$X$D$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$D$X$X$X$X$X$X$X$X$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '21',
 'cenr$dnupev$ccoaff$ccostb$dcapec$dcetlc$dcsplca$dsupot$dvlper$dvlpera$gnexpl$ccthp$retimp$dnuref$rclsst$gnidom$dcsglca$ccogrb$cocdi$cosatp$gsatp$clocv$dvltpe$dcralca$dcapecr$dcfloc$ccocac$dnutrf$libocc$ccortar');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '21',
 '$$$$$9V99$9V99$$$$$$$$$$9V99$$$$$$$9V99$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '21',
 'X$X$X$X$X$N$N$N$N$N$X$X$X$X$X$X$N$X$X$X$X$X$N$N$X$X$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '30',
 'cenr$dnupev$dnuexb$ccolloc$pexb$gnextl$jandeb$janimp$vecdif$vecdifa$fcexb$fcexba$rcexba$dvldif2$dvldif2a$fcexb2$fcexba2$rcexba2');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '30',
 '$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '30',
 'X$X$X$X$X$X$X$X$N$N$N$N$N$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '36',
 'cenr$dnupev$vlbaia$vlbaiacom$vlbaiadep$vlbaiareg$vlbai$vlbaicom$vlbaidep$vlbaireg$bipevla$bipevlacom$bipevladep$bipevlareg$bateom');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '36',
 '$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '36',
 'X$X$N$N$N$N$N$N$N$N$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '38',
 'cenr$dnupev$bipevacom38');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '38',
 '$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '38',
 'X$X$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '60',
 'cenr$dnupev$dnudes$cconad$asitet$dsudep$dcimlc2$detent2$geaulc2$gelelc2$gchclc2$dnbbai2$dnbdou2$dnblav2$dnbwc2$deqtlc2$dmatgm2$dmatto2$dcspdea$dcetde2');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '60',
 '$$$$$$9V99$$$$$$$$$$$$9V99$9V99');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '60',
 'X$X$X$X$X$N$N$X$X$X$X$X$X$X$X$X$X$X$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('NBAT', '21',
 'cenr$ccosub$dcntsf$dnupro$gnexps$drcsuba$crgnum$dsgrpf$dclssf$cnatsp$drgpos$ccoprel$ccosecl$dnuplal$dnupdl$dnulot$rclsi$gnidom$ccostn$ccortar$postel$dcmjor$topja$datja$drcsub');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('NBAT', '21',
 '$$$$$9999V99$$$$$$$$$$$$$$$$$$JJMMAAAA$9999V99');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('NBAT', '21',
 'X$X$N$X$X$N$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$D$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('NBAT', '36',
 'cenr$ccosub$bisufadcom$bisufaddep$bisufadreg$bisufadgrp$majposacom');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('NBAT', '36',
 '$$9999V99$9999V99$9999V99$9999V99$9999V99');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('NBAT', '36',
 'X$X$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('FPDL', '10',
 'cenr$dnupdl$dnompdl$ctpdl$dmrpdl$dnivim$gprmut$dnupro$ccocif');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('FPDL', '10',
 '$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('FPDL', '10',
 'X$X$X$X$X$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('FPDL', '20',
 'cenr$ccoprea$ccoseca$dnuplaa');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('FPDL', '20',
 '$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('FPDL', '20',
 'X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('FPDL', '30',
 'cenr$dnulot$cconlo$dcntlo$dnumql$ddenql$dfilot$datact$dnupro$dreflf');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('FPDL', '30',
 '$$$$$$$JJMMAAAA$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('FPDL', '30',
 'X$X$X$N$N$N$X$D$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('DLOT', '10',
 'cenr$invarl$dnuml$ddenl');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('DLOT', '10',
 '$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('DLOT', '10',
 'X$X$N$N');

INSERT INTO EquivalenceListe (NomFichier, NomChamps, Enr, Code, Valeur) VALUES
 ('PROP', 'ccodro', '', 'P', 'PROPRIETAIRE'),
 ('PROP', 'ccodro', '', 'U', 'USUFRUITIER'),
 ('PROP', 'ccodro', '', 'G', 'GERANT'),
 ('BATI', 'cconlc', '10', 'MA', 'MAISON'),
 ('BATI', 'cconlc', '10', 'AP', 'APPARTEMENT'),
 ('BATI', 'cconad', '60', 'GA', 'GARAGE');
