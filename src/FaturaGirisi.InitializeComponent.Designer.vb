Partial Class FaturaGirisi
    Inherits System.Windows.Forms.Form

    'NOT: Aşağıdaki yordam, Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaturaGirisi))
        Me.PARCA_ADET = New System.Windows.Forms.TextBox()
        Me.ISKONTO_ORAN = New System.Windows.Forms.TextBox()
        Me.KDV_ORAN = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.DOSYA_FIYATI = New System.Windows.Forms.TextBox()
        Me.TASIMA_FIYATI = New System.Windows.Forms.TextBox()
        Me.MATRAH_TUTARI = New System.Windows.Forms.TextBox()
        Me.FATURA_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.KDV_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ISKONTO_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TASIMA_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.SIGORTA_PRIMI = New System.Windows.Forms.TextBox()
        Me.KARGO_HACMI = New System.Windows.Forms.TextBox()
        Me.AL_TEL = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PAKET_TIPI = New System.Windows.Forms.ComboBox()
        Me.AL_EPOSTA = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.AL_VERGID = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.FATURA_DURUMU = New System.Windows.Forms.CheckBox()
        Me.ATF_DURUMU = New System.Windows.Forms.CheckBox()
        Me.BARKOD_DURUMU = New System.Windows.Forms.CheckBox()
        Me.AL_VERGIN = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.AL_ILCE = New System.Windows.Forms.ComboBox()
        Me.AL_IL = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.AL_ADRES = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.SOZLESME_ADI = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SOZLESME_REF = New System.Windows.Forms.ComboBox()
        Me.MUSTERI_KODU = New System.Windows.Forms.ComboBox()
        Me.SOZLESME_BIRIM = New System.Windows.Forms.ComboBox()
        Me.Ustyazi = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.SIGORTA_ORANI = New System.Windows.Forms.TextBox()
        Me.SIGORTA_DURUMU = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ODEME_TIPI = New System.Windows.Forms.ComboBox()
        Me.KARGO_TIPI = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.EMTIA_TIPI = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IRSALIYE_TARIHI = New BellaZo.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.IRSALIYE_NO = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.GN_SABIT = New System.Windows.Forms.CheckBox()
        Me.GN_TEL = New System.Windows.Forms.TextBox()
        Me.GN_EPOSTA = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GN_VERGIN = New System.Windows.Forms.TextBox()
        Me.GN_VERGID = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GN_ILCE = New System.Windows.Forms.ComboBox()
        Me.GN_IL = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GN_ADRES = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GN_UNVANI = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.CIKIS_BIRIM = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ATF_NO = New System.Windows.Forms.TextBox()
        Me.FATURA_NO = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VADE_TARIHI = New BellaZo.DateTimePicker()
        Me.ATF_TARIH = New BellaZo.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.AL_SABIT = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.AL_UNVANI = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.VARIS_BIRIM = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.FATURA_SERI = New System.Windows.Forms.TextBox()
        Me.ATF_SERI = New System.Windows.Forms.TextBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.StatusStrip3 = New System.Windows.Forms.StatusStrip()
        Me.Button_Temizleme = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Bar_Goster = New System.Windows.Forms.ToolStripProgressBar()
        Me.Button_Listeleme = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Button_Kaydetme = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SOZLESME_TIPI = New System.Windows.Forms.TextBox()
        Me.SOZLESME_ISKONTO = New System.Windows.Forms.TextBox()
        Me.SOZLESME_DOSYA = New System.Windows.Forms.TextBox()
        Me.SOZLESME_HACIM = New System.Windows.Forms.TextBox()
        Me.Ustsatir = New System.Windows.Forms.PictureBox()
        Me.Duzeltme_Paneli = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.BARKODBASLAM = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.BARKODBITTIS = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AKTIF_HESAP = New System.Windows.Forms.ToolStripTextBox()
        Me.Duzeltme_Kapat = New System.Windows.Forms.ToolStripMenuItem()
        Me.IslemDevam = New System.Windows.Forms.ToolStripMenuItem()
        Me.Yapilacak_Islem = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YARDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.StatusStrip3.SuspendLayout()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Duzeltme_Paneli.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PARCA_ADET
        '
        Me.PARCA_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PARCA_ADET.Location = New System.Drawing.Point(133, 33)
        Me.PARCA_ADET.MaxLength = 4
        Me.PARCA_ADET.Name = "PARCA_ADET"
        Me.PARCA_ADET.Size = New System.Drawing.Size(150, 23)
        Me.PARCA_ADET.TabIndex = 29
        Me.PARCA_ADET.Text = "0"
        Me.PARCA_ADET.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ISKONTO_ORAN
        '
        Me.ISKONTO_ORAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ISKONTO_ORAN.Location = New System.Drawing.Point(131, 33)
        Me.ISKONTO_ORAN.MaxLength = 5
        Me.ISKONTO_ORAN.Name = "ISKONTO_ORAN"
        Me.ISKONTO_ORAN.Size = New System.Drawing.Size(45, 23)
        Me.ISKONTO_ORAN.TabIndex = 34
        Me.ISKONTO_ORAN.Text = "0,00"
        Me.ISKONTO_ORAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KDV_ORAN
        '
        Me.KDV_ORAN.Enabled = False
        Me.KDV_ORAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KDV_ORAN.Location = New System.Drawing.Point(131, 59)
        Me.KDV_ORAN.Name = "KDV_ORAN"
        Me.KDV_ORAN.Size = New System.Drawing.Size(45, 23)
        Me.KDV_ORAN.TabIndex = 35
        Me.KDV_ORAN.Text = "0,00"
        Me.KDV_ORAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(102, 23)
        Me.Label21.TabIndex = 64
        Me.Label21.Text = "Parça Adedi "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.DOSYA_FIYATI)
        Me.Panel8.Controls.Add(Me.TASIMA_FIYATI)
        Me.Panel8.Controls.Add(Me.MATRAH_TUTARI)
        Me.Panel8.Controls.Add(Me.KDV_ORAN)
        Me.Panel8.Controls.Add(Me.ISKONTO_ORAN)
        Me.Panel8.Controls.Add(Me.FATURA_TUTARI)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.KDV_TUTARI)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.ISKONTO_TUTARI)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.TASIMA_TUTARI)
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Location = New System.Drawing.Point(566, 405)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(339, 114)
        Me.Panel8.TabIndex = 144
        '
        'DOSYA_FIYATI
        '
        Me.DOSYA_FIYATI.Enabled = False
        Me.DOSYA_FIYATI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DOSYA_FIYATI.Location = New System.Drawing.Point(2, 26)
        Me.DOSYA_FIYATI.Name = "DOSYA_FIYATI"
        Me.DOSYA_FIYATI.Size = New System.Drawing.Size(16, 23)
        Me.DOSYA_FIYATI.TabIndex = 95
        Me.DOSYA_FIYATI.Text = "0"
        Me.DOSYA_FIYATI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DOSYA_FIYATI.Visible = False
        '
        'TASIMA_FIYATI
        '
        Me.TASIMA_FIYATI.Enabled = False
        Me.TASIMA_FIYATI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TASIMA_FIYATI.Location = New System.Drawing.Point(2, 7)
        Me.TASIMA_FIYATI.Name = "TASIMA_FIYATI"
        Me.TASIMA_FIYATI.Size = New System.Drawing.Size(16, 23)
        Me.TASIMA_FIYATI.TabIndex = 94
        Me.TASIMA_FIYATI.Text = "0"
        Me.TASIMA_FIYATI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TASIMA_FIYATI.Visible = False
        '
        'MATRAH_TUTARI
        '
        Me.MATRAH_TUTARI.Location = New System.Drawing.Point(2, 85)
        Me.MATRAH_TUTARI.Name = "MATRAH_TUTARI"
        Me.MATRAH_TUTARI.Size = New System.Drawing.Size(16, 20)
        Me.MATRAH_TUTARI.TabIndex = 93
        Me.MATRAH_TUTARI.Visible = False
        '
        'FATURA_TUTARI
        '
        Me.FATURA_TUTARI.Enabled = False
        Me.FATURA_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATURA_TUTARI.Location = New System.Drawing.Point(131, 85)
        Me.FATURA_TUTARI.Name = "FATURA_TUTARI"
        Me.FATURA_TUTARI.Size = New System.Drawing.Size(191, 23)
        Me.FATURA_TUTARI.TabIndex = 38
        Me.FATURA_TUTARI.Text = "0,00"
        Me.FATURA_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.Location = New System.Drawing.Point(-1, 85)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(132, 23)
        Me.Label27.TabIndex = 62
        Me.Label27.Text = "Fatura Net Tutarı"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KDV_TUTARI
        '
        Me.KDV_TUTARI.Enabled = False
        Me.KDV_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KDV_TUTARI.Location = New System.Drawing.Point(182, 59)
        Me.KDV_TUTARI.Name = "KDV_TUTARI"
        Me.KDV_TUTARI.Size = New System.Drawing.Size(140, 23)
        Me.KDV_TUTARI.TabIndex = 36
        Me.KDV_TUTARI.Text = "0,00"
        Me.KDV_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.Location = New System.Drawing.Point(2, 59)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(129, 23)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "K.D.V. Oranı %"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ISKONTO_TUTARI
        '
        Me.ISKONTO_TUTARI.Enabled = False
        Me.ISKONTO_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ISKONTO_TUTARI.Location = New System.Drawing.Point(182, 33)
        Me.ISKONTO_TUTARI.Name = "ISKONTO_TUTARI"
        Me.ISKONTO_TUTARI.Size = New System.Drawing.Size(140, 23)
        Me.ISKONTO_TUTARI.TabIndex = 36
        Me.ISKONTO_TUTARI.Text = "0,00"
        Me.ISKONTO_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label25.Location = New System.Drawing.Point(2, 33)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(129, 23)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "İskonto Oranı %"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TASIMA_TUTARI
        '
        Me.TASIMA_TUTARI.Enabled = False
        Me.TASIMA_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TASIMA_TUTARI.Location = New System.Drawing.Point(131, 7)
        Me.TASIMA_TUTARI.Name = "TASIMA_TUTARI"
        Me.TASIMA_TUTARI.Size = New System.Drawing.Size(191, 23)
        Me.TASIMA_TUTARI.TabIndex = 33
        Me.TASIMA_TUTARI.Text = "0,00"
        Me.TASIMA_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label26.Location = New System.Drawing.Point(2, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(129, 23)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "Taşıma Bedeli"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 23)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "Paket Tipi "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Red
        Me.Button11.Location = New System.Drawing.Point(405, 3)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(21, 24)
        Me.Button11.TabIndex = 82
        Me.Button11.Text = "="
        Me.Button11.UseVisualStyleBackColor = True
        '
        'SIGORTA_PRIMI
        '
        Me.SIGORTA_PRIMI.Enabled = False
        Me.SIGORTA_PRIMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SIGORTA_PRIMI.Location = New System.Drawing.Point(186, 85)
        Me.SIGORTA_PRIMI.Name = "SIGORTA_PRIMI"
        Me.SIGORTA_PRIMI.Size = New System.Drawing.Size(97, 23)
        Me.SIGORTA_PRIMI.TabIndex = 32
        Me.SIGORTA_PRIMI.Text = "0,00"
        Me.SIGORTA_PRIMI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KARGO_HACMI
        '
        Me.KARGO_HACMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KARGO_HACMI.Location = New System.Drawing.Point(133, 59)
        Me.KARGO_HACMI.MaxLength = 6
        Me.KARGO_HACMI.Name = "KARGO_HACMI"
        Me.KARGO_HACMI.Size = New System.Drawing.Size(150, 23)
        Me.KARGO_HACMI.TabIndex = 30
        Me.KARGO_HACMI.Text = "0"
        Me.KARGO_HACMI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AL_TEL
        '
        Me.AL_TEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_TEL.Location = New System.Drawing.Point(239, 144)
        Me.AL_TEL.MaxLength = 20
        Me.AL_TEL.Name = "AL_TEL"
        Me.AL_TEL.Size = New System.Drawing.Size(188, 23)
        Me.AL_TEL.TabIndex = 25
        Me.AL_TEL.Text = "0500 000 00 00"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(102, 23)
        Me.Label22.TabIndex = 65
        Me.Label22.Text = "Desi / Kg "
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PAKET_TIPI
        '
        Me.PAKET_TIPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PAKET_TIPI.FormattingEnabled = True
        Me.PAKET_TIPI.Items.AddRange(New Object() {"PAKET", "PALET", "KOLİ", "ÇUVAL", "RULO", "VARİL", "SANDIK", "LASTİK", "DOSYA"})
        Me.PAKET_TIPI.Location = New System.Drawing.Point(133, 7)
        Me.PAKET_TIPI.Name = "PAKET_TIPI"
        Me.PAKET_TIPI.Size = New System.Drawing.Size(150, 23)
        Me.PAKET_TIPI.TabIndex = 28
        Me.PAKET_TIPI.Text = "PAKET"
        '
        'AL_EPOSTA
        '
        Me.AL_EPOSTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_EPOSTA.Location = New System.Drawing.Point(100, 144)
        Me.AL_EPOSTA.MaxLength = 200
        Me.AL_EPOSTA.Name = "AL_EPOSTA"
        Me.AL_EPOSTA.Size = New System.Drawing.Size(135, 23)
        Me.AL_EPOSTA.TabIndex = 24
        Me.AL_EPOSTA.Text = "0412 000 00 00"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(4, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 23)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "e-mail / Gsm"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AL_VERGID
        '
        Me.AL_VERGID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_VERGID.Location = New System.Drawing.Point(101, 118)
        Me.AL_VERGID.MaxLength = 20
        Me.AL_VERGID.Name = "AL_VERGID"
        Me.AL_VERGID.Size = New System.Drawing.Size(135, 23)
        Me.AL_VERGID.TabIndex = 22
        Me.AL_VERGID.Text = "ZİYAGÖKALP"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.FATURA_DURUMU)
        Me.Panel9.Controls.Add(Me.ATF_DURUMU)
        Me.Panel9.Controls.Add(Me.BARKOD_DURUMU)
        Me.Panel9.Location = New System.Drawing.Point(544, 66)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(159, 73)
        Me.Panel9.TabIndex = 146
        '
        'FATURA_DURUMU
        '
        Me.FATURA_DURUMU.AutoSize = True
        Me.FATURA_DURUMU.Checked = True
        Me.FATURA_DURUMU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FATURA_DURUMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATURA_DURUMU.Location = New System.Drawing.Point(8, 47)
        Me.FATURA_DURUMU.Name = "FATURA_DURUMU"
        Me.FATURA_DURUMU.Size = New System.Drawing.Size(106, 20)
        Me.FATURA_DURUMU.TabIndex = 34
        Me.FATURA_DURUMU.Text = "Fatura Yazdır"
        Me.FATURA_DURUMU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FATURA_DURUMU.UseVisualStyleBackColor = True
        '
        'ATF_DURUMU
        '
        Me.ATF_DURUMU.AutoSize = True
        Me.ATF_DURUMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ATF_DURUMU.Location = New System.Drawing.Point(8, 26)
        Me.ATF_DURUMU.Name = "ATF_DURUMU"
        Me.ATF_DURUMU.Size = New System.Drawing.Size(94, 20)
        Me.ATF_DURUMU.TabIndex = 33
        Me.ATF_DURUMU.Text = "ATF Yazdır"
        Me.ATF_DURUMU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ATF_DURUMU.UseVisualStyleBackColor = True
        '
        'BARKOD_DURUMU
        '
        Me.BARKOD_DURUMU.AutoSize = True
        Me.BARKOD_DURUMU.Checked = True
        Me.BARKOD_DURUMU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BARKOD_DURUMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BARKOD_DURUMU.Location = New System.Drawing.Point(8, 5)
        Me.BARKOD_DURUMU.Name = "BARKOD_DURUMU"
        Me.BARKOD_DURUMU.Size = New System.Drawing.Size(112, 20)
        Me.BARKOD_DURUMU.TabIndex = 32
        Me.BARKOD_DURUMU.Text = "Barkod Yazdır"
        Me.BARKOD_DURUMU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BARKOD_DURUMU.UseVisualStyleBackColor = True
        '
        'AL_VERGIN
        '
        Me.AL_VERGIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_VERGIN.Location = New System.Drawing.Point(239, 118)
        Me.AL_VERGIN.MaxLength = 15
        Me.AL_VERGIN.Name = "AL_VERGIN"
        Me.AL_VERGIN.Size = New System.Drawing.Size(188, 23)
        Me.AL_VERGIN.TabIndex = 23
        Me.AL_VERGIN.Text = "12345678901"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 118)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 23)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = "Vergi / No "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AL_ILCE
        '
        Me.AL_ILCE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_ILCE.FormattingEnabled = True
        Me.AL_ILCE.Location = New System.Drawing.Point(239, 92)
        Me.AL_ILCE.Name = "AL_ILCE"
        Me.AL_ILCE.Size = New System.Drawing.Size(188, 23)
        Me.AL_ILCE.TabIndex = 21
        '
        'AL_IL
        '
        Me.AL_IL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_IL.FormattingEnabled = True
        Me.AL_IL.Location = New System.Drawing.Point(101, 92)
        Me.AL_IL.Name = "AL_IL"
        Me.AL_IL.Size = New System.Drawing.Size(135, 23)
        Me.AL_IL.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 92)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 23)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "Şehir / İlçe "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AL_ADRES
        '
        Me.AL_ADRES.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_ADRES.Location = New System.Drawing.Point(101, 29)
        Me.AL_ADRES.Multiline = True
        Me.AL_ADRES.Name = "AL_ADRES"
        Me.AL_ADRES.Size = New System.Drawing.Size(326, 60)
        Me.AL_ADRES.TabIndex = 19
        Me.AL_ADRES.Text = "ÖRNEK CADDESİ NO 1"
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Red
        Me.Button14.Location = New System.Drawing.Point(857, 6)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(22, 26)
        Me.Button14.TabIndex = 83
        Me.Button14.Text = "="
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Button14)
        Me.Panel13.Controls.Add(Me.Button13)
        Me.Panel13.Controls.Add(Me.SOZLESME_ADI)
        Me.Panel13.Controls.Add(Me.Label10)
        Me.Panel13.Controls.Add(Me.SOZLESME_REF)
        Me.Panel13.Controls.Add(Me.MUSTERI_KODU)
        Me.Panel13.Controls.Add(Me.SOZLESME_BIRIM)
        Me.Panel13.Location = New System.Drawing.Point(20, 145)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(885, 41)
        Me.Panel13.TabIndex = 149
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Red
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button13.Location = New System.Drawing.Point(414, 6)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(22, 26)
        Me.Button13.TabIndex = 82
        Me.Button13.Text = "="
        Me.Button13.UseVisualStyleBackColor = True
        '
        'SOZLESME_ADI
        '
        Me.SOZLESME_ADI.Enabled = False
        Me.SOZLESME_ADI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SOZLESME_ADI.FormattingEnabled = True
        Me.SOZLESME_ADI.Location = New System.Drawing.Point(444, 6)
        Me.SOZLESME_ADI.Name = "SOZLESME_ADI"
        Me.SOZLESME_ADI.Size = New System.Drawing.Size(436, 26)
        Me.SOZLESME_ADI.TabIndex = 74
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(2, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(215, 31)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "ANLAŞMALI MÜŞTERİ  KODU"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SOZLESME_REF
        '
        Me.SOZLESME_REF.Enabled = False
        Me.SOZLESME_REF.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SOZLESME_REF.FormattingEnabled = True
        Me.SOZLESME_REF.Location = New System.Drawing.Point(9, 6)
        Me.SOZLESME_REF.MaxLength = 10
        Me.SOZLESME_REF.Name = "SOZLESME_REF"
        Me.SOZLESME_REF.Size = New System.Drawing.Size(37, 26)
        Me.SOZLESME_REF.TabIndex = 71
        '
        'MUSTERI_KODU
        '
        Me.MUSTERI_KODU.Enabled = False
        Me.MUSTERI_KODU.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MUSTERI_KODU.FormattingEnabled = True
        Me.MUSTERI_KODU.Location = New System.Drawing.Point(215, 6)
        Me.MUSTERI_KODU.MaxLength = 10
        Me.MUSTERI_KODU.Name = "MUSTERI_KODU"
        Me.MUSTERI_KODU.Size = New System.Drawing.Size(222, 26)
        Me.MUSTERI_KODU.TabIndex = 85
        '
        'SOZLESME_BIRIM
        '
        Me.SOZLESME_BIRIM.Enabled = False
        Me.SOZLESME_BIRIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SOZLESME_BIRIM.FormattingEnabled = True
        Me.SOZLESME_BIRIM.Location = New System.Drawing.Point(9, 6)
        Me.SOZLESME_BIRIM.MaxLength = 6
        Me.SOZLESME_BIRIM.Name = "SOZLESME_BIRIM"
        Me.SOZLESME_BIRIM.Size = New System.Drawing.Size(19, 26)
        Me.SOZLESME_BIRIM.TabIndex = 84
        Me.SOZLESME_BIRIM.Visible = False
        '
        'Ustyazi
        '
        Me.Ustyazi.BackColor = System.Drawing.Color.SteelBlue
        Me.Ustyazi.Font = New System.Drawing.Font("Elephant", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ustyazi.ForeColor = System.Drawing.Color.Black
        Me.Ustyazi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Ustyazi.Location = New System.Drawing.Point(0, 45)
        Me.Ustyazi.Name = "Ustyazi"
        Me.Ustyazi.Size = New System.Drawing.Size(922, 19)
        Me.Ustyazi.TabIndex = 151
        Me.Ustyazi.Text = "PERAKENDE FATURA GİRİŞİ"
        Me.Ustyazi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.SIGORTA_ORANI)
        Me.Panel7.Controls.Add(Me.SIGORTA_PRIMI)
        Me.Panel7.Controls.Add(Me.SIGORTA_DURUMU)
        Me.Panel7.Controls.Add(Me.KARGO_HACMI)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.PAKET_TIPI)
        Me.Panel7.Controls.Add(Me.PARCA_ADET)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Location = New System.Drawing.Point(265, 405)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(295, 114)
        Me.Panel7.TabIndex = 143
        '
        'SIGORTA_ORANI
        '
        Me.SIGORTA_ORANI.Enabled = False
        Me.SIGORTA_ORANI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SIGORTA_ORANI.Location = New System.Drawing.Point(133, 85)
        Me.SIGORTA_ORANI.Name = "SIGORTA_ORANI"
        Me.SIGORTA_ORANI.Size = New System.Drawing.Size(47, 23)
        Me.SIGORTA_ORANI.TabIndex = 66
        Me.SIGORTA_ORANI.Text = "0"
        Me.SIGORTA_ORANI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SIGORTA_DURUMU
        '
        Me.SIGORTA_DURUMU.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SIGORTA_DURUMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SIGORTA_DURUMU.Location = New System.Drawing.Point(3, 86)
        Me.SIGORTA_DURUMU.Name = "SIGORTA_DURUMU"
        Me.SIGORTA_DURUMU.Size = New System.Drawing.Size(106, 20)
        Me.SIGORTA_DURUMU.TabIndex = 31
        Me.SIGORTA_DURUMU.Text = "Sigorta Primi"
        Me.SIGORTA_DURUMU.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 23)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "Varış Merkezi"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 23)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "ATF Sei / No"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ODEME_TIPI
        '
        Me.ODEME_TIPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ODEME_TIPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ODEME_TIPI.FormattingEnabled = True
        Me.ODEME_TIPI.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.ODEME_TIPI.Location = New System.Drawing.Point(90, 38)
        Me.ODEME_TIPI.Name = "ODEME_TIPI"
        Me.ODEME_TIPI.Size = New System.Drawing.Size(144, 23)
        Me.ODEME_TIPI.TabIndex = 1
        '
        'KARGO_TIPI
        '
        Me.KARGO_TIPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KARGO_TIPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KARGO_TIPI.FormattingEnabled = True
        Me.KARGO_TIPI.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.KARGO_TIPI.Location = New System.Drawing.Point(90, 9)
        Me.KARGO_TIPI.Name = "KARGO_TIPI"
        Me.KARGO_TIPI.Size = New System.Drawing.Size(144, 23)
        Me.KARGO_TIPI.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 23)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "Ödeme Tipi "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 23)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Fatura Seri / No"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.EMTIA_TIPI)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.IRSALIYE_TARIHI)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.IRSALIYE_NO)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Location = New System.Drawing.Point(19, 405)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(240, 114)
        Me.Panel3.TabIndex = 142
        '
        'EMTIA_TIPI
        '
        Me.EMTIA_TIPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.EMTIA_TIPI.FormattingEnabled = True
        Me.EMTIA_TIPI.Items.AddRange(New Object() {"TİCARİ MAL", "TİCARİ DEĞİL"})
        Me.EMTIA_TIPI.Location = New System.Drawing.Point(97, 85)
        Me.EMTIA_TIPI.Name = "EMTIA_TIPI"
        Me.EMTIA_TIPI.Size = New System.Drawing.Size(138, 23)
        Me.EMTIA_TIPI.TabIndex = 68
        Me.EMTIA_TIPI.Text = "TİCARİ MAL"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 23)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Emtia Tipi "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IRSALIYE_TARIHI
        '
        Me.IRSALIYE_TARIHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.IRSALIYE_TARIHI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.IRSALIYE_TARIHI.Location = New System.Drawing.Point(102, 33)
        Me.IRSALIYE_TARIHI.Name = "IRSALIYE_TARIHI"
        Me.IRSALIYE_TARIHI.Size = New System.Drawing.Size(133, 24)
        Me.IRSALIYE_TARIHI.TabIndex = 27
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 33)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 23)
        Me.Label23.TabIndex = 66
        Me.Label23.Text = "İrsaliye Tarih"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IRSALIYE_NO
        '
        Me.IRSALIYE_NO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.IRSALIYE_NO.Location = New System.Drawing.Point(102, 7)
        Me.IRSALIYE_NO.Name = "IRSALIYE_NO"
        Me.IRSALIYE_NO.Size = New System.Drawing.Size(133, 22)
        Me.IRSALIYE_NO.TabIndex = 26
        Me.IRSALIYE_NO.Text = "1234567890"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 23)
        Me.Label24.TabIndex = 67
        Me.Label24.Text = "İrsaliye No"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Red
        Me.Button10.Location = New System.Drawing.Point(404, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(21, 24)
        Me.Button10.TabIndex = 81
        Me.Button10.Text = "="
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.GN_SABIT)
        Me.Panel4.Controls.Add(Me.Button10)
        Me.Panel4.Controls.Add(Me.GN_TEL)
        Me.Panel4.Controls.Add(Me.GN_EPOSTA)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.GN_VERGIN)
        Me.Panel4.Controls.Add(Me.GN_VERGID)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.GN_ILCE)
        Me.Panel4.Controls.Add(Me.GN_IL)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.GN_ADRES)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.GN_UNVANI)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Panel15)
        Me.Panel4.Location = New System.Drawing.Point(19, 192)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(439, 207)
        Me.Panel4.TabIndex = 140
        '
        'GN_SABIT
        '
        Me.GN_SABIT.AutoSize = True
        Me.GN_SABIT.Location = New System.Drawing.Point(8, 8)
        Me.GN_SABIT.Name = "GN_SABIT"
        Me.GN_SABIT.Size = New System.Drawing.Size(15, 14)
        Me.GN_SABIT.TabIndex = 88
        Me.GN_SABIT.UseVisualStyleBackColor = True
        '
        'GN_TEL
        '
        Me.GN_TEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_TEL.Location = New System.Drawing.Point(245, 144)
        Me.GN_TEL.MaxLength = 20
        Me.GN_TEL.Name = "GN_TEL"
        Me.GN_TEL.Size = New System.Drawing.Size(181, 23)
        Me.GN_TEL.TabIndex = 17
        Me.GN_TEL.Text = "0500 000 00 00"
        '
        'GN_EPOSTA
        '
        Me.GN_EPOSTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_EPOSTA.Location = New System.Drawing.Point(98, 144)
        Me.GN_EPOSTA.MaxLength = 200
        Me.GN_EPOSTA.Name = "GN_EPOSTA"
        Me.GN_EPOSTA.Size = New System.Drawing.Size(145, 23)
        Me.GN_EPOSTA.TabIndex = 16
        Me.GN_EPOSTA.Text = "0412 000 00 00"
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 23)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "e-mail / Gsm"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_VERGIN
        '
        Me.GN_VERGIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_VERGIN.Location = New System.Drawing.Point(245, 118)
        Me.GN_VERGIN.MaxLength = 15
        Me.GN_VERGIN.Name = "GN_VERGIN"
        Me.GN_VERGIN.Size = New System.Drawing.Size(181, 23)
        Me.GN_VERGIN.TabIndex = 15
        Me.GN_VERGIN.Text = "12345678901"
        '
        'GN_VERGID
        '
        Me.GN_VERGID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_VERGID.Location = New System.Drawing.Point(98, 118)
        Me.GN_VERGID.MaxLength = 20
        Me.GN_VERGID.Name = "GN_VERGID"
        Me.GN_VERGID.Size = New System.Drawing.Size(145, 23)
        Me.GN_VERGID.TabIndex = 14
        Me.GN_VERGID.Text = "ZİYAGÖKALP"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(4, 118)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 23)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Vergi / No "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_ILCE
        '
        Me.GN_ILCE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_ILCE.FormattingEnabled = True
        Me.GN_ILCE.Location = New System.Drawing.Point(245, 92)
        Me.GN_ILCE.Name = "GN_ILCE"
        Me.GN_ILCE.Size = New System.Drawing.Size(181, 23)
        Me.GN_ILCE.TabIndex = 13
        '
        'GN_IL
        '
        Me.GN_IL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_IL.FormattingEnabled = True
        Me.GN_IL.Location = New System.Drawing.Point(98, 92)
        Me.GN_IL.Name = "GN_IL"
        Me.GN_IL.Size = New System.Drawing.Size(145, 23)
        Me.GN_IL.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 23)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "Şehir / İlçe "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_ADRES
        '
        Me.GN_ADRES.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_ADRES.Location = New System.Drawing.Point(98, 29)
        Me.GN_ADRES.Multiline = True
        Me.GN_ADRES.Name = "GN_ADRES"
        Me.GN_ADRES.Size = New System.Drawing.Size(328, 60)
        Me.GN_ADRES.TabIndex = 11
        Me.GN_ADRES.Text = "ÖRNEK CADDESİ NO 1"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 60)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Adres "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GN_UNVANI
        '
        Me.GN_UNVANI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_UNVANI.Location = New System.Drawing.Point(98, 4)
        Me.GN_UNVANI.Name = "GN_UNVANI"
        Me.GN_UNVANI.Size = New System.Drawing.Size(328, 23)
        Me.GN_UNVANI.TabIndex = 10
        Me.GN_UNVANI.Text = "WELVIREX YAZILIM LTD. ŞTİ."
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 23)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Gönderen "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel15.Controls.Add(Me.CIKIS_BIRIM)
        Me.Panel15.Controls.Add(Me.Label31)
        Me.Panel15.Location = New System.Drawing.Point(-1, 173)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(440, 33)
        Me.Panel15.TabIndex = 87
        '
        'CIKIS_BIRIM
        '
        Me.CIKIS_BIRIM.Enabled = False
        Me.CIKIS_BIRIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CIKIS_BIRIM.Location = New System.Drawing.Point(127, 4)
        Me.CIKIS_BIRIM.Name = "CIKIS_BIRIM"
        Me.CIKIS_BIRIM.Size = New System.Drawing.Size(300, 23)
        Me.CIKIS_BIRIM.TabIndex = 85
        Me.CIKIS_BIRIM.Text = "DİYARBAKIR"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label31.Location = New System.Drawing.Point(4, 4)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(117, 23)
        Me.Label31.TabIndex = 86
        Me.Label31.Text = "Çıkış Merkezi"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ATF_NO
        '
        Me.ATF_NO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ATF_NO.Location = New System.Drawing.Point(171, 11)
        Me.ATF_NO.MaxLength = 10
        Me.ATF_NO.Name = "ATF_NO"
        Me.ATF_NO.Size = New System.Drawing.Size(90, 23)
        Me.ATF_NO.TabIndex = 3
        Me.ATF_NO.Text = "B258369"
        '
        'FATURA_NO
        '
        Me.FATURA_NO.Enabled = False
        Me.FATURA_NO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATURA_NO.Location = New System.Drawing.Point(171, 40)
        Me.FATURA_NO.MaxLength = 10
        Me.FATURA_NO.Name = "FATURA_NO"
        Me.FATURA_NO.Size = New System.Drawing.Size(90, 23)
        Me.FATURA_NO.TabIndex = 4
        Me.FATURA_NO.Text = "B258369"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ODEME_TIPI)
        Me.Panel2.Controls.Add(Me.KARGO_TIPI)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(20, 66)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(242, 73)
        Me.Panel2.TabIndex = 139
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 23)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Kargo Tipi "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VADE_TARIHI
        '
        Me.VADE_TARIHI.Enabled = False
        Me.VADE_TARIHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VADE_TARIHI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.VADE_TARIHI.Location = New System.Drawing.Point(89, 38)
        Me.VADE_TARIHI.Name = "VADE_TARIHI"
        Me.VADE_TARIHI.Size = New System.Drawing.Size(94, 23)
        Me.VADE_TARIHI.TabIndex = 9
        '
        'ATF_TARIH
        '
        Me.ATF_TARIH.Enabled = False
        Me.ATF_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ATF_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ATF_TARIH.Location = New System.Drawing.Point(89, 9)
        Me.ATF_TARIH.Name = "ATF_TARIH"
        Me.ATF_TARIH.Size = New System.Drawing.Size(94, 23)
        Me.ATF_TARIH.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 23)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Vade Tarihi"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 23)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "ATF Tarihi"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.AL_SABIT)
        Me.Panel5.Controls.Add(Me.Button11)
        Me.Panel5.Controls.Add(Me.AL_TEL)
        Me.Panel5.Controls.Add(Me.AL_EPOSTA)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.AL_VERGIN)
        Me.Panel5.Controls.Add(Me.AL_VERGID)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.AL_ILCE)
        Me.Panel5.Controls.Add(Me.AL_IL)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.AL_ADRES)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.AL_UNVANI)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Panel14)
        Me.Panel5.Location = New System.Drawing.Point(465, 192)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(440, 207)
        Me.Panel5.TabIndex = 141
        '
        'AL_SABIT
        '
        Me.AL_SABIT.AutoSize = True
        Me.AL_SABIT.Location = New System.Drawing.Point(8, 8)
        Me.AL_SABIT.Name = "AL_SABIT"
        Me.AL_SABIT.Size = New System.Drawing.Size(15, 14)
        Me.AL_SABIT.TabIndex = 86
        Me.AL_SABIT.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 60)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "Adres "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AL_UNVANI
        '
        Me.AL_UNVANI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_UNVANI.Location = New System.Drawing.Point(101, 4)
        Me.AL_UNVANI.Name = "AL_UNVANI"
        Me.AL_UNVANI.Size = New System.Drawing.Size(326, 23)
        Me.AL_UNVANI.TabIndex = 18
        Me.AL_UNVANI.Text = "WELVIREX YAZILIM LTD. ŞTİ."
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(4, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 23)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "Alıcı "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel14.Controls.Add(Me.VARIS_BIRIM)
        Me.Panel14.Controls.Add(Me.Label17)
        Me.Panel14.Location = New System.Drawing.Point(-1, 173)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(440, 33)
        Me.Panel14.TabIndex = 85
        '
        'VARIS_BIRIM
        '
        Me.VARIS_BIRIM.Enabled = False
        Me.VARIS_BIRIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VARIS_BIRIM.Location = New System.Drawing.Point(136, 6)
        Me.VARIS_BIRIM.Name = "VARIS_BIRIM"
        Me.VARIS_BIRIM.Size = New System.Drawing.Size(292, 23)
        Me.VARIS_BIRIM.TabIndex = 83
        Me.VARIS_BIRIM.Text = "DİYARBAKIR"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.VADE_TARIHI)
        Me.Panel6.Controls.Add(Me.ATF_TARIH)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Location = New System.Drawing.Point(709, 66)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(196, 73)
        Me.Panel6.TabIndex = 145
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.FATURA_SERI)
        Me.Panel16.Controls.Add(Me.ATF_SERI)
        Me.Panel16.Controls.Add(Me.FATURA_NO)
        Me.Panel16.Controls.Add(Me.Label5)
        Me.Panel16.Controls.Add(Me.ATF_NO)
        Me.Panel16.Controls.Add(Me.Label4)
        Me.Panel16.Location = New System.Drawing.Point(268, 66)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(270, 73)
        Me.Panel16.TabIndex = 153
        '
        'FATURA_SERI
        '
        Me.FATURA_SERI.Enabled = False
        Me.FATURA_SERI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATURA_SERI.Location = New System.Drawing.Point(118, 40)
        Me.FATURA_SERI.MaxLength = 5
        Me.FATURA_SERI.Name = "FATURA_SERI"
        Me.FATURA_SERI.Size = New System.Drawing.Size(47, 23)
        Me.FATURA_SERI.TabIndex = 73
        Me.FATURA_SERI.Text = "F"
        '
        'ATF_SERI
        '
        Me.ATF_SERI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ATF_SERI.Location = New System.Drawing.Point(118, 11)
        Me.ATF_SERI.MaxLength = 5
        Me.ATF_SERI.Name = "ATF_SERI"
        Me.ATF_SERI.Size = New System.Drawing.Size(47, 23)
        Me.ATF_SERI.TabIndex = 72
        Me.ATF_SERI.Text = "A"
        '
        'StatusStrip3
        '
        Me.StatusStrip3.AutoSize = False
        Me.StatusStrip3.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Button_Temizleme, Me.Bar_Goster, Me.Button_Listeleme, Me.Button_Kaydetme})
        Me.StatusStrip3.Location = New System.Drawing.Point(0, 524)
        Me.StatusStrip3.Name = "StatusStrip3"
        Me.StatusStrip3.Size = New System.Drawing.Size(920, 32)
        Me.StatusStrip3.TabIndex = 156
        Me.StatusStrip3.Text = "StatusStrip3"
        '
        'Button_Temizleme
        '
        Me.Button_Temizleme.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Temizleme.Image = CType(resources.GetObject("Button_Temizleme.Image"), System.Drawing.Image)
        Me.Button_Temizleme.ImageTransparentColor = System.Drawing.Color.Thistle
        Me.Button_Temizleme.Margin = New System.Windows.Forms.Padding(14, 0, 0, 0)
        Me.Button_Temizleme.Name = "Button_Temizleme"
        Me.Button_Temizleme.Size = New System.Drawing.Size(81, 32)
        Me.Button_Temizleme.Text = "TEMİZLE"
        '
        'Bar_Goster
        '
        Me.Bar_Goster.Name = "Bar_Goster"
        Me.Bar_Goster.Size = New System.Drawing.Size(640, 26)
        '
        'Button_Listeleme
        '
        Me.Button_Listeleme.Image = CType(resources.GetObject("Button_Listeleme.Image"), System.Drawing.Image)
        Me.Button_Listeleme.ImageTransparentColor = System.Drawing.Color.Thistle
        Me.Button_Listeleme.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Listeleme.Name = "Button_Listeleme"
        Me.Button_Listeleme.Size = New System.Drawing.Size(75, 32)
        Me.Button_Listeleme.Text = "LİSTELE"
        '
        'Button_Kaydetme
        '
        Me.Button_Kaydetme.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Button_Kaydetme.Image = My.Resources.Resources.save
        Me.Button_Kaydetme.ImageTransparentColor = System.Drawing.Color.Thistle
        Me.Button_Kaydetme.Margin = New System.Windows.Forms.Padding(14, 0, 0, 0)
        Me.Button_Kaydetme.Name = "Button_Kaydetme"
        Me.Button_Kaydetme.Size = New System.Drawing.Size(77, 32)
        Me.Button_Kaydetme.Text = "KAYDET"
        '
        'SOZLESME_TIPI
        '
        Me.SOZLESME_TIPI.Location = New System.Drawing.Point(4, 594)
        Me.SOZLESME_TIPI.Name = "SOZLESME_TIPI"
        Me.SOZLESME_TIPI.Size = New System.Drawing.Size(36, 20)
        Me.SOZLESME_TIPI.TabIndex = 159
        Me.SOZLESME_TIPI.Visible = False
        '
        'SOZLESME_ISKONTO
        '
        Me.SOZLESME_ISKONTO.Location = New System.Drawing.Point(46, 594)
        Me.SOZLESME_ISKONTO.Name = "SOZLESME_ISKONTO"
        Me.SOZLESME_ISKONTO.Size = New System.Drawing.Size(36, 20)
        Me.SOZLESME_ISKONTO.TabIndex = 160
        Me.SOZLESME_ISKONTO.Visible = False
        '
        'SOZLESME_DOSYA
        '
        Me.SOZLESME_DOSYA.Location = New System.Drawing.Point(87, 594)
        Me.SOZLESME_DOSYA.Name = "SOZLESME_DOSYA"
        Me.SOZLESME_DOSYA.Size = New System.Drawing.Size(36, 20)
        Me.SOZLESME_DOSYA.TabIndex = 161
        Me.SOZLESME_DOSYA.Visible = False
        '
        'SOZLESME_HACIM
        '
        Me.SOZLESME_HACIM.Location = New System.Drawing.Point(130, 594)
        Me.SOZLESME_HACIM.Name = "SOZLESME_HACIM"
        Me.SOZLESME_HACIM.Size = New System.Drawing.Size(36, 20)
        Me.SOZLESME_HACIM.TabIndex = 162
        Me.SOZLESME_HACIM.Visible = False
        '
        'Ustsatir
        '
        Me.Ustsatir.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Ustsatir.Image = CType(resources.GetObject("Ustsatir.Image"), System.Drawing.Image)
        Me.Ustsatir.Location = New System.Drawing.Point(0, 0)
        Me.Ustsatir.Name = "Ustsatir"
        Me.Ustsatir.Size = New System.Drawing.Size(922, 62)
        Me.Ustsatir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ustsatir.TabIndex = 152
        Me.Ustsatir.TabStop = False
        '
        'Duzeltme_Paneli
        '
        Me.Duzeltme_Paneli.Controls.Add(Me.GroupBox2)
        Me.Duzeltme_Paneli.Controls.Add(Me.DataGridView1)
        Me.Duzeltme_Paneli.Controls.Add(Me.MenuStrip1)
        Me.Duzeltme_Paneli.Location = New System.Drawing.Point(19, 64)
        Me.Duzeltme_Paneli.Name = "Duzeltme_Paneli"
        Me.Duzeltme_Paneli.Size = New System.Drawing.Size(880, 20)
        Me.Duzeltme_Paneli.TabIndex = 163
        Me.Duzeltme_Paneli.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.BARKODBASLAM)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.BARKODBITTIS)
        Me.GroupBox2.Location = New System.Drawing.Point(525, 331)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(351, 88)
        Me.GroupBox2.TabIndex = 159
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "YAZDIRMAK İSTEDİĞİNİZ BARKOD ARALIĞI GİRİNİZ"
        Me.GroupBox2.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(270, 53)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 33)
        Me.Button5.TabIndex = 91
        Me.Button5.Text = "DEVAM ET"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label29.Location = New System.Drawing.Point(4, 28)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(113, 22)
        Me.Label29.TabIndex = 86
        Me.Label29.Text = "Başlangıç No"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BARKODBASLAM
        '
        Me.BARKODBASLAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BARKODBASLAM.Location = New System.Drawing.Point(123, 28)
        Me.BARKODBASLAM.MaxLength = 5
        Me.BARKODBASLAM.Name = "BARKODBASLAM"
        Me.BARKODBASLAM.Size = New System.Drawing.Size(56, 22)
        Me.BARKODBASLAM.TabIndex = 7
        Me.BARKODBASLAM.Text = "1"
        Me.BARKODBASLAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label30.Location = New System.Drawing.Point(186, 28)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(94, 22)
        Me.Label30.TabIndex = 90
        Me.Label30.Text = "Bittiş No"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BARKODBITTIS
        '
        Me.BARKODBITTIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BARKODBITTIS.Location = New System.Drawing.Point(286, 28)
        Me.BARKODBITTIS.MaxLength = 5
        Me.BARKODBITTIS.Name = "BARKODBITTIS"
        Me.BARKODBITTIS.Size = New System.Drawing.Size(56, 22)
        Me.BARKODBITTIS.TabIndex = 9
        Me.BARKODBITTIS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(1, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(885, 418)
        Me.DataGridView1.TabIndex = 161
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightGray
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AKTIF_HESAP, Me.Duzeltme_Kapat, Me.IslemDevam, Me.Yapilacak_Islem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, -9)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(880, 29)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AKTIF_HESAP
        '
        Me.AKTIF_HESAP.Enabled = False
        Me.AKTIF_HESAP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.AKTIF_HESAP.Name = "AKTIF_HESAP"
        Me.AKTIF_HESAP.Size = New System.Drawing.Size(200, 25)
        '
        'Duzeltme_Kapat
        '
        Me.Duzeltme_Kapat.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Duzeltme_Kapat.Name = "Duzeltme_Kapat"
        Me.Duzeltme_Kapat.Size = New System.Drawing.Size(53, 25)
        Me.Duzeltme_Kapat.Text = "KAPAT"
        '
        'IslemDevam
        '
        Me.IslemDevam.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.IslemDevam.Name = "IslemDevam"
        Me.IslemDevam.Size = New System.Drawing.Size(64, 25)
        Me.IslemDevam.Text = "UYGULA"
        '
        'Yapilacak_Islem
        '
        Me.Yapilacak_Islem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Yapilacak_Islem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Yapilacak_Islem.DropDownWidth = 235
        Me.Yapilacak_Islem.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.Yapilacak_Islem.Items.AddRange(New Object() {"İŞLEMLER", "BARKOD BAS", "FATURA YAZ", "ATF YAZ", "FATURA İPTAL", "ATF İPTAL"})
        Me.Yapilacak_Islem.MergeIndex = 1
        Me.Yapilacak_Islem.Name = "Yapilacak_Islem"
        Me.Yapilacak_Islem.Size = New System.Drawing.Size(150, 25)
        Me.Yapilacak_Islem.Tag = ""
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(42, 25)
        Me.ToolStripMenuItem1.Text = "ARA"
        '
        'YARDIMToolStripMenuItem
        '
        Me.YARDIMToolStripMenuItem.Name = "YARDIMToolStripMenuItem"
        Me.YARDIMToolStripMenuItem.Size = New System.Drawing.Size(42, 25)
        Me.YARDIMToolStripMenuItem.Text = "ARA"
        '
        'FaturaGirisi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.ClientSize = New System.Drawing.Size(920, 556)
        Me.Controls.Add(Me.Duzeltme_Paneli)
        Me.Controls.Add(Me.SOZLESME_HACIM)
        Me.Controls.Add(Me.SOZLESME_DOSYA)
        Me.Controls.Add(Me.SOZLESME_ISKONTO)
        Me.Controls.Add(Me.SOZLESME_TIPI)
        Me.Controls.Add(Me.StatusStrip3)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Ustyazi)
        Me.Controls.Add(Me.Ustsatir)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel16)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FaturaGirisi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PERAKENDE FATURA GİRİŞİ"
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.StatusStrip3.ResumeLayout(False)
        Me.StatusStrip3.PerformLayout()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Duzeltme_Paneli.ResumeLayout(False)
        Me.Duzeltme_Paneli.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
