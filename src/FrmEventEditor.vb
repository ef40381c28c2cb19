''' <summary>
''' A form for editing calendar event records in one of four lists, chosen by CmbLoad index 0 to 3.
''' Choosing a list fills cmbMonth with twelve month names, loads a fresh Events object, and copies
''' that list's records into per-field lists on XML. Those lists are then copied into StList rows
''' with fixed columns: day, month, event, holiday, date, picture. Selecting a row copies its
''' columns into the edit controls, and the picture, holiday and month controls then adjust those
''' values. BtnOK reloads Events, overwrites the record whose index equals the focused row's index,
''' and saves, so row order must match record order.
''' </summary>
Public Class FrmEventEditor
    ''' <summary>
    ''' Every case follows the same steps: month names, Load, clear and refill the field lists, set
    ''' the holiday controls, rebuild StList. The loop bounds fix the record count per list: 0 To
    ''' 365 reads 366 records for cases 0, 2 and 3, and 0 To 359 reads 360 for case 1.
    ''' </summary>
    Private Sub CmbLoad_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbLoad.SelectedIndexChanged
        Select Case CmbLoad.SelectedIndex
            Case 0
                'بارگزاری رویدادهای شمسی
                cmbMonth.Items.Clear()
                cmbMonth.Items.Add("فروردین")
                cmbMonth.Items.Add("اردیبهشت")
                cmbMonth.Items.Add("خرداد")
                cmbMonth.Items.Add("تیر")
                cmbMonth.Items.Add("مرداد")
                cmbMonth.Items.Add("شهریور")
                cmbMonth.Items.Add("مهر")
                cmbMonth.Items.Add("آبان")
                cmbMonth.Items.Add("آذر")
                cmbMonth.Items.Add("دی")
                cmbMonth.Items.Add("بهمن")
                cmbMonth.Items.Add("اسفند")
                ' Each selection builds and loads a new Events object instead of reusing one. The
                ' read loop runs outside the Try, so the loaded Shamsi data must hold at least 366
                ' entries, or the index error is not caught here.
                Dim AddEvent As New Events
                AddEvent.Load()
                ' All six lists are cleared before refilling, so choosing the same list again does
                ' not append duplicates. It also keeps the six lists the same length, which the
                ' StList loop below relies on when it indexes them in parallel.
                XML.SH_XDay.Clear()
                XML.SH_XMonth.Clear()
                XML.SH_XEvent.Clear()
                XML.SH_XHoliday.Clear()
                XML.SH_XDate.Clear()
                XML.SH_XPicture.Clear()
                Dim i As Integer
                For i = 0 To 365
                    XML.SH_XDay.Add(AddEvent.Shamsi(i).Day)
                    XML.SH_XMonth.Add(AddEvent.Shamsi(i).Month)
                    XML.SH_XEvent.Add(AddEvent.Shamsi(i).Events)
                    XML.SH_XHoliday.Add(AddEvent.Shamsi(i).Holiday)
                    XML.SH_XDate.Add(AddEvent.Shamsi(i).Dates)
                    XML.SH_XPicture.Add(AddEvent.Shamsi(i).PicturePath)
                Next
                ' The holiday label, text box and check box are re-enabled here, because choosing
                ' the case 2 list disables them.
                Lbl_5.Enabled = True
                TxtHoliday.Enabled = True
                ChkHoliday.Enabled = True
                Try
                    StList.Items.Clear()
                    ' After each Add, Items.Count - 1 is the index of the row just added, which is
                    ' also the position of item within SH_XDay. For example, the third day value
                    ' becomes row 2 and takes SH_XMonth(2), SH_XEvent(2) and so on. The subitem
                    ' order (1 month, 2 event, 3 holiday, 4 date, 5 picture) is the one
                    ' StList_SelectedIndexChanged reads back.
                    For Each item As String In XML.SH_XDay
                        StList.Items.Add(item)
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.SH_XMonth(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.SH_XEvent(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.SH_XHoliday(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.SH_XDate(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.SH_XPicture(StList.Items.Count - 1))
                    Next
                Catch ex As Exception
                    ' Any error while filling the list shows its message, and End then terminates
                    ' the whole application rather than just this form.
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    End
                End Try
            Case 1
                'بارگذاری رویدادهای قمری
                cmbMonth.Items.Clear()
                cmbMonth.Items.Add("محرم")
                cmbMonth.Items.Add("صفر")
                cmbMonth.Items.Add("ربيع الاول")
                cmbMonth.Items.Add("ربيع الثاني")
                cmbMonth.Items.Add("جمادي الاول")
                cmbMonth.Items.Add("جمادي الثاني")
                cmbMonth.Items.Add("رجب")
                cmbMonth.Items.Add("شعبان")
                cmbMonth.Items.Add("رمضان")
                cmbMonth.Items.Add("شوال")
                cmbMonth.Items.Add("ذيقعده")
                cmbMonth.Items.Add("ذيحجه")

                Dim AddEvent As New Events
                AddEvent.Load()
                ' Same clear-then-refill pattern as case 0, using the GH_ lists. Only 360 records
                ' are read here, so StList gets 360 rows for this list.
                XML.GH_XDay.Clear()
                XML.GH_XMonth.Clear()
                XML.GH_XEvent.Clear()
                XML.GH_XHoliday.Clear()
                XML.GH_XDate.Clear()
                XML.GH_XPicture.Clear()
                Dim i As Integer
                For i = 0 To 359
                    XML.GH_XDay.Add(AddEvent.Ghamari(i).Day)
                    XML.GH_XMonth.Add(AddEvent.Ghamari(i).Month)
                    XML.GH_XEvent.Add(AddEvent.Ghamari(i).Events)
                    XML.GH_XHoliday.Add(AddEvent.Ghamari(i).Holiday)
                    XML.GH_XDate.Add(AddEvent.Ghamari(i).Dates)
                    XML.GH_XPicture.Add(AddEvent.Ghamari(i).PicturePath)
                Next
                Lbl_5.Enabled = True
                TxtHoliday.Enabled = True
                ChkHoliday.Enabled = True
                Try
                    StList.Items.Clear()
                    For Each item As String In XML.GH_XDay
                        StList.Items.Add(item)
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.GH_XMonth(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.GH_XEvent(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.GH_XHoliday(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.GH_XDate(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.GH_XPicture(StList.Items.Count - 1))
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    End
                End Try
            Case 2
                'بارگذاری رویدادهای میلادی
                cmbMonth.Items.Clear()
                cmbMonth.Items.Add("ژانویه")
                cmbMonth.Items.Add("فوریه")
                cmbMonth.Items.Add("مارس")
                cmbMonth.Items.Add("آوریل")
                cmbMonth.Items.Add("می")
                cmbMonth.Items.Add("ژوئن")
                cmbMonth.Items.Add("جولای")
                cmbMonth.Items.Add("اوت")
                cmbMonth.Items.Add("سپتامبر")
                cmbMonth.Items.Add("اُکتبر")
                cmbMonth.Items.Add("نوامبر")
                cmbMonth.Items.Add("دسامبر")
                Dim AddEvent As New Events
                AddEvent.Load()
                ' Only five lists are cleared and filled here: this list carries no holiday field,
                ' and M_XHoliday is not touched.
                XML.M_XDay.Clear()
                XML.M_XMonth.Clear()
                XML.M_XEvent.Clear()
                XML.M_XDate.Clear()
                XML.M_XPicture.Clear()
                Dim i As Integer
                For i = 0 To 365
                    XML.M_XDay.Add(AddEvent.Miladi(i).Day)
                    XML.M_XMonth.Add(AddEvent.Miladi(i).Month)
                    XML.M_XEvent.Add(AddEvent.Miladi(i).Events)
                    XML.M_XDate.Add(AddEvent.Miladi(i).Dates)
                    XML.M_XPicture.Add(AddEvent.Miladi(i).PicturePath)
                Next
                ' Holiday controls are disabled for this list. BtnOK checks TxtHoliday only while
                ' it is enabled, so an empty holiday does not block saving here.
                Lbl_5.Enabled = False
                TxtHoliday.Enabled = False
                ChkHoliday.Enabled = False
                Try
                    StList.Items.Clear()
                    For Each item As String In XML.M_XDay
                        StList.Items.Add(item)
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.M_XMonth(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.M_XEvent(StList.Items.Count - 1))
                        ' An empty placeholder fills column 3, so date and picture stay at columns
                        ' 4 and 5, the same positions as in the other lists.
                        StList.Items(StList.Items.Count - 1).SubItems.Add("")
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.M_XDate(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.M_XPicture(StList.Items.Count - 1))
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    End
                End Try
            ' Case 3 shows the same twelve month names as case 0 but reads the Personal records
            ' and fills the P_ lists. Its holiday controls are enabled as for cases 0 and 1.
            Case 3
                cmbMonth.Items.Clear()
                cmbMonth.Items.Add("فروردین")
                cmbMonth.Items.Add("اردیبهشت")
                cmbMonth.Items.Add("خرداد")
                cmbMonth.Items.Add("تیر")
                cmbMonth.Items.Add("مرداد")
                cmbMonth.Items.Add("شهریور")
                cmbMonth.Items.Add("مهر")
                cmbMonth.Items.Add("آبان")
                cmbMonth.Items.Add("آذر")
                cmbMonth.Items.Add("دی")
                cmbMonth.Items.Add("بهمن")
                cmbMonth.Items.Add("اسفند")
                Dim AddEvent As New Events
                AddEvent.Load()
                XML.P_XDay.Clear()
                XML.P_XMonth.Clear()
                XML.P_XEvent.Clear()
                XML.P_XHoliday.Clear()
                XML.P_XDate.Clear()
                XML.P_XPicture.Clear()
                Dim i As Integer
                For i = 0 To 365
                    XML.P_XDay.Add(AddEvent.Personal(i).Day)
                    XML.P_XMonth.Add(AddEvent.Personal(i).Month)
                    XML.P_XEvent.Add(AddEvent.Personal(i).Events)
                    XML.P_XHoliday.Add(AddEvent.Personal(i).Holiday)
                    XML.P_XDate.Add(AddEvent.Personal(i).Dates)
                    XML.P_XPicture.Add(AddEvent.Personal(i).PicturePath)
                Next
                Lbl_5.Enabled = True
                TxtHoliday.Enabled = True
                ChkHoliday.Enabled = True
                Try
                    StList.Items.Clear()
                    For Each item As String In XML.P_XDay
                        StList.Items.Add(item)
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.P_XMonth(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.P_XEvent(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.P_XHoliday(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.P_XDate(StList.Items.Count - 1))
                        StList.Items(StList.Items.Count - 1).SubItems.Add(XML.P_XPicture(StList.Items.Count - 1))
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    End
                End Try
        End Select
    End Sub
    ''' <summary>
    ''' Copies the selected row's columns into the edit controls, choosing the column set by the
    ''' list currently selected in CmbLoad. The day text is converted to a number and reduced by one
    ''' to get the combo index, so day "5" selects cmbDays index 4.
    ''' </summary>
    Private Sub StList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StList.SelectedIndexChanged
        Select Case CmbLoad.SelectedIndex
            Case 0, 1, 3
                ' With On Error Resume Next, a failing line is skipped and the next one still
                ' runs. That includes the case where nothing is selected and SelectedIndices(0)
                ' fails, so the controls may keep their earlier values.
                On Error Resume Next
                cmbDays.SelectedIndex = StList.Items.Item(StList.SelectedIndices(0)).Text - 1
                TxtMonth.Text = StList.Items.Item(StList.SelectedIndices(0)).SubItems.Item(1).Text
                TxtEvent.Text = StList.Items.Item(StList.SelectedIndices(0)).SubItems.Item(2).Text
                TxtHoliday.Text = StList.Items.Item(StList.SelectedIndices(0)).SubItems.Item(3).Text
                ' The "True"/"False" text is converted to Boolean. If the check state changes,
                ' ChkHoliday_CheckedChanged runs and writes "True" or "False" back into
                ' TxtHoliday.
                ChkHoliday.Checked = TxtHoliday.Text
                TxtDate.Text = StList.Items.Item(StList.SelectedIndices(0)).SubItems.Item(4).Text
                TxtImage.Text = StList.Items.Item(StList.SelectedIndices(0)).SubItems.Item(5).Text
                ' Stored picture paths are relative and are appended to the startup folder:
                ' "\Images\a.png" becomes StartupPath & "\Images\a.png". If the file cannot be
                ' loaded, the error is skipped and the previous preview stays.
                PicEvent.Image = Image.FromFile(Application.StartupPath & TxtImage.Text)
            ' The holiday text box and check box are not touched, since column 3 is only the empty
            ' placeholder for this list.
            Case 2
                On Error Resume Next
                cmbDays.SelectedIndex = StList.Items.Item(StList.SelectedIndices(0)).Text - 1
                TxtMonth.Text = StList.Items.Item(StList.SelectedIndices(0)).SubItems.Item(1).Text
                TxtEvent.Text = StList.Items.Item(StList.SelectedIndices(0)).SubItems.Item(2).Text
                TxtDate.Text = StList.Items.Item(StList.SelectedIndices(0)).SubItems.Item(4).Text
                TxtImage.Text = StList.Items.Item(StList.SelectedIndices(0)).SubItems.Item(5).Text
                PicEvent.Image = Image.FromFile(Application.StartupPath & TxtImage.Text)

        End Select
    End Sub
    ''' <summary>
    ''' Accepts only a picture of exactly 48 by 48 pixels. Only the file name is kept, prefixed with
    ''' "\Images\", so later loads look for it under the startup folder's Images directory. This
    ''' method does not copy the file there.
    ''' </summary>
    Private Sub BtnPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPicture.Click
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        If OpenFileDialog1.FileName <> "" Then
            Dim b As Bitmap = Image.FromFile(OpenFileDialog1.FileName)
            If b.Width = 48 And b.Height = 48 Then
                TxtImage.Text = "\Images\" & System.IO.Path.GetFileName(OpenFileDialog1.FileName)
                PicEvent.Image = b
            Else
                MsgBox("اندازه تصویر برابر 48 در 48 نیست!" & vbNewLine & "اندازه تصویر :" & vbNewLine & b.Width & " x " & b.Height, MsgBoxStyle.Exclamation, "Error")
                ' A rejected bitmap is disposed here. An accepted one is kept as PicEvent's image.
                b.Dispose()
                Exit Sub
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only the path text is set. PicEvent keeps showing the previous picture until a row is
    ''' selected again.
    ''' </summary>
    Private Sub BtnNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNone.Click
        TxtImage.Text = "\images\Unknown.jpg"
    End Sub
    ''' <summary>
    ''' Keeps TxtHoliday as the text "True" or "False". That is the form BtnOK writes into the
    ''' record and the form row selection converts back into the check state.
    ''' </summary>
    Private Sub ChkHoliday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkHoliday.CheckedChanged
        If ChkHoliday.Checked Then
            TxtHoliday.Text = "True"
        Else
            TxtHoliday.Text = "False"
        End If
    End Sub
    ''' <summary>
    ''' The saved Month is the displayed month name. TxtMonth can also be set from a selected row's
    ''' month column.
    ''' </summary>
    Private Sub cmbMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMonth.SelectedIndexChanged
        TxtMonth.Text = cmbMonth.Text
    End Sub
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        ' If nothing is loaded, the "load an event list" message wins over the generic one. The
        ' event text is not checked and may be saved empty; the holiday only where the list has one.
        ' The entry saved is the focused row's, so one must be focused.
        If StList.FocusedItem Is Nothing Or cmbDays.SelectedIndex < 0 Or TxtMonth.Text = Nothing Or (TxtHoliday.Enabled And TxtHoliday.Text = Nothing) Or TxtDate.Text = Nothing Or TxtImage.Text = Nothing Then
            If CmbLoad.SelectedIndex < 0 Then
                MsgBox("یکی از رخداد ها را بارگزاری کنید!", MsgBoxStyle.Exclamation, "Error")
                Exit Sub
            End If
            MsgBox("لطفا فیلد ها را پر کنید!", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        ' The confirmation defaults to its second button, No, so pressing Enter cancels the save.
        If MessageBox.Show("آیا میخواهید تغییرات را ثبت کنید؟", "ویرایشگر رخداد", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.Yes Then
            ' The target list is taken from CmbLoad's current selection. That should be the list
            ' StList was filled from, or the focused row's index would point into a different
            ' list.
            Select Case CmbLoad.SelectedIndex
                Case 0
                    ' A freshly loaded Events object has just one record overwritten before Save,
                    ' so all other records keep their stored values. StList and the XML lists are
                    ' not refreshed, so the row still shows its old values until the list is
                    ' loaded again.
                    Dim XEvent As New Events
                    XEvent.Load()
                    ' cmbDays.Text is stored as the day, the reverse of the "text minus one"
                    ' mapping used on row selection.
                    XEvent.Shamsi(StList.FocusedItem.Index).Day = cmbDays.Text
                    XEvent.Shamsi(StList.FocusedItem.Index).Month = TxtMonth.Text
                    XEvent.Shamsi(StList.FocusedItem.Index).Events = TxtEvent.Text
                    XEvent.Shamsi(StList.FocusedItem.Index).Holiday = TxtHoliday.Text
                    XEvent.Shamsi(StList.FocusedItem.Index).Dates = TxtDate.Text
                    XEvent.Shamsi(StList.FocusedItem.Index).PicturePath = TxtImage.Text
                    XEvent.Save()
                Case 2
                    Dim XEvent As New Events
                    XEvent.Load()
                    ' This list has no Holiday field to write, matching the disabled holiday
                    ' controls for case 2.
                    XEvent.Miladi(StList.FocusedItem.Index).Day = cmbDays.Text
                    XEvent.Miladi(StList.FocusedItem.Index).Month = TxtMonth.Text
                    XEvent.Miladi(StList.FocusedItem.Index).Events = TxtEvent.Text
                    XEvent.Miladi(StList.FocusedItem.Index).Dates = TxtDate.Text
                    XEvent.Miladi(StList.FocusedItem.Index).PicturePath = TxtImage.Text
                    XEvent.Save()
                Case 1
                    Dim XEvent As New Events
                    XEvent.Load()
                    ' The focused row's index is valid here only up to 359, matching the 360 rows
                    ' loaded for this list.
                    XEvent.Ghamari(StList.FocusedItem.Index).Day = cmbDays.Text
                    XEvent.Ghamari(StList.FocusedItem.Index).Month = TxtMonth.Text
                    XEvent.Ghamari(StList.FocusedItem.Index).Events = TxtEvent.Text
                    XEvent.Ghamari(StList.FocusedItem.Index).Holiday = TxtHoliday.Text
                    XEvent.Ghamari(StList.FocusedItem.Index).Dates = TxtDate.Text
                    XEvent.Ghamari(StList.FocusedItem.Index).PicturePath = TxtImage.Text
                    XEvent.Save()
                Case 3
                    Dim XEvent As New Events
                    XEvent.Load()
                    ' Same overwrite-one-record-and-save sequence as case 0, applied to the
                    ' Personal records.
                    XEvent.Personal(StList.FocusedItem.Index).Day = cmbDays.Text
                    XEvent.Personal(StList.FocusedItem.Index).Month = TxtMonth.Text
                    XEvent.Personal(StList.FocusedItem.Index).Events = TxtEvent.Text
                    XEvent.Personal(StList.FocusedItem.Index).Holiday = TxtHoliday.Text
                    XEvent.Personal(StList.FocusedItem.Index).Dates = TxtDate.Text
                    XEvent.Personal(StList.FocusedItem.Index).PicturePath = TxtImage.Text
                    XEvent.Save()
            End Select
        End If
    End Sub
End Class
