-- EntDepo.sdf: the local SQL Server CE database of PRIRERO and TORRELOR (EntDepoDataSet), seven tables with the
-- columns and keys of the dataset and its table adapters. The start commands and tests make the .sdf from this text.
CREATE TABLE [TBLCARIKARTLAR] (
    [Noid] integer PRIMARY KEY AUTOINCREMENT,
    [CariNo] int,
    [CariKodu] nvarchar(30),
    [CariAdi] nvarchar(50)
);
CREATE TABLE [TBLDEPOHAR] (
    [IslemNo] int,
    [IslemTarihi] datetime,
    [StokKodu] nvarchar(30),
    [StokAdi] nvarchar(40),
    [AnaBirim] nvarchar(10),
    [AnaBirimMiktar] float,
    [AnaBirimBarkodu] nvarchar(16),
    [AnaBirimeGoreMiktar] float,
    [IkinciBirim] nvarchar(10),
    [IkinciBirimMiktar] float,
    [IkinciBirimBarkodu] nvarchar(16),
    [IkinciBirimeGoreMiktar] float,
    [UcuncuBirim] nvarchar(10),
    [UcuncuBirimMiktar] float,
    [UcuncuBirimBarkodu] nvarchar(16),
    [UcuncuBirimeGoreMiktar] float,
    [DorduncuBirim] nvarchar(10),
    [DorduncuBirimMiktar] float,
    [DorduncuBirimBarkodu] nvarchar(16),
    [DorduncuBirimeGoreMiktar] float,
    [BesinciBirim] nvarchar(10),
    [BesinciBirimMiktar] float,
    [BesinciBirimBarkodu] nvarchar(16),
    [BesinciBirimeGoreMiktar] float,
    [AltinciBirim] nvarchar(10),
    [AltinciBirimMiktar] float,
    [AltinciBirimBarkodu] nvarchar(16),
    [AltinciBirimeGoreMiktar] float,
    [YuklenenMiktar] float,
    [KalanMiktar] float,
    [Depo] nvarchar(30),
    [Durumu] nvarchar(1),
    [id] integer PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [TBLDEPOHARDETBAG] (
    [Noid] integer PRIMARY KEY AUTOINCREMENT,
    [IslemNo] int,
    [Tarih] datetime,
    [YuklenecekDepo] nvarchar(30),
    [Durumu] nvarchar(20)
);
CREATE TABLE [TBLDEPOLAR] (
    [Noid] integer PRIMARY KEY AUTOINCREMENT,
    [GrupNoid] int,
    [GrupAdi] nvarchar(30)
);
CREATE TABLE [TBLFISLER] (
    [Noid] integer PRIMARY KEY AUTOINCREMENT,
    [FisNo] int,
    [Tarih] datetime,
    [Turu] nvarchar(10),
    [CariKodu] nvarchar(30),
    [CariAdi] nvarchar(50),
    [DepoAdi] nvarchar(30)
);
CREATE TABLE [TBLHAREKETLER] (
    [Noid] integer PRIMARY KEY AUTOINCREMENT,
    [FisNo] int,
    [StokKodu] nvarchar(50),
    [StokAdi] nvarchar(50),
    [Miktar] float,
    [Birim] nvarchar(10),
    [Turu] nvarchar(10),
    [Depo] nvarchar(30)
);
CREATE TABLE [TBLSTOKKARTLARI] (
    [Noid] integer PRIMARY KEY AUTOINCREMENT,
    [StokNo] int,
    [StokKodu] nvarchar(50),
    [StokAdi] nvarchar(50),
    [GrupAdi] nvarchar(30),
    [UreticiFirma] nvarchar(30),
    [OzelKod1] nvarchar(4),
    [OzelKod2] nvarchar(4),
    [AlisKdv] smallint,
    [SatisKdv] smallint,
    [AlisIndirim1] float,
    [AlisIndirim2] float,
    [AlisIndirim3] float,
    [AlisIndirim4] float,
    [SatisIndirim1] float,
    [SatisIndirim2] float,
    [SatisIndirim3] float,
    [SatisIndirim4] float,
    [Aciklama] nvarchar(50),
    [AnaBirim] nvarchar(10),
    [AnaBirimBarkodu] nvarchar(16),
    [IkinciBirim] nvarchar(10),
    [IkinciBirimBarkodu] nvarchar(16),
    [IkinciBirimMiktari] float,
    [UcuncuBirim] nvarchar(10),
    [UcuncuBirimBarkodu] nvarchar(16),
    [UcuncuBirimMiktari] image,
    [DorduncuBirim] nvarchar(10),
    [DorduncuBirimBarkodu] nvarchar(16),
    [DorduncuBirimMiktari] float,
    [BesinciBirim] nvarchar(10),
    [BesinciBirimBarkodu] nvarchar(16),
    [BesinciBirimMiktari] float,
    [AltinciBirim] nvarchar(10),
    [AltinciBirimBarkodu] nvarchar(16),
    [AltinciBirimMiktari] float,
    [YuklenenMiktar] float
);
