<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BirimHinterland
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BirimHinterland))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Ustyazi = New System.Windows.Forms.Label()
        Me.Hilce_Adi = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Ustsatir = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.HBirim_Adi = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Hhat_Adi = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Il_Kodu = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Il_Adi = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.BirimRef_Kodu = New System.Windows.Forms.TextBox()
        Me.HatRef_Kodu = New System.Windows.Forms.TextBox()
        Me.SehirRef_Kodu = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Hinter_Ref = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button3.Image = My.Resources.Resources.Ekle1
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(1011, 538)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(67, 44)
        Me.Button3.TabIndex = 82
        Me.Button3.Text = "Ekle"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Ustyazi
        '
        Me.Ustyazi.BackColor = System.Drawing.Color.SteelBlue
        Me.Ustyazi.Font = New System.Drawing.Font("Elephant", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ustyazi.ForeColor = System.Drawing.Color.Black
        Me.Ustyazi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Ustyazi.Location = New System.Drawing.Point(0, 44)
        Me.Ustyazi.Name = "Ustyazi"
        Me.Ustyazi.Size = New System.Drawing.Size(1078, 20)
        Me.Ustyazi.TabIndex = 147
        Me.Ustyazi.Text = "BİRİM HİNTERLAND GİRİŞLERİ"
        Me.Ustyazi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hilce_Adi
        '
        Me.Hilce_Adi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Hilce_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Hilce_Adi.FormattingEnabled = True
        Me.Hilce_Adi.Location = New System.Drawing.Point(322, 559)
        Me.Hilce_Adi.Name = "Hilce_Adi"
        Me.Hilce_Adi.Size = New System.Drawing.Size(226, 23)
        Me.Hilce_Adi.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(322, 538)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(226, 45)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "İLÇE / SEMT ADI"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.DataGridView1.Size = New System.Drawing.Size(316, 197)
        Me.DataGridView1.TabIndex = 160
        '
        'Ustsatir
        '
        Me.Ustsatir.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Ustsatir.Image = CType(resources.GetObject("Ustsatir.Image"), System.Drawing.Image)
        Me.Ustsatir.Location = New System.Drawing.Point(0, 0)
        Me.Ustsatir.Name = "Ustsatir"
        Me.Ustsatir.Size = New System.Drawing.Size(1078, 59)
        Me.Ustsatir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ustsatir.TabIndex = 148
        Me.Ustsatir.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(0, 67)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(316, 22)
        Me.TextBox1.TabIndex = 161
        '
        'HBirim_Adi
        '
        Me.HBirim_Adi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HBirim_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HBirim_Adi.FormattingEnabled = True
        Me.HBirim_Adi.Location = New System.Drawing.Point(552, 559)
        Me.HBirim_Adi.Name = "HBirim_Adi"
        Me.HBirim_Adi.Size = New System.Drawing.Size(226, 23)
        Me.HBirim_Adi.TabIndex = 163
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(552, 538)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 45)
        Me.Label1.TabIndex = 162
        Me.Label1.Text = "BAĞLI BİRİM ADI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Hhat_Adi
        '
        Me.Hhat_Adi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Hhat_Adi.Enabled = False
        Me.Hhat_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Hhat_Adi.FormattingEnabled = True
        Me.Hhat_Adi.Location = New System.Drawing.Point(781, 559)
        Me.Hhat_Adi.Name = "Hhat_Adi"
        Me.Hhat_Adi.Size = New System.Drawing.Size(226, 23)
        Me.Hhat_Adi.TabIndex = 165
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(781, 538)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(226, 45)
        Me.Label2.TabIndex = 164
        Me.Label2.Text = "BAĞLI OLDUĞU HAT"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView2.Location = New System.Drawing.Point(322, 67)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 25
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(756, 468)
        Me.DataGridView2.TabIndex = 166
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(0, 295)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(316, 22)
        Me.TextBox2.TabIndex = 168
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView3.Location = New System.Drawing.Point(0, 321)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.RowHeadersWidth = 25
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(316, 214)
        Me.DataGridView3.TabIndex = 167
        '
        'Il_Kodu
        '
        Me.Il_Kodu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Il_Kodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Il_Kodu.FormattingEnabled = True
        Me.Il_Kodu.Location = New System.Drawing.Point(0, 558)
        Me.Il_Kodu.Name = "Il_Kodu"
        Me.Il_Kodu.Size = New System.Drawing.Size(61, 23)
        Me.Il_Kodu.TabIndex = 170
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 537)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 45)
        Me.Label3.TabIndex = 169
        Me.Label3.Text = "İL KODU"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Il_Adi
        '
        Me.Il_Adi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Il_Adi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.63!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Il_Adi.FormattingEnabled = True
        Me.Il_Adi.Location = New System.Drawing.Point(64, 557)
        Me.Il_Adi.Name = "Il_Adi"
        Me.Il_Adi.Size = New System.Drawing.Size(203, 23)
        Me.Il_Adi.TabIndex = 172
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(64, 536)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(203, 45)
        Me.Label4.TabIndex = 171
        Me.Label4.Text = "İL ADI"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button5.Image = My.Resources.Resources.Ekle1
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.Location = New System.Drawing.Point(270, 538)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(47, 44)
        Me.Button5.TabIndex = 173
        Me.Button5.Text = "Ekle"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = True
        '
        'BirimRef_Kodu
        '
        Me.BirimRef_Kodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BirimRef_Kodu.Location = New System.Drawing.Point(1008, 0)
        Me.BirimRef_Kodu.Name = "BirimRef_Kodu"
        Me.BirimRef_Kodu.Size = New System.Drawing.Size(70, 22)
        Me.BirimRef_Kodu.TabIndex = 174
        Me.BirimRef_Kodu.Text = "201"
        Me.BirimRef_Kodu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BirimRef_Kodu.Visible = False
        '
        'HatRef_Kodu
        '
        Me.HatRef_Kodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HatRef_Kodu.Location = New System.Drawing.Point(780, 0)
        Me.HatRef_Kodu.Name = "HatRef_Kodu"
        Me.HatRef_Kodu.Size = New System.Drawing.Size(70, 22)
        Me.HatRef_Kodu.TabIndex = 175
        Me.HatRef_Kodu.Text = "201"
        Me.HatRef_Kodu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HatRef_Kodu.Visible = False
        '
        'SehirRef_Kodu
        '
        Me.SehirRef_Kodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SehirRef_Kodu.Location = New System.Drawing.Point(856, 0)
        Me.SehirRef_Kodu.Name = "SehirRef_Kodu"
        Me.SehirRef_Kodu.Size = New System.Drawing.Size(70, 22)
        Me.SehirRef_Kodu.TabIndex = 176
        Me.SehirRef_Kodu.Text = "201"
        Me.SehirRef_Kodu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SehirRef_Kodu.Visible = False
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.save
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(1011, 538)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 43)
        Me.Button1.TabIndex = 177
        Me.Button1.Text = "Kaydet"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Hinter_Ref
        '
        Me.Hinter_Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Hinter_Ref.Location = New System.Drawing.Point(932, 0)
        Me.Hinter_Ref.Name = "Hinter_Ref"
        Me.Hinter_Ref.Size = New System.Drawing.Size(70, 22)
        Me.Hinter_Ref.TabIndex = 178
        Me.Hinter_Ref.Text = "201"
        Me.Hinter_Ref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Hinter_Ref.Visible = False
        '
        'BirimHinterland
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1079, 584)
        Me.Controls.Add(Me.Hinter_Ref)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SehirRef_Kodu)
        Me.Controls.Add(Me.HatRef_Kodu)
        Me.Controls.Add(Me.BirimRef_Kodu)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Il_Adi)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Il_Kodu)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Hhat_Adi)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.HBirim_Adi)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Hilce_Adi)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Ustyazi)
        Me.Controls.Add(Me.Ustsatir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BirimHinterland"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BİRİM HİNTERLAND GİRİŞLERİ"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ustsatir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Ustyazi As System.Windows.Forms.Label
    Friend WithEvents Ustsatir As System.Windows.Forms.PictureBox
    Friend WithEvents Hilce_Adi As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents HBirim_Adi As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Hhat_Adi As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Il_Kodu As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Il_Adi As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents BirimRef_Kodu As System.Windows.Forms.TextBox
    Friend WithEvents HatRef_Kodu As System.Windows.Forms.TextBox
    Friend WithEvents SehirRef_Kodu As System.Windows.Forms.TextBox
    Private WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Hinter_Ref As System.Windows.Forms.TextBox
End Class
