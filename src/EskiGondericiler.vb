''' <summary>
''' Lets the user pick an earlier record from the per-company ATFLER table of the selected unit and
''' copy its sender and receiver details into the FaturaGirisi form. On load, the grid lists records
''' whose receiver or sender title matches the sender title already typed in FaturaGirisi. Pressing
''' Enter in Sorgulama or clicking the scan button reruns the same search with the typed text.
''' Double-clicking a row fetches that full record by its REF_KODU, copies it over and closes the
''' form. Every query clears and then replaces the shared Datalar field before binding or reading
''' it.
''' </summary>
Public Class EskiGondericiler

    Private Sub EskiGondericiler_Load(sender As Object, e As EventArgs) Handles Me.Load
        BirimListele()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Sub BirimListele()
        Try
            ' Empties the tables of the DataSet still bound to the grid before the new result
            ' replaces it.
            Datalar.Tables.Clear()
            ' A row matches when either title matches the text, and only rows of the unit in
            ' SECILEN_BIRIMREF are returned.
            Datalar = Service.ReadData("SELECT REF_KODU,GN_UNVANI,AL_UNVANI,AL_ILCE,AL_IL,ATF_TARIH FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (AL_UNVANI LIKE " & SqlMetin("░" & BellaZo.FaturaGirisi.GN_UNVANI.Text & "░") & " OR GN_UNVANI LIKE " & SqlMetin("░" & BellaZo.FaturaGirisi.GN_UNVANI.Text & "░") & ") AND BIRIM_REF=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
            DataGridView1.DataSource = Datalar.Tables(0)
            GridSetings()
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub

    Sub GridSetings()
        ' A missing column would make any of these lookups throw, so errors are skipped and the
        ' remaining headers and widths still apply.
        On Error Resume Next
        ' Hidden but kept, because the double-click handler reads it from the current row.
        DataGridView1.Columns("REF_KODU").Visible = False
        DataGridView1.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView1.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView1.Columns("AL_ILCE").HeaderText = "ILÇE / SEMT"
        DataGridView1.Columns("AL_IL").HeaderText = "ŞEHİR"
        DataGridView1.Columns("ATF_TARIH").HeaderText = "TARIH"

        DataGridView1.Columns("GN_UNVANI").Width = 250
        DataGridView1.Columns("AL_UNVANI").Width = 250
        DataGridView1.Columns("AL_ILCE").Width = 100
        DataGridView1.Columns("AL_IL").Width = 100
        DataGridView1.Columns("ATF_TARIH").Width = 70

    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' Header clicks give RowIndex -1, and the new-row placeholder holds no record, so both are
        ' ignored.
        If e.RowIndex < 0 OrElse DataGridView1.Rows(e.RowIndex).IsNewRow Then Exit Sub
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_VERGID,GN_VERGIN,GN_EPOSTA,GN_TEL,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_VERGID,AL_VERGIN,AL_EPOSTA,AL_TEL FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE REF_KODU=▓" & DataGridView1.CurrentRow.Cells("REF_KODU").Value & "▓ AND BIRIM_REF=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)

            ' If several rows come back, each one overwrites the fields, so the last row wins.
            ' With no rows, the fields stay unchanged and the form still closes.
            For Each r As DataRow In Datalar.Tables(0).Rows
                FaturaGirisi.AL_UNVANI.Text = r("AL_UNVANI").ToString
                FaturaGirisi.AL_ADRES.Text = r("AL_ADRES").ToString
                FaturaGirisi.AL_IL.Text = r("AL_IL").ToString
                FaturaGirisi.AL_ILCE.Text = r("AL_ILCE").ToString
                FaturaGirisi.AL_VERGID.Text = r("AL_VERGID").ToString
                FaturaGirisi.AL_VERGIN.Text = r("AL_VERGIN").ToString
                FaturaGirisi.AL_TEL.Text = r("AL_TEL").ToString
                FaturaGirisi.AL_EPOSTA.Text = r("AL_EPOSTA").ToString

                FaturaGirisi.GN_UNVANI.Text = r("GN_UNVANI").ToString
                FaturaGirisi.GN_ADRES.Text = r("GN_ADRES").ToString
                FaturaGirisi.GN_IL.Text = r("GN_IL").ToString
                FaturaGirisi.GN_ILCE.Text = r("GN_ILCE").ToString
                FaturaGirisi.GN_VERGID.Text = r("GN_VERGID").ToString
                FaturaGirisi.GN_VERGIN.Text = r("GN_VERGIN").ToString
                FaturaGirisi.GN_TEL.Text = r("GN_TEL").ToString
                FaturaGirisi.GN_EPOSTA.Text = r("GN_EPOSTA").ToString
            Next
            ' Reached only after a successful copy; on an error the message is shown and the form
            ' stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub Sorgulama_KeyUp(sender As Object, e As KeyEventArgs) Handles Sorgulama.KeyUp
        If e.KeyCode = Keys.Enter Then
            MusteriSorgula()
        End If
    End Sub

    Sub MusteriSorgula()
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,GN_UNVANI,AL_UNVANI,AL_ILCE,AL_IL,ATF_TARIH FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (AL_UNVANI LIKE " & SqlMetin("░" & Sorgulama.Text & "░") & " OR  GN_UNVANI LIKE " & SqlMetin("░" & Sorgulama.Text & "░") & ") AND BIRIM_REF=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
            DataGridView1.DataSource = Datalar.Tables(0)
            GridSetings()
            ' Cleared only after a successful search, because an exception skips this line and
            ' leaves the typed text in place.
            Sorgulama.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub ScanButton_Click(sender As Object, e As EventArgs) Handles ScanButton.Click
        MusteriSorgula()
    End Sub
End Class
