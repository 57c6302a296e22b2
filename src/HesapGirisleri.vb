''' <summary>
''' Account maintenance form that lists account rows from a company-specific table, loads one row
''' into edit fields when a grid row is clicked, and writes those fields back, inserts a placeholder
''' account or deletes the selected one. Every query goes through Service.ReadData or
''' Service.SendData with SaveCommand, and each read replaces the shared Datalar dataset, so
''' whichever query ran last decides what Datalar holds. The unit combo box is filled with "code -
''' name" strings, and the hidden BIRIM_REF field links the chosen unit to the account.
''' REF_KODU.Text carries the selected account key from a grid click to the update and delete
''' buttons.
''' </summary>
Public Class HesapGirisleri

    Private Sub HesapGirisleri_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Only a USER_YETKISI other than "USER" or empty may use the form; otherwise the form
        ' closes before any data is loaded.
        If USER_YETKISI = "USER" Or USER_YETKISI = "" Then

            MsgBox("UYGULAMANIN BU BÖLÜMÜNE GİRİŞ İÇİN YETKİNİZ BULUNMUYOR.", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Me.Close()
            Exit Sub
        End If

        Ustyazi.Parent = Ustsatir

        Ustyazi.BackColor = Color.Transparent

        ' The unit combo is filled first and the account list last, so Datalar ends up holding the
        ' list that the grid is bound to.
        BirimSeciniz()

        BirimListele()

    End Sub

    Sub BilgileriGoster()

        ' The query is filtered on REF_KODU, so this loop normally runs at most once; with no
        ' matching row the fields keep their previous values.
        For Each Row As DataRow In Datalar.Tables(0).Rows

            REF_KODU.Text = Row.Item("REF_KODU")

            ADI_SOYADI.Text = Row.Item("ADI_SOYADI").ToString()

            HESAP_ADI.Text = Row.Item("HESAP_ADI").ToString()

            HESAP_PASS.Text = Row.Item("HESAP_PASS").ToString()

            BIRIM_REF.Text = Row.Item("BIRIM_REF").ToString()

            HESAP_UNVANI.Text = Row.Item("HESAP_UNVANI").ToString()

            USER_YETKI.Text = Row.Item("USER_YETKI").ToString()

            ' ACTIVE is read as text and turned into a Boolean, which is then shown as one of the
            ' two status words that Button1_Click maps back.
            If CBool(Row.Item("ACTIVE").ToString()) Then

                HESAP_DURUMU.Text = "AKTİF"
            Else

                HESAP_DURUMU.Text = "PASİF"

            End If


            ' BirimAl replaces Datalar with unit rows, so after this call Datalar no longer holds
            ' the account row.
            BirimAl()


        Next

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim Durum As String

        ' Only the exact text "AKTİF" saves as TRUE; any other status text, including an empty
        ' one, saves as FALSE.
        If HESAP_DURUMU.Text = "AKTİF" Then

            Durum = "TRUE"
        Else

            Durum = "FALSE"

        End If

        Try

            ' The row is matched by REF_KODU.Text from the last grid click; if nothing was
            ' clicked, the WHERE clause uses whatever that box contains.
            Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_HESAPLAR SET ADI_SOYADI=▓" & ADI_SOYADI.Text & "▓,HESAP_ADI=▓" & HESAP_ADI.Text & "▓,HESAP_PASS=▓" & HESAP_PASS.Text & "▓,BIRIM_REF=▓" & BIRIM_REF.Text & "▓,HESAP_UNVANI=▓" & HESAP_UNVANI.Text & "▓,USER_YETKI=▓" & USER_YETKI.Text & "▓,ACTIVE=▓" & Durum & "▓ WHERE REF_KODU=▓" & REF_KODU.Text & "▓", SaveCommand)

            ' Reloading the list shows renamed accounts in the grid.
            BirimListele()

            MsgBox("KAYIT İŞLEMİ TAMAMLANDI", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")


        Catch NewErr As Exception

            MsgBox(NewErr.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")

        End Try

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        Me.Close()
    End Sub

    Sub BirimListele()

        Try

            ' Clearing tables before reassigning means any other binding to the old dataset loses
            ' its tables as well.
            Datalar.Tables.Clear()

            Datalar = Service.ReadData("SELECT REF_KODU,ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR", SaveCommand)

            DataGridView1.DataSource = Datalar.Tables(0)

            GridSetings()


        Catch NewErr As Exception

            MsgBox(NewErr.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End Try

    End Sub

    Sub GridSetings()

        ' Resume Next keeps a result without these columns, for example a failed or empty read,
        ' from raising an error here.
        On Error Resume Next

        DataGridView1.Columns("REF_KODU").HeaderText = "KODU"

        DataGridView1.Columns("REF_KODU").Width = 55

        DataGridView1.Columns("ADI_SOYADI").HeaderText = "ADI SOYADI"

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        Seciminiz = MsgBox("YENİ HESAP OLUŞTURMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")

        If Seciminiz = vbYes Then


            Try

                ' The new account gets only a placeholder name and ACTIVE=1; every other column
                ' must be filled in later by selecting and saving it.
                Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_HESAPLAR(ADI_SOYADI,ACTIVE) VALUES(▓YENİ MÜŞTERİ▓,1)", SaveCommand)

                BirimListele()

                MsgBox("YENİ HESAP OLUŞTURULDU SÖZLEŞMENİN TÜM BİLGİLERİNİ EKSİKSİZ GİRİNİZ LÜTFEN", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

            Catch NewErr As Exception

                MsgBox(NewErr.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

            End Try

        End If

    End Sub

    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Try

            ' The key comes from the current row rather than the clicked cell, so a click on
            ' either column loads the same account.
            REF_KODU.Text = DataGridView1.CurrentRow.Cells("REF_KODU").Value

            Datalar.Tables.Clear()

            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=▓" & REF_KODU.Text & "▓", SaveCommand)

            BilgileriGoster()

        Catch NewErr As Exception

            MsgBox(NewErr.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End Try

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        Seciminiz = MsgBox(ADI_SOYADI.Text & " ADLI HESABI SİLMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")

        If Seciminiz = vbYes Then

            Try

                Service.SendData("DELETE FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE REF_KODU=▓" & REF_KODU.Text & "▓", SaveCommand)

                BirimListele()

                ' The name shown comes from the edit field, which is not cleared after deletion
                ' and still shows the deleted account.
                MsgBox(ADI_SOYADI.Text & " ADLI HESAP SİLİNDİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

            Catch NewErr As Exception

                MsgBox(NewErr.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

            End Try

        End If

    End Sub

    Private Sub TextBox1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp

        If e.KeyCode = Keys.Enter Then

            Try

                Datalar.Tables.Clear()

                ' A search runs only when Enter is pressed, and the box is cleared afterwards so
                ' the next search starts empty.
                Datalar = Service.ReadData("SELECT REF_KODU,ADI_SOYADI FROM WELVIREX_" & FIRMA_REF & "_HESAPLAR WHERE ADI_SOYADI LIKE " & SqlMetin("░" & TextBox1.Text & "░"), SaveCommand)

                DataGridView1.DataSource = Datalar.Tables(0)

                GridSetings()

                TextBox1.Text = ""


            Catch NewErr As Exception

                MsgBox(NewErr.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

            End Try

        End If

    End Sub

    Sub BirimSeciniz()

        Try

            Datalar.Tables.Clear()

            BIRIM_ADI.Items.Clear()

            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE ACTIVE=1", SaveCommand)

            For Each Row As DataRow In Datalar.Tables(0).Rows

                ' Items are built as "code - name", for example "A01 - Muhasebe"; the selection
                ' handler depends on this layout.
                BIRIM_ADI.Items.Add(Row("BIRIM_KODU").ToString() + " - " + Row("BIRIM_ADI").ToString())

            Next

        Catch NewErr As Exception

            MsgBox(NewErr.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End Try

    End Sub

    Sub BirimAl()

        Try

            Datalar.Tables.Clear()

            ' The unit is looked up by the reference stored in BIRIM_REF, and the combo text is
            ' set to the same "code - name" form used for its items.
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU = ▓" & BIRIM_REF.Text & "▓", SaveCommand)

            For Each Row As DataRow In Datalar.Tables(0).Rows

                BIRIM_ADI.Text = Row("BIRIM_KODU").ToString() + " - " + Row("BIRIM_ADI").ToString()


            Next


        Catch NewErr As Exception

            MsgBox(NewErr.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End Try

    End Sub

    Private Sub Bagli_Birim_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BIRIM_ADI.SelectedIndexChanged

        Try

            Datalar.Tables.Clear()

            ' The first three characters of the combo text are taken as the unit code, so "A01 -
            ' Muhasebe" gives "A01"; a shorter code such as "A1 - X" would give "A1 " and match
            ' nothing.
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_KODU = ▓" & Mid(Me.BIRIM_ADI.Text, 1, 3) & "▓", SaveCommand)

            For Each Row As DataRow In Datalar.Tables(0).Rows

                ' BIRIM_REF, not the combo text, is what Button1_Click saves; if the code matches
                ' no unit, BIRIM_REF keeps its previous value.
                BIRIM_REF.Text = Row("REF_KODU").ToString()


            Next


        Catch NewErr As Exception

            MsgBox(NewErr.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")

        End Try

    End Sub

End Class
