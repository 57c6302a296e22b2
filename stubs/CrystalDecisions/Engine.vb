' Stands in for Crystal Reports (a report renderer that can't be had here): only the types and
' members the program calls. A report keeps the rows it is given; the viewer (Viewer.vb) shows them
' in a grid and PrintToPrinter writes them as text to crystal-print.txt in the program's folder.
Imports System.IO
Imports System.Text

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private loadedFile As String = ""
        Private table As DataTable
        Private ReadOnly subs As New Subreports()

        Public ReadOnly Property PrintOptions As New PrintOptions()
        Public ReadOnly Property ReportDefinition As New ReportDefinition()

        ''' <summary>The report's name: its .rpt file, loaded or embedded.</summary>
        Public Overridable ReadOnly Property Name As String
            Get
                Return Path.GetFileName(loadedFile.Replace("\", "/"))
            End Get
        End Property

        ''' <summary>The rows given with SetDataSource, or Nothing.</summary>
        Public ReadOnly Property DataSource As DataTable
            Get
                Return table
            End Get
        End Property

        Public ReadOnly Property Subreports As Subreports
            Get
                Return subs
            End Get
        End Property

        Public Sub Load(ByVal filename As String)
            loadedFile = filename
        End Sub

        Public Sub SetDataSource(ByVal data As Object)
            If TypeOf data Is DataSet Then data = CType(data, DataSet).Tables(0)
            table = CType(data, DataTable)
        End Sub

        ''' <summary>Lets go of the loaded file and the rows.</summary>
        Public Sub Close()
            loadedFile = ""
            table = Nothing
        End Sub

        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim text As New StringBuilder()
            text.AppendLine("=== " & Name)
            AppendRows(text, table)
            For Each subreport As ReportDocument In subs.All
                AppendRows(text, subreport.DataSource)
            Next
            File.AppendAllText(PrintFile, text.ToString())
        End Sub

        ''' <summary>Where PrintToPrinter writes: crystal-print.txt beside the program.</summary>
        Public Shared ReadOnly Property PrintFile As String
            Get
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "crystal-print.txt")
            End Get
        End Property

        Private Shared Sub AppendRows(ByVal text As StringBuilder, ByVal rows As DataTable)
            If rows Is Nothing Then Return
            For Each row As DataRow In rows.Rows
                text.AppendLine(String.Join(vbTab, rows.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName & "=" & row(c).ToString())))
            Next
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        Public Overrides ReadOnly Property Name As String
            Get
                Return ResourceName
            End Get
        End Property
    End Class

    ''' <summary>Subreports by index or name; the designs are missing, so one is made when first asked for.</summary>
    Public Class Subreports
        Private ReadOnly items As New Dictionary(Of String, ReportDocument)()

        Default Public ReadOnly Property Item(ByVal key As Object) As ReportDocument
            Get
                Dim name As String = CStr(key)
                If Not items.ContainsKey(name) Then items(name) = New ReportDocument()
                Return items(name)
            End Get
        End Property

        Friend ReadOnly Property All As IEnumerable(Of ReportDocument)
            Get
                Return items.Values
            End Get
        End Property
    End Class

    Public Class PrintOptions
        Public Property PaperSize As CrystalDecisions.Shared.PaperSize
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)()
    End Class

    Public Class Section
    End Class

End Namespace

Namespace CrystalDecisions.Shared
    Public Enum PaperSize
        DefaultPaperSize = 0
    End Enum

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(1)
    End Class
End Namespace
