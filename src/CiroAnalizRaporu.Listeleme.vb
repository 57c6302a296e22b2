Partial Public Class CiroAnalizRaporu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the form when it closes: the detail fields are cleared, the wait label is hidden and
    ''' both dates are set to today. Every list column is hidden before the grid is unbound.
    ''' </summary>
    Private Sub CiroAnalizRaporu_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Temizle()
        BEKLEYIN.Visible = False
        BASLA_TARIH.Text = BU_GUN
        BITTIS_TARIH.Text = BU_GUN
        For i = 0 To DataGridView1.Columns.Count - 1
            DataGridView1.Columns(i).Visible = False
        Next
        DataGridView1.DataSource = Nothing
        DataGridView1.Refresh()
    End Sub

    ''' <summary>
    ''' Sets up the filters. The report unit starts as the user's selected unit, both dates are
    ''' today, and the unit list gets an all-units entry followed by one "code - name" entry per
    ''' active branch-office unit. RaporBirimiAl runs last, after the USER-rights case.
    ''' </summary>
    Private Sub CiroAnalizRaporu_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Temizle()
        BEKLEYIN.Visible = False
        RAPOR_BIRIMI = SECILEN_BIRIMREF
        BASLA_TARIH.Text = BU_GUN
        BITTIS_TARIH.Text = BU_GUN
        RAPOR_TIPI.SelectedIndex = 0
        Try
            Datalar.Tables.Clear()
            BIRIM_LISTESI.Items.Clear()
            BIRIM_LISTESI.Items.Add("000 - HEPSİ")
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE ACTIVE=1 AND BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓", SaveCommand)
            For Each row As DataRow In Datalar.Tables(0).Rows
                BIRIM_LISTESI.Items.Add(row("BIRIM_KODU").ToString & " - " & row("BIRIM_ADI").ToString)
            Next
            BIRIM_LISTESI.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try

        ' Users with USER rights cannot pick another unit. RaporBirimiAl reads the first three
        ' characters of this text, so if SECILEN_BIRIMADI does not start with a unit code, nothing
        ' matches and RAPOR_BIRIMI keeps SECILEN_BIRIMREF.
        If USER_YETKISI = "USER" Then
            BIRIM_LISTESI.Enabled = False
            BIRIM_LISTESI.Text = SECILEN_BIRIMADI
        End If

        RaporBirimiAl()

    End Sub

    ''' <summary>
    ''' Runs the invoice list query for the chosen unit and date range, binds it to the grid, shows
    ''' only the columns GridSetings names and fills the totals. The title, dates, unit address and
    ''' side title come back as constant columns in every row, so the report layouts get them with
    ''' the table.
    ''' </summary>
    Sub CiroAnalizListe()

            Try
                Datalar.Tables.Clear()
                ' Characters 7 to 11 are the name after the three-character code and " - ". "000 -
                ' HEPSİ" therefore selects every unit, and any other entry filters on
                ' RAPOR_BIRIMI.
                If Mid(BIRIM_LISTESI.Text, 7, 5) = "HEPSİ" Then
                    SORGU_BICIMI = "AND BIRIM_REF LIKE ▓░▓"
                    YAN_BASLIK = "TÜM ŞUBELER"
                Else
                    SORGU_BICIMI = "AND BIRIM_REF=▓" & RAPOR_BIRIMI & "▓"
                    YAN_BASLIK = BIRIM_LISTESI.Text
                End If
                RAPOR_BASLIK = "GİDEN KARGO RAPORU"
                ' ATF_TARIH is returned in style 104 (dd.mm.yyyy) for display but filtered and
                ' sorted in style 112 (yyyymmdd), whose text order follows date order. BETWEEN
                ' includes both end days, and TESLIM_SAAT is cut to hh:mm.
                SendCommand = "SELECT DETAY=▓DETAY▓,RAPOR_BASLIK=▓" & BellaZo.RAPOR_BASLIK & "▓,BASLA_TARIH=▓" & BASLA_TARIH.Text & "▓,BITTIS_TARIH=▓" &
    BITTIS_TARIH.Text & "▓,BIRIM_ADRES=▓" & BIRIM_ADRESI & "▓,YAN_BASLIK=" & SqlMetin(BellaZo.YAN_BASLIK) & ",BIRIM_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF &
    "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF), " & _
" CONVERT(VARCHAR,ATF_TARIH, 104) ATF_TARIH,ATF_NUMARA=ATF_SERI+ATF_NO,REF_KODU,ATF_SERI,ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,DEVIR_NEDENI," &
"TESLIM_TARIHI,CONVERT(CHAR(5),CONVERT(TIME(0),TESLIM_SAAT)) TESLIM_SAAT,GN_UNVANI,GN_ADRES,GN_ILCE," &
"GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL," &
"AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO," &
"EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI," &
"CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF), " &
" VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM)," &
"PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI," &
"ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,TUTAR_YAZIYLA," &
"AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF)," &
"BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF)," &
"HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF)," &
"FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF)," &
"KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF)" &
"FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (ACTIVE=1 " & SORGU_BICIMI & ") AND (CONVERT(VARCHAR,ATF_TARIH, 112) BETWEEN ▓" & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓) ORDER BY CONVERT(VARCHAR,ATF_TARIH, 112) ASC"
                Datalar = Service.ReadData(SendCommand, SaveCommand)
                ' The raw row count goes in here, and DipToplamAl formats it with grouping.
                FATURA_ADET.Text = Datalar.Tables(0).Rows.Count
                DataGridView1.DataSource = Datalar.Tables(0)
                ' All generated columns are hidden first. The rest stay in the table for the
                ' detail panel and the reports.
                For i = 0 To DataGridView1.Columns.Count - 1
                    DataGridView1.Columns(i).Visible = False
                Next
                GridSetings()
                DipToplamAl()
            Catch ex As Exception
                MsgBox(ex.Message, , "WELVIREX YAZILIM")
            End Try

    End Sub

    ''' <summary>
    ''' Sums the listed rows into the totals strip. Each box starts at 0, and += with one numeric
    ''' operand makes VB add rather than join strings, so PARCA_ADET values 2 and 3 give 0+2=2, then
    ''' 5. At the end, counts get grouping and amounts two decimals, for example 1,234.50.
    ''' </summary>
    Sub DipToplamAl()
        Dim toplam As DataRow
        PARCA_MIKTARI.Text = 0
        DESI_KG.Text = 0
        BRUT_TUTARI.Text = 0
        ISK_TUTARI.Text = 0
        SIGORTA_PRIMI.Text = 0
        KDV_TOPLAMI.Text = 0
        MATRAH_TUTARI.Text = 0
        FATURA_NET.Text = 0
        For Each toplam In Datalar.Tables(0).Rows
            PARCA_MIKTARI.Text += toplam("PARCA_ADET")
            DESI_KG.Text += toplam("KARGO_HACMI")
            BRUT_TUTARI.Text += toplam("TASIMA_TUTARI")
            ISK_TUTARI.Text += toplam("ISKONTO_TUTARI")
            SIGORTA_PRIMI.Text += toplam("SIGORTA_PRIMI")
            KDV_TOPLAMI.Text += toplam("KDV_TUTARI")
            MATRAH_TUTARI.Text += toplam("MATRAH_TUTARI")
            FATURA_NET.Text += toplam("FATURA_TUTARI")
        Next
        PARCA_MIKTARI.Text = Format(Val(Str(PARCA_MIKTARI.Text)), "#,##0")
        DESI_KG.Text = Format(Val(Str(DESI_KG.Text)), "#,##0")
        FATURA_ADET.Text = Format(Val(Str(FATURA_ADET.Text)), "#,##0")
        BRUT_TUTARI.Text = Format(Val(Str(BRUT_TUTARI.Text)), "#,##0.00")
        ISK_TUTARI.Text = Format(Val(Str(ISK_TUTARI.Text)), "#,##0.00")
        SIGORTA_PRIMI.Text = Format(Val(Str(SIGORTA_PRIMI.Text)), "#,##0.00")
        KDV_TOPLAMI.Text = Format(Val(Str(KDV_TOPLAMI.Text)), "#,##0.00")
        MATRAH_TUTARI.Text = Format(Val(Str(MATRAH_TUTARI.Text)), "#,##0.00")
        FATURA_NET.Text = Format(Val(Str(FATURA_NET.Text)), "#,##0.00")
    End Sub

    ''' <summary>
    ''' Runs the search only when a probe on the company table returns a row whose REF_KODU is at
    ''' least 1, and TOP 1 limits this to one call of CiroAnalizListe. The wait label is hidden
    ''' after the list is built or when the probe fails.
    ''' </summary>
    Private Sub AramaButtonu_Click(sender As System.Object, e As System.EventArgs) Handles AramaButtonu.Click
        BEKLEYIN.Visible = True
        DetayPanel.Visible = False
        Try
            Datalar.Tables.Clear()
            GırısData = Service.ReadData("SELECT TOP 1 REF_KODU FROM WELVIREX_FIRMA", SaveCommand)
            For Each row As DataRow In GırısData.Tables(0).Rows
                If row("REF_KODU") >= 1 Then
                    BEKLEYIN.Visible = True
                    DetayPanel.Visible = False
                    DataGridView1.Visible = True
                    DipToplam.Visible = True
                    DetayPanel.Visible = False
                    CiroAnalizListe()
                    BEKLEYIN.Visible = False
                End If
            Next
        Catch ex As Exception
            BEKLEYIN.Visible = False
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try

    End Sub

End Class
