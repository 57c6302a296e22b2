<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KasaHesaplari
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KasaHesaplari))
        Me.DataGridView1 = New Windows.Forms.DataGridView()
        Me.GroupBox4 = New Windows.Forms.GroupBox()
        Me.Button1 = New Windows.Forms.Button()
        Me.Label20 = New Windows.Forms.Label()
        Me.HESAP_ADI = New Windows.Forms.ComboBox()
        Me.Label8 = New Windows.Forms.Label()
        Me.HESAP_KODU = New Windows.Forms.ComboBox()
        Me.Label9 = New Windows.Forms.Label()
        Me.HESAP_TIPI = New Windows.Forms.ComboBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = Drawing.Color.SlateGray
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.Location = New Drawing.Point(0, 81)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.SelectionMode = Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New Drawing.Size(720, 331)
        Me.DataGridView1.TabIndex = 163
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = Drawing.SystemColors.ScrollBar
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.HESAP_ADI)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.HESAP_KODU)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.HESAP_TIPI)
        Me.GroupBox4.Location = New Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New Drawing.Size(720, 75)
        Me.GroupBox4.TabIndex = 164
        Me.GroupBox4.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New Drawing.Font("Microsoft Sans Serif", 9.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = Global.BellaZo.My.Resources.Resources.Ekle
        Me.Button1.ImageAlign = Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New Drawing.Point(640, 39)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Drawing.Size(73, 32)
        Me.Button1.TabIndex = 174
        Me.Button1.Text = "EKLE"
        Me.Button1.TextAlign = Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New Drawing.Font("Microsoft Sans Serif", 9.75!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New Drawing.Point(6, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New Drawing.Size(118, 23)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Hesap Adı"
        Me.Label20.TextAlign = Drawing.ContentAlignment.TopRight
        '
        'HESAP_ADI
        '
        Me.HESAP_ADI.DropDownStyle = Windows.Forms.ComboBoxStyle.Simple
        Me.HESAP_ADI.Font = New Drawing.Font("Microsoft Sans Serif", 8.63!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HESAP_ADI.FormattingEnabled = True
        Me.HESAP_ADI.Location = New Drawing.Point(130, 45)
        Me.HESAP_ADI.Name = "HESAP_ADI"
        Me.HESAP_ADI.Size = New Drawing.Size(453, 23)
        Me.HESAP_ADI.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New Drawing.Font("Microsoft Sans Serif", 9.75!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New Drawing.Point(366, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New Drawing.Size(117, 23)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Hesap_Kodu"
        Me.Label8.TextAlign = Drawing.ContentAlignment.TopRight
        '
        'HESAP_KODU
        '
        Me.HESAP_KODU.DropDownStyle = Windows.Forms.ComboBoxStyle.Simple
        Me.HESAP_KODU.Font = New Drawing.Font("Microsoft Sans Serif", 8.63!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HESAP_KODU.FormattingEnabled = True
        Me.HESAP_KODU.Location = New Drawing.Point(489, 16)
        Me.HESAP_KODU.Name = "HESAP_KODU"
        Me.HESAP_KODU.Size = New Drawing.Size(94, 23)
        Me.HESAP_KODU.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New Drawing.Font("Microsoft Sans Serif", 9.75!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New Drawing.Point(6, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New Drawing.Size(118, 23)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Hesap Tipi"
        Me.Label9.TextAlign = Drawing.ContentAlignment.TopRight
        '
        'HESAP_TIPI
        '
        Me.HESAP_TIPI.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDownList
        Me.HESAP_TIPI.Font = New Drawing.Font("Microsoft Sans Serif", 8.68!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HESAP_TIPI.FormattingEnabled = True
        Me.HESAP_TIPI.Items.AddRange(New Object() {"KASA ÇIKIŞ FİŞİ", "KASA GİRİŞ FİŞİ"})
        Me.HESAP_TIPI.Location = New Drawing.Point(130, 16)
        Me.HESAP_TIPI.Name = "HESAP_TIPI"
        Me.HESAP_TIPI.Size = New Drawing.Size(167, 23)
        Me.HESAP_TIPI.TabIndex = 15
        '
        'KasaHesaplari
        '
        Me.AutoScaleDimensions = New Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Drawing.Size(722, 415)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KasaHesaplari"
        Me.StartPosition = Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "KASA HESAPLARI TANIMLAMA"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As Windows.Forms.GroupBox
    Friend WithEvents Label20 As Windows.Forms.Label
    Friend WithEvents HESAP_ADI As Windows.Forms.ComboBox
    Friend WithEvents Label8 As Windows.Forms.Label
    Friend WithEvents HESAP_KODU As Windows.Forms.ComboBox
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents HESAP_TIPI As Windows.Forms.ComboBox
    Friend WithEvents Button1 As Windows.Forms.Button
End Class
