' Maintains the couriers in the Access table kurye through a grid and two text boxes. listele
' fills one shared DataTable that is bound to the grid, and every insert, update or delete is
' followed by clearing that table and calling listele again. Clicking a row copies its id, name
' and phone into the text boxes and switches Button1 from "Kaydet" (insert) to "Güncelle"
' (update). btnyenikayit switches back to insert mode. The single connection is opened and closed
' around each command.
Imports System.Data.OleDb


Public Class kurye
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb")
    Dim tablokuryeler As New DataTable
    Private Sub kurye_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        listele()
        ' These column settings must come after listele, because the grid's columns only exist
        ' once its DataSource has been set.
        DataGridView1.Columns("kurye_id").Visible = False
        DataGridView1.Columns("kurye_adi").Width = 200
        DataGridView1.Columns("kurye_telefon").Width = 120
        DataGridView1.Columns("kurye_adi").HeaderText = "Kurye Adı"
        DataGridView1.Columns("kurye_telefon").HeaderText = "Telefon No"
        DataGridView1.Columns("kurye_adi").ReadOnly = True
        DataGridView1.Columns("kurye_telefon").ReadOnly = True
        btnsil.Enabled = False
        btnyenikayit.Visible = False

        musteriayrinti.Close()

    End Sub
    ''' <summary>
    ''' Fill adds rows to the existing tablokuryeler, so every caller that reloads clears the table
    ''' first to avoid showing each courier twice.
    ''' </summary>
    Private Sub listele()
            baglanti.Open()
            Dim da As New OleDbDataAdapter("select * from kurye", baglanti)
            da.Fill(tablokuryeler)
            DataGridView1.DataSource = tablokuryeler
            baglanti.Close()

    End Sub
    Private Sub temizle()
        TextBox1.Text = ""
        TextBox2.Text = ""
        txtid.Text = ""
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1's caption is the mode flag. It is set to "Kaydet" by btnyenikayit_Click and to
        ' "Güncelle" by a row click.
        If Button1.Text = "Kaydet" Then
            If TextBox1.Text <> "" And TextBox2.Text <> "" Then
                baglanti.Open()
                ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls
                ' must follow the column order in the SQL.
                Dim kayit As New OleDbCommand("insert into kurye(kurye_adi,kurye_telefon) values (?,?) ", baglanti)
                kayit.Parameters.AddWithValue("?", TextBox1.Text)
                kayit.Parameters.AddWithValue("?", TextBox2.Text)
                kayit.ExecuteNonQuery()
                baglanti.Close()

                MessageBox.Show("Kurye Eklendi", "Kayıt")
                tablokuryeler.Clear()
                temizle()
                listele()
                TextBox1.Focus()
                btnyenikayit.Visible = False
            Else
                MsgBox("Lütfen tüm alanları doldurunuz.")
            End If
        End If

        ' This second check runs after the insert branch. It relies on that branch leaving the
        ' caption at "Kaydet", otherwise the same click would also run an update.
        If Button1.Text = "Güncelle" Then
            If TextBox1.Text <> "" And TextBox2.Text <> "" Then
                baglanti.Open()
                Dim guncelle As New OleDbCommand("update kurye set kurye_adi=?,kurye_telefon=? where kurye_id=? ", baglanti)
                guncelle.Parameters.AddWithValue("?", TextBox1.Text)
                guncelle.Parameters.AddWithValue("?", TextBox2.Text)
                ' The id is the third placeholder, matching the where clause, and is passed as
                ' text from the hidden txtid box.
                guncelle.Parameters.AddWithValue("?", txtid.Text)
                guncelle.ExecuteNonQuery()
                baglanti.Close()

                MessageBox.Show("Kurye Güncellendi", "Kayıt")
                tablokuryeler.Clear()
                listele()
            Else
                MsgBox("Lütfen tüm alanları doldurunuz.")
            End If
        End If
    End Sub
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' No current row (an empty grid's header was clicked): nothing to load.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        txtid.Text = DataGridView1.CurrentRow.Cells("kurye_id").Value.ToString
        TextBox1.Text = DataGridView1.CurrentRow.Cells("kurye_adi").Value.ToString
        TextBox2.Text = DataGridView1.CurrentRow.Cells("kurye_telefon").Value.ToString
        ' txtid is empty when the clicked row holds no id, for example the new-row line. In that
        ' case the form stays in its current mode.
        If txtid.Text <> "" Then
            Button1.Text = "Güncelle"
            btnsil.Enabled = True
            btnyenikayit.Visible = True
            Button2.Visible = True
            ' For a courier named Ali, this button reads "Ali Hareketleri".
            Button2.Text = DataGridView1.CurrentRow.Cells("kurye_adi").Value.ToString + " Hareketleri"
        End If

    End Sub

    Private Sub btnyenikayit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyenikayit.Click
        temizle()
        btnsil.Enabled = False
        Button1.Text = "Kaydet"
        btnyenikayit.Visible = False
        Button2.Visible = False
    End Sub

    Private Sub btnsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsil.Click
        If txtid.Text <> "" Then
            Dim cevap As Integer
            cevap = MsgBox("Silmek istediğinize emin misiniz?", MsgBoxStyle.YesNo, "Kurye Silme")
            If cevap = vbYes Then
                baglanti.Open()
                Dim sil As New OleDbCommand("delete *from kurye where kurye_id=? ", baglanti)
                sil.Parameters.AddWithValue("?", txtid.Text)
                sil.ExecuteNonQuery()
                baglanti.Close()
                tablokuryeler.Clear()
                ' Back to add mode, as "Yeni Kurye" does.
                btnyenikayit_Click(sender, e)
                listele()
            End If
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Only digits, backspace and commas reach the phone box. Typing "a" is swallowed because
        ' Handled is set.
        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> "," Then
            e.Handled = True
        End If
    End Sub

    Private Sub kurye_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this form ends by showing Form1.
        Form1.Close()
        Form1.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        kuryegecmis.Show()
        kuryegecmis.BringToFront()
        ' The courier history form receives the name and phone currently in the text boxes, which
        ' come from the last clicked row.
        kuryegecmis.lblkuryeadi.Text = TextBox1.Text
        kuryegecmis.Label4.Text = TextBox2.Text
    End Sub
End Class
