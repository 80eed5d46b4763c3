''' <summary>
''' Exercises the courier form: listing, adding, the empty-field warning, updating and deleting the
''' selected courier, and opening its history window. Each test starts with couriers Ahmet and Veli
''' and the form already shown. Rows are chosen through SatiraTikla, whose cell click turns the form
''' into editing that courier.
''' </summary>
Public Class KuryeTestleri
    Inherits FormTesti

    Public Sub New()
        Sql("insert into kurye(kurye_adi,kurye_telefon) values ('Ahmet','905551112233'),('Veli','905550000000')")
        Forms.kurye.Show()
    End Sub

    ''' <summary>
    ''' Setting CurrentCell raises no CellClick, so OnCellClick is called by reflection to run the
    ''' form's handler as a mouse click would.
    ''' </summary>
    Private Sub SatiraTikla(satir As Integer)
        Dim tablo = Forms.kurye.DataGridView1
        tablo.CurrentCell = tablo.Rows(satir).Cells("kurye_adi")
        Olay(tablo, "OnCellClick", New DataGridViewCellEventArgs(tablo.CurrentCell.ColumnIndex, satir))
    End Sub

    <Fact>
    Public Sub KuryelerListelenir()
        Dim tablo = Forms.kurye.DataGridView1
        Assert.Equal(2, tablo.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal("Ahmet", tablo.Rows(0).Cells("kurye_adi").Value)
        ' kurye_id stays hidden, and the name column gets a Turkish header.
        Assert.False(tablo.Columns("kurye_id").Visible)
        Assert.Equal("Kurye Adı", tablo.Columns("kurye_adi").HeaderText)
    End Sub

    <Fact>
    Public Sub YeniKuryeEklenir()
        Forms.kurye.TextBox1.Text = "Can"
        Forms.kurye.TextBox2.Text = "905557778899"
        Assert.Equal("Kurye Eklendi", Cevapla(Sub() Forms.kurye.Button1.PerformClick()))
        Assert.Equal("905557778899", Sql("select kurye_telefon from kurye where kurye_adi='Can'"))
        ' The grid reloads after adding, going from 2 rows to 3, and TextBox1 is cleared for the
        ' next entry.
        Assert.Equal(3, Forms.kurye.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal("", Forms.kurye.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub BosAlanUyarisiVerilirVeKayitEklenmez()
        Forms.kurye.TextBox1.Text = "Can"
        ' TextBox2 is left empty, so the add is refused and the count stays 2.
        Assert.Equal("Lütfen tüm alanları doldurunuz.", Cevapla(Sub() Forms.kurye.Button1.PerformClick()))
        Assert.Equal(2L, Sql("select count(*) from kurye"))
    End Sub

    <Fact>
    Public Sub SecilenKuryeGuncellenir()
        SatiraTikla(1)
        ' Clicking row 1 switches Button1 to update and names Button2 after Veli.
        Assert.Equal("Güncelle", Forms.kurye.Button1.Text)
        Assert.Equal("Veli Hareketleri", Forms.kurye.Button2.Text)
        Forms.kurye.TextBox2.Text = "905551234567"
        Assert.Equal("Kurye Güncellendi", Cevapla(Sub() Forms.kurye.Button1.PerformClick()))
        Assert.Equal("905551234567", Sql("select kurye_telefon from kurye where kurye_adi='Veli'"))
        ' Only the selected courier changes; Ahmet's phone is untouched.
        Assert.Equal("905551112233", Sql("select kurye_telefon from kurye where kurye_adi='Ahmet'"))
    End Sub

    <Fact>
    Public Sub SilmeEveteBasilincaKuryeSilinir()
        SatiraTikla(0)
        ' Answering Yes deletes Ahmet, leaving Veli, and disables btnsil.
        Assert.Equal("Silmek istediğinize emin misiniz?", Cevapla(Sub() Forms.kurye.btnsil.PerformClick(), DialogResult.Yes))
        Assert.Equal("Veli", Sql("select group_concat(kurye_adi) from kurye"))
        Assert.False(Forms.kurye.btnsil.Enabled)
        ' After a delete, what is typed next is a new courier, not an update of the deleted one.
        Forms.kurye.TextBox1.Text = "Can"
        Forms.kurye.TextBox2.Text = "905557778899"
        Assert.Equal("Kurye Eklendi", Cevapla(Sub() Forms.kurye.Button1.PerformClick()))
        Assert.Equal("Veli,Can", Sql("select group_concat(kurye_adi) from kurye"))
    End Sub

    <Fact>
    Public Sub SilmeHayirdaKuryeKalir()
        SatiraTikla(0)
        ' Answering No keeps both couriers.
        Cevapla(Sub() Forms.kurye.btnsil.PerformClick(), DialogResult.No)
        Assert.Equal(2L, Sql("select count(*) from kurye"))
    End Sub

    <Fact>
    Public Sub HareketlerPenceresiAdVeTelefonuAlir()
        SatiraTikla(0)
        ' kuryegecmis gets the clicked courier's name and phone.
        Forms.kurye.Button2.PerformClick()
        Assert.True(Forms.kuryegecmis.Visible)
        Assert.Equal("Ahmet", Forms.kuryegecmis.lblkuryeadi.Text)
        Assert.Equal("905551112233", Forms.kuryegecmis.Label4.Text)
    End Sub
End Class
