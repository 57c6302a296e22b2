Public Class KasaFisi

    Private Sub KasaFisi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If FIS_TIPI.SelectedIndex = -1 Then FIS_TIPI.SelectedIndex = 0
        ISLEM_TARIHI.Text = BU_GUN
    End Sub

    ''' <summary>
    ''' GiderHesapSorgu lists the accounts whose BAGLI_FIS is FIS_TIPI.Text, and on a double-click
    ''' writes the chosen one back into SECILEN_REF and HESAP_ADI, but only for this SORGU_TALEP.
    ''' </summary>
    Private Sub HesapSecButton_Click(sender As Object, e As EventArgs) Handles HesapSecButton.Click
        SORGU_TALEP = "KASA FİŞİ"
        GiderHesapSorgu.ShowDialog()
    End Sub

    ''' <summary>
    ''' Inserts one voucher waiting for approval (ONAY_DURUMU=0, ACTIVE=1). The amount goes into
    ''' GIRIS_TUTARI or CIKIS_TUTARI by FIS_TIPI, and 0 into the other.
    ''' </summary>
    Private Sub KaydetButton_Click(sender As Object, e As EventArgs) Handles KaydetButton.Click
        If Trim(SECILEN_REF.Text) = "" Then
            MsgBox("GİRİLEN BİLGİLERDE EKSİKLİK VAR. LÜTFEN KONTROL EDİNİZ.", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If

        Dim Miktar As String = Val(SayiDeger(TUTAR.Text)).ToString(Globalization.CultureInfo.InvariantCulture)
        Dim GirisTutari As String = "0"
        Dim CikisTutari As String = "0"
        If FIS_TIPI.Text = "KASA GİRİŞ FİŞİ" Then GirisTutari = Miktar Else CikisTutari = Miktar

        Try
            Service.SendData("INSERT INTO WELVIREX_" & FIRMA_REF & "_KASAFIS(TARIH,FIS_TIPI,BIRIM_REF,HESAP_REF,FIS_ACIKLAMA,GIRIS_TUTARI,CIKIS_TUTARI,ONAY_DURUMU,ACTIVE) VALUES(" & SqlMetin(DateKaydet(ISLEM_TARIHI.Text)) & "," & SqlMetin(FIS_TIPI.Text) & "," & SqlMetin(SECILEN_BIRIMREF) & "," & SqlMetin(SECILEN_REF.Text) & "," & SqlMetin(FIS_ACIKLAMA.Text) & "," & GirisTutari & "," & CikisTutari & ",0,1)", SaveCommand)
            MsgBox("KASA FİŞİ KAYIT EDİLDİ", MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
            SECILEN_REF.Text = ""
            HESAP_ADI.Text = ""
            FIS_ACIKLAMA.Text = ""
            TUTAR.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub

End Class
