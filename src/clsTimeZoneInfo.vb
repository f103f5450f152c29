''' <summary>
''' A time zone as the printer's date and time settings name it, built on .NET's TimeZoneInfo.
''' </summary>
Public Class clsTimeZoneInfo

    Public ReadOnly Property Id As String
    Private ReadOnly tziZone As TimeZoneInfo

    Private Sub New(ByVal tziSystemZone As TimeZoneInfo)
        Id = tziSystemZone.Id
        tziZone = tziSystemZone
    End Sub

    ''' <summary>
    ''' The zones this computer knows, by standard offset and name.
    ''' </summary>
    Public Shared Function GetTimeZones() As clsTimeZoneInfo()
        Return TimeZoneInfo.GetSystemTimeZones().OrderBy(Function(z) z.BaseUtcOffset).ThenBy(Function(z) z.Id) _
            .Select(Function(z) New clsTimeZoneInfo(z)).ToArray
    End Function

    Public Overrides Function ToString() As String
        Return "(UTC" & StandardOffset & ") " & Id
    End Function

    ''' <summary>
    ''' The offsets from UTC as the printer takes them, such as -05:00.
    ''' </summary>
    Public ReadOnly Property StandardOffset As String
        Get
            Return OffsetText(tziZone.BaseUtcOffset)
        End Get
    End Property

    Public ReadOnly Property CurrentOffset As String
        Get
            Return OffsetText(tziZone.GetUtcOffset(DateTime.UtcNow))
        End Get
    End Property

    Private Shared Function OffsetText(ByVal tsOffset As TimeSpan) As String
        Return If(tsOffset < TimeSpan.Zero, "-", "+") & tsOffset.Duration.ToString("hh\:mm")
    End Function

    ''' <summary>
    ''' The local times at which daylight saving time begins and ends in the year, found from the
    ''' zone's own changes; Nothing where the clocks do not change that year.
    ''' </summary>
    Public Function DaylightChanges(ByVal intYear As Integer) As DateTime()
        Dim dtBegin, dtEnd As DateTime
        Dim dtUtc As New DateTime(intYear, 1, 1, 0, 0, 0, DateTimeKind.Utc)
        Dim blDaylight As Boolean = tziZone.IsDaylightSavingTime(dtUtc)
        Do While dtUtc.Year = intYear
            Dim dtNext As DateTime = dtUtc.AddMinutes(30)
            Dim blNext As Boolean = tziZone.IsDaylightSavingTime(dtNext)
            If blNext And Not blDaylight Then dtBegin = dtNext + tziZone.GetUtcOffset(dtUtc)
            If blDaylight And Not blNext Then dtEnd = dtNext + tziZone.GetUtcOffset(dtUtc)
            blDaylight = blNext
            dtUtc = dtNext
        Loop
        Return If(dtBegin = Nothing Or dtEnd = Nothing, Nothing, New DateTime() {dtBegin, dtEnd})
    End Function

End Class
