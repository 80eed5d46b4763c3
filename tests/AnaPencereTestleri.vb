Imports System.Drawing
Imports System.IO

Public Class AnaPencereTestleri
    Inherits FormTesti

    ''' <summary>
    ''' Form7's Button2 starts restricted use: Form4 opens, Form7 hides and a countdown starts at 9
    ''' minutes.
    ''' </summary>
    <Fact>
    Public Sub KisitliKullanimAnaPencereyiAcarVeGeriSayar()
        Forms.Form7.Show()
        Forms.Form7.Button2.PerformClick()
        ' Bekle pumps messages until Form4 is visible or 1.5 s pass; the assert after it fails if
        ' time ran out.
        Bekle(1500, Function() Forms.Form4.Visible)
        Assert.True(Forms.Form4.Visible)
        Assert.False(Forms.Form7.Visible)
        Assert.Equal("Program 9 dakika sonra kapanacak", Forms.Form1.ToolStripStatusLabel5.Text)
        ' The address opened at startup is expected in acilan-adresler.txt in the test's working
        ' folder.
        Bekle(3000, Function() File.Exists("acilan-adresler.txt"))
        Assert.Equal("https://www.tanitim.example/hakkimizda.php?ps", File.ReadAllText("acilan-adresler.txt").Trim())

        ' A 50 ms interval makes a tick come quickly; stopping the timer as soon as TextBox11
        ' changes keeps the drop to one step, 9 to 8, and the status label follows it.
        Forms.Form4.Timer5.Interval = 50
        Bekle(1000, Function() Forms.Form4.TextBox11.Text <> "9")
        Forms.Form4.Timer5.Enabled = False
        Assert.Equal("8", Forms.Form4.TextBox11.Text)
        Assert.Equal("Program 8 dakika sonra kapanacak", Forms.Form1.ToolStripStatusLabel5.Text)
    End Sub

    <Fact>
    Public Sub AcilistaDurumSifirArkaPlanVeIpGosterilir()
        ' A real 8x8 PNG gives Form4 a background image to load from the path in ayarlar.arkaplan.
        Dim resim = Path.Combine(Klasor, "arka.png")
        Using bmp As New Bitmap(8, 8)
            bmp.Save(resim)
        End Using
        Sql("update ayarlar set arkaplan='" & resim & "'")
        Forms.Form4.Show()
        Assert.Equal(0L, Sql("select durum from ayarlar"))
        Assert.NotNull(Forms.Form4.BackgroundImage)
        ' portdinle fills TextBox2 some time after Form4 shows, so the test waits; Form4's Label1
        ' then repeats that address after 'IP Adresiniz :'.
        Bekle(2000, Function() Forms.portdinle.TextBox2.Text <> "")
        Assert.Matches("^\d+\.\d+\.\d+\.\d+$", Forms.portdinle.TextBox2.Text)
        Assert.Equal("IP Adresiniz :" & Forms.portdinle.TextBox2.Text, Forms.Form4.Label1.Text)
    End Sub

    <Fact>
    Public Sub YedekMenusuKayitMdbyiKopyalar()
        Forms.Form4.Show()
        Forms.Form4.VeritabanıYedekleToolStripMenuItem.PerformClick()
        ' Equal bytes show the backup menu copies kayit.mdb to yedek.mdb unchanged.
        Assert.Equal(File.ReadAllBytes("kayit.mdb"), File.ReadAllBytes("yedek.mdb"))
        Assert.Contains("yedek.mdb", Forms.Form4.ToolStripStatusLabel2.Text)
    End Sub

    <Fact>
    Public Sub HerDugmeVeMenuFormunuAcar()
        Forms.Form7.Show()
        Forms.Form7.Button2.PerformClick()
        ' acar runs an action and then requires the form named ad to be open and visible; for a
        ' form that is not open, ?. gives Nothing, which fails Assert.True with ad as the message.
        Dim acar = Sub(eylem As Action, ad As String)
                       eylem()
                       Assert.True(Application.OpenForms(ad)?.Visible, ad)
                   End Sub
        acar(Sub() Forms.Form4.btn2.PerformClick(), "Form1")
        acar(Sub() Forms.Form4.btnsiparisler.PerformClick(), "frmsiparisler")
        acar(Sub() Forms.Form4.Button6.PerformClick(), "frmmusteriler")
        acar(Sub() Forms.Form4.btn1.PerformClick(), "frmkategori")
        acar(Sub() Forms.Form4.Button5.PerformClick(), "kurye")
        acar(Sub() Forms.Form4.GenelAyarlarToolStripMenuItem.PerformClick(), "frmayarlar")
        acar(Sub() Forms.Form4.EkÖzelliklerToolStripMenuItem.PerformClick(), "Form10")
        acar(Sub() Forms.Form4.ÜrünlerToolStripMenuItem.PerformClick(), "frmurunler")
        acar(Sub() Forms.Form4.ÜrünKategoriToolStripMenuItem.PerformClick(), "frmkategori")
        acar(Sub() Forms.Form4.MüşteriHareketleriToolStripMenuItem.PerformClick(), "frmmusteriler")
        acar(Sub() Forms.Form4.SiparişlerToolStripMenuItem.PerformClick(), "frmsiparisler")
        ' Form12 warns when yedek.mdb is absent, so the box must be answered before the form can
        ' be checked.
        acar(Sub() Cevapla(Sub() Forms.Form4.VerileriYedektenİçeAktarToolStripMenuItem.PerformClick()), "Form12")
        ' Form1 is open after btn2, so its Button1 can open Form8.
        acar(Sub() Forms.Form1.Button1.PerformClick(), "Form8")
    End Sub
End Class
