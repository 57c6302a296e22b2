<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaturaGirisi
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents PARCA_ADET As System.Windows.Forms.TextBox
    Friend WithEvents ISKONTO_ORAN As System.Windows.Forms.TextBox
    Friend WithEvents KDV_ORAN As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents FATURA_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents KDV_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ISKONTO_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TASIMA_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents SIGORTA_PRIMI As System.Windows.Forms.TextBox
    Friend WithEvents KARGO_HACMI As System.Windows.Forms.TextBox
    Friend WithEvents AL_TEL As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PAKET_TIPI As System.Windows.Forms.ComboBox
    Friend WithEvents AL_EPOSTA As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents AL_VERGID As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents FATURA_DURUMU As System.Windows.Forms.CheckBox
    Friend WithEvents ATF_DURUMU As System.Windows.Forms.CheckBox
    Friend WithEvents BARKOD_DURUMU As System.Windows.Forms.CheckBox
    Friend WithEvents AL_VERGIN As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents AL_ILCE As System.Windows.Forms.ComboBox
    Friend WithEvents AL_IL As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents AL_ADRES As System.Windows.Forms.TextBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents SOZLESME_ADI As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SOZLESME_REF As System.Windows.Forms.ComboBox
    Friend WithEvents Ustyazi As System.Windows.Forms.Label
    Friend WithEvents Ustsatir As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents SIGORTA_DURUMU As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ODEME_TIPI As System.Windows.Forms.ComboBox
    Friend WithEvents KARGO_TIPI As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents IRSALIYE_TARIHI As BellaZo.DateTimePicker
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents IRSALIYE_NO As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GN_TEL As System.Windows.Forms.TextBox
    Friend WithEvents GN_EPOSTA As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GN_VERGIN As System.Windows.Forms.TextBox
    Friend WithEvents GN_VERGID As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GN_ILCE As System.Windows.Forms.ComboBox
    Friend WithEvents GN_IL As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GN_ADRES As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GN_UNVANI As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents CIKIS_BIRIM As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ATF_NO As System.Windows.Forms.TextBox
    Friend WithEvents FATURA_NO As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents VADE_TARIHI As BellaZo.DateTimePicker
    Friend WithEvents ATF_TARIH As BellaZo.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents AL_UNVANI As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents VARIS_BIRIM As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents EMTIA_TIPI As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents StatusStrip3 As System.Windows.Forms.StatusStrip
    Friend WithEvents FATURA_SERI As System.Windows.Forms.TextBox
    Friend WithEvents ATF_SERI As System.Windows.Forms.TextBox
    Friend WithEvents SIGORTA_ORANI As System.Windows.Forms.TextBox
    Friend WithEvents MATRAH_TUTARI As System.Windows.Forms.TextBox
    Friend WithEvents DOSYA_FIYATI As System.Windows.Forms.TextBox
    Friend WithEvents TASIMA_FIYATI As System.Windows.Forms.TextBox
    Friend WithEvents SOZLESME_BIRIM As System.Windows.Forms.ComboBox
    Friend WithEvents SOZLESME_TIPI As System.Windows.Forms.TextBox
    Friend WithEvents SOZLESME_ISKONTO As System.Windows.Forms.TextBox
    Friend WithEvents SOZLESME_DOSYA As System.Windows.Forms.TextBox
    Friend WithEvents SOZLESME_HACIM As System.Windows.Forms.TextBox
    Friend WithEvents Duzeltme_Paneli As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AKTIF_HESAP As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents YARDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IslemDevam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Duzeltme_Kapat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents BARKODBASLAM As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents BARKODBITTIS As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GN_SABIT As System.Windows.Forms.CheckBox
    Friend WithEvents AL_SABIT As System.Windows.Forms.CheckBox
    Friend WithEvents MUSTERI_KODU As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Temizleme As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Button_Kaydetme As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Button_Listeleme As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Bar_Goster As System.Windows.Forms.ToolStripProgressBar
End Class
