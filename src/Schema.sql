-- The shop database's tables that the program reads and writes: stock cards, their prices, and
-- the mapping of the registry's product names ("MalinAdi|MalinCinsi") to stock codes per tax number.
CREATE TABLE tbStok (nStokID INT PRIMARY KEY, sKodu NVARCHAR(30) NOT NULL);
CREATE TABLE tbStokFiyati (nStokID INT NOT NULL, sFiyatTipi NVARCHAR(4) NOT NULL, lFiyat MONEY NOT NULL);
CREATE TABLE tbEFaturaKodlama (sVergiNo NVARCHAR(20) NOT NULL, sKodu NVARCHAR(200) NOT NULL, sModel NVARCHAR(30));
