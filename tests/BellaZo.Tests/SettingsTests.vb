Imports BellaZo

Public Class SettingsTests

    <Fact>
    Public Sub IniFilesWritesAndReadsBackKeysBySection()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "bellazo-settings-test.ini")
        ' The file already holds ScreenMode under String, so the first Yaz must overwrite an
        ' existing key rather than add one.
        File.WriteAllText(path, "[String]" & vbLf & "ScreenMode=000" & vbLf)
        Dim ini As New Module1.IniFiles(path.Replace("/", "\"))

        ini.Yaz("String", "ScreenMode", "C:\resim\duvar.jpg")
        ini.Yaz("Sayi", "Adet", "42")

        ' Section and key are given in different case here, so the lookup must ignore case.
        Assert.Equal("C:\resim\duvar.jpg", ini.Getir("STRING", "screenmode", "000"))
        Assert.Equal("000", ini.Getir("String", "DefaultFirma", "000"))
        Assert.Equal(42, ini.GetirSayi("Sayi", "Adet", 7))
        Assert.Equal(7, ini.GetirSayi("Sayi", "Yok", 7))
        ' The same key written under String is not found under Sayi, so the default comes back.
        Assert.Equal("", ini.Getir("Sayi", "ScreenMode", ""))
    End Sub

End Class
