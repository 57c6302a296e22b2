<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KargoYonlendirme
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KargoYonlendirme))
        Me.PARCA_ADET = New System.Windows.Forms.TextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.FATURA_TUTARI = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.KDV_TUTARI = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.ISKONTO_TUTARI = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TASIMA_TUTARI = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.KARGO_HACMI = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.AL_VERGID = New System.Windows.Forms.TextBox
        Me.AL_VERGIN = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.AL_ILCE = New System.Windows.Forms.ComboBox
        Me.AL_IL = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.AL_ADRES = New System.Windows.Forms.TextBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ODEME_TIPI = New System.Windows.Forms.ComboBox
        Me.KARGO_TIPI = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.CIKIS_BIRIM = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GN_VERGIN = New System.Windows.Forms.TextBox
        Me.GN_VERGID = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GN_ILCE = New System.Windows.Forms.ComboBox
        Me.GN_IL = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GN_ADRES = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GN_UNVANI = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ATF_NO = New System.Windows.Forms.TextBox
        Me.FATURA_NO = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.VADE_TARIHI = New BellaZo.DateTimePicker
        Me.ATF_TARIH = New BellaZo.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.VARIS_BIRIM = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.AL_UNVANI = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.FATURA_SERI = New System.Windows.Forms.TextBox
        Me.ATF_SERI = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BIRIM_LISTESI = New System.Windows.Forms.ComboBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ISLEM_TARIHI = New BellaZo.DateTimePicker
        Me.Label30 = New System.Windows.Forms.Label
        Me.YONLENDIRME_NEDENI = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.HareketPanel = New System.Windows.Forms.Panel
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Label33 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Sorgulama = New System.Windows.Forms.ToolStripTextBox
        Me.AramaButtonu = New System.Windows.Forms.ToolStripMenuItem
        Me.FATURA_SAYISI = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.Yenile = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.HareketPanel.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PARCA_ADET
        '
        Me.PARCA_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PARCA_ADET.Location = New System.Drawing.Point(101, 4)
        Me.PARCA_ADET.MaxLength = 4
        Me.PARCA_ADET.Multiline = True
        Me.PARCA_ADET.Name = "PARCA_ADET"
        Me.PARCA_ADET.Size = New System.Drawing.Size(71, 21)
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
        Me.Panel8.Enabled = False
        Me.Panel8.Location = New System.Drawing.Point(13, 425)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(869, 40)
        Me.Panel8.TabIndex = 144
        '
        'FATURA_TUTARI
        '
        Me.FATURA_TUTARI.Enabled = False
        Me.FATURA_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATURA_TUTARI.Location = New System.Drawing.Point(759, 9)
        Me.FATURA_TUTARI.Name = "FATURA_TUTARI"
        Me.FATURA_TUTARI.Size = New System.Drawing.Size(105, 23)
        Me.FATURA_TUTARI.TabIndex = 38
        Me.FATURA_TUTARI.Text = "0"
        Me.FATURA_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.Location = New System.Drawing.Point(656, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(101, 23)
        Me.Label27.TabIndex = 62
        Me.Label27.Text = "FATURA TUTARI"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KDV_TUTARI
        '
        Me.KDV_TUTARI.Enabled = False
        Me.KDV_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KDV_TUTARI.Location = New System.Drawing.Point(473, 8)
        Me.KDV_TUTARI.Name = "KDV_TUTARI"
        Me.KDV_TUTARI.Size = New System.Drawing.Size(90, 23)
        Me.KDV_TUTARI.TabIndex = 36
        Me.KDV_TUTARI.Text = "0"
        Me.KDV_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.Location = New System.Drawing.Point(382, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 23)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "K.D.V. TUTARI"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ISKONTO_TUTARI
        '
        Me.ISKONTO_TUTARI.Enabled = False
        Me.ISKONTO_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ISKONTO_TUTARI.Location = New System.Drawing.Point(288, 7)
        Me.ISKONTO_TUTARI.Name = "ISKONTO_TUTARI"
        Me.ISKONTO_TUTARI.Size = New System.Drawing.Size(90, 23)
        Me.ISKONTO_TUTARI.TabIndex = 36
        Me.ISKONTO_TUTARI.Text = "0"
        Me.ISKONTO_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label25.Location = New System.Drawing.Point(215, 7)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 23)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "ISKONTO"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TASIMA_TUTARI
        '
        Me.TASIMA_TUTARI.Enabled = False
        Me.TASIMA_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TASIMA_TUTARI.Location = New System.Drawing.Point(120, 7)
        Me.TASIMA_TUTARI.Name = "TASIMA_TUTARI"
        Me.TASIMA_TUTARI.Size = New System.Drawing.Size(90, 23)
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
        Me.Label26.Size = New System.Drawing.Size(110, 23)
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
        Me.Label20.Size = New System.Drawing.Size(89, 22)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "Parça Adedi"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KARGO_HACMI
        '
        Me.KARGO_HACMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KARGO_HACMI.Location = New System.Drawing.Point(101, 34)
        Me.KARGO_HACMI.MaxLength = 6
        Me.KARGO_HACMI.Name = "KARGO_HACMI"
        Me.KARGO_HACMI.Size = New System.Drawing.Size(71, 20)
        Me.KARGO_HACMI.TabIndex = 30
        Me.KARGO_HACMI.Text = "0"
        Me.KARGO_HACMI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 107)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(142, 20)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "Varış Merkezi"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AL_VERGID
        '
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
        Me.AL_VERGIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_VERGIN.Location = New System.Drawing.Point(289, 85)
        Me.AL_VERGIN.MaxLength = 15
        Me.AL_VERGIN.Name = "AL_VERGIN"
        Me.AL_VERGIN.Size = New System.Drawing.Size(120, 20)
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
        Me.Label15.Text = "Vergi / No "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AL_ILCE
        '
        Me.AL_ILCE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AL_ILCE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_ILCE.FormattingEnabled = True
        Me.AL_ILCE.Location = New System.Drawing.Point(289, 60)
        Me.AL_ILCE.Name = "AL_ILCE"
        Me.AL_ILCE.Size = New System.Drawing.Size(120, 23)
        Me.AL_ILCE.TabIndex = 21
        '
        'AL_IL
        '
        Me.AL_IL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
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
        Me.Label16.Text = "Şehir / İlçe "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AL_ADRES
        '
        Me.AL_ADRES.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_ADRES.Location = New System.Drawing.Point(151, 29)
        Me.AL_ADRES.Multiline = True
        Me.AL_ADRES.Name = "AL_ADRES"
        Me.AL_ADRES.Size = New System.Drawing.Size(258, 29)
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
        Me.Panel7.Enabled = False
        Me.Panel7.Location = New System.Drawing.Point(700, 215)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(182, 64)
        Me.Panel7.TabIndex = 143
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 20)
        Me.Label21.TabIndex = 64
        Me.Label21.Text = "Desi kg"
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
        Me.ODEME_TIPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ODEME_TIPI.FormattingEnabled = True
        Me.ODEME_TIPI.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.ODEME_TIPI.Location = New System.Drawing.Point(84, 32)
        Me.ODEME_TIPI.Name = "ODEME_TIPI"
        Me.ODEME_TIPI.Size = New System.Drawing.Size(115, 21)
        Me.ODEME_TIPI.TabIndex = 1
        '
        'KARGO_TIPI
        '
        Me.KARGO_TIPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KARGO_TIPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KARGO_TIPI.FormattingEnabled = True
        Me.KARGO_TIPI.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.KARGO_TIPI.Location = New System.Drawing.Point(84, 7)
        Me.KARGO_TIPI.Name = "KARGO_TIPI"
        Me.KARGO_TIPI.Size = New System.Drawing.Size(115, 21)
        Me.KARGO_TIPI.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 21)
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
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(13, 284)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(440, 137)
        Me.Panel4.TabIndex = 150
        '
        'CIKIS_BIRIM
        '
        Me.CIKIS_BIRIM.Enabled = False
        Me.CIKIS_BIRIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CIKIS_BIRIM.Location = New System.Drawing.Point(136, 108)
        Me.CIKIS_BIRIM.Name = "CIKIS_BIRIM"
        Me.CIKIS_BIRIM.Size = New System.Drawing.Size(296, 20)
        Me.CIKIS_BIRIM.TabIndex = 85
        Me.CIKIS_BIRIM.Text = "DİYARBAKIR"
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 108)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(122, 20)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "Çıkış Merkezi"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_VERGIN
        '
        Me.GN_VERGIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_VERGIN.Location = New System.Drawing.Point(283, 85)
        Me.GN_VERGIN.MaxLength = 15
        Me.GN_VERGIN.Name = "GN_VERGIN"
        Me.GN_VERGIN.Size = New System.Drawing.Size(149, 20)
        Me.GN_VERGIN.TabIndex = 15
        Me.GN_VERGIN.Text = "12345678901"
        '
        'GN_VERGID
        '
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
        Me.Label13.Text = "Vergi / No "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_ILCE
        '
        Me.GN_ILCE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GN_ILCE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_ILCE.FormattingEnabled = True
        Me.GN_ILCE.Location = New System.Drawing.Point(283, 60)
        Me.GN_ILCE.Name = "GN_ILCE"
        Me.GN_ILCE.Size = New System.Drawing.Size(149, 23)
        Me.GN_ILCE.TabIndex = 13
        '
        'GN_IL
        '
        Me.GN_IL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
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
        Me.Label12.Text = "Şehir / İlçe "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_ADRES
        '
        Me.GN_ADRES.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_ADRES.Location = New System.Drawing.Point(136, 29)
        Me.GN_ADRES.Multiline = True
        Me.GN_ADRES.Name = "GN_ADRES"
        Me.GN_ADRES.Size = New System.Drawing.Size(296, 29)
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
        Me.Label9.Text = "Adres "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GN_UNVANI
        '
        Me.GN_UNVANI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_UNVANI.Location = New System.Drawing.Point(136, 4)
        Me.GN_UNVANI.Name = "GN_UNVANI"
        Me.GN_UNVANI.Size = New System.Drawing.Size(296, 20)
        Me.GN_UNVANI.TabIndex = 10
        Me.GN_UNVANI.Text = "WELVIREX YAZILIM LTD. ŞTİ."
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 20)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Gönderen "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ATF_NO
        '
        Me.ATF_NO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ATF_NO.Location = New System.Drawing.Point(142, 7)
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
        Me.FATURA_NO.Location = New System.Drawing.Point(142, 32)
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
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(13, 215)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(205, 64)
        Me.Panel2.TabIndex = 139
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 21)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Kargo Tipi "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VADE_TARIHI
        '
        Me.VADE_TARIHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.VADE_TARIHI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.VADE_TARIHI.Location = New System.Drawing.Point(127, 32)
        Me.VADE_TARIHI.Name = "VADE_TARIHI"
        Me.VADE_TARIHI.Size = New System.Drawing.Size(89, 21)
        Me.VADE_TARIHI.TabIndex = 9
        '
        'ATF_TARIH
        '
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
        Me.Panel5.Enabled = False
        Me.Panel5.Location = New System.Drawing.Point(468, 284)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(414, 137)
        Me.Panel5.TabIndex = 141
        '
        'VARIS_BIRIM
        '
        Me.VARIS_BIRIM.Enabled = False
        Me.VARIS_BIRIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VARIS_BIRIM.Location = New System.Drawing.Point(151, 108)
        Me.VARIS_BIRIM.Name = "VARIS_BIRIM"
        Me.VARIS_BIRIM.Size = New System.Drawing.Size(258, 20)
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
        Me.Label18.Text = "Adres "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AL_UNVANI
        '
        Me.AL_UNVANI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AL_UNVANI.Location = New System.Drawing.Point(151, 4)
        Me.AL_UNVANI.Name = "AL_UNVANI"
        Me.AL_UNVANI.Size = New System.Drawing.Size(258, 20)
        Me.AL_UNVANI.TabIndex = 18
        Me.AL_UNVANI.Text = "WELVIREX YAZILIM LTD. ŞTİ."
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(142, 20)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "Alıcı "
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
        Me.Panel6.Enabled = False
        Me.Panel6.Location = New System.Drawing.Point(468, 215)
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
        Me.Panel16.Enabled = False
        Me.Panel16.Location = New System.Drawing.Point(223, 215)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(230, 64)
        Me.Panel16.TabIndex = 153
        '
        'FATURA_SERI
        '
        Me.FATURA_SERI.Enabled = False
        Me.FATURA_SERI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FATURA_SERI.Location = New System.Drawing.Point(103, 32)
        Me.FATURA_SERI.MaxLength = 5
        Me.FATURA_SERI.Name = "FATURA_SERI"
        Me.FATURA_SERI.Size = New System.Drawing.Size(36, 21)
        Me.FATURA_SERI.TabIndex = 73
        Me.FATURA_SERI.Text = "F"
        '
        'ATF_SERI
        '
        Me.ATF_SERI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ATF_SERI.Location = New System.Drawing.Point(103, 7)
        Me.ATF_SERI.MaxLength = 5
        Me.ATF_SERI.Name = "ATF_SERI"
        Me.ATF_SERI.Size = New System.Drawing.Size(36, 21)
        Me.ATF_SERI.TabIndex = 72
        Me.ATF_SERI.Text = "A"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.Location = New System.Drawing.Point(13, 31)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(869, 181)
        Me.DataGridView1.TabIndex = 162
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SeaShell
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BIRIM_LISTESI)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.ISLEM_TARIHI)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.YONLENDIRME_NEDENI)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(13, 468)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(869, 55)
        Me.Panel1.TabIndex = 165
        '
        'BIRIM_LISTESI
        '
        Me.BIRIM_LISTESI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BIRIM_LISTESI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.BIRIM_LISTESI.FormattingEnabled = True
        Me.BIRIM_LISTESI.Location = New System.Drawing.Point(148, 3)
        Me.BIRIM_LISTESI.Name = "BIRIM_LISTESI"
        Me.BIRIM_LISTESI.Size = New System.Drawing.Size(205, 20)
        Me.BIRIM_LISTESI.Sorted = True
        Me.BIRIM_LISTESI.TabIndex = 181
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.Rapor_03
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(733, 1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(131, 50)
        Me.Button3.TabIndex = 166
        Me.Button3.Text = "KARGO HAREKETLERİ"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ISLEM_TARIHI
        '
        Me.ISLEM_TARIHI.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ISLEM_TARIHI.Enabled = False
        Me.ISLEM_TARIHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ISLEM_TARIHI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ISLEM_TARIHI.Location = New System.Drawing.Point(455, 3)
        Me.ISLEM_TARIHI.Name = "ISLEM_TARIHI"
        Me.ISLEM_TARIHI.Size = New System.Drawing.Size(92, 20)
        Me.ISLEM_TARIHI.TabIndex = 179
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label30.Location = New System.Drawing.Point(365, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 20)
        Me.Label30.TabIndex = 180
        Me.Label30.Text = "İşlem Tarihi"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YONLENDIRME_NEDENI
        '
        Me.YONLENDIRME_NEDENI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.YONLENDIRME_NEDENI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.YONLENDIRME_NEDENI.FormattingEnabled = True
        Me.YONLENDIRME_NEDENI.Location = New System.Drawing.Point(148, 28)
        Me.YONLENDIRME_NEDENI.Name = "YONLENDIRME_NEDENI"
        Me.YONLENDIRME_NEDENI.Size = New System.Drawing.Size(399, 20)
        Me.YONLENDIRME_NEDENI.TabIndex = 176
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(138, 20)
        Me.Label10.TabIndex = 178
        Me.Label10.Text = "Yönlendirme Nedeni"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label29.Location = New System.Drawing.Point(7, 3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(138, 20)
        Me.Label29.TabIndex = 177
        Me.Label29.Text = "Yönlendirilecek Şube"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.save
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(635, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 50)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "KAYDET"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'HareketPanel
        '
        Me.HareketPanel.BackColor = System.Drawing.Color.Snow
        Me.HareketPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HareketPanel.Controls.Add(Me.DataGridView2)
        Me.HareketPanel.Controls.Add(Me.Label33)
        Me.HareketPanel.Controls.Add(Me.Button4)
        Me.HareketPanel.Location = New System.Drawing.Point(13, 370)
        Me.HareketPanel.Name = "HareketPanel"
        Me.HareketPanel.Size = New System.Drawing.Size(869, 153)
        Me.HareketPanel.TabIndex = 169
        Me.HareketPanel.Visible = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView2.ColumnHeadersHeight = 20
        Me.DataGridView2.Location = New System.Drawing.Point(-1, 30)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 25
        Me.DataGridView2.RowTemplate.Height = 18
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(869, 122)
        Me.DataGridView2.TabIndex = 175
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label33.Location = New System.Drawing.Point(14, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(203, 23)
        Me.Label33.TabIndex = 174
        Me.Label33.Text = "KARGO HAREKETLERİ"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(836, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(33, 30)
        Me.Button4.TabIndex = 173
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sorgulama, Me.AramaButtonu, Me.FATURA_SAYISI, Me.ToolStripMenuItem4, Me.Yenile})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(896, 33)
        Me.MenuStrip1.TabIndex = 183
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Sorgulama
        '
        Me.Sorgulama.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Sorgulama.Margin = New System.Windows.Forms.Padding(8, 2, 2, 2)
        Me.Sorgulama.Name = "Sorgulama"
        Me.Sorgulama.Size = New System.Drawing.Size(200, 25)
        '
        'AramaButtonu
        '
        Me.AramaButtonu.BackColor = System.Drawing.SystemColors.Control
        Me.AramaButtonu.Image = CType(resources.GetObject("AramaButtonu.Image"), System.Drawing.Image)
        Me.AramaButtonu.Margin = New System.Windows.Forms.Padding(2)
        Me.AramaButtonu.Name = "AramaButtonu"
        Me.AramaButtonu.Size = New System.Drawing.Size(75, 25)
        Me.AramaButtonu.Text = "LİSTELE"
        '
        'FATURA_SAYISI
        '
        Me.FATURA_SAYISI.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.FATURA_SAYISI.Enabled = False
        Me.FATURA_SAYISI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FATURA_SAYISI.Margin = New System.Windows.Forms.Padding(2, 2, 14, 2)
        Me.FATURA_SAYISI.Name = "FATURA_SAYISI"
        Me.FATURA_SAYISI.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FATURA_SAYISI.Size = New System.Drawing.Size(70, 25)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripMenuItem4.Enabled = False
        Me.ToolStripMenuItem4.Margin = New System.Windows.Forms.Padding(2)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(91, 25)
        Me.ToolStripMenuItem4.Text = "KAYIT SAYISI :"
        '
        'Yenile
        '
        Me.Yenile.BackColor = System.Drawing.SystemColors.Control
        Me.Yenile.Image = CType(resources.GetObject("Yenile.Image"), System.Drawing.Image)
        Me.Yenile.Margin = New System.Windows.Forms.Padding(2)
        Me.Yenile.Name = "Yenile"
        Me.Yenile.Size = New System.Drawing.Size(72, 25)
        Me.Yenile.Text = "YENİLE"
        '
        'KargoYonlendirme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(896, 527)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.HareketPanel)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KargoYonlendirme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KARGO YÖNLENDİRME"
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
        Me.Panel1.ResumeLayout(False)
        Me.HareketPanel.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PARCA_ADET As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents FATURA_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TASIMA_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents KARGO_HACMI As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents AL_VERGID As System.Windows.Forms.TextBox
    Friend WithEvents AL_VERGIN As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents AL_ILCE As System.Windows.Forms.ComboBox
    Friend WithEvents AL_IL As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents AL_ADRES As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ODEME_TIPI As System.Windows.Forms.ComboBox
    Friend WithEvents KARGO_TIPI As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GN_VERGIN As System.Windows.Forms.TextBox
    Friend WithEvents GN_VERGID As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GN_ILCE As System.Windows.Forms.ComboBox
    Friend WithEvents GN_IL As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GN_ADRES As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GN_UNVANI As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CIKIS_BIRIM As System.Windows.Forms.TextBox
    Friend WithEvents ATF_NO As System.Windows.Forms.TextBox
    Friend WithEvents FATURA_NO As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents VADE_TARIHI As BellaZo.DateTimePicker
    Friend WithEvents ATF_TARIH As BellaZo.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents AL_UNVANI As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents VARIS_BIRIM As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents FATURA_SERI As System.Windows.Forms.TextBox
    Friend WithEvents ATF_SERI As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents Button2 As System.Windows.Forms.Button
    Private WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents HareketPanel As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents YONLENDIRME_NEDENI As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ISLEM_TARIHI As BellaZo.DateTimePicker
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents BIRIM_LISTESI As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents KDV_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ISKONTO_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Sorgulama As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FATURA_SAYISI As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AramaButtonu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Yenile As System.Windows.Forms.ToolStripMenuItem
End Class
