Partial Public Class GunlukTahsilatRaporu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows eight columns, sets their headers and widths and gives the amount two decimals. On
    ''' Error Resume Next lets each line fail on its own, so a column missing from the bound table
    ''' only skips the lines that name it.
    ''' </summary>
    Sub GridSetings()
        On Error Resume Next

        DataGridView1.Columns.Item("DETAY").Visible = True
        DataGridView1.Columns.Item("ATF_TARIH").Visible = True
        DataGridView1.Columns.Item("FAT_NUMARA").Visible = True
        DataGridView1.Columns.Item("ATF_NUMARA").Visible = True
        DataGridView1.Columns.Item("GN_UNVANI").Visible = True
        DataGridView1.Columns.Item("AL_UNVANI").Visible = True
        DataGridView1.Columns.Item("CIKIS_SUBE").Visible = True
        DataGridView1.Columns.Item("FATURA_TUTARI").Visible = True

        DataGridView1.Columns.Item("FAT_NUMARA").HeaderText = "FATURA NO"
        DataGridView1.Columns.Item("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView1.Columns.Item("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView1.Columns.Item("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView1.Columns.Item("CIKIS_SUBE").HeaderText = "ÇIKIŞ MERKEZİ"
        DataGridView1.Columns.Item("FATURA_TUTARI").HeaderText = "FATURA TUTARI"

        DataGridView1.Columns.Item("DETAY").Width = 45
        DataGridView1.Columns.Item("ATF_TARIH").Width = 65
        DataGridView1.Columns.Item("FAT_NUMARA").Width = 70
        DataGridView1.Columns.Item("ATF_NUMARA").Width = 70
        DataGridView1.Columns.Item("GN_UNVANI").Width = 225
        DataGridView1.Columns.Item("AL_UNVANI").Width = 225
        DataGridView1.Columns.Item("CIKIS_SUBE").Width = 100
        DataGridView1.Columns.Item("FATURA_TUTARI").Width = 100

        DataGridView1.Columns.Item("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns.Item("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns.Item("ATF_TARIH").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    ''' <summary>
    ''' Clears the detail fields and GECICI_REF, which KargoHareket filters on. The delivery date
    ''' and time end up as the current date and time rather than empty.
    ''' </summary>
    Sub Temizle()
        GECICI_REF = ""

        KARGO_TIPI.Text = ""
        ODEME_TIPI.Text = ""
        ATF_SERI.Text = ""
        ATF_NO.Text = ""
        FATURA_SERI.Text = ""
        FATURA_NO.Text = ""

        AL_UNVANI.Text = ""
        AL_ADRES.Text = ""
        AL_IL.Text = ""
        AL_ILCE.Text = ""
        AL_VERGID.Text = ""
        AL_VERGIN.Text = ""
        VARIS_BIRIM.Text = ""
        CIKIS_BIRIM.Text = ""

        PARCA_ADET.Text = ""
        KARGO_HACMI.Text = ""
        TASIMA_TUTARI.Text = ""
        ISKONTO_TUTARI.Text = ""
        KDV_TUTARI.Text = ""
        FATURA_TUTARI.Text = ""
        ATF_TARIH.Text = ""
        VADE_TARIHI.Text = ""

        GN_UNVANI.Text = ""
        GN_ADRES.Text = ""
        GN_IL.Text = ""
        GN_ILCE.Text = ""
        GN_VERGID.Text = ""
        GN_VERGIN.Text = ""
        TESLIM_ALAN.Text = ""
        TESLIM_TARIHI.Text = ""
        TC_KIMLIK.Text = ""
        ' If the box was checked, unchecking it fires TESLIM_DURUMU_CheckedChanged, which writes
        ' "00:00:00" into the time. The two assignments at the end of this method then replace it
        ' with BU_GUN and BU_SAAT.
        TESLIM_DURUMU.Checked = False
        DEVIR_NEDENI.Text = ""

        TESLIM_TARIHI.Text = BU_GUN
        TESLIM_SAAT.Text = BU_SAAT
    End Sub


    ''' <summary>
    ''' Hides the detail panel, shows the totals again and moves the panel to (13, 634). The DETAY
    ''' click places it at (13, 34).
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        DetayPanel.Visible = False
        DipToplam.Visible = True
        DetayPanel.Location = New Point(13, 634)

    End Sub

    ''' <summary>
    ''' Loads the movements whose ATF_REF equals GECICI_REF, ordered by REF_KODU. The destination
    ''' unit's phone number comes from the same units table as its name.
    ''' </summary>
    Sub KargoHareket()
        Try
            SendCommand = "SELECT TARIH,ISLEM_TIPI SEFER_TIPI,KISA_ACIKLAMA," _
                           & "CIKIS_MERKEZI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.CIKIS_BIRIM)," _
                           & "VARIS_MERKEZI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM), " _
                           & "TELEFON=(SELECT TEL_NO FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM)  " _
                           & "FROM WELVIREX_" & FIRMA_REF & "_SEFERDTY" _
                           & " WHERE ATF_REF=▓" & GECICI_REF & "▓" _
                           & " ORDER BY REF_KODU ASC"

            Datalar2.Tables.Clear()
            Datalar2 = Service.ReadData(SendCommand, SaveCommand)
            DataGridView2.DataSource = Datalar2.Tables(0)
            ' This runs after binding because the grid creates its columns from the table only
            ' once DataSource is set.
            HGidSetings()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

    ''' <summary>
    ''' The six names match the aliases in KargoHareket's query, so renaming an alias there needs
    ''' the same change here.
    ''' </summary>
    Sub HGidSetings()
        On Error Resume Next
        DataGridView2.Columns.Item("TARIH").HeaderText = "TARİH"
        DataGridView2.Columns.Item("SEFER_TIPI").HeaderText = "HAREKET TİPİ"
        DataGridView2.Columns.Item("KISA_ACIKLAMA").HeaderText = "AÇIKLAMA"
        DataGridView2.Columns.Item("CIKIS_MERKEZI").HeaderText = "ÇIKIŞ MERKEZİ"
        DataGridView2.Columns.Item("VARIS_MERKEZI").HeaderText = "VARIŞ MERKEZİ"
        DataGridView2.Columns.Item("TELEFON").HeaderText = "BİRİM TELEFON"

        DataGridView2.Columns.Item("TARIH").Width = 70
        DataGridView2.Columns.Item("SEFER_TIPI").Width = 120
        DataGridView2.Columns.Item("KISA_ACIKLAMA").Width = 200
        DataGridView2.Columns.Item("CIKIS_MERKEZI").Width = 150
        DataGridView2.Columns.Item("VARIS_MERKEZI").Width = 150
        DataGridView2.Columns.Item("TELEFON").Width = 100

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        DetayPanel.Visible = True
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Only a click in the DETAY column opens the detail panel. It is moved up to (13, 34), and
        ' the totals are hidden while it shows.
        If e.ColumnIndex = DataGridView1.Columns.Item("DETAY").Index Then
            DipToplam.Visible = False
            DetayPanel.Visible = True
            DetayPanel.Location = New Point(13, 34)
        End If
    End Sub

    ''' <summary>
    ''' Temizle runs first because On Error Resume Next skips each failing line. A DBNull cell, or
    ''' no current row after the source is cleared, then leaves that field empty instead of showing
    ''' the previous row's value.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellChanged
        On Error Resume Next

        Call Temizle()
        ' GECICI_REF is set here, before the KargoHareket call at the end builds its query from
        ' it.
        GECICI_REF = DataGridView1.CurrentRow.Cells.Item("REF_KODU").Value

        KARGO_TIPI.Text = DataGridView1.CurrentRow.Cells.Item("KARGO_TIPI").Value
        ODEME_TIPI.Text = DataGridView1.CurrentRow.Cells.Item("ODEME_TIPI").Value
        ATF_SERI.Text = DataGridView1.CurrentRow.Cells.Item("ATF_SERI").Value
        ATF_NO.Text = DataGridView1.CurrentRow.Cells.Item("ATF_NO").Value
        FATURA_SERI.Text = DataGridView1.CurrentRow.Cells.Item("FATURA_SERI").Value
        FATURA_NO.Text = DataGridView1.CurrentRow.Cells.Item("FATURA_NO").Value

        AL_UNVANI.Text = DataGridView1.CurrentRow.Cells.Item("AL_UNVANI").Value
        AL_ADRES.Text = DataGridView1.CurrentRow.Cells.Item("AL_ADRES").Value
        AL_IL.Text = DataGridView1.CurrentRow.Cells.Item("AL_IL").Value
        AL_ILCE.Text = DataGridView1.CurrentRow.Cells.Item("AL_ILCE").Value
        AL_VERGID.Text = DataGridView1.CurrentRow.Cells.Item("AL_VERGID").Value
        AL_VERGIN.Text = DataGridView1.CurrentRow.Cells.Item("AL_VERGIN").Value
        VARIS_BIRIM.Text = DataGridView1.CurrentRow.Cells.Item("VARIS_SUBE").Value
        CIKIS_BIRIM.Text = DataGridView1.CurrentRow.Cells.Item("CIKIS_SUBE").Value

        PARCA_ADET.Text = DataGridView1.CurrentRow.Cells.Item("PARCA_ADET").Value
        KARGO_HACMI.Text = DataGridView1.CurrentRow.Cells.Item("KARGO_HACMI").Value
        TASIMA_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells.Item("TASIMA_TUTARI").Value, "#,##0.00")
        ISKONTO_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells.Item("ISKONTO_TUTARI").Value, "#,##0.00")
        KDV_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells.Item("KDV_TUTARI").Value, "#,##0.00")
        FATURA_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells.Item("FATURA_TUTARI").Value, "#,##0.00")
        ATF_TARIH.Text = DataGridView1.CurrentRow.Cells.Item("TAHSIL_TARIHI").Value
        VADE_TARIHI.Text = DataGridView1.CurrentRow.Cells.Item("VADE_TARIHI").Value

        GN_UNVANI.Text = DataGridView1.CurrentRow.Cells.Item("GN_UNVANI").Value
        GN_ADRES.Text = DataGridView1.CurrentRow.Cells.Item("GN_ADRES").Value
        GN_IL.Text = DataGridView1.CurrentRow.Cells.Item("GN_IL").Value
        GN_ILCE.Text = DataGridView1.CurrentRow.Cells.Item("GN_ILCE").Value
        GN_VERGID.Text = DataGridView1.CurrentRow.Cells.Item("GN_VERGID").Value
        GN_VERGIN.Text = DataGridView1.CurrentRow.Cells.Item("GN_VERGIN").Value

        ' Setting Checked can fire TESLIM_DURUMU_CheckedChanged, which writes today and a time.
        ' The two lines after it overwrite those with the row's own values, so this order has to
        ' stay.
        TESLIM_DURUMU.Checked = DataGridView1.CurrentRow.Cells.Item("TESLIM_DURUMU").Value
        ' Mid keeps at most the first 10 characters of the date and 8 of the time. Shorter text
        ' passes through unchanged; for example, a five-character hour-and-minute value stays as
        ' it is.
        TESLIM_TARIHI.Text = Mid(DataGridView1.CurrentRow.Cells.Item("TESLIM_TARIHI").Value, 1, 10)
        TESLIM_SAAT.Text = Mid(DataGridView1.CurrentRow.Cells.Item("TESLIM_SAAT").Value, 1, 8)
        TESLIM_ALAN.Text = DataGridView1.CurrentRow.Cells.Item("TESLIM_ALAN").Value
        TC_KIMLIK.Text = DataGridView1.CurrentRow.Cells.Item("TC_KIMLIK").Value

        DEVIR_NEDENI.Text = DataGridView1.CurrentRow.Cells.Item("DEVIR_NEDENI").Value

        KargoHareket()

    End Sub

    ''' <summary>
    ''' This also fires on the Checked changes made in code by Temizle and
    ''' DataGridView1_CurrentCellChanged. That is why both set the date and time after changing
    ''' Checked.
    ''' </summary>
    Private Sub TESLIM_DURUMU_CheckedChanged(sender As Object, e As EventArgs) Handles TESLIM_DURUMU.CheckedChanged
        On Error Resume Next
        If TESLIM_DURUMU.Checked = True Then TESLIM_SAAT.Text = BU_SAAT
        If TESLIM_DURUMU.Checked = True Then TESLIM_TARIHI.Text = BU_GUN
        If TESLIM_DURUMU.Checked = False Then TESLIM_SAAT.Text = "00:00:00"
        If TESLIM_DURUMU.Checked = False Then TESLIM_TARIHI.Text = BU_GUN
    End Sub

    ''' <summary>
    ''' Chooses the report class from RAPOR_TIPI and binds it to Datalar.Tables(0). Only ŞUBELERE
    ''' GÖRE reloads Datalar here; the detailed and by-date choices print whatever Datalar already
    ''' holds. A RAPOR_TIPI text that matches none of the three leaves RaporSource as it was.
    ''' </summary>
    Private Sub Onaylama_Click(sender As Object, e As EventArgs) Handles Onaylama.Click
        BEKLEYIN.Visible = True

        If RAPOR_TIPI.Text = "AYRINTILI RAPOR" Then
            RaporSource = New TahsilatAyrinti
        End If

        If RAPOR_TIPI.Text = "ŞUBELERE GÖRE" Then

            Datalar.Tables.Clear()
            ' Uses the same characters 7-11 check as the list, but the filter here is on
            ' TAHSILAT_BIRIM rather than BIRIM_REF.
            If Mid(BIRIM_LISTESI.Text, 7, 5) = "HEPSİ" Then
                SORGU_BICIMI = "AND TAHSILAT_BIRIM LIKE ▓░▓"
                YAN_BASLIK = "TÜM ŞUBELER"
            Else
                SORGU_BICIMI = "AND TAHSILAT_BIRIM=▓" & RAPOR_BIRIMI & "▓"
                YAN_BASLIK = BIRIM_LISTESI.Text
            End If

            RAPOR_BASLIK = "ŞUBE TAHSİLAT RAPORU"
            ' Only rows with TAHSIL_DURUMU=1 are read, filtered and sorted by TAHSIL_TARIHI. The
            ' aliases are crossed: the ATF_TARIH column holds TAHSIL_TARIHI and the TAHSIL_TARIHI
            ' column holds ATF_TARIH, both in style 104 (dd.mm.yyyy). A reader of either name
            ' therefore gets the other date.
            SendCommand = "SELECT DETAY=▓DETAY▓,RAPOR_BASLIK=▓" & RAPOR_BASLIK & "▓," _
                         & "BASLA_TARIH=▓" & BASLA_TARIH.Text & "▓,BITTIS_TARIH=▓" & BITTIS_TARIH.Text & "▓,BIRIM_ADRES=▓" & BIRIM_ADRESI & "▓,YAN_BASLIK=" & SqlMetin(YAN_BASLIK) & "," _
                         & "BIRIM_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF)," _
                         & "CONVERT(VARCHAR,TAHSIL_TARIHI, 104) ATF_TARIH,CONVERT(VARCHAR,ATF_TARIH, 104) TAHSIL_TARIHI,ATF_NUMARA=ATF_SERI+ATF_NO,REF_KODU,ATF_SERI,ATF_NO," _
                         & "FAT_NUMARA=FATURA_SERI+FATURA_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,DEVIR_NEDENI,TESLIM_TARIHI,CONVERT(CHAR(5),CONVERT(TIME(0),TESLIM_SAAT)) TESLIM_SAAT," _
                         & "GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN," _
                         & "AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI," _
                         & "IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF),  " _
                         & "VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM)," _
                         & "PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,TUTAR_YAZIYLA," _
                         & "AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF),BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF)," _
                         & "HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF),KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF)" _
                         & "FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (ACTIVE=1 AND TAHSIL_DURUMU=1 " & SORGU_BICIMI & ") AND " _
                         & "(CONVERT(VARCHAR,TAHSIL_TARIHI, 112) BETWEEN ▓" & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓)" _
                         & " ORDER BY CONVERT(VARCHAR,TAHSIL_TARIHI, 112) ASC"


            Datalar = Service.ReadData(SendCommand, SaveCommand)

            RaporSource = New TahsilatBirim
        End If

        If RAPOR_TIPI.Text = "TARİHLERE GÖRE" Then
            RaporSource = New TahsilatGunluk
        End If

        RaporSource.SetDataSource(Datalar.Tables(0))
        Rapor_Menu.Raporlama.ReportSource = RaporSource
        ' The modal viewer blocks here, so the wait label stays up until it closes.
        Rapor_Menu.ShowDialog()
        BEKLEYIN.Visible = False
    End Sub


    Private Sub BIRIM_LISTESI_DropDownClosed(sender As Object, e As EventArgs) Handles BIRIM_LISTESI.DropDownClosed
        Call RaporBirimiAl()
    End Sub

    ''' <summary>
    ''' Uses a local dataset, so the lookup does not replace Datalar, which Onaylama_Click may
    ''' print. With no matching code RAPOR_BIRIMI keeps its value; with several matches the last one
    ''' wins.
    ''' </summary>
    Sub RaporBirimiAl()
        Try

            Dim BirimData As DataSet = Service.ReadData("SELECT REF_KODU FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_KODU=▓" & Mid(BIRIM_LISTESI.Text, 1, 3) & "▓", SaveCommand)

            For Each Satirlar As DataRow In BirimData.Tables(0).Rows
                RAPOR_BIRIMI = Satirlar("REF_KODU")

            Next Satirlar

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub

End Class
