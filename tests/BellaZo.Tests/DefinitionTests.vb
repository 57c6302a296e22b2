Imports System.Reflection

' The definition screens of Ana_Menu's ARAÇLAR menu, each opened from its menu item as a user does.
' Names used here start with DEF / codes 9D.. so that they don't meet other classes' rows.
Public Class DefinitionScreenTests

    <Fact>
    Public Sub FirmaBilgileriSavesTheCompanyData()
        Session.Start()
        ' Captured inside the steps, since the screen is gone once Through returns; the short name
        ' it showed on opening must equal KISA_ADI of the REF_KODU 1 row.
        Dim shown As String = Nothing
        Through(Session.Forms.Ana_Menu.Firma_Bilgileri,
                Sub(f As FirmaBilgileri)
                    shown = f.Kisa_Adi.Text
                    f.Vergı_No.Text = "DEF-1234"
                    f.Tel_No.Text = "0312 000 00 01"
                    Press(f, "Button1")
                End Sub)
        ' The company row is REF_KODU 1; the test leaves the typed tax and phone numbers in it, so
        ' the values asserted are the ones just typed, not earlier data.
        Dim row = Session.Rows("SELECT * FROM WELVIREX_FIRMA WHERE REF_KODU=1")(0)
        Assert.Equal(row("KISA_ADI"), shown)
        Assert.Equal("DEF-1234", row("VERGI_NO"))
        Assert.Equal("0312 000 00 01", row("TEL_NO"))
    End Sub

    <Fact>
    Public Sub FirmaBirimleriAddsSavesSearchesAndDeletesAUnitAndAddsALine()
        Session.Start()
        Const Lines As String = "SELECT * FROM WELVIREX_001_HATLAR WHERE HAT_ADI=▓DEF HATTI▓"
        ' The -1 and Nothing starting values make the asserts fail if the steps never ran.
        ' lineCount is taken first because DEF HATTI lines stay behind after each run, and the
        ' test expects only one more.
        Dim saved As DataRow = Nothing, found As Integer = -1, lineCount As Integer = Session.Rows(Lines).Count
        ' The newest unit, shown on opening, hangs on the second of two transfer centres; KAYDET keeps it there.
        For Each code In {"9DT", "9DU"}
            Session.Send("INSERT INTO WELVIREX_001_BIRIMLER(BIRIM_KODU,BIRIM_ADI,BIRIM_TIPI,KASA_TARIHI) VALUES(▓" & code & "▓,▓DEF AKTARMA " & code & "▓,▓AKTARMA MERKEZİ▓,▓2000-10-10▓)")
        Next
        ' 9DU was inserted just above, so OwnUnit finds it instead of inserting, and returns its
        ' REF_KODU as text for splicing into the next INSERT.
        Dim centre = OwnUnit("9DU", False)
        Session.Send("INSERT INTO WELVIREX_001_BIRIMLER(BIRIM_KODU,BIRIM_ADI,BIRIM_TIPI,KASA_TARIHI,AKTARMA_REF) VALUES(▓9DV▓,▓DEF BAĞLI ŞUBE▓,▓ŞUBE MÜDÜRLÜĞÜ▓,▓2000-10-10▓," & centre & ")")
        Dim keptCentre As String = Nothing
        Through(Session.Forms.Ana_Menu.BirimGirisleri,
                Sub(f As FirmaBirimleri)
                    Press(f, "Button1")
                    ' Read right after that first KAYDET, so the assert at the end checks only
                    ' what saving the untouched screen did to AKTARMA_REF.
                    keptCentre = Session.Rows("SELECT AKTARMA_REF FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓9DV▓")(0)(0).ToString()
                    Press(f, "Button3")                         ' EKLE: the new unit is shown
                    f.Birim_Kodu.Text = "9DA"
                    ' Typed in lower case; the asserts expect it stored upper-cased by Turkish
                    ' rules, where i becomes İ: def deneme şubesi is stored as DEF DENEME ŞUBESİ.
                    f.Birim_Adi.Text = "def deneme şubesi"
                    f.Birim_Tipi.SelectedItem = "ŞUBE MÜDÜRLÜĞÜ"
                    f.Birim_Durumu.SelectedItem = "AKTİF"
                    Press(f, "Button1")                         ' KAYDET
                    ' Read inside the steps, before KART SİL removes the row.
                    saved = Session.Rows("SELECT * FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓9DA▓")(0)
                    f.TextBox1.Text = "DEF DENEME"
                    ' Enter on the search box runs the search; exactly one grid row must come back
                    ' for DEF DENEME.
                    Raise(f.TextBox1, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                    found = f.DataGridView1.Rows.Count
                    Pick(f.DataGridView1, "OnCellClick", "BIRIM_KODU", "9DA")
                    Raise(f.Label18, "OnDoubleClick", EventArgs.Empty)   ' "Bağlı Hat": type a new line
                    f.Bagli_Hat.Text = "DEF HATTI"
                    Raise(f.Bagli_Hat, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                    Press(f, "Button4")                         ' KART SİL
                End Sub)
        Assert.Equal(centre, keptCentre)
        Assert.Equal("DEF DENEME ŞUBESİ", saved("BIRIM_ADI"))
        Assert.Equal("ŞUBE MÜDÜRLÜĞÜ", saved("BIRIM_TIPI"))
        Assert.True(CBool(saved("ACTIVE")))
        Assert.Equal(1, found)
        ' No row left for 9DA shows KART SİL removed the unit, while the DEF HATTI line added
        ' through it stays, one more than lineCount.
        Assert.Equal(0, Session.Rows("SELECT * FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓9DA▓").Count)
        Assert.Equal(lineCount + 1, Session.Rows(Lines).Count)
    End Sub

    <Fact>
    Public Sub MusteriSozlesmeAddsSavesSearchesAndDeletesAContract()
        Session.Start()
        Dim saved As DataRow = Nothing, found As Integer = -1
        Through(Session.Forms.Ana_Menu.MusteriGirisleri,
                Sub(f As MusteriSozlesme)
                    Press(f, "Button3")                         ' EKLE
                    ' Clicking the highest REF_KODU loads the record EKLE just added into the
                    ' fields before they are filled.
                    PickNewest(f.DataGridView1, "OnCellContentClick")
                    f.Musteri_Unvani.Text = "def sözleşme müşterisi"
                    f.Sozlesme_Tipi.SelectedItem = "DESİ KG"
                    f.Bagli_Birim.SelectedIndex = 0
                    ' Comma as decimal mark and a day-first date: the asserts expect 12,50 stored
                    ' as 12.5 and 31.12.2031 as 31 December 2031.
                    f.Dosya_Fiyati.Text = "12,50"
                    f.Bittis_Tarihi.Text = "31.12.2031"
                    ' Taken before KAYDET so the saved row, and later the grid row, can be found
                    ' by key.
                    Dim ref As String = f.Ref_Kodu.Text
                    Press(f, "Button1")                         ' KAYDET
                    saved = Session.Rows("SELECT * FROM WELVIREX_001_SOZLESME WHERE REF_KODU=" & ref)(0)
                    f.TextBox1.Text = "DEF SÖZLEŞME"
                    Raise(f.TextBox1, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                    found = f.DataGridView1.Rows.Count
                    Pick(f.DataGridView1, "OnCellContentClick", "REF_KODU", ref)
                    Press(f, "Button4")                         ' KART SİL
                End Sub)
        Assert.Equal("DEF SÖZLEŞME MÜŞTERİSİ", saved("MUSTERI_UNVANI"))
        Assert.Equal("DESİ KG", saved("SOZLESME_TIPI"))
        Assert.Equal(12.5D, CDec(saved("DOSYA_FIYATI")))
        Assert.Equal(New Date(2031, 12, 31), saved("BITTIS_TARIHI"))
        Assert.False(IsDBNull(saved("BIRIM_REF")))
        Assert.Equal(1, found)
        ' With ░ read as %, as the PostgreSQL client rewrites it, the check covers every contract
        ' whose customer name starts with DEF SÖZLEŞME.
        Assert.Equal(0, Session.Rows("SELECT * FROM WELVIREX_001_SOZLESME WHERE MUSTERI_UNVANI LIKE ▓DEF SÖZLEŞME░▓").Count)
    End Sub

    <Fact>
    Public Sub AracBilgileriAddsSavesSearchesAndDeletesAVehicle()
        Session.Start()
        Dim saved As DataRow = Nothing, found As Integer = -1
        Through(Session.Forms.Ana_Menu.AracBilgileriM,
                Sub(f As AracBilgileri)
                    Press(f, "Button3")                         ' EKLE
                    ' This screen's grid loads a row on a plain Click, so ClickRow raises OnClick
                    ' with EventArgs.Empty rather than cell event arguments.
                    PickNewest(f.DataGridView1, "OnClick")
                    f.Plaka_No.Text = "06 DEF 901"
                    f.Yetkili_Kisi.Text = "DEF ŞOFÖR"
                    f.Arac_Durumu.SelectedItem = "KİRALIK"
                    Press(f, "Button1")                         ' KAYDET
                    saved = Session.Rows("SELECT * FROM WELVIREX_001_ARACLAR WHERE REF_KODU=" & f.Ref_Kodu.Text)(0)
                    ' Lower-case search text; found must still be 1, matching the row saved as DEF
                    ' ŞOFÖR.
                    f.TextBox1.Text = "def şoför"
                    Raise(f.TextBox1, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                    found = f.DataGridView1.Rows.Count
                    Pick(f.DataGridView1, "OnClick", "PLAKA_NO", "06 DEF 901")
                    Press(f, "Button4")                         ' KART SİL
                End Sub)
        Assert.Equal("06 DEF 901", saved("PLAKA_NO"))
        Assert.Equal("KİRALIK", saved("ARAC_DURUMU"))
        Assert.Equal(1, found)
        Assert.Equal(0, Session.Rows("SELECT * FROM WELVIREX_001_ARACLAR WHERE PLAKA_NO=▓06 DEF 901▓").Count)
    End Sub

    <Fact>
    Public Sub BirimHinterlandAddsACityAndADistrictOfAUnitThenDeletesTheCity()
        Session.Start()
        Dim found As Integer = -1, district As DataRow = Nothing, renamed As DataRow = Nothing
        Through(Session.Forms.Ana_Menu.BirimHinterlandG,
                Sub(f As BirimHinterland)
                    f.Il_Kodu.Text = "D9"
                    f.Il_Adi.Text = "defil"
                    Press(f, "Button5")                         ' İL EKLE
                    ' The name was typed as defil; searching DEFİL with a dotted İ expects it
                    ' stored upper-cased by Turkish rules.
                    f.TextBox2.Text = "DEFİL"
                    Raise(f.TextBox2, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                    found = f.DataGridView3.Rows.Count
                    Pick(f.DataGridView3, "OnCellClick", "IL_KODU", "D9")  ' lists its districts and the units
                    f.Hilce_Adi.Text = "defilçe"
                    ' FindString gives the index of the first item starting with 000001 - ; the
                    ' asserts expect that choice to store BIRIM_REF 1.
                    f.HBirim_Adi.SelectedIndex = f.HBirim_Adi.FindString("000001 - ")
                    Press(f, "Button3")                         ' İLÇE EKLE
                    Dim city As String = f.SehirRef_Kodu.Text
                    ' (0) takes the first district of the city added in this run, which at this
                    ' point is the one just added.
                    district = Session.Rows("SELECT * FROM WELVIREX_001_ILCELER WHERE ILLER_REF=" & city)(0)
                    Pick(f.DataGridView2, "OnClick", "ILCE_ADI", "DEFİLÇE")     ' edit the district
                    f.Hilce_Adi.Text = "defsemt"
                    f.HBirim_Adi.SelectedIndex = f.HBirim_Adi.FindString("000001 - ")
                    Press(f, "Button1")
                    ' Same query after the edit: the first district must now read DEFSEMT, so
                    ' Button1 has to change that row rather than leave DEFİLÇE first.
                    renamed = Session.Rows("SELECT * FROM WELVIREX_001_ILCELER WHERE ILLER_REF=" & city)(0)
                    Pick(f.DataGridView3, "OnCellDoubleClick", "IL_KODU", "D9")  ' double-click deletes the city
                End Sub)
        Assert.Equal(1, found)
        Assert.Equal("DEFİLÇE", district("ILCE_ADI"))
        Assert.Equal(1, district("BIRIM_REF"))
        Assert.Equal("DEFSEMT", renamed("ILCE_ADI"))
        Assert.Equal(0, Session.Rows("SELECT * FROM WELVIREX_001_ILLER WHERE IL_KODU=▓D9▓").Count)
    End Sub

    <Fact>
    Public Sub KasaHesaplariAddsAnAccountAndRefusesAShortName()
        Session.Start()
        Const Accounts As String = "SELECT * FROM WELVIREX_001_KASAHESAP WHERE HESAP_KODU=▓9D01▓"
        ' Nothing here deletes the account, so rows for 9D01 build up across runs and every count
        ' is taken relative to before; -1 makes the asserts fail if the steps never ran.
        Dim before As Integer = Session.Rows(Accounts).Count, afterRefusal As Integer = -1, listed As Integer = -1
        Dim messages = Through(Session.Forms.Ana_Menu.KasaHesalariButton,
                Sub(f As KasaHesaplari)
                    f.HESAP_KODU.Text = "9D01"
                    f.HESAP_ADI.Text = "DEF"
                    ' Button1 is reachable on this form, so it is clicked directly instead of
                    ' through Press.
                    f.Button1.PerformClick()                    ' refused: a name of 5 characters or less
                    afterRefusal = Session.Rows(Accounts).Count
                    f.HESAP_ADI.Text = "def yakıt gideri"
                    f.HESAP_TIPI.SelectedItem = "KASA ÇIKIŞ FİŞİ"
                    f.Button1.PerformClick()
                    ' Counts grid rows holding 9D01; the assert expects before + 1, so the list
                    ' must show the accounts of earlier runs and the new one alike.
                    listed = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) "9D01".Equals(r.Cells("HESAP_KODU").Value))
                End Sub)
        ' The first message box must be the refusal of the three-letter name.
        Assert.StartsWith("GİRİLEN BİLGİLERDE TUTARSIZLIK", messages(0))
        Assert.Equal(before, afterRefusal)
        Dim rows = Session.Rows(Accounts)
        Assert.Equal(before + 1, rows.Count)
        Assert.Equal(before + 1, listed)
        Dim added = rows(rows.Count - 1)
        Assert.Equal("DEF YAKIT GİDERİ", added("HESAP_ADI"))
        Assert.Equal("KASA ÇIKIŞ FİŞİ", added("BAGLI_FIS"))
        Assert.True(CBool(added("ACTIVE")))
    End Sub

    <Fact>
    Public Sub HesapGirisleriAddsSavesSearchesAndDeletesAnAccount()
        Session.Start()
        Dim saved As DataRow = Nothing, found As Integer = -1
        Through(Session.Forms.Ana_Menu.KullaniciHesaplariM,
                Sub(f As HesapGirisleri)
                    Press(f, "Button3")                         ' EKLE
                    PickNewest(f.DataGridView1, "OnCellClick")
                    f.ADI_SOYADI.Text = "DEF KULLANICI"
                    f.HESAP_ADI.Text = "DEFUSER"
                    f.HESAP_PASS.Text = "defpass"
                    ' The entry starting 101 - is expected to store BIRIM_REF 1.
                    f.BIRIM_ADI.SelectedIndex = f.BIRIM_ADI.FindString("101 - ")
                    f.USER_YETKI.SelectedItem = "USER"
                    f.HESAP_DURUMU.SelectedItem = "AKTİF"
                    Dim ref As String = f.REF_KODU.Text
                    Press(f, "Button1")                         ' KAYDET
                    saved = Session.Rows("SELECT * FROM WELVIREX_001_HESAPLAR WHERE REF_KODU=" & ref)(0)
                    ' Searched in lower case with dotless ı; found must be 1 for the row named DEF
                    ' KULLANICI.
                    f.TextBox1.Text = "def kullanıcı"
                    Raise(f.TextBox1, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                    found = f.DataGridView1.Rows.Count
                    Pick(f.DataGridView1, "OnCellClick", "REF_KODU", ref)
                    Press(f, "Button4")                         ' KART SİL
                End Sub)
        Assert.Equal("DEFUSER", saved("HESAP_ADI"))
        Assert.Equal("USER", saved("USER_YETKI"))
        Assert.Equal(1, saved("BIRIM_REF"))
        Assert.True(CBool(saved("ACTIVE")))
        Assert.Equal(1, found)
        Assert.Equal(0, Session.Rows("SELECT * FROM WELVIREX_001_HESAPLAR WHERE HESAP_ADI=▓DEFUSER▓").Count)
    End Sub

    <Fact>
    Public Sub MatbuEvrakShowsAndSavesTheActiveUnitsSerials()
        Session.Start()
        ' 9DM is made inactive on first use only; the screen works on it through AsUnit, not
        ' through a login to it.
        Dim shown As String = Nothing, unit As String = OwnUnit("9DM", False)
        ' Read before the screen opens: earlier runs leave 0000000123 here, so the value shown on
        ' opening is compared with whatever is stored, not with the 0000000007 OwnUnit first
        ' writes.
        Dim stored = Session.Rows("SELECT FATURA_NO FROM WELVIREX_001_BIRIMLER WHERE REF_KODU=" & unit)(0)("FATURA_NO")
        AsUnit(unit,
               Sub() Through(Session.Forms.Ana_Menu.MatbuEvrakM,
                             Sub(f As MatbuEvrak)
                                 shown = f.Fatura_No.Text
                                 f.Fatura_Seri.Text = "DF"
                                 f.Fatura_No.Text = "123"
                                 f.Atf_No.Text = "45"
                                 Press(f, "Button1")
                             End Sub))
        Dim row = Session.Rows("SELECT * FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓9DM▓")(0)
        Assert.Equal(stored, shown)
        Assert.Equal("DF", row("FATURA_SERI"))
        ' The typed 123 and 45 are expected padded with zeros to ten digits.
        Assert.Equal("0000000123", row("FATURA_NO"))
        Assert.Equal("0000000045", row("ATF_NO"))
    End Sub

    <Fact>
    Public Sub BarkodYaziciSavesTheActiveUnitsPrinterSettings()
        Session.Start()
        ' The settings are expected on the row of 9DB, the unit made active through AsUnit, not on
        ' the login unit.
        AsUnit(OwnUnit("9DB", False),
               Sub() Through(Session.Forms.Ana_Menu.BarkodYazicilar,
                             Sub(f As BarkodYazici)
                                 f.Baski_Hizi.SelectedItem = "C"
                                 f.Baski_Sicak.SelectedItem = "12"
                                 f.Barkod_Tipi.SelectedItem = "D"
                                 f.Barkod_Bekle.SelectedItem = "150"
                                 Press(f, "Button1")
                             End Sub))
        Dim row = Session.Rows("SELECT * FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓9DB▓")(0)
        Assert.Equal("C", row("BASKI_HIZI"))
        Assert.Equal("12", row("BASKI_SICAK"))
        Assert.Equal("D", row("BARKOD_TIPI"))
        Assert.Equal("150", row("BARKOD_BEKLE"))
    End Sub

    <Fact>
    Public Sub AUserAccountIsRefusedTheDefinitionScreens()
        Session.Start()
        ' The global role is saved and set to USER; Finally puts it back so later tests keep the
        ' login's rights even when an assert fails.
        Dim role As String = USER_YETKISI, opened As Boolean = False
        USER_YETKISI = "USER"
        Try
            Dim messages = Through(Session.Forms.Ana_Menu.BirimHinterlandG, Sub(f As BirimHinterland) opened = True)
            ' Trim drops padding around the text; the refusal must be the only message box.
            Assert.Equal({"UYGULAMANIN BU BÖLÜMÜNE GİRİŞ İÇİN YETKİNİZ BULUNMUYOR."}, messages.Select(Function(m) m.Trim()))
            ' opened stays False only if no BirimHinterland reached the steps.
            Assert.False(opened)
        Finally
            USER_YETKISI = role
        End Try
    End Sub

    ' ------------------------------------------------------------------ helpers

    ' Clicks the menu item; the steps run on the screen it opens with ShowDialog, with every message
    ' box answered Yes, then it closes. Returns the texts of all message boxes.
    Friend Shared Function Through(Of T As Form)(ByVal item As ToolStripMenuItem, ByVal steps As Action(Of T)) As List(Of String)
        Return Ui.Answering(DialogResult.Yes, Sub() item.PerformClick(),
                            Sub(f)
                                ' Only a form of type T runs the steps; for any other the callback
                                ' does nothing, so when the menu opens no T the steps never run
                                ' and the callers' starting values stay as set.
                                If TypeOf f Is T Then steps(CType(f, T))
                            End Sub)
    End Function

    ' Clicks a button by name (most screens' Button1 is Private).
    Friend Shared Sub Press(ByVal f As Form, ByVal name As String)
        ' Find searches nested containers too because of True; no control of that name makes (0)
        ' throw IndexOutOfRangeException, and a control that is not a Button makes CType throw
        ' InvalidCastException.
        CType(f.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ' Makes the grid row whose column holds the value current and clicks it with the given event.
    Friend Shared Sub Pick(ByVal grid As DataGridView, ByVal method As String, ByVal column As String, ByVal value As String)
        ' Compares text, so an integer REF_KODU matches a key given as a string; First throws
        ' InvalidOperationException when no row holds the value.
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(column).Value.ToString()) = value)
        ClickRow(grid, method, row)
    End Sub

    ' Clicks the row with the highest REF_KODU (the one just added).
    Friend Shared Sub PickNewest(ByVal grid As DataGridView, ByVal method As String)
        ' CInt makes the order numeric: keys 9, 17 and 120 pick 120, where text order would pick
        ' 9.
        ClickRow(grid, method, grid.Rows.Cast(Of DataGridViewRow)().OrderByDescending(Function(r) CInt(r.Cells("REF_KODU").Value)).First())
    End Sub

    Private Shared Sub ClickRow(ByVal grid As DataGridView, ByVal method As String, ByVal row As DataGridViewRow)
        ' CurrentCell can only be set to a visible cell, so the first visible one is used; its
        ' column index also goes into the cell event arguments.
        Dim cell = row.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        grid.CurrentCell = cell
        ' Plain Click handlers take EventArgs, the cell events DataGridViewCellEventArgs carrying
        ' the column and row of the chosen cell.
        If method = "OnClick" Then
            Raise(grid, method, EventArgs.Empty)
        Else
            Raise(grid, method, New DataGridViewCellEventArgs(cell.ColumnIndex, row.Index))
        End If
    End Sub

    ' A unit of this class's own (set-up row of the unit screen), returned by REF_KODU.
    Friend Shared Function OwnUnit(ByVal code As String, ByVal active As Boolean) As String
        ' Inserts only when no row has the code, so later calls return the existing unit
        ' unchanged, with whatever serials and ACTIVE earlier runs left; active is spliced in as
        ' True or False.
        If Session.Rows("SELECT REF_KODU FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓" & code & "▓").Count = 0 Then
            Session.Send("INSERT INTO WELVIREX_001_BIRIMLER(BIRIM_KODU,BIRIM_ADI,BIRIM_TIPI,FATURA_SERI,FATURA_NO,ATF_SERI,ATF_NO,KASA_TARIHI,ACTIVE,HAT_REF) " &
                         "VALUES(▓" & code & "▓,▓DEF BİRİM " & code & "▓,▓ŞUBE MÜDÜRLÜĞÜ▓,▓D▓,▓0000000007▓,▓E▓,▓0000000008▓,▓2000-01-01▓,▓" & active & "▓,1)")
        End If
        ' Looked up again after a possible insert so the key is the one the table assigned;
        ' returned as text for building SQL.
        Return Session.Rows("SELECT REF_KODU FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓" & code & "▓")(0)("REF_KODU").ToString()
    End Function

    ' Runs the action with the given unit active, then restores the login unit.
    Friend Shared Sub AsUnit(ByVal unit As String, ByVal action As Action)
        ' SECILEN_BIRIMREF holds the active unit; Finally restores it even when the action throws.
        Dim before As String = SECILEN_BIRIMREF
        SECILEN_BIRIMREF = unit
        Try
            action()
        Finally
            SECILEN_BIRIMREF = before
        End Try
    End Sub

End Class

' Statement shapes that a rewrite to PostgreSQL could break, through the screens that send them.
Public Class DefinitionStatementTests

    <Fact>
    Public Sub AnAliasThatIsAlsoAColumnNameComesBackAsThatColumn()
        ' Under the PostgreSQL rewrite, SELECT BOLGE_REF=(SELECT REF_KODU FROM X) FROM T becomes
        ' SELECT ( SELECT REF_KODU FROM X ) AS "BOLGE_REF" FROM T, so the global BOLGE_REF must
        ' equal the unit's own column and no message appear.
        Session.Start()
        ' Ana_Menu.vb:73 BOLGE_REF=(SELECT REF_KODU ...) FROM .._BIRIMLER, which also has a BOLGE_REF column
        Dim messages = Ui.Answering(DialogResult.OK, Sub() Session.Forms.Ana_Menu.AnaGiris())
        Assert.Empty(messages)
        Assert.Equal(Session.Rows("SELECT BOLGE_REF FROM WELVIREX_001_BIRIMLER WHERE REF_KODU=" & SECILEN_BIRIMREF)(0)("BOLGE_REF").ToString(), BOLGE_REF)
    End Sub

    <Fact>
    Public Sub AFlagComparedWithOneListsOnlyActiveUnits()
        Session.Start()
        ' 9DQ is active and 9DP inactive; OwnUnit never updates an existing row, so these flags
        ' hold from each unit's first creation.
        DefinitionScreenTests.OwnUnit("9DQ", True)
        DefinitionScreenTests.OwnUnit("9DP", False)
        Dim listed As New List(Of String)
        ' The unit grid's query compares the flag with 1; the rewrite gives true for a boolean
        ' column, so only the active unit may appear.
        DefinitionScreenTests.Through(Session.Forms.Ana_Menu.BirimHinterlandG,
            Sub(f As BirimHinterland) listed.AddRange(f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("BIRIM_KODU").Value.ToString())))
        Assert.Contains("9DQ", listed)
        Assert.DoesNotContain("9DP", listed)
    End Sub

    <Fact>
    Public Sub ADateTypedDayFirstIsStoredAsThatDay()
        Session.Start()
        ' a cargo that has arrived at the unit (made by the waybill and dispatch jobs)
        Session.Send("INSERT INTO WELVIREX_001_ATFLER(ATF_TARIH,BIRIM_REF,VARIS_BIRIM,AL_UNVANI,ONAY_DURUMU,ACTIVE) VALUES(▓1999-02-01▓,1," & SECILEN_BIRIMREF & ",▓DEF TESLİM ALICISI▓,1,1)")
        ' MAX with alias R picks the newest cargo for this receiver, since each run inserts
        ' another.
        Dim ref As String = Session.Rows("SELECT MAX(REF_KODU) AS R FROM WELVIREX_001_ATFLER WHERE AL_UNVANI=▓DEF TESLİM ALICISI▓")(0)("R").ToString()
        Dim messages = Ui.Answering(DialogResult.Yes,
            Sub()
                Dim f = Session.Forms.TeslimatGirisleri
                f.Show()
                DefinitionScreenTests.Pick(f.DataGridView1, "OnCellClick", "REF_KODU", ref)
                f.TESLIM_DURUMU.Checked = True
                f.TESLIM_ALAN.Text = "DEF ALAN KİŞİ"
                f.TESLIM_TARIHI.Text = "03.02.1999"          ' TeslimatGirisleri.vb:175 writes the picker's text as is
                DefinitionScreenTests.Press(f, "Button2")
                f.Close()
            End Sub)
        Dim row = Session.Rows("SELECT * FROM WELVIREX_001_ATFLER WHERE REF_KODU=" & ref)(0)
        ' The message texts are joined into the assert's failure text to show why the delivery was
        ' not saved.
        Assert.True(CBool(row("TESLIM_DURUMU")), String.Join(" | ", messages))
        ' 03.02.1999 read day first is 3 February; read month first it would be 2 March.
        Assert.Equal(New Date(1999, 2, 3), row("TESLIM_TARIHI"))
    End Sub

    <Fact>
    Public Sub ALikeOnAnIntegerKeyListsAllUnits()
        Session.Start()
        Dim units As New List(Of String)
        ' KasaOzetRaporu.vb:72: "000 - HEPSİ" filters with BIRIMLER.REF_KODU LIKE '%'
        Dim messages = Ui.Answering(DialogResult.OK,
            Sub()
                Dim f = Session.Forms.KasaOzetRaporu
                f.Show()
                ' Under the rewrite, BIRIMLER.REF_KODU LIKE '%' becomes CAST(BIRIMLER.REF_KODU AS
                ' text) ILIKE '%', which matches every key, so MERKEZ ŞUBE must be listed.
                f.Listele.PerformClick()
                units.AddRange(f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("BIRIM_ADI").Value.ToString()))
                f.Close()
            End Sub)
        Assert.Empty(messages)
        Assert.Contains("MERKEZ ŞUBE", units)
    End Sub

End Class
