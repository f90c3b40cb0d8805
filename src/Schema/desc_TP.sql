-- Business tax (TP, CFE/IFER): description of the memo records, loaded into the admin database after admin.sql.
-- Same layout as desc_CAD.sql (see its head and NBAT/10, the worked example): one row per
-- (fic, codenr) in each of DescriptionTable, DescriptionFormat and DescriptionNature, with the
-- same number of "$"-separated positions; position i names the control that field i fills.
-- Code lists go to EquivalenceListe, service-only controls to NonVisible.
--
-- Records the TP entities and screens look up (fic/codenr, entity -> screen):
--   TP/C1 and TP/C2 entiteTPContribuable -> frmContribuableTP (two pages)
--   TP/P1 and TP/P2 entiteTPBases -> frmBasesTP, entiteTPCotis -> frmCotisTP,
--     entiteTPCotisIFER -> frmCotisIFER, entiteTPCotisIFERH -> frmCotisIFERH
--   TP/A1 entiteTPCommune -> frmCommuneTP   TP/A1..A9 entiteTPCommuneAgregat -> frmCommuneAgregatTP
--   TP/P3, TP/P4: loaded by the PostTraitement of frmCotisTP, frmCotisIFER and frmCotisIFERH.
--   TP/A2..A9: loaded by frmCommuneAgregatTP two by two (tabs tagged A2..A9): A2, A4, A6, A8
--     (CFE aggregates, all regimes / outside regime / ZAE / wind) fill the panel frmGenCFE and the
--     regime code cicuz; A3, A5, A7, A9 (IFER aggregates) fill frmDegrevCFE.
-- The recordset columns of the search (zrad11, QualPers, ifp ...) then overwrite the controls of the
-- same name; ccocom, ccodep and AnneeTrait come from the command line, libcom and ditp of the
-- taxpayer screen from the chosen commune and the year.

-- C1: the taxpayer (frmContribuableTP page 1): direction, SIE, IFU, accountant, ZAE, name, activity,
-- NACE, notice reference, SIREN, NIC, address.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'C1',
 'cenr$ccodir$csre$csreif$csper$cietz$zrad11$QualPers$liacp0$cnac$nuedscp$nuetsn$nuetni$niaf$niafbt$ctadr0$ltafvo');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'C1',
 '$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'C1',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$$X$X$X');

-- C2: addresses (frmContribuableTP page 2): taxation address, then the recipient of the notice (service only).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'C2',
 'cenr$lnafcn$ltafca$zrad14$ltafld$zrad16$zrad21$lnevcn$ltevca$zrad24$ltevld$zrad26');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'C2',
 '$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'C2',
 'X$X$X$X$X$X$X$X$X$X$X$X');

-- P1: bases and reductions (frmBasesTP; motpsu and _mbbso_0 on frmContribuableTP).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'P1',
 'cenr$motpsu$_mbbso_0$vbetf0$vbetfrp2$mbbs0$moetr2$moeta2$mbbsr$nbacmo$bx003p2$bx003a$bx011$mnbsma$bx003$mobs20$mobs21$mobs22$mobs25$mobs35$mobs45$mobs27$mobs28$mntpxc$mntpxs$mntpxe$mntpxt$mntpxtif$motpxc$motpxs$motpxe$motpxt$mnchxi$mnchxm$cnex01$cnex02$cnexcm$cnexcc$mbbsav$nbetc0');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'P1',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'P1',
 'X$N$N$N$N$N$N$N$N$N$X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$X$X$X$X$N$N');

-- P2: CFE, TCMA and TCCI contributions (frmCotisTP) and the IFER totals at the foot of frmCotisTP,
-- frmCotisIFER and frmCotisIFERH.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'P2',
 'cenr$motp30$mocnlt$motp31$mocnls$motp32$mocnlg$motp35$mocnle$motp45$mocule$motp55$mntpx$mntpxl$motpx$mctpav$mntpfg$motpct$mntpxm$mntpxi$mochcm$mochlm$mnchdp1$mnchpap2$mnchf1p2$motp37$mnchfm$motp42$motp38$mnchli$mntplm$mntpli$mnchfi$motp41$motp39$motp50$mctpbm$mntp19p1$bx001b$bx001c$mttppl$moexrc$moexmi$bn10n$mntpif$mntpct$bn02n$motpc9$motpp9$mctprv$bn10abc1$mctp70$bn10a$bn10aap2$bn10acp4$bn10aap3$bn10aep4$bn10ab$mntpmr$nbtpsn$mntpva$lib_mntpva$bn10b$mntpisomme');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'P2',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'P2',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$X$N$N');

-- P3: IFER 1519 D E F, 1519 HA, 1519 G / HB / 1599 quater B and 1599 quater A / A bis (the four
-- tabs of frmCotisIFER).
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'P3',
 'cenr$queteo$mntpeo$quethy$mntphy$quetnu$mntpnu$quetcp$mntpcp$quetch$mntpch$txetch$daetaa$daetaa1$mntpey$mocnd1$mocud1$modpd1$mctpey$motpnu$mocne1$mocue1$modpe1$mctpnu$mntphp$mocnf1$mocuf1$modpf1$mctphp$mocnfpp2$bn07d$qutpg1$txcng1$mntpg1$qutpg2$txcng2$mntpg2$qutpg3$mntpg3$qutpg4$txcng4$mntpg4$qutpg5$mntpg5$qutpg6$mntpg6$mocng1$mocug1$mocng2$mocug2$modpg2$mocng3$mocug3$modpg3$mocng4$mocug4$mocng5$mocug5$modpg5$mocng6$mocug6$modpg6$bn10ac$motpgn$mctpgz$bn07aa$quett1$mntpt1$quett2$mntpt2$quett3$mntpt3$motpte$mocnte$mocute$mctpte$quetge$mntpoep2$mocnoep2$morgoep2$motpoep2$bn10ae$nbtpr2$mntpr2$nbtpr4$mntpr4$nbtpr6$mntpr6$bn10ag$motprp$bn10ah$nbsn01$mntpm1$nbsn02$mntpm2$nbsn03$mntpm3$nbsn04$mntpm4$nbsn05$mntpm5$nbsn06$mntpm6$nbsn07$mntpm7$nbsn08$mntpm8$nbsn09$mntpm9$nbsn10$nbsnr1$mnsnr1$nbsnr2$mnsnr2$nbsnr3$mnsnr3$nbsnr4$mnsnr4$txeimr$mntprp$mctpmr$bn10ad$mosnfg$bn10af$nbtpr3$mntpr3$nbtpr4_$mntpr4_$_bn10b_0');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'P3',
 '$$$$$$$$$$$99V99$$$$$$$$$$$$$$$$$$$99V99$$99V99$$$99V99$$$$$99V99$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$99V99$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'P3',
 'X$N$N$N$N$N$N$N$N$N$N$N$$$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- P4: IFER 1519 H (frmCotisIFERH): the 27 lines of the frames (rate, quantity, amount), the lines
-- repeated on the white-zone tab (names ending in _), then the totals.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'P4',
 'cenr$qurpsr1$qutpsr1$mntpsj1$qurpsr2$qutpsr2$mntpsj2$qurpsr3$qutpsr3$mntpsj3$qurpsr4$qutpsr4$mntpsj4$qurpsr5$qutpsr5$mntpsj5$qurpsr6$qutpsr6$mntpsj6$qurpsr7$qutpsr7$mntpsj7$qurpsr8$qutpsr8$mntpsj8$qurpsr9$qutpsr9$mntpsj9$qurpsr10$qutpsr10$mntpsj10$qurpsr11$qutpsr11$mntpsj11$qurpsr12$qutpsr12$mntpsj12$qurpsr13$qutpsr13$mntpsj13$qurpsr14$qutpsr14$mntpsj14$qurpsr15$qutpsr15$mntpsj15$qurpsr16$qutpsr16$mntpsj16$qurpsr17$qutpsr17$mntpsj17$qurpsr18$qutpsr18$mntpsj18$qurpsr19$qutpsr19$mntpsj19$qurpsr20$qutpsr20$mntpsj20$qurpsr21$qutpsr21$mntpsj21$qurpsr22$qutpsr22$mntpsj22$qurpsr23$qutpsr23$mntpsj23$qurpsr24$qutpsr24$mntpsj24$qurpsr25$qutpsr25$mntpsj25$qurpsr26$qutpsr26$mntpsj26$qurpsr27$qutpsr27$mntpsj27$qurpsr4_$qutpsr4_$mntpsj4_$qurpsr5_$qutpsr5_$mntpsj5_$qurpsr6_$qutpsr6_$mntpsj6_$qurpsr10_$qutpsr10_$mntpsj10_$qurpsr11_$qutpsr11_$mntpsj11_$qurpsr12_$qutpsr12_$mntpsj12_$qurpsr19_$qutpsr19_$mntpsj19_$qurpsr20_$qutpsr20_$mntpsj20_$qurpsr21_$qutpsr21_$mntpsj21_$qurpsr25_$qutpsr25_$mntpsj25_$qurpsr26_$qutpsr26_$mntpsj26_$qurpsr27_$qutpsr27_$mntpsj27_$mbtpsrp3$mntpsrp3$bn10abp3$motpsr$modph1$mocnh1$mocuh1');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'P4',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'P4',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- A1: the commune (frmCommuneTP; ChargerTauxTP loads it into the taxpayer screens): role dates,
-- grouping, rates and bases.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'A1',
 'cenr$libcom$ditp$datpmj$datpmr$nrtp$tycngr$ctcngr$citpcn$txcnt0$txcns0$txcnu0$txcna0$txcnz2$txch0$txch1$txch2$txch23$txch24$mbtp01$mbtp02$mbtp03$mbtp04$mbtp05$mbtp06$mbtp07$mbtp08$mbtp09$mbtp10$mbtp11$mbtp12$mbtp13$mbtp14$mbtp15$mbtp16$mbtp17$mbtp18$mbtp19$mbtp20$mbtp21$mbtp22$mbtp23$mbtp24$mndpdf$mnchdf$mnrgdf$mnchd$mnchpa$mnchf1$mnchf2');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'A1',
 '$$$AAAAMMJJ$AAAAMMJJ$$$$$99V99$99V99$99V99$99V99$99V99$99V99$99V99$99V99$99V99$99V99$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'A1',
 'X$$$D$D$X$X$X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- A2 to A9: aggregates (frmCommuneAgregatTP), the even ones CFE, the odd ones IFER.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'A2',
 'cenr$cicuz$bx001d$mnbsco$mobssy$mnbsgp$mnbsts$mnbsci$mnbscm$vbetf$vbetfr$moetrc$moetra$mnbsge$mnbsif$mocnct$mocncs$mocncg$mocnce$mnchci$mochcm$nbchdf$nbchpa$nbchf1$motpcd$mocnlt$mocnls$mocnlg$mocnle$mocule$mnchli$mochlm$mocuge$morgif$morglf$mntp19');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'A2',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'A2',
 'X$X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'A3',
 'cenr$mocnd1$mocud1$modpd1$mocnd2$mocud2$modpd2$mocne1$mocue1$modpe1$mocnf1$mocuf1$modpf1$mocnf2$mocuf2$modpf2$mocnte$mocute$mocng2$mocug2$modpg2$mocnh1$mocuh1$modph1$mocnfp$mocufp$mocnoe$morgoe$bn10ae$mntpsr');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'A3',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'A3',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'A4',
 'cenr$cicuz$bx001d$mnbsco$mobssy$mnbsgp$mnbsts$mnbsci$mnbscm$vbetf$vbetfr$moetrc$moetra$mnbsge$mnbsif$mocnct$mocncs$mocncg$mocnce$mnchci$mochcm$nbchdf$nbchpa$nbchf1$motpcd$mocnlt$mocnls$mocnlg$mocnle$mocule$mnchli$mochlm$mocuge$morgif$morglf$mntp19');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'A4',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'A4',
 'X$X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'A5',
 'cenr$mocnd1$mocud1$modpd1$mocnd2$mocud2$modpd2$mocne1$mocue1$modpe1$mocnf1$mocuf1$modpf1$mocnf2$mocuf2$modpf2$mocnte$mocute$mocng2$mocug2$modpg2$mocnh1$mocuh1$modph1$mocnfp$mocufp$mocnoe$morgoe$bn10ae$mntpsr');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'A5',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'A5',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'A6',
 'cenr$cicuz$bx001d$mnbsco$mobssy$mnbsgp$mnbsts$mnbsci$mnbscm$vbetf$vbetfr$moetrc$moetra$mnbsge$mnbsif$mocnct$mocncs$mocncg$mocnce$mnchci$mochcm$nbchdf$nbchpa$nbchf1$motpcd$mocnlt$mocnls$mocnlg$mocnle$mocule$mnchli$mochlm$mocuge$morgif$morglf$mntp19');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'A6',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'A6',
 'X$X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'A7',
 'cenr$mocnd1$mocud1$modpd1$mocnd2$mocud2$modpd2$mocne1$mocue1$modpe1$mocnf1$mocuf1$modpf1$mocnf2$mocuf2$modpf2$mocnte$mocute$mocng2$mocug2$modpg2$mocnh1$mocuh1$modph1$mocnfp$mocufp$mocnoe$morgoe$bn10ae$mntpsr');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'A7',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'A7',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'A8',
 'cenr$cicuz$bx001d$mnbsco$mobssy$mnbsgp$mnbsts$mnbsci$mnbscm$vbetf$vbetfr$moetrc$moetra$mnbsge$mnbsif$mocnct$mocncs$mocncg$mocnce$mnchci$mochcm$nbchdf$nbchpa$nbchf1$motpcd$mocnlt$mocnls$mocnlg$mocnle$mocule$mnchli$mochlm$mocuge$morgif$morglf$mntp19');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'A8',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'A8',
 'X$X$X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('TP', 'A9',
 'cenr$mocnd1$mocud1$modpd1$mocnd2$mocud2$modpd2$mocne1$mocue1$modpe1$mocnf1$mocuf1$modpf1$mocnf2$mocuf2$modpf2$mocnte$mocute$mocng2$mocug2$modpg2$mocnh1$mocuh1$modph1$mocnfp$mocufp$mocnoe$morgoe$bn10ae$mntpsr');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('TP', 'A9',
 '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('TP', 'A9',
 'X$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N$N');

-- Controls hidden outside a service database (with their lbl_ label): the notice reference and NIC,
-- and the recipient of the notice.
INSERT INTO NonVisible (NomFichier, Enr, NomChamps) VALUES
 ('TP', 'C1', 'nuedscp'), ('TP', 'C1', 'nuetni'),
 ('TP', 'C2', 'zrad21'), ('TP', 'C2', 'lnevcn'), ('TP', 'C2', 'ltevca'), ('TP', 'C2', 'zrad24'), ('TP', 'C2', 'ltevld'), ('TP', 'C2', 'zrad26');
