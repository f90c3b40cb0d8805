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
-- Records that the Relevé de propriété (MDIDGI.11-13: EditerVueRP, lots, parcels) and the local
-- sheet (MDIDGI.7 EditerFicheBatiCAD) read by field name. Same rows as the screens' (frmSUF,
-- frmImpSUF, frmBati, frmPEV, frmExoPEV, frmImpPEV, frmDep, frmProp, frmPDL, frmLot), except
-- PROP, which names ccodro in lower case: the reports compare the names exactly ("ccodro").
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('NBAT', '21',
 'cenr$ccosub$dnupro$dcntsf$gnexps$ccostn$crgnum$dsgrpf$dclssf$cnatsp$drgpos$dcmjor$topja$datja$gnidom$postel$drcsub$drcsuba$ccoprel$ccosecl$dnuplal$dnupdl$dnulot$rclsi$ccortar');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('NBAT', '21',
 '$$$$$$$$$$$$$JJMMAAAA$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('NBAT', '21',
 'X$X$X$N$X$X$X$X$X$X$X$X$X$D$X$X$N$N$X$X$X$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('NBAT', '36',
 'cenr$majposacom$bisufadcom$bisufadgrp$bisufaddep$bisufadreg');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('NBAT', '36',
 '$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('NBAT', '36',
 'X$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '00',
 'cenr$ccodir$ccocom$invar$ccopre$ccosec$dnupla$dnubat$Desc$dniv$dpor$CCORIV$ccovoi$dnvoiri$dindic$Ccocif$dvoilib$cleinvar$TextLOCINC2');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '00',
 '$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '00',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '10',
 'cenr$gpdl$dsrpar$dnupro$jdatat$dnufnl$ccoeva$dteloc$gtauom$dcomrd$ccoplc$cconlc$dvltrt$ccoape$cc48lc$dloy48a$top48a$dnatlc$dnupas$gnexcf$dtaucf$cchpr$jannat$dnbniv$Text3$postel$dnatcg$jdatcgl$dnutbx$dvltla$janloc$ccsloc$fburx$gimtom$ccoifp');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '10',
 '$$$$JJMMAAAA$$$$$$$$$$$$$$$$$$AAAA$$$$$JJMMAAAA$$$AAAA$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '10',
 'X$X$X$X$D$X$X$X$X$X$X$X$N$X$X$N$X$X$X$X$X$X$D$X$X$X$X$D$X$N$D$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '21',
 'cenr$dnupev$ccoaff$ccostb$dcapec$dcetlc$dcsplca$dsupot$dvlper$dvlpera$gnexpl$ccthp$retimp$dnuref$rclsst$gnidom$dcsglca$dcralca$dvltpe$clocv$ccortar$dnutrf$dcfloc$ccocac$cocdi$cosatp$gsatp$libocc$gnextl');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '21',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '21',
 'X$X$X$X$X$X$X$N$N$N$X$X$X$X$X$X$X$X$N$X$X$X$X$X$X$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '30',
 'cenr$dnuexb$gnextl$ccolloc$pexb$jandeb$janimp$vecdif$vecdifa$fcexb$fcexba$rcexba$dvldif2$dvldif2a$fcexb2$fcexba2$rcexba2$valplaf$janbil$fcexba2_exo$rcexba2_c$rcexba2_gc$rcexba2_d$rcexba2_tse');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '30',
 '$$$$$AAAA$AAAA$$$$$$$$$$$$AAAA$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '30',
 'X$X$X$X$X$D$D$N$N$N$N$N$N$N$N$N$N$N$D$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '36',
 'cenr$vlbaicom$vlbaiacom$bipevlacom$vlbaidep$vlbaiadep$bipevladep$vlbaiareg$bateom');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '36',
 '$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '36',
 'X$N$N$N$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '60',
 'cenr$dnudes$cconad$dsudep$dcimlc2$asitet$detent2$dcspdea$dcetde2$geaulc2$gelelc2$gchclc2$dnbbai2$dnbdou2$dnblav2$dnbwc2$deqtlc2$dmatgm2$dmatto2');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '60',
 '$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '60',
 'X$X$X$N$X$X$X$X$X$X$X$X$N$N$N$N$N$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('PROP', '',
 'cenr$dnupro$dnulp$DNUPER$ccodro$gtoper$ccoqua$dqualp$ddenom$dnomlp$dprnlp$expnee$dnomus$dprnus$dnomcp$dprncp$jdatnss$dldnss$dsglpm$dforme$dformjur$dsiren$dnatpr$ccogrm$ccodem$gdesip$CheckGDESIP4$dlign3$dlign4$dlign5$dlign6$gtyp4$ccopay$dnirpp$ccodir$Ccocif$ccoriv$dnvoiri$dindic');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('PROP', '',
 '$$$$$$$$$$$$$$$$JJMMAAAA$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('PROP', '',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$D$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('FPDL', '10',
 'cenr$ccopre$ccosec$dnupla$dnupdl$dnupro$ctpdl$dnompdl$dmrpdl$gprmut$dnivim$ccocif');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('FPDL', '10',
 '$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('FPDL', '10',
 'X$X$X$X$X$X$X$X$X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('FPDL', '20',
 'cenr$ccoprea$ccoseca$dnuplaa');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('FPDL', '20',
 '$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('FPDL', '20',
 'X$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('FPDL', '30',
 'cenr$ccopre$ccosec$dnupla$dnupdl$dnulot$dnupro$dnumql$ddenql$cconlo$dcntlo$datact$dfilot$dreflf$ccocif');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('FPDL', '30',
 '$$$$$$$$$$$JJMMAAAA$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('FPDL', '30',
 'X$X$X$X$X$X$X$N$N$X$N$D$X$X$X');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('DLOT', '10',
 'cenr$dnuml$ddenl$invarl');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('DLOT', '10',
 '$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('DLOT', '10',
 'X$N$N$X');

INSERT INTO EquivalenceListe (NomFichier, NomChamps, Enr, Code, Valeur) VALUES
 ('PROP', 'ccodro', '', 'P', 'PROPRIETAIRE'),
 ('PROP', 'ccodro', '', 'U', 'USUFRUITIER'),
 ('BATI', 'cconlc', '10', 'MA', 'MAISON'),
 ('BATI', 'cconlc', '10', 'AP', 'APPARTEMENT'),
 ('BATI', 'cconad', '60', 'GA', 'GARAGE');
