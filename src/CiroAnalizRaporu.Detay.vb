Imports BellaZo.ServiceReference1
Partial Public Class CiroAnalizRaporu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows, labels and sizes the invoice columns of the list grid. CiroAnalizListe hides every
    ''' column before calling this, so only the eight named here stay visible. On Error Resume Next
    ''' skips any name the query did not return.
    ''' </summary>
    Sub GridSetings()
        On Error Resume Next
        DataGridView1.Columns("DETAY").Visible = True
        DataGridView1.Columns("ATF_TARIH").Visible = True
        DataGridView1.Columns("FAT_NUMARA").Visible = True
        DataGridView1.Columns("ATF_NUMARA").Visible = True
        DataGridView1.Columns("GN_UNVANI").Visible = True
        DataGridView1.Columns("AL_UNVANI").Visible = True
        DataGridView1.Columns("VARIS_SUBE").Visible = True
        DataGridView1.Columns("FATURA_TUTARI").Visible = True

        DataGridView1.Columns("FAT_NUMARA").HeaderText = "FATURA NO"
        DataGridView1.Columns("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView1.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView1.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView1.Columns("VARIS_SUBE").HeaderText = "VARIŞ MERKEZİ"
        DataGridView1.Columns("FATURA_TUTARI").HeaderText = "FATURA TUTARI"

        DataGridView1.Columns("DETAY").Width = 45
        DataGridView1.Columns("ATF_TARIH").Width = 65
        DataGridView1.Columns("FAT_NUMARA").Width = 70
        DataGridView1.Columns("ATF_NUMARA").Width = 70
        DataGridView1.Columns("GN_UNVANI").Width = 225
        DataGridView1.Columns("AL_UNVANI").Width = 225
        DataGridView1.Columns("VARIS_SUBE").Width = 100
        DataGridView1.Columns("FATURA_TUTARI").Width = 100


        ' The n2 format groups thousands and keeps two decimals, so 1234.5 shows as 1,234.50 where
        ' comma and dot are the separators.
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        DataGridView1.Columns("ATF_TARIH").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


    End Sub
    ''' <summary>
    ''' Empties the detail panel and the shared row reference, so fields the next row cannot fill do
    ''' not keep the previous row's values.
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
        ' If the box was ticked, clearing it raises TESLIM_DURUMU_CheckedChanged, which also
        ' writes the delivery date and time. The two lines below run after it, so their values are
        ' the ones left.
        TESLIM_DURUMU.Checked = False
        DEVIR_NEDENI.Text = ""
        TESLIM_TARIHI.Text = BU_GUN
        TESLIM_SAAT.Text = BU_SAAT
    End Sub

    ''' <summary>
    ''' Closes the details: hides the panel, shows the totals strip again and moves the panel back
    ''' to the lower position it leaves when the DETAY cell is clicked.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        DetayPanel.Visible = False
        DipToplam.Visible = True
        DetayPanel.Location = New Point(13, 634)
    End Sub
    ''' <summary>
    ''' Loads the movement history of the shipment in GECICI_REF into the second grid, ordered by
    ''' REF_KODU. Subqueries on the units table supply the departure and arrival unit names and the
    ''' arrival unit's phone. Errors are shown in a message box.
    ''' </summary>
    Sub KargoHareket()
        Try
            SendCommand = "SELECT TARIH,ISLEM_TIPI SEFER_TIPI,KISA_ACIKLAMA,CIKIS_MERKEZI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.CIKIS_BIRIM),VARIS_MERKEZI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM), TELEFON=(SELECT TEL_NO FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM)  FROM WELVIREX_" & FIRMA_REF & "_SEFERDTY WHERE ATF_REF=▓" & GECICI_REF & "▓ ORDER BY REF_KODU ASC"
            Datalar2.Tables.Clear()
            Datalar2 = Service.ReadData(SendCommand, SaveCommand)
            DataGridView2.DataSource = Datalar2.Tables(0)
            HGidSetings()
        Catch ex As Exception
            MsgBox(ex.Message, 0, "WELVIREX YAZILIM")
        End Try
    End Sub
    ''' <summary>
    ''' Labels and sizes the movement grid. The names are the aliases from KargoHareket's query,
    ''' such as SEFER_TIPI for ISLEM_TIPI, and On Error Resume Next skips any that is absent.
    ''' </summary>
    Sub HGidSetings()
        On Error Resume Next
        DataGridView2.Columns("TARIH").HeaderText = "TARİH"
        DataGridView2.Columns("SEFER_TIPI").HeaderText = "HAREKET TİPİ"
        DataGridView2.Columns("KISA_ACIKLAMA").HeaderText = "AÇIKLAMA"
        DataGridView2.Columns("CIKIS_MERKEZI").HeaderText = "ÇIKIŞ MERKEZİ"
        DataGridView2.Columns("VARIS_MERKEZI").HeaderText = "VARIŞ MERKEZİ"
        DataGridView2.Columns("TELEFON").HeaderText = "BİRİM TELEFON"
        DataGridView2.Columns("TARIH").Width = 70
        DataGridView2.Columns("SEFER_TIPI").Width = 120
        DataGridView2.Columns("KISA_ACIKLAMA").Width = 200
        DataGridView2.Columns("CIKIS_MERKEZI").Width = 150
        DataGridView2.Columns("VARIS_MERKEZI").Width = 150
        DataGridView2.Columns("TELEFON").Width = 100
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        DetayPanel.Visible = True
    End Sub

    ''' <summary>
    ''' Only the DETAY column opens the details: the totals strip is hidden and the panel moves up
    ''' near the top of the form. Only the column index is checked, so a click on the DETAY header
    ''' also opens it.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.ColumnIndex = DataGridView1.Columns("DETAY").Index Then
            DipToplam.Visible = False
            DetayPanel.Visible = True
            DetayPanel.Location = New Point(13, 34)
        End If
    End Sub

    ''' <summary>
    ''' Copies the current list row into the detail panel, then loads its movements. Temizle runs
    ''' first, so a line that fails under On Error Resume Next leaves its box empty, for example on
    ''' a DBNull cell or a missing column. If CurrentRow is Nothing, GECICI_REF stays empty and
    ''' KargoHareket still runs.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellChanged
        On Error Resume Next
        Temizle()
        GECICI_REF = DataGridView1.CurrentRow.Cells("REF_KODU").Value
        KARGO_TIPI.Text = DataGridView1.CurrentRow.Cells("KARGO_TIPI").Value
        ODEME_TIPI.Text = DataGridView1.CurrentRow.Cells("ODEME_TIPI").Value
        ATF_SERI.Text = DataGridView1.CurrentRow.Cells("ATF_SERI").Value
        ATF_NO.Text = DataGridView1.CurrentRow.Cells("ATF_NO").Value
        FATURA_SERI.Text = DataGridView1.CurrentRow.Cells("FATURA_SERI").Value
        FATURA_NO.Text = DataGridView1.CurrentRow.Cells("FATURA_NO").Value
        AL_UNVANI.Text = DataGridView1.CurrentRow.Cells("AL_UNVANI").Value
        AL_ADRES.Text = DataGridView1.CurrentRow.Cells("AL_ADRES").Value
        AL_IL.Text = DataGridView1.CurrentRow.Cells("AL_IL").Value
        AL_ILCE.Text = DataGridView1.CurrentRow.Cells("AL_ILCE").Value
        AL_VERGID.Text = DataGridView1.CurrentRow.Cells("AL_VERGID").Value
        AL_VERGIN.Text = DataGridView1.CurrentRow.Cells("AL_VERGIN").Value
        VARIS_BIRIM.Text = DataGridView1.CurrentRow.Cells("VARIS_SUBE").Value
        CIKIS_BIRIM.Text = DataGridView1.CurrentRow.Cells("CIKIS_SUBE").Value
        PARCA_ADET.Text = DataGridView1.CurrentRow.Cells("PARCA_ADET").Value
        KARGO_HACMI.Text = DataGridView1.CurrentRow.Cells("KARGO_HACMI").Value
        TASIMA_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("TASIMA_TUTARI").Value, "#,##0.00")
        ISKONTO_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("ISKONTO_TUTARI").Value, "#,##0.00")
        KDV_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("KDV_TUTARI").Value, "#,##0.00")
        FATURA_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("FATURA_TUTARI").Value, "#,##0.00")
        ATF_TARIH.Text = DataGridView1.CurrentRow.Cells("ATF_TARIH").Value
        VADE_TARIHI.Text = DataGridView1.CurrentRow.Cells("VADE_TARIHI").Value
        GN_UNVANI.Text = DataGridView1.CurrentRow.Cells("GN_UNVANI").Value
        GN_ADRES.Text = DataGridView1.CurrentRow.Cells("GN_ADRES").Value
        GN_IL.Text = DataGridView1.CurrentRow.Cells("GN_IL").Value
        GN_ILCE.Text = DataGridView1.CurrentRow.Cells("GN_ILCE").Value
        GN_VERGID.Text = DataGridView1.CurrentRow.Cells("GN_VERGID").Value
        GN_VERGIN.Text = DataGridView1.CurrentRow.Cells("GN_VERGIN").Value
        ' The flag is set before the delivery date and time are read. Those row values therefore
        ' overwrite what the CheckedChanged handler writes when the tick changes.
        TESLIM_DURUMU.Checked = DataGridView1.CurrentRow.Cells("TESLIM_DURUMU").Value
        ' Mid keeps the first 10 characters of the date text and the first 8 of the time. The list
        ' query already cuts TESLIM_SAAT to five characters (hh:mm), so Mid leaves it unchanged.
        TESLIM_TARIHI.Text = Mid(DataGridView1.CurrentRow.Cells("TESLIM_TARIHI").Value, 1, 10)
        TESLIM_SAAT.Text = Mid(DataGridView1.CurrentRow.Cells("TESLIM_SAAT").Value, 1, 8)
        TESLIM_ALAN.Text = DataGridView1.CurrentRow.Cells("TESLIM_ALAN").Value
        TC_KIMLIK.Text = DataGridView1.CurrentRow.Cells("TC_KIMLIK").Value
        DEVIR_NEDENI.Text = DataGridView1.CurrentRow.Cells("DEVIR_NEDENI").Value
        KargoHareket()
    End Sub

    ''' <summary>
    ''' Ticking fills the delivery time with the current time, and clearing writes 00:00:00. The
    ''' date becomes the current day in both states, each set by its own If.
    ''' </summary>
    Private Sub TESLIM_DURUMU_CheckedChanged(sender As Object, e As EventArgs) Handles TESLIM_DURUMU.CheckedChanged
        On Error Resume Next
        If TESLIM_DURUMU.Checked = True Then
            TESLIM_SAAT.Text = BU_SAAT
        End If
        If TESLIM_DURUMU.Checked = True Then
            TESLIM_TARIHI.Text = BU_GUN
        ElseIf TESLIM_DURUMU.Checked = False Then
            TESLIM_SAAT.Text = "00:00:00"
        End If
        If TESLIM_DURUMU.Checked = False Then
            TESLIM_TARIHI.Text = BU_GUN
        End If
    End Sub

    ''' <summary>
    ''' Chooses the report layout by the exact report type text and binds it to Datalar's first
    ''' table, which holds the invoice list after a search. A text matching none of the three leaves
    ''' RaporSource as it was.
    ''' </summary>
    Private Sub Onaylama_Click(sender As Object, e As EventArgs) Handles Onaylama.Click
        If (RAPOR_TIPI.Text = "AYRINTILI RAPOR") Then RaporSource = New CiroanalizAyrinti
        If (RAPOR_TIPI.Text = "ŞUBELERE GÖRE") Then RaporSource = New CiroanalizBirim
        If (RAPOR_TIPI.Text = "TARİHLERE GÖRE") Then RaporSource = New CiroanalizGunluk
        RaporSource.SetDataSource(Datalar.Tables(0))
        Rapor_Menu.Raporlama.ReportSource = RaporSource
        Rapor_Menu.ShowDialog()
    End Sub

    ''' <summary>
    ''' Resolves the chosen unit at once, so RAPOR_BIRIMI matches the list text that CiroAnalizListe
    ''' filters by.
    ''' </summary>
    Private Sub BIRIM_LISTESI_DropDownClosed(sender As Object, e As EventArgs) Handles BIRIM_LISTESI.DropDownClosed
        RaporBirimiAl()
    End Sub

    ''' <summary>
    ''' Finds the REF_KODU of the unit whose code is the first three characters of the list text,
    ''' for example 012 from "012 - name". With several matches the last one wins; with none,
    ''' RAPOR_BIRIMI keeps its earlier value.
    ''' </summary>
    Sub RaporBirimiAl()
        Try
            Dim BirimData As DataSet = Service.ReadData("SELECT REF_KODU FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_KODU=▓" & Mid(BIRIM_LISTESI.Text, 1, 3) & "▓", SaveCommand)
            For Each row As DataRow In BirimData.Tables(0).Rows
                RAPOR_BIRIMI = row("REF_KODU")
            Next
        Catch ex As Exception
            MsgBox(ex.Message, 0, "WELVIREX YAZILIM")
        End Try
    End Sub


    Private Sub BIRIM_LISTESI_Click(sender As Object, e As EventArgs) Handles BIRIM_LISTESI.Click

    End Sub

End Class
