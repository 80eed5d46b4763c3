Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Security.Principal
Imports System.CodeDom.Compiler
Imports System.Windows.Forms
Imports System.Drawing
Imports Microsoft.VisualBasic
Imports System.Net
Imports System.Net.Mail
Imports System.Net.Sockets
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Drawing.Printing
''' <summary>
''' Acts as the program's full-screen main window: it opens the other forms, sets status text and
''' sends menu and button clicks to them, and uses the kayit.mdb Access database through the one
''' shared baglanti connection. On load it reads a background image path from the ayarlar table and
''' sets durum to 0 for ayar_id 1. On closing it sends a logout request for the user in Form7 and
''' writes the stock column of each Form1.ListView1 row back to urunler. It then sets durum back to
''' 1 and triggers portdinle. Each database step opens baglanti just before its command and closes
''' it after. Two timers refresh the local IPv4 address and count down to ending the process.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' One connection serves every method here, so each method must close it before another opens
    ''' it again.
    ''' </summary>
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb")
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.Show()
        Form7.Show()
        ' Showing and then hiding portdinle creates its controls while keeping it invisible, so
        ' Timer1 can later write into its TextBox2.
        portdinle.Show()
        portdinle.Hide()
        reklam.Show()
        baglanti.Open()
        Dim sqlcmd As New OleDbCommand("SELECT * FROM ayarlar ", baglanti)
        Dim sqlOkuyucu As OleDbDataReader = sqlcmd.ExecuteReader
        ' Only the first row of ayarlar is read.
        sqlOkuyucu.Read()
        Dim arkaplan = sqlOkuyucu("arkaplan")
        ' From here to the end of the method, any runtime error is skipped and the next line runs,
        ' so a missing or unreadable image file leaves the default background.
        On Error Resume Next
        TextBox1.Text = arkaplan
        ' An empty path keeps the default background; any other value is loaded from disk and
        ' stretched to the form.
        If TextBox1.Text = "" Then
        Else
            Me.BackgroundImage = Image.FromFile(arkaplan)
            Me.BackgroundImageLayout = ImageLayout.Stretch
        End If

        baglanti.Close()
        baglanti.Open()
        ' While this window is open, durum is 0; FormClosing sets it back to 1.
        Dim guncel As New OleDbCommand("update ayarlar set durum=0 where ayar_id=1 ", baglanti)
        guncel.ExecuteNonQuery()
        baglanti.Close()
        Me.Top = 0
        Me.Left = 0
        ' WorkingArea leaves out the taskbar, so the window fills the rest of the primary screen.
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height 'ekranı tam kaplar
        Me.Width = Screen.PrimaryScreen.WorkingArea.Width
        WebBrowser1.ScriptErrorsSuppressed = True
    End Sub

    Private Sub Form4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        frmurunler.Close()
        frmkategori.Close()
    End Sub


    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Form1.Show()
        Form1.WindowState = FormWindowState.Normal
    End Sub


    Private Sub Form4_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Form7.TextBox1.Text = "" Then
            On Error Resume Next
            Dim vt As New Net.WebClient
            Dim cevap As String

            ' Both values are URL-escaped so spaces or '&' cannot break the query string; the
            ' reply in cevap is not read afterwards.
            cevap = vt.DownloadString("http://www.orders.example/baglanti.php?islem=uyecikis&kadi=" + Uri.EscapeDataString(Form7.TextBox1.Text) + "&sifre=" + Uri.EscapeDataString(Form7.TextBox2.Text))

        End If
        If Not Form1.ListView1.Items.Count = 0 Then
            Dim pakets As Integer
            ' For each row, the item text is used as urun_id and SubItems(5) as the new urun_stok.
            ' OleDb matches '?' placeholders by position, so the two AddWithValue calls must stay
            ' in this order.
            For pakets = 0 To Form1.ListView1.Items.Count - 1

                On Error Resume Next
                baglanti.Open()
                Dim stokguncelle As New OleDbCommand("update urunler set urun_stok=? where urun_id=?", baglanti)
                stokguncelle.Parameters.AddWithValue("?", Form1.ListView1.Items(pakets).SubItems(5).Text)
                stokguncelle.Parameters.AddWithValue("?", Form1.ListView1.Items(pakets).Text)
                stokguncelle.ExecuteNonQuery()
                baglanti.Close()
            Next

            ' The list is emptied and txtarttir reset to "0" only after every row has been written
            ' back.
            Form1.ListView1.Items.Clear()
            Form1.txtarttir.Text = "0"
        End If
        baglanti.Open()
        On Error Resume Next
        Dim guncel As New OleDbCommand("update ayarlar set durum=1 where ayar_id=1 ", baglanti)

        guncel.ExecuteNonQuery()
        baglanti.Close()
        ' PerformClick raises Click only when the button can be selected, and that needs its form
        ' visible, so portdinle is shown first.
        portdinle.Show()
        portdinle.Button1.PerformClick()
    End Sub
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        frmkategori.Show()
        frmurunler.Close()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        kurye.Show()
        frmkategori.Close()
        kurye.BringToFront()
    End Sub

    Private Sub Form4_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Move
        ' Minimizing this window also minimizes and hides Form1. Any other state sets Form1 back
        ' to Normal, but Form1 stays hidden until something shows it, such as btn2.
        If Me.WindowState = FormWindowState.Minimized Then

            Form1.WindowState = FormWindowState.Minimized

            Form1.Hide()

        End If
        If Not Me.WindowState = FormWindowState.Minimized Then
            Form1.WindowState = FormWindowState.Normal

        End If

    End Sub



    Private Sub ÜrünlerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜrünlerToolStripMenuItem.Click
        frmurunler.Show()
    End Sub

    Private Sub ÜrünKategoriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜrünKategoriToolStripMenuItem.Click
        frmkategori.Show()
    End Sub

    Private Sub GenelAyarlarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenelAyarlarToolStripMenuItem.Click
        frmayarlar.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        frmmusteriler.Show()
    End Sub

    Private Sub MüşteriHareketleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MüşteriHareketleriToolStripMenuItem.Click
        frmmusteriler.Show()
    End Sub

    Private Sub btnsiparisler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsiparisler.Click
        frmsiparisler.Show()
    End Sub

    Private Sub SiparişlerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiparişlerToolStripMenuItem.Click
        frmsiparisler.Show()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        WebBrowser1.ScriptErrorsSuppressed = True

    End Sub
    Private Sub VeritabanıYedekleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub VeritabanıYedekleToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VeritabanıYedekleToolStripMenuItem.Click

        ' FileCopy overwrites an existing yedek.mdb, and both relative names resolve against the
        ' process's current directory.
        FileCopy("kayit.mdb", "yedek.mdb")
        ToolStripStatusLabel2.Text = "   Veritabanı; programın kurulu olduğu klasörde, yedek.mdb dosya adıyla yedeklendi.."
    End Sub

    ''' <summary>
    ''' On each tick, the host name is resolved and its first IPv4 address is taken. The same string
    ''' goes to Label1 and to portdinle.TextBox2.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim sunucuIP As System.Net.IPHostEntry
        sunucuIP = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName())
        Dim ipAdresi = sunucuIP.AddressList.First(Function(a) a.AddressFamily = AddressFamily.InterNetwork).ToString()
        Label1.Text = ("IP Adresiniz :" + ipAdresi)
        portdinle.TextBox2.Text = ipAdresi

    End Sub

    Private Sub EkÖzelliklerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EkÖzelliklerToolStripMenuItem.Click
        Form10.Show()
    End Sub

    Private Sub VerileriYedektenİçeAktarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerileriYedektenİçeAktarToolStripMenuItem.Click
        Form12.Show()
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' TextBox11 holds the remaining count as text; VB converts "5" to 5, subtracts one and
        ' stores "4". At 0, End stops the process at once without raising FormClosing, so the
        ' closing write-back and durum update do not run.
        TextBox11.Text = TextBox11.Text - 1

        Form1.ToolStripStatusLabel5.Text = "Program " & TextBox11.Text & " dakika sonra kapanacak"
        If TextBox11.Text = 0 Then
            End
        End If
    End Sub


    Private Sub btn2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.MouseHover
        Me.ToolStripStatusLabel1.Text = "Program Ana Ekranını görüntülemek için tıklayınız."

    End Sub

    ''' <summary>
    ''' Hovering over the bare form resets the status text that btn2's hover changed.
    ''' </summary>
    Private Sub Form4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.MouseHover
        Me.ToolStripStatusLabel1.Text = "Paket Sipariş 1.0"

    End Sub
End Class
