-- Sample ERP database for the SQL Server stand-in: the tables and columns that the program
-- reads and writes, with a few rows. Dates: 02.11.2026 for the listing, 03.11.2026 and
-- 04.11.2026 for sending.
create table tbHareketTipi (sHareketTipi nvarchar(10), sAciklama nvarchar(50), bIkinciFormmu bit);
insert into tbHareketTipi values ('SAT', 'Satış', 0), ('IAD', 'İade', 0), ('TRN', 'Transfer', 1);

create table tbDepo (sDepo nvarchar(10), sAciklama nvarchar(50));
insert into tbDepo values ('1', 'Merkez'), ('3', 'İnternet');

create table tbParamGenel (sFirmaAdi nvarchar(100), sFirmaAdresi nvarchar(200), sSemt nvarchar(50), sIl nvarchar(50),
  sPostaKodu nvarchar(10), sVergiDairesi nvarchar(50), sTelefon1 nvarchar(20), sTelefon3 nvarchar(100), sFax nvarchar(20), sEmail nvarchar(100));
insert into tbParamGenel values ('Örnek Mağazacılık A.Ş.', 'Atatürk Cad. No:1', 'Kadıköy', 'İstanbul', '34710', 'Kadıköy', '02165550000', 'www.shop.example', '02165550001', 'info@shop.example');

create table tbFirma (nFirmaID int primary key, sAciklama nvarchar(100), sVergiNo nvarchar(20), sVergiDairesi nvarchar(50),
  sAdres1 nvarchar(100), sAdres2 nvarchar(100), sSemt nvarchar(50), sIl nvarchar(50), sPostaKodu nvarchar(10), sGSM nvarchar(20), sEmail nvarchar(100));
insert into tbFirma values
  (1, 'Deneme Tekstil A.Ş.', '1234567890', 'Zincirlikuyu', 'Büyükdere Cad. 10', 'Kat 2', 'Şişli', 'İstanbul', '34394', '05325550001', 'muhasebe@deneme.example'),
  (2, 'Ayşe Yılmaz', '12345678901', '', 'Gül Sok. 5', '', 'Çankaya', 'Ankara', '06690', '05325550002', 'ayse@example.com'),
  (3, 'Boş Vergi Ltd', '', '', 'Liman Yolu 3', '', 'Konak', 'İzmir', '35210', '', '');

create table tbStokFisiMaster (nStokFisiID int primary key, sFisTipi nvarchar(3), dteFisTarihi datetime, lFisNo int, nFirmaID int,
  nGirisCikis int, sDepo nvarchar(10), sHareketTipi nvarchar(10), lNetTutar money,
  lKdv1 money, lKdv2 money, lKdv3 money, lKdv4 money, lKdv5 money,
  lKdvMatrahi1 money, lKdvMatrahi2 money, lKdvMatrahi3 money, lKdvMatrahi4 money, lKdvMatrahi5 money,
  nKdvOrani1 int, nKdvOrani2 int, nKdvOrani3 int, nKdvOrani4 int, nKdvOrani5 int,
  lMalIskontoTutari money, lDipIskontoTutari1 money, lDipIskontoTutari2 money, lDipIskontoTutari3 money);
insert into tbStokFisiMaster values
  (101, 'FS', '2026-11-02 00:00:00', 5001, 1, 3, '1', 'SAT', 236, 36, 0, 0, 0, 0, 200, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0, 0, 0),
  (102, 'FS', '2026-11-02 00:00:00', 5002, 2, 3, '3', 'SAT', 170, 0, 10, 0, 0, 10, 0, 100, 0, 0, 50, 0, 10, 0, 0, 20, 0, 0, 0, 0),
  (103, 'FA', '2026-11-02 00:00:00', 5003, 1, 2, '1', 'SAT', -118, -18, 0, 0, 0, 0, -100, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0, 0, 0),
  (104, 'FS', '2026-11-02 00:00:00', 5004, 3, 3, '1', 'SAT', 118, 18, 0, 0, 0, 0, 100, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0, 0, 0),
  (105, 'FS', '2026-11-02 00:00:00', 5005, 1, 3, '1', 'IAD', 118, 18, 0, 0, 0, 0, 100, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0, 0, 0),
  (106, 'FS', '2026-11-20 00:00:00', 5006, 1, 3, '1', 'SAT', 118, 18, 0, 0, 0, 0, 100, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0, 0, 0),
  (111, 'FS', '2026-11-03 00:00:00', 5011, 1, 3, '1', 'SAT', 236, 36, 0, 0, 0, 0, 200, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0, 0, 0),
  (112, 'FA', '2026-11-03 00:00:00', 5012, 2, 2, '1', 'SAT', -118, -18, 0, 0, 0, 0, -100, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0, 0, 0),
  (121, 'FS', '2026-11-04 00:00:00', 5021, 1, 3, '1', 'SAT', 118, 18, 0, 0, 0, 0, 100, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0, 0, 0);

create table tbStokFisiAciklamasi (nStokFisiID int, sAciklama1 nvarchar(100), sAciklama4 nvarchar(100));
insert into tbStokFisiAciklamasi select nStokFisiID, 'Fiş ' || lFisNo, 'A-' || nStokFisiID from tbStokFisiMaster;

create table tbStokFisiMasterEfatura (nStokFisiID int, ID nvarchar(40));
insert into tbStokFisiMasterEfatura values (104, '6f1c8a52-0d2e-4a57-9a43-2f6b1d7c0e01');

create table tbMusteri (nMusteriID int primary key, sAdi nvarchar(50), sSoyadi nvarchar(50), sVergiNo nvarchar(20), sIsyeriAdi nvarchar(100),
  sEvAdresi1 nvarchar(100), sEvAdresi2 nvarchar(100), sEvSemt nvarchar(50), sEvIl nvarchar(50), sEvPostaKodu nvarchar(10),
  sVergiDairesi nvarchar(50), sGSM nvarchar(20), sEmail nvarchar(100));
insert into tbMusteri values
  (1, 'Mehmet', 'Demir', '10987654321', '', 'Çiçek Sok. 7', 'D:3', 'Bornova', 'İzmir', '35040', '', '05335550003', 'mehmet@example.com'),
  (2, 'Ali', 'Kaya', '1234567890', 'Kaya Ticaret', 'Sanayi Cad. 2', '', 'Nilüfer', 'Bursa', '16120', 'Nilüfer', '05335550004', 'ali@example.com'),
  (3, 'Zeynep', 'Ak', '', '', 'Deniz Sok. 1', '', 'Muratpaşa', 'Antalya', '07100', '', '', '');

create table tbAlisVeris (nAlisVerisID int primary key, sFisTipi nvarchar(3), dteFaturaTarihi datetime, lFaturaNo int, nMusteriID int,
  nGirisCikis int, sMagaza nvarchar(10), sHareketTipi nvarchar(10), lNetTutar money, lVadeFarki money, lVadeKdv money,
  lKdv1 money, lKdv2 money, lKdv3 money, lKdv4 money, lKdv5 money,
  lKdvMatrahi1 money, lKdvMatrahi2 money, lKdvMatrahi3 money, lKdvMatrahi4 money, lKdvMatrahi5 money,
  nKdvOrani1 int, nKdvOrani2 int, nKdvOrani3 int, nKdvOrani4 int, nKdvOrani5 int,
  lMalIskontoTutari money, lDipIskontoTutari money);
insert into tbAlisVeris values
  (201, 'P', '2026-11-02 00:00:00', 7001, 1, 3, '3', 'SAT', 118, 0, 0, 18, 0, 0, 0, 0, 100, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0),
  (202, 'P', '2026-11-02 00:00:00', 7002, 2, 3, '1', 'SAT', 118, 0, 0, 18, 0, 0, 0, 0, 100, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0),
  (203, 'K', '2026-11-02 00:00:00', 7003, 3, 3, '1', 'SAT', 59, 0, 0, 0, 0, 0, 9, 0, 0, 0, 0, 50, 0, 0, 0, 0, 18, 0, 0, 0),
  (211, 'P', '2026-11-03 00:00:00', 7011, 1, 3, '3', 'SAT', 118, 0, 0, 18, 0, 0, 0, 0, 100, 0, 0, 0, 0, 18, 0, 0, 0, 0, 0, 0);

create table tbAlisVerisEFatura (nAlisVerisID int, ID nvarchar(40), bGonderildi bit);
insert into tbAlisVerisEFatura values (202, '0b3d4c1e-7a2f-4e51-8c6d-9e0f1a2b3c4d', 1), (203, '', 0);

create table tbOdeme (nAlisVerisID int, sOdemeSekli nvarchar(10), nOdemeKodu int, lOdemeTutar money, sAciklama nvarchar(100));
insert into tbOdeme values (201, 'HVL', 2, 118, 'Banka'), (202, 'NKT', 1, 118, ''), (203, 'NKT', 1, 59, ''), (211, 'HVL', 2, 118, 'Banka');

create table tbRenk (sRenk nvarchar(10), sRenkAdi nvarchar(50));
insert into tbRenk values ('01', 'Siyah'), ('02', 'Beyaz');

create table tbStok (nStokID int primary key, sKodu nvarchar(30), sAciklama nvarchar(100), sRenk nvarchar(10), sBeden nvarchar(10));
insert into tbStok values (1, 'GMLK-001', 'Gömlek', '01', 'M'), (2, 'PNT-002', 'Pantolon', '02', '32'), (3, 'CRP-003', 'Çorap', '', 'STD');

create table tbStokFisiDetayi (nIslemID int primary key, nStokFisiID int, nAlisVerisID int, nStokID int,
  lGirisMiktar1 money, lCikisMiktar1 money, lGirisTutar money, lCikisTutar money,
  lBrutFiyat money, lBrutTutar money, lIskontoTutari money, nKdvOrani int);
insert into tbStokFisiDetayi values
  (1, 101, 0, 1, 0, 2, 0, 200, 100, 200, 0, 18),
  (2, 102, 0, 2, 0, 1, 0, 100, 100, 100, 0, 10),
  (3, 102, 0, 3, 0, 5, 0, 50, 10, 50, 0, 20),
  (4, 103, 0, 1, -1, 0, -100, 0, -100, -100, 0, 18),
  (5, 104, 0, 1, 0, 1, 0, 100, 100, 100, 0, 18),
  (6, 105, 0, 1, 0, 1, 0, 100, 100, 100, 0, 18),
  (7, 106, 0, 1, 0, 1, 0, 100, 100, 100, 0, 18),
  (8, 111, 0, 1, 0, 2, 0, 200, 100, 200, 0, 18),
  (9, 112, 0, 2, -1, 0, -100, 0, -100, -100, 0, 18),
  (10, 121, 0, 1, 0, 1, 0, 100, 100, 100, 0, 18),
  (11, 0, 201, 1, 0, 1, 0, 100, 100, 100, 0, 18),
  (12, 0, 202, 1, 0, 1, 0, 100, 100, 100, 0, 18),
  (13, 0, 203, 3, 0, 5, 0, 50, 10, 50, 0, 18),
  (14, 0, 211, 2, 0, 1, 0, 100, 100, 100, 0, 18);
