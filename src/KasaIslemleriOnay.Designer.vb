<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KasaIslemleriOnay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KasaIslemleriOnay))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.YARDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FIS_DURUMU = New System.Windows.Forms.ToolStripComboBox()
        Me.AramaButtonu = New System.Windows.Forms.ToolStripMenuItem()
        Me.KARGO_SEC = New System.Windows.Forms.CheckBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ISLEM_TIPI = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SECIM = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.BITTIS_TARIH = New BellaZo.DateTimePicker()
        Me.BASLA_TARIH = New BellaZo.DateTimePicker()
        Me.ISLEM_TARIHI = New BellaZo.DateTimePicker()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.FIS_DURUMU, Me.AramaButtonu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1094, 31)
        Me.MenuStrip1.TabIndex = 183
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripMenuItem4.Enabled = False
        Me.ToolStripMenuItem4.Margin = New System.Windows.Forms.Padding(2, 2, 103, 2)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(99, 23)
        Me.ToolStripMenuItem4.Text = "ISLEM TARİHİ  :"
        '
        'FIS_DURUMU
        '
        Me.FIS_DURUMU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FIS_DURUMU.DropDownWidth = 235
        Me.FIS_DURUMU.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.FIS_DURUMU.Items.AddRange(New Object() {"HEPSİ", "ONAY BEKLEYEN", "ONAYLI", "RED EDİLENLER"})
        Me.FIS_DURUMU.Margin = New System.Windows.Forms.Padding(206, 2, 2, 2)
        Me.FIS_DURUMU.MergeIndex = 1
        Me.FIS_DURUMU.Name = "FIS_DURUMU"
        Me.FIS_DURUMU.Size = New System.Drawing.Size(140, 23)
        Me.FIS_DURUMU.Tag = ""
        '
        'AramaButtonu
        '
        Me.AramaButtonu.BackColor = System.Drawing.SystemColors.Control
        Me.AramaButtonu.Image = CType(resources.GetObject("AramaButtonu.Image"), System.Drawing.Image)
        Me.AramaButtonu.Margin = New System.Windows.Forms.Padding(4, 2, 2, 2)
        Me.AramaButtonu.Name = "AramaButtonu"
        Me.AramaButtonu.Size = New System.Drawing.Size(75, 23)
        Me.AramaButtonu.Text = "LISTELE"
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
        Me.Panel7.Controls.Add(Me.ISLEM_TIPI)
        Me.Panel7.Controls.Add(Me.Button8)
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Controls.Add(Me.Button3)
        Me.Panel7.Location = New System.Drawing.Point(12, 619)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1072, 38)
        Me.Panel7.TabIndex = 226
        '
        'ISLEM_TIPI
        '
        Me.ISLEM_TIPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ISLEM_TIPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ISLEM_TIPI.FormattingEnabled = True
        Me.ISLEM_TIPI.Items.AddRange(New Object() {"ONAYLA", "RED ET"})
        Me.ISLEM_TIPI.Location = New System.Drawing.Point(3, 3)
        Me.ISLEM_TIPI.Name = "ISLEM_TIPI"
        Me.ISLEM_TIPI.Size = New System.Drawing.Size(121, 28)
        Me.ISLEM_TIPI.TabIndex = 176
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(882, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(93, 30)
        Me.Button8.TabIndex = 175
        Me.Button8.Text = "TEMİZLE"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(983, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 30)
        Me.Button1.TabIndex = 174
        Me.Button1.Text = "YAZDIR"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(131, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 30)
        Me.Button3.TabIndex = 172
        Me.Button3.Text = "UYGULA"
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
        Me.DataGridView1.Size = New System.Drawing.Size(1072, 576)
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
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Control
        Me.Panel8.Controls.Add(Me.KARGO_SEC)
        Me.Panel8.Controls.Add(Me.DataGridView1)
        Me.Panel8.Location = New System.Drawing.Point(12, 36)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1072, 580)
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
        'ISLEM_TARIHI
        '
        Me.ISLEM_TARIHI.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ISLEM_TARIHI.Enabled = False
        Me.ISLEM_TARIHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.55!)
        Me.ISLEM_TARIHI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ISLEM_TARIHI.Location = New System.Drawing.Point(983, 4)
        Me.ISLEM_TARIHI.Name = "ISLEM_TARIHI"
        Me.ISLEM_TARIHI.Size = New System.Drawing.Size(101, 25)
        Me.ISLEM_TARIHI.TabIndex = 236
        '
        'KasaIslemleriOnay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1094, 659)
        Me.Controls.Add(Me.ISLEM_TARIHI)
        Me.Controls.Add(Me.BITTIS_TARIH)
        Me.Controls.Add(Me.BASLA_TARIH)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KasaIslemleriOnay"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KASA İŞLEMLERİ RED / ONAY"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents YARDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KARGO_SEC As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents SECIM As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents AramaButtonu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BITTIS_TARIH As BellaZo.DateTimePicker
    Friend WithEvents BASLA_TARIH As BellaZo.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ISLEM_TARIHI As BellaZo.DateTimePicker
    Private WithEvents FIS_DURUMU As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ISLEM_TIPI As System.Windows.Forms.ComboBox
End Class
