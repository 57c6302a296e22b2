''' <summary>
''' Shows and edits the WELVIREX_FIRMA record chosen by FIRMA_REF. On load, users whose USER_YETKISI
''' is "USER" or empty are turned away; everyone else gets GetFirma, which fills the boxes from the
''' record and inserts a default row first if none is found. Button1 writes the boxes back to that
''' row, then clears ON_DEGER on every other row.
''' </summary>
Public Class FirmaBilgileri

    Private Sub FirmaBilgileri_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If USER_YETKISI = "USER" Or USER_YETKISI = "" Then
            MsgBox("UYGULAMANIN BU BÖLÜMÜNE GİRİŞ İÇİN YETKİNİZ BULUNMUYOR.", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            ' Exit Sub after Close keeps GetFirma from running for a user who was refused.
            Me.Close()
            Exit Sub
        End If

        'Yazıların arkaplanını şeffaf yapıyoruz
        Me.Ustyazi.Parent = Me.Ustsatir
        Me.Ustyazi.BackColor = Color.Transparent
        GetFirma()
    End Sub

    Public Sub GetFirma()
        Try
            Datalar.Tables.Clear()
            ' Val turns FIRMA_REF into a number: "12" gives 12, and non-numeric text gives 0.
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_FIRMA WHERE REF_KODU=▓" & Val(FIRMA_REF) & "▓", SaveCommand)
            ' With no matching row, a company with zero prices and rates is inserted and the query
            ' is run again.
            If Datalar.Tables(0).Rows.Count <= 0 Then
                Service.SendData("INSERT INTO WELVIREX_FIRMA(KISA_ADI,UZUN_ADI,KGDS_FIYATI,DOSYA_FIYATI,SIGORTA_ORANI,KDV_ORANI) VALUES(▓WELVIREX YAZILIM▓,▓WELVIREX YAZILIM LİMİTED ŞİRKETİ▓,0,0,0,0)", SaveCommand)
                Datalar = Service.ReadData("SELECT * FROM WELVIREX_FIRMA WHERE REF_KODU=▓" & Val(FIRMA_REF) & "▓", SaveCommand)
            End If
            ' If more than one row comes back, the last row's values are the ones left in the
            ' boxes.
            For Each FirmaData As DataRow In Datalar.Tables(0).Rows
                Ref_Kodu.Text = FirmaData("REF_KODU").ToString
                Kisa_Adi.Text = FirmaData("KISA_ADI").ToString
                Uzun_Adi.Text = FirmaData("UZUN_ADI").ToString
                Adres.Text = FirmaData("ADRES").ToString
                Tel_No.Text = FirmaData("TEL_NO").ToString
                E_Posta.Text = FirmaData("E_POSTA").ToString
                Vergı_Da.Text = FirmaData("VERGI_DA").ToString
                Vergı_No.Text = FirmaData("VERGI_NO").ToString
                Ilce_Adi.Text = FirmaData("ILCE_ADI").ToString
                Sehir_Adi.Text = FirmaData("SEHIR_ADI").ToString
                ' Four decimals with grouping, so 1234.5 shows as 1,234.5000.
                DSKG_Fiyati.Text = Format(FirmaData("KGDS_FIYATI"), "#,##0.0000")
                Dosya_Fiyati.Text = Format(FirmaData("DOSYA_FIYATI"), "#,##0.00")
                Sigorta_Orani.Text = FirmaData("SIGORTA_ORANI")
                KDV_Orani.Text = FirmaData("KDV_ORANI")
                ' A Null ON_DEGER fails this conversion and ends in the Catch message.
                ON_DEGER.Checked = FirmaData("ON_DEGER")
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Names and addresses are saved upper-cased, and phone, e-mail and tax number are
            ' saved as typed. Price and rate boxes pass through SayiDeger and go in without
            ' delimiters.
            Service.SendData("UPDATE WELVIREX_FIRMA SET KISA_ADI=▓" & Kisa_Adi.Text.ToUpper & "▓,UZUN_ADI=▓" & Uzun_Adi.Text.ToUpper & "▓,ADRES=▓" & Adres.Text.ToUpper & "▓,TEL_NO=▓" & Tel_No.Text & "▓,E_POSTA=▓" & E_Posta.Text & "▓,VERGI_DA=▓" & Vergı_Da.Text.ToUpper & "▓,VERGI_NO=▓" & Vergı_No.Text & "▓,ILCE_ADI=▓" & Ilce_Adi.Text.ToUpper & "▓,SEHIR_ADI=▓" & Sehir_Adi.Text.ToUpper & "▓,DOSYA_FIYATI=" & SayiDeger(Dosya_Fiyati.Text) & ",KGDS_FIYATI=" & SayiDeger(DSKG_Fiyati.Text) & ",SIGORTA_ORANI=" & SayiDeger(Sigorta_Orani.Text) & ",KDV_ORANI=" & SayiDeger(KDV_Orani.Text) & ",ON_DEGER=▓" & ON_DEGER.Checked & "▓ WHERE REF_KODU=▓" & Val(FIRMA_REF) & "▓", SaveCommand)
            ' After this, the saved company is the only row whose ON_DEGER can be true.
            Service.SendData("UPDATE WELVIREX_FIRMA SET ON_DEGER=▓False▓ WHERE REF_KODU<>▓" & Val(FIRMA_REF) & "▓", SaveCommand)
            MsgBox("KAYIT İŞLEMİ TAMAMLANDI", 0 + 0, "WELVIREX YAZILIM")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
