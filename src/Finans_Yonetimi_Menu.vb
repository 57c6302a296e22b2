''' <summary>
''' Each label's Click opens one form with ShowDialog, which blocks this menu until that form
''' closes. Click (not LinkClicked) also fires for a press on the icon above the text.
''' </summary>
Public Class Finans_Yonetimi_Menu

    Private Sub KasaFisiLink_Click(sender As Object, e As EventArgs) Handles KasaFisiLink.Click
        KasaFisi.ShowDialog()
    End Sub

    Private Sub KasaIslemleriOnayLink_Click(sender As Object, e As EventArgs) Handles KasaIslemleriOnayLink.Click
        KasaIslemleriOnay.ShowDialog()
    End Sub

    Private Sub GunlukKasaBulteniLink_Click(sender As Object, e As EventArgs) Handles GunlukKasaBulteniLink.Click
        GunlukKasaBulteni.ShowDialog()
    End Sub

    Private Sub KasaOzetRaporuLink_Click(sender As Object, e As EventArgs) Handles KasaOzetRaporuLink.Click
        KasaOzetRaporu.ShowDialog()
    End Sub

    Private Sub KasaGirisRaporuLink_Click(sender As Object, e As EventArgs) Handles KasaGirisRaporuLink.Click
        KasaGirisRaporu.ShowDialog()
    End Sub
End Class
