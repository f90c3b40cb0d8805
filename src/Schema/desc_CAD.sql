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
