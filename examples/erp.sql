-- Example rows of the ERP company DEMO (database Ent_DEMO of the ERP stand-in), loaded by run.sh on top of
-- stubs/SqlServer/erp.sql: enough for each program's run from its start command.
-- Counters, shift, currency and constants (QUAMEZA, PRIRERO, ALVAVEX).
INSERT INTO ADIGSABITLER (TopluSeriNo, FatSerNo, FATURANO, IrsSerNo, IrsaliyeNo, BORDRONO, PORTFOYNO, ISLEMNO) VALUES ('E', 'F', 1, 'I', 1, 1, 1, 100);
INSERT INTO Parametre (Param, Deger) VALUES ('Vardiya No', '1');
INSERT INTO DOVIZT (NoId, GunFiyati) VALUES (1, 1);
-- Customer types, depots, stock groups and producers.
INSERT INTO GRUP (NoId, GrupKodu, GrupAdi, Turu) VALUES (1, 'T1', 'PERAKENDE', 'T'), (2, 'T2', 'TOPTAN', 'T'), (3, 'D1', 'MERKEZ', 'D'), (4, 'D2', 'SUBE', 'D'),
  (5, 'G1', 'GIDA', 'G'), (6, 'G2', 'TEMIZLIK', 'G'), (7, 'U1', 'U1', 'U'), (8, 'U2', 'U2', 'U');
-- Customers, one of them on a route, with an address and a carried-over balance.
INSERT INTO AMUSTERI (MUSNO, MUSKOD, MUSADI, MUSIL, MUSILCE, Tipi, Kilitli, SaticiKodu, Gorunum, MUSBORC, MUSALACAK, MUSBAKIYE, RISK, Iskonto1, Iskonto2, Iskonto3, FaturaOPlanGunu, TaksitTutari, Departman) VALUES
  (1, 'C1', 'Cari Bir', 'ANKARA', 'CANKAYA', 'PERAKENDE', 'Açık', 'S1', 0, 10, 0, 10, 0, 0, 0, 0, 0, 0, '01000000'),
  (2, 'C2', 'Cari Iki', 'ANKARA', 'KECIOREN', 'TOPTAN', 'Açık', 'S2', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '01000000');
INSERT INTO Adres (CariKodu, CariAdi, AdresNo, Adres1, Il, Ilce, Tel1) VALUES ('C1', 'Cari Bir', 1, 'Rut Adresi', 'ANKARA', 'CANKAYA', '312'), ('C2', 'Cari Iki', 2, 'Merkez', 'ANKARA', 'KECIOREN', '312');
INSERT INTO Rut (RutAdi, RutSirasi, CariKodu, CariUnvani, AdresNo) VALUES ('PAZARTESI', 1, 'C1', 'Cari Bir', 1);
INSERT INTO ACARI (MUSNO, MUSKOD, MUSADI, TARIH, BAACIKLA, ACIKLAMA, BA, BORC, ALACAK, ISLEMNO, TESSIRNO) VALUES (2, 'C2', 'Cari Iki', '2024-05-01 00:00:00', 'Fatura', 'devir', 'B', 100, 0, 11, '');
-- Stock cards with prices and stock in the depot MERKEZ.
INSERT INTO STOKKARTI (StokNo, Kodu, StokAdi, GrupAdi, UreticiFirmaKodu, OzelKod1, OzelKod2, Barkodu, AnaBirim, AktifPasif) VALUES
  (1, 'K1', 'Kart Bir', 'GIDA', 'U1', 'X', 'N', '8690001', 'AD', 'A'), (2, 'K2', 'Kart Iki', 'GIDA', 'U1', 'W', 'Y', '8690002', 'KG', 'A'),
  (3, 'K3', 'Kart Uc', 'TEMIZLIK', 'U2', 'W', 'Y', '8690003', 'AD', 'A');
INSERT INTO StokFiyat (Kodu, F1Fiyat, F2Fiyat) VALUES ('K1', 10.5, 9), ('K2', 20, 18), ('K3', 7, 6);
INSERT INTO STOKHAR (IslemTuru, GC, Depo, FaturaTarihi, Miktar, BirimMiktar, StokKodu, StokAdi) VALUES
  ('Alış', 'G', 'MERKEZ', '2024-01-01 00:00:00', 5, 1, 'K1', 'Kart Bir'), ('Alış', 'G', 'MERKEZ', '2024-01-01 00:00:00', 3, 1, 'K2', 'Kart Iki');
-- Loading orders waiting for the depot terminal (TORRELOR).
INSERT INTO ElTerminaliYukleme (IslemNo, IslemTarihi, StokKodu, StokAdi, AnaBirim, AnaBirimMiktar, YuklenenMiktar, KalanMiktar, Depo, Durumu) VALUES
  (55, '2024-01-02 00:00:00', 'K1', 'Kart Bir', 'AD', 1, 0, 12, 'MERKEZ', '1'), (56, '2024-01-03 00:00:00', 'K2', 'Kart Iki', 'KG', 1, 0, 7, 'SUBE', '1');
-- The terminal user 1 (ALVAVEX Step4), its defaults (the top department: no limit) and its 23 terminal settings, read in Ayar order (the 5th a number).
INSERT INTO Kullanicilar (No, GirisAdi, AdsSifre, FatSerNo, FATURANO, IrsSerNo, IrsaliyeNo, BORDRONO, PORTFOYNO) VALUES (1, 'DEMO', '', 'KF', 1, 'KI', 1, 1, 1);
INSERT INTO KullaniciAyarlari (KullaniciNo, Ayar, Deger) VALUES (1, 'Varsayılan Depo', 'MERKEZ'), (1, 'Varsayılan Satıcı Kodu', 'S1'), (1, 'Varsayilan Satıcı Adı', 'Satici Bir'),
  (1, 'Varsayılan Kasa Kodu', 'K01'), (1, 'Varsayılan Kasa Adi', 'Kasa'), (1, 'Varsayılan Visa Kasa Kodu', 'P01'), (1, 'Varsayılan Visa Kasa Adi', 'Pos'),
  (1, 'VarsayilanDepartmanAdi', 'MERKEZ'), (1, 'VarsayilanDepartmanDuzeyi', '01000000'), (1, 'VarsayilanDepartmanKodu', 'D01');
INSERT INTO KullaniciAyarlari (KullaniciNo, Ayar, Deger) VALUES (1, 'ElTerm00', '1'), (1, 'ElTerm01', '1'), (1, 'ElTerm02', '1'), (1, 'ElTerm03', '1'), (1, 'ElTerm04', '2'),
  (1, 'ElTerm05', '1'), (1, 'ElTerm06', '1'), (1, 'ElTerm07', '1'), (1, 'ElTerm08', '1'), (1, 'ElTerm09', '1'), (1, 'ElTerm10', '1'), (1, 'ElTerm11', '1'), (1, 'ElTerm12', '1'),
  (1, 'ElTerm13', '1'), (1, 'ElTerm14', '1'), (1, 'ElTerm15', '1'), (1, 'ElTerm16', '1'), (1, 'ElTerm17', '1'), (1, 'ElTerm18', '1'), (1, 'ElTerm19', '1'), (1, 'ElTerm20', '1'),
  (1, 'ElTerm21', '1'), (1, 'ElTerm22', '1');
