''' <summary>
''' Searches contract records by title text, lists the matches in a grid, and on double-click loads
''' the chosen record into another form picked by the shared SORGU_TALEP value, then closes.
''' Pressing Enter in Sorgulama or clicking ScanButton runs MusteriSorgula, which binds the result
''' table to the grid and then applies GridSetings. Every query reuses the shared Datalar set
''' together with FIRMA_REF and SaveCommand, so each query replaces the previous result.
''' </summary>
Public Class MusteriSorgu

    Private Sub MusteriSorgu_Load(sender As Object, e As EventArgs) Handles Me.Load
       
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Sub GridSetings()
        ' Errors are ignored line by line, so a column missing from the bound table only skips
        ' that one setting.
        On Error Resume Next
        ' REF_KODU is hidden but stays bound because the double-click handler reads the key from
        ' it.
        Me.DataGridView1.Columns("REF_KODU").Visible = False
        Me.DataGridView1.Columns("MUSTERI_KODU").HeaderText = "MUSTERI KODU"
        Me.DataGridView1.Columns("MUSTERI_UNVANI").HeaderText = "MÜŞTERİ ÜNVANI"
        Me.DataGridView1.Columns("ILCE_ADI").HeaderText = "İLÇE / SEMT"
        Me.DataGridView1.Columns("SEHIR_ADI").HeaderText = "ŞEHİR"
        Me.DataGridView1.Columns("MUSTERI_KODU").Width = 100
        Me.DataGridView1.Columns("MUSTERI_UNVANI").Width = 330
        Me.DataGridView1.Columns("ILCE_ADI").Width = 100
        Me.DataGridView1.Columns("SEHIR_ADI").Width = 100
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' The header row (index -1) and the grid's blank new-row placeholder carry no record, so
        ' they are ignored.
        If e.RowIndex < 0 OrElse DataGridView1.Rows(e.RowIndex).IsNewRow Then Exit Sub
        Try
            ' If SORGU_TALEP matches none of the three values, nothing is loaded and this form
            ' stays open.
            If SORGU_TALEP = "TOPLU FATURA" Then
                Datalar.Tables.Clear()
                Datalar = Service.ReadData("SELECT TOP 1 * FROM WELVIREX_" & FIRMA_REF & "_SOZLESME WHERE REF_KODU=▓" & DataGridView1.CurrentRow.Cells("REF_KODU").Value & "▓", SaveCommand)

                ' TOP 1 makes this loop run at most once, and when no row matches the target
                ' fields keep their old values.
                For Each row As DataRow In Datalar.Tables(0).Rows
                    TopluFaturalama.MUSTERI_REF.Text = row("REF_KODU").ToString
                    TopluFaturalama.GN_UNVANI.Text = row("MUSTERI_UNVANI").ToString
                    TopluFaturalama.GN_ADRES.Text = row("ADRES").ToString
                    TopluFaturalama.GN_ILCE.Text = row("ILCE_ADI").ToString
                    TopluFaturalama.GN_IL.Text = row("SEHIR_ADI").ToString
                    TopluFaturalama.GN_VERGID.Text = row("VERGI_DA").ToString
                    TopluFaturalama.GN_VERGIN.Text = row("VERGI_NO").ToString
                Next
                ' This runs after the fields are filled, so it sees the new MUSTERI_REF; it runs
                ' even when no row matched.
                TopluFaturalama.FaturasizAtfler()
                Me.Close()
            ElseIf SORGU_TALEP = "NORMAL FATURA" Then
                Datalar.Tables.Clear()
                Datalar = Service.ReadData("SELECT REF_KODU,MUSTERI_KODU,BIRIM_REF,MUSTERI_UNVANI FROM WELVIREX_" & FIRMA_REF & "_SOZLESME WHERE REF_KODU=▓" & DataGridView1.CurrentRow.Cells("REF_KODU").Value & "▓", SaveCommand)
                For Each row As DataRow In Datalar.Tables(0).Rows
                    ' The keys are padded with TAMAMLA10 and TAMAMLA6 here, while the
                    ' TahsilEdilmemis branch copies REF_KODU unpadded.
                    FaturaGirisi.SOZLESME_REF.Text = TAMAMLA10(row("REF_KODU").ToString)
                    FaturaGirisi.MUSTERI_KODU.Text = row("MUSTERI_KODU").ToString
                    FaturaGirisi.SOZLESME_ADI.Text = row("MUSTERI_UNVANI").ToString
                    FaturaGirisi.SOZLESME_BIRIM.Text = TAMAMLA6(row("BIRIM_REF").ToString)
                Next
                Me.Close()
            ElseIf SORGU_TALEP = "TAHSIL EDILMEMIS" Then
                Datalar.Tables.Clear()
                Datalar = Service.ReadData("SELECT REF_KODU,MUSTERI_KODU,BIRIM_REF,MUSTERI_UNVANI FROM WELVIREX_" & FIRMA_REF & "_SOZLESME WHERE REF_KODU=▓" & DataGridView1.CurrentRow.Cells("REF_KODU").Value & "▓", SaveCommand)
                For Each row As DataRow In Datalar.Tables(0).Rows
                    TahsilEdilmemis.Sozlesme_Ref.Text = row("REF_KODU").ToString
                    TahsilEdilmemis.Sozlesme_Adi.Text = row("MUSTERI_UNVANI").ToString
                Next
                Me.Close()
            End If


        Catch ExMesaj As Exception
            ' On any failure the message is shown and the form stays open, so the user can pick
            ' again.
            MsgBox(ExMesaj.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
       

    End Sub

    Private Sub Sorgulama_KeyUp(sender As Object, e As KeyEventArgs) Handles Sorgulama.KeyUp
        ' Only the Enter key starts a search, so typing does not query on every key.
        If e.KeyCode = Keys.Enter Then
            MusteriSorgula()
        End If
    End Sub

    Sub MusteriSorgula()
        Try
            Datalar.Tables.Clear()
            ' Only MUSTERI_UNVANI is searched, and the typed text is wrapped and passed through
            ' SqlMetin before it is joined into the query.
            Datalar = Service.ReadData("SELECT REF_KODU,MUSTERI_KODU,MUSTERI_UNVANI,ILCE_ADI,SEHIR_ADI,VERGI_DA,VERGI_NO FROM WELVIREX_" & FIRMA_REF & "_SOZLESME WHERE MUSTERI_UNVANI LIKE " & SqlMetin("░" & Sorgulama.Text & "░"), SaveCommand)
            Me.DataGridView1.DataSource = Datalar.Tables(0)
            GridSetings()
            ' The box is cleared only after a successful search; on error the text is kept.
            Sorgulama.Text = ""
        Catch ExMesaj As Exception
            MsgBox(ExMesaj.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub
    Private Sub ScanButton_Click(sender As Object, e As EventArgs) Handles ScanButton.Click
        MusteriSorgula()
    End Sub


    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If Me.DataGridView1.Columns(e.ColumnIndex).Name = "REF_KODU" Then
            ' Only the displayed value is padded, and the bound cell keeps its raw value, which
            ' the double-click queries read.
            e.Value = TAMAMLA10(e.Value)
        End If
    End Sub

    Private Sub Sorgulama_Click(sender As Object, e As EventArgs) Handles Sorgulama.Click

    End Sub
End Class
