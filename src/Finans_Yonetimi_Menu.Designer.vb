<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Finans_Yonetimi_Menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Finans_Yonetimi_Menu))
        Me.KasaFisiLink = New BellaZo.LinkLabel()
        Me.KasaIslemleriOnayLink = New BellaZo.LinkLabel()
        Me.GunlukKasaBulteniLink = New BellaZo.LinkLabel()
        Me.KasaOzetRaporuLink = New BellaZo.LinkLabel()
        Me.KasaGirisRaporuLink = New BellaZo.LinkLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KasaFisiLink
        '
        Me.KasaFisiLink.ActiveLinkColor = System.Drawing.Color.Black
        Me.KasaFisiLink.BackColor = System.Drawing.Color.Transparent
        Me.KasaFisiLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KasaFisiLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KasaFisiLink.ForeColor = System.Drawing.Color.Black
        Me.KasaFisiLink.Image = My.Resources.Resources.Rapor_01
        Me.KasaFisiLink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.KasaFisiLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.KasaFisiLink.LinkColor = System.Drawing.Color.Black
        Me.KasaFisiLink.Location = New System.Drawing.Point(1, 10)
        Me.KasaFisiLink.Name = "KasaFisiLink"
        Me.KasaFisiLink.Size = New System.Drawing.Size(130, 83)
        Me.KasaFisiLink.TabIndex = 163
        Me.KasaFisiLink.TabStop = True
        Me.KasaFisiLink.Text = "KASA FİŞİ"
        Me.KasaFisiLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.KasaFisiLink.VisitedLinkColor = System.Drawing.Color.Black
        '
        'KasaIslemleriOnayLink
        '
        Me.KasaIslemleriOnayLink.ActiveLinkColor = System.Drawing.Color.Black
        Me.KasaIslemleriOnayLink.BackColor = System.Drawing.Color.Transparent
        Me.KasaIslemleriOnayLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KasaIslemleriOnayLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KasaIslemleriOnayLink.ForeColor = System.Drawing.Color.Black
        Me.KasaIslemleriOnayLink.Image = My.Resources.Resources.Rapor_01
        Me.KasaIslemleriOnayLink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.KasaIslemleriOnayLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.KasaIslemleriOnayLink.LinkColor = System.Drawing.Color.Black
        Me.KasaIslemleriOnayLink.Location = New System.Drawing.Point(137, 10)
        Me.KasaIslemleriOnayLink.Name = "KasaIslemleriOnayLink"
        Me.KasaIslemleriOnayLink.Size = New System.Drawing.Size(130, 83)
        Me.KasaIslemleriOnayLink.TabIndex = 164
        Me.KasaIslemleriOnayLink.TabStop = True
        Me.KasaIslemleriOnayLink.Text = "KASA İŞLEMLERİ RED / ONAY"
        Me.KasaIslemleriOnayLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.KasaIslemleriOnayLink.VisitedLinkColor = System.Drawing.Color.Black
        '
        'GunlukKasaBulteniLink
        '
        Me.GunlukKasaBulteniLink.ActiveLinkColor = System.Drawing.Color.Black
        Me.GunlukKasaBulteniLink.BackColor = System.Drawing.Color.Transparent
        Me.GunlukKasaBulteniLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GunlukKasaBulteniLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GunlukKasaBulteniLink.ForeColor = System.Drawing.Color.Black
        Me.GunlukKasaBulteniLink.Image = My.Resources.Resources.Rapor_01
        Me.GunlukKasaBulteniLink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GunlukKasaBulteniLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.GunlukKasaBulteniLink.LinkColor = System.Drawing.Color.Black
        Me.GunlukKasaBulteniLink.Location = New System.Drawing.Point(278, 10)
        Me.GunlukKasaBulteniLink.Name = "GunlukKasaBulteniLink"
        Me.GunlukKasaBulteniLink.Size = New System.Drawing.Size(130, 83)
        Me.GunlukKasaBulteniLink.TabIndex = 165
        Me.GunlukKasaBulteniLink.TabStop = True
        Me.GunlukKasaBulteniLink.Text = "GÜNLÜK KASA BÜLTENİ"
        Me.GunlukKasaBulteniLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.GunlukKasaBulteniLink.VisitedLinkColor = System.Drawing.Color.Black
        '
        'KasaOzetRaporuLink
        '
        Me.KasaOzetRaporuLink.ActiveLinkColor = System.Drawing.Color.Black
        Me.KasaOzetRaporuLink.BackColor = System.Drawing.Color.Transparent
        Me.KasaOzetRaporuLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KasaOzetRaporuLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KasaOzetRaporuLink.ForeColor = System.Drawing.Color.Black
        Me.KasaOzetRaporuLink.Image = My.Resources.Resources.Rapor_01
        Me.KasaOzetRaporuLink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.KasaOzetRaporuLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.KasaOzetRaporuLink.LinkColor = System.Drawing.Color.Black
        Me.KasaOzetRaporuLink.Location = New System.Drawing.Point(414, 10)
        Me.KasaOzetRaporuLink.Name = "KasaOzetRaporuLink"
        Me.KasaOzetRaporuLink.Size = New System.Drawing.Size(130, 83)
        Me.KasaOzetRaporuLink.TabIndex = 166
        Me.KasaOzetRaporuLink.TabStop = True
        Me.KasaOzetRaporuLink.Text = "ŞUBE KASA ÖZET RAPORU"
        Me.KasaOzetRaporuLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.KasaOzetRaporuLink.VisitedLinkColor = System.Drawing.Color.Black
        '
        'KasaGirisRaporuLink
        '
        Me.KasaGirisRaporuLink.ActiveLinkColor = System.Drawing.Color.Black
        Me.KasaGirisRaporuLink.BackColor = System.Drawing.Color.Transparent
        Me.KasaGirisRaporuLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KasaGirisRaporuLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KasaGirisRaporuLink.ForeColor = System.Drawing.Color.Black
        Me.KasaGirisRaporuLink.Image = My.Resources.Resources.Rapor_01
        Me.KasaGirisRaporuLink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.KasaGirisRaporuLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.KasaGirisRaporuLink.LinkColor = System.Drawing.Color.Black
        Me.KasaGirisRaporuLink.Location = New System.Drawing.Point(1, 25)
        Me.KasaGirisRaporuLink.Name = "KasaGirisRaporuLink"
        Me.KasaGirisRaporuLink.Size = New System.Drawing.Size(130, 83)
        Me.KasaGirisRaporuLink.TabIndex = 167
        Me.KasaGirisRaporuLink.TabStop = True
        Me.KasaGirisRaporuLink.Text = "KASA GİRİŞ / ÇIKIŞ RAPORLARI"
        Me.KasaGirisRaporuLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.KasaGirisRaporuLink.VisitedLinkColor = System.Drawing.Color.Black
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Window
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 269)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(548, 22)
        Me.StatusStrip1.TabIndex = 168
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel1.Controls.Add(Me.KasaGirisRaporuLink)
        Me.Panel1.Location = New System.Drawing.Point(0, 137)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(548, 130)
        Me.Panel1.TabIndex = 169
        '
        'Finans_Yonetimi_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 291)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.KasaOzetRaporuLink)
        Me.Controls.Add(Me.GunlukKasaBulteniLink)
        Me.Controls.Add(Me.KasaIslemleriOnayLink)
        Me.Controls.Add(Me.KasaFisiLink)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Finans_Yonetimi_Menu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FİNANS YÖNETİMİ"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KasaFisiLink As BellaZo.LinkLabel
    Friend WithEvents KasaIslemleriOnayLink As BellaZo.LinkLabel
    Friend WithEvents GunlukKasaBulteniLink As BellaZo.LinkLabel
    Friend WithEvents KasaOzetRaporuLink As BellaZo.LinkLabel
    Friend WithEvents KasaGirisRaporuLink As BellaZo.LinkLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
