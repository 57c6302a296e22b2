Imports CrystalDecisions.CrystalReports.Engine


Public Class TopluFaturalama

    Private VARIS_REFKODU As String

    ''' <summary>
    ''' On load the form goes through the same reset as the clear button, so it opens with empty
    ''' grids and the selected unit's current invoice series and number already filled in.
    ''' </summary>
    Private Sub TopluFaturalama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Temizle()
    End Sub

    ''' <summary>
    ''' Lists the ATF records that can still go onto a bulk invoice: approved, not collected, not
    ''' invoiced and active, for the selected collection unit and the contract in MUSTERI_REF. They
    ''' must also fall in the date range. The records fill DataGridView1 and their count goes to
    ''' FATURA_SAYISI.
    ''' </summary>
    Public Sub FaturasizAtfler()
        Try
            RAPOR_BASLIK = "TOPLU FATURAYA AİT ATF LİSTESİ"
            ' The first five output columns are form values repeated on every row, so a report
            ' bound to this result can print its header from the data alone. Each subquery turns a
            ' reference code into a name from the firm-prefixed tables. Dates are compared as
            ' CONVERT style 112 strings (yyyymmdd), which sort the same way as the dates
            ' themselves.
            SendCommand = "SELECT RAPOR_BASLIK=▓" & RAPOR_BASLIK & "▓,BASLA_TARIH=▓" & BASLA_TARIH.Text & "▓,BITTIS_TARIH=▓" & BITTIS_TARIH.Text & "▓,BIRIM_ADI=▓" & SECILEN_BIRIMADI & "▓,BIRIM_ADRES=▓" & BIRIM_ADRESI & "▓,ATF_TARIH,ATF_NUMARA=ATF_SERI+ATF_NO,REF_KODU,ATF_SERI,ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,DEVIR_NEDENI,TESLIM_TARIHI,CONVERT(CHAR(5),CONVERT(TIME(0),TESLIM_SAAT)) TESLIM_SAAT,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,FATURA_DURUMU,TAHSILAT_BIRIM,PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF),  SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,TUTAR_YAZIYLA,VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF),BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF),HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF),KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF)FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (ONAY_DURUMU=1 AND TAHSIL_DURUMU=0 AND FATURA_DURUMU=0 AND ACTIVE=1) AND (TAHSILAT_BIRIM=▓" & SECILEN_BIRIMREF & "▓ AND SOZLESME_REF=▓" & MUSTERI_REF.Text & "▓) AND (CONVERT(VARCHAR,ATF_TARIH, 112) BETWEEN ▓" & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓) ORDER BY CONVERT(VARCHAR,ATF_TARIH, 112) ASC"
            ' The tables of the DataSet the grid was last bound to are emptied before the variable
            ' is pointed at the new result.
            Datalar.Tables.Clear()
            Datalar = Service.ReadData(SendCommand, SaveCommand)
            FATURA_SAYISI.Text = Datalar.Tables(0).Rows.Count

            ' Binding creates a grid column for every selected field, more than forty of them. The
            ' loop below hides them all, so only the columns GridSetings turns back on are shown.
            DataGridView1.DataSource = Datalar.Tables(0)

            For i = 0 To DataGridView1.Columns.Count - 1
                DataGridView1.Columns(i).Visible = False
            Next

            ' GridSetings must run after binding, because it looks columns up by the names the
            ' query produced.
            GridSetings()
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub
    ''' <summary>
    ''' Loads the ATF records already attached to the bulk invoice whose series and number are in
    ''' FATURA_SERI and FATURA_NO. They are limited to the selected unit and contract. The records
    ''' fill DataGridView2, and EKLENEN_ADET is later printed on the invoice. Datalar2 is also the
    ''' data source for the list report in Button1_Click, so this must run again after every add or
    ''' remove to keep that report in step.
    ''' </summary>
    Public Sub TopluFaturaAldi()
        Try
            RAPOR_BASLIK = "TOPLU FATURAYA AİT ATF LİSTESİ"
            ' The filter on FATURA_TIPI and FATURA_DURUMU matches what Button4_Click writes when
            ' it attaches a record. Records detached by Button5_Click lose both values and drop
            ' out of this list.
            SendCommand = "SELECT RAPOR_BASLIK=▓" & RAPOR_BASLIK & "▓,BASLA_TARIH=▓" & BASLA_TARIH.Text & "▓,BITTIS_TARIH=▓" & BITTIS_TARIH.Text & "▓,BIRIM_ADI=▓" & SECILEN_BIRIMADI & "▓,BIRIM_ADRES=▓" & BIRIM_ADRESI & "▓,ATF_TARIH,ATF_NUMARA=ATF_SERI+ATF_NO,REF_KODU,ATF_SERI,ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,DEVIR_NEDENI,TESLIM_TARIHI,CONVERT(CHAR(5),CONVERT(TIME(0),TESLIM_SAAT)) TESLIM_SAAT,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,FATURA_DURUMU,TAHSILAT_BIRIM,PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF),  SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,TUTAR_YAZIYLA,VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF),BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF),HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF),KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF)FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (ACTIVE=1 AND FATURA_TIPI=▓TOPLU▓ AND FATURA_DURUMU=▓1▓ AND TAHSILAT_BIRIM=▓" & SECILEN_BIRIMREF & "▓) AND (FATURA_SERI=" & SqlMetin(FATURA_SERI.Text) & " AND FATURA_NO=" & SqlMetin(FATURA_NO.Text) & "  AND SOZLESME_REF=▓" & MUSTERI_REF.Text & "▓)"
            Datalar2.Tables.Clear()
            Datalar2 = Service.ReadData(SendCommand, SaveCommand)
            EKLENEN_ADET.Text = Datalar2.Tables(0).Rows.Count

            DataGridView2.DataSource = Datalar2.Tables(0)

            For i = 0 To DataGridView2.Columns.Count - 1
                DataGridView2.Columns(i).Visible = False
            Next

            GridSetings2()
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub

    Public Sub GridSetings()
        ' Resume Next lets a missing column name skip only that one setting and not abort the rest
        ' of the layout.
        On Error Resume Next

        ' The select-all box is shown only once there is data to select; Temizle hides it again.
        KARGO_SEC.Visible = True
        ' SECIM is the tick column read by DataGridView1_CellClick, KARGO_SEC_CheckedChanged and
        ' Button4_Click.
        DataGridView1.Columns("SECIM").Visible = True
        DataGridView1.Columns("ATF_TARIH").Visible = True
        DataGridView1.Columns("ATF_NUMARA").Visible = True
        DataGridView1.Columns("FAT_NUMARA").Visible = True
        DataGridView1.Columns("GN_UNVANI").Visible = True
        DataGridView1.Columns("AL_UNVANI").Visible = True
        DataGridView1.Columns("PAKET_TIPI").Visible = True
        DataGridView1.Columns("PARCA_ADET").Visible = True
        DataGridView1.Columns("KARGO_HACMI").Visible = True
        DataGridView1.Columns("ODEME_TIPI").Visible = True
        DataGridView1.Columns("CIKIS_SUBE").Visible = True
        DataGridView1.Columns("FATURA_TUTARI").Visible = True

        DataGridView1.Columns("FAT_NUMARA").HeaderText = "FATURA NO"
        DataGridView1.Columns("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView1.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView1.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView1.Columns("FATURA_TUTARI").HeaderText = "FATURA TUTARI"
        DataGridView1.Columns("ODEME_TIPI").HeaderText = "TIPI"
        DataGridView1.Columns("KARGO_HACMI").HeaderText = "DS/KG"
        DataGridView1.Columns("PARCA_ADET").HeaderText = "ADET"
        DataGridView1.Columns("PAKET_TIPI").HeaderText = "K.TÜRÜ"

        DataGridView1.Columns("ATF_TARIH").Width = 65
        DataGridView1.Columns("FAT_NUMARA").Width = 75
        DataGridView1.Columns("ATF_NUMARA").Width = 75
        DataGridView1.Columns("GN_UNVANI").Width = 215
        DataGridView1.Columns("AL_UNVANI").Width = 215
        DataGridView1.Columns("ODEME_TIPI").Width = 35
        DataGridView1.Columns("PARCA_ADET").Width = 35
        DataGridView1.Columns("KARGO_HACMI").Width = 40
        DataGridView1.Columns("PAKET_TIPI").Width = 40
        DataGridView1.Columns("FATURA_TUTARI").Width = 100

        DataGridView1.Columns("KARGO_HACMI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("ODEME_TIPI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns("PARCA_ADET").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' The format "n2" shows the amount with group separators and two decimals. It only affects
        ' display, so the cell value stays numeric for the totals.
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
    Public Sub GridSetings2()
        ' Same layout as GridSetings, but for the attached-records grid and its SECIM2 tick
        ' column.
        On Error Resume Next
        ' KARGO_CIKAR is the select-all box for removal, driven by SECIM_CIKAR_CheckedChanged.
        KARGO_CIKAR.Visible = True

        DataGridView2.Columns("SECIM2").Visible = True
        DataGridView2.Columns("ATF_TARIH").Visible = True
        DataGridView2.Columns("ATF_NUMARA").Visible = True
        DataGridView2.Columns("FAT_NUMARA").Visible = True
        DataGridView2.Columns("GN_UNVANI").Visible = True
        DataGridView2.Columns("AL_UNVANI").Visible = True
        DataGridView2.Columns("PAKET_TIPI").Visible = True
        DataGridView2.Columns("PARCA_ADET").Visible = True
        DataGridView2.Columns("KARGO_HACMI").Visible = True
        DataGridView2.Columns("ODEME_TIPI").Visible = True
        DataGridView2.Columns("CIKIS_SUBE").Visible = True
        DataGridView2.Columns("FATURA_TUTARI").Visible = True

        DataGridView2.Columns("FAT_NUMARA").HeaderText = "FATURA NO"
        DataGridView2.Columns("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView2.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView2.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView2.Columns("FATURA_TUTARI").HeaderText = "FATURA TUTARI"
        DataGridView2.Columns("ODEME_TIPI").HeaderText = "TIPI"
        DataGridView2.Columns("KARGO_HACMI").HeaderText = "DS/KG"
        DataGridView2.Columns("PARCA_ADET").HeaderText = "ADET"
        DataGridView2.Columns("PAKET_TIPI").HeaderText = "K.TÜRÜ"

        DataGridView2.Columns("ATF_TARIH").Width = 65
        DataGridView2.Columns("FAT_NUMARA").Width = 75
        DataGridView2.Columns("ATF_NUMARA").Width = 75
        DataGridView2.Columns("GN_UNVANI").Width = 215
        DataGridView2.Columns("AL_UNVANI").Width = 215
        DataGridView2.Columns("ODEME_TIPI").Width = 35
        DataGridView2.Columns("PARCA_ADET").Width = 35
        DataGridView2.Columns("KARGO_HACMI").Width = 40
        DataGridView2.Columns("PAKET_TIPI").Width = 40
        DataGridView2.Columns("FATURA_TUTARI").Width = 100

        DataGridView2.Columns("KARGO_HACMI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView2.Columns("ODEME_TIPI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("PARCA_ADET").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView2.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    ''' <summary>
    ''' Puts the form back to a fresh invoice. Both grids are unbound, the select-all boxes are
    ''' hidden, and Panel8 is unlocked again after an approval. The header fields and all totals are
    ''' reset. Last, the next series and number are reloaded from the unit record, so the form no
    ''' longer points at the previous invoice.
    ''' </summary>
    Public Sub Temizle()
        ' Columns are hidden before the DataSource is cleared, so nothing from the old binding
        ' shows during the refresh.
        For i = 0 To DataGridView1.Columns.Count - 1
            DataGridView1.Columns(i).Visible = False
        Next

        For i = 0 To DataGridView2.Columns.Count - 1
            DataGridView2.Columns(i).Visible = False
        Next

        DataGridView1.DataSource = Nothing
        DataGridView1.Refresh()

        DataGridView2.DataSource = Nothing
        DataGridView2.Refresh()

        KARGO_CIKAR.Visible = False
        KARGO_SEC.Visible = False

        Panel8.Enabled = True
        ' GECICI_REF is the ATF reference KargoHareket uses to pick movement rows; clearing it
        ' stops stale history from being queried.
        GECICI_REF = ""
        FATURA_SERI.Text = ""
        FATURA_NO.Text = ""
        FATURA_TARIHI.Text = ""
        VADE_TARIHI.Text = ""
        GN_UNVANI.Text = ""
        GN_ADRES.Text = ""
        GN_ILCE.Text = ""
        GN_IL.Text = ""
        GN_VERGID.Text = ""
        GN_VERGIN.Text = ""
        ' Totals are set to zero rather than blank, so FaturaToplamları can add to them as
        ' numbers.
        PARCA_ADET.Text = 0
        KARGO_HACMI.Text = 0
        SIGORTA_PRIMI.Text = 0
        TASIMA_TUTARI.Text = 0
        ISKONTO_TUTARI.Text = 0
        MATRAH_TUTARI.Text = 0
        KDV_TUTARI.Text = 0
        FATURA_TUTARI.Text = 0

        FATURA_TARIHI.Text = BU_GUN
        ' FATURA_TARIHI is read back through Value after its Text was set, so the due date is
        ' always two days after the invoice date shown.
        VADE_TARIHI.Text = FATURA_TARIHI.Value.AddDays(2)
        ' Series and number stay locked unless an admin unlocks them through Label4_DoubleClick,
        ' so they normally come only from the unit record.
        FATURA_SERI.Enabled = False
        FATURA_NO.Enabled = False
        ' This refills the series and number cleared above; it must stay after those assignments
        ' or they would be wiped.
        BirimBilgileriniAl()
    End Sub
    ''' <summary>
    ''' Loads the movement rows of the ATF in GECICI_REF, ordered by REF_KODU, with unit names and
    ''' phone numbers resolved through subqueries. The result replaces the contents of
    ''' DataGridView1.
    ''' </summary>
    Public Sub KargoHareket()
        Try
            SendCommand = "SELECT TARIH,ISLEM_TIPI SEFER_TIPI,KISA_ACIKLAMA,CIKIS_MERKEZI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.CIKIS_BIRIM),VARIS_MERKEZI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM), TELEFON=(SELECT TEL_NO FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM)  FROM WELVIREX_" & FIRMA_REF & "_SEFERDTY WHERE ATF_REF=▓" & GECICI_REF & "▓ ORDER BY REF_KODU ASC"
            Datalar3.Tables.Clear()
            ' Datalar3 is also used by BirimBilgileriniAl, so each call overwrites what the other
            ' loaded.
            Datalar3 = Service.ReadData(SendCommand, SaveCommand)
            DataGridView1.DataSource = Datalar3.Tables(0)
            HGidSetings()
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub
    Public Sub HGidSetings()
        ' Resume Next keeps a renamed or missing column from stopping the remaining header and
        ' width settings.
        On Error Resume Next

        DataGridView1.Columns("TARIH").HeaderText = "TARİH"
        DataGridView1.Columns("SEFER_TIPI").HeaderText = "HAREKET TİPİ"
        DataGridView1.Columns("KISA_ACIKLAMA").HeaderText = "AÇIKLAMA"
        DataGridView1.Columns("CIKIS_MERKEZI").HeaderText = "ÇIKIŞ MERKEZİ"
        DataGridView1.Columns("VARIS_MERKEZI").HeaderText = "VARIŞ MERKEZİ"
        DataGridView1.Columns("TELEFON").HeaderText = "BİRİM TELEFON"

        DataGridView1.Columns("TARIH").Width = 70
        DataGridView1.Columns("SEFER_TIPI").Width = 120
        DataGridView1.Columns("KISA_ACIKLAMA").Width = 200
        DataGridView1.Columns("CIKIS_MERKEZI").Width = 150
        DataGridView1.Columns("VARIS_MERKEZI").Width = 150
        DataGridView1.Columns("TELEFON").Width = 100
    End Sub

    ''' <summary>
    ''' Copies fields of the current ATF row into the header boxes, stores its REF_KODU in
    ''' GECICI_REF and then loads that record's movement history. Resume Next lets any missing cell
    ''' be skipped rather than raise an error.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Temizle()

        GECICI_REF = DataGridView1.CurrentRow.Cells("REF_KODU").Value
        PARCA_ADET.Text = DataGridView1.CurrentRow.Cells("PARCA_ADET").Value
        KARGO_HACMI.Text = DataGridView1.CurrentRow.Cells("KARGO_HACMI").Value


        FATURA_TARIHI.Text = DataGridView1.CurrentRow.Cells("ATF_TARIH").Value
        VADE_TARIHI.Text = DataGridView1.CurrentRow.Cells("VADE_TARIHI").Value

        GN_UNVANI.Text = DataGridView1.CurrentRow.Cells("GN_UNVANI").Value
        GN_ADRES.Text = DataGridView1.CurrentRow.Cells("GN_ADRES").Value
        GN_VERGID.Text = DataGridView1.CurrentRow.Cells("GN_VERGID").Value
        GN_VERGIN.Text = DataGridView1.CurrentRow.Cells("GN_VERGIN").Value

        KargoHareket()
    End Sub
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex >= 0 ignores clicks on the column header. Only clicks in the SECIM column
        ' toggle anything.
        If e.ColumnIndex = DataGridView1.Columns("SECIM").Index AndAlso e.RowIndex >= 0 Then
            ' A cell that is empty, or holds the string "False" written by the select-all box,
            ' compares unequal to True under VB late binding, so the first click ticks it.
            If DataGridView1.CurrentRow.Cells("SECIM").Value = True Then
                DataGridView1.CurrentRow.Cells("SECIM").Value = False
            Else
                DataGridView1.CurrentRow.Cells("SECIM").Value = True
            End If
        End If
    End Sub
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' Same toggle as DataGridView1_CellClick, for the removal tick column SECIM2.
        If e.ColumnIndex = DataGridView2.Columns("SECIM2").Index AndAlso e.RowIndex >= 0 Then
            If DataGridView2.CurrentRow.Cells("SECIM2").Value = True Then
                DataGridView2.CurrentRow.Cells("SECIM2").Value = False
            Else
                DataGridView2.CurrentRow.Cells("SECIM2").Value = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shortens the two long payment-type texts to fit the 35-pixel column. Setting e.Value here
    ''' changes only the displayed text, not the bound data.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If DataGridView1.Columns(e.ColumnIndex).Name = "ODEME_TIPI" Then
            If e.Value = "PEŞİN ÖDEME" Then
                e.Value = "P-Ö"
            End If
            If e.Value = "ÜCRET ALICIDAN" Then
                e.Value = "Ü-A"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same display shortening as DataGridView1_CellFormatting, for the attached-records grid.
    ''' </summary>
    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If DataGridView2.Columns(e.ColumnIndex).Name = "ODEME_TIPI" Then
            If e.Value = "PEŞİN ÖDEME" Then
                e.Value = "P-Ö"
            End If
            If e.Value = "ÜCRET ALICIDAN" Then
                e.Value = "Ü-A"
            End If
        End If
    End Sub

    Private Sub KARGO_SEC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KARGO_SEC.CheckedChanged
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' This writes the string "True" or "False", not a Boolean. The `= True` tests in
            ' CellClick and Button4_Click still treat the string as a Boolean under VB late
            ' binding.
            row.Cells("SECIM").Value = KARGO_SEC.Checked.ToString

        Next
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The grid must have more than one row before anything can be added; otherwise the user is
        ' warned and the routine ends.
        If DataGridView1.Rows.Count > 1 Then
        Else
            MsgBox("EKLENECEK ATF BULUNAMADI", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        Seciminiz = MsgBox("SEÇİLEN ATF LER TOPLU FATURAYA DAHİL ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        ' 6 is the value MsgBox returns for Yes.
        If Seciminiz = 6 Then
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' Only ticked rows are updated. Each becomes part of the invoice in FATURA_SERI
                ' and FATURA_NO, with the form's invoice and due dates. That series and number
                ' pair is the key TopluFaturaAldi filters on.
                If row.Cells("SECIM").Value = True Then
                    Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ATFLER SET FATURA_DURUMU=▓TRUE▓,FATURA_TIPI=▓TOPLU▓,FATURA_SERI=" & SqlMetin(FATURA_SERI.Text) & ",FATURA_NO=" & SqlMetin(FATURA_NO.Text) & ",TOPLUF_TARIHI=▓" & FATURA_TARIHI.Text & "▓,TOPLUF_VADE=▓" & VADE_TARIHI.Text & "▓ WHERE REF_KODU=▓" & row.Cells("REF_KODU").Value & "▓", SaveCommand)
                End If
            Next
            ' The attached list is reloaded before the totals, because FaturaToplamları sums
            ' DataGridView2. FaturasizAtfler removes the newly invoiced rows from the left grid.
            TopluFaturaAldi()
            FaturasizAtfler()
            FaturaToplamları()
            ' Unchecking the select-all box raises its CheckedChanged, which writes "False" into
            ' every SECIM cell of the reloaded grid.
            KARGO_SEC.Checked = False
            MsgBox("SEÇİLEN ATF LER TOPLU FATURAYA DAHİL EDİLDİ. YAZDIRMAK İÇİN ÖNCE ONAYLAMANIZ GEREK", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End If
    End Sub
    ''' <summary>
    ''' Reads the selected unit's row joined to its firm and takes the invoice series and number
    ''' from it. TOP 1 means the loop runs at most once; if nothing matches, the series and number
    ''' boxes stay as Temizle left them.
    ''' </summary>
    Public Sub BirimBilgileriniAl()
        Try
            Datalar3.Tables.Clear()
            Datalar3 = Service.ReadData("SELECT TOP 1 * FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER INNER JOIN WELVIREX_FIRMA ON WELVIREX_" & FIRMA_REF & "_BIRIMLER.FIRMA_REF=WELVIREX_FIRMA.REF_KODU WHERE WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU=" & SECILEN_BIRIMREF & "", SaveCommand)

            For Each dRow As DataRow In Datalar3.Tables(0).Rows
                FATURA_SERI.Text = dRow.Item("FATURA_SERI").ToString
                ' The number goes through TAMAMLA10 here and again in NumaraEkle, so stored and
                ' shown numbers have the same form.
                FATURA_NO.Text = TAMAMLA10(dRow.Item("FATURA_NO").ToString)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub

    ''' <summary>
    ''' Advances the unit's stored invoice number by one after an approval. For example,
    ''' "0000000041" gives Val 41, then 42. Str returns " 42" with a leading sign space, the trims
    ''' remove it, and TAMAMLA10 then formats the result as on load. The form's own FATURA_NO is not
    ''' changed here; Temizle picks up the new value later through BirimBilgileriniAl.
    ''' </summary>
    Public Sub NumaraEkle()
        Try
            Dim Numara As String = TAMAMLA10(LTrim(RTrim(Str(Val(FATURA_NO.Text) + 1))))
            Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_BIRIMLER SET FATURA_NO=▓" & Numara & "▓ WHERE REF_KODU=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub
    ''' <summary>
    ''' Detaches the ticked records in DataGridView2 from the bulk invoice. Here one row is enough,
    ''' unlike adding, approving and printing, which need more than one.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If DataGridView2.Rows.Count >= 1 Then
        Else
            MsgBox("ÇIKARTTILACAK ATF BULUNAMADI", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        Seciminiz = MsgBox("SEÇİLEN ATF LER TOPLU FATURADAN ÇIKARTMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = 6 Then
            For Each row As DataGridViewRow In DataGridView2.Rows
                If row.Cells("SECIM2").Value = True Then
                    ' Clearing series and number and changing FATURA_TIPI drops the record from
                    ' TopluFaturaAldi's filter. FATURA_DURUMU set to FALSE lets FaturasizAtfler's
                    ' FATURA_DURUMU=0 condition include it again.
                    Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ATFLER SET FATURA_DURUMU=▓FALSE▓,FATURA_TIPI=▓ ▓,FATURA_SERI=▓▓,FATURA_NO=▓▓,TOPLUF_TARIHI=▓2000.01.01▓,TOPLUF_VADE=▓2000.01.01▓ WHERE REF_KODU=▓" & row.Cells("REF_KODU").Value & "▓", SaveCommand)
                End If
            Next
            ' The available list is reloaded first, so the detached rows reappear there before the
            ' attached list and totals are recomputed.
            FaturasizAtfler()
            TopluFaturaAldi()
            FaturaToplamları()
            KARGO_CIKAR.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the invoice totals from every row in DataGridView2, ticked or not. Each box is
    ''' first set to 0, then the row values are added. Text += Value is a numeric addition in VB,
    ''' because one side is a number. For example, two rows with FATURA_TUTARI 100.5 and 20 give
    ''' 120.5, and the last step formats that as 120.50 with group separators.
    ''' </summary>
    Public Sub FaturaToplamları()
        PARCA_ADET.Text = 0
        KARGO_HACMI.Text = 0
        SIGORTA_PRIMI.Text = 0
        TASIMA_TUTARI.Text = 0
        ISKONTO_TUTARI.Text = 0
        MATRAH_TUTARI.Text = 0
        KDV_TUTARI.Text = 0
        FATURA_TUTARI.Text = 0
        For Each Row As DataGridViewRow In DataGridView2.Rows
            SIGORTA_PRIMI.Text += Row.Cells("SIGORTA_PRIMI").Value
            TASIMA_TUTARI.Text += Row.Cells("TASIMA_TUTARI").Value
            ISKONTO_TUTARI.Text += Row.Cells("ISKONTO_TUTARI").Value
            KDV_TUTARI.Text += Row.Cells("KDV_TUTARI").Value
            MATRAH_TUTARI.Text += Row.Cells("MATRAH_TUTARI").Value
            FATURA_TUTARI.Text += Row.Cells("FATURA_TUTARI").Value
            PARCA_ADET.Text += Row.Cells("PARCA_ADET").Value
            KARGO_HACMI.Text += Row.Cells("KARGO_HACMI").Value
        Next
        ' Counts are formatted without decimals and money amounts with two, so each box is
        ' normalised once after the sums are done.
        PARCA_ADET.Text = Format(Val(Str(PARCA_ADET.Text)), "#,##0")
        KARGO_HACMI.Text = Format(Val(Str(KARGO_HACMI.Text)), "#,##0")
        SIGORTA_PRIMI.Text = Format(Val(Str(SIGORTA_PRIMI.Text)), "#,##0.00")
        TASIMA_TUTARI.Text = Format(Val(Str(TASIMA_TUTARI.Text)), "#,##0.00")
        ISKONTO_TUTARI.Text = Format(Val(Str(ISKONTO_TUTARI.Text)), "#,##0.00")
        MATRAH_TUTARI.Text = Format(Val(Str(MATRAH_TUTARI.Text)), "#,##0.00")
        KDV_TUTARI.Text = Format(Val(Str(KDV_TUTARI.Text)), "#,##0.00")
        FATURA_TUTARI.Text = Format(Val(Str(FATURA_TUTARI.Text)), "#,##0.00")

    End Sub
    ''' <summary>
    ''' Same select-all behaviour as KARGO_SEC_CheckedChanged, for the removal column SECIM2.
    ''' </summary>
    Private Sub SECIM_CIKAR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KARGO_CIKAR.CheckedChanged
        For Each row As DataGridViewRow In DataGridView2.Rows
            row.Cells("SECIM2").Value = KARGO_CIKAR.Checked.ToString

        Next
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Approval needs more than one attached row, matching the message that a bulk invoice must
        ' contain at least two ATFs.
        If DataGridView2.Rows.Count > 1 Then
        Else
            MsgBox("TOPLU FATURA ONAYLAMAK İÇİN EN AZ 2 ATF EKLENMİŞ OLMALIDIR", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        Seciminiz = MsgBox("TOPLU FATURAYİ ONAYLAMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = 6 Then
            Try
                ' Every attached row is approved, not only ticked ones, because approval applies
                ' to the whole invoice.
                For Each row As DataGridViewRow In DataGridView2.Rows
                    Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ATFLER SET TOPLUONAY_DURUMU=▓TRUE▓ WHERE REF_KODU=▓" & row.Cells("REF_KODU").Value & "▓", SaveCommand)
                Next
                ' The unit's invoice number is advanced only here, so each approved invoice uses
                ' up exactly one number. NumaraEkle catches its own errors, so its failure does
                ' not stop the lines below.
                NumaraEkle()
                FATURA_SERI.Enabled = False
                FATURA_NO.Enabled = False
                ' Both print buttons are enabled and Panel8 is locked, so the approved contents
                ' can be printed but not edited further; Temizle unlocks the panel again.
                Button1.Enabled = True
                Button2.Enabled = True
                Panel8.Enabled = False
                MsgBox("TOPLU FATURA ONAYLANDI. YAZDIRABİLİRSİNİZ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Builds a one-row table with the column names the invoice report uses, and prints the bulk
    ''' invoice from the header and total boxes. Some receiver fields carry fixed texts: AL_UNVANI a
    ''' generic customer line and AL_ADRES the attached count sentence. The ATF fields get zero
    ''' placeholders.
    ''' </summary>
    Public Sub FaturaYazdır()
        Dim DataT As New DataTable
        With DataT
            .Columns.Add("ATF_SERI")
            .Columns.Add("ATF_NO")
            .Columns.Add("FATURA_SERI")
            .Columns.Add("FATURA_NO")
            .Columns.Add("FATURA_TARIHI")
            .Columns.Add("CIKIS_SUBE")
            .Columns.Add("VARIS_SUBE")
            .Columns.Add("BIRIM_ADRES")
            .Columns.Add("GN_UNVANI")
            .Columns.Add("GN_ADRES")
            .Columns.Add("AL_ADRES")
            .Columns.Add("GN_ILCE")
            .Columns.Add("GN_IL")
            .Columns.Add("GN_VERGID")
            .Columns.Add("GN_VERGIN")
            .Columns.Add("AL_UNVANI")
            .Columns.Add("PARCA_ADET")
            .Columns.Add("KARGO_HACMI")
            .Columns.Add("SIGORTA_PRIMI")
            .Columns.Add("TASIMA_TUTARI")
            .Columns.Add("ISKONTO_TUTARI")
            .Columns.Add("MATRAH_TUTARI")
            .Columns.Add("KDV_TUTARI")
            .Columns.Add("FATURA_TUTARI")
            .Columns.Add("ATF_TARIH")
            .Columns.Add("TUTAR_YAZIYLA")
            .Columns.Add("VADE_TARIHI")
        End With
        With DataT.Rows
            ' Rows.Add fills values by position, so each value must stay in the same order as the
            ' Columns.Add calls above. Mid(SECILEN_BIRIMADI, 7, 25) takes up to 25 characters
            ' starting at the seventh, dropping the first six characters of the unit name.
            .Add("000", "0000000000", FATURA_SERI.Text, FATURA_NO.Text, FATURA_TARIHI.Text, Mid(SECILEN_BIRIMADI, 7, 25), "TOPLU FATURA", BIRIM_ADRESI, GN_UNVANI.Text, GN_ADRES.Text, EKLENEN_ADET.Text & " ADET AMBAR TESELLÜM FÖYÜNDEN OLUŞMAKTADIR", GN_ILCE.Text, GN_IL.Text, GN_VERGID.Text, GN_VERGIN.Text, "MUHTELİF MÜŞTERİLER", PARCA_ADET.Text, KARGO_HACMI.Text, SIGORTA_PRIMI.Text, TASIMA_TUTARI.Text, ISKONTO_TUTARI.Text, MATRAH_TUTARI.Text, KDV_TUTARI.Text, FATURA_TUTARI.Text, FATURA_TARIHI.Text, YAZIYLA_YAZI(FATURA_TUTARI.Text), VADE_TARIHI.Text)
        End With
        RaporSource = New ReportDocument
        ' The report file path is relative, so it is resolved against the process's current
        ' directory.
        RaporSource.Load("Reports\FauraYazdirma.rpt")
        RaporSource.SetDataSource(DataT)
        ' The report is shown modally through Rapor_Menu's viewer, so this routine returns only
        ' after the viewer closes.
        Rapor_Menu.Raporlama.ReportSource = RaporSource
        Rapor_Menu.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Printing needs more than one attached row, the same threshold as approval.
        If DataGridView2.Rows.Count > 1 Then
        Else
            MsgBox("YAZDIRILACAK BİLGİ YOK", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        FaturaYazdır()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' After Temizle the form holds the unit's next number, not this invoice, hence the warning
        ' that it can no longer be printed from here.
        Seciminiz = MsgBox("BİLGİLERİ TEMİZLEDİĞİNİZDE BU FATURAYI ARTIK YZAMAZSINIZ DEVAM ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = 6 Then
            Temizle()
        End If
    End Sub

    ''' <summary>
    ''' Prints the attached-ATF list from Datalar2.Tables(0), which is exactly what TopluFaturaAldi
    ''' loaded last.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView2.Rows.Count > 1 Then
        Else
            MsgBox("YAZDIRILACAK BİLGİ YOK", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        RaporSource = New TopluFaturaListe
        RaporSource.SetDataSource(Datalar2.Tables(0))
        Rapor_Menu.Raporlama.ReportSource = RaporSource
        Rapor_Menu.ShowDialog()
    End Sub

    Private Sub Label4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.DoubleClick
        ' Only users with the ADMIN role can unlock the series and number boxes. That lets them
        ' type an existing invoice number and load it with Enter in FATURA_NO_KeyUp.
        If USER_YETKISI = "ADMIN" Then
            FATURA_SERI.Enabled = True
            FATURA_NO.Enabled = True
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' SORGU_TALEP is set before the customer search opens, and the sender title is used as the
        ' starting search text.
        SORGU_TALEP = "TOPLU FATURA"
        MusteriSorgu.Sorgulama.Text = GN_UNVANI.Text
        MusteriSorgu.MusteriSorgula()
        MusteriSorgu.ShowDialog()
    End Sub

    Private Sub AramaButtonu_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AramaButtonu.Click
        ' Runs the available-ATF query with the current date range, unit and contract.
        FaturasizAtfler()
    End Sub

    ''' <summary>
    ''' Enter reloads the attached records for the typed series and number, then recomputes totals,
    ''' so an existing bulk invoice can be brought back onto the form.
    ''' </summary>
    Private Sub FATURA_NO_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FATURA_NO.KeyUp

        If e.KeyCode = Keys.Enter Then
            TopluFaturaAldi()
            FaturaToplamları()
        End If
    End Sub
End Class
