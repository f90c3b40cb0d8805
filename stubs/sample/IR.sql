-- Sample delivery, income tax (IR): rows of the commune databases (layout and marks: see CAD.sql).
-- The IR database holds every commune of the delivery: the search panel lists them (and their
-- streets) from table commune, and the first database of the list is the one opened.
-- Memo of a taxpayer: record 01 (identification, header), 20 (family situation, amounts), then one
-- record per page of the notice, 31 (page 1) to 39 (page 9): 56 lines of 5 cells, each line's
-- text in its first cell, "TEXT;C2;C3;C4;C5" (or a code of the IR_LXCX list). Fields in the order
-- of src/Schema/desc_IR.sql.
-- bconf: the tax offices of the department (csper '000'), listed in IRCdi; memo record XX.

INSERT INTO bconf (csdep, csdir, csci, cscb, cssa, csper, LSCD, LSSA, memo) VALUES
 ('99', '990', '01', '01', '01', '000', 'CDI DE SAINT-EXEMPLE', 'SIP DE SAINT-EXEMPLE',
  pack('XX$CDI DE SAINT-EXEMPLE$SIP DE SAINT-EXEMPLE$1 PLACE DU CENTRE$99000 SAINT-EXEMPLE$0199000000$DU LUNDI AU VENDREDI$DE 9H A 16H$SAINT-EXEMPLE'));

-- @db BD99001
INSERT INTO commune (nomCommune, libelleVoie) VALUES
 ('SAINT-EXEMPLE', 'RUE DES LILAS'),
 ('SAINT-EXEMPLE', 'CHEMIN DU MOULIN'),
 ('VILLEBELLE', 'PLACE DE LA MAIRIE');
INSERT INTO IR (nsco, zgl1av, ccodep, ccodir, csci, cscb, cssa, csdir, kccof, kccos, cncof, ltafr1, ltafb1, ltdabp, memo) VALUES
 (1000001, 'DURAND MARIE', '99', '990', '01', '01', '01', '990', '01', '01', 'A', 'RUE DES LILAS', 'SAINT-EXEMPLE', 'SAINT-EXEMPLE',
  pack('01$2022$A$012$31$07$20$23$15$09$20$23$1$$123$OU M DURAND PAUL$RESIDENCE LES PINS$12$$99001$BAT A$12 RUE DES LILAS$$@20$M$$19$75$1977$$2010$1$0$1$$$$$3$11$4120$4270$$150$3970@31$DETREV$$$$$SALAIRES DECLARANT 1;;;;28 000$$$$$SALAIRES DECLARANT 2;;;;21 500$$$$$DEDUCTION 10 POUR CENT;;;2 800;2 150$$$$$REVENU BRUT GLOBAL;;;;44 550$$$$$COMPTE TENU DES CHARGES DEDUCTIBLES;;;;$$$$$REVENU IMPOSABLE;;;;44 550$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$REPORT DE LA PAGE 1;;;;44 550$$$$$NOMBRE DE PARTS;;;;3$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$@32$CALIMP$$$$$IMPOT SUR LE REVENU BRUT;;;;4 270$$$$$REDUCTION DONS;;;150;$$$$$IMPOT NET;;;;4 120$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$@33$RECOUVREMENT;;;;$$$$$PRELEVEMENT A LA SOURCE;;;;3 970$$$$$RESTE A PAYER;;;;150$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$')),
 (1000002, 'MARTIN PIERRE', '99', '990', '01', '01', '01', '990', '01', '01', 'A', 'CHEMIN DU MOULIN', 'SAINT-EXEMPLE', 'SAINT-EXEMPLE',
  pack('01$2022$A$012$31$07$20$23$15$09$20$23$1$$123$$$3$B$99001$$3 B CHEMIN DU MOULIN$$@20$C$$19$88$$$$$$$$$$$1$0$0$$$$@31$DETREV$$$$$SALAIRES DECLARANT 1;;;;9 800$$$$$REVENU IMPOSABLE;;;;8 820$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$')),
 (1000003, 'BERNARD LUC', '99', '990', '01', '01', '01', '990', '01', '01', 'A', 'PLACE DE LA MAIRIE', 'VILLEBELLE', 'VILLEBELLE',
  pack('01$2022$A$012$31$07$20$23$15$09$20$23$1$$123$$$1$$99002$$1 PLACE DE LA MAIRIE$$@20$M$$19$60$1962$$$2$$$$$$$3$11$5890$$$$@31$DETREV$$$$$PENSIONS DECLARANT 1;;;;34 000$$$$$PENSIONS DECLARANT 2;;;;27 000$$$$$REVENU IMPOSABLE;;;;54 900$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$@32$CALIMP$$$$$IMPOT NET;;;;5 890$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$'));
