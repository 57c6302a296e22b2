Partial Class FaturaGirisi
    Inherits System.Windows.Forms.Form

End Class
