<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FirmaBirimleri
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FirmaBirimleri))
        Me.Atf_Seri = New System.Windows.Forms.TextBox
        Me.Fatura_No = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Birim_Kodu = New System.Windows.Forms.TextBox
        Me.Fatura_Seri = New System.Windows.Forms.TextBox
        Me.Ustyazi = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Tel_No = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.E_Posta = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Sehir_Adi = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Birim_Durumu = New System.Windows.Forms.ComboBox
        Me.Birim_Statu = New System.Windows.Forms.ComboBox
        Me.Birim_Tipi = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Ref_Kodu = New System.Windows.Forms.TextBox
        Me.Ilce_Adi = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Adres = New System.Windows.Forms.TextBox
        Me.Birim_Adi = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Birim_Riski = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Kasa_Nakit = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Kasa_Tarihi = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Atf_No = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Yazdir_TTI = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Yazdir_ATF = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Yazdir_FAT = New System.Windows.Forms.ComboBox
        Me.Barkod_Bekle = New System.Windows.Forms.ComboBox
        Me.Barkod_Tipi = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Baski_Sicak = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Baski_Hizi = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Barkod_Portu = New System.Windows.Forms.ComboBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Ustsatir = New System.Windows.Forms.PictureBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Aktarma_Mrk = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Bagli_Bolge = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Bagli_Hat = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Bagli_Firma = New System.Windows.Forms.ComboBox
        Me.Barkod_Durumu = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Atf_Seri
        '
        Me.Atf_Seri.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Atf_Seri.Location = New System.Drawing.Point(489, 16)
        Me.Atf_Seri.MaxLength = 5
        Me.Atf_Seri.Name = "Atf_Seri"
        Me.Atf_Seri.Size = New System.Drawing.Size(53, 22)
        Me.Atf_Seri.TabIndex = 9
        Me.Atf_Seri.Text = "12345"
        '
        'Fatura_No
        '
        Me.Fatura_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Fatura_No.Location = New System.Drawing.Point(180, 16)
        Me.Fatura_No.MaxLength = 10
        Me.Fatura_No.Name = "Fatura_No"
        Me.Fatura_No.Size = New System.Drawing.Size(179, 22)
        Me.Fatura_No.TabIndex = 8
        Me.Fatura_No.Text = "1234567890"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(294, 481)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(675, 56)
        Me.Panel1.TabIndex = 146
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button4.Image = My.Resources.Resources.Delete
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(8, 7)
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
        Me.Button3.Location = New System.Drawing.Point(94, 7)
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
        Me.Button2.Location = New System.Drawing.Point(589, 7)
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
        Me.Button1.Location = New System.Drawing.Point(503, 7)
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
        Me.Label1.Location = New System.Drawing.Point(373, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 22)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "ATF Seri / No"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(441, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 22)
        Me.Label21.TabIndex = 88
        Me.Label21.Text = "Birim Kodu"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Birim_Kodu
        '
        Me.Birim_Kodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Birim_Kodu.Location = New System.Drawing.Point(548, 18)
        Me.Birim_Kodu.MaxLength = 3
        Me.Birim_Kodu.Name = "Birim_Kodu"
        Me.Birim_Kodu.Size = New System.Drawing.Size(48, 22)
        Me.Birim_Kodu.TabIndex = 1
        Me.Birim_Kodu.Text = "201"
        Me.Birim_Kodu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fatura_Seri
        '
        Me.Fatura_Seri.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Fatura_Seri.Location = New System.Drawing.Point(125, 16)
        Me.Fatura_Seri.MaxLength = 5
        Me.Fatura_Seri.Name = "Fatura_Seri"
        Me.Fatura_Seri.Size = New System.Drawing.Size(50, 22)
        Me.Fatura_Seri.TabIndex = 7
        Me.Fatura_Seri.Text = "12345"
        '
        'Ustyazi
        '
        Me.Ustyazi.BackColor = System.Drawing.Color.SteelBlue
        Me.Ustyazi.Font = New System.Drawing.Font("Elephant", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ustyazi.ForeColor = System.Drawing.Color.Black
        Me.Ustyazi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Ustyazi.Location = New System.Drawing.Point(0, 44)
        Me.Ustyazi.Name = "Ustyazi"
        Me.Ustyazi.Size = New System.Drawing.Size(969, 20)
        Me.Ustyazi.TabIndex = 147
        Me.Ustyazi.Text = "BİRİM BİLGİLERİ GİRİŞİ"
        Me.Ustyazi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 22)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "Fatura Seri / No"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tel_No
        '
        Me.Tel_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Tel_No.Location = New System.Drawing.Point(489, 108)
        Me.Tel_No.Name = "Tel_No"
        Me.Tel_No.Size = New System.Drawing.Size(182, 22)
        Me.Tel_No.TabIndex = 6
        Me.Tel_No.Text = "0500 000 00 00"
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(373, 108)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 22)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "Telefon "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'E_Posta
        '
        Me.E_Posta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.E_Posta.Location = New System.Drawing.Point(125, 108)
        Me.E_Posta.Name = "E_Posta"
        Me.E_Posta.Size = New System.Drawing.Size(234, 22)
        Me.E_Posta.TabIndex = 5
        Me.E_Posta.Text = "info@ornekfirma.example"
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(373, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 22)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "Şehir"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(9, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 22)
        Me.Label13.TabIndex = 82
        Me.Label13.Text = "E-Posta"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Sehir_Adi
        '
        Me.Sehir_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Sehir_Adi.Location = New System.Drawing.Point(489, 83)
        Me.Sehir_Adi.Name = "Sehir_Adi"
        Me.Sehir_Adi.Size = New System.Drawing.Size(182, 22)
        Me.Sehir_Adi.TabIndex = 4
        Me.Sehir_Adi.Text = "DİYARBAKIR"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GroupBox3.Controls.Add(Me.Birim_Durumu)
        Me.GroupBox3.Controls.Add(Me.Birim_Statu)
        Me.GroupBox3.Controls.Add(Me.Birim_Tipi)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Ref_Kodu)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Birim_Kodu)
        Me.GroupBox3.Controls.Add(Me.Tel_No)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.E_Posta)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Sehir_Adi)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Ilce_Adi)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Adres)
        Me.GroupBox3.Controls.Add(Me.Birim_Adi)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Location = New System.Drawing.Point(294, 66)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(677, 162)
        Me.GroupBox3.TabIndex = 145
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Birim Bilgileri"
        '
        'Birim_Durumu
        '
        Me.Birim_Durumu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Birim_Durumu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Birim_Durumu.FormattingEnabled = True
        Me.Birim_Durumu.Items.AddRange(New Object() {"AKTİF", "PASİF"})
        Me.Birim_Durumu.Location = New System.Drawing.Point(600, 18)
        Me.Birim_Durumu.Name = "Birim_Durumu"
        Me.Birim_Durumu.Size = New System.Drawing.Size(71, 23)
        Me.Birim_Durumu.TabIndex = 94
        '
        'Birim_Statu
        '
        Me.Birim_Statu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Birim_Statu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.68!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Birim_Statu.FormattingEnabled = True
        Me.Birim_Statu.Items.AddRange(New Object() {"ACENTA", "İRTİBAT"})
        Me.Birim_Statu.Location = New System.Drawing.Point(489, 134)
        Me.Birim_Statu.Name = "Birim_Statu"
        Me.Birim_Statu.Size = New System.Drawing.Size(181, 23)
        Me.Birim_Statu.Sorted = True
        Me.Birim_Statu.TabIndex = 93
        '
        'Birim_Tipi
        '
        Me.Birim_Tipi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Birim_Tipi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.68!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Birim_Tipi.FormattingEnabled = True
        Me.Birim_Tipi.Items.AddRange(New Object() {"AKTARMA MERKEZİ", "BÖLGE MÜDÜRLÜĞÜ", "ŞUBE MÜDÜRLÜĞÜ"})
        Me.Birim_Tipi.Location = New System.Drawing.Point(125, 134)
        Me.Birim_Tipi.Name = "Birim_Tipi"
        Me.Birim_Tipi.Size = New System.Drawing.Size(234, 23)
        Me.Birim_Tipi.Sorted = True
        Me.Birim_Tipi.TabIndex = 92
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(373, 136)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 22)
        Me.Label19.TabIndex = 91
        Me.Label19.Text = "Birim Statü"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.Location = New System.Drawing.Point(9, 136)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 22)
        Me.Label22.TabIndex = 90
        Me.Label22.Text = "Birim Tipi"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ref_Kodu
        '
        Me.Ref_Kodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ref_Kodu.Location = New System.Drawing.Point(600, -7)
        Me.Ref_Kodu.Name = "Ref_Kodu"
        Me.Ref_Kodu.Size = New System.Drawing.Size(70, 22)
        Me.Ref_Kodu.TabIndex = 89
        Me.Ref_Kodu.Text = "201"
        Me.Ref_Kodu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ref_Kodu.Visible = False
        '
        'Ilce_Adi
        '
        Me.Ilce_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ilce_Adi.Location = New System.Drawing.Point(125, 83)
        Me.Ilce_Adi.Name = "Ilce_Adi"
        Me.Ilce_Adi.Size = New System.Drawing.Size(234, 22)
        Me.Ilce_Adi.TabIndex = 3
        Me.Ilce_Adi.Text = "BAĞLAR"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 83)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 22)
        Me.Label11.TabIndex = 78
        Me.Label11.Text = "Ilçe"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Adres
        '
        Me.Adres.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Adres.Location = New System.Drawing.Point(125, 43)
        Me.Adres.Multiline = True
        Me.Adres.Name = "Adres"
        Me.Adres.Size = New System.Drawing.Size(546, 38)
        Me.Adres.TabIndex = 2
        Me.Adres.Text = "ÖRNEK MAH. DENEME CAD. NO 1"
        '
        'Birim_Adi
        '
        Me.Birim_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Birim_Adi.Location = New System.Drawing.Point(125, 18)
        Me.Birim_Adi.MaxLength = 50
        Me.Birim_Adi.Name = "Birim_Adi"
        Me.Birim_Adi.Size = New System.Drawing.Size(310, 22)
        Me.Birim_Adi.TabIndex = 0
        Me.Birim_Adi.Text = "DİYARBAKIR BÖLGE MÜDÜRLÜĞÜ"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(9, 43)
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
        Me.Label16.Location = New System.Drawing.Point(9, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 23)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "Birim Adı"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 21)
        Me.Label3.TabIndex = 150
        Me.Label3.Text = "Birim Risk Limit"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Birim_Riski
        '
        Me.Birim_Riski.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Birim_Riski.Location = New System.Drawing.Point(119, 14)
        Me.Birim_Riski.MaxLength = 10
        Me.Birim_Riski.Name = "Birim_Riski"
        Me.Birim_Riski.Size = New System.Drawing.Size(98, 21)
        Me.Birim_Riski.TabIndex = 149
        Me.Birim_Riski.Text = "25000"
        Me.Birim_Riski.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(223, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 21)
        Me.Label4.TabIndex = 152
        Me.Label4.Text = "Kasa Nakit"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Kasa_Nakit
        '
        Me.Kasa_Nakit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Kasa_Nakit.Location = New System.Drawing.Point(325, 14)
        Me.Kasa_Nakit.MaxLength = 10
        Me.Kasa_Nakit.Name = "Kasa_Nakit"
        Me.Kasa_Nakit.Size = New System.Drawing.Size(110, 21)
        Me.Kasa_Nakit.TabIndex = 151
        Me.Kasa_Nakit.Text = "4500"
        Me.Kasa_Nakit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(441, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 21)
        Me.Label5.TabIndex = 154
        Me.Label5.Text = "Kasa Tarihi"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Kasa_Tarihi
        '
        Me.Kasa_Tarihi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Kasa_Tarihi.Location = New System.Drawing.Point(527, 14)
        Me.Kasa_Tarihi.MaxLength = 10
        Me.Kasa_Tarihi.Name = "Kasa_Tarihi"
        Me.Kasa_Tarihi.Size = New System.Drawing.Size(81, 21)
        Me.Kasa_Tarihi.TabIndex = 153
        Me.Kasa_Tarihi.Text = "29.09.2000"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Birim_Riski)
        Me.GroupBox1.Controls.Add(Me.Kasa_Nakit)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Kasa_Tarihi)
        Me.GroupBox1.Location = New System.Drawing.Point(294, 288)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(677, 40)
        Me.GroupBox1.TabIndex = 157
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Finans Bilgileri"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.Location = New System.Drawing.Point(614, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(51, 17)
        Me.CheckBox1.TabIndex = 80
        Me.CheckBox1.Text = "Onay"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Atf_No
        '
        Me.Atf_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Atf_No.Location = New System.Drawing.Point(548, 16)
        Me.Atf_No.MaxLength = 10
        Me.Atf_No.Name = "Atf_No"
        Me.Atf_No.Size = New System.Drawing.Size(121, 22)
        Me.Atf_No.TabIndex = 93
        Me.Atf_No.Text = "1234567890"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Controls.Add(Me.Atf_No)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Fatura_Seri)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Atf_Seri)
        Me.GroupBox2.Controls.Add(Me.Fatura_No)
        Me.GroupBox2.Location = New System.Drawing.Point(294, 234)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(677, 48)
        Me.GroupBox2.TabIndex = 158
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Matbu Evrak Bilgileri"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GroupBox4.Controls.Add(Me.Barkod_Durumu)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Yazdir_TTI)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Yazdir_ATF)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Yazdir_FAT)
        Me.GroupBox4.Controls.Add(Me.Barkod_Bekle)
        Me.GroupBox4.Controls.Add(Me.Barkod_Tipi)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Baski_Sicak)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Baski_Hizi)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Barkod_Portu)
        Me.GroupBox4.Location = New System.Drawing.Point(294, 334)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(677, 75)
        Me.GroupBox4.TabIndex = 159
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Barkod Yazıcı Ayarları"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(441, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 23)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "TTI Yazıcı Adı"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Yazdir_TTI
        '
        Me.Yazdir_TTI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Yazdir_TTI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Yazdir_TTI.FormattingEnabled = True
        Me.Yazdir_TTI.Items.AddRange(New Object() {"LPT1"})
        Me.Yazdir_TTI.Location = New System.Drawing.Point(578, 47)
        Me.Yazdir_TTI.Name = "Yazdir_TTI"
        Me.Yazdir_TTI.Size = New System.Drawing.Size(93, 23)
        Me.Yazdir_TTI.TabIndex = 30
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(223, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 23)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "ATF Yazıcı Adı"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Yazdir_ATF
        '
        Me.Yazdir_ATF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Yazdir_ATF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Yazdir_ATF.FormattingEnabled = True
        Me.Yazdir_ATF.Items.AddRange(New Object() {"LPT1"})
        Me.Yazdir_ATF.Location = New System.Drawing.Point(346, 45)
        Me.Yazdir_ATF.Name = "Yazdir_ATF"
        Me.Yazdir_ATF.Size = New System.Drawing.Size(89, 23)
        Me.Yazdir_ATF.TabIndex = 28
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(113, 23)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Fatura Yazıcı Adı"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Yazdir_FAT
        '
        Me.Yazdir_FAT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Yazdir_FAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Yazdir_FAT.FormattingEnabled = True
        Me.Yazdir_FAT.Items.AddRange(New Object() {"LPT1"})
        Me.Yazdir_FAT.Location = New System.Drawing.Point(125, 45)
        Me.Yazdir_FAT.Name = "Yazdir_FAT"
        Me.Yazdir_FAT.Size = New System.Drawing.Size(92, 23)
        Me.Yazdir_FAT.TabIndex = 26
        '
        'Barkod_Bekle
        '
        Me.Barkod_Bekle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Barkod_Bekle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Barkod_Bekle.FormattingEnabled = True
        Me.Barkod_Bekle.Items.AddRange(New Object() {"100", "110", "120", "130", "140", "150", "160", "170", "180", "190", "200", "210", "220", "230", "240", "250"})
        Me.Barkod_Bekle.Location = New System.Drawing.Point(615, 16)
        Me.Barkod_Bekle.Name = "Barkod_Bekle"
        Me.Barkod_Bekle.Size = New System.Drawing.Size(55, 23)
        Me.Barkod_Bekle.TabIndex = 24
        '
        'Barkod_Tipi
        '
        Me.Barkod_Tipi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Barkod_Tipi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Barkod_Tipi.FormattingEnabled = True
        Me.Barkod_Tipi.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H"})
        Me.Barkod_Tipi.Location = New System.Drawing.Point(578, 16)
        Me.Barkod_Tipi.Name = "Barkod_Tipi"
        Me.Barkod_Tipi.Size = New System.Drawing.Size(35, 23)
        Me.Barkod_Tipi.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(441, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 23)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Barkod Tipi / Beklet"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Baski_Sicak
        '
        Me.Baski_Sicak.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Baski_Sicak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Baski_Sicak.FormattingEnabled = True
        Me.Baski_Sicak.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.Baski_Sicak.Location = New System.Drawing.Point(382, 16)
        Me.Baski_Sicak.Name = "Baski_Sicak"
        Me.Baski_Sicak.Size = New System.Drawing.Size(53, 23)
        Me.Baski_Sicak.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(223, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 23)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Baskı Hızı / Kalite"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Baski_Hizi
        '
        Me.Baski_Hizi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Baski_Hizi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Baski_Hizi.FormattingEnabled = True
        Me.Baski_Hizi.Items.AddRange(New Object() {"A", "B", "C", "D", "G"})
        Me.Baski_Hizi.Location = New System.Drawing.Point(346, 16)
        Me.Baski_Hizi.Name = "Baski_Hizi"
        Me.Baski_Hizi.Size = New System.Drawing.Size(35, 23)
        Me.Baski_Hizi.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 23)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Barkod Portu"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Barkod_Portu
        '
        Me.Barkod_Portu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Barkod_Portu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.68!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Barkod_Portu.FormattingEnabled = True
        Me.Barkod_Portu.Items.AddRange(New Object() {"LPT1"})
        Me.Barkod_Portu.Location = New System.Drawing.Point(125, 16)
        Me.Barkod_Portu.Name = "Barkod_Portu"
        Me.Barkod_Portu.Size = New System.Drawing.Size(92, 23)
        Me.Barkod_Portu.TabIndex = 15
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 92)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(292, 445)
        Me.DataGridView1.TabIndex = 160
        '
        'Ustsatir
        '
        Me.Ustsatir.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Ustsatir.Image = CType(resources.GetObject("Ustsatir.Image"), System.Drawing.Image)
        Me.Ustsatir.Location = New System.Drawing.Point(0, 0)
        Me.Ustsatir.Name = "Ustsatir"
        Me.Ustsatir.Size = New System.Drawing.Size(971, 59)
        Me.Ustsatir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ustsatir.TabIndex = 148
        Me.Ustsatir.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(0, 67)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(292, 22)
        Me.TextBox1.TabIndex = 161
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Aktarma_Mrk)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Bagli_Bolge)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Bagli_Hat)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Bagli_Firma)
        Me.Panel2.Location = New System.Drawing.Point(294, 414)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(675, 61)
        Me.Panel2.TabIndex = 162
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.Location = New System.Drawing.Point(345, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 23)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "Aktarma Mrk"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Aktarma_Mrk
        '
        Me.Aktarma_Mrk.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Aktarma_Mrk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Aktarma_Mrk.Location = New System.Drawing.Point(454, 31)
        Me.Aktarma_Mrk.Name = "Aktarma_Mrk"
        Me.Aktarma_Mrk.Size = New System.Drawing.Size(215, 23)
        Me.Aktarma_Mrk.Sorted = True
        Me.Aktarma_Mrk.TabIndex = 23
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 31)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 23)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Bağlı Bölge"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Bagli_Bolge
        '
        Me.Bagli_Bolge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bagli_Bolge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bagli_Bolge.FormattingEnabled = True
        Me.Bagli_Bolge.Location = New System.Drawing.Point(105, 31)
        Me.Bagli_Bolge.Name = "Bagli_Bolge"
        Me.Bagli_Bolge.Size = New System.Drawing.Size(234, 23)
        Me.Bagli_Bolge.Sorted = True
        Me.Bagli_Bolge.TabIndex = 21
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(345, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(103, 23)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Bağlı Hat"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Bagli_Hat
        '
        Me.Bagli_Hat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bagli_Hat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bagli_Hat.Location = New System.Drawing.Point(454, 5)
        Me.Bagli_Hat.Name = "Bagli_Hat"
        Me.Bagli_Hat.Size = New System.Drawing.Size(215, 23)
        Me.Bagli_Hat.Sorted = True
        Me.Bagli_Hat.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 23)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Bağlı Firma"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Bagli_Firma
        '
        Me.Bagli_Firma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bagli_Firma.Enabled = False
        Me.Bagli_Firma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bagli_Firma.FormattingEnabled = True
        Me.Bagli_Firma.Location = New System.Drawing.Point(105, 5)
        Me.Bagli_Firma.Name = "Bagli_Firma"
        Me.Bagli_Firma.Size = New System.Drawing.Size(234, 23)
        Me.Bagli_Firma.Sorted = True
        Me.Bagli_Firma.TabIndex = 17
        '
        'Barkod_Durumu
        '
        Me.Barkod_Durumu.AutoSize = True
        Me.Barkod_Durumu.Location = New System.Drawing.Point(12, 21)
        Me.Barkod_Durumu.Name = "Barkod_Durumu"
        Me.Barkod_Durumu.Size = New System.Drawing.Size(15, 14)
        Me.Barkod_Durumu.TabIndex = 32
        Me.Barkod_Durumu.UseVisualStyleBackColor = True
        '
        'FirmaBirimleri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 540)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Ustyazi)
        Me.Controls.Add(Me.Ustsatir)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FirmaBirimleri"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BİRİM BİLGİLERİ GİRİŞİ"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Atf_Seri As System.Windows.Forms.TextBox
    Friend WithEvents Fatura_No As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Birim_Kodu As System.Windows.Forms.TextBox
    Friend WithEvents Fatura_Seri As System.Windows.Forms.TextBox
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
    Friend WithEvents Birim_Adi As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Birim_Riski As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Kasa_Nakit As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Kasa_Tarihi As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Atf_No As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Yazdir_FAT As System.Windows.Forms.ComboBox
    Friend WithEvents Barkod_Bekle As System.Windows.Forms.ComboBox
    Friend WithEvents Barkod_Tipi As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Baski_Sicak As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Baski_Hizi As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Barkod_Portu As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Ref_Kodu As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Yazdir_TTI As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Yazdir_ATF As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Bagli_Hat As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Bagli_Firma As System.Windows.Forms.ComboBox
    Friend WithEvents Birim_Tipi As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Birim_Statu As System.Windows.Forms.ComboBox
    Friend WithEvents Birim_Durumu As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Aktarma_Mrk As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Bagli_Bolge As System.Windows.Forms.ComboBox
    Friend WithEvents Barkod_Durumu As System.Windows.Forms.CheckBox
End Class
