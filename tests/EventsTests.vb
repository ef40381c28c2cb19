''' <summary>
''' Checks the Events class against the four shipped lists: their sizes, some known entries, and a
''' save-and-reload round trip. It also checks that ReadTodayEvents picks, for a date, the entries
''' at the index of its solar, lunar and Gregorian day. Fields such as Holiday are kept as strings.
''' The last test fixes the lunar offset at zero with DatesTests.WithShift, because the lunar index
''' depends on it.
''' </summary>
Public Class EventsTests

    <Fact>
    Public Sub Load_reads_every_day_of_the_shipped_lists()
        Dim list As New Events
        list.Load()
        Assert.Equal(366, list.Shamsi.Count)
        Assert.Equal(360, list.Ghamari.Count)
        Assert.Equal(366, list.Miladi.Count)
        Assert.Equal(366, list.Personal.Count)
        Assert.Equal("آغاز نوروز", list.Shamsi(0).Events)
        Assert.Equal("True", list.Shamsi(0).Holiday)
        Assert.Equal("فروردین", list.Shamsi(0).Month)
        ' Index 9 of the lunar list is the tenth day of the first month.
        Assert.Equal("عاشورای حسینی", list.Ghamari(9).Events)
        ' Index 59 is 29 February: 31 + 29 - 1. The Gregorian list has 366 rows and keeps the leap
        ' day.
        Assert.Equal("29", list.Miladi(59).Day)
    End Sub

    <Fact>
    Public Sub An_edit_saved_is_read_back()
        Dim files = {"shamsi.xml", "ghamari.xml", "miladi.xml", "personal.xml"}
        KeepFile(files(0), Sub() KeepFile(files(1), Sub() KeepFile(files(2), Sub() KeepFile(files(3),
            Sub()
                Dim list As New Events
                list.Load()
                list.Personal(40).Events = "تولد"
                list.Ghamari(5).Holiday = "True"
                list.Save()
                Dim again As New Events
                again.Load()
                Assert.Equal("تولد", again.Personal(40).Events)
                Assert.Equal("True", again.Ghamari(5).Holiday)
                ' The untouched solar list still has all 366 rows after the save.
                Assert.Equal(366, again.Shamsi.Count)
            End Sub))))
    End Sub

    <Fact>
    Public Sub Todays_events_are_the_entries_of_the_days_three_dates()
        Dim persian As New Globalization.PersianCalendar, hijri As New Globalization.HijriCalendar
        Dim list As New Events
        list.Load()
        DatesTests.WithShift(False, False, "0",
            Sub()
                For Each day As Date In {Date.Today, #3/21/2025#, #7/16/2024#}
                    Dim sm = persian.GetMonth(day)
                    ' The first six months have 31 days and the rest 30. Month m starts at
                    ' (m-1)*31 up to month 7, where this gives 186, and at 186+(m-7)*30 after it.
                    ' For 16 July 2024, which is 26 Tir, the index is 3*31+25 = 118.
                    Dim shamsiIndex = If(sm <= 7, (sm - 1) * 31, 186 + (sm - 7) * 30) + persian.GetDayOfMonth(day) - 1
                    ' Each lunar month gets 30 rows, matching the 360-row list, whatever the
                    ' month's real length.
                    Dim ghamariIndex = (hijri.GetMonth(day) - 1) * 30 + hijri.GetDayOfMonth(day) - 1
                    ' The Gregorian index is the day of year in leap year 2024, so each date keeps
                    ' one row in every year; 21 March gives index 80.
                    Dim miladiIndex = New Date(2024, day.Month, day.Day).DayOfYear - 1
                    ReadTodayEvents(day)
                    Assert.Equal(list.Shamsi(shamsiIndex).Events, SH)
                    Assert.Equal(list.Ghamari(ghamariIndex).Events, GH)
                    Assert.Equal(list.Miladi(miladiIndex).Events, M)
                Next
                ReadTodayEvents(#3/21/2025#)
                ' SetLine joins the day's texts with line breaks. On 21 March 2025 only the solar
                ' and Gregorian entries appear, so the lunar one contributes nothing.
                Assert.Equal("آغاز نوروز" & vbCrLf & "روز جهانی نوروز", SetLine({SH, GH, M}))
                ' HolidayToday comes from the last ReadTodayEvents call, and 1 Farvardin is marked
                ' holiday.
                Assert.True(HolidayToday)
            End Sub)
    End Sub

End Class
