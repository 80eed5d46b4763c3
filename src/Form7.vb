Imports System.Data.OleDb
Imports System.Net
''' <summary>
''' Signs a user in against a remote membership service and keeps the last credentials in the local
''' Access table ayarlar. On load it reads the settings row, refills the login boxes when hatirla is
''' 1, and sends a duzelt request with the stored credentials when durum is 0. The login button
''' turns the server's numeric reply into a message or, on 4 or 1, saves the credentials, sets
''' Portdinle.TextBox3 and swaps this form for Form4. A timer keeps Form4 and Form1 hidden while
''' this form is visible, and closing the form sends an uyecikis request and ends the application.
''' </summary>
Public Class Form7
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb")
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        baglanti.Open()
        Dim komut As New OleDbCommand("SELECT * FROM ayarlar ", baglanti)
        Dim oku As OleDbDataReader = komut.ExecuteReader
        oku.Read()
        On Error Resume Next
        Dim durum = oku.Item("durum")
        Dim kadi = oku.Item("kadi")
        Dim sifre = oku.Item("sifre")
        Dim hatirla = oku.Item("hatirla")

        ' hatirla is saved from TextBox3 as 1 or 0 and compared late-bound here.
        If hatirla = 1 Then
            On Error Resume Next
            TextBox1.Text = kadi
            TextBox2.Text = sifre


        End If
        If durum = 0 Then
            If My.Computer.Network.IsAvailable Then
                Dim istek As New WebClient
                Dim cvp = istek.DownloadString("http://www.uyelik.example/baglanti.php?islem=duzelt&kadi=" + kadi + "&sifre=" + sifre)

            End If
        End If


        baglanti.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If My.Computer.Network.IsAvailable Then

            Dim istek As New WebClient
            Dim cvp = istek.DownloadString("http://www.uyelik.example/baglanti.php?islem=uyegiris&kadi=" + TextBox1.Text + "&sifre=" + TextBox2.Text)


            ' Replies are numeric codes compared late-bound, so the reply "4" equals 4; the 4 and
            ' 1 branches differ only in the flag written to Portdinle.TextBox3.
            If cvp = 0 Then
                MsgBox("Üye Kaydı Bulunamadı")
            End If
            If cvp = 5 Then
                MsgBox("Hesabınızın süresi dolmuş. Paket sipariş programını kullanabilmek için ödeme yapmanız gerekiyor. KISITLI KULLANIM'da programı çalıştırabilirsiniz.")
            End If


            If cvp = 4 Then


                ' TextBox3 carries the remember choice as 1 or 0 so it can be stored as hatirla.
                If CheckBox1.Checked = True Then
                    TextBox3.Text = 1
                Else
                    TextBox3.Text = 0
                End If
                baglanti.Open()
                ' OleDb binds parameters by position, so the AddWithValue calls must stay in the
                ' order of the three ? marks; only the row with ayar_id 1 is changed.
                Dim duzenlekomutu As New OleDbCommand("update ayarlar set kadi=?, sifre=?, hatirla=? where ayar_id=1 ", baglanti)
                duzenlekomutu.Parameters.AddWithValue("@kadi", TextBox1.Text)
                duzenlekomutu.Parameters.AddWithValue("@sifre", TextBox2.Text)
                duzenlekomutu.Parameters.AddWithValue("@hatirla", TextBox3.Text)
                duzenlekomutu.ExecuteNonQuery()
                baglanti.Close()

                Portdinle.TextBox3.Text = "1"
                Form4.Show()

                Me.Hide()

            End If


            If cvp = 1 Then


                If CheckBox1.Checked = True Then
                    TextBox3.Text = 1
                Else
                    TextBox3.Text = 0
                End If

                baglanti.Open()
                Dim duzenlekomutu As New OleDbCommand("update ayarlar set kadi=?, sifre=?, hatirla=? where ayar_id=1 ", baglanti)
                duzenlekomutu.Parameters.AddWithValue("@kadi", TextBox1.Text)
                duzenlekomutu.Parameters.AddWithValue("@sifre", TextBox2.Text)
                duzenlekomutu.Parameters.AddWithValue("@hatirla", TextBox3.Text)
                duzenlekomutu.ExecuteNonQuery()
                baglanti.Close()

                Portdinle.TextBox3.Text = "0"
                Form4.Show()

                Me.Hide()

            End If
            If cvp = 3 Then
                MsgBox("Sisteme Zaten Giriş Yapılmış")
            End If
        Else
            MsgBox("İnternet bağlantınız yok.")
        End If


    End Sub

    ''' <summary>
    ''' Hides Form4 and Form1 while this form is shown, and shows them again once it is hidden.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        If Me.Visible = True Then
            Form4.Visible = False
            Form1.Visible = False
        Else
            Form4.Visible = True
            Form1.Visible = True
        End If

    End Sub

    Private Sub Form7_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' The sign-out request is sent only when a user name was typed; the End below terminates
        ' the application in every case.
        If TextBox1.Text <> "" Then

            Dim istek As New WebClient
            Dim cvp = istek.DownloadString("http://www.uyelik.example/baglanti.php?islem=uyecikis&kadi=" + TextBox1.Text + "&sifre=" + TextBox2.Text)

        End If
        End
    End Sub

    ''' <summary>
    ''' Starts limited use: Form4.TextBox11 is set to 9, Form4.Timer5 is enabled, and the status bar
    ''' says the program closes in 9 minutes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Form4.TextBox11.Text = "9"
        Form1.ToolStripStatusLabel5.Text = "Program 9 dakika sonra kapanacak"
        Form1.ToolStripStatusLabel3.Visible = True
        Form4.Show()
        Me.Hide()
        Form4.Timer5.Enabled = True
        Process.Start("xdg-open", "https://www.tanitim.example/hakkimizda.php?ps")
        ' Setting TopMost and then clearing it brings Form4 to the front once without keeping it
        ' above other windows.
        Form4.TopMost = True
        Form4.TopMost = False

    End Sub

End Class
