<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GunlukKasaBulteni
    Inherits System.Windows.Forms.Form

    Private RAPOR_BIRIMI As String = Module1.SECILEN_BIRIMREF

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

    Friend WithEvents DA_UA_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents DA_PO_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents YARDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Listele As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Yazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BITTIS_TARIH As BellaZo.DateTimePicker
    Friend WithEvents BASLA_TARIH As BellaZo.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DA_UA_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DA_TP_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents DA_TP_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents DA_PO_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents DA_NAKIT_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GN_TP_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents GN_TP_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents GN_PO_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents GN_UA_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GN_UA_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents GN_PO_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents DE_TP_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents DE_TP_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents DE_PO_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents DE_UA_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DE_UA_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents DE_PO_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GIRIS_TUTARI As System.Windows.Forms.ComboBox
    Friend WithEvents CIKIS_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents GIRIS_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents TAHSILAT_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents CIKIS_TUTARI As System.Windows.Forms.ComboBox
    Friend WithEvents DATH_TP_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents DATH_TP_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents DATH_PO_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents DATH_UA_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DATH_UA_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents DATH_PO_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GNTH_TP_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents GNTH_TP_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents GNTH_PO_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents GNTH_UA_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GNTH_UA_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents GNTH_PO_ADET As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TAHSILAT_TUTAR As System.Windows.Forms.ComboBox
    Friend WithEvents BEKLEYIN As System.Windows.Forms.ToolStripMenuItem
End Class
