' Event handlers behind the main window's tools, settings pages, navigation bar and tray icon
' menu, each of which either switches a view through an M_ routine, computes a value straight into
' a control, or saves a choice into My.Settings right away. The password handlers and the alert
' button share the Allowed flag, which opens the alert page once a password is set, removed or
' entered correctly. The date tools turn the Shamsi text of masked boxes into DateTime with S2M
' and then use standard Visual Basic date functions. Tray menu items call Me.Show before switching
' the view, because the window hides itself when first shown.
Imports System.Globalization
Imports System.Security.AccessControl
Imports System.Linq
Imports System.Management
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


#Region "Password"
    ''' <summary>
    ''' With the "any password" option, both boxes must match and then be non-empty, in that order,
    ''' so two empty boxes pass the match test and get the empty-password error on the first box. A
    ''' new or removed password sets Allowed and writes AlertPass, which the alert button reads to
    ''' decide whether to show the lock panel. If neither radio option is checked, only the mismatch
    ''' error is shown.
    ''' </summary>
    Private Sub btnSetPassword_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetPassword.Click
        If rdbPasswordAnything.Checked Then
            ' Errors from an earlier attempt are cleared only on this path.
            erpPassword.Clear()
            If txtPassword.Text = txtPasswordAgain.Text Then
                If txtPassword.Text <> "" Then
                    SetPassword(txtPassword.Text)
                    Allowed = True
                    UpdateSettingsGroup()
                    MsgBox("پسوورد انتخابی شما تایید شد . لطفاً فراموش نکنید!" & vbNewLine & "گذرواژه شما: " & txtPassword.Text, MsgBoxStyle.Information, "هشدار")
                    My.Settings.AlertPass = True
                    My.Settings.Save()
                    txtPassword.Text = ""
                    txtPasswordAgain.Text = ""
                Else
                    erpPassword.SetError(txtPassword, "لطفاً گذرواژه را وارد کنید.")
                End If
            Else
                erpPassword.SetError(txtPasswordAgain, "درست تایپ کنید پسوورد هاباید مثل هم باشند.")
            End If
        ElseIf rdbPasswordNo.Checked Then
            ' An empty string is passed to SetPassword when the password is removed.
            SetPassword("")
            Allowed = True
            UpdateSettingsGroup()
            MsgBox("پسوورد شما حذف شد!", MsgBoxStyle.Information, "هشدار")
            My.Settings.AlertPass = False
            My.Settings.Save()
            txtPassword.Text = ""
            txtPasswordAgain.Text = ""
        Else
            erpPassword.SetError(txtPasswordAgain, "درست تایپ کنید پسوورد هاباید مثل هم باشند.")
        End If
    End Sub
    ''' <summary>
    ''' Success clears the box, unlocks the alert page for the rest of the session through Allowed,
    ''' and hides the lock panel. Failure changes only the label text, so its color and visibility
    ''' stay as they were before.
    ''' </summary>
    Private Sub btnVerification_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVerification.Click
        If PasswordVerification(txtPasswordSide.Text) Then
            txtPasswordSide.Text = ""
            lblPasswordCant.Visible = True
            lblPasswordCant.ForeColor = Drawing.Color.DarkGreen
            lblPasswordCant.Text = "شما میتوانید هشدار ها را ببینید و ویرایش کنید."
            Allowed = True
            PanelEx_PassAlert.Visible = False
        Else
            lblPasswordCant.Text = "پسوورد اشتباه است."
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Read_City refills the city data for the chosen province, and the city handler below relies
    ''' on X_longitude and X_latitude matching the city list index for index.
    ''' </summary>
    Private Sub Cmbprovince_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmbprovince.SelectedIndexChanged
        Read_City(Cmbprovince)
    End Sub
    ''' <summary>
    ''' Both coordinates are read at the selected city's index. The loop writes the same pair once
    ''' for each entry in X_Name_City, so an empty list leaves the boxes unchanged. Any exception,
    ''' such as an index past the end of the arrays, is shown and then End stops the whole program.
    ''' </summary>
    Private Sub Cmbcitys_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmbcitys.SelectedIndexChanged
        Try
            For Each X_Namei As String In X_Name_City
                Txtlongitude.Text = X_longitude(Cmbcitys.SelectedIndex)
                Txtlatitude.Text = X_latitude(Cmbcitys.SelectedIndex)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            End
        End Try
    End Sub
    Private Sub BtnMohaseb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMohaseb.Click
        Calcute_Owghat()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FrmCity.Show()
    End Sub

#Region "Calcute Different"
    ''' <summary>
    ''' Computes the span between two Shamsi dates in the unit picked in CmbMCalculate, from index 0
    ''' for seconds up to 6 for years. A "?" in either box marks unfilled mask positions, so nothing
    ''' is calculated. The result is negative when the destination is earlier.
    ''' </summary>
    Private Sub Btn_Diffrent_Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Diffrent_Calculate.Click
        On Error Resume Next
        If InStr(1, MaskedTxtMabda.Text, "?") > 0 Or InStr(1, MaskedTxtMaghsad.Text, "?") > 0 Then Exit Sub
        ' Under On Error Resume Next a failing S2M leaves its variable at the default Date value,
        ' and the difference is still computed.
        Dim Mabda, Maghsad As DateTime
        Mabda = S2M(MaskedTxtMabda.Text)
        Maghsad = S2M(MaskedTxtMaghsad.Text)
        Select Case CmbMCalculate.SelectedIndex
            Case 0
                TxtCalculate_Result.Text = DateDiff(DateInterval.Second, Mabda, Maghsad)
            Case 1
                TxtCalculate_Result.Text = DateDiff(DateInterval.Minute, Mabda, Maghsad)
            Case 2
                TxtCalculate_Result.Text = DateDiff(DateInterval.Hour, Mabda, Maghsad)
            Case 3
                TxtCalculate_Result.Text = DateDiff(DateInterval.Day, Mabda, Maghsad)
            Case 4
                ' DateDiff counts calendar boundaries, not whole periods. With the default first
                ' day, WeekOfYear counts Sundays crossed, and Year from the last day of one year
                ' to the first day of the next gives 1.
                TxtCalculate_Result.Text = DateDiff(DateInterval.WeekOfYear, Mabda, Maghsad)
            Case 5
                TxtCalculate_Result.Text = DateDiff(DateInterval.Month, Mabda, Maghsad)
            Case 6
                TxtCalculate_Result.Text = DateDiff(DateInterval.Year, Mabda, Maghsad)
        End Select
    End Sub
    ''' <summary>
    ''' The typed year is used twice, as an index into AnimalNames for the caption and into
    ''' AnimalPicture for the suffix of a control named "PicAnimal" plus that value. The picture is
    ''' copied from that form control. If the lookup returns nothing, the error is skipped and the
    ''' old image stays.
    ''' </summary>
    Private Sub Btncalculation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btncalculation.Click
        On Error Resume Next
        If TxtBirdDay.Text <> "" Then TxtAnimal.Text = "سالِ " & AnimalNames(CInt(TxtBirdDay.Text))
        ImageAnimal.Image = CType(Controls("PicAnimal" & AnimalPicture(CInt(Val(TxtBirdDay.Text)))), PictureBox).Image
    End Sub
    Private Sub Btnt_WD_Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnt_WD_Calculate.Click
        On Error Resume Next
        ' The box's mask keeps its slashes in Text, so they are taken out before the compare. In
        ' Visual Basic a string compared with Nothing is equal to "", so an empty box triggers this
        ' message.
        If Trim(Replace(Txt_WD_Date.Text, "/", "")) = Nothing Then MsgBox("لطفا تاریخ را وارد نمایید", MsgBoxStyle.MsgBoxRight) : Exit Sub
        Dim G_Date As DateTime = S2M(Txt_WD_Date.Text)
        ' WeekDay with its default first day gives 1 for Sunday through 7 for Saturday, and that
        ' number indexes ShamsiWeekDayName.
        Lbl_WD_Resault.Text = ShamsiWeekDayName(WeekDay(G_Date))
    End Sub
#End Region
    ''' <summary>
    ''' Walks the System event log from the newest entry back, and stops at the first RemoteAccess
    ''' entry whose message contains "successfully established". The connection name is cut from the
    ''' message. For "... connection to Home using ...", the start is 14 characters past "connection
    ''' to", which skips the phrase and its space. Then "Home using ..." is cut before position 6 -
    ''' 2, giving "Home". Any error, and also no match, leaves the box empty, which leads to the
    ''' failure message at l.
    ''' </summary>
    Private Sub Btn_Last_Connect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Last_Connect.Click
        On Error GoTo l
        Dim LastConnect As String = "", MyConn As String
        Dim EW_Obj As New EventLog()
        EW_Obj.Log = "system"
        Dim I_E As Integer = 0
        For I_E = EW_Obj.Entries.Count - 1 To 0 Step -1
            If EW_Obj.Entries(I_E).Source = "RemoteAccess" Then
                MyConn = EW_Obj.Entries(I_E).Message
                If InStr(MyConn, "successfully established") Then
                    LastConnect = "آخرین اتصال شما به شبکه در :"
                    LastConnect = LastConnect & EW_Obj.Entries(I_E).TimeWritten
                    MyConn = Mid(MyConn, InStr(MyConn, "connection to") + 14)
                    MyConn = Strings.Left(MyConn, InStr(MyConn, "using") - 2)
                    LastConnect = LastConnect & vbCrLf & "نام کانکشن استفاده شده : " & MyConn
                    Exit For
                End If
            End If
        Next
        txt_Last_COnnect.Text = LastConnect
l:
        If txt_Last_COnnect.Text = Nothing Then MsgBox("امکان پذیز نیست", MsgBoxStyle.Critical, "PrineRa Calendar")
    End Sub
    ''' <summary>
    ''' WMI's Win32_OperatingSystem gives InstallDate as a DMTF time string, and
    ''' ManagementDateTimeConverter turns it into a local DateTime. It is shown both as is and as
    ''' Shamsi through M2S. A query or conversion error jumps to l, where an empty box triggers the
    ''' failure message.
    ''' </summary>
    Private Sub Btn_Install_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Install.Click
        On Error GoTo l
        Dim Instal As Date
        Dim osSearcher = New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        Dim os As ManagementObject
        For Each os In osSearcher.Get
            Instal = ManagementDateTimeConverter.ToDateTime(os("InstallDate"))
            TXt_TimeInstall.Text = Instal
            TXt_TimeInstall2.Text = M2S(Instal)
        Next
l:
        If TXt_TimeInstall.Text = Nothing Then MsgBox("امکان پذیز نیست", MsgBoxStyle.Critical, "PrineRa Calendar")
    End Sub
    ''' <summary>
    ''' CheckedChanged also fires when the button loses its check, so the value is saved only on the
    ''' button that became checked.
    ''' </summary>
    Private Sub RadioBtn_ShowBallon1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBtn_ShowBallon1.CheckedChanged
        If RadioBtn_ShowBallon1.Checked = True Then
            My.Settings.ShowBallon = 1
            My.Settings.Save()
        End If
    End Sub

    Private Sub RadioBtn_ShowBallon2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBtn_ShowBallon2.CheckedChanged
        If RadioBtn_ShowBallon2.Checked = True Then
            My.Settings.ShowBallon = 2
            My.Settings.Save()
        End If
    End Sub
#Region "Change Setting"
    ''' <summary>
    ''' Each item below shows one of the three settings panels, Application, Information or
    ''' Settings, and within it exactly one of that panel's groups. A new group added to a panel
    ''' needs hiding in its sibling handlers too.
    ''' </summary>
    Private Sub BtnItemShowNumDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnItemShowNumDay.Click
        Panel_Settings.Visible = False
        Panel_Information.Visible = False
        Panel_Application.Visible = True
        GroupP_ShowNumDay.Visible = True
        GroupP_WeekdayN.Visible = False
        GroupP_YearName.Visible = False
        GroupP_CodeProvince.Visible = False
    End Sub
    Private Sub BtnItemYearName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnItemYearName.Click
        Panel_Settings.Visible = False
        Panel_Information.Visible = False
        Panel_Application.Visible = True
        GroupP_ShowNumDay.Visible = False
        GroupP_WeekdayN.Visible = False
        GroupP_YearName.Visible = True
        GroupP_CodeProvince.Visible = False
    End Sub
    Private Sub BtnItemWeekDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnItemWeekDay.Click
        Panel_Settings.Visible = False
        Panel_Information.Visible = False
        Panel_Application.Visible = True
        GroupP_ShowNumDay.Visible = False
        GroupP_WeekdayN.Visible = True
        GroupP_YearName.Visible = False
        GroupP_CodeProvince.Visible = False
    End Sub
    Private Sub BtnItem_Connections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnItem_Connections.Click
        Panel_Settings.Visible = False
        Panel_Information.Visible = True
        Panel_Application.Visible = False
        GroupP_Connections.Visible = True
        GroupP_InstallWindows.Visible = False
    End Sub
    Private Sub BtnItem_TimeInstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnItem_TimeInstall.Click
        Panel_Settings.Visible = False
        Panel_Information.Visible = True
        Panel_Application.Visible = False
        GroupP_Connections.Visible = False
        GroupP_InstallWindows.Visible = True
    End Sub
    Private Sub BtnItem_SHowBallon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnItem_SHowBallon.Click
        Panel_Settings.Visible = True
        Panel_Information.Visible = False
        Panel_Application.Visible = False
        GroupP_ShowBallon.Visible = True
        GroupP_MonthCall.Visible = False
        GroupP_NotifyIcon.Visible = False
        GroupP_Startup.Visible = False
    End Sub
    Private Sub BtnItem_MonthBallon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnItem_MonthBallon.Click
        Panel_Settings.Visible = True
        Panel_Information.Visible = False
        Panel_Application.Visible = False
        GroupP_ShowBallon.Visible = False
        GroupP_NotifyIcon.Visible = False
        GroupP_MonthCall.Visible = True
        GroupP_Startup.Visible = False
    End Sub
#End Region
    Private Sub linkLbL_About_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkLbL_About.LinkClicked
        Process.Start("http://www.calendar-author.example")
    End Sub
    Private Sub ChkB_OnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB_OnTop.CheckedChanged
        ' FrmMonthCal is the default form instance, so this affects the same window the other
        ' handlers show and close.
        If ChkB_OnTop.Checked = True Then FrmMonthCal.TopMost = True Else FrmMonthCal.TopMost = False
    End Sub

    ''' <summary>
    ''' Copies the current prayer time labels and city name into shared fields, then saves both
    ''' combo indexes. They are stored as positions, so restoring them depends on the province and
    ''' city lists keeping the same order. An empty selection is saved as -1.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Azan_S = lblAS.Text
        Azan_Z = lblAZ.Text
        Azan_M = lblAM.Text
        NimeSH_SH = lblNSH.Text
        City = Cmbcitys.Text
        My.Settings.Ow_province = Cmbprovince.SelectedIndex
        My.Settings.Ow_City = Cmbcitys.SelectedIndex
        My.Settings.Save()
    End Sub
    Private Sub BubbleBtn_Calendar_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_Calendar.Click
        M_Calendar()
    End Sub
    Private Sub BubbleBtn_Search_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_Search.Click
        M_Search()
    End Sub
    Private Sub BubbleBtn_Owghat_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_Owghat.Click
        M_Owghat()
    End Sub
    Private Sub BubbleBtn_GHSetting_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_GHSetting.Click
        M_GHamariSeting()
    End Sub
    Private Sub BubbleBtn_Gadget_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_Gadget.Click
        M_Diffrent()
    End Sub
    Private Sub BubbleBtn_About_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_About.Click
        M_About()
    End Sub
    Private Sub BubbleBtn_Help_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_Help.Click
        M_Help()
    End Sub
    Private Sub BubbleBtn_Convert_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_Convert.Click
        M_Convert()
    End Sub
    Private Sub BubbleBtn_Phone_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_Phone.Click
        FrmPhoneBook.Show()
    End Sub
    Private Sub BubbleBtn_Information_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_Information.Click
        M_Information()
    End Sub

    Private Sub BubbleBtn_EditEvent_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_EditEvent.Click
        FrmEventEditor.Show()
    End Sub
    ''' <summary>
    ''' M_Alert runs first, and the lock panel is then laid over the alert page when needed.
    ''' </summary>
    Private Sub BubbleBtn_Alert_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_Alert.Click
        M_Alert()
        ' The lock panel shows while a password is asked for and not yet given.
        If (My.Settings.PasswordType = 1 Or My.Settings.AlertPass = True) And Allowed = False Then
            PanelEx_PassAlert.Visible = True
        Else
            PanelEx_PassAlert.Visible = False
        End If
    End Sub

    Private Sub BubbleBtn_PicM_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_PicM.Click
        M_WallManage()
    End Sub
    ''' <summary>
    ''' Opening the month calendar from here also sets ShowMonthCAl, the same setting the tray menu
    ''' toggle keeps.
    ''' </summary>
    Private Sub BubbleBtn_MonthCAl_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleBtn_MonthCAl.Click
        FrmMonthCal.Show()
        My.Settings.ShowMonthCAl = True
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The main window is hidden as soon as it first appears, so the program starts in the tray,
    ''' and the menu handlers below call Me.Show before switching views.
    ''' </summary>
    Private Sub FrmMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Hide()
        Opacity = 100

    End Sub
#Region "NotivyIcon"
    Private Sub نمایشپنجرهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نمایشپنجرهToolStripMenuItem.Click
        Me.Show()
        M_Calendar()

    End Sub
    ''' <summary>
    ''' SH, GH and M hold the current day's national, religious and world event texts, and each
    ''' empty one is replaced by a placeholder. In Visual Basic a string equals Nothing exactly when
    ''' it is empty. The two conditions are therefore complements, and exactly one balloon is shown:
    ''' all three lines when any text exists, or a single no-events message.
    ''' </summary>
    Private Sub نمایشرخدادوتاریخToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نمایشرخدادوتاریخToolStripMenuItem.Click
        Dim RSH, RGH, RM As String
        If SH = "" Then
            RSH = "بدون رخداد"
        Else
            RSH = SH
        End If
        If GH = "" Then
            RGH = "بدون رخداد"
        Else
            RGH = GH
        End If
        If M = "" Then
            RM = "بدون رخداد"
        Else
            RM = M
        End If
        If SH <> Nothing Or GH <> Nothing Or M <> Nothing Then _
        NotifyIcon1.ShowBalloonTip(500, LblSHDate.Text, "رخداد ملی : " & _
        RSH & vbCrLf & "رخداد مذهبی : " & RGH & vbCrLf & "رخداد جهانی : " & RM, ToolTipIcon.Info)
        If SH = Nothing And GH = Nothing And M = Nothing Then _
        NotifyIcon1.ShowBalloonTip(500, LblSHDate.Text, "هیچ رخدادی در این روز ثبت نشده", ToolTipIcon.Info)
    End Sub
    ''' <summary>
    ''' ShamsiWeekDay indexes both the weekday name table and the Zekr table, so the two must use
    ''' the same numbering.
    ''' </summary>
    Private Sub ذکرروزToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ذکرروزToolStripMenuItem.Click
        Dim Title_Z, Zekr_R As String
        Title_Z = "ذکر روز " & ShamsiWeekDayName(ShamsiWeekDay) & " صد مرتبه"
        Zekr_R = "[ " & Zekr(ShamsiWeekDay) & " ] "
        NotifyIcon1.ShowBalloonTip(500, Title_Z, Zekr_R, ToolTipIcon.Info)
    End Sub
    ''' <summary>
    ''' Items 2 through 11 each copy their own caption as Unicode text, so whatever text they show
    ''' is what gets copied.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Clipboard.SetText(ToolStripMenuItem2.Text, TextDataFormat.UnicodeText)
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Clipboard.SetText(ToolStripMenuItem3.Text, TextDataFormat.UnicodeText)
    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Clipboard.SetText(ToolStripMenuItem4.Text, TextDataFormat.UnicodeText)
    End Sub
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Clipboard.SetText(ToolStripMenuItem5.Text, TextDataFormat.UnicodeText)
    End Sub
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Clipboard.SetText(ToolStripMenuItem6.Text, TextDataFormat.UnicodeText)
    End Sub
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Clipboard.SetText(ToolStripMenuItem7.Text, TextDataFormat.UnicodeText)
    End Sub
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Clipboard.SetText(ToolStripMenuItem8.Text, TextDataFormat.UnicodeText)
    End Sub
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Clipboard.SetText(ToolStripMenuItem9.Text, TextDataFormat.UnicodeText)
    End Sub
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Clipboard.SetText(ToolStripMenuItem10.Text, TextDataFormat.UnicodeText)
    End Sub
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Clipboard.SetText(ToolStripMenuItem11.Text, TextDataFormat.UnicodeText)
    End Sub
    Private Sub مبدلToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles مبدلToolStripMenuItem.Click
        Me.Show()
        M_Convert()
    End Sub
    Private Sub مدیریتکاغذدیواریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles مدیریتکاغذدیواریToolStripMenuItem.Click
        Me.Show()
        M_WallManage()
    End Sub
    Private Sub اطلاعاتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles اطلاعاتToolStripMenuItem.Click
        Me.Show()
        M_Information()
    End Sub
    ''' <summary>
    ''' The item's Checked state decides the action, and the window and the ShowMonthCAl setting are
    ''' kept in step with it. Closing disposes the default instance, and a later Show gets a new one
    ''' through My.Forms.
    ''' </summary>
    Private Sub تقویمماهانهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تقویمماهانهToolStripMenuItem.Click
        If تقویمماهانهToolStripMenuItem.Checked = True Then
            FrmMonthCal.Close()
            تقویمماهانهToolStripMenuItem.Checked = False
            My.Settings.ShowMonthCAl = False
            My.Settings.Save()
        Else
            FrmMonthCal.Show()
            تقویمماهانهToolStripMenuItem.Checked = True
            My.Settings.ShowMonthCAl = True
            My.Settings.Save()
        End If
    End Sub
    Private Sub اوقاتشرعیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles اوقاتشرعیToolStripMenuItem.Click
        Me.Show()
        M_Owghat()
    End Sub
    Private Sub هشدارروزانهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles هشدارروزانهToolStripMenuItem.Click
        Me.Show()
        M_Alert()
    End Sub
    ''' <summary>
    ''' Opens the view through M_Diffrent, then sets the same panel and group visibility as
    ''' BtnItem_MonthBallon_Click to land on the month calendar settings.
    ''' </summary>
    Private Sub تقویمماهانهToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تقویمماهانهToolStripMenuItem1.Click
        Me.Show()
        M_Diffrent()
        Panel_Settings.Visible = True
        Panel_Information.Visible = False
        Panel_Application.Visible = False
        GroupP_ShowBallon.Visible = False
        GroupP_NotifyIcon.Visible = False
        GroupP_MonthCall.Visible = True
        GroupP_Startup.Visible = False
    End Sub
    Private Sub تنظیمماهقمریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تنظیمماهقمریToolStripMenuItem.Click
        Me.Show()
        M_GHamariSeting()
    End Sub
    Private Sub شهرهااوقاتشرعیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles شهرهااوقاتشرعیToolStripMenuItem.Click
        FrmCity.Show()
    End Sub
    Private Sub ویرایشگررخدادToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ویرایشگررخدادToolStripMenuItem.Click
        FrmEventEditor.Show()
    End Sub
    Private Sub جستجوToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles جستجوToolStripMenuItem.Click
        Me.Show()
        M_Search()
    End Sub
    Private Sub دربارهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دربارهToolStripMenuItem.Click
        Me.Show()

        M_About()
    End Sub
    Private Sub خروجToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خروجToolStripMenuItem.Click
        ' The icon is disposed before End, so it is removed from the tray. End then stops the
        ' process at once, without raising any form closing events.
        NotifyIcon1.Dispose()
        End
    End Sub
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
        M_Calendar()
    End Sub
    ''' <summary>
    ''' Each of these writes its IconDay value on every change of state, with no check of Checked.
    ''' </summary>
    Private Sub RadioBtn_Notify1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioBtn_Notify1.CheckedChanged
        My.Settings.IconDay = 0
        My.Settings.Save()
    End Sub
    Private Sub RadioBtn_Notify2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioBtn_Notify2.CheckedChanged
        My.Settings.IconDay = 1
        My.Settings.Save()
    End Sub
#End Region
End Class
