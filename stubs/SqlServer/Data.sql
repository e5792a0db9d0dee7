-- The shop's stock cards and their prices in the stand-in's database (price types 1, 2, 3).
INSERT INTO tbStok (nStokID, sKodu) VALUES (1, 'DOM001');
INSERT INTO tbStok (nStokID, sKodu) VALUES (2, 'BIB001');
INSERT INTO tbStok (nStokID, sKodu) VALUES (3, 'ELM001');
INSERT INTO tbStokFiyati (nStokID, sFiyatTipi, lFiyat) VALUES (1, '1', 24.90);
INSERT INTO tbStokFiyati (nStokID, sFiyatTipi, lFiyat) VALUES (1, '2', 22.50);
INSERT INTO tbStokFiyati (nStokID, sFiyatTipi, lFiyat) VALUES (2, '1', 39.75);
INSERT INTO tbStokFiyati (nStokID, sFiyatTipi, lFiyat) VALUES (3, '1', 18.00);
-- The user's product mapping for DOMATES SALKIM (the registry stand-in's user 11111111111).
INSERT INTO tbEFaturaKodlama (sVergiNo, sKodu, sModel) VALUES ('11111111111', 'DOMATES|SALKIM', 'DOM001');
