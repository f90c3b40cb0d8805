-- Property tax (TF): description of the memo records, loaded into the admin database after admin.sql.
-- Same layout as desc_CAD.sql (see its head and NBAT/10, the worked example): one row per
-- (fic, codenr) in each of DescriptionTable, DescriptionFormat and DescriptionNature, with the
-- same number of "$"-separated positions; position i names the control that field i fills.
-- Code lists go to EquivalenceListe, service-only controls to NonVisible.
--
-- Records the TF entities and screens look up (fic/codenr, entity -> screen):
--   TF/C1 and TF/C2 entiteTFRedevable -> frmRedevableTF (two pages)
--   TF/P1 entiteTFBati -> frmBatiTF (ColIdent ccoriv, ColAffiche libvoie{)
--   TF/N1 entiteTFNonbati -> frmNonbatiTF      TF/A1 entiteTFCommune -> frmCommuneTF
--   TF/A2 and TF/A3 entiteTFCommuneAgregat -> frmCommuneAgregatTF (two pages), TF/A4 its UN panel
-- TF text fields (nature X) are written "name{value}" (e.g. numimm{0007}, btq{B}, libvoie{RUE X},
-- ccoriv{0010}): the searches and ReqRedevableTF look for these marks, the screens show the value.
-- Numbers (nature N) are plain digits: amounts in euros, rates with four implied decimals.
-- Memo of an article: C1@C2, then its N1 and P1 records (children of entiteTFRedevable).

-- TF/C1 and TF/C2: the article (taxpayer row), frmRedevableTF pages 1 and 2: the two debtors
-- (name and address lines, real right and dismemberment codes, MAJIC and SPI numbers), then the
-- taxed address and the totals. Columns premzone, ccdif, csect, HCNT, BOND ... fill the controls
-- of the same name.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TF', 'C1',
 'cenr$numrole$premzone$deuxzone$troiszone$quatzone$cinqzone$sixzone$Transapl1$coddr$coddem$debmajic1$NumSpi1$premzone2$deuxzone2$troiszone2$quatzone2$cinqzone2$sixzone2$Transapl2$coddr2$coddem2$debmajic2$NumSpi2$dnupro$ccpper');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TF', 'C1',
 '$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TF', 'C1',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X$X');

INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TF', 'C2',
 'cenr$adrimpos$TotCotisBati$TotCotisNBati$cotistsegp$cotistasalissee$cotisteomi$fpdl$deghab$Cotisjacl$cotisjaetat$cotisinfdouz$sompay$baseecf$numfact');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TF', 'C2',
 '$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TF', 'C2',
 'X$X$N$N$N$N$N$N$N$N$N$N$N$N$X');

-- TF/P1: one built address, frmBatiTF (entiteTFBati, child of the article; ColIdent ccoriv,
-- ColAffiche libvoie{): address, TEOM zone (codeom) and rate, bases and contributions.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TF', 'P1',
 'cenr$numimm$btq$libvoie$ccoriv$codeom$txbapp$basec$bases$baseic$based$basetse$basetsen$baseg$basetom$cotisc$cotiss$cotisic$cotisd$cotistse$cotistsen$cotisgemapi$cotisom$cotistotal$cotisclissee$cotisslissee$cotisiclissee$cotisdlissee$cotistselissee$cotistsenlissee$cotisgemapilissee$cotisteomlissee');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TF', 'P1',
 '$$$$$$99V9999$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TF', 'P1',
 'X$X$X$X$X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- TF/N1: one non built part, frmNonbatiTF (entiteTFNonbati, child of the article).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TF', 'N1',
 'cenr$basec$bases$baseic$basetatfpnb$basegemapi$basentatse$baser$baseca$basecaaa$bastacosy$bastacosy2$bastainterco$basegta$bastachagr$bastacaaa$cotisc$cotiss$cotisic$cotistatfpnb$cotisg$cotistsen$cotisr$cotisca$cotiscaaadp$cotiscaaadf$basjaclc$basjacls$basjaclic$cotisjacl$basjaec$basjaes$basjaeic$cotisjaetat$baseconst$baseconsti$baseFF$total');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TF', 'N1',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TF', 'N1',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- TF/A1: the commune rates row (numtax 0), frmCommuneTF; ChargerTauxTF copies it into the
-- rate controls (txb*, txn*) of frmBatiTF and frmNonbatiTF for the taxpayer's ifp. Rates as
-- 99V9999 (251200 = 25,12). Columns ifp and libcom fill the controls of the same name.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TF', 'A1',
 'cenr$ccodir$txbc$txbs$txbic$txbd$txbtsef$txbgemapi$txnc$txns$txnic$txntatfpnb$txngemapi$txntsef$txnca$txncaaa');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TF', 'A1',
 '$$99V9999$99V9999$99V9999$99V9999$99V9999$99V9999$99V9999$99V9999$99V9999$99V9999$99V9999$99V9999$99V9999$99V9999');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TF', 'A1',
 'X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- TF/A2 and TF/A3: the aggregate row (numtax NULL), frmCommuneAgregatTF pages 1 and 2: built
-- (A2) and non built (A3) totals of bases and contributions, TEOM zones P, RA..RE, smoothing
-- signs and steps. TF/A4: the UN totals (frmUN panel of the same screen).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TF', 'A2',
 'cenr$serierole$ccpper$totBBC$totCBC$totBBS$totCBS$totBBI$totCBI$totBBD$totCBD$totBBE$totCBE$totbbtsegp$totcbtsegp$totBBF$totCBF$totbbg$totcbg$totbbh$totcbh$totBOP$totCOP$totBORA$totCORA$totBORB$totCORB$totBORC$totCORC$totBORD$totCORD$totBORE$totCORE$totcoteomi$toptaxteomi');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TF', 'A2',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TF', 'A2',
 'X$X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$X');

INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TF', 'A3',
 'cenr$totBNC$totCNC$totBNS$totCNS$totBNI$totCNI$totBND$totCND$totBNE$totCNE$totnbtsegp$totcntsegp$totBNF$totCNF$totbng$totcng$totbntatfpnb$totcntatfpnb$totBNCA$totCNCA$totBNCAAA$totCNCAAA$totDFCAAA$totDegECF$totDegJAET$totDegJACL$totNV$totFrais$totMER$stotlissagec$totlissagec$stotlissages$totlissages$stotlissagei$totlissagei$stotlissaged$totlissaged$stotlissagef$totlissagef$stotlissagegp$totlissagegp$stotlissageg$totlissageg$stotlissageh$totlissageh$stotlissageom$totlissageom');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TF', 'A3',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TF', 'A3',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$X$N$X$N$X$N$X$N$X$N$X$N$X$N$X$N$X$N');

INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TF', 'A4',
 'cenr$totbunc$totcunbc$totbunbs$totcunbs$totbunbi$totcunbi$totbunbd$totcunbd$totbunbr$totcunbr$totbunbf$totcunbf$totcotisun');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TF', 'A4',
 '$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TF', 'A4',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- Code lists of the TF records: key file & control & record & code.
INSERT INTO EquivalenceListe (NomFichier, NomChamps, Enr, Code, Valeur) VALUES
 ('TF', 'coddr', 'C1', 'P', 'PROPRIETAIRE'),
 ('TF', 'coddr', 'C1', 'U', 'USUFRUITIER'),
 ('TF', 'coddr', 'C1', 'N', 'NU-PROPRIETAIRE'),
 ('TF', 'coddr2', 'C1', 'P', 'PROPRIETAIRE'),
 ('TF', 'coddr2', 'C1', 'U', 'USUFRUITIER'),
 ('TF', 'coddr2', 'C1', 'N', 'NU-PROPRIETAIRE');

-- Controls hidden outside a service database (as the search fields and the role sheet hide
-- them): (file, record, control).
INSERT INTO NonVisible (NomFichier, Enr, NomChamps) VALUES
 ('TF', 'C1', 'debmajic1'), ('TF', 'C1', 'debmajic2'), ('TF', 'C1', 'NumSpi1'),
 ('TF', 'C1', 'NumSpi2'), ('TF', 'C1', 'dnupro'), ('TF', 'C2', 'numfact'), ('TF', 'N1', 'baseFF');
