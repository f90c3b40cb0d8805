-- Housing tax (TH): description of the memo records, loaded into the admin database after admin.sql.
-- Same layout as desc_CAD.sql (see its head and NBAT/10, the worked example): one row per
-- (fic, codenr) in each of DescriptionTable, DescriptionFormat and DescriptionNature, with the
-- same number of "$"-separated positions; position i names the control that field i fills.
-- Code lists go to EquivalenceListe, service-only controls to NonVisible.
--
-- Records the TH entities and screens look up (fic/codenr, entity -> screen):
--   TH/C1 and TH/P1 entiteTHRedevable -> frmRedevableTH (two pages)
--   TH/P1 and TH/P2 entiteTHDetail -> frmDetailTH   TH/P1 and TH/P5 entiteTHDetailTHLV -> frmDetailTHLV
--   TH/P3 and TH/P4 entiteTHoccupants -> frmOccupantsTH (service)
--   TH/A1 entiteTHCommune -> frmCommuneTH   TH/A3 entiteTHCommuneAgregat -> frmCommuneAgregatTH
--   TH/A2 entiteTHAbattements -> frmAbattementsTH, entiteTHAbattementsReforme -> frmAbattementsTHReforme
--   TH/A4: read by the screens' PostTraitement (frmRedevableTH, frmDetailTHLV, frmCommuneAgregatTH,
--   frmAbattementsTH). The role sheet (EditerFicheRoleTH) reads the screens' controls by name.
-- An article's memo: C1@P1@P2@P3@P4, or C1@P1@P5 for vacant housing; the commune row: A1@A4; the
-- aggregate row: A2@A3@A4. Rates are given as 99V99 (2150 = 21,50 %).

-- TH/C1: the account (first page of frmRedevableTH): names and mailing address. The columns of the
-- search result (TH.*: numtax, ifp, libvoie, numimm, btq, ccoriv, ccdif, csect, numfact, numfip, NumSpi1/2,
-- codtax, codrol) then fill the controls of the same name as they stand.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TH', 'C1',
 'cenr$nomcpt$nomsuitecpt$compadrcpt$numimmcpt$libcomccpt$codpostcpt$burdistri$nomprop1$nomprop2$nomprop$indicdebit$ctresor');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TH', 'C1',
 '$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TH', 'C1',
 'X$X$X$X$X$X$X$X$X$X$X$X$X');

-- TH/P1: the article (second page of frmRedevableTH, first page of frmDetailTH and frmDetailTHLV, read by
-- frmOccupantsTH): tax regime, persons, relief, totals; rates and bases of the detail (frmDetailTH).
-- codrolcode is the role code as given; codrol comes from the column and frmRedevableTH shows its label.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TH', 'P1',
 'cenr$numrole$codtax$totpers$ERA$codrolcode$mntdegrev$codexoref$inclissageref$mntdegref$mntdegrefth$codk3$totcotisbrute$mtfrais$totprelev$totprelev15$mtinf12$mtpayer$txcom$txsynd$txgrp$tauxtse$txgemapi$basecom$basesynd$basegrp$basetse$basegemapi$cotistsegp');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TH', 'P1',
 '$$$$$$$$$$$$$$$$$$99V99$99V99$99V99$99V99$99V99$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TH', 'P1',
 'X$X$X$N$N$X$N$X$X$N$N$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- TH/P2: the detail of the housing tax (second page of frmDetailTH): abatements, rental values,
-- contributions by collectivity, the locals of the article (role sheet, detail part).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TH', 'P2',
 'cenr$agbcom$agbsynd$agbgrp$agbtse$agbgemapi$apaccom$apacsynd$apacgrp$apactse$apacgemapi$vllocprincthpthe$asbcom$asbsynd$asbgrp$asbtse$asbgemapi$ashcom$ashsynd$ashgrp$ashtse$ashgemapi$vldpt$vlcom$vlsynd$vlgrp$vltse$vlgemapi$esttsenouv$vlcomad$vlsyndad$vlniad$vlgemapiad$vlcomad65$vlsyndad65$vlniad65$vlgemapiad65$totcotiscommajo$cotissynd$cotisgrp$cotistse$cotisgemapi$cotiscomlissee$cotissyndlissee$cotisgrplissee$cotistselissee$cotisgemapilissee$mntmajo20ths$paslissage$natloc1$natloc2$natloc3$natloc4$invarloc1$invarloc2$invarloc3$invarloc4$vlloc1$vlloc2$vlloc3$vlloc4');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TH', 'P2',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TH', 'P2',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$X$X$X$X$X$X$X$X$N$N$N$N');

-- TH/P3: the occupants (first page of frmOccupantsTH, service database).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TH', 'P3',
 'cenr$nbOccupants$codeExo$cohab$designation1$nataff1$annee1$PartR1$RFR1$designation2$nataff2$annee2$PartR2$RFR2$designation3$nataff3$annee3$PartR3$RFR3$designation4$nataff4$annee4$PartR4$RFR4');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TH', 'P3',
 '$$$$$$AAAA$$$$$AAAA$$$$$AAAA$$$$$AAAA$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TH', 'P3',
 'X$N$X$X$X$X$D$$N$X$X$D$$N$X$X$D$$N$X$X$D$$N');

-- TH/P4: the TV contribution and the capping (second page of frmOccupantsTH).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TH', 'P4',
 'cenr$NbTV$QTVretenu$DegTV$DegTVretenu$MerTV$LFCotisPlaf$LFRedTX$LFPlafTheo$LNCotisPlaf$LNRedTx$LNRedABT$LNPlafTheo$LNPlafEff');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TH', 'P4',
 '$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TH', 'P4',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- TH/P5: vacant housing (THLV, second page of frmDetailTHLV): the record that marks an article as THLV.
-- vllocprin and vllocsec stay raw: frmDetailTHLV adds them with CInt.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TH', 'P5',
 'cenr$vllocprin$vllocsec$nblocthlv$esttsenouv$cotiscom$cotissynd$cotisgrp$cotistse$cotistsegp$cotisgemapi$totrecouv$invarocc1$natureocc1$valbruteocc1$invarocc2$natureocc2$valbruteocc2$invarocc3$natureocc3$valbruteocc3$invarocc4$natureocc4$valbruteocc4$invarocc5$natureocc5$valbruteocc5$invarocc6$natureocc6$valbruteocc6$invarocc7$natureocc7$valbruteocc7$invarocc8$natureocc8$valbruteocc8$invarocc9$natureocc9$valbruteocc9$invarocc10$natureocc10$valbruteocc10');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TH', 'P5',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TH', 'P5',
 'X$$$N$X$N$N$N$N$N$N$N$X$X$N$X$X$N$X$X$N$X$X$N$X$X$N$X$X$N$X$X$N$X$X$N$X$X$N$X$X$N');

-- TH/A1: the commune of one IFP (row numtax = 0; frmCommuneTH, and the header of the other screens).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TH', 'A1',
 'cenr$ccodir$libdir$typtrait$typgrp$numgrp$libInterCo$numrol1$dtrecouv1$dtmajo1$numrol2$dtrecouv2$dtmajo2$txcom$txsynd$txgrp$txtse$txtsegp$txtsen$txdpt$txgemapi$txmajoths$TxGlobal$txref2017$coefneutrcom$coefneutrtse');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TH', 'A1',
 '$$$$$$$$AAAAMMJJ$AAAAMMJJ$$AAAAMMJJ$AAAAMMJJ$99V99$99V99$99V99$99V99$99V99$99V99$99V99$99V99$99V99$99V99$99V99$9V9999$9V9999');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TH', 'A1',
 'X$X$X$X$X$X$X$X$D$D$X$D$D$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- TH/A2: the abatements (first record of the aggregate row; frmAbattementsTH) and their values after
-- the reform of the housing tax (frmAbattementsTHReforme).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TH', 'A2',
 'cenr$VLMcne$VLMIC$VLMDept$qagbcom$qagbcom12$qagbcom3$qagbcomspec$qagbcomash$qagbcomaj$qagbcom12aj$qagbcom3aj$qagbcomspecaj$qagbcomashaj$qagbgrp$qagbgrp12$qagbgrp3$qagbgrpspec$qagbgrpash$qagbtse$qagbtse12$qagbtse3$qagbtsespec$qagbtseash$qagbdpt$qagbdpt12$qagbdpt3$qagbdptspec$qagbdptash$AGBcne$APAC12cne$APAC3cne$ASBcne$AGBsynd$APAC12synd$APAC3synd$ASBsynd$AGBinterco$APAC12interco$APAC3interco$ASBinterco$AGBtse$APAC12tse$APAC3tse$ASBtse$AGBdept$APAC12dept$APAC3dept$ASBdept$agbgemapi$apacgemapi$apac3gemapi$asbgemapi$txrefthcne$txrefthsynd$txrefthinterco$txrefthtse$txrefthgemap$agbcneref$apac12cneref$apac3cneref$asbcneref$ashcneref$agbsyndref$apac12syndref$apac3syndref$asbsyndref$ashsyndref$agbintercoref$apac12intercoref$apac3intercoref$asbintercoref$ashintercoref$agbtseref$apac12tseref$apac3tseref$asbtseref$ashtseref$agbgemapiref$apacgemapiref$apac3gemapiref$asbgemapiref$ashgemapiref');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TH', 'A2',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$99V99$99V99$99V99$99V99$99V99$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TH', 'A2',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- TH/A3: the aggregates of the commune (aggregate row; frmCommuneAgregatTH).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TH', 'A3',
 'cenr$totBCne$totCCne$totBSynd$totCSynd$totBIC$totCIC$totBDept$totCDept$totBTSE$totCTSE$totBTSEn$totCTSEn$totBTSEgp$totCTSEgp$totbgemapi$totcgemapi$totmths$totFrais$TotPrelev$totprelev15$totMER$totDegMUG$totNV$totPlaft$totexorefth$totDEGred$totMerRed$paslissagecne$paslissagesynd$paslissageic$paslissagetse$paslissagegp$paslissagegemapi');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TH', 'A3',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TH', 'A3',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$$$$$$');

-- TH/A4: vacant housing (THLV) of the commune: origin of the THLV and of the GEMAPI (C commune,
-- I inter-co; the recipient rules of majAffichageTHLV read them), its rates and aggregates. In the
-- commune row and in the aggregate row (frmDetailTHLV and frmAbattementsTH read it from the first,
-- frmRedevableTH and frmCommuneAgregatTH from the second).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TH', 'A4',
 'cenr$codorigthlv$libgemapi$ttse$thtse$txgemapithlv$txtseeffective$totbcnethlv$totccnethlv$totbsyndthlv$totcsyndthlv$totbicthlv$totcicthlv$totbitse$totctse2$totbitsea$totctsea$totbgemapithlv$totcgemapithlv$totfraisthlv$TotPrelevthlv$totMERthlv');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TH', 'A4',
 '$$$99V99$99V99$99V99$99V99$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TH', 'A4',
 'X$X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- Code lists of the TH records: key file & control & record & code. frmRedevableTH turns the role
-- code (column codrol) into its label through THcodrolP1<code>: "Deg Total" sends the relief to degmug.
INSERT INTO EquivalenceListe (NomFichier, NomChamps, Enr, Code, Valeur) VALUES
 ('TH', 'codrol', 'P1', 'DT', 'Deg Total'),
 ('TH', 'codrol', 'P1', 'NV', 'Non valeur');

-- Controls hidden outside a service database: (file, record, control), as the search panel hides
-- the same numbers (Depart: THnumfip, THnumfact, THNumSPI).
INSERT INTO NonVisible (NomFichier, Enr, NomChamps) VALUES
 ('TH', 'C1', 'numfip'),
 ('TH', 'C1', 'numfact'),
 ('TH', 'C1', 'NumSpi1'),
 ('TH', 'C1', 'NumSpi2');
