''' <summary>
''' Lists cash vouchers from the company's voucher table and lets a privileged user approve or
''' reject the ones still pending. The list is rebuilt by KasaFisListesi, which picks one of four
''' queries from the FIS_DURUMU status text, binds the first returned table to the grid and then
''' formats the columns through GridSetings. Rows are marked in the SECIM column, one at a time by
''' cell click or all at once through the KARGO_SEC checkbox. Button3 sends one UPDATE per marked
''' row and then reloads the list. Temizleme empties the grid before each reload and whenever the
''' status selection is clicked.
''' </summary>
Public Class KasaIslemleriOnay
    Private Sub KasaIslemleriOnay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the role values "USER" and empty are turned away, and any other value gets in. Exit
        ' Sub after Close keeps the voucher query from running for a rejected user.
        If USER_YETKISI = "USER" Or USER_YETKISI = "" Then
            MsgBox("UYGULAMANIN BU BÖLÜMÜNE GİRİŞ İÇİN YETKİNİZ BULUNMUYOR.", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Me.Close()
            Exit Sub
        End If
        ISLEM_TARIHI.Text = BU_GUN
        BASLA_TARIH.Text = BU_GUN
        BITTIS_TARIH.Text = BU_GUN
        ISLEM_TIPI.SelectedIndex = 0
        ' The first list shown uses whichever status sits at index 1, and the search button later
        ' re-reads whatever status is selected then.
        FIS_DURUMU.SelectedIndex = 1
        Call KasaFisListesi()
    End Sub


    Private Sub AramaButtonu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AramaButtonu.Click
        Call KasaFisListesi()
    End Sub
    Sub KasaFisListesi()


        ' The grid is unbound and its columns hidden first, so a failed query leaves an empty grid
        ' rather than the old rows.
        Call Temizleme()

        Try
            Datalar.Tables.Clear()

            ' Only "HEPSİ" filters by the date boxes, with both ends inclusive, and sorts oldest
            ' first. SQL Server style 112 gives yyyymmdd text, so comparing these strings follows
            ' date order. The other three statuses ignore the dates and sort newest first. If the
            ' text matches none of the four, SendCommand keeps whatever it last held.
            If FIS_DURUMU.Text = "HEPSİ" Then
                SendCommand = "SELECT REF_KODU,TARIH,FIS_TIPI,SUBE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_KASAFIS.BIRIM_REF), HESAPADI=(SELECT HESAP_ADI FROM WELVIREX_" & FIRMA_REF & "_KASAHESAP WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_KASAFIS.HESAP_REF), FIS_ACIKLAMA,ONAY_DURUMU,GIRIS_TUTARI,CIKIS_TUTARI FROM WELVIREX_" & FIRMA_REF & "_KASAFIS WHERE (CONVERT(VARCHAR,TARIH, 112) BETWEEN ▓" & DateSorgu(BASLA_TARIH.Text) & "▓ AND ▓" & DateSorgu(BITTIS_TARIH.Text) & "▓) ORDER BY CONVERT(VARCHAR,TARIH, 112) ASC"
            End If
            ' Pending means ACTIVE=1 and ONAY_DURUMU=0. Approved is 1/1 and rejected is 0/0, the
            ' same pairs that Button3 writes.
            If FIS_DURUMU.Text = "ONAY BEKLEYEN" Then
                SendCommand = "SELECT REF_KODU,TARIH,FIS_TIPI,SUBE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_KASAFIS.BIRIM_REF), HESAPADI=(SELECT HESAP_ADI FROM WELVIREX_" & FIRMA_REF & "_KASAHESAP WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_KASAFIS.HESAP_REF), FIS_ACIKLAMA,ONAY_DURUMU,GIRIS_TUTARI,CIKIS_TUTARI FROM WELVIREX_" & FIRMA_REF & "_KASAFIS WHERE (ACTIVE=1 AND ONAY_DURUMU=0) ORDER BY CONVERT(VARCHAR,TARIH, 112) DESC"
            End If
            If FIS_DURUMU.Text = "ONAYLI" Then
                SendCommand = "SELECT REF_KODU,TARIH,FIS_TIPI,SUBE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_KASAFIS.BIRIM_REF), HESAPADI=(SELECT HESAP_ADI FROM WELVIREX_" & FIRMA_REF & "_KASAHESAP WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_KASAFIS.HESAP_REF), FIS_ACIKLAMA,ONAY_DURUMU,GIRIS_TUTARI,CIKIS_TUTARI FROM WELVIREX_" & FIRMA_REF & "_KASAFIS WHERE (ACTIVE=1 AND ONAY_DURUMU=1) ORDER BY CONVERT(VARCHAR,TARIH, 112) DESC"
            End If
            If FIS_DURUMU.Text = "RED EDİLENLER" Then
                SendCommand = "SELECT REF_KODU,TARIH,FIS_TIPI,SUBE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_KASAFIS.BIRIM_REF), HESAPADI=(SELECT HESAP_ADI FROM WELVIREX_" & FIRMA_REF & "_KASAHESAP WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_KASAFIS.HESAP_REF), FIS_ACIKLAMA,ONAY_DURUMU,GIRIS_TUTARI,CIKIS_TUTARI FROM WELVIREX_" & FIRMA_REF & "_KASAFIS WHERE (ACTIVE=0 AND ONAY_DURUMU=0)  ORDER BY CONVERT(VARCHAR,TARIH, 112) DESC"
            End If
            Datalar = Service.ReadData(SendCommand, SaveCommand)

            DataGridView1.DataSource = Datalar.Tables(0)

            Call GridSetings()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub
    Sub GridSetings()
        ' A missing column name raises an error that is skipped, so the remaining formatting lines
        ' still run.
        On Error Resume Next
        KARGO_SEC.Visible = True
        DataGridView1.Columns("REF_KODU").Visible = False
        DataGridView1.Columns("SECIM").Visible = True
        ' Read-only keeps direct editing from changing the mark. Toggling is done only in
        ' DataGridView1_CellClick.
        DataGridView1.Columns("SECIM").ReadOnly = True
        DataGridView1.Columns("TARIH").HeaderText = "TARİH"
        DataGridView1.Columns("FIS_TIPI").HeaderText = "FİŞ TİPİ"
        DataGridView1.Columns("SUBE_ADI").HeaderText = "ŞUBE ADI"
        DataGridView1.Columns("HESAPADI").HeaderText = "HESAP ADI"
        DataGridView1.Columns("FIS_ACIKLAMA").HeaderText = "AÇIKLAMA"
        DataGridView1.Columns("ONAY_DURUMU").HeaderText = "ONAY"

        DataGridView1.Columns("GIRIS_TUTARI").HeaderText = "GİRİŞ TUTARI"
        DataGridView1.Columns("CIKIS_TUTARI").HeaderText = "ÇIKIŞ TUTARI"

        DataGridView1.Columns("TARIH").Width = 65
        DataGridView1.Columns("FIS_TIPI").Width = 90
        DataGridView1.Columns("SUBE_ADI").Width = 100
        DataGridView1.Columns("HESAPADI").Width = 280
        DataGridView1.Columns("FIS_ACIKLAMA").Width = 280
        DataGridView1.Columns("ONAY_DURUMU").Width = 40
        DataGridView1.Columns("GIRIS_TUTARI").Width = 90
        DataGridView1.Columns("CIKIS_TUTARI").Width = 90


        DataGridView1.Columns("GIRIS_TUTARI").HeaderText = "GİRİŞ TUTARI"
        DataGridView1.Columns("CIKIS_TUTARI").HeaderText = "ÇIKIŞ TUTARI"

        ' "n2" shows two decimals with group separators, so 1234.5 appears as 1,234.50 in a
        ' culture that uses comma grouping.
        DataGridView1.Columns("GIRIS_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("GIRIS_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


        DataGridView1.Columns("CIKIS_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("CIKIS_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub


    Private Sub KARGO_SEC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KARGO_SEC.CheckedChanged
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' The mark is stored as the text "True" or "False". The late-bound "= True" tests in
            ' Button3 and CellClick convert it back to a Boolean.
            row.Cells("SECIM").Value = KARGO_SEC.Checked.ToString
        Next

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            If DataGridView1.Rows.Count >= 1 Then Else MsgBox("İŞLEM YAPILACAK BİLGİ BULUNAMADI", MsgBoxStyle.Critical, "WELVIREX YAZILIM") : Exit Sub
            ' Acting only on the pending list guarantees that every marked row starts as ACTIVE=1,
            ' ONAY_DURUMU=0.
            If FIS_DURUMU.Text = "ONAY BEKLEYEN" Then Else MsgBox("ONAYLAMA / RET ETME İŞLEMİ GERÇEKLEŞTİRİLMİYOR. LÜTFEN LİSTELEME TİPİNİ DOĞRU SEÇİNİ", MsgBoxStyle.Critical, "WELVIREX YAZILIM") : Exit Sub

            If ISLEM_TIPI.Text = "RED ET" Then
                Seciminiz = MsgBox("SEÇİLEN KASA FİŞİ RED ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
                ' 6 is the Yes result of a YesNo message box, so No does nothing.
                If Seciminiz = 6 Then
                    Dim row As DataGridViewRow
                    For Each row In DataGridView1.Rows
                        If row.Cells("SECIM").Value = True Then
                            ' Rejecting writes ACTIVE=0, ONAY_DURUMU=0, which moves the voucher
                            ' into the "RED EDİLENLER" list and stores the current user in
                            ' ONAYLAYAN. Each row is a separate call, so an exception partway
                            ' leaves the earlier rows updated and jumps to the Catch.
                            Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_KASAFIS SET ONAY_DURUMU=0,ACTIVE=0,ONAYLAYAN=▓" & USER_REF & "▓" & " WHERE REF_KODU=▓" & row.Cells("REF_KODU").Value & "▓", SaveCommand)
                        End If
                    Next
                    ' Unchecking fires KARGO_SEC_CheckedChanged, but only if the box was checked,
                    ' and that clears every mark before the pending list reloads without the
                    ' processed rows.
                    KARGO_SEC.Checked = False
                    Call KasaFisListesi()
                    MsgBox("RED ETME İŞLEMİ GERÇEKLEŞTİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

                End If
            End If


            If ISLEM_TIPI.Text = "ONAYLA" Then
                Seciminiz = MsgBox("SEÇİLEN KASA FİŞİ ONAYLAMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
                If Seciminiz = 6 Then
                    Dim row As DataGridViewRow
                    For Each row In DataGridView1.Rows
                        If row.Cells("SECIM").Value = True Then
                            ' Approval writes ACTIVE=1, ONAY_DURUMU=1, so the voucher leaves the
                            ' pending list and appears under "ONAYLI".
                            Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_KASAFIS SET ONAY_DURUMU=1,ACTIVE=1,ONAYLAYAN=▓" & USER_REF & "▓" & " WHERE REF_KODU=▓" & row.Cells("REF_KODU").Value & "▓", SaveCommand)
                        End If
                    Next
                    KARGO_SEC.Checked = False
                    Call KasaFisListesi()
                    MsgBox("ONAYLAMA İŞLEMİ GERÇEKLEŞTİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub


    ''' <summary>
    ''' Changing the status clears marks and empties the grid. The new status takes effect only when
    ''' the search button reloads the list, so Button3 sees an empty grid until then.
    ''' </summary>
    Private Sub FIS_DURUMU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FIS_DURUMU.Click
        Try
            For Each row As DataGridViewRow In DataGridView1.Rows
                row.Cells("SECIM").Value = False
            Next
            KARGO_SEC.Checked = False
            Call Temizleme()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try


    End Sub
    Sub Temizleme()
        Try
            KARGO_SEC.Visible = False
            ' Columns added in the designer, such as SECIM, stay in the grid after unbinding, so
            ' they are hidden here and shown again by GridSetings.
            For clmncntr As Integer = 0 To DataGridView1.Columns.Count - 1
                DataGridView1.Columns(clmncntr).Visible = False
            Next
            DataGridView1.DataSource = Nothing
            DataGridView1.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex >= 0 skips clicks on the header row. CurrentRow is used because clicking a cell
        ' makes its row current.
        If e.ColumnIndex = DataGridView1.Columns("SECIM").Index AndAlso e.RowIndex >= 0 Then
            If DataGridView1.CurrentRow.Cells("SECIM").Value = True Then
                DataGridView1.CurrentRow.Cells("SECIM").Value = False
            Else
                DataGridView1.CurrentRow.Cells("SECIM").Value = True
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
