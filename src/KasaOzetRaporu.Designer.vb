<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KasaOzetRaporu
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KasaOzetRaporu))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.YARDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.BIRIM_LISTESI = New System.Windows.Forms.ToolStripComboBox
        Me.Listele = New System.Windows.Forms.ToolStripMenuItem
        Me.Yazdir = New System.Windows.Forms.ToolStripMenuItem
        Me.BEKLEYIN = New System.Windows.Forms.ToolStripMenuItem
        Me.BITTIS_TARIH = New BellaZo.DateTimePicker
        Me.BASLA_TARIH = New BellaZo.DateTimePicker
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DETAY = New System.Windows.Forms.DataGridViewButtonColumn
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.KASA_NAKIT = New System.Windows.Forms.Label
        Me.GUNLUK_CIKISLAR = New System.Windows.Forms.Label
        Me.GUNLUK_GIRISLER = New System.Windows.Forms.Label
        Me.GUNLUK_TAHSILAT = New System.Windows.Forms.Label
        Me.DEVIR_ALAN = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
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
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BIRIM_LISTESI, Me.Listele, Me.Yazdir, Me.BEKLEYIN})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1056, 34)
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
        'Listele
        '
        Me.Listele.BackColor = System.Drawing.SystemColors.Control
        Me.Listele.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Listele.Image = CType(resources.GetObject("Listele.Image"), System.Drawing.Image)
        Me.Listele.Margin = New System.Windows.Forms.Padding(2)
        Me.Listele.Name = "Listele"
        Me.Listele.Size = New System.Drawing.Size(75, 26)
        Me.Listele.Text = "LISTELE"
        '
        'Yazdir
        '
        Me.Yazdir.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Yazdir.BackColor = System.Drawing.SystemColors.Control
        Me.Yazdir.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Yazdir.Image = CType(resources.GetObject("Yazdir.Image"), System.Drawing.Image)
        Me.Yazdir.Margin = New System.Windows.Forms.Padding(2, 2, 12, 2)
        Me.Yazdir.Name = "Yazdir"
        Me.Yazdir.Size = New System.Drawing.Size(74, 26)
        Me.Yazdir.Text = "YAZDIR"
        '
        'BEKLEYIN
        '
        Me.BEKLEYIN.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BEKLEYIN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BEKLEYIN.ForeColor = System.Drawing.Color.Red
        Me.BEKLEYIN.Margin = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.BEKLEYIN.Name = "BEKLEYIN"
        Me.BEKLEYIN.Size = New System.Drawing.Size(125, 30)
        Me.BEKLEYIN.Text = "LÜTFEN BEKLEYİNİZ"
        '
        'BITTIS_TARIH
        '
        Me.BITTIS_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BITTIS_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.BITTIS_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BITTIS_TARIH.Location = New System.Drawing.Point(143, 4)
        Me.BITTIS_TARIH.Name = "BITTIS_TARIH"
        Me.BITTIS_TARIH.Size = New System.Drawing.Size(127, 29)
        Me.BITTIS_TARIH.TabIndex = 186
        '
        'BASLA_TARIH
        '
        Me.BASLA_TARIH.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BASLA_TARIH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.BASLA_TARIH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BASLA_TARIH.Location = New System.Drawing.Point(13, 4)
        Me.BASLA_TARIH.Name = "BASLA_TARIH"
        Me.BASLA_TARIH.Size = New System.Drawing.Size(127, 29)
        Me.BASLA_TARIH.TabIndex = 185
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 594)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1056, 12)
        Me.StatusStrip1.TabIndex = 200
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.SlateGray
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DETAY})
        Me.DataGridView1.Location = New System.Drawing.Point(13, 39)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1031, 506)
        Me.DataGridView1.TabIndex = 204
        '
        'DETAY
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DETAY.DefaultCellStyle = DataGridViewCellStyle10
        Me.DETAY.HeaderText = "DETAY"
        Me.DETAY.Name = "DETAY"
        Me.DETAY.ReadOnly = True
        Me.DETAY.Text = "DETAY"
        Me.DETAY.ToolTipText = "DETAY"
        Me.DETAY.UseColumnTextForButtonValue = True
        Me.DETAY.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Linen
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.12918!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.87082!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 203.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 203.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 206.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.KASA_NAKIT, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GUNLUK_CIKISLAR, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GUNLUK_GIRISLER, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GUNLUK_TAHSILAT, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DEVIR_ALAN, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(13, 551)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.11111!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.88889!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1031, 46)
        Me.TableLayoutPanel1.TabIndex = 205
        '
        'KASA_NAKIT
        '
        Me.KASA_NAKIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KASA_NAKIT.Location = New System.Drawing.Point(826, 23)
        Me.KASA_NAKIT.Name = "KASA_NAKIT"
        Me.KASA_NAKIT.Size = New System.Drawing.Size(201, 22)
        Me.KASA_NAKIT.TabIndex = 9
        Me.KASA_NAKIT.Text = "0"
        Me.KASA_NAKIT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GUNLUK_CIKISLAR
        '
        Me.GUNLUK_CIKISLAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GUNLUK_CIKISLAR.Location = New System.Drawing.Point(622, 23)
        Me.GUNLUK_CIKISLAR.Name = "GUNLUK_CIKISLAR"
        Me.GUNLUK_CIKISLAR.Size = New System.Drawing.Size(197, 22)
        Me.GUNLUK_CIKISLAR.TabIndex = 8
        Me.GUNLUK_CIKISLAR.Text = "0"
        Me.GUNLUK_CIKISLAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GUNLUK_GIRISLER
        '
        Me.GUNLUK_GIRISLER.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GUNLUK_GIRISLER.Location = New System.Drawing.Point(418, 23)
        Me.GUNLUK_GIRISLER.Name = "GUNLUK_GIRISLER"
        Me.GUNLUK_GIRISLER.Size = New System.Drawing.Size(197, 22)
        Me.GUNLUK_GIRISLER.TabIndex = 7
        Me.GUNLUK_GIRISLER.Text = "0"
        Me.GUNLUK_GIRISLER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GUNLUK_TAHSILAT
        '
        Me.GUNLUK_TAHSILAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GUNLUK_TAHSILAT.Location = New System.Drawing.Point(199, 23)
        Me.GUNLUK_TAHSILAT.Name = "GUNLUK_TAHSILAT"
        Me.GUNLUK_TAHSILAT.Size = New System.Drawing.Size(212, 22)
        Me.GUNLUK_TAHSILAT.TabIndex = 6
        Me.GUNLUK_TAHSILAT.Text = "0"
        Me.GUNLUK_TAHSILAT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DEVIR_ALAN
        '
        Me.DEVIR_ALAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DEVIR_ALAN.Location = New System.Drawing.Point(4, 23)
        Me.DEVIR_ALAN.Name = "DEVIR_ALAN"
        Me.DEVIR_ALAN.Size = New System.Drawing.Size(188, 22)
        Me.DEVIR_ALAN.TabIndex = 5
        Me.DEVIR_ALAN.Text = "0"
        Me.DEVIR_ALAN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(826, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(185, 18)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "KASA NAKİT TUTARI"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(622, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "ÇIKIŞLAR TUTARI"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(418, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(197, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "GİRİŞLER TUTARI"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(199, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(212, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "TAHSİLAT TUTARI"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DEVİR ALAN NAKİT"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KasaOzetRaporu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1056, 606)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.BITTIS_TARIH)
        Me.Controls.Add(Me.BASLA_TARIH)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KasaOzetRaporu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ŞUBE KASA ÖZET RAPORU"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents YARDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Listele As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Yazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BITTIS_TARIH As BellaZo.DateTimePicker
    Friend WithEvents BASLA_TARIH As BellaZo.DateTimePicker
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DETAY As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DEVIR_ALAN As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KASA_NAKIT As System.Windows.Forms.Label
    Friend WithEvents GUNLUK_CIKISLAR As System.Windows.Forms.Label
    Friend WithEvents GUNLUK_GIRISLER As System.Windows.Forms.Label
    Friend WithEvents GUNLUK_TAHSILAT As System.Windows.Forms.Label
    Private WithEvents BIRIM_LISTESI As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents BEKLEYIN As System.Windows.Forms.ToolStripMenuItem

End Class
