Imports MELRADEXCommonLib
Imports DBTables = SyncDBLib.DBTables

''' <summary>
''' What the sync libraries share: the product's database access, the folder of the lock files, the
''' schedules' calendar and the product's log.
''' </summary>
Public Class SyncCommon
  Private Const ModuleName As String = "SyncCommon"   'for use with MELRADEX error and trace routines

  ''' <summary>
  ''' Codes of Schedules.SchedInterval, the calendar that Reschedule follows. A schedule runs at
  ''' RunTime (a fraction of a day) on the days its code picks. The masks hold one character a day,
  ''' "1" for a day on which it runs: Weekdays from Sunday to Saturday, Days from the 1st to the
  ''' 31st, Months from January to December.
  ''' </summary>
  Public Enum SchedIntervals As Byte
    ''' <summary>Runs once, at NextSchedExec; there is no next run.</summary>
    Once = 0
    ''' <summary>Every day.</summary>
    Daily = 1
    ''' <summary>On the days marked in Weekdays.</summary>
    Weekly = 2
    ''' <summary>On the days marked in Days, in the months marked in Months.</summary>
    Monthly = 3
  End Enum

  Public Enum SyncStsTypes
    ReselectAccount = 1
  End Enum

  Public SyncStatus As SyncStsTypes

  Private m_SyncDBAccess As SyncDBLib.SyncDBAccess

  Public ReadOnly Property cSyncDBAccess() As SyncDBLib.SyncDBAccess
    Get
      Return m_SyncDBAccess
    End Get
  End Property

  ''' <summary>
  ''' Makes the process-wide MELRADEXCommon clsMELRADEX and its own SyncDBAccess.
  ''' </summary>
  Public Sub New(ByVal clsMELRADEX As MELRADEXCommon)
    Const ThisRoutineName As String = ModuleName & ".New"
    Dim ThisRoutineInstance As Integer
    Try
      ' Must be assigned before the routine push below, which calls through it.
      cMELRADEX = clsMELRADEX
      ThisRoutineInstance = cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName)
      m_SyncDBAccess = New SyncDBLib.SyncDBAccess(clsMELRADEX)
    Catch ex As Exception
      MELRADEX_AssertErrAttach(ex)
      Throw
    Finally
      cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
    End Try
  End Sub

  ''' <summary>
  ''' The start of the lock files' paths, in the product's data folder of the current user, or with
  ''' AllUsers of all users of the machine. The folder is made when it is missing.
  ''' </summary>
  Public Function LockPathBasePath(ByVal AllUsers As Boolean) As String
    Dim DataFolder As String = If(AllUsers, Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), cMELRADEX.SharedDataFolder)
    DataFolder = IO.Path.Combine(DataFolder, cMELRADEX.ProductName)
    IO.Directory.CreateDirectory(DataFolder)
    Return IO.Path.Combine(DataFolder, "SyncBusy")
  End Function

  ''' <summary>
  ''' Works out the schedule's next run from its timing columns and sets Status "W", NextSchedExec
  ''' (the next day of its calendar, at RunTime) and NextExecution (the next run). With Repeat set,
  ''' the run repeats every RepeatInterval (a fraction of a day) up to RepeatUntil (a time of day)
  ''' before the calendar's next day. The next run comes after the current NextSchedExec and, with
  ''' AfterRun, after now. When there is none, or it would fall after Terminate, the row stays as it
  ''' is and the severity, category and message tell the caller what to log.
  ''' </summary>
  Public Sub Reschedule(ByRef Severity As MELRADEXCommon.EventSeverity, ByRef Category As MELRADEXCommon.EventCategory, ByRef StatusMsg As String,
                        ByVal SchedulesRow As DBTables.SchedulesRow, ByVal AfterRun As Boolean)
    With SchedulesRow
      Dim Current As Date = If(.IsNextSchedExecNull, Date.MinValue, .NextSchedExec)
      Dim Earliest As Date = If(AfterRun OrElse .IsNextSchedExecNull, Date.Now, Current)
      Dim NextSlot As Date = Current
      Dim NextRun As Date = Date.MaxValue
      If Not .IsNull("Repeat") AndAlso .Repeat <> 0 AndAlso Not .IsNull("RepeatInterval") AndAlso .RepeatInterval > 0 AndAlso Not .IsNextSchedExecNull Then
        Dim Repeat As Date = Current.AddDays(.RepeatInterval)
        If Repeat <= Earliest Then Repeat = Current.AddDays((Math.Floor((Earliest - Current).TotalDays / .RepeatInterval) + 1) * .RepeatInterval)
        If Not .IsNull("RepeatUntil") AndAlso Repeat <= Current.Date.AddDays(.RepeatUntil) Then NextRun = Repeat
      End If
      If NextRun = Date.MaxValue AndAlso Not .IsNull("SchedInterval") AndAlso .SchedInterval <> SchedIntervals.Once Then
        Dim FirstDay As Date = If(Earliest > Current, Earliest, Current).Date
        For Day As Integer = 0 To 366 * 4
          Dim Slot As Date = FirstDay.AddDays(Day).AddDays(If(.IsRunTimeNull, 0, .RunTime))
          If Slot > Current AndAlso Slot > Earliest AndAlso OnCalendar(SchedulesRow, Slot) Then
            NextSlot = Slot
            NextRun = Slot
            Exit For
          End If
        Next
      End If
      If NextRun = Date.MaxValue OrElse (Not .IsNull("Terminate") AndAlso NextRun > .Terminate) Then
        Severity = MELRADEXCommon.EventSeverity.Warning
        Category = MELRADEXCommon.EventCategory.System
        StatusMsg = String.Format("Schedule {0} has no further run.", .ScheduleId)
        Return
      End If
      .NextSchedExec = NextSlot
      .NextExecution = NextRun
      .Status = "W"
    End With
  End Sub

  Private Shared Function OnCalendar(ByVal SchedulesRow As DBTables.SchedulesRow, ByVal Day As Date) As Boolean
    With SchedulesRow
      Select Case .SchedInterval
        Case SchedIntervals.Daily
          Return True
        Case SchedIntervals.Weekly
          Return Marked(.Item("Weekdays"), Day.DayOfWeek)
        Case SchedIntervals.Monthly
          Return Marked(.Item("Days"), Day.Day - 1) AndAlso Marked(.Item("Months"), Day.Month - 1)
      End Select
    End With
    Return False
  End Function

  Private Shared Function Marked(ByVal Mask As Object, ByVal Index As Integer) As Boolean
    Return Index < Len(Mask.ToString) AndAlso Mask.ToString.Chars(Index) = "1"c
  End Function

  ''' <summary>
  ''' Writes an event to the product's log when ToLogFile is set, with the details that are given.
  ''' The Windows event log, the job log and alerts belong to the host program, so ToEventLog,
  ''' ToJobLog and ToAlert have nothing to write to here.
  ''' </summary>
  Public Sub LogEvent(ByVal Severity As MELRADEXCommon.EventSeverity, ByVal Category As MELRADEXCommon.EventCategory, ByVal EventDesc As String,
                      Optional ByVal EventDesc2 As String = "", Optional ByVal ToEventLog As Boolean = False, Optional ByVal FileName As String = "",
                      Optional ByVal ToJobLog As Boolean = False, Optional ByVal BytesCopied As Long = 0, Optional ByVal Duration As Double = 0,
                      Optional ByVal MsgNum As Integer = -1, Optional ByVal ToAlert As Boolean = False, Optional ByVal ToLogFile As Boolean = False)
    If Not ToLogFile Then Return
    Dim Line As New Text.StringBuilder(String.Format("{0} {1}: {2}", Severity, Category, EventDesc))
    If Len(EventDesc2) Then Line.Append(" " & EventDesc2)
    If Len(FileName) Then Line.Append(" File=" & FileName)
    If BytesCopied Then Line.Append(" Bytes=" & BytesCopied)
    If Duration Then Line.Append(" Duration=" & Duration)
    If MsgNum >= 0 Then Line.Append(" Msg=" & MsgNum)
    cMELRADEX.cMELRADEXLog.InsertMsg(Line.ToString, True, True)
  End Sub

  ''' <summary>
  ''' Writes the exception, with the routine stack and Detail, to the product's log. A library shows
  ''' no message box, so Style only marks the entry.
  ''' </summary>
  Public Sub DebugNotify(ByVal Ex As Exception, Optional ByVal Detail As String = "", Optional ByVal Style As MsgBoxStyle = MsgBoxStyle.OkOnly)
    MELRADEX_AssertErrAttach(Ex, "", Detail)
    cMELRADEX.MELRADEX_DebugNotify(Ex, Style)
  End Sub
End Class
