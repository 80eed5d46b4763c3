<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DosyaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenelAyarlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EkÖzelliklerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VeritabanıYedekleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerileriYedektenİçeAktarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DüzenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MüşteriHareketleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜrünToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜrünlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜrünKategoriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiparişlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnsiparisler = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DosyaToolStripMenuItem, Me.DüzenToolStripMenuItem, Me.ÜrünToolStripMenuItem, Me.SiparişlerToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'DosyaToolStripMenuItem
        '
        Me.DosyaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.GenelAyarlarToolStripMenuItem, Me.EkÖzelliklerToolStripMenuItem, Me.ToolStripMenuItem5, Me.VeritabanıYedekleToolStripMenuItem, Me.VerileriYedektenİçeAktarToolStripMenuItem})
        Me.DosyaToolStripMenuItem.Name = "DosyaToolStripMenuItem"
        resources.ApplyResources(Me.DosyaToolStripMenuItem, "DosyaToolStripMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'GenelAyarlarToolStripMenuItem
        '
        Me.GenelAyarlarToolStripMenuItem.Name = "GenelAyarlarToolStripMenuItem"
        resources.ApplyResources(Me.GenelAyarlarToolStripMenuItem, "GenelAyarlarToolStripMenuItem")
        '
        'EkÖzelliklerToolStripMenuItem
        '
        Me.EkÖzelliklerToolStripMenuItem.Name = "EkÖzelliklerToolStripMenuItem"
        resources.ApplyResources(Me.EkÖzelliklerToolStripMenuItem, "EkÖzelliklerToolStripMenuItem")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'VeritabanıYedekleToolStripMenuItem
        '
        Me.VeritabanıYedekleToolStripMenuItem.Name = "VeritabanıYedekleToolStripMenuItem"
        resources.ApplyResources(Me.VeritabanıYedekleToolStripMenuItem, "VeritabanıYedekleToolStripMenuItem")
        '
        'VerileriYedektenİçeAktarToolStripMenuItem
        '
        Me.VerileriYedektenİçeAktarToolStripMenuItem.Name = "VerileriYedektenİçeAktarToolStripMenuItem"
        resources.ApplyResources(Me.VerileriYedektenİçeAktarToolStripMenuItem, "VerileriYedektenİçeAktarToolStripMenuItem")
        '
        'DüzenToolStripMenuItem
        '
        Me.DüzenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.MüşteriHareketleriToolStripMenuItem})
        Me.DüzenToolStripMenuItem.Name = "DüzenToolStripMenuItem"
        resources.ApplyResources(Me.DüzenToolStripMenuItem, "DüzenToolStripMenuItem")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'MüşteriHareketleriToolStripMenuItem
        '
        Me.MüşteriHareketleriToolStripMenuItem.Name = "MüşteriHareketleriToolStripMenuItem"
        resources.ApplyResources(Me.MüşteriHareketleriToolStripMenuItem, "MüşteriHareketleriToolStripMenuItem")
        '
        'ÜrünToolStripMenuItem
        '
        Me.ÜrünToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ÜrünlerToolStripMenuItem, Me.ÜrünKategoriToolStripMenuItem})
        Me.ÜrünToolStripMenuItem.Name = "ÜrünToolStripMenuItem"
        resources.ApplyResources(Me.ÜrünToolStripMenuItem, "ÜrünToolStripMenuItem")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ÜrünlerToolStripMenuItem
        '
        Me.ÜrünlerToolStripMenuItem.Name = "ÜrünlerToolStripMenuItem"
        resources.ApplyResources(Me.ÜrünlerToolStripMenuItem, "ÜrünlerToolStripMenuItem")
        '
        'ÜrünKategoriToolStripMenuItem
        '
        Me.ÜrünKategoriToolStripMenuItem.Name = "ÜrünKategoriToolStripMenuItem"
        resources.ApplyResources(Me.ÜrünKategoriToolStripMenuItem, "ÜrünKategoriToolStripMenuItem")
        '
        'SiparişlerToolStripMenuItem
        '
        Me.SiparişlerToolStripMenuItem.Name = "SiparişlerToolStripMenuItem"
        resources.ApplyResources(Me.SiparişlerToolStripMenuItem, "SiparişlerToolStripMenuItem")
        '
        'WebBrowser1
        '
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.CadetBlue
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.CadetBlue
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.CadetBlue
        resources.ApplyResources(Me.btn1, "btn1")
        Me.btn1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btn1.Name = "btn1"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.CadetBlue
        resources.ApplyResources(Me.btn2, "btn2")
        Me.btn2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btn2.Name = "btn2"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'btnsiparisler
        '
        Me.btnsiparisler.BackColor = System.Drawing.Color.CadetBlue
        resources.ApplyResources(Me.btnsiparisler, "btnsiparisler")
        Me.btnsiparisler.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsiparisler.Name = "btnsiparisler"
        Me.btnsiparisler.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        '
        'Timer5
        '
        Me.Timer5.Interval = 60000
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Form4
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.btnsiparisler)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DosyaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DüzenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ÜrünToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜrünlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜrünKategoriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenelAyarlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MüşteriHareketleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnsiparisler As System.Windows.Forms.Button
    Friend WithEvents SiparişlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VeritabanıYedekleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents EkÖzelliklerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerileriYedektenİçeAktarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
