''' <summary>
''' Empty class with no members; it only declares the Rapor_Menu type.
''' </summary>
Public Class Rapor_Menu

End Class
