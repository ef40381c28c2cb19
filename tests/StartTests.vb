''' <summary>
''' Checks what FrmMain shows once started: the Shamsi date in the today view and the tray, the new
''' day after a midnight rebuild, and that each menu switcher shows its view alone. Started gives
''' the shown form that every test here and in the other test classes begins from.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' FrmMain as the program starts it: the default instance, shown, its Load run. Its tray icon is
    ''' not finalized when the runner ends: Mono's would close a balloon on the X display then gone.
    ''' </summary>
    Friend Shared Function Started() As FrmMain
        Dim f As FrmMain = OwghatTests.Main
        GC.SuppressFinalize(f.NotifyIcon1)
        ' Showing the form runs its Load handler, and DoEvents then handles the queued window
        ' messages before any control is read.
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub The_start_fills_the_today_view_and_the_tray_with_todays_solar_date()
        Dim f As FrmMain = Started()
        Dim persian As New Globalization.PersianCalendar
        ' Year, month and day are joined with slashes and the month and day padded to two digits,
        ' so the seventh day of the fourth month of 1403 reads 1403/04/07.
        Dim solar As String = persian.GetYear(Date.Today) & "/" & Format(persian.GetMonth(Date.Today), "00") & "/" & Format(persian.GetDayOfMonth(Date.Today), "00")
        Assert.Equal(solar, f.LblSHDate.Text)
        Assert.Equal(solar, f.ToolStripMenuItem2.Text)
        Dim words As String = persian.GetDayOfMonth(Date.Today) & " " & ShamsiMonthName(persian.GetMonth(Date.Today)) & " " & persian.GetYear(Date.Today)
        Assert.Contains(words, f.LblFullDate.Text)
        Assert.Equal("امروز " & f.LblFullDate.Text, f.NotifyIcon1.Text)
        Assert.Matches("^\d\d:\d\d:\d\d$", f.Azan_Z)
    End Sub

    <Fact>
    Public Sub The_midnight_rebuild_gives_the_tray_and_the_today_view_the_new_day()
        ' The clock is moved to another day by the time zone, and Timer1's midnight steps are run.
        Dim f As FrmMain = Started()
        Dim zone As String = Environment.GetEnvironmentVariable("TZ"), today As Date = Date.Today
        Try
            ' Etc/GMT-14 is fourteen hours ahead of UTC and Etc/GMT+12 is twelve behind, 26 hours
            ' apart, so at any moment at least one of them is on another date than the local one.
            ' The loop stops at the first one that differs.
            For Each other As String In {"Etc/GMT-14", "Etc/GMT+12"}
                Environment.SetEnvironmentVariable("TZ", other)
                ' Date.Today uses the cached local zone, so the cache must be cleared for the new
                ' TZ to count.
                TimeZoneInfo.ClearCachedData()
                If Date.Today <> today Then Exit For
            Next
            Raise(f, "FrmMain_Load")
            f.Lbl_Notify.Text = "0"
            Raise(f, "Timer1_Tick")
            Assert.Equal(M2S(Date.Today), f.ToolStripMenuItem2.Text)
            Assert.Equal(ShamsiWeekDayName(Weekday(Date.Today)), f.ToolStripMenuItem8.Text)
            Assert.Equal(New Globalization.PersianCalendar().GetDayOfMonth(Date.Today) & " " & ShamsiMonthName(New Globalization.PersianCalendar().GetMonth(Date.Today)), f.ToolStripMenuItem9.Text)
            Assert.Equal(M2S(Date.Today), f.LblSHDate.Text)
        Finally
            ' Putting TZ back and running Load again returns the form to the real day, which the
            ' check after the block confirms, so later tests see today's dates.
            Environment.SetEnvironmentVariable("TZ", zone)
            TimeZoneInfo.ClearCachedData()
            Raise(f, "FrmMain_Load")
        End Try
        Assert.Equal(M2S(today), f.ToolStripMenuItem2.Text)
    End Sub

    <Fact>
    Public Sub Each_view_switcher_leaves_only_its_own_view_visible()
        Dim f As FrmMain = Started()
        Dim views As New Dictionary(Of Action, GroupBox) From {
            {AddressOf f.M_Calendar, f.GroupBox_Calendar}, {AddressOf f.M_Search, f.GroupBox_Search}, {AddressOf f.M_Owghat, f.GroupBox_OwghatSH},
            {AddressOf f.M_GHamariSeting, f.GroupBox_GHamariSetting}, {AddressOf f.M_Diffrent, f.GroupBox_Diffrent}, {AddressOf f.M_About, f.GroupBox_About},
            {AddressOf f.M_Help, f.GroupBox_Help}, {AddressOf f.M_Convert, f.GroupBox_Convert}, {AddressOf f.M_Information, f.GroupBox_Information},
            {AddressOf f.M_Alert, f.GroupBox_Alert}, {AddressOf f.M_WallManage, f.GroupBox_WallManage}}
        For Each view In views
            f.Show()
            view.Key.Invoke()
            ' The comparison fails if the paired box is hidden or if any other box of the map is
            ' still visible.
            Assert.Equal({view.Value}, views.Values.Where(Function(g) g.Visible).ToArray())
        Next
    End Sub

End Class
