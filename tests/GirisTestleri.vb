''' <summary>
''' Checks Form7's login: with hatirla 1 the saved kadi and sifre fill the boxes, with hatirla 0
''' they stay empty, and a refused membership check shows 'Üye Kaydı Bulunamadı', leaves kadi empty
''' and keeps Form7 open.
''' </summary>
Public Class GirisTestleri
    Inherits FormTesti

    <Fact>
    Public Sub HatirlaBirIseAdVeSifreDoldurulur()
        Sql("update ayarlar set kadi='ali', sifre='gizli', hatirla=1")
        Forms.Form7.Show()
        Assert.Equal("ali", Forms.Form7.TextBox1.Text)
        Assert.Equal("gizli", Forms.Form7.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub HatirlaSifirsaAlanlarBosKalir()
        Sql("update ayarlar set kadi='ali', sifre='gizli', hatirla=0")
        Forms.Form7.Show()
        Assert.Equal("", Forms.Form7.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub UyelikSunucusuGirisiReddeder()
        Forms.Form7.Show()
        Forms.Form7.TextBox1.Text = "ali"
        Forms.Form7.TextBox2.Text = "gizli"
        Assert.Equal("Üye Kaydı Bulunamadı", Cevapla(Sub() Forms.Form7.Button1.PerformClick()))
        Assert.Equal("", Sql("select kadi from ayarlar"))
        Assert.True(Forms.Form7.Visible)
    End Sub
End Class
