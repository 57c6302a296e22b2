' Partial Windows Forms class that declares the controls of a report form: a date picker, menu
' items, two toolbar combo boxes, a detail panel, table layouts of labels and a grid button
' column. It also keeps two string fields. Dispose releases the component container before the
' base form. InitializeComponent must run before any control is used.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GunlukTahsilatRaporu
    Inherits System.Windows.Forms.Form

    Private VARIS_REFKODU As String
    ''' <summary>
    ''' The value is read once, when the instance is created, because field initializers run before
    ''' the constructor body. Later changes to SECILEN_BIRIMREF do not reach this field unless it is
    ''' reassigned.
    ''' </summary>
    Private RAPOR_BIRIMI As String = SECILEN_BIRIMREF

    ''' <summary>
    ''' The WithEvents fields below start as Nothing, so InitializeComponent comes first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is disposed even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose, and the null check covers a
            ' form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, Handles clauses follow the field, so assigning a new control moves the
    ''' handlers to it.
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
    ''' <summary>
    ''' Button clicks arrive through the owning DataGridView's cell events, not through the column.
    ''' </summary>
    Friend WithEvents DETAY As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents RAPOR_TIPI As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents BEKLEYIN As System.Windows.Forms.ToolStripMenuItem
End Class
