Imports System.Reflection

''' <summary>
''' A day of cash for the finance tests, made through the program's own screens: two cash-in vouchers
''' saved with KasaFisi on a date only these tests use, one approved and one rejected in KasaIslemleriOnay.
''' </summary>
Public Class FinanceCashDay

    ''' <summary>
    ''' The report tests set both ends of their date range to this day, so only the two vouchers
    ''' saved here fall inside it.
    ''' </summary>
    Public Const Day As String = "12.03.1997"
    Public Const Approved As String = "FINANS ONAYLANAN FIS"
    Public Const Rejected As String = "FINANS REDDEDILEN FIS"
    Public Const InAccount As String = "FINANS TEST GIRIS HESABI"
    Public Const OutAccount As String = "FINANS TEST CIKIS HESABI"
    ''' <summary>
    ''' Holds the message texts from both decisions in order: the approval's messages first, then
    ''' the rejection's. KasaIslemleriOnayApprovesAndRejectsTheTickedVouchers asserts all four.
    ''' </summary>
    Public ReadOnly Approval As List(Of String)

    ''' <summary>
    ''' xUnit builds this once for FinanceTests and hands the same instance to each of its tests.
    ''' The order of steps matters. Save looks up InAccount by name, so the accounts must exist
    ''' first. Decide finds each voucher by its description, so both vouchers must be saved before
    ''' it runs.
    ''' </summary>
    Public Sub New()
        Session.Start()
        ' BAGLI_FIS ties each account to one voucher type. Both names contain "FINANS TEST", so
        ' when the picker test finds a single match for that text, the type is what filters out
        ' the other account.
        Session.Send("INSERT INTO WELVIREX_001_KASAHESAP(HESAP_KODU,HESAP_ADI,BAGLI_FIS,ACTIVE,USER_REF) VALUES(▓FT1▓,▓" & InAccount & "▓,▓KASA GİRİŞ FİŞİ▓,1,1)")
        Session.Send("INSERT INTO WELVIREX_001_KASAHESAP(HESAP_KODU,HESAP_ADI,BAGLI_FIS,ACTIVE,USER_REF) VALUES(▓FT2▓,▓" & OutAccount & "▓,▓KASA ÇIKIŞ FİŞİ▓,1,1)")
        ' Amounts are typed as the screen takes them, with a dot for thousands and a comma for
        ' decimals. "1.234,50" is read back later as 1234.5.
        Save(Approved, "1.234,50")
        Save(Rejected, "77,25")
        ' Decide returns a new list per call, so AddRange appends the rejection's messages after
        ' the approval's.
        Approval = Decide(Approved, "ONAYLA")
        Approval.AddRange(Decide(Rejected, "RED ET"))
    End Sub

    Public Shared Function Account(ByVal name As String) As String
        ' Takes the first row whose HESAP_ADI equals the name and returns its REF_KODU as text.
        ' That text is what the screens' account field and HESAP_REF hold.
        Return Session.Rows("SELECT REF_KODU FROM WELVIREX_001_KASAHESAP WHERE HESAP_ADI=▓" & name & "▓")(0)("REF_KODU").ToString()
    End Function

    Public Shared Function Voucher(ByVal description As String) As DataRow
        ' Returns the whole first voucher row with this description. Each test uses its own
        ' description, so the lookups do not pick up one another's vouchers.
        Return Session.Rows("SELECT * FROM WELVIREX_001_KASAFIS WHERE FIS_ACIKLAMA=▓" & description & "▓")(0)
    End Function

    Private Sub Save(ByVal description As String, ByVal amount As String)
        Dim hesap = Account(InAccount)
        ' Message boxes raised while the lambda runs are answered OK, so the save's message is
        ' dismissed. The returned message list is not used here.
        Ui.Answering(DialogResult.OK, Sub()
                                          Dim f = Session.Forms.KasaFisi
                                          f.Show()
                                          ' The voucher is a cash-in one, so its amount lands in
                                          ' GIRIS_TUTARI, which the approval and report tests
                                          ' read.
                                          f.FIS_TIPI.SelectedItem = "KASA GİRİŞ FİŞİ"
                                          ' The account's REF_KODU is typed straight into the
                                          ' field, skipping the picker that the menu test drives.
                                          f.SECILEN_REF.Text = hesap
                                          f.ISLEM_TARIHI.Text = Day
                                          f.FIS_ACIKLAMA.Text = description
                                          f.TUTAR.Text = amount
                                          f.KaydetButton.PerformClick()
                                          f.Close()
                                      End Sub)
    End Sub

    ''' <summary>Ticks the voucher in the waiting list and applies ONAYLA or RED ET, answering Yes.</summary>
    Private Function Decide(ByVal description As String, ByVal action As String) As List(Of String)
        ' The grid cells are matched against this REF_KODU as text, because the cell value's type
        ' is not fixed here.
        Dim ref = Voucher(description)("REF_KODU").ToString()
        ' Yes answers the confirmation question, so the action goes ahead. Both the question and
        ' the result message end up in the returned list.
        Return Ui.Answering(DialogResult.Yes, Sub()
                                                  Dim f = Session.Forms.KasaIslemleriOnay
                                                  f.Show()
                                                  For Each row As DataGridViewRow In f.DataGridView1.Rows
                                                      ' Only the matching row is ticked, so each call
                                                      ' approves or rejects exactly one voucher.
                                                      If row.Cells("REF_KODU").Value.ToString() = ref Then row.Cells("SECIM").Value = True
                                                  Next
                                                  ' The action is chosen before Button3 is clicked,
                                                  ' because Button3 applies whichever action is
                                                  ' selected.
                                                  f.ISLEM_TIPI.SelectedItem = action
                                                  f.Button3.PerformClick()
                                                  f.Close()
                                              End Sub)
    End Function

End Class

''' <summary>
''' IClassFixture gives every test in this class the one FinanceCashDay built for it. As a result,
''' all of these tests see the same two vouchers and the same approval outcome.
''' </summary>
Public Class FinanceTests
    Implements IClassFixture(Of FinanceCashDay)

    Private ReadOnly cash As FinanceCashDay

    Public Sub New(ByVal cash As FinanceCashDay)
        Me.cash = cash
    End Sub

    ''' <summary>
    ''' Opens FİNANS YÖNETİMİ from Ana_Menu and clicks the tile; every form that then opens (the screen,
    ''' a picker, the report viewer) goes to onScreen and is closed after it, and message boxes are
    ''' answered with Yes.
    ''' </summary>
    Private Shared Function FromMenu(ByVal tile As Func(Of Finans_Yonetimi_Menu, LinkLabel), ByVal onScreen As Action(Of Form)) As List(Of String)
        ' The first lambda clicks the finance link on the main menu. Each form that opens after
        ' that reaches the second lambda. The finance menu form gets the chosen tile clicked, and
        ' any other form goes to onScreen.
        Return Ui.Answering(DialogResult.Yes, Sub() Session.Click(Session.Forms.Ana_Menu.LinkLabel1),
                            Sub(f)
                                If TypeOf f Is Finans_Yonetimi_Menu Then Session.Click(tile(CType(f, Finans_Yonetimi_Menu))) Else onScreen(f)
                            End Sub)
    End Function

    ''' <summary>Chooses an item in a menu-strip combo that the form keeps Private.</summary>
    Private Shared Sub Pick(ByVal strip As MenuStrip, ByVal combo As String, ByVal item As String)
        ' The item is found by its Name on the strip. The cast fails if that item is not a combo
        ' box.
        CType(strip.Items(combo), ToolStripComboBox).SelectedItem = item
    End Sub

    Private Shared Function Viewer(ByVal f As Form) As Object
        ' The source is returned as Object, so callers reach Subreports and DataSource through
        ' late binding.
        Return CType(f, Rapor_Menu).Raporlama.ReportSource
    End Function

    Private Shared Function Rows(ByVal table As DataTable, ByVal column As String, ByVal value As String) As DataRow()
        ' Compares each cell as text, so the value must be given in its string form. Callers use
        ' Single() on the result to require exactly one match.
        Return table.Rows.Cast(Of DataRow)().Where(Function(r) r(column).ToString() = value).ToArray()
    End Function

    <Fact>
    Public Sub KasaFisiSavesAVoucherWithTheAccountPickedInGiderHesapSorgu()
        ' Clicking HesapSecButton opens GiderHesapSorgu, and that picker reaches this same
        ' callback in the ElseIf branch, where it is filled and double-clicked.
        Dim messages = FromMenu(Function(m) m.KasaFisiLink,
                                Sub(f)
                                    If TypeOf f Is KasaFisi Then
                                        Dim k = CType(f, KasaFisi)
                                        ' The out type is chosen before the picker opens, and the
                                        ' picker is then expected to list only the account bound
                                        ' to that type.
                                        k.FIS_TIPI.SelectedItem = "KASA ÇIKIŞ FİŞİ"
                                        k.HesapSecButton.PerformClick()
                                        k.ISLEM_TARIHI.Text = "11.03.1997"
                                        k.FIS_ACIKLAMA.Text = "FINANS MENUDEN CIKIS"
                                        k.TUTAR.Text = "45,60"
                                        k.KaydetButton.PerformClick()
                                    ElseIf TypeOf f Is GiderHesapSorgu Then
                                        Dim g = CType(f, GiderHesapSorgu)
                                        ' This text matches both fixture account names, so any
                                        ' narrowing to one row comes from the voucher type.
                                        g.Sorgulama.Text = "FINANS TEST"
                                        g.ScanButton.PerformClick()
                                        Assert.Equal(1, g.DataGridView1.Rows.Count) ' only the account of this FIS_TIPI
                                        g.DataGridView1.CurrentCell = g.DataGridView1.Rows(0).Cells("HESAP_ADI")
                                        ' The grid's OnCellDoubleClick is raised by name, with the
                                        ' column of the current cell and row 0, as a user's
                                        ' double-click would do.
                                        Session.Raise(g.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(g.DataGridView1.CurrentCell.ColumnIndex, 0))
                                    End If
                                End Sub)
        ' A single message means neither the picker nor the save raised anything beyond the save
        ' notice.
        Assert.Equal({"KASA FİŞİ KAYIT EDİLDİ"}, messages)
        Dim row = FinanceCashDay.Voucher("FINANS MENUDEN CIKIS")
        ' The date typed in ISLEM_TARIHI is stored in TARIH.
        Assert.Equal(New Date(1997, 3, 11), CDate(row("TARIH")))
        Assert.Equal("KASA ÇIKIŞ FİŞİ", row("FIS_TIPI"))
        Assert.Equal("1", row("BIRIM_REF").ToString())
        Assert.Equal(FinanceCashDay.Account(FinanceCashDay.OutAccount), row("HESAP_REF").ToString())
        ' "45,60" is read with a comma for decimals as 45.6. Because this is an out voucher,
        ' CIKIS_TUTARI holds the amount and GIRIS_TUTARI stays 0.
        Assert.Equal(45.6D, CDec(row("CIKIS_TUTARI")))
        Assert.Equal(0D, CDec(row("GIRIS_TUTARI")))
        ' A newly saved voucher is active but not yet approved, so it waits for KasaIslemleriOnay.
        Assert.False(CBool(row("ONAY_DURUMU")))
        Assert.True(CBool(row("ACTIVE")))
    End Sub

    <Fact>
    Public Sub KasaFisiRefusesAVoucherWithoutAnAccount()
        ' Neither a type nor an account is set, so the save must stop at the missing-data message.
        Dim messages = Ui.Answering(DialogResult.OK, Sub()
                                                         Dim f = Session.Forms.KasaFisi
                                                         f.Show()
                                                         f.FIS_ACIKLAMA.Text = "FINANS HESAPSIZ"
                                                         f.TUTAR.Text = "10"
                                                         f.KaydetButton.PerformClick()
                                                         f.Close()
                                                     End Sub)
        Assert.Equal({"GİRİLEN BİLGİLERDE EKSİKLİK VAR. LÜTFEN KONTROL EDİNİZ."}, messages)
        ' No row with this description may exist after the refusal.
        Assert.Empty(Session.Rows("SELECT REF_KODU FROM WELVIREX_001_KASAFIS WHERE FIS_ACIKLAMA=▓FINANS HESAPSIZ▓"))
    End Sub

    <Fact>
    Public Sub KasaIslemleriOnayApprovesAndRejectsTheTickedVouchers()
        ' Each decision gives a confirmation question and then a result message, in the order the
        ' fixture ran them.
        Assert.Equal({"SEÇİLEN KASA FİŞİ ONAYLAMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", "ONAYLAMA İŞLEMİ GERÇEKLEŞTİ",
                      "SEÇİLEN KASA FİŞİ RED ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", "RED ETME İŞLEMİ GERÇEKLEŞTİ"}, cash.Approval)
        Dim approved = FinanceCashDay.Voucher(FinanceCashDay.Approved), rejected = FinanceCashDay.Voucher(FinanceCashDay.Rejected)
        Assert.True(CBool(approved("ONAY_DURUMU")) AndAlso CBool(approved("ACTIVE")))
        ' The assertion fails if either flag is still set, so a rejection must clear both
        ' ONAY_DURUMU and ACTIVE.
        Assert.False(CBool(rejected("ONAY_DURUMU")) OrElse CBool(rejected("ACTIVE")))
        ' From the menu: the approved one is listed as ONAYLI, the rejected one as RED EDİLENLER.
        Dim onayli As DataTable = Nothing, red As DataTable = Nothing
        ' Assert.Empty checks that neither listing raised a message box.
        Assert.Empty(FromMenu(Function(m) m.KasaIslemleriOnayLink,
                 Sub(f)
                     Dim o = CType(f, KasaIslemleriOnay)
                     ' Each status filter is applied and searched, and its DataSource is captured
                     ' before the next filter is picked.
                     Pick(o.MenuStrip1, "FIS_DURUMU", "ONAYLI")
                     o.AramaButtonu.PerformClick()
                     onayli = CType(o.DataGridView1.DataSource, DataTable)
                     Pick(o.MenuStrip1, "FIS_DURUMU", "RED EDİLENLER")
                     o.AramaButtonu.PerformClick()
                     red = CType(o.DataGridView1.DataSource, DataTable)
                 End Sub))
        ' 1.234,50 read as 1234.5 confirms the approved voucher kept its amount.
        Assert.Equal(1234.5D, CDec(Rows(onayli, "FIS_ACIKLAMA", FinanceCashDay.Approved).Single()("GIRIS_TUTARI")))
        Assert.Single(Rows(red, "FIS_ACIKLAMA", FinanceCashDay.Rejected))
        ' The rejected voucher must be missing from the approved listing.
        Assert.Empty(Rows(onayli, "FIS_ACIKLAMA", FinanceCashDay.Rejected))
    End Sub

    <Fact>
    Public Sub KasaIslemleriOnayRefusesAUserAnEmptyListAndAListThatIsNotWaiting()
        ' USER_YETKISI is a global. It is set to a plain user to reach the permission refusal, and
        ' the Finally puts the admin value back so the later steps and tests can open the screen.
        USER_YETKISI = "USER"
        Try
            Assert.Equal({"UYGULAMANIN BU BÖLÜMÜNE GİRİŞ İÇİN YETKİNİZ BULUNMUYOR."}, Ui.Answering(DialogResult.OK, Sub() Session.Forms.KasaIslemleriOnay.Show()))
        Finally
            USER_YETKISI = "WELVIREX_ADMIN"
        End Try
        Dim messages = Ui.Answering(DialogResult.Yes, Sub()
                                                          Dim f = Session.Forms.KasaIslemleriOnay
                                                          f.Show()
                                                          ' With "all" statuses and a range of a single day
                                                          ' with no vouchers, the list is empty, and Button3
                                                          ' reports that there is nothing to process.
                                                          Pick(f.MenuStrip1, "FIS_DURUMU", "HEPSİ")
                                                          f.BASLA_TARIH.Text = "01.01.1990"
                                                          f.BITTIS_TARIH.Text = "01.01.1990"
                                                          f.AramaButtonu.PerformClick()
                                                          f.Button3.PerformClick()
                                                          ' An approved listing is not a waiting one, so
                                                          ' Button3 refuses it without asking the confirmation
                                                          ' question.
                                                          Pick(f.MenuStrip1, "FIS_DURUMU", "ONAYLI")
                                                          f.AramaButtonu.PerformClick()
                                                          f.Button3.PerformClick()
                                                          f.Close()
                                                      End Sub)
        Assert.Equal({"İŞLEM YAPILACAK BİLGİ BULUNAMADI", "ONAYLAMA / RET ETME İŞLEMİ GERÇEKLEŞTİRİLMİYOR. LÜTFEN LİSTELEME TİPİNİ DOĞRU SEÇİNİ"}, messages)
    End Sub

    <Fact>
    Public Sub GunlukKasaBulteniListsAndPrintsOnlyTheApprovedVoucher()
        ' Yazdir opens a Rapor_Menu, and its report source is stored here for the checks after the
        ' run.
        Dim girisTutari = "", report As Object = Nothing
        Assert.Empty(FromMenu(Function(m) m.GunlukKasaBulteniLink,
                 Sub(f)
                     ' The viewer form only gives up its report, while the other screen is filled
                     ' and printed.
                     If TypeOf f Is Rapor_Menu Then report = Viewer(f) : Return
                     Dim b = CType(f, GunlukKasaBulteni)
                     ' The unit is chosen by its combo text "code - name", and RaporBirimiAl is
                     ' called right after the choice.
                     Pick(b.MenuStrip1, "BIRIM_LISTESI", "101 - MERKEZ ŞUBE")
                     b.RaporBirimiAl()
                     ' Start and end are both the fixture day. Only the approved voucher is
                     ' expected to be counted.
                     b.BASLA_TARIH.Text = FinanceCashDay.Day
                     b.BITTIS_TARIH.Text = FinanceCashDay.Day
                     b.Listele.PerformClick()
                     girisTutari = b.GIRIS_TUTARI.Text
                     b.Yazdir.PerformClick()
                 End Sub))
        Assert.Equal("1.234,50", girisTutari)
        ' The cash-in lines are expected in the third subreport, with the amount as formatted text
        ' in TUTAR.
        Dim cashIn As DataTable = report.Subreports(2).DataSource
        Assert.Equal("1.234,50", Rows(cashIn, "FIS_ACIKLAMA", FinanceCashDay.Approved).Single()("TUTAR"))
        Assert.Equal(1, cashIn.Rows.Count)
        ' The first subreport's total equals the approved amount alone: 1.234,50, not 1.234,50 +
        ' 77,25 = 1.311,75.
        Assert.Equal("1.234,50", report.Subreports(0).DataSource.Rows(0)("GIRIS_TUTARIGN"))
    End Sub

    <Fact>
    Public Sub KasaOzetRaporuSumsOnlyTheApprovedVoucher()
        Dim grid As DataTable = Nothing, report As Object = Nothing
        Assert.Empty(FromMenu(Function(m) m.KasaOzetRaporuLink,
                 Sub(f)
                     If TypeOf f Is Rapor_Menu Then report = Viewer(f) : Return
                     Dim k = CType(f, KasaOzetRaporu)
                     k.BASLA_TARIH.Text = FinanceCashDay.Day
                     k.BITTIS_TARIH.Text = FinanceCashDay.Day
                     k.Listele.PerformClick()
                     grid = CType(k.DataGridView1.DataSource, DataTable)
                     ' The unit list's drop-down-closed handler is run before printing, as closing
                     ' that list by hand would run it.
                     Session.Raise(k.MenuStrip1.Items("BIRIM_LISTESI"), "OnDropDownClosed", EventArgs.Empty)
                     k.Yazdir.PerformClick()
                 End Sub))
        ' The grid shows the amount as text, "1.234,50", while the report's data holds it as a
        ' number, 1234.5.
        Assert.Equal("1.234,50", Rows(grid, "BIRIM_ADI", "MERKEZ ŞUBE").Single()("GUNLUK_GIRIS"))
        Assert.Equal(1234.5D, CDec(Rows(report.DataSource, "BIRIM_ADI", "MERKEZ ŞUBE").Single()("GUNLUK_GIRISLER")))
    End Sub

    <Fact>
    Public Sub KasaOzetRaporuHasNothingToPrintBeforeAListing()
        ' The cached form is cleared so the screen shown here has not listed anything in an
        ' earlier test.
        Session.Forms.KasaOzetRaporu = Nothing
        Dim messages = Ui.Answering(DialogResult.OK, Sub()
                                                         Dim f = Session.Forms.KasaOzetRaporu
                                                         f.Show()
                                                         f.Yazdir.PerformClick()
                                                         f.Close()
                                                     End Sub)
        Assert.Equal({"YAZDIRILACAK BİLGİ YOK"}, messages)
    End Sub

    <Fact>
    Public Sub KasaGirisRaporuListsAndPrintsOnlyTheApprovedVoucher()
        Dim grid As DataTable = Nothing, report As Object = Nothing
        Assert.Empty(FromMenu(Function(m) m.KasaGirisRaporuLink,
                 Sub(f)
                     If TypeOf f Is Rapor_Menu Then report = Viewer(f) : Return
                     Dim k = CType(f, KasaGirisRaporu)
                     k.BASLA_TARIH.Text = FinanceCashDay.Day
                     k.BITTIS_TARIH.Text = FinanceCashDay.Day
                     k.AramaButtonu.PerformClick()
                     grid = CType(k.DataGridView1.DataSource, DataTable)
                     Session.Raise(k.MenuStrip1.Items("BIRIM_LISTESI"), "OnDropDownClosed", EventArgs.Empty)
                     k.ToolStripMenuItem1.PerformClick()
                 End Sub))
        ' The same checks run on the screen grid and on the printed data. A count of 1 shows that
        ' the rejected 77,25 voucher was left out of both.
        For Each listed As DataTable In {grid, report.DataSource}
            Assert.Equal(1, listed.Rows.Count)
            Assert.Equal(FinanceCashDay.Approved, listed.Rows(0)("FIS_ACIKLAMA"))
            Assert.Equal(1234.5D, CDec(listed.Rows(0)("GIRIS_TUTARI")))
        Next
    End Sub

End Class
