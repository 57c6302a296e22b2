<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rapor_Menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rapor_Menu))
        Me.Raporlama = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'Raporlama
        '
        Me.Raporlama.ActiveViewIndex = -1
        Me.Raporlama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Raporlama.DisplayGroupTree = False
        Me.Raporlama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Raporlama.Location = New System.Drawing.Point(0, 0)
        Me.Raporlama.Name = "Raporlama"
        Me.Raporlama.SelectionFormula = ""
        Me.Raporlama.Size = New System.Drawing.Size(1047, 564)
        Me.Raporlama.TabIndex = 0
        Me.Raporlama.ViewTimeSelectionFormula = ""
        '
        'Rapor_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1047, 564)
        Me.Controls.Add(Me.Raporlama)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Rapor_Menu"
        Me.ShowInTaskbar = False
        Me.Text = "WELVIREX RAPORLAMA"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Raporlama As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
