-- Publicity of the tax (PUB): description of the memo records, loaded into the admin database after admin.sql.
-- Same layout as desc_CAD.sql (see its head and NBAT/10, the worked example): one row per
-- (fic, codenr) in each of DescriptionTable, DescriptionFormat and DescriptionNature, with the
-- same number of "$"-separated positions; position i names the control that field i fills.
-- Code lists go to EquivalenceListe, service-only controls to NonVisible.
--
-- Records the PUB entities and screens look up (fic/codenr, entity -> screen):
--   PUB/P600 entitePUBRedevable -> frmPub (ColIdent nsco, ColAffiche NomRedevable)

-- PUB/P600: the taxpayer's record (frmPub). The columns of the search (NomRedevable, nsco, niaf,
-- ctafb, ltafr, ctafr, zltafc) then fill the controls of the same name; PostTraitement derives
-- Gestionnaire from CSSA (or CSCDP) and pads NRIR3C.
INSERT INTO DescriptionTable (fic, codenr, memo) VALUES ('PUB', 'P600',
 'cenr$PARV4C$CIDOTR$ccodir$CSCI$CSCB$CSPER$CSSA$CSCDP$KCCOF$KCCOS$CNCOF$CLCOF$CICOIM$NBIRP$NRIR3C$CIIRTR$DEPEM$CODONI$TSIRVN$MCRVPQ$COIRQF$MCBSPP$MNIRID$MCIRPU$RNRVKH$MCIRPG$COIRWD$MCIRPP$CIUA$CIDELR$CCAFC$SigneIN$SigneIO$MNIRHA$LCDE4L$CIBSPQ$MCIRPE$MCIREN$MNCLTN$COMIFL$MNIRNR$TSIRNA$MNIRAI$DADIC1$CIIRDI');
INSERT INTO DescriptionFormat (fic, codenr, memo) VALUES ('PUB', 'P600',
 '$$$$$$$$$$$$$$$$$JJMMAAAA$$$$$$$$$$$$$$$$$$$$$$$$$$$JJMMAAAA$');
INSERT INTO DescriptionNature (fic, codenr, memo) VALUES ('PUB', 'P600',
 'X$X$X$X$X$X$X$X$X$X$X$X$X$X$$X$X$D$X$X$N$X$N$N$N$N$N$X$N$X$X$X$X$X$N$X$X$N$N$N$X$N$X$N$D$X');

-- Code list: code of non-taxation (key file & control & record & code).
INSERT INTO EquivalenceListe (NomFichier, NomChamps, Enr, Code, Valeur) VALUES
 ('PUB', 'CODONI', 'P600', 'S', 'SOUS LE SEUIL DE MISE EN RECOUVREMENT');
