''' <summary>
''' Searches the company's active waybills by one text and shows them in a grid. It searches once on
''' load, then again on Enter in Sorgulama or on a ScanButton click, each time through KargoSorgula.
''' KargoSorgula builds one SQL query, replaces the shared Datalar with its result and binds the
''' grid. GridSetings then names and formats the columns.
''' </summary>
Public Class KargoArama

    ''' <summary>
    ''' Ana_Menu fills Sorgulama.Text and then calls ShowDialog without calling a search, so the form
    ''' searches by itself when it loads.
    ''' </summary>
    Private Sub KargoArama_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Sorgulama.TextBox.MinimumSize = New Size(200, 0) ' as Ana_Menu's Kargo_Ara
        KargoSorgula()
    End Sub

    ''' <summary>
    ''' The company's active waybills whose ATF number, recipient or sender contains the text.
    ''' </summary>
    Public Sub KargoSorgula()
        ' Built once and used for all three LIKE tests; SqlMetin quotes it and doubles any quote
        ' in the typed text.
        Dim Aranan As String = SqlMetin("░" & Sorgulama.Text & "░")
        Try
            Datalar.Tables.Clear()
            SendCommand = "SELECT REF_KODU,ATF_TARIH,ATF_NUMARA=ATF_SERI+ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,GN_UNVANI,AL_UNVANI,AL_IL,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF),VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM),FATURA_TUTARI,TESLIM_DURUMU,TESLIM_ALAN,TESLIM_TARIHI,TESLIM_SAAT,DEVIR_NEDENI FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE ACTIVE=1 AND (ATF_NO LIKE " & Aranan & " OR AL_UNVANI LIKE " & Aranan & " OR GN_UNVANI LIKE " & Aranan & ")"
            Datalar = Service.ReadData(SendCommand, SaveCommand)
            ' Binding a new table regenerates the grid's columns, so GridSetings has to run after
            ' it each time.
            DataGridView1.DataSource = Datalar.Tables(0)
            GridSetings()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub

    Sub GridSetings()
        ' A column missing from the result only skips its own line instead of stopping the rest.
        On Error Resume Next
        DataGridView1.Columns("REF_KODU").Visible = False
        DataGridView1.Columns("ATF_TARIH").HeaderText = "TARİH"
        DataGridView1.Columns("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView1.Columns("FAT_NUMARA").HeaderText = "FATURA NO"
        DataGridView1.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView1.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView1.Columns("AL_IL").HeaderText = "ŞEHİR"
        DataGridView1.Columns("CIKIS_SUBE").HeaderText = "ÇIKIŞ MERKEZİ"
        DataGridView1.Columns("VARIS_SUBE").HeaderText = "VARIŞ MERKEZİ"
        DataGridView1.Columns("FATURA_TUTARI").HeaderText = "FATURA TUTARI"
        DataGridView1.Columns("TESLIM_DURUMU").HeaderText = "TESLİM DURUMU"
        DataGridView1.Columns("TESLIM_ALAN").HeaderText = "TESLİM ALAN"
        DataGridView1.Columns("TESLIM_TARIHI").HeaderText = "TESLİM TARİHİ"
        DataGridView1.Columns("TESLIM_SAAT").HeaderText = "TESLİM SAATİ"
        DataGridView1.Columns("DEVIR_NEDENI").HeaderText = "DEVİR NEDENİ"
        ' n2 shows two decimals with grouping, e.g. 1234.5 as 1,234.50 under an English culture.
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("ATF_TARIH").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    Private Sub Sorgulama_KeyUp(sender As Object, e As KeyEventArgs) Handles Sorgulama.KeyUp
        ' Only Enter searches; other keys just edit the text.
        If e.KeyCode = Keys.Enter Then
            KargoSorgula()
        End If
    End Sub

    Private Sub ScanButton_Click(sender As Object, e As EventArgs) Handles ScanButton.Click
        KargoSorgula()
    End Sub

End Class
