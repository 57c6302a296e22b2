Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.Sql
Imports System.Data.SqlClient
Partial Public Class GunlukKasaBulteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Call only after DataGridView3.DataSource is set, because the columns named here exist only
    ''' once binding has generated them. With On Error Resume Next, any column missing from the
    ''' result is skipped and the remaining settings still apply. REF_KODU, BIRIM_REF and FIS_TIPI
    ''' come back from the entry-slip query but are hidden, since every row there shares the same
    ''' FIS_TIPI and BIRIM_REF.
    ''' </summary>
    Sub SetGridView3()
        On Error Resume Next
        DataGridView3.Columns("REF_KODU").Visible = False
        DataGridView3.Columns("BIRIM_REF").Visible = False
        DataGridView3.Columns("FIS_TIPI").Visible = False

        DataGridView3.Columns("TARIH").HeaderText = "TARİH"
        DataGridView3.Columns("HESAP_ADI").HeaderText = "HESAP ADI"
        DataGridView3.Columns("FIS_ACIKLAMA").HeaderText = "AÇIKLAMA"
        DataGridView3.Columns("GIRIS_TUTARI").HeaderText = "GİRİŞ TUTARI"


        DataGridView3.Columns("TARIH").Width = 70
        DataGridView3.Columns("HESAP_ADI").Width = 150
        DataGridView3.Columns("FIS_ACIKLAMA").Width = 200
        DataGridView3.Columns("GIRIS_TUTARI").Width = 90

        ' The "n2" format shows the amount with group separators and two decimals, so 1234.5
        ' displays as 1,234.50 under an English culture.
        DataGridView3.Columns("GIRIS_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView3.Columns("GIRIS_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
    ''' <summary>
    ''' Mirrors SetGridView3 for the exit-slip grid, which is bound in HareketleriAl right before
    ''' this call. The amount column here is CIKIS_TUTARI instead of GIRIS_TUTARI.
    ''' </summary>
    Sub SetGridView2()
        On Error Resume Next
        DataGridView2.Columns("REF_KODU").Visible = False
        DataGridView2.Columns("BIRIM_REF").Visible = False
        DataGridView2.Columns("FIS_TIPI").Visible = False

        DataGridView2.Columns("TARIH").HeaderText = "TARİH"
        DataGridView2.Columns("HESAP_ADI").HeaderText = "HESAP ADI"
        DataGridView2.Columns("FIS_ACIKLAMA").HeaderText = "AÇIKLAMA"
        DataGridView2.Columns("CIKIS_TUTARI").HeaderText = "ÇIKIŞ TUTARI"

        DataGridView2.Columns("TARIH").Width = 70
        DataGridView2.Columns("HESAP_ADI").Width = 150
        DataGridView2.Columns("FIS_ACIKLAMA").Width = 200
        DataGridView2.Columns("CIKIS_TUTARI").Width = 90

        DataGridView2.Columns("CIKIS_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView2.Columns("CIKIS_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
    ''' <summary>
    ''' Sets DataGridView1 for an invoice layout and forces the listed columns visible. On Error
    ''' Resume Next skips any column absent from the bound table. HareketleriAl configures
    ''' DataGridView1 through SetGridView1 instead, which hides ATF_NUMARA where this method shows
    ''' it.
    ''' </summary>
    Sub GridSetings()
        On Error Resume Next
        DataGridView1.Columns("ATF_TARIH").Visible = True
        DataGridView1.Columns("FAT_NUMARA").Visible = True
        DataGridView1.Columns("ATF_NUMARA").Visible = True
        DataGridView1.Columns("GN_UNVANI").Visible = True
        DataGridView1.Columns("AL_UNVANI").Visible = True
        DataGridView1.Columns("FATURA_TUTARI").Visible = True
        DataGridView1.Columns("FAT_NUMARA").HeaderText = "FATURA NO"
        DataGridView1.Columns("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView1.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView1.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView1.Columns("FATURA_TUTARI").HeaderText = "FATURA TUTARI"

        DataGridView1.Columns("ATF_TARIH").Width = 75
        DataGridView1.Columns("FAT_NUMARA").Width = 75
        DataGridView1.Columns("ATF_NUMARA").Width = 75
        DataGridView1.Columns("GN_UNVANI").Width = 215
        DataGridView1.Columns("AL_UNVANI").Width = 215
        DataGridView1.Columns("FATURA_TUTARI").Width = 100

        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub
    ''' <summary>
    ''' Fills the three grids and their count and total labels for the unit in RAPOR_BIRIMI and the
    ''' date range in BASLA_TARIH..BITTIS_TARIH. Each block builds table names by inserting
    ''' FIRMA_REF into the WELVIREX_ prefix, reads through Service.ReadData, binds the first table,
    ''' applies that grid's column settings and then sums one amount column. BEKLEYIN stays visible
    ''' for the whole run.
    ''' </summary>
    Sub HareketleriAl()

        BEKLEYIN.Visible = True
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' GİRİŞ FİŞLERİ
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        GIRIS_TUTARI.Text = 0
        Datalar4.Tables.Clear()
        ' Only active (ACTIVE=1), approved (ONAY_DURUMU=1) entry slips of the report unit are
        ' returned. Style 112 turns TARIH into a yyyymmdd string, so BETWEEN compares text, and
        ' the DateSorgu results must use that same form for the range to match.
        SendCommand = "SELECT WELVIREX_" & FIRMA_REF & "_KASAFIS.REF_KODU,WELVIREX_" & FIRMA_REF & "_KASAFIS.BIRIM_REF,WELVIREX_" &
                     FIRMA_REF & "_KASAFIS.TARIH,WELVIREX_" & FIRMA_REF & "_KASAFIS.FIS_TIPI,WELVIREX_" & FIRMA_REF &
                     "_KASAHESAP.HESAP_ADI,WELVIREX_" & FIRMA_REF _
                     & "_KASAFIS.FIS_ACIKLAMA,WELVIREX_" & FIRMA_REF & "_KASAFIS.GIRIS_TUTARI FROM WELVIREX_" & FIRMA_REF &
                     "_KASAFIS INNER JOIN  WELVIREX_" & FIRMA_REF & "_KASAHESAP ON WELVIREX_" & FIRMA_REF &
                     "_KASAHESAP.REF_KODU=WELVIREX_" & FIRMA_REF & "_KASAFIS.HESAP_REF WHERE WELVIREX_" & FIRMA_REF &
                     "_KASAFIS.ACTIVE=1 AND WELVIREX_" &
                     FIRMA_REF & "_KASAFIS.ONAY_DURUMU=1 AND WELVIREX_" & FIRMA_REF &
                     "_KASAFIS.FIS_TIPI=▓KASA GİRİŞ FİŞİ▓ AND BIRIM_REF=▓" & RAPOR_BIRIMI &
                     "▓ AND (CONVERT(VARCHAR,WELVIREX_" & FIRMA_REF & "_KASAFIS.TARIH, 112) BETWEEN  ▓" _
                     & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓)"
        Datalar4 = Service.ReadData(SendCommand, SaveCommand)
        ' The count is the number of rows returned. An empty range therefore shows 0 here and
        ' leaves the total at the 0 set above.
        GIRIS_ADET.Text = Datalar4.Tables(0).Rows.Count
        DataGridView3.DataSource = Datalar4.Tables(0)
        SetGridView3()
        ' Text is a String, but adding a numeric cell makes VB convert the text to a number and
        ' add, so it works as a running total. For example, with rows of 100 and 250.75, the Text
        ' goes "0" to "100" to "350.75". Each pass relies on the previous Text converting back to
        ' a number.
        For Each row As DataRow In Datalar4.Tables(0).Rows
            GIRIS_TUTARI.Text += row.Item("GIRIS_TUTARI")
        Next

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' ÇIKIŞ FİŞLERİ
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        CIKIS_TUTARI.Text = 0
        Datalar3.Tables.Clear()
        ' Same query as the entry block, but for exit slips, and it selects CIKIS_TUTARI in place
        ' of GIRIS_TUTARI.
        SendCommand = "SELECT WELVIREX_" & FIRMA_REF & "_KASAFIS.REF_KODU,WELVIREX_" & FIRMA_REF & "_KASAFIS.BIRIM_REF,WELVIREX_" &
                     FIRMA_REF & "_KASAFIS.TARIH,WELVIREX_" & FIRMA_REF & "_KASAFIS.FIS_TIPI,WELVIREX_" & FIRMA_REF &
                     "_KASAHESAP.HESAP_ADI,WELVIREX_" & FIRMA_REF _
                     & "_KASAFIS.FIS_ACIKLAMA,WELVIREX_" & FIRMA_REF & "_KASAFIS.CIKIS_TUTARI FROM WELVIREX_" & FIRMA_REF &
                     "_KASAFIS INNER JOIN  WELVIREX_" & FIRMA_REF & "_KASAHESAP ON WELVIREX_" & FIRMA_REF &
                     "_KASAHESAP.REF_KODU=WELVIREX_" & FIRMA_REF & "_KASAFIS.HESAP_REF WHERE WELVIREX_" & FIRMA_REF &
                     "_KASAFIS.ACTIVE=1 AND WELVIREX_" &
                     FIRMA_REF & "_KASAFIS.ONAY_DURUMU=1 AND WELVIREX_" & FIRMA_REF &
                     "_KASAFIS.FIS_TIPI=▓KASA ÇIKIŞ FİŞİ▓ AND BIRIM_REF=▓" & RAPOR_BIRIMI &
                     "▓ AND (CONVERT(VARCHAR,WELVIREX_" & FIRMA_REF & "_KASAFIS.TARIH, 112) BETWEEN  ▓" _
                     & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓)"
        Datalar3 = Service.ReadData(SendCommand, SaveCommand)
        CIKIS_ADET.Text = Datalar3.Tables(0).Rows.Count
        DataGridView2.DataSource = Datalar3.Tables(0)
        SetGridView2()
        ' Sums exit amounts the same way as the entry loop, starting from the 0 assigned to
        ' CIKIS_TUTARI above.
        For Each row As DataRow In Datalar3.Tables(0).Rows
            CIKIS_TUTARI.Text += row.Item("CIKIS_TUTARI")
        Next

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' TAHSİLAT FİŞLERİ
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        TAHSILAT_TUTAR.Text = 0
        Datalar5.Tables.Clear()
        ' Collections come from the ATFLER table, not from the cash slips. Rows are filtered by
        ' TAHSILAT_BIRIM and by TAHSIL_TARIHI, while the grid shows ATF_TARIH, so a row can fall
        ' inside the range even if its displayed date does not. The series and number fields are
        ' joined with + into ATF_NUMARA and FAT_NUMARA. Two correlated subqueries look up the
        ' departure and arrival unit names in BIRIMLER.
        SendCommand = _
            "SELECT ATF_TARIH,ATF_NUMARA=ATF_SERI+ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,GN_UNVANI,AL_UNVANI,AL_IL,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" &
            FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.CIKIS_BIRIM),VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" &
            FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),ODEME_TIPI,FATURA_TUTARI FROM WELVIREX_" &
            FIRMA_REF & "_ATFLER WHERE ACTIVE=1 AND TAHSILAT_BIRIM=▓" & RAPOR_BIRIMI & _
            "▓ AND (CONVERT(VARCHAR,TAHSIL_TARIHI, 112) BETWEEN  ▓" & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" &
            DateSorgu(BITTIS_TARIH.Text) & "▓)"
        Datalar5 = Service.ReadData(SendCommand, SaveCommand)
        TAHSILAT_ADET.Text = Datalar5.Tables(0).Rows.Count
        DataGridView1.DataSource = Datalar5.Tables(0)
        SetGridView1()
        ' The collection total adds FATURA_TUTARI using the same string-to-number accumulation as
        ' the two blocks above.
        For Each row As DataRow In Datalar5.Tables(0).Rows
            TAHSILAT_TUTAR.Text += row.Item("FATURA_TUTARI")
        Next

        BEKLEYIN.Visible = False
    End Sub
    ''' <summary>
    ''' Sets DataGridView1 for the collection query's columns and hides ATF_NUMARA. ODEME_TIPI gets
    ''' only 30 pixels, which fits the short codes that DataGridView1_CellFormatting puts in place
    ''' of the full payment-type text.
    ''' </summary>
    Sub SetGridView1()
        On Error Resume Next
        DataGridView1.Columns("ATF_NUMARA").Visible = False
        DataGridView1.Columns("ATF_TARIH").HeaderText = "TARİH"
        DataGridView1.Columns("FAT_NUMARA").HeaderText = "FATURA NO"
        DataGridView1.Columns("GN_UNVANI").HeaderText = "GÖNDEREN"
        DataGridView1.Columns("AL_UNVANI").HeaderText = "ALICI"
        DataGridView1.Columns("AL_IL").HeaderText = "ŞEHİR"
        DataGridView1.Columns("CIKIS_SUBE").HeaderText = "ÇIKIŞ ŞUBE"
        DataGridView1.Columns("VARIS_SUBE").HeaderText = "VARIŞ ŞUBE"
        DataGridView1.Columns("ODEME_TIPI").HeaderText = "TİPİ"
        DataGridView1.Columns("FATURA_TUTARI").HeaderText = "FATURA TUTARI"
        DataGridView1.Columns("ATF_TARIH").Width = 65
        DataGridView1.Columns("FAT_NUMARA").Width = 75
        DataGridView1.Columns("GN_UNVANI").Width = 200
        DataGridView1.Columns("AL_UNVANI").Width = 200
        DataGridView1.Columns("AL_IL").Width = 80
        DataGridView1.Columns("CIKIS_SUBE").Width = 90
        DataGridView1.Columns("VARIS_SUBE").Width = 90
        DataGridView1.Columns("ODEME_TIPI").Width = 30
        DataGridView1.Columns("FATURA_TUTARI").Width = 100
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub
    ''' <summary>
    ''' Resets every counter and amount label to 0 and unbinds all three grids, so no earlier result
    ''' stays on screen before a new run. BEKLEYIN is shown and hidden within this method, so it is
    ''' not visible across other calls.
    ''' </summary>
    Sub Temizle()
        BEKLEYIN.Visible = True
        DA_PO_TUTAR.Text = 0
        DA_UA_TUTAR.Text = 0
        DA_PO_ADET.Text = 0
        DA_UA_ADET.Text = 0
        DA_TP_ADET.Text = 0
        DA_TP_TUTAR.Text = 0

        GN_PO_TUTAR.Text = 0
        GN_UA_TUTAR.Text = 0
        GN_PO_ADET.Text = 0
        GN_UA_ADET.Text = 0
        GN_TP_ADET.Text = 0
        GN_TP_TUTAR.Text = 0

        DE_PO_TUTAR.Text = 0
        DE_UA_TUTAR.Text = 0
        DE_PO_ADET.Text = 0
        DE_UA_ADET.Text = 0
        DE_TP_ADET.Text = 0
        DE_TP_TUTAR.Text = 0

        DATH_PO_ADET.Text = 0
        DATH_UA_ADET.Text = 0
        DATH_PO_TUTAR.Text = 0
        DATH_UA_TUTAR.Text = 0
        DATH_TP_ADET.Text = 0
        DATH_TP_TUTAR.Text = 0

        GNTH_PO_ADET.Text = 0
        GNTH_UA_ADET.Text = 0
        GNTH_PO_TUTAR.Text = 0
        GNTH_UA_TUTAR.Text = 0
        GNTH_TP_ADET.Text = 0
        GNTH_TP_TUTAR.Text = 0

        GIRIS_TUTARI.Text = 0
        CIKIS_TUTARI.Text = 0
        DA_NAKIT_TUTAR.Text = 0
        GN_NAKIT_TUTAR.Text = 0
        DE_NAKIT_TUTAR.Text = 0

        CIKIS_ADET.Text = 0
        CIKIS_TUTARI.Text = 0
        GIRIS_ADET.Text = 0
        GIRIS_TUTARI.Text = 0
        TAHSILAT_ADET.Text = 0
        TAHSILAT_TUTAR.Text = 0


        DataGridView1.DataSource = Nothing
        DataGridView1.Refresh()

        DataGridView2.DataSource = Nothing
        DataGridView2.Refresh()

        DataGridView3.DataSource = Nothing
        DataGridView3.Refresh()
        BEKLEYIN.Visible = False
    End Sub

    ''' <summary>
    ''' Changes only the displayed text of ODEME_TIPI cells; the bound table keeps the full value.
    ''' "PEŞİN ÖDEME" shows as "P-Ö" and "ÜCRET ALICIDAN" as "Ü-A". Any other value is shown
    ''' unchanged.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If DataGridView1.Columns(e.ColumnIndex).Name = "ODEME_TIPI" Then

            If e.Value = "PEŞİN ÖDEME" Then
                e.Value = "P-Ö"
            End If
            If e.Value = "ÜCRET ALICIDAN" Then
                e.Value = "Ü-A"
            End If
        End If

    End Sub

End Class
