' Supplies the OnayliTahsilat Crystal report as a cacheable report source. The report engine reads
' fixed cache settings from the properties and calls CreateReport to build a report document.
' Every setter discards its value, so these settings cannot change at runtime.
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel
Imports System.Runtime.CompilerServices

<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedOnayliTahsilat
		Inherits System.ComponentModel.Component
		Implements ICachedReport

		''' <summary>
		''' The setter is empty, so assigning False still leaves caching on.
		''' </summary>
		Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
			Get
                Return True
			End Get
			Set(ByVal Value As Boolean)
			End Set
		End Property

Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
			Get
				Return False
			End Get
			Set(ByVal Value As Boolean)
			End Set
		End Property

		Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
			Get
				Return CachedReportConstants.DEFAULT_TIMEOUT
			End Get
			Set(ByVal Value As System.TimeSpan)
			End Set
		End Property

		''' <summary>
		''' Each call builds a new report instance and passes on this component's Site.
		''' </summary>
		Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
			Dim TRep As BellaZo.OnayliTahsilat

			TRep = New BellaZo.OnayliTahsilat()
			TRep.Site = Site

			Return (TRep)
		End Function
		''' <summary>
		''' Returns Nothing for every request, so no request-specific key is supplied.
		''' </summary>
		Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
			Dim key As String = Nothing

			Return key
		End Function
End Class
