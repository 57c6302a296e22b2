Partial Public Class GunlukKasaBulteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds four tables for the daily cash bulletin report and shows it modally. The first three
    ''' tables are built from DataKasa, Datalar3 and Datalar4, which must already hold their
    ''' results; the fourth is queried here.
    ''' </summary>
    Public Sub KsaYazdir()
        Try
            Dim DtMadde1 As New DataTable()

            ' These are fifty text columns that the Rows.Add below fills by position. Adding,
            ' removing or reordering a column here needs the same change in the value list.
            With DtMadde1
                .Columns.Add("RAPOR_BASLIK")
                .Columns.Add("BASLA_TARIH")
                .Columns.Add("BITTIS_TARIH")
                .Columns.Add("BIRIM_ADI")
                .Columns.Add("BIRIM_ADRES")
                .Columns.Add("GIRIS_TUTARIDA")
                .Columns.Add("CIKIS_TUTARIDA")
                .Columns.Add("GIRIS_TUTARIGN")
                .Columns.Add("CIKIS_TUTARIGN")
                .Columns.Add("GIRIS_TUTARIDE")
                .Columns.Add("CIKIS_TUTARIDE")
                .Columns.Add("DA_PO_TUTAR")
                .Columns.Add("DA_UA_TUTAR")
                .Columns.Add("DA_PO_ADET")
                .Columns.Add("DA_UA_ADET")
                .Columns.Add("DA_TP_TUTAR")
                .Columns.Add("DA_TP_ADET")
                .Columns.Add("DA_NAKIT_TUTAR")
                .Columns.Add("DATH_PO_TUTAR")
                .Columns.Add("DATH_UA_TUTAR")
                .Columns.Add("DATH_PO_ADET")
                .Columns.Add("DATH_UA_ADET")
                .Columns.Add("DATH_TP_ADET")
                .Columns.Add("DATH_TP_TUTAR")
                .Columns.Add("GN_PO_TUTAR")
                .Columns.Add("GN_UA_TUTAR")
                .Columns.Add("GN_PO_ADET")
                .Columns.Add("GN_UA_ADET")
                .Columns.Add("GN_TP_TUTAR")
                .Columns.Add("GN_TP_ADET")
                .Columns.Add("GN_TAH_TP_TUTAR")
                .Columns.Add("GNTH_PO_TUTAR")
                .Columns.Add("GNTH_UA_TUTAR")
                .Columns.Add("GNTH_PO_ADET")
                .Columns.Add("GNTH_UA_ADET")
                .Columns.Add("GNTH_TP_ADET")
                .Columns.Add("GNTH_TP_TUTAR")
                .Columns.Add("DE_PO_TUTAR")
                .Columns.Add("DE_UA_TUTAR")
                .Columns.Add("DE_PO_ADET")
                .Columns.Add("DE_UA_ADET")
                .Columns.Add("DE_TP_TUTAR")
                .Columns.Add("DE_TP_ADET")
                .Columns.Add("DE_NAKIT_TUTAR")
                .Columns.Add("DETH_PO_TUTAR")
                .Columns.Add("DETH_UA_TUTAR")
                .Columns.Add("DETH_PO_ADET")
                .Columns.Add("DETH_UA_ADET")
                .Columns.Add("DETH_TP_ADET")
                .Columns.Add("DETH_TP_TUTAR")
            End With
            ' Each DataKasa row becomes one summary row. The remaining figures are a total minus
            ' its DATH or DETH counterpart: DA_PO_TUTAR 1500 with DATH_PO_TUTAR 400 prints
            ' "1,100.00". DA_NAKIT_TUTAR adds entries and subtracts exits: DATH_TP_TUTAR 900 +
            ' GIRIS_TUTARIDA 200 - CIKIS_TUTARIDA 150 gives "950.00". Every value is stored
            ' already formatted as text, so the report receives strings. A DBNull in any field
            ' used in arithmetic sends the method to the Catch.
            For Each GnKs As DataRow In DataKasa.Tables(0).Rows
                DtMadde1.Rows.Add("GÜNLÜK KASA BÜLTENİ", BASLA_TARIH.Text, BITTIS_TARIH.Text, YAN_BASLIK, BIRIM_ADRESI, Format(GnKs("GIRIS_TUTARIDA"), "#,##0.00"),
         Format(GnKs("CIKIS_TUTARIDA"), "#,##0.00"), Format(GnKs("GIRIS_TUTARIGN"), "#,##0.00"), Format(GnKs("CIKIS_TUTARIGN"), "#,##0.00"), Format(GnKs("GIRIS_TUTARIDE"), "#,##0.00"), Format(GnKs("CIKIS_TUTARIDE"), "#,##0.00"),
         Format((GnKs("DA_PO_TUTAR") - GnKs("DATH_PO_TUTAR")), "#,##0.00"), Format((GnKs("DA_UA_TUTAR") - GnKs("DATH_UA_TUTAR")), "#,##0.00"), Format((GnKs("DA_PO_ADET") - GnKs("DATH_PO_ADET")), "#,##0"), Format((GnKs("DA_UA_ADET") - GnKs("DATH_UA_ADET")), "#,##0"),
         Format((GnKs("DA_TP_TUTAR") - GnKs("DATH_TP_TUTAR")), "#,##0.00"), Format((GnKs("DA_TP_ADET") - GnKs("DATH_TP_ADET")), "#,##0"), Format(((GnKs("DATH_TP_TUTAR") + GnKs("GIRIS_TUTARIDA")) - GnKs("CIKIS_TUTARIDA")), "#,##0.00"),
         Format(GnKs("DATH_PO_TUTAR"), "#,##0.00"), Format(GnKs("DATH_UA_TUTAR"), "#,##0.00"), Format(GnKs("DATH_PO_ADET"), "#,##0"), Format(GnKs("DATH_UA_ADET"), "#,##0"), Format(GnKs("DATH_TP_ADET"), "#,##0"), Format(GnKs("DATH_TP_TUTAR"), "#,##0.00"),
         Format(GnKs("GN_PO_TUTAR"), "#,##0.00"), Format(GnKs("GN_UA_TUTAR"), "#,##0.00"), Format(GnKs("GN_PO_ADET"), "#,##0"), Format(GnKs("GN_UA_ADET"), "#,##0"), Format(GnKs("GN_TP_TUTAR"), "#,##0.00"), Format(GnKs("GN_TP_ADET"), "#,##0"),
         Format(((GnKs("DETH_TP_TUTAR") + GnKs("GIRIS_TUTARIDE")) - GnKs("CIKIS_TUTARIDE")), "#,##0.00"),
         Format(GnKs("GNTH_PO_TUTAR"), "#,##0.00"), Format(GnKs("GNTH_UA_TUTAR"), "#,##0.00"), Format(GnKs("GNTH_PO_ADET"), "#,##0"), Format(GnKs("GNTH_UA_ADET"), "#,##0"), Format(GnKs("GNTH_TP_ADET"), "#,##0"), Format(GnKs("GNTH_TP_TUTAR"), "#,##0.00"),
         Format((GnKs("DE_PO_TUTAR") - GnKs("DETH_PO_TUTAR")), "#,##0.00"), Format((GnKs("DE_UA_TUTAR") - GnKs("DETH_UA_TUTAR")), "#,##0.00"), Format((GnKs("DE_PO_ADET") - GnKs("DETH_PO_ADET")), "#,##0"), Format((GnKs("DE_UA_ADET") - GnKs("DETH_UA_ADET")), "#,##0"),
         Format((GnKs("DE_TP_TUTAR") - GnKs("DETH_TP_TUTAR")), "#,##0.00"), Format((GnKs("DE_TP_ADET") - GnKs("DETH_TP_ADET")), "#,##0"),
         Format(((GnKs("DETH_TP_TUTAR") + GnKs("GIRIS_TUTARIDE")) - GnKs("CIKIS_TUTARIDE")), "#,##0.00"), Format(GnKs("DETH_PO_TUTAR"), "#,##0.00"), Format(GnKs("DETH_UA_TUTAR"), "#,##0.00"),
         Format(GnKs("DETH_PO_ADET"), "#,##0"), Format(GnKs("DETH_UA_ADET"), "#,##0"), Format(GnKs("DETH_TP_ADET"), "#,##0"), Format(GnKs("DETH_TP_TUTAR"), "#,##0.00"))
            Next
            ' Dt3 and Dt4 share one four-column layout. Dt3 puts CIKIS_TUTARI from Datalar3 into
            ' TUTAR, and Dt4 puts GIRIS_TUTARI from Datalar4 there.
            Dim Dt3 As New DataTable()
            With Dt3
                .Columns.Add("TARIH")
                .Columns.Add("HESAP_ADI")
                .Columns.Add("FIS_ACIKLAMA")
                .Columns.Add("TUTAR")
            End With

            For Each Dr As DataRow In Datalar3.Tables(0).Rows
                Dt3.Rows.Add(Dr("TARIH"), Dr("HESAP_ADI").ToString(), Dr("FIS_ACIKLAMA").ToString(), Format(Dr("CIKIS_TUTARI"), "#,##0.00"))
            Next

            Dim Dt4 As New DataTable()
            With Dt4
                .Columns.Add("TARIH")
                .Columns.Add("HESAP_ADI")
                .Columns.Add("FIS_ACIKLAMA")
                .Columns.Add("TUTAR")
            End With

            For Each Dr As DataRow In Datalar4.Tables(0).Rows
                Dt4.Rows.Add(Dr("TARIH"), Dr("HESAP_ADI").ToString(), Dr("FIS_ACIKLAMA").ToString(), Format(Dr("GIRIS_TUTARI"), "#,##0.00"))
            Next

            ' Datalar is shared form state and is replaced here. RaporBirimiAl also overwrites it,
            ' so nothing may rely on its earlier contents once this runs.
            Datalar.Tables.Clear()
            ' Only approved, active invoices of TAHSILAT_BIRIM = RAPOR_BIRIMI are read, matched on
            ' the style-112 text of TAHSIL_TARIHI. There is no all-units branch here, so
            ' RAPOR_BIRIMI has to hold a single unit reference.
            SendCommand = "SELECT RAPOR_BASLIK=▓GÜN İÇİNDE TAHSİL EDİLMİŞ FATURALARIN DETAYI▓,ATF_TARIH,ATF_NUMARA=ATF_SERI+ATF_NO,REF_KODU,ATF_SERI,ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,FATURA_SERI,FATURA_NO,ATF_TARIH,ATF_NUMARA=ATF_SERI+ATF_NO,REF_KODU,ATF_SERI,ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,DEVIR_NEDENI,TESLIM_TARIHI,CONVERT(CHAR(5),CONVERT(TIME(0),TESLIM_SAAT)) TESLIM_SAAT,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,TUTAR_YAZIYLA,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF),  VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF),BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF),HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF),KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF)FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (ONAY_DURUMU=1 AND ACTIVE=1 AND TAHSILAT_BIRIM=▓" & RAPOR_BIRIMI & "▓) AND (CONVERT(VARCHAR,TAHSIL_TARIHI, 112) BETWEEN  ▓" & Module1.DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & Module1.DateSorgu(BITTIS_TARIH.Text) & "▓)"
            Datalar = Service.ReadData(SendCommand, SaveCommand)
            ' Subreport indexes 0 to 3 receive, in order, the summary table, Dt3, Dt4 and the
            ' invoice rows just read.
            RaporSource = New KasaBulteniT()
            RaporSource.Subreports(0).SetDataSource(DtMadde1)
            RaporSource.Subreports(1).SetDataSource(Dt3)
            RaporSource.Subreports(2).SetDataSource(Dt4)
            RaporSource.Subreports(3).SetDataSource(Datalar.Tables(0))
            Rapor_Menu.Raporlama.ReportSource = RaporSource
            ' ShowDialog blocks until the viewer closes, so the wait label stays visible for that
            ' whole time and is hidden only afterwards.
            Rapor_Menu.ShowDialog()
            BEKLEYIN.Visible = False
        Catch Hata As Exception
            BEKLEYIN.Visible = False
            MsgBox(Hata.Message, vbOKOnly, Title:="WELVIREX YAZILIM")
        End Try
    End Sub

    ''' <summary>
    ''' The wait label is shown before the work starts, and KsaYazdir hides it on both its success
    ''' path and its error path.
    ''' </summary>
    Private Sub Yazdir_Click(sender As Object, e As EventArgs) Handles Yazdir.Click
        BEKLEYIN.Visible = True
        KsaYazdir()
    End Sub

    ''' <summary>
    ''' Looks up the unit reference by the first three characters of the list text. If no unit has
    ''' that code, RAPOR_BIRIMI keeps its previous value; if several match, the last row wins. For
    ''' "000 - HEPSİ" the code looked up is "000".
    ''' </summary>
    Public Sub RaporBirimiAl()
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_KODU=▓" & Mid(BIRIM_LISTESI.Text, 1, 3) & "▓", SaveCommand)
            For Each Dr As DataRow In Datalar.Tables(0).Rows
                RAPOR_BIRIMI = Dr("REF_KODU")
            Next
        Catch Hata As Exception
            MsgBox(Hata.Message, vbOKOnly, Title:="WELVIREX YAZILIM")
        End Try
    End Sub

    ''' <summary>
    ''' Only closing the drop-down runs the lookup, so a text change made any other way leaves
    ''' RAPOR_BIRIMI unchanged.
    ''' </summary>
    Private Sub BIRIM_LISTESI_DropDownClosed(sender As Object, e As EventArgs) Handles BIRIM_LISTESI.DropDownClosed
        RaporBirimiAl()
    End Sub

End Class
