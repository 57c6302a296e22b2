''' <summary>
''' Form that edits the invoice and ATF series and number settings of one unit row in the firm's
''' BIRIMLER table. On load, HatlariAl fills the four text boxes from the row that matches
''' SECILEN_BIRIMREF. Button1 writes them back to the same row after the user confirms. Both queries
''' are built from the shared FIRMA_REF and SECILEN_BIRIMREF values.
''' </summary>
Public Class MatbuEvrak
    Private Sub MatbuEvrak_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A transparent control paints its parent's background, so reparenting onto Ustsatir lets
        ' that background show through Ustyazi.
        Ustyazi.Parent = Ustsatir
        Ustyazi.BackColor = Color.Transparent

        HatlariAl()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Seciminiz = MsgBox("BİLGİLERİ KAYIT ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", vbYesNo, "WELVIREX YAZILIM")
        ' 6 is the Yes result of a vbYesNo box, so choosing No skips the update.
        If Seciminiz = 6 Then
            Try
                ' Both number fields go through TAMAMLA10 before SqlMetin, while the series fields
                ' go through SqlMetin only.
                Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_BIRIMLER SET FATURA_SERI=" & SqlMetin(Fatura_Seri.Text) & ",FATURA_NO=" & SqlMetin(TAMAMLA10(Fatura_No.Text)) & ",ATF_SERI=" & SqlMetin(Atf_Seri.Text) & ",ATF_NO=" & SqlMetin(TAMAMLA10(Atf_No.Text)) & " WHERE REF_KODU=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
                MsgBox("KAYIT İŞLEMİ TAMAMLANDI", , "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            End Try
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Sub HatlariAl()
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,FATURA_SERI,FATURA_NO,ATF_SERI,ATF_NO FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
            ' Every matching row overwrites the boxes, so the last row wins, and if no row
            ' matches, the boxes keep their previous text.
            For Each s As DataRow In Datalar.Tables(0).Rows
                Fatura_Seri.Text = s("FATURA_SERI").ToString
                Fatura_No.Text = s("FATURA_NO").ToString
                Atf_Seri.Text = s("ATF_SERI").ToString
                Atf_No.Text = s("ATF_NO").ToString
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "WELVIREX YAZILIM")
        End Try
    End Sub
End Class
