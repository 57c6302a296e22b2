Partial Public Class GelenKargoRaporu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows and sizes the eight listing columns after GelenKargoListe has hidden every column.
    ''' With On Error Resume Next, a column name missing from the result skips only its own
    ''' statement, and the rest of the layout is still applied.
    ''' </summary>
    Sub GridSetings()
        On Error Resume Next
        DataGridView1.Columns("DETAY").Visible = True
        DataGridView1.Columns("ATF_TARIH").Visible = True
        DataGridView1.Columns("FAT_NUMARA").Visible = True
        DataGridView1.Columns("ATF_NUMARA").Visible = True
        DataGridView1.Columns("GN_UNVANI").Visible = True
        DataGridView1.Columns("AL_UNVANI").Visible = True
        DataGridView1.Columns("CIKIS_SUBE").Visible = True
        DataGridView1.Columns("FATURA_TUTARI").Visible = True

        ' Only these six columns get new header text; DETAY and ATF_TARIH keep their field names
        ' as headers.
        DataGridView1.Columns("FAT_NUMARA").HeaderText = "FATURA NO"
        DataGridView1.Columns("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView1.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView1.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView1.Columns("CIKIS_SUBE").HeaderText = "ÇIKIŞ MERKEZİ"
        DataGridView1.Columns("FATURA_TUTARI").HeaderText = "FATURA TUTARI"


        DataGridView1.Columns("DETAY").Width = 45
        DataGridView1.Columns("ATF_TARIH").Width = 65
        DataGridView1.Columns("FAT_NUMARA").Width = 70
        DataGridView1.Columns("ATF_NUMARA").Width = 70
        DataGridView1.Columns("GN_UNVANI").Width = 225
        DataGridView1.Columns("AL_UNVANI").Width = 225
        DataGridView1.Columns("CIKIS_SUBE").Width = 100
        DataGridView1.Columns("FATURA_TUTARI").Width = 100

        ' "n2" shows the invoice total with group separators and two decimals, so 1234.5 appears
        ' as 1,234.50 in a culture with comma groups and a point decimal.
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("ATF_TARIH").DefaultCellStyle.Alignment = Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    End Sub

    ''' <summary>
    ''' Blanks the detail panel and drops the selected record key GECICI_REF.
    ''' DataGridView1_CurrentCellChanged calls it before copying a row in, so any field whose copy
    ''' fails stays empty instead of showing the previous row's value.
    ''' </summary>
    Sub Temizle()
        GECICI_REF = "" : KARGO_TIPI.Text = "" : ODEME_TIPI.Text = "" : ATF_SERI.Text = "" : ATF_NO.Text = "" : FATURA_SERI.Text = "" : FATURA_NO.Text = ""
        AL_UNVANI.Text = "" : AL_ADRES.Text = "" : AL_IL.Text = "" : AL_ILCE.Text = "" : AL_VERGID.Text = "" : AL_VERGIN.Text = "" : VARIS_BIRIM.Text = ""
        CIKIS_BIRIM.Text = "" : PARCA_ADET.Text = "" : KARGO_HACMI.Text = "" : TASIMA_TUTARI.Text = "" : ISKONTO_TUTARI.Text = "" : KDV_TUTARI.Text = ""
        FATURA_TUTARI.Text = "" : ATF_TARIH.Text = "" : VADE_TARIHI.Text = "" : GN_UNVANI.Text = "" : GN_ADRES.Text = "" : GN_IL.Text = "" : GN_ILCE.Text = ""
        ' Setting TESLIM_DURUMU to False fires TESLIM_DURUMU_CheckedChanged when the box was
        ' checked, and that handler writes "00:00:00" into TESLIM_SAAT. The next line runs after
        ' it, so the cleared panel ends with BU_GUN and BU_SAAT.
        GN_VERGID.Text = "" : GN_VERGIN.Text = "" : TESLIM_ALAN.Text = "" : TESLIM_TARIHI.Text = "" : TC_KIMLIK.Text = "" : TESLIM_DURUMU.Checked = False : DEVIR_NEDENI.Text = ""
        TESLIM_TARIHI.Text = BU_GUN : TESLIM_SAAT.Text = BU_SAAT
    End Sub
    ''' <summary>
    ''' Closes the detail panel, shows the totals strip again and moves the panel to (13, 634).
    ''' DataGridView1_CellClick moves it back from there.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        DetayPanel.Visible = False : DipToplam.Visible = True : DetayPanel.Location = New System.Drawing.Point(13, 634)
    End Sub

    ''' <summary>
    ''' Loads the movement history of the record in GECICI_REF into DataGridView2, one row per
    ''' SEFERDTY entry in REF_KODU order. Subqueries on BIRIMLER supply the exit and arrival unit
    ''' names and the arrival unit's phone.
    ''' </summary>
    Sub KargoHareket()
        Try
            SendCommand = "SELECT TARIH,ISLEM_TIPI SEFER_TIPI,KISA_ACIKLAMA,CIKIS_MERKEZI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.CIKIS_BIRIM"
            SendCommand += "),VARIS_MERKEZI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM), TELEFON=(SELECT TEL_NO FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM) "
            SendCommand += " FROM WELVIREX_" & FIRMA_REF & "_SEFERDTY WHERE ATF_REF=▓" & GECICI_REF & "▓ ORDER BY REF_KODU ASC"
            ' The old tables are cleared before the new DataSet replaces Datalar2. HGidSetings has
            ' to run after the binding, because the grid's columns exist only once DataSource is
            ' set.
            Datalar2.Tables.Clear()
            Datalar2 = Service.ReadData(SendCommand, SaveCommand)
            DataGridView2.DataSource = Datalar2.Tables(0)
            HGidSetings()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.ApplicationModal, "WELVIREX YAZILIM") : Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Sets headers and widths for the movement grid. As in GridSetings, a missing column skips
    ''' only its own statement.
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
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DetayPanel.Visible = True
    End Sub
    ''' <summary>
    ''' Only the column index is tested, so a click anywhere in the DETAY column opens the panel at
    ''' (13, 34) and hides the totals. The panel's contents were already filled by
    ''' DataGridView1_CurrentCellChanged, not here.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.ColumnIndex = DataGridView1.Columns("DETAY").Index Then
            DipToplam.Visible = False : DetayPanel.Visible = True : DetayPanel.Location = New System.Drawing.Point(13, 34)
        End If
    End Sub
    ''' <summary>
    ''' Fires on every change of the current cell, including a move to another column in the same
    ''' row and the change caused by rebinding. Each time, the panel is refilled and KargoHareket
    ''' queries again. On Error Resume Next skips any failing assignment, such as a null cell or
    ''' having no current row, and the remaining fields are still copied.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellChanged
        On Error Resume Next
        Call Temizle() : GECICI_REF = DataGridView1.CurrentRow.Cells("REF_KODU").Value : KARGO_TIPI.Text = DataGridView1.CurrentRow.Cells("KARGO_TIPI").Value : ODEME_TIPI.Text = DataGridView1.CurrentRow.Cells("ODEME_TIPI").Value : ATF_SERI.Text = DataGridView1.CurrentRow.Cells("ATF_SERI").Value : ATF_NO.Text = DataGridView1.CurrentRow.Cells("ATF_NO").Value : FATURA_SERI.Text = DataGridView1.CurrentRow.Cells("FATURA_SERI").Value
        FATURA_NO.Text = DataGridView1.CurrentRow.Cells("FATURA_NO").Value : AL_UNVANI.Text = DataGridView1.CurrentRow.Cells("AL_UNVANI").Value : AL_ADRES.Text = DataGridView1.CurrentRow.Cells("AL_ADRES").Value : AL_IL.Text = DataGridView1.CurrentRow.Cells("AL_IL").Value
        AL_ILCE.Text = DataGridView1.CurrentRow.Cells("AL_ILCE").Value : AL_VERGID.Text = DataGridView1.CurrentRow.Cells("AL_VERGID").Value : AL_VERGIN.Text = DataGridView1.CurrentRow.Cells("AL_VERGIN").Value : VARIS_BIRIM.Text = DataGridView1.CurrentRow.Cells("VARIS_SUBE").Value
        ' The four amounts use "#,##0.00", so 1234.5 becomes 1,234.50 with the culture's
        ' separators. Quantity and volume are shown as they come.
        CIKIS_BIRIM.Text = DataGridView1.CurrentRow.Cells("CIKIS_SUBE").Value : PARCA_ADET.Text = DataGridView1.CurrentRow.Cells("PARCA_ADET").Value : KARGO_HACMI.Text = DataGridView1.CurrentRow.Cells("KARGO_HACMI").Value : TASIMA_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("TASIMA_TUTARI").Value, "#,##0.00")
        ISKONTO_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("ISKONTO_TUTARI").Value, "#,##0.00") : KDV_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("KDV_TUTARI").Value, "#,##0.00") : FATURA_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("FATURA_TUTARI").Value, "#,##0.00") : ATF_TARIH.Text = DataGridView1.CurrentRow.Cells("ATF_TARIH").Value : VADE_TARIHI.Text = DataGridView1.CurrentRow.Cells("VADE_TARIHI").Value : GN_UNVANI.Text = DataGridView1.CurrentRow.Cells("GN_UNVANI").Value
        ' TESLIM_DURUMU is assigned before the delivery date and time, and that order matters. Its
        ' CheckedChanged handler overwrites both fields, and the row values written afterwards
        ' replace what it wrote. TESLIM_TARIHI is cut to its first 10 characters.
        GN_ADRES.Text = DataGridView1.CurrentRow.Cells("GN_ADRES").Value : GN_IL.Text = DataGridView1.CurrentRow.Cells("GN_IL").Value : GN_ILCE.Text = DataGridView1.CurrentRow.Cells("GN_ILCE").Value : GN_VERGID.Text = DataGridView1.CurrentRow.Cells("GN_VERGID").Value : GN_VERGIN.Text = DataGridView1.CurrentRow.Cells("GN_VERGIN").Value : TESLIM_DURUMU.Checked = DataGridView1.CurrentRow.Cells("TESLIM_DURUMU").Value : TESLIM_TARIHI.Text = Mid(DataGridView1.CurrentRow.Cells("TESLIM_TARIHI").Value, 1, 10)
        ' The query returns TESLIM_SAAT as five characters such as "14:05", so Mid(..., 1, 8)
        ' keeps it whole.
        TESLIM_SAAT.Text = Mid(DataGridView1.CurrentRow.Cells("TESLIM_SAAT").Value, 1, 8) : TESLIM_ALAN.Text = DataGridView1.CurrentRow.Cells("TESLIM_ALAN").Value : TC_KIMLIK.Text = DataGridView1.CurrentRow.Cells("TC_KIMLIK").Value : DEVIR_NEDENI.Text = DataGridView1.CurrentRow.Cells("DEVIR_NEDENI").Value
        ' Runs last, so the movement query uses the GECICI_REF just taken from the new row.
        Call KargoHareket()
    End Sub
    ''' <summary>
    ''' Keeps the delivery date at today whichever way the box is toggled. Checking it stamps the
    ''' current time, and unchecking it resets the time to "00:00:00".
    ''' </summary>
    Private Sub TESLIM_DURUMU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TESLIM_DURUMU.CheckedChanged
        On Error Resume Next
        If TESLIM_DURUMU.Checked = True Then : TESLIM_SAAT.Text = BU_SAAT : End If
        If TESLIM_DURUMU.Checked = True Then : TESLIM_TARIHI.Text = BU_GUN : End If
        If TESLIM_DURUMU.Checked = False Then : TESLIM_SAAT.Text = "00:00:00" : End If
        If TESLIM_DURUMU.Checked = False Then : TESLIM_TARIHI.Text = BU_GUN : End If
    End Sub
    ''' <summary>
    ''' Picks the report for the RAPOR_TIPI text and shows it modally in Rapor_Menu. Only "ŞUBELERE
    ''' GÖRE" reads fresh data; the other two types bind whatever Datalar holds from the last load.
    ''' If the text matches none of the three, RaporSource is left as it was.
    ''' </summary>
    Private Sub Onaylama_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Onaylama.Click
        If RAPOR_TIPI.Text = "AYRINTILI RAPOR" Then : RaporSource = New CiroanalizAyrinti : End If
        If RAPOR_TIPI.Text = "ŞUBELERE GÖRE" Then
            Datalar.Tables.Clear()
            ' Items read "CCC - NAME", so characters 7 to 11 start the name. For "000 - HEPSİ"
            ' they give "HEPSİ", and the filter then covers all arrival units. Otherwise it is
            ' limited to the RAPOR_BIRIMI set by RaporBirimiAl.
            If Mid(BIRIM_LISTESI.Text, 7, 5) = "HEPSİ" Then : SORGU_BICIMI = "AND VARIS_BIRIM LIKE ▓░▓" : YAN_BASLIK = "TÜM ŞUBELER" : Else : SORGU_BICIMI = "AND VARIS_BIRIM=▓" & RAPOR_BIRIMI & "▓" : YAN_BASLIK = BIRIM_LISTESI.Text : End If
            RAPOR_BASLIK = "GELEN KARGO RAPORU"
            ' This builds the same query as GelenKargoListe. The report title, date range, unit
            ' address and side heading are repeated on every row as constant columns, and
            ' YAN_BASLIK alone is passed through SqlMetin.
            SendCommand = "SELECT DETAY=▓DETAY▓,RAPOR_BASLIK=▓" & RAPOR_BASLIK & "▓,BASLA_TARIH=▓" & BASLA_TARIH.Text & "▓,BITTIS_TARIH=▓" & BITTIS_TARIH.Text & "▓,BIRIM_ADRES=▓" & BIRIM_ADRESI & "▓,YAN_BASLIK=" & SqlMetin(YAN_BASLIK) & ","
            SendCommand += "BIRIM_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF),"
            SendCommand += "CONVERT(VARCHAR,ATF_TARIH, 104) ATF_TARIH,ATF_NUMARA=ATF_SERI+ATF_NO,REF_KODU,ATF_SERI,ATF_NO,"
            SendCommand += "FAT_NUMARA=FATURA_SERI+FATURA_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,"
            SendCommand += "DEVIR_NEDENI,TESLIM_TARIHI,"
            SendCommand += "CONVERT(CHAR(5),CONVERT(TIME(0),TESLIM_SAAT)) TESLIM_SAAT,"
            SendCommand += "GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,"
            SendCommand += "AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,"
            SendCommand += "IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,"

            SendCommand += "CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF), "
            SendCommand += " VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),"
            SendCommand += "PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,"
            SendCommand += "KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_TUTARI,"
            SendCommand += "KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,TUTAR_YAZIYLA,"

            SendCommand += "AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF),"
            SendCommand += "BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF),"
            SendCommand += "HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF),"
            SendCommand += "FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF),"
            SendCommand += "KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF)"
            ' ATF_TARIH is compared as style-112 text, yyyymmdd, where text order matches date
            ' order. BETWEEN therefore includes both the start day and the end day from the
            ' DateSorgu results.
            SendCommand += "FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (ACTIVE=1 " & SORGU_BICIMI & ") AND (CONVERT(VARCHAR,ATF_TARIH, 112) BETWEEN ▓" & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓) ORDER BY CONVERT(VARCHAR,ATF_TARIH, 112) ASC"
            Datalar = Service.ReadData(SendCommand, SaveCommand)
            RaporSource = New GelenKargoBirim
        End If

        If RAPOR_TIPI.Text = "TARİHLERE GÖRE" Then : RaporSource = New CiroanalizGunluk : End If
        ' There is no error handling here, so Datalar must already hold a first table when
        ' SetDataSource runs. That table comes from a search or from the branch above.
        RaporSource.SetDataSource(Datalar.Tables(0))
        Rapor_Menu.Raporlama.ReportSource = RaporSource
        Rapor_Menu.ShowDialog()
        Exit Sub

    End Sub

    Private Sub BIRIM_LISTESI_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles BIRIM_LISTESI.DropDownClosed
        RaporBirimiAl()
    End Sub

    ''' <summary>
    ''' Looks up the unit whose BIRIM_KODU equals the first three characters of the BIRIM_LISTESI
    ''' text, and stores its REF_KODU in RAPOR_BIRIMI. Each returned row overwrites the value, so
    ''' the last one wins. With no match or an error, RAPOR_BIRIMI keeps its earlier value.
    ''' </summary>
    Sub RaporBirimiAl()
        Try
            Dim BirimData As DataSet = Service.ReadData("SELECT REF_KODU FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_KODU=▓" & Mid(BIRIM_LISTESI.Text, 1, 3) & "▓", SaveCommand)
            For Each row As DataRow In BirimData.Tables(0).Rows
                RAPOR_BIRIMI = row.Item("REF_KODU")
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.ApplicationModal, "WELVIREX YAZILIM") : Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form on close so the next showing of this instance carries no earlier record,
    ''' dates or results. Every column is hidden and the grid is unbound.
    ''' </summary>
    Private Sub GelenKargoRaporu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Temizle()
        BEKLEYIN.Visible = False
        BASLA_TARIH.Text = BU_GUN
        BITTIS_TARIH.Text = BU_GUN
        For I As Integer = 0 To DataGridView1.Columns.Count - 1
            DataGridView1.Columns(I).Visible = False
        Next
        DataGridView1.DataSource = Nothing
        DataGridView1.Refresh()

    End Sub

    ''' <summary>
    ''' Sets the defaults, fills BIRIM_LISTESI with "000 - HEPSİ" followed by each active
    ''' branch-office unit as "BIRIM_KODU - BIRIM_ADI", then resolves RAPOR_BIRIMI. RAPOR_BIRIMI
    ''' starts as SECILEN_BIRIMREF, so it still has a value if the final lookup finds nothing.
    ''' </summary>
    Private Sub GelenKargoRaporu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
            ' Datalar is reused for the unit list, so until a search runs it holds these rows
            ' rather than cargo records.
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE ACTIVE=1 AND BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓", SaveCommand)
            For Each DataRows As DataRow In Datalar.Tables(0).Rows
                BIRIM_LISTESI.Items.Add(DataRows("BIRIM_KODU").ToString & " - " & DataRows("BIRIM_ADI").ToString)
            Next
            BIRIM_LISTESI.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
        ' A USER cannot pick a unit: the list is locked and its text set to SECILEN_BIRIMADI.
        ' RaporBirimiAl then looks up the first three characters of that text.
        If USER_YETKISI = "USER" Then
            BIRIM_LISTESI.Enabled = False
            BIRIM_LISTESI.Text = SECILEN_BIRIMADI
        End If
        RaporBirimiAl()
    End Sub

    ''' <summary>
    ''' Loads the incoming cargo records for the chosen arrival unit and date range into Datalar and
    ''' DataGridView1, then fills the totals. Errors from the query, the binding or DipToplamAl are
    ''' caught here and shown in a message box.
    ''' </summary>
    Public Sub GelenKargoListe()

        Try
            Datalar.Tables.Clear()
            If Mid(BIRIM_LISTESI.Text, 7, 5) = "HEPSİ" Then
                SORGU_BICIMI = "AND VARIS_BIRIM LIKE ▓░▓"
                YAN_BASLIK = "TÜM ŞUBELER"
            Else
                SORGU_BICIMI = "AND VARIS_BIRIM=▓" & RAPOR_BIRIMI & "▓"
                YAN_BASLIK = BIRIM_LISTESI.Text
            End If

            RAPOR_BASLIK = "GELEN KARGO RAPORU"
            SendCommand = "SELECT DETAY=▓DETAY▓,RAPOR_BASLIK=▓" & RAPOR_BASLIK & "▓,BASLA_TARIH=▓" & BASLA_TARIH.Text & "▓,BITTIS_TARIH=▓" & BITTIS_TARIH.Text & "▓,BIRIM_ADRES=▓" & BIRIM_ADRESI & "▓,YAN_BASLIK=" & SqlMetin(YAN_BASLIK) & ",BIRIM_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & _
                          "_BIRIMLER WHERE REF_KODU=WELVIREX_" & _
                          FIRMA_REF & _
                          "_ATFLER.BIRIM_REF), " & _
                          " CONVERT(VARCHAR,ATF_TARIH, 104) ATF_TARIH,ATF_NUMARA=ATF_SERI+ATF_NO,REF_KODU,ATF_SERI,ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,DEVIR_NEDENI,TESLIM_TARIHI,CONVERT(CHAR(5),CONVERT(TIME(0),TESLIM_SAAT)) TESLIM_SAAT,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & _
                          FIRMA_REF & _
                          "_ATFLER.BIRIM_REF), " & _
                          " VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & _
                          FIRMA_REF & _
                          "_ATFLER.VARIS_BIRIM),PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,TUTAR_YAZIYLA,AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & _
                          FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF),BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF),HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF),KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF)FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (ACTIVE=1 " & SORGU_BICIMI & ") AND (CONVERT(VARCHAR,ATF_TARIH, 112) BETWEEN ▓" & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓) ORDER BY CONVERT(VARCHAR,ATF_TARIH, 112) ASC"
            Datalar = Service.ReadData(SendCommand, SaveCommand)
            ' The row count is written raw here; DipToplamAl later adds its thousands separators.
            FATURA_ADET.Text = Datalar.Tables(0).Rows.Count
            DataGridView1.DataSource = Datalar.Tables(0)
            ' Binding creates a column for every field in the query, so all of them are hidden
            ' first and GridSetings then shows the eight listing columns. The hidden fields stay
            ' readable through the row cells used by DataGridView1_CurrentCellChanged.
            For I As Integer = 0 To DataGridView1.Columns.Count - 1
                DataGridView1.Columns(I).Visible = False
            Next
            GridSetings()
            DipToplamAl()
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try

    End Sub

    ''' <summary>
    ''' Totals every row of Datalar's first table into the totals strip. Each label starts at 0, and
    ''' for numeric field values += on its Text adds numerically, so PARCA_ADET values 3 and 5 take
    ''' the text from 0 to 3 to 8. Counts are then formatted with "#,##0" and amounts with
    ''' "#,##0.00". With no rows, every total shows 0 or 0.00.
    ''' </summary>
    Public Sub DipToplamAl()
        PARCA_MIKTARI.Text = 0
        DESI_KG.Text = 0
        BRUT_TUTARI.Text = 0
        ISK_TUTARI.Text = 0
        SIGORTA_PRIMI.Text = 0
        KDV_TOPLAMI.Text = 0
        MATRAH_TUTARI.Text = 0
        FATURA_NET.Text = 0
        For Each DataRows As DataRow In Datalar.Tables(0).Rows
            PARCA_MIKTARI.Text += DataRows("PARCA_ADET")
            DESI_KG.Text += DataRows("KARGO_HACMI")
            BRUT_TUTARI.Text += DataRows("TASIMA_TUTARI")
            ISK_TUTARI.Text += DataRows("ISKONTO_TUTARI")
            SIGORTA_PRIMI.Text += DataRows("SIGORTA_PRIMI")
            KDV_TOPLAMI.Text += DataRows("KDV_TUTARI")
            MATRAH_TUTARI.Text += DataRows("MATRAH_TUTARI")
            FATURA_NET.Text += DataRows("FATURA_TUTARI")
        Next
        PARCA_MIKTARI.Text = Format(Val(Str(PARCA_MIKTARI.Text)), "#,##0")
        DESI_KG.Text = Format(Val(Str(DESI_KG.Text)), "#,##0")
        ' FATURA_ADET is not summed here; it only gets its thousands separators, applied to the
        ' count GelenKargoListe wrote.
        FATURA_ADET.Text = Format(Val(Str(FATURA_ADET.Text)), "#,##0")
        BRUT_TUTARI.Text = Format(Val(Str(BRUT_TUTARI.Text)), "#,##0.00")
        ISK_TUTARI.Text = Format(Val(Str(ISK_TUTARI.Text)), "#,##0.00")
        SIGORTA_PRIMI.Text = Format(Val(Str(SIGORTA_PRIMI.Text)), "#,##0.00")
        KDV_TOPLAMI.Text = Format(Val(Str(KDV_TOPLAMI.Text)), "#,##0.00")
        MATRAH_TUTARI.Text = Format(Val(Str(MATRAH_TUTARI.Text)), "#,##0.00")
        FATURA_NET.Text = Format(Val(Str(FATURA_NET.Text)), "#,##0.00")

    End Sub

    ''' <summary>
    ''' Runs a one-row check on WELVIREX_FIRMA before listing. GelenKargoListe runs only if a row
    ''' comes back with a REF_KODU of 1 or more. If no row comes back, the loop body never runs and
    ''' BEKLEYIN stays visible. GelenKargoListe handles its own errors, so this Catch only sees
    ''' failures of the check.
    ''' </summary>
    Private Sub AramaButtonu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AramaButtonu.Click
        BEKLEYIN.Visible = True
        DetayPanel.Visible = False
        Try
            Datalar.Tables.Clear()
            GırısData = Service.ReadData("SELECT TOP 1 REF_KODU FROM WELVIREX_FIRMA", SaveCommand)
            For Each DataRows As DataRow In GırısData.Tables(0).Rows
                If DataRows("REF_KODU") >= 1 Then
                    BEKLEYIN.Visible = True
                    DetayPanel.Visible = False
                    DataGridView1.Visible = True
                    DipToplam.Visible = True
                    DetayPanel.Visible = False
                    GelenKargoListe()
                    BEKLEYIN.Visible = False
                End If
            Next
        Catch ex As Exception
            BEKLEYIN.Visible = False
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

End Class
