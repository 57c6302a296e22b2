Imports System.Reflection
Imports BellaZo
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Set-up and steps shared by the RAPORLAMA tests. Each report class uses its own month of 1971 for
''' the waybills it makes (ATF_TARIH, or TAHSIL_TARIHI for collections), so none sees another's rows.
''' </summary>
Friend Module ReportSteps

    ''' <summary>Writes a waybill as the invoice screen would have saved it (set-up row); its receiver names it.</summary>
    Public Sub Waybill(ByVal receiver As String, ByVal atfDate As String, ByVal fromUnit As Integer, ByVal toUnit As Integer,
                       ByVal pieces As Integer, ByVal volume As Decimal, ByVal net As Decimal, Optional ByVal collected As String = Nothing)
        Dim inv = Globalization.CultureInfo.InvariantCulture
        Session.Send("INSERT INTO WELVIREX_001_ATFLER(ATF_TARIH,BIRIM_REF,VARIS_BIRIM,TAHSILAT_BIRIM,ATF_SERI,ATF_NO,FATURA_SERI,FATURA_NO,GN_UNVANI,AL_UNVANI," &
                     "PARCA_ADET,KARGO_HACMI,TASIMA_TUTARI,KDV_TUTARI,MATRAH_TUTARI,FATURA_TUTARI,ONAY_DURUMU,FATURA_DURUMU,TAHSIL_DURUMU,TAHSIL_TARIHI,FIRMA_REF,USER_REF) VALUES(▓" &
                     atfDate & "▓," & fromUnit & "," & toUnit & "," & toUnit & ",▓B▓,▓" & receiver.Length & "▓,▓A▓,▓1▓,▓RAPOR GÖNDERİCİ▓,▓" & receiver & "▓," &
                     pieces & "," & volume.ToString(inv) & "," & net.ToString(inv) & ",0," & net.ToString(inv) & "," & net.ToString(inv) & ",▓True▓,▓True▓,▓" &
                     (collected IsNot Nothing).ToString() & "▓," & If(collected Is Nothing, "NULL", "▓" & collected & "▓") & ",1,1)")
    End Sub

    ''' <summary>Removes the waybills an earlier run of the same test left (their receivers start with the prefix).</summary>
    Public Sub Forget(ByVal prefix As String)
        Session.Send("DELETE FROM WELVIREX_001_ATFLER WHERE AL_UNVANI LIKE ▓" & prefix & "░▓")
    End Sub

    ''' <summary>Chooses an entry of a report's unit list as the user does (pick, then the list closes).</summary>
    Public Sub ChooseUnit(ByVal list As ToolStripComboBox, ByVal index As Integer)
        list.SelectedIndex = index
        GetType(ToolStripComboBox).GetMethod("OnDropDownClosed", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(list, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Inside Ui's onDialog (whose timer is busy until it returns): runs an action that opens a modal form, with
    ''' a timer of its own that hands each new modal form to onDialog and closes it, and answers message boxes with OK.
    ''' </summary>
    Public Function Nested(ByVal action As Action, ByVal onDialog As Action(Of Form)) As List(Of String)
        Dim messages As New List(Of String)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If Not f.Modal OrElse Not f.Visible OrElse Not seen.Add(f) Then Continue For
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           messages.Add(f.Text)
                                           f.DialogResult = DialogResult.OK
                                       Else
                                           onDialog(f)
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return messages
    End Function

    ''' <summary>The receivers of the listed rows, in grid order.</summary>
    Public Function Receivers(ByVal grid As DataGridView) As String
        Return String.Join(",", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("AL_UNVANI").Value)))
    End Function

    ''' <summary>What the viewer got: the report class and its rows' receivers.</summary>
    Public Function Shown(ByVal viewer As Form) As String
        Dim report = CType(CType(viewer, Rapor_Menu).Raporlama.ReportSource, ReportDocument)
        Return report.GetType().Name & ":" & String.Join(",", report.DataSource.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("AL_UNVANI"))))
    End Function

End Module

Public Class ReportMenuTests

    <Fact>
    Public Sub EachTileOfRaporlamaOpensItsReportReadyToList()
        Session.Start()
        Dim tiles As New Dictionary(Of String, Func(Of RaporYonetimi_Menu, Control)) From {
            {"CikanKargoListesi", Function(m) m.CikanKargoListesiLink}, {"GidenKargoRaporu", Function(m) m.GidenKargoRaporuLink},
            {"CiroAnalizRaporu", Function(m) m.CiroAnalizRaporuLink}, {"GelenKargoRaporu", Function(m) m.GelenKargoRaporuLink},
            {"GunlukTahsilatRaporu", Function(m) m.GunlukTahsilatRaporuLink}}
        For Each tile In tiles
            Dim opened As New List(Of String)
            Dim messages = Ui.Answering(DialogResult.OK, Sub() Session.Click(Session.Forms.Ana_Menu.LinkLabel2),
                Sub(f)
                    If TypeOf f Is RaporYonetimi_Menu Then
                        opened.Add("menu")
                        opened.AddRange(Nested(Sub() Session.Click(tile.Value(CType(f, RaporYonetimi_Menu))),
                            Sub(report)
                                Dim units = CType(report.GetType().GetField("_BIRIM_LISTESI", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(report), ToolStripComboBox)
                                opened.Add(report.Name)
                                opened.Add(units.Text & "|" & String.Join("|", units.Items.Cast(Of String)()))
                            End Sub))
                    End If
                End Sub)
            Assert.Empty(messages)
            Assert.Equal({"menu", tile.Key, "000 - HEPSİ|000 - HEPSİ|101 - MERKEZ ŞUBE"}, opened)
        Next
    End Sub

End Class
