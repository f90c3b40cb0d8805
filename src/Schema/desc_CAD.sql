-- Cadastre (CAD): description of the memo records, loaded into the admin database after admin.sql.
-- One row per (fic, codenr) in each of DescriptionTable, DescriptionFormat and DescriptionNature,
-- with the same number of "$"-separated positions. Position 0 names the record code field (the
-- loaders start at 1); position i is the control that field i of the record fills.
-- Natures: N number (FormatAff "" gives #,###), X text (through EquivalenceListe, "name{...}"
-- values shown without the mark), D date (FormatAff AAAAMMJJ, JJMMAAAA, AAAA), "" raw text.
-- The control names are those of the screens' designers; a few positions name no control of any
-- screen and are read by name elsewhere: NBAT/10 dvoilib10, NBAT/21 ccortar, BATI/00 dvoilib,
-- BATI/21 dnupev (entitePEV) and gnextl, BATI/40, 50, 60 dnudes (entiteDHA, entiteDNH),
-- FPDL/20 (relevé de propriété), DLOT/10 dnuml, ddenl (sheets).
-- The columns of a top entity's row (Parcelle, Bati, Prop, Voie, PDL, with Voie's ccovoi, Libelle
-- and Typvoie for Parcelle and Bati) then fill the controls of the same name as they stand.

-- NBAT/10: parcel (frmParc, entiteParc).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('NBAT', '10',
 'cenr$ccodir$ccopre$ccosec$dnupla$dcntpa$dsrpar$dnupro$jdatat$dreflf$gpdl$cprsecr$ccosecr$dnuplar$dnupldl$gurbpa$dparpi$ccoarp$gparnf$gparbat$gpafpd$dnvoiri$dindic$ccovoi$ccoriv$ccocif$dvoilib10');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('NBAT', '10',
 '$$$$$$$$JJMMAAAA$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('NBAT', '10',
 'X$X$X$X$X$N$X$X$D$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X');

-- NBAT/21: fiscal subdivision (frmSUF, entiteSUF).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('NBAT', '21',
 'cenr$ccosub$dnupro$dcntsf$gnexps$ccostn$crgnum$dsgrpf$dclssf$cnatsp$drgpos$dcmjor$topja$datja$gnidom$postel$drcsub$drcsuba$ccoprel$ccosecl$dnuplal$dnupdl$dnulot$rclsi$ccortar');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('NBAT', '21',
 '$$$$$$$$$$$$$JJMMAAAA$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('NBAT', '21',
 'X$X$X$N$X$X$X$X$X$X$X$X$X$D$X$X$N$N$X$X$X$X$X$X$X');

-- NBAT/30: exemption of the SUF (frmExoSUF, entiteExoSUF).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('NBAT', '30',
 'cenr$ccoloc$pexn$vecexn$jandeb$jfinex$rcexnba$gnexts$rnuexm$fcexn$fcexna$rcexna$mpexnba');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('NBAT', '30',
 '$$$$AAAA$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('NBAT', '30',
 'X$X$X$N$D$X$N$X$X$X$N$N$N');

-- NBAT/36: taxation of the SUF (frmImpSUF, entiteImpSUF).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('NBAT', '36',
 'cenr$majposacom$bisufadcom$bisufadgrp$bisufaddep$bisufadreg');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('NBAT', '36',
 '$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('NBAT', '36',
 'X$N$N$N$N$N');

-- BATI/00: local, page 1 (frmBati panel frmInfo, entiteBati).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '00',
 'cenr$ccodir$ccocom$invar$ccopre$ccosec$dnupla$dnubat$Desc$dniv$dpor$CCORIV$ccovoi$dnvoiri$dindic$Ccocif$dvoilib$cleinvar$TextLOCINC2');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '00',
 '$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '00',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X');

-- BATI/10: local, page 2 (frmBati panel frmGene).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '10',
 'cenr$gpdl$dsrpar$dnupro$jdatat$dnufnl$ccoeva$dteloc$gtauom$dcomrd$ccoplc$cconlc$dvltrt$ccoape$cc48lc$dloy48a$top48a$dnatlc$dnupas$gnexcf$dtaucf$cchpr$jannat$dnbniv$Text3$postel$dnatcg$jdatcgl$dnutbx$dvltla$janloc$ccsloc$fburx$gimtom$ccoifp');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '10',
 '$$$$JJMMAAAA$$$$$$$$$$$$$$$$$$AAAA$$$$$JJMMAAAA$$$AAAA$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '10',
 'X$X$X$X$D$X$X$X$X$X$X$X$N$X$X$N$X$X$X$X$X$X$D$X$X$X$X$D$X$N$D$X$X$X$X');

-- BATI/20: revised data of the local (frmPEV.PostTraitement: ccosgb, dcapecr).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '20',
 'cenr$ccosgb$dcapecr');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '20',
 '$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '20',
 'X$X$X');

-- BATI/21: evaluation part (frmPEV, entitePEV; also frmDNH.PostTraitement).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '21',
 'cenr$dnupev$ccoaff$ccostb$dcapec$dcetlc$dcsplca$dsupot$dvlper$dvlpera$gnexpl$ccthp$retimp$dnuref$rclsst$gnidom$dcsglca$dcralca$dvltpe$clocv$ccortar$dnutrf$dcfloc$ccocac$cocdi$cosatp$gsatp$libocc$gnextl');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '21',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '21',
 'X$X$X$X$X$X$X$N$N$N$X$X$X$X$X$X$X$X$N$X$X$X$X$X$X$X$X$X$X');

-- BATI/30: exemption of the PEV (frmExoPEV, entiteExoPEV).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '30',
 'cenr$dnuexb$gnextl$ccolloc$pexb$jandeb$janimp$vecdif$vecdifa$fcexb$fcexba$rcexba$dvldif2$dvldif2a$fcexb2$fcexba2$rcexba2$valplaf$janbil$fcexba2_exo$rcexba2_c$rcexba2_gc$rcexba2_d$rcexba2_tse');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '30',
 '$$$$$AAAA$AAAA$$$$$$$$$$$$AAAA$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '30',
 'X$X$X$X$X$D$D$N$N$N$N$N$N$N$N$N$N$N$D$N$N$N$N$N');

-- BATI/36: taxation of the PEV (frmImpPEV, entiteImpPEV).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '36',
 'cenr$vlbaicom$vlbaiacom$bipevlacom$vlbaidep$vlbaiadep$bipevladep$vlbaiareg$bateom');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '36',
 '$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '36',
 'X$N$N$N$N$N$N$N$N');

-- BATI/40: dwelling description (frmDHA, entiteDHA).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '40',
 'cenr$dnudes$dnbppr$dnbsam$dnbcha$dnbcu8$dnbcu9$dnbsea$dnbann$dnbbai$dnbdou$dnblav$dnbwc$deqdha$dnbniv2$detent$dmatgm$dmatto$jannat2$geaulc$gelelc$gesclc$ggazlc$gasclc$gchclc$gvorlc$gteglc$dsupdc$dnbpdc$cconad1$dsueic1$dcimei1$cconad2$dsueic2$dcimei2$cconad3$dsueic3$dcimei3$cconad4$dsueic4$dcimei4');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '40',
 '$$$$$$$$$$$$$$$$$$AAAA$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '40',
 'X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$X$X$X$D$X$X$X$X$X$X$X$X$N$N$X$N$X$X$N$X$X$N$X$X$N$X');

-- BATI/50: professional local description (frmDNH, entiteDNH).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '50',
 'cenr$dnudes$vsurz1$vsurz2$vsurz3$vsurzt$vsurb1$vsurb2$vsupot');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '50',
 '$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '50',
 'X$X$N$N$N$N$N$N$N');

-- BATI/60: outbuilding (frmDep, entiteDep).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '60',
 'cenr$dnudes$cconad$dsudep$dcimlc2$asitet$detent2$dcspdea$dcetde2$geaulc2$gelelc2$gchclc2$dnbbai2$dnbdou2$dnblav2$dnbwc2$deqtlc2$dmatgm2$dmatto2');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '60',
 '$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '60',
 'X$X$X$N$X$X$X$X$X$X$X$X$N$N$N$N$N$X$X');

-- BATI/71: former evaluation of the PEV (frmPEV, "71" controls).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '71',
 'cenr$dvlper71$dvlpera71$dvltpem71$dcsplca71$dcsglca71$dcetlc71$dcralca71$ccortar71$ccostb71$dnuref71');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '71',
 '$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '71',
 'X$N$N$N$X$X$X$X$X$X$X');

-- BATI/72: former exemption amounts (frmExoPEV, "72" controls).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BATI', '72',
 'cenr$fcexb272$fcexba272$dvldif272$dvldif2a72$rcexba272');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BATI', '72',
 '$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BATI', '72',
 'X$N$N$N$N$N');

-- PROP/(empty): owner (frmProp, entiteProp): record code empty.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('PROP', '',
 'cenr$dnupro$dnulp$DNUPER$ccodro$gtoper$ccoqua$dqualp$ddenom$dnomlp$dprnlp$expnee$dnomus$dprnus$dnomcp$dprncp$jdatnss$dldnss$dsglpm$dforme$dformjur$dsiren$dnatpr$ccogrm$ccodem$gdesip$CheckGDESIP4$dlign3$dlign4$dlign5$dlign6$gtyp4$ccopay$dnirpp$ccodir$Ccocif$ccoriv$dnvoiri$dindic');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('PROP', '',
 '$$$$$$$$$$$$$$$$JJMMAAAA$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('PROP', '',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$D$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X');

-- FANR/(empty): street (frmVoie, entiteVoie): record code empty.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('FANR', '',
 'cenr$ccoriv$ccovoi$clemajic2$typvoie$Libelle$typevoie$prive_public$lieudit$motclassant$typecommune$recence$inf3000h$nbhabrecen$nbhabcompt$popfictive$datecreation$voieannulee$dataannulation');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('FANR', '',
 '$$$$$$$$$$$$$$$$AAAAMMJJ$$AAAAMMJJ');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('FANR', '',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$N$N$N$D$X$D');

-- FPDL/10: lot-divided property (frmPDL, entitePDL).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('FPDL', '10',
 'cenr$ccopre$ccosec$dnupla$dnupdl$dnupro$ctpdl$dnompdl$dmrpdl$gprmut$dnivim$ccocif');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('FPDL', '10',
 '$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('FPDL', '10',
 'X$X$X$X$X$X$X$X$X$X$X$X');

-- FPDL/20: parcels of the PDL (relevé de propriété).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('FPDL', '20',
 'cenr$ccoprea$ccoseca$dnuplaa');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('FPDL', '20',
 '$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('FPDL', '20',
 'X$X$X$X');

-- FPDL/30: lot (frmLot, entiteLot).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('FPDL', '30',
 'cenr$ccopre$ccosec$dnupla$dnupdl$dnulot$dnupro$dnumql$ddenql$cconlo$dcntlo$datact$dfilot$dreflf$ccocif');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('FPDL', '30',
 '$$$$$$$$$$$JJMMAAAA$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('FPDL', '30',
 'X$X$X$X$X$X$X$N$N$X$N$D$X$X$X');

-- DLOT/10: local of a lot, table Lot (frmLot.PostTraitement, cmdRechPlus PDL, sheets).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('DLOT', '10',
 'cenr$dnuml$ddenl$invarl');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('DLOT', '10',
 '$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('DLOT', '10',
 'X$N$N$X');

-- Code lists of the CAD records: key file & control & record & code.
INSERT INTO EquivalenceListe (NomFichier, NomChamps, Enr, Code, Valeur) VALUES
 ('NBAT', 'gurbpa', '10', 'U', 'URBAINE'),
 ('NBAT', 'gurbpa', '10', 'N', 'NON URBAINE'),
 ('NBAT', 'dsgrpf', '21', 'T', 'TERRES'),
 ('NBAT', 'dsgrpf', '21', 'P', 'PRES'),
 ('NBAT', 'dsgrpf', '21', 'S', 'SOLS'),
 ('NBAT', 'ccoloc', '30', 'C', 'COMMUNE'),
 ('NBAT', 'ccoloc', '30', 'GC', 'GROUPEMENT DE COMMUNES'),
 ('NBAT', 'ccoloc', '30', 'TA', 'Taxe additionnelle'),
 ('NBAT', 'pexn', '30', '5000', '50/100'),
 ('NBAT', 'pexn', '30', '10000', '100/100'),
 ('BATI', 'cconlc', '10', 'MA', 'MAISON'),
 ('BATI', 'cconlc', '10', 'AP', 'APPARTEMENT'),
 ('BATI', 'ccoaff', '21', 'H', 'HABITATION'),
 ('BATI', 'ccoaff', '21', 'P', 'PROFESSIONNEL'),
 ('BATI', 'ccolloc', '30', 'C', 'COMMUNE'),
 ('BATI', 'pexb', '30', '5000', '50/100'),
 ('BATI', 'cconad', '60', 'GA', 'GARAGE'),
 ('BATI', 'cconad', '60', 'CV', 'CAVE'),
 ('PROP', 'gtoper', '', '1', 'PHYSIQUE'),
 ('PROP', 'gtoper', '', '2', 'MORALE'),
 ('PROP', 'CCODRO', '', 'P', 'PROPRIETAIRE'),
 ('PROP', 'CCODRO', '', 'U', 'USUFRUITIER'),
 ('PROP', 'CCODRO', '', 'N', 'NU-PROPRIETAIRE');

-- Controls hidden outside a service database: (file, record, control).
INSERT INTO NonVisible (NomFichier, Enr, NomChamps) VALUES
 ('NBAT', '10', 'ccocif'),
 ('BATI', '10', 'dnufnl'),
 ('PROP', '', 'dnirpp'),
 ('FPDL', '30', 'ccocif');
