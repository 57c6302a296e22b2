''' <summary>
''' Lets a user record delivery details for cargo records bound for the unit in SECILEN_BIRIMREF.
''' DevirListesi lists approved, active, undelivered records, optionally filtered by the search box.
''' Picking a row copies its values into the detail fields, stores its REF_KODU in GECICI_REF and
''' loads its movement history through KargoHareket. IslemBaslat validates the entry and writes it
''' back, keyed by GECICI_REF, then clears the form and re-lists. GECICI_REF links selection,
''' history and save, and Temizle resets it, so a save needs a fresh row selection after every
''' clear.
''' </summary>
Public Class TeslimatGirisleri

    ''' <summary>
    ''' Binding the list grid in DevirListesi can raise CurrentCellChanged, which may refill the
    ''' detail fields from the first row after this clear.
    ''' </summary>
    Private Sub TeslimatGirisleri_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Temizle()

        TESLIM_TARIHI.Text = BU_GUN
        TESLIM_SAAT.Text = BU_SAAT

        DevirListesi()

    End Sub
    Dim VARIS_REFKODU As String

    ''' <summary>
    ''' Only rows with ONAY_DURUMU=1, TESLIM_DURUMU=0 and ACTIVE=1 whose VARIS_BIRIM is
    ''' SECILEN_BIRIMREF are returned, so a record saved as delivered leaves this list. Table names
    ''' are built from FIRMA_REF, and subqueries turn unit, route, firm and user references into
    ''' names.
    ''' </summary>
    Sub DevirListesi()
        Try

            ' Series and number are joined for display, and TESLIM_SAAT becomes an hh:mm string,
            ' e.g. 14:30:45 goes through TIME(0) and CHAR(5) to "14:30". The search text is
            ' matched with LIKE against both AL_UNVANI and ATF_NO.
            SendCommand = "SELECT ATF_TARIH,ATF_NUMARA=ATF_SERI+ATF_NO,REF_KODU,ATF_SERI,ATF_NO,FAT_NUMARA=FATURA_SERI+FATURA_NO,FATURA_SERI,FATURA_NO,TESLIM_DURUMU,TESLIM_ALAN,TC_KIMLIK,DEVIR_NEDENI,TESLIM_TARIHI,CONVERT(CHAR(5),CONVERT(TIME(0),TESLIM_SAAT)) TESLIM_SAAT,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_DURUMU,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,TUTAR_YAZIYLA,CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF), " & _
                " VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM)," & _
                "AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF)," & _
                "BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF)," & _
                "HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF)," & _
                "FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF)," & _
                "KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF)" & _
                "FROM WELVIREX_" & FIRMA_REF & "_ATFLER " & _
                   "WHERE (ONAY_DURUMU=1 AND TESLIM_DURUMU=0 AND ACTIVE=1) AND VARIS_BIRIM=▓" & SECILEN_BIRIMREF & "▓ " & _
                   "AND (AL_UNVANI LIKE " & SqlMetin("░" & Sorgulama.Text & "░") & " OR ATF_NO LIKE " & SqlMetin("░" & Sorgulama.Text & "░") & ")"

            ' The grid reads Tables(0), so a result with no table throws here and the catch shows
            ' the message.
            Datalar.Tables.Clear()
            Datalar = Service.ReadData(SendCommand, SaveCommand)
            FATURA_SAYISI.Text = Datalar.Tables(0).Rows.Count
            DataGridView1.DataSource = Datalar.Tables(0)

            ' The query returns dozens of columns; all are hidden first so that GridSetings can
            ' show just the six list columns.
            For s As Integer = 0 To DataGridView1.Columns.Count - 1
                DataGridView1.Columns(s).Visible = False
            Next

            GridSetings()
            ' The box is cleared after each listing, so the next refresh after a save runs with an
            ' empty search term.
            Sorgulama.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

    Sub GridSetings()
        ' A column name missing from the result skips that line instead of stopping the setup.
        On Error Resume Next

        DataGridView1.Columns("ATF_TARIH").Visible = True
        DataGridView1.Columns("FAT_NUMARA").Visible = True
        DataGridView1.Columns("ATF_NUMARA").Visible = True
        DataGridView1.Columns("GN_UNVANI").Visible = True
        DataGridView1.Columns("AL_UNVANI").Visible = True
        DataGridView1.Columns("FATURA_TUTARI").Visible = True

        DataGridView1.Columns("FAT_NUMARA").HeaderText = "FATURA NO"
        DataGridView1.Columns("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView1.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView1.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView1.Columns("FATURA_TUTARI").HeaderText = "FATURA TUTARI"

        DataGridView1.Columns("ATF_TARIH").Width = 75
        DataGridView1.Columns("FAT_NUMARA").Width = 75
        DataGridView1.Columns("ATF_NUMARA").Width = 75

        DataGridView1.Columns("GN_UNVANI").Width = 215
        DataGridView1.Columns("AL_UNVANI").Width = 215
        DataGridView1.Columns("FATURA_TUTARI").Width = 100
        ' "n2" shows two decimals with group separators, e.g. 1234.5 as 1,234.50 under the current
        ' culture.
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    ''' <summary>
    ''' Emptying GECICI_REF makes Val return 0, so IslemBaslat refuses a save until a row is
    ''' selected again.
    ''' </summary>
    Sub Temizle()

        GECICI_REF = ""
        KARGO_TIPI.Text = "" : ODEME_TIPI.Text = ""
        ATF_SERI.Text = "" : ATF_NO.Text = ""
        FATURA_SERI.Text = "" : FATURA_NO.Text = ""
        AL_UNVANI.Text = "" : AL_ADRES.Text = ""
        AL_IL.Text = "" : AL_ILCE.Text = ""
        AL_VERGID.Text = "" : AL_VERGIN.Text = ""
        VARIS_BIRIM.Text = "" : CIKIS_BIRIM.Text = ""
        PARCA_ADET.Text = "" : KARGO_HACMI.Text = ""
        TASIMA_TUTARI.Text = "" : ISKONTO_TUTARI.Text = ""
        KDV_TUTARI.Text = "" : FATURA_TUTARI.Text = ""
        ATF_TARIH.Text = "" : VADE_TARIHI.Text = ""
        GN_UNVANI.Text = "" : GN_ADRES.Text = ""
        GN_IL.Text = "" : GN_ILCE.Text = ""
        GN_VERGID.Text = "" : GN_VERGIN.Text = ""

        TESLIM_ALAN.Text = ""
        TESLIM_TARIHI.Text = ""
        TC_KIMLIK.Text = ""
        ' If the box was checked, this raises CheckedChanged, which writes "00:00:00" into
        ' TESLIM_SAAT; the lines below then restore the current date and time.
        TESLIM_DURUMU.Checked = False
        DEVIR_NEDENI.Text = ""

        TESLIM_TARIHI.Text = BU_GUN
        TESLIM_SAAT.Text = BU_SAAT

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        HareketPanel.Visible = False
    End Sub
    ''' <summary>
    ''' Reads the movement rows of the record in GECICI_REF, ordered by REF_KODU ascending. It also
    ''' resolves the departure and arrival unit names and the arrival unit's phone.
    ''' </summary>
    Sub KargoHareket()

        Try

            SendCommand = "SELECT TARIH,ISLEM_TIPI SEFER_TIPI,KISA_ACIKLAMA," & _
            "CIKIS_MERKEZI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.CIKIS_BIRIM)," & _
            "VARIS_MERKEZI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM)," & _
            " TELEFON=(SELECT TEL_NO FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_SEFERDTY.VARIS_BIRIM) " & _
            " FROM WELVIREX_" & FIRMA_REF & "_SEFERDTY WHERE ATF_REF=▓" & GECICI_REF & "▓ " & _
            "ORDER BY REF_KODU ASC"

            Datalar2.Tables.Clear()
            Datalar2 = Service.ReadData(SendCommand, SaveCommand)
            DataGridView2.DataSource = Datalar2.Tables(0)
            HGidSetings()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

    Sub HGidSetings()
        ' As in GridSetings, a missing column only skips its line.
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
    ''' <summary>
    ''' Re-lists with whatever is currently typed in the search box.
    ''' </summary>
    Private Sub AramaButtonu_Click(sender As Object, e As EventArgs) Handles AramaButtonu.Click
        DevirListesi()
    End Sub


    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        IslemBaslat()

    End Sub
    ''' <summary>
    ''' Steps run in order: default reason, selection check, completeness check, clearing for
    ''' undelivered, update, then refresh.
    ''' </summary>
    Sub IslemBaslat()
        Try

            ' Because a checked delivery with a blank reason gets "NORMAL TESLİMAT" here, the
            ' check below only rejects a checked entry for TESLIM_ALAN. A one-character value such
            ' as "A" has Len 1 and counts as missing.
            If TESLIM_DURUMU.Checked And Len(DEVIR_NEDENI.Text) <= 1 Then
                DEVIR_NEDENI.Text = "NORMAL TESLİMAT"
            End If
            ' An empty or non-numeric GECICI_REF gives Val 0, meaning no row is selected.
            If Val(GECICI_REF) <= 0 Then
                MsgBox("TESLİMAT BİLGİLERİ GİRİLECEK HERHANGİ BİR KARGO SEÇİLMEDİ", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                Exit Sub
            End If
            If (Len(TESLIM_ALAN.Text) <= 1 Or Len(DEVIR_NEDENI.Text) <= 1) And TESLIM_DURUMU.Checked Then
                MsgBox("GİRİLEN TESLİMAT BİLGİLERİNDE EKSİKLİK VAR. KONTROL EDİNİZ.", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                Exit Sub
            End If

            ' For an undelivered record, the receiver name and identity number are blanked so the
            ' update stores empty values.
            If TESLIM_DURUMU.Checked = False Then
                TESLIM_ALAN.Text = ""
                TC_KIMLIK.Text = ""
            End If

            ' Mid keeps the first 10 characters of the date and the first 5 of the time, e.g.
            ' "14:30:45" becomes "14:30". The Boolean Checked value is concatenated as its string
            ' form. ZIMMET_BIRIM is set to the current unit.
            Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ATFLER SET TESLIM_DURUMU=▓" & TESLIM_DURUMU.Checked & _
                             "▓,TESLIM_TARIHI=▓" & Mid(TESLIM_TARIHI.Text, 1, 10) & _
                             "▓,TESLIM_SAAT=▓" & Mid(TESLIM_SAAT.Text, 1, 5) & _
                             "▓,TESLIM_ALAN=" & SqlMetin(TESLIM_ALAN.Text) & ",TC_KIMLIK=" & SqlMetin(TC_KIMLIK.Text) & _
                             ",DEVIR_NEDENI=" & SqlMetin(DEVIR_NEDENI.Text) & ",ZIMMET_BIRIM=▓" & SECILEN_BIRIMREF & "▓ " & _
                             "WHERE REF_KODU=▓" & GECICI_REF & "▓", SaveCommand)

            ' After the clear, re-listing drops a record saved as delivered, while an undelivered
            ' one stays listed.
            Temizle()
            DevirListesi()

            ' Shown only if both the update and the refresh succeed; an exception from either goes
            ' to the catch.
            MsgBox("KARGO TESLİM BİLSİ KAYIT EDİLDİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The history grid in this panel is refilled on every row change whether or not the panel
        ' is shown.
        HareketPanel.Visible = True
    End Sub


    Private Sub DataGridView1_CurrentCellChanged(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellChanged
        ' With no current row, or a DBNull cell that cannot go into Text, the failing lines are
        ' skipped and those fields keep Temizle's blanks. GECICI_REF then stays empty, and
        ' KargoHareket still runs.
        On Error Resume Next

        Temizle()

        GECICI_REF = DataGridView1.CurrentRow.Cells("REF_KODU").Value
        KARGO_TIPI.Text = DataGridView1.CurrentRow.Cells("KARGO_TIPI").Value
        ODEME_TIPI.Text = DataGridView1.CurrentRow.Cells("ODEME_TIPI").Value
        ATF_SERI.Text = DataGridView1.CurrentRow.Cells("ATF_SERI").Value
        ATF_NO.Text = DataGridView1.CurrentRow.Cells("ATF_NO").Value
        FATURA_SERI.Text = DataGridView1.CurrentRow.Cells("FATURA_SERI").Value
        FATURA_NO.Text = DataGridView1.CurrentRow.Cells("FATURA_NO").Value
        AL_UNVANI.Text = DataGridView1.CurrentRow.Cells("AL_UNVANI").Value
        AL_ADRES.Text = DataGridView1.CurrentRow.Cells("AL_ADRES").Value
        AL_IL.Text = DataGridView1.CurrentRow.Cells("AL_IL").Value
        AL_ILCE.Text = DataGridView1.CurrentRow.Cells("AL_ILCE").Value
        AL_VERGID.Text = DataGridView1.CurrentRow.Cells("AL_VERGID").Value
        AL_VERGIN.Text = DataGridView1.CurrentRow.Cells("AL_VERGIN").Value
        VARIS_BIRIM.Text = DataGridView1.CurrentRow.Cells("VARIS_SUBE").Value
        CIKIS_BIRIM.Text = DataGridView1.CurrentRow.Cells("CIKIS_SUBE").Value
        PARCA_ADET.Text = DataGridView1.CurrentRow.Cells("PARCA_ADET").Value
        KARGO_HACMI.Text = DataGridView1.CurrentRow.Cells("KARGO_HACMI").Value
        TASIMA_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("TASIMA_TUTARI").Value, "#,##0.00")
        ISKONTO_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("ISKONTO_TUTARI").Value, "#,##0.00")
        KDV_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("KDV_TUTARI").Value, "#,##0.00")
        FATURA_TUTARI.Text = Format(DataGridView1.CurrentRow.Cells("FATURA_TUTARI").Value, "#,##0.00")
        ATF_TARIH.Text = DataGridView1.CurrentRow.Cells("ATF_TARIH").Value
        VADE_TARIHI.Text = DataGridView1.CurrentRow.Cells("VADE_TARIHI").Value
        GN_UNVANI.Text = DataGridView1.CurrentRow.Cells("GN_UNVANI").Value
        GN_ADRES.Text = DataGridView1.CurrentRow.Cells("GN_ADRES").Value
        GN_IL.Text = DataGridView1.CurrentRow.Cells("GN_IL").Value
        GN_ILCE.Text = DataGridView1.CurrentRow.Cells("GN_ILCE").Value
        GN_VERGID.Text = DataGridView1.CurrentRow.Cells("GN_VERGID").Value
        GN_VERGIN.Text = DataGridView1.CurrentRow.Cells("GN_VERGIN").Value
        TESLIM_TARIHI.Text = Mid(DataGridView1.CurrentRow.Cells("TESLIM_TARIHI").Value, 1, 10)
        ' The query already trims the time to 5 characters, so this normally yields "14:30" rather
        ' than eight characters.
        TESLIM_SAAT.Text = Mid(DataGridView1.CurrentRow.Cells("TESLIM_SAAT").Value, 1, 8)
        TESLIM_ALAN.Text = DataGridView1.CurrentRow.Cells("TESLIM_ALAN").Value
        TC_KIMLIK.Text = DataGridView1.CurrentRow.Cells("TC_KIMLIK").Value
        ' Listed rows all have TESLIM_DURUMU=0, so this normally leaves the box False and fires no
        ' CheckedChanged that would overwrite the date and time above.
        TESLIM_DURUMU.Checked = DataGridView1.CurrentRow.Cells("TESLIM_DURUMU").Value
        DEVIR_NEDENI.Text = DataGridView1.CurrentRow.Cells("DEVIR_NEDENI").Value
        KargoHareket()
    End Sub

    ''' <summary>
    ''' Each toggle overwrites manual date and time edits. Checking stamps the current date and
    ''' time; unchecking keeps today's date with the time "00:00:00".
    ''' </summary>
    Private Sub TESLIM_DURUMU_CheckedChanged(sender As Object, e As EventArgs) Handles TESLIM_DURUMU.CheckedChanged
        On Error Resume Next
        If TESLIM_DURUMU.Checked Then TESLIM_SAAT.Text = BU_SAAT
        If TESLIM_DURUMU.Checked Then TESLIM_TARIHI.Text = BU_GUN
        If TESLIM_DURUMU.Checked = False Then TESLIM_SAAT.Text = "00:00:00"
        If TESLIM_DURUMU.Checked = False Then TESLIM_TARIHI.Text = BU_GUN
    End Sub

    ''' <summary>
    ''' Follows the same sequence as form load, but applies any search text already typed.
    ''' </summary>
    Private Sub Yenile_Click(sender As Object, e As EventArgs) Handles Yenile.Click
        Temizle()

        TESLIM_TARIHI.Text = BU_GUN
        TESLIM_SAAT.Text = BU_SAAT

        DevirListesi()
    End Sub
End Class
