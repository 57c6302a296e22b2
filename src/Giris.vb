Public Class Giris

    ''' <summary>
    ''' Looks the account up in the default company's HESAPLAR table (company from the ini's
    ''' DefaultFirma). A match sets the session globals and GIRIS_ONAY = "EVET"; anything else
    ''' leaves GIRIS_ONAY "HAYIR". The form closes either way: Ana_Menu_Load then calls AnaGiris,
    ''' which ends the program when the login was not approved.
    ''' </summary>
    Private Sub GirisButton_Click(sender As Object, e As EventArgs) Handles GirisButton.Click
        GIRIS_ONAY = "HAYIR"
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT TOP 1 REF_KODU,USER_YETKI,BIRIM_REF FROM WELVIREX_" & DefaultFirma & "_HESAPLAR WHERE HESAP_ADI=" & SqlMetin(HESAP_ADI.Text) & " AND HESAP_PASS=" & SqlMetin(HESAP_PASS.Text) & " AND ACTIVE=1", SaveCommand)
            For Each ROW As DataRow In Datalar.Tables(0).Rows
                FIRMA_REF = DefaultFirma
                USER_REF = ROW("REF_KODU").ToString
                USER_YETKISI = ROW("USER_YETKI").ToString
                SECILEN_BIRIMREF = ROW("BIRIM_REF").ToString
                GIRIS_ONAY = "EVET"
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
        Me.Close()
    End Sub

    Private Sub CikisButton_Click(sender As Object, e As EventArgs) Handles CikisButton.Click
        Me.Close()
    End Sub

End Class
