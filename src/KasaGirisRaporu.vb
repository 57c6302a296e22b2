''' <summary>
''' Lists approved, active cash slips for one branch unit or all of them over a date range, shows
''' their entry and exit amounts in a grid and can pass that table to a printable report. On load,
''' the unit list is filled with an all-units entry first and then each active unit; RaporBirimiAl
''' turns the picked item's three-character code into a reference kept in RAPOR_BIRIMI, and closing
''' the dropdown repeats that lookup. The search button runs KasaListesi only after a one-row check
''' of the firm table. KasaListesi builds and runs the query, binds the result, hides every column
''' and lets GridSetings show and format the chosen ones. Datalar is shared by all these steps and
''' replaced by each query.
''' </summary>
Public Class KasaGirisRaporu
    Dim GIRIS_TUTARI, CIKIS_TUTARI As String
    ''' <summary>
    ''' Starts as the session unit reference. RaporBirimiAl overwrites it on load and after each
    ''' dropdown close, and KasaListesi uses it whenever the all-units entry is not selected.
    ''' </summary>
    Dim RAPOR_BIRIMI As String = SECILEN_BIRIMREF
    Private Sub KasaGirisRaporu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.BEKLEYIN.Visible = False
        Try
            Datalar.Tables.Clear()
            Me.BIRIM_LISTESI.Items.Clear()

            ' The fixed positions matter: in "000 - HEPSİ", Mid(...,1,3) gives "000" for
            ' RaporBirimiAl, and Mid(...,7,5) gives "HEPSİ" for KasaListesi.
            Me.BIRIM_LISTESI.Items.Add("000 - HEPSİ")
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" + FIRMA_REF + "_BIRIMLER WHERE ACTIVE=1 AND BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓", SaveCommand)
            For Each S As DataRow In Datalar.Tables(0).Rows
                ' Items follow the same "code - name" layout, so a three-character code such as
                ' "012" is what RaporBirimiAl reads back.
                Me.BIRIM_LISTESI.Items.Add(S.Item("BIRIM_KODU").ToString + " - " + S.Item("BIRIM_ADI").ToString)
            Next
            ' Selecting index 0 makes RaporBirimiAl look up code "000". If no unit has that code,
            ' the loop finds no row and RAPOR_BIRIMI keeps its earlier value.
            Me.BIRIM_LISTESI.SelectedIndex = 0
            RaporBirimiAl()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

        ' This runs after the Try block, so it runs even when loading failed. RaporBirimiAl is not
        ' called again here, so RAPOR_BIRIMI keeps what the load-time lookup left.
        If USER_YETKISI = "USER" Then
            Me.BIRIM_LISTESI.Enabled = False
            Me.BIRIM_LISTESI.Text = SECILEN_BIRIMADI
        End If
    End Sub
    Private Sub AramaButtonu_Click(sender As Object, e As EventArgs) Handles AramaButtonu.Click
        Me.BEKLEYIN.Visible = True
        Try
            Datalar.Tables.Clear()
            GırısData = Service.ReadData("SELECT TOP 1 REF_KODU FROM WELVIREX_FIRMA", SaveCommand)
            For Each X As DataRow In GırısData.Tables(0).Rows
                ' The listing runs only when the firm table returns a row with REF_KODU of at
                ' least 1. An empty result does nothing.
                If X.Item("REF_KODU") >= 1 Then
                    Me.BEKLEYIN.Visible = True
                    KasaListesi()
                End If
            Next
        Catch ex As Exception
            Me.BEKLEYIN.Visible = False
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub
    Sub KasaListesi()
        Me.BEKLEYIN.Visible = True
        ' Takes the first ten characters of each date control's text, joined with " - ", for the
        ' report's range caption.
        Dim TARIH_ARALIGI As String = Mid(Me.BASLA_TARIH.Text, 1, 10) + " - " + Mid(Me.BITTIS_TARIH.Text, 1, 10)

        If Mid(BIRIM_LISTESI.Text, 7, 5) = "HEPSİ" Then
            SORGU_BICIMI = "BIRIM_REF LIKE ▓░▓"
            YAN_BASLIK = "TÜM ŞUBELER"
        Else
            SORGU_BICIMI = "BIRIM_REF=▓" + RAPOR_BIRIMI + "▓"
            YAN_BASLIK = BIRIM_LISTESI.Text
        End If

        RAPOR_BASLIK = "ŞUBE KASA GİRİŞ / ÇIKIŞ RAPORU"

        Try
            Datalar.Tables.Clear()
            ' The title, range, side title and firm name are repeated as constant columns on every
            ' row, so the report can print headers from any row. Subqueries fill in the unit and
            ' account names. TARIH is compared as style-112 (yyyymmdd) text against the DateSorgu
            ' results.
            SendCommand = "SELECT RAPOR_BASLIK=▓" + RAPOR_BASLIK + "▓," +
                                  "TARIH_ARALIGI=▓" + TARIH_ARALIGI + "▓," +
                                  "YAN_BASLIK=" + SqlMetin(YAN_BASLIK) + "," +
                                  "FIRMA_ADI=▓" + FIRMA_ADI + "▓," +
                                  "REF_KODU,TARIH,FIS_TIPI, " +
                                  "BIRIM_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" + FIRMA_REF + "_BIRIMLER WHERE REF_KODU=WELVIREX_" + FIRMA_REF + "_KASAFIS.BIRIM_REF), " +
                                  "HESAP_ADI=(SELECT HESAP_ADI FROM WELVIREX_" + FIRMA_REF + "_KASAHESAP WHERE REF_KODU=WELVIREX_" + FIRMA_REF + "_KASAFIS.HESAP_REF), " +
                                  "FIS_ACIKLAMA,ONAY_DURUMU,GIRIS_TUTARI,CIKIS_TUTARI " +
                                  "FROM WELVIREX_" + FIRMA_REF + "_KASAFIS WHERE (ACTIVE=1 AND ONAY_DURUMU=1) AND " +
                                  "(" + SORGU_BICIMI + ") " +
                                  " AND (CONVERT(VARCHAR,TARIH, 112) BETWEEN ▓" + DateSorgu(BASLA_TARIH.Text) + "▓ AND ▓" + DateSorgu(BITTIS_TARIH.Text) + "▓) " +
                                  "ORDER BY CONVERT(VARCHAR,TARIH, 112) ASC"
            Datalar = Service.ReadData(SendCommand, SaveCommand)

            Me.DataGridView1.DataSource = Datalar.Tables(0)
            ' Every column is hidden first, so only those GridSetings reveals are shown. REF_KODU
            ' and the header columns stay in the table for the report.
            For S = 0 To Me.DataGridView1.Columns.Count - 1
                Me.DataGridView1.Columns(S).Visible = False
            Next

            GridSetings()
            Me.BEKLEYIN.Visible = False
        Catch ex As Exception
            Me.BEKLEYIN.Visible = False
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Exit Sub
        End Try

    End Sub
    Sub GridSetings()
        ' If a column is missing, the failing line is skipped and the remaining settings still
        ' apply.
        On Error Resume Next
        Me.DataGridView1.Columns("TARIH").Visible = True
        Me.DataGridView1.Columns("FIS_TIPI").Visible = True
        Me.DataGridView1.Columns("BIRIM_ADI").Visible = True
        Me.DataGridView1.Columns("HESAP_ADI").Visible = True
        Me.DataGridView1.Columns("FIS_ACIKLAMA").Visible = True
        Me.DataGridView1.Columns("ONAY_DURUMU").Visible = True
        Me.DataGridView1.Columns("GIRIS_TUTARI").Visible = True
        Me.DataGridView1.Columns("CIKIS_TUTARI").Visible = True

        Me.DataGridView1.Columns("TARIH").HeaderText = "TARİH"
        Me.DataGridView1.Columns("FIS_TIPI").HeaderText = "FİŞ TİPİ"
        Me.DataGridView1.Columns("BIRIM_ADI").HeaderText = "ŞUBE ADI"
        Me.DataGridView1.Columns("HESAP_ADI").HeaderText = "HESAP ADI"
        Me.DataGridView1.Columns("FIS_ACIKLAMA").HeaderText = "AÇIKLAMA"
        Me.DataGridView1.Columns("ONAY_DURUMU").HeaderText = "ONAY"
        Me.DataGridView1.Columns("GIRIS_TUTARI").HeaderText = "GİRİŞ TUTARI"
        Me.DataGridView1.Columns("CIKIS_TUTARI").HeaderText = "ÇIKIŞ TUTARI"

        Me.DataGridView1.Columns("TARIH").Width = 65
        Me.DataGridView1.Columns("FIS_TIPI").Width = 90
        Me.DataGridView1.Columns("BIRIM_ADI").Width = 100
        Me.DataGridView1.Columns("HESAP_ADI").Width = 280
        Me.DataGridView1.Columns("FIS_ACIKLAMA").Width = 280
        Me.DataGridView1.Columns("ONAY_DURUMU").Width = 40
        Me.DataGridView1.Columns("GIRIS_TUTARI").Width = 90
        Me.DataGridView1.Columns("CIKIS_TUTARI").Width = 90

        Me.DataGridView1.Columns("GIRIS_TUTARI").HeaderText = "GİRİŞ TUTARI"
        Me.DataGridView1.Columns("CIKIS_TUTARI").HeaderText = "ÇIKIŞ TUTARI"

        ' "n2" shows two decimals with digit grouping, right-aligned like the exit column below.
        Me.DataGridView1.Columns("GIRIS_TUTARI").DefaultCellStyle.Format = "n2"
        Me.DataGridView1.Columns("GIRIS_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        Me.DataGridView1.Columns("CIKIS_TUTARI").DefaultCellStyle.Format = "n2"
        Me.DataGridView1.Columns("CIKIS_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    Private Sub BIRIM_LISTESI_DropDownClosed(sender As Object, e As EventArgs) Handles BIRIM_LISTESI.DropDownClosed
        RaporBirimiAl()
    End Sub
    Sub RaporBirimiAl()
        Try
            Datalar.Tables.Clear()
            ' The code is the first three characters of the list text. If several rows match, the
            ' last one wins; if none match, the value is left unchanged.
            Datalar = Service.ReadData("SELECT REF_KODU FROM WELVIREX_" + FIRMA_REF + "_BIRIMLER WHERE BIRIM_KODU=▓" + Mid(Me.BIRIM_LISTESI.Text, 1, 3) + "▓", SaveCommand)
            For Each x As DataRow In Datalar.Tables(0).Rows
                RAPOR_BIRIMI = x!REF_KODU
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click

        Dim ListeTablosu As DataTable = TryCast(Me.DataGridView1.DataSource, DataTable)
        ' Before any search the grid has no bound DataTable, so nothing is printed. Once bound,
        ' the whole table goes to the report, hidden columns included.
        If ListeTablosu Is Nothing Then Exit Sub
        RaporSource = New KasaGirisCikisRapor
        RaporSource.SetDataSource(ListeTablosu)
        Rapor_Menu.Raporlama.ReportSource = RaporSource
        ' The report is assigned before ShowDialog so the modal viewer opens with it loaded.
        Rapor_Menu.ShowDialog()

    End Sub

    Private Sub BIRIM_LISTESI_Click(sender As Object, e As EventArgs) Handles BIRIM_LISTESI.Click

    End Sub
End Class
