Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' PERAKENDE FATURA GİRİŞİ (FaturaGirisi), on a branch unit of this class (its own numbers, barcode
''' settings and unapproved waybills) whose receivers in WBKENT/WBSEMT go to the seeded unit's hinterland.
''' </summary>
Public Class WaybillEntryTests

    ''' <summary>
    ''' Holds the REF_KODU of unit 906, set by the first OnUnit call and reused by every later test
    ''' in the class.
    ''' </summary>
    Private Shared unitRef As String
    ''' <summary>
    ''' The id of the current process makes the link path unique to this run; OnUnit stores it as
    ''' the unit's BARKOD_PORTU.
    ''' </summary>
    Private Shared ReadOnly port As String = "/tmp/wb" & Process.GetCurrentProcess().Id
    ''' <summary>
    ''' Every save asks this first, before any of its own checks run.
    ''' </summary>
    Private Const Confirm As String = "FATURA KAYIT ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?"

    <Fact>
    Public Sub KaydetFromTheMenuSavesTheWaybillAdvancesTheNumbersPrintsAndSendsOneLabelPerPiece()
        ' These are the ATF and invoice counters before the save, which the save must consume and
        ' then advance.
        Dim before = Numbers()
        Dim messages As List(Of String) = Nothing
        Dim varis As String = Nothing
        Dim printed, labels As String
        Using printer As New LabelPrinter()
            ' The save is reached as a user reaches it: the Ana_Menu tile opens
            ' HareketYonetimi_Menu, whose tile opens FaturaGirisi. Both arrive at the same
            ' onDialog and are told apart by type.
            printed = Printing(Sub() OnUnit(Sub()
                messages = Ui.Answering(DialogResult.Yes, Sub() MouseClick(Session.Forms.Ana_Menu.MenuLogo1),
                    Sub(f)
                        If TypeOf f Is HareketYonetimi_Menu Then
                            Session.Click(CType(f, HareketYonetimi_Menu).MenuLogo1)
                        ElseIf TypeOf f Is FaturaGirisi Then
                            Dim g = CType(f, FaturaGirisi)
                            Fill(g, "WAYBILL MENU ALICI", "2")
                            g.ODEME_TIPI.SelectedItem = "ÜCRET ALICIDAN"
                            g.ATF_DURUMU.Checked = True
                            ' VARIS_BIRIM is read before saving; it follows the WBKENT/WBSEMT
                            ' choice made in Fill.
                            varis = g.VARIS_BIRIM.Text
                            g.Button_Kaydetme.PerformClick()
                        End If
                    End Sub)
                ' Disposing the default instance on the forms' thread makes the next
                ' Session.Forms.FaturaGirisi a fresh form, so no state carries over into later
                ' tests.
                Ui.Run(Sub() Session.Forms.FaturaGirisi.Dispose())
            End Sub))
            labels = printer.Received
        End Using
        Assert.Equal({Confirm}, messages)
        Assert.Equal("MERKEZ ŞUBE", varis)
        Dim row = Saved("WAYBILL MENU ALICI")
        ' The ATF and the invoice take the numbers the unit held before the save, with series V
        ' and W from the unit row. The collecting unit is 1 because the receiver pays.
        Assert.Equal({"V", before(0), "W", before(1), "1", "1", "1", "2", "5,90", "True", "False"},
                     {row("ATF_SERI"), row("ATF_NO"), row("FATURA_SERI"), row("FATURA_NO"), row("VARIS_BIRIM"), row("HAT_REF"), row("TAHSILAT_BIRIM"), row("PARCA_ADET"), row("FATURA_TUTARI"), row("FATURA_DURUMU"), row("ONAY_DURUMU")}.Select(Function(v) v.ToString()))
        ' Each counter moves up by one, and Val drops the leading zeros before TAMAMLA10 is
        ' applied.
        Assert.Equal({TAMAMLA10(CStr(Val(before(0)) + 1)), TAMAMLA10(CStr(Val(before(1)) + 1))}, Numbers())
        ' The invoice report is printed before the ATF report, and both carry the receiver in
        ' their data.
        Assert.Matches("=== FauraYazdirma.rpt\n[^\n]*AL_UNVANI=WAYBILL MENU ALICI[^\n]*\n=== AtfYazdirma.rpt\n[^\n]*AL_UNVANI=WAYBILL MENU ALICI", printed)
        ' Splitting on the sequence that ends each label gives one part more than there are
        ' labels, so two pieces must give two labels.
        Assert.Equal(2, labels.Split({Chr(13) & "E" & Chr(2)}, StringSplitOptions.None).Length - 1)
        Assert.Contains("131100002600160WAYBILL MENU ALICI", labels)
        ' Each label shows the piece count over the piece number and the volume of 3 set by Fill.
        Assert.Contains("0002/0001  U-A  3,00 DESI", labels)
        Assert.Contains("0002/0002  U-A  3,00 DESI", labels)
    End Sub

    <Fact>
    Public Sub WithoutAnInvoiceOnlyTheAtfNumberAdvancesAndAClosedBarcodePortIsReported()
        Dim before = Numbers()
        Dim messages As List(Of String) = Nothing
        Dim printed = Printing(Sub() messages = OnForm(Sub(g)
                                                           For Each receiver In {"WAYBILL FATURASIZ", "WAYBILL FATURASIZ 2"}
                                                               ' No LabelPrinter is running here, so nothing is
                                                               ' listening at the unit's port.
                                                               Fill(g, receiver, "1")
                                                               g.FATURA_DURUMU.Checked = False
                                                               g.Button_Kaydetme.PerformClick()
                                                           Next
                                                       End Sub))
        Dim answers = {Confirm, "BARKOD YAZICI KAPALI veya SERİALPORT HATALI"}
        ' Each of the two saves gives the confirmation and then the port error.
        Assert.Equal(answers.Concat(answers), messages)
        Dim row = Saved("WAYBILL FATURASIZ")
        ' Without an invoice, FATURA_NO stays empty, and with the default payment type the
        ' collecting unit is this class's unit.
        Assert.Equal({"", "False", unitRef}, {row("FATURA_NO"), row("FATURA_DURUMU"), row("TAHSILAT_BIRIM")}.Select(Function(v) v.ToString()))
        Assert.Equal("1", Saved("WAYBILL FATURASIZ 2")("VARIS_BIRIM").ToString()) ' the same province again after KAYDET cleared it
        ' The ATF counter moves up by two while the invoice counter stays the same.
        Assert.Equal({TAMAMLA10(CStr(Val(before(0)) + 2)), before(1)}, Numbers())
        ' Neither save sends anything to the print file.
        Assert.Equal("", printed)
    End Sub

    <Fact>
    Public Sub PartiesComeFromEarlierWaybillsAndFromAContract()
        ' The earlier waybill belongs to this class's unit and has ONAY_DURUMU 1. OnUnit wraps the
        ' Send so that unitRef exists when the lambda builds the SQL.
        OnUnit(Sub() Session.Send("INSERT INTO WELVIREX_001_ATFLER(ATF_TARIH,BIRIM_REF,GN_UNVANI,GN_TEL,AL_UNVANI,AL_ADRES,AL_IL,ONAY_DURUMU) VALUES(▓01.02.1990▓," & unitRef & ",▓WAYBILL ESKİ GÖNDEREN▓,▓5551▓,▓WAYBILL ESKİ ALICI▓,▓ESKİ ADRES▓,▓WBKENT▓,▓1▓)"))
        Session.Send("INSERT INTO WELVIREX_001_SOZLESME(MUSTERI_KODU,MUSTERI_UNVANI,ADRES,SEHIR_ADI,TEL_NO,BIRIM_REF,SOZLESME_TIPI,ISKONTO_ORANI,BITTIS_TARIHI) VALUES(▓WB1▓,▓WAYBILL SÖZLEŞMELİ▓,▓SÖZLEŞME ADRESİ▓,▓WBKENT▓,▓5552▓,1,▓YÜZDELİK▓,20,▓2031-12-31▓)")
        Dim contract = Session.Rows("SELECT REF_KODU FROM WELVIREX_001_SOZLESME WHERE MUSTERI_KODU=▓WB1▓")(0)(0).ToString()
        Dim seen As New List(Of String)
        OnForm(Sub(g)
                   g.GN_UNVANI.Text = "ESKİ GÖN"
                   ' Button10 looks senders up by the partial name; picking the earlier waybill
                   ' fills its telephone and also its receiver and address.
                   g.Button10.PerformClick()
                   seen.Add(g.GN_TEL.Text & "|" & g.AL_UNVANI.Text & "|" & g.AL_ADRES.Text)
                   g.Button_Temizleme.PerformClick()
                   g.AL_UNVANI.Text = "ESKİ ALI"
                   ' Button11 looks receivers up the same way and fills in that waybill's sender
                   ' and province.
                   g.Button11.PerformClick()
                   seen.Add(g.GN_UNVANI.Text & "|" & g.AL_IL.Text)
                   ' Button13 opens MusteriSorgu; the chosen contract fills its REF_KODU, passed
                   ' through TAMAMLA10, its code and its name.
                   g.Button13.PerformClick()
                   seen.Add(g.SOZLESME_REF.Text & "|" & g.MUSTERI_KODU.Text & "|" & g.SOZLESME_ADI.Text)
                   ' With a contract chosen, Button10 fills the sender from the contract and
                   ' disables ISKONTO_ORAN.
                   g.Button10.PerformClick()
                   seen.Add(g.GN_UNVANI.Text & "|" & g.GN_ADRES.Text & "|" & g.GN_TEL.Text & "|" & g.SOZLESME_TIPI.Text & "|" & g.ISKONTO_ORAN.Enabled)
               End Sub,
               Sub(f)
                   ' Each look-up form is answered by double-clicking the row that holds the
                   ' test's value.
                   If TypeOf f Is MusteriSorgu Then DoubleClickRow(CType(f, MusteriSorgu).DataGridView1, "MUSTERI_UNVANI", "WAYBILL SÖZLEŞMELİ")
                   If TypeOf f Is EskiGondericiler Then DoubleClickRow(CType(f, EskiGondericiler).DataGridView1, "GN_UNVANI", "WAYBILL ESKİ GÖNDEREN")
                   If TypeOf f Is EskiAlicilar Then DoubleClickRow(CType(f, EskiAlicilar).DataGridView1, "AL_UNVANI", "WAYBILL ESKİ ALICI")
               End Sub)
        Assert.Equal({"5551|WAYBILL ESKİ ALICI|ESKİ ADRES", "WAYBILL ESKİ GÖNDEREN|WBKENT", TAMAMLA10(contract) & "|WB1|WAYBILL SÖZLEŞMELİ",
                      "WAYBILL SÖZLEŞMELİ|SÖZLEŞME ADRESİ|5552|YÜZDELİK|False"}, seen)
    End Sub

    <Fact>
    Public Sub CorrectionPanelInvoicesCancelsTheInvoiceAndCancelsTheWaybill()
        Dim before = Numbers()
        Dim rows As New List(Of String)
        Dim messages As List(Of String) = Nothing
        Dim printed = Printing(Sub() messages = OnForm(Sub(g)
            Fill(g, "WAYBILL DÜZELTME", "1")
            g.FATURA_DURUMU.Checked = False
            ' Both the invoice and the labels are off at save time, so the only print comes from
            ' the corrections.
            g.BARKOD_DURUMU.Checked = False
            g.Button_Kaydetme.PerformClick()
            ' state records FATURA_NO, FATURA_DURUMU and ACTIVE of the waybill after each
            ' correction.
            Dim state = Sub() rows.Add(String.Join("|", {"FATURA_NO", "FATURA_DURUMU", "ACTIVE"}.Select(Function(c) Saved("WAYBILL DÜZELTME")(c).ToString())))
            Correct(g, "WAYBILL DÜZELTME", "ATF YAZ")
            ' FATURA YAZ on a waybill without an invoice first offers to invoice it, then offers
            ' to print the new invoice.
            Correct(g, "WAYBILL DÜZELTME", "FATURA YAZ") : state()
            Correct(g, "WAYBILL DÜZELTME", "FATURA İPTAL") : state()
            Correct(g, "WAYBILL DÜZELTME", "FATURA YAZ") : state()
            ' ATF İPTAL on an invoiced waybill asks again, then clears the invoice and sets ACTIVE
            ' to False.
            Correct(g, "WAYBILL DÜZELTME", "ATF İPTAL") : state()
            ' A receiver containing an apostrophe goes through save, listing and ATF İPTAL; Saved
            ' builds its SQL through SqlMetin.
            Fill(g, "WAYBILL O'NEIL", "1")
            g.FATURA_DURUMU.Checked = False
            g.BARKOD_DURUMU.Checked = False
            g.Button_Kaydetme.PerformClick()
            Correct(g, "WAYBILL O'NEIL", "ATF İPTAL")
        End Sub))
        Dim invoice = {"SEÇİLEN ATF FATURALANDIRILMAMIŞ. FATURALANDIRMAK İSTER MİSİNİZ?", "FATURALANDIRMA İŞLEMİ TAMAMLANDI. FATURAYI YAZDIRMAK İSTER MİSİNİZ?"}
        Assert.Equal({Confirm, "ATF TEKRAR YAZDIRMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?"}.Concat(invoice).Concat({"FATURAYI İPTAL ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", "FATURA İPTAL İŞLEMİ TAMAMLANDI"}).Concat(invoice).Concat(
                     {"ATF FATURALANDIRILMIŞ YİNEDE İPTAL ETMEK İSTER MİSİNİZ?", "ATF İPTAL İŞLEMİ TAMAMLANDI", Confirm, "ATF İPTAL ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", "ATF İPTAL İŞLEMİ TAMAMLANDI"}), messages)
        Dim second = TAMAMLA10(CStr(Val(before(1)) + 1))
        ' The cancelled invoice number is not reused: the second invoice takes before+1 and the
        ' counter ends at before+2.
        Assert.Equal({before(1) & "|True|True", "|False|True", second & "|True|True", "|False|False"}, rows)
        Assert.False(CBool(Saved("WAYBILL O'NEIL")("ACTIVE")))
        Assert.Equal(TAMAMLA10(CStr(Val(before(1)) + 2)), Numbers()(1))
        ' The anchors allow exactly three prints: the ATF reprint and then two invoices, each with
        ' its own number.
        Assert.Matches("^=== AtfYazdirma.rpt\n[^\n]*\n=== FauraYazdirma.rpt\n[^\n]*FATURA_NO=" & before(1) & "[^\n]*AL_UNVANI=WAYBILL DÜZELTME[^\n]*\n=== FauraYazdirma.rpt\n[^\n]*FATURA_NO=" & second & "[^\n]*\n$", printed)
    End Sub

    <Fact>
    Public Sub CorrectionPanelReprintsABarcodeRangeTheAtfAndTheInvoice()
        Dim messages As List(Of String) = Nothing
        Dim printed, labels As String
        Using printer As New LabelPrinter()
            printed = Printing(Sub() messages = OnForm(Sub(g)
                Fill(g, "WAYBILL TEKRAR", "3")
                g.BARKOD_DURUMU.Checked = False
                g.Button_Kaydetme.PerformClick()
                ' BARKOD BAS leads to the range fields, and the range 2 to 2 makes Button5 reprint
                ' only the second of the three labels.
                Correct(g, "WAYBILL TEKRAR", "BARKOD BAS")
                g.BARKODBASLAM.Text = "2"
                g.BARKODBITTIS.Text = "2"
                g.Button5.PerformClick()
                Correct(g, "WAYBILL TEKRAR", "ATF YAZ")
                Correct(g, "WAYBILL TEKRAR", "FATURA YAZ")
            End Sub))
            labels = printer.Received
        End Using
        ' No invoicing prompt appears, because the save already invoiced the waybill.
        Assert.Equal({Confirm, "ATF TEKRAR YAZDIRMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", "FATURAYI TEKRAR YAZDIRMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?"}, messages)
        Assert.Equal(1, labels.Split({Chr(13) & "E" & Chr(2)}, StringSplitOptions.None).Length - 1)
        Assert.Contains("0003/0002  P-O", labels)
        ' The invoice printed by the save comes first, then the ATF and invoice reprints.
        Assert.Matches("^=== FauraYazdirma.rpt\n[^\n]*AL_UNVANI=WAYBILL TEKRAR[^\n]*\n=== AtfYazdirma.rpt\n[^\n]*AL_UNVANI=WAYBILL TEKRAR[^\n]*\n=== FauraYazdirma.rpt\n[^\n]*AL_UNVANI=WAYBILL TEKRAR", printed)
    End Sub

    ''' <summary>Hesaplama/SozlesmeHesaplama as a priced field changes: transport, discount, insurance, VAT, total.</summary>
    <Fact>
    Public Sub TotalsFollowTheCargoTypeAndTheContractType()
        Dim totals As New List(Of String)
        OnForm(Sub(g)
                   Dim take = Sub() totals.Add(String.Join("|", {g.TASIMA_TUTARI, g.ISKONTO_TUTARI, g.SIGORTA_PRIMI, g.KDV_TUTARI, g.FATURA_TUTARI}.Select(Function(t) t.Text)))
                   g.TASIMA_FIYATI.Text = "2,5" : g.DOSYA_FIYATI.Text = "12" : g.SIGORTA_ORANI.Text = "2" : g.KDV_ORAN.Text = "18"
                   g.ISKONTO_ORAN.Text = "10" : g.PARCA_ADET.Text = "3"
                   g.SIGORTA_DURUMU.Checked = True
                   ' At volume 40 the transport is 40 × 2,5 = 100,00. The discount is 10% = 10,00
                   ' and insurance is 2% = 2,00. VAT is 18% of 100 − 10 + 2 = 92, which is 16,56,
                   ' for a total of 108,56.
                   g.KARGO_HACMI.Text = "40" : take()
                   g.KARGO_HACMI.Text = "1" : take()
                   ' As DOSYA the transport is the 12 in DOSYA_FIYATI, whatever the volume.
                   g.KARGO_TIPI.SelectedItem = "DOSYA" : take()
                   g.SOZLESME_REF.Text = "0000000001" : g.SOZLESME_ISKONTO.Text = "20" : g.SOZLESME_HACIM.Text = "2" : g.SOZLESME_DOSYA.Text = "30"
                   ' A YÜZDELİK contract replaces the 10% discount with its own 20%: 100 − 20 + 2
                   ' = 82, and VAT of 14,76 gives 96,76.
                   g.SOZLESME_TIPI.Text = "YÜZDELİK" : g.KARGO_TIPI.SelectedItem = "KARGO" : g.KARGO_HACMI.Text = "40" : take()
                   ' Under DESİ KG no discount is taken: insurance is 2% of 820,00 = 16,40 and VAT
                   ' is 18% of 836,40 = 150,55.
                   g.SOZLESME_TIPI.Text = "DESİ KG" : g.KARGO_HACMI.Text = "41" : take()
                   g.SOZLESME_TIPI.Text = "PARÇA BAŞI" : g.PARCA_ADET.Text = "4" : take()
                   ' KARGO_HACMI has been rewritten to 8 by the PARÇA BAŞI pricing.
                   totals.Add(g.KARGO_HACMI.Text)
                   ' DOSYA under a contract is priced at the 30 in SOZLESME_DOSYA instead of
                   ' DOSYA_FIYATI.
                   g.KARGO_TIPI.SelectedItem = "DOSYA" : take()
               End Sub)
        Assert.Equal({"100,00|10,00|2,00|16,56|108,56",
                      "5,00|0,50|0,10|0,83|5,43",
                      "12,00|1,20|0,24|1,99|13,03",
                      "100,00|20,00|2,00|14,76|96,76",
                      "820,00|0,00|16,40|150,55|986,95",
                      "80,00|0,00|1,60|14,69|96,29", "8",
                      "30,00|0,00|0,60|5,51|36,11"}, totals)
    End Sub

    <Fact>
    Public Sub SaveIsRefusedWithoutAReceiverForAnotherUnitTypeAndAfterAnUnapprovedEarlierDay()
        Dim messages As New List(Of String)
        Dim keepType = SECILEN_BIRIMTIP
        Try
            messages.AddRange(OnForm(Sub(g)
                                         Fill(g, "", "1")
                                         ' The first click gives the confirmation and then the
                                         ' missing-data refusal; the later clicks show only their
                                         ' refusal.
                                         g.Button_Kaydetme.PerformClick()
                                         g.AL_UNVANI.Text = "WAYBILL RED"
                                         ' An AKTARMA MERKEZİ unit may not issue invoices; the
                                         ' type is put back before the next click.
                                         SECILEN_BIRIMTIP = "AKTARMA MERKEZİ"
                                         g.Button_Kaydetme.PerformClick()
                                         SECILEN_BIRIMTIP = keepType
                                         ' This earlier-day waybill of the unit has no ONAY_DURUMU
                                         ' set, which blocks the third save.
                                         OnUnit(Sub() Session.Send("INSERT INTO WELVIREX_001_ATFLER(ATF_TARIH,BIRIM_REF,AL_UNVANI) VALUES(▓15.06.2001▓," & unitRef & ",▓WAYBILL ONAYSIZ▓)"))
                                         g.Button_Kaydetme.PerformClick()
                                     End Sub))
        Finally
            SECILEN_BIRIMTIP = keepType
            ' The Finally deletes the blocking waybill so that saves in later tests are not
            ' refused.
            Session.Send("DELETE FROM WELVIREX_001_ATFLER WHERE AL_UNVANI=▓WAYBILL ONAYSIZ▓")
        End Try
        Assert.Equal({Confirm, "GİRİLEN BİLGİLERDE EKSİKLİK VAR. LÜTFEN KONTROL EDİNİZ.", "SEÇİLEN BİRİM FATURA DÜZENLEME YETKİSİ YOK",
                      "ÖNCEKİ GÜNE AİT ONAYLANMAMIŞ FATURA OLDUĞUNDAN DOLAYI FATURA DÜZENLEYEMESİNİZ"}, messages)
        ' None of the refused saves may leave a row behind.
        Assert.Equal(0, Session.Rows("SELECT REF_KODU FROM WELVIREX_001_ATFLER WHERE GN_UNVANI=▓WAYBILL GÖNDEREN▓ AND AL_UNVANI IN (▓▓,▓WAYBILL RED▓)").Count)
    End Sub

    ' ---- helpers ----

    ''' <summary>Runs work with this class's unit active (made once: unit 906, barcode port = the socat link; WBKENT/WBSEMT → unit 1).</summary>
    Private Shared Sub OnUnit(ByVal work As Action)
        Session.Start()
        ' The first call creates unit 906 with its own series, counters and barcode port. It also
        ' creates province WBKENT and district WBSEMT, whose BIRIM_REF of 1 routes receivers there
        ' to unit 1.
        If unitRef Is Nothing Then
            Session.Send("INSERT INTO WELVIREX_001_BIRIMLER(BIRIM_KODU,BIRIM_ADI,BIRIM_TIPI,FATURA_SERI,FATURA_NO,ATF_SERI,ATF_NO,KASA_TARIHI,ACTIVE,HAT_REF,BOLGE_REF,AKTARMA_REF,FIRMA_REF,BARKOD_DURUMU,BARKOD_PORTU,BASKI_HIZI,BASKI_SICAK,BARKOD_TIPI) VALUES(▓906▓,▓WAYBILL ŞUBE▓,▓ŞUBE MÜDÜRLÜĞÜ▓,▓W▓,▓0000000100▓,▓V▓,▓0000000200▓,▓20000101▓,▓1▓,1,1,1,1,▓EVET▓,▓" & port & "▓,▓C▓,▓10▓,▓A▓)")
            Session.Send("INSERT INTO WELVIREX_001_ILLER(IL_KODU,IL_ADI) VALUES(▓96▓,▓WBKENT▓)")
            Session.Send("INSERT INTO WELVIREX_001_ILCELER(ILLER_REF,ILCE_ADI,BIRIM_REF) SELECT REF_KODU,▓WBSEMT▓,1 FROM WELVIREX_001_ILLER WHERE IL_ADI=▓WBKENT▓")
            unitRef = Session.Rows("SELECT REF_KODU FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓906▓")(0)(0).ToString()
        End If
        ' The current unit is swapped only while work runs, and the Finally restores it even when
        ' work throws.
        Dim keep = SECILEN_BIRIMREF
        SECILEN_BIRIMREF = unitRef
        Try
            work()
        Finally
            SECILEN_BIRIMREF = keep
        End Try
    End Sub

    ''' <summary>Opens the screen's default instance on this class's unit, runs work on it, closes it; returns the message boxes.</summary>
    Private Shared Function OnForm(ByVal work As Action(Of FaturaGirisi), Optional ByVal onDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim messages As List(Of String) = Nothing
        OnUnit(Sub() messages = Ui.Answering(DialogResult.Yes, Sub()
                                                                     Dim g = Session.Forms.FaturaGirisi
                                                                     ' Show is used instead of ShowDialog so that work
                                                                     ' runs at once on the forms' thread; the Finally
                                                                     ' closes the form even when work fails.
                                                                     g.Show()
                                                                     Try
                                                                         work(g)
                                                                     Finally
                                                                         g.Close()
                                                                     End Try
                                                                 End Sub, onDialog))
        Return messages
    End Function

    Private Shared Sub Fill(ByVal g As FaturaGirisi, ByVal receiver As String, ByVal pieces As String)
        g.GN_UNVANI.Text = "WAYBILL GÖNDEREN"
        g.AL_UNVANI.Text = receiver
        ' WBKENT and WBSEMT make unit 1 the destination, as set up in OnUnit.
        g.AL_IL.SelectedItem = "WBKENT"
        g.AL_ILCE.SelectedItem = "WBSEMT"
        g.PARCA_ADET.Text = pieces
        g.KARGO_HACMI.Text = "3"
    End Sub

    ''' <summary>LİSTELE by receiver, click its row, choose the correction and UYGULA.</summary>
    Private Shared Sub Correct(ByVal g As FaturaGirisi, ByVal receiver As String, ByVal islem As String)
        g.AL_UNVANI.Text = receiver
        g.Button_Listeleme.PerformClick()
        ' The first listed row is taken, which relies on each test using a receiver name of its
        ' own.
        g.DataGridView1.CurrentCell = g.DataGridView1.Rows(0).Cells("AL_UNVANI")
        Session.Raise(g.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(g.DataGridView1.CurrentCell.ColumnIndex, 0))
        ' Yapilacak_Islem is non-public, so the action combo is reached by reflection before
        ' UYGULA runs it.
        CType(GetType(FaturaGirisi).GetProperty("Yapilacak_Islem", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(g), ToolStripComboBox).SelectedItem = islem
        g.IslemDevam.PerformClick()
    End Sub

    Private Shared Sub DoubleClickRow(ByVal grid As DataGridView, ByVal column As String, ByVal value As String)
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(column).Value.ToString() = value)
        grid.CurrentCell = row.Cells(column)
        Session.Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(row.Cells(column).ColumnIndex, row.Index))
    End Sub

    ''' <summary>This class's unit's next ATF and invoice numbers.</summary>
    Private Shared Function Numbers() As String()
        ' The empty work only makes sure that unitRef exists.
        OnUnit(Sub() Exit Sub)
        Dim row = Session.Rows("SELECT ATF_NO,FATURA_NO FROM WELVIREX_001_BIRIMLER WHERE REF_KODU=" & unitRef)(0)
        Return {row("ATF_NO").ToString(), row("FATURA_NO").ToString()}
    End Function

    Private Shared Function Saved(ByVal receiver As String) As DataRow
        ' Receivers are unique to each test and unit, so the first matching row is the one that
        ' test saved.
        Return Session.Rows("SELECT * FROM WELVIREX_001_ATFLER WHERE AL_UNVANI=" & SqlMetin(receiver) & " AND BIRIM_REF=" & unitRef)(0)
    End Function

    ''' <summary>What the Crystal stand-in printed (PrintToPrinter) while work ran.</summary>
    Private Shared Function Printing(ByVal work As Action) As String
        Dim file = ReportDocument.PrintFile
        ' Only text appended after this length is returned, so earlier prints to the shared file
        ' are skipped.
        Dim start = If(IO.File.Exists(file), New FileInfo(file).Length, 0)
        work()
        ' When no print file exists yet, nothing was printed and the result is empty.
        If Not IO.File.Exists(file) Then Return ""
        Using s As New FileStream(file, FileMode.Open, FileAccess.Read)
            s.Position = start
            Return New StreamReader(s).ReadToEnd()
        End Using
    End Function

    ''' <summary>The barcode printer stand-in: a socat pseudo-terminal at the unit's BARKOD_PORTU, recording to a file.</summary>
    Private NotInheritable Class LabelPrinter
        Implements IDisposable
        Private ReadOnly socat As Process
        Private ReadOnly file As String = port & ".txt"

        Public Sub New()
            ' Stale files are removed so that Received shows only this printer's output and socat
            ' can create the link again.
            IO.File.Delete(file)
            IO.File.Delete(port)
            ' With -u, socat copies one way: bytes written to the pty at port are appended to the
            ' file.
            socat = Process.Start("socat", "-u pty,raw,echo=0,link=" & port & " open:" & file & ",creat,append")
            ' The constructor waits until the link appears, so that the program can open the port
            ' as soon as this returns.
            Do Until Directory.EnumerateFileSystemEntries(Path.GetDirectoryName(port), Path.GetFileName(port)).Any()
                Threading.Thread.Sleep(50)
            Loop
        End Sub

        Public ReadOnly Property Received As String
            Get
                ' The pause gives socat time to write out what was sent before the file is read.
                Threading.Thread.Sleep(300)
                Return IO.File.ReadAllText(file)
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Killing socat and waiting for it releases the pty before the link and the file are
            ' deleted.
            socat.Kill()
            socat.WaitForExit()
            IO.File.Delete(port)
            IO.File.Delete(file)
        End Sub
    End Class

    ''' <summary>Raises MouseClick on a control (Ana_Menu's tiles are wired to it).</summary>
    Private Shared Sub MouseClick(ByVal target As Control)
        ' The arguments describe one left-button click at position (1, 1) with no wheel movement.
        Session.Raise(target, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

End Class
