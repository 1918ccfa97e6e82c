' Tests SyncCommon.Reschedule on a detached schedules row built by Rescheduled. That row's last
' planned run is Monday at 06:00, with RunTime 0.25 of a day and repeats allowed until 0.5, which
' is noon. Each call resets Severity and StatusMsg, so the assertions see only that call's
' outcome.
Imports MELRADEXCommonLib
Imports SyncCommonLib
Imports SyncDBLib
Imports Xunit

Public Class SyncCommonTests
    Private Shared ReadOnly Monday As New Date(2026, 3, 2, 6, 0, 0)
    Private Common As New SyncCommon(New MELRADEXCommon)
    Private Severity As MELRADEXCommon.EventSeverity
    Private StatusMsg As String

    ''' <summary>
    ''' Reschedules a schedule whose current run is Monday 2 March 2026 at 06:00.
    ''' </summary>
    Private Function Rescheduled(ByVal Interval As SyncCommon.SchedIntervals, Optional ByVal Mask As String = "", Optional ByVal RepeatInterval As Double = 0,
                                 Optional ByVal Terminate As Date = Nothing, Optional ByVal AfterRun As Boolean = False) As DBTables.SchedulesRow
        Dim Row As DBTables.SchedulesRow = New DBTables().Schedules.NewSchedulesRow
        Row.ScheduleId = 4
        Row.Status = "D"
        Row.SchedInterval = Interval
        Row.RunTime = 0.25
        Row.NextSchedExec = Monday
        ' Weekdays takes the first seven characters of the mask while Days and Months take all of
        ' it, so one mask argument serves the weekly and monthly cases.
        Row.Weekdays = Left(Mask, 7)
        Row.Days = Mask
        Row.Months = Mask
        Row.Repeat = CByte(If(RepeatInterval > 0, 1, 0))
        Row.RepeatInterval = RepeatInterval
        Row.RepeatUntil = 0.5
        ' Terminate is set only when a date is passed, leaving it unset for the default.
        If Terminate <> Nothing Then Row.Terminate = Terminate
        Severity = 0
        StatusMsg = ""
        Common.Reschedule(Severity, Nothing, StatusMsg, Row, AfterRun)
        Return Row
    End Function

    <Fact>
    Public Sub RescheduleFollowsTheScheduleCalendar()
        Dim Daily As DBTables.SchedulesRow = Rescheduled(SyncCommon.SchedIntervals.Daily)
        Assert.Equal("W", Daily.Status)
        Assert.Equal(Monday.AddDays(1), Daily.NextSchedExec)
        Assert.Equal(Monday.AddDays(1), Daily.NextExecution)
        Assert.Equal(0, CInt(Severity))

        Assert.Equal(Monday.AddDays(4), Rescheduled(SyncCommon.SchedIntervals.Weekly, "0100010").NextExecution)
        Assert.Equal(New Date(2026, 5, 1, 6, 0, 0), Rescheduled(SyncCommon.SchedIntervals.Monthly, "10001").NextExecution)

        Dim Repeating As DBTables.SchedulesRow = Rescheduled(SyncCommon.SchedIntervals.Daily, RepeatInterval:=0.25)
        ' From 06:00, a 0.25-day repeat gives 12:00, which still fits the noon window, so the next
        ' run is the same day and NextSchedExec stays Monday. A 0.3-day repeat gives 13:12, which
        ' is past noon, so the next run falls to the next day.
        Assert.Equal(Monday.AddHours(6), Repeating.NextExecution)
        Assert.Equal(Monday, Repeating.NextSchedExec)
        Assert.Equal(Monday.AddDays(1), Rescheduled(SyncCommon.SchedIntervals.Daily, RepeatInterval:=0.3).NextExecution)

        Dim AfterRun As DBTables.SchedulesRow = Rescheduled(SyncCommon.SchedIntervals.Daily, AfterRun:=True)
        ' With AfterRun the next run is counted from now, not from Monday.
        Assert.InRange(AfterRun.NextExecution, Date.Now, Date.Now.AddDays(1))

        Dim OneTime As DBTables.SchedulesRow = Rescheduled(SyncCommon.SchedIntervals.Once)
        Assert.Equal("D", OneTime.Status)
        Assert.Equal(MELRADEXCommon.EventSeverity.Warning, Severity)
        Assert.Equal("Schedule 4 has no further run.", StatusMsg)
        ' A Terminate of Monday noon comes before the next daily run, so the schedule is disabled
        ' with a warning and NextSchedExec is left at Monday.
        Dim Terminated As DBTables.SchedulesRow = Rescheduled(SyncCommon.SchedIntervals.Daily, Terminate:=Monday.AddHours(12))
        Assert.Equal("D", Terminated.Status)
        Assert.Equal(Monday, Terminated.NextSchedExec)
        Assert.Equal(MELRADEXCommon.EventSeverity.Warning, Severity)
    End Sub
End Class
