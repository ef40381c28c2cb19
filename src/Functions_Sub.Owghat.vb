Imports DevComponents.DotNetBar
Partial Module Functions_Sub

    ''' <summary>
    ''' Calcute_Owghat reads month, day, latitude and longitude from FrmMain and writes six labels:
    ''' lblAS, lblTKh, lblAZ, lblGhKh, lblAM, and finally lblNSH, which is derived from lblGhKh and
    ''' lblTKh. Each of the first five follows the same steps. A fixed starting hour goes to
    ''' OwghatSharee.Sun, and the result is fed back in for a second pass. The final hour then gets
    ''' the optional one-hour shift and a fixed minute offset chosen by month index and, for some
    ''' months, by day index.
    ''' </summary>
    Public Sub Calcute_Owghat()
        ' _Day comes from Val on the day text and is passed to every Sun call as it stands; a
        ' fractional or zero value goes through unchanged, since nothing here range-checks it.
        Dim _Day As Double
        ' Convert.ToDateTime on a time-only string gives that time on the current date. Only
        ' TimeOfDay of these values enters the sums below, so the date never affects a result.
        Dim Hour_1 As DateTime = Convert.ToDateTime("01:00:00")
        ' These hold parsed times: the base for lblAS, the base for lblAM, the base for lblAZ, and
        ' the fixed 23:59:59 bound that the night section measures against.
        Dim Hour_Mozin, Hour_Half_1, Azan_Zohr, True_Hour_1 As DateTime
        ' Each Min_ value is a time-only parse whose TimeOfDay is the offset itself; for example,
        ' Min_4.TimeOfDay is 00:04:00, which the branches below add or subtract as a TimeSpan.
        Dim Min_1 As DateTime = Convert.ToDateTime("00:01:00")
        Dim Min_10, Min_11 As DateTime
        Dim Min_2 As DateTime = Convert.ToDateTime("00:02:00")
        Dim Min_3 As DateTime = Convert.ToDateTime("00:03:00")
        Dim Min_4 As DateTime = Convert.ToDateTime("00:04:00")
        Dim Min_5 As DateTime = Convert.ToDateTime("00:05:00")
        Dim Min_7 As DateTime = Convert.ToDateTime("00:07:00")
        Dim Min_8 As DateTime = Convert.ToDateTime("00:08:00")
        Dim Min_9 As DateTime = Convert.ToDateTime("00:09:00")
        ' Min_10 and Min_11 are declared earlier but assigned here, and Min_15 a few lines down;
        ' all three are set before any branch reads them, so the split does not change any result.
        Min_10 = Convert.ToDateTime("00:10:00")
        Min_11 = Convert.ToDateTime("00:11:00")
        ' Hour_Maghreb holds the second-pass evening time that lblGhKh is built from, and Aftab
        ' holds that label's text parsed back for the night section.
        Dim Aftab, Hour_Maghreb As DateTime
        ' Min_40, Min_42, Min_44, Min_45, Min_22, Min_26 and Min_15 are the offsets the night
        ' section takes off the midpoint; which one applies depends on month index and day index
        ' together.
        Dim Min_40 As DateTime = Convert.ToDateTime("00:40:00")
        Dim Min_15 As DateTime
        Dim Min_42 As DateTime = Convert.ToDateTime("00:42:00")
        Dim Min_45 As DateTime = Convert.ToDateTime("00:45:00")
        Dim Min_44 As DateTime = Convert.ToDateTime("00:44:00")
        Dim Min_22 As DateTime = Convert.ToDateTime("00:22:00")
        Dim Min_26 As DateTime = Convert.ToDateTime("00:26:00")
        ' Min_15 is the fallback night offset, used whenever no month-and-day window in the night
        ' section matches.
        Min_15 = Convert.ToDateTime("00:15:00")
        ' Half_Night holds half the night length as a time of day, _Half_time_ the uncorrected
        ' midpoint and Zero_Hour the 00:00:00 start of the morning part; Hour_Time is reused by
        ' every offset branch to hold the parsed label time.
        Dim Half_Night, _Half_time_, Zero_Hour, Tolo_Aftab, Hour_Time, Hour_Half_2 As DateTime
        ' _Set receives Array_Return(1) after each Sun call and goes only to loc2hor;
        ' Dip_Degree_Bala holds the loc2hor result; _Transit keeps only the first noon value.
        Dim _Set, _Transit, Dip_Degree_Bala As Single
        ' Both coordinates are Double because Val returns Double; an empty or non-numeric box
        ' gives 0, and that 0 is passed on with no warning.
        Dim Longitude, _Latitude As Double

        '//--------//----------/-------/-------/---------//--------//-----
        Dim _Month As Integer = FrmMain.cmbMonth.SelectedIndex + 1
        ' _Month above is SelectedIndex + 1, but every branch below tests SelectedIndex itself, so
        ' index 0 is month 1. With no month selected, SelectedIndex is -1 and _Month is 0, and
        ' every month test falls to its Else. Val reads a leading number and returns 0 for empty
        ' or non-numeric text. The day windows below test cmbDays.SelectedIndex, not _Day.
        _Day = Val(FrmMain.cmbDays.Text)
        ' Latitude is read once here and reused unchanged by each of the four loc2hor blocks.
        _Latitude = Val(FrmMain.Txtlatitude.Text)
        ' Longitude goes to every Sun call, for the noon hour, and latitude goes to loc2hor.
        Longitude = Val(FrmMain.Txtlongitude.Text)

        '\\\ Calculation OWGHAT

        'Hour Half1
        OwghatSharee.Sun(_Month, _Day, 4, Longitude)
        ' These Single values carry each block's hour from the first Sun pass into the second;
        ' each is overwritten by the second pass before Hms turns it into a time.
        Dim _Hour, _Hour_2, _Hour_Maghreb, _Hour_Mozin As Single
        ' Night_Length is the evening part plus the morning part, Nima_Shab_Span the corrected
        ' midpoint before parsing, and Hour_Night the shortfall when the offset is not smaller
        ' than the midpoint.
        Dim Night_Length, Night_Part_1, Night_Part_2, Nima_Shab_Span, Half_Time_Span, Hour_Night As TimeSpan
        ' Half_Text holds the half-night span as unpadded "H:m:s" text so it can be parsed into
        ' Half_Night.
        Dim Half_Text As String
        ' Time_Befor_Calc is shared by all five label blocks; each branch assigns it before
        ' reading it, so no value carries over from one block to the next.
        Dim Time_Befor_Calc As TimeSpan
        Dim Nima_Shab_2 As DateTime
        ' Half_Span is the half-night length in whole seconds.
        Dim Half_Span As TimeSpan
        ' The results of each Sun call are read through Array_Return right after that call. Only
        ' _Hour carries a value from one call into the next.
        Dim _Rise As Single = OwghatSharee.Array_Return(0)
        ' _Set feeds only loc2hor; it is never shown and is not kept past this block.
        _Set = OwghatSharee.Array_Return(1)
        ' The first argument to loc2hor is 108 here, 90.833 for lblTKh and lblGhKh, and 94.3 for
        ' lblAM. The two morning blocks subtract the loc2hor result from Array_Return(0), and the
        ' two evening blocks add it.
        Dip_Degree_Bala = OwghatSharee.loc2hor(108, _Set, _Latitude)
        ' The first-pass hour is Round of Array_Return(0) minus the loc2hor result, with 24 as the
        ' second argument; it serves only as the hour for the second Sun call and is never shown.
        _Hour = OwghatSharee.Round(_Rise - Dip_Degree_Bala, 24)
        ' The second Sun call takes the hour just found instead of the starting guess of 4, so the
        ' values are taken at the estimated time. Without this pass, the result would rest on the
        ' guess alone.
        OwghatSharee.Sun(_Month, _Day, _Hour, Longitude)
        ' After the second call, both Array_Return values and the loc2hor result are read again,
        ' so every input to the final hour comes from the refined estimate.
        _Rise = OwghatSharee.Array_Return(0)
        _Set = OwghatSharee.Array_Return(1)
        Dip_Degree_Bala = OwghatSharee.loc2hor(108, _Set, _Latitude)
        _Hour = OwghatSharee.Round(_Rise - Dip_Degree_Bala, 24)
        ' The final Single hour goes through Hms, is formatted as "HH:mm:ss" text and parsed back,
        ' so Hour_Half_1 is a DateTime whose TimeOfDay the offset branches below add to.
        Hour_Half_1 = Convert.ToDateTime(Format(OwghatSharee.Hms(_Hour), "HH:mm:ss"))

        '--Hour As
        If FrmMain.Chk1Clock.Checked = True Then
            ' lblAS offsets by month index: index 4 subtracts 4 minutes and index 9 subtracts 2.
            ' Indices 10 and 3 add nothing, indices 11, 0, 1 and 2 add 2, and all others subtract
            ' 10.
            If FrmMain.cmbMonth.SelectedIndex = 4 Then
                ' With the clock box checked and month index 4, Hour_1 adds an hour and Min_4
                ' takes 4 minutes off; for example, 04:30:00 becomes 4:30:00 + 1:00:00 - 0:04:00 =
                ' 5:26:00, shown as "05:26:00".
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Hour_1.TimeOfDay - Min_4.TimeOfDay
                ' TimeSpan.Hours discards whole days, so a shifted time past midnight wraps. For
                ' example, 23:30:00 + 1:00:00 becomes 00:30:00. The parts are joined without zero
                ' padding, as in "5:7:3"; Convert.ToDateTime accepts that, and Format pads it back
                ' to "05:07:03". Every branch below builds its label the same way.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 9 Then
                ' Month index 9 takes the same hour shift with a 2-minute cut, so 04:30:00 becomes
                ' "05:28:00".
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Hour_1.TimeOfDay - Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 10 Then
                '--Mah Zilqada--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Hour_1.TimeOfDay
                ' With no minute offset, the label is the computed time plus the one-hour shift;
                ' for example, 04:30:00 shows as "05:30:00".
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 11 Then
                '--Mah Zilhaj--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Hour_1.TimeOfDay + Min_2.TimeOfDay
                ' Month index 11 adds 2 minutes on top of the hour, so 04:30:00 becomes
                ' "05:32:00"; indices 0, 1 and 2 below repeat this exact sum.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 0 Then
                '--Mah Muharam--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Hour_1.TimeOfDay + Min_2.TimeOfDay
                ' Same sum as month index 11: computed time plus 1:00:00 plus 0:02:00.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 1 Then
                '--Mah Safar--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Hour_1.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
                '--Mah Rabiolawal--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Hour_1.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
                '--Mah Rabiosani--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Hour_1.TimeOfDay
                ' Month index 3 matches month index 10 here, adding only the hour.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            Else
                ' Indices 5, 6, 7 and 8 reach this Else, and so does -1 when no month is chosen;
                ' for example, 04:30:00 becomes 4:30:00 + 1:00:00 - 0:10:00 = "05:20:00".
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Hour_1.TimeOfDay - Min_10.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            End If
        Else
            ' The unchecked branch uses the same month table as the checked one but leaves out
            ' Hour_1, so each label here reads one hour earlier on the clock than the checked
            ' result would.
            If FrmMain.cmbMonth.SelectedIndex = 4 Then
                ' TimeSpan subtraction does not wrap below midnight: a computed 00:02:00 minus
                ' 0:04:00 gives -00:02:00, whose Hours, Minutes and Seconds are 0, -2 and 0, and
                ' that text is what goes to Convert.ToDateTime.
                Time_Befor_Calc = Hour_Half_1.TimeOfDay - Min_4.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 9 Then
                Time_Befor_Calc = Hour_Half_1.TimeOfDay - Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 10 Then
                '--Mah Zilqada--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay
                ' Month index 10 passes the computed time straight through; it is only parsed and
                ' reformatted.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 11 Then
                '--Mah Zilhaj--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 0 Then
                '--Mah Muharam--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 1 Then
                '--Mah Safar--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
                '--Mah Rabiolawal--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
                '--Mah Rabiosani--\\
                Time_Befor_Calc = Hour_Half_1.TimeOfDay
                ' Month index 3 likewise shows the computed time unchanged.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            Else
                ' Unchecked fallback: 04:30:00 - 0:10:00 = "04:20:00", used for indices 5 to 8 and
                ' for an unselected month.
                Time_Befor_Calc = Hour_Half_1.TimeOfDay - Min_10.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAS.Text = Format(Hour_Time, "HH:mm:ss")
            End If
        End If

        '===//\\\\=====\\\|||////=====\\\\====//===///
        '===///=====\\\\|||\\\\=====\\\\\\\\=======\\\

        'Hour Half2
        OwghatSharee.Sun(_Month, _Day, 6, Longitude)
        ' This block starts from hour 6 instead of 4 and passes 90.833 to loc2hor; otherwise its
        ' two passes follow the lblAS steps, with _Hour_2 in place of _Hour.
        _Rise = OwghatSharee.Array_Return(0)
        _Set = OwghatSharee.Array_Return(1)
        Dip_Degree_Bala = OwghatSharee.loc2hor(90.833, _Set, _Latitude)
        _Hour_2 = OwghatSharee.Round(_Rise - Dip_Degree_Bala, 24)
        ' The first-pass _Hour_2 replaces the starting 6 as the hour for this second call.
        OwghatSharee.Sun(_Month, _Day, _Hour_2, Longitude)
        _Rise = OwghatSharee.Array_Return(0)
        _Set = OwghatSharee.Array_Return(1)
        Dip_Degree_Bala = OwghatSharee.loc2hor(90.833, _Set, _Latitude)
        _Hour_2 = OwghatSharee.Round(_Rise - Dip_Degree_Bala, 24)
        ' Hour_Half_2 is the base for lblTKh and, through that label's text, for the morning end
        ' of the night below.
        Hour_Half_2 = Convert.ToDateTime(Format(OwghatSharee.Hms(_Hour_2), "HH:mm:ss"))

        '--Hour As
        If FrmMain.Chk1Clock.Checked = True Then
            ' The day tests use cmbDays.SelectedIndex, which is zero-based, so "< 13" covers the
            ' first thirteen days. Month index 4 from day index 13 on takes the final Else.
            If FrmMain.cmbMonth.SelectedIndex = 4 And FrmMain.cmbDays.SelectedIndex < 13 Then
                ' Checked, month index 4 with day index 0 to 12, or -1 when no day is chosen:
                ' 05:50:00 becomes 5:50:00 + 1:00:00 - 0:07:00 = "06:43:00".
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Hour_1.TimeOfDay - Min_7.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 9 And FrmMain.cmbDays.SelectedIndex < 14 Then
                ' Month index 9 up to day index 13 cuts 3 minutes; an unselected day (-1) also
                ' lands here, since -1 is below 14.
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Hour_1.TimeOfDay - Min_3.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 9 And FrmMain.cmbDays.SelectedIndex > 13 Then
                '--Mah Ramadhan Roza--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Hour_1.TimeOfDay
                ' From day index 14 on, month index 9 gets only the one-hour shift; with the
                ' branch above, every day index of month index 9 is covered.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 10 Then
                '--Mah Zilqada--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Hour_1.TimeOfDay
                ' Month index 10 also gets only the hour, like the later days of month index 9.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 11 Then
                '--Mah Zilhaj--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Hour_1.TimeOfDay + Min_2.TimeOfDay
                ' Month index 11 and, below, indices 0, 1 and 2 add 2 minutes, so 05:50:00 becomes
                ' "06:52:00".
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 0 Then
                '--Mah Muharam--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Hour_1.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 1 Then
                '--Mah Safar--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Hour_1.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
                '--Mah Rabiolawal--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Hour_1.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
                '--Mah Rabiosani--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Hour_1.TimeOfDay + Min_1.TimeOfDay
                ' Month index 3 adds 1 minute here, unlike lblAS, where it adds none.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            Else
                ' The fallback cuts 9 minutes and catches indices 5 to 8 and an unselected month;
                ' for example, 05:50:00 becomes 5:50:00 + 1:00:00 - 0:09:00 = "06:41:00".
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Hour_1.TimeOfDay - Min_9.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            End If
        Else
            ' Unchecked: the same day windows and minute offsets as the checked branch, without
            ' Hour_1.
            If FrmMain.cmbMonth.SelectedIndex = 4 And FrmMain.cmbDays.SelectedIndex < 13 Then
                ' For example, 05:50:00 - 0:07:00 gives "05:43:00".
                Time_Befor_Calc = Hour_Half_2.TimeOfDay - Min_7.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 9 And FrmMain.cmbDays.SelectedIndex < 14 Then
                ' For the early days of month index 9, 05:50:00 becomes "05:47:00".
                Time_Befor_Calc = Hour_Half_2.TimeOfDay - Min_3.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 9 And FrmMain.cmbDays.SelectedIndex > 13 Then
                '--Mah Ramadhan Roza--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 10 Then
                '--Mah Zilqada--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 11 Then
                '--Mah Zilhaj--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 0 Then
                '--Mah Muharam--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 1 Then
                '--Mah Safar--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
                '--Mah Rabiolawal--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
                '--Mah Rabiosani--\\
                Time_Befor_Calc = Hour_Half_2.TimeOfDay + Min_1.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            Else
                ' Unchecked fallback: 05:50:00 - 0:09:00 = "05:41:00".
                Time_Befor_Calc = Hour_Half_2.TimeOfDay - Min_9.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblTKh.Text = Format(Hour_Time, "HH:mm:ss")
            End If
        End If

        '===//\\\\=====\\\|||////=====\\\\====//===///
        '===///=====\\\\|||\\\\=====\\\\\\\\=======\\\

        'Azan Zohr
        OwghatSharee.Sun(_Month, _Day, 12, Longitude)
        ' Zohr starts from hour 12 and reads Array_Return(0) after both calls, with no loc2hor
        ' step. The second call is made at the first result.
        _Transit = OwghatSharee.Array_Return(0)
        OwghatSharee.Sun(_Month, _Day, _Transit, Longitude)
        ' _Rise here holds the noon value after the second call; the first value, kept in
        ' _Transit, is not read again.
        _Rise = OwghatSharee.Array_Return(0)
        ' Azan_Zohr is parsed from the formatted Hms text like the other bases, so only its
        ' TimeOfDay feeds lblAZ.
        Azan_Zohr = Convert.ToDateTime(Format(OwghatSharee.Hms(_Rise), "HH:mm:ss"))

        '--Hour As
        If FrmMain.Chk1Clock.Checked = True Then
            ' lblAZ offsets by month index: index 9 subtracts 2 minutes and index 10 adds nothing.
            ' Index 11 adds 4, indices 0, 1 and 2 add 5, index 3 adds 1, and all others subtract
            ' 7.
            If FrmMain.cmbMonth.SelectedIndex = 9 Then
                ' Checked, month index 9: a noon of 12:10:00 becomes 12:10:00 + 1:00:00 - 0:02:00
                ' = "13:08:00". The noon table has no day window, so the day index never affects
                ' lblAZ.
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Hour_1.TimeOfDay - Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 10 Then
                '--Mah Zilqada--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Hour_1.TimeOfDay
                ' Month index 10 adds only the hour: 12:10:00 gives "13:10:00".
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 11 Then
                '--Mah Zilhaj--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Hour_1.TimeOfDay + Min_4.TimeOfDay
                ' Month index 11: 12:10:00 + 1:00:00 + 0:04:00 = "13:14:00".
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 0 Then
                '--Mah Muharam--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Hour_1.TimeOfDay + Min_5.TimeOfDay
                ' Indices 0, 1 and 2 each add 5 minutes, so 12:10:00 becomes "13:15:00".
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 1 Then
                '--Mah Safar--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Hour_1.TimeOfDay + Min_5.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
                '--Mah Rabiolawal--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Hour_1.TimeOfDay + Min_5.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
                '--Mah Rabiosani--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Hour_1.TimeOfDay + Min_1.TimeOfDay
                ' Month index 3 adds 1 minute, giving "13:11:00" for the same noon.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            Else
                ' Fallback for indices 4 to 8 and an unselected month: 12:10:00 gives "13:03:00".
                ' Index 4 has no branch of its own in this table, unlike lblAS.
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Hour_1.TimeOfDay - Min_7.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            End If
        Else
            ' Unchecked: the same table without Hour_1, so a noon of 12:10:00 at month index 9
            ' gives "12:08:00".
            If FrmMain.cmbMonth.SelectedIndex = 9 Then
                Time_Befor_Calc = Azan_Zohr.TimeOfDay - Min_2.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 10 Then
                '--Mah Zilqada--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 11 Then
                '--Mah Zilhaj--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Min_4.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 0 Then
                '--Mah Muharam--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Min_5.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 1 Then
                '--Mah Safar--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Min_5.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
                '--Mah Rabiolawal--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Min_5.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
                '--Mah Rabiosani--\\
                Time_Befor_Calc = Azan_Zohr.TimeOfDay + Min_1.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            Else
                ' Unchecked fallback: 12:10:00 - 0:07:00 = "12:03:00".
                Time_Befor_Calc = Azan_Zohr.TimeOfDay - Min_7.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAZ.Text = Format(Hour_Time, "HH:mm:ss")
            End If
        End If

        '===//\\\\=====\\\|||////=====\\\\====//===///
        '===///=====\\\\|||\\\\=====\\\\\\\\=======\\\

        'Azan Maghreb
        OwghatSharee.Sun(_Month, _Day, 18, Longitude)
        ' This block starts from hour 18; its second pass below takes _Hour_Maghreb as its hour.
        _Rise = OwghatSharee.Array_Return(0)
        _Set = OwghatSharee.Array_Return(1)
        Dip_Degree_Bala = OwghatSharee.loc2hor(90.833, _Set, _Latitude)
        ' _Hour_Maghreb is only the hour for the second call here; the second pass overwrites it
        ' before it is shown.
        _Hour_Maghreb = OwghatSharee.Round(_Rise + Dip_Degree_Bala, 24)
        OwghatSharee.Sun(_Month, _Day, _Hour_Maghreb, Longitude)
        _Rise = OwghatSharee.Array_Return(0)
        _Set = OwghatSharee.Array_Return(1)
        Dip_Degree_Bala = OwghatSharee.loc2hor(90.833, _Set, _Latitude)
        _Hour_Maghreb = OwghatSharee.Round(_Rise + Dip_Degree_Bala, 24)
        ' Hour_Maghreb is the base for lblGhKh, whose text is parsed back as the night's evening
        ' start.
        Hour_Maghreb = Convert.ToDateTime(Format(OwghatSharee.Hms(_Hour_Maghreb), "HH:mm:ss"))

        '--Hour As
        If FrmMain.Chk1Clock.Checked = True Then
            ' lblGhKh offsets by month index: index 10 adds 3 minutes and index 11 adds 7. Indices
            ' 0, 1 and 2 add 8, index 3 adds 1, and all others, index 9 included, subtract 4. This
            ' label later becomes the evening start of the night.
            If FrmMain.cmbMonth.SelectedIndex = 10 Then
                ' Checked, month index 10: 18:20:00 becomes 18:20:00 + 1:00:00 + 0:03:00 =
                ' "19:23:00"; no day window applies to lblGhKh.
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Hour_1.TimeOfDay + Min_3.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 11 Then
                '--Mah Zilhaj--\\
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Hour_1.TimeOfDay + Min_7.TimeOfDay
                ' Month index 11 adds 7 minutes, giving "19:27:00" for the same base.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 0 Then
                '--Mah Muharam--\\
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Hour_1.TimeOfDay + Min_8.TimeOfDay
                ' Indices 0, 1 and 2 add 8 minutes, giving "19:28:00".
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 1 Then
                '--Mah Safar--\\
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Hour_1.TimeOfDay + Min_8.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
                '--Mah Rabiolawal--\\
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Hour_1.TimeOfDay + Min_8.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
                '--Mah Rabiosani--\\
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Hour_1.TimeOfDay + Min_1.TimeOfDay
                ' Month index 3 adds 1 minute, giving "19:21:00".
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            Else
                ' The fallback cuts 4 minutes, so 18:20:00 gives "19:16:00".
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Hour_1.TimeOfDay - Min_4.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            End If
        Else
            ' Unchecked: the same table without Hour_1, so 18:20:00 at month index 10 gives
            ' "18:23:00".
            If FrmMain.cmbMonth.SelectedIndex = 10 Then
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Min_3.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 11 Then
                '--Mah Zilhaj--\\
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Min_7.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 0 Then
                '--Mah Muharam--\\
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Min_8.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 1 Then
                '--Mah Safar--\\
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Min_8.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
                '--Mah Rabiolawal--\\
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Min_8.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
                '--Mah Rabiosani--\\
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay + Min_1.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            Else
                ' Unchecked fallback: 18:20:00 - 0:04:00 = "18:16:00".
                Time_Befor_Calc = Hour_Maghreb.TimeOfDay - Min_4.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblGhKh.Text = Format(Hour_Time, "HH:mm:ss")
            End If
        End If

        '===//\\\\=====\\\|||////=====\\\\====//===///
        '===///=====\\\\|||\\\\=====\\\\\\\\=======\\\

        'Mo'zin Maghreb
        OwghatSharee.Sun(_Month, _Day, 18, Longitude)
        ' This block starts again from hour 18 with 94.3 and does not reuse the lblGhKh result, so
        ' the two evening times are computed independently.
        _Rise = OwghatSharee.Array_Return(0)
        _Set = OwghatSharee.Array_Return(1)
        Dip_Degree_Bala = OwghatSharee.loc2hor(94.3, _Set, _Latitude)
        ' As in the other blocks, this first-pass value becomes the hour for the second Sun call.
        _Hour_Mozin = OwghatSharee.Round(_Rise + Dip_Degree_Bala, 24)
        OwghatSharee.Sun(_Month, _Day, _Hour_Mozin, Longitude)
        _Rise = OwghatSharee.Array_Return(0)
        _Set = OwghatSharee.Array_Return(1)
        Dip_Degree_Bala = OwghatSharee.loc2hor(94.3, _Set, _Latitude)
        _Hour_Mozin = OwghatSharee.Round(_Rise + Dip_Degree_Bala, 24)
        ' Hour_Mozin is the base for lblAM; nothing later in this method reads lblAM back.
        Hour_Mozin = Convert.ToDateTime(Format(OwghatSharee.Hms(_Hour_Mozin), "HH:mm:ss"))

        '--Hour As
        If FrmMain.Chk1Clock.Checked = True Then
            ' lblAM offsets: month index 9 from day index 13 on adds nothing, and its earlier days
            ' fall to the Else, which subtracts 3. Indices 10 and 3 add 4 minutes, index 11 adds
            ' 8, indices 0 and 1 add 11, and index 2 adds 10.
            If FrmMain.cmbMonth.SelectedIndex = 9 And FrmMain.cmbDays.SelectedIndex > 12 Then
                ' Checked, month index 9 from day index 13: 18:45:00 becomes "19:45:00", with no
                ' minute offset.
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Hour_1.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 10 Then
                ' Month index 10 adds 4 minutes, giving "19:49:00" for the same base.
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Hour_1.TimeOfDay + Min_4.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 11 Then
                '--Mah Zilhaj--\\
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Hour_1.TimeOfDay + Min_8.TimeOfDay
                ' Month index 11 adds 8 minutes, giving "19:53:00".
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 0 Then
                '--Mah Muharam--\\
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Hour_1.TimeOfDay + Min_11.TimeOfDay
                ' Indices 0 and 1 add 11 minutes, giving "19:56:00".
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 1 Then
                '--Mah Safar--\\
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Hour_1.TimeOfDay + Min_11.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
                '--Mah Rabiolawal--\\
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Hour_1.TimeOfDay + Min_10.TimeOfDay
                ' Index 2 adds 10 minutes, giving "19:55:00".
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
                '--Mah Rabiosani--\\
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Hour_1.TimeOfDay + Min_4.TimeOfDay
                ' Index 3 adds 4 minutes, matching index 10.
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            Else
                ' The fallback cuts 3 minutes, so 18:45:00 gives "19:42:00". An unselected day of
                ' month index 9 lands here too, since -1 is not above 12.
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Hour_1.TimeOfDay - Min_3.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            End If
        Else
            ' Unchecked: the same table without Hour_1; month index 9 from day index 13 shows the
            ' computed time unchanged.
            If FrmMain.cmbMonth.SelectedIndex = 9 And FrmMain.cmbDays.SelectedIndex > 12 Then
                Time_Befor_Calc = Hour_Mozin.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 10 Then
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Min_4.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 11 Then
                '--Mah Zilhaj--\\
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Min_8.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 0 Then
                '--Mah Muharam--\\
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Min_11.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 1 Then
                '--Mah Safar--\\
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Min_11.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
                '--Mah Rabiolawal--\\
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Min_10.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
                '--Mah Rabiosani--\\
                Time_Befor_Calc = Hour_Mozin.TimeOfDay + Min_4.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            Else
                ' Unchecked fallback: 18:45:00 - 0:03:00 = "18:42:00".
                Time_Befor_Calc = Hour_Mozin.TimeOfDay - Min_3.TimeOfDay
                Hour_Time = Convert.ToDateTime(Time_Befor_Calc.Hours & ":" & Time_Befor_Calc.Minutes & ":" & Time_Befor_Calc.Seconds)
                FrmMain.lblAM.Text = Format(Hour_Time, "HH:mm:ss")
            End If
        End If

        '===//\\\\=====\\\|||////=====\\\\====//===///
        '===///=====\\\\|||\\\\=====\\\\\\\\=======\\\

        '====///\\\====\\\\////=======\\\\\\\=======\\\
        '====\\\\///=======\\\\\\\=----====/////=====\\\
        'Dar Nayemeh shab

        Aftab = Convert.ToDateTime(FrmMain.lblGhKh.Text)
        ' Tolo_Aftab is the morning time from lblTKh, so it already includes any shift and month
        ' offset.
        Tolo_Aftab = Convert.ToDateTime(FrmMain.lblTKh.Text)
        ' Both bounds are parsed during this call, like the label times, so the DateTime
        ' subtractions below give plain time-of-day differences.
        True_Hour_1 = Convert.ToDateTime("23:59:59")
        ' Subtracting Zero_Hour from Tolo_Aftab turns the morning time into a span measured from
        ' midnight.
        Zero_Hour = Convert.ToDateTime("00:00:00")
        ' Night_Part_1 runs to 23:59:59, not to 24:00:00, so the night comes out one second short.
        ' For example, an evening time of 18:00:00 and a morning time of 06:00:00 give 5:59:59 +
        ' 6:00:00 = 11:59:59.
        Night_Part_1 = True_Hour_1 - Aftab
        ' For example, a morning label of "05:45:00" gives Night_Part_2 = 5:45:00.
        Night_Part_2 = Tolo_Aftab - Zero_Hour
        ' The night is taken as evening-to-midnight plus midnight-to-morning, which relies on the
        ' evening label being before midnight and the morning label after it. With 18:20:00 and
        ' 05:45:00 this gives 5:39:59 + 5:45:00 = 11:24:59.
        Night_Length = Night_Part_1 + Night_Part_2
        ' Int drops the half second of an odd total. For example, 11:59:59 is 43199 s, which
        ' halves to 21599 s, that is 5:59:59.
        Half_Span = TimeSpan.FromSeconds(Int(Night_Length.TotalSeconds / 2))
        ' Continuing the example, 11:24:59 is 41099 s, which halves to 20549 s, that is "5:42:29".
        ' Night_Length stays below 48 hours, so the half stays below a day and Hours holds all of
        ' it.
        Half_Text = Half_Span.Hours & ":" & Half_Span.Minutes & ":" & Half_Span.Seconds
        ' Half_Night is parsed from the span text, and only its TimeOfDay is added below.
        Half_Night = Convert.ToDateTime(Half_Text)
        ' The midpoint is the evening time plus half the night; with the numbers above, 18:00:00 +
        ' 5:59:59 = 23:59:59. Only Hours, Minutes and Seconds are kept, so a sum past 24 hours
        ' wraps. For example, 18:30:00 + 6:00:00 becomes 00:30:00.
        Half_Time_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay
        ' Continuing the example, 18:20:00 + 5:42:29 = 24:02:29, and keeping Hours 0, Minutes 2
        ' and Seconds 29 gives a midpoint of 00:02:29.
        _Half_time_ = Convert.ToDateTime(Half_Time_Span.Hours & ":" & Half_Time_Span.Minutes & ":" & Half_Time_Span.Seconds)

        '\\/ and Change MOnth For Night season
        If (FrmMain.cmbMonth.SelectedIndex = 6 And FrmMain.cmbDays.SelectedIndex > 3) Or _
            FrmMain.cmbMonth.SelectedIndex = 7 And FrmMain.cmbDays.SelectedIndex < 2 Then
            ' Both sides are parsed from time-only strings during this call, so they carry the
            ' same date and the comparison orders times of day. When the midpoint is later than
            ' the offset, the offset is subtracted directly. For example, 01:10:00 - 00:40:00 =
            ' 00:30:00, and a midpoint of 23:59:59 gives 23:19:59.
            If DateTime.Compare(_Half_time_, Min_40) > 0 Then
                ' Because And binds tighter than Or, the test above reads as month index 6 with
                ' day index 4 on, or month index 7 with day index 0 or 1; an unselected day of
                ' month index 7 matches too. Month index 6 days 0 to 3 fall to the 15-minute
                ' fallback.
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_40.TimeOfDay
                ' The span is rebuilt from Hours, Minutes and Seconds, so a sum past a day wraps
                ' just as the midpoint does.
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                ' When the midpoint is at or before the offset, a plain subtraction would go below
                ' midnight. So the remainder is taken back from 23:59:59 instead. For example, a
                ' midpoint of 00:20:00 with the 00:40:00 offset leaves 00:20:00, giving 23:39:59.
                ' That is one second earlier than a subtraction from 24:00:00 would give.
                Hour_Night = Min_40.TimeOfDay - _Half_time_.TimeOfDay
                ' Hour_Night is never negative here, since this path runs only when the midpoint
                ' is at or before the offset.
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
            '-\\/-: Mehram : Safar :-//\/
        ElseIf FrmMain.cmbMonth.SelectedIndex = 0 And FrmMain.cmbDays.SelectedIndex > 22 Then
            ' Month index 0 from day index 23 on uses 44 minutes; its earlier days take the
            ' 15-minute fallback.
            If DateTime.Compare(_Half_time_, Min_44) > 0 Then
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_44.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                ' For example, a midpoint of 00:02:29 is 0:41:31 short of 44 minutes, so the label
                ' shows 23:59:59 - 0:41:31 = "23:18:28".
                Hour_Night = Min_44.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        ElseIf FrmMain.cmbMonth.SelectedIndex = 1 And FrmMain.cmbDays.SelectedIndex < 21 Then
            ' Month index 1 up to day index 20 also uses 44 minutes; an unselected day (-1) passes
            ' this test too, and day index 21 on takes the fallback.
            If DateTime.Compare(_Half_time_, Min_44) > 0 Then
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_44.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                Hour_Night = Min_44.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        ElseIf FrmMain.cmbMonth.SelectedIndex = 2 Then
            ' Month index 2 uses 22 minutes on every day, and month index 3 uses 26.
            If DateTime.Compare(_Half_time_, Min_22) > 0 Then
                ' For example, a midpoint of 00:30:00 gives 00:30:00 - 0:22:00 = "00:08:00".
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_22.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                ' A midpoint at or before 22 minutes past midnight is counted back from 23:59:59
                ' instead.
                Hour_Night = Min_22.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        ElseIf FrmMain.cmbMonth.SelectedIndex = 3 Then
            If DateTime.Compare(_Half_time_, Min_26) > 0 Then
                ' For example, a midpoint of 00:30:00 gives "00:04:00".
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_26.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                ' A midpoint of exactly 00:26:00 is not later than the offset, so it takes this
                ' path: Hour_Night is zero and the label shows "23:59:59".
                Hour_Night = Min_26.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        ElseIf FrmMain.cmbMonth.SelectedIndex = 4 And FrmMain.cmbDays.SelectedIndex > 7 Then
            ' Month index 4 from day index 8 on uses 45 minutes; its earlier days use the default.
            If DateTime.Compare(_Half_time_, Min_45) > 0 Then
                ' For example, a midpoint of 23:50:00 gives 23:50:00 - 0:45:00 = "23:05:00".
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_45.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                Hour_Night = Min_45.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        ElseIf FrmMain.cmbMonth.SelectedIndex = 8 And FrmMain.cmbDays.SelectedIndex > 9 Then
            ' Month index 8 from day index 10 on uses 42 minutes.
            If DateTime.Compare(_Half_time_, Min_42) > 0 Then
                ' The early days of month index 8, and an unselected day, fall to the 15-minute
                ' fallback, since -1 is not above 9.
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_42.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                Hour_Night = Min_42.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        ElseIf FrmMain.cmbMonth.SelectedIndex = 9 And FrmMain.cmbDays.SelectedIndex > -1 And _
               FrmMain.cmbDays.SelectedIndex < 19 Then
            ' The "> -1" test keeps an unselected day (index -1) out of this window. Day indices 0
            ' to 18 of month index 9 use 42 minutes, indices 19 to 26 use 44, and index 27 onward
            ' uses the default.
            If DateTime.Compare(_Half_time_, Min_42) > 0 Then
                ' This 42-minute window and the 44-minute window below do not overlap, and
                ' together they cover day indices 0 to 26 of month index 9.
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_42.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                Hour_Night = Min_42.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        ElseIf FrmMain.cmbMonth.SelectedIndex = 9 And FrmMain.cmbDays.SelectedIndex > 18 And _
                FrmMain.cmbDays.SelectedIndex < 27 Then
            ' For example, a midpoint of 01:00:00 gives 01:00:00 - 0:44:00 = "00:16:00".
            If DateTime.Compare(_Half_time_, Min_44) > 0 Then
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_44.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                Hour_Night = Min_44.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        ElseIf FrmMain.cmbMonth.SelectedIndex = 10 And FrmMain.cmbDays.SelectedIndex > 27 Then
            ' Month index 10 from day index 28 on uses 40 minutes.
            If DateTime.Compare(_Half_time_, Min_40) > 0 Then
                ' Month index 10 below day index 28, and an unselected day, take the fallback.
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_40.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                Hour_Night = Min_40.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        ElseIf FrmMain.cmbMonth.SelectedIndex = 11 And FrmMain.cmbDays.SelectedIndex < 25 Then
            ' Month index 11 below day index 25 uses 42 minutes; its later days use the default.
            If DateTime.Compare(_Half_time_, Min_42) > 0 Then
                ' An unselected day (-1) of month index 11 also matches, since -1 is below 25.
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_42.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                Hour_Night = Min_42.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        Else
            ' Reached by month index 5, by an unselected month, and by any day outside the windows
            ' above; for example, a midpoint of 00:30:00 gives "00:15:00".
            If DateTime.Compare(_Half_time_, Min_15) > 0 Then
                Nima_Shab_Span = Aftab.TimeOfDay + Half_Night.TimeOfDay - Min_15.TimeOfDay
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            Else
                ' Continuing the night example, the midpoint 00:02:29 is 0:12:31 short of 15
                ' minutes, so the label shows 23:59:59 - 0:12:31 = "23:47:28".
                Hour_Night = Min_15.TimeOfDay - _Half_time_.TimeOfDay
                Nima_Shab_Span = True_Hour_1.TimeOfDay - Hour_Night
                Nima_Shab_2 = Convert.ToDateTime(Nima_Shab_Span.Hours & ":" & Nima_Shab_Span.Minutes & ":" & Nima_Shab_Span.Seconds)
                FrmMain.lblNSH.Text = Format(Nima_Shab_2, "HH:mm:ss")
            End If
        End If

        '====//////=====\\\\////=====\\\\\\\=======\\\

    End Sub

    ''' <summary>
    ''' The list of p for the index of Cmbprovince's items, which follow the province lists with a
    ''' separator before Others; Nothing for the separator or no province.
    ''' </summary>
    Public Function ProvinceCities(ByVal p As province, ByVal index As Integer) As IList
        ' The array order must match Cmbprovince's items: positions 0 to 30 are province lists, 31
        ' is the separator and maps to Nothing, and 32 is Others. Adding a province here means
        ' placing it at the same position as in the combo box, or every later index points to the
        ' wrong list.
        Dim lists() As IList = {p.Azarbayejan_SH, p.Azarbayejan_GH, p.Ardbil, p.Esfahan, p.Alborz, p.Ilam, _
            p.Boshehr, p.Tehran, p.ChaharMahal, p.Khorasan_J, p.Khorasan_R, p.Khorasan_SH, p.Khozestan, p.Zanjan, p.Semnan, _
            p.Sistan, p.Fars, p.Qazvin, p.Qom, p.Kordestan, p.Kerman, p.Kermanshah, p.Kohgiloye, p.Golestan, p.Guilan, _
            p.Lorestan, p.Mazandaran, p.Markazi, p.Hormozgan, p.Hamedan, p.Yazd, Nothing, p.Others}
        ' A negative index, such as -1 with no selection, or an index of 33 or more returns
        ' Nothing instead of raising an index error; Or evaluates both sides, which is harmless
        ' for these two tests.
        If index < 0 Or index >= lists.Length Then Return Nothing
        Return lists(index)
    End Function

    ''' <summary>The cities of the province chosen in Combo, read from Province.xml, in the order of Cmbcitys.</summary>
    Public X_Name_City As New List(Of String), X_longitude As New List(Of String), X_latitude As New List(Of String)

    ''' <summary>
    ''' Fills X_Name_City, X_longitude, X_latitude and FrmMain.Cmbcitys with the cities of the
    ''' province chosen in Combo. Combo's items follow the province lists, with a separator before
    ''' Others.
    ''' </summary>
    Public Sub Read_City(ByVal Combo As ComboBox)
        ' A new province is built and Load is called on every call; nothing is kept between calls
        ' here.
        Dim p As New province
        p.Load()
        ' All four targets are cleared before the Nothing check, so choosing the separator or
        ' nothing leaves them empty instead of showing the previous province's cities.
        X_Name_City.Clear()
        X_longitude.Clear()
        X_latitude.Clear()
        FrmMain.Cmbcitys.Items.Clear()
        ' Combo.SelectedIndex picks the list; -1 goes through ProvinceCities' range check and
        ' yields Nothing.
        Dim list As IList = ProvinceCities(p, Combo.SelectedIndex)
        If list Is Nothing Then Exit Sub
        ' Cities are added in list order, so position i in X_Name_City, X_longitude, X_latitude
        ' and Cmbcitys refers to the same city; duplicate names stay as separate entries and only
        ' their position tells them apart.
        For Each c As CityInfo In list
            X_Name_City.Add(c.Name)
            X_longitude.Add(c.Longitude)
            X_latitude.Add(c.Latitude)
            ' Only the name goes into the combo box, so code that turns a chosen item into
            ' coordinates must use its index into X_longitude and X_latitude.
            FrmMain.Cmbcitys.Items.Add(c.Name)
        Next
    End Sub

End Module
