''' <summary>
''' Checks the six conversions among a Date, its solar Hijri string and its lunar Hijri string, plus
''' number-to-words and the weekday and animal-year lookups. WithShift sets the three lunar-offset
''' settings on the shared default settings object and restores them in Finally. Every lunar
''' expectation therefore runs against a known offset, and a failing assertion cannot carry that
''' offset into later tests.
''' </summary>
Public Class DatesTests

    ''' <summary>Runs body with the lunar-month setting given, then puts the setting back.</summary>
    Friend Shared Sub WithShift(add As Boolean, reduce As Boolean, days As String, body As Action)
        Dim s = Global.PrineRa.Calendar_5.My.MySettings.Default
        ' The two flags and the day count are saved in the same order in which they are restored
        ' below.
        Dim saved = {s.Radio_AddDay, s.Radio_ReduceDay}, savedDays = s.Value_Day
        s.Radio_AddDay = add : s.Radio_ReduceDay = reduce : s.Value_Day = days
        Try
            body()
        Finally
            s.Radio_AddDay = saved(0) : s.Radio_ReduceDay = saved(1) : s.Value_Day = savedDays
        End Try
    End Sub

    <Fact>
    Public Sub A_known_day_converts_in_all_six_directions()
        ' 17 Tir 1403 = 7 July 2024 = 1 Muharram 1446.
        WithShift(False, False, "0",
            Sub()
                Assert.Equal("1403/04/17", M2S(#7/7/2024#))
                Assert.Equal("1446/01/01", M2G(#7/7/2024#))
                Assert.Equal(#7/7/2024#, S2M("1403/04/17"))
                Assert.Equal("1446/01/01", S2G("1403/04/17"))
                Assert.Equal("2024/07/07", G2M("1446/01/01"))
                Assert.Equal("1403/04/17", G2S("1446/01/01"))
            End Sub)
    End Sub

    <Fact>
    Public Sub The_lunar_setting_moves_lunar_dates_both_ways()
        ' Adding 2 days moves lunar output forward: 7 July 2024 becomes 3 Muharram. Reading 1
        ' Muharram back gives a date two days earlier, 5 July.
        WithShift(True, False, "2", Sub()
                                         Assert.Equal("1446/01/03", M2G(#7/7/2024#))
                                         Assert.Equal("2024/07/05", G2M("1446/01/01"))
                                     End Sub)
        ' Reducing by 1 moves lunar output back across the year end: 17 Tir 1403 becomes
        ' 1445/12/30. Reading 1 Muharram 1446 back lands one day later, on 18 Tir.
        WithShift(False, True, "1", Sub()
                                         Assert.Equal("1445/12/30", S2G("1403/04/17"))
                                         Assert.Equal("1403/04/18", G2S("1446/01/01"))
                                     End Sub)
    End Sub

    <Fact>
    Public Sub Numbers_with_zeros_inside_are_written_in_words()
        ' In 1002030 the hundreds of thousands and the units are zero; only the nonzero groups are
        ' named.
        Assert.Equal("یک میلیون و دو هزار و سی", heji_adad(1002030))
        Assert.Equal("یک هزار و دویست و پنج", heji_adad(1205))
        ' Zero has no nonzero group to name, so it gets its own word.
        Assert.Equal("صفر", heji_adad(0))
    End Sub

    <Fact>
    Public Sub Weekday_and_animal_names_of_a_known_date_and_year()
        ' 1 Farvardin 1403 (20 March 2024) was a Wednesday; 1403 is the year of the dragon (نهنگ).
        Assert.Equal("چهارشنبه", ShamsiWeekDayName(Weekday(S2M("1403/01/01"))))
        Assert.Equal("نهنگ", AnimalNames(1403))
        Assert.Equal(5, AnimalPicture(1403))
        Assert.Equal("موش", AnimalNames(1399))
    End Sub

End Class
