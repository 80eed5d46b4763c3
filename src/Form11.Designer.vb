<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtindirimkontrol = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DosyaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnizlemeToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YazdırToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EWhatsappMesajiGonderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnizlemeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnizlemeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YazzdırToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DosyaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖnizlemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YazdırToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtyazdirkopya = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.whatsappmesajtxt = New System.Windows.Forms.TextBox()
        Me.lblkuryeadi = New System.Windows.Forms.Label()
        Me.txtkuryetelefon = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(21, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(265, 444)
        Me.Panel1.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 424)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(230, 17)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Online sipariş için lantevan.com"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 354)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 17)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Label15"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 329)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 17)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Label14"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 97)
        Me.Label13.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 30)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Label13"
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 405)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(126, 15)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Mali değeri yoktur."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 372)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(153, 29)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Teşekkürler"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 261)
        Me.Label8.MinimumSize = New System.Drawing.Size(0, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 60)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Label8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 18)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Label7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 197)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 20)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Label6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 161)
        Me.Label5.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(137, 30)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Toplam 17"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 31)
        Me.Label4.MinimumSize = New System.Drawing.Size(0, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 50)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Label4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 25)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ürünler"
        '
        'txtindirimkontrol
        '
        Me.txtindirimkontrol.Location = New System.Drawing.Point(10, 521)
        Me.txtindirimkontrol.Name = "txtindirimkontrol"
        Me.txtindirimkontrol.Size = New System.Drawing.Size(36, 22)
        Me.txtindirimkontrol.TabIndex = 12
        Me.txtindirimkontrol.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(154, 461)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(67, 22)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Visible = False
        '
        'PrintDocument1
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Text = "Baskı önizleme"
        Me.PrintPreviewDialog1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DosyaToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(302, 28)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DosyaToolStripMenuItem1
        '
        Me.DosyaToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖnizlemeToolStripMenuItem3, Me.YazdırToolStripMenuItem1, Me.EWhatsappMesajiGonderToolStripMenuItem})
        Me.DosyaToolStripMenuItem1.Name = "DosyaToolStripMenuItem1"
        Me.DosyaToolStripMenuItem1.Size = New System.Drawing.Size(62, 24)
        Me.DosyaToolStripMenuItem1.Text = "Dosya"
        '
        'ÖnizlemeToolStripMenuItem3
        '
        Me.ÖnizlemeToolStripMenuItem3.Name = "ÖnizlemeToolStripMenuItem3"
        Me.ÖnizlemeToolStripMenuItem3.Size = New System.Drawing.Size(264, 24)
        Me.ÖnizlemeToolStripMenuItem3.Text = "Önizleme"
        '
        'YazdırToolStripMenuItem1
        '
        Me.YazdırToolStripMenuItem1.Name = "YazdırToolStripMenuItem1"
        Me.YazdırToolStripMenuItem1.Size = New System.Drawing.Size(264, 24)
        Me.YazdırToolStripMenuItem1.Text = "Yazdır"
        '
        'EWhatsappMesajiGonderToolStripMenuItem
        '
        Me.EWhatsappMesajiGonderToolStripMenuItem.Name = "EWhatsappMesajiGonderToolStripMenuItem"
        Me.EWhatsappMesajiGonderToolStripMenuItem.Size = New System.Drawing.Size(264, 24)
        Me.EWhatsappMesajiGonderToolStripMenuItem.Text = " ' e whatsapp mesajı gönder"
        '
        'ÖnizlemeToolStripMenuItem1
        '
        Me.ÖnizlemeToolStripMenuItem1.Name = "ÖnizlemeToolStripMenuItem1"
        Me.ÖnizlemeToolStripMenuItem1.Size = New System.Drawing.Size(64, 24)
        Me.ÖnizlemeToolStripMenuItem1.Text = "Dosya"
        '
        'ÖnizlemeToolStripMenuItem2
        '
        Me.ÖnizlemeToolStripMenuItem2.Name = "ÖnizlemeToolStripMenuItem2"
        Me.ÖnizlemeToolStripMenuItem2.Size = New System.Drawing.Size(224, 26)
        Me.ÖnizlemeToolStripMenuItem2.Text = "Önizleme"
        '
        'YazzdırToolStripMenuItem
        '
        Me.YazzdırToolStripMenuItem.Name = "YazzdırToolStripMenuItem"
        Me.YazzdırToolStripMenuItem.Size = New System.Drawing.Size(224, 26)
        Me.YazzdırToolStripMenuItem.Text = "Yazdır"
        '
        'DosyaToolStripMenuItem
        '
        Me.DosyaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖnizlemeToolStripMenuItem, Me.YazdırToolStripMenuItem})
        Me.DosyaToolStripMenuItem.Name = "DosyaToolStripMenuItem"
        Me.DosyaToolStripMenuItem.Size = New System.Drawing.Size(62, 24)
        Me.DosyaToolStripMenuItem.Text = "Dosya"
        '
        'ÖnizlemeToolStripMenuItem
        '
        Me.ÖnizlemeToolStripMenuItem.Name = "ÖnizlemeToolStripMenuItem"
        Me.ÖnizlemeToolStripMenuItem.Size = New System.Drawing.Size(141, 24)
        Me.ÖnizlemeToolStripMenuItem.Text = "Önizleme"
        '
        'YazdırToolStripMenuItem
        '
        Me.YazdırToolStripMenuItem.Name = "YazdırToolStripMenuItem"
        Me.YazdırToolStripMenuItem.Size = New System.Drawing.Size(141, 24)
        Me.YazdırToolStripMenuItem.Text = "Yazdır"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.Location = New System.Drawing.Point(52, 510)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 33)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Yazdır"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 486)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Label2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(-3, 466)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 17)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "295"
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(227, 591)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 17)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Label11"
        Me.Label11.Visible = False
        '
        'txtyazdirkopya
        '
        Me.txtyazdirkopya.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtyazdirkopya.Location = New System.Drawing.Point(203, 520)
        Me.txtyazdirkopya.Name = "txtyazdirkopya"
        Me.txtyazdirkopya.Size = New System.Drawing.Size(30, 22)
        Me.txtyazdirkopya.TabIndex = 7
        Me.txtyazdirkopya.Text = "1"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(240, 525)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 17)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "kopya"
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button2.Location = New System.Drawing.Point(203, 480)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'whatsappmesajtxt
        '
        Me.whatsappmesajtxt.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.whatsappmesajtxt.Location = New System.Drawing.Point(10, 534)
        Me.whatsappmesajtxt.Name = "whatsappmesajtxt"
        Me.whatsappmesajtxt.Size = New System.Drawing.Size(143, 22)
        Me.whatsappmesajtxt.TabIndex = 14
        Me.whatsappmesajtxt.Visible = False
        '
        'lblkuryeadi
        '
        Me.lblkuryeadi.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblkuryeadi.AutoSize = True
        Me.lblkuryeadi.Location = New System.Drawing.Point(-3, 503)
        Me.lblkuryeadi.Name = "lblkuryeadi"
        Me.lblkuryeadi.Size = New System.Drawing.Size(59, 17)
        Me.lblkuryeadi.TabIndex = 15
        Me.lblkuryeadi.Text = "Label18"
        Me.lblkuryeadi.Visible = False
        '
        'txtkuryetelefon
        '
        Me.txtkuryetelefon.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtkuryetelefon.Location = New System.Drawing.Point(154, 534)
        Me.txtkuryetelefon.Name = "txtkuryetelefon"
        Me.txtkuryetelefon.Size = New System.Drawing.Size(132, 22)
        Me.txtkuryetelefon.TabIndex = 16
        Me.txtkuryetelefon.Visible = False
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 553)
        Me.Controls.Add(Me.txtkuryetelefon)
        Me.Controls.Add(Me.lblkuryeadi)
        Me.Controls.Add(Me.whatsappmesajtxt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtindirimkontrol)
        Me.Controls.Add(Me.txtyazdirkopya)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sipariş Yazdır"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DosyaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnizlemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YazdırToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ÖnizlemeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnizlemeToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YazzdırToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtindirimkontrol As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtyazdirkopya As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents whatsappmesajtxt As System.Windows.Forms.TextBox
    Friend WithEvents lblkuryeadi As System.Windows.Forms.Label
    Friend WithEvents txtkuryetelefon As System.Windows.Forms.TextBox
    Friend WithEvents DosyaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnizlemeToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YazdırToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EWhatsappMesajiGonderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
