''' <summary>
''' Drives the main form's three event search boxes and the event editor over the four event lists,
''' chosen by CmbLoad index 0 to 3. The search test types into each box and reads the rows bound to
''' the grid's DataSource. The editor test focuses a row, edits its text, confirms BtnOK_Click
''' through Answering, then reloads the XML files. Nested KeepFile calls wrap all four list files,
''' so every edit is undone.
''' </summary>
Public Class EditorTests

    <Fact>
    Public Sub The_three_searches_find_known_events_and_an_empty_box_lists_all()
        Dim f As FrmMain = StartTests.Started()
        ' Row counts per list are 366, except 360 at index 1. known holds one event per list; for
        ' the last list it is Nothing, and only the reset is checked there.
        Dim counts = {366, 360, 366, 366}
        Dim known = {"آغاز نوروز", "عاشورای حسینی", "روز جهانی زن", Nothing}
        For list As Integer = 0 To 3
            f.CmbLoad.SelectedIndex = list
            For Each box As TextBox In {f.Txt_Search_day, f.Txt_Search_Month, f.Txt_search_Event}
                If known(list) IsNot Nothing Then
                    box.Text = known(list)
                    Dim rows = CType(f.dgvShamsi.DataSource, IList).Cast(Of Object).ToArray()
                    Assert.NotEmpty(rows)
                    ' CallByName reads each row's Events property by name; every row returned must
                    ' contain the searched text.
                    Assert.All(rows, Sub(r) Assert.Contains(known(list), CStr(CallByName(r, "Events", CallType.Get))))
                End If
                ' Setting "-" first makes the change to "" a real TextChanged, even when the box
                ' was already empty; an empty box must list every row again.
                box.Text = "-"
                box.Text = ""
                Assert.Equal(counts(list), CType(f.dgvShamsi.DataSource, IList).Count)
            Next
        Next
        f.CmbLoad.SelectedIndex = 0
        f.Txt_Search_Month.Text = "اسفند"
        Assert.Equal(30, CType(f.dgvShamsi.DataSource, IList).Count)
        f.Txt_Search_day.Text = "31"
        ' The day search for 31 returns 6 rows, one for each 31-day month, not the 0 rows Esfand
        ' would have. The month filter is therefore replaced, not narrowed.
        Assert.Equal(6, CType(f.dgvShamsi.DataSource, IList).Count)
    End Sub

    <Fact>
    Public Sub The_event_editor_changes_an_entry_of_each_list()
        Dim files = {"shamsi.xml", "ghamari.xml", "miladi.xml", "personal.xml"}
        KeepFile(files(0), Sub() KeepFile(files(1), Sub() KeepFile(files(2), Sub() KeepFile(files(3),
            Sub()
                Dim editor As New FrmEventEditor
                editor.Show()
                Try
                    For Each list As Integer In {2, 0, 1, 3}
                        editor.CmbLoad.SelectedIndex = list
                        Assert.Equal(If(list = 1, 360, 366), editor.StList.Items.Count)
                        ' Selecting and focusing row 40 fills cmbDays and the fields, and the save
                        ' writes to that row, the one reloaded below.
                        editor.StList.Items(40).Selected = True
                        editor.StList.Items(40).Focused = True
                        Assert.Equal(editor.StList.Items(40).Text, editor.cmbDays.Text)
                        editor.TxtEvent.Text = "رخداد آزمایشی " & list
                        ' Answering replies Yes to the confirmation BtnOK_Click shows, so the
                        ' change is saved.
                        Answering(DialogResult.Yes, Sub() Raise(editor, "BtnOK_Click"))
                    Next
                    Dim saved As New Events
                    saved.Load()
                    Assert.Equal("رخداد آزمایشی 0", saved.Shamsi(40).Events)
                    Assert.Equal("رخداد آزمایشی 1", saved.Ghamari(40).Events)
                    Assert.Equal("رخداد آزمایشی 2", saved.Miladi(40).Events)
                    Assert.Equal("رخداد آزمایشی 3", saved.Personal(40).Events)
                    ' Row 40 of the solar list is day 10 of the second month: 31 + 10 = 41st day.
                    Assert.Equal("10", saved.Shamsi(40).Day)

                    editor.TxtDate.Text = ""
                    Dim messages = Answering(DialogResult.OK, Sub() Raise(editor, "BtnOK_Click"))
                    Assert.Contains(messages, Function(m) m.Contains("لطفا فیلد ها را پر کنید"))
                    ' Fields filled by hand with no row focused: there is no entry to change.
                    editor.CmbLoad.SelectedIndex = 0
                    editor.TxtDate.Text = "1"
                    ' Switching lists leaves no focused row, so the save is refused even with the
                    ' date filled.
                    Assert.Null(editor.StList.FocusedItem)
                    messages = Answering(DialogResult.Yes, Sub() Raise(editor, "BtnOK_Click"))
                    Assert.Contains(messages, Function(m) m.Contains("لطفا فیلد ها را پر کنید"))
                Finally
                    editor.Close()
                End Try
            End Sub))))
    End Sub

End Class
