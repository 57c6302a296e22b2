<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MusteriSozlesme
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MusteriSozlesme))
        Me.Iskonto_Orani = New System.Windows.Forms.TextBox()
        Me.Vergi_No = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Vergi_Da = New System.Windows.Forms.TextBox()
        Me.Ustyazi = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Tel_No = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.E_Posta = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Sehir_Adi = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.MUSTERI_KODU = New System.Windows.Forms.TextBox()
        Me.Birim_Ref = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Ref_Kodu = New System.Windows.Forms.TextBox()
        Me.Ilce_Adi = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Adres = New System.Windows.Forms.TextBox()
        Me.Musteri_Unvani = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Parca_Hacmi = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Bittis_Tarihi = New System.Windows.Forms.TextBox()
        Me.Dosya_Fiyati = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Degisken_Not = New System.Windows.Forms.Label()
        Me.Sozlesme_Tipi = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Musteri_Durumu = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Bagli_Birim = New System.Windows.Forms.ComboBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Ustsatir = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Iskonto_Orani
        '
        Me.Iskonto_Orani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Iskonto_Orani.Location = New System.Drawing.Point(350, 19)
        Me.Iskonto_Orani.Name = "Iskonto_Orani"
        Me.Iskonto_Orani.Size = New System.Drawing.Size(75, 22)
        Me.Iskonto_Orani.TabIndex = 9
        Me.Iskonto_Orani.Text = "25"
        Me.Iskonto_Orani.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Vergi_No
        '
        Me.Vergi_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Vergi_No.Location = New System.Drawing.Point(513, 141)
        Me.Vergi_No.Name = "Vergi_No"
        Me.Vergi_No.Size = New System.Drawing.Size(158, 22)
        Me.Vergi_No.TabIndex = 8
        Me.Vergi_No.Text = "123456789012"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(248, 428)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(677, 60)
        Me.Panel1.TabIndex = 146
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button4.Image = My.Resources.Resources.Delete
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(8, 11)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 40)
        Me.Button4.TabIndex = 83
        Me.Button4.Text = "Kart Sil"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button3.Image = My.Resources.Resources.Ekle1
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(94, 11)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 40)
        Me.Button3.TabIndex = 82
        Me.Button3.Text = "Ekle"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.icon_exit
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(589, 11)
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
        Me.Button1.Location = New System.Drawing.Point(503, 11)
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
        Me.Label1.Location = New System.Drawing.Point(5, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 22)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Sözleşme Tipi"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(441, 1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(81, 22)
        Me.Label21.TabIndex = 88
        Me.Label21.Text = "Ref Kodu"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label21.Visible = False
        '
        'Vergi_Da
        '
        Me.Vergi_Da.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Vergi_Da.Location = New System.Drawing.Point(125, 141)
        Me.Vergi_Da.Name = "Vergi_Da"
        Me.Vergi_Da.Size = New System.Drawing.Size(234, 22)
        Me.Vergi_Da.TabIndex = 7
        Me.Vergi_Da.Text = "ZİYA GÖKALP"
        '
        'Ustyazi
        '
        Me.Ustyazi.BackColor = System.Drawing.Color.SteelBlue
        Me.Ustyazi.Font = New System.Drawing.Font("Elephant", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ustyazi.ForeColor = System.Drawing.Color.Black
        Me.Ustyazi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Ustyazi.Location = New System.Drawing.Point(0, 44)
        Me.Ustyazi.Name = "Ustyazi"
        Me.Ustyazi.Size = New System.Drawing.Size(925, 20)
        Me.Ustyazi.TabIndex = 147
        Me.Ustyazi.Text = "MÜŞTERİ SÖZLEŞME GİRİŞLERİ"
        Me.Ustyazi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 141)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 22)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "Vergi Dairesi"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tel_No
        '
        Me.Tel_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Tel_No.Location = New System.Drawing.Point(513, 116)
        Me.Tel_No.Name = "Tel_No"
        Me.Tel_No.Size = New System.Drawing.Size(158, 22)
        Me.Tel_No.TabIndex = 6
        Me.Tel_No.Text = "0500 000 00 00"
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(373, 116)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(135, 22)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "Telefon "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'E_Posta
        '
        Me.E_Posta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.E_Posta.Location = New System.Drawing.Point(125, 116)
        Me.E_Posta.Name = "E_Posta"
        Me.E_Posta.Size = New System.Drawing.Size(234, 22)
        Me.E_Posta.TabIndex = 5
        Me.E_Posta.Text = "info@firma.example"
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(373, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(135, 22)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "Şehir"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(9, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 22)
        Me.Label13.TabIndex = 82
        Me.Label13.Text = "E-Posta"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Sehir_Adi
        '
        Me.Sehir_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Sehir_Adi.Location = New System.Drawing.Point(513, 91)
        Me.Sehir_Adi.Name = "Sehir_Adi"
        Me.Sehir_Adi.Size = New System.Drawing.Size(158, 22)
        Me.Sehir_Adi.TabIndex = 4
        Me.Sehir_Adi.Text = "DİYARBAKIR"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GroupBox3.Controls.Add(Me.MUSTERI_KODU)
        Me.GroupBox3.Controls.Add(Me.Birim_Ref)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Ref_Kodu)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Vergi_Da)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Tel_No)
        Me.GroupBox3.Controls.Add(Me.Vergi_No)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.E_Posta)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Sehir_Adi)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Ilce_Adi)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Adres)
        Me.GroupBox3.Controls.Add(Me.Musteri_Unvani)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Location = New System.Drawing.Point(248, 66)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(677, 178)
        Me.GroupBox3.TabIndex = 145
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Müşteri Bilgileri"
        '
        'MUSTERI_KODU
        '
        Me.MUSTERI_KODU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MUSTERI_KODU.Location = New System.Drawing.Point(125, 26)
        Me.MUSTERI_KODU.MaxLength = 15
        Me.MUSTERI_KODU.Name = "MUSTERI_KODU"
        Me.MUSTERI_KODU.Size = New System.Drawing.Size(133, 22)
        Me.MUSTERI_KODU.TabIndex = 95
        Me.MUSTERI_KODU.Text = "123456789012345"
        '
        'Birim_Ref
        '
        Me.Birim_Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Birim_Ref.Location = New System.Drawing.Point(598, 1)
        Me.Birim_Ref.Name = "Birim_Ref"
        Me.Birim_Ref.Size = New System.Drawing.Size(73, 22)
        Me.Birim_Ref.TabIndex = 94
        Me.Birim_Ref.Text = "0000001"
        Me.Birim_Ref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Birim_Ref.Visible = False
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(373, 142)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 22)
        Me.Label10.TabIndex = 90
        Me.Label10.Text = "Vergi Numarası"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ref_Kodu
        '
        Me.Ref_Kodu.Enabled = False
        Me.Ref_Kodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ref_Kodu.Location = New System.Drawing.Point(526, 1)
        Me.Ref_Kodu.Name = "Ref_Kodu"
        Me.Ref_Kodu.Size = New System.Drawing.Size(73, 22)
        Me.Ref_Kodu.TabIndex = 89
        Me.Ref_Kodu.Text = "201"
        Me.Ref_Kodu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ref_Kodu.Visible = False
        '
        'Ilce_Adi
        '
        Me.Ilce_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ilce_Adi.Location = New System.Drawing.Point(125, 91)
        Me.Ilce_Adi.Name = "Ilce_Adi"
        Me.Ilce_Adi.Size = New System.Drawing.Size(234, 22)
        Me.Ilce_Adi.TabIndex = 3
        Me.Ilce_Adi.Text = "BAĞLAR"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 22)
        Me.Label11.TabIndex = 78
        Me.Label11.Text = "Ilçe"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Adres
        '
        Me.Adres.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Adres.Location = New System.Drawing.Point(125, 51)
        Me.Adres.Multiline = True
        Me.Adres.Name = "Adres"
        Me.Adres.Size = New System.Drawing.Size(546, 38)
        Me.Adres.TabIndex = 2
        Me.Adres.Text = "ÖRNEK MAH. DEMO CAD. NO 1"
        '
        'Musteri_Unvani
        '
        Me.Musteri_Unvani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Musteri_Unvani.Location = New System.Drawing.Point(264, 26)
        Me.Musteri_Unvani.MaxLength = 50
        Me.Musteri_Unvani.Name = "Musteri_Unvani"
        Me.Musteri_Unvani.Size = New System.Drawing.Size(406, 22)
        Me.Musteri_Unvani.TabIndex = 0
        Me.Musteri_Unvani.Text = "DİYARBAKIR BÖLGE MÜDÜRLÜĞÜ"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(9, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 38)
        Me.Label15.TabIndex = 75
        Me.Label15.Text = "Adres"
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
        Me.Label16.Text = "Müşteri Ünvanı"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(437, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 21)
        Me.Label3.TabIndex = 150
        Me.Label3.Text = "Parça Hacmi"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Parca_Hacmi
        '
        Me.Parca_Hacmi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Parca_Hacmi.Location = New System.Drawing.Point(586, 19)
        Me.Parca_Hacmi.Name = "Parca_Hacmi"
        Me.Parca_Hacmi.Size = New System.Drawing.Size(80, 21)
        Me.Parca_Hacmi.TabIndex = 149
        Me.Parca_Hacmi.Text = "25000"
        Me.Parca_Hacmi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(437, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(143, 21)
        Me.Label5.TabIndex = 154
        Me.Label5.Text = "Sözleşme Bittiş Tarihi"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Bittis_Tarihi
        '
        Me.Bittis_Tarihi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bittis_Tarihi.Location = New System.Drawing.Point(586, 46)
        Me.Bittis_Tarihi.Name = "Bittis_Tarihi"
        Me.Bittis_Tarihi.Size = New System.Drawing.Size(81, 21)
        Me.Bittis_Tarihi.TabIndex = 153
        Me.Bittis_Tarihi.Text = "29.09.2000"
        '
        'Dosya_Fiyati
        '
        Me.Dosya_Fiyati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Dosya_Fiyati.Location = New System.Drawing.Point(121, 46)
        Me.Dosya_Fiyati.Name = "Dosya_Fiyati"
        Me.Dosya_Fiyati.Size = New System.Drawing.Size(107, 22)
        Me.Dosya_Fiyati.TabIndex = 93
        Me.Dosya_Fiyati.Text = "0000001"
        Me.Dosya_Fiyati.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Parca_Hacmi)
        Me.GroupBox2.Controls.Add(Me.Degisken_Not)
        Me.GroupBox2.Controls.Add(Me.Dosya_Fiyati)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Iskonto_Orani)
        Me.GroupBox2.Controls.Add(Me.Bittis_Tarihi)
        Me.GroupBox2.Controls.Add(Me.Sozlesme_Tipi)
        Me.GroupBox2.Location = New System.Drawing.Point(252, 267)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(677, 76)
        Me.GroupBox2.TabIndex = 158
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sözleşme Bilgileri"
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 46)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 22)
        Me.Label19.TabIndex = 95
        Me.Label19.Text = "Dosya Fiyatı"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Degisken_Not
        '
        Me.Degisken_Not.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Degisken_Not.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Degisken_Not.Location = New System.Drawing.Point(234, 19)
        Me.Degisken_Not.Name = "Degisken_Not"
        Me.Degisken_Not.Size = New System.Drawing.Size(110, 22)
        Me.Degisken_Not.TabIndex = 94
        Me.Degisken_Not.Text = "İskonto Oranı %"
        Me.Degisken_Not.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Sozlesme_Tipi
        '
        Me.Sozlesme_Tipi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Sozlesme_Tipi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Sozlesme_Tipi.FormattingEnabled = True
        Me.Sozlesme_Tipi.Items.AddRange(New Object() {"YÜZDELİK", "DESİ KG", "PARÇA BAŞI"})
        Me.Sozlesme_Tipi.Location = New System.Drawing.Point(121, 19)
        Me.Sozlesme_Tipi.Name = "Sozlesme_Tipi"
        Me.Sozlesme_Tipi.Size = New System.Drawing.Size(107, 23)
        Me.Sozlesme_Tipi.TabIndex = 17
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GroupBox4.Controls.Add(Me.Musteri_Durumu)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Bagli_Birim)
        Me.GroupBox4.Location = New System.Drawing.Point(248, 372)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(677, 49)
        Me.GroupBox4.TabIndex = 159
        Me.GroupBox4.TabStop = False
        '
        'Musteri_Durumu
        '
        Me.Musteri_Durumu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Musteri_Durumu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Musteri_Durumu.FormattingEnabled = True
        Me.Musteri_Durumu.Items.AddRange(New Object() {"AKTİF", "PASİF"})
        Me.Musteri_Durumu.Location = New System.Drawing.Point(578, 14)
        Me.Musteri_Durumu.Name = "Musteri_Durumu"
        Me.Musteri_Durumu.Size = New System.Drawing.Size(93, 23)
        Me.Musteri_Durumu.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(441, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 23)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Durumu"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 23)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Bağlı Birim"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Bagli_Birim
        '
        Me.Bagli_Birim.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bagli_Birim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.68!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bagli_Birim.FormattingEnabled = True
        Me.Bagli_Birim.Items.AddRange(New Object() {"LPT1"})
        Me.Bagli_Birim.Location = New System.Drawing.Point(125, 14)
        Me.Bagli_Birim.Name = "Bagli_Birim"
        Me.Bagli_Birim.Size = New System.Drawing.Size(289, 23)
        Me.Bagli_Birim.TabIndex = 15
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView1.Location = New System.Drawing.Point(0, 92)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(246, 396)
        Me.DataGridView1.TabIndex = 160
        '
        'Ustsatir
        '
        Me.Ustsatir.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Ustsatir.Image = CType(resources.GetObject("Ustsatir.Image"), System.Drawing.Image)
        Me.Ustsatir.Location = New System.Drawing.Point(0, 0)
        Me.Ustsatir.Name = "Ustsatir"
        Me.Ustsatir.Size = New System.Drawing.Size(925, 59)
        Me.Ustsatir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ustsatir.TabIndex = 148
        Me.Ustsatir.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(0, 67)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(246, 22)
        Me.TextBox1.TabIndex = 161
        '
        'MusteriSozlesme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 492)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Ustyazi)
        Me.Controls.Add(Me.Ustsatir)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MusteriSozlesme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MÜŞTERİ SÖZLEŞME GİRİŞLERİ"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Iskonto_Orani As System.Windows.Forms.TextBox
    Friend WithEvents Vergi_No As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Vergi_Da As System.Windows.Forms.TextBox
    Friend WithEvents Ustyazi As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Tel_No As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents E_Posta As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Ustsatir As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Sehir_Adi As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Ilce_Adi As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Adres As System.Windows.Forms.TextBox
    Friend WithEvents Musteri_Unvani As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Parca_Hacmi As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Bittis_Tarihi As System.Windows.Forms.TextBox
    Friend WithEvents Dosya_Fiyati As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Musteri_Durumu As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Sozlesme_Tipi As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Bagli_Birim As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Ref_Kodu As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Degisken_Not As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Birim_Ref As System.Windows.Forms.TextBox
    Friend WithEvents MUSTERI_KODU As System.Windows.Forms.TextBox
End Class
