Imports System.Reflection
Imports BellaZo
Imports CrystalDecisions.CrystalReports.Engine
Imports BellaZo.Tests.ReportSteps

''' <summary>
''' Set-up and steps shared by the RAPORLAMA tests. Each report class uses its own month of 1971 for
''' the waybills it makes (ATF_TARIH, or TAHSIL_TARIHI for collections), so none sees another's rows.
''' </summary>
Friend NotInheritable Class ReportSteps

    ''' <summary>Writes a waybill as the invoice screen would have saved it (set-up row); its receiver names it.</summary>
    Public Shared Sub Waybill(ByVal receiver As String, ByVal atfDate As String, ByVal fromUnit As Integer, ByVal toUnit As Integer,
                       ByVal pieces As Integer, ByVal volume As Integer, ByVal carriage As Decimal, ByVal vat As Decimal, Optional ByVal collected As String = Nothing)
        ' Invariant culture writes decimals with a dot in the SQL text. For example, 200.25D
        ' becomes "200.25" whatever the current culture is.
        Dim inv = Globalization.CultureInfo.InvariantCulture
        ' ATF_NO is the receiver's length. VARIS_BIRIM and TAHSILAT_BIRIM both get toUnit, and
        ' MATRAH_TUTARI equals the carriage. FATURA_TUTARI is carriage plus VAT, so 200.25 + 36.05
        ' = 236.30. TAHSIL_DURUMU is True only when a collection date is given; otherwise
        ' TAHSIL_TARIHI is NULL.
        Session.Send("INSERT INTO WELVIREX_001_ATFLER(ATF_TARIH,BIRIM_REF,VARIS_BIRIM,TAHSILAT_BIRIM,ATF_SERI,ATF_NO,FATURA_SERI,FATURA_NO,GN_UNVANI,AL_UNVANI," &
                     "PARCA_ADET,KARGO_HACMI,TASIMA_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,ONAY_DURUMU,FATURA_DURUMU,TAHSIL_DURUMU,TAHSIL_TARIHI,FIRMA_REF,USER_REF) VALUES(▓" &
                     atfDate & "▓," & fromUnit & "," & toUnit & "," & toUnit & ",▓B▓,▓" & receiver.Length & "▓,▓A▓,▓1▓,▓RAPOR GÖNDERİCİ▓,▓" & receiver & "▓," &
                     pieces & "," & volume & "," & carriage.ToString(inv) & "," & vat.ToString(inv) & "," & carriage.ToString(inv) & "," & (carriage + vat).ToString(inv) & ",▓True▓,▓True▓,▓" &
                     (collected IsNot Nothing).ToString() & "▓," & If(collected Is Nothing, "NULL", "▓" & collected & "▓") & ",1,1)")
    End Sub

    ''' <summary>Removes the waybills an earlier run of the same test left (their receivers start with the prefix).</summary>
    Public Shared Sub Forget(ByVal prefix As String)
        ' Without this, rows left by earlier runs would be listed again and would double the
        ' totals.
        Session.Send("DELETE FROM WELVIREX_001_ATFLER WHERE AL_UNVANI LIKE ▓" & prefix & "░▓")
    End Sub

    ''' <summary>Chooses an entry of a report's unit list as the user does (pick, then the list closes).</summary>
    Public Shared Sub ChooseUnit(ByVal list As ToolStripComboBox, ByVal code As String)
        ' FindIndex returns -1 when no entry starts with the code, which leaves nothing selected.
        ' DropDownClosed is protected, so it is raised through Session.Raise.
        list.SelectedIndex = list.Items.Cast(Of String)().ToList().FindIndex(Function(u) u.StartsWith(code & " - "))
        Session.Raise(list, "OnDropDownClosed", EventArgs.Empty)
    End Sub

    ''' <summary>A control or tool strip item of a report form, by its name (the report forms share their names).</summary>
    Public Shared Function Item(Of T)(ByVal form As Form, ByVal name As String) As T
        ' The lookup includes non-public properties, because forms expose their controls as
        ' properties. An unknown name makes GetProperty return Nothing, and the GetValue call then
        ' throws.
        Return CType(form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(form), T)
    End Function

    ''' <summary>
    ''' Chooses the unit entry and the dates, presses LISTELE; returns the listed receivers and the footer
    ''' (count, pieces, volume, carriage, discount, insurance, VAT, base, net).
    ''' </summary>
    Public Shared Function ListUnit(ByVal form As Form, ByVal unit As String, ByVal from As String, ByVal till As String) As String
        ChooseUnit(Item(Of ToolStripComboBox)(form, "BIRIM_LISTESI"), unit)
        Item(Of BellaZo.DateTimePicker)(form, "BASLA_TARIH").Text = from
        Item(Of BellaZo.DateTimePicker)(form, "BITTIS_TARIH").Text = till
        Item(Of ToolStripMenuItem)(form, "AramaButtonu").PerformClick()
        ' These labels are read in this order. For A and B, count 2, pieces 2+1=3, volume 3+1=4,
        ' carriage 100+200.25=300.25, VAT 18+36.05=54.05, base 300.25, net 354.30.
        Dim footer = {"FATURA_ADET", "PARCA_MIKTARI", "DESI_KG", "BRUT_TUTARI", "ISK_TUTARI", "SIGORTA_PRIMI", "KDV_TOPLAMI", "MATRAH_TUTARI", "FATURA_NET"}
        Return Receivers(Item(Of DataGridView)(form, "DataGridView1")) & " | " & String.Join(" ", footer.Select(Function(n) Item(Of Label)(form, n).Text))
    End Function

    ''' <summary>Presses YAZDIR once for each RAPOR_TIPI the form offers (once if it has none); the viewer opens each time.</summary>
    Public Shared Sub PrintEachType(ByVal form As Form)
        ' Only non-public properties are checked. A form with no RAPOR_TIPI prints once.
        If form.GetType().GetProperty("RAPOR_TIPI", BindingFlags.Instance Or BindingFlags.NonPublic) Is Nothing Then
            Item(Of ToolStripMenuItem)(form, "Onaylama").PerformClick()
            Return
        End If
        ' Setting Text changes only the chosen type, not the Items being looped over.
        For Each type As String In Item(Of ToolStripComboBox)(form, "RAPOR_TIPI").Items
            Item(Of ToolStripComboBox)(form, "RAPOR_TIPI").Text = type
            Item(Of ToolStripMenuItem)(form, "Onaylama").PerformClick()
        Next
    End Sub

    ''' <summary>The program's default instance of the form, made anew so that its Load runs (another test may have shown the old one).</summary>
    Public Shared Function Fresh(ByVal name As String) As Form
        ' Setting a My.Forms default instance to Nothing discards it. The next read creates a new
        ' form, so its Load runs again.
        Dim instance = GetType(Global.BellaZo.My.MyProject.MyForms).GetProperty(name)
        instance.SetValue(Session.Forms, Nothing)
        Return CType(instance.GetValue(Session.Forms), Form)
    End Function

    ''' <summary>
    ''' Opens the report's default instance afresh, lists the 101 entry (0), closes the unit list again and
    ''' prints each type (1: what the viewer got), lists HEPSİ (2); no message box may open.
    ''' </summary>
    Public Shared Function ListAndPrint(ByVal name As String, ByVal from As String, ByVal till As String) As String()
        ' Holds the unit-101 listing, the viewer results and the HEPSİ listing.
        Dim result(2) As String
        Dim viewed As New List(Of String)
        ' Message boxes are answered OK, and every viewer that opens is summarised in print order.
        Dim messages = Ui.Answering(DialogResult.OK,
            Sub()
                Dim f = Fresh(name)
                f.Show()
                Try
                    result(0) = ListUnit(f, "101", from, till)
                    ChooseUnit(Item(Of ToolStripComboBox)(f, "BIRIM_LISTESI"), "101")
                    PrintEachType(f)
                    ' Entry "000" is HEPSİ, so every unit's waybills in the range are listed.
                    result(2) = ListUnit(f, "000", from, till)
                Finally
                    f.Close()
                End Try
            End Sub, Sub(viewer) viewed.Add(Shown(viewer)))
        ' Any message box shown during the run fails the test.
        Assert.Empty(messages)
        result(1) = String.Join(" ", viewed)
        Return result
    End Function

    ''' <summary>The receivers of the listed rows, in grid order.</summary>
    Public Shared Function Receivers(ByVal grid As DataGridView) As String
        ' CStr of an empty cell gives Nothing, which joins as an empty entry.
        Return String.Join(",", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("AL_UNVANI").Value)))
    End Function

    ''' <summary>What the viewer got: the report class and its rows' receivers.</summary>
    Public Shared Function Shown(ByVal viewer As Form) As String
        Dim report = CType(CType(viewer, Rapor_Menu).Raporlama.ReportSource, ReportDocument)
        Dim rows = report.DataSource.Rows.Cast(Of DataRow)()
        ' Some reports' data has no receiver column, so only the row count is given for them.
        If Not report.DataSource.Columns.Contains("AL_UNVANI") Then Return report.GetType().Name & ":" & rows.Count() & " rows without AL_UNVANI"
        Return report.GetType().Name & ":" & String.Join(",", rows.Select(Function(r) CStr(r("AL_UNVANI"))))
    End Function

End Class

''' <summary>
''' Opens each RAPORLAMA tile from Ana_Menu's LinkLabel2 and checks the state the report form starts
''' in: HEPSİ chosen first, MERKEZ ŞUBE offered, the first type chosen, and today as the start date.
''' </summary>
Public Class ReportMenuTests

    <Fact>
    Public Sub EachTileOfRaporlamaOpensItsReportReadyToList()
        Session.Start()
        ' Maps each expected form name to the tile that should open it.
        Dim tiles As New Dictionary(Of String, Func(Of RaporYonetimi_Menu, Control)) From {
            {"CikanKargoListesi", Function(m) m.CikanKargoListesiLink}, {"GidenKargoRaporu", Function(m) m.GidenKargoRaporuLink},
            {"CiroAnalizRaporu", Function(m) m.CiroAnalizRaporuLink}, {"GelenKargoRaporu", Function(m) m.GelenKargoRaporuLink},
            {"GunlukTahsilatRaporu", Function(m) m.GunlukTahsilatRaporuLink}}
        ' Expected starting RAPOR_TIPI text. "-" marks a form that has no type list.
        Dim firstType As New Dictionary(Of String, String) From {
            {"CikanKargoListesi", "-"}, {"GidenKargoRaporu", "AYRINTILI RAPOR"}, {"CiroAnalizRaporu", "AYRINTILI RAPOR"},
            {"GelenKargoRaporu", "AYRINTILI RAPOR"}, {"GunlukTahsilatRaporu", "ŞUBELERE GÖRE"}}
        For Each tile In tiles
            Dim opened As New List(Of String)
            ' Each tile gets its own run from Ana_Menu, so the forms of one tile don't reach the
            ' next.
            Dim messages = Ui.Answering(DialogResult.OK, Sub() Session.Click(Session.Forms.Ana_Menu.LinkLabel2),
                Sub(f)
                    If TypeOf f Is RaporYonetimi_Menu Then
                        opened.Add("menu")
                        Session.Click(tile.Value(CType(f, RaporYonetimi_Menu)))
                    Else
                        Dim units = Item(Of ToolStripComboBox)(f, "BIRIM_LISTESI")
                        Dim types = If(f.GetType().GetProperty("RAPOR_TIPI", BindingFlags.Instance Or BindingFlags.NonPublic) Is Nothing, "-", Item(Of ToolStripComboBox)(f, "RAPOR_TIPI").Text)
                        opened.Add(f.Name)
                        ' Packs the unit text, the first unit entry, whether 101 is offered, the
                        ' type and the start-date check into one string.
                        opened.Add(units.Text & "|" & CStr(units.Items(0)) & "|" & units.Items.Contains("101 - MERKEZ ŞUBE") & "|" & types & "|" & Item(Of BellaZo.DateTimePicker)(f, "BASLA_TARIH").Value.Date.Equals(Date.Parse(BU_GUN).Date))
                    End If
                End Sub)
            Assert.Empty(messages)
            Assert.Equal({"menu", tile.Key, "000 - HEPSİ|000 - HEPSİ|True|" & firstType(tile.Key) & "|True"}, opened)
        Next
    End Sub

End Class

''' <summary>
''' Uses January 1971.
''' </summary>
Public Class ReportOutgoingListTests

    <Fact>
    Public Sub ListsTheUnitsWaybillsOfTheDatesWithTotalsAndPrintsThem()
        Session.Start()
        Forget("ÇIKAN ")
        ' Within 1–20 January, A and B leave unit 1 and the other-branch waybill leaves 9071.
        ' SONRA on the 21st falls outside the range.
        Waybill("ÇIKAN A", "1971-01-03", 1, 9071, 2, 3, 100D, 18D)
        Waybill("ÇIKAN B", "1971-01-10", 1, 1, 1, 1, 200.25D, 36.05D)
        Waybill("ÇIKAN BAŞKA ŞUBE", "1971-01-05", 9071, 1, 5, 5, 50D, 9D)
        Waybill("ÇIKAN SONRA", "1971-01-21", 1, 1, 1, 1, 10D, 1D)
        Dim got = ListAndPrint("CikanKargoListesi", "01.01.1971", "20.01.1971")
        Assert.Equal("ÇIKAN A,ÇIKAN B | 2 3 4 300,25 0,00 0,00 54,05 300,25 354,30", got(0))
        Assert.Equal("StandartRapor:ÇIKAN A,ÇIKAN B", got(1))
        ' HEPSİ adds the other branch's waybill: count 3, pieces 2+1+5=8, volume 3+1+5=9, carriage
        ' 350.25, VAT 63.05, net 413.30. The grid order follows the dates 3, 5 and 10.
        Assert.Equal("ÇIKAN A,ÇIKAN BAŞKA ŞUBE,ÇIKAN B | 3 8 9 350,25 0,00 0,00 63,05 350,25 413,30", got(2))
    End Sub

End Class

''' <summary>
''' Uses February 1971.
''' </summary>
Public Class ReportOutgoingTests

    <Fact>
    Public Sub ListsTheUnitsWaybillsOfTheDatesWithTotalsAndPrintsEachType()
        Session.Start()
        Forget("GİDEN ")
        Waybill("GİDEN A", "1971-02-03", 1, 9071, 2, 3, 100D, 18D)
        Waybill("GİDEN B", "1971-02-10", 1, 1, 1, 1, 200.25D, 36.05D)
        Waybill("GİDEN BAŞKA ŞUBE", "1971-02-05", 9071, 1, 5, 5, 50D, 9D)
        Waybill("GİDEN SONRA", "1971-02-21", 1, 1, 1, 1, 10D, 1D)
        Dim got = ListAndPrint("GidenKargoRaporu", "01.02.1971", "20.02.1971")
        Assert.Equal("GİDEN A,GİDEN B | 2 3 4 300,25 0,00 0,00 54,05 300,25 354,30", got(0))
        ' Each of the three report types sends the same two waybills to a different report class.
        Assert.Equal("CiroanalizAyrinti:GİDEN A,GİDEN B CiroanalizBirim:GİDEN A,GİDEN B CiroanalizGunluk:GİDEN A,GİDEN B", got(1))
        Assert.Equal("GİDEN A,GİDEN BAŞKA ŞUBE,GİDEN B | 3 8 9 350,25 0,00 0,00 63,05 350,25 413,30", got(2))
    End Sub

End Class

''' <summary>
''' Uses March 1971.
''' </summary>
Public Class ReportTurnoverTests

    <Fact>
    Public Sub ListsTheUnitsWaybillsOfTheDatesWithTotalsAndPrintsEachType()
        Session.Start()
        Forget("CİRO ")
        Waybill("CİRO A", "1971-03-03", 1, 9071, 2, 3, 100D, 18D)
        Waybill("CİRO B", "1971-03-10", 1, 1, 1, 1, 200.25D, 36.05D)
        Waybill("CİRO BAŞKA ŞUBE", "1971-03-05", 9071, 1, 5, 5, 50D, 9D)
        Waybill("CİRO SONRA", "1971-03-21", 1, 1, 1, 1, 10D, 1D)
        Dim got = ListAndPrint("CiroAnalizRaporu", "01.03.1971", "20.03.1971")
        Assert.Equal("CİRO A,CİRO B | 2 3 4 300,25 0,00 0,00 54,05 300,25 354,30", got(0))
        Assert.Equal("CiroanalizAyrinti:CİRO A,CİRO B CiroanalizBirim:CİRO A,CİRO B CiroanalizGunluk:CİRO A,CİRO B", got(1))
        Assert.Equal("CİRO A,CİRO BAŞKA ŞUBE,CİRO B | 3 8 9 350,25 0,00 0,00 63,05 350,25 413,30", got(2))
    End Sub

End Class

''' <summary>
''' Uses April 1971 and selects by the arriving unit.
''' </summary>
Public Class ReportIncomingTests

    ''' <summary>Waybills of April 1971: A and B arrive at unit 1, one leaves unit 1 for another, one comes later.</summary>
    Private Sub MakeWaybills()
        Session.Start()
        Forget("GELEN ")
        ' A arrives at unit 1 from 9071 and B arrives at unit 1. The other-branch waybill leaves 1
        ' for 9071, so only HEPSİ lists it. SONRA is out of range.
        Waybill("GELEN A", "1971-04-03", 9071, 1, 2, 3, 100D, 18D)
        Waybill("GELEN B", "1971-04-10", 1, 1, 1, 1, 200.25D, 36.05D)
        Waybill("GELEN BAŞKA ŞUBE", "1971-04-05", 1, 9071, 5, 5, 50D, 9D)
        Waybill("GELEN SONRA", "1971-04-21", 9071, 1, 1, 1, 10D, 1D)
    End Sub

    <Fact>
    Public Sub ListsWaybillsArrivingAtTheUnitWithTotalsAndPrintsEachType()
        MakeWaybills()
        Dim got = ListAndPrint("GelenKargoRaporu", "01.04.1971", "20.04.1971")
        Assert.Equal("GELEN A,GELEN B | 2 3 4 300,25 0,00 0,00 54,05 300,25 354,30", got(0))
        Assert.Equal("CiroanalizAyrinti:GELEN A,GELEN B GelenKargoBirim:GELEN A,GELEN B CiroanalizGunluk:GELEN A,GELEN B", got(1))
        Assert.Equal("GELEN A,GELEN BAŞKA ŞUBE,GELEN B | 3 8 9 350,25 0,00 0,00 63,05 350,25 413,30", got(2))
    End Sub

    <Fact>
    Public Sub DetayShowsTheChosenWaybillsMovements()
        MakeWaybills()
        ' Forget in MakeWaybills removed earlier rows, so GELEN B has a single row.
        Dim atf = Session.Rows("SELECT REF_KODU FROM WELVIREX_001_ATFLER WHERE AL_UNVANI=▓GELEN B▓")(0)("REF_KODU")
        Session.Send("INSERT INTO WELVIREX_001_SEFERDTY(ATF_REF,TARIH,ISLEM_TIPI,KISA_ACIKLAMA,CIKIS_BIRIM,VARIS_BIRIM) VALUES(" & atf & ",▓1971-04-11▓,▓ARAÇ YÜKLEME▓,▓GELEN B YÜKLENDİ▓,1,1)")
        Dim detail = ""
        Ui.Run(Sub()
                   Dim f = CType(Fresh("GelenKargoRaporu"), GelenKargoRaporu)
                   f.Show()
                   Try
                       ListUnit(f, "101", "01.04.1971", "20.04.1971")
                       ' The 101 listing is A then B, so row 1 is GELEN B.
                       Dim cell = f.DataGridView1.Rows(1).Cells("DETAY")
                       f.DataGridView1.CurrentCell = cell
                       ' OnCellClick is protected and is raised on the DETAY cell as a click would
                       ' be.
                       Session.Raise(f.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(cell.ColumnIndex, 1))
                       detail = f.DetayPanel.Visible & " " & f.AL_UNVANI.Text & " " & f.FATURA_TUTARI.Text & " " &
                                String.Join(",", f.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("SEFER_TIPI").Value & ":" & r.Cells("KISA_ACIKLAMA").Value))
                   Finally
                       f.Close()
                   End Try
               End Sub)
        ' B's invoice total is 200.25 + 36.05 = 236,30.
        Assert.Equal("True GELEN B 236,30 ARAÇ YÜKLEME:GELEN B YÜKLENDİ", detail)
    End Sub

    <Fact>
    Public Sub UserAccountIsHeldToItsOwnUnit()
        MakeWaybills()
        ' The rights are restored in Finally, so later tests keep the original rights.
        Dim saved = USER_YETKISI
        Dim seen = ""
        USER_YETKISI = "USER"
        Try
            Ui.Run(Sub()
                       ' A new instance rather than the default one, so Load runs with USER
                       ' rights.
                       Using f As New GelenKargoRaporu()
                           f.Show()
                           f.BASLA_TARIH.Text = "01.04.1971"
                           f.BITTIS_TARIH.Text = "20.04.1971"
                           f.AramaButtonu.PerformClick()
                           seen = f.BIRIM_LISTESI.Enabled & " " & f.BIRIM_LISTESI.Text & " " & Receivers(f.DataGridView1)
                           f.Close()
                       End Using
                   End Sub)
        Finally
            USER_YETKISI = saved
        End Try
        ' A USER account gets a locked unit list fixed on 101 and sees only unit 1's arrivals.
        Assert.Equal("False 101 - MERKEZ ŞUBE GELEN A,GELEN B", seen)
    End Sub

End Class

''' <summary>
''' Uses May 1971, where TAHSIL_TARIHI picks the rows.
''' </summary>
Public Class ReportCollectionTests

    <Fact>
    Public Sub ListsTheUnitsCollectionsOfTheDatesWithTotalsAndPrintsEachType()
        Session.Start()
        Forget("TAHSİL ")
        ' A and B are collected at unit 1 on the 3rd and 10th, and the other branch at 9071 on the
        ' 5th. EDİLMEMİŞ is never collected, and SONRA is collected on the 21st, outside the
        ' range.
        Waybill("TAHSİL A", "1971-05-01", 9071, 1, 2, 3, 100D, 18D, "1971-05-03")
        Waybill("TAHSİL B", "1971-05-02", 1, 1, 1, 1, 200.25D, 36.05D, "1971-05-10")
        Waybill("TAHSİL BAŞKA ŞUBE", "1971-05-01", 1, 9071, 5, 5, 50D, 9D, "1971-05-05")
        Waybill("TAHSİL EDİLMEMİŞ", "1971-05-04", 9071, 1, 1, 1, 20D, 2D)
        Waybill("TAHSİL SONRA", "1971-05-04", 9071, 1, 1, 1, 10D, 1D, "1971-05-21")
        Dim got = ListAndPrint("GunlukTahsilatRaporu", "01.05.1971", "20.05.1971")
        Assert.Equal("TAHSİL A,TAHSİL B | 2 3 4 300,25 0,00 0,00 54,05 300,25 354,30", got(0))
        Assert.Equal("TahsilatBirim:TAHSİL A,TAHSİL B TahsilatAyrinti:TAHSİL A,TAHSİL B TahsilatGunluk:TAHSİL A,TAHSİL B", got(1))
        Assert.Equal("TAHSİL A,TAHSİL BAŞKA ŞUBE,TAHSİL B | 3 8 9 350,25 0,00 0,00 63,05 350,25 413,30", got(2))
    End Sub

End Class
