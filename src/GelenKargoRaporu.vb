' Declares a designer-generated part of a Windows form: its controls as WithEvents fields, two
' string fields, a constructor that builds the controls, and a Dispose that releases the component
' container before the base form.
Imports System, System.Data, Microsoft.Win32
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GelenKargoRaporu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles receive this control's events; the field stays
    ''' Nothing until InitializeComponent assigns it.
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
    ''' Starts as Nothing until some code assigns it.
    ''' </summary>
    Dim VARIS_REFKODU As String
    ''' <summary>
    ''' Field initializers run when the form is constructed, before the constructor body, so this
    ''' takes whatever Module1.SECILEN_BIRIMREF holds at that moment; later reassignments of it do
    ''' not reach this field.
    ''' </summary>
    Dim RAPOR_BIRIMI As String = Module1.SECILEN_BIRIMREF

    ''' <summary>
    ''' Until InitializeComponent returns, the WithEvents control fields above are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The Nothing check covers forms where no component needed a container; when disposing
            ' is False, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' It sits in Finally so the base form still releases its resources even if disposing
            ' the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
