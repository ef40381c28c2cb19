' Manages the wallpaper list and its thumbnail view, the per-tick work of the main form's timer,
' and the task and password controls. Wallpaper rows in lvWallPapers hold name, style, full path
' and a "True"/"False" current flag in columns 0 to 3. Start mirrors these rows into
' ListView_thumb in the same order, so the delete and double-click handlers address both lists
' with one selected index. Timer1_Tick updates the clock labels, tray icon and balloon,
' prayer-time alerts, wallpaper rotation counter and scheduled tasks, and marks a task as run
' through the status text in column 3 of lsvTasks. Task edits go through FrmAddTask, RemoveTask,
' UpdateTasks and LoadTasks, and backup and restore copy TasksFile out and back in.
Imports System.IO, System.Net.WebClient, System.Threading, PrineRa.Win32.Wallpaper, System.Xml, System.Text, PrineRa.Calendar_5.Win32.Messages

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one thumbnail per wallpaper row, in row order. Each thumbnail's image index is its
    ''' row index, and each pass adds exactly one image, so the index matches the image added in the
    ''' same pass when ImageList1 starts out empty.
    ''' </summary>
    Sub Start()
        For Each lvi As ListViewItem In lvWallPapers.Items
            Dim tmpLvItem As New ListViewItem(lvi.Text, lvi.Index)
            ' The full path from column 2 is kept as the tooltip; the delete prompt shows it and
            ' the double-click handler uses it as the wallpaper path.
            tmpLvItem.ToolTipText = lvi.SubItems(2).Text
            ListView_thumb.Items.Add(tmpLvItem)
            Try
                ImageList1.Images.Add(Image.FromFile(lvi.SubItems(2).Text))
            Catch
                ' A file that cannot be loaded still gets a 1×1 bitmap so image indices stay
                ' aligned with rows; if row 3 fails, row 4's image is still at index 4.
                ImageList1.Images.Add(New Bitmap(1, 1))
            End Try
            ' Progress is the number of thumbnails made so far; once the progress form is disposed
            ' the loop stops and the remaining rows get no thumbnail.
            frmprogress.Value = ListView_thumb.Items.Count
            If frmprogress.IsDisposed Then Exit Sub
        Next
    End Sub

    Private Sub ListView_thumb_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView_thumb.KeyDown
        ' Only the first selected thumbnail is acted on, and only after the user answers Yes (No
        ' is the default button).
        If e.KeyCode = Keys.Delete And ListView_thumb.SelectedIndices.Count > 0 Then
            If MessageBox.Show("آيا مي خواهيد تصویر مورد نظر را حذف کنی؟" & vbCrLf & ListView_thumb.Items(ListView_thumb.SelectedIndices(0)).Text + vbCrLf & ListView_thumb.Items(ListView_thumb.SelectedIndices(0)).ToolTipText, "PrineRa Calendar", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.Yes Then
                ' The wallpaper row is removed at the same index as the thumbnail, which relies on
                ' both lists keeping the same order.
                lvWallPapers.Items(ListView_thumb.SelectedIndices(0)).Remove()
                ListView_thumb.Items(ListView_thumb.SelectedIndices(0)).Remove()
            End If
        End If
    End Sub

    Private Sub ListView_thumb_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView_thumb.MouseDoubleClick
        If ListView_thumb.SelectedIndices.Count > 0 Then
            ' The path comes from the thumbnail's tooltip and the style from column 1 of the
            ' matching wallpaper row, lower-cased before it reaches SetWallpaper.
            SetWallpaper(ListView_thumb.Items(ListView_thumb.SelectedIndices(0)).ToolTipText, lvWallPapers.Items(ListView_thumb.SelectedIndices(0)).SubItems(1).Text.ToLower)
        End If
    End Sub

    Private Sub lvWallPapers_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lvWallPapers.DragEnter
        ' Only files may be dropped; their rows are added on the drop.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    Private Sub lvWallPapers_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lvWallPapers.DragDrop
        Dim lvi As New ListViewItem
        ' FileDrop holds the dropped files' paths. Each file becomes a row with name, style
        ' "Stretched", full path and "False".
        For Each strFileName As String In DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())
            ' FileInfo supplies the name without its folder for column 0, while the full path goes
            ' to column 2.
            Dim myF As New FileInfo(strFileName)
            lvi = New ListViewItem(myF.Name)
            lvi.SubItems.Add("Stretched")
            lvi.SubItems.Add(strFileName)
            ' New rows start with the flag "False" so in-order rotation still continues from the
            ' existing "True" row.
            lvi.SubItems.Add("False")
            lvWallPapers.Items.Add(lvi)
            myF = Nothing
        Next
    End Sub


    Private Sub lvWallPapers_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWallPapers.MouseUp
        ' A row whose file is gone or is no picture skips the previews and still gets the combo.
        On Error Resume Next
        ' lvItem is not declared here, so the clicked row stays set after this handler returns.
        lvItem = lvWallPapers.GetItemAt(e.X, e.Y)
        If Not lvItem Is Nothing Then
            Dim bound As Rectangle = lvItem.Bounds
            ' If column 1's right edge lies left of the list's visible area, the row is scrolled
            ' too far for the combo to be placed.
            If bound.Left + lvWallPapers.Columns(0).Width + lvWallPapers.Columns(1).Width < 0 Then Exit Sub
            If bound.Left < 0 Then
                ' When scrolled left and column 1 still ends past the list's right edge, the combo
                ' spans the whole list width from X = 0.
                If bound.Left + lvWallPapers.Columns(0).Width + lvWallPapers.Columns(1).Width > lvWallPapers.Width Then
                    bound.Width = lvWallPapers.Width
                    bound.X = 0
                Else
                    ' Otherwise the combo covers only the visible part of column 1; with Left =
                    ' -30 and column 1 100 wide it gets width 70 at X = 2.
                    bound.Width = lvWallPapers.Columns(1).Width + bound.Left
                    bound.X = 2
                End If
            Else
                ' Unscrolled, the combo takes column 1's width, capped at the list width.
                If lvWallPapers.Columns(1).Width > lvWallPapers.Width Then
                    bound.Width = lvWallPapers.Width
                Else
                    bound.Width = lvWallPapers.Columns(1).Width
                    bound.X = 2
                End If
            End If
            ' The bounds move from list coordinates to form coordinates and shift right by column
            ' 0's width plus 17 pixels; with the list at Left 10, column 0 150 wide and X = 2, the
            ' combo lands at X = 179.
            bound.Y = bound.Y + lvWallPapers.Top
            bound.X = bound.X + lvWallPapers.Left + lvWallPapers.Columns(0).Width + 17
            cbListViewCombo.Bounds = bound
            cbListViewCombo.Text = lvItem.SubItems(1).Text
            PicDesk.Image = Image.FromFile(lvItem.SubItems(2).Text)
            ' PicDesk carries the path in Tag and the style in AccessibleDescription;
            ' PicDesk_DoubleClick reads both from there.
            PicDesk.Tag = lvItem.SubItems(2).Text
            PicDesk.AccessibleDescription = lvItem.SubItems(1).Text
            BtnSet.ImageFixedSize = New System.Drawing.Size(50, 40)
            BtnSet.Image = Image.FromFile(lvItem.SubItems(2).Text)
            cbListViewCombo.Visible = True
            cbListViewCombo.BringToFront()
            cbListViewCombo.Focus()
        End If
    End Sub

    Private Sub lvWallPapers_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvWallPapers.SelectedIndexChanged
        On Error Resume Next
        If lvWallPapers.Items.Count > 0 Then
            BtnSet.ImageFixedSize = New System.Drawing.Size(50, 40)
            ' The row comes from FocusedItem, not the selection. If loading fails, or FocusedItem
            ' is Nothing, the error is skipped and the previews keep their old contents.
            BtnSet.Image = Image.FromFile(lvWallPapers.FocusedItem.SubItems(2).Text)
            PicDesk.Image = Image.FromFile(lvWallPapers.FocusedItem.SubItems(2).Text)
            PicDesk.Tag = lvWallPapers.FocusedItem.SubItems(2).Text
            PicDesk.AccessibleDescription = lvWallPapers.FocusedItem.SubItems(1).Text
        End If
    End Sub

    Private Sub PicDesk_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDesk.DoubleClick
        If PicDesk.Tag <> Nothing Then
            ' The match is exact, so only "Centered", "Tiled" and "Stretched" change the
            ' wallpaper, and any other text does nothing.
            Select Case PicDesk.AccessibleDescription
                Case "Centered"
                    myWallPaper.Change(PicDesk.Tag, Wallpaper.WallpaperStyle.Centered)
                Case "Tiled"
                    myWallPaper.Change(PicDesk.Tag, Wallpaper.WallpaperStyle.Tiled)
                Case "Stretched"
                    myWallPaper.Change(PicDesk.Tag, Wallpaper.WallpaperStyle.Stretched)
            End Select
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        ' Every time check below compares this HH:mm:ss text for equality, so it fires only on a
        ' tick whose formatted time matches exactly.
        ReflectLBLOClock.Text = Format(TimeOfDay, "HH:mm:ss")
        FrmPlayAzan.ReflectLBLOClock.Text = Format(TimeOfDay, "HH:mm:ss")
        If ReflectLBLOClock.Text = "00:00:00" Then
            Application.Restart()
            ' After the midnight restart call, Lbl_Notify is reset to "0" so the tray icon and
            ' greeting are redone below, and the day labels of FrmMonthCal are refilled.
            Lbl_Notify.Text = "0"
            FrmMain_Load("", New System.EventArgs())
            FrmMonthCal.LocateControls()
            FrmMonthCal.FillThisMonth()
            FrmMonthCal.Today()
            FrmMonthCal.Button1.Focus()
            FrmMonthCal.Location_Control()
            FrmMonthCal.LblDayy.Text = Shamsi_Day
            FrmMonthCal.LblWeekdayy.Text = ShamsiWeekDayName(ShamsiWeekDay)
            FrmMonthCal.LblMonthh.Text = ShamsiMonthName(Shamsi_Month) & " " & Shamsi_Year
        End If

        ' Lbl_Notify acts as a once-only flag: "0" means the icon and greeting are still due, and
        ' both branches set it to "1".
        If Lbl_Notify.Text = "0" Then
            Dim dates() As String = {SH, GH, M}
            If My.Settings.NotifyIcon = 0 Then
                ' Setting 0 picks the day-of-month icon set and setting 1 the weekday set; for day
                ' 5 the file is StartupPath\Icons, then IconDay, then \5.ico.
                NotifyIcon1.Icon = New Icon(System.Windows.Forms.Application.StartupPath & "\Icons" & My.Settings.IconDay & "\" & Shamsi_Day & ".ico")
            ElseIf My.Settings.NotifyIcon = 1 Then
                NotifyIcon1.Icon = New Icon(System.Windows.Forms.Application.StartupPath & "\Weekday" & My.Settings.IconWDay & "\" & ShamsiWeekDay & ".ico")
            End If
            NotifyIcon1.Text = "امروز " & LblFullDate.Text
            If RadioBtn_ShowBallon1.Checked = True Then
                If SH <> Nothing Or GH <> Nothing Or M <> Nothing Then
                    ' The balloon appears only if at least one of SH, GH, M is set. Its timeout is
                    ' the Txt_TimeBallon value times 100 milliseconds, so 50 gives 5000.
                    Me.NotifyIcon1.ShowBalloonTip(Val(Txt_TimeBallon.Text) * 100, LblSHDate.Text, SetLine(dates), ToolTipIcon.Info)
                End If
                Lbl_Notify.Text = "1"
            Else
                ShowLoadAlert()
                Lbl_Notify.Text = "1"
            End If
        End If
        ' Startup-only tasks run only when the program is launched with the -startup argument.
        ' Tasks(i) and row i of lsvTasks are read together, so both must be in the same order.
        If Microsoft.VisualBasic.Command = "-startup" Then
            For i As Integer = 0 To Tasks.Length - 1
                ' Type 3 runs at most once per day: its status is stamped with today's date, and a
                ' status already carrying today's date is not run again.
                If Tasks(i).Type = 3 Then
                    If Tasks(i).Enabled Then
                        If Tasks(i).Enabled And lsvTasks.Items(i).SubItems(3).Text = "انتظار" Then
                            RunTask(i, True)
                            lsvTasks.Items(i).SubItems(3).Text = "انجام شده" & Date.Today
                        ElseIf Tasks(i).Enabled And lsvTasks.Items(i).SubItems(3).Text <> "انتظار" And lsvTasks.Items(i).SubItems(3).Text <> "انجام شده" & Date.Today Then
                            RunTask(i, True)
                            lsvTasks.Items(i).SubItems(3).Text = "انجام شده" & Date.Today
                        End If
                    End If
                ElseIf Tasks(i).Type = 1 Then ' Year Specific
                    ' Type 1 runs only when today equals its date and its status is still
                    ' "انتظار".
                    If Tasks(i).WhenDate.Year = Date.Now.Year And Tasks(i).WhenDate.Month = Date.Now.Month And Tasks(i).WhenDate.Day = Date.Now.Day Then
                        If Tasks(i).Enabled Then
                            If Tasks(i).Enabled And lsvTasks.Items(i).SubItems(3).Text = "انتظار" Then
                                RunTask(i, True)
                                lsvTasks.Items(i).SubItems(3).Text = "انجام شده"
                            End If
                        End If
                    End If
                End If
            Next
        End If

        ' Setting 2 alternates the tray icon between the day and weekday sets on each tick.
        ' LblNotify holds which set comes next, and any text other than "1" or "2" leaves the icon
        ' unchanged.
        If My.Settings.NotifyIcon = 2 Then
            If LblNotify.Text = "1" Then
                NotifyIcon1.Icon = New Icon(System.Windows.Forms.Application.StartupPath & "\Icons" & My.Settings.IconDay & "\" & Shamsi_Day & ".ico")
                LblNotify.Text = "2"
            ElseIf LblNotify.Text = "2" Then
                NotifyIcon1.Icon = New Icon(System.Windows.Forms.Application.StartupPath & "\Weekday" & My.Settings.IconWDay & "\" & ShamsiWeekDay & ".ico")
                LblNotify.Text = "1"
            End If
        End If
        If chkAlarm.Checked Then
            ' Azan_S, Azan_Z and Azan_M must be in the same HH:mm:ss form as the clock text to
            ' ever match.
            If ReflectLBLOClock.Text = Azan_S Then
                NotifyIcon1.ShowBalloonTip(500, Azan_S, "اذان صبح به افق " + City, ToolTipIcon.Info)
            End If
            If ReflectLBLOClock.Text = Azan_Z Then
                NotifyIcon1.ShowBalloonTip(500, Azan_Z, "اذان ظهر به افق " + City, ToolTipIcon.Info)
            End If
            If ReflectLBLOClock.Text = Azan_M Then
                NotifyIcon1.ShowBalloonTip(500, Azan_M, "اذان مغرب به افق " + City, ToolTipIcon.Info)
            End If
        End If
        If chkAlarmPlay.Checked Then
            If ReflectLBLOClock.Text = Azan_S Then
                ' Each match shows FrmPlayAzan with the prayer's name and time.
                FrmPlayAzan.Show()
                FrmPlayAzan.Label1.Text = "اذان صبح"
                FrmPlayAzan.ReflectLBLOClock2.Text = Azan_S
            End If
            If ReflectLBLOClock.Text = Azan_Z Then
                FrmPlayAzan.Show()
                FrmPlayAzan.Label1.Text = "اذان ظهر"
                FrmPlayAzan.ReflectLBLOClock2.Text = Azan_Z
            End If
            If ReflectLBLOClock.Text = Azan_M Then
                FrmPlayAzan.Show()
                FrmPlayAzan.Label1.Text = "اذان مغرب"
                FrmPlayAzan.ReflectLBLOClock2.Text = Azan_M
            End If
        End If


        If ChkPicMEnable.Checked Then

            ' The rotation counter is kept as text in LblH, LblM and LblS; Text + 1 converts the
            ' text to a number, and each 60 carries over to the next unit.
            LblS.Text = LblS.Text + 1
            If LblS.Text = "60" Then
                LblS.Text = "0"
                LblM.Text = LblM.Text + 1
            End If
            If LblM.Text = "60" Then
                LblM.Text = "0"
                LblH.Text = LblH.Text + 1
            End If
            Dim RotationTime As String = Txt_H.ControlText & ":" & Txt_M.ControlText & ":" & Txt_S.ControlText
            LblFullTime.Text = LblH.Text & ":" & LblM.Text & ":" & LblS.Text
            LabelItemTime.Text = LblH.Text & ":" & LblM.Text & ":" & LblS.Text
            ' The counter text has no leading zeros (300 ticks give 0:5:0) and is compared as text
            ' with the Txt_H:Txt_M:Txt_S value.
            If LblFullTime.Text = RotationTime Then
                LblS.Text = "0" : LblM.Text = "0" : LblH.Text = "0"
                Dim MaxRan As Integer = lvWallPapers.Items.Count - 1
                ' Rnd returns a value in [0, 1), so the index lies in 0 to Count - 1; with 4 rows
                ' and Rnd 0.8, Int(3.2) gives 3.
                Dim value As Integer = CInt(Int((MaxRan + 1) * Rnd()))
                ' With no rows, no wallpaper is set but the counter has still restarted.
                If lvWallPapers.Items.Count <> 0 Then
                    ' Without ChkPicMRandom the rows are taken in order, from the row after the current
                    ' one ("True" in column 3); the row set becomes the current one.
                    If Not ChkPicMRandom.Checked Then value = (lvWallPapers.Items.Cast(Of ListViewItem).ToList().FindIndex(Function(r) r.SubItems(3).Text = "True") + 1) Mod lvWallPapers.Items.Count
                    For Each row As ListViewItem In lvWallPapers.Items
                        ' Every row's flag is rewritten so that only the chosen row reads "True",
                        ' which the next in-order pick starts from.
                        row.SubItems(3).Text = (row.Index = value).ToString()
                    Next
                    lvWallPapers.Focus()
                    lvWallPapers.Items(value).Selected = True
                    PicDesk.Image = Image.FromFile(lvWallPapers.Items(value).SubItems(2).Text)
                    PicDesk.Tag = lvWallPapers.Items(value).SubItems(2).Text
                    PicDesk.AccessibleDescription = lvWallPapers.Items(value).SubItems(1).Text
                    ' The chosen row is selected, and the preview and wallpaper are set from its
                    ' path and style, as in the manual handlers.
                    SetWallpaper(lvWallPapers.Items(value).SubItems(2).Text, lvWallPapers.Items(value).SubItems(1).Text.ToLower)
                End If
            End If
        End If
        ' The task loop below runs only once a task list exists.
        If Tasks Is Nothing Then
            Exit Sub
        End If
        For i As Integer = 0 To Tasks.Length - 1
            ' Type 0 runs at its exact date, hour and minute, and type 2 daily at its hour and
            ' minute. Ticks repeat throughout that minute, so the status change away from "انتظار"
            ' is what stops a second run.
            If Tasks(i).Type = 0 Then
                If Tasks(i).WhenDate.Year = Date.Now.Year And Tasks(i).WhenDate.Month = Date.Now.Month And _
                    Tasks(i).WhenDate.Day = Date.Now.Day And Tasks(i).WhenDate.Hour = Date.Now.Hour And _
                    Tasks(i).WhenDate.Minute = Date.Now.Minute Then
                    If Tasks(i).Enabled And lsvTasks.Items(i).SubItems(3).Text = "انتظار" Then
                        RunTask(i, True)
                        lsvTasks.Items(i).SubItems(3).Text = "انجام شده"
                    End If
                End If
            ElseIf (Tasks(i).Type = 2) Then ' Daily
                If Tasks(i).WhenDate.Hour = Date.Now.Hour _
                    And Tasks(i).WhenDate.Minute = Date.Now.Minute Then
                    If Tasks(i).Enabled And lsvTasks.Items(i).SubItems(3).Text = "انتظار" Then
                        RunTask(i, True)
                        lsvTasks.Items(i).SubItems(3).Text = "انجام شده"
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub BtnAlert_Add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAlert_Add.Click

        Dim frmAddEdit As New FrmAddTask
        ' The new-task dialog opens modal to this form, preset to today's Shamsi date.
        frmAddEdit.dtpDate.Text = SHamsiDate
        frmAddEdit.ShowDialog(Me)
    End Sub

    Private Sub BtnAlert_Edit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAlert_Edit.Click
        If lsvTasks.SelectedItems.Count > 0 Then
            Dim x As New FrmAddTask
            ' The selected row's Tag identifies the task passed to Edit.
            x.Edit(lsvTasks.Items(lsvTasks.SelectedItems(0).Index).Tag)
            x.ShowDialog(Me)
        End If
    End Sub

    Private Sub BtnAlert_Remove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAlert_Remove.Click
        If lsvTasks.SelectedItems.Count = 0 Then Exit Sub

        ' The row's Tag indexes Tasks for the name in the prompt and is what RemoveTask receives;
        ' UpdateTasks and LoadTasks then run in that order.
        If MsgBox("آیا میخواهید این هشدار را حذف کنید '" & Tasks(lsvTasks.SelectedItems(0).Tag).Name & "'?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "هشدار") = MsgBoxResult.Yes Then
            RemoveTask(lsvTasks.Items(lsvTasks.SelectedItems(0).Index).Tag)
            UpdateTasks()
            LoadTasks()
        End If
    End Sub

    Private Sub BtnAlert_Backup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAlert_Backup.Click
        If sfdBackup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The task file is copied unchanged, overwriting any file at the chosen name.
            My.Computer.FileSystem.CopyFile(TasksFile, sfdBackup.FileName, True)
            MsgBox("نسخه پشتیبان تهیه شده است.", MsgBoxStyle.Information, "هشدار")
        End If
    End Sub

    Private Sub BtnAlert_ReStore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAlert_ReStore.Click
        If ofdBackup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If MsgBox("آیا می خواهید نسخه پشتیبان را بازیابی کنید?" & vbNewLine & "نسخه پشتیبان جایگزین هشدار های جاری می شود.", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "هشدار") = MsgBoxResult.Yes Then
                ' Restore overwrites TasksFile, clears Tasks and reads it again before LoadTasks
                ' refreshes the list, so Tasks holds the restored contents.
                My.Computer.FileSystem.CopyFile(ofdBackup.FileName, TasksFile, True)
                Tasks = Nothing
                ReadTasks()
                LoadTasks()
                MsgBox("نسخه پشتیبان بازیابی شد.", MsgBoxStyle.Information, "TasksScheduler")
            End If
        End If
    End Sub

    Private Sub rdbPasswordAnything_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbPasswordAnything.CheckedChanged
        ' Changes raised while the form is not visible leave the settings untouched.
        If rdbPasswordAnything.Checked = True And Visible = True Then
            ' PasswordType 1 enables both password boxes.
            My.Settings.PasswordType = 1
            UpdateSettingsGroup()
            txtPassword.Enabled = True
            txtPasswordAgain.Enabled = True

        End If
    End Sub
    Private Sub rdbPasswordNo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbPasswordNo.CheckedChanged
        If rdbPasswordNo.Checked = True And Visible = True Then
            ' PasswordType 0 also clears AlertPass and disables both password boxes.
            My.Settings.PasswordType = 0
            UpdateSettingsGroup()
            My.Settings.AlertPass = False
            txtPassword.Enabled = False
            txtPasswordAgain.Enabled = False

        End If
    End Sub
End Class
