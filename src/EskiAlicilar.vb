''' <summary>
''' Shows earlier transfer records from the company's WELVIREX_&lt;FIRMA_REF&gt;_ATFLER table,
''' limited to the selected unit SECILEN_BIRIMREF, and lets the user pick one to fill the
''' FaturaGirisi form. On load, the list is searched with the recipient title already typed in
''' FaturaGirisi. Enter in Sorgulama or ScanButton searches again with the Sorgulama text. Each
''' query replaces the shared DATALAR dataset, and GridSetings runs after each binding.
''' Double-clicking a row loads that record's full sender and recipient fields into FaturaGirisi,
''' then closes the form.
''' </summary>
Public Class EskiAlicilar
    Private Sub EskiAlicilar_Load(sender As Object, e As EventArgs) Handles Me.Load
        BirimListele()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' The search term is whatever is already in FaturaGirisi.AL_UNVANI, so the grid opens filtered
    ''' to that name.
    ''' </summary>
    Sub BirimListele() '''BİRİM LİSTELENİR''''
        Try
            ' DATALAR is shared, so its old tables are cleared before it is replaced with the new
            ' ReadData result.
            DATALAR.Tables.Clear()
            ' The same wrapped text feeds both LIKE tests, so a row matches on either the
            ' recipient or the sender title. The table name is built from FIRMA_REF; for example,
            ' 5 gives WELVIREX_5_ATFLER.
            DATALAR = Service.ReadData("SELECT REF_KODU,GN_UNVANI,AL_UNVANI,AL_ILCE,AL_IL,ATF_TARIH FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (AL_UNVANI LIKE " & SqlMetin("░" & FaturaGirisi.AL_UNVANI.Text & "░") & " OR GN_UNVANI LIKE " & SqlMetin("░" & FaturaGirisi.AL_UNVANI.Text & "░") & ") AND BIRIM_REF=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
            DataGridView1.DataSource = Datalar.Tables.Item(0)
            GridSetings()

        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub
    Public Sub GridSetings()
        ' A missing column would raise an error; execution just moves on, so the remaining headers
        ' and widths are still applied.
        On Error Resume Next
        ' REF_KODU is hidden but stays in the bound table because the double-click handler reads
        ' it.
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
        ' A header click gives RowIndex -1, and the new-row placeholder has no REF_KODU, so both
        ' are ignored.
        If e.RowIndex < 0 OrElse DataGridView1.Rows(e.RowIndex).IsNewRow Then Exit Sub
        Try
            DATALAR.Tables.Clear()
            DATALAR = Service.ReadData("SELECT REF_KODU,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_VERGID,GN_VERGIN,GN_EPOSTA,GN_TEL,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_VERGID,AL_VERGIN,AL_EPOSTA,AL_TEL FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE REF_KODU=▓" & DataGridView1.Rows(e.RowIndex).Cells.Item("REF_KODU").Value & "▓ AND BIRIM_REF=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
            ' If several rows come back, the last one's values stay in the form. If none come
            ' back, the form is left unchanged but this window still closes.
            For Each MIGRO As DataRow In DATALAR.Tables.Item(0).Rows
                FaturaGirisi.AL_UNVANI.Text = MIGRO("AL_UNVANI").ToString
                FaturaGirisi.AL_ADRES.Text = MIGRO.Item("AL_ADRES").ToString
                FaturaGirisi.AL_IL.Text = MIGRO.Item("AL_IL").ToString
                FaturaGirisi.AL_ILCE.Text = MIGRO.Item("AL_ILCE").ToString
                FaturaGirisi.AL_VERGID.Text = MIGRO.Item("AL_VERGID").ToString
                FaturaGirisi.AL_VERGIN.Text = MIGRO.Item("AL_VERGIN").ToString
                FaturaGirisi.AL_TEL.Text = MIGRO.Item("AL_TEL").ToString
                FaturaGirisi.AL_EPOSTA.Text = MIGRO.Item("AL_EPOSTA").ToString
                FaturaGirisi.GN_UNVANI.Text = MIGRO("GN_UNVANI").ToString
                FaturaGirisi.GN_ADRES.Text = MIGRO.Item("GN_ADRES").ToString
                FaturaGirisi.GN_IL.Text = MIGRO.Item("GN_IL").ToString
                FaturaGirisi.GN_ILCE.Text = MIGRO.Item("GN_ILCE").ToString
                FaturaGirisi.GN_VERGID.Text = MIGRO.Item("GN_VERGID").ToString
                FaturaGirisi.GN_VERGIN.Text = MIGRO.Item("GN_VERGIN").ToString
                FaturaGirisi.GN_TEL.Text = MIGRO.Item("GN_TEL").ToString
                FaturaGirisi.GN_EPOSTA.Text = MIGRO.Item("GN_EPOSTA").ToString
            Next
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub
    ''' <summary>
    ''' Only the Enter key starts a search; other keys just edit the text.
    ''' </summary>
    Private Sub Sorgulama_KeyUp(sender As Object, e As KeyEventArgs) Handles Sorgulama.KeyUp
        If e.KeyCode = Keys.Enter Then
            MusteriSorgula()
        End If
    End Sub
    Public Sub MusteriSorgula()
        Try
            DATALAR.Tables.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,GN_UNVANI,AL_UNVANI,AL_ILCE,AL_IL,ATF_TARIH FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (AL_UNVANI LIKE " & SqlMetin("░" & Sorgulama.Text & "░") & " OR  GN_UNVANI LIKE " & SqlMetin("░" & Sorgulama.Text & "░") & ") AND BIRIM_REF=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
            DataGridView1.DataSource = Datalar.Tables.Item(0)
            GridSetings()
            ' The box is cleared only after a successful search, because an exception skips this
            ' line.
            Sorgulama.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub
    Private Sub ScanButton_Click(sender As Object, e As EventArgs) Handles ScanButton.Click
        MusteriSorgula()
    End Sub
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
