Imports System.IO

Public Class FisTestleri
    Inherits FormTesti

    ''' <summary>
    ''' Two siparis rows share code K1, so one receipt with two item lines is expected; TextBox1
    ''' gets the code before Show because the form reads it when it loads.
    ''' </summary>
    Public Sub New()
        Sql("update ayarlar set firma_adi='Lezzet Pide', firma_telefon='0212 000 00 00', firma_adres='Çarşı Sk. 1';" &
            "insert into kurye(kurye_adi,kurye_telefon) values ('Ahmet','905551112233');" &
            "insert into siparis(siparis_kodu,siparis_adet,siparis_urun_adi,siparis_urun_fiyat,urun_indirim,urun_ozellik,siparis_toplam,siparis_tarih,siparis_saat,siparis_odeme,kurye,siparis_musteri_adi,siparis_telefon,siparis_adres) values " &
            "('K1',2,'Pide',50,10,'acılı',120,'2026/03/05','2026-03-05 14:07:00','Nakit','Ahmet','Ayşe','0555','Gül Sk. 3')," &
            "('K1',1,'Ayran',20,0,'',120,'2026/03/05','2026-03-05 14:07:00','Nakit','Ahmet','Ayşe','0555','Gül Sk. 3')")
        Forms.Form11.TextBox1.Text = "K1"
        Forms.Form11.Show()
    End Sub

    <Fact>
    Public Sub FisSiparistenDoldurulur()
        Dim f = Forms.Form11
        Assert.Equal("Lezzet Pide", f.Label3.Text)
        Assert.Equal("0212 000 00 00" & vbNewLine & "Çarşı Sk. 1", f.Label4.Text)
        ' Each line is 'adet x ad - fiyat TL ', then '%N İndirim ' only for a non-zero discount,
        ' then ' - ' with the feature, then a dashed row; Ayran has discount 0 and no feature,
        ' giving '1 x Ayran - 20 TL ' and a bare ' - '.
        Assert.Equal("2 x Pide - 50 TL  %10 İndirim " & vbNewLine & " - acılı" & vbNewLine & "---------------------------------------" & vbNewLine &
                     "1 x Ayran - 20 TL " & vbNewLine & " - " & vbNewLine & "---------------------------------------" & vbNewLine, f.Label1.Text)
        Assert.StartsWith("Tarih: 05/03/2026 14:07", f.Label13.Text)
        Assert.Equal("Ödeme: Nakit", f.Label14.Text)
        Assert.Equal("Kurye: Ahmet", f.Label15.Text)
        ' The stored siparis_toplam is shown, not a recomputed sum: 2x50 less 10% plus 20 would be
        ' 110, yet 120 is expected.
        Assert.Equal("120 TL", f.Label5.Text)
        Assert.Equal({"Ayşe", "0555", "Gül Sk. 3"}, {f.Label6.Text, f.Label7.Text, f.Label8.Text})
        Assert.False(f.Label16.Visible)
        ' Once layout has run, the total must sit below the item list, whatever height the list
        ' took.
        Bekle(1500)
        Assert.True(f.Label5.Top >= f.Label1.Bottom, f.Label5.Top & " < " & f.Label1.Bottom)
    End Sub

    <Fact>
    Public Sub WhatsappBaglantisiKuryeyeGider()
        Dim f = Forms.Form11
        Assert.Equal("Ahmet'e whatsapp mesajı gönder", f.EWhatsappMesajiGonderToolStripMenuItem.Text)
        ' The wa.me link uses the order's courier's kurye_telefon, and %0A separates the lines of
        ' the message text.
        Assert.StartsWith("https://wa.me/905551112233/?text=Sipariş : %0A2 x Pide", f.txtkuryetelefon.Text)
        Assert.EndsWith("%0A Müşteri Adres : Gül Sk. 3%0A Toplam Fiyat : 120 TL", f.txtkuryetelefon.Text)
        f.EWhatsappMesajiGonderToolStripMenuItem.PerformClick()
        Bekle(3000, Function() File.Exists("acilan-adresler.txt"))
        Bekle(500)
        ' The link is expected to be opened once, recorded with a trailing line feed.
        Assert.Equal(f.txtkuryetelefon.Text & vbLf, File.ReadAllText("acilan-adresler.txt"))
    End Sub

    ''' <summary>
    ''' An empty copy box falls back to 1 copy.
    ''' </summary>
    <Theory>
    <InlineData("2", 2)>
    <InlineData("", 1)>
    Public Sub KopyaIleYazdirmaGenisligiSaklarVeKapatir(kopya As String, beklenen As Integer)
        Dim pdfKlasoru = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim onceki = If(Directory.Exists(pdfKlasoru), Directory.GetFiles(pdfKlasoru).Length, 0)
        Dim f = Forms.Form11
        ' Label10 mirrors the form width; waiting for '420' makes sure the resize was handled
        ' before printing, so 420 is what gets stored.
        f.Width = 420
        Bekle(3000, Function() f.Label10.Text = "420")
        f.txtyazdirkopya.Text = kopya
        f.Button1.PerformClick()
        Assert.Equal(beklenen, f.PrintDocument1.PrinterSettings.Copies)
        Assert.True(f.IsDisposed)
        Assert.Equal(420L, Sql("select yazdirformgenislik from ayarlar"))
        ' onceki is counted first so that older files don't count; printing must add a new file to
        ' the PDF folder within 20 s.
        Bekle(20000, Function() Directory.Exists(pdfKlasoru) AndAlso Directory.GetFiles(pdfKlasoru).Length > onceki)
        Assert.True(Directory.GetFiles(pdfKlasoru).Length > onceki)
    End Sub
End Class
