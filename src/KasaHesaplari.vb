''' <summary>
''' Lets a user open new cash accounts and shows the company's cash account table in a grid. On load
''' the form selects the first account type and fills the grid. The button checks the name, asks for
''' confirmation, sends an insert through Service, then reloads. HesapListe replaces the shared
''' Datalar set and binds it. GridSetings then hides and sizes columns, so it needs the grid already
''' bound.
''' </summary>
Public Class KasaHesaplari
    Private Sub KasaHesaplari_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HESAP_TIPI.SelectedIndex = 0

        Call HesapListe()
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' Names of five characters or fewer are rejected; "KASA1" (5) stops here, while "KASA01"
        ' (6) passes.
        If Len(HESAP_ADI.Text) <= 5 Then
            MsgBox("GİRİLEN BİLGİLERDE TUTARSIZLIK VAR LÜTFEN KONTROL EDİNİZ", MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            Exit Sub
        End If

        Seciminiz = MsgBox(HESAP_ADI.Text & " ADLI HESABI AÇMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", MsgBoxStyle.YesNo, "WELVIREX YAZILIM")

        If Seciminiz = vbYes Then


            Try
                Dim Command As String
                ' The table name includes FIRMA_REF, so each company value targets its own account
                ' table; the row is stored active (1) and tagged with USER_REF.
                Command = "INSERT INTO WELVIREX_" & FIRMA_REF & "_KASAHESAP(HESAP_KODU,HESAP_ADI,BAGLI_FIS,ACTIVE,USER_REF) VALUES(" & SqlMetin(HESAP_KODU.Text) & "," & SqlMetin(HESAP_ADI.Text.ToUpper) & ",▓" & HESAP_TIPI.Text & "▓,1,▓" & USER_REF & "▓)"
                Service.SendData(Command, SaveCommand)
                ' Reloading rebinds the grid so the new account appears.
                Call HesapListe()
                Call GridSetings()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
            End Try

        End If
    End Sub
    Sub HesapListe()
        Try

            Datalar.Tables.Clear()
            Datalar = Service.ReadData("SELECT * FROM WELVIREX_" & FIRMA_REF & "_KASAHESAP", SaveCommand)
            DataGridView1.DataSource = Datalar.Tables(0)
            Call GridSetings()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "WELVIREX YAZILIM")
        End Try
    End Sub
    Sub GridSetings()
        ' These column names must exist in the bound table, or the lookup fails.
        DataGridView1.Columns("ACTIVE").Visible = False
        DataGridView1.Columns("REF_KODU").Visible = False
        DataGridView1.Columns("USER_REF").Visible = False
        DataGridView1.Columns("HESAP_KODU").Width = 90
        DataGridView1.Columns("HESAP_ADI").Width = 540
        DataGridView1.Columns("BAGLI_FIS").Width = 90
        DataGridView1.Columns("BAGLI_FIS").HeaderText = "HESAP TİPİ"
    End Sub

End Class
