''' <summary>
''' Manages customer contract records in one company's contract table, with a list of contracts in a
''' grid and the chosen contract's fields in editable controls. Loading checks the user's
''' permission, fills the unit combo, fills the grid and then shows the first record through
''' GetBirimler and BilgileriGoster. BilgileriGoster in turn calls AcıklamaAl to adapt the price
''' fields to the contract type and BirimAl to show the linked unit. Save, create, delete and search
''' all query again and redisplay afterwards. Every query reads into the one shared Datalar set, so
''' each read replaces what the previous one loaded.
''' </summary>
Public Class MusteriSozlesme

    Private Sub MusteriSozlesme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '                    YETKİ KONTROLÜ YAPALIM :)
        If USER_YETKISI = "USER" Or USER_YETKISI = "" Then
            MsgBox("UYGULAMANIN BU BÖLÜMÜNE GİRİŞ İÇİN YETKİNİZ BULUNMUYOR.", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Me.Close()
            Exit Sub
        End If
        ' The label's transparent background only shows the header row through it once that row is
        ' its parent, rather than the form.
        Ustyazi.Parent = Ustsatir
        Ustyazi.BackColor = Color.Transparent
        BirimSeciniz()
        BirimListele()

    End Sub

    Public Sub GetBirimler()

        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT TOP 1 * FROM WELVIREX_" & FIRMA_REF & "_SOZLESME", SaveCommand)
            BilgileriGoster()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "WELVIREX YAZILIM")
            Me.Close()
        End Try

    End Sub

    Public Sub BilgileriGoster()
        For Each Row As DataRow In Datalar.Tables(0).Rows
            Ref_Kodu.Text = Row("REF_KODU")
            MUSTERI_KODU.Text = Row("MUSTERI_KODU").ToString
            Musteri_Unvani.Text = Row("MUSTERI_UNVANI").ToString
            Adres.Text = Row("ADRES").ToString
            Ilce_Adi.Text = Row("ILCE_ADI").ToString
            Sehir_Adi.Text = Row("SEHIR_ADI").ToString
            E_Posta.Text = Row("E_POSTA").ToString
            Tel_No.Text = Row("TEL_NO").ToString
            Vergi_Da.Text = Row("VERGI_DA").ToString
            Vergi_No.Text = Row("VERGI_NO").ToString
            Iskonto_Orani.Text = Row("ISKONTO_ORANI").ToString
            Birim_Ref.Text = Row("BIRIM_REF").ToString
            Sozlesme_Tipi.Text = Row("SOZLESME_TIPI").ToString
            ' The stored status text is converted to a Boolean here, so values such as "True" or
            ' "False" select the active or passive label.
            If Row("MUSTERI_DURUMU").ToString Then
                Musteri_Durumu.Text = "AKTİF"
            Else
                Musteri_Durumu.Text = "PASİF"
            End If

            ' The format adds group separators and two decimals according to the current culture,
            ' e.g. 1234.5 shows as 1,234.50 under an English culture.
            Dosya_Fiyati.Text = Format(Row("DOSYA_FIYATI"), "#,##0.00")
            Parca_Hacmi.Text = Format(Row("PARCA_HACMI"), "#,##0.00")
            Bittis_Tarihi.Text = Row("BITTIS_TARIHI")
            ' The contract type must already be in Sozlesme_Tipi, and the unit reference in
            ' Birim_Ref, before these lookups run.
            AcıklamaAl()
            BirimAl()
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Aktif As String
        ' The on-screen status label is turned back into the TRUE or FALSE text that the table
        ' stores.
        If Musteri_Durumu.Text = "AKTİF" Then
            Aktif = "TRUE"
        Else
            Aktif = "FALSE"
        End If

        Try
            ' All text fields except the e-mail are saved in upper case. The date goes through
            ' DateKaydet. The three numbers go through SayiDeger and are written without the
            ' marker characters that wrap the text values. The row is matched by Ref_Kodu.
            Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_SOZLESME SET MUSTERI_UNVANI=▓" & Musteri_Unvani.Text.ToUpper _
            & "▓,MUSTERI_KODU=▓" & MUSTERI_KODU.Text.ToUpper _
            & "▓,ADRES=▓" & Adres.Text.ToUpper _
            & "▓,ILCE_ADI=▓" & Ilce_Adi.Text.ToUpper _
            & "▓,SEHIR_ADI=▓" & Sehir_Adi.Text.ToUpper _
            & "▓,TEL_NO=▓" & Tel_No.Text.ToUpper _
            & "▓,E_POSTA=▓" & E_Posta.Text _
            & "▓,VERGI_DA=▓" & Vergi_Da.Text.ToUpper _
            & "▓,VERGI_NO=▓" & Vergi_No.Text.ToUpper _
            & "▓,BIRIM_REF=▓" & Birim_Ref.Text.ToUpper _
            & "▓,SOZLESME_TIPI=▓" & Sozlesme_Tipi.Text.ToUpper _
            & "▓,MUSTERI_DURUMU=▓" & Aktif _
            & "▓,BITTIS_TARIHI=▓" & DateKaydet(Bittis_Tarihi.Text) _
            & "▓,PARCA_HACMI=" & SayiDeger(Parca_Hacmi.Text) _
            & ",DOSYA_FIYATI=" & SayiDeger(Dosya_Fiyati.Text) _
            & ",ISKONTO_ORANI=" & SayiDeger(Iskonto_Orani.Text) _
            & " WHERE REF_KODU=▓" & Ref_Kodu.Text & "▓", SaveCommand)
            ' After saving, the list is read again and the form shows the table's first record,
            ' not necessarily the one just edited.
            GetBirimler()
            BirimListele()

            MsgBox("KAYIT İŞLEMİ TAMAMLANDI", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Public Sub BirimListele()
        Try
            Datalar.Tables.Clear()
            ' Only the code and title are loaded for the grid. The full record is read separately
            ' on selection.
            Datalar = Service.ReadData("SELECT REF_KODU,MUSTERI_UNVANI FROM WELVIREX_" & FIRMA_REF & "_SOZLESME", SaveCommand)
            DataGridView1.DataSource = Datalar.Tables(0)
            Call GridSetings()
            ' Re-reads the first record so the detail fields match the newly loaded list.
            GetBirimler()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub
    Public Sub GridSetings()
        ' Errors are ignored so that a grid lacking one of these columns still loads without a
        ' message.
        On Error Resume Next
        DataGridView1.Columns("REF_KODU").HeaderText = "KODU"
        DataGridView1.Columns("REF_KODU").Width = 55
        DataGridView1.Columns("MUSTERI_UNVANI").HeaderText = "MÜŞTERİ ÜNVANI"
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Seciminiz = MsgBox("YENİ SÖZLEŞME OLUŞTURMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = vbYes Then
            Try
                ' The new row starts with a placeholder title, active status, today's end date and
                ' zero discount, price and volume. The user is asked to fill in the rest.
                Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_SOZLESME(MUSTERI_UNVANI,MUSTERI_DURUMU,BITTIS_TARIHI,ISKONTO_ORANI,DOSYA_FIYATI,PARCA_HACMI" _
                & ") VALUES(▓YENİ MÜŞTERİ▓,▓TRUE▓,▓" & DateKaydet(BU_GUN) & "▓,0,0,0)", SaveCommand)
                BirimListele()

                MsgBox("YENİ SÖZLEŞME OLUŞTURULDU SÖZLEŞMENİN TÜM BİLGİLERİNİ EKSİKSİZ GİRİNİZ LÜTFEN", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            End Try

        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            ' The reference is taken from the grid's current row and then used to fetch every
            ' column of that contract.
            Ref_Kodu.Text = DataGridView1.CurrentRow.Cells("REF_KODU").Value

            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_SOZLESME WHERE REF_KODU=▓" & Ref_Kodu.Text & "▓", SaveCommand)
            BilgileriGoster()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Seciminiz = MsgBox(Musteri_Unvani.Text & " ADLI BİRİMİ SİLMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = vbYes Then
            Try
                ' The title is kept before deleting, because BirimListele replaces the displayed
                ' fields with the first remaining record.
                Dim Silinen As String = Musteri_Unvani.Text
                Service.SendData("DELETE FROM WELVIREX_" & FIRMA_REF & "_SOZLESME WHERE REF_KODU=▓" & Ref_Kodu.Text & "▓", SaveCommand)
                BirimListele()

                MsgBox(Silinen & " ADLI BİRİM SİLİNDİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            End Try
        End If
    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        ' Key code 13 is Enter, so the search runs only when Enter is released.
        If e.KeyCode = 13 Then
            Try
                Datalar.Tables.Clear()
                ' Lists contracts whose title matches the typed text with the pattern markers
                ' around it. GetBirimler then shows the table's first record, which need not be
                ' among the filtered rows.
                Datalar = Service.ReadData("SELECT REF_KODU,MUSTERI_UNVANI FROM WELVIREX_" & FIRMA_REF & "_SOZLESME WHERE MUSTERI_UNVANI LIKE ▓" _
                                           & "░" & TextBox1.Text & "░▓", SaveCommand)
                DataGridView1.DataSource = Datalar.Tables(0)
                Call GridSetings()
                GetBirimler()
                TextBox1.Text = ""

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            End Try
        End If
    End Sub
    Public Sub BirimSeciniz()

        Try
            Datalar.Tables.Clear()
            Bagli_Birim.Items.Clear()
            ' Fills the unit combo with active units of the branch-directorate type, each shown as
            ' "code - name". Bagli_Birim_SelectedIndexChanged later depends on that layout.
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE ACTIVE=1 AND " & _
             "BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓", SaveCommand)
            For Each Row As DataRow In Datalar.Tables(0).Rows
                Bagli_Birim.Items.Add(Row("BIRIM_KODU").ToString & " - " & Row("BIRIM_ADI").ToString)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub
    Public Sub BirimAl()

        Try
            Datalar.Tables.Clear()
            ' Birim_Ref is placed in the condition without quotes as a numeric reference. If
            ' several rows matched, the last one would set the combo text.
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU = " & Birim_Ref.Text & "", SaveCommand)
            For Each Row As DataRow In Datalar.Tables(0).Rows
                Bagli_Birim.Text = Row("BIRIM_KODU").ToString & " - " & Row("BIRIM_ADI").ToString
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub
    Public Sub AcıklamaAl()
        ' Each known contract type relabels the variable price field. The percentage and weight
        ' types zero the piece volume and lock it, while per-piece enables it. Any other type
        ' leaves the previous label and state unchanged.
        If Sozlesme_Tipi.Text = "YÜZDELİK" Then
            Degisken_Not.Text = "İskonto Oranı %"
            Parca_Hacmi.Text = "0"
            Parca_Hacmi.Enabled = False
        End If
        If Sozlesme_Tipi.Text = "DESİ KG" Then
            Degisken_Not.Text = "Birim Fiyatı"
            Parca_Hacmi.Text = "0"
            Parca_Hacmi.Enabled = False
        End If

        If Sozlesme_Tipi.Text = "PARÇA BAŞI" Then
            Degisken_Not.Text = "Parça Fiyatı"
            Parca_Hacmi.Enabled = True
        End If
    End Sub


    Private Sub Sozlesme_Tipi_SelectedIndexChanged( _
      ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sozlesme_Tipi.SelectedIndexChanged

        AcıklamaAl()

    End Sub

    Private Sub Bagli_Birim_SelectedIndexChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bagli_Birim.SelectedIndexChanged
        Try
            Datalar.Tables.Clear()
            ' The first three characters of the combo text are taken as the unit code, e.g. "012 -
            ' MERKEZ" gives "012". This relies on codes being three characters long and written
            ' first in "code - name".
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE BIRIM_KODU = ▓" & Mid(Bagli_Birim.Text, 1, 3) & "▓", SaveCommand)
            For Each Row As DataRow In Datalar.Tables(0).Rows
                ' The unit's reference goes into Birim_Ref, and Button1 saves it with the
                ' contract.
                Birim_Ref.Text = Row("REF_KODU").ToString
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try

    End Sub

End Class
