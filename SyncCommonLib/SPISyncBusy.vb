Imports SPI = MELRADEXCommonLib.MELRADEXCommon
Imports SPIDB = SPIDBLib.SPIDB
Imports SPIDBAccess = SPIDBLib.SPIDBAccess
Imports DBTables = SyncDBLib.DBTables

''' <summary>
''' Marks RelationRoots and Schedules rows busy or available, each paired with a per-row lock file.
''' Every public method expects the caller to hold the SyncDBAccess lock. Each one retries its
''' DataAdapterUpdate after a DBConcurrencyException by refilling the table and looking the row up
''' again by id.
''' </summary>
Public Class SPISyncBusy
  Private cSyncCommon As SyncCommon
  Private cSyncDBAccess As SyncDBLib.SyncDBAccess

  Private Const ModuleName As String = "SPISyncBusy"   'for use with SPI error and trace routines

  ''' <summary>
  ''' Returns False with FileStream Nothing when the relation lock file is already held, and the DB
  ''' row is then left untouched. On True the caller owns FileStream and must pass it to
  ''' RelationMakeAvailable.
  ''' </summary>
  Public Function RelationMakeBusy(ByVal RelationRootsRow As DBTables.RelationRootsRow,
                                    ByVal ScheduleId As Integer, ByVal ExecId As Integer,
                                    ByRef FileStream As System.IO.FileStream) As Boolean
    Const ThisRoutineName As String = ModuleName & ".RelationMakeBusy"   'for use with SPI error and trace routines
    Dim ThisRoutineInstance As Integer

    'This is entered with the SyncDBAccess lock.
    'It accesses only DBTables.RelationRoots and doesn't change the status. It just sets the busy flag.
    'If it returns when FileStream is Nothing, then it failed to get the lock.
    Try
      Dim LockPath As String
      Dim RelationId As Integer
      ThisRoutineInstance = cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, -2)
      RelationId = RelationRootsRow.RelationId
      ' The lock file name is built from the relation id, e.g. RelationId 42 gives the base path &
      ' "_R42.tmp". The "_R" prefix keeps it apart from the schedule file for the same number
      ' ("_S42.tmp").
      LockPath = cSyncCommon.LockPathBasePath(False) & "_R" & RelationId.ToString & ".tmp"
      ' The file lock is taken before any DB change, so a run that fails here never overwrites the
      ' busy fields of the run that holds it.
      FileStream = cMELRADEX.MELRADEX_FileLockSet(LockPath)
      If FileStream Is Nothing Then
        Return False
      End If

      Dim DBUpdated As Boolean

      DBUpdated = False
      ' This loop has no time limit. It ends only on a successful update or on an exception other
      ' than DBConcurrencyException.
      While Not DBUpdated
        Try
          ' The fields are assigned again on every pass, because after a refill RelationRootsRow
          ' points at the freshly found row.
          With RelationRootsRow
            .BusyScheduleId = ScheduleId
            .BusyExecId = ExecId
            .BusyMachine = System.Environment.MachineName
            .BusyProcessId = Process.GetCurrentProcess.Id
            .UserId = cMELRADEX.MELRADEX_GetLogonId
            .LastExecuted = System.DateTime.UtcNow
            .SchedulerUsed = System.Environment.MachineName
          End With
          cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.RelationRoots)
          DBUpdated = True

        Catch exDBC As System.Data.DBConcurrencyException
          Dim EnforceConstraintsState As Boolean

          EnforceConstraintsState = cSyncDBAccess.Tables.EnforceConstraints
          ' Constraints are off only around the Fill and are put back to the caller's previous
          ' setting, not forced to True.
          cSyncDBAccess.Tables.EnforceConstraints = False
          'This doesn't work when the RelationRoot has been deleted.
          'So we refill the whole RelationRoots table (which may not be a good idea).
          cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.RelationRoots, False, 0)
          ' FindByRelationId returns Nothing when the row was deleted. The next pass then fails
          ' inside the With block and that exception is rethrown.
          cSyncDBAccess.Tables.EnforceConstraints = EnforceConstraintsState

          'Get the RelationRootsRow again after the Refill.
          RelationRootsRow = cSyncDBAccess.Tables.RelationRoots.FindByRelationId(RelationId)

        Catch ex As Exception
          'Errors that have messages before this point include "RelationRoots record not available".
          Throw ex
        End Try
      End While
      Return True

    Catch ex As Exception
      MELRADEX_AssertErrAttach(ex, "", "")
      Throw
    Finally
      cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
    End Try
  End Function

  ''' <summary>
  ''' Clears the busy fields and then releases the relation lock file. Returns True only when a
  ''' FileStream was closed here, so with FileStream Nothing it returns False even though the DB
  ''' update ran.
  ''' </summary>
  Public Function RelationMakeAvailable(ByVal RelationRootsRow As DBTables.RelationRootsRow, ByRef FileStream As System.IO.FileStream) As Boolean
    Const ThisRoutineName As String = ModuleName & ".RelationMakeAvailable"   'for use with SPI error and trace routines
    Dim ThisRoutineInstance As Integer

    'This is entered with the SyncDBAccess lock and a FileStream that isn't Nothing because a lock was obtained.
    'It accesses only DBTables.RelationRoots and doesn't change the status.  It just sets the busy flag.
    Dim LockPath As String = ""
    Try
      Dim RelationId As Integer
      ThisRoutineInstance = cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, -2)
      RelationId = RelationRootsRow.RelationId
      LockPath = cSyncCommon.LockPathBasePath(False) & "_R" & RelationId.ToString & ".tmp"
      Dim DBUpdated As Boolean

      DBUpdated = False
      While Not DBUpdated
        Try
          With RelationRootsRow
            .BusyScheduleId = Nothing
            .BusyProcessId = Nothing
          End With
          cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.RelationRoots)
          DBUpdated = True

        Catch exDBC As System.Data.DBConcurrencyException
          Dim EnforceConstraintsState As Boolean

          EnforceConstraintsState = cSyncDBAccess.Tables.EnforceConstraints
          cSyncDBAccess.Tables.EnforceConstraints = False
          cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.RelationRoots, False, 0)
          cSyncDBAccess.Tables.EnforceConstraints = EnforceConstraintsState

          'Get the RelationRootsRow again after the Refill.
          RelationRootsRow = cSyncDBAccess.Tables.RelationRoots.FindByRelationId(RelationId)

        Catch ex As Exception
          'Errors that have messages before this point include "RelationRoots record not available".
          Throw ex
        End Try
      End While

    Catch ex As Exception
      MELRADEX_AssertErrAttach(ex, "", "")
      Throw
    Finally
      ' The lock is released in Finally, so it is let go even when the update throws. On success
      ' it is released after the DB write, so no other run can take the lock while the row still
      ' names this process. Close errors are swallowed.
      If FileStream IsNot Nothing Then
        Try
          FileStream.Close()
          FileStream.Dispose()
          FileStream = Nothing
        Catch ex As Exception
          'do nothing
        End Try
        RelationMakeAvailable = True
      End If
      cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
    End Try
  End Function
  ''' <summary>
  ''' Clears a busy flag left by a run that no longer holds the lock. Returns False without touching
  ''' the DB when BusyProcessId is already 0 or when the lock file could not be deleted.
  ''' </summary>
  Public Function RelationResetBusy(ByVal RelationRootsRow As DBTables.RelationRootsRow,
                                     Optional ByRef RefilledTable As Boolean = False) As Boolean
    Const ThisRoutineName As String = ModuleName & ".RelationResetBusy"   'for use with SPI error and trace routines
    Dim ThisRoutineInstance As Integer

    'This may be entered after the SyncDBAccess lock was made busy if this thread crashed.
    'This attempts to delete the lock file while holding the SyncDBAccess lock.
    'When the lock file is deleted, this sets the BusyProcessId in RelationRoots to zero.
    If RelationRootsRow.BusyProcessId = 0 Then Return False
    Dim LockPath As String = ""
    ' The 10 second budget starts before the file delete. With 500 ms sleeps between refills this
    ' allows about 20 attempts before the reset is abandoned.
    Dim ExpireDateTime As Date = System.DateTime.UtcNow.AddSeconds(10)
    Dim FileDeleted As Boolean = False
    Try
      Dim RelationId As Integer
      ThisRoutineInstance = cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, -2)
      RelationId = RelationRootsRow.RelationId
      LockPath = cSyncCommon.LockPathBasePath(False) & "_R" & RelationId.ToString & ".tmp"
      Try
        If System.IO.File.Exists(LockPath) Then
          System.IO.File.Delete(LockPath)
        End If
        ' FileDeleted is also True when no lock file exists. Only an exception from Exists or
        ' Delete leaves it False.
        FileDeleted = True
      Catch ex As Exception
        'ignore
      End Try
      If FileDeleted Then
        Dim DBUpdated As Boolean

        'Reset the DB
        DBUpdated = False
        While Not DBUpdated
          Try
            With RelationRootsRow
              .BusyScheduleId = 0
              .BusyProcessId = 0
            End With
            cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.RelationRoots)
            DBUpdated = True

          Catch exDBC As System.Data.DBConcurrencyException
            Dim EnforceConstraintsState As Boolean

            EnforceConstraintsState = cSyncDBAccess.Tables.EnforceConstraints
            cSyncDBAccess.Tables.EnforceConstraints = False
            'This doesn't work when the RelationRoot has been deleted.
            'So we refill the whole RelationRoot table (which may not be a good idea).
            cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.RelationRoots, False, 0)
            cSyncDBAccess.Tables.EnforceConstraints = EnforceConstraintsState

            'Get the RelationRootsRow again after the Refill.
            RelationRootsRow = cSyncDBAccess.Tables.RelationRoots.FindByRelationId(RelationId)
            ' Set on every refill so the caller learns RelationRoots was reloaded during this
            ' call.
            RefilledTable = True
            ' The refilled row may already show BusyProcessId 0, and the loop then stops without
            ' writing.
            If RelationRootsRow.BusyProcessId = 0 Then
              'Another process removed the busy status so we don't need to.
              DBUpdated = True  'just pretend that we did.
            End If
            If System.DateTime.UtcNow < ExpireDateTime Then
              'wait and try again.
              cMELRADEX.MELRADEX_Sleep(500, False)
            Else
              'wait too long, abort
              cMELRADEX.cMELRADEXLog.InsertMsg("Aborting reset because it took too long. ", True, True)
              ' After giving up the method still returns True, because the file was deleted,
              ' although BusyProcessId may still be non-zero in the DB.
              DBUpdated = True
            End If

          Catch ex As Exception
            'Errors that have messages before this point include "RelationRoots record not available".
            Throw ex
          End Try
        End While
      End If
      Return FileDeleted
    Catch ex As Exception
      MELRADEX_AssertErrAttach(ex, "", "")
      Throw
    Finally
      cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
    End Try
  End Function
  ''' <summary>
  ''' Returns False with AlreadyBusy True when the schedule lock file is held. AlreadyBusy is never
  ''' set to False here, so the caller must start it as False.
  ''' </summary>
  Public Function ScheduleMakeBusy(ByVal SchedulesRow As DBTables.SchedulesRow, ByVal ExecId As Integer,
                                   ByRef FileStream As System.IO.FileStream,
                                   Optional ByRef AlreadyBusy As Boolean = False) As Boolean
    Const ThisRoutineName As String = ModuleName & ".ScheduleMakeBusy"   'for use with SPI error and trace routines
    Dim ThisRoutineInstance As Integer

    'This is entered with the SyncDBAccess lock.
    'It locks the lock file.  If successful, FileStream is returned as not-Nothing.
    'It writes the DB and returns with the DB-lock still set.
    Try
      Dim LockPath As String
      Dim ScheduleId As Integer
      ThisRoutineInstance = cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, -2)
      ScheduleId = SchedulesRow.ScheduleId
      ' Same naming as the relation lock but with an "_S" prefix, e.g. ScheduleId 7 gives the base
      ' path & "_S7.tmp".
      LockPath = cSyncCommon.LockPathBasePath(False) & "_S" & ScheduleId.ToString & ".tmp"
      FileStream = cMELRADEX.MELRADEX_FileLockSet(LockPath)
      If FileStream Is Nothing Then
        AlreadyBusy = True
        Return False
      End If

      Dim DBUpdated As Boolean

      DBUpdated = False
      While Not DBUpdated
        Try
          With SchedulesRow
            ' The previous status is kept in Flags so ScheduleResetBusy can restore it. Old flags
            ' are cleared first unless the row is already "B" or "M", so a row already marked busy
            ' keeps the flags recorded earlier.
            If .Status <> "B" AndAlso .Status <> "M" Then
              .Flags = .Flags And (Not (SPI.ScheduleFlags.WasRunning Or SPI.ScheduleFlags.WasDisabled))
            End If
            If .Status = "H" Then
              If .ScheduleType <> SPI.ScheduleTypes.DiskImageOnly Then
                .Flags = .Flags Or SPI.ScheduleFlags.WasRunning
              Else
                'Turn off running flag for a disk image schedule
                .Flags = .Flags And (Not SPI.ScheduleFlags.WasRunning)
              End If
            ElseIf .Status = "D" Then
              .Flags = .Flags Or SPI.ScheduleFlags.WasDisabled
            End If
            ' Status changes to "B" only after the flag checks above, since they read the old
            ' Status.
            .Status = "B"
            .LastStarted = System.DateTime.UtcNow
            .ExecId = ExecId
            .BusyMachine = System.Environment.MachineName
            .BusyProcessId = Process.GetCurrentProcess.Id
            .UserId = cMELRADEX.MELRADEX_GetLogonId
          End With
          cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.Schedules)
          DBUpdated = True

        Catch exDBC As System.Data.DBConcurrencyException
          Dim EnforceConstraintsState As Boolean

          EnforceConstraintsState = cSyncDBAccess.Tables.EnforceConstraints
          cSyncDBAccess.Tables.EnforceConstraints = False
          'This doesn't work when the Schedule has been deleted.
          'So we refill the whole Schedules table (which may not be a good idea).
          cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.Schedules, False, 0)
          cSyncDBAccess.Tables.EnforceConstraints = EnforceConstraintsState

          'Get the SchedulesRow again after the Refill.
          SchedulesRow = cSyncDBAccess.Tables.Schedules.FindByScheduleId(ScheduleId)

        Catch ex As Exception
          'Errors that have messages before this point include "Schedule record not available".
          Throw ex
        End Try
      End While
      Return True

    Catch ex As Exception
      MELRADEX_AssertErrAttach(ex, "", "")
      Throw
    Finally
      cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
    End Try
  End Function
  ''' <summary>
  ''' FileStream must be the stream returned by ScheduleMakeBusy. The lock file is released only
  ''' after the update succeeds.
  ''' </summary>
  Public Function ScheduleMakeAvailable(ByVal SchedulesRow As DBTables.SchedulesRow, ByRef FileStream As System.IO.FileStream) As Boolean
    Const ThisRoutineName As String = ModuleName & ".ScheduleMakeAvailable"   'for use with SPI error and trace routines
    Dim ThisRoutineInstance As Integer

    'This is entered with the SyncDBAccess lock and a FileStream that is not Nothing.
    'It updates the SchedulesRow and releases the FileStream.
    'It leaves the DB locked and restores SPI not busy.
    Dim LockPath As String = ""
    Dim StatusMsgCategory As SPI.EventCategory = Nothing
    Dim StatusMsgSeverity As SPI.EventSeverity = Nothing
    Dim StatusMsg As String = ""
    Try
      Dim ScheduleId As Integer
      ThisRoutineInstance = cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, -2)
      ScheduleId = SchedulesRow.ScheduleId
      LockPath = cSyncCommon.LockPathBasePath(False) & "_S" & ScheduleId.ToString & ".tmp"

      Dim DBUpdated As Boolean

      'Reset the DB
      DBUpdated = False
      While Not DBUpdated
        Try
          With SchedulesRow
            .Status = "D"
            .BusyProcessId = 0
            ' Reschedule runs on every pass, and only the status message values left after the
            ' last pass are logged below.
            cSyncCommon.Reschedule(StatusMsgSeverity, StatusMsgCategory, StatusMsg, SchedulesRow, True)

          End With
          cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.Schedules)
          DBUpdated = True

        Catch exDBC As System.Data.DBConcurrencyException
          Dim EnforceConstraintsState As Boolean

          EnforceConstraintsState = cSyncDBAccess.Tables.EnforceConstraints
          cSyncDBAccess.Tables.EnforceConstraints = False
          'This doesn't work when the Schedule has been deleted.
          'So we refill the whole Schedules table (which may not be a good idea).
          cSyncDBAccess.DataAdapterInit(cSyncDBAccess.Tables.DesktopFolders, True, False, "")
          ' DesktopFolders is reinitialized and reloaded before Schedules, inside the same window
          ' with constraints off.
          cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.DesktopFolders, False, 0)
          cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.Schedules, False, 0)
          cSyncDBAccess.Tables.EnforceConstraints = EnforceConstraintsState

          'Get the SchedulesRow again after the Refill.
          SchedulesRow = cSyncDBAccess.Tables.Schedules.FindByScheduleId(ScheduleId)

        Catch ex As Exception
          'Errors that have messages before this point include "Schedule record not available".
          Throw ex
        End Try
      End While
      'Do the error handling here.
      If StatusMsgSeverity Then
        ' Logging runs only when Reschedule left a non-zero severity.
        cMELRADEX.MELRADEX_ErrClear()
        cSyncCommon.LogEvent(StatusMsgSeverity, StatusMsgCategory, StatusMsg, "", False, "", False, 0L, 0.0, -1, False, True)
      End If
      Try
        ' A FileStream of Nothing makes Close throw, which is swallowed here, so the method still
        ' returns True. If the update throws, this is skipped and the stream stays open for the
        ' caller.
        FileStream.Close()
        FileStream.Dispose()
        FileStream = Nothing
      Catch ex As Exception
        'do nothing
      End Try
      Return True

    Catch ex As Exception
      MELRADEX_AssertErrAttach(ex, "", "")
      Throw
    Finally
      cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
    End Try
  End Function
  ''' <summary>
  ''' Any status other than "B" or "M" returns False at once. SkipFileCheck resets the DB even when
  ''' the lock file could not be deleted, but the return value still reports FileDeleted.
  ''' </summary>
  Public Function ScheduleResetBusy(ByVal SchedulesRow As DBTables.SchedulesRow,
                                    Optional ByVal SkipFileCheck As Boolean = False,
                                    Optional ByRef RefilledTable As Boolean = False) As Boolean
    Const ThisRoutineName As String = ModuleName & ".ScheduleResetBusy"   'for use with SPI error and trace routines
    Dim ThisRoutineInstance As Integer

    'This is entered only when the schedule is known to be stuck with a busy flag.
    'This attempts to delete the lock file.  When the lock file is deleted, this sets the SchedulesRow status to waiting.
    Dim LockPath As String = ""
    ' The 5 second budget with 500 ms sleeps allows about 10 refill attempts before the reset is
    ' abandoned.
    Dim ExpireDateTime As Date = System.DateTime.UtcNow.AddSeconds(5)
    Dim FileDeleted As Boolean = False
    Try
      Dim ScheduleId As Integer

      ThisRoutineInstance = cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, -2)
      If SchedulesRow.Status <> "B" AndAlso SchedulesRow.Status <> "M" Then
        'it is not stuck busy. Exit quietly
        ScheduleResetBusy = False
        Exit Function
      End If
      ScheduleId = SchedulesRow.ScheduleId
      LockPath = cSyncCommon.LockPathBasePath(False) & "_S" & ScheduleId.ToString & ".tmp"
      Try
        If System.IO.File.Exists(LockPath) Then
          System.IO.File.Delete(LockPath)
        End If
        FileDeleted = True
      Catch ex As Exception
        'ignore
      End Try
      If SkipFileCheck OrElse FileDeleted = True Then
        Dim DBUpdated As Boolean

        'Reset the DB
        If FileDeleted = False Then
          cMELRADEX.cMELRADEXLog.InsertMsg("The file wasn't locked. Path=" & LockPath, True, True)
        End If
        DBUpdated = False
        While Not DBUpdated
          Try
            With SchedulesRow
              ' Undoes ScheduleMakeBusy: WasRunning restores "H", WasDisabled restores "D", and
              ' anything else gets "W". WasRunning is tested first, so it wins if both flags are
              ' set. Each flag is cleared as it is used.
              If .Flags And SPI.ScheduleFlags.WasRunning Then
                'This should have been recorded as "H" but it wasn't, so we do that here.
                .Flags = .Flags And (Not SPI.ScheduleFlags.WasRunning)
                .Status = "H"
                .BusyProcessId = 0
              ElseIf .Flags And SPI.ScheduleFlags.WasDisabled Then
                'This should be recorded as disabled 
                .Flags = .Flags And (Not SPI.ScheduleFlags.WasDisabled)
                .Status = "D"
                .BusyProcessId = 0
              Else
                'Do the normal reset for scheduled files and images.
                .Status = "W"
                .BusyProcessId = 0
              End If
            End With
            cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.Schedules)
            DBUpdated = True

          Catch exDBC As System.Data.DBConcurrencyException
            Dim EnforceConstraintsState As Boolean

            EnforceConstraintsState = cSyncDBAccess.Tables.EnforceConstraints
            cSyncDBAccess.Tables.EnforceConstraints = False
            'This doesn't work when the Schedule has been deleted.
            'So we refill the whole Schedules table (which may not be a good idea).
            cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.Schedules, False, 0)
            cSyncDBAccess.Tables.EnforceConstraints = EnforceConstraintsState

            'Get the SchedulesRow again after the Refill.
            SchedulesRow = cSyncDBAccess.Tables.Schedules.FindByScheduleId(ScheduleId)
            ' Set on every refill so the caller learns Schedules was reloaded during this call.
            RefilledTable = True
            If SchedulesRow.Status <> "B" AndAlso SchedulesRow.Status <> "M" Then
              'Another process removed the busy status so we don't need to.
              DBUpdated = True  'just pretend that we did.
            End If
            If System.DateTime.UtcNow < ExpireDateTime Then
              'Wait and try again.
              cMELRADEX.MELRADEX_Sleep(500, False)
            Else
              'Wait too long, abort.
              cMELRADEX.cMELRADEXLog.InsertMsg("Aborting reset because it took too long. ", True, True)
              DBUpdated = True
            End If

          Catch ex As Exception
            'Errors that have messages before this point include "Schedule record not available".
            Throw ex
          End Try
        End While
      End If
      Return FileDeleted

    Catch ex As Exception
      MELRADEX_AssertErrAttach(ex, "", "")
      Throw

    Finally
      cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
    End Try
  End Function
  ''' <summary>
  ''' Shares the SyncDBAccess instance held by clsSyncCommon; it is not created here.
  ''' </summary>
  Public Sub New(ByVal clsSyncCommon As SyncCommon)
    Const ThisRoutineName As String = ModuleName & ".New"   'for use with SPI error and trace routines
    Dim ThisRoutineInstance As Integer

    'The object is disposed of in the caller after this is used.
    Try
      ThisRoutineInstance = cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, -2)
      cSyncCommon = clsSyncCommon
      cSyncDBAccess = cSyncCommon.cSyncDBAccess

    Catch ex As Exception
      MELRADEX_AssertErrAttach(ex, "", "")
      Throw
    Finally
      cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
    End Try
  End Sub

End Class
