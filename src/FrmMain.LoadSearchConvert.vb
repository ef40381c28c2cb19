' Handles the main form's lifecycle, its search, conversion, wallpaper and settings controls, and
' keeps their state in My.Settings and the saved wallpaper list. On load the form sets its size,
' runs the shared setup and timer routines, and restores the date and location combos. It then
' runs the calculation handler and copies its result labels into shared fields. Closing only hides
' the form unless Windows is shutting down. The wallpaper list view holds one row per image (name,
' style, path, active flag), and SaveList runs after each change to it as well as on hide and
' close.
Imports DevComponents.DotNetBar
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices
Imports System.Math
Imports System.Management
Imports System.Xml, System.Xml.Serialization

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Event Form"
    Private Sub FrmMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Every close except a Windows shutdown is cancelled in FormClosing, so this save runs
        ' alongside the one made each time the form hides.
        Call SaveList()
    End Sub
    Private Sub FrmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any other close reason, including the title-bar button, is turned into a hide, so the
        ' form stays alive and can be shown again.
        If e.CloseReason <> CloseReason.WindowsShutDown Then
            e.Cancel = True
            Call SaveList()
            Me.Hide()
        End If
    End Sub
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'resize the form if it is needed 
        Me.Width = 506
        ' The fixed size is applied before Load_Form, so anything that routine lays out sees these
        ' dimensions.
        Me.Height = 538

        'call the form load
        Call Load_Form()
        ' The same routine runs on every Timer3 tick, so calling it here fills the display at once
        ' instead of after the first interval.
        Call Event_Timer()
        ' This turns off WinForms cross-thread checks for the whole process, so touching a control
        ' from another thread raises no InvalidOperationException.
        Control.CheckForIllegalCrossThreadCalls = False

        ' Shamsi_Day and Shamsi_Month count from 1 and the combos from 0: day 15 selects index 14.
        cmbDays.SelectedIndex = Dates.Shamsi_Day - 1
        cmbMonth.SelectedIndex = Dates.Shamsi_Month - 1

        ' The stored province and city indexes are applied before the calculation below, which
        ' runs with this selection in place.
        Cmbprovince.SelectedIndex = My.Settings.Ow_province
        Cmbcitys.SelectedIndex = My.Settings.Ow_City

        ' The click handler is called directly with an empty-string sender. The label copies that
        ' follow must stay after it, or they would take the labels' earlier text.
        BtnMohaseb_Click("", New System.EventArgs)
        Azan_S = lblAS.Text
        Azan_Z = lblAZ.Text
        Azan_M = lblAM.Text
        NimeSH_SH = lblNSH.Text
        ' The city field holds the combo's display text, not its index.
        City = Cmbcitys.Text
    End Sub
#End Region

#Region "Slid Form"
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Each tick repeats the refresh done once at load.
        Call Event_Timer()
    End Sub
#End Region

#Region "Controls"
    Private Sub BtnHadis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHadis.Click
        Call Hadis_Creator()
    End Sub
    ''' <summary>
    ''' Each keystroke reloads every event list before filtering on the event text or Day. CmbLoad
    ''' indexes 0 to 3 pick the solar, lunar, Gregorian and personal lists; any other index leaves
    ''' the grid unchanged.
    ''' Contains is case-sensitive, and an empty box matches every row.
    ''' </summary>
    Private Sub Txt_Search_day_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Search_day.TextChanged
        ' Nothing is cached between keystrokes: each call builds and loads its own Events before
        ' querying it.
        Dim load As New Events
        load.Load()

        Select Case CmbLoad.SelectedIndex
            Case 0
                ' VB's Or evaluates both Contains calls for every row, and both must be callable
                ' on each item.
                Dim query1 = From Shamsi In load.Shamsi Where Shamsi.Events.Contains(Txt_Search_day.Text) Or Shamsi.Day.Contains(Txt_Search_day.Text) Order By Shamsi.Day Select Shamsi
                ' ToList binds the grid to a fresh list, so the single grid shows whichever of the
                ' four collections the combo picks.
                dgvShamsi.DataSource = query1.ToList
                Exit Select
            Case 1
                Dim query1 = From Ghamari In load.Ghamari Where Ghamari.Events.Contains(Txt_Search_day.Text) Or Ghamari.Day.Contains(Txt_Search_day.Text) Order By Ghamari.Day Select Ghamari
                dgvShamsi.DataSource = query1.ToList
                Exit Select
            Case 2
                Dim query1 = From Miladi In load.Miladi Where Miladi.Events.Contains(Txt_Search_day.Text) Or Miladi.Day.Contains(Txt_Search_day.Text) Order By Miladi.Day Select Miladi
                dgvShamsi.DataSource = query1.ToList
                Exit Select
            Case 3
                Dim query1 = From Personal In load.Personal Where Personal.Events.Contains(Txt_Search_day.Text) Or Personal.Day.Contains(Txt_Search_day.Text) Order By Personal.Day Select Personal
                dgvShamsi.DataSource = query1.ToList
                Exit Select
        End Select

    End Sub
    ''' <summary>
    ''' Same as the day search, but it matches the event text or Month and sorts on Month.
    ''' </summary>
    Private Sub Txt_Search_Month_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Search_Month.TextChanged
        Dim load As New Events
        load.Load()

        ' VB Select Case never falls through, so this Case 0 ends at the next Case just like those
        ' with Exit Select.
        Select Case CmbLoad.SelectedIndex
            Case 0
                Dim query1 = From Shamsi In load.Shamsi Where Shamsi.Events.Contains(Txt_Search_Month.Text) Or Shamsi.Month.Contains(Txt_Search_Month.Text) Order By Shamsi.Month Select Shamsi
                dgvShamsi.DataSource = query1.ToList
            Case 1
                Dim query1 = From Ghamari In load.Ghamari Where Ghamari.Events.Contains(Txt_Search_Month.Text) Or Ghamari.Month.Contains(Txt_Search_Month.Text) Order By Ghamari.Month Select Ghamari
                dgvShamsi.DataSource = query1.ToList
                Exit Select
            Case 2
                Dim query1 = From Miladi In load.Miladi Where Miladi.Events.Contains(Txt_Search_Month.Text) Or Miladi.Month.Contains(Txt_Search_Month.Text) Order By Miladi.Month Select Miladi
                dgvShamsi.DataSource = query1.ToList
                Exit Select
            Case 3
                Dim query1 = From Personal In load.Personal Where Personal.Events.Contains(Txt_Search_Month.Text) Or Personal.Month.Contains(Txt_Search_Month.Text) Order By Personal.Month Select Personal
                dgvShamsi.DataSource = query1.ToList
                Exit Select
        End Select
    End Sub
    ''' <summary>
    ''' Same as the day search, but it matches and sorts on the event text alone.
    ''' </summary>
    Private Sub Txt_search_Event_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_search_Event.TextChanged
        Dim load As New Events
        load.Load()

        Select Case CmbLoad.SelectedIndex
            Case 0
                ' With only the event text tested, a day or month typed here matches only if it
                ' appears inside the event text.
                Dim query1 = From Shamsi In load.Shamsi Where Shamsi.Events.Contains(Txt_search_Event.Text) Order By Shamsi.Events Select Shamsi
                dgvShamsi.DataSource = query1.ToList
                Exit Select
            Case 1
                Dim query1 = From Ghamari In load.Ghamari Where Ghamari.Events.Contains(Txt_search_Event.Text) Order By Ghamari.Events Select Ghamari
                dgvShamsi.DataSource = query1.ToList
                Exit Select
            Case 2
                Dim query1 = From Miladi In load.Miladi Where Miladi.Events.Contains(Txt_search_Event.Text) Order By Miladi.Events Select Miladi
                dgvShamsi.DataSource = query1.ToList
                Exit Select
            Case 3
                Dim query1 = From Personal In load.Personal Where Personal.Events.Contains(Txt_search_Event.Text) Order By Personal.Events Select Personal
                dgvShamsi.DataSource = query1.ToList
                Exit Select
        End Select
    End Sub
#End Region

#Region "Convert|Math|..."
    Private Sub BtnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvert.Click
        ' With Resume Next, a conversion that throws skips only its own assignment, and the output
        ' box stays empty.
        On Error Resume Next
        ' The output is cleared first, so a rejected mask or a failed conversion never leaves an
        ' earlier result showing.
        txtCon_Date_O.Text = ""

        ' The Then branch is empty: only an incomplete mask does anything here, showing an error
        ' and leaving.
        If txtCon_Date_I.MaskCompleted Then
        Else
            MessageBox.Show("لطفا تاریخ را به شیوه درست درج کنید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Six source and target pairs are handled. A same-calendar pair, or a combination not
        ' listed, leaves the output empty.
        If Radio_Of_Miladi.Checked = True And Radio_To_Shamsi.Checked = True Then
            ' CDate parses the masked text with the current culture's date rules before it is
            ' handed to the converter.
            txtCon_Date_O.Text = M2S(CDate(txtCon_Date_I.Text))
        ElseIf Radio_Of_Miladi.Checked = True And Radio_To_Ghamari.Checked = True Then
            txtCon_Date_O.Text = M2G(CDate(txtCon_Date_I.Text))
        ElseIf Radio_Of_Shamsi.Checked = True And Radio_To_Miladi.Checked = True Then
            ' Long Date formats with the system's long date pattern, so the text depends on the
            ' machine's regional settings.
            txtCon_Date_O.Text = (Format(S2M(txtCon_Date_I.Text), "Long Date"))
        ElseIf Radio_Of_Shamsi.Checked = True And Radio_To_Ghamari.Checked = True Then
            txtCon_Date_O.Text = S2G(txtCon_Date_I.Text)
        ElseIf Radio_Of_GHamari.Checked = True And Radio_To_Miladi.Checked = True Then
            txtCon_Date_O.Text = G2M(txtCon_Date_I.Text)
        ElseIf Radio_Of_GHamari.Checked = True And Radio_To_Shamsi.Checked = True Then
            txtCon_Date_O.Text = G2S(txtCon_Date_I.Text)
        End If
    End Sub
    Private Sub BtnGotoClipBoard_Number_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGotoClipBoard_Number.Click
        On Error Resume Next
        ' Clipboard.SetText rejects an empty string, so that case is caught first and answered
        ' with a message.
        If TxTCon_Num2Letter_O.Text = "" Then
            MsgBox("درون کادر متن مقداری برای رفتن به حافظه وجودندارد", MsgBoxStyle.MsgBoxRight)
        Else
            ' UnicodeText keeps the converted words intact. A clipboard failure is swallowed by
            ' Resume Next.
            Clipboard.SetText(TxTCon_Num2Letter_O.Text, TextDataFormat.UnicodeText)
        End If

    End Sub
    Private Sub BtnConvertArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvertArea.Click
        Call convertArea()
    End Sub
    Private Sub BtnConvertLength_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvertLength.Click
        Call convertLength()
    End Sub
    Private Sub BtnConvertWeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvertWeight.Click
        Call convertWeight()
    End Sub
    Private Sub BtnConvertCapacity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvertCapacity.Click
        Call convertCapacity()
    End Sub
    Private Sub BtnConvertVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvertVolume.Click
        Call convertVolume()
    End Sub
    Private Sub BtnConvertTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvertTemp.Click
        ' A non-numeric entry makes the implicit text-to-number conversion throw, which jumps to
        ' the message at ErrorTrap.
        On Error GoTo ErrorTrap
        Dim tempVal As Single

        If optConvertToC.Checked = True Then
            ' Fahrenheit to Celsius: 212 gives (212 - 32) * 5 / 9 = 100, and 100 gives 68 * 5 / 9
            ' = 37.777..., shown as 37.7778.
            tempVal = (txtConvertTemp.Text - 32) * 5 / 9
        Else
            ' Celsius to Fahrenheit: 100 gives 100 * 9 / 5 + 32 = 212.
            tempVal = txtConvertTemp.Text * 9 / 5 + 32
        End If

        ' The result is Single, so the four-digit rounding shows at most single precision.
        TxtTempAnswer.Text = Round(tempVal, 4)
        ' Without this exit, a good conversion would fall through into the error message.
        Exit Sub

ErrorTrap:

        MsgBox("مقدار معتبر وارد کنید - دوباره سعی کنید یا خارج شوید", MsgBoxStyle.Critical, "خطا")

    End Sub
    Private Sub BtnConvert_Num_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvert_Num.Click
        ' Val reads the leading number and stops at the first character it can't use: "12abc"
        ' gives 12, and blank text gives 0.
        TxTCon_Num2Letter_O.Text = heji_adad(Val(Trim(txtCon_Num2Letter_I.Text)))
    End Sub
#End Region

#Region "WallPaper"
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        Dim filename As String
        Dim itmfile As ListViewItem
        ' FileName is cleared before the dialog, so after a cancel the Nothing check inside the
        ' loop skips every entry.
        dialogWallPapers.FileName = Nothing
        dialogWallPapers.ShowDialog()
        Dim file As System.IO.FileInfo

        For Each filename In dialogWallPapers.FileNames
            If dialogWallPapers.FileName <> Nothing Then
                file = New System.IO.FileInfo(filename)
                ' Row layout is name, style, full path and active flag. BtnSet reads the style
                ' from SubItems(1), the path from SubItems(2) and the flag from SubItems(3).
                itmfile = New ListViewItem(file.Name)
                ' New images default to the Stretched style.
                itmfile.SubItems.Add("Stretched")
                itmfile.SubItems.Add(filename)
                itmfile.SubItems.Add("False")
                lvWallPapers.Items.Add(itmfile)
                file = Nothing
                ' The list is saved once per added file, not once after the loop.
                Call SaveList()

            End If
        Next
    End Sub

    Private Sub BtnDeleteAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDeleteAll.Click
        Try
            ' Nothing as an Integer is 0, so this test means the list is not empty.
            If lvWallPapers.Items.Count <> Nothing Then
                If MessageBox.Show("آیا می خواهید تمام تصاویر را حذف کنید؟", "مدیریت کاغذدیواری", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, _
                MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.Yes Then
                    lvWallPapers.Items.Clear()
                    ' The preview's image, Tag and AccessibleDescription are cleared together,
                    ' because the shown image may no longer be in the list.
                    PicDesk.Image = Nothing
                    PicDesk.Tag = Nothing
                    PicDesk.AccessibleDescription = Nothing
                    Call SaveList()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' If nothing is selected, the loop ends with selected equal to Count. Items(selected) then
    ''' throws, and the empty Catch turns the click into a no-op.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        Try
            Dim selected As Integer
            ' Nothing as an Integer is 0, so the scan starts at the first row and stops at the
            ' first selected one. Any later selected rows are ignored.
            For selected = Nothing To lvWallPapers.Items.Count - 1
                If lvWallPapers.Items(selected).Selected Then Exit For
            Next selected
            If lvWallPapers.Items.Count <> Nothing Then
                ' The default button is No (Button2), so pressing Enter keeps the row.
                If MessageBox.Show("حذف؟" & vbNewLine & lvWallPapers.Items(selected).Text, "مدیریت کاغذدیواری", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, _
                 MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.Yes Then
                    lvWallPapers.Items.RemoveAt(selected)
                    PicDesk.Image = Nothing
                    PicDesk.Tag = Nothing
                    PicDesk.AccessibleDescription = Nothing
                    Call SaveList()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The flags are reset after the selection is read. With no selection, the rows and the
    ''' wallpaper stay unchanged.
    ''' </summary>
    Private Sub BtnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSet.Click
        Try
            Dim selected As Integer
            ' Only the first selected row is used, found the same way as in BtnDelete.
            For selected = Nothing To lvWallPapers.Items.Count - 1
                If lvWallPapers.Items(selected).Selected Then Exit For
            Next selected
            ' The loop runs off the end with selected equal to Count when no row is selected.
            If selected = lvWallPapers.Items.Count Then Exit Sub
            Dim row As Integer
            For row = Nothing To lvWallPapers.Items.Count - 1
                ' Every flag is cleared first, so at most one row ends up marked active.
                lvWallPapers.Items.Item(row).SubItems(3).Text = "False"
            Next row
            If lvWallPapers.Items.Count <> Nothing Then
                ' The style text is lowercased before matching, so "Stretched" from BtnAdd matches
                ' "stretched".
                Select Case lvWallPapers.Items(selected).SubItems(1).Text.ToLower
                    Case Is = "centered"
                        myWallPaper.Change(lvWallPapers.Items(selected).SubItems(2).Text, Wallpaper.WallpaperStyle.Centered)
                    Case Is = "tiled"
                        myWallPaper.Change(lvWallPapers.Items(selected).SubItems(2).Text, Wallpaper.WallpaperStyle.Tiled)
                    Case Is = "stretched"
                        myWallPaper.Change(lvWallPapers.Items(selected).SubItems(2).Text, Wallpaper.WallpaperStyle.Stretched)
                End Select
                ' The flag is set after the Select, so a row whose style matches none of the three
                ' cases is still marked True though Change was not called.
                lvWallPapers.Items.Item(selected).SubItems(3).Text = "True"
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ChkPicMEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkPicMEnable.Click
        ' The setting follows the box and is saved at once, on every click.
        If ChkPicMEnable.Checked = True Then
            My.Settings.EnabledPicM = True
            My.Settings.Save()
        Else
            My.Settings.EnabledPicM = False
            My.Settings.Save()
        End If
    End Sub
    Private Sub ChkPicMRandom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkPicMRandom.Click
        ' Same pattern as ChkPicMEnable, for the random option.
        If ChkPicMRandom.Checked = True Then
            My.Settings.EnabledRandom = True
            My.Settings.Save()
        Else
            My.Settings.EnabledRandom = False
            My.Settings.Save()
        End If

    End Sub
#End Region

#Region "Setting"
    Private Sub RadioBtn_ReduceDay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBtn_ReduceDay.CheckedChanged
        ' CheckedChanged fires on the radio being cleared as well as the one being checked. Only
        ' the checked one writes, which keeps the two flags opposite, but both save.
        If RadioBtn_ReduceDay.Checked = True Then
            My.Settings.Radio_AddDay = False
            My.Settings.Radio_ReduceDay = True
        End If
        My.Settings.Save()
    End Sub
    Private Sub RadioBtn_AddDay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBtn_AddDay.CheckedChanged
        If RadioBtn_AddDay.Checked = True Then
            My.Settings.Radio_AddDay = True
            My.Settings.Radio_ReduceDay = False
        End If
        My.Settings.Save()
    End Sub
    Private Sub TxtSetting_GH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSetting_GH.TextChanged
        ' The raw text is stored and saved on every keystroke, including partial or empty entries.
        My.Settings.Value_Day = TxtSetting_GH.Text
        My.Settings.Save()
    End Sub
    Private Sub Txt_H_InputTextChanged(ByVal sender As Object) Handles Txt_H.InputTextChanged
        ' The three labels are zeroed whenever any of the hour, minute or second values changes.
        LblS.Text = "0"
        LblM.Text = "0"
        LblH.Text = "0"
        My.Settings.Hour = Txt_H.ControlText
        My.Settings.Save()
    End Sub
    Private Sub Txt_S_InputTextChanged(ByVal sender As Object) Handles Txt_S.InputTextChanged
        LblS.Text = "0"
        LblM.Text = "0"
        LblH.Text = "0"
        ' Same handling as Txt_H, storing the seconds value.
        My.Settings.Second = Txt_S.ControlText
        My.Settings.Save()
    End Sub
    Private Sub Txt_M_InputTextChanged(ByVal sender As Object) Handles Txt_M.InputTextChanged
        LblS.Text = "0"
        LblM.Text = "0"
        LblH.Text = "0"
        ' Same handling as Txt_H, storing the minutes value.
        My.Settings.Minute = Txt_M.ControlText
        My.Settings.Save()

    End Sub
#End Region

#Region "Show WallPapers To Desk"
    Private Sub ExpandablePanel1_ExpandedChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.ExpandedChangeEventArgs) Handles ExpandablePanel1.ExpandedChanged
        ' Work is done only on expand. Collapsing leaves the thumbnails as they are.
        If e.NewExpandedValue = True Then
            ListView_thumb.Items.Clear()
            ' Both the thumbnail list and its image list are emptied, so reopening the panel
            ' rebuilds them from the current wallpaper list.
            ImageList1.Images.Clear()
            ListView_thumb.LargeImageList = ImageList1
            frmprogress = New FrmProgress
            ' The progress maximum is the number of wallpaper rows when the panel opens.
            frmprogress.Maximum = lvWallPapers.Items.Count
            Dim t1 As New System.Threading.Thread(AddressOf Start)
            ' The thread is started before ShowDialog because ShowDialog does not return until the
            ' progress form closes.
            t1.Start()
            frmprogress.ShowDialog()
        End If
    End Sub
#End Region


End Class
