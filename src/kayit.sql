-- kayit.mdb: the program's database (a SQLite file read through stubs/OleDb.vb).
CREATE TABLE ayarlar (
  ayar_id INTEGER,
  firma_adi TEXT,
  firma_telefon TEXT,
  firma_adres TEXT,
  printer TEXT,
  durum INTEGER,
  kadi TEXT,
  sifre TEXT,
  hatirla INTEGER,
  yazdirformgenislik INTEGER,
  arkaplan TEXT DEFAULT '',
  lantevan INTEGER DEFAULT 0
);
INSERT INTO ayarlar VALUES (1, '', '', '', '', 1, '', '', 0, 300, '', 0);

CREATE TABLE siparis (
  siparis_kodu TEXT,
  siparis_urun INTEGER,
  siparis_urun_adi TEXT,
  siparis_adet INTEGER,
  siparis_urun_fiyat REAL,
  urun_indirim INTEGER,
  urun_ozellik TEXT,
  siparis_toplam REAL,
  siparis_tarih TEXT,
  siparis_saat DATETIME,
  siparis_musteri INTEGER,
  siparis_musteri_adi TEXT,
  siparis_adres TEXT,
  siparis_telefon TEXT,
  siparis_odeme TEXT,
  kurye TEXT
);

CREATE TABLE kurye (
  kurye_id INTEGER PRIMARY KEY AUTOINCREMENT,
  kurye_adi TEXT,
  kurye_telefon TEXT
);

CREATE TABLE musteriler (
  musteri_adi TEXT,
  musteri_telefon TEXT,
  musteri_telefon2 TEXT,
  musteri_email TEXT,
  musteri_adres TEXT,
  musteri_bilgi TEXT,
  musteri_son_siparis TEXT,
  musteri_meslek TEXT,
  musteri_dtarihi TEXT
);

CREATE TABLE urunler (
  urun_id INTEGER PRIMARY KEY AUTOINCREMENT,
  urun_adi TEXT,
  urun_kategori TEXT,
  urun_fiyat REAL,
  urun_stok INTEGER,
  urun_aciklama TEXT,
  urun_barkod TEXT
);

CREATE TABLE urun_kategori (
  kategori_adi TEXT,
  kategori_sira INTEGER
);
