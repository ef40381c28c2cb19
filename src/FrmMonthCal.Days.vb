Partial Public Class FrmMonthCal

    ''' <summary>The day cell of column (0 Saturday .. 6 Friday) and row (0 .. 5): LblDay1 to LblDay42.</summary>
    Private Function DayCell(ByVal index As Integer) As Label
        ' The lookup is by name in this form's own Controls only, so each LblDay label must be a
        ' direct child of the form. The index runs from 1 to 42, and a missing name yields
        ' Nothing, which makes callers throw.
        Return CType(Controls("LblDay" & index), Label)
    End Function

    ''' <summary>Puts the 42 day cells into a grid under the weekday names, Saturday on the right.</summary>
    Public Sub LocateControls()
        Dim columns() As Label = {LBlWeekDay1, LBlWeekDay2, LBlWeekDay3, LBlWeekDay4, LBlWeekDay5, LBlWeekDay6, LBlWeekDay7}
        For i As Integer = 0 To 41
            ' Each cell takes the x of its weekday header, so the grid follows the headers' order.
            ' For example, i = 9 is cell 10: column 9 Mod 7 = 2 uses LBlWeekDay3.Left, and row 9 \
            ' 7 = 1 gives y = 40 + 18 = 58.
            DayCell(i + 1).Location = New Point(columns(i Mod 7).Left, 40 + (i \ 7) * 18)
        Next
    End Sub

    ''' <summary>The month view on the left, today's face beside it with the way back to today under it, and the month and year pickers below.</summary>
    Public Sub Location_Control()
        Panel1.Location = New Point(136, 0)
        RibbonMonth.Location = New Point(0, 150)
        RibbonYear.Location = New Point(0, 150)
        ' This is computed from Panel1's bounds, so it must come after Panel1 is moved. It pins
        ' the button 2 pixels inside the panel's bottom-right corner, and BringToFront keeps it
        ' drawn over the panel.
        BtnClose.Location = New Point(Panel1.Right - BtnClose.Width - 2, Panel1.Bottom - BtnClose.Height - 2)
        BtnClose.BringToFront()
        Button1.Location = New Point(Panel1.Right - Button1.Width, Panel1.Bottom + 4)
        ' The window takes the size of the LblBack label, so resizing that label resizes the form.
        ClientSize = New Size(LblBack.Width, LblBack.Height)
    End Sub

    ''' <summary>Shows today's month and today on the face.</summary>
    Public Sub Today()
        ' _FarsiDate must hold three "/"-separated parts. Fewer parts throw on indexing, and a
        ' non-numeric month or day throws in CInt. The year is kept as text.
        Dim part() As String = _FarsiDate.Split("/"c)
        Farsi_Year = part(0)
        Farsi_Month = CInt(part(1))
        Farsi_Day = CInt(part(2))
        P_Day_Today = _FarsiDate
        Year1 = Farsi_Year
        Month1 = Farsi_Month
        ' The face shows _ThisDate rather than the parsed parts. FillThisMonth reads Year1 and
        ' Month1, so they are set first.
        ShowFace(_ThisDate)
        FillThisMonth()
    End Sub

    Private Sub ShowFace(ByVal day As Date)
        LblDayy.Text = New Globalization.PersianCalendar().GetDayOfMonth(day)
        ' Weekday uses VB's numbering, 1 for Sunday through 7 for Saturday, and passes it on
        ' unchanged.
        LblWeekdayy.Text = ShamsiWeekDayName(Weekday(day))
        LblMonthh.Text = ShamsiMonthName(New Globalization.PersianCalendar().GetMonth(day)) & " " & New Globalization.PersianCalendar().GetYear(day)
    End Sub

    ''' <summary>
    ''' Lays out the shown month (Year1, Month1) by weekday, Saturday first: today in blue, Fridays
    ''' and the holidays of the solar and lunar lists in red.
    ''' </summary>
    Public Sub FillThisMonth()
        Dim persian As New Globalization.PersianCalendar
        Dim first As Date = S2M(Year1 & "/" & Month1 & "/1")
        ' Mod 7 turns VB's Saturday (7) into column 0 and leaves Sunday (1) through Friday (6) as
        ' 1 through 6. For a month starting on Tuesday, start = 3, so cells 1 to 3 stay blank and
        ' day 1 lands in cell 4.
        Dim start As Integer = Weekday(first) Mod 7
        Dim days As Integer = persian.GetDaysInMonth(CInt(Year1), CInt(Month1))
        ' The event lists are read again on every redraw, so edits to them show up on the next
        ' month change.
        Dim list As New Events
        list.Load()
        lblTitle.Text = ShamsiMonthName(CInt(Month1)) & " " & Year1
        LblDate.Text = Year1 & "/" & Format(CInt(Month1), "00")
        ' This is cleared so it stays Nothing when today is not in the shown month.
        lblToday = Nothing
        For i As Integer = 1 To 42
            Dim cell As Label = DayCell(i)
            ' Cells outside the month get a day of 0 or less, or above days. Their Tag still holds
            ' that number, but they are hidden, so they cannot be clicked.
            Dim day As Integer = i - start
            Dim inMonth As Boolean = day >= 1 And day <= days
            cell.Visible = inMonth
            cell.Text = If(inMonth, CStr(day), "")
            cell.Tag = day
            ' Cells are reused across months, so the colour and weight must be reset before the
            ' checks below.
            cell.ForeColor = Color.Black
            cell.Font = New Font(cell.Font, FontStyle.Regular)
            If Not inMonth Then Continue For
            Dim d As Date = first.AddDays(day - 1)
            ' The solar key is the shown month and day, both zero-padded, so month 1 day 5 is
            ' "01/05". Holiday is compared as the text "True".
            Dim solar As Shamsi = list.Shamsi.Find(Function(x) x.Dates = Format(CInt(Month1), "00") & "/" & Format(day, "00"))
            ' Substring(5) drops the first five characters of M2G's text to form the lunar key,
            ' and it throws if that text is shorter.
            Dim lunar As Ghamari = list.Ghamari.Find(Function(x) x.Dates = M2G(d).Substring(5))
            If Weekday(d) = vbFriday OrElse (solar IsNot Nothing AndAlso solar.Holiday = "True") OrElse (lunar IsNot Nothing AndAlso lunar.Holiday = "True") Then
                cell.ForeColor = Color.Red
            End If
            ' This runs after the red check, so today shows blue even when it is a Friday or
            ' holiday. The match is an exact string comparison, so M2S must format dates the same
            ' way as P_Day_Today.
            If M2S(d) = P_Day_Today Then
                cell.ForeColor = Color.Blue
                cell.Font = New Font(cell.Font, FontStyle.Bold)
                lblToday = cell
            End If
        Next
    End Sub

    ''' <summary>Selects a day of the shown month: the face shows it and its events are read.</summary>
    Public Sub SelectDay(ByVal day As Integer)
        _SelectedDay = day
        ' The result is zero-padded, as in 1402/03/07, and FrmAddTask and the balloon title
        ' receive this same text.
        P_Day_select = Year1 & "/" & Format(CInt(Month1), "00") & "/" & Format(day, "00")
        Dim d As Date = S2M(P_Day_select)
        ' DayEvents must return at least three entries, in solar, lunar, Gregorian order.
        Dim found() As String = DayEvents(d)
        SHamsi_Event = found(0)
        GHamari_Event = found(1)
        Miladi_Event = found(2)
        ShowFace(d)
    End Sub

    Private Sub FrmMonthCal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LocateControls()
        Location_Control()
        ' Today also fills the grid, so the cells are positioned just before it.
        Today()
        TopMost = My.Settings.MonthOnTop
        ' Load runs once per form instance, so each cell gets exactly one click and one
        ' double-click handler. Adding them again would run each handler twice.
        For i As Integer = 1 To 42
            AddHandler DayCell(i).Click, AddressOf LblDay_Click
            AddHandler DayCell(i).DoubleClick, AddressOf LblDay_DoubleClick
        Next
    End Sub

    ''' <summary>A day cell clicked: the day is selected and its events shown in its tip, and in a balloon when the setting asks.</summary>
    Private Sub LblDay_Click(ByVal sender As Object, ByVal e As EventArgs)
        SelectDay(CType(sender, Label).Tag)
        Dim text As String = SetLine({SHamsi_Event, GHamari_Event, Miladi_Event})
        ' The fallback keeps the tip from being empty when no list has an event that day.
        If text = "" Then text = "هیچ رخدادی در این روز ثبت نشده است"
        ToolTip1.SetToolTip(CType(sender, Label), text)
        ' The balloon stays for 5000 ms and is titled with the selected date.
        If My.Settings.MonthBallon Then FrmMain.NotifyIcon1.ShowBalloonTip(5000, P_Day_select, text, ToolTipIcon.Info)
    End Sub

    ''' <summary>A day cell double-clicked opens a new alert on that day.</summary>
    Private Sub LblDay_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        SelectDay(CType(sender, Label).Tag)
        Dim alert As New FrmAddTask
        ' The date is passed as the yyyy/MM/dd text, and ShowDialog makes the alert form modal
        ' with this calendar as its owner.
        alert.dtpDate.Text = P_Day_select
        alert.ShowDialog(Me)
    End Sub

    Private Sub MoveMonth(ByVal months As Integer)
        ' Counting months from year zero lets year and month carry together. For example, 1402/01
        ' with -1 gives 16823, which becomes year 1401, month 16823 Mod 12 + 1 = 12.
        Dim index As Integer = CInt(Year1) * 12 + CInt(Month1) - 1 + months
        Year1 = index \ 12
        Month1 = index Mod 12 + 1
        FillThisMonth()
    End Sub

    Private Sub btnPriorMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPriorMonth.Click, ButtonX1.Click
        MoveMonth(-1)
    End Sub

    Private Sub btnNextMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextMonth.Click, ButtonX2.Click
        MoveMonth(1)
    End Sub

    Private Sub BtnMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMonth1.Click, BtnMonth2.Click, BtnMonth3.Click, _
        BtnMonth4.Click, BtnMonth5.Click, BtnMonth6.Click, BtnMonth7.Click, BtnMonth8.Click, BtnMonth9.Click, BtnMonth10.Click, BtnMonth11.Click, BtnMonth12.Click
        ' Only the month changes, and the year stays as shown.
        Month1 = CType(sender, Control).Tag
        RibbonMonth.Visible = False
        FillThisMonth()
    End Sub

    Private Sub Btn_Goto_Month_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Goto_Month.Click
        ' Both pickers sit at the same spot, so the other one is hidden before this one toggles.
        RibbonYear.Visible = False
        RibbonMonth.Visible = Not RibbonMonth.Visible
        RibbonMonth.BringToFront()
    End Sub

    ''' <summary>The year buttons show nine years around the shown one.</summary>
    Private Sub ShowYears(ByVal middle As Integer)
        Dim buttons() As Control = {BtnYear1, BtnYear2, BtnYear3, BtnYear4, BtnYear5, BtnYear6, BtnYear7, BtnYear8, BtnYear9}
        For i As Integer = 0 To 8
            ' BtnYear5 always holds the middle year, so 1402 fills 1398 to 1406.
            buttons(i).Text = middle - 4 + i
        Next
    End Sub

    Private Sub Btn_Goto_Year_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Goto_Year.Click
        RibbonMonth.Visible = False
        ' The years are refilled around the shown year before the picker appears.
        ShowYears(CInt(Year1))
        RibbonYear.Visible = Not RibbonYear.Visible
        RibbonYear.BringToFront()
    End Sub

    Private Sub BtnYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYear1.Click, BtnYear2.Click, BtnYear3.Click, _
        BtnYear4.Click, BtnYear5.Click, BtnYear6.Click, BtnYear7.Click, BtnYear8.Click, BtnYear9.Click
        Year1 = CType(sender, Control).Text
        RibbonYear.Visible = False
        FillThisMonth()
    End Sub

    Private Sub BtnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBack.Click
        ' This pages by nine, keeping the pages contiguous. With 1402 in the middle, the new
        ' middle is 1393, so the buttons show 1389 to 1397.
        ShowYears(CInt(BtnYear5.Text) - 9)
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ShowYears(CInt(BtnYear5.Text) + 9)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, BtnToday.Click
        Today()
    End Sub

    ''' <summary>Closes the month calendar, as the tray's تقویم ماهانه item does.</summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Close()
        ' The menu tick and the saved setting are cleared along with closing, and Save persists
        ' the setting at once.
        FrmMain.تقویمماهانهToolStripMenuItem.Checked = False
        My.Settings.ShowMonthCAl = False
        My.Settings.Save()
    End Sub

    ''' <summary>The borderless window is moved by dragging its background or today's face.</summary>
    Private Sub Back_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles LblBack.MouseDown, Panel1.MouseDown, LblDayy.MouseDown
        ' This stores where in the client area the mouse grabbed the window.
        Dim grip As Point = PointToClient(Control.MousePosition)
        gripX = grip.X
        gripY = grip.Y
    End Sub

    Private Sub Back_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles LblBack.MouseMove, Panel1.MouseMove, LblDayy.MouseMove
        ' Only a left-button drag moves the window.
        If e.Button <> MouseButtons.Left Then Exit Sub
        newPoint = Control.MousePosition
        ' Subtracting the grip offset keeps the grabbed point under the cursor as the window
        ' follows the mouse.
        newPoint.Offset(-gripX, -gripY)
        Location = newPoint
    End Sub
End Class
