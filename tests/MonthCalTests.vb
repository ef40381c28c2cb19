''' <summary>
''' Checks the month calendar's day grid, title, month navigation and day click. Shown raises the
''' load handler, then sets the private Year1 and Month1 fields as strings before FillThisMonth. The
''' grid is thus built for a chosen month, not today's.
''' </summary>
Public Class MonthCalTests

    Private Shared Function Shown(year As Integer, month As Integer) As FrmMonthCal
        Dim cal As New FrmMonthCal
        Raise(cal, "FrmMonthCal_Load")
        SetField(cal, "Year1", CStr(year))
        SetField(cal, "Month1", CStr(month))
        cal.FillThisMonth()
        Return cal
    End Function

    Private Shared Function Cell(cal As FrmMonthCal, i As Integer) As Label
        Return CType(cal.Controls("LblDay" & i), Label)
    End Function

    <Fact>
    Public Sub A_month_starts_under_its_weekday_and_shows_every_day()
        ' 1 Farvardin 1403 was a Wednesday: the fifth column from Saturday.
        Dim cal As FrmMonthCal = Shown(1403, 1)
        ' Cells are numbered from 1 under Saturday, so a Wednesday start puts day 1 in cell 5 and
        ' leaves cell 4 hidden.
        Assert.False(Cell(cal, 4).Visible)
        Assert.Equal("1", Cell(cal, 5).Text)
        Assert.Equal(cal.LBlWeekDay5.Left, Cell(cal, 5).Left)
        ' Days 1 to 31 fill cells 5 to 35 in order; cell 36 after them stays hidden.
        Assert.Equal(Enumerable.Range(1, 31).Select(Function(d) CStr(d)).ToArray(), Enumerable.Range(5, 31).Select(Function(i) Cell(cal, i).Text).ToArray())
        Assert.False(Cell(cal, 36).Visible)
        Assert.Equal(Color.Red, Cell(cal, 5).ForeColor)
        Assert.Equal("فروردین 1403", cal.lblTitle.Text)
    End Sub

    <Fact>
    Public Sub Next_and_prior_month_cross_the_year_end_both_ways()
        Dim cal As FrmMonthCal = Shown(1403, 12)
        ' From Esfand 1403, next wraps to Farvardin 1404, and two steps back wrap again to Bahman
        ' 1403.
        Raise(cal, "btnNextMonth_Click")
        Assert.Equal("فروردین 1404", cal.lblTitle.Text)
        Raise(cal, "btnPriorMonth_Click")
        Raise(cal, "btnPriorMonth_Click")
        Assert.Equal("بهمن 1403", cal.lblTitle.Text)
    End Sub

    <Fact>
    Public Sub A_day_clicked_shows_its_events()
        ' 1 Farvardin 1404 is 21 March 2025, a Friday: the last column.
        Dim cal As FrmMonthCal = Shown(1404, 1)
        ' The clicked label is passed as sender; a Friday start puts day 1 in cell 7.
        Raise(cal, "LblDay_Click", Cell(cal, 7))
        Assert.Equal("آغاز نوروز", cal.SHamsi_Event)
        Assert.Equal("روز جهانی نوروز", cal.Miladi_Event)
        Assert.Equal("1", cal.LblDayy.Text)
        Assert.Equal("جمعه", cal.LblWeekdayy.Text)
        Assert.Contains("آغاز نوروز", cal.ToolTip1.GetToolTip(Cell(cal, 7)))
    End Sub

End Class
