Partial Class CiroAnalizRaporu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiroAnalizRaporu))
        Me.PARCA_ADET = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.FATURA_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.KDV_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ISKONTO_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TASIMA_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.KARGO_HACMI = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.AL_VERGID = New System.Windows.Forms.TextBox()
        Me.AL_VERGIN = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.AL_ILCE = New System.Windows.Forms.ComboBox()
        Me.AL_IL = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.AL_ADRES = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ODEME_TIPI = New System.Windows.Forms.ComboBox()
        Me.KARGO_TIPI = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CIKIS_BIRIM = New System.Windows.Forms.TextBox()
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
        Me.ATF_NO = New System.Windows.Forms.TextBox()
        Me.FATURA_NO = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VADE_TARIHI = New BellaZo.DateTimePicker()
        Me.ATF_TARIH = New BellaZo.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.VARIS_BIRIM = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.AL_UNVANI = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.FATURA_SERI = New System.Windows.Forms.TextBox()
        Me.ATF_SERI = New System.Windows.Forms.TextBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.YARDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DETAY = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BIRIM_LISTESI = New System.Windows.Forms.ToolStripComboBox()
        Me.AramaButtonu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Onaylama = New System.Windows.Forms.ToolStripMenuItem()
        Me.RAPOR_TIPI = New System.Windows.Forms.ToolStripComboBox()
        Me.BEKLEYIN = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TESLIM_SAAT = New BellaZo.DateTimePicker()
        Me.TESLIM_TARIHI = New BellaZo.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TC_KIMLIK = New System.Windows.Forms.ComboBox()
        Me.TESLIM_ALAN = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.DEVIR_NEDENI = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TESLIM_DURUMU = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BITTIS_TARIH = New BellaZo.DateTimePicker()
        Me.BASLA_TARIH = New BellaZo.DateTimePicker()
        Me.DetayPanel = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DipToplam = New System.Windows.Forms.TableLayoutPanel()
        Me.FATURA_ADET = New System.Windows.Forms.Label()
        Me.PARCA_MIKTARI = New System.Windows.Forms.Label()
        Me.BRUT_TUTARI = New System.Windows.Forms.Label()
        Me.DESI_KG = New System.Windows.Forms.Label()
        Me.FATURA_NET = New System.Windows.Forms.Label()
        Me.KDV_TOPLAMI = New System.Windows.Forms.Label()
        Me.MATRAH_TUTARI = New System.Windows.Forms.Label()
        Me.SIGORTA_PRIMI = New System.Windows.Forms.Label()
        Me.ISK_TUTARI = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.DetayPanel.SuspendLayout()
        Me.DipToplam.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PARCA_ADET
        '
        Me.PARCA_ADET.Enabled = False
        Me.PARCA_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PARCA_ADET.Location = New System.Drawing.Point(134, 4)
        Me.PARCA_ADET.MaxLength = 4
        Me.PARCA_ADET.Multiline = True
        Me.PARCA_ADET.Name = "PARCA_ADET"
        Me.PARCA_ADET.Size = New System.Drawing.Size(80, 21)
        Me.PARCA_ADET.TabIndex = 29
        Me.PARCA_ADET.Text = "0"
        Me.PARCA_ADET.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.FATURA_TUTARI)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.KDV_TUTARI)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.ISKONTO_TUTARI)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.TASIMA_TUTARI)
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Location = New System.Drawing.Point(0, 244)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1006, 40)
        Me.Panel8.TabIndex = 144
        '
        'FATURA_TUTARI
        '
        Me.FATURA_TUTARI.Enabled = False
        Me.FATURA_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATURA_TUTARI.Location = New System.Drawing.Point(889, 9)
        Me.FATURA_TUTARI.Name = "FATURA_TUTARI"
        Me.FATURA_TUTARI.Size = New System.Drawing.Size(107, 23)
        Me.FATURA_TUTARI.TabIndex = 38
        Me.FATURA_TUTARI.Text = "0"
        Me.FATURA_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.Location = New System.Drawing.Point(757, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 23)
        Me.Label27.TabIndex = 62
        Me.Label27.Text = "FATURA TUTARI"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KDV_TUTARI
        '
        Me.KDV_TUTARI.Enabled = False
        Me.KDV_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KDV_TUTARI.Location = New System.Drawing.Point(666, 8)
        Me.KDV_TUTARI.Name = "KDV_TUTARI"
        Me.KDV_TUTARI.Size = New System.Drawing.Size(85, 23)
        Me.KDV_TUTARI.TabIndex = 36
        Me.KDV_TUTARI.Text = "0"
        Me.KDV_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.Location = New System.Drawing.Point(549, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(111, 23)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "K.D.V. TUTARI"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ISKONTO_TUTARI
        '
        Me.ISKONTO_TUTARI.Enabled = False
        Me.ISKONTO_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ISKONTO_TUTARI.Location = New System.Drawing.Point(385, 7)
        Me.ISKONTO_TUTARI.Name = "ISKONTO_TUTARI"
        Me.ISKONTO_TUTARI.Size = New System.Drawing.Size(115, 23)
        Me.ISKONTO_TUTARI.TabIndex = 36
        Me.ISKONTO_TUTARI.Text = "0"
        Me.ISKONTO_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label25.Location = New System.Drawing.Point(243, 7)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(136, 23)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "ISKONTO"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TASIMA_TUTARI
        '
        Me.TASIMA_TUTARI.Enabled = False
        Me.TASIMA_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TASIMA_TUTARI.Location = New System.Drawing.Point(136, 7)
        Me.TASIMA_TUTARI.Name = "TASIMA_TUTARI"
        Me.TASIMA_TUTARI.Size = New System.Drawing.Size(96, 23)
        Me.TASIMA_TUTARI.TabIndex = 33
        Me.TASIMA_TUTARI.Text = "0"
        Me.TASIMA_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(122, 23)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "TAŞIMA BEDELİ"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(7, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(121, 22)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "Parça Adedi"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KARGO_HACMI
        '
        Me.KARGO_HACMI.Enabled = False
        Me.KARGO_HACMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KARGO_HACMI.Location = New System.Drawing.Point(134, 34)
        Me.KARGO_HACMI.MaxLength = 6
        Me.KARGO_HACMI.Name = "KARGO_HACMI"
        Me.KARGO_HACMI.Size = New System.Drawing.Size(80, 20)
        Me.KARGO_HACMI.TabIndex = 30
        Me.KARGO_HACMI.Text = "0"
        Me.KARGO_HACMI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 107)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(142, 20)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "VARIŞ MERKEZİ"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AL_VERGID
        '
        Me.AL_VERGID.Enabled = False
        Me.AL_VERGID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_VERGID.Location = New System.Drawing.Point(151, 85)
        Me.AL_VERGID.MaxLength = 20
        Me.AL_VERGID.Name = "AL_VERGID"
        Me.AL_VERGID.Size = New System.Drawing.Size(135, 20)
        Me.AL_VERGID.TabIndex = 22
        Me.AL_VERGID.Text = "ZİYAGÖKALP"
        '
        'AL_VERGIN
        '
        Me.AL_VERGIN.Enabled = False
        Me.AL_VERGIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_VERGIN.Location = New System.Drawing.Point(289, 85)
        Me.AL_VERGIN.MaxLength = 15
        Me.AL_VERGIN.Name = "AL_VERGIN"
        Me.AL_VERGIN.Size = New System.Drawing.Size(157, 20)
        Me.AL_VERGIN.TabIndex = 23
        Me.AL_VERGIN.Text = "12345678901"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 85)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(142, 20)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = "Vergi / No"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AL_ILCE
        '
        Me.AL_ILCE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AL_ILCE.Enabled = False
        Me.AL_ILCE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_ILCE.FormattingEnabled = True
        Me.AL_ILCE.Location = New System.Drawing.Point(289, 60)
        Me.AL_ILCE.Name = "AL_ILCE"
        Me.AL_ILCE.Size = New System.Drawing.Size(157, 23)
        Me.AL_ILCE.TabIndex = 21
        '
        'AL_IL
        '
        Me.AL_IL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AL_IL.Enabled = False
        Me.AL_IL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_IL.FormattingEnabled = True
        Me.AL_IL.Location = New System.Drawing.Point(151, 60)
        Me.AL_IL.Name = "AL_IL"
        Me.AL_IL.Size = New System.Drawing.Size(135, 23)
        Me.AL_IL.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(142, 23)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "Şehir / İlçe"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AL_ADRES
        '
        Me.AL_ADRES.Enabled = False
        Me.AL_ADRES.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_ADRES.Location = New System.Drawing.Point(151, 29)
        Me.AL_ADRES.Multiline = True
        Me.AL_ADRES.Name = "AL_ADRES"
        Me.AL_ADRES.Size = New System.Drawing.Size(295, 29)
        Me.AL_ADRES.TabIndex = 19
        Me.AL_ADRES.Text = "ÖRNEK CADDESİ NO: 1"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.KARGO_HACMI)
        Me.Panel7.Controls.Add(Me.PARCA_ADET)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Location = New System.Drawing.Point(782, 34)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(224, 64)
        Me.Panel7.TabIndex = 143
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(121, 20)
        Me.Label21.TabIndex = 64
        Me.Label21.Text = "Desi Kg"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 21)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "ATF Sei / No"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ODEME_TIPI
        '
        Me.ODEME_TIPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ODEME_TIPI.Enabled = False
        Me.ODEME_TIPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ODEME_TIPI.FormattingEnabled = True
        Me.ODEME_TIPI.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.ODEME_TIPI.Location = New System.Drawing.Point(103, 32)
        Me.ODEME_TIPI.Name = "ODEME_TIPI"
        Me.ODEME_TIPI.Size = New System.Drawing.Size(121, 21)
        Me.ODEME_TIPI.TabIndex = 1
        '
        'KARGO_TIPI
        '
        Me.KARGO_TIPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KARGO_TIPI.Enabled = False
        Me.KARGO_TIPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KARGO_TIPI.FormattingEnabled = True
        Me.KARGO_TIPI.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.KARGO_TIPI.Location = New System.Drawing.Point(103, 7)
        Me.KARGO_TIPI.Name = "KARGO_TIPI"
        Me.KARGO_TIPI.Size = New System.Drawing.Size(121, 21)
        Me.KARGO_TIPI.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 21)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "Ödeme Tipi "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 21)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Fatura Seri / No"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.CIKIS_BIRIM)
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
        Me.Panel4.Location = New System.Drawing.Point(0, 103)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(501, 137)
        Me.Panel4.TabIndex = 150
        '
        'CIKIS_BIRIM
        '
        Me.CIKIS_BIRIM.Enabled = False
        Me.CIKIS_BIRIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CIKIS_BIRIM.Location = New System.Drawing.Point(136, 108)
        Me.CIKIS_BIRIM.Name = "CIKIS_BIRIM"
        Me.CIKIS_BIRIM.Size = New System.Drawing.Size(354, 20)
        Me.CIKIS_BIRIM.TabIndex = 85
        Me.CIKIS_BIRIM.Text = "DİYARBAKIR"
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 108)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(122, 20)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "ÇIKIŞ MERKEZİ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_VERGIN
        '
        Me.GN_VERGIN.Enabled = False
        Me.GN_VERGIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_VERGIN.Location = New System.Drawing.Point(283, 85)
        Me.GN_VERGIN.MaxLength = 15
        Me.GN_VERGIN.Name = "GN_VERGIN"
        Me.GN_VERGIN.Size = New System.Drawing.Size(207, 20)
        Me.GN_VERGIN.TabIndex = 15
        Me.GN_VERGIN.Text = "12345678901"
        '
        'GN_VERGID
        '
        Me.GN_VERGID.Enabled = False
        Me.GN_VERGID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_VERGID.Location = New System.Drawing.Point(136, 85)
        Me.GN_VERGID.MaxLength = 20
        Me.GN_VERGID.Name = "GN_VERGID"
        Me.GN_VERGID.Size = New System.Drawing.Size(145, 20)
        Me.GN_VERGID.TabIndex = 14
        Me.GN_VERGID.Text = "ZİYAGÖKALP"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 85)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(122, 20)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Vergi / No"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_ILCE
        '
        Me.GN_ILCE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GN_ILCE.Enabled = False
        Me.GN_ILCE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_ILCE.FormattingEnabled = True
        Me.GN_ILCE.Location = New System.Drawing.Point(283, 60)
        Me.GN_ILCE.Name = "GN_ILCE"
        Me.GN_ILCE.Size = New System.Drawing.Size(207, 23)
        Me.GN_ILCE.TabIndex = 13
        '
        'GN_IL
        '
        Me.GN_IL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GN_IL.Enabled = False
        Me.GN_IL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_IL.FormattingEnabled = True
        Me.GN_IL.Location = New System.Drawing.Point(136, 60)
        Me.GN_IL.Name = "GN_IL"
        Me.GN_IL.Size = New System.Drawing.Size(145, 23)
        Me.GN_IL.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(122, 23)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "Şehir / İlçe"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_ADRES
        '
        Me.GN_ADRES.Enabled = False
        Me.GN_ADRES.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_ADRES.Location = New System.Drawing.Point(136, 29)
        Me.GN_ADRES.Multiline = True
        Me.GN_ADRES.Name = "GN_ADRES"
        Me.GN_ADRES.Size = New System.Drawing.Size(354, 29)
        Me.GN_ADRES.TabIndex = 11
        Me.GN_ADRES.Text = "ÖRNEK CADDESİ NO: 1"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 29)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Adres"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GN_UNVANI
        '
        Me.GN_UNVANI.Enabled = False
        Me.GN_UNVANI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_UNVANI.Location = New System.Drawing.Point(136, 4)
        Me.GN_UNVANI.Name = "GN_UNVANI"
        Me.GN_UNVANI.Size = New System.Drawing.Size(354, 20)
        Me.GN_UNVANI.TabIndex = 10
        Me.GN_UNVANI.Text = "ÖRNEK TAŞIMACILIK A.Ş."
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 20)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "GÖNDEREN"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ATF_NO
        '
        Me.ATF_NO.Enabled = False
        Me.ATF_NO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ATF_NO.Location = New System.Drawing.Point(164, 7)
        Me.ATF_NO.MaxLength = 10
        Me.ATF_NO.Name = "ATF_NO"
        Me.ATF_NO.Size = New System.Drawing.Size(82, 21)
        Me.ATF_NO.TabIndex = 3
        Me.ATF_NO.Text = "B258369"
        '
        'FATURA_NO
        '
        Me.FATURA_NO.Enabled = False
        Me.FATURA_NO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FATURA_NO.Location = New System.Drawing.Point(164, 32)
        Me.FATURA_NO.MaxLength = 10
        Me.FATURA_NO.Name = "FATURA_NO"
        Me.FATURA_NO.Size = New System.Drawing.Size(82, 21)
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
        Me.Panel2.Location = New System.Drawing.Point(0, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(238, 64)
        Me.Panel2.TabIndex = 139
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 21)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Kargo Tipi "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VADE_TARIHI
        '
        Me.VADE_TARIHI.Enabled = False
        Me.VADE_TARIHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.VADE_TARIHI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.VADE_TARIHI.Location = New System.Drawing.Point(127, 32)
        Me.VADE_TARIHI.Name = "VADE_TARIHI"
        Me.VADE_TARIHI.Size = New System.Drawing.Size(89, 21)
        Me.VADE_TARIHI.TabIndex = 9
        '
        'ATF_TARIH
        '
        Me.ATF_TARIH.Enabled = False
        Me.ATF_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ATF_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ATF_TARIH.Location = New System.Drawing.Point(127, 7)
        Me.ATF_TARIH.Name = "ATF_TARIH"
        Me.ATF_TARIH.Size = New System.Drawing.Size(89, 21)
        Me.ATF_TARIH.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 21)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Vade Tarihi"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 21)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "ATF Tarihi"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.VARIS_BIRIM)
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
        Me.Panel5.Location = New System.Drawing.Point(550, 103)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(456, 137)
        Me.Panel5.TabIndex = 141
        '
        'VARIS_BIRIM
        '
        Me.VARIS_BIRIM.Enabled = False
        Me.VARIS_BIRIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VARIS_BIRIM.Location = New System.Drawing.Point(151, 108)
        Me.VARIS_BIRIM.Name = "VARIS_BIRIM"
        Me.VARIS_BIRIM.Size = New System.Drawing.Size(295, 20)
        Me.VARIS_BIRIM.TabIndex = 83
        Me.VARIS_BIRIM.Text = "DİYARBAKIR"
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(142, 29)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "Adres"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AL_UNVANI
        '
        Me.AL_UNVANI.Enabled = False
        Me.AL_UNVANI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_UNVANI.Location = New System.Drawing.Point(151, 4)
        Me.AL_UNVANI.Name = "AL_UNVANI"
        Me.AL_UNVANI.Size = New System.Drawing.Size(295, 20)
        Me.AL_UNVANI.TabIndex = 18
        Me.AL_UNVANI.Text = "ÖRNEK TAŞIMACILIK A.Ş."
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(142, 20)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "ALICI"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.VADE_TARIHI)
        Me.Panel6.Controls.Add(Me.ATF_TARIH)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Location = New System.Drawing.Point(550, 34)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(226, 64)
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
        Me.Panel16.Location = New System.Drawing.Point(244, 34)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(257, 64)
        Me.Panel16.TabIndex = 153
        '
        'FATURA_SERI
        '
        Me.FATURA_SERI.Enabled = False
        Me.FATURA_SERI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FATURA_SERI.Location = New System.Drawing.Point(125, 32)
        Me.FATURA_SERI.MaxLength = 5
        Me.FATURA_SERI.Name = "FATURA_SERI"
        Me.FATURA_SERI.Size = New System.Drawing.Size(36, 21)
        Me.FATURA_SERI.TabIndex = 73
        Me.FATURA_SERI.Text = "F"
        '
        'ATF_SERI
        '
        Me.ATF_SERI.Enabled = False
        Me.ATF_SERI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ATF_SERI.Location = New System.Drawing.Point(125, 7)
        Me.ATF_SERI.MaxLength = 5
        Me.ATF_SERI.Name = "ATF_SERI"
        Me.ATF_SERI.Size = New System.Drawing.Size(36, 21)
        Me.ATF_SERI.TabIndex = 72
        Me.ATF_SERI.Text = "A"
        '
        'YARDIMToolStripMenuItem
        '
        Me.YARDIMToolStripMenuItem.Name = "YARDIMToolStripMenuItem"
        Me.YARDIMToolStripMenuItem.Size = New System.Drawing.Size(42, 25)
        Me.YARDIMToolStripMenuItem.Text = "ARA"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DETAY})
        Me.DataGridView1.Location = New System.Drawing.Point(13, 37)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1009, 485)
        Me.DataGridView1.TabIndex = 162
        '
        'DETAY
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DETAY.DefaultCellStyle = DataGridViewCellStyle1
        Me.DETAY.HeaderText = "DETAY"
        Me.DETAY.Name = "DETAY"
        Me.DETAY.ReadOnly = True
        Me.DETAY.Text = "DETAY"
        Me.DETAY.ToolTipText = "DETAY"
        Me.DETAY.UseColumnTextForButtonValue = True
        Me.DETAY.Visible = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView2.ColumnHeadersHeight = 20
        Me.DataGridView2.Location = New System.Drawing.Point(0, 347)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 25
        Me.DataGridView2.RowTemplate.Height = 18
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(1006, 181)
        Me.DataGridView2.TabIndex = 175
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(203, 23)
        Me.Label33.TabIndex = 174
        Me.Label33.Text = "KARGO DETAY BİLGİLERİ"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BIRIM_LISTESI, Me.AramaButtonu, Me.Onaylama, Me.RAPOR_TIPI, Me.BEKLEYIN})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1034, 34)
        Me.MenuStrip1.TabIndex = 183
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BIRIM_LISTESI
        '
        Me.BIRIM_LISTESI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BIRIM_LISTESI.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.BIRIM_LISTESI.Margin = New System.Windows.Forms.Padding(245, 2, 2, 2)
        Me.BIRIM_LISTESI.Name = "BIRIM_LISTESI"
        Me.BIRIM_LISTESI.Size = New System.Drawing.Size(200, 26)
        '
        'AramaButtonu
        '
        Me.AramaButtonu.BackColor = System.Drawing.SystemColors.Control
        Me.AramaButtonu.Image = CType(resources.GetObject("AramaButtonu.Image"), System.Drawing.Image)
        Me.AramaButtonu.Margin = New System.Windows.Forms.Padding(2)
        Me.AramaButtonu.Name = "AramaButtonu"
        Me.AramaButtonu.Size = New System.Drawing.Size(75, 26)
        Me.AramaButtonu.Text = "LISTELE"
        '
        'Onaylama
        '
        Me.Onaylama.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Onaylama.BackColor = System.Drawing.SystemColors.Control
        Me.Onaylama.Image = CType(resources.GetObject("Onaylama.Image"), System.Drawing.Image)
        Me.Onaylama.Margin = New System.Windows.Forms.Padding(2, 2, 13, 2)
        Me.Onaylama.Name = "Onaylama"
        Me.Onaylama.Size = New System.Drawing.Size(74, 26)
        Me.Onaylama.Text = "YAZDIR"
        '
        'RAPOR_TIPI
        '
        Me.RAPOR_TIPI.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.RAPOR_TIPI.AutoCompleteCustomSource.AddRange(New String() {"AYRINTILI RAPOR", "TARİHLERE GÖRE"})
        Me.RAPOR_TIPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RAPOR_TIPI.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.RAPOR_TIPI.Items.AddRange(New Object() {"AYRINTILI RAPOR", "ŞUBELERE GÖRE", "TARİHLERE GÖRE"})
        Me.RAPOR_TIPI.Name = "RAPOR_TIPI"
        Me.RAPOR_TIPI.Size = New System.Drawing.Size(150, 30)
        '
        'BEKLEYIN
        '
        Me.BEKLEYIN.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BEKLEYIN.ForeColor = System.Drawing.Color.Red
        Me.BEKLEYIN.Name = "BEKLEYIN"
        Me.BEKLEYIN.Size = New System.Drawing.Size(115, 30)
        Me.BEKLEYIN.Text = "LÜTFEN BEKLEYİN"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TESLIM_SAAT)
        Me.Panel1.Controls.Add(Me.TESLIM_TARIHI)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TC_KIMLIK)
        Me.Panel1.Controls.Add(Me.TESLIM_ALAN)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.DEVIR_NEDENI)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.TESLIM_DURUMU)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Location = New System.Drawing.Point(1, 289)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1005, 54)
        Me.Panel1.TabIndex = 184
        '
        'TESLIM_SAAT
        '
        Me.TESLIM_SAAT.Enabled = False
        Me.TESLIM_SAAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TESLIM_SAAT.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TESLIM_SAAT.Location = New System.Drawing.Point(911, 4)
        Me.TESLIM_SAAT.Name = "TESLIM_SAAT"
        Me.TESLIM_SAAT.Size = New System.Drawing.Size(85, 21)
        Me.TESLIM_SAAT.TabIndex = 192
        '
        'TESLIM_TARIHI
        '
        Me.TESLIM_TARIHI.Enabled = False
        Me.TESLIM_TARIHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TESLIM_TARIHI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TESLIM_TARIHI.Location = New System.Drawing.Point(911, 28)
        Me.TESLIM_TARIHI.Name = "TESLIM_TARIHI"
        Me.TESLIM_TARIHI.Size = New System.Drawing.Size(85, 21)
        Me.TESLIM_TARIHI.TabIndex = 190
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(813, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 20)
        Me.Label1.TabIndex = 188
        Me.Label1.Text = "Teslim Tarihi"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TC_KIMLIK
        '
        Me.TC_KIMLIK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TC_KIMLIK.Enabled = False
        Me.TC_KIMLIK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.TC_KIMLIK.FormattingEnabled = True
        Me.TC_KIMLIK.Location = New System.Drawing.Point(432, 3)
        Me.TC_KIMLIK.Name = "TC_KIMLIK"
        Me.TC_KIMLIK.Size = New System.Drawing.Size(113, 20)
        Me.TC_KIMLIK.Sorted = True
        Me.TC_KIMLIK.TabIndex = 187
        '
        'TESLIM_ALAN
        '
        Me.TESLIM_ALAN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TESLIM_ALAN.Enabled = False
        Me.TESLIM_ALAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.TESLIM_ALAN.FormattingEnabled = True
        Me.TESLIM_ALAN.Location = New System.Drawing.Point(96, 3)
        Me.TESLIM_ALAN.Name = "TESLIM_ALAN"
        Me.TESLIM_ALAN.Size = New System.Drawing.Size(240, 20)
        Me.TESLIM_ALAN.Sorted = True
        Me.TESLIM_ALAN.TabIndex = 186
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label30.Location = New System.Drawing.Point(368, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(61, 20)
        Me.Label30.TabIndex = 185
        Me.Label30.Text = "Kimlik No"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DEVIR_NEDENI
        '
        Me.DEVIR_NEDENI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DEVIR_NEDENI.Enabled = False
        Me.DEVIR_NEDENI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DEVIR_NEDENI.FormattingEnabled = True
        Me.DEVIR_NEDENI.Location = New System.Drawing.Point(96, 28)
        Me.DEVIR_NEDENI.Name = "DEVIR_NEDENI"
        Me.DEVIR_NEDENI.Size = New System.Drawing.Size(449, 20)
        Me.DEVIR_NEDENI.TabIndex = 182
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 20)
        Me.Label10.TabIndex = 184
        Me.Label10.Text = "Devir Nedeni"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label29.Location = New System.Drawing.Point(5, 3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 20)
        Me.Label29.TabIndex = 183
        Me.Label29.Text = "Adı Soyadı"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TESLIM_DURUMU
        '
        Me.TESLIM_DURUMU.Enabled = False
        Me.TESLIM_DURUMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TESLIM_DURUMU.Location = New System.Drawing.Point(890, 6)
        Me.TESLIM_DURUMU.Name = "TESLIM_DURUMU"
        Me.TESLIM_DURUMU.Size = New System.Drawing.Size(25, 20)
        Me.TESLIM_DURUMU.TabIndex = 167
        Me.TESLIM_DURUMU.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Enabled = False
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(813, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(94, 20)
        Me.Label17.TabIndex = 189
        Me.Label17.Text = "Teslim Durumu"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BITTIS_TARIH
        '
        Me.BITTIS_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BITTIS_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.BITTIS_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BITTIS_TARIH.Location = New System.Drawing.Point(131, 3)
        Me.BITTIS_TARIH.Margin = New System.Windows.Forms.Padding(0)
        Me.BITTIS_TARIH.Name = "BITTIS_TARIH"
        Me.BITTIS_TARIH.Size = New System.Drawing.Size(115, 29)
        Me.BITTIS_TARIH.TabIndex = 186
        '
        'BASLA_TARIH
        '
        Me.BASLA_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BASLA_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.BASLA_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BASLA_TARIH.Location = New System.Drawing.Point(13, 3)
        Me.BASLA_TARIH.Margin = New System.Windows.Forms.Padding(0)
        Me.BASLA_TARIH.Name = "BASLA_TARIH"
        Me.BASLA_TARIH.Size = New System.Drawing.Size(115, 29)
        Me.BASLA_TARIH.TabIndex = 185
        '
        'DetayPanel
        '
        Me.DetayPanel.BackColor = System.Drawing.Color.Snow
        Me.DetayPanel.Controls.Add(Me.Label33)
        Me.DetayPanel.Controls.Add(Me.Button4)
        Me.DetayPanel.Controls.Add(Me.DataGridView2)
        Me.DetayPanel.Controls.Add(Me.Panel1)
        Me.DetayPanel.Controls.Add(Me.Panel2)
        Me.DetayPanel.Controls.Add(Me.Panel16)
        Me.DetayPanel.Controls.Add(Me.Panel6)
        Me.DetayPanel.Controls.Add(Me.Panel8)
        Me.DetayPanel.Controls.Add(Me.Panel5)
        Me.DetayPanel.Controls.Add(Me.Panel7)
        Me.DetayPanel.Controls.Add(Me.Panel4)
        Me.DetayPanel.Location = New System.Drawing.Point(13, 634)
        Me.DetayPanel.Name = "DetayPanel"
        Me.DetayPanel.Size = New System.Drawing.Size(1009, 528)
        Me.DetayPanel.TabIndex = 187
        Me.DetayPanel.Visible = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(973, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(33, 30)
        Me.Button4.TabIndex = 173
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DipToplam
        '
        Me.DipToplam.BackColor = System.Drawing.Color.Linen
        Me.DipToplam.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.DipToplam.ColumnCount = 9
        Me.DipToplam.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.DipToplam.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DipToplam.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.DipToplam.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.DipToplam.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.DipToplam.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 116.0!))
        Me.DipToplam.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.DipToplam.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.DipToplam.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 169.0!))
        Me.DipToplam.Controls.Add(Me.FATURA_ADET, 0, 1)
        Me.DipToplam.Controls.Add(Me.PARCA_MIKTARI, 0, 1)
        Me.DipToplam.Controls.Add(Me.BRUT_TUTARI, 0, 1)
        Me.DipToplam.Controls.Add(Me.DESI_KG, 0, 1)
        Me.DipToplam.Controls.Add(Me.FATURA_NET, 4, 1)
        Me.DipToplam.Controls.Add(Me.KDV_TOPLAMI, 3, 1)
        Me.DipToplam.Controls.Add(Me.MATRAH_TUTARI, 2, 1)
        Me.DipToplam.Controls.Add(Me.SIGORTA_PRIMI, 1, 1)
        Me.DipToplam.Controls.Add(Me.ISK_TUTARI, 0, 1)
        Me.DipToplam.Controls.Add(Me.Label37, 8, 0)
        Me.DipToplam.Controls.Add(Me.Label36, 7, 0)
        Me.DipToplam.Controls.Add(Me.Label35, 6, 0)
        Me.DipToplam.Controls.Add(Me.Label34, 5, 0)
        Me.DipToplam.Controls.Add(Me.Label32, 4, 0)
        Me.DipToplam.Controls.Add(Me.Label31, 3, 0)
        Me.DipToplam.Controls.Add(Me.Label24, 2, 0)
        Me.DipToplam.Controls.Add(Me.Label23, 1, 0)
        Me.DipToplam.Controls.Add(Me.Label22, 0, 0)
        Me.DipToplam.Location = New System.Drawing.Point(12, 525)
        Me.DipToplam.Name = "DipToplam"
        Me.DipToplam.RowCount = 2
        Me.DipToplam.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DipToplam.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DipToplam.Size = New System.Drawing.Size(1010, 42)
        Me.DipToplam.TabIndex = 189
        Me.DipToplam.Tag = ""
        '
        'FATURA_ADET
        '
        Me.FATURA_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATURA_ADET.Location = New System.Drawing.Point(5, 22)
        Me.FATURA_ADET.Name = "FATURA_ADET"
        Me.FATURA_ADET.Size = New System.Drawing.Size(88, 17)
        Me.FATURA_ADET.TabIndex = 17
        Me.FATURA_ADET.Text = "0"
        Me.FATURA_ADET.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PARCA_MIKTARI
        '
        Me.PARCA_MIKTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PARCA_MIKTARI.Location = New System.Drawing.Point(101, 22)
        Me.PARCA_MIKTARI.Name = "PARCA_MIKTARI"
        Me.PARCA_MIKTARI.Size = New System.Drawing.Size(50, 18)
        Me.PARCA_MIKTARI.TabIndex = 16
        Me.PARCA_MIKTARI.Text = "0"
        Me.PARCA_MIKTARI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BRUT_TUTARI
        '
        Me.BRUT_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BRUT_TUTARI.Location = New System.Drawing.Point(257, 22)
        Me.BRUT_TUTARI.Name = "BRUT_TUTARI"
        Me.BRUT_TUTARI.Size = New System.Drawing.Size(108, 18)
        Me.BRUT_TUTARI.TabIndex = 15
        Me.BRUT_TUTARI.Text = "0"
        Me.BRUT_TUTARI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DESI_KG
        '
        Me.DESI_KG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DESI_KG.Location = New System.Drawing.Point(159, 22)
        Me.DESI_KG.Name = "DESI_KG"
        Me.DESI_KG.Size = New System.Drawing.Size(90, 18)
        Me.DESI_KG.TabIndex = 14
        Me.DESI_KG.Text = "0"
        Me.DESI_KG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FATURA_NET
        '
        Me.FATURA_NET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATURA_NET.Location = New System.Drawing.Point(842, 22)
        Me.FATURA_NET.Name = "FATURA_NET"
        Me.FATURA_NET.Size = New System.Drawing.Size(127, 18)
        Me.FATURA_NET.TabIndex = 13
        Me.FATURA_NET.Text = "0"
        Me.FATURA_NET.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KDV_TOPLAMI
        '
        Me.KDV_TOPLAMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KDV_TOPLAMI.Location = New System.Drawing.Point(729, 22)
        Me.KDV_TOPLAMI.Name = "KDV_TOPLAMI"
        Me.KDV_TOPLAMI.Size = New System.Drawing.Size(105, 18)
        Me.KDV_TOPLAMI.TabIndex = 12
        Me.KDV_TOPLAMI.Text = "0"
        Me.KDV_TOPLAMI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MATRAH_TUTARI
        '
        Me.MATRAH_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MATRAH_TUTARI.Location = New System.Drawing.Point(612, 22)
        Me.MATRAH_TUTARI.Name = "MATRAH_TUTARI"
        Me.MATRAH_TUTARI.Size = New System.Drawing.Size(109, 18)
        Me.MATRAH_TUTARI.TabIndex = 11
        Me.MATRAH_TUTARI.Text = "0"
        Me.MATRAH_TUTARI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SIGORTA_PRIMI
        '
        Me.SIGORTA_PRIMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SIGORTA_PRIMI.Location = New System.Drawing.Point(494, 22)
        Me.SIGORTA_PRIMI.Name = "SIGORTA_PRIMI"
        Me.SIGORTA_PRIMI.Size = New System.Drawing.Size(110, 18)
        Me.SIGORTA_PRIMI.TabIndex = 10
        Me.SIGORTA_PRIMI.Text = "0"
        Me.SIGORTA_PRIMI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ISK_TUTARI
        '
        Me.ISK_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ISK_TUTARI.Location = New System.Drawing.Point(373, 22)
        Me.ISK_TUTARI.Name = "ISK_TUTARI"
        Me.ISK_TUTARI.Size = New System.Drawing.Size(113, 18)
        Me.ISK_TUTARI.TabIndex = 9
        Me.ISK_TUTARI.Text = "0"
        Me.ISK_TUTARI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(842, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(127, 18)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "FATURA TOPLAMI"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(729, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(105, 16)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "KDV TUTARI"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(612, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(109, 18)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "MATRAH TUTARI"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(494, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(110, 18)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "SİGORTA PRİMİ"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(373, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(113, 18)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "ISK TUTARI"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(257, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(108, 18)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "BRÜT TUTARI"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(159, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 18)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "DESİ KG"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(101, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 18)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "PARÇA ADET"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(5, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 18)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "FATURA ADET"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label40.Location = New System.Drawing.Point(273, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(92, 17)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "0"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label39.Location = New System.Drawing.Point(5, 24)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(78, 17)
        Me.Label39.TabIndex = 16
        Me.Label39.Text = "0"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label38.Location = New System.Drawing.Point(101, 24)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(1, 17)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "0"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 91.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 107.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 108.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'CiroAnalizRaporu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1034, 574)
        Me.Controls.Add(Me.DipToplam)
        Me.Controls.Add(Me.DetayPanel)
        Me.Controls.Add(Me.BITTIS_TARIH)
        Me.Controls.Add(Me.BASLA_TARIH)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CiroAnalizRaporu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GİDEN KARGO RAPORU"
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.DetayPanel.ResumeLayout(False)
        Me.DipToplam.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
