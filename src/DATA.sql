-- DATA.mdb: the tables MOBIL reads, with the columns at the positions the code reads them by
-- (select *). Amounts and quantities are DOUBLE, which SQLite keeps as REAL and Mono.Data.Sqlite
-- reads as Double (a column declared REAL it reads as Single); codes, dates and document numbers
-- are text.
-- Made in the folder where the program runs: sqlite3 DATA.mdb < DATA.sql

CREATE TABLE STOK (
    StokKodu TEXT, GrupKodu TEXT, GrupAdı TEXT, Stokİsmi TEXT, Birim TEXT, KDVOranı TEXT, KDVTipi TEXT,
    Fiyat1 DOUBLE, Fiyat2 DOUBLE, Fiyat3 DOUBLE, Fiyat4 DOUBLE, Barkodu TEXT, Fiyat5 DOUBLE, Mevcut DOUBLE);

CREATE TABLE CARI (
    CariKodu TEXT, İsim1 TEXT, Ünvan2 TEXT, Adres1 TEXT, Adres2 TEXT, Semt TEXT, İlçe TEXT, İl TEXT,
    Telefon TEXT, Fax TEXT, VergiDairesi TEXT, VergiNumarası TEXT, UygulanacakFiyat TEXT,
    Yetkili TEXT, Grup TEXT, Bakiye DOUBLE, VadeGün DOUBLE);

CREATE TABLE SFATURAB (
    BBelgeNo TEXT, BTarih TEXT, BAçıklama TEXT, BCariKodu TEXT, BÜnvan TEXT, BAy TEXT, BGün TEXT,
    BToplam DOUBLE, BKDV DOUBLE, BYekün DOUBLE, BAçıklama1 TEXT, BAçıklama2 TEXT, BSaat TEXT,
    Bİskonto DOUBLE, BNetToplam DOUBLE);

CREATE TABLE SFATURAH (
    HBelgeNo TEXT, HStokKodu TEXT, HStokAdı TEXT, HKdvOranı TEXT, HBirim TEXT, HMiktar DOUBLE,
    HFiyat DOUBLE, HTutar DOUBLE, HKdvliTutar DOUBLE, HSatırNo INTEGER, HUser TEXT);

CREATE TABLE AFATURAB (
    BBelgeNo TEXT, BTarih TEXT, BAçıklama TEXT, BCariKodu TEXT, BÜnvan TEXT, BAy TEXT, BGün TEXT,
    BToplam DOUBLE, BKDV DOUBLE, BYekün DOUBLE);

CREATE TABLE AFATURAH (
    HBelgeNo TEXT, HStokKodu TEXT, HStokAdı TEXT, HKdvOranı TEXT, HBirim TEXT, HMiktar DOUBLE,
    HFiyat DOUBLE, HTutar DOUBLE, HKdvliTutar DOUBLE, HSatırNo INTEGER);

-- Stock and customer ledgers. Like Jet's number fields, the amounts default to 0, so that
-- FStokWİn's Sum([Giren]-[Çıkan]) counts every movement.
CREATE TABLE FIS_STOK (
    StokKodu TEXT, Tarih TEXT, Açıklama TEXT, Giren DOUBLE DEFAULT 0, Çıkan DOUBLE DEFAULT 0,
    Borç DOUBLE DEFAULT 0, Alacak DOUBLE DEFAULT 0, BelgeNo TEXT, BelgeTürü TEXT, CariKodu TEXT);

CREATE TABLE FIS_CARI (
    CariKodu TEXT, Tarih TEXT, BelgeNo TEXT, BelgeTürü TEXT, Açıklama TEXT, isim1 TEXT,
    Borç DOUBLE DEFAULT 0, Alacak DOUBLE DEFAULT 0);

CREATE TABLE PARAMETRELER (
    ID TEXT, Ünvan1 TEXT, Ünvan2 TEXT, Adres1 TEXT, Adres2 TEXT, İlçe TEXT, İl TEXT,
    VergiDairesi TEXT, VergiNo TEXT, Telefon TEXT, Fax TEXT, C11 TEXT, C21 TEXT, C31 TEXT, C41 TEXT,
    Login TEXT);
INSERT INTO PARAMETRELER VALUES ('1', '', '', '', '', '', '', '', '', '', '', 'Hayır', 'Hayır', 'Hayır', 'Hayır', '');

-- Datasoft: year code, program folder (where dsoftw is), data folder (where its exports are
-- read), company code. The folders are relative to the run folder: the program folder is the
-- stand-in in stubs/datasoft, the data folder run/DATASOFT.
CREATE TABLE DATASOFT_CONNECT (
    id TEXT, Yıl TEXT, ProgramDizini TEXT, DataDizini TEXT, FirmaKodu TEXT, Ayar TEXT);
INSERT INTO DATASOFT_CONNECT VALUES ('1', '26', '..\stubs\datasoft', 'DATASOFT', '01', '');
