''' <summary>
''' The sun's place for the prayer times (Calcute_Owghat). Times are clock hours of Iran
''' (UTC+3:30); dates are solar days of the current solar year. Sun leaves the transit (noon)
''' hour in Array_Return(0) and the declination in degrees in Array_Return(1); loc2hor turns a
''' zenith angle into the hours between noon and the time the sun stands at it.
''' </summary>
Public NotInheritable Class OwghatSharee
    Public Shared Array_Return(1) As Double
    Private Const IranZone As Double = 3.5

    Private Shared Function Sin(ByVal degrees As Double) As Double
        Return Math.Sin(degrees * Math.PI / 180)
    End Function

    Private Shared Function Cos(ByVal degrees As Double) As Double
        Return Math.Cos(degrees * Math.PI / 180)
    End Function

    ''' <summary>The sun on solar month and day at the given clock hour, seen from the given longitude.</summary>
    Public Shared Sub Sun(ByVal month As Integer, ByVal day As Double, ByVal hour As Double, ByVal longitude As Double)
        Dim persian As New Globalization.PersianCalendar
        month = Math.Max(1, Math.Min(12, month))
        day = Math.Max(1, Math.Min(persian.GetDaysInMonth(Shamsi_Year, month), day))
        Dim noonUtc As Date = persian.ToDateTime(Shamsi_Year, month, CInt(day), 0, 0, 0, 0)
        ' Days from the J2000.0 epoch (2000-01-01 12:00 UT) at that hour.
        Dim n As Double = (noonUtc - #1/1/2000 12:00:00 PM#).TotalDays + (hour - IranZone) / 24
        Dim meanLongitude As Double = 280.46 + 0.9856474 * n
        Dim anomaly As Double = 357.528 + 0.9856003 * n
        Dim eclipticLongitude As Double = meanLongitude + 1.915 * Sin(anomaly) + 0.02 * Sin(2 * anomaly)
        Dim obliquity As Double = 23.439 - 0.0000004 * n
        Dim rightAscension As Double = Math.Atan2(Cos(obliquity) * Sin(eclipticLongitude), Cos(eclipticLongitude)) * 180 / Math.PI
        Dim declination As Double = Math.Asin(Sin(obliquity) * Sin(eclipticLongitude)) * 180 / Math.PI
        ' The equation of time, in hours, brought into -12..12.
        Dim equation As Double = (meanLongitude - rightAscension) / 15
        equation -= 24 * Math.Round(equation / 24)
        Array_Return(0) = Round(12 + IranZone - longitude / 15 - equation, 24)
        Array_Return(1) = declination
    End Sub

    ''' <summary>Hours between noon and the sun at the zenith angle, for the declination and latitude.</summary>
    Public Shared Function loc2hor(ByVal zenith As Double, ByVal declination As Double, ByVal latitude As Double) As Double
        Dim c As Double = (Cos(zenith) - Sin(latitude) * Sin(declination)) / (Cos(latitude) * Cos(declination))
        Return Math.Acos(Math.Max(-1, Math.Min(1, c))) * 180 / Math.PI / 15
    End Function

    ''' <summary>x brought into 0 up to the range.</summary>
    Public Shared Function Round(ByVal x As Double, ByVal range As Double) As Double
        Return x - range * Math.Floor(x / range)
    End Function

    ''' <summary>A clock time of the given hours, to the nearest second.</summary>
    Public Shared Function Hms(ByVal hours As Double) As Date
        Return Date.MinValue.AddSeconds(Math.Round(Round(hours, 24) * 3600) Mod 86400)
    End Function
End Class
