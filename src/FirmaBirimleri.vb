''' <summary>
''' Windows form for maintaining the current firm's unit records: it lists units in a grid, shows
''' one unit's full row in edit controls, and updates, inserts or deletes rows through Service, with
''' every table name built from FIRMA_REF. Every query reuses the same Datalar object, so each
''' display step has to run right after the query that filled it. BirimListele fills the grid and
''' then calls GetBirimler, which loads the newest unit and hands it to BilgileriGoster.
''' BirimlerDegerleriAl fills the line, firm, region and transfer-centre combos before any unit is
''' shown, so their texts can match list items. Grid clicks reload the chosen unit by REF_KODU.
''' </summary>
Public Class FirmaBirimleri

    Private Sub FirmaBirimleri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Users whose role is USER, or who have no role at all, get a message and the form closes.
        ' Exit Sub keeps the rest of Load from running on a form that is closing.
        If USER_YETKISI = "USER" Or USER_YETKISI = "" Then
            MsgBox("UYGULAMANIN BU BÖLÜMÜNE GİRİŞ İÇİN YETKİNİZ BULUNMUYOR.", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Me.Close()
            Exit Sub
        End If
        ' A Transparent label only shows what its parent paints, so the label is moved into
        ' Ustsatir to let that control show through behind the text.
        Ustyazi.Parent = Ustsatir
        Ustyazi.BackColor = Color.Transparent

        Try

            ' All three print combos get the same installed printer list. BilgileriGoster later
            ' sets their Text from the unit's saved printer names.
            Yazdir_FAT.Items.Clear()
            Yazdir_ATF.Items.Clear()
            Yazdir_TTI.Items.Clear()

            For Each printer As Object In Printing.PrinterSettings.InstalledPrinters
                Yazdir_FAT.Items.Add(printer)
                Yazdir_ATF.Items.Add(printer)
                Yazdir_TTI.Items.Add(printer)
            Next

            ' The barcode port combo is offered whatever serial port names the machine reports. An
            ' empty array just leaves the list empty.
            Barkod_Portu.Items.Clear()
            Dim sSeriPortIsimleri() As String

            sSeriPortIsimleri = IO.Ports.SerialPort.GetPortNames()

            Dim sSeriPortIsmi As String
            For Each sSeriPortIsmi In sSeriPortIsimleri
                Barkod_Portu.Items.Add(sSeriPortIsmi)
            Next


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")

        End Try


        ' Lookup lists are filled before BirimListele, because BirimListele ends by showing a unit
        ' whose references are written into those combos.
        BirimlerDegerleriAl()

        BirimListele()
    End Sub
    ''' <summary>
    ''' Loads the unit with the highest REF_KODU (TOP 1 with a descending order) and shows it. The
    ''' subqueries add display names: BOLGE_ADI and AKTARMA_ADI come from a self-join on the same
    ''' units table, HAT_ADI from the lines table, and FIRMA_ADI from the firm table.
    ''' </summary>
    Sub GetBirimler()


        Try

            Datalar.Tables.Clear()

            Dim SonBirim As String = "SELECT TOP 1 *, BOLGE_ADI=(SELECT BIRIM.BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER BIRIM WHERE WELVIREX_" & _
            FIRMA_REF & "_BIRIMLER.BOLGE_REF=BIRIM.REF_KODU),HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & _
            "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_BIRIMLER.HAT_REF),AKTARMA_ADI=(SELECT BIRIM.BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & _
            "_BIRIMLER BIRIM WHERE WELVIREX_" & FIRMA_REF & "_BIRIMLER.AKTARMA_REF=BIRIM.REF_KODU),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE WELVIREX_FIRMA.REF_KODU=WELVIREX_" & _
            FIRMA_REF & "_BIRIMLER.FIRMA_REF)FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER ORDER BY REF_KODU DESC"
            Datalar = Service.ReadData(SonBirim, SaveCommand)

            ' With an empty units table, a default unit is inserted and the query is run again, so
            ' the form has a row to show from the first run onward.
            If Datalar.Tables(0).Rows.Count <= 0 Then
                Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_BIRIMLER(BIRIM_KODU,BIRIM_ADI,KASA_TARIHI,BIRIM_RISKI,KASA_NAKIT,KASA_ONAY,ACTIVE) VALUES(▓101▓,▓WELVIREX YAZILIM LİMİTED ŞİRKETİ▓,▓29.09.2000▓,0,0,0,0)", SaveCommand)
                Datalar = Service.ReadData(SonBirim, SaveCommand)
            End If

            BilgileriGoster()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")

        End Try
    End Sub
    ''' <summary>
    ''' Copies the current row of Datalar into the edit controls. It loops over every row, so with
    ''' several rows the last one would win, but both callers load at most one row through TOP 1.
    ''' </summary>
    Sub BilgileriGoster()

        For Each DR As DataRow In Datalar.Tables(0).Rows

            Ref_Kodu.Text = DR("REF_KODU")
            Birim_Kodu.Text = DR("BIRIM_KODU").ToString
            Birim_Adi.Text = DR("BIRIM_ADI").ToString
            Adres.Text = DR("ADRES").ToString
            Ilce_Adi.Text = DR("ILCE_ADI").ToString
            Sehir_Adi.Text = DR("SEHIR_ADI").ToString
            E_Posta.Text = DR("E_POSTA").ToString
            Tel_No.Text = DR("TEL_NO").ToString
            Fatura_Seri.Text = DR("FATURA_SERI").ToString
            Fatura_No.Text = DR("FATURA_NO").ToString
            Atf_Seri.Text = DR("ATF_SERI").ToString
            Atf_No.Text = DR("ATF_NO").ToString
            Barkod_Portu.Text = DR("BARKOD_PORTU").ToString
            Baski_Hizi.Text = DR("BASKI_HIZI").ToString
            Baski_Sicak.Text = DR("BASKI_SICAK").ToString
            Barkod_Tipi.Text = DR("BARKOD_TIPI").ToString
            Barkod_Bekle.Text = DR("BARKOD_BEKLE").ToString
            Yazdir_FAT.Text = DR("YAZDIR_FAT").ToString
            Yazdir_ATF.Text = DR("YAZDIR_ATF").ToString
            Yazdir_TTI.Text = DR("YAZDIR_TTI").ToString
            ' Amounts are shown with digit grouping and two decimals, for example 1234.5 becomes
            ' 1,234.50, with separators following the current culture. The save path reads them
            ' back through SayiDeger.
            Birim_Riski.Text = Format(DR("BIRIM_RISKI"), "#,##0.00")
            Kasa_Nakit.Text = Format(DR("KASA_NAKIT"), "#,##0.00")
            Kasa_Tarihi.Text = DR("KASA_TARIHI")
            CheckBox1.Checked = DR("KASA_ONAY")
            Birim_Tipi.Text = DR("BIRIM_TIPI").ToString
            Birim_Statu.Text = DR("BIRIM_STATU").ToString
            ' Each reference combo text is built as TAMAMLA4(ref) & " - " & name, the same way
            ' BirimlerDegerleriAl builds the list items. Button1_Click relies on this layout when
            ' it reads the first four characters back.
            Bagli_Hat.Text = TAMAMLA4(DR("HAT_REF").ToString) & " - " & DR("HAT_ADI").ToString
            Bagli_Firma.Text = TAMAMLA4(DR("FIRMA_REF").ToString) & " - " & DR("FIRMA_ADI").ToString
            Bagli_Bolge.Text = TAMAMLA4(DR("BOLGE_REF").ToString) & " - " & DR("BOLGE_ADI").ToString
            Aktarma_Mrk.Text = TAMAMLA4(DR("AKTARMA_REF").ToString) & " - " & DR("AKTARMA_ADI").ToString

            ' Only the exact value EVET ticks the box. Any other stored text leaves it unticked.
            If DR("BARKOD_DURUMU") = "EVET" Then
                Barkod_Durumu.Checked = True
            Else
                Barkod_Durumu.Checked = False
            End If

            ' The status label holds AKTİF or PASİF. Button1_Click turns that text back into TRUE
            ' or FALSE, so both spellings must match exactly, including the dotted İ.
            If DR("ACTIVE") = True Then
                Birim_Durumu.Text = "AKTİF"
            End If
            If DR("ACTIVE") = False Then
                Birim_Durumu.Text = "PASİF"
            End If

        Next

    End Sub

    ''' <summary>
    ''' Saves the shown unit over the row whose REF_KODU is in Ref_Kodu. FIRMA_REF is always
    ''' rewritten to the current firm.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Birim_Aktif As String

        Dim Barkod_Aktif As String

        ' The label text and the checkbox are mapped back to the stored forms that BilgileriGoster
        ' reads: TRUE/FALSE for ACTIVE and EVET/HAYIR for BARKOD_DURUMU.
        If Birim_Durumu.Text = "AKTİF" Then
            Birim_Aktif = "TRUE"
        Else
            Birim_Aktif = "FALSE"
        End If

        If Barkod_Durumu.Checked = True Then
            Barkod_Aktif = "EVET"
        Else
            Barkod_Aktif = "HAYIR"
        End If

        Try

            ' Reference keys are taken from the first four characters of each combo text through
            ' Val, which stops at the first non-digit. For example, "0012 - MERKEZ" gives 12.
            ' KASA_ONAY gets the CheckState number, 0 for unchecked or 1 for checked.
            Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_BIRIMLER SET BIRIM_KODU=" & SqlMetin(Birim_Kodu.Text) & ",BIRIM_ADI=" & SqlMetin(Birim_Adi.Text.ToUpper) & _
                                                                    ",ADRES=" & SqlMetin(Adres.Text.ToUpper) & ",ILCE_ADI=" & SqlMetin(Ilce_Adi.Text.ToUpper) & ",SEHIR_ADI=" & SqlMetin(Sehir_Adi.Text.ToUpper) & _
                                                                    ",TEL_NO=" & SqlMetin(Tel_No.Text) & ",E_POSTA=" & SqlMetin(E_Posta.Text) & _
                                                                    ",FATURA_SERI=" & SqlMetin(Fatura_Seri.Text) & ",FATURA_NO=" & SqlMetin(Fatura_No.Text) & ",ATF_SERI=" & SqlMetin(Atf_Seri.Text) & ",ATF_NO=" & SqlMetin(Atf_No.Text) & _
                                                                    ",BARKOD_PORTU=" & SqlMetin(Barkod_Portu.Text) & ",BASKI_HIZI=" & SqlMetin(Baski_Hizi.Text) & ",BASKI_SICAK=" & SqlMetin(Baski_Sicak.Text) & _
                                                                    ",BARKOD_TIPI=" & SqlMetin(Barkod_Tipi.Text) & ",BARKOD_BEKLE=" & SqlMetin(Barkod_Bekle.Text) & _
                                                                    ",YAZDIR_FAT=" & SqlMetin(Yazdir_FAT.Text) & ",YAZDIR_ATF=" & SqlMetin(Yazdir_ATF.Text) & ",YAZDIR_TTI=" & SqlMetin(Yazdir_TTI.Text) & ",KASA_TARIHI=▓" & DateKaydet(Kasa_Tarihi.Text) & _
                                                                    "▓,KASA_ONAY=▓" & CheckBox1.CheckState & "▓,BIRIM_TIPI=" & SqlMetin(Birim_Tipi.Text) & ",BIRIM_STATU=" & SqlMetin(Birim_Statu.Text) & _
                                                                    ",ACTIVE=▓" & Birim_Aktif & "▓,BARKOD_DURUMU=▓" & Barkod_Aktif & "▓,KASA_NAKIT=" & SayiDeger(Kasa_Nakit.Text) & ",BIRIM_RISKI=" & SayiDeger(Birim_Riski.Text) & _
                                                                    ",HAT_REF=" & Val(Mid(Bagli_Hat.Text, 1, 4)) & ",BOLGE_REF=" & Val(Mid(Bagli_Bolge.Text, 1, 4)) & ",AKTARMA_REF=" & Val(Mid(Aktarma_Mrk.Text, 1, 4)) & ",FIRMA_REF=" & _
                                                                    FIRMA_REF & " WHERE REF_KODU=" & SqlMetin(Ref_Kodu.Text), SaveCommand)

            ' After saving, the lookups are rebuilt and the list is reloaded. Both GetBirimler and
            ' the GetBirimler call at the end of BirimListele show the highest-REF_KODU unit, so
            ' the form may no longer show the unit that was just edited.
            BirimlerDegerleriAl()
            GetBirimler()
            BirimListele()


            MsgBox("KAYIT İŞLEMİ TAMAMLANDI", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")

        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the grid with the key, code and name of every unit, then shows the newest unit. The
    ''' grid keeps its own reference to the bound table, so later reassignments of Datalar leave the
    ''' list as it is.
    ''' </summary>
    Sub BirimListele()

        Try

            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER", SaveCommand)

            DataGridView1.DataSource = Datalar.Tables(0)
            GridSetings()
            GetBirimler()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End Try

    End Sub

    ''' <summary>
    ''' On Error Resume Next lets the remaining settings run even if one column name is missing.
    ''' REF_KODU is hidden, but it still holds the value that the cell click handler reads.
    ''' </summary>
    Sub GridSetings()
        On Error Resume Next
        DataGridView1.Columns("REF_KODU").Visible = False

        DataGridView1.Columns("BIRIM_KODU").HeaderText = "KODU"
        DataGridView1.Columns("BIRIM_ADI").HeaderText = "BİRİM ADI"

        DataGridView1.Columns("BIRIM_KODU").Width = 55


    End Sub

    ''' <summary>
    ''' After a Yes, inserts a placeholder unit with code 101, today's date from BU_GUN, zero
    ''' amounts and flags of 0, then reloads the list. The user is then asked to fill in the details
    ''' and save.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Seciminiz = MsgBox("YENİ BİRİM OLUŞTURMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = vbYes Then
            Try
                Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_BIRIMLER(BIRIM_KODU,BIRIM_ADI,KASA_TARIHI,BIRIM_RISKI,KASA_NAKIT,KASA_ONAY,ACTIVE) VALUES(▓101▓,▓YENİ BİRİM▓,▓" & DateKaydet(BU_GUN) & "▓,0,0,0,0)", SaveCommand)
                BirimListele()
                MsgBox("YENİ BİRİM OLUŞTURULDU BİRİMİN TÜM BİLGİLERİNİ EKSİKSİZ GİRİNİZ LÜTFEN", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Reads the hidden key of the clicked row and reloads that one unit with the same name
    ''' subqueries as GetBirimler. Here the rows are filtered by key instead of ordered.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try

            Ref_Kodu.Text = DataGridView1.CurrentRow.Cells("REF_KODU").Value

            Datalar.Tables.Clear()

            Datalar = Service.ReadData("SELECT TOP 1 *, BOLGE_ADI=(SELECT BIRIM.BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER BIRIM WHERE WELVIREX_" & _
                                                    FIRMA_REF & "_BIRIMLER.BOLGE_REF=BIRIM.REF_KODU),HAT_ADI=(SELECT HAT_ADI FROM WELVIREX_" & FIRMA_REF & _
                                                    "_HATLAR WHERE REF_KODU=WELVIREX_" & FIRMA_REF & "_BIRIMLER.HAT_REF),AKTARMA_ADI=(SELECT BIRIM.BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & _
                                                    "_BIRIMLER BIRIM WHERE WELVIREX_" & FIRMA_REF & "_BIRIMLER.AKTARMA_REF=BIRIM.REF_KODU),FIRMA_ADI=(SELECT KISA_ADI FROM WELVIREX_FIRMA WHERE WELVIREX_FIRMA.REF_KODU=WELVIREX_" & _
                                                    FIRMA_REF & "_BIRIMLER.FIRMA_REF)FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU=▓" & _
                                                    Ref_Kodu.Text & "▓", SaveCommand)

            BilgileriGoster()


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End Try

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Seciminiz = MsgBox(Birim_Adi.Text & " ADLI BİRİMİ SİLMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")

        If Seciminiz = vbYes Then
            Try
                ' The name is captured before BirimListele replaces the form fields, so the
                ' confirmation still names the deleted unit.
                Dim Silinen_Birim As String = Birim_Adi.Text
                Service.SendData("DELETE FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=▓" & Ref_Kodu.Text & "▓", SaveCommand)
                BirimListele()
                MsgBox(Silinen_Birim & " ADLI BİRİM SİLİNDİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

            End Try
        End If

    End Sub

    ''' <summary>
    ''' On Enter, narrows the grid to units whose BIRIM_ADI matches the typed text through LIKE.
    ''' GetBirimler then still shows the newest unit, whatever the filter, and the search box is
    ''' cleared.
    ''' </summary>
    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        If e.KeyCode = Keys.Enter Then

            Try
                Datalar.Tables.Clear()

                Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_ADI LIKE " & SqlMetin("░" & TextBox1.Text & "░"), SaveCommand)

                DataGridView1.DataSource = Datalar.Tables(0)
                GridSetings()
                GetBirimler()
                TextBox1.Text = ""

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Fills the four reference combos. Each lookup has its own Try, so a failure in one is shown
    ''' in a message and the others still load. Datalar is cleared and refilled by each lookup in
    ''' turn.
    ''' </summary>
    Sub BirimlerDegerleriAl()
        Try

            Datalar.Tables.Clear()
            Bagli_Hat.Items.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,HAT_ADI FROM WELVIREX_" & _
                                   FIRMA_REF & "_HATLAR", SaveCommand)

            For Each DR As DataRow In Datalar.Tables(0).Rows
                Bagli_Hat.Items.Add(TAMAMLA4(DR("REF_KODU").ToString) & " - " & DR("HAT_ADI").ToString)
            Next

            Bagli_Hat.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End Try

        Try

            Datalar.Tables.Clear()
            Bagli_Firma.Items.Clear()
            ' Only the current firm's row is read, so this combo holds at most the entries for
            ' that one key.
            Datalar = Service.ReadData("SELECT REF_KODU,KISA_ADI FROM WELVIREX_FIRMA WHERE REF_KODU=▓" & FIRMA_REF & "▓", SaveCommand)

            For Each DR As DataRow In Datalar.Tables(0).Rows
                Bagli_Firma.Items.Add(TAMAMLA4(DR("REF_KODU").ToString) & " - " & DR("KISA_ADI").ToString)
            Next

            Bagli_Firma.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End Try
        Try

            Datalar.Tables.Clear()
            Aktarma_Mrk.Items.Clear()

            ' Transfer centres and regions are units of the same table, told apart only by the
            ' exact BIRIM_TIPI text.
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_ADI FROM WELVIREX_" & _
                                   FIRMA_REF & "_BIRIMLER WHERE BIRIM_TIPI=▓AKTARMA MERKEZİ▓", SaveCommand)

            For Each DR As DataRow In Datalar.Tables(0).Rows
                Aktarma_Mrk.Items.Add(TAMAMLA4(DR("REF_KODU").ToString) & " - " & DR("BIRIM_ADI").ToString)
            Next

            ' These two lookups check the count before selecting, since a firm may not yet have
            ' any unit of that type.
            If Aktarma_Mrk.Items.Count > 0 Then
                Aktarma_Mrk.SelectedIndex = 0
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End Try

        Try

            Datalar.Tables.Clear()
            Bagli_Bolge.Items.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_ADI FROM WELVIREX_" & _
                                   FIRMA_REF & "_BIRIMLER WHERE BIRIM_TIPI=▓BÖLGE MÜDÜRLÜĞÜ▓", SaveCommand)

            For Each DR As DataRow In Datalar.Tables(0).Rows
                Bagli_Bolge.Items.Add(TAMAMLA4(DR("REF_KODU").ToString) & " - " & DR("BIRIM_ADI").ToString)
            Next

            If Bagli_Bolge.Items.Count > 0 Then
                Bagli_Bolge.SelectedIndex = 0
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub

    ''' <summary>
    ''' A double click makes the line combo editable, so a new line name can be typed and then saved
    ''' by pressing Enter in Bagli_Hat_KeyUp.
    ''' </summary>
    Private Sub Label18_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.DoubleClick

        Bagli_Hat.DropDownStyle = ComboBoxStyle.DropDown

    End Sub

    ''' <summary>
    ''' On Enter, inserts the combo text as a new line with USER_REF 1 and sets the combo back to a
    ''' fixed list. The item list is not refreshed here, so the new line only appears after the next
    ''' BirimlerDegerleriAl, for example after a save.
    ''' </summary>
    Private Sub Bagli_Hat_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Bagli_Hat.KeyUp
        If e.KeyCode = Keys.Enter Then

            Try

                Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_HATLAR(HAT_ADI,USER_REF) VALUES(" & SqlMetin(Bagli_Hat.Text) & ",▓1▓)", SaveCommand)
                Bagli_Hat.DropDownStyle = ComboBoxStyle.DropDownList
                MsgBox(Bagli_Hat.Text & "  ADLI HAT EKLENDİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

            End Try

        End If

    End Sub
End Class
