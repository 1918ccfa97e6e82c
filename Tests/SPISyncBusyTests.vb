' Runs SPISyncBusy against relation and schedule rows that SyncCommon's SyncDBAccess has loaded,
' then checks both the in-memory row and the database column read back by direct SQL. The
' constructor resets the database, seeds one folder, two relations and seven schedules, and loads
' those three tables, so every test starts from rows that match the database. Lock streams from
' the make-busy calls are passed through Held so that Dispose can close them. Dispose closes the
' streams before it deletes the SyncBusy_*.tmp lock files, then disposes the data access and
' removes the temporary log.
Imports System.IO
Imports MELRADEXCommonLib
Imports SyncCommonLib
Imports SyncDBLib
Imports Xunit

''' <summary>
''' SPISyncBusy and SyncCommon as the sync engine joins them: rows loaded through SyncDBAccess from
''' the SQL Server stand-in, lock files in the product's data folder.
''' </summary>
Public Class SPISyncBusyTests
    Implements IDisposable

    Private Common As SyncCommon
    Private Busy As SPISyncBusy
    Private Tables As DBTables
    ''' <summary>
    ''' The MELRADEX log writes here, and ScheduleMakeAvailableReschedules reads back the message it
    ''' logs.
    ''' </summary>
    Private LogFile As String = Path.GetTempFileName
    ''' <summary>
    ''' Holds each lock stream a test obtained, so Dispose can close it even when an assertion fails
    ''' first.
    ''' </summary>
    Private Streams As New List(Of FileStream)

    Public Sub New()
        TestDatabase.Reset()
        TestDatabase.Execute("INSERT INTO DesktopFolders (DesktopFolderId, FolderName) VALUES (1, 'folder')")
        ' Relation 5 starts with both busy columns at zero. Relation 6 starts marked busy for
        ' schedule 7 under process id 999, and RelationResetBusyClearsAStaleRowOnly expects that
        ' row to be cleared.
        TestDatabase.Execute("INSERT INTO RelationRoots (RelationId, DesktopFolderId, RelationName, BusyScheduleId, BusyProcessId) VALUES (5, 1, 'idle', 0, 0), (6, 1, 'stale', 7, 999)")
        ' The two 'B' rows, 10 and 11, differ only in Flags, and
        ' ScheduleResetBusyRestoresTheStatusFromTheFlags expects them to be restored to different
        ' statuses.
        TestDatabase.Execute("INSERT INTO Schedules (ScheduleId, DesktopFolderId, Status, ScheduleType, Flags, SchedInterval, Repeat, RepeatInterval, RepeatUntil, RunTime) VALUES " &
                             "(7, 1, 'H', 0, 0, 1, 0, 0, 0, 0.25), (8, 1, 'H', 2, 0, 1, 0, 0, 0, 0.25), (9, 1, 'D', 0, 0, 0, 0, 0, 0, 0), " &
                             "(10, 1, 'B', 0, 1, 0, 0, 0, 0, 0), (11, 1, 'B', 0, 2, 0, 0, 0, 0, 0), (12, 1, 'M', 0, 0, 0, 0, 0, 0, 0), (13, 1, 'W', 0, 0, 0, 0, 0, 0, 0)")
        Dim MELRADEX As New MELRADEXCommon
        MELRADEX.ProductName = "SyncTests"
        MELRADEX.cMELRADEXLog.LogFile = LogFile
        Common = New SyncCommon(MELRADEX)
        Busy = New SPISyncBusy(Common)
        Tables = Common.cSyncDBAccess.Tables
        ' The tables are loaded after the inserts so that the rows start Unchanged, which the
        ' RowState assertions rely on.
        TestDatabase.Load(Common.cSyncDBAccess, Tables.DesktopFolders, Tables.RelationRoots, Tables.Schedules)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Stream As FileStream In Streams
            If Stream IsNot Nothing Then Stream.Dispose()
        Next
        ' Only the directory of LockPathBasePath(False) is used, and the wildcard removes every
        ' SyncBusy_*.tmp file there, including lock files the code under test created itself.
        For Each LockFile As String In Directory.GetFiles(Path.GetDirectoryName(Common.LockPathBasePath(False)), "SyncBusy_*.tmp")
            File.Delete(LockFile)
        Next
        Common.cSyncDBAccess.Dispose()
        File.Delete(LogFile)
    End Sub

    ''' <summary>
    ''' Records the stream for Dispose and returns it unchanged, so a call can be wrapped inline; a
    ''' Nothing entry is skipped when disposing.
    ''' </summary>
    Private Function Held(ByVal Stream As FileStream) As FileStream
        Streams.Add(Stream)
        Return Stream
    End Function

    ''' <summary>
    ''' Reads one column straight from the database, bypassing the DataSet; the key column is
    ''' ScheduleId for Schedules and RelationId for every other table.
    ''' </summary>
    Private Function Column(ByVal Table As String, ByVal Name As String, ByVal Id As Integer) As Object
        Return TestDatabase.Scalar(String.Format("SELECT {1} FROM {0} WHERE {2} = {3}", Table, Name, If(Table = "Schedules", "ScheduleId", "RelationId"), Id))
    End Function

    <Fact>
    Public Sub RelationMakeBusyMarksTheRowAndHoldsTheLock()
        Dim Relation As DBTables.RelationRootsRow = Tables.RelationRoots.FindByRelationId(5)
        Dim Stream As FileStream = Nothing
        Assert.True(Busy.RelationMakeBusy(Relation, 7, 33, Stream))
        Held(Stream)
        Assert.Equal(33, Column("RelationRoots", "BusyExecId", 5))
        Assert.Equal(Process.GetCurrentProcess.Id, Column("RelationRoots", "BusyProcessId", 5))

        Dim Second As FileStream = Nothing
        ' A second claim on a relation that is already busy must fail without returning a stream
        ' and without leaving a pending edit on the row, so exec id 33 stays and the row stays
        ' Unchanged.
        Assert.False(Busy.RelationMakeBusy(Relation, 8, 44, Second))
        Assert.Null(Second)
        Assert.Equal(33, Relation.BusyExecId)
        Assert.Equal(DataRowState.Unchanged, Relation.RowState)
    End Sub

    <Fact>
    Public Sub RelationMakeAvailableClearsTheRowAndFreesTheLock()
        Dim Relation As DBTables.RelationRootsRow = Tables.RelationRoots.FindByRelationId(5)
        Dim Stream As FileStream = Nothing
        Busy.RelationMakeBusy(Relation, 7, 33, Stream)
        Assert.True(Busy.RelationMakeAvailable(Relation, Stream))
        Assert.Null(Stream)
        Assert.Equal(0, Column("RelationRoots", "BusyProcessId", 5))
        Assert.Equal(0, Column("RelationRoots", "BusyScheduleId", 5))
        ' Once the relation is released, its _R5.tmp lock file can be taken again.
        Assert.NotNull(Held(MELRADEXMsgManager.cMELRADEX.MELRADEX_FileLockSet(Common.LockPathBasePath(False) & "_R5.tmp")))
    End Sub

    <Fact>
    Public Sub RelationResetBusyClearsAStaleRowOnly()
        ' Relation 5 carries no busy marks, so there is nothing to reset and the call returns
        ' False.
        Assert.False(Busy.RelationResetBusy(Tables.RelationRoots.FindByRelationId(5)))
        Assert.True(Busy.RelationResetBusy(Tables.RelationRoots.FindByRelationId(6)))
        Assert.Equal(0, Column("RelationRoots", "BusyProcessId", 6))
        Assert.Equal(0, Column("RelationRoots", "BusyScheduleId", 6))
    End Sub

    <Fact>
    Public Sub ScheduleMakeBusyRecordsTheStatusItHad()
        Dim Stream As FileStream = Nothing
        ' The same Stream variable is reused for each schedule, so each stream is registered
        ' before the next call overwrites it.
        For Each ScheduleId As Integer In {7, 8, 9}
            Assert.True(Busy.ScheduleMakeBusy(Tables.Schedules.FindByScheduleId(ScheduleId), 1, Stream))
            Held(Stream)
            Assert.Equal("B", Column("Schedules", "Status", ScheduleId))
        Next
        ' The flag records the status before the run: H on schedule 7 gives WasRunning, D on
        ' schedule 9 gives WasDisabled, and schedule 8 (ScheduleType 2) gets none.
        Assert.Equal(CInt(MELRADEXCommon.ScheduleFlags.WasRunning), Column("Schedules", "Flags", 7))
        Assert.Equal(0, Column("Schedules", "Flags", 8))
        Assert.Equal(CInt(MELRADEXCommon.ScheduleFlags.WasDisabled), Column("Schedules", "Flags", 9))

        Dim AlreadyBusy As Boolean
        ' The overload with AlreadyBusy tells the caller that the failure came from the schedule
        ' already being 'B'.
        Assert.False(Busy.ScheduleMakeBusy(Tables.Schedules.FindByScheduleId(7), 2, Stream, AlreadyBusy))
        Assert.True(AlreadyBusy)
    End Sub

    <Fact>
    Public Sub ScheduleMakeAvailableReschedules()
        Dim Repeating As DBTables.SchedulesRow = Tables.Schedules.FindByScheduleId(7)
        Dim Stream As FileStream = Nothing
        Busy.ScheduleMakeBusy(Repeating, 1, Stream)
        Assert.True(Busy.ScheduleMakeAvailable(Repeating, Stream))
        Assert.Null(Stream)
        Assert.Equal("W", Column("Schedules", "Status", 7))
        Assert.True(CDate(Column("Schedules", "NextExecution", 7)) > Date.Now)

        Dim OneTime As DBTables.SchedulesRow = Tables.Schedules.FindByScheduleId(9)
        Busy.ScheduleMakeBusy(OneTime, 1, Stream)
        Busy.ScheduleMakeAvailable(OneTime, Stream)
        Assert.Equal("D", Column("Schedules", "Status", 9))
        Assert.Contains("Schedule 9 has no further run.", File.ReadAllText(LogFile))
    End Sub

    <Fact>
    Public Sub ScheduleResetBusyRestoresTheStatusFromTheFlags()
        ' Each schedule maps to the status the test expects after reset: Flags 1 gives H, Flags 2
        ' gives D, and 'M' with no flags gives W. Flags are cleared in every case.
        For Each Expected In {New With {.Id = 10, .Status = "H"}, New With {.Id = 11, .Status = "D"}, New With {.Id = 12, .Status = "W"}}
            Assert.True(Busy.ScheduleResetBusy(Tables.Schedules.FindByScheduleId(Expected.Id)))
            Assert.Equal(Expected.Status, Column("Schedules", "Status", Expected.Id))
            Assert.Equal(0, Column("Schedules", "Flags", Expected.Id))
        Next
        ' Schedule 13 is already waiting, so the reset reports False and leaves no pending edit on
        ' the row.
        Assert.False(Busy.ScheduleResetBusy(Tables.Schedules.FindByScheduleId(13)))
        Assert.Equal(DataRowState.Unchanged, Tables.Schedules.FindByScheduleId(13).RowState)
    End Sub

    <Fact>
    Public Sub ARowChangedInTheDatabaseIsRefilledAndTheUpdateRetried()
        ' Changing the row behind the loaded DataSet makes the first save meet a mismatch; the
        ' test expects a refill and retry that keeps both the new name and exec id 33.
        TestDatabase.Execute("UPDATE RelationRoots SET RelationName = 'renamed' WHERE RelationId = 5")
        Dim Stream As FileStream = Nothing
        Assert.True(Busy.RelationMakeBusy(Tables.RelationRoots.FindByRelationId(5), 7, 33, Stream))
        Held(Stream)
        Assert.Equal("renamed", Tables.RelationRoots.FindByRelationId(5).RelationName)
        Assert.Equal("renamed", Column("RelationRoots", "RelationName", 5))
        Assert.Equal(33, Column("RelationRoots", "BusyExecId", 5))
    End Sub
End Class
