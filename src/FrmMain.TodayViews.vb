Partial Public Class FrmMain

    ''' <summary>The prayer times and city that the alarms of Timer1 compare with the clock.</summary>
    Public Azan_S, Azan_Z, Azan_M, NimeSH_SH, City As String

#Region "Today"
    ''' <summary>A day in words: weekday, solar day, month and year.</summary>
    Private Function FullShamsi(ByVal day As Date) As String
        ' The weekday name comes from Weekday with its default Sunday-first numbering, so
        ' ShamsiWeekDayName is indexed 1 to 7 with Sunday at 1; day, month and year come from
        ' PersianCalendar for the same date.
        Dim persian As New Globalization.PersianCalendar
        Return ShamsiWeekDayName(Weekday(day)) & " " & persian.GetDayOfMonth(day) & " " & ShamsiMonthName(persian.GetMonth(day)) & " " & persian.GetYear(day)
    End Function

    Private Function FullGhamari(ByVal day As Date) As String
        ' M2G's text is split on "/" and read as year, month and day in that order, the same order
        ' that Load_Form copies into the lunar text boxes.
        Dim part() As String = M2G(day).Split("/"c)
        ' CInt drops leading zeros from the day, so "05" prints as 5, and the month number is the
        ' 1-based index into GhamariMonthName.
        Return CInt(part(2)) & " " & GhamariMonthName(CInt(part(1))) & " " & part(0)
    End Function

    Private Function FullMiladi(ByVal day As Date) As String
        ' The day and year are plain Gregorian numbers, and Month 1 to 12 indexes MiladiMonthName.
        Return day.Day & " " & MiladiMonthName(day.Month) & " " & day.Year
    End Function

    ''' <summary>Fills one day's panel (today or tomorrow) from its events (DayEvents) and returns them, one a line.</summary>
    Private Function ShowDay(ByVal day As Date, ByVal found() As String, ByVal full As Label, ByVal shamsi As Label, ByVal ghamari As Label, ByVal miladi As Label, _
                             ByVal events As Label, ByVal count As Label, ByVal zekrLabel As Label, ByVal holidayPicture As PictureBox) As String
        full.Text = FullShamsi(day)
        shamsi.Text = M2S(day)
        ghamari.Text = FullGhamari(day)
        miladi.Text = FullMiladi(day)
        ' found needs at least four entries: three event texts, then the holiday flag as text.
        ' With {"a", "", "b", "False"}, count shows 2 and the flag is not "True".
        Dim lines As String = SetLine(found.Take(3).ToArray())
        events.Text = If(lines = "", "هیچ رخدادی در این روز ثبت نشده است", lines)
        count.Text = found.Take(3).Count(Function(x) x <> "")
        zekrLabel.Text = Zekr(Weekday(day))
        ' "True" matches Boolean.ToString, which is how today's HolidayToday is passed in.
        ' vbFriday is 6 in the same Sunday-first numbering, so every Friday shows the holiday
        ' picture.
        holidayPicture.Image = If(found(3) = "True" Or Weekday(day) = vbFriday, Pic_H.Image, Pic_NH.Image)
        Return lines
    End Function

    ''' <summary>
    ''' index must lie within the buttons passed, or the array access raises. Setting Checked raises
    ''' that button's CheckedChanged handler, which can save the setting again.
    ''' </summary>
    Private Shared Sub CheckOne(ByVal index As Integer, ByVal ParamArray buttons() As RadioButton)
        buttons(index).Checked = True
    End Sub

    ''' <summary>
    ''' Fills the today view, the tomorrow panel, the top panel and the tray's date captions, and
    ''' brings the saved settings, the wallpaper list and the alerts into their controls.
    ''' </summary>
    Public Sub Load_Form()
        ' Today's panel takes its events from SH, GH, M and HolidayToday rather than DayEvents,
        ' and ReadTodayEvents is called for today before that panel is filled.
        ReadTodayEvents(Date.Today)
        ShowDay(Date.Today.AddDays(1), DayEvents(Date.Today.AddDays(1)), LblFullSH_Tom, LblSH_Tom, LblGH_Tom, LblMiladi_Tom, LblEvent_Tom, Lbl_N_Tom, LblZekr_Tom, Pic_Holiday_Tom)
        ShowDay(Date.Today, {SH, GH, M, HolidayToday.ToString()}, LblFullDate, LblSHDate, LblGHDate, LblMiladiDate, LblEvent, Lbl_N, LblZekr, Pic_Holiday)
        ' Shamsi_Year is tested as a PersianCalendar year, so it must be in that calendar's
        ' supported range.
        LblKabise.Text = "سال " & Shamsi_Year & If(New Globalization.PersianCalendar().IsLeapYear(Shamsi_Year), " کبیسه است", " کبیسه نیست")
        Lbl_SH.Text = Shamsi_Day & "/" & Shamsi_Month
        ' Substring(5) skips a four-digit year and its slash, so a lunar date of 1445/09/12 leaves
        ' "09/12".
        Lbl_GH.Text = M2G(Date.Today).Substring(5)
        Dim lunar() As String = M2G(Date.Today).Split("/"c)
        TxtYearGH.Text = lunar(0)
        TxtMonthGh.Text = lunar(1)
        TxtDayGh.Text = lunar(2)
        Lbl_M.Text = Date.Today.Day & "/" & Date.Today.Month

        LblAnimal_Up.Text = "سالِ " & AnimalNames(Shamsi_Year)
        ' The string key searches only the form's direct children, so a PictureBox named PicAnimal
        ' plus the AnimalPicture value must sit directly on the form.
        PicAnimal.Image = CType(Controls("PicAnimal" & AnimalPicture(Shamsi_Year)), PictureBox).Image
        ' Three months make a season. Month 8 gives (8 - 1) \ 3 + 1 = 3, autumn, and the matching
        ' PicSeason3 picture.
        Dim season As Integer = (Shamsi_Month - 1) \ 3 + 1
        LblFasl_Tol.Text = {"بهار", "تابستان", "پاییز", "زمستان"}(season - 1)
        PictureSeason.Image = CType(Controls("PicSeason" & season), PictureBox).Image

        ToolStripMenuItem2.Text = SHamsiDate
        ' These captions copy label texts that the ShowDay call for today filled above, so they
        ' must stay after it.
        ToolStripMenuItem3.Text = LblFullDate.Text
        ToolStripMenuItem4.Text = M2G(Date.Today)
        ToolStripMenuItem5.Text = LblGHDate.Text
        ToolStripMenuItem6.Text = Format(Date.Today, "yyyy/MM/dd")
        ToolStripMenuItem7.Text = LblMiladiDate.Text
        ToolStripMenuItem8.Text = ShamsiWeekDayName(ShamsiWeekDay)
        ToolStripMenuItem9.Text = Shamsi_Day & " " & ShamsiMonthName(Shamsi_Month)
        ToolStripMenuItem10.Text = Date.Today.ToString("dddd, d MMMM yyyy", Globalization.CultureInfo.InvariantCulture)
        ToolStripMenuItem11.Text = LblFullDate.Text & " برابر با " & LblGHDate.Text & " و " & LblMiladiDate.Text
        NotifyIcon1.Text = "امروز " & LblFullDate.Text

        ' Only the value 2 selects the second option. Every other value, including an unset one,
        ' falls back to the first.
        If My.Settings.ShowBallon = 2 Then RadioBtn_ShowBallon2.Checked = True Else RadioBtn_ShowBallon1.Checked = True
        ' The stored values are zero-based positions in these button lists. They match the
        ' Array.IndexOf positions that the CheckedChanged handlers save, so a value round-trips
        ' between saving and loading.
        CheckOne(My.Settings.NotifyIcon, RadioIcon_Day, RadioIcon_WDay, RadioIcon_Hybrid)
        CheckOne(My.Settings.IconDay, RadioBtn_Notify1, RadioBtn_Notify2, RadioBtn_Notify3)
        CheckOne(My.Settings.IconWDay, RadioBtn_Notify4, RadioBtn_Notify5, RadioBtn_Notify6)
        ChkPicMEnable.Checked = My.Settings.EnabledPicM
        ChkPicMRandom.Checked = My.Settings.EnabledRandom
        UpdateSettingsGroup()

        ' Clearing first means a repeated Load_Form starts from an empty wallpaper list.
        lvWallPapers.Items.Clear()
        GetList()
        ' LoadTasks builds its rows from the Tasks array, so the file must be read first.
        ReadTasks()
        LoadTasks()
        If My.Settings.ShowMonthCAl Then FrmMonthCal.Show()
    End Sub

    ''' <summary>The clock-driven texts of the top and bottom panels: today, the next azan and Nowruz.</summary>
    Public Sub Event_Timer()
        LblToday_Tol.Text = "امروز " & LblFullDate.Text & " برابر با " & LblGHDate.Text & " و " & LblMiladiDate.Text
        ' The times are compared as strings. This orders correctly only because both sides are
        ' zero-padded 24-hour HH:mm:ss. At 13:05:00, with Azan_Z at 12:30:00 and Azan_M at
        ' 19:40:00, the maghrib line is chosen.
        Dim clock As String = Format(TimeOfDay, "HH:mm:ss")
        ' Azan_S stays empty until BtnSave_Click copies the computed times, and until then
        ' LblAzan_Up keeps its earlier text.
        If Azan_S <> "" Then
            If clock < Azan_S Then
                LblAzan_Up.Text = "اذان صبح به افق " & City & " : " & Azan_S
            ElseIf clock < Azan_Z Then
                LblAzan_Up.Text = "اذان ظهر به افق " & City & " : " & Azan_Z
            ElseIf clock < Azan_M Then
                LblAzan_Up.Text = "اذان مغرب به افق " & City & " : " & Azan_M
            Else
                ' From maghrib until midnight the label shows the midnight time. After midnight
                ' the clock is again below Azan_S.
                LblAzan_Up.Text = "نیمه شب شرعی به افق " & City & " : " & NimeSH_SH
            End If
        End If
        ' The next Shamsi year's first day is converted to a Gregorian date. DateDiff then counts
        ' whole days, so ten days before it shows 10.
        Dim nowruz As Date = S2M((Shamsi_Year + 1) & "/01/01")
        LblToNewYear_Up.Text = DateDiff(DateInterval.Day, Date.Today, nowruz) & " روز مانده تا نوروز " & (Shamsi_Year + 1)
    End Sub

    ''' <summary>
    ''' The once-a-day notice of the second balloon setting: a small window with the day's date,
    ''' events and picture, closing by itself after the balloon time.
    ''' </summary>
    Public Sub ShowLoadAlert()
        Dim alert As New Form With {.FormBorderStyle = FormBorderStyle.FixedToolWindow, .ShowInTaskbar = False, .TopMost = True, _
            .RightToLeft = RightToLeft.Yes, .Text = LblSHDate.Text, .Size = New Size(300, 140), .StartPosition = FormStartPosition.Manual}
        ' The offsets of 310 and 150 against a 300 by 140 window leave a 10-pixel margin at the
        ' bottom-right corner of the primary screen's working area.
        alert.Location = New Point(Screen.PrimaryScreen.WorkingArea.Right - 310, Screen.PrimaryScreen.WorkingArea.Bottom - 150)
        alert.Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, _
            .Text = LblFullDate.Text & vbCrLf & LblEvent.Text})
        ' Docking is laid out from the last-added control back. The picture therefore takes its 60
        ' pixels on the left first, and the earlier-added label fills what remains.
        alert.Controls.Add(New PictureBox With {.Dock = DockStyle.Left, .Width = 60, .Image = PicEvent.Image, .SizeMode = PictureBoxSizeMode.Zoom})
        ' The text is read as tenths of a second, with a floor of one second. "50" gives 5000 ms,
        ' while "5" or non-numeric text gives 1000 ms.
        Dim closer As New Timer With {.Interval = Math.Max(1000, CInt(Val(Txt_TimeBallon.Text) * 100))}
        AddHandler closer.Tick, Sub()
                                    ' The handler disposes the timer before closing the window, so
                                    ' it fires only once.
                                    closer.Dispose()
                                    alert.Close()
                                End Sub
        alert.Show()
        closer.Start()
    End Sub

    ''' <summary>Shows a hadith of Hadis.xml, chosen at random, in LblHadis.</summary>
    Public Sub Hadis_Creator()
        Dim book As New Ahadis
        book.Load()
        If book.Hadis Is Nothing OrElse book.Hadis.Count = 0 Then Exit Sub
        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, so Int(count * Rnd) always falls
        ' in 0 to count - 1.
        Dim h As Hadis = book.Hadis(CInt(Int(book.Hadis.Count * Rnd())))
        LblHadis.Text = h.Narrator & " :" & vbCrLf & h.Text
    End Sub
#End Region

#Region "Views"
    ''' <summary>Shows one view of the main window and hides the others.</summary>
    Private Sub ShowView(ByVal view As GroupBox)
        ' A view missing from this list can never be shown, and passing one hides all the listed
        ' views. A new GroupBox view must be added here.
        For Each box As GroupBox In {GroupBox_Calendar, GroupBox_Search, GroupBox_OwghatSH, GroupBox_GHamariSetting, GroupBox_Diffrent, _
                                     GroupBox_About, GroupBox_Help, GroupBox_Convert, GroupBox_Information, GroupBox_Alert, GroupBox_WallManage}
            box.Visible = box Is view
        Next
    End Sub

    Public Sub M_Calendar()
        ShowView(GroupBox_Calendar)
    End Sub

    Public Sub M_Search()
        ShowView(GroupBox_Search)
    End Sub

    Public Sub M_Owghat()
        ShowView(GroupBox_OwghatSH)
    End Sub

    Public Sub M_GHamariSeting()
        ShowView(GroupBox_GHamariSetting)
    End Sub

    Public Sub M_Diffrent()
        ShowView(GroupBox_Diffrent)
    End Sub

    Public Sub M_About()
        ShowView(GroupBox_About)
    End Sub

    Public Sub M_Help()
        ShowView(GroupBox_Help)
    End Sub

    Public Sub M_Convert()
        ShowView(GroupBox_Convert)
    End Sub

    Public Sub M_Information()
        ShowView(GroupBox_Information)
    End Sub

    Public Sub M_Alert()
        ShowView(GroupBox_Alert)
    End Sub

    Public Sub M_WallManage()
        ShowView(GroupBox_WallManage)
    End Sub
#End Region

#Region "Settings"
    Private Sub BtnItem_NothfyIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnItem_NothfyIcon.Click
        Panel_Settings.Visible = True
        Panel_Information.Visible = False
        Panel_Application.Visible = False
        GroupP_ShowBallon.Visible = False
        GroupP_MonthCall.Visible = False
        GroupP_NotifyIcon.Visible = True
        GroupP_Startup.Visible = False
    End Sub

    Private Sub BtnItem_Startup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnItem_Startup.Click
        Panel_Settings.Visible = True
        Panel_Information.Visible = False
        Panel_Application.Visible = False
        GroupP_ShowBallon.Visible = False
        GroupP_MonthCall.Visible = False
        GroupP_NotifyIcon.Visible = False
        GroupP_Startup.Visible = True
    End Sub

    ''' <summary>The tray icon of the icon mode: the day's number or the weekday (mode 2 alternates in Timer1).</summary>
    Private Sub ShowTrayIcon()
        ' Mode 1 uses the weekday icon set. Modes 0 and 2 use the day icon. IconWDay 0 on weekday
        ' 3 loads "Weekday0\3.ico", and IconDay 1 on day 15 loads "Icons1\15.ico", both beside the
        ' executable.
        If My.Settings.NotifyIcon = 1 Then
            NotifyIcon1.Icon = New Icon(System.Windows.Forms.Application.StartupPath & "\Weekday" & My.Settings.IconWDay & "\" & ShamsiWeekDay & ".ico")
        Else
            NotifyIcon1.Icon = New Icon(System.Windows.Forms.Application.StartupPath & "\Icons" & My.Settings.IconDay & "\" & Shamsi_Day & ".ico")
        End If
    End Sub

    Private Sub RadioIcon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioIcon_Day.CheckedChanged, RadioIcon_WDay.CheckedChanged, RadioIcon_Hybrid.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked, so only the newly checked one
        ' writes the setting.
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        ' The position in this array must match the CheckOne order in Load_Form.
        My.Settings.NotifyIcon = Array.IndexOf({RadioIcon_Day, RadioIcon_WDay, RadioIcon_Hybrid}, sender)
        My.Settings.Save()
        ShowTrayIcon()
    End Sub

    Private Sub RadioBtn_Notify3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioBtn_Notify3.CheckedChanged
        If Not RadioBtn_Notify3.Checked Then Exit Sub
        ' The value 2 is this button's third place in the CheckOne list for IconDay.
        My.Settings.IconDay = 2
        My.Settings.Save()
        ShowTrayIcon()
    End Sub

    Private Sub RadioBtn_WeekdayIcons_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioBtn_Notify4.CheckedChanged, RadioBtn_Notify5.CheckedChanged, RadioBtn_Notify6.CheckedChanged
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        My.Settings.IconWDay = Array.IndexOf({RadioBtn_Notify4, RadioBtn_Notify5, RadioBtn_Notify6}, sender)
        My.Settings.Save()
        ShowTrayIcon()
    End Sub

    ''' <summary>Registers the program to run at system start with -startup, or takes it away.</summary>
    Private Sub chkStartup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStartup.CheckedChanged
        ' CreateSubKey opens the Run key when it already exists, and the same value name is used
        ' for adding and removing.
        Using run As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
            If chkStartup.Checked Then
                ' The path is quoted so that one containing spaces stays a single argument before
                ' -startup.
                run.SetValue("PrineRaCalendar5", """" & System.Windows.Forms.Application.ExecutablePath & """ -startup")
            Else
                ' Passing False makes the delete quiet when the value is absent.
                run.DeleteValue("PrineRaCalendar5", False)
            End If
        End Using
        My.Settings.ShowStartup = chkStartup.Checked
        My.Settings.Save()
    End Sub
#End Region

#Region "Tray"
    Private Sub آیکونکنارساعتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles آیکونکنارساعتToolStripMenuItem.Click
        Me.Show()
        ' The window is switched to the Diffrent view, and then the icon settings handler picks
        ' its group inside that view.
        M_Diffrent()
        BtnItem_NothfyIcon_Click(sender, e)
    End Sub

    Private Sub حدیثیازحضرتمحمدصToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles حدیثیازحضرتمحمدصToolStripMenuItem.Click
        ' The balloon reads LblHadis after Hadis_Creator. When no hadith loads, the label keeps
        ' its earlier text.
        Call Hadis_Creator()
        NotifyIcon1.ShowBalloonTip(10000, "حدیث", LblHadis.Text, ToolTipIcon.Info)
    End Sub

    Private Sub دفترچهتلفنToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دفترچهتلفنToolStripMenuItem.Click
        FrmPhoneBook.Show()
    End Sub
#End Region

#Region "WallPaper"
    ''' <summary>The style (column 1) of the selected wallpaper row; the list is saved.</summary>
    Private Sub SetWallpaperStyle(ByVal style As String)
        ' The combo is hidden even when no row is selected. The row must have a second subitem to
        ' take the style.
        cbListViewCombo.Visible = False
        If lvWallPapers.SelectedItems.Count = 0 Then Exit Sub
        lvWallPapers.SelectedItems(0).SubItems(1).Text = style
        PicDesk.AccessibleDescription = style
        ' The list is saved after every style change, so the new style persists.
        Call SaveList()
    End Sub

    Private Sub BtnCentered_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCentered.Click
        SetWallpaperStyle("Centered")
    End Sub

    Private Sub BtnTiled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTiled.Click
        SetWallpaperStyle("Tiled")
    End Sub

    Private Sub BtnStretched_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStretched.Click
        SetWallpaperStyle("Stretched")
    End Sub

    Private Sub cbListViewCombo_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbListViewCombo.SelectionChangeCommitted
        ' The row is reselected so that SetWallpaperStyle edits that row.
        If lvItem IsNot Nothing Then lvItem.Selected = True
        SetWallpaperStyle(cbListViewCombo.Text)
    End Sub
#End Region

#Region "City codes"
    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        Panel_Settings.Visible = False
        Panel_Information.Visible = False
        Panel_Application.Visible = True
        GroupP_ShowNumDay.Visible = False
        GroupP_WeekdayN.Visible = False
        GroupP_YearName.Visible = False
        GroupP_CodeProvince.Visible = True
        ' The code box is passed as sender so the grid filters on its current text. Empty text
        ' matches every city, because Contains("") is true.
        Txt_CityCodes_TextChanged(Txt_CityCodes, e)
    End Sub

    ''' <summary>The cities of Province_Code.xml whose field holds the text typed in its box.</summary>
    Private Sub Txt_CityCodes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_CityCodes.TextChanged, Txt_CityName.TextChanged, Txt_CityProvince.TextChanged
        Dim codes As New Province_Code
        codes.Load()
        Dim find As String = CType(sender, TextBox).Text
        ' Only the box that raised the event filters, on its own field. The other boxes' text is
        ' ignored, so the filters never combine.
        Dim field As Func(Of CityCode, String) = If(sender Is Txt_CityCodes, Function(c As CityCode) c.Code, _
            If(sender Is Txt_CityName, Function(c As CityCode) c.City, Function(c As CityCode) c.Province))
        ' Contains is case-sensitive. ToList gives the grid a list it can bind, and the file is
        ' reloaded on every keystroke.
        DgvCode.DataSource = codes.CityCode.Where(Function(c) field(c).Contains(find)).ToList()
    End Sub
#End Region

End Class
