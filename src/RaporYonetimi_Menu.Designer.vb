<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RaporYonetimi_Menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RaporYonetimi_Menu))
        Me.CikanKargoListesiLink = New BellaZo.LinkLabel()
        Me.GidenKargoRaporuLink = New BellaZo.LinkLabel()
        Me.CiroAnalizRaporuLink = New BellaZo.LinkLabel()
        Me.GelenKargoRaporuLink = New BellaZo.LinkLabel()
        Me.GunlukTahsilatRaporuLink = New BellaZo.LinkLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CikanKargoListesiLink
        '
        Me.CikanKargoListesiLink.ActiveLinkColor = System.Drawing.Color.Black
        Me.CikanKargoListesiLink.BackColor = System.Drawing.Color.Transparent
        Me.CikanKargoListesiLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CikanKargoListesiLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CikanKargoListesiLink.ForeColor = System.Drawing.Color.Black
        Me.CikanKargoListesiLink.Image = My.Resources.Resources.Rapor_03
        Me.CikanKargoListesiLink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CikanKargoListesiLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.CikanKargoListesiLink.LinkColor = System.Drawing.Color.Black
        Me.CikanKargoListesiLink.Location = New System.Drawing.Point(1, 10)
        Me.CikanKargoListesiLink.Name = "CikanKargoListesiLink"
        Me.CikanKargoListesiLink.Size = New System.Drawing.Size(130, 83)
        Me.CikanKargoListesiLink.TabIndex = 163
        Me.CikanKargoListesiLink.TabStop = True
        Me.CikanKargoListesiLink.Text = "ÇIKAN KARGO LİSTESİ"
        Me.CikanKargoListesiLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CikanKargoListesiLink.VisitedLinkColor = System.Drawing.Color.Black
        '
        'GidenKargoRaporuLink
        '
        Me.GidenKargoRaporuLink.ActiveLinkColor = System.Drawing.Color.Black
        Me.GidenKargoRaporuLink.BackColor = System.Drawing.Color.Transparent
        Me.GidenKargoRaporuLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GidenKargoRaporuLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GidenKargoRaporuLink.ForeColor = System.Drawing.Color.Black
        Me.GidenKargoRaporuLink.Image = My.Resources.Resources.Rapor_03
        Me.GidenKargoRaporuLink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GidenKargoRaporuLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.GidenKargoRaporuLink.LinkColor = System.Drawing.Color.Black
        Me.GidenKargoRaporuLink.Location = New System.Drawing.Point(137, 10)
        Me.GidenKargoRaporuLink.Name = "GidenKargoRaporuLink"
        Me.GidenKargoRaporuLink.Size = New System.Drawing.Size(130, 83)
        Me.GidenKargoRaporuLink.TabIndex = 164
        Me.GidenKargoRaporuLink.TabStop = True
        Me.GidenKargoRaporuLink.Text = "GİDEN KARGO RAPORU"
        Me.GidenKargoRaporuLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.GidenKargoRaporuLink.VisitedLinkColor = System.Drawing.Color.Black
        '
        'CiroAnalizRaporuLink
        '
        Me.CiroAnalizRaporuLink.ActiveLinkColor = System.Drawing.Color.Black
        Me.CiroAnalizRaporuLink.BackColor = System.Drawing.Color.Transparent
        Me.CiroAnalizRaporuLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CiroAnalizRaporuLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CiroAnalizRaporuLink.ForeColor = System.Drawing.Color.Black
        Me.CiroAnalizRaporuLink.Image = My.Resources.Resources.Rapor_03
        Me.CiroAnalizRaporuLink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CiroAnalizRaporuLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.CiroAnalizRaporuLink.LinkColor = System.Drawing.Color.Black
        Me.CiroAnalizRaporuLink.Location = New System.Drawing.Point(278, 10)
        Me.CiroAnalizRaporuLink.Name = "CiroAnalizRaporuLink"
        Me.CiroAnalizRaporuLink.Size = New System.Drawing.Size(130, 83)
        Me.CiroAnalizRaporuLink.TabIndex = 165
        Me.CiroAnalizRaporuLink.TabStop = True
        Me.CiroAnalizRaporuLink.Text = "CİRO ANALİZ RAPORU"
        Me.CiroAnalizRaporuLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CiroAnalizRaporuLink.VisitedLinkColor = System.Drawing.Color.Black
        '
        'GelenKargoRaporuLink
        '
        Me.GelenKargoRaporuLink.ActiveLinkColor = System.Drawing.Color.Black
        Me.GelenKargoRaporuLink.BackColor = System.Drawing.Color.Transparent
        Me.GelenKargoRaporuLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GelenKargoRaporuLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GelenKargoRaporuLink.ForeColor = System.Drawing.Color.Black
        Me.GelenKargoRaporuLink.Image = My.Resources.Resources.Rapor_03
        Me.GelenKargoRaporuLink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GelenKargoRaporuLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.GelenKargoRaporuLink.LinkColor = System.Drawing.Color.Black
        Me.GelenKargoRaporuLink.Location = New System.Drawing.Point(414, 10)
        Me.GelenKargoRaporuLink.Name = "GelenKargoRaporuLink"
        Me.GelenKargoRaporuLink.Size = New System.Drawing.Size(130, 83)
        Me.GelenKargoRaporuLink.TabIndex = 166
        Me.GelenKargoRaporuLink.TabStop = True
        Me.GelenKargoRaporuLink.Text = "GELEN KARGO RAPORU"
        Me.GelenKargoRaporuLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.GelenKargoRaporuLink.VisitedLinkColor = System.Drawing.Color.Black
        '
        'GunlukTahsilatRaporuLink
        '
        Me.GunlukTahsilatRaporuLink.ActiveLinkColor = System.Drawing.Color.Black
        Me.GunlukTahsilatRaporuLink.BackColor = System.Drawing.Color.Transparent
        Me.GunlukTahsilatRaporuLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GunlukTahsilatRaporuLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GunlukTahsilatRaporuLink.ForeColor = System.Drawing.Color.Black
        Me.GunlukTahsilatRaporuLink.Image = My.Resources.Resources.Rapor_03
        Me.GunlukTahsilatRaporuLink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GunlukTahsilatRaporuLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.GunlukTahsilatRaporuLink.LinkColor = System.Drawing.Color.Black
        Me.GunlukTahsilatRaporuLink.Location = New System.Drawing.Point(1, 25)
        Me.GunlukTahsilatRaporuLink.Name = "GunlukTahsilatRaporuLink"
        Me.GunlukTahsilatRaporuLink.Size = New System.Drawing.Size(130, 83)
        Me.GunlukTahsilatRaporuLink.TabIndex = 167
        Me.GunlukTahsilatRaporuLink.TabStop = True
        Me.GunlukTahsilatRaporuLink.Text = "GÜNLÜK TAHSİLAT RAPORU"
        Me.GunlukTahsilatRaporuLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.GunlukTahsilatRaporuLink.VisitedLinkColor = System.Drawing.Color.Black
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
        Me.Panel1.Controls.Add(Me.GunlukTahsilatRaporuLink)
        Me.Panel1.Location = New System.Drawing.Point(0, 137)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(548, 130)
        Me.Panel1.TabIndex = 169
        '
        'RaporYonetimi_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 291)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GelenKargoRaporuLink)
        Me.Controls.Add(Me.CiroAnalizRaporuLink)
        Me.Controls.Add(Me.GidenKargoRaporuLink)
        Me.Controls.Add(Me.CikanKargoListesiLink)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RaporYonetimi_Menu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RAPORLAMA"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CikanKargoListesiLink As BellaZo.LinkLabel
    Friend WithEvents GidenKargoRaporuLink As BellaZo.LinkLabel
    Friend WithEvents CiroAnalizRaporuLink As BellaZo.LinkLabel
    Friend WithEvents GelenKargoRaporuLink As BellaZo.LinkLabel
    Friend WithEvents GunlukTahsilatRaporuLink As BellaZo.LinkLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
