' Tests SyncDBAccess against the reset database. Rows are seeded with plain SQL, and saves are
' checked through a second SyncDBAccess named Fresh, so the results come from the database and not
' from cached tables. Each test builds its own access object in the constructor. Dispose releases
' that object unless the test has already disposed it.
Imports MELRADEXCommonLib
Imports SyncDBLib
Imports Xunit

Public Class SyncDBAccessTests
    Implements IDisposable

    Private Access As SyncDBAccess
    ''' <summary>
    ''' Set by the test that calls Access.Dispose itself, so the class Dispose does not dispose it a
    ''' second time.
    ''' </summary>
    Private Disposed As Boolean

    Public Sub New()
        TestDatabase.Reset()
        Access = New SyncDBAccess(New MELRADEXCommon)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Disposed Then Access.Dispose()
    End Sub

    <Fact>
    Public Sub LoadsATableAndANarrowedSelect()
        TestDatabase.Execute("INSERT INTO DesktopFolders (DesktopFolderId, FolderName) VALUES (1, 'one'), (2, 'two')")
        Dim Loaded As Integer
        Access.DataAdapterInit(Access.Tables.DesktopFolders, True)
        ' The last argument receives the number of rows the fill loaded.
        Access.DataAdapterFill(Access.Tables.DesktopFolders, False, Loaded)
        Assert.Equal(2, Loaded)
        Assert.Equal("two", Access.Tables.DesktopFolders.FindByDesktopFolderId(2).FolderName)

        ' After the replaced select runs, the table holds only row 2, so row 1 from the first fill
        ' does not survive the refill.
        Access.SetSelectCommandText(Access.Tables.DesktopFolders, "SELECT * FROM DesktopFolders WHERE DesktopFolderId = 2")
        Access.DataAdapterFill(Access.Tables.DesktopFolders)
        Assert.Equal(2, Access.Tables.DesktopFolders.Single.DesktopFolderId)
    End Sub

    <Fact>
    Public Sub SavesInsertsUpdatesAndDeletes()
        ' The literal date and the NULL both have to read back equal to what is stored, or the
        ' later update would fail its concurrency check.
        TestDatabase.Execute("INSERT INTO DesktopFolders (DesktopFolderId, FolderName, LastAlterDate) VALUES (1, 'one', '2026-01-02 03:04'), (2, 'two', NULL)")
        TestDatabase.Load(Access, Access.Tables.DesktopFolders)
        Dim Folders As DBTables.DesktopFoldersDataTable = Access.Tables.DesktopFolders
        Dim Added As DBTables.DesktopFoldersRow = Folders.NewDesktopFoldersRow
        Added.DesktopFolderId = 3
        Added.FolderName = "three"
        Added.LastAlterDate = Date.UtcNow
        Folders.AddDesktopFoldersRow(Added)
        Folders.FindByDesktopFolderId(1).FolderName = "uno"
        Folders.FindByDesktopFolderId(2).Delete()
        ' Three rows are expected: one insert, one update and one delete.
        Assert.Equal(3, Access.DataAdapterUpdate(Folders))

        Added.NextSecurityId = 4
        ' After the first save the added row is Unchanged again, so only the NextSecurityId edit
        ' is sent and one row is expected.
        Assert.Equal(1, Access.DataAdapterUpdate(Folders))
        Using Fresh As New SyncDBAccess(New MELRADEXCommon)
            TestDatabase.Load(Fresh, Fresh.Tables.DesktopFolders)
            Assert.Equal({1, 3}, Fresh.Tables.DesktopFolders.Select(Function(f) f.DesktopFolderId).OrderBy(Function(i) i))
            Assert.Equal("uno", Fresh.Tables.DesktopFolders.FindByDesktopFolderId(1).FolderName)
            Assert.Equal(4, Fresh.Tables.DesktopFolders.FindByDesktopFolderId(3).NextSecurityId)
        End Using
    End Sub

    <Fact>
    Public Sub SavesANewRowOfATableWithoutAKey()
        Access.DataAdapterInit(Access.Tables.AgentLogons, True)
        ' The AgentLogons table has no key to find rows by, so the row is created through NewRow
        ' and cast to its typed form.
        Dim Logon As DBTables.AgentLogonsRow = CType(Access.Tables.AgentLogons.NewRow, DBTables.AgentLogonsRow)
        Logon.AgentPgmID = 1
        Logon.Computer = "PC1"
        Logon.AgentGUID = "g-1"
        Logon.Logon = Date.Now
        Access.Tables.AgentLogons.Rows.Add(Logon)
        Assert.Equal(1, Access.DataAdapterUpdate(Access.Tables.AgentLogons))
        Using Fresh As New SyncDBAccess(New MELRADEXCommon)
            TestDatabase.Load(Fresh, Fresh.Tables.AgentLogons)
            Assert.Equal("g-1", Fresh.Tables.AgentLogons.Single.AgentGUID)
        End Using
    End Sub

    <Fact>
    Public Sub ARowChangedInTheDatabaseAfterTheFillRaisesDBConcurrencyException()
        TestDatabase.Execute("INSERT INTO DesktopFolders (DesktopFolderId, FolderName) VALUES (1, 'one')")
        TestDatabase.Load(Access, Access.Tables.DesktopFolders)
        TestDatabase.Execute("UPDATE DesktopFolders SET FolderName = 'other' WHERE DesktopFolderId = 1")
        ' The database now holds 'other' while the loaded row still holds 'one', so saving an edit
        ' to another column must throw rather than overwrite.
        Access.Tables.DesktopFolders.FindByDesktopFolderId(1).NextSecurityId = 5
        Assert.Throws(Of DBConcurrencyException)(Function() Access.DataAdapterUpdate(Access.Tables.DesktopFolders))
    End Sub

    <Fact>
    Public Sub FreeAndDisposeReleaseTheAdapters()
        Access.DataAdapterInit(Access.Tables.Schedules, True)
        Access.DataAdapterInit(Access.Tables.DesktopFolders, True)
        Assert.NotNull(Access.daSQLSchedules)

        Access.DataAdapterFree(Access.Tables.Schedules)
        Assert.Null(Access.daSQLSchedules)
        ' Once its adapter is freed, the table can no longer be filled.
        Assert.ThrowsAny(Of Exception)(Sub() Access.DataAdapterFill(Access.Tables.Schedules))

        Access.Dispose()
        Disposed = True
        Assert.Null(Access.daSQLDesktopFolders)
        ' Dispose is expected to clear the remaining adapter fields and drop the tables.
        Assert.Null(Access.Tables)
    End Sub

    <Fact>
    Public Sub ReadOEMxmlTakesTheFileOrTheDefaults()
        ' OEM.xml lives in the application folder; the Finally block deletes it so later tests see
        ' no file.
        Dim OEMFile As String = MELRADEXMsgManager.AppPath & "OEM.xml"
        Dim Product As String = MELRADEXMsgManager.cMELRADEX.ProductName
        Try
            ' No file exists yet, so the defaults apply and the product name stays unchanged.
            Access.ReadOEMxml()
            Assert.Equal("www.vendor.example", Access.Tables.OEMInfo(0).Website)
            Assert.Equal(Product, MELRADEXMsgManager.cMELRADEX.ProductName)

            Dim OEM As New DBTables
            OEM.OEMInfo.AddOEMInfoRow("Brand", "splash", "help@brand.example", "sales@brand.example", "brand.example", "1")
            OEM.WriteXml(OEMFile)
            Dim Branded As New SyncDBAccess(MELRADEXMsgManager.cMELRADEX)
            Branded.ReadOEMxml()
            ' A written file replaces the process-wide product name with the one it carries.
            Assert.Equal("Brand", MELRADEXMsgManager.cMELRADEX.ProductName)
            Assert.Equal("brand.example", Branded.Tables.OEMInfo(0).Website)

            Call New DBTables().WriteXml(OEMFile)
            Dim Empty As New SyncDBAccess(MELRADEXMsgManager.cMELRADEX)
            Empty.ReadOEMxml()
            ' A file with no OEM rows still yields one row. That row's product name is "Brand",
            ' because cMELRADEX is shared across the process and the previous step set it. The
            ' website falls back to the default.
            Assert.Equal("Brand", Empty.Tables.OEMInfo.Single.MELRADEXProductName)
            Assert.Equal("www.vendor.example", Empty.Tables.OEMInfo(0).Website)
        Finally
            IO.File.Delete(OEMFile)
        End Try
    End Sub

    ''' <summary>
    ''' Relation 1 gets FileActionsCount actions with a FileHistory row each for root 0, three for
    ''' root 1 and three nodes; relation 2 gets two rows in each table.
    ''' </summary>
    Private Sub AddHistory(ByVal FileActionsCount As Integer)
        ' The recursive CTE numbers rows 1 to FileActionsCount, giving relation 1 that many
        ' actions on node 1.
        TestDatabase.Execute("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < " & FileActionsCount & ") " &
                             "INSERT INTO FileActions (RelationId, NodeId, FileName, FileId) SELECT 1, 1, 'f' || i, i FROM n")
        TestDatabase.Execute("INSERT INTO FileHistory (RelationId, FileId, RootNumber, NodeId) SELECT RelationId, FileId, 0, 1 FROM FileActions")
        ' Only FileIds 1 to 3 get a second history row under root 1.
        TestDatabase.Execute("INSERT INTO FileHistory (RelationId, FileId, RootNumber, NodeId) SELECT RelationId, FileId, 1, 1 FROM FileActions WHERE FileId <= 3")
        TestDatabase.Execute("INSERT INTO Nodes (RelationId, NodeId) VALUES (1, 1), (1, 2), (1, 3), (2, 1), (2, 2)")
        TestDatabase.Execute("INSERT INTO FileActions (RelationId, NodeId, FileName, FileId) VALUES (2, 1, 'a', 1), (2, 1, 'b', 2)")
        TestDatabase.Execute("INSERT INTO FileHistory (RelationId, FileId, RootNumber, NodeId) VALUES (2, 1, 0, 1), (2, 2, 0, 1)")
    End Sub

    Private Sub AssertRelation2Kept()
        Assert.Equal(2, TestDatabase.Count("SELECT count(*) FROM FileActions WHERE RelationId = 2"))
        Assert.Equal(2, TestDatabase.Count("SELECT count(*) FROM FileHistory WHERE RelationId = 2"))
        Assert.Equal(2, TestDatabase.Count("SELECT count(*) FROM Nodes WHERE RelationId = 2"))
    End Sub

    <Theory>
    <InlineData(3)>
    <InlineData(5001)>
    Public Sub DeleteHistoryDeletesARootThenTheRelation(ByVal FileActionsCount As Integer)
        AddHistory(FileActionsCount)

        ' Deleting root 1 of relation 1 removes just the three root-1 history rows, leaving one
        ' root-0 row for each action.
        Assert.Equal(3, Access.DeleteHistory(1, 1))
        Assert.Equal(FileActionsCount, TestDatabase.Count("SELECT count(*) FROM FileHistory WHERE RelationId = 1"))
        ' Deleting the whole relation counts the actions, the root-0 history rows and the three
        ' nodes: for 3 actions that gives 3 + 3 + 3 = 9, and for 5001 it gives 10005.
        Assert.Equal(FileActionsCount + FileActionsCount + 3, Access.DeleteHistory(1))
        Assert.Equal(0, TestDatabase.Count("SELECT count(*) FROM FileActions WHERE RelationId = 1"))
        ' Relation 2 must keep all its actions, history rows and nodes.
        AssertRelation2Kept()
    End Sub
End Class
