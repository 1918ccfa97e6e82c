Imports System.IO
Imports MELRADEXCommonLib
Imports SyncCommonLib
Imports SyncDBLib
Imports SyncObjSecurityLib

''' <summary>
''' Does what a calling program of the libraries does: saves a desktop folder with a schedule and a
''' relation, gives them default security, marks them busy and available again and deletes the
''' relation's history.
''' </summary>
Module Program

    ''' <summary>
    ''' Builds the process-wide MELRADEXCommon, then SyncCommon (whose constructor makes it the
    ''' shared cMELRADEX and creates the database access), and passes SyncCommon to the security and
    ''' busy helpers. It loads five tables and, when folder 1 is missing, seeds it with a daily
    ''' schedule, a relation, a node and a file action. It then adds default security and prints the
    ''' effective rights. It marks schedule 1 and then relation 1 busy and available again, and
    ''' finally deletes the history of relation 1.
    ''' </summary>
    Sub Main()
        Dim MELRADEX As New MELRADEXCommon
        Dim Common As New SyncCommon(MELRADEX)
        Dim Security As New SyncObjSecurity(MELRADEX, Common)
        Dim Busy As New SPISyncBusy(Common)
        Dim Access As SyncDBAccess = Common.cSyncDBAccess
        Dim Tables As DBTables = Access.Tables

        ' Each table gets its adapter and is filled before the lookup below, so a second run finds
        ' folder 1 already saved and adds nothing.
        For Each Table As DataTable In {Tables.DesktopFolders, Tables.Schedules, Tables.RelationRoots, Tables.Nodes, Tables.FileActions}
            Access.DataAdapterInit(Table, True)
            Access.DataAdapterFill(Table)
        Next
        If Tables.DesktopFolders.FindByDesktopFolderId(1) Is Nothing Then
            Tables.DesktopFolders.AddDesktopFoldersRow(1, "Documents", "", 1, Date.UtcNow, MELRADEX.MELRADEX_GetLogonId, 0)
            Dim Schedule As DBTables.SchedulesRow = Tables.Schedules.NewSchedulesRow
            Schedule.ScheduleId = 1
            Schedule.DesktopFolderId = 1
            Schedule.ScheduleName = "Every morning"
            Schedule.ScheduleType = 0
            Schedule.Status = "W"
            Schedule.SchedInterval = SyncCommon.SchedIntervals.Daily
            ' RunTime is a fraction of a day, the unit Reschedule uses: 0.25 is 06:00.
            Schedule.RunTime = 0.25
            ' Today plus 0.25 days is today at 06:00, the first slot on this daily calendar.
            Schedule.NextSchedExec = Date.Today.AddDays(0.25)
            Schedule.Flags = 0
            Tables.Schedules.AddSchedulesRow(Schedule)
            Dim Relation As DBTables.RelationRootsRow = Tables.RelationRoots.NewRelationRootsRow
            Relation.RelationId = 1
            Relation.DesktopFolderId = 1
            Relation.RelationName = "Documents to backup"
            Relation.Flags = 0
            Tables.RelationRoots.AddRelationRootsRow(Relation)
            Tables.Nodes.Rows.Add(1, 1, "Documents")
            Tables.FileActions.AddFileActionsRow(1, 1, "report.txt", 1, 0, 0, False, 0, 0)
            ' Saves the folder row first, then the schedule and relation rows that refer to it
            ' through DesktopFolderId 1.
            For Each Table As DataTable In {Tables.DesktopFolders, Tables.Schedules, Tables.RelationRoots, Tables.Nodes, Tables.FileActions}
                Access.DataAdapterUpdate(Table)
            Next
        End If
        Console.WriteLine("Desktop folder 1 with schedule 1 and relation 1 saved.")

        Security.AddDefaultSecurity()
        Console.WriteLine("Default security rows: {0}", Tables.Security.Count)
        Console.WriteLine("Effective rights of {0} on folder 1: {1}", MELRADEX.MELRADEX_GetLogonId,
                          Security.EffectiveRights(1, 0, 0, Tables.Security, False))

        ' The same Lock variable goes to every busy and available call below.
        Dim Lock As FileStream = Nothing
        Dim ScheduleRow As DBTables.SchedulesRow = Tables.Schedules.FindByScheduleId(1)
        Busy.ScheduleMakeBusy(ScheduleRow, 1, Lock)
        ' Looks the row up again by key, so the status printed is the one in the table after the
        ' call.
        Console.WriteLine("Schedule 1 busy: status {0}", Tables.Schedules.FindByScheduleId(1).Status)
        Busy.ScheduleMakeAvailable(Tables.Schedules.FindByScheduleId(1), Lock)
        ScheduleRow = Tables.Schedules.FindByScheduleId(1)
        Console.WriteLine("Schedule 1 available: status {0}, next run {1:yyyy-MM-dd HH:mm}", ScheduleRow.Status, ScheduleRow.NextExecution)

        Dim RelationRow As DBTables.RelationRootsRow = Tables.RelationRoots.FindByRelationId(1)
        Busy.RelationMakeBusy(RelationRow, 1, 1, Lock)
        Console.WriteLine("Relation 1 busy: process {0}", Tables.RelationRoots.FindByRelationId(1).BusyProcessId)
        Busy.RelationMakeAvailable(Tables.RelationRoots.FindByRelationId(1), Lock)
        Console.WriteLine("Relation 1 available: process {0}", Tables.RelationRoots.FindByRelationId(1).BusyProcessId)

        ' The returned count is printed as the number of history records deleted.
        Console.WriteLine("History of relation 1 deleted: {0} records", Access.DeleteHistory(1))
        Security.Dispose()
        Access.Dispose()
    End Sub
End Module
