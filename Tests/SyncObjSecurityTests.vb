Imports System.IO
Imports MELRADEXCommonLib
Imports SyncCommonLib
Imports SyncDBLib
Imports SyncObjSecurityLib
Imports Xunit
Imports Granted = SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags
Imports Permission = MELRADEXCommonLib.MELRADEXCommon.SecurityPermissions

''' <summary>
''' SyncObjSecurity created as its callers create it, from a MELRADEXCommon and a SyncCommon, with
''' the database behind the SQL Server stand-in.
''' </summary>
Public Class SyncObjSecurityTests
    Implements IDisposable

    Private MELRADEX As New MELRADEXCommon
    Private Common As SyncCommon
    Private Security As SyncObjSecurity
    Private Tables As DBTables
    ''' <summary>
    ''' Temporary log file; the constructor points the MELRADEX log at it, so
    ''' VerifySecurityRecordsDeletesChangedRowsAndCompletesBareSids can read what was logged and
    ''' Dispose can delete it.
    ''' </summary>
    Private LogFile As String = Path.GetTempFileName
    ''' <summary>
    ''' Machine and user joined by "/", the group name the tests expect AddDefaultSecurity to write
    ''' for the owner row.
    ''' </summary>
    Private Owner As String = Environment.MachineName & "/" & Environment.UserName

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts with all tables empty.
        TestDatabase.Reset()
        MELRADEX.cMELRADEXLog.LogFile = LogFile
        Common = New SyncCommon(MELRADEX)
        Security = New SyncObjSecurity(MELRADEX, Common)
        Tables = Common.cSyncDBAccess.Tables
    End Sub

    ''' <summary>
    ''' Disposes the SyncObjSecurity before the database access it was built on, then removes the
    ''' log file.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Security.Dispose()
        Common.cSyncDBAccess.Dispose()
        File.Delete(LogFile)
    End Sub

    ''' <summary>
    ''' The rights a new SyncObjSecurity finds for "dom/user" in a member of "dom/users" and of the
    ''' group with SID S-1-5-32-545, from the rows (folder, schedule, relation, group, SID, permissions).
    ''' </summary>
    Private Function Rights(ByVal FolderId As Integer, ByVal ScheduleId As Integer, ByVal RelationId As Integer, ByVal Inherit As Boolean,
                            ByVal ParamArray Rows()() As Object) As Granted
        Dim Table As New DBTables.SecurityDataTable
        For i As Integer = 0 To Rows.Length - 1
            ' Each test row is (folder, schedule, relation, group, SID, permissions), but
            ' AddSecurityRow takes the SID before the group name, hence indices 4 then 3;
            ' SecurityId counts up from 1.
            Table.AddSecurityRow(CInt(Rows(i)(0)), CInt(Rows(i)(1)), CInt(Rows(i)(2)), i + 1, CStr(Rows(i)(4)), CStr(Rows(i)(3)), CInt(Rows(i)(5)), Date.UtcNow, "", 0)
        Next
        ' A new instance for each call, so no result from an earlier call can carry over into this
        ' one.
        Using Fresh As New SyncObjSecurity(MELRADEX, Common)
            ' The caller's groups as one comma list; the uppercase "DOM" and the SID in braces
            ' cover matching by case and by SID.
            Return Fresh.EffectiveRights(FolderId, ScheduleId, RelationId, Table, Inherit, "DOM/user,dom/{S-1-5-32-545},dom/users")
        End Using
    End Function

    <Fact>
    Public Sub EffectiveRightsCombinesTheMatchingRows()
        ' Two matching rows, one for the user and one for its group: their flags are OR'd
        ' together.
        Assert.Equal(Granted.Write Or Granted.Execute, Rights(1, 0, 0, False, {1, 0, 0, "dom/user", "", Permission.Write}, {1, 0, 0, "dom/users", "", Permission.Execute}))
        ' DenyWrite from the group row removes the Write that the user row grants.
        Assert.Equal(Granted.Execute, Rights(1, 0, 0, False, {1, 0, 0, "dom/user", "", Permission.Write Or Permission.Execute}, {1, 0, 0, "dom/users", "", Permission.DenyWrite}))
        ' A schedule row, with folder 0, applies when ScheduleId 7 is asked for.
        Assert.Equal(Granted.Execute Or Granted.DeleteSchedule, Rights(1, 7, 0, False, {0, 7, 0, "dom/user", "", Permission.Execute Or Permission.Delete_Schedule}))
        ' Delete_Relation on a relation row grants no flag here; only Write comes through.
        Assert.Equal(Granted.Write, Rights(1, 0, 9, False, {0, 0, 9, "dom/user", "", Permission.Write Or Permission.Delete_Relation}))
        ' With Inherit True the folder row also counts: its Execute is added, and its DenyWrite
        ' overrides the relation row's Write.
        Assert.Equal(Granted.Execute Or Granted.PushSetupFile, Rights(1, 0, 9, True, {1, 0, 0, "dom/user", "", Permission.Execute Or Permission.DenyWrite},
                                                                   {0, 0, 9, "dom/user", "", Permission.Write Or Permission.Push_SetupFile}))
        ' Read alone yields every granted flag.
        Assert.Equal(Granted.All, Rights(1, 0, 0, False, {1, 0, 0, "dom/user", "", Permission.Read}))
        ' None of these rows applies: wrong domain, wrong folder, wrong schedule, a group name
        ' that only ends like one of the user's groups, and a SID row under another domain, so the
        ' result is 0.
        Assert.Equal(0, CInt(Rights(1, 0, 0, False, {1, 0, 0, "other/user", "", Permission.Write}, {2, 0, 0, "dom/user", "", Permission.Write}, {1, 7, 0, "dom/user", "", Permission.Write},
                                    {1, 0, 0, "om/user", "", Permission.Write}, {1, 0, 0, "om/x", "S-1-5-32-545", Permission.Write})))
        ' A group not in the list still grants Execute through its SID value "S-1-5-32-545|check".
        Assert.Equal(Granted.Execute, Rights(1, 0, 0, False, {1, 0, 0, "dom/Administrators", "S-1-5-32-545|check", Permission.Execute}))
    End Sub

    <Fact>
    Public Sub EffectiveRightsAreComputedAgainForAnotherInheritOrChangedRows()
        Dim Table As New DBTables.SecurityDataTable
        Dim FolderRow As DBTables.SecurityRow = Table.AddSecurityRow(1, 0, 0, 1, "", "dom/user", Permission.Read, Date.UtcNow, "", 0)
        Table.AddSecurityRow(0, 0, 9, 2, "", "dom/user", Permission.Write, Date.UtcNow, "", 0)
        ' Inherit False ignores the folder row; only the relation row's Write counts.
        Assert.Equal(Granted.Write, Security.EffectiveRights(1, 0, 9, Table, False, "dom/user"))
        Assert.Equal(Granted.All, Security.EffectiveRights(1, 0, 9, Table, True, "dom/user"))
        ' The same instance, asked again after a row changed, reflects the change.
        FolderRow.Permissions = Permission.Execute
        Assert.Equal(Granted.Write Or Granted.Execute, Security.EffectiveRights(1, 0, 9, Table, True, "dom/user"))
    End Sub

    <Fact>
    Public Sub AddDefaultSecurityAddsTheOwnersRowWithTheFoldersNextSecurityId()
        ' NextSecurityId 5 should become the new row's SecurityId, and the folder's counter should
        ' move on to 6.
        TestDatabase.Execute("INSERT INTO DesktopFolders (DesktopFolderId, FolderName, NextSecurityId) VALUES (1, 'folder', 5)")
        TestDatabase.Load(Common.cSyncDBAccess, Tables.DesktopFolders, Tables.Security)
        Security.AddDefaultSecurity(Tables.DesktopFolders.FindByDesktopFolderId(1))
        Assert.Equal(1, TestDatabase.Count("SELECT count(*) FROM Security"))
        Assert.Equal(CInt(Permission.All), TestDatabase.Count("SELECT Permissions FROM Security WHERE DesktopFolderId = 1 AND SecurityId = 5 AND GroupName = '" & Owner & "'"))
        Assert.Equal(6, TestDatabase.Count("SELECT NextSecurityId FROM DesktopFolders WHERE DesktopFolderId = 1"))

        ' BuildDefaultSecurity must put the owner row back to All without adding a second row.
        TestDatabase.Execute("UPDATE Security SET Permissions = 1")
        TestDatabase.Load(Common.cSyncDBAccess, Tables.Security)
        Security.BuildDefaultSecurity()
        Assert.Equal(1, TestDatabase.Count("SELECT count(*) FROM Security"))
        Assert.Equal(CInt(Permission.All), TestDatabase.Count("SELECT Permissions FROM Security"))

        Dim Row As DBTables.SecurityRow = Tables.Security.Single
        Row.Permissions = Permission.Write
        ' The SID is stored encrypted against its row before saving, as the library writes it.
        Row.SID = Security.EncryptSID(Row.SID, Row)
        Common.cSyncDBAccess.DataAdapterUpdate(Tables.Security)
        Security.BuildDefaultSecurity()
        Security.VerifySecurityRecords()
        Assert.Equal(CInt(Permission.All), TestDatabase.Count("SELECT Permissions FROM Security"))
    End Sub

    <Fact>
    Public Sub AddDefaultSecurityCoversFoldersSchedulesAndRelationsThatAreNotSyncing()
        TestDatabase.Execute("INSERT INTO DesktopFolders (DesktopFolderId, FolderName, NextSecurityId) VALUES (1, 'one', 1), (2, 'two', 1)")
        ' Schedule 8 and relation 6 carry flags that should keep AddDefaultSecurity from giving
        ' them rows.
        TestDatabase.Execute("INSERT INTO Schedules (ScheduleId, DesktopFolderId, Flags) VALUES (7, 1, 0), (8, 2, " & CInt(DBTables.SchedulesRow.Flag.SyncOrInitalSynInProcess) & ")")
        TestDatabase.Execute("INSERT INTO RelationRoots (RelationId, DesktopFolderId, Flags) VALUES (5, 1, 0), (6, 2, " & CInt(DBTables.RelationRootsRow.Flag.RelationInitSyncRequired) & ")")
        Security.AddDefaultSecurity()
        ' Expected: a row for each folder, for schedule 7 and for relation 5, and none for the
        ' flagged schedule 8 or relation 6.
        Assert.Equal({"1/0/0", "1/0/5", "1/7/0", "2/0/0"},
                     TestDatabase.Scalar("SELECT group_concat(Id, ',') FROM (SELECT DesktopFolderId || '/' || ScheduleId || '/' || RelationId AS Id FROM Security ORDER BY Id)").ToString.Split(","c))
    End Sub

    <Fact>
    Public Sub VerifySecurityRecordsDeletesChangedRowsAndCompletesBareSids()
        TestDatabase.Execute("INSERT INTO DesktopFolders (DesktopFolderId, FolderName, NextSecurityId) VALUES (1, 'folder', 1)")
        TestDatabase.Load(Common.cSyncDBAccess, Tables.DesktopFolders, Tables.Security)
        ' Four rows with SecurityIds 1 to 4, each with the SID "S-1-5-21-" plus its id, encrypted
        ' against the row.
        For Each Group As String In {"dom/kept", "dom/renamed", "dom/regranted", "dom/bare"}
            Dim Row As DBTables.SecurityRow = Tables.Security.AddSecurityRow(1, 0, 0, Tables.Security.Count + 1, "", Group, Permission.Write, Date.UtcNow, "", 0)
            Row.SID = Security.EncryptSID("S-1-5-21-" & Row.SecurityId, Row)
        Next
        Common.cSyncDBAccess.DataAdapterUpdate(Tables.Security)
        ' Behind the library, change row 2's group name, row 3's permissions and row 4's SID to
        ' its bare text.
        TestDatabase.Execute("UPDATE Security SET GroupName = 'dom/other' WHERE GroupName = 'dom/renamed'")
        TestDatabase.Execute("UPDATE Security SET Permissions = " & CInt(Permission.All) & " WHERE GroupName = 'dom/regranted'")
        TestDatabase.Execute("UPDATE Security SET SID = 'S-1-5-21-4' WHERE GroupName = 'dom/bare'")
        TestDatabase.Load(Common.cSyncDBAccess, Tables.Security)

        Security.VerifySecurityRecords()
        ' Rows 2 and 3 are deleted because they no longer match their SIDs; row 4, with a bare
        ' SID, is kept.
        Assert.Equal({1, 4}, Tables.Security.Select(Function(r) r.SecurityId).OrderBy(Function(i) i))
        Assert.Equal(2, TestDatabase.Count("SELECT count(*) FROM Security"))
        ' The bare SID is completed: it now has a "|" and more text after it.
        Assert.StartsWith("S-1-5-21-4|", TestDatabase.Scalar("SELECT SID FROM Security WHERE SecurityId = 4").ToString)
        ' The deletion is logged under the group name the row now has.
        Assert.Contains("dom/other", File.ReadAllText(LogFile))

        TestDatabase.Load(Common.cSyncDBAccess, Tables.Security)
        ' A second pass over the completed rows deletes nothing more.
        Security.VerifySecurityRecords()
        Assert.Equal(2, TestDatabase.Count("SELECT count(*) FROM Security"))
    End Sub

    <Fact>
    Public Sub UserGroupsStartWithTheLogonAndGroupNamesShowWithBackslashes()
        Assert.StartsWith(Environment.UserDomainName & "/" & Environment.UserName, Security.GetUserGroups())
        ' A group name's "/" shows as "\".
        Assert.Equal("a\b", SyncObjSecurity.GroupNameDisplayFromSID("a/b"))
    End Sub
End Class
