' Restores the customer, product, category, settings and order tables by copying every row from
' the backup database yedek.mdb into the main database kayit.mdb. The button handler processes the
' tables in a fixed sequence, and each table follows the same steps. First it empties the table in
' kayit.mdb. Then it reads the backup table row by row and inserts each row back with a positional
' parameterised command. A progress bar marks each table, and the load handler enables the button
' only when the backup file is present.
Imports System.Data.Oledb

Public Class Form12

    ''' <summary>
    ''' Source connection, used only for SELECT readers. The relative Data Source means the file is
    ''' looked up next to the process's current directory, like the File.Exists check in the load
    ''' handler.
    ''' </summary>
    Dim baglantiyedek As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=yedek.mdb")
    ''' <summary>
    ''' Target connection. It is opened and closed around each single statement, so it is never left
    ''' open between rows or tables.
    ''' </summary>
    Dim baglantiana As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb")

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' Each table is handled in the same three steps: delete every row in the main copy, read the
    ''' whole backup table, and insert one row at a time. If an insert fails partway, that table is
    ''' left holding only the rows copied so far.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        baglantiana.Open()
        ' Emptying first makes the copy a replacement rather than a merge, so rows that exist only
        ' in kayit.mdb are lost.
        Dim musterisil As New OleDb.OleDbCommand("delete *from musteriler ", baglantiana)
        musterisil.ExecuteNonQuery()
        baglantiana.Close()

        baglantiyedek.Open()
        Dim musterisec As New OleDb.OleDbCommand("select * from musteriler  ", baglantiyedek)
        ' The reader keeps baglantiyedek busy for the whole loop, while baglantiana, a separate
        ' file and connection, is reopened for each insert.
        Dim musterioku As OleDb.OleDbDataReader = musterisec.ExecuteReader
        ' These Dim statements have no type, so the variables are Object. A DBNull from the reader
        ' passes unchanged to AddWithValue and is stored as NULL.
        Dim musteri_adi, musteri_adres, musteri_meslek, musteri_son_siparis, musteri_bilgi
        Dim musteri_telefon, musteri_email, musteri_telefon2
        Dim tarih As String
        While musterioku.Read
            musteri_adi = musterioku("musteri_adi")
            musteri_telefon = musterioku("musteri_telefon")
            musteri_telefon2 = musterioku("musteri_telefon2")
            musteri_email = musterioku("musteri_email")
            musteri_adres = musterioku("musteri_adres")
            musteri_bilgi = musterioku("musteri_bilgi")
            musteri_son_siparis = musterioku("musteri_son_siparis")
            musteri_meslek = musterioku("musteri_meslek")
            ' The date goes through the hidden TextBox, so it is inserted as its Text string
            ' rather than as the reader's original value; an empty date as "".
            txttarihaktar.Text = musterioku("musteri_dtarihi") & ""
            tarih = txttarihaktar.Text
            baglantiana.Open()
            ' OleDb ignores the "?" parameter names and binds by position. The order of the
            ' AddWithValue calls below must match the column list exactly, nine here.
            Dim musteriekle As New OleDb.OleDbCommand("insert into musteriler(musteri_adi,musteri_telefon,musteri_telefon2,musteri_email,musteri_adres,musteri_bilgi,musteri_son_siparis,musteri_meslek,musteri_dtarihi) values (?,?,?,?,?,?,?,?,?) ", baglantiana)
            musteriekle.Parameters.AddWithValue("?", musteri_adi)
            musteriekle.Parameters.AddWithValue("?", musteri_telefon)
            musteriekle.Parameters.AddWithValue("?", musteri_telefon2)
            musteriekle.Parameters.AddWithValue("?", musteri_email)
            musteriekle.Parameters.AddWithValue("?", musteri_adres)
            musteriekle.Parameters.AddWithValue("?", musteri_bilgi)
            musteriekle.Parameters.AddWithValue("?", musteri_son_siparis)
            musteriekle.Parameters.AddWithValue("?", musteri_meslek)
            musteriekle.Parameters.AddWithValue("?", tarih)
            musteriekle.ExecuteNonQuery()
            baglantiana.Close()
            ' The value is set inside the loop, so it only changes if the table has rows. For
            ' example, with an empty customer table the bar stays at its previous value until the
            ' product loop runs.
            ProgressBar1.Value = 20

        End While
        baglantiyedek.Close()

        'ürünler

        baglantiana.Open()
        ' The products table is cleared, like customers, before any backup product row is read.
        Dim urunsil As New OleDb.OleDbCommand("delete *from urunler ", baglantiana)
        urunsil.ExecuteNonQuery()
        baglantiana.Close()

        baglantiyedek.Open()
        Dim urunsec As New OleDb.OleDbCommand("select * from urunler  ", baglantiyedek)
        Dim urunoku As OleDb.OleDbDataReader = urunsec.ExecuteReader
        Dim urun_adi, urun_kategori, urun_fiyat, urun_stok, urun_aciklama, urun_barkod
        While urunoku.Read
            urun_adi = urunoku("urun_adi")
            urun_kategori = urunoku("urun_kategori")
            urun_fiyat = urunoku("urun_fiyat")
            urun_stok = urunoku("urun_stok")
            urun_aciklama = urunoku("urun_aciklama")
            urun_barkod = urunoku("urun_barkod")

            baglantiana.Open()
            ' Six columns and six positional parameters, added below in the same order.
            Dim urunekle As New OleDb.OleDbCommand("insert into urunler(urun_adi,urun_kategori,urun_fiyat,urun_stok,urun_aciklama,urun_barkod) values (?,?,?,?,?,?) ", baglantiana)
            urunekle.Parameters.AddWithValue("?", urun_adi)
            urunekle.Parameters.AddWithValue("?", urun_kategori)
            urunekle.Parameters.AddWithValue("?", urun_fiyat)
            urunekle.Parameters.AddWithValue("?", urun_stok)
            urunekle.Parameters.AddWithValue("?", urun_aciklama)
            urunekle.Parameters.AddWithValue("?", urun_barkod)
            urunekle.ExecuteNonQuery()
            baglantiana.Close()
            ProgressBar1.Value = 40

        End While
        baglantiyedek.Close()

        'kategori
        baglantiana.Open()
        ' The categories table gets the same delete-then-copy treatment, with kategori_sira copied
        ' as stored.
        Dim kategorisil As New OleDb.OleDbCommand("delete *from urun_kategori ", baglantiana)
        kategorisil.ExecuteNonQuery()
        baglantiana.Close()

        baglantiyedek.Open()
        Dim kategorisec As New OleDb.OleDbCommand("select * from urun_kategori  ", baglantiyedek)
        Dim kategorioku As OleDb.OleDbDataReader = kategorisec.ExecuteReader
        Dim kategori_adi, kategori_sira
        While kategorioku.Read
            kategori_adi = kategorioku("kategori_adi")
            kategori_sira = kategorioku("kategori_sira")

            baglantiana.Open()
            ' Only the name and the sort value are copied, and the sort value keeps the backup's
            ' numbering.
            Dim kategoriekle As New OleDb.OleDbCommand("insert into urun_kategori(kategori_adi,kategori_sira) values (?,?) ", baglantiana)
            kategoriekle.Parameters.AddWithValue("?", kategori_adi)
            kategoriekle.Parameters.AddWithValue("?", kategori_sira)
            kategoriekle.ExecuteNonQuery()
            baglantiana.Close()
            ProgressBar1.Value = 60

        End While
        baglantiyedek.Close()

        'Ayarlar

        baglantiana.Open()
        Dim ayarsil As New OleDb.OleDbCommand("delete *from ayarlar ", baglantiana)
        ayarsil.ExecuteNonQuery()
        baglantiana.Close()

        baglantiyedek.Open()
        ' Settings rows are copied like the others, but the key column is not read from the
        ' backup.
        Dim ayarsec As New OleDb.OleDbCommand("select * from ayarlar ", baglantiyedek)
        Dim ayaroku As OleDb.OleDbDataReader = ayarsec.ExecuteReader
        Dim ayar_id As Integer
        Dim firma_adi, firma_telefon, firma_adres, printer, durum, kadi, sifre, hatirla, yazdirformgenislik
        While ayaroku.Read
            firma_adi = ayaroku("firma_adi")
            firma_telefon = ayaroku("firma_telefon")
            firma_adres = ayaroku("firma_adres")
            printer = ayaroku("printer")
            durum = ayaroku("durum")
            kadi = ayaroku("kadi")
            sifre = ayaroku("sifre")
            hatirla = ayaroku("hatirla")
            yazdirformgenislik = ayaroku("yazdirformgenislik")

            ' Every inserted settings row gets ayar_id 1, whatever the backup row held. With two
            ' backup rows, both inserts carry ayar_id 1.
            ayar_id = 1

            baglantiana.Open()
            ' Ten columns, and ten parameters follow, starting with the fixed ayar_id.
            Dim ayarekle As New OleDb.OleDbCommand("insert into ayarlar(ayar_id,firma_adi,firma_telefon,firma_adres,printer,durum,kadi,sifre,hatirla,yazdirformgenislik) values (?,?,?,?,?,?,?,?,?,?) ", baglantiana)
            ayarekle.Parameters.AddWithValue("?", ayar_id)
            ayarekle.Parameters.AddWithValue("?", firma_adi)
            ayarekle.Parameters.AddWithValue("?", firma_telefon)
            ayarekle.Parameters.AddWithValue("?", firma_adres)
            ayarekle.Parameters.AddWithValue("?", printer)
            ayarekle.Parameters.AddWithValue("?", durum)
            ayarekle.Parameters.AddWithValue("?", kadi)
            ayarekle.Parameters.AddWithValue("?", sifre)
            ayarekle.Parameters.AddWithValue("?", hatirla)
            ayarekle.Parameters.AddWithValue("?", yazdirformgenislik)
            ayarekle.ExecuteNonQuery()
            baglantiana.Close()
            ' The bar reaches 80 only if at least one settings row was copied.
            ProgressBar1.Value = 80

        End While
        baglantiyedek.Close()


        'siparişler
        baglantiana.Open()
        Dim siparissil As New OleDb.OleDbCommand("delete *from siparis ", baglantiana)
        siparissil.ExecuteNonQuery()
        baglantiana.Close()

        baglantiyedek.Open()
        Dim siparissec As New OleDb.OleDbCommand("select * from siparis  ", baglantiyedek)
        Dim siparisoku As OleDb.OleDbDataReader = siparissec.ExecuteReader
        Dim siparis_urun, siparis_adet, siparis_urun_fiyat, siparis_toplam, siparis_tarih
        Dim siparis_musteri, siparis_kodu
        Dim siparis_urun_adi, siparis_musteri_adi
        Dim siparis_adres, siparis_telefon, urun_ozellik, siparis_saat, siparis_odeme
        Dim kurye, urun_indirim


        While siparisoku.Read

            ' Once this statement runs, any run-time error later in this Sub resumes at the next
            ' statement instead of stopping the copy. That covers the remaining order rows and the
            ' closing steps below.
            On Error Resume Next

            siparis_urun = siparisoku("siparis_urun")
            siparis_adet = siparisoku("siparis_adet")
            siparis_urun_fiyat = siparisoku("siparis_urun_fiyat")
            siparis_toplam = siparisoku("siparis_toplam")
            siparis_tarih = siparisoku("siparis_tarih")
            siparis_musteri = siparisoku("siparis_musteri")
            siparis_kodu = siparisoku("siparis_kodu")
            siparis_urun_adi = siparisoku("siparis_urun_adi")
            siparis_musteri_adi = siparisoku("siparis_musteri_adi")
            siparis_adres = siparisoku("siparis_adres")
            siparis_telefon = siparisoku("siparis_telefon")
            urun_ozellik = siparisoku("urun_ozellik")
            siparis_saat = siparisoku("siparis_saat")
            siparis_odeme = siparisoku("siparis_odeme")
            kurye = siparisoku("kurye")
            urun_indirim = siparisoku("urun_indirim")

            baglantiana.Open()
            ' Sixteen columns, matched one-to-one by the sixteen AddWithValue calls that follow.
            Dim siparisekle As New OleDb.OleDbCommand("insert into siparis(siparis_urun,siparis_adet,siparis_urun_fiyat,siparis_toplam,siparis_tarih,siparis_musteri,siparis_kodu,siparis_urun_adi,siparis_musteri_adi,siparis_adres,siparis_telefon,urun_ozellik,siparis_saat,siparis_odeme,kurye,urun_indirim) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ", baglantiana)
            siparisekle.Parameters.AddWithValue("?", siparis_urun)
            siparisekle.Parameters.AddWithValue("?", siparis_adet)
            siparisekle.Parameters.AddWithValue("?", siparis_urun_fiyat)
            siparisekle.Parameters.AddWithValue("?", siparis_toplam)
            siparisekle.Parameters.AddWithValue("?", siparis_tarih)
            siparisekle.Parameters.AddWithValue("?", siparis_musteri)
            siparisekle.Parameters.AddWithValue("?", siparis_kodu)
            siparisekle.Parameters.AddWithValue("?", siparis_urun_adi)
            siparisekle.Parameters.AddWithValue("?", siparis_musteri_adi)
            siparisekle.Parameters.AddWithValue("?", siparis_adres)
            siparisekle.Parameters.AddWithValue("?", siparis_telefon)
            siparisekle.Parameters.AddWithValue("?", urun_ozellik)
            siparisekle.Parameters.AddWithValue("?", siparis_saat)
            siparisekle.Parameters.AddWithValue("?", siparis_odeme)
            siparisekle.Parameters.AddWithValue("?", kurye)
            siparisekle.Parameters.AddWithValue("?", urun_indirim)
            siparisekle.ExecuteNonQuery()
            baglantiana.Close()

        End While
        baglantiyedek.Close()
        ' This is set after the loop rather than inside it, so it is reached even when the orders
        ' table is empty.
        ProgressBar1.Value = 100

        ' Value is 100 once the siparis table is done, even when the backup has no order rows.
        If ProgressBar1.Value >= 99 Then

            ' The label appears and the button is disabled, so the restore cannot be started again
            ' from this form instance.
            Label4.Visible = True
            Button1.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' This gatekeeper runs before the restore can be started.
    ''' </summary>
    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The relative name resolves against the current directory, the same location the backup
        ' connection string points to.
        If System.IO.File.Exists("yedek.mdb") Then

            Button1.Enabled = True

        Else
            Button1.Enabled = False
            ' Without the file the button stays disabled, and the message tells the user why
            ' nothing can be restored.
            MsgBox("yedek.mdb dosyası bulunamadı.")


        End If

    End Sub
End Class
