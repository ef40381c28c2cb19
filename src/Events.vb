''' <summary>
''' The four event lists, each kept in its own file beside the executable: shamsi.xml (solar
''' year, 366 days), ghamari.xml (lunar year, 12 months of 30 days), miladi.xml (Gregorian year,
''' 366 days) and personal.xml (the user's own, by solar days). Dates holds each day as "mm/dd"
''' of its own calendar.
''' </summary>
<Serializable()> _
Public Class Events
    Public Property Shamsi As New List(Of Shamsi)
    Public Property Ghamari As New List(Of Ghamari)
    Public Property Miladi As New List(Of Miladi)
    Public Property Personal As New List(Of Personal)

    Private Shared Function FilePath(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    ''' <summary>A missing file keeps its list as it is.</summary>
    Private Shared Function Read(Of T)(ByVal name As String, ByVal current As List(Of T)) As List(Of T)
        If Not File.Exists(FilePath(name)) Then Return current
        Using sr As New StreamReader(FilePath(name))
            Return CType(New XmlSerializer(GetType(List(Of T))).Deserialize(sr), List(Of T))
        End Using
    End Function

    Private Shared Sub Write(Of T)(ByVal name As String, ByVal list As List(Of T))
        Using sw As New StreamWriter(FilePath(name))
            Call New XmlSerializer(GetType(List(Of T))).Serialize(sw, list)
        End Using
    End Sub

    Public Sub Load()
        Shamsi = Read("shamsi.xml", Shamsi)
        Ghamari = Read("ghamari.xml", Ghamari)
        Miladi = Read("miladi.xml", Miladi)
        Personal = Read("personal.xml", Personal)
    End Sub

    Public Sub Save()
        Write("shamsi.xml", Shamsi)
        Write("ghamari.xml", Ghamari)
        Write("miladi.xml", Miladi)
        Write("personal.xml", Personal)
    End Sub
End Class

''' <summary>The lists that the event editor fills from one event list and shows.</summary>
Public Module XML
    Public SH_XDay, SH_XMonth, SH_XEvent, SH_XHoliday, SH_XDate, SH_XPicture As New List(Of String)
    Public GH_XDay, GH_XMonth, GH_XEvent, GH_XHoliday, GH_XDate, GH_XPicture As New List(Of String)
    Public M_XDay, M_XMonth, M_XEvent, M_XDate, M_XPicture As New List(Of String)
    Public P_XDay, P_XMonth, P_XEvent, P_XHoliday, P_XDate, P_XPicture As New List(Of String)
End Module

''' <summary>
''' Today's events: SH (solar), GH (lunar, with the lunar-month setting) and M (Gregorian), and
''' whether today is a holiday in the solar or lunar list.
''' </summary>
Public Module TodayEvents
    Public SH, GH, M As String
    Public HolidayToday As Boolean

    ''' <summary>The "mm/dd" of a "yyyy/mm/dd" text.</summary>
    Private Function MonthDay(ByVal dateText As String) As String
        Return dateText.Substring(dateText.IndexOf("/"c) + 1)
    End Function

    ''' <summary>A day's solar, lunar and Gregorian events and "True" when it is a holiday in the solar or lunar list.</summary>
    Public Function DayEvents(ByVal day As Date) As String()
        Dim list As New Events
        list.Load()
        Dim s As Shamsi = list.Shamsi.Find(Function(x) x.Dates = MonthDay(M2S(day)))
        Dim g As Ghamari = list.Ghamari.Find(Function(x) x.Dates = MonthDay(M2G(day)))
        Dim d As Miladi = list.Miladi.Find(Function(x) x.Dates = Format(day, "MM/dd"))
        Dim holiday As Boolean = (s IsNot Nothing AndAlso s.Holiday = "True") Or (g IsNot Nothing AndAlso g.Holiday = "True")
        Return {If(s Is Nothing, "", s.Events), If(g Is Nothing, "", g.Events), If(d Is Nothing, "", d.Events), holiday.ToString()}
    End Function

    ''' <summary>Sets SH, GH, M and HolidayToday for the day.</summary>
    Public Sub ReadTodayEvents(ByVal today As Date)
        Dim found() As String = DayEvents(today)
        SH = found(0)
        GH = found(1)
        M = found(2)
        HolidayToday = (found(3) = "True")
    End Sub

    ''' <summary>The events that have text, one a line, as the tray's balloon shows them.</summary>
    Public Function SetLine(ByVal dates() As String) As String
        Return String.Join(vbCrLf, dates.Where(Function(x) Not String.IsNullOrEmpty(x)))
    End Function
End Module
