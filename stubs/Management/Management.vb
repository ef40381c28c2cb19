' Stand-in for WMI (System.Management): Windows' management service is not on this machine and
' Mono's System.Management is not implemented. Only the query the program makes is answered:
' "SELECT * FROM Win32_OperatingSystem" gives one object whose InstallDate is the time this
' machine's system was installed, read from the file system, in WMI's datetime text.

Namespace System.Management

    Public Class ManagementObject
        Private ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(properties As Dictionary(Of String, Object))
            For Each p In properties
                Me.Properties(p.Key) = p.Value
            Next
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return Properties(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly Query As String

        Public Sub New(queryString As String)
            Query = queryString
        End Sub

        ''' <summary>The objects of the query; only Win32_OperatingSystem is known here.</summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim result As New ManagementObjectCollection
            If Query.Trim().EndsWith("FROM Win32_OperatingSystem", StringComparison.OrdinalIgnoreCase) Then
                Dim installed As Date = {"/", "/etc"}.Where(AddressOf Directory.Exists) _
                    .SelectMany(Function(d) {Directory.GetCreationTime(d), Directory.GetLastWriteTime(d)}).Min()
                result.Add(New ManagementObject(New Dictionary(Of String, Object) From {
                    {"InstallDate", ManagementDateTimeConverter.ToDmtfDateTime(installed)}}))
            End If
            Return result
        End Function
    End Class

    ''' <summary>WMI's datetime text: yyyyMMddHHmmss.ffffff and the offset from UTC in minutes (+210).</summary>
    Public NotInheritable Class ManagementDateTimeConverter

        Public Shared Function ToDmtfDateTime(value As Date) As String
            Dim offset As Integer = CInt(TimeZone.CurrentTimeZone.GetUtcOffset(value).TotalMinutes)
            Return value.ToString("yyyyMMddHHmmss.ffffff", Globalization.CultureInfo.InvariantCulture) & If(offset < 0, "-", "+") & Math.Abs(offset).ToString("000")
        End Function

        ''' <summary>The local time of a WMI datetime text.</summary>
        Public Shared Function ToDateTime(dmtfDate As String) As Date
            Dim local As Date = Date.ParseExact(dmtfDate.Substring(0, 21), "yyyyMMddHHmmss.ffffff", Globalization.CultureInfo.InvariantCulture)
            Dim offset As Integer = CInt(dmtfDate.Substring(22, 3)) * If(dmtfDate(21) = "-"c, -1, 1)
            Return DateTime.SpecifyKind(local.AddMinutes(-offset), DateTimeKind.Utc).ToLocalTime()
        End Function
    End Class

End Namespace
