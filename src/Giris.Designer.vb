<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Giris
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
        Me.HESAP_ADI = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HESAP_PASS = New System.Windows.Forms.TextBox()
        Me.GirisButton = New System.Windows.Forms.Button()
        Me.CikisButton = New System.Windows.Forms.Button()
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
        Me.Label1.Text = "KULLANICI ADI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HESAP_ADI
        '
        Me.HESAP_ADI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HESAP_ADI.Location = New System.Drawing.Point(136, 15)
        Me.HESAP_ADI.Name = "HESAP_ADI"
        Me.HESAP_ADI.Size = New System.Drawing.Size(180, 22)
        Me.HESAP_ADI.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "ŞİFRE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HESAP_PASS
        '
        Me.HESAP_PASS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HESAP_PASS.Location = New System.Drawing.Point(136, 44)
        Me.HESAP_PASS.Name = "HESAP_PASS"
        Me.HESAP_PASS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.HESAP_PASS.Size = New System.Drawing.Size(180, 22)
        Me.HESAP_PASS.TabIndex = 1
        '
        'GirisButton
        '
        Me.GirisButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GirisButton.Location = New System.Drawing.Point(136, 76)
        Me.GirisButton.Name = "GirisButton"
        Me.GirisButton.Size = New System.Drawing.Size(87, 30)
        Me.GirisButton.TabIndex = 2
        Me.GirisButton.Text = "GİRİŞ"
        Me.GirisButton.UseVisualStyleBackColor = True
        '
        'CikisButton
        '
        Me.CikisButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CikisButton.Location = New System.Drawing.Point(229, 76)
        Me.CikisButton.Name = "CikisButton"
        Me.CikisButton.Size = New System.Drawing.Size(87, 30)
        Me.CikisButton.TabIndex = 3
        Me.CikisButton.Text = "ÇIKIŞ"
        Me.CikisButton.UseVisualStyleBackColor = True
        '
        'Giris
        '
        Me.AcceptButton = Me.GirisButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CikisButton
        Me.ClientSize = New System.Drawing.Size(330, 118)
        Me.Controls.Add(Me.CikisButton)
        Me.Controls.Add(Me.GirisButton)
        Me.Controls.Add(Me.HESAP_PASS)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.HESAP_ADI)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Giris"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WELVIREX YAZILIM - KULLANICI GİRİŞİ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HESAP_ADI As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HESAP_PASS As System.Windows.Forms.TextBox
    Friend WithEvents GirisButton As System.Windows.Forms.Button
    Friend WithEvents CikisButton As System.Windows.Forms.Button
End Class
