Imports CrystalDecisions.CrystalReports.Engine

''' <summary>The report classes reach Rapor_Menu's viewer (Crystal stand-in) with their rows.</summary>
Public Class ReportViewerTests

    ''' <summary>
    ''' Two rows fall on the searched day and one on the next day, so the search must find and
    ''' approve only the first two, and the report must carry exactly those.
    ''' </summary>
    <Fact>
    Public Sub ApprovedOutgoingCargoGoesIntoAStandartRapor()
        Session.Start()
        For Each satir In {"19910314▓,▓RAPORVIEWER ALICI 1", "19910314▓,▓RAPORVIEWER ALICI 2", "19910315▓,▓RAPORVIEWER ERTESI GUN"}
            Session.Send("INSERT INTO WELVIREX_001_ATFLER (ATF_TARIH,AL_UNVANI,BIRIM_REF) VALUES (▓" & satir & "▓," & SECILEN_BIRIMREF & ")")
        Next
        Dim rapor As ReportDocument = Nothing
        ' Yes answers the approval question; Rapor_Menu is the only other modal form expected, and
        ' its viewer's ReportSource is captured before Answering closes it.
        Dim messages = Ui.Answering(DialogResult.Yes,
            Sub()
                Dim onay = Session.Forms.CikisKargoOnayla
                onay.Show()
                onay.BASLA_TARIH.Text = "14.03.1991"
                onay.BITTIS_TARIH.Text = "14.03.1991"
                onay.AramaButtonu.PerformClick()
                onay.Onaylama.PerformClick()
                onay.Close()
            End Sub,
            Sub(f) rapor = CType(CType(f, Rapor_Menu).Raporlama.ReportSource, ReportDocument))
        Assert.Equal({"ÇIKIŞ KARGOLARINIZI ONAYLAMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?"}, messages)
        Assert.IsType(Of StandartRapor)(rapor)
        ' The LIKE prefix matches all three inserted receivers, but ONAY_DURUMU=1 keeps only the
        ' approved ones.
        Dim onaylanan = Session.Rows("SELECT REF_KODU FROM WELVIREX_001_ATFLER WHERE AL_UNVANI LIKE ▓RAPORVIEWER░▓ AND ONAY_DURUMU=1 ORDER BY REF_KODU").Cast(Of DataRow)().Select(Function(r) r(0).ToString)
        Assert.Equal(2, onaylanan.Count)
        ' The report rows are put in numeric REF_KODU order so that the two sequences can be
        ' compared element by element.
        Assert.Equal(onaylanan, rapor.DataSource.Rows.Cast(Of DataRow)().Select(Function(r) r("REF_KODU").ToString).OrderBy(Function(s) CInt(s)))
    End Sub

End Class
