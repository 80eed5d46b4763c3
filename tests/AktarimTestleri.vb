Imports System.IO

''' <summary>
''' Restoring from yedek.mdb through Form12: without the file the button stays disabled, and with it
''' five tables are taken from the backup while kurye keeps its live rows.
''' </summary>
Public Class AktarimTestleri
    Inherits FormTesti

    <Fact>
    Public Sub YedekYoksaDugmeKapaliKalir()
        ' Form12 warns while loading when yedek.mdb is absent; Cevapla answers that box and
        ' returns its text.
        Assert.Equal("yedek.mdb dosyası bulunamadı.", Cevapla(Sub() Forms.Form12.Show()))
        Assert.False(Forms.Form12.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub YedektekiBesTabloCanliTablolarinYerineGecer()
        ' The live rows are written before the copy, so the backup holds them too; urunler is then
        ' emptied in the backup alone, so only 'Pide' can prove urunler was restored, while kurye
        ' must still say 'canlı'.
        Sql("insert into kurye(kurye_adi) values ('canlı'); insert into urunler(urun_adi) values ('canlı')")
        File.Copy("kayit.mdb", "yedek.mdb")
        Sql("delete from urunler;" &
            "update ayarlar set firma_adi='Yedek Firma', printer='PDF', yazdirformgenislik=320;" &
            "insert into musteriler(musteri_adi,musteri_telefon,musteri_dtarihi) values ('Ayşe','0555','1990-01-02'),('Can','0556',null);" &
            "insert into urunler(urun_adi,urun_kategori,urun_fiyat,urun_stok) values ('Pide','Fırın',50,8);" &
            "insert into urun_kategori(kategori_adi,kategori_sira) values ('Fırın',1);" &
            "insert into siparis(siparis_kodu,siparis_adet,siparis_toplam,siparis_tarih,siparis_saat,kurye) values ('Y1',2,100,'2026/12/01','2026-12-01 10:00:00','Ahmet')", "yedek.mdb")
        Forms.Form12.Show()
        Forms.Form12.Button1.PerformClick()
        Assert.True(Forms.Form12.Label4.Visible)
        Assert.False(Forms.Form12.Button1.Enabled)
        ' The 'Can|' part shows Can's null birth date arrives as a non-null empty value; a real
        ' null would make the whole concatenation null, and group_concat would drop Can.
        Assert.Equal("Ayşe|1990-01-02,Can|", Sql("select group_concat(musteri_adi||'|'||musteri_dtarihi) from musteriler"))
        Assert.Equal("Pide", Sql("select group_concat(urun_adi) from urunler"))
        Assert.Equal(8L, Sql("select urun_stok from urunler"))
        Assert.Equal("Fırın", Sql("select kategori_adi from urun_kategori"))
        ' The first ayarlar row must carry the backup's settings and still have ayar_id 1.
        Assert.Equal("Yedek Firma|PDF|320|1", Sql("select firma_adi||'|'||printer||'|'||yazdirformgenislik||'|'||ayar_id from ayarlar"))
        Assert.Equal("Y1|2|2026/12/01", Sql("select siparis_kodu||'|'||siparis_adet||'|'||siparis_tarih from siparis"))
        Assert.Equal("canlı", Sql("select kurye_adi from kurye"))
    End Sub
End Class
