''' <summary>
''' Checks frmsiparisler: today's orders listed one row per order code, the range widened from the
''' combo box, the total for a picked day, and cancelling an order. Order A1 (two product lines,
''' today) and B2 (yesterday) are dated from now, so the date filters behave the same on any day.
''' siparis_saat is fixed, and only its time part is shown.
''' </summary>
Public Class SiparisTestleri
    Inherits FormTesti

    ''' <summary>
    ''' siparis_tarih is stored as yyyy/MM/dd text, so these strings must match that format for the
    ''' form's date filters to find them.
    ''' </summary>
    Private Shared ReadOnly Bugun As String = Format(Now, "yyyy/MM/dd")
    Private Shared ReadOnly Dun As String = Format(Now.AddDays(-1), "yyyy/MM/dd")

    Public Sub New()
        Sql("insert into urunler(urun_id,urun_adi,urun_stok) values (1,'Pizza',10),(2,'Kola',5);" &
            "insert into siparis(siparis_kodu,siparis_urun,siparis_adet,siparis_toplam,siparis_tarih,siparis_saat,siparis_musteri_adi,kurye) values " &
            "('A1',1,3,70,'" & Bugun & "','2026-12-16 12:30:00','Ayşe','Ahmet')," &
            "('A1',2,2,70,'" & Bugun & "','2026-12-16 12:30:00','Ayşe','Ahmet')," &
            "('B2',1,1,25,'" & Dun & "','2026-12-15 19:05:00','Mehmet','Ali')")
    End Sub

    <Fact>
    Public Sub BugunkuSiparislerSiparisBasinaBirSatirListelenir()
        Sql("insert into siparis(siparis_kodu,siparis_urun,siparis_adet,siparis_toplam,siparis_tarih,siparis_saat,siparis_musteri_adi) values ('C3',2,1,15,'" & Bugun & "','2026-12-16 13:00:00','Can')")
        Forms.frmsiparisler.Show()
        Dim satirlar = Forms.frmsiparisler.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        ' C3 comes before A1 and has no courier, shown as an empty cell; A1 shows its 70 TL once,
        ' not once per line.
        Assert.Equal({"C3", "Can", Format(Now, "dd/MM/yyyy"), "13:00", "", "15 TL"}, satirlar(0))
        Assert.Equal({"A1", "Ayşe", Format(Now, "dd/MM/yyyy"), "12:30", "Ahmet", "70 TL"}, satirlar(1))
        ' Label2 counts each order's total once: 70 for A1 (not 140 for its two lines) plus 15 for
        ' C3 gives 85, and yesterday's B2 is left out.
        Assert.Equal("85", Forms.frmsiparisler.Label2.Text)
    End Sub

    <Fact>
    Public Sub AralikSecilinceOncekiGunlerListelenir()
        Forms.frmsiparisler.Show()
        Forms.frmsiparisler.ComboBox1.SelectedItem = "Son 3 Güne Ait Siparişler"
        ' Choosing the 3-day range puts the start date, three days back, into TextBox1; A1 and B2
        ' then both appear, A1 only once.
        Assert.Equal(Format(Now.AddDays(-3), "yyyy/MM/dd"), Forms.frmsiparisler.TextBox1.Text)
        Assert.Equal({"A1", "B2"}, Forms.frmsiparisler.ListView1.Items.Cast(Of ListViewItem).Select(Function(s) s.Text))
    End Sub

    <Fact>
    Public Sub SecilenGununToplamiGosterilir()
        Forms.frmsiparisler.Show()
        ' Yesterday shows B2's 25 TL; two days back has no orders, and the label is left empty
        ' rather than showing 0.
        Forms.frmsiparisler.DateTimePicker1.Value = Now.AddDays(-1)
        Assert.Equal("25 TL", Forms.frmsiparisler.Label2.Text)
        Forms.frmsiparisler.DateTimePicker1.Value = Now.AddDays(-2)
        Assert.Equal("", Forms.frmsiparisler.Label2.Text)
    End Sub

    <Fact>
    Public Sub IptalStokuGeriVerirVeSiparisiSiler()
        ' Its third item is a product since deleted: nothing to give back, the order goes all the same.
        Sql("insert into siparis(siparis_kodu,siparis_urun,siparis_adet,siparis_toplam,siparis_tarih,siparis_saat,siparis_musteri_adi,kurye) values ('A1',9,1,70,'" & Bugun & "','2026-12-16 12:30:00','Ayşe','Ahmet')")
        Forms.frmsiparisler.Show()
        Forms.frmsiparisler.ListView1.Items(0).Selected = True
        ' Selecting an item raises no Click, so OnClick is called to copy the order code into
        ' TextBox3.
        Olay(Forms.frmsiparisler.ListView1, "OnClick", EventArgs.Empty)
        Assert.Equal("A1", Forms.frmsiparisler.TextBox3.Text)
        Assert.StartsWith("Seçili siparişi silmek", Cevapla(Sub() Forms.frmsiparisler.SiparişiİptalEtToolStripMenuItem.PerformClick(), DialogResult.Yes))
        ' Stock goes back line by line: product 1 gets 3 (10 to 13), product 2 gets 2 (5 to 7),
        ' and the line for product 9 changes nothing.
        Assert.Equal(13L, Sql("select urun_stok from urunler where urun_id=1"))
        Assert.Equal(7L, Sql("select urun_stok from urunler where urun_id=2"))
        Assert.Equal(0L, Sql("select count(*) from siparis where siparis_kodu='A1'"))
        Assert.Empty(Forms.frmsiparisler.ListView1.Items)
    End Sub

    <Fact>
    Public Sub IptalHayirdaHicbirSeyDegismez()
        Forms.frmsiparisler.Show()
        ' TextBox3 is set directly, as a list click would set it, before the confirmation is
        ' answered No.
        Forms.frmsiparisler.TextBox3.Text = "A1"
        Cevapla(Sub() Forms.frmsiparisler.SiparişiİptalEtToolStripMenuItem.PerformClick(), DialogResult.No)
        Assert.Equal(2L, Sql("select count(*) from siparis where siparis_kodu='A1'"))
        Assert.Equal(10L, Sql("select urun_stok from urunler where urun_id=1"))
    End Sub
End Class
