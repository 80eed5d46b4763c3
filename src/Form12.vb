Imports System.Data.Oledb

''' <summary>
''' Copies customers, products, categories, settings and orders from yedek.mdb into kayit.mdb. Each
''' live table is deleted first and then refilled from the backup.
''' </summary>
Public Class Form12

    ''' <summary>
    ''' Both paths are relative, so they resolve against the process's current directory.
    ''' Form12_Load checks for yedek.mdb against that same directory.
    ''' </summary>
    Dim baglantiyedek As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=yedek.mdb")
    Dim baglantiana As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb")

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Each table is emptied just before its rows are copied. If a later step throws, the
        ' tables already done hold the backup data and the remaining tables keep their live rows.
        baglantiana.Open()
        Dim komut10 As New OleDb.OleDbCommand("delete *from musteriler ", baglantiana)
        komut10.ExecuteNonQuery()
        baglantiana.Close()

        baglantiyedek.Open()
        Dim komut As New OleDb.OleDbCommand("select * from musteriler  ", baglantiyedek)
        Dim MyReader2 As OleDb.OleDbDataReader = komut.ExecuteReader
        Dim musteri_adi, musteri_adres, musteri_meslek, musteri_son_siparis, musteri_bilgi
        Dim musteri_telefon, musteri_email, musteri_telefon2
        Dim tarih As String
        While MyReader2.Read
            musteri_adi = MyReader2("musteri_adi")
            musteri_telefon = MyReader2("musteri_telefon")
            musteri_telefon2 = MyReader2("musteri_telefon2")
            musteri_email = MyReader2("musteri_email")
            musteri_adres = MyReader2("musteri_adres")
            musteri_bilgi = MyReader2("musteri_bilgi")
            musteri_son_siparis = MyReader2("musteri_son_siparis")
            musteri_meslek = MyReader2("musteri_meslek")
            ' The date goes through the hidden TextBox, so it is inserted as its Text string
            ' rather than as the reader's original value; an empty date as "".
            txttarihaktar.Text = MyReader2("musteri_dtarihi") & ""
            tarih = txttarihaktar.Text
            ' The live connection is opened and closed once per row. The backup reader stays open
            ' on its own connection throughout.
            baglantiana.Open()
            ' OleDb parameters are positional. The AddWithValue calls must follow the same order
            ' as the column list, because the "?" names are ignored.
            Dim komut5 As New OleDb.OleDbCommand("insert into musteriler(musteri_adi,musteri_telefon,musteri_telefon2,musteri_email,musteri_adres,musteri_bilgi,musteri_son_siparis,musteri_meslek,musteri_dtarihi) values (?,?,?,?,?,?,?,?,?) ", baglantiana)
            komut5.Parameters.AddWithValue("?", musteri_adi)
            komut5.Parameters.AddWithValue("?", musteri_telefon)
            komut5.Parameters.AddWithValue("?", musteri_telefon2)
            komut5.Parameters.AddWithValue("?", musteri_email)
            komut5.Parameters.AddWithValue("?", musteri_adres)
            komut5.Parameters.AddWithValue("?", musteri_bilgi)
            komut5.Parameters.AddWithValue("?", musteri_son_siparis)
            komut5.Parameters.AddWithValue("?", musteri_meslek)
            komut5.Parameters.AddWithValue("?", tarih)
            komut5.ExecuteNonQuery()
            baglantiana.Close()
            ' Progress moves in fixed steps of 20 per table, not per row. An empty backup table
            ' leaves the bar at its previous value.
            ProgressBar1.Value = 20

        End While
        baglantiyedek.Close()

        'ürünler

        baglantiana.Open()
        Dim komut8 As New OleDb.OleDbCommand("delete *from urunler ", baglantiana)
        komut8.ExecuteNonQuery()
        baglantiana.Close()

        baglantiyedek.Open()
        Dim komut_1 As New OleDb.OleDbCommand("select * from urunler  ", baglantiyedek)
        Dim MyReader2_1 As OleDb.OleDbDataReader = komut_1.ExecuteReader
        Dim urun_adi, urun_kategori, urun_fiyat, urun_stok, urun_aciklama, urun_barkod
        While MyReader2_1.Read
            urun_adi = MyReader2_1("urun_adi")
            urun_kategori = MyReader2_1("urun_kategori")
            urun_fiyat = MyReader2_1("urun_fiyat")
            urun_stok = MyReader2_1("urun_stok")
            urun_aciklama = MyReader2_1("urun_aciklama")
            urun_barkod = MyReader2_1("urun_barkod")

            baglantiana.Open()
            Dim komut5_1 As New OleDb.OleDbCommand("insert into urunler(urun_adi,urun_kategori,urun_fiyat,urun_stok,urun_aciklama,urun_barkod) values (?,?,?,?,?,?) ", baglantiana)
            komut5_1.Parameters.AddWithValue("?", urun_adi)
            komut5_1.Parameters.AddWithValue("?", urun_kategori)
            komut5_1.Parameters.AddWithValue("?", urun_fiyat)
            komut5_1.Parameters.AddWithValue("?", urun_stok)
            komut5_1.Parameters.AddWithValue("?", urun_aciklama)
            komut5_1.Parameters.AddWithValue("?", urun_barkod)
            komut5_1.ExecuteNonQuery()
            baglantiana.Close()
            ProgressBar1.Value = 40

        End While
        baglantiyedek.Close()

        'kategori
        baglantiana.Open()
        Dim komut7 As New OleDb.OleDbCommand("delete *from urun_kategori ", baglantiana)
        komut7.ExecuteNonQuery()
        baglantiana.Close()

        baglantiyedek.Open()
        Dim komut2 As New OleDb.OleDbCommand("select * from urun_kategori  ", baglantiyedek)
        Dim MyReader2_2 As OleDb.OleDbDataReader = komut2.ExecuteReader
        Dim kategori_adi, kategori_sira
        While MyReader2_2.Read
            kategori_adi = MyReader2_2("kategori_adi")
            kategori_sira = MyReader2_2("kategori_sira")

            baglantiana.Open()
            Dim komut5_2 As New OleDb.OleDbCommand("insert into urun_kategori(kategori_adi,kategori_sira) values (?,?) ", baglantiana)
            komut5_2.Parameters.AddWithValue("?", kategori_adi)
            komut5_2.Parameters.AddWithValue("?", kategori_sira)
            komut5_2.ExecuteNonQuery()
            baglantiana.Close()
            ProgressBar1.Value = 60

        End While
        baglantiyedek.Close()

        'Ayarlar

        baglantiana.Open()
        Dim komut6_2 As New OleDb.OleDbCommand("delete *from ayarlar ", baglantiana)
        komut6_2.ExecuteNonQuery()
        baglantiana.Close()

        baglantiyedek.Open()
        Dim komut2_3 As New OleDb.OleDbCommand("select * from ayarlar ", baglantiyedek)
        Dim MyReader2_3 As OleDb.OleDbDataReader = komut2_3.ExecuteReader
        Dim ayar_id As Integer
        Dim firma_adi, firma_telefon, firma_adres, printer, durum, kadi, sifre, hatirla, yazdirformgenislik
        While MyReader2_3.Read
            firma_adi = MyReader2_3("firma_adi")
            firma_telefon = MyReader2_3("firma_telefon")
            firma_adres = MyReader2_3("firma_adres")
            printer = MyReader2_3("printer")
            durum = MyReader2_3("durum")
            kadi = MyReader2_3("kadi")
            sifre = MyReader2_3("sifre")
            hatirla = MyReader2_3("hatirla")
            yazdirformgenislik = MyReader2_3("yazdirformgenislik")

            ' Every settings row is inserted with ayar_id 1. The backup's own id column is never
            ' read, so more than one backup row gives several rows with the same id.
            ayar_id = 1

            baglantiana.Open()
            Dim komut5_3 As New OleDb.OleDbCommand("insert into ayarlar(ayar_id,firma_adi,firma_telefon,firma_adres,printer,durum,kadi,sifre,hatirla,yazdirformgenislik) values (?,?,?,?,?,?,?,?,?,?) ", baglantiana)
            komut5_3.Parameters.AddWithValue("?", ayar_id)
            komut5_3.Parameters.AddWithValue("?", firma_adi)
            komut5_3.Parameters.AddWithValue("?", firma_telefon)
            komut5_3.Parameters.AddWithValue("?", firma_adres)
            komut5_3.Parameters.AddWithValue("?", printer)
            komut5_3.Parameters.AddWithValue("?", durum)
            komut5_3.Parameters.AddWithValue("?", kadi)
            komut5_3.Parameters.AddWithValue("?", sifre)
            komut5_3.Parameters.AddWithValue("?", hatirla)
            komut5_3.Parameters.AddWithValue("?", yazdirformgenislik)
            komut5_3.ExecuteNonQuery()
            baglantiana.Close()
            ProgressBar1.Value = 80

        End While
        baglantiyedek.Close()


        'siparişler
        baglantiana.Open()
        Dim komut3 As New OleDb.OleDbCommand("delete *from siparis ", baglantiana)
        komut3.ExecuteNonQuery()
        baglantiana.Close()

        baglantiyedek.Open()
        Dim komut4 As New OleDb.OleDbCommand("select * from siparis  ", baglantiyedek)
        Dim MyReader3 As OleDb.OleDbDataReader = komut4.ExecuteReader
        Dim siparis_urun, siparis_adet, siparis_urun_fiyat, siparis_toplam, siparis_tarih
        Dim siparis_musteri, siparis_kodu
        Dim siparis_urun_adi, siparis_musteri_adi
        Dim siparis_adres, siparis_telefon, urun_ozellik, siparis_saat, siparis_odeme
        Dim kurye, urun_indirim


        While MyReader3.Read

            ' From here to the end of the procedure, any runtime error is skipped and execution
            ' goes on with the next statement. If a column read fails, its variable keeps the
            ' previous row's value, and that value is inserted again. A failed insert is skipped
            ' silently.
            On Error Resume Next

            siparis_urun = MyReader3("siparis_urun")
            siparis_adet = MyReader3("siparis_adet")
            siparis_urun_fiyat = MyReader3("siparis_urun_fiyat")
            siparis_toplam = MyReader3("siparis_toplam")
            siparis_tarih = MyReader3("siparis_tarih")
            siparis_musteri = MyReader3("siparis_musteri")
            siparis_kodu = MyReader3("siparis_kodu")
            siparis_urun_adi = MyReader3("siparis_urun_adi")
            siparis_musteri_adi = MyReader3("siparis_musteri_adi")
            siparis_adres = MyReader3("siparis_adres")
            siparis_telefon = MyReader3("siparis_telefon")
            urun_ozellik = MyReader3("urun_ozellik")
            siparis_saat = MyReader3("siparis_saat")
            siparis_odeme = MyReader3("siparis_odeme")
            kurye = MyReader3("kurye")
            urun_indirim = MyReader3("urun_indirim")

            On Error Resume Next

            baglantiana.Open()
            Dim komut5_4 As New OleDb.OleDbCommand("insert into siparis(siparis_urun,siparis_adet,siparis_urun_fiyat,siparis_toplam,siparis_tarih,siparis_musteri,siparis_kodu,siparis_urun_adi,siparis_musteri_adi,siparis_adres,siparis_telefon,urun_ozellik,siparis_saat,siparis_odeme,kurye,urun_indirim) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ", baglantiana)
            komut5_4.Parameters.AddWithValue("?", siparis_urun)
            komut5_4.Parameters.AddWithValue("?", siparis_adet)
            komut5_4.Parameters.AddWithValue("?", siparis_urun_fiyat)
            komut5_4.Parameters.AddWithValue("?", siparis_toplam)
            komut5_4.Parameters.AddWithValue("?", siparis_tarih)
            komut5_4.Parameters.AddWithValue("?", siparis_musteri)
            komut5_4.Parameters.AddWithValue("?", siparis_kodu)
            komut5_4.Parameters.AddWithValue("?", siparis_urun_adi)
            komut5_4.Parameters.AddWithValue("?", siparis_musteri_adi)
            komut5_4.Parameters.AddWithValue("?", siparis_adres)
            komut5_4.Parameters.AddWithValue("?", siparis_telefon)
            komut5_4.Parameters.AddWithValue("?", urun_ozellik)
            komut5_4.Parameters.AddWithValue("?", siparis_saat)
            komut5_4.Parameters.AddWithValue("?", siparis_odeme)
            komut5_4.Parameters.AddWithValue("?", kurye)
            komut5_4.Parameters.AddWithValue("?", urun_indirim)
            komut5_4.ExecuteNonQuery()
            baglantiana.Close()

        End While
        baglantiyedek.Close()
        ProgressBar1.Value = 100

        ' Value is 100 once the siparis table is done, even when the backup has no order rows.
        If ProgressBar1.Value >= 99 Then

            Label4.Visible = True
            Button1.Enabled = False
        End If


    End Sub

    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The file check uses the same relative path as baglantiyedek, so both depend on the same
        ' current directory.
        If System.IO.File.Exists("yedek.mdb") Then

            Button1.Enabled = True

        Else
            Button1.Enabled = False
            ' The form stays open with the import button disabled. Closing and reopening the form
            ' runs this check again.
            MsgBox("yedek.mdb dosyası bulunamadı.")


        End If

    End Sub
End Class
