''' <summary>
''' The program was written for .NET on Windows, where a DateTimePicker in Custom format without a
''' CustomFormat shows the short date (dd.MM.yyyy, which DateSorgu and DateKaydet cut by position) and
''' its Text setter parses any date text, with or without a time (BU_GUN, grid values), and resets to
''' now for "". Mono's picker shows nothing there and parses Text strictly with its display format;
''' this keeps the Windows behaviour. The designers create this class for every date picker.
''' </summary>
Public Class DateTimePicker
    Inherits System.Windows.Forms.DateTimePicker

    Protected Overrides Sub OnFormatChanged(ByVal e As EventArgs)
        If Format = DateTimePickerFormat.Custom AndAlso String.IsNullOrEmpty(CustomFormat) Then CustomFormat = "dd.MM.yyyy"
        MyBase.OnFormatChanged(e)
    End Sub

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            If String.IsNullOrEmpty(value) Then Me.Value = DateTime.Now Else Me.Value = DateTime.Parse(value)
        End Set
    End Property

End Class
