Imports System
Imports System.Data
Imports System.Security
Imports System.Math
Imports System.Convert
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource


''' <summary>
''' Main menu form that, after a modal login, loads the company, the selected unit and the current
''' account into shared globals and labels. It shows or hides admin menu items by role and opens
''' each feature form modally from its menu item or link.
''' </summary>
Friend Class Ana_Menu
    ''' <summary>
    ''' Runs on every activation, so role visibility is applied again each time a child dialog
    ''' closes. The first matching role exits. The top role shows the company, unit and account
    ''' menus and enables unit switching. "USER" hides only the company and unit menus. "ADMIN" also
    ''' enables switching. Any other value hides all three menus and locks the selector. On Error
    ''' Resume Next skips a failing assignment instead of aborting.
    ''' </summary>
    Private Sub Ana_Menu_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        On Error Resume Next
        If USER_YETKISI = "WELVIREX_ADMIN" Then
            Firma_Bilgileri.Visible = True
            BirimGirisleri.Visible = True
            KullaniciHesaplariM.Visible = True
            SECILENBIRIM.Enabled = True
            Exit Sub
        End If
        If USER_YETKISI = "USER" Then
            Firma_Bilgileri.Visible = False
            BirimGirisleri.Visible = False
            Exit Sub
        End If
        If USER_YETKISI = "ADMIN" Then
            Firma_Bilgileri.Visible = False
            BirimGirisleri.Visible = False
            SECILENBIRIM.Enabled = True
            Exit Sub
        End If
        Firma_Bilgileri.Visible = False
        BirimGirisleri.Visible = False
        KullaniciHesaplariM.Visible = False
        SECILENBIRIM.Enabled = False
    End Sub
    ''' <summary>
    ''' The login dialog is modal, so AnaGiris runs only after it closes. AnaGiris reads GIRIS_ONAY,
    ''' FIRMA_REF, USER_REF and SECILEN_BIRIMREF.
    ''' </summary>
    Private Sub Ana_Menu_Load(sender As Object, e As EventArgs) Handles Me.Load
        Kargo_Ara.TextBox.MinimumSize = New Size(200, 0) ' Mono sizes an empty ToolStripTextBox to its text


        Giris.ShowDialog()
        AnaGiris()
        ' If the ScreenMode path is missing or unreadable, the error is swallowed and the form
        ' keeps its default background.
        Try
            Me.BackgroundImage = Image.FromFile(ScreenMode)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Checks the login result, refills the unit dropdown, then runs four queries. Each query has
    ''' its own Try, so one failure shows its message and the rest still run. Each query replaces
    ''' the shared Datalar set. Globals are set from the last row returned, and when a query returns
    ''' no rows they keep their earlier values.
    ''' </summary>
    Public Sub AnaGiris()

        ' "HAYIR" means the login was not confirmed. End terminates the whole process at once,
        ' without closing events.
        If GIRIS_ONAY = "HAYIR" Then
            MsgBox("GİRİŞ ONAYLANMADI. LUTFEN TEKRAR DENEYİN", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            End
        End If
        SECILENBIRIM.Items.Clear()
        BirimSeciniz()

        Try
            Datalar.Tables.Clear()
            ' Val turns FIRMA_REF into a number and gives 0 for non-numeric text. The date and
            ' time come from the database server clock. CONVERT to CHAR(5) keeps hours and minutes
            ' only, so 14:05:33 becomes "14:05".
            Datalar = Service.ReadData("SELECT TOP 1 BU_GUN=GETDATE(),CONVERT(CHAR(5),CONVERT(TIME(0),SYSDATETIME())) BU_SAAT,REF_KODU,KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=" & Val(FIRMA_REF) & "", SaveCommand)
            For Each ROW As DataRow In Datalar.Tables(0).Rows
                Reklam_Bant.Text = ROW("KISA_ADI").ToString
                FIRMA_ADI = ROW("KISA_ADI").ToString
                BU_GUN = ROW("BU_GUN").ToString
                BU_SAAT = ROW("BU_SAAT").ToString
            Next
        Catch EX As Exception
            MsgBox(EX.Message, , "WELVIREX YAZILIM")
        End Try

        Try
            Datalar.Tables.Clear()
            ' Per-company table names embed FIRMA_REF. BOLGE_REF comes from a correlated subquery
            ' that finds the unit whose REF_KODU equals this unit's BOLGE_REF. With no such unit
            ' it is NULL, and ToString turns that into an empty string.
            Datalar = Service.ReadData("SELECT TOP 1 ADRES,ILCE_ADI,SEHIR_ADI,BIRIM_TIPI,BOLGE_REF=(SELECT REF_KODU FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER BIRIM WHERE WELVIREX_" & FIRMA_REF & "_BIRIMLER.BOLGE_REF=BIRIM.REF_KODU) FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
            For Each ROW As DataRow In Datalar.Tables(0).Rows
                SECILEN_BIRIMTIP = ROW("BIRIM_TIPI").ToString
                BIRIM_TIPI.Text = ROW("BIRIM_TIPI").ToString
                BOLGE_REF = ROW("BOLGE_REF").ToString
                ' Address is built as the street text, a space, the district, a slash and the
                ' city.
                BIRIM_ADRESI = ROW("ADRES").ToString & " " & ROW("ILCE_ADI").ToString & "/" & ROW("SEHIR_ADI").ToString
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try

        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT TOP 1 * FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=▓" & USER_REF & "▓", SaveCommand)
            For Each ROW As DataRow In Datalar.Tables(0).Rows
                ' The label joins the TAMAMLA4 result for the reference and the full name with " -
                ' ".
                AKTIF_HESAP.Text = TAMAMLA4(ROW("REF_KODU").ToString) & " - " & ROW("ADI_SOYADI").ToString
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try

        Try
            Datalar.Tables.Clear()
            ' Uses the same "code - name" format as the dropdown items, so the first three
            ' characters of the text are the unit code that DropDownClosed reads.
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
            For Each ROW As DataRow In Datalar.Tables(0).Rows
                SECILENBIRIM.Text = ROW("BIRIM_KODU").ToString & " - " & ROW("BIRIM_ADI").ToString
                SECILEN_BIRIMADI = ROW("BIRIM_KODU").ToString & " - " & ROW("BIRIM_ADI").ToString
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try

    End Sub
    Private Sub MenuLogo1_MouseClick(sender As Object, e As MouseEventArgs) Handles MenuLogo1.MouseClick
        HareketYonetimi_Menu.ShowDialog()
    End Sub
    ''' <summary>
    ''' The new image is assigned before the old one is disposed, so the form never shows a disposed
    ''' image. If Image.FromFile throws, the old background stays. The chosen path is stored under
    ''' key ScreenMode in section String of the ini file.
    ''' </summary>
    Private Sub DUVARKAGIDI_Click(sender As Object, e As EventArgs) Handles DUVARKAGIDI.Click
        OpenFile.FileName = ""
        OpenFile.Filter = "Resim (*.JPG)|*.JPG|All Files (*.*)|*.*"
        If OpenFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim EskiResim As Image = Me.BackgroundImage
            Me.BackgroundImage = Image.FromFile(OpenFile.FileName)
            If EskiResim IsNot Nothing Then EskiResim.Dispose()
            Dim AyarDosyasi As New IniFiles("App_Data\SystemWelvirex.ini")
            AyarDosyasi.Yaz("String", "ScreenMode", OpenFile.FileName)
        End If
    End Sub
    ''' <summary>
    ''' Shows the local machine's date and time, unlike BU_GUN and BU_SAAT, which come from the
    ''' server.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Zaman.Text = Today() & " - " & TimeOfDay
    End Sub
    Private Sub Firma_Bilgileri_Click(sender As Object, e As EventArgs) Handles Firma_Bilgileri.Click
        FirmaBilgileri.ShowDialog()
    End Sub

    Private Sub BirimGirisleri_Click(sender As Object, e As EventArgs) Handles BirimGirisleri.Click

        FirmaBirimleri.ShowDialog()
    End Sub
    ''' <summary>
    ''' Clears the list first and then adds one "code - name" item per unit row of the company. If
    ''' the query fails, the list stays empty.
    ''' </summary>
    Public Sub BirimSeciniz()
        Try
            Datalar.Tables.Clear()
            SECILENBIRIM.Items.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER", SaveCommand)
            For Each ROW As DataRow In Datalar.Tables(0).Rows
                SECILENBIRIM.Items.Add(ROW("BIRIM_KODU").ToString & " - " & ROW("BIRIM_ADI").ToString)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub MusteriGirisleri_Click(sender As Object, e As EventArgs) Handles MusteriGirisleri.Click

        MusteriSozlesme.ShowDialog()
    End Sub

    Private Sub BirimHinterlandG_Click(sender As Object, e As EventArgs) Handles BirimHinterlandG.Click

        BirimHinterland.ShowDialog()

    End Sub

    Private Sub AracBilgileriM_Click(sender As Object, e As EventArgs) Handles AracBilgileriM.Click
        AracBilgileri.ShowDialog()
    End Sub

    Private Sub KullaniciHesaplariM_Click(sender As Object, e As EventArgs) Handles KullaniciHesaplariM.Click
        HesapGirisleri.ShowDialog()
    End Sub
    ''' <summary>
    ''' End stops the process immediately, without form closing events.
    ''' </summary>
    Private Sub PROGRAMIKAPATToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PROGRAMIKAPATToolStripMenuItem.Click
        End
    End Sub

    Private Sub MatbuEvrakM_Click(sender As Object, e As EventArgs) Handles MatbuEvrakM.Click
        MatbuEvrak.ShowDialog()
    End Sub

    Private Sub BarkodYazicilar_Click(sender As Object, e As EventArgs) Handles BarkodYazicilar.Click
        BarkodYazici.ShowDialog()
    End Sub


    ''' <summary>
    ''' Finds the chosen unit by the first three characters of the selector text. "A01 - Center"
    ''' gives "A01", so this assumes three-character unit codes. All selected-unit globals are
    ''' refreshed from the matching row. With no match they keep their previous values.
    ''' </summary>
    Private Sub Aktif_Birim_DropDownClosed(sender As Object, e As EventArgs) Handles SECILENBIRIM.DropDownClosed


        Datalar.Tables.Clear()


        Datalar = Service.ReadData("SELECT TOP 1 * FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_KODU=▓" & Mid(SECILENBIRIM.Text, 1, 3) & "▓", SaveCommand)

        For Each ROW As DataRow In Datalar.Tables(0).Rows
            SECILEN_BIRIMREF = CStr(ROW("REF_KODU"))
            SECILEN_BIRIMTIP = ROW("BIRIM_TIPI").ToString
            BIRIM_TIPI.Text = ROW("BIRIM_TIPI").ToString
            BOLGE_REF = ROW("BOLGE_REF").ToString
            SECILEN_BIRIMADI = ROW("BIRIM_KODU").ToString & " - " & ROW("BIRIM_ADI").ToString
            BIRIM_ADRESI = ROW("ADRES").ToString & " " & ROW("ILCE_ADI").ToString & "/" & ROW("SEHIR_ADI").ToString
        Next



    End Sub

    ''' <summary>
    ''' Requires at least four characters, spaces included. Len("ab c") is 4 and passes. The text is
    ''' handed over through KargoArama.Sorgulama before the modal search opens. The box is cleared
    ''' only after that dialog closes.
    ''' </summary>
    Private Sub AramaButtonu1_Click(sender As Object, e As EventArgs) Handles AramaButtonu1.Click
        If Len(Kargo_Ara.Text) < 4 Then
            MsgBox("KARGO SORGULAMAK İÇİN EN AZ 4 HARF GİRMELİSİNİZ", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If
        KargoArama.Sorgulama.Text = Kargo_Ara.Text
        KargoArama.ShowDialog()
        Kargo_Ara.Text = ""
    End Sub
    Private Sub LinkLabel1_Click(sender As Object, e As EventArgs) Handles LinkLabel1.Click

        Finans_Yonetimi_Menu.ShowDialog()
    End Sub

    Private Sub LinkLabel4_Click(sender As Object, e As EventArgs) Handles LinkLabel4.Click
        SeferIslemleri.ShowDialog()
    End Sub

    Private Sub LinkLabel2_Click(sender As Object, e As EventArgs) Handles LinkLabel2.Click
        RaporYonetimi_Menu.ShowDialog()
    End Sub


    ''' <summary>
    ''' The Enter key repeats the button's length check and hand-off, so both entry points behave
    ''' the same.
    ''' </summary>
    Private Sub Kargo_Ara_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Kargo_Ara.KeyUp


        If e.KeyCode = Keys.Enter Then

            If Len(Kargo_Ara.Text) < 4 Then

                MsgBox("KARGO SORGULAMAK İÇİN EN AZ 4 HARF GİRMELİSİNİZ", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
                Exit Sub
            End If
            KargoArama.Sorgulama.Text = Kargo_Ara.Text
            KargoArama.ShowDialog()
            Kargo_Ara.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Opens the in-form edit panel. Both the current and the new fields are filled from the stored
    ''' account row, so a field left untouched writes back its existing value.
    ''' </summary>
    Private Sub KullaniciDeğiştir_Click(sender As Object, e As EventArgs) Handles KullaniciDeğiştir.Click
        Panel1.Visible = True

        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT TOP 1 * FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=▓" & USER_REF & "▓", SaveCommand)
            For Each ROW As DataRow In Datalar.Tables(0).Rows
                HESAP_ADINIZ.Text = ROW("HESAP_ADI").ToString
                HESAP_SIFRE.Text = ROW("HESAP_PASS").ToString
                YENI_ADINIZ.Text = ROW("HESAP_ADI").ToString
                YENI_SIFRE.Text = ROW("HESAP_PASS").ToString
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub

    ''' <summary>
    ''' The update runs only after a Yes answer. The panel is hidden in every branch, including No,
    ''' by the final line. Any exception from SendData shows the not-changed message instead of the
    ''' success one.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Seciminiz = MsgBox("HESAP BİLGİLERİNİZİ DEĞİŞTİRMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")

        If Seciminiz = vbYes Then
            Try
                Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_HESAPLAR SET HESAP_ADI=▓" & YENI_ADINIZ.Text & "▓,HESAP_PASS=▓" & YENI_SIFRE.Text & "▓ WHERE REF_KODU=▓" & USER_REF & "▓", SaveCommand)
                Panel1.Visible = False
                MsgBox("HESAP BİLGİLERİNİZ BAŞARILI BİR ŞEKİLDE DEĞİŞTİRİLDİ", , "WELVIREX YAZILIM")
            Catch ex As Exception
                Panel1.Visible = False
                MsgBox("HESAP BİLGİLERİNİZ DEĞİŞTİRİLMEDİ", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            End Try
        End If
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Cancel hides the panel without saving. The fields keep their text until KullaniciDeğiştir
    ''' fills them again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Panel1.Visible = False
    End Sub

    Private Sub BilgiMenu_Click(sender As Object, e As EventArgs) Handles BilgiMenu.Click
        Bilgi.ShowDialog()
    End Sub

    Private Sub KasaHesalariButton_Click(sender As Object, e As EventArgs) Handles KasaHesalariButton.Click

        KasaHesaplari.ShowDialog()

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

    End Sub

    Private Sub MenuLogo1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MenuLogo1.LinkClicked

    End Sub
End Class
