''' <summary>
''' Drives FrmMain's tool views by filling their inputs, raising their handlers by name through
''' Raise, and reading the controls they write. It covers the phone code search, the install date
''' and last connection lookups, the unit and temperature converters, and the date tools. Cases that
''' show a message run inside Answering, and its returned texts are searched.
''' </summary>
Public Class ToolsTests

    <Fact>
    Public Sub The_phone_code_search_finds_cities_by_code_name_and_province()
        Dim f As FrmMain = StartTests.Started()
        Raise(f, "ButtonItem5_Click")
        ' More than 60 rows shows that the whole list is loaded before any filter is typed.
        Assert.True(CType(f.DgvCode.DataSource, List(Of CityCode)).Count > 60)
        ' No click follows these text changes, so each new text must refilter the grid on its own;
        ' DataSource is read again after each one.
        f.Txt_CityCodes.Text = "04"
        Dim found = CType(f.DgvCode.DataSource, List(Of CityCode))
        Assert.Contains(found, Function(c) c.City = "تبریز")
        Assert.All(found, Sub(c) Assert.StartsWith("04", c.Code))
        f.Txt_CityProvince.Text = "فارس"
        Assert.Equal({"شیراز", "مرودشت", "کازرون"}, CType(f.DgvCode.DataSource, List(Of CityCode)).Select(Function(c) c.City).ToArray())
        f.Txt_CityName.Text = "مشهد"
        Assert.Equal("051", CType(f.DgvCode.DataSource, List(Of CityCode)).Single().Code)
    End Sub

    <Fact>
    Public Sub The_install_date_comes_from_the_WMI_stand_in_in_both_calendars()
        Dim f As FrmMain = StartTests.Started()
        Raise(f, "Btn_Install_Click")
        ' The expected moment is the earliest creation or last write time of the root and /etc
        ' folders.
        Dim installed As Date = {"/", "/etc"}.SelectMany(Function(d) {Directory.GetCreationTime(d), Directory.GetLastWriteTime(d)}).Min()
        ' Both sides go through CDate and ToString, so only what the text box can hold is compared
        ' and sub-second parts of the Date are ignored.
        Assert.Equal(installed.ToString(), CDate(f.TXt_TimeInstall.Text).ToString())
        Assert.Equal(M2S(installed), f.TXt_TimeInstall2.Text)
    End Sub

    <Fact>
    Public Sub The_last_connection_is_read_from_the_System_event_log()
        Dim f As FrmMain = StartTests.Started()
        ' A new folder for each run, named by a GUID without hyphens, keeps entries from earlier
        ' runs out of the log being read.
        Dim store As String = Path.Combine(Path.GetTempPath(), "eventlog-" & Guid.NewGuid().ToString("N"))
        ' Mono's EventLog reads MONO_EVENTLOG_TYPE, and local: followed by a folder keeps the logs
        ' as files there.
        Environment.SetEnvironmentVariable("MONO_EVENTLOG_TYPE", "local:" & store)
        Try
            ' CreateEventSource throws for a source that is already registered, so it is checked
            ' first.
            If Not EventLog.SourceExists("RemoteAccess") Then EventLog.CreateEventSource("RemoteAccess", "system")
            ' The entry names the connection Home, and the answer must end with that name.
            EventLog.WriteEntry("RemoteAccess", "The user PC\ali successfully established a connection to Home using the device Modem.")
            f.txt_Last_COnnect.Text = ""
            Raise(f, "Btn_Last_Connect_Click")
            Assert.Contains("آخرین اتصال شما به شبکه در", f.txt_Last_COnnect.Text)
            Assert.EndsWith("نام کانکشن استفاده شده : Home", f.txt_Last_COnnect.Text)
        Finally
            Environment.SetEnvironmentVariable("MONO_EVENTLOG_TYPE", Nothing)
            Directory.Delete(store, True)
        End Try
    End Sub

    <Theory>
    <InlineData("BtnConvertArea_Click", "txtConvertArea", "cboAreaFrom", "cboAreaTo", "TxtAnswerArea", 1, 0, "144")>
    <InlineData("BtnConvertLength_Click", "txtConvertLength", "cboLengthFrom", "cboLengthTo", "TxtAnswerLength", 3, 7, "1.6093")>
    <InlineData("BtnConvertWeight_Click", "txtConvertWeight", "cboWeightFrom", "cboWeightTo", "TxtAnswerWeight", 1, 5, "0.4536")>
    <InlineData("BtnConvertCapacity_Click", "txtConvertCapacity", "cboCapacityFrom", "cboCapacityTo", "TxtAnswerCapacity", 1, 3, "4.546")>
    <InlineData("BtnConvertVolume_Click", "txtConvertVolume", "cboVolumeFrom", "cboVolumeTo", "TxtAnswerVolume", 1, 0, "1728")>
    Public Sub Each_unit_converter_converts_one_known_unit(button As String, input As String, from As String, [to] As String, answer As String, fromIndex As Integer, toIndex As Integer, expected As String)
        Dim f As FrmMain = StartTests.Started()
        ' With 1 as input, each expected answer is the factor between the two chosen units. Member
        ' finds the controls by name, so one body serves all five converters.
        CType(Member(f, input), TextBox).Text = "1"
        CType(Member(f, from), ComboBox).SelectedIndex = fromIndex
        CType(Member(f, [to]), ComboBox).SelectedIndex = toIndex
        Raise(f, button)
        Assert.Equal(expected, CType(Member(f, answer), TextBox).Text)
    End Sub

    <Fact>
    Public Sub The_temperature_converter_converts_and_refuses_text()
        Dim f As FrmMain = StartTests.Started()
        f.optConvertToC.Checked = True
        f.txtConvertTemp.Text = "212"
        Raise(f, "BtnConvertTemp_Click")
        ' 212 degrees Fahrenheit gives (212 − 32) × 5 / 9 = 100 Celsius.
        Assert.Equal("100", f.TxtTempAnswer.Text)
        f.txtConvertTemp.Text = "گرم"
        Dim messages = Answering(DialogResult.OK, Sub() Raise(f, "BtnConvertTemp_Click"))
        Assert.Contains(messages, Function(m) m.Contains("مقدار معتبر وارد کنید"))
        Assert.Equal("100", f.TxtTempAnswer.Text)
    End Sub

    <Fact>
    Public Sub The_date_tools_convert_count_and_name()
        Dim f As FrmMain = StartTests.Started()
        f.Radio_Of_Shamsi.Checked = True
        f.Radio_To_Ghamari.Checked = True
        f.txtCon_Date_I.Text = "1403/04/17"
        Raise(f, "BtnConvert_Click")
        ' The expected text comes from S2G, so this checks how the radio choices route the input,
        ' not the conversion itself.
        Assert.Equal(S2G("1403/04/17"), f.txtCon_Date_O.Text)
        f.Radio_Of_Miladi.Checked = True
        f.Radio_To_Shamsi.Checked = True
        f.txtCon_Date_I.Text = "2024/07/07"
        Raise(f, "BtnConvert_Click")
        ' This is the first conversion turned around: Gregorian 2024/07/07 must come back as
        ' Shamsi 1403/04/17.
        Assert.Equal("1403/04/17", f.txtCon_Date_O.Text)
        ' A date that is no date leaves no answer.
        f.Radio_Of_Shamsi.Checked = True
        f.Radio_To_Miladi.Checked = True
        ' The Shamsi calendar has no month 13 and no day 40.
        f.txtCon_Date_I.Text = "1403/13/40"
        Raise(f, "BtnConvert_Click")
        Assert.Equal("", f.txtCon_Date_O.Text)

        f.txtCon_Num2Letter_I.Text = "2050"
        Raise(f, "BtnConvert_Num_Click")
        Assert.Equal("دو هزار و پنجاه", f.TxTCon_Num2Letter_O.Text)
        Raise(f, "BtnGotoClipBoard_Number_Click")
        Assert.Equal("دو هزار و پنجاه", Clipboard.GetText())

        f.MaskedTxtMabda.Text = "1403/01/01"
        f.MaskedTxtMaghsad.Text = "1404/01/01"
        f.CmbMCalculate.SelectedIndex = 3
        Raise(f, "Btn_Diffrent_Calculate_Click")
        ' 1403 is a Shamsi leap year, so from its first day to the first day of 1404 is 366 days.
        Assert.Equal("366", f.TxtCalculate_Result.Text)

        f.TxtBirdDay.Text = "1403"
        Raise(f, "Btncalculation_Click")
        Assert.Equal("سالِ نهنگ", f.TxtAnimal.Text)
        ' Assert.Same requires the shown image to be the same object that PicAnimal5 holds, not
        ' just an equal picture.
        Assert.Same(f.PicAnimal5.Image, f.ImageAnimal.Image)

        f.Txt_WD_Date.Text = "1403/01/01"
        Raise(f, "Btnt_WD_Calculate_Click")
        ' 1403/01/01 is a Wednesday.
        Assert.Equal("چهارشنبه", f.Lbl_WD_Resault.Text)
        f.Txt_WD_Date.Text = ""
        Assert.Contains(Answering(DialogResult.OK, Sub() Raise(f, "Btnt_WD_Calculate_Click")), Function(m) m.Contains("لطفا تاریخ را وارد نمایید"))
    End Sub

End Class
