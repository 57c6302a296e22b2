' Declares the controls of a report form and disposes its component container;
' InitializeComponent, called by the constructor, creates and wires these controls. A date picker,
' toolbar combo boxes and menu items, labels, a panel and tables, and a grid button column are
' declared here.
Imports System.Data.SqlClient
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GidenKargoRaporu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing until some other code assigns it.
    ''' </summary>
    Dim VARIS_REFKODU As String
    ''' <summary>
    ''' Field initializers run before the constructor body, so SECILEN_BIRIMREF is read once, when
    ''' the form is created.
    ''' </summary>
    Dim RAPOR_BIRIMI As String = SECILEN_BIRIMREF

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on the finalizer path, where managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring a field WithEvents lets methods attach through Handles clauses, and assigning a
    ''' new control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents BASLA_TARIH As DateTimePicker
    Friend WithEvents Onaylama As ToolStripMenuItem
    Friend WithEvents BIRIM_LISTESI As ToolStripComboBox
    Friend WithEvents DetayPanel As Panel
    Friend WithEvents DipToplam As TableLayoutPanel
    Friend WithEvents Label22 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents FATURA_ADET As Label
    Friend WithEvents PARCA_MIKTARI As Label
    Friend WithEvents BRUT_TUTARI As Label
    Friend WithEvents DESI_KG As Label
    Friend WithEvents FATURA_NET As Label
    Friend WithEvents KDV_TOPLAMI As Label
    Friend WithEvents MATRAH_TUTARI As Label
    Friend WithEvents SIGORTA_PRIMI As Label
    Friend WithEvents ISK_TUTARI As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents DETAY As DataGridViewButtonColumn
    Friend WithEvents RAPOR_TIPI As ToolStripComboBox
    Friend WithEvents BEKLEYIN As ToolStripMenuItem
End Class
