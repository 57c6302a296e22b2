' Stands in for Crystal Reports' viewer control: it shows the report's name and, in grids, the rows
' of its data source and of each subreport's.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private source As Object
        Private ReadOnly title As New Label() With {.Dock = DockStyle.Top, .Height = 24}
        Private ReadOnly grids As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}

        Public Sub New()
            Controls.Add(grids)
            Controls.Add(title)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        ''' <summary>
        ''' SelectionFormula and ViewTimeSelectionFormula are only stored here and filter nothing,
        ''' unlike Crystal Reports, where they restrict the records the viewer shows.
        ''' </summary>
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                grids.Controls.Clear()
                Dim report As ReportDocument = TryCast(value, ReportDocument)
                If report Is Nothing Then title.Text = "" : Return
                title.Text = report.Name
                AddGrid(report.DataSource)
                For Each subreport As ReportDocument In report.Subreports.All
                    AddGrid(subreport.DataSource)
                Next
            End Set
        End Property

        Private Sub AddGrid(ByVal rows As DataTable)
            If rows Is Nothing Then Return
            grids.Controls.Add(New DataGridView() With {.DataSource = rows, .Width = 1000, .Height = 250, .ReadOnly = True})
        End Sub
    End Class

End Namespace
