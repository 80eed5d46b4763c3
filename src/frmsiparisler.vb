' Lists orders from the kayit.mdb Access database for a date range, totals the orders of a single
' day, and cancels an order by returning its quantities to stock before deleting it. Every query
' method opens and closes the one shared connection itself. TextBox1 and TextBox4 hold the range
' bounds that listele reads, and the combo box and Load handler fill them. TextBox3 holds the
' selected order code, which the list click sets and the print, button and cancel handlers read.
Imports System.Data.OleDb
Public Class frmsiparisler

    ''' <summary>
    ''' Shared by every handler; each handler opens it and closes it again, so two of them cannot
    ''' run their queries while it is already open.
    ''' </summary>
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb")
    Dim tablourunler As New DataTable
    Private Sub listele()
        baglanti.Open()
        ' The parameters are positional, so start must be added before end. DISTINCT folds an
        ' order's per-product rows into one row when these six columns agree.
        Dim komut As New OleDbCommand("select distinct siparis_toplam,siparis_tarih,siparis_kodu,siparis_musteri_adi,siparis_saat,kurye from siparis where siparis_tarih between ? and ? order by siparis_saat desc ", baglanti)
        komut.Parameters.AddWithValue("@baslangic", TextBox1.Text)
        komut.Parameters.AddWithValue("@bitis", TextBox4.Text)
        Dim oku As OleDbDataReader = komut.ExecuteReader
        Dim a As Integer = 0
        Dim saat As Date
        Dim Tarih As Date
        Dim tarihtext As String
        Dim saattext As String

        While oku.Read
            On Error Resume Next

            Tarih = oku("siparis_tarih")
            saat = oku("siparis_saat")
            ' The list shows day-first dates, while the query bounds are written year-first as
            ' text.
            tarihtext = Format(Tarih, "dd/MM/yyyy")
            saattext = Format(saat, "HH:mm")

            ' Sub-items must follow the column order: code (zero-width column), customer, date,
            ' time, courier, total; an empty field is an empty sub-item. Items(a) assumes the list
            ' was empty before this call.
            ListView1.Items.Add(oku("siparis_kodu") & "")
            ListView1.Items(a).SubItems.Add(oku("siparis_musteri_adi") & "")
            ListView1.Items(a).SubItems.Add(tarihtext)
            ListView1.Items(a).SubItems.Add(saattext)
            ListView1.Items(a).SubItems.Add(oku("kurye") & "")
            ListView1.Items(a).SubItems.Add(oku("siparis_toplam") & " TL")
            a = a + 1
        End While
        baglanti.Close()
    End Sub
    Private Sub frmsiparisler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both bounds are today, so the first listing shows only today's orders.
        TextBox4.Text = Format(DateTime.Now, "yyyy/MM/dd")
        TextBox1.Text = Format(DateTime.Now, "yyyy/MM/dd")
        listele()
        ComboBox1.Items.Add("Bugünkü Siparişler")
        ComboBox1.Items.Add("Son 1 Güne Ait Siparişler")
        ComboBox1.Items.Add("Son 3 Güne Ait Siparişler")
        ComboBox1.Items.Add("Son 7 Güne Ait Siparişler")
        ComboBox1.Items.Add("Son 15 Güne Ait Siparişler")
        ComboBox1.Items.Add("Son 30 Güne Ait Siparişler")
        ComboBox1.Items.Add("Son 90 Güne Ait Siparişler")
        ComboBox1.Items.Add("Son 6 Aya Ait Siparişler")
        ComboBox1.Items.Add("Son 1 Yıla Ait Siparişler")

        Dim tarih As Date = DateTime.Now
        Dim bugun As String = Format(tarih, "yyyy/MM/dd")
        baglanti.Open()
        ' DISTINCT on code and total keeps one row per order, so each order's total is added once.
        ' Label2 is only written inside the loop, so a day with no orders leaves it unchanged.
        Dim komut3 As OleDbCommand = New OleDbCommand("SELECT distinct(siparis_kodu), siparis_toplam from siparis where siparis_tarih=? ", baglanti)
        komut3.Parameters.AddWithValue("@tarih", bugun)
        Dim oku As OleDbDataReader
        oku = komut3.ExecuteReader()
        Dim a As Double = 0
        While (oku.Read() = True)
            a += oku("siparis_toplam")
            Label2.Text = a
        End While
        baglanti.Close()
        musteriayrinti.Close()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The end bound is always today, and TextBox2 holds a negative day offset. A text that
        ' matches no entry keeps the previous offset.
        TextBox4.Text = Format(DateTime.Now, "yyyy/MM/dd")
        If ComboBox1.Text = "Bugünkü Siparişler" Then TextBox2.Text = 0
        If ComboBox1.Text = "Son 1 Güne Ait Siparişler" Then TextBox2.Text = -1
        If ComboBox1.Text = "Son 3 Güne Ait Siparişler" Then TextBox2.Text = -3
        If ComboBox1.Text = "Son 7 Güne Ait Siparişler" Then TextBox2.Text = -7
        If ComboBox1.Text = "Son 15 Güne Ait Siparişler" Then TextBox2.Text = -15
        If ComboBox1.Text = "Son 30 Güne Ait Siparişler" Then TextBox2.Text = -30
        If ComboBox1.Text = "Son 90 Güne Ait Siparişler" Then TextBox2.Text = -90
        If ComboBox1.Text = "Son 6 Aya Ait Siparişler" Then TextBox2.Text = -180
        If ComboBox1.Text = "Son 1 Yıla Ait Siparişler" Then TextBox2.Text = -366

        Dim tarih As Date = DateTime.Now
        ' On day 10 of a month, "Son 7 Güne" gives -7 and day 3, so BETWEEN covers days 3 through
        ' 10 inclusive. "Bugünkü" gives 0, so both bounds are today.
        Dim tarih2 = DateAdd("d", Val(TextBox2.Text), tarih)

        TextBox1.Text = Format(tarih2, "yyyy/MM/dd")
        ' listele indexes items from 0, so the old rows must be cleared first.
        ListView1.Items.Clear()
        listele()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Opens the Form11 default instance with the selected code, but only when an order has
        ' been picked.
        If TextBox3.Text <> "" Then
            Form11.TextBox1.Text = TextBox3.Text
            Form11.Show()
        End If
    End Sub

    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click
        ' Stores the code (the item's first column) of the first selected row for the print and
        ' cancel handlers.
        TextBox3.Text = ListView1.SelectedItems(0).Text
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Label3 carries the year-first date used as the query parameter. Label1 shows the
        ' picker's own display text.
        Label3.Text = Format(DateTimePicker1.Value, "yyyy/MM/dd")
        Label2.Text = ""
        Label1.Text = DateTimePicker1.Text

        baglanti.Open()
        Dim komut3 As OleDbCommand = New OleDbCommand("SELECT distinct(siparis_kodu), siparis_toplam from siparis where siparis_tarih=? ", baglanti)
        komut3.Parameters.AddWithValue("@tarih", Label3.Text)
        Dim oku As OleDbDataReader
        oku = komut3.ExecuteReader()
        Dim a As Double = 0
        While (oku.Read() = True)
            a += oku("siparis_toplam")
            ' Same sum as at load, but shown with the currency suffix.
            Label2.Text = a & " TL"
        End While
        baglanti.Close()

    End Sub

    Private Sub Label3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.TextChanged

    End Sub
    Private Sub SiparişiİptalEtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiparişiİptalEtToolStripMenuItem.Click
        If TextBox3.Text <> "" Then
            Dim cevap As DialogResult = MessageBox.Show("Seçili siparişi silmek istediğinize emin misiniz? Bu işlem geri alınamaz!", "Seçili Siparişi Sil", MessageBoxButtons.YesNo)
            If cevap = Windows.Forms.DialogResult.Yes Then
                baglanti.Open()
                ' Each row is one product line of the order, with its product id and quantity.
                Dim komut3 As OleDbCommand = New OleDbCommand("SELECT * FROM siparis where siparis_kodu=?  ", baglanti)
                komut3.Parameters.AddWithValue("@kod", TextBox3.Text)
                Dim oku As OleDbDataReader = komut3.ExecuteReader
                While oku.Read()
                    Label1.Text = Label1.Text & oku("siparis_adet")
                    txtsiparisurun.Text = oku("siparis_urun")
                    ' This second reader runs on the same connection while the outer reader is
                    ' still open.
                    Dim komut4 As OleDbCommand = New OleDbCommand("SELECT * FROM urunler where urun_id=?  ", baglanti)
                    komut4.Parameters.AddWithValue("@urun", txtsiparisurun.Text)
                    Dim oku2 As OleDbDataReader = komut4.ExecuteReader
                    ' A product no longer in urunler has no stock to take the quantity back.
                    If Not oku2.Read() Then Continue While
                    ' Returns the ordered quantity to stock: a stock of 12 and an order quantity
                    ' of 3 give 15. The value is passed through the text box to the update.
                    txtstokguncelle.Text = oku2("urun_stok") + oku("siparis_adet")
                    ' The parameters are positional, so the stock value comes first and the
                    ' product id second.
                    Dim komut5 As OleDbCommand = New OleDbCommand("update urunler set urun_stok=? where urun_id=? ", baglanti)
                    komut5.Parameters.AddWithValue("@stok", txtstokguncelle.Text)
                    komut5.Parameters.AddWithValue("@urun", txtsiparisurun.Text)
                    komut5.ExecuteNonQuery()
                End While
                baglanti.Close()

                On Error Resume Next
                baglanti.Open()
                ' Runs only after the stock loop, because the quantities are read from the rows
                ' this statement deletes. It removes every line of the order.
                Dim komut2 As OleDbCommand = New OleDbCommand("delete *from siparis where siparis_kodu=? ", baglanti)
                komut2.Parameters.AddWithValue("@kod", TextBox3.Text)
                komut2.ExecuteNonQuery()
                baglanti.Close()
                TextBox3.Text = ""
                txtsiparisurun.Text = ""
                ' Drops the row from the list directly, so the view matches the table without
                ' re-running listele.
                ListView1.SelectedItems(0).Remove()

            End If
        End If
    End Sub


    ''' <summary>
    ''' Does the same as Button1: it hands the selected code to Form11 and shows it.
    ''' </summary>
    Private Sub SiparişiYazdırToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiparişiYazdırToolStripMenuItem.Click
        If TextBox3.Text <> "" Then
            Form11.TextBox1.Text = TextBox3.Text
            Form11.Show()
        End If
    End Sub

End Class
