Partial Class GunlukKasaBulteni
    Inherits System.Windows.Forms.Form

    Private WithEvents GN_NAKIT_TUTAR As System.Windows.Forms.ComboBox
    Private WithEvents DE_NAKIT_TUTAR As System.Windows.Forms.ComboBox
End Class
