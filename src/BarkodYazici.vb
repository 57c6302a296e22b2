''' <summary>
''' Form for viewing and saving the barcode and print settings of the unit identified by FIRMA_REF
''' and SECILEN_BIRIMREF. On load it fills the three printer lists with the installed printers and
''' the port list with serial port names, then calls HatlariAl to read that unit's row into the
''' controls. Button1 writes every control's text back to the same row after a Yes confirmation, and
''' Button2 closes the form.
''' </summary>
Public Class BarkodYazici

    Private Sub BarkodYazici_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Transparency in WinForms is relative to the parent, so the label shows the Ustsatir
        ' control's background behind its text.
        Ustyazi.Parent = Ustsatir : Ustyazi.BackColor = Color.Transparent
        Dim sssw : Dim Portlist As String
        Try
            ' Clearing first keeps a repeated load from duplicating entries, and each installed
            ' printer goes into all three lists.
            Yazdir_FAT.Items.Clear() : Yazdir_ATF.Items.Clear() : Yazdir_TTI.Items.Clear()
            For Each sssw In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                Yazdir_FAT.Items.Add(sssw) : Yazdir_ATF.Items.Add(sssw) : Yazdir_TTI.Items.Add(sssw)
            Next
            Barkod_Portu.Items.Clear()
            For Each Portlist In System.IO.Ports.SerialPort.GetPortNames()
                Barkod_Portu.Items.Add(Portlist)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
        ' This call sits outside the Try, so the stored values still load if listing printers or
        ' ports failed.
        HatlariAl()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Seciminiz = MsgBox("BİLGİLERİ KAYIT ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")
        If Seciminiz = vbYes Then
            Try
                ' All eight fields come from the controls' Text, so typed values that are not in
                ' the lists are saved as well.
                Service.SendData("UPDATE WELVIREX_" & FIRMA_REF & "_BIRIMLER SET BARKOD_PORTU=▓" & Barkod_Portu.Text & "▓,BASKI_HIZI=▓" & Baski_Hizi.Text & "▓,BASKI_SICAK=▓" & Baski_Sicak.Text & "▓,BARKOD_TIPI=▓" & Barkod_Tipi.Text & "▓,BARKOD_BEKLE=▓" & Barkod_Bekle.Text & "▓,YAZDIR_FAT=▓" & Yazdir_FAT.Text & "▓,YAZDIR_ATF=▓" & Yazdir_ATF.Text & "▓,YAZDIR_TTI=▓" & Yazdir_TTI.Text & "▓ WHERE REF_KODU=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
                MsgBox("KAYIT İŞLEMİ TAMAMLANDI", , "WELVIREX YAZILIM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Public Sub HatlariAl()
        Try
            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT REF_KODU,BARKOD_PORTU,BASKI_HIZI,BASKI_SICAK,BARKOD_TIPI,BARKOD_BEKLE,YAZDIR_FAT,YAZDIR_ATF,YAZDIR_TTI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE REF_KODU=▓" & SECILEN_BIRIMREF & "▓", SaveCommand)
            ' If no row matches, the controls keep their current text; if several rows match, the
            ' last one wins.
            For Each r As DataRow In Datalar.Tables(0).Rows
                Barkod_Portu.Text = r.Item("BARKOD_PORTU").ToString
                Baski_Hizi.Text = r.Item("BASKI_HIZI").ToString
                Baski_Sicak.Text = r.Item("BASKI_SICAK").ToString
                Barkod_Tipi.Text = r.Item("BARKOD_TIPI").ToString
                Barkod_Bekle.Text = r.Item("BARKOD_BEKLE").ToString
                Yazdir_FAT.Text = r.Item("YAZDIR_FAT").ToString
                Yazdir_ATF.Text = r.Item("YAZDIR_ATF").ToString
                Yazdir_TTI.Text = r.Item("YAZDIR_TTI").ToString
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

End Class
