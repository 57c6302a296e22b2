''' <summary>
''' Looks up account rows whose name matches the typed text and whose linked voucher matches the
''' FIS_TIPI text on KasaFisi, then shows them in a grid. A search runs on load, on Enter and on the
''' scan button; each run replaces the shared Datalar set, rebinds the grid and reapplies the column
''' settings.
''' </summary>
Public Class GiderHesapSorgu

    Private Sub GiderHesapSorgu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HesapSorgula()
    End Sub

    Public Sub HesapSorgula()

        Try
            Datalar.Tables.Clear()
            ' Both inputs have ▓ removed and single quotes doubled before being joined into the
            ' query.
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_KASAHESAP WHERE HESAP_ADI LIKE ▓░" & Sorgulama.Text.Replace("▓", "").Replace("'", "''") & "░▓ AND BAGLI_FIS=▓" & KasaFisi.FIS_TIPI.Text.Replace("▓", "").Replace("'", "''") & "▓", SaveCommand)
            DataGridView1.DataSource = Datalar.Tables(0)
            GridSetings()
            ' The box is cleared only after a successful search, so a failed search keeps the
            ' typed text.
            Sorgulama.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message, 0 + 0, "WELVIREX YAZILIM")
            Exit Sub
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Close()
    End Sub

    Sub GridSetings()

        ' A missing column skips that line instead of raising an error.
        On Error Resume Next

        DataGridView1.Columns("REF_KODU").Visible = False
        DataGridView1.Columns("BAGLI_FIS").Visible = False
        DataGridView1.Columns("USER_REF").Visible = False

        DataGridView1.Columns("HESAP_KODU").HeaderText = "HESAP KODU"
        DataGridView1.Columns("HESAP_ADI").HeaderText = "HESAP ADI"

        DataGridView1.Columns("HESAP_KODU").Width = 90
        DataGridView1.Columns("HESAP_ADI").Width = 800


    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

        ' Header cells report a RowIndex of -1.
        If e.RowIndex < 0 Then Exit Sub

        ' The selection is sent back only for this request; otherwise a double-click does nothing.
        If SORGU_TALEP = "KASA FİŞİ" Then
            KasaFisi.SECILEN_REF.Text = DataGridView1.Rows(e.RowIndex).Cells("REF_KODU").Value
            KasaFisi.HESAP_ADI.Text = DataGridView1.Rows(e.RowIndex).Cells("HESAP_ADI").Value
            Close()
        End If


    End Sub

    Private Sub Sorgulama_KeyUp(sender As Object, e As KeyEventArgs) Handles Sorgulama.KeyUp

        If e.KeyCode = Keys.Enter Then
            HesapSorgula()
        End If

    End Sub

    Private Sub ScanButton_Click(sender As Object, e As EventArgs) Handles ScanButton.Click
        HesapSorgula()
    End Sub
End Class
