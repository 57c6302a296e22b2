Imports System.Reflection

''' <summary>
''' HAREKET YÖNETİMİ: each screen is opened as the program does (Ana_Menu's MenuLogo1 →
''' HareketYonetimi_Menu → tile). Set-up waybills carry names beginning "MVT7" and ATF dates in March
''' 1987, one day per test, and are found by them.
''' </summary>
Public Class MovementTests

    ''' <summary>
    ''' Names of the tiles on HareketYonetimi_Menu. FromMenu finds each tile with Find, so every
    ''' name must match a control name on that menu form exactly.
    ''' </summary>
    Private Const Menu5 = "LinkLabel5", Menu1 = "LinkLabel1", Menu4 = "LinkLabel4", Menu2 = "LinkLabel2"
    Private Const Menu6 = "LinkLabel6", Menu7 = "LinkLabel7", Menu8 = "LinkLabel8"

    ' ---------------------------------------------------------------- jobs

    <Fact>
    Public Sub DeliveryIsRecordedForTheUnitsArrival()
        ' Day 1 dates the waybill 1987-03-1 and gives it ATF_NO "8703001". Waybill adds the column
        ' list right after USER_REF, which is why the list and the values both start with a comma.
        Dim atf = Waybill("MVT7 TESLIM ALICI", 1, ",ONAY_DURUMU,VARIS_BIRIM", ",▓1▓,1")
        ' FromMenu gives the opened screen to this lambda. It returns every message box text shown
        ' during the run, in order.
        Dim said = FromMenu(Menu5, Sub(f)
                                       Dim s = CType(f, TeslimatGirisleri)
                                       ' List selects the receiver's grid row before Button2 is
                                       ' pressed, so the delivery is saved against that waybill.
                                       List(s.Sorgulama, s.AramaButtonu, s.DataGridView1, "MVT7 TESLIM ALICI")
                                       s.TESLIM_DURUMU.Checked = True
                                       s.TESLIM_ALAN.Text = "AYSE O'KARA"
                                       s.TC_KIMLIK.Text = "12345678901"
                                       ' Find searches nested containers as well, so Button2 is
                                       ' found even if it sits inside a panel.
                                       Press(Find(f, "Button2"))
                                   End Sub)
        Assert.Contains("KARGO TESLİM BİLSİ KAYIT EDİLDİ", said)
        Dim r = Session.Rows("SELECT * FROM WELVIREX_001_ATFLER WHERE REF_KODU=" & atf)(0)
        Assert.True(CBool(r("TESLIM_DURUMU")))
        Assert.Equal("AYSE O'KARA", r("TESLIM_ALAN"))
        Assert.Equal("12345678901", r("TC_KIMLIK"))
        ' The test never sets DEVIR_NEDENI, ZIMMET_BIRIM or TESLIM_TARIHI. These asserts check
        ' what the save fills in on its own: normal delivery, unit 1 and today's date part.
        Assert.Equal("NORMAL TESLİMAT", r("DEVIR_NEDENI"))
        Assert.Equal(1, CInt(r("ZIMMET_BIRIM")))
        Assert.Equal(CDate(BU_GUN).Date, CDate(r("TESLIM_TARIHI")))
    End Sub

    <Fact>
    Public Sub BranchTakesOverTheCollection()
        ' Day 3 holds a waybill already invoiced as TEKLI with collection at unit 1. The transfer
        ' must move TAHSILAT_BIRIM to the test branch.
        Dim atf = Waybill("MVT7 BORC ALICI", 3, ",ONAY_DURUMU,FATURA_DURUMU,FATURA_TIPI,TAHSILAT_BIRIM", ",▓1▓,▓1▓,▓TEKLI▓,1")
        ' Branch creates branch 977 on the first call and only looks it up afterwards. Its
        ' REF_KODU is compared as a string.
        Dim sube = Branch()
        Dim said = FromMenu(Menu4, Sub(f)
                                       Dim s = CType(f, FaturaBorclandir)
                                       List(s.Sorgulama, s.AramaButtonu, s.DataGridView1, "MVT7 BORC ALICI")
                                       Choose(s.BIRIM_LISTESI)
                                       s.YONLENDIRME_NEDENI.Text = "MVT7 ALICI'NIN BORCU"
                                       Press(Find(f, "Button2"))
                                   End Sub)
        Assert.Contains("BELİRTİLEN ŞUBEYE TAHSILAT BORÇLANDIRMASI YAPILDI", said)
        Assert.Equal(sube, Session.Rows("SELECT TAHSILAT_BIRIM FROM WELVIREX_001_ATFLER WHERE REF_KODU=" & atf)(0)(0).ToString)
        ' The transfer must add exactly one movement row, going from unit 1 (CIKIS_BIRIM "1") to
        ' the branch.
        Dim m = Session.Rows("SELECT * FROM WELVIREX_001_SEFERDTY WHERE ATF_REF=" & atf)
        Assert.Equal(1, m.Count)
        Assert.Equal("TAHSILAT BORÇLANDIRMA", m(0)("ISLEM_TIPI"))
        Assert.Equal("MVT7 ALICI'NIN BORCU", m(0)("KISA_ACIKLAMA"))
        Assert.Equal("1", m(0)("CIKIS_BIRIM").ToString)
        Assert.Equal(sube, m(0)("VARIS_BIRIM").ToString)
        Assert.Equal(CDate(BU_GUN).Date, CDate(m(0)("TARIH")))
    End Sub

    <Fact>
    Public Sub RedirectMovesTheDestinationAndRecordsTheMovement()
        ' VARIS_BIRIM, AKTARMA_REF and HAT_REF all start at 1, so a move to the branch's own
        ' values can be seen.
        Dim atf = Waybill("MVT7 YON ALICI", 4, ",ONAY_DURUMU,VARIS_BIRIM,AKTARMA_REF,HAT_REF", ",▓1▓,1,1,1")
        Dim sube = Branch()
        ' Reads the branch's transfer hub and line up front. Branch sets AKTARMA_REF to the
        ' branch's own REF_KODU, so the expected hub is the branch itself.
        Dim b = Session.Rows("SELECT AKTARMA_REF,HAT_REF FROM WELVIREX_001_BIRIMLER WHERE REF_KODU=" & sube)(0)
        Dim said = FromMenu(Menu2, Sub(f)
                                       Dim s = CType(f, KargoYonlendirme)
                                       List(s.Sorgulama, s.AramaButtonu, s.DataGridView1, "MVT7 YON ALICI")
                                       Choose(s.BIRIM_LISTESI)
                                       s.YONLENDIRME_NEDENI.Text = "ALICI ANKARA'YA TAŞINDI"
                                       Press(Find(f, "Button2"))
                                   End Sub)
        Assert.Contains("BELİRTİLEN ŞUBEYE KARGO YÖNLENDİRMESİ YAPILDI", said)
        Dim r = Session.Rows("SELECT VARIS_BIRIM,AKTARMA_REF,HAT_REF FROM WELVIREX_001_ATFLER WHERE REF_KODU=" & atf)(0)
        ' xUnit compares the arrays element by element. Every value is turned into a string first,
        ' so differences in numeric type don't matter.
        Assert.Equal({sube, b("AKTARMA_REF").ToString, b("HAT_REF").ToString}, {r(0).ToString, r(1).ToString, r(2).ToString})
        Dim m = Session.Rows("SELECT * FROM WELVIREX_001_SEFERDTY WHERE ATF_REF=" & atf)
        Assert.Equal(1, m.Count)
        Assert.Equal({"KARGO YÖNLENDİRME", "ALICI ANKARA'YA TAŞINDI", "1", sube}, {m(0)("ISLEM_TIPI").ToString, m(0)("KISA_ACIKLAMA").ToString, m(0)("CIKIS_BIRIM").ToString, m(0)("VARIS_BIRIM").ToString})
        Assert.Equal(CDate(BU_GUN).Date, CDate(m(0)("TARIH")))
    End Sub

    <Fact>
    Public Sub BulkInvoiceIsBuiltApprovedAndPrinted()
        ' The contract customer's REF_KODU becomes SOZLESME_REF on both waybills. PickCustomer
        ' later selects it by that value.
        Dim musteri = Customer("MVT7 TOPLU MUSTERI")
        Dim cols = ",ONAY_DURUMU,FATURA_TIPI,TAHSILAT_BIRIM,SOZLESME_REF,FATURA_TUTARI"
        ' The two amounts are 100 and 200, so the printed invoice should total 300.
        Dim a1 = Waybill("MVT7 TOPLU ALICI 1", 5, cols, ",▓1▓,▓▓,1," & musteri & ",100")
        Dim a2 = Waybill("MVT7 TOPLU ALICI 2", 5, cols, ",▓1▓,▓▓,1," & musteri & ",200")
        ' The lambdas fill these variables while the screen is open, and the asserts read them
        ' after FromMenu returns.
        Dim seri = "", no = "", listed = 0, added = 0
        Dim names As New List(Of String), tables As New List(Of DataTable)
        ' Runs for every viewer that opens and records the report name and its data. Button2
        ' prints before Button1, so index 0 is the invoice and index 1 is the list.
        Dim shown As Action(Of Form) = Sub(d)
                                           names.Add(Viewer(d).Name) : tables.Add(Viewer(d).DataSource)
                                       End Sub
        Dim said = FromMenu(Menu6, Sub(f)
                                       Dim s = CType(f, TopluFaturalama)
                                       ' Limits the range to day 5, so only a1 and a2 are listed.
                                       Days(s.BASLA_TARIH, s.BITTIS_TARIH, 5)
                                       ' Button13 opens the customer search form, and PickCustomer
                                       ' double-clicks the customer there.
                                       Press(s.Button13, Sub(d) PickCustomer(d, "MVT7 TOPLU MUSTERI", musteri))
                                       listed = s.DataGridView1.Rows.Count
                                       ' Series and number are read before approval, to be matched
                                       ' against what gets stored on each waybill.
                                       seri = s.FATURA_SERI.Text : no = s.FATURA_NO.Text
                                       s.KARGO_SEC.Checked = True
                                       ' With KARGO_SEC checked, Button4 moves the listed waybills
                                       ' into the second grid. Both are expected there.
                                       Press(s.Button4)
                                       added = s.DataGridView2.Rows.Count
                                       ' Button3 approves. Approval needs at least two waybills in
                                       ' the second grid (see BulkInvoiceRefusesTooFewWaybills).
                                       Press(s.Button3)
                                       Press(s.Button2, shown)
                                       Press(s.Button1, shown)
                                   End Sub)
        Assert.Equal(2, listed)
        Assert.Equal(2, added)
        Assert.Contains("TOPLU FATURA ONAYLANDI. YAZDIRABİLİRSİNİZ", said)
        For Each ref In {a1, a2}
            Dim r = Session.Rows("SELECT * FROM WELVIREX_001_ATFLER WHERE REF_KODU=" & ref)(0)
            Assert.Equal({"True", "TOPLU", seri, no, "True"}, {r("FATURA_DURUMU").ToString, r("FATURA_TIPI").ToString, r("FATURA_SERI").ToString, r("FATURA_NO").ToString, r("TOPLUONAY_DURUMU").ToString})
        Next
        ' Approval advances unit 1's invoice counter by one. For example, if no was "5" the stored
        ' FATURA_NO becomes 6. Val reads the leading number of each value.
        Assert.Equal(Val(no) + 1, Val(Session.Rows("SELECT FATURA_NO FROM WELVIREX_001_BIRIMLER WHERE REF_KODU=1")(0)(0)))
        Assert.Equal("FauraYazdirma.rpt", names(0))
        ' 100 + 200 shown with a comma decimal separator gives "300,00".
        Assert.Equal("300,00", tables(0).Rows(0)("FATURA_TUTARI"))
        Assert.Equal("MVT7 TOPLU MUSTERI", tables(0).Rows(0)("GN_UNVANI"))
        Assert.Equal("TopluFaturaListe.rpt", names(1))
        ' The list report has one row per waybill in the bulk invoice.
        Assert.Equal(2, tables(1).Rows.Count)
    End Sub

    <Fact>
    Public Sub UninvoicedListShowsAndPrintsOnlyTheUninvoiced()
        ' Day 6: one waybill has no invoice type and one is invoiced TEKLI. Only the first should
        ' appear in the list and in the print.
        Waybill("MVT7 FATURASIZ", 6, ",FATURA_TIPI", ",▓▓")
        Waybill("MVT7 FATURALI", 6, ",FATURA_TIPI,FATURA_DURUMU", ",▓TEKLI▓,▓1▓")
        Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        FromMenu(Menu7, Sub(f)
                            Dim s = CType(f, FaturasizAtfler)
                            Days(s.BASLA_TARIH, s.BITTIS_TARIH, 6)
                            Press(s.AramaButtonu)
                            ' Yenile opens the viewer, and its report is captured for the asserts.
                            Press(s.Yenile, Sub(d) report = Viewer(d))
                        End Sub)
        Assert.Equal("StandartRapor.rpt", report.Name)
        Assert.Equal({"MVT7 FATURASIZ"}, report.DataSource.Rows.Cast(Of DataRow).Select(Function(r) r("AL_UNVANI").ToString).ToArray())
    End Sub

    <Fact>
    Public Sub UncollectedListFiltersByTheChosenCustomerAndPrints()
        ' One waybill belongs to the customer; the other has SOZLESME_REF 0. Both are invoiced and
        ' collectable at unit 1.
        Dim musteri = Customer("MVT7 TAHSIL MUSTERI")
        Dim cols = ",FATURA_DURUMU,TAHSILAT_BIRIM,SOZLESME_REF"
        Waybill("MVT7 TAHSIL SOZLESMELI", 7, cols, ",▓1▓,1," & musteri)
        Waybill("MVT7 TAHSIL DIGER", 7, cols, ",▓1▓,1,0")
        Dim all = 0
        Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        FromMenu(Menu8, Sub(f)
                            Dim s = CType(f, TahsilEdilmemis)
                            Days(s.BASLA_TARIH, s.BITTIS_TARIH, 7)
                            Press(s.AramaButtonu)
                            ' With no customer chosen, the day-7 list holds both waybills.
                            all = s.DataGridView1.Rows.Count
                            ' After the customer is picked, the list is run again, so the print
                            ' covers only that customer's waybill.
                            Press(s.Button14, Sub(d) PickCustomer(d, "MVT7 TAHSIL MUSTERI", musteri))
                            Press(s.AramaButtonu)
                            Press(s.Yenile, Sub(d) report = Viewer(d))
                        End Sub)
        Assert.Equal(2, all)
        Assert.Equal("StandartRapor.rpt", report.Name)
        Assert.Equal({"MVT7 TAHSIL SOZLESMELI"}, report.DataSource.Rows.Cast(Of DataRow).Select(Function(r) r("AL_UNVANI").ToString).ToArray())
    End Sub

    <Fact>
    Public Sub MovementHistoryOfTheChosenWaybill()
        Dim atf = Waybill("MVT7 HAREKET ALICI", 8, ",ONAY_DURUMU,VARIS_BIRIM", ",▓1▓,1")
        ' Adds one movement for the waybill, from unit 1 to unit 1, for the history panel to show.
        Session.Send("INSERT INTO WELVIREX_001_SEFERDTY(SEFER_REF,TARIH,ATF_REF,CIKIS_BIRIM,VARIS_BIRIM,KISA_ACIKLAMA,ISLEM_TIPI) VALUES(▓0▓,▓1987-03-08▓,▓" & atf & "▓,▓1▓,▓1▓,▓MVT7 SEFER▓,▓ARAÇ İNDİRME▓)")
        Dim shown As String() = Nothing, panel = False
        FromMenu(Menu5, Sub(f)
                            Dim s = CType(f, TeslimatGirisleri)
                            List(s.Sorgulama, s.AramaButtonu, s.DataGridView1, "MVT7 HAREKET ALICI")
                            ' Button3 opens the movement panel for the selected waybill.
                            Press(Find(f, "Button3"))
                            panel = s.HareketPanel.Visible
                            Dim r = s.DataGridView2.Rows(0)
                            ' CIKIS_MERKEZI shows unit 1 by its name, MERKEZ ŞUBE, not by its
                            ' number.
                            shown = {s.DataGridView2.Rows.Count.ToString, r.Cells("SEFER_TIPI").Value.ToString, r.Cells("KISA_ACIKLAMA").Value.ToString, r.Cells("CIKIS_MERKEZI").Value.ToString}
                        End Sub)
        Assert.True(panel)
        Assert.Equal({"1", "ARAÇ İNDİRME", "MVT7 SEFER", "MERKEZ ŞUBE"}, shown)
    End Sub

    ' ---------------------------------------------------------------- input checks

    <Fact>
    Public Sub DeliveryRefusesNoWaybillAndAMissingReceiver()
        Dim atf = Waybill("MVT7 EKSIK ALICI", 2, ",ONAY_DURUMU,VARIS_BIRIM", ",▓1▓,1")
        Dim said = FromMenu(Menu5, Sub(f)
                                       Dim s = CType(f, TeslimatGirisleri)
                                       ' No receiver is named "MVT7 YOK", so List leaves no row
                                       ' selected and the first Button2 refuses because nothing
                                       ' was chosen.
                                       List(s.Sorgulama, s.AramaButtonu, s.DataGridView1, "MVT7 YOK")
                                       Press(Find(f, "Button2"))
                                       List(s.Sorgulama, s.AramaButtonu, s.DataGridView1, "MVT7 EKSIK ALICI")
                                       s.TESLIM_DURUMU.Checked = True
                                       ' Only a one-letter receiver is given and no identity
                                       ' number, and the second refusal is expected here.
                                       ' TESLIM_DURUMU must then stay false in the table.
                                       s.TESLIM_ALAN.Text = "A"
                                       Press(Find(f, "Button2"))
                                   End Sub)
        Assert.Equal({"TESLİMAT BİLGİLERİ GİRİLECEK HERHANGİ BİR KARGO SEÇİLMEDİ", "GİRİLEN TESLİMAT BİLGİLERİNDE EKSİKLİK VAR. KONTROL EDİNİZ."}, said)
        Assert.False(CBool(Session.Rows("SELECT TESLIM_DURUMU FROM WELVIREX_001_ATFLER WHERE REF_KODU=" & atf)(0)(0)))
    End Sub

    <Fact>
    Public Sub ApprovalWithNothingListedSaysSo()
        Dim said = FromMenu(Menu1, Sub(f)
                                       Dim s = CType(f, CikisKargoOnayla)
                                       ' No set-up uses day 28, so the list is empty when approval
                                       ' is pressed.
                                       Days(s.BASLA_TARIH, s.BITTIS_TARIH, 28)
                                       Press(s.AramaButtonu)
                                       Press(s.Onaylama)
                                   End Sub)
        Assert.Equal({"ONAYLANACAK ÇIKIŞ KARGOLARI BULUNAMADI."}, said)
    End Sub

    <Fact>
    Public Sub TransferAndRedirectRefuseWithoutABranch()
        ' Each screen's Button2 is pressed with no branch chosen. AddRange keeps the two runs'
        ' messages in order.
        Dim said = FromMenu(Menu4, Sub(f) Press(Find(f, "Button2")))
        said.AddRange(FromMenu(Menu2, Sub(f) Press(Find(f, "Button2"))))
        Assert.Equal({"BORÇLANDIRILACAK BİRİM SEÇMEDİNİZ!", "YÖNLENDİRİLECEK BİRİM SEÇMEDİNİZ!"}, said)
    End Sub

    <Fact>
    Public Sub BulkInvoiceRefusesTooFewWaybills()
        Dim said = FromMenu(Menu6, Sub(f)
                                       Dim s = CType(f, TopluFaturalama)
                                       ' Nothing is listed, so add, remove and approve each
                                       ' refuse, giving three messages in press order.
                                       Press(s.Button4)
                                       Press(s.Button5)
                                       Press(s.Button3)
                                   End Sub)
        Assert.Equal({"EKLENECEK ATF BULUNAMADI", "ÇIKARTTILACAK ATF BULUNAMADI", "TOPLU FATURA ONAYLAMAK İÇİN EN AZ 2 ATF EKLENMİŞ OLMALIDIR"}, said)
    End Sub

    <Fact>
    Public Sub EmptyListHasNothingToPrint()
        Dim said = FromMenu(Menu7, Sub(f)
                                       Dim s = CType(f, FaturasizAtfler)
                                       Days(s.BASLA_TARIH, s.BITTIS_TARIH, 28)
                                       Press(s.AramaButtonu)
                                       Press(s.Yenile)
                                   End Sub)
        Assert.Equal({"YAZDIRILACAK BİLGİ YOK"}, said)
    End Sub

    ' ---------------------------------------------------------------- set-up and driving

    ''' <summary>Inserts a waybill of unit 1 dated 1987-03-day with extra columns/values; returns its REF_KODU.</summary>
    Private Function Waybill(ByVal name As String, ByVal day As Integer, ByVal cols As String, ByVal vals As String) As String
        ' The day is inserted without zero padding. Day 5 gives ATF_NO "8703005" and day 12 gives
        ' "87030012".
        Session.Send("INSERT INTO WELVIREX_001_ATFLER(ATF_TARIH,BIRIM_REF,ATF_SERI,ATF_NO,GN_UNVANI,AL_UNVANI,ODEME_TIPI,FIRMA_REF,USER_REF" & cols &
                     ") VALUES(▓1987-03-" & day & "▓,1,▓B▓,▓870300" & day & "▓,▓MVT7 GONDEREN▓,▓" & name & "▓,▓PEŞİN ÖDEME▓,1,1" & vals & ")")
        ' If earlier runs left rows with the same receiver, the highest REF_KODU among them is
        ' returned.
        Return Session.Rows("SELECT MAX(REF_KODU) FROM WELVIREX_001_ATFLER WHERE AL_UNVANI=▓" & name & "▓")(0)(0).ToString
    End Function

    ''' <summary>The branch "977 - MVT7 SUBE" (with a line of its own and itself as transfer hub), made once; its REF_KODU.</summary>
    Private Function Branch() As String
        ' The line and the branch are inserted only when branch 977 is missing, so repeated calls
        ' and runs reuse them.
        If Session.Rows("SELECT REF_KODU FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓977▓").Count = 0 Then
            Session.Send("INSERT INTO WELVIREX_001_HATLAR(HAT_ADI,USER_REF) VALUES(▓MVT7 HAT▓,1)")
            ' HAT_REF comes from the highest REF_KODU of the lines named "MVT7 HAT".
            Session.Send("INSERT INTO WELVIREX_001_BIRIMLER(BIRIM_KODU,BIRIM_ADI,BIRIM_TIPI,KASA_TARIHI,FIRMA_REF,HAT_REF) VALUES(▓977▓,▓MVT7 SUBE▓,▓ŞUBE MÜDÜRLÜĞÜ▓,▓2000-01-01▓,1,(SELECT MAX(REF_KODU) FROM WELVIREX_001_HATLAR WHERE HAT_ADI=▓MVT7 HAT▓))")
            ' The hub is set in a separate step because the branch's own REF_KODU is known only
            ' after the insert.
            Session.Send("UPDATE WELVIREX_001_BIRIMLER SET AKTARMA_REF=REF_KODU WHERE BIRIM_KODU=▓977▓")
        End If
        Return Session.Rows("SELECT REF_KODU FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓977▓")(0)(0).ToString
    End Function

    ''' <summary>A contract customer; its REF_KODU.</summary>
    Private Function Customer(ByVal name As String) As String
        Session.Send("INSERT INTO WELVIREX_001_SOZLESME(MUSTERI_KODU,MUSTERI_UNVANI,ADRES,ILCE_ADI,SEHIR_ADI,VERGI_DA,VERGI_NO,BIRIM_REF,BITTIS_TARIHI) VALUES(▓MVT7▓,▓" & name & "▓,▓MVT7 ADRES▓,▓ÇANKAYA▓,▓ANKARA▓,▓ÇANKAYA▓,▓1234567890▓,1,▓2031-12-31▓)")
        ' As in Waybill, the highest REF_KODU with that name is returned.
        Return Session.Rows("SELECT MAX(REF_KODU) FROM WELVIREX_001_SOZLESME WHERE MUSTERI_UNVANI=▓" & name & "▓")(0)(0).ToString
    End Function

    Private Sub Days(ByVal basla As DateTimePicker, ByVal bittis As DateTimePicker, ByVal day As Integer)
        ' Start and end are the same day, so the range covers that one day.
        basla.Value = New Date(1987, 3, day) : bittis.Value = New Date(1987, 3, day)
    End Sub

    ''' <summary>Searches the screen's list for a receiver and clicks its row, as the user does.</summary>
    Private Sub List(ByVal search As ToolStripTextBox, ByVal listele As ToolStripMenuItem, ByVal grid As DataGridView, ByVal name As String)
        search.Text = name
        Press(listele)
        ' Clears the grid's automatic selection. If no row matches, nothing stays selected.
        grid.CurrentCell = Nothing
        For Each row As DataGridViewRow In grid.Rows
            ' If several rows match, the last one stays selected.
            If row.Cells("AL_UNVANI").Value.ToString = name Then grid.CurrentCell = row.Cells("ATF_TARIH")
        Next
    End Sub

    ''' <summary>Picks the test branch "977 - MVT7 SUBE" in the screen's branch list, as the user does.</summary>
    Private Sub Choose(ByVal list As ComboBox)
        For i = 0 To list.Items.Count - 1
            ' If several entries match, the last one wins. If none match, the selection is left as
            ' it was.
            If list.Items(i).ToString.StartsWith("977 - ") Then list.SelectedIndex = i
        Next
    End Sub

    ''' <summary>In MusteriSorgu: searches the customer by name and double-clicks its row.</summary>
    Private Sub PickCustomer(ByVal d As Form, ByVal name As String, ByVal ref As String)
        Dim q = CType(d, MusteriSorgu)
        q.Sorgulama.Text = name
        q.ScanButton.PerformClick()
        ' First throws if the search did not list the customer, which fails the test there.
        Dim row = q.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("REF_KODU").Value.ToString = ref)
        q.DataGridView1.CurrentCell = row.Cells("MUSTERI_UNVANI")
        ' OnCellDoubleClick is protected, so Raise calls it the way a real double-click would.
        Raise(q.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(row.Cells("MUSTERI_UNVANI").ColumnIndex, row.Index))
    End Sub

    Private Function Viewer(ByVal d As Form) As CrystalDecisions.CrystalReports.Engine.ReportDocument
        ' Every report viewer here is a Rapor_Menu, and its ReportSource is cast back to the
        ' ReportDocument the screen loaded.
        Return CType(CType(d, Rapor_Menu).Raporlama.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
    End Function

    Private Function Find(ByVal f As Form, ByVal name As String) As Control
        ' Throws if no control has that name, so a renamed control fails the test straight away.
        Return f.Controls.Find(name, True)(0)
    End Function

    ' What the screen's next Press opens (a picker, the report viewer) goes to this handler.
    Private current As Action(Of Form)

    ''' <summary>Opens HareketYonetimi_Menu from Ana_Menu's MenuLogo1 (MouseClick), clicks the tile and hands the screen to work. Returns the messages shown.</summary>
    Private Function FromMenu(ByVal tile As String, ByVal work As Action(Of Form)) As List(Of String)
        ' Session.Start runs before every screen run.
        Session.Start()
        Dim screen As Form = Nothing
        ' Ui.Answering answers message boxes with Yes and starts by raising MouseClick on
        ' MenuLogo1. Every form that opens is passed to the handler below.
        Return Ui.Answering(DialogResult.Yes, Sub() Raise(Forms.Ana_Menu.MenuLogo1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)),
                            Sub(f)
                                ' The menu form gets the tile click. The first other form is the
                                ' tile's screen and goes to work. Any later form goes to the
                                ' handler set by the Press in progress, and is ignored if there is
                                ' none.
                                If TypeOf f Is HareketYonetimi_Menu Then
                                    Session.Click(Find(f, tile))
                                ElseIf screen Is Nothing Then
                                    screen = f
                                    work(f)
                                ElseIf current IsNot Nothing Then
                                    current(f)
                                End If
                            End Sub)
    End Function

    ''' <summary>Clicks a button or menu item of the screen (late bound PerformClick); a dialog it opens goes to onDialog.</summary>
    Private Sub Press(ByVal target As Object, Optional ByVal onDialog As Action(Of Form) = Nothing)
        ' The handler is in place only while this click runs. Finally clears it even if the click
        ' throws, so a later form never reaches an old handler.
        current = onDialog
        Try
            ' target is an Object, so this late-bound call works for both Button and
            ' ToolStripMenuItem.
            target.PerformClick()
        Finally
            current = Nothing
        End Try
    End Sub

End Class
