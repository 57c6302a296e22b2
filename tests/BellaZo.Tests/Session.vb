Imports System.Reflection

''' <summary>
''' Starts the program as a user does: Ana_Menu opens, its Load shows the login (Giris), which is
''' answered with the seeded account; AnaGiris then loads the day, company, unit and account.
''' Every test begins behind this login.
''' </summary>
Friend Module Session

    Private started As Boolean

    ''' <summary>The program's default form instances (of the forms' thread: use them inside Ui.Run).</summary>
    Public ReadOnly Property Forms As Global.BellaZo.My.MyProject.MyForms
        Get
            Return Global.BellaZo.My.MyProject.Forms
        End Get
    End Property

    Public Sub Start()
        If started Then Return
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Ui.Answering(DialogResult.OK, Sub() Forms.Ana_Menu.Show(), AddressOf LogInAsAdmin)
        started = True
    End Sub

    Private Sub LogInAsAdmin(ByVal dialog As Form)
        Dim login As Giris = TryCast(dialog, Giris)
        If login Is Nothing Then Return
        login.HESAP_ADI.Text = "ADMIN"
        login.HESAP_PASS.Text = "admin"
        login.GirisButton.PerformClick()
    End Sub

    ''' <summary>Clicks a control that has no PerformClick (a LinkLabel tile, a label), as the mouse does.</summary>
    Public Sub Click(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Raises a control's protected On... event method, as the mouse or keyboard does.</summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Reads rows from the program's database through the program's own data service.</summary>
    Public Function Rows(ByVal sql As String) As DataRowCollection
        Return Service.ReadData(sql, SaveCommand).Tables(0).Rows
    End Function

    ''' <summary>Writes set-up rows that another job would make, through the program's own data service.</summary>
    Public Sub Send(ByVal sql As String)
        Service.SendData(sql, SaveCommand)
    End Sub

End Module
