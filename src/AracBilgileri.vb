Imports BellaZo.Module1
Public Class AracBilgileri

    ''' <summary>
    ''' On load, the role is checked first, then the detail fields are filled from one row of this
    ''' firm's vehicle table, and then the grid is filled. The table name is built from FIRMA_REF,
    ''' so each firm reads and writes its own table.
    ''' </summary>
    Private Sub AracBilgileri_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If USER_YETKISI = "USER" Or USER_YETKISI = "" Then
            MsgBox("UYGULAMANIN BU BÖLÜMÜNE GİRİŞ İÇİN YETKİNİZ BULUNMUYOR.", , "WELVIREX YAZILIM")
            Close()
        End If
        ' Making the label a child of Ustsatir lets its transparent background show that control
        ' rather than the form behind it.
        Ustyazi.Parent = Ustsatir
        Ustyazi.BackColor = Color.Transparent


        Try

            ' Datalar is one shared dataset that every query here replaces. BilgileriGoster must
            ' run before the next read overwrites it.
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT TOP 1 * FROM WELVIREX_" & FIRMA_REF & "_ARACLAR", SaveCommand)
            BilgileriGoster()

        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try

        ' This runs after BilgileriGoster, so Datalar ends up holding the grid list, not the
        ' detail row.
        BirimListele()

    End Sub

    ''' <summary>
    ''' Writes every detail field back to the row whose REF_KODU equals the Ref_Kodu box, so the row
    ''' picked last in the grid is the one updated.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Try

            Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_ARACLAR SET PLAKA_NO=▓" & Plaka_No.Text & "▓,ARAC_TIPI=▓" & Arac_Tipi.Text & "▓,YETKILI_KISI=▓" & Yetkili_Kisi.Text & "▓,EHLIYET_SINIFI=▓" & Ehliyet_Sinifi.Text & "▓,EHLIYET_NO=▓" & Ehliyet_No.Text & "▓,TEL_NO=▓" & Tel_No.Text & "▓,E_POSTA=▓" & E_Posta.Text & "▓,ARAC_MODELI=▓" & Arac_Modeli.Text & "▓,SASE_NO=▓" & Sase_No.Text & "▓,ARAC_DURUMU=▓" & Arac_Durumu.Text & "▓,YUK_HACMI=▓" & Yuk_Hacmi.Text & "▓ WHERE REF_KODU=" & Ref_Kodu.Text & "", SaveCommand)
            ' Reloads the grid so that a changed plate or person shows in the list at once.
            BirimListele()
            MsgBox("KAYIT İŞLEMİ TAMAMLANDI", , "WELVIREX YAZILIM")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Loads only REF_KODU, PLAKA_NO and YETKILI_KISI for every vehicle. The detail boxes are left
    ''' unchanged.
    ''' </summary>
    Sub BirimListele()
        Try

            Datalar.Tables.Clear()

            Datalar = Service.ReadData("SELECT REF_KODU,PLAKA_NO,YETKILI_KISI FROM WELVIREX_" & FIRMA_REF & "_ARACLAR", SaveCommand)
            DataGridView1.DataSource = Datalar.Tables(0)
            GridSetings()

        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub

    Sub GridSetings()
        ' A missing column makes its line be skipped silently instead of raising an error.
        On Error Resume Next
        DataGridView1.Columns("REF_KODU").Visible = False
        DataGridView1.Columns("PLAKA_NO").Width = 65
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Seciminiz = MsgBox("YENİ ARAÇ KARTI OLUŞTURMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")

        If Seciminiz = MsgBoxResult.Yes Then
            Try
                ' A new card gets placeholder text for type and person and a load volume of 0. The
                ' user must then pick it in the grid and fill in the rest.
                Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_ARACLAR(ARAC_TIPI,YETKILI_KISI,YUK_HACMI) VALUES(▓YENİ ARAÇ KARTI▓,▓YENİ ARAÇ KARTI▓,0)", SaveCommand)
                BirimListele()
                MsgBox("YENİ ARAÇ KARTI OLUŞTURULDU ARACIN TÜM BİLGİLERİNİ EKSİKSİZ GİRİNİZ LÜTFEN", , "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, , "WELVIREX YAZILIM")
            End Try

        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' Deletes the row whose REF_KODU matches the Ref_Kodu box, which is the record loaded
        ' last.
        Seciminiz = MsgBox("SEÇİLEN KARTI SİLMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")

        If Seciminiz = MsgBoxResult.Yes Then
            Try
                Service.SendData("DELETE FROM WELVIREX_" & FIRMA_REF & "_ARACLAR WHERE REF_KODU=▓" & Ref_Kodu.Text & "▓", SaveCommand)
                BirimListele()
                MsgBox("KART SİLME İŞLEMİ TAMAMLANDI", , "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, , "WELVIREX YAZILIM")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Enter filters the grid by person or plate using the typed text. The column setup is repeated
    ''' inline here, so a missing column raises and shows a message instead of being skipped. The
    ''' box is cleared after each search.
    ''' </summary>
    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        If e.KeyCode = Keys.Enter Then
            Try

                Datalar.Tables.Clear()
                Datalar = Service.ReadData("SELECT REF_KODU,PLAKA_NO,YETKILI_KISI FROM WELVIREX_" & FIRMA_REF & "_ARACLAR WHERE YETKILI_KISI LIKE " & SqlMetin("░" & TextBox1.Text & "░") & " OR PLAKA_NO LIKE " & SqlMetin("░" & TextBox1.Text & "░"), SaveCommand)
                DataGridView1.DataSource = Datalar.Tables(0)
                DataGridView1.Columns("REF_KODU").Visible = False
                DataGridView1.Columns("PLAKA_NO").Width = 65
                TextBox1.Text = ""

            Catch ex As Exception
                MsgBox(ex.Message, , "WELVIREX YAZILIM")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the clicked row's hidden REF_KODU into Ref_Kodu and then loads that vehicle's full
    ''' record. If there is no current row, the error is caught and shown.
    ''' </summary>
    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click

        Try

            Ref_Kodu.Text = DataGridView1.CurrentRow.Cells("REF_KODU").Value
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_ARACLAR WHERE REF_KODU=" & Ref_Kodu.Text & "", SaveCommand)
            BilgileriGoster()

        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try

    End Sub

    ''' <summary>
    ''' Walks every row of the first table, so with several rows the last one wins. With no rows,
    ''' the boxes keep their old values. REF_KODU is assigned without ToString, so a null there
    ''' fails and only that line is skipped.
    ''' </summary>
    Sub BilgileriGoster()
        On Error Resume Next
        Dim r As DataRow
        For Each r In Datalar.Tables(0).Rows
            Ref_Kodu.Text = r("REF_KODU")
            Plaka_No.Text = r("PLAKA_NO").ToString
            Arac_Tipi.Text = r("ARAC_TIPI").ToString
            Yetkili_Kisi.Text = r("YETKILI_KISI").ToString
            Ehliyet_Sinifi.Text = r("EHLIYET_SINIFI").ToString
            Ehliyet_No.Text = r("EHLIYET_NO").ToString
            E_Posta.Text = r("E_POSTA").ToString
            Tel_No.Text = r("TEL_NO").ToString
            Arac_Modeli.Text = r("ARAC_MODELI").ToString
            Sase_No.Text = r("SASE_NO").ToString
            Yuk_Hacmi.Text = r("YUK_HACMI").ToString
            Arac_Durumu.Text = r("ARAC_DURUMU").ToString
        Next
    End Sub

End Class
