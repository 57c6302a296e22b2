Imports System.Data.OleDb
Partial Public Class FaturaGirisi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the barcode range from the two boxes into BARKOD_BASLAM and BARKOD_BITTIS, then runs
    ''' FaturaBilgiAl and BarkodYaz in that order. The button stays disabled and a red notice shows
    ''' while this runs.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Button5.Enabled = False
        Ustyazi.ForeColor = Color.Red
        Ustyazi.Text = "BARKOD YAZDIRILIYOR LUTFEN BEKLEYİNİZ."
        BARKOD_BASLAM = BARKODBASLAM.Text
        BARKOD_BITTIS = BARKODBITTIS.Text
        FaturaBilgiAl()
        BarkodYaz()
        GroupBox2.Visible = False
        Duzeltme_Paneli.Visible = False
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        'RAKAMI GRİD FORMATA UYARLAMAK İÇİN KULLANIYORUM
        If DataGridView1.Columns(e.ColumnIndex).Name = "FATURA_TUTARI" Then
            ' {0:n} gives thousand grouping and two decimals in the current culture, while other
            ' columns keep their default display.
            e.Value = String.Format("{0:n}", e.Value)
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)
        Shell("C:\Windows\system32\calc.exe", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' Counts this unit's active, unapproved invoices dated up to yesterday into ONAYSIZ_KAYIT. The
    ''' date box is reset to today first, so the upper bound is the day before. On a failed query
    ''' the count is set to 1, so saving is refused rather than allowed.
    ''' </summary>
    Sub OnayKontrol()
        ATF_TARIH.Text = BU_GUN
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE ACTIVE=1 AND ONAY_DURUMU=0 AND BIRIM_REF=▓" & SECILEN_BIRIMREF & "▓ AND (CONVERT(VARCHAR,ATF_TARIH, 112) BETWEEN ▓20000101▓ AND ▓" & DateSorgu(ATF_TARIH.Value.AddDays(-1)) & "▓)", _
                                  SaveCommand)
            ONAYSIZ_KAYIT = Datalar.Tables(0).Rows.Count
        Catch ex As Exception
            ONAYSIZ_KAYIT = 1
            MsgBox(ex.Message, vbCritical, "WELVIREX YAZILIM")
        End Try
    End Sub
    ''' <summary>
    ''' Both states reload the unit details. Ticking sets the invoice type to TEKLI, and clearing
    ''' empties the invoice series, number and type.
    ''' </summary>
    Private Sub FATURA_DURUMU_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FATURA_DURUMU.CheckedChanged
        Select Case FATURA_DURUMU.Checked
            Case True
                BirimBilgileriniAl()
                FATURA_TIPI = "TEKLI"
        End Select
        Select Case FATURA_DURUMU.Checked
            Case False
                BirimBilgileriniAl()
                FATURA_SERI.Text = ""
                FATURA_NO.Text = ""
                FATURA_TIPI = ""
        End Select
    End Sub

    ''' <summary>
    ''' Saves only after these gates, in order: OnayKontrol runs, the unit must be a branch office,
    ''' no earlier-day invoice may be unapproved, and the user must confirm. Amount and pieces must
    ''' then be above zero, which Val gives as 0 for empty text, and both names and both units must
    ''' be filled. After saving, each party's fields are cleared unless its keep box is ticked.
    ''' </summary>
    Private Sub Button_Kaydetme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Kaydetme.Click

        OnayKontrol()

        If SECILEN_BIRIMTIP = "ŞUBE MÜDÜRLÜĞÜ" Then

        Else
            MsgBox("SEÇİLEN BİRİM FATURA DÜZENLEME YETKİSİ YOK", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If


        If ONAYSIZ_KAYIT >= 1 Then
            MsgBox("ÖNCEKİ GÜNE AİT ONAYLANMAMIŞ FATURA OLDUĞUNDAN DOLAYI FATURA DÜZENLEYEMESİNİZ", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        Else
            Seciminiz = MsgBox("FATURA KAYIT ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
            If Seciminiz = DialogResult.Yes Then
                If Val(FATURA_TUTARI.Text) <= 0 Or Val(PARCA_ADET.Text) <= 0 Or Len(GN_UNVANI.Text) <= 0 Or Len(AL_UNVANI.Text) <= 0 Or Len(CIKIS_BIRIM.Text) <= 0 Or Len(VARIS_BIRIM.Text) <= 0 Then
                    MsgBox("GİRİLEN BİLGİLERDE EKSİKLİK VAR. LÜTFEN KONTROL EDİNİZ.", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                Else
                    FaturaKaydet()
                    If GN_SABIT.Checked Then

                    Else
                        GonTemizle()
                    End If
                    If AL_SABIT.Checked Then

                    Else
                        AliciTemizle()
                    End If

                End If
            End If
        End If

    End Sub

    Private Sub Button_Temizleme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Temizleme.Click
        AliciTemizle()
        GonTemizle()
    End Sub

    ''' <summary>
    ''' Opens the correction panel and lists this unit's active, unapproved invoices whose receiver
    ''' or sender name is matched against the receiver name box text. Both LIKE tests use that same
    ''' box.
    ''' </summary>
    Private Sub Button_Listeleme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Listeleme.Click

        Duzeltme_Paneli.Visible = True
        GroupBox2.Visible = False
        Duzeltme_Paneli.Height = 455
        Yapilacak_Islem.SelectedIndex = 0

        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,FATURA_DURUMU,PARCA_ADET,BIRIM_REF,ATF_NUMARA=ATF_SERI+ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,GN_UNVANI,AL_UNVANI,AL_ILCE,AL_IL,ATF_TARIH,FATURA_TUTARI FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE (ONAY_DURUMU=0 AND ACTIVE=1) AND (AL_UNVANI LIKE " & SqlMetin("░" & AL_UNVANI.Text & "░") & " OR GN_UNVANI LIKE " & SqlMetin("░" & AL_UNVANI.Text & "░") & ") AND BIRIM_REF=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
            DataGridView1.DataSource = Datalar.Tables(0)
            GridSetingsD()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub
End Class
