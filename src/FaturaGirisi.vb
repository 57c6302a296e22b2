Partial Public Class FaturaGirisi
    Inherits System.Windows.Forms.Form

    Private WithEvents Yapilacak_Islem As System.Windows.Forms.ToolStripComboBox

    Private Sub FaturaGirisi_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Duzeltme_Paneli.Visible = False
    End Sub

    Private Sub FaturaGirisi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Parenting Ustyazi to Ustsatir makes its transparent background show Ustsatir's surface
        ' instead of the form behind it.
        Ustyazi.Parent = Ustsatir
        Ustyazi.BackColor = Color.Transparent


        ' The port runs at 9600 baud, 8 data bits, no parity, one stop bit and no handshake; the
        ' port name is not set here.
        SerialPort1.BaudRate = 9600
        SerialPort1.Parity = IO.Ports.Parity.None
        SerialPort1.StopBits = IO.Ports.StopBits.One
        SerialPort1.DataBits = 8
        SerialPort1.Handshake = IO.Ports.Handshake.None

        ' The recipient, sender and city data are reset before the combo defaults and dates are
        ' applied.
        AliciTemizle()
        GonTemizle()
        SehirBilgileri()
        KARGO_TIPI.SelectedIndex = 0
        ODEME_TIPI.SelectedIndex = 0
        ATF_TARIH.Text = BU_GUN
        ' The due date defaults to seven days after the dispatch date taken from BU_GUN.
        VADE_TARIHI.Text = ATF_TARIH.Value.AddDays(7)
        ONAYSIZ_KAYIT = 0
        ' Minimum and maximum both at zero leave the progress bar empty until a range is set.
        Bar_Goster.Maximum = 0
        Bar_Goster.Minimum = 0

    End Sub


    ''' <summary>
    ''' Loads the selected unit, joined to its firm, into the form and shared variables. TOP 1 means
    ''' the loop runs at most once; with no matching row, every field keeps its earlier value.
    ''' </summary>
    Sub BirimBilgileriniAl()
        Try
            BirimData.Tables.Clear()
            BirimData = Service.ReadData("SELECT TOP 1 * FROM WELVIREX_" + FIRMA_REF + "_BIRIMLER INNER JOIN WELVIREX_FIRMA ON WELVIREX_" + FIRMA_REF + "_BIRIMLER.FIRMA_REF=WELVIREX_FIRMA.REF_KODU WHERE WELVIREX_" + FIRMA_REF + "_BIRIMLER.REF_KODU=" + SECILEN_BIRIMREF + "", SaveCommand)
            For Each DosyaSatir As DataRow In BirimData.Tables(0).Rows
                CIKIS_BIRIM.Text = DosyaSatir("BIRIM_ADI").ToString
                FIRMA_ADI = DosyaSatir("KISA_ADI").ToString
                BIRIMN_KODU = DosyaSatir("BIRIM_KODU").ToString
                ATF_SERI.Text = DosyaSatir("ATF_SERI").ToString
                ATF_NO.Text = TAMAMLA10(DosyaSatir("ATF_NO").ToString)
                FATURA_SERI.Text = DosyaSatir("FATURA_SERI").ToString
                FATURA_NO.Text = TAMAMLA10(DosyaSatir("FATURA_NO").ToString)
                ' These columns are assigned without ToString, so a null value throws and leaves
                ' the later fields unassigned; the error is shown in a message box.
                KDV_ORAN.Text = DosyaSatir("KDV_ORANI")
                TASIMA_FIYATI.Text = DosyaSatir("KGDS_FIYATI")
                DOSYA_FIYATI.Text = DosyaSatir("DOSYA_FIYATI")
                SIGORTA_ORANI.Text = DosyaSatir("SIGORTA_ORANI")
                FATURA_YAZICISI = DosyaSatir("YAZDIR_FAT").ToString
                ATF_YAZICISI = DosyaSatir("YAZDIR_ATF").ToString
                TASIMA_YAZICISI = DosyaSatir("YAZDIR_TTI").ToString
                BARKOD_PORTU = DosyaSatir("BARKOD_PORTU").ToString
                BASKI_HIZI = DosyaSatir("BASKI_HIZI").ToString
                BASKI_SICAK = DosyaSatir("BASKI_SICAK").ToString
                BARKOD_TIPI = DosyaSatir("BARKOD_TIPI").ToString
                BARKOD_BEKLE = DosyaSatir("BARKOD_BEKLE")
                BARKOD_YAZDIMAD = DosyaSatir("BARKOD_DURUMU")
            Next
        Catch Hata As Exception
            MsgBox(Hata.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The invoice number advances only when FATURA_DURUMU is checked, while the ATF number
    ''' advances on every call. Each new value is written back to the unit row.
    ''' </summary>
    Sub NumaraEkle()
        Try
            If Me.FATURA_DURUMU.Checked = True Then


                ' Str puts a leading space before positive numbers, so the trims are needed: for
                ' "41", Val gives 41, then Str(42) gives " 42", and trimming yields "42" before
                ' TAMAMLA10.
                Me.FATURA_NO.Text = TAMAMLA10(LTrim(RTrim(Str(Val(Me.FATURA_NO.Text) + 1))))
                Service.SendData("UPDATE WELVIREX_" + FIRMA_REF + "_BIRIMLER SET FATURA_NO=▓" + Me.FATURA_NO.Text + "▓ WHERE REF_KODU=" + SECILEN_BIRIMREF + "", SaveCommand)
            End If

            ' If the invoice update throws, control jumps to the handler and the ATF number is not
            ' advanced.
            Me.ATF_NO.Text = TAMAMLA10(LTrim(RTrim(Str(Val(Me.ATF_NO.Text) + 1))))
            Service.SendData("UPDATE WELVIREX_" + FIRMA_REF + "_BIRIMLER SET ATF_NO=▓" + Me.ATF_NO.Text + "▓ WHERE REF_KODU=" + SECILEN_BIRIMREF + "", SaveCommand)
        Catch Hata As Exception
            MsgBox(Hata.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try

    End Sub


End Class
