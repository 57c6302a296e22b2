Public Class LoginTests

    <Fact>
    Public Sub GoodLoginFillsTheGlobalsAndTheMainWindow()
        Session.Start()
        Assert.Equal("001", FIRMA_REF)
        Assert.Equal("EVET", GIRIS_ONAY)
        Assert.Equal("WELVIREX_ADMIN", USER_YETKISI)
        Assert.Equal("ŞUBE MÜDÜRLÜĞÜ", SECILEN_BIRIMTIP)
        Assert.False(String.IsNullOrEmpty(BU_GUN))
    End Sub

End Class
