<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KasaGirisRaporu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KasaGirisRaporu))
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.YARDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BIRIM_LISTESI = New System.Windows.Forms.ToolStripComboBox()
        Me.AramaButtonu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SECILEN_REF = New System.Windows.Forms.ToolStripTextBox()
        Me.BEKLEYIN = New System.Windows.Forms.ToolStripMenuItem()
        Me.BASLA_TARIH = New BellaZo.DateTimePicker()
        Me.BITTIS_TARIH = New BellaZo.DateTimePicker()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'YARDIMToolStripMenuItem
        '
        Me.YARDIMToolStripMenuItem.Name = "YARDIMToolStripMenuItem"
        Me.YARDIMToolStripMenuItem.Size = New System.Drawing.Size(42, 25)
        Me.YARDIMToolStripMenuItem.Text = "ARA"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.Location = New System.Drawing.Point(15, 31)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1163, 596)
        Me.DataGridView1.TabIndex = 162
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BIRIM_LISTESI, Me.AramaButtonu, Me.ToolStripMenuItem1, Me.SECILEN_REF, Me.BEKLEYIN})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1190, 34)
        Me.MenuStrip1.TabIndex = 183
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BIRIM_LISTESI
        '
        Me.BIRIM_LISTESI.AutoSize = False
        Me.BIRIM_LISTESI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BIRIM_LISTESI.DropDownWidth = 200
        Me.BIRIM_LISTESI.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.BIRIM_LISTESI.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.BIRIM_LISTESI.Margin = New System.Windows.Forms.Padding(275, 2, 5, 2)
        Me.BIRIM_LISTESI.MergeIndex = 1
        Me.BIRIM_LISTESI.Name = "BIRIM_LISTESI"
        Me.BIRIM_LISTESI.Size = New System.Drawing.Size(250, 29)
        Me.BIRIM_LISTESI.Tag = ""
        '
        'AramaButtonu
        '
        Me.AramaButtonu.AutoSize = False
        Me.AramaButtonu.BackColor = System.Drawing.SystemColors.Control
        Me.AramaButtonu.Image = CType(resources.GetObject("AramaButtonu.Image"), System.Drawing.Image)
        Me.AramaButtonu.Margin = New System.Windows.Forms.Padding(2)
        Me.AramaButtonu.Name = "AramaButtonu"
        Me.AramaButtonu.Size = New System.Drawing.Size(80, 29)
        Me.AramaButtonu.Text = "LİTELE"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripMenuItem1.AutoSize = False
        Me.ToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Margin = New System.Windows.Forms.Padding(2, 2, 13, 2)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(80, 29)
        Me.ToolStripMenuItem1.Text = "YAZDIR"
        '
        'SECILEN_REF
        '
        Me.SECILEN_REF.Name = "SECILEN_REF"
        Me.SECILEN_REF.Size = New System.Drawing.Size(100, 30)
        Me.SECILEN_REF.Visible = False
        '
        'BEKLEYIN
        '
        Me.BEKLEYIN.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BEKLEYIN.ForeColor = System.Drawing.Color.Red
        Me.BEKLEYIN.Margin = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.BEKLEYIN.Name = "BEKLEYIN"
        Me.BEKLEYIN.Size = New System.Drawing.Size(115, 30)
        Me.BEKLEYIN.Text = "LÜTFEN BEKLEYİN"
        '
        'BASLA_TARIH
        '
        Me.BASLA_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BASLA_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.BASLA_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BASLA_TARIH.Location = New System.Drawing.Point(15, 3)
        Me.BASLA_TARIH.Name = "BASLA_TARIH"
        Me.BASLA_TARIH.Size = New System.Drawing.Size(127, 29)
        Me.BASLA_TARIH.TabIndex = 235
        '
        'BITTIS_TARIH
        '
        Me.BITTIS_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BITTIS_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.BITTIS_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BITTIS_TARIH.Location = New System.Drawing.Point(145, 3)
        Me.BITTIS_TARIH.Name = "BITTIS_TARIH"
        Me.BITTIS_TARIH.Size = New System.Drawing.Size(127, 29)
        Me.BITTIS_TARIH.TabIndex = 236
        '
        'KasaGirisRaporu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1190, 639)
        Me.Controls.Add(Me.BITTIS_TARIH)
        Me.Controls.Add(Me.BASLA_TARIH)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KasaGirisRaporu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KASA GİRİŞ / ÇIKIŞ RAPORLARI"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents YARDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AramaButtonu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BASLA_TARIH As BellaZo.DateTimePicker
    Friend WithEvents BITTIS_TARIH As BellaZo.DateTimePicker
    Friend WithEvents SECILEN_REF As ToolStripTextBox
    Private WithEvents BIRIM_LISTESI As ToolStripComboBox
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents BEKLEYIN As ToolStripMenuItem
End Class
