Imports System.Reflection

''' <summary>SEFER İŞLEMLERİ (Ana_Menu → SeferIslemleri): trips, loading and unloading waybills, closing, the manifest.</summary>
Public Class TripTests

    ''' <summary>
    ''' The plate is inserted into WELVIREX_001_ARACLAR by SetUp and used on every trip these tests
    ''' insert or create.
    ''' </summary>
    Private Const Plate As String = "06 TRP 808"
    ''' <summary>
    ''' This is the text the unit combo boxes show for unit 808, so tests select it by item.
    ''' </summary>
    Private Const UnitB As String = "808 - SEFER VARIŞ ŞUBESİ"
    ''' <summary>
    ''' Holds the REF_KODU of unit 808, shared by every test in the class; it stays Nothing until
    ''' SetUp has run once in this process.
    ''' </summary>
    Private Shared refB As String

    ' a second unit (the destination) and a vehicle, made once
    Private Shared Sub SetUp()
        Session.Start()
        ' Later calls return here, after Session.Start, which also returns at once after its first
        ' run.
        If refB IsNot Nothing Then Return
        ' The row check keeps a database reused across runs from getting a second unit 808 and
        ' vehicle.
        If Session.Rows("SELECT REF_KODU FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓808▓").Count = 0 Then
            Session.Send("INSERT INTO WELVIREX_001_BIRIMLER(BIRIM_KODU,BIRIM_ADI,BIRIM_TIPI,KASA_TARIHI,ACTIVE,HAT_REF,FIRMA_REF) VALUES(▓808▓,▓SEFER VARIŞ ŞUBESİ▓,▓AKTARMA MERKEZİ▓,▓1988-08-08▓,▓1▓,▓1▓,▓1▓)")
            Session.Send("INSERT INTO WELVIREX_001_ARACLAR(PLAKA_NO,ARAC_TIPI,YETKILI_KISI) VALUES(▓" & Plate & "▓,▓KAMYON▓,▓SEFER SÜRÜCÜSÜ▓)")
        End If
        refB = Session.Rows("SELECT REF_KODU FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓808▓")(0)("REF_KODU").ToString()
    End Sub

    ' an undelivered waybill of 1988 with a receiver only this test uses
    Private Shared Function Waybill(receiver As String, zimmet As String, varis As String) As String
        ' zimmet goes in unquoted so callers can pass either a quoted value or NULL; TESLIM_DURUMU
        ' starts at 0.
        Session.Send("INSERT INTO WELVIREX_001_ATFLER(ATF_TARIH,BIRIM_REF,ATF_SERI,ATF_NO,AL_UNVANI,CIKIS_BIRIM,ZIMMET_BIRIM,VARIS_BIRIM,TESLIM_DURUMU,ACTIVE) VALUES(▓1988-08-08▓,▓1▓,▓T▓,▓808▓,▓" & receiver & "▓,▓1▓," & zimmet & ",▓" & varis & "▓,▓0▓,▓1▓)")
        ' Receiver names can repeat when the database is reused, so the newest row by REF_KODU is
        ' taken.
        Return Session.Rows("SELECT REF_KODU FROM WELVIREX_001_ATFLER WHERE AL_UNVANI=▓" & receiver & "▓ ORDER BY REF_KODU DESC")(0)("REF_KODU").ToString()
    End Function

    ' a trip of unit 1 (or of `unit`) from unit 1 to unit B, with the waybill `atf` in it when given
    Private Shared Function Trip(tti As String, type As String, closed As Boolean, Optional atf As String = Nothing, Optional unit As String = "1") As String
        ' Every trip leaves from unit 1 for unit B; SEFER_DURUMU is 1 for a closed trip and 0 for
        ' an open one.
        Session.Send("INSERT INTO WELVIREX_001_SEFEROZT(TARIH,BIRIM_REF,SEFER_TIPI,ARAC_PLAKA,ARAC_TIPI,ADI_SOYADI,TTI_NO,MUHUR_NO,CIKIS_BIRIM,VARIS_BIRIM,SEFER_DURUMU) VALUES(▓1988-08-08▓,▓" & unit & "▓,▓" & type & "▓,▓" & Plate & "▓,▓KAMYON▓,▓SEFER SÜRÜCÜSÜ▓,▓" & tti & "▓,▓M808▓,▓1▓,▓" & refB & "▓,▓" & If(closed, "1", "0") & "▓)")
        Dim ref As String = Session.Rows("SELECT REF_KODU FROM WELVIREX_001_SEFEROZT WHERE TTI_NO=▓" & tti & "▓ ORDER BY REF_KODU DESC")(0)("REF_KODU").ToString()
        ' The SEFERDTY line ties the waybill to the trip, with the plate in KISA_ACIKLAMA and the
        ' trip type in ISLEM_TIPI; these are the columns State reads back.
        If atf IsNot Nothing Then Session.Send("INSERT INTO WELVIREX_001_SEFERDTY(SEFER_REF,TARIH,ATF_REF,CIKIS_BIRIM,VARIS_BIRIM,KISA_ACIKLAMA,ISLEM_TIPI) VALUES(▓" & ref & "▓,▓1988-08-08▓,▓" & atf & "▓,▓1▓,▓" & refB & "▓,▓" & Plate & "▓,▓" & type & "▓)")
        Return ref
    End Function

    ''' <summary>
    ''' Opens SEFER İŞLEMLERİ from Ana_Menu (LinkLabel4, a modal dialog) and runs `work` on it while it is open:
    ''' its message boxes are answered with `answer` and their texts returned; other dialogs (the report viewer) go to onDialog.
    ''' </summary>
    Private Shared Function OnTrips(answer As DialogResult, work As Action(Of SeferIslemleri), Optional onDialog As Action(Of Form) = Nothing) As List(Of String)
        ' failure holds what work threw, so it can be rethrown after the dialog has been closed
        ' and Answering has returned.
        Dim failure As Exception = Nothing
        ' LinkLabel4 opens SeferIslemleri modally, so Click returns only after that dialog closes;
        ' work runs inside its message loop through onDialog.
        Dim messages = Ui.Answering(answer, Sub() Session.Click(Session.Forms.Ana_Menu.LinkLabel4),
            Sub(f)
                ' Any other modal form, such as the Rapor_Menu that printing opens, goes to the
                ' caller's onDialog if one is given; Answering closes it after this returns.
                Dim trips = TryCast(f, SeferIslemleri)
                If trips Is Nothing Then
                    If onDialog IsNot Nothing Then onDialog(f)
                    Return
                End If
                Try
                    work(trips)
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ' The wrapping keeps the original exception as InnerException.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Return messages
    End Function

    ' a mouse click (or double click) on the row of `grid` whose `key` column holds `value`
    Private Shared Sub ClickRow(grid As DataGridView, key As String, value As String, Optional column As String = Nothing, Optional twice As Boolean = False)
        ' First throws when no row holds the value, which makes a missing row fail the test at
        ' this point; the key cell must not be Nothing.
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(key).Value.ToString() = value)
        ' When no column is named, the first visible column is used, because a DataGridView
        ' refuses a hidden cell as CurrentCell.
        Dim cell = row.Cells(If(column, grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Name))
        grid.CurrentCell = cell
        Dim name As String = If(twice, "OnCellDoubleClick", "OnCellClick")
        ' Grid cells have no PerformClick, so the protected OnCellClick or OnCellDoubleClick is
        ' raised by reflection to fire the handler the form wired.
        Session.Raise(grid, name, New DataGridViewCellEventArgs(cell.ColumnIndex, row.Index))
    End Sub

    ' LİSTELE with the search text and AÇIK/KAPALI, then a click on the trip
    Private Shared Sub SelectTrip(s As SeferIslemleri, tti As String, Optional closed As Boolean = False)
        s.Sorgulama.Text = tti
        ' SelectedIndex 0 is AÇIK and 1 is KAPALI; a closed trip is only listed and clickable with
        ' 1.
        s.SORGU_SEFERTIPI.SelectedIndex = If(closed, 1, 0)
        s.Button8.PerformClick()
        ClickRow(s.DataGridView1, "TTI_NO", tti)
    End Sub

    ''' <summary>
    ''' Returns the REF_KODU of each grid row in display order, for comparison with the refs the
    ''' helpers inserted.
    ''' </summary>
    Private Shared Function Keys(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("REF_KODU").Value.ToString()).ToList()
    End Function

    <Fact>
    Public Sub CreatesATripOfEachTypeWithTheVehicleAndItsDriver()
        SetUp()
        ' Each pass starts a new trip with Button6, fills it and saves it with Button1, giving one
        ' trip for each SEFER_TIPI index 0 to 4.
        OnTrips(DialogResult.Yes, Sub(s)
            For i As Integer = 0 To 4
                s.Button6.PerformClick()
                s.SEFER_TIPI.SelectedIndex = i
                ' Only loading (index 0) gets unit B as destination and only unloading (index 1)
                ' gets it as origin; the other three keep unit 1 at both ends, as the second
                ' assertion checks.
                If i = 0 Then s.VARIS_MERKEZI.SelectedItem = UnitB
                If i = 1 Then s.CIKIS_MERKEZI.SelectedItem = UnitB
                s.ARAC_PLAKA.SelectedItem = Plate
                s.TTI_NO.Text = "TTI808-E" & i
                ' The seal number contains an apostrophe, and the loop below checks that MUHUR_NO
                ' stores it unchanged.
                s.MUHUR_NO.Text = "M'808-E" & i
                s.Button1.PerformClick()
            Next
        End Sub)
        ' Ordering by TTI_NO lines E0 to E4 up with type indices 0 to 4.
        Dim made = Session.Rows("SELECT * FROM WELVIREX_001_SEFEROZT WHERE TTI_NO LIKE ▓TTI808-E░▓ ORDER BY TTI_NO")
        Assert.Equal({"ARAÇ YÜKLEME", "ARAÇ İNDİRME", "ŞUBE DAĞITIM", "ŞUBE ZİMMETİ", "ŞUBE ARAÇ ZİMMET"}, made.Cast(Of DataRow)().Select(Function(r) r("SEFER_TIPI").ToString()))
        Assert.Equal({"1>" & refB, refB & ">1", "1>1", "1>1", "1>1"}, made.Cast(Of DataRow)().Select(Function(r) r("CIKIS_BIRIM").ToString() & ">" & r("VARIS_BIRIM").ToString()))
        For Each r As DataRow In made
            ' For TTI808-E3, Substring(6) is "-E3", so the expected seal is M'808-E3; SEFER_DURUMU
            ' reading False means each new trip was saved open.
            Assert.Equal({"1", Plate, "KAMYON", "SEFER SÜRÜCÜSÜ", "M'808" & r("TTI_NO").ToString().Substring(6), "False"},
                         {r("BIRIM_REF").ToString(), r("ARAC_PLAKA").ToString(), r("ARAC_TIPI").ToString(), r("ADI_SOYADI").ToString(), r("MUHUR_NO").ToString(), r("SEFER_DURUMU").ToString()})
        Next
    End Sub

    <Fact>
    Public Sub ListsSearchesSelectsAndDeletesTheUnitsTrips()
        SetUp()
        ' The waybill is held by unit 1 and bound for unit B, so a loading trip offers it; the
        ' open trip is left empty and the closed trip carries it.
        Dim atf As String = Waybill("SEFER ALICI LİSTE", "▓1▓", refB)
        Dim open As String = Trip("TTI808-L1", "ARAÇ YÜKLEME", False)
        Dim closed As String = Trip("TTI808-L2", "ARAÇ YÜKLEME", True, atf)
        Dim shown As New List(Of String)
        OnTrips(DialogResult.Yes, Sub(s)
            ' The lower-case text, written with a dotless ı, must still match TTI808-L1, and at
            ' this point only the open trip may be listed.
            s.Sorgulama.Text = "ttı808-l"
            s.Button8.PerformClick()
            shown.Add(String.Join(",", Keys(s.DataGridView1)))
            s.Sorgulama.Text = "TTI808-L"
            ' Switching to KAPALI must list only the closed trip.
            s.SORGU_SEFERTIPI.SelectedIndex = 1
            s.Button8.PerformClick()
            shown.Add(String.Join(",", Keys(s.DataGridView1)))
            SelectTrip(s, "TTI808-L1")
            ' Selecting the open trip must fill its fields, offer the waybill in DataGridView2 and
            ' show no rows in DataGridView3.
            shown.Add(s.SEFER_TIPI.Text & "|" & s.ARAC_PLAKA.Text & "|" & s.ADI_SOYADI.Text & "|" & s.TTI_NO.Text & "|" & s.VARIS_MERKEZI.Text & "|" & Keys(s.DataGridView2).Contains(atf) & "|" & s.DataGridView3.Rows.Count)
            ' Double-clicking an open, empty trip deletes it once Yes is answered; the count of 0
            ' below checks this.
            ClickRow(s.DataGridView1, "TTI_NO", "TTI808-L1", twice:=True)
        End Sub)
        Assert.Equal({open, closed, "ARAÇ YÜKLEME|" & Plate & "|SEFER SÜRÜCÜSÜ|TTI808-L1|" & UnitB & "|True|0"}, shown)
        Assert.Equal(0, Session.Rows("SELECT REF_KODU FROM WELVIREX_001_SEFEROZT WHERE REF_KODU=▓" & open & "▓").Count)
    End Sub

    <Fact>
    Public Sub TheTripTypeDecidesWhichWaybillsItOffers()
        SetUp()
        ' The three waybills are: one held by unit 1 and bound for B, one held by no unit and
        ' bound for unit 1, and one held by and bound for unit 1 but marked delivered next.
        Dim held As String = Waybill("SEFER ALICI ZİMMETTE", "▓1▓", refB)
        Dim coming As String = Waybill("SEFER ALICI GELEN", "NULL", "1")
        Dim delivered As String = Waybill("SEFER ALICI TESLİM", "▓1▓", "1")
        Session.Send("UPDATE WELVIREX_001_ATFLER SET TESLIM_DURUMU=▓1▓ WHERE REF_KODU=▓" & delivered & "▓")
        Dim types = {"ARAÇ YÜKLEME", "ARAÇ İNDİRME", "ŞUBE DAĞITIM"}
        For i As Integer = 0 To 2
            Trip("TTI808-T" & i, types(i), False)
        Next
        Dim offered As New List(Of String)
        OnTrips(DialogResult.Yes, Sub(s)
            For i As Integer = 0 To 2
                SelectTrip(s, "TTI808-T" & i)
                Dim k = Keys(s.DataGridView2)
                ' Only the three test waybills are kept, in a fixed order, so any other rows in
                ' the grid do not affect the result.
                offered.Add(String.Join(",", {held, coming, delivered}.Where(Function(x) k.Contains(x))))
            Next
        End Sub)
        ' Loading offers the held waybill, unloading offers the held and the incoming ones, and
        ' distribution offers only the incoming one; none of the three offers the delivered
        ' waybill.
        Assert.Equal({held, held & "," & coming, coming}, offered)
    End Sub

    <Fact>
    Public Sub LoadsWaybillsIntoTheTripAndTakesThemOut()
        SetUp()
        Dim atf As String = Waybill("SEFER ALICI YÜKLE", "▓1▓", refB)
        Dim tripRef As String = Trip("TTI808-Y", "ARAÇ YÜKLEME", False)
        Session.Send("UPDATE WELVIREX_001_SEFEROZT SET ARAC_PLAKA=" & SqlMetin("06 TRP'808") & " WHERE REF_KODU=▓" & tripRef & "▓")    ' a plate typed with a quote
        Dim loaded As String = "", unloaded As String = ""
        Dim messages = OnTrips(DialogResult.Yes, Sub(s)
            SelectTrip(s, "TTI808-Y")
            ' SECIM is the selection cell; clicking it marks the waybill for Button4, which loads
            ' the marked rows into the trip.
            ClickRow(s.DataGridView2, "REF_KODU", atf, "SECIM")
            s.Button4.PerformClick()
            loaded = State(atf, tripRef) & "|" & Keys(s.DataGridView2).Contains(atf) & "|" & String.Join(",", Keys(s.DataGridView3))
            ClickRow(s.DataGridView3, "REF_KODU", atf, "SECIM3")
            ' Button5 takes the rows marked in SECIM3 out of the trip.
            s.Button5.PerformClick()
            unloaded = State(atf, tripRef) & "|" & Keys(s.DataGridView2).Contains(atf) & "|" & s.DataGridView3.Rows.Count
        End Sub)
        ' After loading, the waybill has CIKIS_DURUMU True, ZIMMET_BIRIM B and SEFER_REF the trip.
        ' The one SEFERDTY line carries the plate as stored on the trip row, the quoted one. The
        ' waybill has also left DataGridView2 and is the only row of DataGridView3.
        Assert.Equal("True," & refB & "," & tripRef & "|" & tripRef & "," & atf & ",1," & refB & ",06 TRP'808,ARAÇ YÜKLEME|False|" & atf, loaded)
        ' After the first comma the state reads ZIMMET_BIRIM 1 and SEFER_REF 0, with no SEFERDTY
        ' line; the waybill is offered again and the trip grid is empty.
        Assert.Equal("1,0||True|0", unloaded.Substring(unloaded.IndexOf(","c) + 1))    ' back with unit 1, out of the trip (CIKIS_DURUMU stays as it was: O10)
        Assert.Equal({"SEÇİLEN KARGOLAR SEFERE DAHİL ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", "SEÇİLEN KARGOLAR SEFERE DAHİL EDİLDİ",
                      "SEÇİLEN KARGOLAR SEFERDEN ÇIKARMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", "SEÇİLEN KARGOLAR SEFERDEN ÇIKARTTILDI"}, messages)
    End Sub

    ' the waybill's CIKIS_DURUMU,ZIMMET_BIRIM,SEFER_REF | the trip's SEFERDTY rows
    Private Shared Function State(atf As String, tripRef As String) As String
        Dim w = Session.Rows("SELECT CIKIS_DURUMU,ZIMMET_BIRIM,SEFER_REF FROM WELVIREX_001_ATFLER WHERE REF_KODU=▓" & atf & "▓")(0)
        Dim lines = Session.Rows("SELECT SEFER_REF,ATF_REF,CIKIS_BIRIM,VARIS_BIRIM,KISA_ACIKLAMA,ISLEM_TIPI FROM WELVIREX_001_SEFERDTY WHERE SEFER_REF=▓" & tripRef & "▓").Cast(Of DataRow)()
        ' Columns are joined with commas and lines with semicolons, so a trip without lines leaves
        ' nothing after the bar.
        Return String.Join(",", w("CIKIS_DURUMU"), w("ZIMMET_BIRIM"), w("SEFER_REF")) & "|" & String.Join(";", lines.Select(Function(r) String.Join(",", r.ItemArray)))
    End Function

    <Fact>
    Public Sub ClosesATripWithWaybills()
        SetUp()
        Dim tripRef As String = Trip("TTI808-K", "ARAÇ YÜKLEME", False, Waybill("SEFER ALICI KAPAT", "▓1▓", refB))
        Dim locked As Boolean
        Dim messages = OnTrips(DialogResult.Yes, Sub(s)
            SelectTrip(s, "TTI808-K")
            s.Button3.PerformClick()
            ' Once closed, the trip grid and the load and close buttons must all be disabled.
            locked = Not (s.DataGridView3.Enabled OrElse s.Button4.Enabled OrElse s.Button3.Enabled)
        End Sub)
        Assert.True(CBool(Session.Rows("SELECT SEFER_DURUMU FROM WELVIREX_001_SEFEROZT WHERE REF_KODU=▓" & tripRef & "▓")(0)(0)))
        Assert.True(locked)
        ' Only the last message is checked, the one that follows the closing.
        Assert.Equal("SEFER KAPATILDI. YAZDIRABİLİRSİNİZ.", messages.Last())
    End Sub

    <Fact>
    Public Sub PrintsTheManifestOfAClosedTripByItsType()
        SetUp()
        Dim atf As String = Waybill("SEFER ALICI TTI", "▓1▓", refB)
        Dim types = {"ARAÇ YÜKLEME", "ARAÇ İNDİRME", "ŞUBE DAĞITIM", "ŞUBE ZİMMETİ", "ŞUBE ARAÇ ZİMMET"}
        For i As Integer = 0 To 4
            ' All five trips are closed and carry the same waybill, so each manifest has exactly
            ' one line.
            Trip("TTI808-P" & i, types(i), True, atf)
        Next
        Dim printed As New List(Of String)
        OnTrips(DialogResult.Yes, Sub(s)
            For i As Integer = 0 To 4
                SelectTrip(s, "TTI808-P" & i, closed:=True)
                ' Button2 prints; each print opens a Rapor_Menu, which reaches the second lambda
                ' and is closed after it.
                s.Button2.PerformClick()
            Next
        End Sub, Sub(f)
            ' ReportSource is read late-bound here, which gives the report's Name and its
            ' DataSource table.
            Dim report = CType(f, Rapor_Menu).Raporlama.ReportSource
            Dim rows As DataTable = report.DataSource
            printed.Add(report.Name & "|" & String.Join(";", rows.Rows.Cast(Of DataRow)().Select(Function(r) r("TTI_NO").ToString() & "," & r("AL_UNVANI").ToString())))
        End Sub)
        ' Loading and unloading share YuklemeTTI.rpt, while each other type has its own report.
        Assert.Equal({"YuklemeTTI.rpt|TTI808-P0,SEFER ALICI TTI", "YuklemeTTI.rpt|TTI808-P1,SEFER ALICI TTI", "DagitimTTI.rpt|TTI808-P2,SEFER ALICI TTI",
                      "ZimmetTTI.rpt|TTI808-P3,SEFER ALICI TTI", "ZimmetARC.rpt|TTI808-P4,SEFER ALICI TTI"}, printed)
    End Sub

    <Fact>
    Public Sub RefusesWithoutATripOrWithAnEmptyOne()
        SetUp()
        ' The trip belongs to unit B, and B becomes the current unit below, so the trip is listed
        ' while that unit holds no waybill.
        Trip("TTI808-R0", "ARAÇ YÜKLEME", False, unit:=refB)
        Dim unit As String = SECILEN_BIRIMREF, unitName As String = SECILEN_BIRIMADI
        SECILEN_BIRIMREF = refB : SECILEN_BIRIMADI = UnitB    ' unit B holds no waybills
        Dim messages As List(Of String)
        ' The Finally restores the signed-in unit even when OnTrips throws, so later tests still
        ' run on unit 1.
        Try
            messages = OnTrips(DialogResult.Yes, Sub(s)
                SelectTrip(s, "TTI808-R0")
                ' The clicks are: load with nothing offered, unload from an empty trip, close and
                ' print an empty trip, then Button6 and Button1 save an unfilled trip, and Button4
                ' tries to load again.
                s.Button4.PerformClick()
                s.Button5.PerformClick()
                s.Button3.PerformClick()
                s.Button2.PerformClick()
                ' Button6 itself shows no message, so seven clicks give six messages.
                s.Button6.PerformClick()
                s.Button1.PerformClick()
                s.Button4.PerformClick()
            End Sub)
        Finally
            SECILEN_BIRIMREF = unit : SECILEN_BIRIMADI = unitName
        End Try
        Assert.Equal({"EKLENECEK ATF BULUNAMADI", "ÇIKARTTILACAK ATF BULUNAMADI", "KAPATMAYA ÇALIŞTIĞINIZ SEFERDE TUTARSIZLIK VAR. LÜTFEN KONTROL EDİNİZ.",
                      "YAZDIRMAYA ÇALIŞTIĞINIZ SEFERDE TUTARSIZLIK VAR. LÜTFEN KONTROL EDİNİZ.", "SEFER BİLGİLERİNDE EKSİKLİK VAR", "DAHİL EDİLECEK SEFER BULUNAMADI"}, messages)
    End Sub

    <Fact>
    Public Sub RefusesToDeleteOrPrintAnOpenTripWithWaybillsAndToTouchAClosedOne()
        SetUp()
        Dim atf As String = Waybill("SEFER ALICI RED", "▓1▓", refB)
        ' Both trips carry the waybill; the first stays open and the second is closed.
        Trip("TTI808-R1", "ARAÇ YÜKLEME", False, atf)
        Trip("TTI808-R2", "ARAÇ YÜKLEME", True, atf)
        Dim messages = OnTrips(DialogResult.Yes, Sub(s)
            SelectTrip(s, "TTI808-R1")
            ' The trip holds a waybill, so the delete is refused, and so is printing it while it
            ' is open.
            ClickRow(s.DataGridView1, "TTI_NO", "TTI808-R1", twice:=True)
            s.Button2.PerformClick()
            SelectTrip(s, "TTI808-R2", closed:=True)
            ' The closed trip can be neither deleted nor closed again.
            ClickRow(s.DataGridView1, "TTI_NO", "TTI808-R2", twice:=True)
            s.Button3.PerformClick()
        End Sub)
        Assert.Equal({"SECILEN SEFERİN İÇİNDE KARGO OLDUĞUNDAN DOLAYİ SİLEMEZSİNİZ", "SEFER KAPATILMADAN TTI YAZDIRAMAZSINIZ!",
                      "SECILEN SEFER KAPALI OLDUĞUNDAN DOLAYİ SİLEMEZSİNİZ", "SEFER ZATEN KAPALI DURUMDADIR. TEKRAR KAPATAMAZSINIZ"}, messages)
        ' BIRIM_REF=1 leaves out TTI808-R0 of unit B, so only the two trips of this test are
        ' counted.
        Assert.Equal(2, Session.Rows("SELECT REF_KODU FROM WELVIREX_001_SEFEROZT WHERE TTI_NO LIKE ▓TTI808-R░▓ AND BIRIM_REF=▓1▓").Count)
    End Sub

End Class
