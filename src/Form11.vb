' Shows an order receipt for the order code in TextBox1, prints it, and builds a WhatsApp link for
' the order's courier. On load, the form reads company details, printer name and saved form width
' from the ayarlar settings row. It then fills the receipt labels and a parallel URL-encoded
' message from the siparis rows, and finally looks up the courier's phone in kurye. The Tick
' handler keeps the panel, label sizes and form height fitted to the current width, and the
' PrintPage handler paints Panel1 into a bitmap. Printing through Button1 also saves the form
' width back to ayarlar, so the next receipt opens at that width.
Imports System.Data.OleDb

Public Class Form11
    ''' <summary>
    ''' One Jet connection to the Access file is shared by every handler, each of which opens it,
    ''' runs one query and closes it again, so an Open before the previous Close would fail; the
    ''' relative file name is resolved against the process's working directory.
    ''' </summary>
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb")
    Private Sub Form11_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        baglanti.Open()
        ' Settings live in the single ayarlar row with ayar_id 1.
        Dim komut As New OleDbCommand("SELECT * FROM ayarlar where ayar_id=1", baglanti)
        Dim oku As OleDbDataReader
        oku = komut.ExecuteReader
        oku.Read()

        Label3.Text = oku("firma_adi")
        Label4.Text = oku("firma_telefon") & vbNewLine & oku("firma_adres")
        ' Copied into My.Settings so every print handler can take the printer name from there.
        My.Settings.printer = oku("printer")
        ' An empty printer means the default printer; Mono refuses an empty printer name.
        If My.Settings.printer = "" Then My.Settings.printer = PrintDocument1.PrinterSettings.PrinterName
        ' The width saved by Button1 on the previous print is restored here, for both the form and
        ' the panel.
        Me.Width = oku("yazdirformgenislik")
        Panel1.Width = oku("yazdirformgenislik")
        Label10.Text = oku("yazdirformgenislik")
        ' From here to the end of Load, a runtime error moves on to the next statement, so a
        ' missing row or column leaves the affected label or link unchanged instead of stopping
        ' the load.
        On Error Resume Next

        ' The column is compared as the text "1"; any other value hides Label16.
        If oku("lantevan") = "1" Then
            Label16.Visible = True
        Else
            Label16.Visible = False
        End If
        baglanti.Close()

        ' Label1 is cleared because each item below is appended to it.
        Label1.Text = ""
        baglanti.Open()
        ' OleDb binds the positional ? parameters by order, so the name "?" given to AddWithValue
        ' does not matter.
        Dim komut1 As New OleDbCommand("SELECT * FROM siparis where siparis_kodu=?", baglanti)
        komut1.Parameters.AddWithValue("?", TextBox1.Text)
        Dim oku1 As OleDbDataReader
        oku1 = komut1.ExecuteReader
        While oku1.Read
            ' A row with a null discount is printed without one.
            If Not IsDBNull(oku1("urun_indirim")) Then
                txtindirimkontrol.Text = oku1("urun_indirim")
            Else
                txtindirimkontrol.Text = ""
            End If
            ' Example: a row with quantity 2, price 50 and discount 10 becomes "2 x <name> - 50 TL
            ' %10 İndirim", then a " - " line with urun_ozellik and a dashed separator; a discount
            ' of "" or "0" drops the discount part.
            If txtindirimkontrol.Text <> "" And txtindirimkontrol.Text <> "0" Then
                Label1.Text = Label1.Text & oku1("siparis_adet") & " x " & oku1("siparis_urun_adi") & " - " & oku1("siparis_urun_fiyat") & " TL " & " %" & oku1("urun_indirim") & " İndirim " & vbNewLine & " - " & oku1("urun_ozellik") & vbNewLine & "---------------------------------------" & vbNewLine
            Else
                Label1.Text = Label1.Text & oku1("siparis_adet") & " x " & oku1("siparis_urun_adi") & " - " & oku1("siparis_urun_fiyat") & " TL " & vbNewLine & " - " & oku1("urun_ozellik") & vbNewLine & "---------------------------------------" & vbNewLine
            End If
            ' The message repeats the receipt lines but ends each item with %0A, the URL-encoded
            ' line break, because the text later becomes the text parameter of a wa.me link.
            If txtindirimkontrol.Text <> "" And txtindirimkontrol.Text <> "0" Then
                whatsappmesajtxt.Text = whatsappmesajtxt.Text & oku1("siparis_adet") & " x " & oku1("siparis_urun_adi") & " - " & oku1("siparis_urun_fiyat") & " TL " & " %" & oku1("urun_indirim") & " İndirim " & vbNewLine & " - " & oku1("urun_ozellik") & vbNewLine & " %0A" & vbNewLine
            Else
                whatsappmesajtxt.Text = whatsappmesajtxt.Text & oku1("siparis_adet") & " x " & oku1("siparis_urun_adi") & " - " & oku1("siparis_urun_fiyat") & " TL " & vbNewLine & " - " & oku1("urun_ozellik") & vbNewLine & " %0A" & vbNewLine

            End If
        End While
        ' The header is prepended only after the loop, once all item lines have been collected.
        whatsappmesajtxt.Text = "Sipariş : %0A" & whatsappmesajtxt.Text
        baglanti.Close()

        baglanti.Open()
        ' The same order is queried again, and only its first row is read, to supply the date,
        ' payment, courier, customer and total.
        Dim komut2 As New OleDbCommand("SELECT * FROM siparis where siparis_kodu=?", baglanti)
        komut2.Parameters.AddWithValue("?", TextBox1.Text)
        Dim oku2 As OleDbDataReader
        oku2 = komut2.ExecuteReader
        oku2.Read()
        Dim tarihtemp As Date = oku2("siparis_saat")
        ' The custom format gives day/month/year with a 24-hour time, such as "05/03/… 14:07" for
        ' five past two in the afternoon of day 5, month 3.
        Dim sonuc As String = Format(tarihtemp, "dd/MM/yyyy HH:mm")
        Label13.Text = "Tarih: " + sonuc + vbNewLine + "---------------------------------------"
        Label14.Text = "Ödeme: " & oku2("siparis_odeme")
        whatsappmesajtxt.Text = whatsappmesajtxt.Text & "%0A" & Label14.Text
        Label15.Text = "Kurye: " & oku2("kurye")
        ' The bare courier name is kept apart from Label15's "Kurye: " text because it is the key
        ' for the kurye lookups.
        lblkuryeadi.Text = oku2("kurye")
        Label5.Text = oku2("siparis_toplam") & " TL"
        Label6.Text = oku2("siparis_musteri_adi")
        whatsappmesajtxt.Text = whatsappmesajtxt.Text & "%0A Müşteri Adı : " & Label6.Text
        Label7.Text = oku2("siparis_telefon")
        whatsappmesajtxt.Text = whatsappmesajtxt.Text & "%0A Müşteri Telefon : " & Label7.Text
        Label8.Text = oku2("siparis_adres")
        whatsappmesajtxt.Text = whatsappmesajtxt.Text & "%0A Müşteri Adres : " & Label8.Text & "%0A Toplam Fiyat : " & Label5.Text
        baglanti.Close()


        baglanti.Open()
        Dim komut3 As New OleDbCommand("SELECT * FROM kurye where kurye_adi=?", baglanti)
        komut3.Parameters.AddWithValue("?", lblkuryeadi.Text)
        Dim oku3 As OleDbDataReader
        oku3 = komut3.ExecuteReader
        oku3.Read()
        On Error Resume Next
        Button2.Text = oku3("kurye_adi")
        EWhatsappMesajiGonderToolStripMenuItem.Text = oku3("kurye_adi") & "'e whatsapp mesajı gönder"
        txtkuryetelefon.Text = "https://wa.me/" & oku3("kurye_telefon") & "/?text=" & whatsappmesajtxt.Text
        baglanti.Close()

    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The bitmap has the panel's current size, which the Tick handler keeps in step with the
        ' receipt's height.
        Dim _NewImage As Bitmap = New Bitmap(Panel1.Width, Panel1.Height)
        Panel1.DrawToBitmap(_NewImage, New Rectangle(0, 0, Panel1.Width, Panel1.Height))
        ' Mono draws the panel without its children, so each visible child is drawn into its place,
        ' from the back to the front.
        For Each cocuk As Control In Panel1.Controls.Cast(Of Control).Reverse()
            If cocuk.Visible Then cocuk.DrawToBitmap(_NewImage, cocuk.Bounds)
        Next

        ' With SourceCopy the bitmap's pixels replace the page's pixels outright, and it is drawn
        ' at the page origin, matching the zero margins set in Button1.
        e.Graphics.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
        e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality
        e.Graphics.PixelOffsetMode = System.Drawing.Drawing2D.PixelOffsetMode.HighQuality
        e.Graphics.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.GammaCorrected
        e.Graphics.CompositingMode = System.Drawing.Drawing2D.CompositingMode.SourceCopy
        e.Graphics.DrawImage(_NewImage, 0, 0)
        _NewImage.Dispose()
    End Sub
    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Unlike the menu print items, this path also sets copies and margins, saves the width and
        ' closes the form.
        PrintDocument1.PrinterSettings.PrinterName = My.Settings.printer
        ' The KeyPress filter keeps out non-digits but not an empty value, which keeps the default
        ' copy count.
        If txtyazdirkopya.Text <> "" Then PrintDocument1.PrinterSettings.Copies = CInt(txtyazdirkopya.Text)
        PrintDocument1.DefaultPageSettings.Margins = New Printing.Margins(0, 0, 0, 0)
        PrintDocument1.Print()
        baglanti.Open()
        ' Label10 holds the form width written by the Tick handler, so the width at print time
        ' becomes the width restored on the next load.
        Dim komut4 As New OleDbCommand("update ayarlar set yazdirformgenislik=? where ayar_id=1 ", baglanti)
        komut4.Parameters.AddWithValue("?", Label10.Text)
        komut4.ExecuteNonQuery()
        baglanti.Close()

        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Example: a form width of 400 gives a panel of 360 and a label width limit of 340.
        Panel1.Width = Me.Width - 40
        Dim panelgenisligi As Integer
        panelgenisligi = Panel1.Width - 20
        ' Setting both minimum and maximum width fixes each label at the panel width, so text
        ' wraps, and the maximum height caps how tall the label can grow.
        Label1.MaximumSize = New System.Drawing.Size(panelgenisligi, 1500)
        Label3.MaximumSize = New System.Drawing.Size(panelgenisligi, 1000)
        Label3.MinimumSize = New System.Drawing.Size(panelgenisligi, 20)
        Label4.MaximumSize = New System.Drawing.Size(panelgenisligi, 700)
        Label4.MinimumSize = New System.Drawing.Size(panelgenisligi, 20)
        Label5.MaximumSize = New System.Drawing.Size(panelgenisligi, 700)
        Label5.MinimumSize = New System.Drawing.Size(panelgenisligi, 30)
        Label6.MaximumSize = New System.Drawing.Size(panelgenisligi, 700)
        Label6.MinimumSize = New System.Drawing.Size(panelgenisligi, 14)
        Label7.MaximumSize = New System.Drawing.Size(panelgenisligi, 700)
        Label7.MinimumSize = New System.Drawing.Size(panelgenisligi, 14)
        Label8.MaximumSize = New System.Drawing.Size(panelgenisligi, 70)
        Label8.MinimumSize = New System.Drawing.Size(panelgenisligi, 14)
        Label9.MaximumSize = New System.Drawing.Size(panelgenisligi, 700)
        Label9.MinimumSize = New System.Drawing.Size(panelgenisligi, 14)
        Label12.MaximumSize = New System.Drawing.Size(panelgenisligi, 700)
        Label12.MinimumSize = New System.Drawing.Size(panelgenisligi, 14)
        Label14.MaximumSize = New System.Drawing.Size(panelgenisligi, 14)
        Label14.MinimumSize = New System.Drawing.Size(panelgenisligi, 12)
        Label15.MaximumSize = New System.Drawing.Size(panelgenisligi, 14)
        Label15.MinimumSize = New System.Drawing.Size(panelgenisligi, 12)
        Label13.MaximumSize = New System.Drawing.Size(panelgenisligi, 30)
        Label13.MinimumSize = New System.Drawing.Size(panelgenisligi, 14)


        Label2.Text = " Yazdırma Alanı Genişliği :  " & Panel1.Width
        Label10.Text = Me.Width
        ' Example: an item list 200 pixels tall gives a panel of 540 and then a form of 660,
        ' leaving 340 pixels for the other receipt parts.
        Panel1.Height = Label1.Height + 340
        ' Keeps the total right under the item list, where Windows' anchoring puts it; Mono's can leave it higher.
        Label5.Top = Label1.Bottom

        Me.Height = Panel1.Height + 120
    End Sub
    Private Sub ÖnizlemeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÖnizlemeToolStripMenuItem.Click
        ' The preview items only show the dialog and set no printer name.
        PrintPreviewDialog1.ShowDialog()
    End Sub
    Private Sub YazdırToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles YazdırToolStripMenuItem.Click
        ' This print item only sets the printer; copies, margins and width saving are left as they
        ' are.
        PrintDocument1.PrinterSettings.PrinterName = My.Settings.printer
        PrintDocument1.Print()
    End Sub

    Private Sub Form11_SizeChanged(sender As Object, e As System.EventArgs) Handles Me.SizeChanged

    End Sub

    Private Sub ÖnizlemeToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ÖnizlemeToolStripMenuItem2.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub YazzdırToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles YazzdırToolStripMenuItem.Click
        PrintDocument1.PrinterSettings.PrinterName = My.Settings.printer
        PrintDocument1.Print()
    End Sub

    Private Sub txtyazdirkopya_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtyazdirkopya.KeyPress
        ' Backspace is allowed so digits can be deleted.
        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            ' Marking the key handled keeps the character out of the box.
            e.Handled = True
        End If
    End Sub


    Private Sub Button2_MouseHover(sender As Object, e As System.EventArgs) Handles Button2.MouseHover
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' The button and the menu item open the same link.
        EWhatsappMesajiGonderToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ÖnizlemeToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ÖnizlemeToolStripMenuItem3.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub YazdırToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles YazdırToolStripMenuItem1.Click
        PrintDocument1.PrinterSettings.PrinterName = My.Settings.printer
        PrintDocument1.Print()
    End Sub

    Private Sub EWhatsappMesajiGonderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EWhatsappMesajiGonderToolStripMenuItem.Click
        If txtkuryetelefon.Text <> "" Then
            ' xdg-open hands the quoted link to the desktop's default handler for URLs, and
            ' nothing is launched while the link box is empty.
            System.Diagnostics.Process.Start("xdg-open", """" & txtkuryetelefon.Text & """")
        End If
    End Sub

    Private Sub EWhatsappMesajiGonderToolStripMenuItem_MouseHover(sender As Object, e As System.EventArgs) Handles EWhatsappMesajiGonderToolStripMenuItem.MouseHover
        ' Repeats the courier lookup from Load, so the button text, menu text and link are rebuilt
        ' from the current courier name and message on hover.
        baglanti.Open()
        Dim komut3 As New OleDbCommand("SELECT * FROM kurye where kurye_adi=?", baglanti)
        komut3.Parameters.AddWithValue("?", lblkuryeadi.Text)
        Dim oku3 As OleDbDataReader
        oku3 = komut3.ExecuteReader
        oku3.Read()
        ' Only errors after this point are skipped here, so a failure to open the connection or
        ' run the query still raises.
        On Error Resume Next
        Button2.Text = oku3("kurye_adi")
        EWhatsappMesajiGonderToolStripMenuItem.Text = oku3("kurye_adi") & "'e whatsapp mesajı gönder"
        txtkuryetelefon.Text = "https://wa.me/" & oku3("kurye_telefon") & "/?text=" & whatsappmesajtxt.Text
        baglanti.Close()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
