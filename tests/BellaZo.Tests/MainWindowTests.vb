Imports System.Reflection

''' <summary>The login (Giris) and the main window's (Ana_Menu) own jobs.</summary>
Public Class MainWindowLoginTests

    ''' <summary>Drives Giris alone, as Ana_Menu_Load shows it, without AnaGiris (which ends the program on a refusal).</summary>
    Friend Shared Sub LogIn(ByVal ad As String, ByVal sifre As String)
        ' ShowDialog does not return until the login form closes. The second lambda receives the
        ' Giris form and fills and submits it. Any message box, such as a refusal, is answered OK.
        Ui.Answering(DialogResult.OK, Sub() Session.Forms.Giris.ShowDialog(),
                     Sub(f)
                         Dim login = CType(f, Giris)
                         login.HESAP_ADI.Text = ad
                         login.HESAP_PASS.Text = sifre
                         login.GirisButton.PerformClick()
                     End Sub)
    End Sub

    ''' <summary>The unit combo (Private in Ana_Menu), found by name on its menu strip. On the forms' thread.</summary>
    Friend Shared Function BirimKutusu() As ToolStripComboBox
        Return CType(Session.Forms.Ana_Menu.MenuStrip1.Items("SECILENBIRIM"), ToolStripComboBox)
    End Function

    <Fact>
    Public Sub GoodLoginFillsTheGlobalsAndTheMainWindow()
        ' The globals below are compared with the ADMIN row, so the session started here is
        ' expected to be logged in as ADMIN.
        Session.Start()
        Dim hesap = Session.Rows("SELECT * FROM WELVIREX_001_HESAPLAR WHERE HESAP_ADI=▓ADMIN▓")(0)
        ' The unit row is found by the account's BIRIM_REF.
        Dim birim = Session.Rows("SELECT * FROM WELVIREX_001_BIRIMLER WHERE REF_KODU=" & hesap("BIRIM_REF"))(0)
        Assert.Equal("001", FIRMA_REF)
        Assert.Equal("EVET", GIRIS_ONAY)
        Assert.Equal(hesap("REF_KODU").ToString, USER_REF)
        Assert.Equal(hesap("USER_YETKI").ToString, USER_YETKISI)
        Assert.Equal(hesap("BIRIM_REF").ToString, SECILEN_BIRIMREF)
        Assert.Equal(birim("BIRIM_TIPI").ToString, SECILEN_BIRIMTIP)
        Assert.False(String.IsNullOrEmpty(BU_GUN))
        Ui.Run(Sub()
                   Dim ana = Session.Forms.Ana_Menu
                   ' The account label is TAMAMLA4 of the account's REF_KODU, then " - ", then the
                   ' full name.
                   Assert.Equal(TAMAMLA4(hesap("REF_KODU").ToString) & " - " & hesap("ADI_SOYADI").ToString, ana.AKTIF_HESAP.Text)
                   Assert.Equal(birim("BIRIM_KODU").ToString & " - " & birim("BIRIM_ADI").ToString, BirimKutusu().Text)
                   Assert.Equal(birim("BIRIM_TIPI").ToString, ana.BIRIM_TIPI.Text)
                   ' The banner text is expected to be KISA_ADI from the firm row with REF_KODU 1.
                   Assert.Equal(Session.Rows("SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=1")(0)(0).ToString, ana.Reklam_Bant.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndSetsNoGlobal()
        Session.Start()
        ' The globals are saved and blanked, so a refused login that wrote any of them would show
        ' up in the assertion. The Finally restores them and GIRIS_ONAY for later tests.
        Dim saved = {FIRMA_REF, USER_REF, USER_YETKISI, SECILEN_BIRIMREF}
        FIRMA_REF = "" : USER_REF = "" : USER_YETKISI = "" : SECILEN_BIRIMREF = ""
        Try
            LogIn("ADMIN", "yanlis")
            Assert.Equal("HAYIR", GIRIS_ONAY)
            Assert.Equal({"", "", "", ""}, {FIRMA_REF, USER_REF, USER_YETKISI, SECILEN_BIRIMREF})
        Finally
            FIRMA_REF = saved(0) : USER_REF = saved(1) : USER_YETKISI = saved(2) : SECILEN_BIRIMREF = saved(3)
            GIRIS_ONAY = "EVET"
        End Try
    End Sub

    <Fact>
    Public Sub ChangedPasswordLogsIn()
        Session.Start()
        Try
            Dim messages = Ui.Answering(DialogResult.Yes,
                Sub()
                    Dim ana = Session.Forms.Ana_Menu
                    ' This opens Panel1, prefilled with the current account name.
                    ana.KullaniciDeğiştir.PerformClick()
                    Assert.True(ana.Panel1.Visible)
                    Assert.Equal("ADMIN", ana.HESAP_ADINIZ.Text)
                    ana.YENI_ADINIZ.Text = "ANAPENCERE"
                    ana.YENI_SIFRE.Text = "yeni123"
                    ' Button1 saves the new name and password and hides the panel. Any
                    ' confirmation question is answered Yes, which is why only the last message is
                    ' checked.
                    ana.Button1.PerformClick()
                    Assert.False(ana.Panel1.Visible)
                End Sub)
            Assert.Equal("HESAP BİLGİLERİNİZ BAŞARILI BİR ŞEKİLDE DEĞİŞTİRİLDİ", messages.Last())
            ' GIRIS_ONAY is set to HAYIR first, so reading EVET afterwards proves this login
            ' succeeded.
            GIRIS_ONAY = "HAYIR"
            LogIn("ANAPENCERE", "yeni123")
            Assert.Equal("EVET", GIRIS_ONAY)
            ' The renamed account is still REF_KODU 1.
            Assert.Equal("1", USER_REF)
        Finally
            ' The name and password are put back in the database even if the test fails, so later
            ' tests can log in as ADMIN.
            Session.Send("UPDATE WELVIREX_001_HESAPLAR SET HESAP_ADI=▓ADMIN▓,HESAP_PASS=▓admin▓ WHERE REF_KODU=1")
            GIRIS_ONAY = "EVET"
        End Try
    End Sub

End Class

Public Class MainWindowJobTests

    <Fact>
    Public Sub UnitSwitchSetsTheActiveUnit()
        Session.Start()
        ' The address parts set here make up BIRIM_ADRESI as "ADRES ILCE/SEHIR", which gives
        ' "SANAYİ SİTESİ SELÇUKLU/KONYA".
        Session.Send("INSERT INTO WELVIREX_001_BIRIMLER (BIRIM_KODU,BIRIM_ADI,BIRIM_TIPI,ADRES,ILCE_ADI,SEHIR_ADI,KASA_TARIHI) VALUES (▓945▓,▓ANAPENCERE AKTARMA▓,▓AKTARMA MERKEZİ▓,▓SANAYİ SİTESİ▓,▓SELÇUKLU▓,▓KONYA▓,▓20000101▓)")
        Dim yeniRef = Session.Rows("SELECT REF_KODU FROM WELVIREX_001_BIRIMLER WHERE BIRIM_KODU=▓945▓")(0)(0).ToString
        Dim saved = {SECILEN_BIRIMREF, SECILEN_BIRIMTIP, SECILEN_BIRIMADI, BIRIM_ADRESI}
        Dim combo As ToolStripComboBox = Nothing
        Dim savedText As String = Nothing, tip As String = Nothing
        Try
            Ui.Run(Sub()
                       combo = MainWindowLoginTests.BirimKutusu()
                       savedText = combo.Text
                       ' The combo is refilled before selecting, because the new unit was inserted
                       ' after the combo was loaded.
                       Session.Forms.Ana_Menu.BirimSeciniz()
                       combo.SelectedItem = "945 - ANAPENCERE AKTARMA"
                       ' Setting SelectedItem alone does not switch the unit. The drop-down-closed
                       ' handler is what sets the globals and BIRIM_TIPI.
                       Session.Raise(combo, "OnDropDownClosed", EventArgs.Empty)
                       tip = Session.Forms.Ana_Menu.BIRIM_TIPI.Text
                   End Sub)
            Assert.Equal("AKTARMA MERKEZİ", tip)
            Assert.Equal(yeniRef, SECILEN_BIRIMREF)
            Assert.Equal("AKTARMA MERKEZİ", SECILEN_BIRIMTIP)
            Assert.Equal("945 - ANAPENCERE AKTARMA", SECILEN_BIRIMADI)
            Assert.Equal("SANAYİ SİTESİ SELÇUKLU/KONYA", BIRIM_ADRESI)
        Finally
            ' The globals are restored directly. The old combo text is then reselected and the
            ' handler run again, so the main window shows the previous unit.
            SECILEN_BIRIMREF = saved(0) : SECILEN_BIRIMTIP = saved(1) : SECILEN_BIRIMADI = saved(2) : BIRIM_ADRESI = saved(3)
            Ui.Run(Sub()
                       combo.SelectedItem = savedText
                       Session.Raise(combo, "OnDropDownClosed", EventArgs.Empty)
                   End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub CargoSearchFindsAReceiverByPartOfItsName()
        Session.Start()
        ' Both receivers share a sender, but only one name contains the search text. The grid's
        ' ATF_NUMARA joins the series and the number, for example "B" and "0000009451".
        Session.Send("INSERT INTO WELVIREX_001_ATFLER (ATF_TARIH,BIRIM_REF,ATF_SERI,ATF_NO,GN_UNVANI,AL_UNVANI) VALUES (▓19910211▓,1,▓B▓,▓0000009451▓,▓ANAPENCERE GONDEREN▓,▓ANAPENCERE ZEYTINCI ALICI▓)")
        Session.Send("INSERT INTO WELVIREX_001_ATFLER (ATF_TARIH,BIRIM_REF,ATF_SERI,ATF_NO,GN_UNVANI,AL_UNVANI) VALUES (▓19910211▓,1,▓B▓,▓0000009452▓,▓ANAPENCERE GONDEREN▓,▓ANAPENCERE KIRTASIYE▓)")
        Dim found As New List(Of String)
        Dim opened As Form = Nothing
        Ui.Answering(DialogResult.OK,
            Sub()
                Assert.Equal(200, Session.Forms.Ana_Menu.Kargo_Ara.Bounds.Width)
                Session.Forms.Ana_Menu.Kargo_Ara.Text = "ZEYTINCI"
                Session.Forms.Ana_Menu.AramaButtonu1.PerformClick()
                ' The search box is cleared once the search has run.
                Assert.Equal("", Session.Forms.Ana_Menu.Kargo_Ara.Text)
            End Sub,
            Sub(f)
                opened = f
                For Each row As DataGridViewRow In CType(f, KargoArama).DataGridView1.Rows
                    found.Add(row.Cells("ATF_NUMARA").Value.ToString & " " & row.Cells("AL_UNVANI").Value.ToString)
                Next
            End Sub)
        Assert.IsType(Of KargoArama)(opened)
        Assert.Equal({"B0000009451 ANAPENCERE ZEYTINCI ALICI"}, found)
    End Sub

    <Fact>
    Public Sub CargoSearchWantsFourLetters()
        Session.Start()
        Dim opened As Form = Nothing
        Dim messages = Ui.Answering(DialogResult.OK,
            Sub()
                ' Three letters are refused before any form opens. The box is then emptied so the
                ' next test starts blank.
                Session.Forms.Ana_Menu.Kargo_Ara.Text = "ZEY"
                Session.Forms.Ana_Menu.AramaButtonu1.PerformClick()
                Session.Forms.Ana_Menu.Kargo_Ara.Text = ""
            End Sub,
            Sub(f) opened = f)
        Assert.Equal({"KARGO SORGULAMAK İÇİN EN AZ 4 HARF GİRMELİSİNİZ"}, messages)
        Assert.Null(opened)
    End Sub

    <Fact>
    Public Sub WallpaperPathIsWrittenToTheIni()
        Session.Start()
        ' A small 8×8 JPEG is written to the temp folder to serve as the wallpaper file.
        Dim resim As String = Path.Combine(Path.GetTempPath(), "anapencere-duvar.jpg")
        Using bmp As New Drawing.Bitmap(8, 8)
            bmp.Save(resim, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Dim ini As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App_Data", "SystemWelvirex.ini")
        ' The old ScreenMode value is read, with "000" as the default, and written back in the
        ' Finally.
        Dim eski As String = inifile.Getir("String", "ScreenMode", "000")
        Try
            Ui.Answering(DialogResult.OK, Sub() Session.Forms.Ana_Menu.DUVARKAGIDI.PerformClick(),
                         Sub(f)
                             ' Mono's file dialog is a form: type the path into its file name box and press its Open button.
                             f.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = resim
                             ' The dialog's AcceptButton is its Open button, and clicking it
                             ' confirms the typed path.
                             CType(f.AcceptButton, Button).PerformClick()
                         End Sub)
            ' The ini file must now hold ScreenMode set to the chosen path, and the window must
            ' have loaded it as its background.
            Assert.Contains("ScreenMode=" & resim, File.ReadAllText(ini))
            Ui.Run(Sub() Assert.NotNull(Session.Forms.Ana_Menu.BackgroundImage))
        Finally
            inifile.Yaz("String", "ScreenMode", eski)
            File.Delete(resim)
        End Try
    End Sub

    <Fact>
    Public Sub HelpOpensBilgi()
        Session.Start()
        Dim opened As Form = Nothing
        Ui.Answering(DialogResult.OK, Sub() Session.Forms.Ana_Menu.BilgiMenu.PerformClick(),
                     Sub(f)
                         opened = f
                         ' TamamButton hides Bilgi rather than leaving it on screen.
                         CType(f, Bilgi).TamamButton.PerformClick()
                         Assert.False(f.Visible)
                     End Sub)
        Assert.IsType(Of Bilgi)(opened)
    End Sub

End Class
