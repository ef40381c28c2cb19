''' <summary>
''' The date core: today's solar date, the conversions between solar (Shamsi), lunar Hijri
''' (Ghamari) and Gregorian (Miladi) dates, the names of weekdays, months and years, and numbers
''' in Persian words. Dates in text are "yyyy/mm/dd". Lunar dates are moved by the lunar-month
''' setting (My.Settings.Radio_AddDay / Radio_ReduceDay and Value_Day days).
''' </summary>
Public Module Dates
    Private ReadOnly Persian As New Globalization.PersianCalendar
    Private ReadOnly Hijri As New Globalization.HijriCalendar

    ' Today, read anew each time, so Timer1's rebuild at midnight gives the new day.
    Public ReadOnly Property Shamsi_Year As Integer
        Get
            Return Persian.GetYear(Date.Today)
        End Get
    End Property

    Public ReadOnly Property Shamsi_Month As Integer
        Get
            Return Persian.GetMonth(Date.Today)
        End Get
    End Property

    Public ReadOnly Property Shamsi_Day As Integer
        Get
            Return Persian.GetDayOfMonth(Date.Today)
        End Get
    End Property

    Public ReadOnly Property ShamsiWeekDay As Integer
        Get
            Return Weekday(Date.Today)
        End Get
    End Property

    Public ReadOnly Property SHamsiDate As String
        Get
            Return M2S(Date.Today)
        End Get
    End Property

    ' Indexed by Weekday(date): 1 is Sunday, 7 is Saturday.
    Public ShamsiWeekDayName() As String = {"", "یکشنبه", "دوشنبه", "سه شنبه", "چهارشنبه", "پنجشنبه", "جمعه", "شنبه"}
    Public Zekr() As String = {"", "یا ذالجلال و الاکرام", "یا قاضی الحاجات", "یا ارحم الراحمین", "یا حی یا قیوم", _
        "لا اله الا الله الملک الحق المبین", "اللهم صل علی محمد و آل محمد", "یا رب العالمین"}
    ' Indexed by month, 1 to 12.
    Public ShamsiMonthName() As String = {"", "فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", _
        "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"}
    Public GhamariMonthName() As String = {"", "محرم", "صفر", "ربيع الاول", "ربيع الثاني", "جمادي الاول", _
        "جمادي الثاني", "رجب", "شعبان", "رمضان", "شوال", "ذيقعده", "ذيحجه"}
    Public MiladiMonthName() As String = {"", "ژانویه", "فوریه", "مارس", "آوریل", "می", "ژوئن", "جولای", _
        "اوت", "سپتامبر", "اُکتبر", "نوامبر", "دسامبر"}
    Private ReadOnly Animals() As String = {"موش", "گاو", "پلنگ", "خرگوش", "نهنگ", "مار", "اسب", "گوسفند", _
        "میمون", "مرغ", "سگ", "خوک"}

    ''' <summary>The animal of a solar year in the twelve-year cycle (1399 is the year of the rat).</summary>
    Public Function AnimalNames(ByVal year As Integer) As String
        Return Animals(AnimalPicture(year) - 1)
    End Function

    ''' <summary>The number of the year's animal picture, 1 (rat) to 12 (pig): PicAnimal1 to PicAnimal12.</summary>
    Public Function AnimalPicture(ByVal year As Integer) As Integer
        Return ((year + 5) Mod 12 + 12) Mod 12 + 1
    End Function

    ''' <summary>Days the lunar date is moved by the lunar-month setting.</summary>
    Public Function GhamariShift() As Integer
        If My.Settings.Radio_AddDay Then Return CInt(Val(My.Settings.Value_Day))
        If My.Settings.Radio_ReduceDay Then Return -CInt(Val(My.Settings.Value_Day))
        Return 0
    End Function

    Private Function DateText(ByVal cal As Globalization.Calendar, ByVal d As Date) As String
        Return cal.GetYear(d) & "/" & Format(cal.GetMonth(d), "00") & "/" & Format(cal.GetDayOfMonth(d), "00")
    End Function

    Private Function FromText(ByVal cal As Globalization.Calendar, ByVal text As String) As Date
        Dim part() As String = Trim(text).Split("/"c)
        Return cal.ToDateTime(CInt(part(0)), CInt(part(1)), CInt(part(2)), 0, 0, 0, 0)
    End Function

    ''' <summary>Gregorian date to solar "yyyy/mm/dd".</summary>
    Public Function M2S(ByVal d As Date) As String
        Return DateText(Persian, d)
    End Function

    ''' <summary>Gregorian date to lunar "yyyy/mm/dd".</summary>
    Public Function M2G(ByVal d As Date) As String
        Return DateText(Hijri, d.AddDays(GhamariShift()))
    End Function

    ''' <summary>Solar "yyyy/mm/dd" to the Gregorian date.</summary>
    Public Function S2M(ByVal text As String) As Date
        Return FromText(Persian, text)
    End Function

    ''' <summary>Solar "yyyy/mm/dd" to lunar "yyyy/mm/dd".</summary>
    Public Function S2G(ByVal text As String) As String
        Return M2G(S2M(text))
    End Function

    ''' <summary>Lunar "yyyy/mm/dd" to Gregorian "yyyy/mm/dd".</summary>
    Public Function G2M(ByVal text As String) As String
        Return Format(GhamariToDate(text), "yyyy/MM/dd")
    End Function

    ''' <summary>Lunar "yyyy/mm/dd" to solar "yyyy/mm/dd".</summary>
    Public Function G2S(ByVal text As String) As String
        Return M2S(GhamariToDate(text))
    End Function

    Private Function GhamariToDate(ByVal text As String) As Date
        Return FromText(Hijri, text).AddDays(-GhamariShift())
    End Function

    ''' <summary>A whole number written in Persian words, e.g. 1205 is "یک هزار و دویست و پنج".</summary>
    Public Function heji_adad(ByVal number As Double) As String
        Dim n As Decimal = Fix(CDec(number))
        If n = 0 Then Return "صفر"
        If n < 0 Then Return "منفی " & heji_adad(-n)
        Dim scales() As String = {"", " هزار", " میلیون", " میلیارد", " تریلیون"}
        Dim parts As New List(Of String)
        Dim scale As Integer = 0
        Do While n > 0
            Dim group As Integer = CInt(n Mod 1000)
            If group > 0 Then parts.Insert(0, ThreeDigits(group) & scales(scale))
            n = Fix(n / 1000)
            scale += 1
        Loop
        Return String.Join(" و ", parts)
    End Function

    Private Function ThreeDigits(ByVal n As Integer) As String
        Dim ones() As String = {"", "یک", "دو", "سه", "چهار", "پنج", "شش", "هفت", "هشت", "نه", "ده", "یازده", _
            "دوازده", "سیزده", "چهارده", "پانزده", "شانزده", "هفده", "هجده", "نوزده"}
        Dim tens() As String = {"", "", "بیست", "سی", "چهل", "پنجاه", "شصت", "هفتاد", "هشتاد", "نود"}
        Dim hundreds() As String = {"", "صد", "دویست", "سیصد", "چهارصد", "پانصد", "ششصد", "هفتصد", "هشتصد", "نهصد"}
        Dim words As New List(Of String)
        If n >= 100 Then words.Add(hundreds(n \ 100))
        n = n Mod 100
        If n >= 20 Then
            words.Add(tens(n \ 10))
            n = n Mod 10
        End If
        If n > 0 Then words.Add(ones(n))
        Return String.Join(" و ", words)
    End Function
End Module
