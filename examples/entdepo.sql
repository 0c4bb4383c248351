-- Example rows of the depot terminal's EntDepo.sdf for PRIRERO's run: the depots and stock cards that a TORRELOR send
-- leaves there (run.sh loads it on top of 002_PRIRERO/src/EntDepo.sql).
INSERT INTO TBLDEPOLAR (GrupNoid, GrupAdi) VALUES (3, 'MERKEZ'), (4, 'SUBE');
INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi) VALUES (1, 'K1', 'Kart Bir'), (2, 'K2', 'Kart Iki'), (3, 'K3', 'Kart Uc');
