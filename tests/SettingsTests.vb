''' <summary>
''' Checks how FrmMain's settings controls write MySettings and what they change. These cover the
''' notify icon, the per-user Run registry value, the notice window and the lunar offset. Another
''' test shows that a first save on a fresh settings file keeps the defaults. The tests share the
''' started main form and the default settings object, so each one puts back what it changes in
''' Finally or KeepFile. BigIcon builds in memory an icon whose size differs from the shipped ones,
''' so a test can tell which file Timer1_Tick loaded.
''' </summary>
Public Class SettingsTests

    ''' <summary>A 32 by 32 icon, told apart from the shipped 16 by 16 ones.</summary>
    Private Shared Function BigIcon() As Byte()
        Dim data As New MemoryStream
        Using w As New BinaryWriter(data)
            ' ICO header: reserved 0, type 1 for an icon, and one image.
            w.Write(New Short() {0, 1, 1}.SelectMany(AddressOf BitConverter.GetBytes).ToArray())
            ' Directory entry: width and height 32, no palette, reserved byte zero.
            w.Write(New Byte() {32, 32, 0, 0})
            ' Planes 1 and 32 bits per pixel come next. The data size is a 40-byte header, 4096
            ' pixel bytes and a 128-byte mask (32 rows of 4 bytes). The data starts at offset 22,
            ' after the 6-byte header and the 16-byte entry.
            w.Write(CShort(1)) : w.Write(CShort(32)) : w.Write(40 + 32 * 32 * 4 + 128) : w.Write(22)
            ' Bitmap header: size 40, width 32, and height 64, because the icon format counts the
            ' colour and mask halves together; then 1 plane and 32 bits.
            w.Write(40) : w.Write(32) : w.Write(64) : w.Write(CShort(1)) : w.Write(CShort(32))
            ' The header's other 24 bytes are zero, making up its 40.
            w.Write(New Byte(23) {})
            w.Write(New Byte(32 * 32 * 4 - 1) {})
            w.Write(Enumerable.Repeat(CByte(255), 128).ToArray())
        End Using
        Return data.ToArray()
    End Function

    <Fact>
    Public Sub The_weekday_icon_mode_makes_Timer1_load_the_weekday_icon()
        Dim f As FrmMain = StartTests.Started()
        Dim s = Global.PrineRa.Calendar_5.My.MySettings.Default
        ' The path combines the chosen icon set's weekday folder with today's weekday, so the
        ' written file replaces the one Timer1_Tick reads.
        Dim icon As String = "Weekday" & s.IconWDay & Path.DirectorySeparatorChar & ShamsiWeekDay & ".ico"
        KeepFile(icon,
            Sub()
                File.WriteAllBytes(Path.Combine(Application.StartupPath, icon), BigIcon())
                f.RadioIcon_WDay.Checked = True
                Assert.Equal(1, s.NotifyIcon)
                ' The icon is cleared first, so a width of 32 after the tick proves it was loaded
                ' from the new file.
                f.NotifyIcon1.Icon = Nothing
                f.Lbl_Notify.Text = "0"
                Raise(f, "Timer1_Tick")
                Assert.Equal(32, f.NotifyIcon1.Icon.Width)
                f.RadioIcon_Day.Checked = True
                Assert.Equal(0, s.NotifyIcon)
                ' Switching back to day mode loads a 16-pixel icon at once, with no tick.
                Assert.Equal(16, f.NotifyIcon1.Icon.Width)
            End Sub)
    End Sub

    <Fact>
    Public Sub The_startup_box_writes_and_removes_the_Run_value()
        Dim f As FrmMain = StartTests.Started()
        Dim run As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run"
        f.chkStartup.Checked = True
        ' The Run value ends with the quoted program path followed by -startup.
        Assert.EndsWith(""" -startup", CStr(Microsoft.Win32.Registry.GetValue(run, "PrineRaCalendar5", Nothing)))
        Assert.True(Global.PrineRa.Calendar_5.My.MySettings.Default.ShowStartup)
        f.chkStartup.Checked = False
        ' Unchecking removes the value entirely, so GetValue returns its default, Nothing.
        Assert.Null(Microsoft.Win32.Registry.GetValue(run, "PrineRaCalendar5", Nothing))
    End Sub

    <Fact>
    Public Sub The_second_balloon_mode_shows_the_days_notice_window()
        Dim f As FrmMain = StartTests.Started()
        f.RadioBtn_ShowBallon2.Checked = True
        Try
            Assert.Equal(2, Global.PrineRa.Calendar_5.My.MySettings.Default.ShowBallon)
            f.Lbl_Notify.Text = "0"
            Raise(f, "Timer1_Tick")
            ' The notice window is found by its title, which equals the solar date label; Single
            ' requires exactly one such window.
            Dim notice As Form = Application.OpenForms.Cast(Of Form).Single(Function(w) w.Text = f.LblSHDate.Text)
            Assert.Contains(f.LblFullDate.Text, notice.Controls(0).Text)
            notice.Close()
            Assert.Equal("1", f.Lbl_Notify.Text)
        Finally
            ' Back to mode 1, so later tests see the default balloon mode.
            f.RadioBtn_ShowBallon1.Checked = True
        End Try
    End Sub

    <Fact>
    Public Sub The_first_save_of_a_new_user_keeps_the_shipped_defaults()
        ' As on a first start: TxtSetting_GH saves before the other settings are read, and no settings file exists yet.
        Dim s As New Global.PrineRa.Calendar_5.My.MySettings
        ' Assigning Value_Day to itself and saving makes sure a user.config exists; the newest one
        ' under local application data is taken as this program's.
        s.Value_Day = s.Value_Day
        s.Save()
        Dim config As String = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", SearchOption.AllDirectories).OrderBy(AddressOf File.GetLastWriteTimeUtc).Last()
        Dim saved As Byte() = File.ReadAllBytes(config)
        Try
            ' Removing the file reproduces a first start. A fresh settings object that saves only
            ' Value_Day must leave TimeBallon and ShowBallon at their defaults when read again.
            File.Delete(config)
            Dim first As New Global.PrineRa.Calendar_5.My.MySettings
            first.Value_Day = "0"
            first.Save()
            Dim again As New Global.PrineRa.Calendar_5.My.MySettings
            Assert.Equal("50", again.TimeBallon)
            Assert.Equal(1, again.ShowBallon)
        Finally
            File.WriteAllBytes(config, saved)
        End Try
    End Sub

    <Fact>
    Public Sub Each_settings_group_shows_alone()
        Dim f As FrmMain = StartTests.Started()
        f.M_Diffrent()
        Raise(f, "BtnItem_Startup_Click")
        Assert.True(f.GroupP_Startup.Visible)
        ' Opening the month-calendar group must hide the startup group shown before it.
        Raise(f, "تقویمماهانهToolStripMenuItem1_Click")
        Assert.True(f.GroupP_MonthCall.Visible)
        Assert.False(f.GroupP_Startup.Visible)
    End Sub

    <Fact>
    Public Sub The_lunar_setting_moves_the_lunar_date_from_its_controls()
        Dim f As FrmMain = StartTests.Started()
        Dim s = Global.PrineRa.Calendar_5.My.MySettings.Default
        DatesTests.WithShift(False, False, "0",
            Sub()
                ' Tomorrow's and today's lunar dates are read with no offset, before the controls
                ' change the setting.
                Dim plain As String = M2G(Date.Today.AddDays(1)), plainToday As String = M2G(Date.Today)
                ' Reduce is checked before Add, so checking Add is a real change that raises its
                ' handler.
                f.RadioBtn_ReduceDay.Checked = True
                f.RadioBtn_AddDay.Checked = True
                ' Clearing first makes "1" a real text change even if the box already held it.
                f.TxtSetting_GH.Text = ""
                f.TxtSetting_GH.Text = "1"
                Assert.True(s.Radio_AddDay)
                ' With one day added, today's lunar date equals tomorrow's unshifted one.
                Assert.Equal(plain, M2G(Date.Today))
                f.Load_Form()
                Assert.Equal(plain, f.TxtYearGH.Text & "/" & f.TxtMonthGh.Text & "/" & f.TxtDayGh.Text)
                f.RadioBtn_ReduceDay.Checked = True
                Assert.True(s.Radio_ReduceDay)
                ' Reducing by the same one day makes tomorrow's lunar date equal today's unshifted
                ' one.
                Assert.Equal(plainToday, M2G(Date.Today.AddDays(1)))
            End Sub)
    End Sub

End Class
