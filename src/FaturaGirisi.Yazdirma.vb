Imports System.IO.Ports
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class FaturaGirisi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints one label per parcel on the serial label printer for each row in SonFaturaSet,
    ''' numbered from BARKOD_BASLAM to BARKOD_BITTIS. The port is opened once, reused for every
    ''' label and closed at the end or on error.
    ''' </summary>
    Sub BarkodYaz()
        ' Any setting other than "EVET" returns at once, without touching the port or the header.
        If BARKOD_YAZDIMAD = "EVET" Then
        Else
            Exit Sub
        End If

        Ustyazi.ForeColor = Color.Red
        Ustyazi.Text = "BARKOD YAZDIRILIYOR LUTFEN BEKLEYİNİZ."
        Try
            ' If the port in BARKOD_PORTU cannot be opened, a message is shown and the method
            ' returns without printing.
            SerialPort1.PortName = BARKOD_PORTU
            SerialPort1.Open() 'seri portu açıyoruz
        Catch ex As Exception

            MsgBox("BARKOD YAZICI KAPALI veya SERİALPORT HATALI", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Ustyazi.ForeColor = Color.Black
            Ustyazi.Text = "PERAKENDE FATURA GİRİŞİ"
            Exit Sub
        End Try
        Try
            For Each satir As DataRow In SonFaturaSet.Tables(0).Rows
                ' A zero or negative range means "all parcels". For example, with the reset values
                ' 0 and 0 and PARCA_ADET 3, labels 1, 2 and 3 are printed.
                If BARKOD_BASLAM <= 0 Then
                    BARKOD_BASLAM = 1
                End If
                If BARKOD_BITTIS <= 0 Then
                    BARKOD_BITTIS = satir("PARCA_ADET")
                End If
                ' Cash payments are marked "P-O". Every other payment type is marked "U-A".
                If satir("ODEME_TIPI").ToString = "PEŞİN ÖDEME" Then
                    ODEME_UAPO = "P-O"
                Else
                    ODEME_UAPO = "U-A"
                End If
                Dim sayac As Integer = 0
                Bar_Goster.Visible = True
                ' The progress bar's bounds follow the label range, so Bar_Goster.Value = i always
                ' stays inside them.
                Bar_Goster.Minimum = BARKOD_BASLAM
                Bar_Goster.Maximum = BARKOD_BITTIS


                ' The bounds are inclusive: from 2 to 4 prints three labels.
                For i As Double = Val(BARKOD_BASLAM) To Val(BARKOD_BITTIS)
                    Bar_Goster.Value = i

                    ' The barcode content is the unit code followed by the record ref, the ATF
                    ' number and the parcel count, each padded by its TAMAMLA helper. The label
                    ' number is appended after it on the barcode command below.
                    BARKOD_ICERIK = BIRIMN_KODU & TAMAMLA6(RTrim(LTrim(satir("REF_KODU")))) & TAMAMLA10(RTrim(LTrim(satir("ATF_NO")))) & TAMAMLA10(RTrim(LTrim(satir("PARCA_ADET"))))
                    ' Each WriteLine sends one printer command ending with a carriage return. The
                    ' block from here to the closing command produces exactly one label. Its
                    ' header carries BASKI_HIZI and BASKI_SICAK, and the digit prefixes on the
                    ' following lines are sent unchanged.
                    SerialPort1.WriteLine(Chr(2) + "L" + Chr(2) + "P" & BASKI_HIZI & Chr(13))
                    SerialPort1.WriteLine("H" + BASKI_SICAK & Chr(13))
                    SerialPort1.WriteLine("YSWT" + Chr(13))
                    SerialPort1.WriteLine("D11" + Chr(13))
                    SerialPort1.WriteLine("4E4294000150115" & BARKOD_TIPI & Normal(BARKOD_ICERIK) & TAMAMLA4(RTrim(LTrim(Str(i)))) + Chr(13))
                    SerialPort1.WriteLine("421100000100118---------------------------------------------------------" + Chr(13))

                    ' Mid trims text to fit the label: the company name to 20 characters and the
                    ' sender title to 25.
                    SerialPort1.WriteLine("132100003550120" & Mid(Normal(FIRMA_ADI), 1, 20) & Chr(13))
                    SerialPort1.WriteLine("121100003140120GON : " & Mid(Normal(satir("GN_UNVANI").ToString), 1, 25) & " TEL : " & Normal(satir("GN_TEL").ToString) & Chr(13))
                    SerialPort1.WriteLine("130000002900120" & Normal(satir("CIKIS_SUBE").ToString) & Chr(13))
                    SerialPort1.WriteLine("121100002800120---------------------------------------------------------" + Chr(13))
                    SerialPort1.WriteLine("121000002600120ALICI : " + Chr(13))
                    SerialPort1.WriteLine("131100002600160" & Mid(Normal(satir("AL_UNVANI").ToString), 1, 25) + Chr(13))
                    ' The receiver address is split over two lines, characters 1 to 40 and 41 to
                    ' 80. A 95-character address loses its last 15 characters.
                    SerialPort1.WriteLine("121100002400120" & Mid(Normal(satir("AL_ADRES").ToString), 1, 40) & Chr(13))
                    SerialPort1.WriteLine("121100002250120" & Mid(Normal(satir("AL_ADRES").ToString), 41, 40) & " " & Normal(satir("AL_ILCE").ToString) & " / " & Normal(satir("AL_IL").ToString) & Chr(13))
                    SerialPort1.WriteLine("121180002050120ALICI TEL : " & LTrim(Normal(satir("AL_TEL").ToString)) + Chr(13))
                    SerialPort1.WriteLine("131100002000120" + Chr(13))
                    SerialPort1.WriteLine("121000001550120ATF NO : " & Chr(13))
                    SerialPort1.WriteLine("132400001350180" + Normal(satir("ATF_SERI").ToString) & TAMAMLA10(RTrim(LTrim(satir("ATF_NO")))) & Chr(13))
                    SerialPort1.WriteLine("121100001050120---------------------------------------------------------" + Chr(13))

                    SerialPort1.WriteLine("132200000700120" + Normal(satir("VARIS_SUBE").ToString) & Chr(13))
                    SerialPort1.WriteLine("132400000700260" + Chr(13))
                    ' The footer shows the first 10 characters of the ATF date, then the total
                    ' parcels over this label's number, the payment code and the volume followed
                    ' by "DESI".
                    SerialPort1.WriteLine("121180000500120" + Mid(Normal(satir("ATF_TARIH").ToString), 1, 10) & "  " & TAMAMLA4(Val(satir("PARCA_ADET").ToString)) & "/" & TAMAMLA4(RTrim(LTrim(Str(i)))) & "  " & ODEME_UAPO & "  " & Normal(satir("KARGO_HACMI").ToString) + " DESI" + Chr(13))

                    SerialPort1.WriteLine("132200000100120" + Normal(satir("HAT_ADI").ToString) & Chr(13))

                    SerialPort1.WriteLine(Chr(13) + "E" + Chr(2) & Chr(13))
                    sayac = sayac + 1
                    ' After every BARKOD_BEKLE labels the user is asked whether to continue. Yes
                    ' restarts the count. No leaves only the inner loop, so the outer loop moves
                    ' on to any next row.
                    If sayac = BARKOD_BEKLE Then
                        Seciminiz = MsgBox("BARKODLARIN DEVAMINI YAZDIRMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", vbYesNo, "WELVIREX YAZILIM") 'MşgBox penceresinden gelen değeri almak için
                        If Seciminiz = vbYes Then
                            sayac = 0
                        Else
                            Exit For
                        End If
                    End If
                    ' There is a one-second pause after each label. It runs on the form's thread,
                    ' so the window does not respond while labels print.
                    Threading.Thread.Sleep(1000)
                Next

            Next
            ' The range is reset on the success path, so the next call again defaults to the full
            ' parcel range.
            BARKOD_BASLAM = 0
            BARKOD_BITTIS = 0
            SerialPort1.Close()
            Ustyazi.ForeColor = Color.Black
            Ustyazi.Text = "PERAKENDE FATURA GİRİŞİ"
        Catch ex As Exception
            SerialPort1.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub
    ''' <summary>
    ''' Prints from the first table of SonFaturaSet using Crystal Reports. The invoice report goes
    ''' to FATURA_YAZICISI when FATURA_DURUMU is ticked, and the ATF report goes to ATF_YAZICISI
    ''' when ATF_DURUMU is ticked. Both can print in one call. Callers set the two boxes to choose
    ''' the output. The report paths are relative to the working directory.
    ''' </summary>
    Public Sub FaturaYaz()
        Try

            If FATURA_DURUMU.Checked = True Then
                RaporSource = New ReportDocument
                RaporSource.Load("Reports\FauraYazdirma.rpt")
                RaporSource.SetDataSource(SonFaturaSet.Tables(0))

                ' Looks for a printer paper named "FATURA" and reads its private "kind" field by
                ' reflection to get the raw driver number. That number is then cast to Crystal's
                ' PaperSize. If nothing matches, rawKind keeps whatever value it last held.
                doctoprint.PrinterSettings.PrinterName = FATURA_YAZICISI
                If doctoprint.PrinterSettings.IsValid Then ' paper sizes exist only on an installed printer
                For i As Integer = 0 To (doctoprint.PrinterSettings.PaperSizes.Count - 1)
                    If doctoprint.PrinterSettings.PaperSizes(i).PaperName = "FATURA" Then
                        rawKind = doctoprint.PrinterSettings.PaperSizes(i).GetType().GetField("kind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).GetValue(doctoprint.PrinterSettings.PaperSizes(i))
                        Exit For
                    End If
                Next
                End If
                RaporSource.PrintOptions.PaperSize = CType(rawKind, CrystalDecisions.Shared.PaperSize)
                ' Arguments: one copy, not collated, pages 1 to 1, so only the first page is
                ' printed.
                RaporSource.PrintToPrinter(1, False, 1, 1)
            End If

            ' Same paper lookup as for the invoice, but using the paper named "ATF" on the ATF
            ' printer.
            If ATF_DURUMU.Checked = True Then
                RaporSource = New ReportDocument
                RaporSource.Load("Reports\AtfYazdirma.rpt")
                RaporSource.SetDataSource(SonFaturaSet.Tables(0))

                doctoprint.PrinterSettings.PrinterName = ATF_YAZICISI
                If doctoprint.PrinterSettings.IsValid Then ' paper sizes exist only on an installed printer
                For i As Integer = 0 To (doctoprint.PrinterSettings.PaperSizes.Count - 1)
                    If doctoprint.PrinterSettings.PaperSizes(i).PaperName = "ATF" Then
                        rawKind = doctoprint.PrinterSettings.PaperSizes(i).GetType().GetField("kind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).GetValue(doctoprint.PrinterSettings.PaperSizes(i))
                        Exit For
                    End If
                Next
                End If
                RaporSource.PrintOptions.PaperSize = CType(rawKind, CrystalDecisions.Shared.PaperSize)
                RaporSource.PrintToPrinter(1, False, 1, 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try

    End Sub

    ''' <summary>
    ''' Hides REF_KODU, BIRIM_REF, PARCA_ADET and FATURA_DURUMU while keeping them in the grid,
    ''' because DataGridView1_CellClick reads them. It also renames, sizes and formats the visible
    ''' columns. Under On Error Resume Next, a missing column skips only its own line and the rest
    ''' still apply.
    ''' </summary>
    Sub GridSetingsD()
        On Error Resume Next
        DataGridView1.Columns("FATURA_DURUMU").Visible = False
        DataGridView1.Columns("REF_KODU").Visible = False
        DataGridView1.Columns("BIRIM_REF").Visible = False
        DataGridView1.Columns("PARCA_ADET").Visible = False
        DataGridView1.Columns("ATF_NUMARA").HeaderText = "ATF NO"
        DataGridView1.Columns("FAT_NUMARA").HeaderText = "FATURA NO"
        DataGridView1.Columns("GN_UNVANI").HeaderText = "GÖNDERİCİ ÜNVANI"
        DataGridView1.Columns("AL_UNVANI").HeaderText = "ALICI ÜNVANI"
        DataGridView1.Columns("AL_ILCE").HeaderText = "İLÇE SEMT"
        DataGridView1.Columns("AL_IL").HeaderText = "ŞEHİR"
        DataGridView1.Columns("ATF_TARIH").HeaderText = "TARIH"
        DataGridView1.Columns("FATURA_TUTARI").HeaderText = "NET TUTARI"

        DataGridView1.Columns("ATF_NUMARA").Width = 80
        DataGridView1.Columns("FAT_NUMARA").Width = 80
        DataGridView1.Columns("GN_UNVANI").Width = 200
        DataGridView1.Columns("AL_UNVANI").Width = 200
        DataGridView1.Columns("AL_ILCE").Width = 100
        DataGridView1.Columns("AL_IL").Width = 100
        DataGridView1.Columns("ATF_TARIH").Width = 65
        DataGridView1.Columns("FATURA_TUTARI").Width = 80


        ' "n2" shows the net amount with two decimals and group separators, aligned right.
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Format = "n2"
        DataGridView1.Columns("FATURA_TUTARI").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    ''' <summary>
    ''' Carries out the action named in Yapilacak_Islem on the record picked in the grid. GECICI_REF
    ''' and FAT_DURUM are set by DataGridView1_CellClick, so a row must be clicked first. The
    ''' barcode range is zeroed before any branch runs.
    ''' </summary>
    Private Sub IslemDevam_Click(sender As Object, e As EventArgs) Handles IslemDevam.Click

        BARKOD_BASLAM = 0
        BARKOD_BITTIS = 0

        ' This only reveals the barcode controls. Printing is left to Button5.
        If Yapilacak_Islem.Text = "BARKOD BAS" Then
            Button5.Enabled = True
            GroupBox2.Visible = True
        End If
        If Yapilacak_Islem.Text = "FATURA YAZ" Then
            ' For a record that has no invoice yet, the UPDATE writes the series and number in the
            ' boxes after BirimBilgileriniAl, marks the record "TEKLI" and invoiced, and then
            ' NumaraEkle runs. The optional print reloads the record and ticks only the invoice
            ' box. Exit Sub runs whether or not the user agreed.
            If FAT_DURUM = False Then
                Seciminiz = MsgBox("SEÇİLEN ATF FATURALANDIRILMAMIŞ. FATURALANDIRMAK İSTER MİSİNİZ?", vbYesNo, "WELVIREX YAZILIM") 'MşgBox penceresinden gelen değeri almak için
                If Seciminiz = vbYes Then
                    Try
                        FATURA_DURUMU.Checked = True ' NumaraEkle advances the invoice number only while this is ticked
                        BirimBilgileriniAl()
                        Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ATFLER SET FATURA_SERI=" & SqlMetin(FATURA_SERI.Text.ToUpper) & ",FATURA_NO=" & SqlMetin(FATURA_NO.Text.ToUpper) & ",FATURA_TIPI=▓TEKLI▓,FATURA_DURUMU=▓1▓ WHERE REF_KODU=▓" & GECICI_REF & "▓", SaveCommand)
                        NumaraEkle()

                        Seciminiz = MsgBox("FATURALANDIRMA İŞLEMİ TAMAMLANDI. FATURAYI YAZDIRMAK İSTER MİSİNİZ?", vbYesNo, "WELVIREX YAZILIM") 'MşgBox penceresinden gelen değeri almak için
                        If Seciminiz = vbYes Then
                            FaturaBilgiAl()
                            FATURA_DURUMU.Checked = True
                            ATF_DURUMU.Checked = False
                            FaturaYaz()
                            Duzeltme_Paneli.Visible = False
                        End If
                        Duzeltme_Paneli.Visible = False

                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                    End Try

                End If
                Exit Sub
            Else
                ' For a record that is already invoiced, only a reprint of the invoice is offered.
                If FAT_DURUM = True Then
                    Seciminiz = MsgBox("FATURAYI TEKRAR YAZDIRMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", vbYesNo, "WELVIREX YAZILIM") 'MşgBox penceresinden gelen değeri almak için
                    If Seciminiz = vbYes Then
                        FaturaBilgiAl()
                        FATURA_DURUMU.Checked = True
                        ATF_DURUMU.Checked = False
                        FaturaYaz()
                        Duzeltme_Paneli.Visible = False
                    End If
                End If
            End If
        End If

        ' Reprints the ATF alone: the invoice box is unticked and the ATF box is ticked before
        ' FaturaYaz.
        If Yapilacak_Islem.Text = "ATF YAZ" Then
            Seciminiz = MsgBox("ATF TEKRAR YAZDIRMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", vbYesNo, "WELVIREX YAZILIM") 'MşgBox penceresinden gelen değeri almak için
            If Seciminiz = vbYes Then
                FaturaBilgiAl()
                FATURA_DURUMU.Checked = False
                ATF_DURUMU.Checked = True
                FaturaYaz()
                Duzeltme_Paneli.Visible = False
            End If
        End If
        ' Cancelling an invoice clears its series, number and type and sets FATURA_DURUMU to 0.
        ' The record stays active.
        If Yapilacak_Islem.Text = "FATURA İPTAL" Then
            FaturaBilgiAl()
            Seciminiz = MsgBox("FATURAYI İPTAL ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", vbYesNo, "WELVIREX YAZILIM") 'MşgBox penceresinden gelen değeri almak için
            If Seciminiz = vbYes Then
                Try
                    Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ATFLER SET FATURA_SERI=▓▓,FATURA_NO=▓▓,FATURA_TIPI=▓▓,FATURA_DURUMU=▓0▓ WHERE REF_KODU=▓" & GECICI_REF & "▓", SaveCommand)
                    MsgBox("FATURA İPTAL İŞLEMİ TAMAMLANDI", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
                    Duzeltme_Paneli.Visible = False
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                End Try

            End If
        End If

        ' Cancelling an ATF also sets ACTIVE to 0. A record that has been invoiced gets a stronger
        ' warning first, based on FAT_DURUM from the grid.
        If Yapilacak_Islem.Text = "ATF İPTAL" Then
            FaturaBilgiAl()
            If FAT_DURUM = True Then
                Seciminiz = MsgBox("ATF FATURALANDIRILMIŞ YİNEDE İPTAL ETMEK İSTER MİSİNİZ?", vbYesNo, "WELVIREX YAZILIM") 'MşgBox penceresinden gelen değeri almak için
            Else
                Seciminiz = MsgBox("ATF İPTAL ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", vbYesNo, "WELVIREX YAZILIM") 'MşgBox penceresinden gelen değeri almak için
            End If
            If Seciminiz = vbYes Then

                Try
                    Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ATFLER SET FATURA_SERI=▓▓,FATURA_NO=▓▓,FATURA_TIPI=▓▓,FATURA_DURUMU=▓0▓,ACTIVE=▓0▓ WHERE REF_KODU=▓" & GECICI_REF & "▓", SaveCommand)
                    MsgBox("ATF İPTAL İŞLEMİ TAMAMLANDI", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
                    Duzeltme_Paneli.Visible = False
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                End Try
            End If
        End If
    End Sub


    ''' <summary>
    ''' Closes both panels and shrinks the correction panel back to a height of 20.
    ''' </summary>
    Private Sub Duzeltme_Kapat_Click(sender As Object, e As EventArgs) Handles Duzeltme_Kapat.Click
        Duzeltme_Paneli.Visible = False
        GroupBox2.Visible = False
        Duzeltme_Paneli.Height = 20
    End Sub

    ''' <summary>
    ''' Stores the clicked record for IslemDevam_Click and defaults the barcode range to 1 through
    ''' its parcel count. The REF_KODU, PARCA_ADET and FATURA_DURUMU columns must exist even when
    ''' hidden.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        GECICI_REF = DataGridView1.CurrentRow.Cells("REF_KODU").Value
        BARKODBASLAM.Text = 1
        BARKODBITTIS.Text = DataGridView1.CurrentRow.Cells("PARCA_ADET").Value
        FAT_DURUM = DataGridView1.CurrentRow.Cells("FATURA_DURUMU").Value
    End Sub


    ''' <summary>
    ''' Uses the same SELECT as SonFatura but filters by GECICI_REF instead of unit and user. This
    ''' lets FaturaYaz and BarkodYaz work on the record picked in the grid through SonFaturaSet. Its
    ''' column list must stay in step with SonFatura because both feed the same reports.
    ''' </summary>
    Sub FaturaBilgiAl()
        SonFaturaSet.Tables.Clear()
        SendCommand = "SELECT TOP 1 BIRIM_ADRES=▓" & BIRIM_ADRESI & _
              "▓,REF_KODU,ATF_TARIH,ATF_SERI,ATF_NO,FATURA_SERI,FATURA_NO,GN_UNVANI,GN_ADRES,GN_ILCE,GN_IL,GN_EPOSTA,GN_TEL,GN_VERGID,GN_VERGIN,AL_UNVANI,AL_ADRES,AL_ILCE,AL_IL,AL_EPOSTA,AL_TEL,AL_VERGID,AL_VERGIN,IRSALIYE_TARIHI,IRSALIYE_NO,EMTIA_TIPI,KARGO_TIPI,ODEME_TIPI,VADE_TARIHI,PAKET_TIPI,PARCA_ADET,KARGO_HACMI,SIGORTA_ORAN,KDV_ORAN,ISKONTO_ORAN,TASIMA_TUTARI,SIGORTA_PRIMI,ISKONTO_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,TUTAR_YAZIYLA," & _
              "CIKIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BIRIM_REF), " & _
                " VARIS_SUBE=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.VARIS_BIRIM)," & _
                "AKTARMA_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.AKTARMA_REF)," & _
                 "BOLGE_ADI=(SELECT BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.BOLGE_REF)," & _
                  "HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.HAT_REF)," & _
              "FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.FIRMA_REF)," & _
              "KULLANICI_ADI=(SELECT ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_ATFLER.USER_REF)" & _
              "FROM WELVIREX_" & FIRMA_REF & "_ATFLER WHERE REF_KODU=▓" & GECICI_REF & "▓ ORDER BY REF_KODU DESC"
        SonFaturaSet = Service.ReadData(SendCommand, SaveCommand)
    End Sub
End Class
