' Windows form for a daily cash bulletin, where the user picks a branch unit and a date range and
' then lists the data. Loading fills the branch list from the firm's units table, selects the
' prompt entry and calls RaporBirimiAl. Pressing Listele checks the firm record before calling
' DevirleriAl.
Partial Public Class GunlukKasaBulteni
    Inherits System.Windows.Forms.Form

    Private WithEvents BIRIM_LISTESI As System.Windows.Forms.ToolStripComboBox

    Private Sub GunlukKasaBulteni_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        BEKLEYIN.Visible = False


        Try
            Datalar.Tables.Clear()
            BIRIM_LISTESI.Items.Clear()
            ' The prompt sits at index 0, so branch entries start at index 1.
            BIRIM_LISTESI.Items.Add("ŞUBE SEÇİNİZ")

            ' The table name is built from FIRMA_REF, and only rows with ACTIVE=1 are read.
            Datalar = Service.ReadData("SELECT REF_KODU,BIRIM_KODU,BIRIM_ADI FROM WELVIREX_" & FIRMA_REF & "_BIRIMLER WHERE ACTIVE=1 AND BIRIM_TIPI=▓ŞUBE MÜDÜRLÜĞÜ▓", SaveCommand)
            For Each mRow As DataRow In Datalar.Tables(0).Rows
                BIRIM_LISTESI.Items.Add(mRow("BIRIM_KODU").ToString() & " - " & mRow("BIRIM_ADI").ToString())
            Next
            BIRIM_LISTESI.SelectedIndex = 0
            RaporBirimiAl()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
        ' This runs even if the query failed, so the branch list is locked to SECILEN_BIRIMADI.
        If USER_YETKISI = "USER" Then
            BIRIM_LISTESI.Enabled = False
            BIRIM_LISTESI.Text = SECILEN_BIRIMADI
        End If

        BASLA_TARIH.Text = BU_GUN
        BITTIS_TARIH.Text = BU_GUN

        BEKLEYIN.Visible = False
        BASLA_TARIH.Text = BU_GUN
        BITTIS_TARIH.Text = BU_GUN
        Temizle()
    End Sub

    Private Sub Listele_Click(sender As Object, e As System.EventArgs) Handles Listele.Click
        BEKLEYIN.Visible = True

        Try
            Datalar.Tables.Clear()
            GırısData = Service.ReadData("SELECT TOP 1 REF_KODU FROM WELVIREX_FIRMA", SaveCommand)
            For Each gRow As DataRow In GırısData.Tables(0).Rows
                ' TOP 1 means DevirleriAl runs at most once. If no row is returned, nothing runs
                ' and BEKLEYIN stays visible.
                If gRow("REF_KODU") >= 1 Then
                    BEKLEYIN.Visible = True
                    DevirleriAl()
                End If
            Next
        Catch ex As Exception
            BEKLEYIN.Visible = False
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "WELVIREX YAZILIM")
        End Try
    End Sub

End Class
