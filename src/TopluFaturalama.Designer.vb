<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TopluFaturalama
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TopluFaturalama))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PARCA_ADET = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.KARGO_HACMI = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.MUSTERI_REF = New System.Windows.Forms.TextBox()
        Me.GN_ILCE = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GN_IL = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.GN_VERGID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GN_VERGIN = New System.Windows.Forms.TextBox()
        Me.GN_ADRES = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GN_UNVANI = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FATURA_NO = New System.Windows.Forms.TextBox()
        Me.VADE_TARIHI = New BellaZo.DateTimePicker()
        Me.FATURA_TARIHI = New BellaZo.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EKLENEN_ADET = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FATURA_SERI = New System.Windows.Forms.TextBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.YARDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FATURA_SAYISI = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AramaButtonu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MATRAH_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SIGORTA_PRIMI = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.FATURA_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KDV_TUTARI = New System.Windows.Forms.TextBox()
        Me.ISKONTO_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TASIMA_TUTARI = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.KARGO_CIKAR = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.KARGO_SEC = New System.Windows.Forms.CheckBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SECIM = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.SECIM2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.BITTIS_TARIH = New BellaZo.DateTimePicker()
        Me.BASLA_TARIH = New BellaZo.DateTimePicker()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'PARCA_ADET
        '
        Me.PARCA_ADET.Enabled = False
        Me.PARCA_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PARCA_ADET.Location = New System.Drawing.Point(116, 55)
        Me.PARCA_ADET.MaxLength = 4
        Me.PARCA_ADET.Multiline = True
        Me.PARCA_ADET.Name = "PARCA_ADET"
        Me.PARCA_ADET.Size = New System.Drawing.Size(85, 21)
        Me.PARCA_ADET.TabIndex = 29
        Me.PARCA_ADET.Text = "0"
        Me.PARCA_ADET.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 21)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "Parça Adedi / Desi"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KARGO_HACMI
        '
        Me.KARGO_HACMI.Enabled = False
        Me.KARGO_HACMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KARGO_HACMI.Location = New System.Drawing.Point(205, 55)
        Me.KARGO_HACMI.MaxLength = 6
        Me.KARGO_HACMI.Name = "KARGO_HACMI"
        Me.KARGO_HACMI.Size = New System.Drawing.Size(85, 20)
        Me.KARGO_HACMI.TabIndex = 30
        Me.KARGO_HACMI.Text = "0"
        Me.KARGO_HACMI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 21)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Fatura Seri / No"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FloralWhite
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button13)
        Me.Panel4.Controls.Add(Me.MUSTERI_REF)
        Me.Panel4.Controls.Add(Me.GN_ILCE)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.GN_IL)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.GN_ADRES)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.GN_UNVANI)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Location = New System.Drawing.Point(12, 34)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(443, 127)
        Me.Panel4.TabIndex = 150
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Red
        Me.Button13.Location = New System.Drawing.Point(415, 8)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(19, 22)
        Me.Button13.TabIndex = 234
        Me.Button13.Text = "*"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'MUSTERI_REF
        '
        Me.MUSTERI_REF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MUSTERI_REF.Location = New System.Drawing.Point(7, 50)
        Me.MUSTERI_REF.MaxLength = 15
        Me.MUSTERI_REF.Name = "MUSTERI_REF"
        Me.MUSTERI_REF.Size = New System.Drawing.Size(88, 20)
        Me.MUSTERI_REF.TabIndex = 233
        Me.MUSTERI_REF.Visible = False
        '
        'GN_ILCE
        '
        Me.GN_ILCE.Enabled = False
        Me.GN_ILCE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_ILCE.Location = New System.Drawing.Point(98, 75)
        Me.GN_ILCE.MaxLength = 20
        Me.GN_ILCE.Name = "GN_ILCE"
        Me.GN_ILCE.Size = New System.Drawing.Size(124, 20)
        Me.GN_ILCE.TabIndex = 76
        Me.GN_ILCE.Text = "MERKEZ"
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(231, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 20)
        Me.Label12.TabIndex = 79
        Me.Label12.Text = "Şehir"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 20)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "İlçe Semt"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_IL
        '
        Me.GN_IL.Enabled = False
        Me.GN_IL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_IL.Location = New System.Drawing.Point(314, 75)
        Me.GN_IL.MaxLength = 15
        Me.GN_IL.Name = "GN_IL"
        Me.GN_IL.Size = New System.Drawing.Size(120, 20)
        Me.GN_IL.TabIndex = 77
        Me.GN_IL.Text = "12345678901"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel5.Controls.Add(Me.GN_VERGID)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.GN_VERGIN)
        Me.Panel5.Location = New System.Drawing.Point(-1, 99)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(443, 27)
        Me.Panel5.TabIndex = 75
        '
        'GN_VERGID
        '
        Me.GN_VERGID.Enabled = False
        Me.GN_VERGID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_VERGID.Location = New System.Drawing.Point(99, 3)
        Me.GN_VERGID.MaxLength = 20
        Me.GN_VERGID.Name = "GN_VERGID"
        Me.GN_VERGID.Size = New System.Drawing.Size(124, 20)
        Me.GN_VERGID.TabIndex = 14
        Me.GN_VERGID.Text = "MERKEZ"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(232, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Vergi Dairesi"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 20)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Vergi Dairesi"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GN_VERGIN
        '
        Me.GN_VERGIN.Enabled = False
        Me.GN_VERGIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_VERGIN.Location = New System.Drawing.Point(315, 3)
        Me.GN_VERGIN.MaxLength = 15
        Me.GN_VERGIN.Name = "GN_VERGIN"
        Me.GN_VERGIN.Size = New System.Drawing.Size(120, 20)
        Me.GN_VERGIN.TabIndex = 15
        Me.GN_VERGIN.Text = "12345678901"
        '
        'GN_ADRES
        '
        Me.GN_ADRES.Enabled = False
        Me.GN_ADRES.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_ADRES.Location = New System.Drawing.Point(98, 31)
        Me.GN_ADRES.Multiline = True
        Me.GN_ADRES.Name = "GN_ADRES"
        Me.GN_ADRES.Size = New System.Drawing.Size(336, 42)
        Me.GN_ADRES.TabIndex = 11
        Me.GN_ADRES.Text = "ÖRNEK MAHALLESİ 1. SOKAK NO: 1"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 42)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Açık Adres"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GN_UNVANI
        '
        Me.GN_UNVANI.Enabled = False
        Me.GN_UNVANI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GN_UNVANI.Location = New System.Drawing.Point(98, 8)
        Me.GN_UNVANI.Name = "GN_UNVANI"
        Me.GN_UNVANI.Size = New System.Drawing.Size(336, 20)
        Me.GN_UNVANI.TabIndex = 10
        Me.GN_UNVANI.Text = "WELVIREX YAZILIM LTD. ŞTİ."
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 20)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Müşteri Ünvanı"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FATURA_NO
        '
        Me.FATURA_NO.Enabled = False
        Me.FATURA_NO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FATURA_NO.Location = New System.Drawing.Point(205, 32)
        Me.FATURA_NO.MaxLength = 10
        Me.FATURA_NO.Name = "FATURA_NO"
        Me.FATURA_NO.Size = New System.Drawing.Size(85, 21)
        Me.FATURA_NO.TabIndex = 4
        '
        'VADE_TARIHI
        '
        Me.VADE_TARIHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.VADE_TARIHI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.VADE_TARIHI.Location = New System.Drawing.Point(205, 8)
        Me.VADE_TARIHI.Name = "VADE_TARIHI"
        Me.VADE_TARIHI.Size = New System.Drawing.Size(85, 21)
        Me.VADE_TARIHI.TabIndex = 9
        '
        'FATURA_TARIHI
        '
        Me.FATURA_TARIHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FATURA_TARIHI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FATURA_TARIHI.Location = New System.Drawing.Point(116, 8)
        Me.FATURA_TARIHI.Name = "FATURA_TARIHI"
        Me.FATURA_TARIHI.Size = New System.Drawing.Size(85, 21)
        Me.FATURA_TARIHI.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 21)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Fatura Tarihi / Vade"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FloralWhite
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Controls.Add(Me.FATURA_SERI)
        Me.Panel6.Controls.Add(Me.VADE_TARIHI)
        Me.Panel6.Controls.Add(Me.KARGO_HACMI)
        Me.Panel6.Controls.Add(Me.FATURA_TARIHI)
        Me.Panel6.Controls.Add(Me.FATURA_NO)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.PARCA_ADET)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Location = New System.Drawing.Point(461, 34)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(302, 127)
        Me.Panel6.TabIndex = 145
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Panel2.Controls.Add(Me.EKLENEN_ADET)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(-1, 99)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(302, 27)
        Me.Panel2.TabIndex = 74
        '
        'EKLENEN_ADET
        '
        Me.EKLENEN_ADET.Enabled = False
        Me.EKLENEN_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.EKLENEN_ADET.Location = New System.Drawing.Point(206, 4)
        Me.EKLENEN_ADET.MaxLength = 4
        Me.EKLENEN_ADET.Multiline = True
        Me.EKLENEN_ADET.Name = "EKLENEN_ADET"
        Me.EKLENEN_ADET.Size = New System.Drawing.Size(85, 21)
        Me.EKLENEN_ADET.TabIndex = 64
        Me.EKLENEN_ADET.Text = "0"
        Me.EKLENEN_ADET.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(191, 21)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "EKLENEN ATF ADET"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FATURA_SERI
        '
        Me.FATURA_SERI.Enabled = False
        Me.FATURA_SERI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FATURA_SERI.Location = New System.Drawing.Point(116, 32)
        Me.FATURA_SERI.MaxLength = 5
        Me.FATURA_SERI.Name = "FATURA_SERI"
        Me.FATURA_SERI.Size = New System.Drawing.Size(85, 21)
        Me.FATURA_SERI.TabIndex = 73
        '
        'YARDIMToolStripMenuItem
        '
        Me.YARDIMToolStripMenuItem.Name = "YARDIMToolStripMenuItem"
        Me.YARDIMToolStripMenuItem.Size = New System.Drawing.Size(42, 25)
        Me.YARDIMToolStripMenuItem.Text = "ARA"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FATURA_SAYISI, Me.ToolStripMenuItem4, Me.AramaButtonu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1094, 33)
        Me.MenuStrip1.TabIndex = 183
        Me.MenuStrip1.Text = "MenuStrip1"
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
        'AramaButtonu
        '
        Me.AramaButtonu.BackColor = System.Drawing.SystemColors.Control
        Me.AramaButtonu.Image = CType(resources.GetObject("AramaButtonu.Image"), System.Drawing.Image)
        Me.AramaButtonu.Margin = New System.Windows.Forms.Padding(210, 2, 2, 2)
        Me.AramaButtonu.Name = "AramaButtonu"
        Me.AramaButtonu.Size = New System.Drawing.Size(75, 25)
        Me.AramaButtonu.Text = "LISTELE"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FloralWhite
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.MATRAH_TUTARI)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.SIGORTA_PRIMI)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.KDV_TUTARI)
        Me.Panel1.Controls.Add(Me.ISKONTO_TUTARI)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TASIMA_TUTARI)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(769, 34)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(315, 127)
        Me.Panel1.TabIndex = 184
        '
        'MATRAH_TUTARI
        '
        Me.MATRAH_TUTARI.Enabled = False
        Me.MATRAH_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MATRAH_TUTARI.Location = New System.Drawing.Point(138, 75)
        Me.MATRAH_TUTARI.MaxLength = 6
        Me.MATRAH_TUTARI.Name = "MATRAH_TUTARI"
        Me.MATRAH_TUTARI.Size = New System.Drawing.Size(166, 20)
        Me.MATRAH_TUTARI.TabIndex = 78
        Me.MATRAH_TUTARI.Text = "0"
        Me.MATRAH_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(124, 21)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "Matrah Tutarı"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SIGORTA_PRIMI
        '
        Me.SIGORTA_PRIMI.Enabled = False
        Me.SIGORTA_PRIMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SIGORTA_PRIMI.Location = New System.Drawing.Point(138, 31)
        Me.SIGORTA_PRIMI.MaxLength = 6
        Me.SIGORTA_PRIMI.Name = "SIGORTA_PRIMI"
        Me.SIGORTA_PRIMI.Size = New System.Drawing.Size(75, 20)
        Me.SIGORTA_PRIMI.TabIndex = 76
        Me.SIGORTA_PRIMI.Text = "0"
        Me.SIGORTA_PRIMI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Panel3.Controls.Add(Me.FATURA_TUTARI)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Location = New System.Drawing.Point(-1, 99)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(315, 27)
        Me.Panel3.TabIndex = 75
        '
        'FATURA_TUTARI
        '
        Me.FATURA_TUTARI.Enabled = False
        Me.FATURA_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATURA_TUTARI.Location = New System.Drawing.Point(139, 4)
        Me.FATURA_TUTARI.MaxLength = 4
        Me.FATURA_TUTARI.Multiline = True
        Me.FATURA_TUTARI.Name = "FATURA_TUTARI"
        Me.FATURA_TUTARI.Size = New System.Drawing.Size(166, 21)
        Me.FATURA_TUTARI.TabIndex = 64
        Me.FATURA_TUTARI.Text = "0"
        Me.FATURA_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(9, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(124, 21)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "FATURA NET TUTARI"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KDV_TUTARI
        '
        Me.KDV_TUTARI.Enabled = False
        Me.KDV_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KDV_TUTARI.Location = New System.Drawing.Point(138, 53)
        Me.KDV_TUTARI.MaxLength = 6
        Me.KDV_TUTARI.Name = "KDV_TUTARI"
        Me.KDV_TUTARI.Size = New System.Drawing.Size(166, 20)
        Me.KDV_TUTARI.TabIndex = 72
        Me.KDV_TUTARI.Text = "0"
        Me.KDV_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ISKONTO_TUTARI
        '
        Me.ISKONTO_TUTARI.Enabled = False
        Me.ISKONTO_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ISKONTO_TUTARI.Location = New System.Drawing.Point(219, 31)
        Me.ISKONTO_TUTARI.MaxLength = 6
        Me.ISKONTO_TUTARI.Name = "ISKONTO_TUTARI"
        Me.ISKONTO_TUTARI.Size = New System.Drawing.Size(85, 20)
        Me.ISKONTO_TUTARI.TabIndex = 30
        Me.ISKONTO_TUTARI.Text = "0"
        Me.ISKONTO_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 21)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Genel Toplam"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TASIMA_TUTARI
        '
        Me.TASIMA_TUTARI.Enabled = False
        Me.TASIMA_TUTARI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TASIMA_TUTARI.Location = New System.Drawing.Point(138, 8)
        Me.TASIMA_TUTARI.MaxLength = 4
        Me.TASIMA_TUTARI.Multiline = True
        Me.TASIMA_TUTARI.Name = "TASIMA_TUTARI"
        Me.TASIMA_TUTARI.Size = New System.Drawing.Size(166, 21)
        Me.TASIMA_TUTARI.TabIndex = 29
        Me.TASIMA_TUTARI.Text = "0"
        Me.TASIMA_TUTARI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 21)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Sigorta Primi / İskonto"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 21)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "K.D.V Tutarı"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KARGO_CIKAR
        '
        Me.KARGO_CIKAR.AutoSize = True
        Me.KARGO_CIKAR.Location = New System.Drawing.Point(7, 245)
        Me.KARGO_CIKAR.Name = "KARGO_CIKAR"
        Me.KARGO_CIKAR.Size = New System.Drawing.Size(15, 14)
        Me.KARGO_CIKAR.TabIndex = 232
        Me.KARGO_CIKAR.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button5.Location = New System.Drawing.Point(805, 206)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(267, 30)
        Me.Button5.TabIndex = 230
        Me.Button5.Text = "SEÇİLEN ATF LERİ TOPLU FATURADAN ÇIKART"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button4.Location = New System.Drawing.Point(0, 206)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(247, 30)
        Me.Button4.TabIndex = 229
        Me.Button4.Text = "SEÇİLEN ATF LERİ TOPLU FATURAYA EKLE"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'KARGO_SEC
        '
        Me.KARGO_SEC.AutoSize = True
        Me.KARGO_SEC.Location = New System.Drawing.Point(7, 6)
        Me.KARGO_SEC.Name = "KARGO_SEC"
        Me.KARGO_SEC.Size = New System.Drawing.Size(15, 14)
        Me.KARGO_SEC.TabIndex = 228
        Me.KARGO_SEC.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Button8)
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.Button3)
        Me.Panel7.Location = New System.Drawing.Point(12, 619)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1072, 38)
        Me.Panel7.TabIndex = 226
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(643, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 30)
        Me.Button8.TabIndex = 175
        Me.Button8.Text = "TEMİZLE"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(729, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(186, 30)
        Me.Button1.TabIndex = 174
        Me.Button1.Text = "TOPLU FATURA DETAY LISTESİ"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(920, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(147, 30)
        Me.Button2.TabIndex = 173
        Me.Button2.Text = "TOPLU FATURA YAZDIR"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(4, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(133, 30)
        Me.Button3.TabIndex = 172
        Me.Button3.Text = "FATURAYI ONAYLA"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.SlateGray
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeight = 22
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SECIM})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(0, 1)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.RowTemplate.Height = 20
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1072, 202)
        Me.DataGridView1.TabIndex = 227
        '
        'SECIM
        '
        Me.SECIM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SECIM.HeaderText = ""
        Me.SECIM.Name = "SECIM"
        Me.SECIM.ReadOnly = True
        Me.SECIM.Width = 25
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.SlateGray
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.ColumnHeadersHeight = 22
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SECIM2})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView2.Location = New System.Drawing.Point(0, 240)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 25
        Me.DataGridView2.RowTemplate.Height = 20
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(1072, 210)
        Me.DataGridView2.TabIndex = 231
        '
        'SECIM2
        '
        Me.SECIM2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SECIM2.HeaderText = ""
        Me.SECIM2.Name = "SECIM2"
        Me.SECIM2.ReadOnly = True
        Me.SECIM2.Width = 25
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Control
        Me.Panel8.Controls.Add(Me.KARGO_CIKAR)
        Me.Panel8.Controls.Add(Me.DataGridView2)
        Me.Panel8.Controls.Add(Me.Button5)
        Me.Panel8.Controls.Add(Me.KARGO_SEC)
        Me.Panel8.Controls.Add(Me.Button4)
        Me.Panel8.Controls.Add(Me.DataGridView1)
        Me.Panel8.Location = New System.Drawing.Point(12, 165)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1072, 451)
        Me.Panel8.TabIndex = 233
        '
        'BITTIS_TARIH
        '
        Me.BITTIS_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BITTIS_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.55!)
        Me.BITTIS_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BITTIS_TARIH.Location = New System.Drawing.Point(112, 4)
        Me.BITTIS_TARIH.Name = "BITTIS_TARIH"
        Me.BITTIS_TARIH.Size = New System.Drawing.Size(95, 25)
        Me.BITTIS_TARIH.TabIndex = 235
        '
        'BASLA_TARIH
        '
        Me.BASLA_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BASLA_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.55!)
        Me.BASLA_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BASLA_TARIH.Location = New System.Drawing.Point(12, 4)
        Me.BASLA_TARIH.Name = "BASLA_TARIH"
        Me.BASLA_TARIH.Size = New System.Drawing.Size(95, 25)
        Me.BASLA_TARIH.TabIndex = 234
        '
        'TopluFaturalama
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1094, 659)
        Me.Controls.Add(Me.BITTIS_TARIH)
        Me.Controls.Add(Me.BASLA_TARIH)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TopluFaturalama"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TOPLU FATURALANDIRMA"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PARCA_ADET As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents KARGO_HACMI As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GN_VERGIN As System.Windows.Forms.TextBox
    Friend WithEvents GN_VERGID As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GN_ADRES As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GN_UNVANI As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FATURA_NO As System.Windows.Forms.TextBox
    Friend WithEvents VADE_TARIHI As BellaZo.DateTimePicker
    Friend WithEvents FATURA_TARIHI As BellaZo.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents FATURA_SERI As System.Windows.Forms.TextBox
    Friend WithEvents YARDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FATURA_SAYISI As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ISKONTO_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TASIMA_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents EKLENEN_ADET As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents FATURA_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents KDV_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents SIGORTA_PRIMI As System.Windows.Forms.TextBox
    Friend WithEvents MATRAH_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents KARGO_CIKAR As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents KARGO_SEC As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents GN_ILCE As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GN_IL As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MUSTERI_REF As System.Windows.Forms.TextBox
    Friend WithEvents SECIM As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SECIM2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents AramaButtonu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BITTIS_TARIH As BellaZo.DateTimePicker
    Friend WithEvents BASLA_TARIH As BellaZo.DateTimePicker
End Class
