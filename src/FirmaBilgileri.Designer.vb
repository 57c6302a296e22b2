<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FirmaBilgileri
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FirmaBilgileri))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Sehir_Adi = New System.Windows.Forms.TextBox()
        Me.Ilce_Adi = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Ref_Kodu = New System.Windows.Forms.TextBox()
        Me.E_Posta = New System.Windows.Forms.TextBox()
        Me.Ustyazi = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Tel_No = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Vergı_No = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Vergı_Da = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ON_DEGER = New System.Windows.Forms.CheckBox()
        Me.Adres = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Uzun_Adi = New System.Windows.Forms.TextBox()
        Me.Kisa_Adi = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DSKG_Fiyati = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Dosya_Fiyati = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Sigorta_Orani = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.KDV_Orani = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Ustsatir = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(398, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 22)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "Şehir"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Sehir_Adi
        '
        Me.Sehir_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Sehir_Adi.Location = New System.Drawing.Point(520, 195)
        Me.Sehir_Adi.Name = "Sehir_Adi"
        Me.Sehir_Adi.Size = New System.Drawing.Size(151, 21)
        Me.Sehir_Adi.TabIndex = 9
        '
        'Ilce_Adi
        '
        Me.Ilce_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ilce_Adi.Location = New System.Drawing.Point(124, 195)
        Me.Ilce_Adi.Name = "Ilce_Adi"
        Me.Ilce_Adi.Size = New System.Drawing.Size(256, 22)
        Me.Ilce_Adi.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(3, 370)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(673, 53)
        Me.Panel1.TabIndex = 146
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.icon_exit
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(585, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 40)
        Me.Button2.TabIndex = 79
        Me.Button2.Text = "Dönüş"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.save
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(8, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Kaydet"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 22)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Semt"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(398, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(118, 22)
        Me.Label21.TabIndex = 88
        Me.Label21.Text = "Referans Kodu"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ref_Kodu
        '
        Me.Ref_Kodu.Enabled = False
        Me.Ref_Kodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ref_Kodu.Location = New System.Drawing.Point(520, 26)
        Me.Ref_Kodu.Name = "Ref_Kodu"
        Me.Ref_Kodu.Size = New System.Drawing.Size(63, 22)
        Me.Ref_Kodu.TabIndex = 1
        Me.Ref_Kodu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E_Posta
        '
        Me.E_Posta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.E_Posta.Location = New System.Drawing.Point(521, 169)
        Me.E_Posta.Name = "E_Posta"
        Me.E_Posta.Size = New System.Drawing.Size(150, 21)
        Me.E_Posta.TabIndex = 7
        '
        'Ustyazi
        '
        Me.Ustyazi.BackColor = System.Drawing.Color.SteelBlue
        Me.Ustyazi.Font = New System.Drawing.Font("Elephant", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ustyazi.ForeColor = System.Drawing.Color.Black
        Me.Ustyazi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Ustyazi.Location = New System.Drawing.Point(-1, 43)
        Me.Ustyazi.Name = "Ustyazi"
        Me.Ustyazi.Size = New System.Drawing.Size(677, 20)
        Me.Ustyazi.TabIndex = 147
        Me.Ustyazi.Text = "FİRMA BİLGİ GİRİŞ ÜNİTESİ"
        Me.Ustyazi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(399, 169)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(117, 22)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "E-Posta "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tel_No
        '
        Me.Tel_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Tel_No.Location = New System.Drawing.Point(124, 169)
        Me.Tel_No.Name = "Tel_No"
        Me.Tel_No.Size = New System.Drawing.Size(256, 22)
        Me.Tel_No.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(9, 169)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 22)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "Telefon "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Vergı_No
        '
        Me.Vergı_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Vergı_No.Location = New System.Drawing.Point(521, 144)
        Me.Vergı_No.Name = "Vergı_No"
        Me.Vergı_No.Size = New System.Drawing.Size(150, 22)
        Me.Vergı_No.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(9, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 22)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "Vergi Dairesi "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(399, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 22)
        Me.Label13.TabIndex = 82
        Me.Label13.Text = "Vergi No "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Vergı_Da
        '
        Me.Vergı_Da.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Vergı_Da.Location = New System.Drawing.Point(124, 144)
        Me.Vergı_Da.Name = "Vergı_Da"
        Me.Vergı_Da.Size = New System.Drawing.Size(256, 22)
        Me.Vergı_Da.TabIndex = 4
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GroupBox3.Controls.Add(Me.ON_DEGER)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Sehir_Adi)
        Me.GroupBox3.Controls.Add(Me.Ilce_Adi)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Ref_Kodu)
        Me.GroupBox3.Controls.Add(Me.E_Posta)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Tel_No)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Vergı_No)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Vergı_Da)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Adres)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Uzun_Adi)
        Me.GroupBox3.Controls.Add(Me.Kisa_Adi)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Location = New System.Drawing.Point(-1, 63)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(677, 231)
        Me.GroupBox3.TabIndex = 145
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "FİRMA BİLGİLERİ"
        '
        'ON_DEGER
        '
        Me.ON_DEGER.AutoSize = True
        Me.ON_DEGER.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ON_DEGER.Location = New System.Drawing.Point(599, 28)
        Me.ON_DEGER.Name = "ON_DEGER"
        Me.ON_DEGER.Size = New System.Drawing.Size(72, 17)
        Me.ON_DEGER.TabIndex = 93
        Me.ON_DEGER.Text = "Ön Deger"
        Me.ON_DEGER.UseVisualStyleBackColor = True
        '
        'Adres
        '
        Me.Adres.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Adres.Location = New System.Drawing.Point(124, 91)
        Me.Adres.Multiline = True
        Me.Adres.Name = "Adres"
        Me.Adres.Size = New System.Drawing.Size(547, 50)
        Me.Adres.TabIndex = 3
        Me.Adres.Text = "WELVIREX YAZILIM LİMİTED ŞİRKETİ"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 50)
        Me.Label11.TabIndex = 78
        Me.Label11.Text = "Adres "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Uzun_Adi
        '
        Me.Uzun_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Uzun_Adi.Location = New System.Drawing.Point(124, 51)
        Me.Uzun_Adi.Multiline = True
        Me.Uzun_Adi.Name = "Uzun_Adi"
        Me.Uzun_Adi.Size = New System.Drawing.Size(547, 38)
        Me.Uzun_Adi.TabIndex = 2
        Me.Uzun_Adi.Text = "WELVIREX YAZILIM LİMİTED ŞİRKETİ"
        '
        'Kisa_Adi
        '
        Me.Kisa_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Kisa_Adi.Location = New System.Drawing.Point(124, 26)
        Me.Kisa_Adi.MaxLength = 30
        Me.Kisa_Adi.Name = "Kisa_Adi"
        Me.Kisa_Adi.Size = New System.Drawing.Size(256, 22)
        Me.Kisa_Adi.TabIndex = 0
        Me.Kisa_Adi.Text = "WELVIREX YAZILIM LİMİTED ŞİRKETİ"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(9, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 38)
        Me.Label15.TabIndex = 75
        Me.Label15.Text = "Firma Uzun Adı "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(9, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 23)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "Firma Kısa Adı "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 21)
        Me.Label3.TabIndex = 150
        Me.Label3.Text = "DS / KG Fiyatı"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DSKG_Fiyati
        '
        Me.DSKG_Fiyati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DSKG_Fiyati.Location = New System.Drawing.Point(119, 28)
        Me.DSKG_Fiyati.Name = "DSKG_Fiyati"
        Me.DSKG_Fiyati.Size = New System.Drawing.Size(71, 21)
        Me.DSKG_Fiyati.TabIndex = 149
        Me.DSKG_Fiyati.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(196, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 21)
        Me.Label4.TabIndex = 152
        Me.Label4.Text = "Dosya Fiyatı"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dosya_Fiyati
        '
        Me.Dosya_Fiyati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Dosya_Fiyati.Location = New System.Drawing.Point(295, 28)
        Me.Dosya_Fiyati.Name = "Dosya_Fiyati"
        Me.Dosya_Fiyati.Size = New System.Drawing.Size(60, 21)
        Me.Dosya_Fiyati.TabIndex = 151
        Me.Dosya_Fiyati.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(361, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 21)
        Me.Label5.TabIndex = 154
        Me.Label5.Text = "Sigorta Orani"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Sigorta_Orani
        '
        Me.Sigorta_Orani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Sigorta_Orani.Location = New System.Drawing.Point(462, 28)
        Me.Sigorta_Orani.Name = "Sigorta_Orani"
        Me.Sigorta_Orani.Size = New System.Drawing.Size(60, 21)
        Me.Sigorta_Orani.TabIndex = 153
        Me.Sigorta_Orani.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(541, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 21)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "KDV Orani"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'KDV_Orani
        '
        Me.KDV_Orani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KDV_Orani.Location = New System.Drawing.Point(642, 28)
        Me.KDV_Orani.Name = "KDV_Orani"
        Me.KDV_Orani.Size = New System.Drawing.Size(24, 21)
        Me.KDV_Orani.TabIndex = 155
        Me.KDV_Orani.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.DSKG_Fiyati)
        Me.GroupBox1.Controls.Add(Me.KDV_Orani)
        Me.GroupBox1.Controls.Add(Me.Dosya_Fiyati)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Sigorta_Orani)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 300)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(673, 64)
        Me.GroupBox1.TabIndex = 157
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TAŞIMA FİYATLARI"
        '
        'Ustsatir
        '
        Me.Ustsatir.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Ustsatir.Image = CType(resources.GetObject("Ustsatir.Image"), System.Drawing.Image)
        Me.Ustsatir.Location = New System.Drawing.Point(-1, -1)
        Me.Ustsatir.Name = "Ustsatir"
        Me.Ustsatir.Size = New System.Drawing.Size(677, 59)
        Me.Ustsatir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ustsatir.TabIndex = 148
        Me.Ustsatir.TabStop = False
        '
        'FirmaBilgileri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(675, 426)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Ustyazi)
        Me.Controls.Add(Me.Ustsatir)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FirmaBilgileri"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FİRMA BİLGİLERİ GİRİŞİ"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Sehir_Adi As System.Windows.Forms.TextBox
    Friend WithEvents Ilce_Adi As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Ref_Kodu As System.Windows.Forms.TextBox
    Friend WithEvents E_Posta As System.Windows.Forms.TextBox
    Friend WithEvents Ustyazi As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Tel_No As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Vergı_No As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Ustsatir As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Vergı_Da As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Adres As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Uzun_Adi As System.Windows.Forms.TextBox
    Friend WithEvents Kisa_Adi As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DSKG_Fiyati As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Dosya_Fiyati As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Sigorta_Orani As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents KDV_Orani As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ON_DEGER As System.Windows.Forms.CheckBox
End Class
