<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HareketYonetimi_Menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HareketYonetimi_Menu))
        Me.LinkLabel8 = New BellaZo.LinkLabel()
        Me.LinkLabel7 = New BellaZo.LinkLabel()
        Me.LinkLabel6 = New BellaZo.LinkLabel()
        Me.LinkLabel5 = New BellaZo.LinkLabel()
        Me.LinkLabel4 = New BellaZo.LinkLabel()
        Me.LinkLabel2 = New BellaZo.LinkLabel()
        Me.LinkLabel1 = New BellaZo.LinkLabel()
        Me.MenuLogo1 = New BellaZo.LinkLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel8.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel8.Image = My.Resources.Resources.Rapor_02
        Me.LinkLabel8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.Location = New System.Drawing.Point(414, 25)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(130, 83)
        Me.LinkLabel8.TabIndex = 172
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "TAHSİL EDİLMEMİŞ FATURA LİSTESİ"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LinkLabel8.VisitedLinkColor = System.Drawing.Color.Black
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel7.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel7.Image = My.Resources.Resources.Rapor_02
        Me.LinkLabel7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.Location = New System.Drawing.Point(137, 25)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(130, 83)
        Me.LinkLabel7.TabIndex = 171
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "FATURASIZ ATF LER LİSTESİ"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LinkLabel7.VisitedLinkColor = System.Drawing.Color.Black
        '
        'LinkLabel6
        '
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel6.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel6.Image = My.Resources.Resources.Rapor_02
        Me.LinkLabel6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(1, 25)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(130, 83)
        Me.LinkLabel6.TabIndex = 170
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "TOPLU FATURALANDIRMA"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LinkLabel6.VisitedLinkColor = System.Drawing.Color.Black
        '
        'LinkLabel5
        '
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel5.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel5.Image = My.Resources.Resources.Rapor_02
        Me.LinkLabel5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.Location = New System.Drawing.Point(414, 10)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(130, 83)
        Me.LinkLabel5.TabIndex = 168
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "KARGO TESLİMAT GİRİŞLERİ"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LinkLabel5.VisitedLinkColor = System.Drawing.Color.Black
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel4.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel4.Image = My.Resources.Resources.Rapor_02
        Me.LinkLabel4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(278, 10)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(130, 83)
        Me.LinkLabel4.TabIndex = 167
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "TAHSİLAT BORÇLANDIRMA"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LinkLabel4.VisitedLinkColor = System.Drawing.Color.Black
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel2.Image = My.Resources.Resources.Rapor_02
        Me.LinkLabel2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(278, 25)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(130, 83)
        Me.LinkLabel2.TabIndex = 165
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "KARGO YÖNLENDİRME"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.Black
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel1.Image = My.Resources.Resources.Rapor_02
        Me.LinkLabel1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(137, 10)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(130, 83)
        Me.LinkLabel1.TabIndex = 164
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ÇIKIŞ KARGOLARI ONAYLA"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Black
        '
        'MenuLogo1
        '
        Me.MenuLogo1.ActiveLinkColor = System.Drawing.Color.Black
        Me.MenuLogo1.BackColor = System.Drawing.Color.Transparent
        Me.MenuLogo1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuLogo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MenuLogo1.ForeColor = System.Drawing.Color.Black
        Me.MenuLogo1.Image = My.Resources.Resources.Rapor_02
        Me.MenuLogo1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MenuLogo1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.MenuLogo1.LinkColor = System.Drawing.Color.Black
        Me.MenuLogo1.Location = New System.Drawing.Point(1, 10)
        Me.MenuLogo1.Name = "MenuLogo1"
        Me.MenuLogo1.Size = New System.Drawing.Size(130, 83)
        Me.MenuLogo1.TabIndex = 163
        Me.MenuLogo1.TabStop = True
        Me.MenuLogo1.Text = "PERAKENDE FATURA GİRİŞİ"
        Me.MenuLogo1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.MenuLogo1.VisitedLinkColor = System.Drawing.Color.Black
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Window
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 269)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(548, 22)
        Me.StatusStrip1.TabIndex = 173
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel1.Controls.Add(Me.LinkLabel6)
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.LinkLabel8)
        Me.Panel1.Controls.Add(Me.LinkLabel7)
        Me.Panel1.Location = New System.Drawing.Point(0, 137)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(548, 130)
        Me.Panel1.TabIndex = 174
        '
        'HareketYonetimi_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 291)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.MenuLogo1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HareketYonetimi_Menu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HAREKET YÖNETİMİ"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuLogo1 As BellaZo.LinkLabel
    Friend WithEvents LinkLabel1 As BellaZo.LinkLabel
    Friend WithEvents LinkLabel2 As BellaZo.LinkLabel
    Friend WithEvents LinkLabel4 As BellaZo.LinkLabel
    Friend WithEvents LinkLabel5 As BellaZo.LinkLabel
    Friend WithEvents LinkLabel6 As BellaZo.LinkLabel
    Friend WithEvents LinkLabel7 As BellaZo.LinkLabel
    Friend WithEvents LinkLabel8 As BellaZo.LinkLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
