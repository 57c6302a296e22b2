Partial Public Class FaturaGirisi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blanks the receiver fields and every shipment and amount field so another shipment can be
    ''' entered for the same sender. Sender and contract fields are left as they are. The dates are
    ''' seeded again, the barcode range is zeroed and BirimBilgileriniAl runs after the resets, so
    ''' nothing it puts on the form is wiped by them. FATURA_TIPI and the invoice boxes are then set
    ''' from FATURA_DURUMU.
    ''' </summary>
    Sub AliciTemizle()
        Bar_Goster.Maximum = 0
        Bar_Goster.Minimum = 0
        AL_UNVANI.Text = ""
        AL_ADRES.Text = ""
        AL_IL.SelectedIndex = -1
        AL_IL.Text = ""
        AL_ILCE.Items.Add("")
        AL_ILCE.Text = ""
        AL_VERGID.Text = ""
        AL_VERGIN.Text = ""
        AL_EPOSTA.Text = ""
        AL_TEL.Text = ""
        IRSALIYE_NO.Text = ""
        IRSALIYE_TARIHI.Text = Today
        VARIS_BIRIM.Text = ""
        PARCA_ADET.Text = ""
        KARGO_HACMI.Text = ""
        PAKET_TIPI.SelectedIndex = 0
        SIGORTA_DURUMU.Checked = False
        ' The amount boxes get the number 0, which VB turns into the text "0", not an empty
        ' string. Setting ISKONTO_ORAN this way raises its TextChanged handler, so Hesaplama runs
        ' during the reset if the text actually changes.
        SIGORTA_PRIMI.Text = 0
        TASIMA_TUTARI.Text = 0
        ISKONTO_ORAN.Text = 0
        ISKONTO_TUTARI.Text = 0
        KDV_TUTARI.Text = 0
        MATRAH_TUTARI.Text = 0
        FATURA_TUTARI.Text = 0
        ' VADE_TARIHI is read from ATF_TARIH.Value, so ATF_TARIH has to be set first. For example,
        ' an ATF date of day 10 gives a due date of day 17.
        ATF_TARIH.Text = BU_GUN
        VADE_TARIHI.Text = ATF_TARIH.Value.AddDays(7)
        ' A zero range tells BarkodYaz to fall back to labels 1 through the saved record's
        ' PARCA_ADET.
        BARKOD_BASLAM = 0
        BARKOD_BITTIS = 0
        BirimBilgileriniAl()
        ' A ticked invoice box tags the record as a single ("TEKLI") invoice. An unticked box
        ' blanks the series, number and type, so the insert stores empty invoice fields.
        If FATURA_DURUMU.Checked = True Then
            FATURA_TIPI = "TEKLI"
        End If
        If FATURA_DURUMU.Checked = False Then
            FATURA_SERI.Text = ""
            FATURA_NO.Text = ""
            FATURA_TIPI = ""
        End If
    End Sub

    ''' <summary>
    ''' Full reset for a new sender. It clears the sender identity, the contract fields and the
    ''' customer code, plus the same shipment and amount fields that AliciTemizle clears. Receiver
    ''' fields are kept. Unlike AliciTemizle, it does not touch FATURA_TIPI.
    ''' </summary>
    Sub GonTemizle()
        Bar_Goster.Maximum = 0
        Bar_Goster.Minimum = 0
        GN_UNVANI.Text = ""
        GN_ADRES.Text = ""
        ' Clearing the province to -1 can raise GN_IL_SelectedIndexChanged. That handler then
        ' queries with an empty province name and leaves the district list empty.
        GN_IL.SelectedIndex = -1
        GN_IL.Text = ""
        GN_ILCE.Items.Add("")
        GN_ILCE.Text = ""
        GN_VERGID.Text = ""
        GN_VERGIN.Text = ""
        GN_EPOSTA.Text = ""
        GN_TEL.Text = ""
        SOZLESME_REF.Text = ""
        SOZLESME_ADI.Text = ""
        SOZLESME_BIRIM.Text = ""
        TASIMA_TUTARI.Text = 0
        ISKONTO_ORAN.Text = 0
        ISKONTO_TUTARI.Text = 0
        KDV_TUTARI.Text = 0
        MATRAH_TUTARI.Text = 0
        FATURA_TUTARI.Text = 0
        SOZLESME_ISKONTO.Text = 0
        SOZLESME_DOSYA.Text = 0
        SOZLESME_HACIM.Text = 0
        MUSTERI_KODU.Text = ""
        EMTIA_TIPI.SelectedIndex = 0
        ' Re-ticking both boxes means the next FaturaKaydet issues an invoice and prints labels
        ' unless the user unticks them.
        FATURA_DURUMU.Checked = True
        BARKOD_DURUMU.Checked = True
        IRSALIYE_NO.Text = ""
        IRSALIYE_TARIHI.Text = Today
        VARIS_BIRIM.Text = ""
        PARCA_ADET.Text = ""
        KARGO_HACMI.Text = ""
        PAKET_TIPI.SelectedIndex = 0
        SIGORTA_DURUMU.Checked = False
        SIGORTA_PRIMI.Text = 0
        TASIMA_TUTARI.Text = 0
        ISKONTO_ORAN.Text = 0
        ISKONTO_TUTARI.Text = 0
        KDV_TUTARI.Text = 0
        MATRAH_TUTARI.Text = 0
        FATURA_TUTARI.Text = 0
        ATF_TARIH.Text = BU_GUN
        VADE_TARIHI.Text = ATF_TARIH.Value.AddDays(7)
        BARKOD_BASLAM = 0
        BARKOD_BITTIS = 0
        BirimBilgileriniAl()
    End Sub

    ''' <summary>
    ''' Saves the form as a new record and then prints it. First the collection unit, insurance rate
    ''' and invoice type are derived, then one INSERT is sent. After that it calls NumaraEkle,
    ''' SonFatura, FaturaYaz and, if ticked, BarkodYaz. SonFatura must run after the insert because
    ''' FaturaYaz and BarkodYaz print from the SonFaturaSet it reloads.
    ''' </summary>
    Sub FaturaKaydet()
        Ustyazi.ForeColor = Color.Red
        Ustyazi.Text = "LÜTFEN BEKLEYİNİZ!..."
        ' A cash payment is collected at the selected (origin) unit. "ÜCRET ALICIDAN" is collected
        ' at the destination unit that AL_ILCE_SelectedIndexChanged resolved. Any other text
        ' leaves TAHSILAT_BIRIM at its previous value.
        If ODEME_TIPI.Text = "PEŞİN ÖDEME" Then
            TAHSILAT_BIRIM = SECILEN_BIRIMREF
        End If
        If ODEME_TIPI.Text = "ÜCRET ALICIDAN" Then
            TAHSILAT_BIRIM = VARIS_BIRIMI
        End If
        ' An uninsured shipment stores a rate of 0. Otherwise the rate comes from the
        ' SIGORTA_ORANI box.
        If SIGORTA_DURUMU.Checked = False Then
            SIGORTAORANI = 0
        End If
        If SIGORTA_DURUMU.Checked = True Then
            SIGORTAORANI = SIGORTA_ORANI.Text
        End If
        ' This repeats the reset logic because the invoice box may have been toggled since the
        ' last clear.
        If FATURA_DURUMU.Checked = True Then
            FATURA_TIPI = "TEKLI"
        End If
        If FATURA_DURUMU.Checked = False Then
            FATURA_SERI.Text = ""
            FATURA_NO.Text = ""
            FATURA_TIPI = ""
        End If
        Try
            ' The column list and VALUES are matched by position, so any added or removed column
            ' needs a value at the same place. Status, delivery and collection columns start with
            ' fixed values: zeros, empty text, time 00:00 and a fixed placeholder date.
            ' VADE_TARIHI is recomputed as ATF date plus 7 days, not read from the VADE_TARIHI
            ' box. BIRIM_REF, CIKIS_BIRIM and ZIMMET_BIRIM all receive SECILEN_BIRIMREF. Checkbox
            ' states are concatenated as Boolean text.
            SendCommand = "INSERT INTO WELVIREX_" & FIRMA_REF & _
                          "_ATFLER(ATF_TARIH,BIRIM_REF,ATF_SERI,ATF_NO,FATURA_SERI,FATURA_NO,GN_UNVANI,AL_UNVANI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,GN_ADRES,GN_IL,GN_ILCE,GN_VERGID,GN_VERGIN,GN_TEL,GN_EPOSTA,AL_ADRES,AL_IL,AL_ILCE,AL_VERGID,AL_VERGIN,AL_TEL,AL_EPOSTA,ONAY_DURUMU,TOPLUONAY_DURUMU,IRSALIYE_NO,IRSALIYE_TARIHI,EMTIA_TIPI,PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_ORAN,ISKONTO_TUTARI,KDV_ORAN,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,FATURA_DURUMU,CIKIS_DURUMU,CIKIS_TARIHI,TESLIM_DURUMU,TESLIM_TARIHI,DEVIR_NEDENI,TESLIM_ALAN,TC_KIMLIK,TESLIM_SAAT,TAHSIL_DURUMU,TAHSIL_TARIHI,TAHSILAT_ONAY,SOZLESME_REF,CIKIS_BIRIM,VARIS_BIRIM,HAT_REF,TAHSILAT_BIRIM,SEFER_REF,FATURA_TIPI,FIRMA_REF,BOLGE_REF,AKTARMA_REF,USER_REF,TUTAR_YAZIYLA,ZIMMET_BIRIM,EVRAK_TAKIP,TOPLUF_TARIHI,TOPLUF_VADE,ACTIVE) VALUES(▓" & DateKaydet(ATF_TARIH.Text) & "▓,▓" & SECILEN_BIRIMREF & "▓," & SqlMetin(ATF_SERI.Text.ToUpper) & ",▓" & TAMAMLA10(ATF_NO.Text.ToUpper) & "▓," & SqlMetin(FATURA_SERI.Text.ToUpper) & ",▓" & TAMAMLA10(FATURA_NO.Text.ToUpper) & "▓," & SqlMetin(GN_UNVANI.Text.ToUpper) & "," & SqlMetin(AL_UNVANI.Text.ToUpper) & ",▓" & KARGO_TIPI.Text.ToUpper & "▓,▓" & ODEME_TIPI.Text.ToUpper & "▓,▓" & DateKaydet(ATF_TARIH.Value.AddDays(7)) & "▓,▓" & GN_ADRES.Text.ToUpper & "▓,▓" & GN_IL.Text.ToUpper & "▓,▓" & GN_ILCE.Text.ToUpper & "▓,▓" & GN_VERGID.Text.ToUpper & "▓,▓" & GN_VERGIN.Text.ToUpper & "▓,▓" & GN_TEL.Text.ToUpper & "▓,▓" & GN_EPOSTA.Text & "▓,▓" & AL_ADRES.Text.ToUpper & "▓,▓" & AL_IL.Text.ToUpper & "▓,▓" & AL_ILCE.Text.ToUpper & "▓,▓" & AL_VERGID.Text.ToUpper & "▓,▓" & AL_VERGIN.Text.ToUpper & "▓,▓" & AL_TEL.Text.ToUpper & "▓,▓" & AL_EPOSTA.Text & "▓,▓0▓,▓0▓,▓" & IRSALIYE_NO.Text.ToUpper & "▓,▓" & DateKaydet(IRSALIYE_TARIHI.Text) & "▓,▓" & EMTIA_TIPI.Text.ToUpper & "▓,▓" & PAKET_TIPI.Text.ToUpper & "▓,▓" & PARCA_ADET.Text.ToUpper & "▓,▓" & KARGO_HACMI.Text.ToUpper & "▓,▓" & SIGORTA_DURUMU.Checked & "▓,▓" & SayiDeger(SIGORTAORANI) & "▓,▓" & SayiDeger(TASIMA_TUTARI.Text.ToUpper) & "▓,▓" & SayiDeger(SIGORTA_PRIMI.Text.ToUpper) & "▓,▓" & SayiDeger(ISKONTO_ORAN.Text.ToUpper) & "▓,▓" & SayiDeger(ISKONTO_TUTARI.Text.ToUpper) & "▓,▓" & SayiDeger(KDV_ORAN.Text.ToUpper) & "▓,▓" & SayiDeger(KDV_TUTARI.Text.ToUpper) & "▓,▓" & SayiDeger(MATRAH_TUTARI.Text.ToUpper) & "▓,▓" & SayiDeger(FATURA_TUTARI.Text.ToUpper) & "▓,▓" & FATURA_DURUMU.Checked & "▓,▓0▓,▓2000.01.01▓,▓0▓,▓2000.01.01▓,▓▓,▓▓,▓▓,▓00:00▓,▓0▓,▓2000.01.01▓,▓0▓,▓" & SOZLESME_REF.Text.ToUpper & "▓,▓" & SECILEN_BIRIMREF & "▓,▓" & VARIS_BIRIMI & "▓,▓" & HAT_REF & "▓,▓" & TAHSILAT_BIRIM & "▓,▓0▓,▓" & FATURA_TIPI & "▓,▓" & FIRMA_REF & "▓,▓" & BOLGE_REF & "▓,▓" & VARIS_AKTARMA & "▓,▓" & USER_REF & "▓,▓" & YAZIYLA_YAZI(FATURA_TUTARI.Text) & "▓,▓" & SECILEN_BIRIMREF & "▓,▓0▓,▓2000.01.01▓,▓2000.01.1▓,▓1▓)"
            ' If SendData throws, the Catch below runs and no number is advanced and nothing is
            ' printed.
            Service.SendData(SendCommand, SaveCommand)
            NumaraEkle()
            SonFatura()
            FaturaYaz()
            ' Both branches restore the header. The only difference is whether barcode labels are
            ' printed.
            If BARKOD_DURUMU.Checked = True Then
                BarkodYaz()
                Ustyazi.ForeColor = Color.Black
                Ustyazi.Text = "PERAKENDE FATURA GİRİŞİ"
            Else
                Ustyazi.ForeColor = Color.Black
                Ustyazi.Text = "PERAKENDE FATURA GİRİŞİ"
            End If
        Catch ex As Exception
            ' This catches failures from the insert and from each follow-up call. Any step after
            ' the failing one is skipped.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Ustyazi.ForeColor = Color.Black
            Ustyazi.Text = "PERAKENDE FATURA GİRİŞİ"
        End Try
    End Sub

    ''' <summary>
    ''' Loads the highest-REF_KODU record for the selected unit and current user into SonFaturaSet.
    ''' Unit, line, company and user names are resolved through subqueries, and BIRIM_ADRESI is
    ''' added as a constant column. After FaturaKaydet, this is the just-saved row only if the new
    ''' REF_KODU is the highest for that unit and user. The column list matches FaturaBilgiAl
    ''' because both feed the same reports and labels.
    ''' </summary>
    Sub SonFatura()
        SonFaturaSet.Tables.Clear()
        SendCommand = "SELECT TOP 1 BIRIM_ADRES=▓" & BIRIM_ADRESI & "▓,REF_KODU,ATF_TARIH,ATF_SERI,ATF_NO,FATURA_SERI,FATURA_NO,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,TUTAR_YAZIYLA,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF),  VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF),BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF),HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF),KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF)FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE BIRIM_REF=▓" & SECILEN_BIRIMREF & "▓ AND USER_REF=▓" & USER_REF & "▓ ORDER BY REF_KODU DESC"
        SonFaturaSet = Service.ReadData(SendCommand, SaveCommand)
    End Sub
    ''' <summary>
    ''' These handlers recalculate whenever an input that affects the amounts changes. Under On
    ''' Error Resume Next, an error raised in Hesaplama is ignored and the handler just returns.
    ''' </summary>
    Private Sub KARGO_HACMI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KARGO_HACMI.TextChanged
        On Error Resume Next
        Hesaplama()
    End Sub

    Private Sub PARCA_ADET_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PARCA_ADET.TextChanged
        On Error Resume Next
        Hesaplama()

    End Sub

    Private Sub ISKONTO_ORAN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ISKONTO_ORAN.TextChanged
        On Error Resume Next
        Hesaplama()

    End Sub

    Private Sub SIGORTA_DURUMU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIGORTA_DURUMU.CheckedChanged

        On Error Resume Next
        Hesaplama()
    End Sub

    ''' <summary>
    ''' "DOSYA" disables the package inputs. "KARGO" enables them and resets the package type to the
    ''' first item. Any other text leaves their enabled state unchanged. Hesaplama then runs for the
    ''' new type.
    ''' </summary>
    Private Sub KARGO_TIPI_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KARGO_TIPI.SelectedIndexChanged

        On Error Resume Next
        If KARGO_TIPI.Text = "DOSYA" Then
            PAKET_TIPI.Enabled = False
            KARGO_HACMI.Enabled = False
            PARCA_ADET.Enabled = False
        End If
        If KARGO_TIPI.Text = "KARGO" Then
            PAKET_TIPI.Enabled = True
            KARGO_HACMI.Enabled = True
            PARCA_ADET.Enabled = True
            PAKET_TIPI.SelectedIndex = 0
        End If
        Hesaplama()
    End Sub

    ''' <summary>
    ''' Fills both province lists from the provinces table. They are cleared first, so calling this
    ''' again does not duplicate entries. Datalar is a shared dataset that each lookup below
    ''' replaces with its own result.
    ''' </summary>
    Sub SehirBilgileri()
        Try
            Datalar.Tables.Clear()
            GN_IL.Items.Clear()
            AL_IL.Items.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_ILLER", SaveCommand)
            For Each oRow As DataRow In Datalar.Tables(0).Rows
                GN_IL.Items.Add(oRow("IL_ADI").ToString())
                AL_IL.Items.Add(oRow("IL_ADI").ToString())
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub

    ''' <summary>
    ''' Refills the sender's district list with the districts joined to the province whose name
    ''' matches the current text. An unknown or empty name yields no rows and an empty list.
    ''' </summary>
    Private Sub GN_IL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GN_IL.SelectedIndexChanged
        Datalar.Tables.Clear()
        GN_ILCE.Items.Clear()
        GN_ILCE.Text = ""
        Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_ILCELER INNER JOIN WELVIREX_" & FIRMA_REF & "_ILLER ON WELVIREX_" & FIRMA_REF & "_ILCELER.ILLER_REF=WELVIREX_" & FIRMA_REF & "_ILLER.REF_KODU WHERE WELVIREX_" & FIRMA_REF & "_ILLER.IL_ADI=▓" & GN_IL.Text & "▓", SaveCommand)
        For Each oRow As DataRow In Datalar.Tables(0).Rows
            GN_ILCE.Items.Add(oRow("ILCE_ADI").ToString())
        Next
    End Sub

    ''' <summary>
    ''' Same lookup as for the sender, but for the receiver. Errors are shown in a message box
    ''' instead of propagating.
    ''' </summary>
    Private Sub AL_IL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AL_IL.SelectedIndexChanged
        Try
            Datalar.Tables.Clear()
            AL_ILCE.Items.Clear()
            AL_ILCE.Text = ""
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_ILCELER INNER JOIN WELVIREX_" & FIRMA_REF & "_ILLER ON WELVIREX_" & FIRMA_REF & "_ILCELER.ILLER_REF=WELVIREX_" & FIRMA_REF & "_ILLER.REF_KODU WHERE WELVIREX_" & FIRMA_REF & "_ILLER.IL_ADI=▓" & AL_IL.Text & "▓", SaveCommand)
            For Each oRow As DataRow In Datalar.Tables(0).Rows
                AL_ILCE.Items.Add(oRow("ILCE_ADI").ToString())
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try

    End Sub

    ''' <summary>
    ''' Resolves the destination unit by joining district to province to unit for the chosen
    ''' receiver province and district. The four results are cleared first, so a district with no
    ''' unit leaves them empty or Nothing. If several rows match, the last one wins. VARIS_BIRIMI,
    ''' VARIS_AKTARMA and HAT_REF go into the INSERT in FaturaKaydet.
    ''' </summary>
    Private Sub AL_ILCE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AL_ILCE.SelectedIndexChanged
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT WELVIREX_" & FIRMA_REF & "_ILLER.IL_ADI,WELVIREX_" & FIRMA_REF & "_ILCELER.ILCE_ADI,AKTARMA_REF,WELVIREX_" & FIRMA_REF & "_BIRIMLER.BIRIM_ADI,WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU,WELVIREX_" & FIRMA_REF & "_BIRIMLER.HAT_REF FROM WELVIREX_" & FIRMA_REF & "_ILCELER INNER JOIN WELVIREX_" & FIRMA_REF & "_ILLER ON WELVIREX_" & FIRMA_REF & "_ILCELER.ILLER_REF=WELVIREX_" & FIRMA_REF & "_ILLER.REF_KODU INNER JOIN WELVIREX_" & FIRMA_REF & "_BIRIMLER ON WELVIREX_" & FIRMA_REF & "_ILCELER.BIRIM_REF=WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU WHERE WELVIREX_" & FIRMA_REF & "_ILLER.IL_ADI=▓" & AL_IL.Text & "▓ AND WELVIREX_" & FIRMA_REF & "_ILCELER.ILCE_ADI=▓" & AL_ILCE.Text & "▓", SaveCommand)
            VARIS_BIRIM.Text = ""
            VARIS_BIRIMI = Nothing
            VARIS_AKTARMA = Nothing
            HAT_REF = Nothing
            For Each oRow As DataRow In Datalar.Tables(0).Rows
                VARIS_BIRIM.Text = oRow("BIRIM_ADI").ToString()
                VARIS_BIRIMI = oRow("REF_KODU").ToString()
                VARIS_AKTARMA = oRow("AKTARMA_REF").ToString()
                HAT_REF = oRow("HAT_REF").ToString()
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try

    End Sub

    ''' <summary>
    ''' Both buttons open the customer search in "NORMAL FATURA" mode. SORGU_TALEP is set before
    ''' MusteriSorgula runs and before the dialog is shown modally.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        SORGU_TALEP = "NORMAL FATURA"
        MusteriSorgu.MusteriSorgula()
        MusteriSorgu.ShowDialog()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        SORGU_TALEP = "NORMAL FATURA"
        MusteriSorgu.MusteriSorgula()
        MusteriSorgu.ShowDialog()
    End Sub
End Class
