Partial Class GunlukKasaBulteni
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GunlukKasaBulteni))
        Me.DA_UA_ADET = New System.Windows.Forms.ComboBox()
        Me.DA_PO_ADET = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DA_NAKIT_TUTAR = New System.Windows.Forms.ComboBox()
        Me.DATH_TP_TUTAR = New System.Windows.Forms.ComboBox()
        Me.DATH_TP_ADET = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DATH_PO_TUTAR = New System.Windows.Forms.ComboBox()
        Me.DATH_UA_TUTAR = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DATH_UA_ADET = New System.Windows.Forms.ComboBox()
        Me.DATH_PO_ADET = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.DA_TP_TUTAR = New System.Windows.Forms.ComboBox()
        Me.DA_TP_ADET = New System.Windows.Forms.ComboBox()
        Me.DA_PO_TUTAR = New System.Windows.Forms.ComboBox()
        Me.DA_UA_TUTAR = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.YARDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Yazdir = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEKLEYIN = New System.Windows.Forms.ToolStripMenuItem()
        Me.BIRIM_LISTESI = New System.Windows.Forms.ToolStripComboBox()
        Me.Listele = New System.Windows.Forms.ToolStripMenuItem()
        Me.BITTIS_TARIH = New BellaZo.DateTimePicker()
        Me.BASLA_TARIH = New BellaZo.DateTimePicker()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GN_NAKIT_TUTAR = New System.Windows.Forms.ComboBox()
        Me.GNTH_TP_TUTAR = New System.Windows.Forms.ComboBox()
        Me.GNTH_TP_ADET = New System.Windows.Forms.ComboBox()
        Me.GNTH_PO_TUTAR = New System.Windows.Forms.ComboBox()
        Me.GNTH_UA_TUTAR = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GNTH_UA_ADET = New System.Windows.Forms.ComboBox()
        Me.GNTH_PO_ADET = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GN_TP_TUTAR = New System.Windows.Forms.ComboBox()
        Me.GN_TP_ADET = New System.Windows.Forms.ComboBox()
        Me.GN_PO_TUTAR = New System.Windows.Forms.ComboBox()
        Me.GN_UA_TUTAR = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GN_UA_ADET = New System.Windows.Forms.ComboBox()
        Me.GN_PO_ADET = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DE_NAKIT_TUTAR = New System.Windows.Forms.ComboBox()
        Me.DE_TP_TUTAR = New System.Windows.Forms.ComboBox()
        Me.DE_TP_ADET = New System.Windows.Forms.ComboBox()
        Me.DE_PO_TUTAR = New System.Windows.Forms.ComboBox()
        Me.DE_UA_TUTAR = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DE_UA_ADET = New System.Windows.Forms.ComboBox()
        Me.DE_PO_ADET = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GIRIS_TUTARI = New System.Windows.Forms.ComboBox()
        Me.CIKIS_ADET = New System.Windows.Forms.ComboBox()
        Me.GIRIS_ADET = New System.Windows.Forms.ComboBox()
        Me.TAHSILAT_ADET = New System.Windows.Forms.ComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.CIKIS_TUTARI = New System.Windows.Forms.ComboBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TAHSILAT_TUTAR = New System.Windows.Forms.ComboBox()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DA_UA_ADET
        '
        Me.DA_UA_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DA_UA_ADET.Enabled = False
        Me.DA_UA_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DA_UA_ADET.FormattingEnabled = True
        Me.DA_UA_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DA_UA_ADET.Location = New System.Drawing.Point(70, 60)
        Me.DA_UA_ADET.Name = "DA_UA_ADET"
        Me.DA_UA_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DA_UA_ADET.Size = New System.Drawing.Size(30, 21)
        Me.DA_UA_ADET.TabIndex = 1
        '
        'DA_PO_ADET
        '
        Me.DA_PO_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DA_PO_ADET.Enabled = False
        Me.DA_PO_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DA_PO_ADET.FormattingEnabled = True
        Me.DA_PO_ADET.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.DA_PO_ADET.Location = New System.Drawing.Point(70, 35)
        Me.DA_PO_ADET.Name = "DA_PO_ADET"
        Me.DA_PO_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DA_PO_ADET.Size = New System.Drawing.Size(30, 21)
        Me.DA_PO_ADET.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(5, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 21)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "Süspan Ü-A"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Linen
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.DA_NAKIT_TUTAR)
        Me.Panel2.Controls.Add(Me.DATH_TP_TUTAR)
        Me.Panel2.Controls.Add(Me.DATH_TP_ADET)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.DATH_PO_TUTAR)
        Me.Panel2.Controls.Add(Me.DATH_UA_TUTAR)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.DATH_UA_ADET)
        Me.Panel2.Controls.Add(Me.DATH_PO_ADET)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.DA_TP_TUTAR)
        Me.Panel2.Controls.Add(Me.DA_TP_ADET)
        Me.Panel2.Controls.Add(Me.DA_PO_TUTAR)
        Me.Panel2.Controls.Add(Me.DA_UA_TUTAR)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.DA_UA_ADET)
        Me.Panel2.Controls.Add(Me.DA_PO_ADET)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(13, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(367, 138)
        Me.Panel2.TabIndex = 139
        '
        'DA_NAKIT_TUTAR
        '
        Me.DA_NAKIT_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DA_NAKIT_TUTAR.Enabled = False
        Me.DA_NAKIT_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DA_NAKIT_TUTAR.FormatString = "N2"
        Me.DA_NAKIT_TUTAR.FormattingEnabled = True
        Me.DA_NAKIT_TUTAR.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DA_NAKIT_TUTAR.Location = New System.Drawing.Point(236, 114)
        Me.DA_NAKIT_TUTAR.Name = "DA_NAKIT_TUTAR"
        Me.DA_NAKIT_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DA_NAKIT_TUTAR.Size = New System.Drawing.Size(125, 21)
        Me.DA_NAKIT_TUTAR.TabIndex = 80
        '
        'DATH_TP_TUTAR
        '
        Me.DATH_TP_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DATH_TP_TUTAR.Enabled = False
        Me.DATH_TP_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DATH_TP_TUTAR.FormatString = "N2"
        Me.DATH_TP_TUTAR.FormattingEnabled = True
        Me.DATH_TP_TUTAR.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DATH_TP_TUTAR.Location = New System.Drawing.Point(267, 85)
        Me.DATH_TP_TUTAR.Name = "DATH_TP_TUTAR"
        Me.DATH_TP_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DATH_TP_TUTAR.Size = New System.Drawing.Size(94, 21)
        Me.DATH_TP_TUTAR.TabIndex = 89
        '
        'DATH_TP_ADET
        '
        Me.DATH_TP_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DATH_TP_ADET.Enabled = False
        Me.DATH_TP_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DATH_TP_ADET.FormattingEnabled = True
        Me.DATH_TP_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DATH_TP_ADET.Location = New System.Drawing.Point(236, 85)
        Me.DATH_TP_ADET.Name = "DATH_TP_ADET"
        Me.DATH_TP_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DATH_TP_ADET.Size = New System.Drawing.Size(30, 21)
        Me.DATH_TP_ADET.TabIndex = 88
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(-1, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(367, 27)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "         KASA NAKİT"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DATH_PO_TUTAR
        '
        Me.DATH_PO_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DATH_PO_TUTAR.Enabled = False
        Me.DATH_PO_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DATH_PO_TUTAR.FormatString = "N2"
        Me.DATH_PO_TUTAR.FormattingEnabled = True
        Me.DATH_PO_TUTAR.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.DATH_PO_TUTAR.Location = New System.Drawing.Point(267, 35)
        Me.DATH_PO_TUTAR.Name = "DATH_PO_TUTAR"
        Me.DATH_PO_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DATH_PO_TUTAR.Size = New System.Drawing.Size(94, 21)
        Me.DATH_PO_TUTAR.TabIndex = 87
        '
        'DATH_UA_TUTAR
        '
        Me.DATH_UA_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DATH_UA_TUTAR.Enabled = False
        Me.DATH_UA_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DATH_UA_TUTAR.FormatString = "N2"
        Me.DATH_UA_TUTAR.FormattingEnabled = True
        Me.DATH_UA_TUTAR.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DATH_UA_TUTAR.Location = New System.Drawing.Point(267, 60)
        Me.DATH_UA_TUTAR.Name = "DATH_UA_TUTAR"
        Me.DATH_UA_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DATH_UA_TUTAR.Size = New System.Drawing.Size(94, 21)
        Me.DATH_UA_TUTAR.TabIndex = 85
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(178, 84)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 21)
        Me.Label19.TabIndex = 86
        Me.Label19.Text = "Toplam"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DATH_UA_ADET
        '
        Me.DATH_UA_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DATH_UA_ADET.Enabled = False
        Me.DATH_UA_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DATH_UA_ADET.FormattingEnabled = True
        Me.DATH_UA_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DATH_UA_ADET.Location = New System.Drawing.Point(236, 60)
        Me.DATH_UA_ADET.Name = "DATH_UA_ADET"
        Me.DATH_UA_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DATH_UA_ADET.Size = New System.Drawing.Size(30, 21)
        Me.DATH_UA_ADET.TabIndex = 82
        '
        'DATH_PO_ADET
        '
        Me.DATH_PO_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DATH_PO_ADET.Enabled = False
        Me.DATH_PO_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DATH_PO_ADET.FormattingEnabled = True
        Me.DATH_PO_ADET.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.DATH_PO_ADET.Location = New System.Drawing.Point(236, 35)
        Me.DATH_PO_ADET.Name = "DATH_PO_ADET"
        Me.DATH_PO_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DATH_PO_ADET.Size = New System.Drawing.Size(30, 21)
        Me.DATH_PO_ADET.TabIndex = 81
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(178, 60)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 21)
        Me.Label20.TabIndex = 83
        Me.Label20.Text = "Tahsil Ü-A"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(178, 35)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 21)
        Me.Label21.TabIndex = 84
        Me.Label21.Text = "Tahsil P-Ö"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DA_TP_TUTAR
        '
        Me.DA_TP_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DA_TP_TUTAR.Enabled = False
        Me.DA_TP_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DA_TP_TUTAR.FormatString = "N2"
        Me.DA_TP_TUTAR.FormattingEnabled = True
        Me.DA_TP_TUTAR.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DA_TP_TUTAR.Location = New System.Drawing.Point(101, 85)
        Me.DA_TP_TUTAR.Name = "DA_TP_TUTAR"
        Me.DA_TP_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DA_TP_TUTAR.Size = New System.Drawing.Size(70, 21)
        Me.DA_TP_TUTAR.TabIndex = 79
        '
        'DA_TP_ADET
        '
        Me.DA_TP_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DA_TP_ADET.Enabled = False
        Me.DA_TP_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DA_TP_ADET.FormattingEnabled = True
        Me.DA_TP_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DA_TP_ADET.Location = New System.Drawing.Point(70, 85)
        Me.DA_TP_ADET.Name = "DA_TP_ADET"
        Me.DA_TP_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DA_TP_ADET.Size = New System.Drawing.Size(30, 21)
        Me.DA_TP_ADET.TabIndex = 78
        '
        'DA_PO_TUTAR
        '
        Me.DA_PO_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DA_PO_TUTAR.Enabled = False
        Me.DA_PO_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DA_PO_TUTAR.FormatString = "N2"
        Me.DA_PO_TUTAR.FormattingEnabled = True
        Me.DA_PO_TUTAR.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.DA_PO_TUTAR.Location = New System.Drawing.Point(101, 35)
        Me.DA_PO_TUTAR.Name = "DA_PO_TUTAR"
        Me.DA_PO_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DA_PO_TUTAR.Size = New System.Drawing.Size(70, 21)
        Me.DA_PO_TUTAR.TabIndex = 77
        '
        'DA_UA_TUTAR
        '
        Me.DA_UA_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DA_UA_TUTAR.Enabled = False
        Me.DA_UA_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DA_UA_TUTAR.FormatString = "N2"
        Me.DA_UA_TUTAR.FormattingEnabled = True
        Me.DA_UA_TUTAR.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DA_UA_TUTAR.Location = New System.Drawing.Point(101, 60)
        Me.DA_UA_TUTAR.Name = "DA_UA_TUTAR"
        Me.DA_UA_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DA_UA_TUTAR.Size = New System.Drawing.Size(70, 21)
        Me.DA_UA_TUTAR.TabIndex = 75
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(5, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 21)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Toplam"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Menu
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(-1, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(367, 30)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "ÖNCEKİ GÜNDEN ALINAN DEVİR DEĞERLERİ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 21)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Süspan P-Ö"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YARDIMToolStripMenuItem
        '
        Me.YARDIMToolStripMenuItem.Name = "YARDIMToolStripMenuItem"
        Me.YARDIMToolStripMenuItem.Size = New System.Drawing.Size(42, 25)
        Me.YARDIMToolStripMenuItem.Text = "ARA"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Yazdir, Me.BEKLEYIN, Me.BIRIM_LISTESI, Me.Listele})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1056, 33)
        Me.MenuStrip1.TabIndex = 183
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Yazdir
        '
        Me.Yazdir.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Yazdir.BackColor = System.Drawing.SystemColors.Control
        Me.Yazdir.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Yazdir.Image = CType(resources.GetObject("Yazdir.Image"), System.Drawing.Image)
        Me.Yazdir.Margin = New System.Windows.Forms.Padding(1, 1, 14, 1)
        Me.Yazdir.Name = "Yazdir"
        Me.Yazdir.Size = New System.Drawing.Size(74, 27)
        Me.Yazdir.Text = "YAZDIR"
        '
        'BEKLEYIN
        '
        Me.BEKLEYIN.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BEKLEYIN.ForeColor = System.Drawing.Color.Red
        Me.BEKLEYIN.Margin = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.BEKLEYIN.MergeIndex = 0
        Me.BEKLEYIN.Name = "BEKLEYIN"
        Me.BEKLEYIN.Size = New System.Drawing.Size(115, 29)
        Me.BEKLEYIN.Text = "LÜTFEN BEKLEYİN"
        '
        'BIRIM_LISTESI
        '
        Me.BIRIM_LISTESI.AutoSize = False
        Me.BIRIM_LISTESI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BIRIM_LISTESI.DropDownWidth = 200
        Me.BIRIM_LISTESI.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.BIRIM_LISTESI.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.BIRIM_LISTESI.Margin = New System.Windows.Forms.Padding(270, 2, 5, 2)
        Me.BIRIM_LISTESI.MergeIndex = 1
        Me.BIRIM_LISTESI.Name = "BIRIM_LISTESI"
        Me.BIRIM_LISTESI.Size = New System.Drawing.Size(250, 29)
        Me.BIRIM_LISTESI.Tag = ""
        '
        'Listele
        '
        Me.Listele.BackColor = System.Drawing.SystemColors.Control
        Me.Listele.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Listele.Image = CType(resources.GetObject("Listele.Image"), System.Drawing.Image)
        Me.Listele.Margin = New System.Windows.Forms.Padding(1)
        Me.Listele.Name = "Listele"
        Me.Listele.Size = New System.Drawing.Size(75, 27)
        Me.Listele.Text = "LISTELE"
        '
        'BITTIS_TARIH
        '
        Me.BITTIS_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BITTIS_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.BITTIS_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BITTIS_TARIH.Location = New System.Drawing.Point(143, 3)
        Me.BITTIS_TARIH.Name = "BITTIS_TARIH"
        Me.BITTIS_TARIH.Size = New System.Drawing.Size(127, 29)
        Me.BITTIS_TARIH.TabIndex = 186
        '
        'BASLA_TARIH
        '
        Me.BASLA_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BASLA_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.BASLA_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BASLA_TARIH.Location = New System.Drawing.Point(13, 3)
        Me.BASLA_TARIH.Name = "BASLA_TARIH"
        Me.BASLA_TARIH.Size = New System.Drawing.Size(127, 29)
        Me.BASLA_TARIH.TabIndex = 185
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Linen
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.GN_NAKIT_TUTAR)
        Me.Panel3.Controls.Add(Me.GNTH_TP_TUTAR)
        Me.Panel3.Controls.Add(Me.GNTH_TP_ADET)
        Me.Panel3.Controls.Add(Me.GNTH_PO_TUTAR)
        Me.Panel3.Controls.Add(Me.GNTH_UA_TUTAR)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.GNTH_UA_ADET)
        Me.Panel3.Controls.Add(Me.GNTH_PO_ADET)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.GN_TP_TUTAR)
        Me.Panel3.Controls.Add(Me.GN_TP_ADET)
        Me.Panel3.Controls.Add(Me.GN_PO_TUTAR)
        Me.Panel3.Controls.Add(Me.GN_UA_TUTAR)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.GN_UA_ADET)
        Me.Panel3.Controls.Add(Me.GN_PO_ADET)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Location = New System.Drawing.Point(387, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(367, 138)
        Me.Panel3.TabIndex = 187
        '
        'GN_NAKIT_TUTAR
        '
        Me.GN_NAKIT_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GN_NAKIT_TUTAR.Enabled = False
        Me.GN_NAKIT_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_NAKIT_TUTAR.Location = New System.Drawing.Point(252, 114)
        Me.GN_NAKIT_TUTAR.Name = "GN_NAKIT_TUTAR"
        Me.GN_NAKIT_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GN_NAKIT_TUTAR.Size = New System.Drawing.Size(110, 21)
        Me.GN_NAKIT_TUTAR.TabIndex = 80
        '
        'GNTH_TP_TUTAR
        '
        Me.GNTH_TP_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GNTH_TP_TUTAR.Enabled = False
        Me.GNTH_TP_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GNTH_TP_TUTAR.FormatString = "N2"
        Me.GNTH_TP_TUTAR.FormattingEnabled = True
        Me.GNTH_TP_TUTAR.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.GNTH_TP_TUTAR.Location = New System.Drawing.Point(283, 85)
        Me.GNTH_TP_TUTAR.Name = "GNTH_TP_TUTAR"
        Me.GNTH_TP_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GNTH_TP_TUTAR.Size = New System.Drawing.Size(79, 21)
        Me.GNTH_TP_TUTAR.TabIndex = 98
        '
        'GNTH_TP_ADET
        '
        Me.GNTH_TP_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GNTH_TP_ADET.Enabled = False
        Me.GNTH_TP_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GNTH_TP_ADET.FormattingEnabled = True
        Me.GNTH_TP_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.GNTH_TP_ADET.Location = New System.Drawing.Point(252, 85)
        Me.GNTH_TP_ADET.Name = "GNTH_TP_ADET"
        Me.GNTH_TP_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GNTH_TP_ADET.Size = New System.Drawing.Size(30, 21)
        Me.GNTH_TP_ADET.TabIndex = 97
        '
        'GNTH_PO_TUTAR
        '
        Me.GNTH_PO_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GNTH_PO_TUTAR.Enabled = False
        Me.GNTH_PO_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GNTH_PO_TUTAR.FormatString = "N2"
        Me.GNTH_PO_TUTAR.FormattingEnabled = True
        Me.GNTH_PO_TUTAR.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.GNTH_PO_TUTAR.Location = New System.Drawing.Point(283, 35)
        Me.GNTH_PO_TUTAR.Name = "GNTH_PO_TUTAR"
        Me.GNTH_PO_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GNTH_PO_TUTAR.Size = New System.Drawing.Size(79, 21)
        Me.GNTH_PO_TUTAR.TabIndex = 96
        '
        'GNTH_UA_TUTAR
        '
        Me.GNTH_UA_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GNTH_UA_TUTAR.Enabled = False
        Me.GNTH_UA_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GNTH_UA_TUTAR.FormatString = "N2"
        Me.GNTH_UA_TUTAR.FormattingEnabled = True
        Me.GNTH_UA_TUTAR.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.GNTH_UA_TUTAR.Location = New System.Drawing.Point(283, 60)
        Me.GNTH_UA_TUTAR.Name = "GNTH_UA_TUTAR"
        Me.GNTH_UA_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GNTH_UA_TUTAR.Size = New System.Drawing.Size(79, 21)
        Me.GNTH_UA_TUTAR.TabIndex = 94
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(187, 84)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 21)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "Toplam"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GNTH_UA_ADET
        '
        Me.GNTH_UA_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GNTH_UA_ADET.Enabled = False
        Me.GNTH_UA_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GNTH_UA_ADET.FormattingEnabled = True
        Me.GNTH_UA_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.GNTH_UA_ADET.Location = New System.Drawing.Point(252, 60)
        Me.GNTH_UA_ADET.Name = "GNTH_UA_ADET"
        Me.GNTH_UA_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GNTH_UA_ADET.Size = New System.Drawing.Size(30, 21)
        Me.GNTH_UA_ADET.TabIndex = 91
        '
        'GNTH_PO_ADET
        '
        Me.GNTH_PO_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GNTH_PO_ADET.Enabled = False
        Me.GNTH_PO_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GNTH_PO_ADET.FormattingEnabled = True
        Me.GNTH_PO_ADET.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.GNTH_PO_ADET.Location = New System.Drawing.Point(252, 35)
        Me.GNTH_PO_ADET.Name = "GNTH_PO_ADET"
        Me.GNTH_PO_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GNTH_PO_ADET.Size = New System.Drawing.Size(30, 21)
        Me.GNTH_PO_ADET.TabIndex = 90
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(187, 60)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 21)
        Me.Label23.TabIndex = 92
        Me.Label23.Text = "Tahsil Ü-A"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(187, 35)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 21)
        Me.Label24.TabIndex = 93
        Me.Label24.Text = "Tahsil P-Ö"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_TP_TUTAR
        '
        Me.GN_TP_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GN_TP_TUTAR.Enabled = False
        Me.GN_TP_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_TP_TUTAR.FormattingEnabled = True
        Me.GN_TP_TUTAR.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.GN_TP_TUTAR.Location = New System.Drawing.Point(101, 85)
        Me.GN_TP_TUTAR.Name = "GN_TP_TUTAR"
        Me.GN_TP_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GN_TP_TUTAR.Size = New System.Drawing.Size(80, 21)
        Me.GN_TP_TUTAR.TabIndex = 79
        '
        'GN_TP_ADET
        '
        Me.GN_TP_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GN_TP_ADET.Enabled = False
        Me.GN_TP_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_TP_ADET.FormattingEnabled = True
        Me.GN_TP_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.GN_TP_ADET.Location = New System.Drawing.Point(70, 85)
        Me.GN_TP_ADET.Name = "GN_TP_ADET"
        Me.GN_TP_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GN_TP_ADET.Size = New System.Drawing.Size(30, 21)
        Me.GN_TP_ADET.TabIndex = 78
        '
        'GN_PO_TUTAR
        '
        Me.GN_PO_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GN_PO_TUTAR.Enabled = False
        Me.GN_PO_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_PO_TUTAR.FormattingEnabled = True
        Me.GN_PO_TUTAR.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.GN_PO_TUTAR.Location = New System.Drawing.Point(101, 35)
        Me.GN_PO_TUTAR.Name = "GN_PO_TUTAR"
        Me.GN_PO_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GN_PO_TUTAR.Size = New System.Drawing.Size(80, 21)
        Me.GN_PO_TUTAR.TabIndex = 77
        '
        'GN_UA_TUTAR
        '
        Me.GN_UA_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GN_UA_TUTAR.Enabled = False
        Me.GN_UA_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_UA_TUTAR.FormattingEnabled = True
        Me.GN_UA_TUTAR.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.GN_UA_TUTAR.Location = New System.Drawing.Point(101, 60)
        Me.GN_UA_TUTAR.Name = "GN_UA_TUTAR"
        Me.GN_UA_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GN_UA_TUTAR.Size = New System.Drawing.Size(80, 21)
        Me.GN_UA_TUTAR.TabIndex = 75
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(5, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 21)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "Toplam"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Menu
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(-1, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(367, 29)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "GÜN İÇİNDE OLUŞAN KASA DURUMU"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GN_UA_ADET
        '
        Me.GN_UA_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GN_UA_ADET.Enabled = False
        Me.GN_UA_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_UA_ADET.FormattingEnabled = True
        Me.GN_UA_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.GN_UA_ADET.Location = New System.Drawing.Point(70, 60)
        Me.GN_UA_ADET.Name = "GN_UA_ADET"
        Me.GN_UA_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GN_UA_ADET.Size = New System.Drawing.Size(30, 21)
        Me.GN_UA_ADET.TabIndex = 1
        '
        'GN_PO_ADET
        '
        Me.GN_PO_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GN_PO_ADET.Enabled = False
        Me.GN_PO_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_PO_ADET.FormattingEnabled = True
        Me.GN_PO_ADET.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.GN_PO_ADET.Location = New System.Drawing.Point(70, 35)
        Me.GN_PO_ADET.Name = "GN_PO_ADET"
        Me.GN_PO_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GN_PO_ADET.Size = New System.Drawing.Size(30, 21)
        Me.GN_PO_ADET.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(5, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 21)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "Günlük Ü-A"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(5, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 21)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "Günlük P-Ö"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label25.Location = New System.Drawing.Point(-2, 111)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(368, 27)
        Me.Label25.TabIndex = 99
        Me.Label25.Text = "                   KASA NAKİT"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Linen
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.DE_NAKIT_TUTAR)
        Me.Panel5.Controls.Add(Me.DE_TP_TUTAR)
        Me.Panel5.Controls.Add(Me.DE_TP_ADET)
        Me.Panel5.Controls.Add(Me.DE_PO_TUTAR)
        Me.Panel5.Controls.Add(Me.DE_UA_TUTAR)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.DE_UA_ADET)
        Me.Panel5.Controls.Add(Me.DE_PO_ADET)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Location = New System.Drawing.Point(761, 36)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(283, 138)
        Me.Panel5.TabIndex = 188
        '
        'DE_NAKIT_TUTAR
        '
        Me.DE_NAKIT_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DE_NAKIT_TUTAR.Enabled = False
        Me.DE_NAKIT_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DE_NAKIT_TUTAR.Location = New System.Drawing.Point(123, 114)
        Me.DE_NAKIT_TUTAR.Name = "DE_NAKIT_TUTAR"
        Me.DE_NAKIT_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DE_NAKIT_TUTAR.Size = New System.Drawing.Size(152, 21)
        Me.DE_NAKIT_TUTAR.TabIndex = 80
        '
        'DE_TP_TUTAR
        '
        Me.DE_TP_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DE_TP_TUTAR.Enabled = False
        Me.DE_TP_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DE_TP_TUTAR.FormattingEnabled = True
        Me.DE_TP_TUTAR.Location = New System.Drawing.Point(156, 85)
        Me.DE_TP_TUTAR.Name = "DE_TP_TUTAR"
        Me.DE_TP_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DE_TP_TUTAR.Size = New System.Drawing.Size(118, 21)
        Me.DE_TP_TUTAR.TabIndex = 79
        '
        'DE_TP_ADET
        '
        Me.DE_TP_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DE_TP_ADET.Enabled = False
        Me.DE_TP_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DE_TP_ADET.FormattingEnabled = True
        Me.DE_TP_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DE_TP_ADET.Location = New System.Drawing.Point(123, 85)
        Me.DE_TP_ADET.Name = "DE_TP_ADET"
        Me.DE_TP_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DE_TP_ADET.Size = New System.Drawing.Size(32, 21)
        Me.DE_TP_ADET.TabIndex = 78
        '
        'DE_PO_TUTAR
        '
        Me.DE_PO_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DE_PO_TUTAR.Enabled = False
        Me.DE_PO_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DE_PO_TUTAR.FormattingEnabled = True
        Me.DE_PO_TUTAR.Location = New System.Drawing.Point(156, 35)
        Me.DE_PO_TUTAR.Name = "DE_PO_TUTAR"
        Me.DE_PO_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DE_PO_TUTAR.Size = New System.Drawing.Size(118, 21)
        Me.DE_PO_TUTAR.TabIndex = 77
        '
        'DE_UA_TUTAR
        '
        Me.DE_UA_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DE_UA_TUTAR.Enabled = False
        Me.DE_UA_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DE_UA_TUTAR.FormattingEnabled = True
        Me.DE_UA_TUTAR.Location = New System.Drawing.Point(156, 60)
        Me.DE_UA_TUTAR.Name = "DE_UA_TUTAR"
        Me.DE_UA_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DE_UA_TUTAR.Size = New System.Drawing.Size(118, 21)
        Me.DE_UA_TUTAR.TabIndex = 75
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(10, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(109, 21)
        Me.Label12.TabIndex = 76
        Me.Label12.Text = "Toplam"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Menu
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(-1, 1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(283, 30)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "SONRAKİ GÜNE DEVİR EDECEK DEĞERLER"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DE_UA_ADET
        '
        Me.DE_UA_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DE_UA_ADET.Enabled = False
        Me.DE_UA_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DE_UA_ADET.FormattingEnabled = True
        Me.DE_UA_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.DE_UA_ADET.Location = New System.Drawing.Point(123, 60)
        Me.DE_UA_ADET.Name = "DE_UA_ADET"
        Me.DE_UA_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DE_UA_ADET.Size = New System.Drawing.Size(32, 21)
        Me.DE_UA_ADET.TabIndex = 1
        '
        'DE_PO_ADET
        '
        Me.DE_PO_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DE_PO_ADET.Enabled = False
        Me.DE_PO_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DE_PO_ADET.FormattingEnabled = True
        Me.DE_PO_ADET.Items.AddRange(New Object() {"KARGO", "DOSYA"})
        Me.DE_PO_ADET.Location = New System.Drawing.Point(123, 35)
        Me.DE_PO_ADET.Name = "DE_PO_ADET"
        Me.DE_PO_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DE_PO_ADET.Size = New System.Drawing.Size(32, 21)
        Me.DE_PO_ADET.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(10, 60)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 21)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "Süspan Fatura Ü-A"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(10, 35)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(109, 21)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "Süspan Fatura P-Ö"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(-1, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(283, 27)
        Me.Label6.TabIndex = 100
        Me.Label6.Text = "               KASA NAKİT"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView2.ColumnHeadersHeight = 20
        Me.DataGridView2.Location = New System.Drawing.Point(13, 216)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 25
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DataGridView2.RowTemplate.Height = 15
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(509, 120)
        Me.DataGridView2.TabIndex = 189
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(13, 181)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(509, 30)
        Me.Label16.TabIndex = 191
        Me.Label16.Text = "KASA NAKİT ÇIKIŞLARIN DETAYI"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(528, 181)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(516, 30)
        Me.Label17.TabIndex = 192
        Me.Label17.Text = "KASA NAKİT GİRİŞLERİN DETAYI"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(13, 340)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(1031, 32)
        Me.Label18.TabIndex = 193
        Me.Label18.Text = "GÜN İÇİNDE TAHSİL EDİLMİŞ FATURALARIN DETAYI"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GIRIS_TUTARI
        '
        Me.GIRIS_TUTARI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GIRIS_TUTARI.Enabled = False
        Me.GIRIS_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GIRIS_TUTARI.FormattingEnabled = True
        Me.GIRIS_TUTARI.Location = New System.Drawing.Point(918, 185)
        Me.GIRIS_TUTARI.Name = "GIRIS_TUTARI"
        Me.GIRIS_TUTARI.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GIRIS_TUTARI.Size = New System.Drawing.Size(120, 21)
        Me.GIRIS_TUTARI.TabIndex = 195
        '
        'CIKIS_ADET
        '
        Me.CIKIS_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CIKIS_ADET.Enabled = False
        Me.CIKIS_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CIKIS_ADET.FormattingEnabled = True
        Me.CIKIS_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.CIKIS_ADET.Location = New System.Drawing.Point(365, 185)
        Me.CIKIS_ADET.Name = "CIKIS_ADET"
        Me.CIKIS_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CIKIS_ADET.Size = New System.Drawing.Size(37, 21)
        Me.CIKIS_ADET.TabIndex = 197
        '
        'GIRIS_ADET
        '
        Me.GIRIS_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GIRIS_ADET.Enabled = False
        Me.GIRIS_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GIRIS_ADET.FormattingEnabled = True
        Me.GIRIS_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.GIRIS_ADET.Location = New System.Drawing.Point(885, 185)
        Me.GIRIS_ADET.Name = "GIRIS_ADET"
        Me.GIRIS_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GIRIS_ADET.Size = New System.Drawing.Size(32, 21)
        Me.GIRIS_ADET.TabIndex = 198
        '
        'TAHSILAT_ADET
        '
        Me.TAHSILAT_ADET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TAHSILAT_ADET.Enabled = False
        Me.TAHSILAT_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TAHSILAT_ADET.FormattingEnabled = True
        Me.TAHSILAT_ADET.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.TAHSILAT_ADET.Location = New System.Drawing.Point(885, 345)
        Me.TAHSILAT_ADET.Name = "TAHSILAT_ADET"
        Me.TAHSILAT_ADET.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TAHSILAT_ADET.Size = New System.Drawing.Size(32, 21)
        Me.TAHSILAT_ADET.TabIndex = 199
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 594)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1056, 12)
        Me.StatusStrip1.TabIndex = 200
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView3.ColumnHeadersHeight = 20
        Me.DataGridView3.Location = New System.Drawing.Point(528, 216)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.RowHeadersWidth = 25
        Me.DataGridView3.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DataGridView3.RowTemplate.Height = 15
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(516, 120)
        Me.DataGridView3.TabIndex = 201
        '
        'CIKIS_TUTARI
        '
        Me.CIKIS_TUTARI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CIKIS_TUTARI.Enabled = False
        Me.CIKIS_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CIKIS_TUTARI.FormatString = "N2"
        Me.CIKIS_TUTARI.FormattingEnabled = True
        Me.CIKIS_TUTARI.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.CIKIS_TUTARI.Location = New System.Drawing.Point(403, 185)
        Me.CIKIS_TUTARI.Name = "CIKIS_TUTARI"
        Me.CIKIS_TUTARI.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CIKIS_TUTARI.Size = New System.Drawing.Size(114, 21)
        Me.CIKIS_TUTARI.TabIndex = 202
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.Location = New System.Drawing.Point(13, 375)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DataGridView1.RowTemplate.Height = 15
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1031, 216)
        Me.DataGridView1.TabIndex = 204
        '
        'TAHSILAT_TUTAR
        '
        Me.TAHSILAT_TUTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TAHSILAT_TUTAR.Enabled = False
        Me.TAHSILAT_TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TAHSILAT_TUTAR.FormattingEnabled = True
        Me.TAHSILAT_TUTAR.Items.AddRange(New Object() {"PEŞİN ÖDEME", "ÜCRET ALICIDAN"})
        Me.TAHSILAT_TUTAR.Location = New System.Drawing.Point(918, 345)
        Me.TAHSILAT_TUTAR.Name = "TAHSILAT_TUTAR"
        Me.TAHSILAT_TUTAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TAHSILAT_TUTAR.Size = New System.Drawing.Size(120, 21)
        Me.TAHSILAT_TUTAR.TabIndex = 205
        '
        'GunlukKasaBulteni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1056, 606)
        Me.Controls.Add(Me.TAHSILAT_TUTAR)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.CIKIS_TUTARI)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TAHSILAT_ADET)
        Me.Controls.Add(Me.GIRIS_ADET)
        Me.Controls.Add(Me.CIKIS_ADET)
        Me.Controls.Add(Me.GIRIS_TUTARI)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.BITTIS_TARIH)
        Me.Controls.Add(Me.BASLA_TARIH)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GunlukKasaBulteni"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GÜNLÜK KASA BÜLTENİ"
        Me.Panel2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
