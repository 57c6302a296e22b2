<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ana_Menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ana_Menu))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DOSYAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÇALIŞMADÖNEMİSEÇToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Firma_Bilgileri = New System.Windows.Forms.ToolStripMenuItem()
        Me.BirimGirisleri = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MusteriGirisleri = New System.Windows.Forms.ToolStripMenuItem()
        Me.AracBilgileriM = New System.Windows.Forms.ToolStripMenuItem()
        Me.BirimHinterlandG = New System.Windows.Forms.ToolStripMenuItem()
        Me.KasaHesalariButton = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.KullaniciHesaplariM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BAKIMİŞLEMLERİToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MatbuEvrakM = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarkodYazicilar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.KullaniciDeğiştir = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PROGRAMIKAPATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GÖRÜNÜMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DUVARKAGIDI = New System.Windows.Forms.ToolStripMenuItem()
        Me.BilgiMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SECILENBIRIM = New System.Windows.Forms.ToolStripComboBox()
        Me.AKTIF_HESAP = New System.Windows.Forms.ToolStripTextBox()
        Me.BIRIM_TIPI = New System.Windows.Forms.ToolStripTextBox()
        Me.Alt_Bant = New System.Windows.Forms.ToolStrip()
        Me.Kargo_Ara = New System.Windows.Forms.ToolStripTextBox()
        Me.AramaButtonu1 = New System.Windows.Forms.ToolStripButton()
        Me.Zaman = New System.Windows.Forms.ToolStripLabel()
        Me.Reklam_Bant = New System.Windows.Forms.Label()
        Me.MenuLogo1 = New BellaZo.LinkLabel()
        Me.LinkLabel1 = New BellaZo.LinkLabel()
        Me.LinkLabel2 = New BellaZo.LinkLabel()
        Me.LinkLabel4 = New BellaZo.LinkLabel()
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.YENI_ADINIZ = New System.Windows.Forms.TextBox()
        Me.HESAP_ADINIZ = New System.Windows.Forms.TextBox()
        Me.YENI_SIFRE = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HESAP_SIFRE = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.Alt_Bant.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightGray
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DOSYAToolStripMenuItem, Me.GÖRÜNÜMToolStripMenuItem, Me.BilgiMenu, Me.SECILENBIRIM, Me.AKTIF_HESAP, Me.BIRIM_TIPI})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1430, 29)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DOSYAToolStripMenuItem
        '
        Me.DOSYAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÇALIŞMADÖNEMİSEÇToolStripMenuItem, Me.ToolStripMenuItem1, Me.BAKIMİŞLEMLERİToolStripMenuItem, Me.ToolStripMenuItem3, Me.PROGRAMIKAPATToolStripMenuItem})
        Me.DOSYAToolStripMenuItem.Name = "DOSYAToolStripMenuItem"
        Me.DOSYAToolStripMenuItem.Size = New System.Drawing.Size(71, 25)
        Me.DOSYAToolStripMenuItem.Text = "ARAÇLAR"
        '
        'ÇALIŞMADÖNEMİSEÇToolStripMenuItem
        '
        Me.ÇALIŞMADÖNEMİSEÇToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Firma_Bilgileri, Me.BirimGirisleri, Me.ToolStripMenuItem4, Me.MusteriGirisleri, Me.AracBilgileriM, Me.BirimHinterlandG, Me.KasaHesalariButton, Me.ToolStripMenuItem2, Me.KullaniciHesaplariM})
        Me.ÇALIŞMADÖNEMİSEÇToolStripMenuItem.Name = "ÇALIŞMADÖNEMİSEÇToolStripMenuItem"
        Me.ÇALIŞMADÖNEMİSEÇToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ÇALIŞMADÖNEMİSEÇToolStripMenuItem.Text = "SABIT TANIMLAMALAR"
        '
        'Firma_Bilgileri
        '
        Me.Firma_Bilgileri.Name = "Firma_Bilgileri"
        Me.Firma_Bilgileri.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.Firma_Bilgileri.Size = New System.Drawing.Size(290, 22)
        Me.Firma_Bilgileri.Text = "FİRMA SABİT BİLGİ GİRİŞLERİ"
        '
        'BirimGirisleri
        '
        Me.BirimGirisleri.Name = "BirimGirisleri"
        Me.BirimGirisleri.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.BirimGirisleri.Size = New System.Drawing.Size(290, 22)
        Me.BirimGirisleri.Text = "YENİ BİRİM / BİLGİLERİ GİRİŞİ"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(287, 6)
        '
        'MusteriGirisleri
        '
        Me.MusteriGirisleri.Name = "MusteriGirisleri"
        Me.MusteriGirisleri.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.MusteriGirisleri.Size = New System.Drawing.Size(290, 22)
        Me.MusteriGirisleri.Text = "MÜŞTERİ SÖZLEŞME GİRİŞLERİ"
        '
        'AracBilgileriM
        '
        Me.AracBilgileriM.Name = "AracBilgileriM"
        Me.AracBilgileriM.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F13), System.Windows.Forms.Keys)
        Me.AracBilgileriM.Size = New System.Drawing.Size(290, 22)
        Me.AracBilgileriM.Text = "ARAÇ BİLGİLERİ GİRİŞİ"
        '
        'BirimHinterlandG
        '
        Me.BirimHinterlandG.Name = "BirimHinterlandG"
        Me.BirimHinterlandG.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F14), System.Windows.Forms.Keys)
        Me.BirimHinterlandG.Size = New System.Drawing.Size(290, 22)
        Me.BirimHinterlandG.Text = "HİNTERLAND GİRİŞLERİ"
        '
        'KasaHesalariButton
        '
        Me.KasaHesalariButton.Name = "KasaHesalariButton"
        Me.KasaHesalariButton.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F15), System.Windows.Forms.Keys)
        Me.KasaHesalariButton.Size = New System.Drawing.Size(290, 22)
        Me.KasaHesalariButton.Text = "KASA HESAPLARI TANIMLAMA"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(287, 6)
        '
        'KullaniciHesaplariM
        '
        Me.KullaniciHesaplariM.Name = "KullaniciHesaplariM"
        Me.KullaniciHesaplariM.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F16), System.Windows.Forms.Keys)
        Me.KullaniciHesaplariM.Size = New System.Drawing.Size(290, 22)
        Me.KullaniciHesaplariM.Text = "KULLANICI HESAP GİRİŞLERİ"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(218, 6)
        '
        'BAKIMİŞLEMLERİToolStripMenuItem
        '
        Me.BAKIMİŞLEMLERİToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MatbuEvrakM, Me.BarkodYazicilar, Me.ToolStripMenuItem5, Me.KullaniciDeğiştir})
        Me.BAKIMİŞLEMLERİToolStripMenuItem.Name = "BAKIMİŞLEMLERİToolStripMenuItem"
        Me.BAKIMİŞLEMLERİToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.BAKIMİŞLEMLERİToolStripMenuItem.Text = "PARAMETRE BİLGİ GİRİŞLERİ"
        '
        'MatbuEvrakM
        '
        Me.MatbuEvrakM.Name = "MatbuEvrakM"
        Me.MatbuEvrakM.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.MatbuEvrakM.Size = New System.Drawing.Size(291, 22)
        Me.MatbuEvrakM.Text = "MATBU EVRAK SERİ BİLGİLERİ"
        '
        'BarkodYazicilar
        '
        Me.BarkodYazicilar.Name = "BarkodYazicilar"
        Me.BarkodYazicilar.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.BarkodYazicilar.Size = New System.Drawing.Size(291, 22)
        Me.BarkodYazicilar.Text = "BARKOD VE YAZICI AYARLARI"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(288, 6)
        '
        'KullaniciDeğiştir
        '
        Me.KullaniciDeğiştir.Name = "KullaniciDeğiştir"
        Me.KullaniciDeğiştir.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.KullaniciDeğiştir.Size = New System.Drawing.Size(291, 22)
        Me.KullaniciDeğiştir.Text = "KULLANICI ADI / ŞİFRE DEĞİŞTİR"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(218, 6)
        '
        'PROGRAMIKAPATToolStripMenuItem
        '
        Me.PROGRAMIKAPATToolStripMenuItem.Name = "PROGRAMIKAPATToolStripMenuItem"
        Me.PROGRAMIKAPATToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.PROGRAMIKAPATToolStripMenuItem.Text = "PROGRAMI KAPAT"
        '
        'GÖRÜNÜMToolStripMenuItem
        '
        Me.GÖRÜNÜMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DUVARKAGIDI})
        Me.GÖRÜNÜMToolStripMenuItem.Name = "GÖRÜNÜMToolStripMenuItem"
        Me.GÖRÜNÜMToolStripMenuItem.Size = New System.Drawing.Size(79, 25)
        Me.GÖRÜNÜMToolStripMenuItem.Text = "GÖRÜNÜM"
        '
        'DUVARKAGIDI
        '
        Me.DUVARKAGIDI.Name = "DUVARKAGIDI"
        Me.DUVARKAGIDI.Size = New System.Drawing.Size(201, 22)
        Me.DUVARKAGIDI.Text = "DUVAR KAĞIDI DEĞİŞTİR"
        '
        'BilgiMenu
        '
        Me.BilgiMenu.Name = "BilgiMenu"
        Me.BilgiMenu.Size = New System.Drawing.Size(62, 25)
        Me.BilgiMenu.Text = "YARDIM"
        '
        'SECILENBIRIM
        '
        Me.SECILENBIRIM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SECILENBIRIM.DropDownWidth = 235
        Me.SECILENBIRIM.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.SECILENBIRIM.Items.AddRange(New Object() {"DİYARBAKIR BÖLGE", "ESKİŞEHİR BÖLGE", "İSTANBUL BÖLGE", "KIZILTEPE ŞUBE", "BATMAN ŞUBE", "NUSAYBİN ŞUBE", "ŞANLIURFA ŞUBE"})
        Me.SECILENBIRIM.MergeIndex = 1
        Me.SECILENBIRIM.Name = "SECILENBIRIM"
        Me.SECILENBIRIM.Size = New System.Drawing.Size(235, 25)
        Me.SECILENBIRIM.Tag = ""
        '
        'AKTIF_HESAP
        '
        Me.AKTIF_HESAP.Enabled = False
        Me.AKTIF_HESAP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.AKTIF_HESAP.Name = "AKTIF_HESAP"
        Me.AKTIF_HESAP.Size = New System.Drawing.Size(200, 25)
        '
        'BIRIM_TIPI
        '
        Me.BIRIM_TIPI.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BIRIM_TIPI.Enabled = False
        Me.BIRIM_TIPI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BIRIM_TIPI.Name = "BIRIM_TIPI"
        Me.BIRIM_TIPI.Size = New System.Drawing.Size(130, 25)
        '
        'Alt_Bant
        '
        Me.Alt_Bant.AutoSize = False
        Me.Alt_Bant.BackColor = System.Drawing.Color.Silver
        Me.Alt_Bant.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Alt_Bant.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Kargo_Ara, Me.AramaButtonu1, Me.Zaman})
        Me.Alt_Bant.Location = New System.Drawing.Point(0, 827)
        Me.Alt_Bant.Name = "Alt_Bant"
        Me.Alt_Bant.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Alt_Bant.Size = New System.Drawing.Size(1430, 40)
        Me.Alt_Bant.TabIndex = 160
        Me.Alt_Bant.Text = "ToolStrip1"
        '
        'Kargo_Ara
        '
        Me.Kargo_Ara.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Kargo_Ara.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Kargo_Ara.Margin = New System.Windows.Forms.Padding(2)
        Me.Kargo_Ara.Name = "Kargo_Ara"
        Me.Kargo_Ara.Size = New System.Drawing.Size(200, 36)
        Me.Kargo_Ara.Tag = "Sorgulama"
        '
        'AramaButtonu1
        '
        Me.AramaButtonu1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.AramaButtonu1.Image = CType(resources.GetObject("AramaButtonu1.Image"), System.Drawing.Image)
        Me.AramaButtonu1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AramaButtonu1.Margin = New System.Windows.Forms.Padding(2)
        Me.AramaButtonu1.Name = "AramaButtonu1"
        Me.AramaButtonu1.Size = New System.Drawing.Size(50, 36)
        Me.AramaButtonu1.Text = "ARA"
        '
        'Zaman
        '
        Me.Zaman.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Zaman.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Zaman.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(61, 37)
        Me.Zaman.Text = "17:00"
        '
        'Reklam_Bant
        '
        Me.Reklam_Bant.BackColor = System.Drawing.Color.Transparent
        Me.Reklam_Bant.Dock = System.Windows.Forms.DockStyle.Top
        Me.Reklam_Bant.Font = New System.Drawing.Font("Elephant", 22.75!)
        Me.Reklam_Bant.ForeColor = System.Drawing.Color.White
        Me.Reklam_Bant.Location = New System.Drawing.Point(0, 29)
        Me.Reklam_Bant.Name = "Reklam_Bant"
        Me.Reklam_Bant.Size = New System.Drawing.Size(1430, 45)
        Me.Reklam_Bant.TabIndex = 161
        Me.Reklam_Bant.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuLogo1
        '
        Me.MenuLogo1.ActiveLinkColor = System.Drawing.Color.Black
        Me.MenuLogo1.BackColor = System.Drawing.Color.Transparent
        Me.MenuLogo1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuLogo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MenuLogo1.ForeColor = System.Drawing.Color.Black
        Me.MenuLogo1.Image = My.Resources.Resources.Rapor_02
        Me.MenuLogo1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MenuLogo1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.MenuLogo1.LinkColor = System.Drawing.Color.White
        Me.MenuLogo1.Location = New System.Drawing.Point(2, 50)
        Me.MenuLogo1.Name = "MenuLogo1"
        Me.MenuLogo1.Size = New System.Drawing.Size(150, 70)
        Me.MenuLogo1.TabIndex = 162
        Me.MenuLogo1.TabStop = True
        Me.MenuLogo1.Text = "HAREKET YÖNETİMİ"
        Me.MenuLogo1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel1.Image = My.Resources.Resources.Rapor_01
        Me.LinkLabel1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(2, 150)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(150, 70)
        Me.LinkLabel1.TabIndex = 163
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "FİNANS YÖNETİMİ"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel2.Image = My.Resources.Resources.Rapor_03
        Me.LinkLabel2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(2, 250)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(150, 70)
        Me.LinkLabel2.TabIndex = 164
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "RAPORLAMA"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel4.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel4.Image = My.Resources.Resources.Rapor_04
        Me.LinkLabel4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.White
        Me.LinkLabel4.Location = New System.Drawing.Point(7, 346)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(145, 70)
        Me.LinkLabel4.TabIndex = 166
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "SEFER İŞLEMLERİ"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'OpenFile
        '
        Me.OpenFile.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.YENI_ADINIZ)
        Me.Panel1.Controls.Add(Me.HESAP_ADINIZ)
        Me.Panel1.Controls.Add(Me.YENI_SIFRE)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.HESAP_SIFRE)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(216, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(327, 104)
        Me.Panel1.TabIndex = 167
        Me.Panel1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(3, 66)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 33)
        Me.Button2.TabIndex = 81
        Me.Button2.Text = "VAZGEÇ"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(169, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 33)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "DEĞİŞTİR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'YENI_ADINIZ
        '
        Me.YENI_ADINIZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.YENI_ADINIZ.Location = New System.Drawing.Point(125, 31)
        Me.YENI_ADINIZ.MaxLength = 20
        Me.YENI_ADINIZ.Name = "YENI_ADINIZ"
        Me.YENI_ADINIZ.Size = New System.Drawing.Size(107, 21)
        Me.YENI_ADINIZ.TabIndex = 79
        '
        'HESAP_ADINIZ
        '
        Me.HESAP_ADINIZ.Enabled = False
        Me.HESAP_ADINIZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.HESAP_ADINIZ.Location = New System.Drawing.Point(125, 6)
        Me.HESAP_ADINIZ.MaxLength = 20
        Me.HESAP_ADINIZ.Name = "HESAP_ADINIZ"
        Me.HESAP_ADINIZ.Size = New System.Drawing.Size(107, 21)
        Me.HESAP_ADINIZ.TabIndex = 78
        '
        'YENI_SIFRE
        '
        Me.YENI_SIFRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.YENI_SIFRE.Location = New System.Drawing.Point(234, 31)
        Me.YENI_SIFRE.MaxLength = 12
        Me.YENI_SIFRE.Name = "YENI_SIFRE"
        Me.YENI_SIFRE.Size = New System.Drawing.Size(88, 21)
        Me.YENI_SIFRE.TabIndex = 75
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 21)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "GEÇERLİ OLAN"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HESAP_SIFRE
        '
        Me.HESAP_SIFRE.Enabled = False
        Me.HESAP_SIFRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.HESAP_SIFRE.Location = New System.Drawing.Point(234, 6)
        Me.HESAP_SIFRE.MaxLength = 12
        Me.HESAP_SIFRE.Name = "HESAP_SIFRE"
        Me.HESAP_SIFRE.Size = New System.Drawing.Size(88, 21)
        Me.HESAP_SIFRE.TabIndex = 74
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 21)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "DEĞİŞTİRİNİZ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ana_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.WelvirexFon
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1430, 867)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.MenuLogo1)
        Me.Controls.Add(Me.Reklam_Bant)
        Me.Controls.Add(Me.Alt_Bant)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Ana_Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WELVIREX YAZILIM"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Alt_Bant.ResumeLayout(False)
        Me.Alt_Bant.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DOSYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GÖRÜNÜMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BilgiMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Alt_Bant As System.Windows.Forms.ToolStrip
    Friend WithEvents Kargo_Ara As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents AramaButtonu1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Zaman As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Reklam_Bant As System.Windows.Forms.Label
    Friend WithEvents MenuLogo1 As BellaZo.LinkLabel
    Friend WithEvents LinkLabel1 As BellaZo.LinkLabel
    Friend WithEvents LinkLabel2 As BellaZo.LinkLabel
    Friend WithEvents LinkLabel4 As BellaZo.LinkLabel
    Friend WithEvents ÇALIŞMADÖNEMİSEÇToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BAKIMİŞLEMLERİToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DUVARKAGIDI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Firma_Bilgileri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BirimGirisleri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MusteriGirisleri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AracBilgileriM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BirimHinterlandG As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KullaniciHesaplariM As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents SECILENBIRIM As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents MatbuEvrakM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AKTIF_HESAP As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BarkodYazicilar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PROGRAMIKAPATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BIRIM_TIPI As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KullaniciDeğiştir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents YENI_ADINIZ As System.Windows.Forms.TextBox
    Friend WithEvents HESAP_ADINIZ As System.Windows.Forms.TextBox
    Friend WithEvents YENI_SIFRE As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HESAP_SIFRE As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents KasaHesalariButton As System.Windows.Forms.ToolStripMenuItem
End Class
