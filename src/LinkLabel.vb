''' <summary>
''' The menu tiles are link labels with their text at the bottom. Mono's LinkLabel aligns the text twice (its
''' string format aligns it, then the link regions are moved by TextAlign again), so for any alignment but
''' TopLeft the regions fall outside the label and no text is drawn or clicked there. Telling it TopLeft
''' under Mono leaves the alignment to the string format alone; on Windows nothing changes. The designers
''' create this class for every menu tile.
''' </summary>
Public Class LinkLabel
    Inherits System.Windows.Forms.LinkLabel

    Public Overrides Property TextAlign As ContentAlignment
        Get
            If Type.GetType("Mono.Runtime") IsNot Nothing Then Return ContentAlignment.TopLeft
            Return MyBase.TextAlign
        End Get
        Set(ByVal value As ContentAlignment)
            MyBase.TextAlign = value
        End Set
    End Property

End Class
