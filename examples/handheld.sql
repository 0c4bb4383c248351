-- Example rows of a handheld's PocketData.sdf for QUAMEZA's run (run.sh loads it on top of
-- 005_ALVAVEX/src/PocketData.sql): records in every tab, made on the handheld (PocketIslemNo <> 0), for the
-- customers and stock cards of examples/erp.sql.
INSERT INTO TBLSABITLER (VDepoKodu, VDepoAdi, VSaticiKodu, VSaticiAdi, VDovizKodu, VKasaKodu, VKasaAdi, FSeri, PocketIslemNo, RutKodu, RutAdi, RutBaslangicKm, RutBitisKm, AracAdi, AracPlaka, DepartmanKodu, DepartmanAdi, DepartmanDuzeyi)
  VALUES ('D1', 'MERKEZ', 'S1', 'Satici Bir', 'TL', 'K01', 'Kasa', 'A', 120, 'R1', 'PAZARTESI', 1000, 1120.5, 'KAMYON', '06 AB 12', 'D01', 'MERKEZ', '01000000');
INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi, AnaBirim) VALUES (1, 'K1', 'Kart Bir', 'AD'), (2, 'K2', 'Kart Iki', 'KG');
-- Yeni Cari Kartlar
INSERT INTO TBLCARIKARTLAR (CariNo, CariKodu, CariAdi, Yetkili, Adres1, Il, Ilce, Tel1, RiskLimiti, CariTipi, VadeGun, Kilitli, RutIci, RutSira, PckCari, AdresNo) VALUES
  (0, 'Y1', 'Yeni Bir', 'Ali', 'Cad. 1', 'ANKARA', 'CANKAYA', '111', 500, 'PERAKENDE', 30, 'Açık', 'E', 5, 'E', 1),
  (0, 'Y2', 'Yeni Iki', 'Veli', 'Sok. 2', 'ANKARA', 'KECIOREN', '222', 0, 'TOPTAN', 15, 'Açık', 'H', 0, 'E', 1);
INSERT INTO TBLCARICLUBKART (CariKodu, CariKartNo, Enlem, Boylam) VALUES ('C1', 'KART1', '39.91', '32.85');
-- Cari Hareketler
INSERT INTO TBLCARIISLEMLER (CariNo, CariKodu, CariAdi, Tarih, IslemTipi, Aciklama, BA, Borc, Alacak, MakbuzNo, FaturaNo, KasaTipi, KasaKodu, KasaAdi, IslemNo, PocketIslemNo, Bakiye) VALUES
  (1, 'C1', 'Cari Bir', '2024-06-03 11:00:00', 'Tahsilat', 'Nakit', 'A', 0, 150, 77, 0, 'N', 'K01', 'Kasa', 0, 107, 0),
  (2, 'C2', 'Cari Iki', '2024-06-03 12:00:00', 'Borc Dekontu', 'Fark', 'B', 40, 0, 0, 0, '', '', '', 0, 108, 0);
-- Siparişler ('S') and Faturalar ('D'): headers and their lines
INSERT INTO TBLSTOKHARDETBAG (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTarihi, IslemTipi, KdvHD, AcikKapali, VadeGun, IrsaliyeNo, IrsaliyeTarihi, Aciklama1, Aciklama2, Aciklama3, YazarKasaNo, EkIsk1, EkIsk2, EkIsk3, EkIsk1Tutar, EkIsk2Tutar, EkIsk3Tutar, Tutar, EkIskTutar, SatirIskTutar, KdvTutar, GenelTutar, IslemNo, PocketIslemNo, Tevkifat, TevkifatTutar, AdresNo) VALUES
  (501, 'S', 1, 'C1', 'Cari Bir', '2024-06-03 10:00:00', 'Verilen', 'H', 'A', 30, 0, '2024-06-03 00:00:00', 'Siparis', '', '', 0, 0, 0, 0, 0, 0, 0, 40, 0, 0, 10, 50, 0, 101, 0, 0, 1),
  (601, 'D', 2, 'C2', 'Cari Iki', '2024-06-03 10:30:00', 'Satış', 'H', 'A', 30, 0, '2024-06-03 00:00:00', 'Fatura', '', '', 0, 0, 0, 0, 0, 0, 0, 20, 0, 0, 5, 25, 0, 103, 0, 0, 2);
INSERT INTO TBLSTOKHAR (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTipi, StokNo, StokKodu, StokAdi, Miktar, FaturaMiktari, Birim, KdvsizBirimFiyat, KdvliBirimFiyat, Isk1, Isk2, Isk3, Isk4, EkIsk1, EkIsk2, EkIsk3, KdvOrani, IsksizTutar, SatirIskTutar, EkIskTutar, IskTutar, KdvTutar, GenelTutar, Depo, GC, KdvHD, IslemNo, PocketIslemNo) VALUES
  (501, 'S', 1, 'C1', 'Cari Bir', 'Verilen', 1, 'K1', 'Kart Bir', 2, 2, 'AD', 10, 12.5, 0, 0, 0, 0, 0, 0, 0, 25, 20, 0, 0, 0, 5, 25, 'MERKEZ', 'C', 'H', 0, 101),
  (501, 'S', 1, 'C1', 'Cari Bir', 'Verilen', 2, 'K2', 'Kart Iki', 1, 1, 'KG', 20, 25, 0, 0, 0, 0, 0, 0, 0, 25, 20, 0, 0, 0, 5, 25, 'MERKEZ', 'C', 'H', 0, 101),
  (601, 'D', 2, 'C2', 'Cari Iki', 'Satış', 1, 'K1', 'Kart Bir', 2, 2, 'AD', 10, 12.5, 0, 0, 0, 0, 0, 0, 0, 25, 20, 0, 0, 0, 5, 25, 'MERKEZ', 'C', 'H', 0, 103);
-- Bordrolar with their cheque and note
INSERT INTO TBLBORDRO (BordroNo, Tarih, CariKodu, CariAdi, EvrakTuru, Tutar, IslemNo, PocketIslemNo) VALUES
  (1, '2024-06-03 00:00:00', 'C1', 'Cari Bir', 'Çek', 300, 0, 109), (2, '2024-06-03 00:00:00', 'C2', 'Cari Iki', 'Senet', 200, 0, 110);
INSERT INTO TBLCEKSENET (BordroNo, EvrakNo, PortfoyNo, EvrakTuru, EvrakDurum, Tarih, CariKodu, CariAdi, VadeTarihi, Tutar, Borclu, Banka, Sube, Durum, Parcali, ParcaliBakiye, IslemNo, PocketIslemNo) VALUES
  (1, 3001, 1, 'Çek', 'Portföy', '2024-06-03 00:00:00', 'C1', 'Cari Bir', '2024-07-03 00:00:00', 300, 'Cari Bir', 'Banka A', 'Sube A', 'CG', 'H', 0, 0, 109),
  (2, 3002, 2, 'Senet', 'Portföy', '2024-06-03 00:00:00', 'C2', 'Cari Iki', '2024-08-03 00:00:00', 200, 'Cari Iki', '', '', 'SG', 'H', 0, 0, 110);
-- Gelir-Gider
INSERT INTO TBLGELIRGIDER (GGKodu, GGAdi, Tarih, IslemTuru, BA, Borc, Alacak, KarsiHesap, CariKodu, CariAdi, KasaKodu, KasaAdi, IslemNo, PocketIslemNo, Aciklama) VALUES
  ('G1', 'Yakit', '2024-06-03 00:00:00', 'Gider', 'B', 250, 0, 'Kasa', '', '', 'K01', 'Kasa', 0, 113, 'Mazot');
-- Ziyaret
INSERT INTO TBLZIYARET (CariKodu, CariAdi, Tarih, Aciklama, ZiyaretSaati, PocketIslemNo, AdresNo) VALUES ('C1', 'Cari Bir', '2024-06-03 00:00:00', 'Siparis alindi', '10:30', 115, 1);
INSERT INTO TBLCARIBARKODLARI (CariKodu, Barkodu, Aciklama, KontrolTarihi) VALUES ('C1', '869000001', 'Raf', '2024-06-03 10:31:00');
-- Depo Virman with its line
INSERT INTO TBLDEPOHARDETBAG (Tarih, CikisDepo, GirisDepo, IslemTipi, FisNo, IslemNo, PocketIslemNo) VALUES ('2024-06-03 00:00:00', 'MERKEZ', 'SUBE', 'Virman', 701, 0, 105);
INSERT INTO TBLSTOKHAR (FisNo, HareketTuru, CariKodu, CariAdi, StokKodu, StokAdi, Miktar, FaturaMiktari, Birim, KdvsizBirimFiyat, KdvliBirimFiyat, IsksizTutar, GenelTutar, Depo, KdvHD, PocketIslemNo) VALUES
  (701, 'V', '', '', 'K1', 'Kart Bir', 3, 3, 'AD', 0, 0, 0, 0, 'MERKEZ', 'H', 105);
