' Keeps one SQL Server and one OLE DB data adapter per synchronisation table and finds each pair
' from the typed DataTable's class name, so callers initialise, fill, update and free adapters by
' passing only the DataTable. DataAdapterInit, DataAdapterFill, DataAdapterUpdate and
' DataAdapterFree take a shared mutex. Each then looks up the pair with DataAdapterGet, hands it
' to the MELRADEXAdoNet object from cADONet, and writes any replaced pair back with
' DataAdapterSet. The MELRADEXAdoNet object is either supplied by the caller or created on first
' use, and only one created here is disposed here. Dispose frees every adapter, the Tables dataset
' and the mutex, so the locking adapter methods cannot be used afterwards. ReadOEMxml loads or
' defaults the OEMInfo row, and DeleteHistory removes a relation's history rows either in single
' statements or in batches of 5000.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Threading
Imports Microsoft.VisualBasic
Imports MELRADEXMsgManager
Imports MELRADEXCommonLib
Imports SPIDBLib
''' <summary>
''' Each method wraps its work in MELRADEX_RoutinePush and MELRADEX_RoutinePop on cMELRADEX. The pop
''' runs in Finally with the index the push returned, so the routine stack stays balanced when an
''' exception escapes.
''' </summary>
Public Class SyncDBAccess : Implements IDisposable
   Private Const ModuleName As String = "SyncDBAccess"
   '===========================================================================================================
   '= Table properties.  All tables used by SyncDuplicity go here:
   '===========================================================================================================
   Public Tables As DBTables = New DBTables
   ''' <summary>
   ''' Each table has one SqlDataAdapter field and one OleDbDataAdapter field. SetSelectCommandText
   ''' uses the SQL one when cADONet.IsSqlServer is true and the OLE DB one otherwise. Within this
   ''' class the fields change only through DataAdapterSet.
   ''' </summary>
   Public daSQLAgentLogons As SqlDataAdapter,       daOleAgentLogons As OleDbDataAdapter
   Public daSQLAlertData As SqlDataAdapter,         daOleAlertData As OleDbDataAdapter
   Public daSQLArchiveRules As SqlDataAdapter,      daOleArchiveRules As OleDbDataAdapter
   Public daSQLDesktopFolders As SqlDataAdapter,    daOleDesktopFolders As OleDbDataAdapter
   Public daSQLFtpProfiles As SqlDataAdapter,       daOleFtpProfiles As OleDbDataAdapter
   Public daSQLJobDefinitions As SqlDataAdapter,    daOleJobDefinitions As OleDbDataAdapter
   Public daSQLJobLog As SqlDataAdapter,            daOleJobLog As OleDbDataAdapter
   Public daSQLJobStatistics As SqlDataAdapter,     daOleJobStatistics As OleDbDataAdapter
   Public daSQLLicenses As SqlDataAdapter,          daOleLicenses As OleDbDataAdapter
   Public daSQLMonitorIntervals As SqlDataAdapter,  daOleMonitorIntervals As OleDbDataAdapter
   Public daSQLPriorityDefinitions As SqlDataAdapter, daOlePriorityDefinitions As OleDbDataAdapter
   Public daSQLQueue As SqlDataAdapter,             daOleQueue As OleDbDataAdapter
   Public daSQLRelationAgents As SqlDataAdapter,    daOleRelationAgents As OleDbDataAdapter
   Public daSQLRelationRoots As SqlDataAdapter,     daOleRelationRoots As OleDbDataAdapter
   Public daSQLRelationRulePaths As SqlDataAdapter, daOleRelationRulePaths As OleDbDataAdapter
   Public daSQLRelationRules As SqlDataAdapter,     daOleRelationRules As OleDbDataAdapter
   Public daSQLRootPaths As SqlDataAdapter,         daOleRootPaths As OleDbDataAdapter
   Public daSQLSchedules As SqlDataAdapter,         daOleSchedules As OleDbDataAdapter
   Public daSQLSecurity As SqlDataAdapter,          daOleSecurity As OleDbDataAdapter
   Public daSQLServers As SqlDataAdapter,           daOleServers As OleDbDataAdapter
   Public daSQLSmtpProfiles As SqlDataAdapter,      daOleSmtpProfiles As OleDbDataAdapter
   Public daSQLNodes As SqlDataAdapter,             daOleNodes As OleDbDataAdapter
   Public daSQLFileActions As SqlDataAdapter,       daOleFileActions As OleDbDataAdapter
   Public daSQLFileHistory As SqlDataAdapter,       daOleFileHistory As OleDbDataAdapter
   ''' <summary>
   ''' SPI_Control pairs daSQLSPI_Control with daOleMELRADEX_Control. DataAdapterGet and
   ''' DataAdapterSet both rely on that pairing, so renaming either field means changing both Select
   ''' Case blocks.
   ''' </summary>
   Public daSQLSPI_Control As SqlDataAdapter,       daOleMELRADEX_Control As OleDbDataAdapter
   '===========================================================================================================
   '= Called to free up all data adapter resources:
   '- -------------------------------------------------------------------------------------------------------===
   Public Sub DataAdapterFreeAll()
      Dim iStackX As Integer
      Try
         iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.DataAdapterFreeAll")
         ' The mutex is re-entrant for the thread that owns it. Holding it here lets each nested
         ' DataAdapterFree take and release it again without blocking, and keeps other threads out
         ' until every pair is freed.
         m_LockAdapters.WaitOne()
         ' A Return inside Try still runs Finally, so the mutex is released and the routine popped
         ' even when Tables was already freed.
         If Tables Is Nothing Then Return
         ' Each call finds the table's adapters by the DataTable's class name, so the table
         ' objects must still exist here. That is why Tables is disposed only after every pair is
         ' freed.
         DataAdapterFree(Tables.AgentLogons)
         DataAdapterFree(Tables.AlertData)
         DataAdapterFree(Tables.ArchiveRules)
         DataAdapterFree(Tables.DesktopFolders)
         DataAdapterFree(Tables.FtpProfiles)
         DataAdapterFree(Tables.JobDefinitions)
         DataAdapterFree(Tables.JobLog)
         DataAdapterFree(Tables.JobStatistics)
         DataAdapterFree(Tables.Licenses)
         DataAdapterFree(Tables.MonitorIntervals)
         DataAdapterFree(Tables.PriorityDefinitions)
         DataAdapterFree(Tables.Queue)
         DataAdapterFree(Tables.RelationAgents)
         DataAdapterFree(Tables.RelationRoots)
         DataAdapterFree(Tables.RelationRulePaths)
         DataAdapterFree(Tables.RelationRules)
         DataAdapterFree(Tables.RootPaths)
         DataAdapterFree(Tables.Schedules)
         DataAdapterFree(Tables.Security)
         DataAdapterFree(Tables.Servers)
         DataAdapterFree(Tables.SmtpProfiles)
         DataAdapterFree(Tables.Nodes)
         DataAdapterFree(Tables.FileActions)
         DataAdapterFree(Tables.FileHistory)
         DataAdapterFree(Tables.SPI_Control)
         ' With Tables set to Nothing, a second call returns early.
         Tables.Dispose() : Tables = Nothing
      Catch ex As Exception
         ' Errors are reported but not rethrown, so Dispose goes on to release the MELRADEXAdoNet
         ' object and the mutex.
         MELRADEXMsgManager.MELRADEX_AssertNotify(ex)
      Finally
         m_LockAdapters.ReleaseMutex()
         cMELRADEX.MELRADEX_RoutinePop(iStackX)
      End Try
   End Sub
   ''' <summary>
   ''' Returns, through ByRef, the table name and the adapter references currently stored for Tbl.
   ''' Either adapter may be Nothing if DataAdapterInit has not run for the table or DataAdapterFree
   ''' has cleared it. Replacing a stored reference takes a DataAdapterSet call.
   ''' </summary>
   Private Sub DataAdapterGet(ByVal Tbl As DataTable, ByRef TableName As String, ByRef daSQL As SqlDataAdapter, ByRef daOle As OleDbDataAdapter)
      TableName = Tbl.GetType.Name
      ' Typed DataTable classes end in the 9-character suffix DataTable, which is dropped here:
      ' AgentLogonsDataTable becomes AgentLogons. A class name shorter than 9 characters makes the
      ' length negative, and Left then throws.
      TableName = Left(TableName, Len(TableName) - 9)
      Select Case TableName
         Case "AgentLogons" : daSQL = daSQLAgentLogons : daOle = daOleAgentLogons
         Case "AlertData" : daSQL = daSQLAlertData : daOle = daOleAlertData
         Case "ArchiveRules" : daSQL = daSQLArchiveRules : daOle = daOleArchiveRules
         Case "DesktopFolders" : daSQL = daSQLDesktopFolders : daOle = daOleDesktopFolders
         Case "FileActions" : daSQL = daSQLFileActions : daOle = daOleFileActions
         Case "FileHistory" : daSQL = daSQLFileHistory : daOle = daOleFileHistory
         Case "FtpProfiles" : daSQL = daSQLFtpProfiles : daOle = daOleFtpProfiles
         Case "JobDefinitions" : daSQL = daSQLJobDefinitions : daOle = daOleJobDefinitions
         Case "JobLog" : daSQL = daSQLJobLog : daOle = daOleJobLog
         Case "JobStatistics" : daSQL = daSQLJobStatistics : daOle = daOleJobStatistics
         Case "Licenses" : daSQL = daSQLLicenses : daOle = daOleLicenses
         Case "MonitorIntervals" : daSQL = daSQLMonitorIntervals : daOle = daOleMonitorIntervals
         Case "Nodes" : daSQL = daSQLNodes : daOle = daOleNodes
         Case "PriorityDefinitions" : daSQL = daSQLPriorityDefinitions : daOle = daOlePriorityDefinitions
         Case "Queue" : daSQL = daSQLQueue : daOle = daOleQueue
         Case "RelationAgents" : daSQL = daSQLRelationAgents : daOle = daOleRelationAgents
         Case "RelationRoots" : daSQL = daSQLRelationRoots : daOle = daOleRelationRoots
         Case "RelationRules" : daSQL = daSQLRelationRules : daOle = daOleRelationRules
         Case "RelationRulePaths" : daSQL = daSQLRelationRulePaths : daOle = daOleRelationRulePaths
         Case "RootPaths" : daSQL = daSQLRootPaths : daOle = daOleRootPaths
         Case "Servers" : daSQL = daSQLServers : daOle = daOleServers
         Case "Schedules" : daSQL = daSQLSchedules : daOle = daOleSchedules
         Case "Security" : daSQL = daSQLSecurity : daOle = daOleSecurity
         Case "SmtpProfiles" : daSQL = daSQLSmtpProfiles : daOle = daOleSmtpProfiles
         Case "SPI_Control" : daSQL = daSQLSPI_Control : daOle = daOleMELRADEX_Control
         ' Any other name throws ApplicationException with the text of message 2843 followed by
         ' the name. OEMInfo and a plain DataTable, which reduces to an empty name, both end up
         ' here.
         Case Else : Throw (New ApplicationException(MELRADEX_Msg(2843) & TableName))
      End Select
   End Sub
   ''' <summary>
   ''' Mirror of DataAdapterGet: stores the given pair, including Nothing, into the fields for Tbl's
   ''' table. The two Select Case lists must stay in step, or a table accepted by one is rejected by
   ''' the other.
   ''' </summary>
   Private Sub DataAdapterSet(ByVal Tbl As DataTable, ByVal daSQL As SqlDataAdapter, ByVal daOle As OleDbDataAdapter)
      Dim TableName As String = Tbl.GetType.Name
      TableName = Left(TableName, Len(TableName) - 9)
      Select Case TableName
         Case "AgentLogons" : daSQLAgentLogons = daSQL : daOleAgentLogons = daOle
         Case "AlertData" : daSQLAlertData = daSQL : daOleAlertData = daOle
         Case "ArchiveRules" : daSQLArchiveRules = daSQL : daOleArchiveRules = daOle
         Case "DesktopFolders" : daSQLDesktopFolders = daSQL : daOleDesktopFolders = daOle
         Case "FileActions" : daSQLFileActions = daSQL : daOleFileActions = daOle
         Case "FileHistory" : daSQLFileHistory = daSQL : daOleFileHistory = daOle
         Case "FtpProfiles" : daSQLFtpProfiles = daSQL : daOleFtpProfiles = daOle
         Case "JobDefinitions" : daSQLJobDefinitions = daSQL : daOleJobDefinitions = daOle
         Case "JobLog" : daSQLJobLog = daSQL : daOleJobLog = daOle
         Case "JobStatistics" : daSQLJobStatistics = daSQL : daOleJobStatistics = daOle
         Case "Licenses" : daSQLLicenses = daSQL : daOleLicenses = daOle
         Case "MonitorIntervals" : daSQLMonitorIntervals = daSQL : daOleMonitorIntervals = daOle
         Case "Nodes" : daSQLNodes = daSQL : daOleNodes = daOle
         Case "PriorityDefinitions" : daSQLPriorityDefinitions = daSQL : daOlePriorityDefinitions = daOle
         Case "Queue" : daSQLQueue = daSQL : daOleQueue = daOle
         Case "RelationAgents" : daSQLRelationAgents = daSQL : daOleRelationAgents = daOle
         Case "RelationRoots" : daSQLRelationRoots = daSQL : daOleRelationRoots = daOle
         Case "RelationRules" : daSQLRelationRules = daSQL : daOleRelationRules = daOle
         Case "RelationRulePaths" : daSQLRelationRulePaths = daSQL : daOleRelationRulePaths = daOle
         Case "RootPaths" : daSQLRootPaths = daSQL : daOleRootPaths = daOle
         Case "Servers" : daSQLServers = daSQL : daOleServers = daOle
         Case "Schedules" : daSQLSchedules = daSQL : daOleSchedules = daOle
         Case "Security" : daSQLSecurity = daSQL : daOleSecurity = daOle
         Case "SmtpProfiles" : daSQLSmtpProfiles = daSQL : daOleSmtpProfiles = daOle
         Case "SPI_Control" : daSQLSPI_Control = daSQL : daOleMELRADEX_Control = daOle
         ' An unmatched name throws with the text of message 2844 followed by the name.
         Case Else : Throw (New ApplicationException(MELRADEX_Msg(2844) & TableName))
      End Select
   End Sub
   '===========================================================================================================
   '= Initializes a Data Adapter.  It matches a datatable name to a dataadapter.
   '= It has:
   '=     Param Tbl = the Datatable to associate to the Data Adapter
   '=     Param BuildCmds - Boolean - when True attempts to automatically build database Insert, Delete
   '=                                 and Update commands.
   '=     Param LoadSchema - Boolean - (Defaulted to false).  If BuildCmds is false, you can pass True for
   '=                                 this parameter to set up common schema elements (like field sizes).
   '=     Param SelectStmt - String - If you pass a Null string (vbNullString or "") then the SELECT command is 
   '=                                 built from the data table columns.  To override, pass a select string.
   '=                                 If LoadSchema is True, then the SelectStmt is tacked on to the schema
   '=                                 builder's default select statement.  
   '=                                 Default (SelectStmt) is Null.
   '- -------------------------------------------------------------------------------------------------------===
   Public Sub DataAdapterInit(ByVal Tbl As DataTable, Optional ByVal BuildCmds As Boolean = False, Optional ByVal LoadSchema As Boolean = False, _
   Optional ByVal SelectStmt As String = "")
      Dim daSQL As SqlDataAdapter = Nothing, daOle As OleDbDataAdapter = Nothing
      Dim iStackX As Integer
      Try
         iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.DataAdapterInit")
         ' The lookup, the initialisation and the write-back all run under one hold of the lock.
         ' No other thread can swap the pair in between.
         m_LockAdapters.WaitOne()
         Dim TableName As String = ""
         DataAdapterGet(Tbl, TableName, daSQL, daOle)
         cADONet.DataAdapterInit(Tbl, BuildCmds, daSQL, daOle, LoadSchema, SelectStmt)
         ' Whatever adapters cADONet.DataAdapterInit leaves in daSQL and daOle become the stored
         ' pair for this table.
         DataAdapterSet(Tbl, daSQL, daOle)
      Catch ex As Exception
         ' Context is attached and the error rethrown, unlike DataAdapterFreeAll, which only
         ' reports errors.
         MELRADEXMsgManager.MELRADEX_AssertErrAttach(ex)
         Throw
      Finally
         m_LockAdapters.ReleaseMutex()
         cMELRADEX.MELRADEX_RoutinePop(iStackX)
      End Try
   End Sub
   '===========================================================================================================
   '= Fill DataTable with data from Data Adapter.
   '= Call with:
   '=    Param Tbl - That DataTable to fill
   '=    Param Append - Boolean - True if we should append to the DataTable
   '=    Param RecordsLoaded - Integer - Returns the number of records loaded into the table
   '- -------------------------------------------------------------------------------------------------------===
   Public Sub DataAdapterFill(ByVal Tbl As DataTable, Optional ByVal Append As Boolean = False, _
   Optional ByRef RecordsLoaded As Integer = 0)
      Dim daSQL As SqlDataAdapter = Nothing, daOle As OleDbDataAdapter = Nothing
      Dim iStackX As Integer, TableName As String = ""
      Try
         iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.DataAdapterFill")
         m_LockAdapters.WaitOne()
         DataAdapterGet(Tbl, TableName, daSQL, daOle)
         ' Tables is passed along with the pair. RecordsLoaded goes straight through, so the count
         ' the caller sees is whatever cADONet.DataAdapterFill leaves in it.
         cADONet.DataAdapterFill(Tbl, Tables, daSQL, daOle, Append, RecordsLoaded)
      Catch ex As Exception
         MELRADEXMsgManager.MELRADEX_AssertErrAttach(ex)
         Throw
      Finally
         m_LockAdapters.ReleaseMutex()
         cMELRADEX.MELRADEX_RoutinePop(iStackX)
      End Try
   End Sub
   '===========================================================================================================
   '= This function updates the database from the given DataTable through its Data Adapter.
   '= It updates based on the updates stored in the DataTable.
   '=     
   '= Call with:
   '=    Tbl As DataTable - The source table that is being updated
   '= Returns:
   '=    Number of DataTable rows updated.
   '- -------------------------------------------------------------------------------------------------------===
   Public Function DataAdapterUpdate(ByVal Tbl As DataTable) As Integer
      Dim daSQL As SqlDataAdapter = Nothing, daOle As OleDbDataAdapter = Nothing
      Dim iStackX As Integer, TableName As String = ""
      Try
         iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.DataAdapterUpdate")
         m_LockAdapters.WaitOne()
         DataAdapterGet(Tbl, TableName, daSQL, daOle)
         ' The Return leaves through Finally, so the mutex is released only after the update has
         ' finished. The row count comes directly from cADONet.DataAdapterUpdate.
         Return cADONet.DataAdapterUpdate(Tbl, daSQL, daOle)
      Catch ex As Exception
         MELRADEXMsgManager.MELRADEX_AssertErrAttach(ex)
         Throw
      Finally
         m_LockAdapters.ReleaseMutex()
         cMELRADEX.MELRADEX_RoutinePop(iStackX)
      End Try
   End Function
   '===========================================================================================================
   '= Disposes of the Data Adapter.
   '- -------------------------------------------------------------------------------------------------------===
   Public Sub DataAdapterFree(ByVal Tbl As DataTable)
      Dim daSQL As SqlDataAdapter = Nothing, daOle As OleDbDataAdapter = Nothing
      ' -1 until the push, so a lookup that throws pops nothing.
      Dim iStackX As Integer = -1, TableName As String = ""
      Try
         ' The lookup runs under the lock, so no other thread changes the adapter between it
         ' and DataAdapterSet, and before the routine push so the pushed name can include the
         ' table name.
         m_LockAdapters.WaitOne()
         DataAdapterGet(Tbl, TableName, daSQL, daOle)
         iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.DataAdapterFree " & TableName)
         ' Disposing through the local reference disposes the stored adapter object. Clearing the
         ' local then lets DataAdapterSet store Nothing, so a later DataAdapterGet finds no
         ' adapter for this table.
         If daSQL IsNot Nothing Then daSQL.Dispose() : daSQL = Nothing
         If daOle IsNot Nothing Then daOle.Dispose() : daOle = Nothing
         DataAdapterSet(Tbl, daSQL, daOle)
      Catch ex As Exception
         ' Errors are rethrown without attached context, unlike DataAdapterInit, DataAdapterFill
         ' and DataAdapterUpdate.
         Throw
      Finally
         m_LockAdapters.ReleaseMutex()
         cMELRADEX.MELRADEX_RoutinePop(iStackX)
      End Try
   End Sub
   '===========================================================================================================
   '= This function sets the Select Command text for the given table.
   '- -------------------------------------------------------------------------------------------------------===
   Public Sub SetSelectCommandText(ByVal Tbl As DataTable, ByVal CommandText As String)
      Dim daSQL As SqlDataAdapter = Nothing, daOle As OleDbDataAdapter = Nothing
      ' -1 until the push, so a lookup that throws pops nothing.
      Dim iStackX As Integer = -1, TableName As String = ""
      Try
         ' Tbl needs an earlier DataAdapterInit so the active provider's adapter exists and has a
         ' SelectCommand. Otherwise the assignment below throws NullReferenceException.
         DataAdapterGet(Tbl, TableName, daSQL, daOle)
         iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.SetSelectCommandText " & TableName)
         ' Only the active provider's adapter gets the new text; the other adapter keeps its old
         ' text.
         If cADONet.IsSqlServer Then
            daSQL.SelectCommand.CommandText = CommandText
         Else
            daOle.SelectCommand.CommandText = CommandText
         End If
      Catch ex As Exception
         Throw
      Finally
         cMELRADEX.MELRADEX_RoutinePop(iStackX)
      End Try
   End Sub
   '== Table Methods ===============================================================================================
   Public Sub ReadOEMxml()
      ' Reads OEM.xml from AppPath into Tables and falls back to one default OEMInfo row when the
      ' file is missing or yields no OEMInfo rows. Its only effect outside Tables is to set
      ' cMELRADEX.ProductName from the first OEMInfo row.
      Dim InitOEMTable As Boolean
      Dim drOEM As DBTables.OEMInfoRow
      Dim iStackX As Integer
      Try
         iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.ReadOEMxml")
         Dim OEMFile As String = AppPath & "OEM.xml"
         ' DataAdapterFreeAll leaves Tables as Nothing, so a call after it gets a fresh dataset
         ' here.
         If Tables Is Nothing Then Tables = New DBTables
         If System.IO.File.Exists(OEMFile) Then
            ' ReadXml adds the file's data to whatever the dataset already holds.
            Tables.ReadXml(OEMFile)
            If Tables.OEMInfo.Rows.Count = 0 Then InitOEMTable = True
         Else
            InitOEMTable = True
         End If
         If InitOEMTable Then
            ' Clearing first makes the default row the only OEMInfo row.
            Tables.OEMInfo.Clear()
            drOEM = Tables.OEMInfo.NewOEMInfoRow
            drOEM.ContactPhone = "+1-555-0100"
            drOEM.SalesEMail = "Sales@vendor.example"
            ' The default row keeps the current product name, so copying it back to
            ' cMELRADEX.ProductName below leaves the name unchanged.
            drOEM.MELRADEXProductName = cMELRADEX.ProductName
            drOEM.SplashFile = "default"
            drOEM.SupportEMail = "Support@vendor.example"
            drOEM.Website = "www.vendor.example"
            Tables.OEMInfo.AddOEMInfoRow(drOEM)
         End If
         ' AcceptChanges marks the loaded or default row as unchanged, so it does not count as a
         ' pending insert.
         Tables.OEMInfo.AcceptChanges()
         ' Row 0 exists on every path: either the file supplied rows or the default row was added.
         cMELRADEX.ProductName = Tables.OEMInfo.Rows(0)("MELRADEXProductName").ToString
      Catch ex As Exception
         MELRADEXMsgManager.MELRADEX_AssertNotify(ex)
         Throw
      Finally
         cMELRADEX.MELRADEX_RoutinePop(iStackX)
      End Try
   End Sub
   ''' <summary>
   ''' The common object is stored before the routine push, since the push runs on it. When clsAdo
   ''' is given, it is kept as a caller-owned MELRADEXAdoNet and is never disposed by this class.
   ''' </summary>
   Public Sub New(ByVal clsMELRADEX As MELRADEXCommon, Optional ByVal clsAdo As SPIDBLib.MELRADEXAdoNet = Nothing)
      Dim iStackX As Integer
      Try
         cMELRADEX = clsMELRADEX
         iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.New")
         m_cADONet = clsAdo
         ' The shared-folder setup runs only when MELRADEX_IsVista is true.
         If cMELRADEX.MELRADEX_IsVista Then
            ' Both folder paths use cMELRADEX.ProductName as it stands at construction, before any
            ' ReadOEMxml call can replace it.
            Dim sAppDataDir As String = cMELRADEX.SharedDataFolder & "\BravaDor\" & cMELRADEX.ProductName
            Dim sLocalMachineProductionDir As String = System.Environment.GetFolderPath( _
            System.Environment.SpecialFolder.CommonApplicationData) & "\BravaDor\" & cMELRADEX.ProductName
            Dim FilesInDir() As String
            If Not System.IO.Directory.Exists(sAppDataDir) Then
               System.IO.Directory.CreateDirectory(sAppDataDir)
            End If
            ' The copy happens only when the shared product folder holds no .xml files and the
            ' machine-wide CommonApplicationData product folder exists. A first run with an empty
            ' shared folder receives the machine-wide files; later runs find .xml files and skip
            ' the copy.
            FilesInDir = System.IO.Directory.GetFiles(sAppDataDir, "*.xml")
            If FilesInDir.Length = 0 Then
               If System.IO.Directory.Exists(sLocalMachineProductionDir) Then
                  Try
                     My.Computer.FileSystem.CopyDirectory(sLocalMachineProductionDir, sAppDataDir)
                  Catch ex As Exception
                     ' A failed copy is reported but swallowed, so construction still succeeds.
                     ' Failures elsewhere in the constructor are rethrown.
                     MELRADEX_AssertErrAttach(ex)
                  End Try
               End If
            End If
         End If
      Catch ex As Exception
         MELRADEXMsgManager.MELRADEX_AssertErrAttach(ex)
         Throw
      Finally
         cMELRADEX.MELRADEX_RoutinePop(iStackX)
      End Try
   End Sub
   <ThreadStatic()> Private m_cADONet As MELRADEXAdoNet
   ''' <summary>
   ''' True only while m_cADONet was created by the cADONet property. It decides whether SetAdoNet
   ''' and Dispose dispose that object.
   ''' </summary>
   <ThreadStatic()> Private m_LocalAdoNetClass As Boolean
   ''' <summary>
   ''' Guards the adapter fields for DataAdapterInit, DataAdapterFill, DataAdapterUpdate,
   ''' DataAdapterFree and DataAdapterFreeAll. A Mutex must be released by the thread that took it,
   ''' which the Finally blocks do on the same call.
   ''' </summary>
   Private m_LockAdapters As Mutex = New Mutex(False)
   ''' <summary>
   ''' On first use with no object supplied, creates a MELRADEXAdoNet, marks it as locally owned and
   ''' calls SaveConnectionInfo on it. Later reads return that same object until SetAdoNet or
   ''' Dispose replaces it.
   ''' </summary>
   Public ReadOnly Property cADONet() As MELRADEXAdoNet
      Get
         If m_cADONet Is Nothing Then
            m_LocalAdoNetClass = True
            m_cADONet = New MELRADEXAdoNet(cMELRADEX)
            m_cADONet.SaveConnectionInfo()
         End If
         Return m_cADONet
      End Get
   End Property
   Public Sub SetAdoNet(ByVal clsAdoNet As SPIDBLib.MELRADEXAdoNet)
      Dim iStackX As Integer
      Try
         iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.SetAdoNet")
         ' A caller-supplied object is only dropped, not disposed. The new object is then treated
         ' as caller-owned.
         If m_cADONet IsNot Nothing AndAlso m_LocalAdoNetClass Then
            m_cADONet.Dispose() : m_cADONet = Nothing
         End If
         m_LocalAdoNetClass = False
         m_cADONet = clsAdoNet
      Catch ex As Exception
         MELRADEXMsgManager.MELRADEX_AssertErrAttach(ex)
         Throw
      Finally
         cMELRADEX.MELRADEX_RoutinePop(iStackX)
      End Try
   End Sub
   Public Sub Dispose() Implements IDisposable.Dispose
      ' False selects the explicit-dispose path, which frees adapters, the owned MELRADEXAdoNet
      ' and the mutex.
      Dispose(False)
      GC.SuppressFinalize(Me)
   End Sub
   ''' <summary>
   ''' FromFinalize True only writes a log message. False frees the adapters and Tables, then the
   ''' owned MELRADEXAdoNet, then the mutex.
   ''' </summary>
   Protected Overridable Sub Dispose(ByVal FromFinalize As Boolean)
      Try
         If FromFinalize Then
            cMELRADEX.cMELRADEXLog.InsertMsg("SyncDBAccess.Finalize called", True, True)
         Else
            Dim iStackX As Integer
            iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.Dispose")
            ' DataAdapterFreeAll waits on m_LockAdapters, so it must run before the mutex is
            ' closed below.
            DataAdapterFreeAll()
            ' Only an MELRADEXAdoNet created by the cADONet property is disposed. An object
            ' passed to New or SetAdoNet stays with its caller.
            If m_LocalAdoNetClass Then m_LocalAdoNetClass = False : m_cADONet.Dispose() : m_cADONet = Nothing
            ' Once the mutex is Nothing, the locking adapter methods fail with
            ' NullReferenceException at WaitOne.
            If Not (m_LockAdapters Is Nothing) Then m_LockAdapters.Close() : m_LockAdapters = Nothing
            cMELRADEX.MELRADEX_RoutinePop(iStackX)
         End If
      Catch ex As Exception
         ' Errors are reported and not rethrown, so Dispose itself does not throw.
         MELRADEXMsgManager.MELRADEX_AssertErrAttach(ex)
         cMELRADEX.MELRADEX_DebugNotify(, MsgBoxStyle.Critical)
      End Try
   End Sub

   '= Deletes History
   '= Returns number of records deleted
   Public Function DeleteHistory(ByVal RelationId As Int32, Optional ByVal RootNumber As Integer = -1) As Integer
      ' Deletes a relation's rows from FileHistory, FileActions and Nodes. When RootNumber is 0 or
      ' more, it deletes only that root's FileHistory rows. Returns the sum of the counts the
      ' delete commands return, and a negative RootNumber, the default -1, means the whole
      ' relation.
      Dim i As Integer = 0, iStackX As Int32
      Try
         iStackX = cMELRADEX.MELRADEX_RoutinePush("SyncDBAccess.DeleteHistory")
         Dim OutParm As Object = Nothing
         ' The relation's FileActions row count comes back through OutParm. That count alone
         ' chooses single statements or batches, even when only one root's FileHistory rows are
         ' deleted.
         cADONet.ExecuteCmd("Select count(*) from FileActions where RelationId=" & RelationId, CommandType.Text, 600, Nothing, Nothing, OutParm, True)
         ' Below 5000 rows, or with no count returned, each table is cleared in one statement. A
         ' count of 3200 takes this branch and 12000 takes the batched one.
         If OutParm Is Nothing OrElse CInt(OutParm) < 5000 Then
            If RootNumber < 0 Then
               ' Each delete text, with its <DELETE *> marker, goes through FormatSQLCommands
               ' before execution and runs with an 1800 second timeout, as do all the deletes
               ' below.
               i = cADONet.ExecuteCmd(cADONet.FormatSQLCommands("<DELETE *> From FileHistory Where RelationId=" & RelationId.ToString), CommandType.Text, 1800, Nothing, Nothing, Nothing)
               i += cADONet.ExecuteCmd(cADONet.FormatSQLCommands("<DELETE *> From FileActions Where RelationId=" & RelationId.ToString), CommandType.Text, 1800, Nothing, Nothing, Nothing)
               i += cADONet.ExecuteCmd(cADONet.FormatSQLCommands("<DELETE *> From Nodes Where RelationId=" & RelationId.ToString), CommandType.Text, 1800, Nothing, Nothing, Nothing)
            Else
               i = cADONet.ExecuteCmd(cADONet.FormatSQLCommands(String.Format("<DELETE *> From FileHistory Where RelationId={0} and RootNumber={1}", RelationId, RootNumber)), CommandType.Text, 1800, Nothing, Nothing, Nothing)
            End If
         Else
            ' One typed table is reused for every pass of the root loop and the first
            ' whole-relation loop.
            Dim FileHistory As New DBTables.FileHistoryDataTable
            '= Use Cursor paging, it tends to run faster for large tables, but must be indexed by Index key, in our 
            '= case FileId.  Delete the FileHistory list first, then the Nodes table:
            If RootNumber >= 0 Then
               ' Each pass reads the root's 5000 lowest FileIds and deletes the root's rows up to
               ' the last one read. For example, if a batch ends at FileId 9120, all the root's
               ' rows with FileId <= 9120 go. The loop stops when the select returns no rows.
               Do While True
                  ' The loop relies on each fill leaving only the rows just read, so the last row
                  ' holds the batch's highest FileId and an empty result ends the loop.
                  cADONet.FillDataTable("Select top 5000 * from FileHistory WHERE RelationId=" & RelationId.ToString & " and RootNumber=" & RootNumber & " Order by FileId ", Nothing, CommandType.Text, 600, Nothing, Nothing, False, FileHistory, 0, Nothing, Nothing)
                  If FileHistory.Rows.Count = 0 Then Exit Do
                  ' Rows are read in FileId order, so deleting through the batch's last FileId
                  ' removes every row read, and each pass makes progress. The command's count is
                  ' added to i.
                  i += cADONet.ExecuteCmd(cADONet.FormatSQLCommands("<DELETE *> FROM FileHistory WHERE RelationId=" & RelationId.ToString & " and RootNumber=" & RootNumber & " and FileId <= " & FileHistory(FileHistory.Rows.Count - 1).FileId), CommandType.Text, 1800, Nothing, Nothing, Nothing)
               Loop
            Else
               Do While True
                  ' Same batching as the root loop, over the whole relation. FileActions follows,
                  ' and Nodes comes last.
                  cADONet.FillDataTable("Select top 5000 * from FileHistory WHERE RelationId=" & RelationId.ToString & " Order by FileId ", Nothing, CommandType.Text, 600, Nothing, Nothing, False, FileHistory, 0, Nothing, Nothing)
                  If FileHistory.Rows.Count = 0 Then Exit Do
                  i += cADONet.ExecuteCmd(cADONet.FormatSQLCommands("<DELETE *> FROM FileHistory WHERE RelationId=" & RelationId.ToString & " and FileId <= " & FileHistory(FileHistory.Rows.Count - 1).FileId), CommandType.Text, 1800, Nothing, Nothing, Nothing)
               Loop

               Dim FileActions As New DBTables.FileActionsDataTable
               Do While True
                  ' FileActions is paged by FileId the same way, with its own typed table.
                  cADONet.FillDataTable("Select top 5000 * from FileActions WHERE RelationId=" & RelationId.ToString & " Order by FileId ", Nothing, CommandType.Text, 600, Nothing, Nothing, False, FileActions, 0, Nothing, Nothing)
                  If FileActions.Rows.Count = 0 Then Exit Do
                  i += cADONet.ExecuteCmd(cADONet.FormatSQLCommands("<DELETE *> FROM FileActions WHERE RelationId=" & RelationId.ToString & " and FileId <= " & _
                     FileActions(FileActions.Rows.Count - 1).FileId), CommandType.Text, 1800, Nothing, Nothing, Nothing)
               Loop

               Dim Nodes As New DBTables.NodesDataTable
               Do While True
                  ' Nodes is paged by NodeId, the key it is both ordered and deleted by.
                  cADONet.FillDataTable("Select top 5000 * from Nodes WHERE RelationId=" & RelationId.ToString & " Order by NodeId ", Nothing, CommandType.Text, 600, Nothing, Nothing, False, Nodes, 0, Nothing, Nothing)
                  If Nodes.Rows.Count = 0 Then Exit Do
                  i += cADONet.ExecuteCmd(cADONet.FormatSQLCommands("<DELETE *> FROM Nodes WHERE RelationId=" & RelationId.ToString & " and NodeId <= " & _
                     Nodes(Nodes.Rows.Count - 1).NodeId), CommandType.Text, 1800, Nothing, Nothing, Nothing)
               Loop
            End If

         End If

      Catch ex As Exception
         MELRADEXMsgManager.MELRADEX_AssertErrAttach(ex)
         Throw
      Finally
         ' Logging in Finally records the count reached even when a delete fails. With n0
         ' formatting, 12345 appears as 12,345 under an English culture.
         If cMELRADEX.cMELRADEXLog.LogIsActive Then cMELRADEX.cMELRADEXLog.InsertMsg(String.Format("{0:n0} records deleted.", i), True, True)
         cMELRADEX.MELRADEX_RoutinePop(iStackX)
      End Try
      ' Reached only when no exception escaped, so a failure throws instead of returning a partial
      ' count.
      Return i
   End Function
End Class
