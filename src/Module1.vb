' Holds the application's shared state in one module: the current report, a print document, one
' web service client, several DataSets and many session strings that any code can read and write.
' Settings come from an INI file through the nested IniFiles class, which wraps the Windows ANSI
' profile functions. Module fields initialize top to bottom, so the IniFiles instance is built
' before the four settings are read from it. The functions are standalone text conversions:
' reordering dd.mm.yyyy dates, turning comma-decimal numbers into dot-decimal text, mapping
' Turkish letters to ASCII capitals, zero padding, and spelling an amount in Turkish words.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Text
Imports Microsoft.VisualBasic
Imports System.ServiceModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Module Module1


    ''' <summary>
    ''' Backing field for RaporSource; change it only through the setter so the previous document
    ''' gets closed and disposed.
    ''' </summary>
    Private RaporBelgesi As ReportDocument

    ''' <summary>
    ''' The report being shown or printed. Setting a new one closes the one before it, so the
    ''' report engine's jobs don't pile up while reports are opened again and again.
    ''' </summary>
    Public Property RaporSource As ReportDocument
        Get
            Return RaporBelgesi
        End Get
        Set(ByVal value As ReportDocument)
            ' Comparing with value lets a caller assign the same document again without it being
            ' closed underneath them; assigning Nothing closes the current one and empties the
            ' slot.
            If RaporBelgesi IsNot Nothing AndAlso RaporBelgesi IsNot value Then
                RaporBelgesi.Close()
                RaporBelgesi.Dispose()
            End If
            RaporBelgesi = value
        End Set
    End Property

    Public rawKind As Int32


    Public doctoprint As New PrintDocument

    ''' <summary>
    ''' Must stay above the settings fields below: they call it while the module initializes, and
    ''' reading it before it is constructed would throw.
    ''' </summary>
    Public inifile As New IniFiles("App_Data\SystemWelvirex.ini")


    ''' <summary>
    ''' Each setting is read once, when the module first initializes; a missing key yields the given
    ''' default, and later writes through Yaz do not refresh these fields.
    ''' </summary>
    Public UnitedCode As String = inifile.Getir("String", "UnitedCode", "000")
    Public ScreenMode As String = inifile.Getir("String", "ScreenMode", "000")
    Public DefaultFirma As String = inifile.Getir("String", "DefaultFirma", "000")

    Public SaveCommand As String = inifile.Getir("String", "WelvirexCodMode", "WELVIREX000")


    ''' <summary>
    ''' One SOAP client is created at module initialization and shared by every caller for the life
    ''' of the process.
    ''' </summary>
    Public Service As New ServiceReference1.WelvirexWebServiceSoapClient

    Public DataKasa As New DataSet
    Public GırısData As New DataSet

    Public Datalar As New DataSet
    Public Datalar1 As New DataSet
    Public Datalar2 As New DataSet
    Public Datalar3 As New DataSet
    Public Datalar4 As New DataSet
    Public Datalar5 As New DataSet
    Public BirimData As New DataSet
    Public SonFaturaSet As New DataSet

    Public m_StrModel As String

    Public ONAYSIZ_KAYIT As Int32 = 0

    Public GIRIS_ONAY As String = "HAYIR"
    ''' <summary>
    ''' Assigning the number 0 to a String stores the text "0"; the same holds for SozlesmeRef.
    ''' </summary>
    Public FAT_DURUM As String = 0

    Public SozlesmeRef As String = 0

    Public Seciminiz As String
    Public SendCommand As String
    Public BU_GUN As String
    Public BU_SAAT As String
    Public USER_REF As String
    Public HAT_REF As String
    Public USER_YETKISI As String
    Public VARIS_BIRIMI As String
    Public BOLGE_REF As String
    Public VARIS_AKTARMA As String
    Public FIRMA_REF As String
    Public FIRMA_ADI As String
    Public TAHSILAT_BIRIM As String
    Public FATURA_TIPI As String
    Public BIRIM_ADRESI As String
    Public SIGORTAORANI As String

    Public FATURA_YAZICISI As String
    Public ATF_YAZICISI As String
    Public TASIMA_YAZICISI As String

    Public BARKOD_PORTU As String
    Public BASKI_HIZI As String
    Public BASKI_SICAK As String
    Public BARKOD_TIPI As String
    Public BARKOD_BEKLE As String
    Public BARKOD_ICERIK As String

    Public BIRIMN_KODU As String

    Public ODEME_UAPO As String

    Public BARKOD_BASLAM As Integer
    Public BARKOD_BITTIS As Integer

    Public GECICI_REF As String
    Public SECILEN_BIRIMADI As String
    Public SECILEN_BIRIMREF As String
    Public SECILEN_BIRIMTIP As String

    Public SORGU_TALEP As String
    Public RAPOR_BASLIK As String
    Public BARKOD_YAZDIMAD As String
    Public SORGU_BICIMI As String
    Public YAN_BASLIK As String


    Public Function DateSorgu(ByRef Textler As String) As String

        ' Expects day at positions 1-2, month at 4-5 and year at 7-10 (dd.mm.yyyy) and yields
        ' yyyymmdd, which sorts as text in date order; the separator characters are never checked.
        DateSorgu = Mid(Textler, 7, 4) + Mid(Textler, 4, 2) + Left(Textler, 2)

    End Function

    Public Function DateKaydet(ByRef Textler As String) As String

        ' Same positions as DateSorgu, joined as yyyy-mm-dd.
        DateKaydet = Mid(Textler, 7, 4) + "-" + Mid(Textler, 4, 2) + "-" + Left(Textler, 2)

    End Function


    Public Function SayiDeger(ByRef Textler As String) As String

        ' Dots are removed as thousands separators before the comma becomes the decimal point; in
        ' the reverse order the new point would be removed too. Example: 1.234,56 becomes 1234.56.
        SayiDeger = Textler.Replace(".", "")
        SayiDeger = SayiDeger.Replace(",", ".")

    End Function


    ''' <summary>
    ''' Textler is ByRef, so the caller's variable is also overwritten with the replaced text,
    ''' though not with the final ToUpper.
    ''' </summary>
    Public Function Duzelt(ByRef Textler As String) As String
        Textler = Textler.Replace("i", "I")
        Textler = Textler.Replace("İ", "I")
        Textler = Textler.Replace("ü", "U")
        Textler = Textler.Replace("Ü", "U")
        Textler = Textler.Replace("ö", "O")
        Textler = Textler.Replace("Ö", "O")
        Textler = Textler.Replace("ş", "S")
        Textler = Textler.Replace("Ş", "S")
        Textler = Textler.Replace("ğ", "G")
        Textler = Textler.Replace("Ğ", "G")
        Textler = Textler.Replace("ç", "C")
        Textler = Textler.Replace("Ç", "C")
        ' Apostrophes become spaces here; Normal leaves them alone.
        Textler = Textler.Replace("'", " ")

        Return Textler.ToUpper()
    End Function
    ''' <summary>
    ''' Same letter mapping as Duzelt, but apostrophes stay and carriage returns become spaces while
    ''' line feeds remain; also ByRef, so the caller's variable changes too.
    ''' </summary>
    Public Function Normal(ByRef Textler As String) As String

        Textler = Textler.Replace("i", "I")
        Textler = Textler.Replace("İ", "I")
        Textler = Textler.Replace("ü", "U")
        Textler = Textler.Replace("Ü", "U")
        Textler = Textler.Replace("ö", "O")
        Textler = Textler.Replace("Ö", "O")
        Textler = Textler.Replace("ş", "S")
        Textler = Textler.Replace("Ş", "S")
        Textler = Textler.Replace("ğ", "G")
        Textler = Textler.Replace("Ğ", "G")
        Textler = Textler.Replace("ç", "C")
        Textler = Textler.Replace("Ç", "C")

        Textler = Textler.Replace(vbCr, " ")
        Return Textler.ToUpper()

    End Function

    ''' <summary>
    ''' Pads on the left by length only: 7 becomes 007, while an empty string or one already three
    ''' or more characters long comes back unchanged. Digits are not checked. TAMAMLA4, TAMAMLA6 and
    ''' TAMAMLA10 follow the same rule for their widths.
    ''' </summary>
    Public Function TAMAMLA3(ByVal SAYILAR As String) As String

        If Len(SAYILAR) = 1 Then SAYILAR = ("00") + (SAYILAR)
        If Len(SAYILAR) = 2 Then SAYILAR = ("0") + (SAYILAR)
        If Len(SAYILAR) = 3 Then SAYILAR = (SAYILAR)

        Return SAYILAR

    End Function
    Public Function TAMAMLA4(ByVal SAYILAR As String) As String

        If Len(SAYILAR) = 1 Then SAYILAR = ("000") + (SAYILAR)
        If Len(SAYILAR) = 2 Then SAYILAR = ("00") + (SAYILAR)
        If Len(SAYILAR) = 3 Then SAYILAR = ("0") + (SAYILAR)
        If Len(SAYILAR) = 4 Then SAYILAR = (SAYILAR)

        Return SAYILAR

    End Function
    Public Function TAMAMLA6(ByVal SAYILAR As String) As String

        If Len(SAYILAR) = 1 Then SAYILAR = ("00000") + (SAYILAR)
        If Len(SAYILAR) = 2 Then SAYILAR = ("0000") + (SAYILAR)
        If Len(SAYILAR) = 3 Then SAYILAR = ("000") + (SAYILAR)
        If Len(SAYILAR) = 4 Then SAYILAR = ("00") + (SAYILAR)
        If Len(SAYILAR) = 5 Then SAYILAR = ("0") + (SAYILAR)
        If Len(SAYILAR) = 6 Then SAYILAR = (SAYILAR)

        Return SAYILAR

    End Function

    Public Function TAMAMLA10(ByVal SAYILAR As String) As String

        If Len(SAYILAR) = 1 Then SAYILAR = ("000000000") + (SAYILAR)
        If Len(SAYILAR) = 2 Then SAYILAR = ("00000000") + (SAYILAR)
        If Len(SAYILAR) = 3 Then SAYILAR = ("0000000") + (SAYILAR)
        If Len(SAYILAR) = 4 Then SAYILAR = ("000000") + (SAYILAR)
        If Len(SAYILAR) = 5 Then SAYILAR = ("00000") + (SAYILAR)
        If Len(SAYILAR) = 6 Then SAYILAR = ("0000") + (SAYILAR)
        If Len(SAYILAR) = 7 Then SAYILAR = ("000") + (SAYILAR)
        If Len(SAYILAR) = 8 Then SAYILAR = ("00") + (SAYILAR)
        If Len(SAYILAR) = 9 Then SAYILAR = ("0") + (SAYILAR)
        If Len(SAYILAR) = 10 Then SAYILAR = (SAYILAR)

        Return SAYILAR

    End Function


    ''' <summary>
    ''' Spells an amount as Turkish lira words plus a two-digit kuruş part, with all spaces removed;
    ''' any integer part that is not digits, or that has more than 15 digits, returns Hata.
    ''' </summary>
    Public Function YAZIYLA_YAZI(ByVal sayi As String) As String


        Dim basamakadi(9) As String
        Dim i As Object, j As Object, bno As String, ntut As Object
        Dim onlar(9) As String
        Dim c() As Object = New Object(3) {}
        Dim xaxa As String

        Dim basamak() As String = New String(4) {}

        Dim yekun As String, islenmis_sayi As String, k As String

        Dim s As String
        Dim v(15) As Object
        basamakadi(0) = ""
        basamakadi(1) = " BİR "
        basamakadi(2) = " İKİ "
        basamakadi(3) = " ÜÇ "
        basamakadi(4) = " DÖRT "
        basamakadi(5) = " BEŞ "
        basamakadi(6) = " ALTI "
        basamakadi(7) = " YEDİ "
        basamakadi(8) = " SEKİZ "
        basamakadi(9) = " DOKUZ "

        onlar(0) = ""
        onlar(1) = " ON "
        onlar(2) = " YİRMİ"
        onlar(3) = " OTUZ"
        onlar(4) = " KIRK"
        onlar(5) = " ELLİ"
        onlar(6) = " ALTMIŞ"
        onlar(7) = " YETMİŞ"
        onlar(8) = " SEKSEN"
        onlar(9) = " DOKSAN"
        basamak(0) = "TRİLYON "
        basamak(1) = " MİLYAR "
        basamak(2) = " MİLYON"
        basamak(3) = " BİN "
        basamak(4) = ""


        ' Str puts a leading space before non-negative numbers and a minus sign before negative
        ' ones, with a period as the decimal point; that first character is the sign that ntut
        ' reads.
        k = Str(sayi)
        i = Len(k)
        bno = ""
        s = " "
        ' Walks k from the left, collecting the sign and integer digits in bno. At the period it
        ' copies the next two characters into s after a space, filling with 0 when fewer remain,
        ' then stops. Later decimals are dropped, not rounded: 12.5 gives " 50", 1.999 gives "
        ' 99".
        Do
            If Mid(k, Len(k) - i + 1, 1) = "." Then
                s = " "
                For j = 1 To 2
                    i = i - 1
                    If i > 0 Then
                        s = s + Mid(k, Len(k) - i + 1, 1)
                    Else
                        s = s + "0"
                    End If
                Next
                Exit Do
            End If
            bno = bno + Mid(k, Len(k) - i + 1, 1)
            i = i - 1
        Loop While i > 0

        If Left(bno, 1) = " " Then ntut = 1 Else ntut = 0

        ' Cuts off the sign character so only digits remain to be checked.
        bno = Right(bno, Len(bno) - 1)

        For i = 1 To Len(bno)
            ' A non-digit, such as the E of exponent notation, jumps to the Hata result.
            If Asc(Mid(bno, i, 1)) > 57 Or Asc(Mid(bno, i, 1)) < 48 Then GoTo c
        Next i

        If Len(bno) > 15 Then GoTo c

        ' Padding to 15 digits gives five three-digit groups, read by basamak(i) as trillions,
        ' billions, millions, thousands and units.
        bno = New String("0", 15 - Len(bno)) & bno

        For i = 1 To 15
            v(i) = Val(Mid(bno, i, 1))
        Next i

        yekun = "" : islenmis_sayi = ""
        For i = 0 To 4
            c(1) = v(i * 3 + 1)
            c(2) = v(i * 3 + 2)
            c(3) = v(i * 3 + 3)

            If c(1) = 0 Then
                xaxa = ""
            ElseIf c(1) = 1 Then
                ' A hundreds digit of 1 reads YÜZ alone, without BİR.
                xaxa = " YÜZ "
            Else
                xaxa = basamakadi(c(1)) + " YÜZ "
            End If

            xaxa = xaxa + onlar(c(2)) + basamakadi(c(3))
            If xaxa <> "" Then xaxa = xaxa + basamak(i)
            ' One thousand reads BİN rather than BİR BİN; the match depends on the double space
            ' made by joining " BİR " and " BİN ".
            If i = 3 And xaxa = " BİR  BİN " Then xaxa = "BİN "
            islenmis_sayi = islenmis_sayi + xaxa

        Next i

        If islenmis_sayi = "" Then islenmis_sayi = "Sıfır"
        ' ntut is 0 only when Str gave a minus sign, so only negative amounts get the Eksi prefix.
        If ntut = 0 Then islenmis_sayi = "Eksi" + islenmis_sayi

        yekun = islenmis_sayi + ".TL."

        ' kurusu

        bno = s
        ' s always starts with a space, so the kuruş part is never marked Eksi.
        If Left(bno, 1) = " " Then ntut = 1 Else ntut = 0

        bno = Right(bno, Len(bno) - 1)

        For i = 1 To Len(bno)
            If Asc(Mid(bno, i, 1)) > 57 Or Asc(Mid(bno, i, 1)) < 48 Then GoTo c
        Next i

        If Len(bno) > 15 Then GoTo c

        bno = New String("0", 15 - Len(bno)) & bno

        For i = 1 To 15
            v(i) = Val(Mid(bno, i, 1))
        Next i

        islenmis_sayi = ""
        For i = 0 To 4
            c(1) = v(i * 3 + 1)
            c(2) = v(i * 3 + 2)
            c(3) = v(i * 3 + 3)

            If c(1) = 0 Then
                xaxa = ""
            ElseIf c(1) = 1 Then
                xaxa = " YÜZ "
            Else
                xaxa = basamakadi(c(1)) + " YÜZ "
            End If

            xaxa = xaxa + onlar(c(2)) + basamakadi(c(3))
            If xaxa <> "" Then xaxa = xaxa + basamak(i)
            If i = 3 And xaxa = " BİR BİN " Then xaxa = " BİN "
            islenmis_sayi = islenmis_sayi + xaxa

        Next i


        If islenmis_sayi = "" Then islenmis_sayi = "Sıfır"
        If ntut = 0 Then islenmis_sayi = "Eksi" + islenmis_sayi

        ' A zero kuruş part is dropped, so 1000 ends as BİN.TL..KR.
        If islenmis_sayi = "Sıfır" Then islenmis_sayi = ""

        yekun = yekun + islenmis_sayi

        YAZIYLA_YAZI = yekun + ".KR"
        ' Removing every space joins the words: 1250.75 gives BİNİKİYÜZELLİ.TL.YETMİŞBEŞ.KR.
        ' ToUpper follows the current culture, which decides how the ı in Sıfır is capitalized.
        YAZIYLA_YAZI = YAZIYLA_YAZI.Replace(" ", "").ToUpper
            Exit Function

c:      YAZIYLA_YAZI = "Hata"
    End Function


    Public Class IniFiles

        ''' <summary>
        ''' Declare Ansi marshals strings as ANSI, so characters outside the system code page do not
        ''' survive a round trip through the file.
        ''' </summary>
        Private Declare Ansi Function GetPrivateProfileString _
         Lib "kernel32.dll" Alias "GetPrivateProfileStringA" _
        (ByVal lpApplicationName As String, _
        ByVal lpKeyName As String, _
        ByVal lpDefault As String, _
        ByVal lpReturnedString As System.Text.StringBuilder, _
        ByVal nSize As Integer, _
        ByVal lpFileName As String) As Integer

        Private Declare Ansi Function WritePrivateProfileString _
       Lib "kernel32.dll" Alias "WritePrivateProfileStringA" _
        (ByVal lpApplicationName As String, _
        ByVal lpKeyName As String, _
        ByVal lpString As String, _
        ByVal lpFileName As String) As Integer

        Private Declare Ansi Function GetPrivateProfileInt _
         Lib "kernel32.dll" Alias "GetPrivateProfileIntA" _
        (ByVal lpApplicationName As String, _
        ByVal lpKeyName As String, _
        ByVal nDefault As Integer, _
        ByVal lpFileName As String) As Integer

        ''' <summary>
        ''' The same WritePrivateProfileStringA entry point, declared with integer parameters so
        ''' zeros can stand for null section, key and value, which makes Windows flush its cached
        ''' copy of the file.
        ''' </summary>
        Private Declare Ansi Function FlushPrivateProfileString _
        Lib "kernel32.dll" Alias "WritePrivateProfileStringA" _
        (ByVal lpApplicationName As Integer, _
        ByVal lpKeyName As Integer, _
        ByVal lpString As Integer, _
        ByVal lpFileName As String) As Integer

        Dim strFilename As String = ""

        Public Sub New(ByVal Filename As String)
            strFilename = Filename

        End Sub
        ''' <summary>
        ''' The argument is not used; Me.strFilename reaches the field behind the same-named
        ''' parameter.
        ''' </summary>
        Public Property FileName(ByVal strFilename As String) As String
            Get

                Return Me.strFilename

            End Get

            Set(ByVal value As String)
                Me.strFilename = value
            End Set
        End Property

        Public Function Getir(ByVal Section As String, _
                                   ByVal Key As String, _
                                   ByVal [Default] As String) As String
            Dim intCharCount As Integer

            ' The API truncates values longer than this 1024-character buffer.
            Dim objResult As New System.Text.StringBuilder(1024)

            Getir = ""

            intCharCount = GetPrivateProfileString(Section, Key, [Default], _
            objResult, objResult.Capacity, strFilename)
            ' When the key or section is missing, the API copies the default and counts its
            ' characters, so the default comes back; a count of zero, as with an empty value and
            ' empty default, leaves the result empty.
            If intCharCount > 0 Then
                Getir = Left(objResult.ToString, intCharCount)
            End If

        End Function

        Public Function GetirSayi(ByVal Section As String, _
        ByVal Key As String, ByVal [Default] As Integer) As Integer

            ' Windows returns the default when the key is missing or does not begin with a number.
            Return GetPrivateProfileInt(Section, Key, [Default], _
              strFilename)

        End Function

        Public Sub Yaz(ByVal Section As String, _
    ByVal Key As String, ByVal Value As String)
            ' Writes at once, then flushes so the file on disk holds the new value.
            WritePrivateProfileString(Section, Key, Value, strFilename)
            Flush()
        End Sub

        Public Sub YazSayi(ByVal Section As String, _
ByVal Key As String, ByVal Value As Integer)
            ' Stores the decimal text of Value through Yaz, so GetirSayi can read it back.
            Yaz(Section, Key, CStr(Value))
            Flush()
        End Sub

        Private Sub Flush()
            FlushPrivateProfileString(0, 0, 0, _
            strFilename)
        End Sub

    End Class

End Module
