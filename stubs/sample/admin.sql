-- Sample delivery (stand-in for the files the tax administration delivers): the communes of the
-- admin database SQPX0NBL. NomCommune must match the name in communes.tsv.
INSERT INTO Commune (Id_Commune, NomCommune, CodeCommune) VALUES
 (1, 'SAINT-EXEMPLE', 99001),
 (2, 'VILLEBELLE', 99002);
