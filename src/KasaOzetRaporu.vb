''' <summary>
''' Builds a cash summary for branch units. On load it fills the unit list from active BIRIMLER rows
''' of type ŞUBE MÜDÜRLÜĞÜ, and RaporBirimiAl resolves the chosen entry into RAPOR_BIRIMI, again
''' each time the drop-down closes. Listele_Click gates RaporListele, which loads per-unit
''' carry-over and period sums into the shared Datalar set. Hesapla turns those rows into the grid
''' and RaporListele totals them into the summary boxes, while Yazdir_Click prints the raw Datalar
''' table.
''' </summary>
Public Class KasaOzetRaporu

    Dim RAPOR_BIRIMI As String = SECILEN_BIRIMREF 'VARSAYILAN BİRİM REFERANSI

    Private Sub KasaOzetRaporu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        BEKLEYIN.Visible = False

        Try
            ' Datalar is shared with RaporListele, Hesapla and Yazdir_Click, so it is cleared
            ' before reuse.
            Datalar.Tables.Clear()
            BIRIM_LISTESI.Items.Clear()
            ' Index 0 uses code 000 so that Mid(text, 7, 5) in RaporListele reads HEPSİ and takes
            ' the TÜM ŞUBELER branch.
            BIRIM_LISTESI.Items.Add("000 - HEPSİ")
            'AŞAĞIDAKİ SORGU ÖZET RAPORUN BÜTÜN ŞUBELERİ KODLARI DE DAHİL OLMAK ÜZERE İÇERMESİ NEDENİYLE KULLANILMIŞTIR

            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE ACTIVE=1 AND " & _
                                       "BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓", SaveCommand)

            ' Entries read CODE - NAME; RaporBirimiAl reads the first three characters back as the
            ' code.
            For Each MyRaporBirimi As DataRow In Datalar.Tables(0).Rows
                BIRIM_LISTESI.Items.Add(MyRaporBirimi("BIRIM_KODU").ToString & " - " & MyRaporBirimi("BIRIM_ADI").ToString)
            Next

            BIRIM_LISTESI.SelectedIndex = 0 'İLK SEÇİM HEPSİ SEÇİLSİN

            Call RaporBirimiAl()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

        ' The list is locked and shows SECILEN_BIRIMADI, which RaporListele then checks for HEPSİ
        ' and uses as the side heading.
        If USER_YETKISI = "USER" Then 'EĞER SİSTEME USER OLARAK GİRİŞ YAPILIRSA
            BIRIM_LISTESI.Enabled = False
            BIRIM_LISTESI.Text = SECILEN_BIRIMADI
        End If

        BASLA_TARIH.Text = BU_GUN 'ÖZET RAPOR İÇİN TARİH GİRİŞİ ZORUNLU DEĞİLDİR FAKAT KASA TAKİBİ GÜNLÜK OLDUĞU İÇİN ÖZET RAPORDA BU ŞEKİLDE AYARLANMIŞTIR

        BITTIS_TARIH.Text = BU_GUN 'ÖZET RAPOR İÇİN TARİH GİRİŞİ ZORUNLU DEĞİLDİR FAKAT KASA TAKİBİ GÜNLÜK OLDUĞU İÇİN ÖZET RAPORDA BU ŞEKİLDE AYARLANMIŞTIR

    End Sub

    Private Sub Listele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Listele.Click

        BEKLEYIN.Visible = True

        Try
            Datalar.Tables.Clear()
            ' Only the first company row is read; its REF_KODU decides whether the report runs.
            GırısData = Service.ReadData("SELECT TOP 1 REF_KODU FROM WELVIREX_FIRMA", SaveCommand)

            For Each gelen As DataRow In GırısData.Tables(0).Rows
                ' With no company row, or a reference below 1, nothing is listed.
                If gelen("REF_KODU") >= 1 Then
                    BEKLEYIN.Visible = True
                    RaporListele()
                End If
            Next

        Catch ex As Exception
            BEKLEYIN.Visible = False
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub


    Public Sub RaporListele()

        BEKLEYIN.Visible = True

        ' Carry-over sums stop the day before the start date. For a start on the 15th they run
        ' through the 14th and the period sums begin on the 15th, so no day is counted twice.
        Dim DEVAM_TARIH As String = BASLA_TARIH.Value.AddDays(-1)
        Const DEVIR_BASLANGIC_TARIHI As String = "20180101"
        Dim DEVIR_BITIS_TARIHI As String = BITTIS_TARIH.Text

        ' For "000 - HEPSİ", characters 7 to 11 are HEPSİ; any other entry filters on
        ' RAPOR_BIRIMI.
        If Mid(BIRIM_LISTESI.Text, 7, 5) = "HEPSİ" Then
            SORGU_BICIMI = "WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU LIKE ▓░▓"
            YAN_BASLIK = "TÜM ŞUBELER"
        Else
            SORGU_BICIMI = "WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU=▓" & RAPOR_BIRIMI & "▓"
            YAN_BASLIK = BIRIM_LISTESI.Text
        End If

        Try
            RAPOR_BASLIK = "ŞUBE KASALARI ÖZET RAPORU"
            Datalar.Tables.Clear()

            ' The query returns one row per branch unit, and each correlated subquery sums that
            ' unit's active, approved rows. Collections come from ATFLER rows that are invoiced
            ' and collected, while entries and exits come from KASAFIS. Style 112 turns dates into
            ' yyyymmdd text, so BETWEEN compares strings. The CASE wrapper returns 0 for a unit
            ' with no rows, so the arithmetic in Hesapla and below never meets DBNull.
            SendCommand = "SELECT BIRIM_ADI,RAPOR_BASLIK=▓" & RAPOR_BASLIK & "▓,YAN_BASLIK=" & SqlMetin(YAN_BASLIK) & "," & _
            "TARIH_ARALIGI=▓" & Mid(BASLA_TARIH.Text, 1, 10) & " - " & Mid(BITTIS_TARIH.Text, 1, 10) & "▓," & _
            "FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=" & FIRMA_REF & ")," & _
            "DEVIR_TAHSILAT=(SELECT CASE WHEN SUM(FATURA_TUTARI) IS NULL THEN 0 ELSE SUM(FATURA_TUTARI) END FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE TAHSILAT_BIRIM=WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU AND (ACTIVE=1 AND FATURA_DURUMU=1 AND ONAY_DURUMU=1 AND TAHSIL_DURUMU=1) AND (CONVERT(VARCHAR,ATF_TARIH, 112) BETWEEN  ▓" & DEVIR_BASLANGIC_TARIHI & "▓ AND ▓" & DateSorgu(DEVAM_TARIH) & "▓))," & _
            "DEVIR_GIRISLER=(SELECT CASE WHEN SUM(GIRIS_TUTARI) IS NULL THEN 0 ELSE SUM(GIRIS_TUTARI) END FROM WELVIREX_" & FIRMA_REF & "_KASAFIS WHERE BIRIM_REF=WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU AND (ACTIVE=1 AND ONAY_DURUMU=1) AND (CONVERT(VARCHAR,TARIH, 112) BETWEEN  ▓" & DEVIR_BASLANGIC_TARIHI & "▓ AND ▓" & DateSorgu(DEVAM_TARIH) & "▓))," & _
            "DEVIR_CIKISLAR=(SELECT CASE WHEN SUM(CIKIS_TUTARI) IS NULL THEN 0 ELSE SUM(CIKIS_TUTARI) END FROM WELVIREX_" & FIRMA_REF & "_KASAFIS WHERE BIRIM_REF=WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU AND (ACTIVE=1 AND ONAY_DURUMU=1) AND (CONVERT(VARCHAR,TARIH, 112) BETWEEN  ▓" & DEVIR_BASLANGIC_TARIHI & "▓ AND ▓" & DateSorgu(DEVAM_TARIH) & "▓))," & _
            "GUNLUK_TAHSILAT=(SELECT CASE WHEN SUM(FATURA_TUTARI) IS NULL THEN 0 ELSE SUM(FATURA_TUTARI) END FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE TAHSILAT_BIRIM=WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU AND (ACTIVE=1 AND FATURA_DURUMU=1 AND ONAY_DURUMU=1 AND TAHSIL_DURUMU=1) AND (CONVERT(VARCHAR,ATF_TARIH, 112) BETWEEN  ▓" & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓))," & _
            "GUNLUK_GIRISLER=(SELECT CASE WHEN SUM(GIRIS_TUTARI) IS NULL THEN 0 ELSE SUM(GIRIS_TUTARI) END FROM WELVIREX_" & FIRMA_REF & "_KASAFIS WHERE BIRIM_REF=WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU AND (ACTIVE=1 AND ONAY_DURUMU=1) AND (CONVERT(VARCHAR,TARIH, 112) BETWEEN  ▓" & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓))," & _
            "GUNLUK_CIKISLAR=(SELECT CASE WHEN SUM(CIKIS_TUTARI) IS NULL THEN 0 ELSE SUM(CIKIS_TUTARI) END FROM WELVIREX_" & FIRMA_REF & "_KASAFIS WHERE BIRIM_REF=WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU AND (ACTIVE=1 AND ONAY_DURUMU=1) AND (CONVERT(VARCHAR,TARIH, 112) BETWEEN  ▓" & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓))" & _
            " FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓ AND " & SORGU_BICIMI & ""

            ' This replaces the shared set; Hesapla and Yazdir_Click both read its first table.
            Datalar = Service.ReadData(SendCommand, SaveCommand)

            Hesapla()

            ' Totals are kept in the text boxes themselves, starting at 0 and converted between
            ' text and number on each row.
            DEVIR_ALAN.Text = 0
            GUNLUK_TAHSILAT.Text = 0
            GUNLUK_GIRISLER.Text = 0
            GUNLUK_CIKISLAR.Text = 0
            KASA_NAKIT.Text = 0

            For Each MyRAPOR As DataRow In Datalar.Tables(0).Rows
                ' A unit's carry-over is collections plus entries minus exits; for example, 100 +
                ' 50 − 30 gives 120.
                DEVIR_ALAN.Text = DEVIR_ALAN.Text + (MyRAPOR.Item("DEVIR_TAHSILAT") + MyRAPOR.Item("DEVIR_GIRISLER")) - MyRAPOR.Item("DEVIR_CIKISLAR")
                GUNLUK_TAHSILAT.Text += MyRAPOR.Item("GUNLUK_TAHSILAT")
                GUNLUK_GIRISLER.Text += MyRAPOR.Item("GUNLUK_GIRISLER")
                GUNLUK_CIKISLAR.Text += MyRAPOR.Item("GUNLUK_CIKISLAR")
                ' Cash adds the period movement to the carry-over. With the 120 above and period
                ' values 40, 10 and 20, the unit adds 120 + 40 + 10 − 20 = 150.
                KASA_NAKIT.Text += MyRAPOR.Item("DEVIR_TAHSILAT") + MyRAPOR.Item("DEVIR_GIRISLER") - MyRAPOR.Item("DEVIR_CIKISLAR") + (MyRAPOR.Item("GUNLUK_TAHSILAT") + MyRAPOR.Item("GUNLUK_GIRISLER")) - MyRAPOR.Item("GUNLUK_CIKISLAR")
            Next

            ' Two decimals with grouping are applied after the loop. For example, 1234.5 shows as
            ' 1,234.50 under a culture that groups with commas.
            DEVIR_ALAN.Text = Format(Val(Str(DEVIR_ALAN.Text)), "#,##0.00")
            GUNLUK_TAHSILAT.Text = Format(Val(Str(GUNLUK_TAHSILAT.Text)), "#,##0.00")
            GUNLUK_GIRISLER.Text = Format(Val(Str(GUNLUK_GIRISLER.Text)), "#,##0.00")
            GUNLUK_CIKISLAR.Text = Format(Val(Str(GUNLUK_CIKISLAR.Text)), "#,##0.00")
            KASA_NAKIT.Text = Format(Val(Str(KASA_NAKIT.Text)), "#,##0.00")

            BEKLEYIN.Visible = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub

    Public Sub GridSetings()

        ' Errors are skipped line by line, so a missing column does not stop the remaining
        ' settings.
        On Error Resume Next

        DataGridView1.Columns("BIRIM_ADI").HeaderText = "ŞUBE ADI"
        DataGridView1.Columns("BIRIM_ADI").Width = 300
        DataGridView1.Columns("DEVIR_ALAN").DefaultCellStyle.Format = "N2"
        DataGridView1.Columns("DEVIR_ALAN").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("GUNLUK_TAHSILAT").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("GUNLUK_TAHSILAT").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("GUNLUK_GIRIS").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("GUNLUK_GIRIS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("GUNLUK_CIKIS").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("GUNLUK_CIKIS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("KASA_NAKIT").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("KASA_NAKIT").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    Public Sub Hesapla()

        ' Columns added by name only are text columns, so the grid holds already formatted
        ' strings.
        Dim DATATABLES As New DataTable
        With DATATABLES
            .Columns.Add("BIRIM_ADI")
            .Columns.Add("DEVIR_ALAN")
            .Columns.Add("GUNLUK_TAHSILAT")
            .Columns.Add("GUNLUK_GIRIS")
            .Columns.Add("GUNLUK_CIKIS")
            .Columns.Add("KASA_NAKIT")
        End With

        For Each MyRapor As DataRow In Datalar.Tables(0).Rows 'TÜM BİRİMLERİ VE İLGİLİ TARİH ARALIĞINDAKİ TOPLAMLARI GEZİNİR VE DÖNER

            ' This uses the same formulas as the totals in RaporListele: carry-over, the three
            ' period sums, and cash as carry-over plus collections plus entries minus exits.
            DATATABLES.Rows.Add(MyRapor("BIRIM_ADI"), Format((MyRapor("DEVIR_TAHSILAT") + MyRapor("DEVIR_GIRISLER")) - MyRapor("DEVIR_CIKISLAR"), "#,##0.00"), Format(MyRapor("GUNLUK_TAHSILAT"), "#,##0.00"), Format(MyRapor("GUNLUK_GIRISLER"), "#,##0.00"), Format(MyRapor("GUNLUK_CIKISLAR"), "#,##0.00"), Format(((MyRapor("DEVIR_TAHSILAT") + MyRapor("DEVIR_GIRISLER")) - MyRapor("DEVIR_CIKISLAR")) + (MyRapor("GUNLUK_TAHSILAT") + MyRapor("GUNLUK_GIRISLER")) - MyRapor("GUNLUK_CIKISLAR"), "#,##0.00")) 'TÜM TUTARLAR VİRGÜL VE NOKTA İLE BİÇİMLENDİRİLİR

        Next

        DataGridView1.DataSource = DATATABLES 'DÖNGÜDE DOLAN DATATABLES VERİSİ DATAGRIDVIEWE DÖKÜLÜR
        GridSetings()

    End Sub

    Private Sub Yazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yazdir.Click

        ' The grid's row count decides whether anything can be printed; an empty grid gives a
        ' warning and stops.
        If DataGridView1.Rows.Count < 1 Then
            MsgBox("YAZDIRILACAK BİLGİ YOK", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        RaporSource = New KasaOzetRapor 'KASA ÖZET RAPORU TANIMLANIR
        ' The report gets the unformatted query table from RaporListele, not the text table shown
        ' in the grid.
        RaporSource.SetDataSource(Datalar.Tables(0))
        Rapor_Menu.Raporlama.ReportSource = RaporSource
        Rapor_Menu.ShowDialog() 'RAPOR GÖRÜNTÜLENMESİ İÇİN GÖSTERİLİR

    End Sub

    Public Sub RaporBirimiAl()
        Try
            ' The first three characters of the list text are taken as BIRIM_KODU; for 000 - HEPSİ
            ' this is 000.
            Dim BirimData As DataSet = Service.ReadData("SELECT REF_KODU FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_KODU=▓" & Mid(BIRIM_LISTESI.Text, 1, 3) & "▓", SaveCommand)

            For Each gelen As DataRow In BirimData.Tables(0).Rows
                ' If several rows match, the last one wins; if none match, RAPOR_BIRIMI keeps its
                ' previous value.
                RAPOR_BIRIMI = gelen("REF_KODU")
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub BIRIM_LISTESI_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIRIM_LISTESI.DropDownClosed
        Call RaporBirimiAl() 'SEÇİLEN AÇILIR LİSTEDEKİ ÖĞEDEKİ KOD GÖNDERİLİP VERİLENE GÖRE REFERANS DÖNDÜRÜR
    End Sub

End Class
