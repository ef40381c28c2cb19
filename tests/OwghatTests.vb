''' <summary>
''' Checks the prayer-time code against known Tehran times and the main form's outputs. Pass runs
''' the sun-position step twice at a given zenith angle, the second time at the hour the first
''' found. Near allows four minutes either way. Main is the application's default FrmMain, whose
''' boxes Calcute_Owghat and Read_City read and write. Tests therefore set its controls first, read
''' the result labels after, and reset what they change, because later tests share the form and
''' settings.
''' </summary>
Public Class OwghatTests

    Friend Shared ReadOnly Property Main As FrmMain
        Get
            Return Global.PrineRa.Calendar_5.My.MyProject.Forms.FrmMain
        End Get
    End Property

    ''' <summary>The hour of the sun at the zenith angle, by Calcute_Owghat's two passes (sign -1 morning, +1 evening).</summary>
    Private Shared Function Pass(month As Integer, day As Integer, start As Double, zenith As Double, sign As Integer, lat As Double, lon As Double) As String
        ' The first pass starts from a rough hour near the event; the second uses that result as
        ' its starting hour.
        Dim hour As Double = start
        For i As Integer = 1 To 2
            OwghatSharee.Sun(month, day, hour, lon)
            ' The zenith term is added for evening (+1), subtracted for morning (-1) and dropped
            ' at noon (0).
            hour = OwghatSharee.Round(OwghatSharee.Array_Return(0) + sign * OwghatSharee.loc2hor(zenith, OwghatSharee.Array_Return(1), lat), 24)
        Next
        Return Format(OwghatSharee.Hms(hour), "HH:mm:ss")
    End Function

    Private Shared Sub Near(expected As String, actual As String)
        ' The absolute difference in minutes must lie from 0 to 4; parsing as TimeSpan compares
        ' HH:mm and HH:mm:ss alike.
        Assert.InRange(Math.Abs((TimeSpan.Parse(actual) - TimeSpan.Parse(expected)).TotalMinutes), 0, 4)
    End Sub

    <Fact>
    Public Sub Tehran_times_of_the_first_of_Farvardin_match_the_official_ones()
        ' Official Tehran times of 1 Farvardin: dawn 04:45 (the official dawn is at 17.7 degrees, the code's at
        ' 18), sunrise 06:08, noon 12:12, sunset 18:16, maghrib 18:34.
        Near("04:45", Pass(1, 1, 4, 108, -1, 35.69, 51.39))
        ' 90.833 degrees is the usual sunrise and sunset zenith; zenith 0 with sign 0 gives solar
        ' noon.
        Near("06:08", Pass(1, 1, 6, 90.833, -1, 35.69, 51.39))
        Near("12:12", Pass(1, 1, 12, 0, 0, 35.69, 51.39))
        Near("18:16", Pass(1, 1, 18, 90.833, 1, 35.69, 51.39))
        Near("18:34", Pass(1, 1, 18, 94.3, 1, 35.69, 51.39))
    End Sub

    <Fact>
    Public Sub Noon_moves_with_the_longitude_in_Calcute_Owghat()
        Dim f As FrmMain = Main
        ' Month index 3 and day index 9 are fixed so the expected noon near 12:10 does not depend
        ' on today's date.
        f.cmbMonth.SelectedIndex = 3
        f.cmbDays.SelectedIndex = 9
        f.Chk1Clock.Checked = False
        f.Txtlatitude.Text = "35.69"
        f.Txtlongitude.Text = "51.39"
        ' Each box stands beside its own label: latitude (عرض) and longitude (طول).
        Assert.Equal(f.Txtlatitude.Top, f.lbl_Owghta_AJ.Top)
        Assert.Equal(f.Txtlongitude.Top, f.lbl_Owghta_TJ.Top)
        Calcute_Owghat()
        Dim tehran As TimeSpan = TimeSpan.Parse(f.lblAZ.Text)
        Near("12:10", f.lblAZ.Text)
        f.Txtlongitude.Text = "59.61"
        Calcute_Owghat()
        ' Moving east by 59.61 - 51.39 = 8.22 degrees, at 4 minutes per degree, brings noon about
        ' 32.9 minutes earlier, within the range 32.4 to 33.4.
        Assert.InRange((tehran - TimeSpan.Parse(f.lblAZ.Text)).TotalMinutes, 32.4, 33.4)
        Assert.True(TimeSpan.Parse(f.lblAS.Text) < TimeSpan.Parse(f.lblTKh.Text))
        Assert.True(TimeSpan.Parse(f.lblGhKh.Text) < TimeSpan.Parse(f.lblAM.Text))
        ' Month index 9: day index 14 takes the offset of the days after it.
        f.cmbMonth.SelectedIndex = 9
        ' With Chk1Clock off and then on, day index 14 must come within four minutes of index 15.
        For Each clock As Boolean In {False, True}
            f.Chk1Clock.Checked = clock
            f.cmbDays.SelectedIndex = 15
            Calcute_Owghat()
            Dim next_day As String = f.lblTKh.Text
            f.cmbDays.SelectedIndex = 14
            Calcute_Owghat()
            Near(next_day, f.lblTKh.Text)
        Next
        ' Reset so later tests on the shared form start with Chk1Clock off.
        f.Chk1Clock.Checked = False
    End Sub

    <Fact>
    Public Sub Read_City_lists_a_provinces_cities_in_order()
        Dim f As FrmMain = Main
        f.Cmbprovince.SelectedIndex = 7
        Read_City(f.Cmbprovince)
        ' Cities come back in file order in both the combo and X_Name_City, with coordinates at
        ' the same index in X_longitude and X_latitude.
        Assert.Equal({"تهران", "ورامین", "شهریار"}, f.Cmbcitys.Items.Cast(Of String).ToArray())
        Assert.Equal({"تهران", "ورامین", "شهریار"}, X_Name_City.ToArray())
        Assert.Equal("51.39", X_longitude(0))
        Assert.Equal("35.32", X_latitude(1))
        f.Cmbprovince.SelectedIndex = 32
        Read_City(f.Cmbprovince)
        Assert.Equal("نجف", X_Name_City(0))
        f.Cmbprovince.SelectedIndex = 31
        Read_City(f.Cmbprovince)
        ' A province with no cities leaves X_Name_City empty, so each call clears the lists and
        ' does not append to them.
        Assert.Empty(X_Name_City)
    End Sub

    <Fact>
    Public Sub BtnSave_keeps_the_city_and_its_azan_time_opens_FrmPlayAzan()
        Dim f As FrmMain = StartTests.Started()
        f.Cmbprovince.SelectedIndex = 7
        f.Cmbcitys.SelectedIndex = 1
        ' Choosing a city fills the coordinate boxes from that city's entry.
        Assert.Equal("51.65", f.Txtlongitude.Text)
        Raise(f, "BtnMohaseb_Click")
        Raise(f, "BtnSave_Click")
        ' The setting holds the city's index within its province, 1 here.
        Assert.Equal(1, Global.PrineRa.Calendar_5.My.MySettings.Default.Ow_City)
        Assert.Equal("ورامین", f.City)
        Assert.Equal(f.lblAZ.Text, f.Azan_Z)
        f.chkAlarmPlay.Checked = True
        Try
            Dim play = Global.PrineRa.Calendar_5.My.MyProject.Forms.FrmPlayAzan
            ' Up to three tries, because the clock can pass to the next second between setting
            ' Azan_Z and the tick.
            For attempt As Integer = 1 To 3
                f.Azan_Z = Format(TimeOfDay, "HH:mm:ss")
                Raise(f, "Timer1_Tick")
                If play.Visible Then Exit For
            Next
            Assert.True(play.Visible)
            Assert.Equal("اذان ظهر", play.Label1.Text)
            Assert.Equal(f.Azan_Z, play.ReflectLBLOClock2.Text)
            play.Hide()
        Finally
            f.chkAlarmPlay.Checked = False
            ' Puts back the first city of province 7 and saves it, so the shared settings end as
            ' they began.
            f.Cmbprovince.SelectedIndex = 7
            f.Cmbcitys.SelectedIndex = 0
            Raise(f, "BtnSave_Click")
        End Try
    End Sub

End Class
