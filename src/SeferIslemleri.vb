Imports System.Data.SqlClient
Imports System.Data.Sql
Imports CrystalDecisions.CrystalReports.Engine
Public Class SeferIslemleri
    ''' <summary>
    ''' Per-form state shared by the handlers. CIKIS_REF and VARIS_REF hold the REF_KODU of the
    ''' start and destination units and are set only by the two merkezi combo handlers. SEFER_REF is
    ''' the selected trip, set by SeferSecildi and reset to 0 by Temizle. GSEFER_DURUMU is a String,
    ''' so assigned Booleans become "True" or "False". It serves both as the open/closed filter for
    ''' OzetseferListele and as the closed flag of the selected trip. GSEFER_TIPI is copied from the
    ''' trip's ARAC_TIPI.
    ''' </summary>
    Dim CIKIS_REF, VARIS_REF, SEFER_REF, ARAC_REF, GSEFER_DURUMU, GSEFER_TIPI As String
    ''' <summary>
    ''' Temizle runs first so the controls are in their empty state. GSEFER_DURUMU is then set to
    ''' False, so the first trip list shows open trips. AktarmaListesi fills the unit and vehicle
    ''' combos, and KargoListele uses the trip type at index 0 that was just selected.
    ''' </summary>
    Private Sub SeferIslemleri_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A WinForms label is drawn transparent against its parent, so Ustyazi is re-parented onto
        ' Ustsatir before its background is made transparent.
        Ustyazi.Parent = Ustsatir
        Ustyazi.BackColor = Color.Transparent
        Temizle()
        GSEFER_DURUMU = False

        CIKIS_MERKEZI.Text = SECILEN_BIRIMADI
        SEFER_TIPI.SelectedIndex = 0
        SEFER_TARIHI.Text = BU_GUN
        OzetseferListele()
        AktarmaListesi()
        KargoListele()
    End Sub
    ''' <summary>
    ''' Fills DataGridView1 with the current unit's trips whose SEFER_DURUMU equals GSEFER_DURUMU
    ''' and whose plate, TTI_NO or driver name matches the search box. The correlated subqueries add
    ''' the code and name of the start and destination units. SeferSecildi later reads these columns
    ''' from the hidden grid cells.
    ''' </summary>
    Sub OzetseferListele()
        Try
            ' The same Sorgulama text feeds all three LIKE conditions, which are joined by OR, so
            ' a match in any one of the three columns keeps the row. The rows come back in
            ' descending REF_KODU order.
            SendCommand = "SELECT REF_KODU,TARIH,BIRIM_REF,SEFER_TIPI,ARAC_PLAKA,ARAC_TIPI,ADI_SOYADI,TTI_NO,MUHUR_NO,CIKIS_BIRIM,VARIS_BIRIM,SEFER_DURUMU,CIKIS_MRKOD=(SELECT BIRIM_KODU FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFEROZT.CIKIS_BIRIM),CIKIS_MRADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFEROZT.CIKIS_BIRIM),VARIS_MRKOD=(SELECT BIRIM_KODU FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFEROZT.VARIS_BIRIM),VARIS_MRADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFEROZT.VARIS_BIRIM) FROM WELVIREX_" & FIRMA_REF & "_SEFEROZT WHERE (BIRIM_REF=▓" & SECILEN_BIRIMREF & "▓ AND SEFER_DURUMU=▓" & GSEFER_DURUMU & "▓) AND (ARAC_PLAKA LIKE " & SqlMetin("░" & Sorgulama.Text & "░") & " OR TTI_NO LIKE " & SqlMetin("░" & Sorgulama.Text & "░") & "  OR ADI_SOYADI LIKE " & SqlMetin("░" & Sorgulama.Text & "░") & ") ORDER BY REF_KODU DESC"
            Datalar2.Tables.Clear()
            Datalar2 = Service.ReadData(SendCommand, SaveCommand)
            DataGridView1.DataSource = Datalar2.Tables(0)
            ' Every column is hidden first and GridSefer then reveals four of them. The hidden
            ' columns keep their values, which SeferSecildi reads by name.
            For GRIDS = 0 To DataGridView1.Columns.Count - 1
                DataGridView1.Columns(GRIDS).Visible = False
            Next
            GridSefer()
            ' The filter and the search text are reset after each listing. Choosing "KAPALI" in
            ' SORGU_SEFERTIPI therefore affects only the next listing, and the one after that
            ' shows open trips again unless the filter is chosen again.
            GSEFER_DURUMU = False
            Sorgulama.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub
    ''' <summary>
    ''' On Error Resume Next lets a missing column name be skipped without aborting the remaining
    ''' width and visibility settings.
    ''' </summary>
    Sub GridSefer()
        On Error Resume Next

        DataGridView1.Columns("TARIH").Visible = True
        DataGridView1.Columns("SEFER_TIPI").Visible = True
        DataGridView1.Columns("ARAC_PLAKA").Visible = True
        DataGridView1.Columns("VARIS_MRADI").Visible = True

        DataGridView1.Columns("TARIH").Width = 65
        DataGridView1.Columns("ARAC_PLAKA").Width = 80
    End Sub
    ''' <summary>
    ''' Picks the candidate-shipment query by trip type. All three queries return the same columns
    ''' and keep only undelivered, active rows (TESLIM_DURUMU=0, ACTIVE=1). They differ only in how
    ''' the current unit is matched. If the type text matches none of the branches, SendCommand
    ''' keeps whatever query was last assigned to it, and that query runs again.
    ''' </summary>
    Sub KargoListele()
        ' For loading, a shipment appears while its ZIMMET_BIRIM is this unit. Button4 moves
        ' ZIMMET_BIRIM to the destination, so shipments that were loaded drop off this list.
        If SEFER_TIPI.Text = "ARAÇ YÜKLEME" Then SendCommand = "SELECT ATF_NUMARA=ATF_SERI+ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,REF_KODU,ATF_TARIH,ATF_SERI,ATF_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,DEVIR_NEDENI,TESLIM_SAAT,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,TUTAR_YAZIYLA,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF),  VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF),BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF),HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF),KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF),FATURA_TUTARI FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (TESLIM_DURUMU=0 AND ACTIVE=1) AND ZIMMET_BIRIM=▓" & SECILEN_BIRIMREF & "▓"
        ' For unloading, a shipment appears if it is either held by this unit or addressed to it
        ' (ZIMMET_BIRIM or VARIS_BIRIM).
        If SEFER_TIPI.Text = "ARAÇ İNDİRME" Then SendCommand = "SELECT ATF_NUMARA=ATF_SERI+ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,REF_KODU,ATF_TARIH,ATF_SERI,ATF_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,DEVIR_NEDENI,TESLIM_SAAT,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,TUTAR_YAZIYLA,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF),  VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF),BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF),HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF),KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF),FATURA_TUTARI FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (TESLIM_DURUMU=0 AND ACTIVE=1) AND (ZIMMET_BIRIM=▓" & SECILEN_BIRIMREF & "▓ OR VARIS_BIRIM=▓" & SECILEN_BIRIMREF & "▓)"
        ' The three branch trip types list shipments whose VARIS_BIRIM is this unit, whoever
        ' currently holds them.
        If SEFER_TIPI.Text = "ŞUBE DAĞITIM" Or SEFER_TIPI.Text = "ŞUBE ZİMMETİ" Or SEFER_TIPI.Text = "ŞUBE ARAÇ ZİMMET" Then SendCommand = "SELECT ATF_NUMARA=ATF_SERI+ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,REF_KODU,ATF_TARIH,ATF_SERI,ATF_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,DEVIR_NEDENI,TESLIM_SAAT,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,TUTAR_YAZIYLA,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF),  VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF),BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF),HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF),KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF),FATURA_TUTARI FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (TESLIM_DURUMU=0 AND ACTIVE=1) AND VARIS_BIRIM=▓" & SECILEN_BIRIMREF & "▓"

        Try
            ' The result replaces the shared Datalar set, which SefereDailListe and the combo
            ' handlers also overwrite. The grid keeps its own reference to the table it was bound
            ' to.
            Datalar.Tables.Clear()
            Datalar = Service.ReadData(SendCommand, SaveCommand)
            DataGridView2.DataSource = Datalar.Tables(0)
            For GRIDS = 0 To DataGridView2.Columns.Count - 1
                DataGridView2.Columns(GRIDS).Visible = False
            Next

            ' SECIM is not one of the query's columns. It is hidden by the loop above along with
            ' the rest, and GridSetings shows it again.
            GridSetings()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub
    ''' <summary>
    ''' Loads the shipments already on the selected trip into DataGridView3. It joins the trip's
    ''' detail rows (SEFERDTY) to the shipment (ATFLER) and to the trip header (SEFEROZT). The unit
    ''' subqueries resolve both the shipment's and the detail row's start and destination names. The
    ''' result is left in Datalar, which Button2 passes to the report.
    ''' </summary>
    Sub SefereDailListe()
        Try

            ' The SEFERDTY REF_KODU is aliased SEFERDY_REF, so the REF_KODU column in this result
            ' is the shipment's. Button5 deletes by that shipment REF_KODU together with
            ' SEFER_REF. When SEFER_REF is 0 after Temizle, no detail row is expected to match and
            ' the grid is empty.
            SendCommand = "SELECT WELVIREX_" & FIRMA_REF & "_SEFERDTY.REF_KODU SEFERDY_REF,WELVIREX_" & FIRMA_REF & "_SEFERDTY.KISA_ACIKLAMA,WELVIREX_" & FIRMA_REF & "_SEFERDTY.SEFER_REF,WELVIREX_" & FIRMA_REF & "_ATFLER.REF_KODU,WELVIREX_" & FIRMA_REF & "_ATFLER.ATF_TARIH,ATF_NUMARA=WELVIREX_" & FIRMA_REF & "_ATFLER.ATF_SERI+WELVIREX_" & FIRMA_REF & "_ATFLER.ATF_NO,FAT_NUMARA=WELVIREX_" & FIRMA_REF & "_ATFLER.FATURA_SERI+WELVIREX_" & FIRMA_REF & "_ATFLER.FATURA_NO,WELVIREX_" & FIRMA_REF & "_ATFLER.GN_UNVANI,WELVIREX_" & FIRMA_REF & "_ATFLER.GN_IL,WELVIREX_" & FIRMA_REF & "_ATFLER.GN_ILCE,WELVIREX_" & FIRMA_REF & "_ATFLER.GN_ADRES,WELVIREX_" & FIRMA_REF & "_ATFLER.GN_TEL,WELVIREX_" & FIRMA_REF & "_ATFLER.GN_VERGID,WELVIREX_" & FIRMA_REF & "_ATFLER.GN_VERGIN,WELVIREX_" & FIRMA_REF & "_ATFLER.AL_UNVANI,WELVIREX_" & FIRMA_REF & "_ATFLER.AL_IL,WELVIREX_" & FIRMA_REF & "_ATFLER.AL_ILCE,WELVIREX_" & FIRMA_REF & "_ATFLER.AL_ADRES,WELVIREX_" & FIRMA_REF & "_ATFLER.AL_TEL,WELVIREX_" & FIRMA_REF & "_ATFLER.AL_VERGID,WELVIREX_" & FIRMA_REF & "_ATFLER.AL_VERGIN,WELVIREX_" & FIRMA_REF & "_ATFLER.KARGO_TIPI,WELVIREX_" & FIRMA_REF & "_ATFLER.ODEME_TIPI,WELVIREX_" & FIRMA_REF & "_ATFLER.PAKET_TIPI,WELVIREX_" & FIRMA_REF & "_ATFLER.KARGO_HACMI,WELVIREX_" & FIRMA_REF & "_ATFLER.PARCA_ADET,WELVIREX_" & FIRMA_REF & "_ATFLER.IRSALIYE_TARIHI,WELVIREX_" & FIRMA_REF & "_ATFLER.EMTIA_TIPI,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.CIKIS_BIRIM),VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),SEFER_CIKIS=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.CIKIS_BIRIM),SEFER_VARIS=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM),WELVIREX_" & FIRMA_REF & "_SEFEROZT.TTI_NO,WELVIREX_" & FIRMA_REF & "_SEFEROZT.MUHUR_NO,WELVIREX_" & FIRMA_REF & "_SEFEROZT.ADI_SOYADI SOFOR_ADI,WELVIREX_" & FIRMA_REF & "_SEFEROZT.SEFER_TIPI,WELVIREX_" & FIRMA_REF & "_SEFEROZT.TARIH SEFER_TARIHI,WELVIREX_" & FIRMA_REF & "_ATFLER.FATURA_TUTARI,WELVIREX_" & FIRMA_REF & "_ATFLER.TASIMA_TUTARI,WELVIREX_" & FIRMA_REF & "_ATFLER.MATRAH_TUTARI,WELVIREX_" & FIRMA_REF & "_ATFLER.KDV_TUTARI,WELVIREX_" & FIRMA_REF & "_ATFLER.SIGORTA_PRIMI FROM WELVIREX_" & FIRMA_REF & "_SEFERDTY INNER JOIN  WELVIREX_" & FIRMA_REF & "_ATFLER ON WELVIREX_" & FIRMA_REF & "_SEFERDTY.ATF_REF=WELVIREX_" & FIRMA_REF & "_ATFLER.REF_KODU INNER JOIN WELVIREX_" & FIRMA_REF & "_SEFEROZT ON WELVIREX_" & FIRMA_REF & "_SEFERDTY.SEFER_REF=WELVIREX_" & FIRMA_REF & "_SEFEROZT.REF_KODU WHERE WELVIREX_" & FIRMA_REF & "_SEFERDTY.SEFER_REF=▓" & SEFER_REF & "▓"
            Datalar.Tables.Clear()
            Datalar = Service.ReadData(SendCommand, SaveCommand)
            DataGridView3.DataSource = Datalar.Tables(0)
            For GRIDS = 0 To DataGridView3.Columns.Count - 1
                DataGridView3.Columns(GRIDS).Visible = False
            Next
            GridSetings3()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub
    ''' <summary>
    ''' Shows the select-all box KARGO_SEC, which Temizle hides. The box therefore becomes visible
    ''' only after a shipment list has been bound. On Error Resume Next lets the later settings run
    ''' even if a named column is missing.
    ''' </summary>
    Sub GridSetings()
        On Error Resume Next
        KARGO_SEC.Visible = True
        DataGridView2.Columns("SECIM").Visible = True
        DataGridView2.Columns("ATF_TARIH").Visible = True
        DataGridView2.Columns("ATF_NUMARA").Visible = True
        DataGridView2.Columns("GN_UNVANI").Visible = True
        DataGridView2.Columns("AL_UNVANI").Visible = True
        DataGridView2.Columns("AL_IL").Visible = True
        DataGridView2.Columns("VARIS_SUBE").Visible = True
        DataGridView2.Columns("FATURA_TUTARI").Visible = True
        DataGridView2.Columns("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView2.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView2.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView2.Columns("AL_IL").HeaderText = "ŞEHİR"
        DataGridView2.Columns("VARIS_SUBE").HeaderText = "VARIŞ MRK"
        DataGridView2.Columns("FATURA_TUTARI").HeaderText = "ATF TUTARI"

        DataGridView2.Columns("ATF_TARIH").Width = 65
        DataGridView2.Columns("ATF_NUMARA").Width = 75
        DataGridView2.Columns("FAT_NUMARA").Width = 75
        DataGridView2.Columns("GN_UNVANI").Width = 150
        DataGridView2.Columns("AL_UNVANI").Width = 150
        DataGridView2.Columns("FATURA_TUTARI").Width = 70
        ' The "n2" format shows the amount with thousands separators and two decimals, and the
        ' value is right-aligned.
        DataGridView2.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView2.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
    ''' <summary>
    ''' Mirror of GridSetings for the trip's own shipments in DataGridView3. It uses the SECIM3
    ''' check column and the SECIM_CIKAR select-all box.
    ''' </summary>
    Sub GridSetings3()
        On Error Resume Next
        SECIM_CIKAR.Visible = True
        DataGridView3.Columns("SECIM3").Visible = True
        DataGridView3.Columns("ATF_TARIH").Visible = True
        DataGridView3.Columns("ATF_NUMARA").Visible = True
        DataGridView3.Columns("GN_UNVANI").Visible = True
        DataGridView3.Columns("AL_UNVANI").Visible = True
        DataGridView3.Columns("AL_IL").Visible = True
        DataGridView3.Columns("VARIS_SUBE").Visible = True
        DataGridView3.Columns("FATURA_TUTARI").Visible = True
        DataGridView3.Columns("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView3.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView3.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView3.Columns("AL_IL").HeaderText = "ŞEHİR"
        DataGridView3.Columns("VARIS_SUBE").HeaderText = "VARIŞ MRK"
        DataGridView3.Columns("FATURA_TUTARI").HeaderText = "ATF TUTARI"

        DataGridView3.Columns("ATF_TARIH").Width = 65
        DataGridView3.Columns("ATF_NUMARA").Width = 75
        DataGridView3.Columns("FAT_NUMARA").Width = 75
        DataGridView3.Columns("GN_UNVANI").Width = 150
        DataGridView3.Columns("AL_UNVANI").Width = 150
        DataGridView3.Columns("FATURA_TUTARI").Width = 70
        DataGridView3.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView3.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)
        KargoListele()
    End Sub

    ''' <summary>
    ''' Closes the selected trip. The trip must hold at least one shipment row and must not already
    ''' be closed (GSEFER_DURUMU), and the user must confirm.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DataGridView3.Rows.Count >= 1 Then
        Else
            MsgBox("KAPATMAYA ÇALIŞTIĞINIZ SEFERDE TUTARSIZLIK VAR. LÜTFEN KONTROL EDİNİZ.", , "WELVIREX YAZILIM")
            Exit Sub
        End If
        If GSEFER_DURUMU Then
            MsgBox("SEFER ZATEN KAPALI DURUMDADIR. TEKRAR KAPATAMAZSINIZ", , "WELVIREX YAZILIM")

        Else
            Seciminiz = MsgBox("SEFERİ KAPATMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
            If Seciminiz = MsgBoxResult.Yes Then
                Try
                    ' Only the trip header's SEFER_DURUMU is set to 1. The detail rows and the
                    ' shipments are left unchanged.
                    Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_SEFEROZT SET SEFER_DURUMU=▓1▓ WHERE REF_KODU=▓" & SEFER_REF & "▓", SaveCommand)
                    ' The grids and the close, add and remove buttons are disabled so the closed
                    ' trip cannot be changed from this screen. Temizle re-enables the grids and
                    ' Button3. Button4 and Button5 are enabled again only when SeferSecildi
                    ' selects an open trip.
                    DataGridView1.Enabled = False
                    DataGridView2.Enabled = False
                    DataGridView3.Enabled = False

                    Button3.Enabled = False
                    Button4.Enabled = False
                    Button5.Enabled = False
                    ' The flag is updated locally so Button2 can print at once without the trip
                    ' being selected again.
                    GSEFER_DURUMU = True
                    MsgBox("SEFER KAPATILDI. YAZDIRABİLİRSİNİZ.", , "WELVIREX YAZILIM")

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets which endpoint the user may choose. For loading, the start is fixed to this unit and
    ''' the destination is chosen. For unloading, it is the reverse. For the three branch types,
    ''' both endpoints are this unit.
    ''' </summary>
    Private Sub SEFER_TIPI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SEFER_TIPI.SelectedIndexChanged
        If SEFER_TIPI.Text = "ARAÇ YÜKLEME" Then
            VARIS_MERKEZI.Enabled = True
            CIKIS_MERKEZI.Enabled = False
            CIKIS_MERKEZI.Text = SECILEN_BIRIMADI
        End If
        If SEFER_TIPI.Text = "ARAÇ İNDİRME" Then
            CIKIS_MERKEZI.Enabled = True
            VARIS_MERKEZI.Enabled = False
            VARIS_MERKEZI.Text = SECILEN_BIRIMADI
        End If
        If SEFER_TIPI.Text = "ŞUBE DAĞITIM" Or SEFER_TIPI.Text = "ŞUBE ZİMMETİ" Or SEFER_TIPI.Text = "ŞUBE ARAÇ ZİMMET" Then
            CIKIS_MERKEZI.Enabled = False
            VARIS_MERKEZI.Enabled = False
            CIKIS_MERKEZI.Text = SECILEN_BIRIMADI
            VARIS_MERKEZI.Text = SECILEN_BIRIMADI
        End If

    End Sub

    ''' <summary>
    ''' Takes the first three characters of the combo text as a unit code. For example, "012 - name"
    ''' gives "012". It looks up one matching unit and rewrites the text in the "code - name" form
    ''' built with TAMAMLA3. When nothing matches, the text and CIKIS_REF stay as they were.
    ''' </summary>
    Private Sub CIKIS_MERKEZI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CIKIS_MERKEZI.SelectedIndexChanged
        Datalar.Tables.Clear()
        Datalar = Service.ReadData("SELECT TOP 1 REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_KODU=▓" & Mid(CIKIS_MERKEZI.Text, 1, 3) & "▓", SaveCommand)
        For Each oku As DataRow In Datalar.Tables(0).Rows()
            CIKIS_MERKEZI.Text = TAMAMLA3(oku("BIRIM_KODU").ToString()) & " - " & oku("BIRIM_ADI").ToString()
            ' CIKIS_REF becomes the start unit for a new trip header and for the detail rows added
            ' by Button4. Button5 returns removed loading shipments to this unit.
            CIKIS_REF = oku("REF_KODU")
        Next
    End Sub

    ''' <summary>
    ''' Same lookup for the destination combo. VARIS_REF is used as the trip's destination and, on
    ''' loading, as the shipment's new ZIMMET_BIRIM.
    ''' </summary>
    Private Sub VARIS_MERKEZI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VARIS_MERKEZI.SelectedIndexChanged
        Datalar.Tables.Clear()
        Datalar = Service.ReadData("SELECT TOP 1 REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_KODU=▓" & Mid(VARIS_MERKEZI.Text, 1, 3) & "▓", SaveCommand)
        For Each oku As DataRow In Datalar.Tables(0).Rows()
            VARIS_MERKEZI.Text = TAMAMLA3(oku("BIRIM_KODU").ToString()) & " - " & oku("BIRIM_ADI").ToString()
            VARIS_REF = oku("REF_KODU")
        Next
    End Sub
    ''' <summary>
    ''' Fills both unit combos with the transfer-centre and branch-office units, then fills the
    ''' vehicle plate combo. Selecting index 0 in VARIS_MERKEZI raises its SelectedIndexChanged,
    ''' which sets VARIS_REF. Any database or list error is caught and shown, and it stops the rest
    ''' of the filling.
    ''' </summary>
    Sub AktarmaListesi()
        Try
            VARIS_MERKEZI.Enabled = True


            Datalar.Tables.Clear()
            VARIS_MERKEZI.Items.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE (BIRIM_TIPI=▓AKTARMA MERKEZİ▓ OR BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓)", SaveCommand)
            For Each oku As DataRow In Datalar.Tables(0).Rows()
                VARIS_MERKEZI.Items.Add(TAMAMLA3(oku("BIRIM_KODU").ToString()) & " - " & oku("BIRIM_ADI").ToString())
            Next
            ' If the unit query returns no rows, setting SelectedIndex to 0 throws. The Catch then
            ' reports it, and CIKIS_MERKEZI and the vehicle list stay unfilled.
            VARIS_MERKEZI.SelectedIndex = 0
            CIKIS_MERKEZI.Enabled = False

            Datalar.Tables.Clear()
            CIKIS_MERKEZI.Items.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE (BIRIM_TIPI=▓AKTARMA MERKEZİ▓ OR BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓)", SaveCommand)
            For Each oku As DataRow In Datalar.Tables(0).Rows()
                CIKIS_MERKEZI.Items.Add(TAMAMLA3(oku("BIRIM_KODU").ToString()) & " - " & oku("BIRIM_ADI").ToString())
            Next
            ' The start combo is given the current unit's name as text rather than a selected
            ' index.
            CIKIS_MERKEZI.Text = SECILEN_BIRIMADI

            Datalar.Tables.Clear()
            ARAC_PLAKA.Items.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_ARACLAR", SaveCommand)
            For Each oku As DataRow In Datalar.Tables(0).Rows()
                ARAC_PLAKA.Items.Add(oku("PLAKA_NO").ToString())
            Next
            ' No plate is preselected, so ARAC_PLAKA_SelectedIndexChanged fills the driver and
            ' vehicle type only when the user picks a plate.
            ARAC_PLAKA.SelectedIndex = -1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub

    ''' <summary>
    ''' Adds a new trip header. The check uses And, so it rejects only when TTI_NO, driver name and
    ''' plate are all empty, and any one of them is enough to proceed. Panel2 and Button1 are
    ''' disabled before the confirmation. They stay disabled after either answer until Temizle runs.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If Len(TTI_NO.Text) <= 0 And Len(ADI_SOYADI.Text) <= 0 And Len(ARAC_PLAKA.Text) <= 0 Then
            MsgBox("SEFER BİLGİLERİNDE EKSİKLİK VAR", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        Panel2.Enabled = False
        Button1.Enabled = False

        Seciminiz = MsgBox("SEFER EKLEMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = MsgBoxResult.Yes Then
            Try
                ' The trip is stored as open (SEFER_DURUMU 0) for the current unit. Its endpoints
                ' come from CIKIS_REF and VARIS_REF as last set by the combo handlers. REF_KODU is
                ' not supplied here.
                Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_SEFEROZT(TARIH,BIRIM_REF,SEFER_TIPI,ARAC_PLAKA,ARAC_TIPI,ADI_SOYADI,TTI_NO,MUHUR_NO,CIKIS_BIRIM,VARIS_BIRIM,SEFER_DURUMU) VALUES(▓" & DateKaydet(SEFER_TARIHI.Text) & "▓,▓" & SECILEN_BIRIMREF & "▓,▓" & SEFER_TIPI.Text & "▓," & SqlMetin(ARAC_PLAKA.Text) & "," & SqlMetin(ARAC_TIPI.Text) & "," & SqlMetin(ADI_SOYADI.Text) & "," & SqlMetin(TTI_NO.Text) & "," & SqlMetin(MUHUR_NO.Text) & ",▓" & CIKIS_REF & "▓,▓" & VARIS_REF & "▓,▓0▓)", SaveCommand)
                MsgBox("SEFER EKLEME İŞLEMİ TAMAMLANDI. YENİ SEFERİ SEÇEREK KARGOLARI EKLEYEBİLİRSİNİZ.", , "WELVIREX YAZILIM")
                ' The list is refreshed so the new trip appears. It must still be clicked to set
                ' SEFER_REF before shipments can be added.
                OzetseferListele()

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' A click in any cell, including the header row, selects the current row as the working trip.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        SeferSecildi()
    End Sub
    Private Sub DataGridView1_CurrentCellChanged(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellChanged

    End Sub
    ''' <summary>
    ''' Loads the clicked trip into the form. It starts with Temizle, so no state from the previous
    ''' trip carries over. It then takes SEFER_REF and the closed flag, fills the fields, and lists
    ''' both the candidate and the included shipments. The empty Catch means a failure, such as a
    ''' DBNull cell or no current row, stops silently and leaves the form partly filled.
    ''' </summary>
    Sub SeferSecildi()
        Try
            Temizle()

            ' Assigning the cell's value to this String field yields "True" or "False". Button2,
            ' Button3 and the double-click delete all test this flag.
            GSEFER_DURUMU = DataGridView1.CurrentRow.Cells("SEFER_DURUMU").Value


            ' Adding and removing shipments is allowed only while the trip is open.
            If DataGridView1.CurrentRow.Cells("SEFER_DURUMU").Value = True Then
                Button4.Enabled = False
                Button5.Enabled = False
            End If
            If DataGridView1.CurrentRow.Cells("SEFER_DURUMU").Value = False Then
                Button4.Enabled = True
                Button5.Enabled = True
            End If

            SEFER_REF = DataGridView1.CurrentRow.Cells("REF_KODU").Value
            SEFER_TARIHI.Text = DataGridView1.CurrentRow.Cells("TARIH").Value
            ' The trip type must be set before KargoListele below, because that method chooses its
            ' query from this text.
            SEFER_TIPI.Text = DataGridView1.CurrentRow.Cells("SEFER_TIPI").Value
            ARAC_PLAKA.Text = DataGridView1.CurrentRow.Cells("ARAC_PLAKA").Value
            ARAC_TIPI.Text = DataGridView1.CurrentRow.Cells("ARAC_TIPI").Value
            GSEFER_TIPI = DataGridView1.CurrentRow.Cells("ARAC_TIPI").Value
            ADI_SOYADI.Text = DataGridView1.CurrentRow.Cells("ADI_SOYADI").Value
            TTI_NO.Text = DataGridView1.CurrentRow.Cells("TTI_NO").Value
            MUHUR_NO.Text = DataGridView1.CurrentRow.Cells("MUHUR_NO").Value
            ' Only the display text is set here. CIKIS_REF and VARIS_REF are not read from the row
            ' and change only through the merkezi combo handlers.
            CIKIS_MERKEZI.Text = DataGridView1.CurrentRow.Cells("CIKIS_MRKOD").Value + " - " + DataGridView1.CurrentRow.Cells("CIKIS_MRADI").Value
            VARIS_MERKEZI.Text = DataGridView1.CurrentRow.Cells("VARIS_MRKOD").Value + " - " + DataGridView1.CurrentRow.Cells("VARIS_MRADI").Value

            ' With a saved trip loaded, the header panel and the add button are locked so the same
            ' header cannot be inserted again.
            Button1.Enabled = False
            Panel2.Enabled = False

            ' Both methods write Datalar. The second call leaves it holding the trip's own
            ' shipments.
            KargoListele()
            SefereDailListe()
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Sets every row's SECIM cell to the text "True" or "False" of the select-all box. Button4
    ''' later compares that value with True.
    ''' </summary>
    Private Sub KARGO_SEC_CheckedChanged(sender As Object, e As EventArgs) Handles KARGO_SEC.CheckedChanged
        For Each oku As DataGridViewRow In DataGridView2.Rows

            oku.Cells("SECIM").Value = KARGO_SEC.Checked.ToString

        Next

    End Sub

    ''' <summary>
    ''' Attaches the checked shipments to the selected trip. Val of SEFER_REF is 0 after Temizle, so
    ''' nothing can be added until a trip is clicked. Each row is handled in its own Try, so a
    ''' failed row shows its error and the loop moves on to the next row.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Val(SEFER_REF) <= 0 Then
            MsgBox("DAHİL EDİLECEK SEFER BULUNAMADI", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        If DataGridView2.Rows.Count >= 1 Then
        Else
            MsgBox("EKLENECEK ATF BULUNAMADI", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        Seciminiz = MsgBox("SEÇİLEN KARGOLAR SEFERE DAHİL ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = MsgBoxResult.Yes Then
            For Each oku As DataGridViewRow In DataGridView2.Rows

                If oku.Cells("SECIM").Value = True Then
                    Try
                        SonFaturaSet.Tables.Clear()
                        ' A shipment already paired with this trip is skipped, so checking it
                        ' twice does not create duplicate detail rows.
                        SonFaturaSet = Service.ReadData("SELECT ATF_REF,SEFER_REF FROM WELVIREX_" & FIRMA_REF & "_SEFERDTY WHERE ATF_REF=▓" & oku.Cells("REF_KODU").Value & "▓ AND SEFER_REF=▓" & SEFER_REF & "▓ ", SaveCommand)
                        If SonFaturaSet.Tables(0).Rows.Count <= 0 Then


                            ' The detail row records the trip date, both endpoint refs, the plate
                            ' as KISA_ACIKLAMA and the trip type as ISLEM_TIPI.
                            Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_SEFERDTY(SEFER_REF,TARIH,ATF_REF,CIKIS_BIRIM,VARIS_BIRIM,KISA_ACIKLAMA,ISLEM_TIPI) VALUES(▓" & SEFER_REF & "▓,▓" & DateKaydet(SEFER_TARIHI.Text) & "▓,▓" & oku.Cells("REF_KODU").Value & "▓,▓" & CIKIS_REF & "▓,▓" & VARIS_REF & "▓," & SqlMetin(ARAC_PLAKA.Text) & ",▓" & SEFER_TIPI.Text & "▓)", SaveCommand)
                            If SEFER_TIPI.Text = "ARAÇ YÜKLEME" Then
                                ' For a loading trip, the shipment is marked as departed and
                                ' handed to the destination unit. For example, with VARIS_REF 7,
                                ' ZIMMET_BIRIM becomes 7, so the loading list filtered on this
                                ' unit no longer shows the shipment. Other trip types only add the
                                ' detail row.
                                Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ATFLER SET CIKIS_DURUMU=1,ZIMMET_BIRIM=▓" & VARIS_REF & "▓,SEFER_REF=▓" & SEFER_REF & "▓ WHERE REF_KODU=▓" & oku.Cells("REF_KODU").Value & "▓", SaveCommand)
                            End If
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                    End Try

                End If
            Next
            ' Clearing the select-all box resets every SECIM cell through its handler. Both grids
            ' are then reloaded to show the new split.
            KARGO_SEC.Checked = False
            SefereDailListe()
            KargoListele()
            MsgBox("SEÇİLEN KARGOLAR SEFERE DAHİL EDİLDİ", , "WELVIREX YAZILIM")
        End If
    End Sub

    Private Sub SECIM_CIKAR_CheckedChanged(sender As Object, e As EventArgs) Handles SECIM_CIKAR.CheckedChanged
        For Each oku As DataGridViewRow In DataGridView3.Rows
            oku.Cells("SECIM3").Value = SECIM_CIKAR.Checked.ToString
        Next
    End Sub

    ''' <summary>
    ''' Removes the checked shipments from the selected trip, one Try per row as in Button4. It
    ''' requires at least one row in the trip's shipment grid.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If DataGridView3.Rows.Count >= 1 Then
        Else
            MsgBox("ÇIKARTTILACAK ATF BULUNAMADI", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        Seciminiz = MsgBox("SEÇİLEN KARGOLAR SEFERDEN ÇIKARMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = MsgBoxResult.Yes Then
            For Each oku As DataGridViewRow In DataGridView3.Rows

                If oku.Cells("SECIM3").Value = True Then
                    Try
                        ' The delete matches both the shipment and the trip, so the same shipment
                        ' on other trips is unaffected.
                        Service.SendData("DELETE FROM WELVIREX_" & FIRMA_REF & "_SEFERDTY WHERE ATF_REF=▓" & oku.Cells("REF_KODU").Value & "▓ AND SEFER_REF=▓" & SEFER_REF & "▓ ", SaveCommand)
                        If SEFER_TIPI.Text = "ARAÇ YÜKLEME" Then
                            ' For loading trips, custody returns to the start unit (CIKIS_REF) and
                            ' the shipment's SEFER_REF is cleared. This makes the shipment
                            ' reappear in the loading candidate list.
                            Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ATFLER SET ZIMMET_BIRIM=▓" & CIKIS_REF & "▓,SEFER_REF=▓▓ WHERE REF_KODU=▓" & oku.Cells("REF_KODU").Value & "▓", SaveCommand)
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                    End Try

                End If
            Next
            SECIM_CIKAR.Checked = False
            SefereDailListe()
            KargoListele()
            MsgBox("SEÇİLEN KARGOLAR SEFERDEN ÇIKARTTILDI", , "WELVIREX YAZILIM")
        End If
    End Sub
    ''' <summary>
    ''' Resets the form to "no trip selected". SEFER_REF is 0 and the closed flag is False. The
    ''' grids and Button3 that closing disabled are re-enabled, the header fields are cleared, and
    ''' both shipment grids are unbound. Button4 and Button5 are not touched here.
    ''' </summary>
    Sub Temizle()
        Button3.Enabled = True
        DataGridView1.Enabled = True
        DataGridView2.Enabled = True
        DataGridView3.Enabled = True
        SECIM_CIKAR.Visible = False
        KARGO_SEC.Visible = False

        Button1.Enabled = True
        Panel2.Enabled = True
        SEFER_REF = 0
        GSEFER_DURUMU = False
        SEFER_TARIHI.Text = BU_GUN
        SEFER_TIPI.SelectedIndex = 0
        ' The query filter also returns to its first entry, and its handler may set GSEFER_DURUMU
        ' from that entry's text.
        SORGU_SEFERTIPI.SelectedIndex = 0
        ARAC_PLAKA.SelectedIndex = -1
        ARAC_PLAKA.Text = ""
        ARAC_TIPI.Text = ""
        ADI_SOYADI.Text = ""
        TTI_NO.Text = ""
        MUHUR_NO.Text = ""

        DataGridView2.DataSource = Nothing
        DataGridView2.Refresh()
        DataGridView3.DataSource = Nothing
        DataGridView3.Refresh()

        ' After unbinding, only columns not created by the binding remain, such as the check
        ' columns, and they are hidden until the next bind.
        For GRIDS = 0 To DataGridView2.Columns.Count - 1
            DataGridView2.Columns(GRIDS).Visible = False
        Next
        For GRIDS = 0 To DataGridView3.Columns.Count - 1
            DataGridView3.Columns(GRIDS).Visible = False
        Next
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Temizle()

    End Sub

    ''' <summary>
    ''' The list is read with the current filter before Temizle resets the form and the filter
    ''' combo.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        OzetseferListele()
        Temizle()
    End Sub

    ''' <summary>
    ''' Sets the filter that the next OzetseferListele uses. The same field is the selected trip's
    ''' closed flag, so changing the filter also changes what Button2, Button3 and the delete check
    ''' see.
    ''' </summary>
    Private Sub SORGU_SEFERTIPI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SORGU_SEFERTIPI.SelectedIndexChanged
        If SORGU_SEFERTIPI.Text = "AÇIK" Then GSEFER_DURUMU = False
        If SORGU_SEFERTIPI.Text = "KAPALI" Then GSEFER_DURUMU = True

    End Sub

    ''' <summary>
    ''' Prints the trip document. The trip must hold shipments and be closed. SefereDailListe runs
    ''' again first, because other handlers may have replaced Datalar since the trip was selected.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView3.Rows.Count >= 1 Then
        Else
            MsgBox("YAZDIRMAYA ÇALIŞTIĞINIZ SEFERDE TUTARSIZLIK VAR. LÜTFEN KONTROL EDİNİZ.", , "WELVIREX YAZILIM")
            Exit Sub
        End If
        If GSEFER_DURUMU Then
            SefereDailListe()

            ' Loading and unloading share the same report class. The branch-distribution report is
            ' loaded from a file path relative to the process's working directory. If the type
            ' matches none of these, RaporSource keeps the report object it last held.
            If SEFER_TIPI.Text = "ARAÇ YÜKLEME" Then RaporSource = New YuklemeTTI
            If SEFER_TIPI.Text = "ARAÇ İNDİRME" Then RaporSource = New YuklemeTTI
            If SEFER_TIPI.Text = "ŞUBE DAĞITIM" Then
                RaporSource = New ReportDocument()
                RaporSource.Load("Reports\DagitimTTI.rpt")
            End If
            If SEFER_TIPI.Text = "ŞUBE ZİMMETİ" Then RaporSource = New ZimmetTTI
            If SEFER_TIPI.Text = "ŞUBE ARAÇ ZİMMET" Then RaporSource = New ZimmetARC


            ' Tables(0) here is the trip-shipment join just produced by SefereDailListe.
            RaporSource.SetDataSource(Datalar.Tables(0))
            Rapor_Menu.Raporlama.ReportSource = RaporSource
            Rapor_Menu.ShowDialog()


            ' After the preview dialog closes, the form is reset and the trip list is reloaded.
            Temizle()
            OzetseferListele()
        Else
            MsgBox("SEFER KAPATILMADAN TTI YAZDIRAMAZSINIZ!", , "WELVIREX YAZILIM")
        End If

    End Sub

    ''' <summary>
    ''' Deletes the trip header only if the trip is open and holds no shipments. The trip deleted is
    ''' whatever SEFER_REF the preceding click selected, because CellClick runs SeferSecildi before
    ''' the double click arrives.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If GSEFER_DURUMU = True Then
            MsgBox("SECILEN SEFER KAPALI OLDUĞUNDAN DOLAYİ SİLEMEZSİNİZ", , "WELVIREX YAZILIM")
        ElseIf DataGridView3.Rows.Count >= 1 Then
            MsgBox("SECILEN SEFERİN İÇİNDE KARGO OLDUĞUNDAN DOLAYİ SİLEMEZSİNİZ", , "WELVIREX YAZILIM")

        Else
            Seciminiz = MsgBox("SEÇİLEN SEFERİ SİLMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
            If Seciminiz = MsgBoxResult.Yes Then
                Try
                    ' Only the SEFEROZT header row is deleted. The guard above ensures it has no
                    ' shipment rows listed.
                    Service.SendData("DELETE WELVIREX_" & FIRMA_REF & "_SEFEROZT WHERE REF_KODU=▓" & SEFER_REF & "▓", SaveCommand)
                    Temizle()
                    OzetseferListele()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                End Try
            End If


        End If
    End Sub

    ''' <summary>
    ''' Toggles the check cell on a click in the SECIM column. e.RowIndex &gt;= 0 excludes the
    ''' header row. The clicked cell's row is CurrentRow, so that row is the one flipped.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.ColumnIndex = DataGridView2.Columns("SECIM").Index AndAlso e.RowIndex >= 0 Then
            If DataGridView2.CurrentRow.Cells("SECIM").Value = True Then
                DataGridView2.CurrentRow.Cells("SECIM").Value = False
            Else
                DataGridView2.CurrentRow.Cells("SECIM").Value = True
            End If


        End If
    End Sub
    ''' <summary>
    ''' Same toggle for the SECIM3 column of the trip's shipments, which is used by Button5.
    ''' </summary>
    Private Sub DataGridView3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        If e.ColumnIndex = DataGridView3.Columns("SECIM3").Index AndAlso e.RowIndex >= 0 Then
            If DataGridView3.CurrentRow.Cells("SECIM3").Value = True Then
                DataGridView3.CurrentRow.Cells("SECIM3").Value = False
            Else
                DataGridView3.CurrentRow.Cells("SECIM3").Value = True
            End If


        End If
    End Sub

    ''' <summary>
    ''' Looks up the picked plate in the vehicle table and fills the driver (YETKILI_KISI) and
    ''' vehicle type. If no vehicle matches, the fields keep their values. Any error is shown
    ''' without changing the form further.
    ''' </summary>
    Private Sub ARAC_PLAKA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ARAC_PLAKA.SelectedIndexChanged
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_ARACLAR WHERE PLAKA_NO=▓" & ARAC_PLAKA.Text & "▓", SaveCommand)
            For Each oku As DataRow In Datalar.Tables(0).Rows()
                ARAC_PLAKA.Text = oku("PLAKA_NO").ToString()
                ADI_SOYADI.Text = oku("YETKILI_KISI").ToString()
                ARAC_TIPI.Text = oku("ARAC_TIPI").ToString()
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try


    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub
End Class
