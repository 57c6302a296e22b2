' Designer-generated half of a Windows Forms report form, holding the control fields it shows: a
' date picker, unit and report-type combo boxes, menu items, a detail panel with a detail button
' column, and table layouts of labels. The constructor calls InitializeComponent before anything
' else. Dispose releases the component container before the base form. Two string fields keep a
' reference code and the unit reference captured when the form is created.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CiroAnalizRaporu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base disposal run even if releasing the component container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), and only if
            ' it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal runs last, after the owned components are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach through Handles clauses, and assigning a new control
    ''' to a field rewires those handlers.
    ''' </summary>
    Friend WithEvents BASLA_TARIH As BellaZo.DateTimePicker
    Friend WithEvents Onaylama As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BIRIM_LISTESI As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents DetayPanel As System.Windows.Forms.Panel
    Friend WithEvents DipToplam As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents FATURA_ADET As System.Windows.Forms.Label
    Friend WithEvents PARCA_MIKTARI As System.Windows.Forms.Label
    Friend WithEvents BRUT_TUTARI As System.Windows.Forms.Label
    Friend WithEvents DESI_KG As System.Windows.Forms.Label
    Friend WithEvents FATURA_NET As System.Windows.Forms.Label
    Friend WithEvents KDV_TOPLAMI As System.Windows.Forms.Label
    Friend WithEvents MATRAH_TUTARI As System.Windows.Forms.Label
    Friend WithEvents SIGORTA_PRIMI As System.Windows.Forms.Label
    Friend WithEvents ISK_TUTARI As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DETAY As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents RAPOR_TIPI As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents BEKLEYIN As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Has no initializer, so it stays Nothing until assigned.
    ''' </summary>
    Dim VARIS_REFKODU As String
    ''' <summary>
    ''' Read once when the instance is built, before the constructor body runs, so later changes to
    ''' SECILEN_BIRIMREF do not reach this form.
    ''' </summary>
    Dim RAPOR_BIRIMI As String = SECILEN_BIRIMREF

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
