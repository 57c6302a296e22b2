''' <summary>
''' Manages which districts (ILCELER) belong to which branch unit and which city, with the unit's
''' line (HATLAR) shown alongside. On load it fills a grid of active branch units and a grid of
''' cities. Clicking a unit or a city lists the matching districts in DataGridView2. From there the
''' user can add a district, reassign one to another unit, add a city or delete one. Every query
''' reassigns the shared Datalar DataSet, so each method must read Datalar.Tables(0) straight after
''' its own ReadData call and before the next one replaces it.
''' </summary>
Public Class BirimHinterland
    Private Sub BirimHinterland_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Users whose USER_YETKISI is "USER" or empty are turned away. Exit Sub is needed because
        ' Close alone would not stop the listing calls below from running against the database.
        If USER_YETKISI = "USER" Or USER_YETKISI = "" Then
            MsgBox("UYGULAMANIN BU BÖLÜMÜNE GİRİŞ İÇİN YETKİNİZ BULUNMUYOR.", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Me.Close()
            Exit Sub
        End If
        ' Making the label a child of Ustsatir lets its Transparent background show Ustsatir
        ' rather than the form behind it.
        Ustyazi.Parent = Ustsatir
        Ustyazi.BackColor = Color.Transparent
        BirimListele()
        SehirListele()
    End Sub
    ''' <summary>
    ''' Seeds the unit table when it is empty, copies the first unit's codes into the text boxes,
    ''' and reloads the full line combo.
    ''' </summary>
    Sub GetBirimler()
        Try
            Datalar.Tables.Clear()

            Datalar = Service.ReadData("SELECT TOP 1 * FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER", SaveCommand)
            ' If the table has no rows, a single seed unit is inserted. Datalar still holds the
            ' empty result afterwards, so BilgileriGoster then changes nothing.
            If Datalar.Tables(0).Rows.Count <= 0 Then

                Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_BIRIMLER(BIRIM_KODU,BIRIM_ADI,KASA_TARIHI,BIRIM_RISKI,KASA_NAKIT,KASA_ONAY,ACTIVE) VALUES(▓101▓,▓WELVIREX YAZILIM LİMİTED ŞİRKETİ▓,▓29.09.2000▓,0,0,0,0)", SaveCommand)

            End If
            Call BilgileriGoster()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Me.Close()
        End Try
        Try
            Datalar.Tables.Clear()
            Hhat_Adi.Items.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_HATLAR", SaveCommand)
            For Each Row As DataRow In Datalar.Tables(0).Rows
                Hhat_Adi.Items.Add(TAMAMLA6(Row("REF_KODU").ToString) & " - " & Row("HAT_ADI").ToString)
            Next
            ' With no HATLAR rows, setting SelectedIndex to 0 throws, and the Catch shows the
            ' message.
            Hhat_Adi.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub
    ''' <summary>
    ''' Reads whatever table sits in Datalar.Tables(0), which must contain REF_KODU and HAT_REF
    ''' columns. With several rows the text boxes keep the values of the last row; with no rows they
    ''' keep their old values.
    ''' </summary>
    Sub BilgileriGoster()

        For Each Row As DataRow In Datalar.Tables(0).Rows
            BirimRef_Kodu.Text = Row("REF_KODU")
            HatRef_Kodu.Text = Row("HAT_REF")


        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Binds active units of type ŞUBE MÜDÜRLÜĞÜ to DataGridView1. GetBirimler must run after the
    ''' binding, because it replaces Datalar.
    ''' </summary>
    Sub BirimListele()
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE ACTIVE=1 AND BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓", SaveCommand)
            DataGridView1.DataSource = Datalar.Tables(0)
            GridSetings1()
            GetBirimler()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

    Sub GridSetings1()
        ' Resume Next lets the other column settings still apply if one column is missing from the
        ' bound table.
        On Error Resume Next
        DataGridView1.Columns("REF_KODU").Visible = False
        DataGridView1.Columns("BIRIM_KODU").HeaderText = "KODU"
        DataGridView1.Columns("BIRIM_ADI").HeaderText = "BİRİM ADI"
        DataGridView1.Columns("BIRIM_KODU").Width = 65

    End Sub
   
    Sub SehirListele()
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_ILLER", SaveCommand)
            DataGridView3.DataSource = Datalar.Tables(0)
            GridSetings2()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub
    Sub GridSetings2()
        On Error Resume Next
        DataGridView3.Columns("REF_KODU").Visible = False
        DataGridView3.Columns("IL_KODU").HeaderText = "IL KODU"
        DataGridView3.Columns("IL_ADI").HeaderText = "IL ADI"
        DataGridView3.Columns("IL_KODU").Width = 65
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Nothing is inserted unless both a unit and a district name are filled in.
        If Len(HBirim_Adi.Text) <= 0 Or Len(Hilce_Adi.Text) <= 0 Then Exit Sub
        Seciminiz = MsgBox(Hilce_Adi.Text.ToUpper & " İLÇE/SEMT ÇALIŞMA ALANINA DAHİL ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = vbYes Then
            Try
                ' The upper-cased name is kept here because Hilce_Adi is cleared before the
                ' confirmation message is shown.
                Dim IlceAdi As String = Hilce_Adi.Text.ToUpper
                ' The unit reference is taken from the first six characters of the selected
                ' HBirim_Adi item, which begins with the TAMAMLA6 form of REF_KODU. If those
                ' characters are 000042, Val returns 42. ILLER_REF comes from the city last
                ' clicked in DataGridView3.
                Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_ILCELER(ILLER_REF,ILCE_ADI,BIRIM_REF) VALUES(▓" & SehirRef_Kodu.Text & "▓,▓" & Hilce_Adi.Text.ToUpper & "▓," & Val(Mid(HBirim_Adi.Text, 1, 6)) & ")", SaveCommand)
                Hilce_Adi.Items.Clear()
                Hhat_Adi.Items.Clear()
                HBirim_Adi.Items.Clear()
                Hilce_Adi.Text = ""
                Hhat_Adi.Text = ""
                ' Relisting by city refreshes the grid so the new district appears, and it also
                ' refills the unit combo that was just cleared.
                SehirHinterlandı()
                MsgBox(IlceAdi & " İLÇE/SEMT ÇALIŞMA ALANINA DAHİL EDİLDİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            End Try
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Hiding the update button drops any district picked earlier, so Button1_Click cannot
        ' apply an old Hinter_Ref to the new context.
        Button1.Visible = False
        Try
            BirimRef_Kodu.Text = DataGridView1.CurrentRow.Cells("REF_KODU").Value
            Datalar.Tables.Clear()
            ' This row feeds BilgileriGoster, which sets BirimRef_Kodu and HatRef_Kodu before
            ' BirimHinterlandı uses BirimRef_Kodu.
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=▓" & BirimRef_Kodu.Text & "▓", SaveCommand)
            BilgileriGoster()
            BirimHinterlandı()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    Sub BirimHinterlandı()
        ' Inner joins mean a district is listed only when its city, its unit and that unit's line
        ' all exist. BirimRef_Kodu is placed unquoted, so it must be numeric; an empty value makes
        ' the query fail, and the Catch reports it.
        SendCommand = "SELECT WELVIREX_" & FIRMA_REF & "_ILCELER.REF_KODU,WELVIREX_" & FIRMA_REF & "_ILLER.IL_ADI,WELVIREX_" & FIRMA_REF & "_ILCELER.ILCE_ADI,WELVIREX_" & FIRMA_REF & "_BIRIMLER.BIRIM_ADI,WELVIREX_" & FIRMA_REF & "_HATLAR.HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_ILCELER INNER JOIN WELVIREX_" & FIRMA_REF & "_ILLER ON WELVIREX_" & FIRMA_REF & "_ILCELER.ILLER_REF=WELVIREX_" & FIRMA_REF & "_ILLER.REF_KODU INNER JOIN WELVIREX_" & FIRMA_REF & "_BIRIMLER ON WELVIREX_" & FIRMA_REF & "_ILCELER.BIRIM_REF=WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU INNER JOIN WELVIREX_" & FIRMA_REF & "_HATLAR ON WELVIREX_" & FIRMA_REF & "_HATLAR.REF_KODU=WELVIREX_" & FIRMA_REF & "_BIRIMLER.HAT_REF WHERE WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU=" & BirimRef_Kodu.Text & ""
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData(SendCommand, SaveCommand)
            DataGridView2.DataSource = Datalar.Tables(0)
            ' REF_KODU is hidden but kept, because DataGridView2_Click reads it to identify the
            ' district to update.
            DataGridView2.Columns("REF_KODU").Visible = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub
    Sub SehirHinterlandı()
        ' Uses the same join as BirimHinterlandı but filters on the city in SehirRef_Kodu.
        SendCommand = "SELECT WELVIREX_" & FIRMA_REF & "_ILCELER.REF_KODU,WELVIREX_" & FIRMA_REF & "_ILLER.IL_ADI,WELVIREX_" & FIRMA_REF & "_ILCELER.ILCE_ADI,WELVIREX_" & FIRMA_REF & "_BIRIMLER.BIRIM_ADI,WELVIREX_" & FIRMA_REF & "_HATLAR.HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_ILCELER INNER JOIN WELVIREX_" & FIRMA_REF & "_ILLER ON WELVIREX_" & FIRMA_REF & "_ILCELER.ILLER_REF=WELVIREX_" & FIRMA_REF & "_ILLER.REF_KODU INNER JOIN WELVIREX_" & FIRMA_REF & "_BIRIMLER ON WELVIREX_" & FIRMA_REF & "_ILCELER.BIRIM_REF=WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU INNER JOIN WELVIREX_" & FIRMA_REF & "_HATLAR ON WELVIREX_" & FIRMA_REF & "_HATLAR.REF_KODU=WELVIREX_" & FIRMA_REF & "_BIRIMLER.HAT_REF WHERE WELVIREX_" & FIRMA_REF & "_ILLER.REF_KODU=" & SehirRef_Kodu.Text & ""
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData(SendCommand, SaveCommand)
            DataGridView2.DataSource = Datalar.Tables(0)
            DataGridView2.Columns("REF_KODU").Visible = False
            Datalar.Tables.Clear()
            HBirim_Adi.Items.Clear()
            ' Refills the unit combo with every active branch unit, not only those of the chosen
            ' city.
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE ACTIVE=1 AND BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓", SaveCommand)
            For Each Row As DataRow In Datalar.Tables(0).Rows
                HBirim_Adi.Items.Add(TAMAMLA6(Row("REF_KODU").ToString) & " - " & Row("BIRIM_ADI").ToString)

            Next


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp

        If e.KeyCode = Keys.Enter Then

            Try
                Datalar.Tables.Clear()
                ' Pressing Enter narrows DataGridView1 to units whose name matches the typed text,
                ' then GetBirimler refreshes the code boxes and the line combo. The box is cleared
                ' for the next search.
                Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE ACTIVE=1 AND BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓ AND BIRIM_ADI LIKE " & SqlMetin("░" & TextBox1.Text & "░"), SaveCommand)
                DataGridView1.DataSource = Datalar.Tables(0)
                GridSetings1()
                GetBirimler()
                TextBox1.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            End Try
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Seciminiz = MsgBox(Il_Adi.Text.ToUpper & " İLİ ÇALIŞMA ALANINA DAHİL ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = vbYes Then
            Try
                ' The code and name are upper-cased before the insert. SehirListele then rebinds
                ' DataGridView3 so the new city is listed.
                Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_ILLER(IL_KODU,IL_ADI) VALUES(▓" & Il_Kodu.Text.ToUpper & "▓,▓" & Il_Adi.Text.ToUpper & "▓)", SaveCommand)
                SehirListele()
                Il_Kodu.Items.Clear()
                Il_Adi.Items.Clear()
                MsgBox(Il_Adi.Text & " İLİ ÇALIŞMA ALANINA DAHİL EDİLDİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            End Try
        End If
    End Sub

    Private Sub TextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        If e.KeyCode = Keys.Enter Then
            Try
                Datalar.Tables.Clear()
                ' Same search pattern as TextBox1, applied to city names in DataGridView3.
                Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_ILLER WHERE IL_ADI LIKE " & SqlMetin("░" & TextBox2.Text & "░"), SaveCommand)
                DataGridView3.DataSource = Datalar.Tables(0)
                GridSetings2()
                TextBox2.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            End Try
        End If
    End Sub

    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        Button1.Visible = False
        Try
            ' SehirRef_Kodu must be set first, because SehirHinterlandı and the district insert in
            ' Button3_Click both read it.
            SehirRef_Kodu.Text = DataGridView3.CurrentRow.Cells("REF_KODU").Value
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_ILLER WHERE REF_KODU=▓" & SehirRef_Kodu.Text & "▓", SaveCommand)
            SehirHinterlandı()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try


    End Sub

    ''' <summary>
    ''' Loads the line joined to the chosen unit into Hhat_Adi, using the same six-character prefix
    ''' parse as the insert and update.
    ''' </summary>
    Private Sub HBirim_Adi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HBirim_Adi.SelectedIndexChanged

        Try
            Datalar.Tables.Clear()
            Hhat_Adi.Items.Clear()
            Datalar = Service.ReadData("SELECT WELVIREX_" & FIRMA_REF & "_HATLAR.REF_KODU,WELVIREX_" & FIRMA_REF & "_HATLAR.HAT_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER INNER JOIN WELVIREX_" & FIRMA_REF & "_HATLAR ON WELVIREX_" & FIRMA_REF & "_BIRIMLER.HAT_REF=WELVIREX_" & FIRMA_REF & "_HATLAR.REF_KODU WHERE WELVIREX_" & FIRMA_REF & "_BIRIMLER.REF_KODU=" & Val(Mid(HBirim_Adi.Text, 1, 6)) & "", SaveCommand)
            For Each Row As DataRow In Datalar.Tables(0).Rows
                Hhat_Adi.Items.Add(TAMAMLA6(Row("REF_KODU").ToString) & " - " & Row("HAT_ADI").ToString)
            Next
            ' The Count check avoids the exception that SelectedIndex = 0 would raise on an empty
            ' list.
            If Hhat_Adi.Items.Count > 0 Then Hhat_Adi.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub DataGridView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView2.Click
        ' Clicks on the header or on empty space leave CurrentRow as Nothing, so no district is
        ' loaded then.
        If DataGridView2.CurrentRow Is Nothing Then Exit Sub
        ' Showing Button1 here makes it the only way to open an update, so an update always has a
        ' district in Hinter_Ref.
        Button1.Visible = True
        Hinter_Ref.Text = DataGridView2.CurrentRow.Cells("REF_KODU").Value
        Hilce_Adi.Text = DataGridView2.CurrentRow.Cells("ILCE_ADI").Value
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The button hides again at once, so each further update needs a fresh row click.
        Button1.Visible = False
        ' With no unit chosen, the form is reset and no update is sent.
        If Len(HBirim_Adi.Text) <= 0 Then
            Hilce_Adi.Items.Clear()
            Hhat_Adi.Items.Clear()
            Hilce_Adi.Text = ""
            Hhat_Adi.Text = ""
            HBirim_Adi.Text = ""
            Exit Sub
        End If
        Try
            ' Renames the district and moves it to the selected unit, matched by the REF_KODU
            ' taken from DataGridView2.
            Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ILCELER SET ILCE_ADI=▓" & Hilce_Adi.Text.ToUpper & "▓,BIRIM_REF=" & Val(Mid(HBirim_Adi.Text, 1, 6)) & " WHERE REF_KODU=" & Hinter_Ref.Text & "", SaveCommand)
            Hilce_Adi.Items.Clear()
            Hhat_Adi.Items.Clear()
            Hilce_Adi.Text = ""
            Hhat_Adi.Text = ""
            HBirim_Adi.Text = ""
            SehirHinterlandı()
            MsgBox("HİNTERLAND BAŞARILI BİR ŞEKİLDE GÜNCELLENDİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub DataGridView3_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellDoubleClick
        ' Double-clicking a city asks for confirmation before the city row is deleted.
        Seciminiz = MsgBox(DataGridView3.CurrentRow.Cells("IL_ADI").Value + " ADLI İLİ SİLMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = vbYes Then

            Try
                ' The city name is read before SehirListele rebinds DataGridView3, after which
                ' CurrentRow no longer points to the deleted row.
                Dim IlAdi As Object = DataGridView3.CurrentRow.Cells("IL_ADI").Value
                Service.SendData("DELETE FROM WELVIREX_" & FIRMA_REF & "_ILLER WHERE REF_KODU=▓" & DataGridView3.CurrentRow.Cells("REF_KODU").Value & "▓", SaveCommand)
                SehirListele()
                MsgBox(IlAdi + " ADLI İL SİLME İŞLEMİ TAMAMLANDI", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            End Try
        End If


    End Sub
End Class
