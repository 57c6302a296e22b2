<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BarkodYazici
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BarkodYazici))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Ustyazi = New System.Windows.Forms.Label()
        Me.Ustsatir = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Yazdir_TTI = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Yazdir_ATF = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Yazdir_FAT = New System.Windows.Forms.ComboBox()
        Me.Barkod_Bekle = New System.Windows.Forms.ComboBox()
        Me.Barkod_Tipi = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Baski_Sicak = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Baski_Hizi = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Barkod_Portu = New System.Windows.Forms.ComboBox()
        Me.Panel1.SuspendLayout()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(0, 282)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(677, 61)
        Me.Panel1.TabIndex = 146
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.icon_exit
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(589, 10)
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
        Me.Button1.Location = New System.Drawing.Point(3, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Kaydet"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Ustyazi
        '
        Me.Ustyazi.BackColor = System.Drawing.Color.SteelBlue
        Me.Ustyazi.Font = New System.Drawing.Font("Elephant", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ustyazi.ForeColor = System.Drawing.Color.Black
        Me.Ustyazi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Ustyazi.Location = New System.Drawing.Point(0, 44)
        Me.Ustyazi.Name = "Ustyazi"
        Me.Ustyazi.Size = New System.Drawing.Size(677, 20)
        Me.Ustyazi.TabIndex = 147
        Me.Ustyazi.Text = "BARKOD VE YAZICI AYARLARI"
        Me.Ustyazi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ustsatir
        '
        Me.Ustsatir.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Ustsatir.Image = CType(resources.GetObject("Ustsatir.Image"), System.Drawing.Image)
        Me.Ustsatir.Location = New System.Drawing.Point(0, 0)
        Me.Ustsatir.Name = "Ustsatir"
        Me.Ustsatir.Size = New System.Drawing.Size(677, 59)
        Me.Ustsatir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ustsatir.TabIndex = 148
        Me.Ustsatir.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ScrollBar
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
        Me.GroupBox4.Location = New System.Drawing.Point(0, 69)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(677, 75)
        Me.GroupBox4.TabIndex = 160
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
        Me.Label20.Size = New System.Drawing.Size(94, 23)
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
        Me.Yazdir_FAT.Location = New System.Drawing.Point(106, 45)
        Me.Yazdir_FAT.Name = "Yazdir_FAT"
        Me.Yazdir_FAT.Size = New System.Drawing.Size(111, 23)
        Me.Yazdir_FAT.TabIndex = 26
        '
        'Barkod_Bekle
        '
        Me.Barkod_Bekle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Barkod_Bekle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Barkod_Bekle.FormattingEnabled = True
        Me.Barkod_Bekle.Items.AddRange(New Object() {"10", "100", "110", "120", "130", "140", "150", "160", "170", "180", "190", "200", "210", "220", "230", "240", "250"})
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
        Me.Label9.Size = New System.Drawing.Size(94, 23)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Barkod Portu"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Barkod_Portu
        '
        Me.Barkod_Portu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Barkod_Portu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.68!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Barkod_Portu.FormattingEnabled = True
        Me.Barkod_Portu.Items.AddRange(New Object() {"LPT1"})
        Me.Barkod_Portu.Location = New System.Drawing.Point(106, 16)
        Me.Barkod_Portu.Name = "Barkod_Portu"
        Me.Barkod_Portu.Size = New System.Drawing.Size(111, 23)
        Me.Barkod_Portu.TabIndex = 15
        '
        'BarkodYazici
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(675, 344)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Ustyazi)
        Me.Controls.Add(Me.Ustsatir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BarkodYazici"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BARKOD VE YAZICI AYARLARI"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Ustyazi As System.Windows.Forms.Label
    Friend WithEvents Ustsatir As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Yazdir_TTI As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Yazdir_ATF As System.Windows.Forms.ComboBox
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
End Class
