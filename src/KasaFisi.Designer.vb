<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KasaFisi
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FIS_TIPI = New System.Windows.Forms.ComboBox()
        Me.ISLEM_TARIHI = New BellaZo.DateTimePicker()
        Me.SECILEN_REF = New System.Windows.Forms.TextBox()
        Me.HESAP_ADI = New System.Windows.Forms.TextBox()
        Me.HesapSecButton = New System.Windows.Forms.Button()
        Me.FIS_ACIKLAMA = New System.Windows.Forms.TextBox()
        Me.TUTAR = New System.Windows.Forms.TextBox()
        Me.KaydetButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 23)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "FİŞ TİPİ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "İŞLEM TARİHİ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 23)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "HESAP"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 23)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "AÇIKLAMA"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 23)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "TUTAR"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FIS_TIPI
        '
        Me.FIS_TIPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FIS_TIPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FIS_TIPI.FormattingEnabled = True
        Me.FIS_TIPI.Items.AddRange(New Object() {"KASA GİRİŞ FİŞİ", "KASA ÇIKIŞ FİŞİ"})
        Me.FIS_TIPI.Location = New System.Drawing.Point(136, 15)
        Me.FIS_TIPI.Name = "FIS_TIPI"
        Me.FIS_TIPI.Size = New System.Drawing.Size(167, 24)
        Me.FIS_TIPI.TabIndex = 0
        '
        'ISLEM_TARIHI
        '
        Me.ISLEM_TARIHI.CustomFormat = "dd.MM.yyyy"
        Me.ISLEM_TARIHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ISLEM_TARIHI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ISLEM_TARIHI.Location = New System.Drawing.Point(136, 44)
        Me.ISLEM_TARIHI.Name = "ISLEM_TARIHI"
        Me.ISLEM_TARIHI.Size = New System.Drawing.Size(110, 22)
        Me.ISLEM_TARIHI.TabIndex = 1
        '
        'SECILEN_REF
        '
        Me.SECILEN_REF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SECILEN_REF.Location = New System.Drawing.Point(136, 73)
        Me.SECILEN_REF.Name = "SECILEN_REF"
        Me.SECILEN_REF.ReadOnly = True
        Me.SECILEN_REF.Size = New System.Drawing.Size(70, 22)
        Me.SECILEN_REF.TabIndex = 20
        Me.SECILEN_REF.TabStop = False
        '
        'HESAP_ADI
        '
        Me.HESAP_ADI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HESAP_ADI.Location = New System.Drawing.Point(212, 73)
        Me.HESAP_ADI.Name = "HESAP_ADI"
        Me.HESAP_ADI.ReadOnly = True
        Me.HESAP_ADI.Size = New System.Drawing.Size(260, 22)
        Me.HESAP_ADI.TabIndex = 21
        Me.HESAP_ADI.TabStop = False
        '
        'HesapSecButton
        '
        Me.HesapSecButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HesapSecButton.Location = New System.Drawing.Point(478, 71)
        Me.HesapSecButton.Name = "HesapSecButton"
        Me.HesapSecButton.Size = New System.Drawing.Size(90, 26)
        Me.HesapSecButton.TabIndex = 2
        Me.HesapSecButton.Text = "HESAP SEÇ"
        Me.HesapSecButton.UseVisualStyleBackColor = True
        '
        'FIS_ACIKLAMA
        '
        Me.FIS_ACIKLAMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FIS_ACIKLAMA.Location = New System.Drawing.Point(136, 102)
        Me.FIS_ACIKLAMA.Name = "FIS_ACIKLAMA"
        Me.FIS_ACIKLAMA.Size = New System.Drawing.Size(432, 22)
        Me.FIS_ACIKLAMA.TabIndex = 3
        '
        'TUTAR
        '
        Me.TUTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TUTAR.Location = New System.Drawing.Point(136, 131)
        Me.TUTAR.Name = "TUTAR"
        Me.TUTAR.Size = New System.Drawing.Size(120, 22)
        Me.TUTAR.TabIndex = 4
        Me.TUTAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KaydetButton
        '
        Me.KaydetButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KaydetButton.Location = New System.Drawing.Point(478, 160)
        Me.KaydetButton.Name = "KaydetButton"
        Me.KaydetButton.Size = New System.Drawing.Size(90, 30)
        Me.KaydetButton.TabIndex = 5
        Me.KaydetButton.Text = "KAYDET"
        Me.KaydetButton.UseVisualStyleBackColor = True
        '
        'KasaFisi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 202)
        Me.Controls.Add(Me.KaydetButton)
        Me.Controls.Add(Me.TUTAR)
        Me.Controls.Add(Me.FIS_ACIKLAMA)
        Me.Controls.Add(Me.HesapSecButton)
        Me.Controls.Add(Me.HESAP_ADI)
        Me.Controls.Add(Me.SECILEN_REF)
        Me.Controls.Add(Me.ISLEM_TARIHI)
        Me.Controls.Add(Me.FIS_TIPI)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KasaFisi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KASA FİŞİ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FIS_TIPI As System.Windows.Forms.ComboBox
    Friend WithEvents ISLEM_TARIHI As BellaZo.DateTimePicker
    Friend WithEvents SECILEN_REF As System.Windows.Forms.TextBox
    Friend WithEvents HESAP_ADI As System.Windows.Forms.TextBox
    Friend WithEvents HesapSecButton As System.Windows.Forms.Button
    Friend WithEvents FIS_ACIKLAMA As System.Windows.Forms.TextBox
    Friend WithEvents TUTAR As System.Windows.Forms.TextBox
    Friend WithEvents KaydetButton As System.Windows.Forms.Button
End Class
