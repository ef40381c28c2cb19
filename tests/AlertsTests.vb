''' <summary>
''' Tests the main form's task list and alert lock end to end, driving its handlers by name through
''' Raise. A task is entered in FrmAddTask, saved to tasks.dat, read back with ReadTasks, edited and
''' removed. Timer1_Tick is then checked to change the status column of a task that is enabled and
''' due now. The password is checked through PasswordVerification, through the saved settings file,
''' and through the alert button with its password panel. The tests put back the tasks and password
''' they change.
''' </summary>
Public Class AlertsTests

    <Fact>
    Public Sub A_task_added_in_FrmAddTask_is_saved_to_tasks_dat_and_read_back()
        Dim f As FrmMain = StartTests.Started()
        KeepFile("tasks.dat",
            Sub()
                ' Tasks starts as Nothing so that the task checked at index 0 is the one added
                ' here.
                f.Tasks = Nothing
                Dim add As New FrmAddTask
                add.dtpDate.Text = "1405/09/24"
                add.txtName.Text = "جلسه"
                add.cmbType.SelectedIndex = 0
                add.cmbKind.SelectedIndex = 0
                add.txtMessage.Text = "جلسه ساعت ده"
                add.dtpTime.Value = Date.Today.AddHours(10)
                Raise(add, "btnOK_Click")
                ' Tasks is cleared again so that ReadTasks has to rebuild it from tasks.dat rather
                ' than keep what btnOK_Click left in memory.
                f.Tasks = Nothing
                f.ReadTasks()
                Assert.Equal("جلسه", f.Tasks(0).Name)
                Assert.Equal(New Date(2026, 12, 15, 10, 0, 0), f.Tasks(0).WhenDate)
                Assert.Equal("جلسه ساعت ده", f.Tasks(0).Message)
                Assert.Equal("انتظار", f.lsvTasks.Items(0).SubItems(3).Text)
                Dim edit As New FrmAddTask
                edit.Edit(0)
                edit.txtName.Text = "جلسه دوم"
                Raise(edit, "btnOK_Click")
                f.ReadTasks()
                ' Saving an edit of task 0 replaces that task instead of adding a second one.
                Assert.Equal(1, f.Tasks.Length)
                Assert.Equal("جلسه دوم", f.Tasks(0).Name)
                f.RemoveTask(0)
                ' Removing the only task leaves Tasks as Nothing, not as an empty array.
                Assert.Null(f.Tasks)
            End Sub)
    End Sub

    <Fact>
    Public Sub Timer1_runs_an_enabled_task_in_its_minute_and_not_a_disabled_one()
        Dim f As FrmMain = StartTests.Started()
        f.Tasks = {New TaskItem With {.Name = "یک", .Type = 0, .WhenDate = Date.Now, .Enabled = True},
                   New TaskItem With {.Name = "دو", .Type = 0, .WhenDate = Date.Now, .Enabled = False},
                   New TaskItem With {.Name = "سه", .Type = 2, .WhenDate = Date.Now.AddHours(1), .Enabled = True}}
        f.LoadTasks()
        Raise(f, "Timer1_Tick")
        ' Only the first task changes status, since it is enabled and due now; the disabled task
        ' and the task an hour ahead keep their loaded status.
        Assert.Equal({"انجام شده", "انتظار", "انتظار"}, f.lsvTasks.Items.Cast(Of ListViewItem).Select(Function(r) r.SubItems(3).Text).ToArray())
        ' Empties the tasks and the list so that later use of the form finds no leftover tasks.
        f.Tasks = Nothing
        f.LoadTasks()
    End Sub

    <Fact>
    Public Sub The_password_is_verified_and_kept_only_as_a_hash()
        Dim f As FrmMain = StartTests.Started()
        f.SetPassword("Sesame-1405")
        Try
            Assert.True(f.PasswordVerification("Sesame-1405"))
            ' The check is case-sensitive, and an empty text does not match a set password.
            Assert.False(f.PasswordVerification("sesame-1405"))
            Assert.False(f.PasswordVerification(""))
            Global.PrineRa.Calendar_5.My.MySettings.Default.Save()
            ' Saving the settings writes user.config under local application data; the stored
            ' Password value must appear there, and the plain text must not.
            Dim saved = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", SearchOption.AllDirectories).Select(AddressOf File.ReadAllText)
            Assert.Contains(saved, Function(text) text.Contains(Global.PrineRa.Calendar_5.My.MySettings.Default.Password))
            Assert.DoesNotContain(saved, Function(text) text.Contains("Sesame-1405"))
        Finally
            ' The password goes back to empty even when an assertion above fails.
            f.SetPassword("")
        End Try
        ' The password option chosen but none set: the lock lets the user in.
        f.Show()
        f.M_Alert()
        f.rdbPasswordAnything.Checked = True
        ' With Allowed false, the alert button has to ask for the password again.
        f.Allowed = False
        Raise(f, "BubbleBtn_Alert_Click")
        Assert.True(f.PanelEx_PassAlert.Visible)
        Raise(f, "btnVerification_Click")
        Assert.False(f.PanelEx_PassAlert.Visible)
        ' Once let in, a password that is kept (AlertPass) asks no more.
        Global.PrineRa.Calendar_5.My.MySettings.Default.AlertPass = True
        Raise(f, "BubbleBtn_Alert_Click")
        Assert.False(f.PanelEx_PassAlert.Visible)
        ' Clearing Allowed brings the lock back even though AlertPass is set.
        f.Allowed = False
        Raise(f, "BubbleBtn_Alert_Click")
        Assert.True(f.PanelEx_PassAlert.Visible)
        f.rdbPasswordNo.Checked = True
    End Sub

End Class
