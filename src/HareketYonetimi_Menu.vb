''' <summary>
''' Works as a launcher menu: each handled logo or link-label click opens one other form modally
''' through its Visual Basic default instance. The menu stays blocked until that dialog closes, and
''' the handlers share no state.
''' </summary>
Public Class HareketYonetimi_Menu

    Private Sub MenuLogo1_Click(sender As Object, e As EventArgs) Handles MenuLogo1.Click
        ' ShowDialog returns only when the opened form closes, and closing a modal form hides it
        ' rather than disposing it, so later clicks reuse the same default instance.
        FaturaGirisi.ShowDialog()
    End Sub

    Private Sub LinkLabel5_Click(sender As Object, e As EventArgs) Handles LinkLabel5.Click
        TeslimatGirisleri.ShowDialog()
    End Sub

    ''' <summary>
    ''' Handling Click rather than LinkClicked makes this fire for a click anywhere on the label,
    ''' not only on its link text.
    ''' </summary>
    Private Sub LinkLabel1_Click(sender As Object, e As EventArgs) Handles LinkLabel1.Click
        CikisKargoOnayla.ShowDialog()
    End Sub

    Private Sub LinkLabel3_Click(sender As Object, e As EventArgs)
        SeferIslemleri.ShowDialog()
    End Sub

    Private Sub LinkLabel4_Click(sender As Object, e As EventArgs) Handles LinkLabel4.Click
        FaturaBorclandir.ShowDialog()
    End Sub

    Private Sub LinkLabel2_Click(sender As Object, e As EventArgs) Handles LinkLabel2.Click
        KargoYonlendirme.ShowDialog()

    End Sub

    Private Sub LinkLabel6_Click(sender As Object, e As EventArgs) Handles LinkLabel6.Click
        TopluFaturalama.ShowDialog()
    End Sub

    Private Sub LinkLabel7_Click(sender As Object, e As EventArgs) Handles LinkLabel7.Click
        FaturasizAtfler.ShowDialog()
    End Sub

    Private Sub LinkLabel8_Click(sender As Object, e As EventArgs) Handles LinkLabel8.Click
        TahsilEdilmemis.ShowDialog()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

    End Sub
End Class
