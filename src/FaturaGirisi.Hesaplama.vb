' Loads a contract's party and pricing fields from the database and computes a shipment's freight,
' discount, insurance, taxable base, VAT and invoice total directly on the form's text boxes.
' Button10 and Button11 fetch one contract row into either the GN_ or the AL_ field group, plus
' the shared SOZLESME_ fields that SozlesmeHesaplama later reads. Hesaplama is the entry point for
' the totals: it zeroes the result boxes, then either hands off to SozlesmeHesaplama when
' SOZLESME_REF holds a positive number or prices from rates typed on the form. All arithmetic runs
' on Text values through implicit string-to-number conversion, and results go back as text,
' formatted to two decimals at the end.
Partial Public Class FaturaGirisi
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Dim Pid As Integer
        ' Shell starts the executable with a normal, focused window and returns its process id,
        ' which is kept in Pid.
        Pid = Shell("C:\Windows\system32\calc.exe", AppWinStyle.NormalFocus)
    End Sub


    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Val returns 0 for empty or non-numeric text, so such a reference opens the selection
        ' dialog; the next test reads SOZLESME_REF again after the modal dialog closes.
        If Val(SOZLESME_REF.Text) <= 0 Then
            EskiGondericiler.ShowDialog()
        End If
        If Val(SOZLESME_REF.Text) >= 1 Then
            ' The manual discount rate is forced to 0 and locked because contract pricing takes
            ' its terms from the SOZLESME_ fields filled below.
            ISKONTO_ORAN.Text = 0
            ISKONTO_ORAN.Enabled = False
            Datalar.Tables.Clear()
            ' The reference goes through Val, so only its numeric prefix reaches the query text.
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_SOZLESME WHERE REF_KODU=▓" & Val(SOZLESME_REF.Text) & "▓", SaveCommand)
            ' Each row overwrites the same boxes, so with several matches the last row's values
            ' remain, and with no rows the boxes keep their previous contents.
            For Each c As DataRow In Datalar.Tables(0).Rows
                GN_UNVANI.Text = c("MUSTERI_UNVANI").ToString
                GN_ADRES.Text = c("ADRES").ToString
                GN_IL.Text = c("SEHIR_ADI").ToString
                GN_ILCE.Text = c("ILCE_ADI").ToString
                GN_VERGID.Text = c("VERGI_DA").ToString
                GN_VERGIN.Text = c("VERGI_NO").ToString
                GN_EPOSTA.Text = c("E_POSTA").ToString
                GN_TEL.Text = c("TEL_NO").ToString
                SOZLESME_TIPI.Text = c("SOZLESME_TIPI").ToString
                SOZLESME_ISKONTO.Text = c("ISKONTO_ORANI").ToString
                SOZLESME_HACIM.Text = c("PARCA_HACMI").ToString
                SOZLESME_DOSYA.Text = c("DOSYA_FIYATI").ToString
            Next

        End If
    End Sub
    ''' <summary>
    ''' Same lookup as Button10_Click, but it opens EskiAlicilar and fills the AL_ fields; both
    ''' handlers write the shared SOZLESME_ fields, so whichever ran last sets the contract terms
    ''' used in the calculation.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If Val(SOZLESME_REF.Text) <= 0 Then
            EskiAlicilar.ShowDialog()
        End If
        If Val(SOZLESME_REF.Text) >= 1 Then
            ISKONTO_ORAN.Text = 0
            ISKONTO_ORAN.Enabled = False
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_SOZLESME WHERE REF_KODU=▓" & Val(SOZLESME_REF.Text) & "▓", SaveCommand)
            For Each c As DataRow In Datalar.Tables(0).Rows
                AL_UNVANI.Text = c("MUSTERI_UNVANI").ToString
                AL_ADRES.Text = c("ADRES").ToString
                AL_IL.Text = c("SEHIR_ADI").ToString
                AL_ILCE.Text = c("ILCE_ADI").ToString
                AL_VERGID.Text = c("VERGI_DA").ToString
                AL_VERGIN.Text = c("VERGI_NO").ToString
                AL_EPOSTA.Text = c("E_POSTA").ToString
                AL_TEL.Text = c("TEL_NO").ToString
                SOZLESME_TIPI.Text = c("SOZLESME_TIPI").ToString
                SOZLESME_ISKONTO.Text = c("ISKONTO_ORANI").ToString
                SOZLESME_HACIM.Text = c("PARCA_HACMI").ToString
                SOZLESME_DOSYA.Text = c("DOSYA_FIYATI").ToString
            Next

        End If
    End Sub
    ''' <summary>
    ''' Picks the pricing rule from KARGO_TIPI and SOZLESME_TIPI; if either text matches none of the
    ''' listed values, no branch runs and the results stay 0 apart from the final formatting.
    ''' </summary>
    Sub SozlesmeHesaplama()
        SIGORTA_PRIMI.Text = 0
        TASIMA_TUTARI.Text = 0
        ISKONTO_TUTARI.Text = 0
        KDV_TUTARI.Text = 0
        FATURA_TUTARI.Text = 0

        ISKONTO_ORAN.Enabled = False

        If KARGO_TIPI.Text = "KARGO" Then


            ' Percentage contract keeps the typed TASIMA_FIYATI and uses the contract rate as the
            ' discount. Example: volume 10 × price 2 = 20, 10% discount = 2, no insurance, base
            ' 18, VAT at 20 gives 3.6, total 21.6.
            If SOZLESME_TIPI.Text = "YÜZDELİK" Then

                ISKONTO_ORAN.Text = SOZLESME_ISKONTO.Text

                TASIMA_TUTARI.Text = KARGO_HACMI.Text * TASIMA_FIYATI.Text
                ' Freight below 5 is raised to 5 before discount and insurance are taken from it;
                ' e.g. volume 1 × price 3 = 3 becomes 5.
                If Val(TASIMA_TUTARI.Text) < 5 Then TASIMA_TUTARI.Text = 5
                ISKONTO_TUTARI.Text = (TASIMA_TUTARI.Text / 100) * ISKONTO_ORAN.Text
                If SIGORTA_DURUMU.Checked Then SIGORTA_PRIMI.Text = (TASIMA_TUTARI.Text / 100) * SIGORTA_ORANI.Text Else SIGORTA_PRIMI.Text = 0


                ' FATURA İÇİN HESAPLAMALAR
                MATRAH_TUTARI.Text = TASIMA_TUTARI.Text - ISKONTO_TUTARI.Text + SIGORTA_PRIMI.Text

                KDV_TUTARI.Text = (MATRAH_TUTARI.Text / 100) * KDV_ORAN.Text

                ' Both texts are converted to numbers before adding, so + sums them instead of
                ' joining two strings.
                FATURA_TUTARI.Text = (Val(Str(MATRAH_TUTARI.Text)) + Val(Str(KDV_TUTARI.Text)))

            End If
            ' Per-weight contract uses the contract value as the unit price and gives no discount;
            ' ISKONTO_TUTARI stays 0 from the reset, so the base is freight plus insurance.
            If SOZLESME_TIPI.Text = "DESİ KG" Then

                ISKONTO_ORAN.Text = 0

                TASIMA_FIYATI.Text = SOZLESME_ISKONTO.Text

                TASIMA_TUTARI.Text = KARGO_HACMI.Text * TASIMA_FIYATI.Text
                If Val(TASIMA_TUTARI.Text) < 5 Then TASIMA_TUTARI.Text = 5
                If SIGORTA_DURUMU.Checked Then SIGORTA_PRIMI.Text = (TASIMA_TUTARI.Text / 100) * SIGORTA_ORANI.Text Else SIGORTA_PRIMI.Text = 0

                ' FATURA İÇİN HESAPLAMALAR
                MATRAH_TUTARI.Text = TASIMA_TUTARI.Text - ISKONTO_TUTARI.Text + SIGORTA_PRIMI.Text

                KDV_TUTARI.Text = (MATRAH_TUTARI.Text / 100) * KDV_ORAN.Text

                FATURA_TUTARI.Text = (Val(Str(MATRAH_TUTARI.Text)) + Val(Str(KDV_TUTARI.Text)))

            End If

            ' Per-piece contract derives volume from piece count × contract volume and charges
            ' piece count × contract price; e.g. 3 pieces at 4 gives freight 12, and with volume 2
            ' each, KARGO_HACMI becomes 6.
            If SOZLESME_TIPI.Text = "PARÇA BAŞI" Then
                ISKONTO_ORAN.Text = 0
                TASIMA_FIYATI.Text = SOZLESME_ISKONTO.Text
                KARGO_HACMI.Text = PARCA_ADET.Text * SOZLESME_HACIM.Text
                TASIMA_TUTARI.Text = PARCA_ADET.Text * TASIMA_FIYATI.Text
                If Val(TASIMA_TUTARI.Text) < 5 Then TASIMA_TUTARI.Text = 5
                If SIGORTA_DURUMU.Checked Then SIGORTA_PRIMI.Text = (TASIMA_TUTARI.Text / 100) * SIGORTA_ORANI.Text Else SIGORTA_PRIMI.Text = 0

                ' FATURA İÇİN HESAPLAMALAR
                MATRAH_TUTARI.Text = TASIMA_TUTARI.Text - ISKONTO_TUTARI.Text + SIGORTA_PRIMI.Text

                KDV_TUTARI.Text = (MATRAH_TUTARI.Text / 100) * KDV_ORAN.Text

                FATURA_TUTARI.Text = (Val(Str(MATRAH_TUTARI.Text)) + Val(Str(KDV_TUTARI.Text)))
            End If
        End If


        ' Document shipments ignore the entered volume: volume and piece count are forced to 1, so
        ' freight equals the contract file price, still floored at 5.
        If KARGO_TIPI.Text = "DOSYA" Then

            If SOZLESME_TIPI.Text = "YÜZDELİK" Or SOZLESME_TIPI.Text = "PARÇA BAŞI" Or SOZLESME_TIPI.Text = "DESİ KG" Then
                ISKONTO_ORAN.Text = 0
                DOSYA_FIYATI.Text = SOZLESME_DOSYA.Text
                PAKET_TIPI.Text = "DOSYA"
                KARGO_HACMI.Text = 1
                PARCA_ADET.Text = 1
                TASIMA_TUTARI.Text = KARGO_HACMI.Text * DOSYA_FIYATI.Text
                If Val(TASIMA_TUTARI.Text) < 5 Then TASIMA_TUTARI.Text = 5
                If SIGORTA_DURUMU.Checked Then SIGORTA_PRIMI.Text = (TASIMA_TUTARI.Text / 100) * SIGORTA_ORANI.Text Else SIGORTA_PRIMI.Text = 0

                ' FATURA İÇİN HESAPLAMALAR

                MATRAH_TUTARI.Text = TASIMA_TUTARI.Text - ISKONTO_TUTARI.Text + SIGORTA_PRIMI.Text

                KDV_TUTARI.Text = (MATRAH_TUTARI.Text / 100) * KDV_ORAN.Text

                FATURA_TUTARI.Text = (Val(Str(MATRAH_TUTARI.Text)) + Val(Str(KDV_TUTARI.Text)))
            End If
        End If

        ' Only these five boxes are reformatted with thousands separators; MATRAH_TUTARI keeps the
        ' unformatted value computed above.
        SIGORTA_PRIMI.Text = Format(Val(Str(SIGORTA_PRIMI.Text)), "#,##0.00")
        TASIMA_TUTARI.Text = Format(Val(Str(TASIMA_TUTARI.Text)), "#,##0.00")
        ISKONTO_TUTARI.Text = Format(Val(Str(ISKONTO_TUTARI.Text)), "#,##0.00")
        KDV_TUTARI.Text = Format(Val(Str(KDV_TUTARI.Text)), "#,##0.00")
        FATURA_TUTARI.Text = Format(Val(Str(FATURA_TUTARI.Text)), "#,##0.00")
    End Sub

    ''' <summary>
    ''' Recomputes all totals; with a contract reference it delegates, otherwise it prices from the
    ''' rates on the form.
    ''' </summary>
    Sub Hesaplama()


        SIGORTA_PRIMI.Text = 0
        TASIMA_TUTARI.Text = 0
        ISKONTO_TUTARI.Text = 0
        KDV_TUTARI.Text = 0
        FATURA_TUTARI.Text = 0

        ' SozlesmeHesaplama formats its own results, which is why the formatting at the end of
        ' this method sits inside the manual branch.
        If Val(SOZLESME_REF.Text) >= 1 Then
            Call SozlesmeHesaplama()
        Else
            ' Re-enables the discount box that contract loading and contract pricing disable.
            ISKONTO_ORAN.Enabled = True


            If KARGO_TIPI.Text = "KARGO" Then

                TASIMA_TUTARI.Text = KARGO_HACMI.Text * TASIMA_FIYATI.Text
                If Val(TASIMA_TUTARI.Text) < 5 Then TASIMA_TUTARI.Text = 5
                ' Discount is a percentage of the floored freight, e.g. 20 at 15 gives 3.
                ISKONTO_TUTARI.Text = (TASIMA_TUTARI.Text / 100) * ISKONTO_ORAN.Text
                If SIGORTA_DURUMU.Checked Then SIGORTA_PRIMI.Text = (TASIMA_TUTARI.Text / 100) * SIGORTA_ORANI.Text Else SIGORTA_PRIMI.Text = 0

                ' FATURA İÇİN HESAPLAMALAR
                MATRAH_TUTARI.Text = TASIMA_TUTARI.Text - ISKONTO_TUTARI.Text + SIGORTA_PRIMI.Text

                KDV_TUTARI.Text = (MATRAH_TUTARI.Text / 100) * KDV_ORAN.Text

                FATURA_TUTARI.Text = (Val(Str(MATRAH_TUTARI.Text)) + Val(Str(KDV_TUTARI.Text)))
            End If

            If KARGO_TIPI.Text = "DOSYA" Then
                PAKET_TIPI.Text = "DOSYA"

                KARGO_HACMI.Text = 1
                PARCA_ADET.Text = 1
                ' Uses DOSYA_FIYATI as typed on the form, whereas the contract path copies
                ' SOZLESME_DOSYA into it first.
                TASIMA_TUTARI.Text = KARGO_HACMI.Text * DOSYA_FIYATI.Text
                If Val(TASIMA_TUTARI.Text) < 5 Then TASIMA_TUTARI.Text = 5
                ISKONTO_TUTARI.Text = (TASIMA_TUTARI.Text / 100) * ISKONTO_ORAN.Text
                ' Insurance, when checked, is a percentage of the floored freight; e.g. the
                ' minimum 5 at a rate of 2 gives 0.1.
                If SIGORTA_DURUMU.Checked Then SIGORTA_PRIMI.Text = (TASIMA_TUTARI.Text / 100) * SIGORTA_ORANI.Text Else SIGORTA_PRIMI.Text = 0

                ' FATURA İÇİN HESAPLAMALAR
                MATRAH_TUTARI.Text = TASIMA_TUTARI.Text - ISKONTO_TUTARI.Text + SIGORTA_PRIMI.Text

                KDV_TUTARI.Text = (MATRAH_TUTARI.Text / 100) * KDV_ORAN.Text

                FATURA_TUTARI.Text = (Val(Str(MATRAH_TUTARI.Text)) + Val(Str(KDV_TUTARI.Text)))

            End If
            SIGORTA_PRIMI.Text = Format(Val(Str(SIGORTA_PRIMI.Text)), "#,##0.00")
            TASIMA_TUTARI.Text = Format(Val(Str(TASIMA_TUTARI.Text)), "#,##0.00")
            ISKONTO_TUTARI.Text = Format(Val(Str(ISKONTO_TUTARI.Text)), "#,##0.00")
            KDV_TUTARI.Text = Format(Val(Str(KDV_TUTARI.Text)), "#,##0.00")
            FATURA_TUTARI.Text = Format(Val(Str(FATURA_TUTARI.Text)), "#,##0.00")
        End If

    End Sub

End Class
