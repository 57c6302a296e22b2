''' <summary>
''' Each label's Click opens one form with ShowDialog, which blocks this menu until that form
''' closes. Click (not LinkClicked) also fires for a press on the icon above the text.
''' </summary>
Public Class RaporYonetimi_Menu

    Private Sub CikanKargoListesiLink_Click(sender As Object, e As EventArgs) Handles CikanKargoListesiLink.Click
        CikanKargoListesi.ShowDialog()
    End Sub

    Private Sub GidenKargoRaporuLink_Click(sender As Object, e As EventArgs) Handles GidenKargoRaporuLink.Click
        GidenKargoRaporu.ShowDialog()
    End Sub

    Private Sub CiroAnalizRaporuLink_Click(sender As Object, e As EventArgs) Handles CiroAnalizRaporuLink.Click
        CiroAnalizRaporu.ShowDialog()
    End Sub

    Private Sub GelenKargoRaporuLink_Click(sender As Object, e As EventArgs) Handles GelenKargoRaporuLink.Click
        GelenKargoRaporu.ShowDialog()
    End Sub

    Private Sub GunlukTahsilatRaporuLink_Click(sender As Object, e As EventArgs) Handles GunlukTahsilatRaporuLink.Click
        GunlukTahsilatRaporu.ShowDialog()
    End Sub
End Class
