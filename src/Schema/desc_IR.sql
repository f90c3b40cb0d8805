-- Income tax (IR): description of the memo records, loaded into the admin database after admin.sql.
-- Same layout as desc_CAD.sql (see its head and NBAT/10, the worked example): one row per
-- (fic, codenr) in each of DescriptionTable, DescriptionFormat and DescriptionNature, with the
-- same number of "$"-separated positions; position i names the control that field i fills.
-- Code lists go to EquivalenceListe, service-only controls to NonVisible.
--
-- Records the IR entities and screens look up (fic/codenr, entity -> screen):
--   IR/01 and IR/20 entiteIRRedevable -> frmIRRedevable (two pages; TypeFic "IR|BCONF")
--   IR/31 .. IR/39 entiteIRPage1 .. entiteIRPage9 -> frmPage1IR .. frmPage9IR and frmPage1bIR ..
--   BCONF/XX: the tax office record read by ChargerBConf (DORROREL_Util.BConf.vb) and
--   ChargerBConfNom (DORROREL_Util.RoleSheetIRTemplate.vb) for frmIRRedevable.
--
-- IR/31 .. IR/39 name every cell of the notice page, L<line>C<column>, lines 1 to 56 and
-- columns 1 to 5 (frmPageNIR shows lines 1-41, frmPageNbIR lines 42-56; the notice sheet reads
-- the same names). Column 1 is the line's text, through the IR_LXCX list (EquivalenceListe
-- IR/L1C1/31); a text "A;B;C;D;E" is spread over the five columns by PostTraitementIR.

-- IR/01: identification and header of the notice (frmIRRedevable, first page). The columns of
-- table IR (nsco, zgl1av, csdir, kccof ...) then fill the controls of the same name.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('IR', '01',
 'cenr$PARV4C$CIDELR$NRIREE$DPDIJR$DPDIMR$DPDI4R$DPDIAR$DPDIJM$DPDIMM$DPDI4M$DPDIAM$NUDOTR$CSCDP$CSPER$zgl2av$LTAFP$niaf$ctafb$cpafr$LTDAP$LTDAR1$LNCOC$LCCOT');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('IR', '01',
 '$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('IR', '01',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X');

-- IR/20: family situation and amounts (frmIRRedevable, second page).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('IR', '20',
 'cenr$CIDEC$CODEF$DNCOSI$DNCOA$DNEPSA$CIDEE$DNEFH1$NBEFCF$NBEFCG$NBEFCH$NBEFCI$NBEFCJ$NBEFCN$NBEFCR$NBIRPZ$TSIRAN$MNIRAN$MOIRC1$MBSGC$MNRBCP$MNIMPS');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('IR', '20',
 '$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('IR', '20',
 'X$X$X$X$X$X$X$X$$$$$$$$$X$N$N$N$N$N');

-- IR/31 .. IR/39: pages 1 to 9 of the notice, the same 280 cells each.
WITH RECURSIVE l(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM l WHERE n < 56),
 c(k) AS (SELECT 1 UNION ALL SELECT k + 1 FROM c WHERE k < 5),
 p(n) AS (SELECT 31 UNION ALL SELECT n + 1 FROM p WHERE n < 39),
 cellule(n, k) AS (SELECT n, k FROM l, c ORDER BY n, k)
INSERT INTO DescriptionTable (fic, codenr, memo)
 SELECT 'IR', CAST(p.n AS TEXT), (SELECT 'cenr$' || group_concat('L' || cellule.n || 'C' || k, '$') FROM cellule) FROM p;
WITH RECURSIVE l(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM l WHERE n < 56),
 c(k) AS (SELECT 1 UNION ALL SELECT k + 1 FROM c WHERE k < 5),
 p(n) AS (SELECT 31 UNION ALL SELECT n + 1 FROM p WHERE n < 39),
 cellule(n, k) AS (SELECT n, k FROM l, c ORDER BY n, k)
INSERT INTO DescriptionFormat (fic, codenr, memo)
 SELECT 'IR', CAST(p.n AS TEXT), (SELECT group_concat(CASE k WHEN 1 THEN 'IR_LXCX' ELSE '' END, '$') FROM (SELECT 0 AS k UNION ALL SELECT k FROM cellule)) FROM p;
WITH RECURSIVE l(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM l WHERE n < 56),
 c(k) AS (SELECT 1 UNION ALL SELECT k + 1 FROM c WHERE k < 5),
 p(n) AS (SELECT 31 UNION ALL SELECT n + 1 FROM p WHERE n < 39),
 cellule(n, k) AS (SELECT n, k FROM l, c ORDER BY n, k)
INSERT INTO DescriptionNature (fic, codenr, memo)
 SELECT 'IR', CAST(p.n AS TEXT), (SELECT group_concat(CASE k WHEN 1 THEN 'X' ELSE '' END, '$') FROM (SELECT 0 AS k UNION ALL SELECT k FROM cellule)) FROM p;

-- BCONF/XX: the tax office record of table bconf (ChargerBConf fills frmIRRedevable from its
-- first memo record; ChargerBConfNom takes the format and nature of LSCD and LSSA from it).
-- NTCD1: the office's telephone number.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('BCONF', 'XX',
 'cenr$LSCD$LSSA$LICIA3$LICIA4$NTCD1$LDSAJ1$LDSAJ2$LTDEAF');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('BCONF', 'XX',
 '$$$$$00 00 00 00 00$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('BCONF', 'XX',
 'X$$$$$N$$$');

-- Code lists: family situation (IR/20 CIDEC) and the line texts of the notice pages (IR_LXCX:
-- key IR & L1C1 & 31 & code, the same list for every page).
INSERT INTO EquivalenceListe (NomFichier, NomChamps, Enr, Code, Valeur) VALUES
 ('IR', 'CIDEC', '20', 'M', 'MARIE'),
 ('IR', 'CIDEC', '20', 'C', 'CELIBATAIRE'),
 ('IR', 'L1C1', '31', 'DETREV', 'DETAIL DES REVENUS;;;;'),
 ('IR', 'L1C1', '31', 'CALIMP', 'CALCUL DE L''IMPOT;;;;');
