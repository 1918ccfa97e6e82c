' Keeps the Security table of the sync database for desktop folders, schedules and relations, and
' works out what the current Windows user may do on one of them. AddDefaultSecurity adds rows with
' all permissions for three names: the logged-on user, the local administrators group and, on a
' domain, the domain admins group. It finds those names through GetAccountBySIDType and their SIDs
' through GetAccountSIDFromDE, numbers each row with NextSecurityId and stores a check token in
' its SID column with EncryptSID. VerifySecurityRecords later tests each token with DecryptSID and
' deletes rows that fail. EffectiveRights matches row group names or SIDs against the comma list
' from GetUserGroups, and caches its last answer under a per-instance mutex until the table raises
' a change event.
Imports System.Runtime.InteropServices
Imports System.Text
Imports MELRADEXCommonLib.MELRADEXCommon

Public Class SyncObjSecurity
    Implements IDisposable

    Private Const ModuleName = "SyncObjSecurity"
    ''' <summary>
    ''' An unnamed mutex created by each instance, so it serializes EffectiveRights calls on the
    ''' same object across threads but not across instances or processes. Mutex ownership belongs to
    ''' a thread, which is why the wait and the release both happen inside one EffectiveRights call.
    ''' Dispose closes it.
    ''' </summary>
    Private m_LockShared As New System.Threading.Mutex(False)
    ''' <summary>
    ''' Set by the constructor; used for DebugNotify, LogEvent and the SyncStatus that DecryptSID
    ''' sets when decoding throws.
    ''' </summary>
    Private cSyncCommon As SyncCommonLib.SyncCommon
    ''' <summary>
    ''' Copied from cSyncCommon in the constructor; its Tables hold the Security, DesktopFolders,
    ''' Schedules and RelationRoots tables that the methods here read and save.
    ''' </summary>
    Private cSyncDBAccess As SyncDBLib.SyncDBAccess

#Region "Effective Rights"
    ''' <summary>
    ''' Used by GetAccountBySIDType and GroupNameDisplayFromSID to turn a binary SID into an account
    ''' name; a Nothing SystemName looks the SID up on the local computer, and the two ByRef lengths
    ''' give the capacity of the name buffers.
    ''' </summary>
    <DllImport("advapi32.dll", EntryPoint:="LookupAccountSid", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function LookupAccountSid(<MarshalAs(UnmanagedType.LPWStr)> ByVal SystemName As String _
                                             , ByVal ptrSid As IntPtr _
                                             , ByVal AcctName As Text.StringBuilder _
                                             , ByRef LenName As Integer _
                                             , ByVal ReferencedDomainName As Text.StringBuilder _
                                             , ByRef LenReferencedDomainName As Integer _
                                             , ByRef peUse As SID_NAME_USE) As Boolean

    End Function
    ''' <summary>
    ''' cbSid goes in as the size of the buffer behind ptrSid and is passed ByRef so the API can
    ''' write back the size it used; a zero ptrDomainSid builds a SID that needs no domain part.
    ''' </summary>
    <DllImport("advapi32.dll", EntryPoint:="CreateWellKnownSid", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Private Shared Function CreateWellKnownSid( _
                           ByVal WellKnownSidType As WELL_KNOWN_SID_TYPE, _
                           ByVal ptrDomainSid As IntPtr, _
                           ByVal ptrSid As IntPtr, _
                           ByRef cbSid As Integer) As Boolean

    End Function
    ''' <summary>
    ''' Frees the buffers that ConvertSidToStringSid and ConvertStringSidToSid return; both call
    ''' sites ignore its result.
    ''' </summary>
    <DllImport("Kernel32.dll", EntryPoint:="LocalFree", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Private Shared Function LocalFree(ByVal ptrMemory As IntPtr) As Integer
    End Function
    ''' <summary>
    ''' Passed unchanged as the first argument of CreateWellKnownSid; within this class only
    ''' WinAccountAdministratorsSid and WinAccountDomainAdminSid are requested, the latter being the
    ''' one that needs a domain SID.
    ''' </summary>
    Enum WELL_KNOWN_SID_TYPE
        WinWorldSID = 1
        WinCreatorOwnerSId = 3
        WinCreatorGroupSID = 4
        WinDialupSID = 8
        WinNetworkSID = 9
        WinBatchSID = 10
        WinInteractiveSID = 11
        WinServiceSID = 12
        WinAnonymousSID = 13
        WinProxySID = 14
        WinEnterpriseControllersSid = 15
        WinSelfSID = 16
        WinAuthenticatedUserSID = 17
        WinRestrictedCodeSid = 18
        WinTerminalServerSID = 19
        WinRemoteLogonIdSID = 20
        WinLocalSystemSID = 22
        WinLocalServiceSID = 23
        WinNetworkServiceSID = 24
        WinAccountAdministratorsSid = 26
        WinAccountDomainAdminSid = 41
        WinNTLMAuthenticationSID = 51
        WinDigestAuthenticationSID = 52
        WinSChannelAutorizationSID = 53
        WinThisOrganizationSID = 54
        WinOtherOrganizationSID = 55
    End Enum
    'Converts an account SID to a string representation.
    <System.Runtime.InteropServices.DllImportAttribute("advapi32.dll", EntryPoint:="ConvertSidToStringSid", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function ConvertSidToStringSid(ByVal ptrSID As IntPtr, ByRef ptrSIDString As IntPtr) As Boolean

    End Function

    'Converts a string-format security identifier (SID) into a valid, functional SID.
    <System.Runtime.InteropServices.DllImportAttribute("advapi32.dll", EntryPoint:="ConvertStringSidToSid", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function ConvertStringSidToSid(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal SIDString As String, ByRef ptrSID As IntPtr) As Boolean

    End Function
    'From advapi32.dll
    Enum SID_NAME_USE As Integer
        ''' <summary>
        ''' Filled by LookupAccountSid through peUse; GetAccountBySIDType seeds SidTypeInvalid
        ''' before the call and copies whatever comes back into WellKnownSidInfo.PeUse.
        ''' </summary>
        SidTypeUser = 1
        SidTypeGroup = 2
        SidTypeDomain = 3
        SidTypeAlias = 4
        SidTypeWellKnownGroup = 5
        SidTypeDeletedAccount = 6
        SidTypeInvalid = 7
        SidTypeUnknown = 8
        SidTypeComputer = 9
        SidTypeLabel = 10
    End Enum
    ''' <summary>
    ''' Result of GetAccountBySIDType. SIDString is empty when CreateWellKnownSid or
    ''' LookupAccountSid fails; the callers in this class read only UserName.
    ''' </summary>
    Structure WellKnownSidInfo
        Dim RefDomainName As String
        Dim UserName As String
        Dim SIDString As String
        Dim PeUse As SID_NAME_USE
    End Structure

    ''' <summary>
    ''' Returns the granted flags for the current user on a folder (both other ids 0), a schedule
    ''' (ScheduleId set) or a relation (RelationId set, which wins over ScheduleId). A row applies
    ''' only when its group name, or its domain with its SID, is an entry of the caller's group
    ''' list; grants from all matching rows are ORed, denies are ORed separately and then masked
    ''' off. GroupString, when given, replaces the GetUserGroups list and must be a comma list in
    ''' the same form.
    ''' </summary>
    Public Function EffectiveRights(ByVal FolderId As Integer, ByVal ScheduleId As Integer, ByVal RelationId As Integer, ByRef SecurityTbl As SyncDBLib.DBTables.SecurityDataTable, ByVal Inherit As Boolean, Optional ByVal GroupString As String = Nothing) As SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags
        Dim SecurityView As DataView = Nothing
        Dim SecurityRow As SyncDBLib.DBTables.SecurityRow
        Dim DataViewItem As DataRowView
        Dim Permissions As SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags
        Dim DeniedPermissions As SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags
        ' A Static local in an instance method lives as long as the object, one copy per instance;
        ' it holds the lowered, comma-wrapped group list of the last computed call and is part of
        ' the cache key.
        Static UserGroups As String = ""
        Dim DomainName As String = ""
        Dim GroupName As String
        Dim GroupSid As String = ""
        ' Reused for both filter expressions; it is emptied after the inheritance filter so the
        ' target filter starts clean.
        Dim Line As New Text.StringBuilder(512)
        Dim ThisRoutineInstance As Integer
        Dim Index As Integer
        Const ThisRoutineName As String = "SyncObjSecurity.EffectiveRights"

        Try
            ThisRoutineInstance = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, MELRADEXCommonLib.MELRADEXCommon.TraceEngine.TraceSync)
            If GroupString Is Nothing Then
                GroupName = "," & GetUserGroups() & ","
            Else

                ' The leading and trailing commas let every entry, the first and the last
                ' included, be matched whole as ",name,".
                GroupName = "," & GroupString & ","
            End If
            If Len(GroupName) = 0 Then
                GroupName = "'" & "<NoGroup>'"
            End If
            ' Lowercasing here and on each row's name makes the match ignore case; GetUserGroups
            ' keeps the case Windows gives.
            GroupName = GroupName.ToLower

            ' Taken before the cache compare so the key fields, the Static list and
            ' d_EffectiveRights are read and replaced as one step; it is released in Finally.
            m_LockShared.WaitOne()
            ' A cached result of 0 is never reused, so a caller with no rights always recomputes.
            ' The key includes Inherit and the table itself, and a change to the table's rows
            ' clears the cached result (SecurityTblChanged).
            If GroupName = UserGroups And Inherit = m_Inherit And SecurityTbl Is m_SecurityTbl And _
            RelationId = m_RelId And ScheduleId = m_ScheduleId And FolderId = m_DeskTopFolderID And d_EffectiveRights <> 0 Then
                EffectiveRights = d_EffectiveRights
                ' Leaving through GoTo still runs Finally, so the mutex is released, the cached
                ' value is written back unchanged and the trace routine is popped.
                GoTo RoutineExit
            End If

            ' The key is stored before the result is known; if the work below throws, Finally
            ' caches whatever EffectiveRights holds, which is still 0 when the throw comes before
            ' the result is assigned, and 0 is never reused.
            UserGroups = GroupName
            m_DeskTopFolderID = FolderId
            m_ScheduleId = ScheduleId
            m_RelId = RelationId
            m_Inherit = Inherit
            ' Assigning the WithEvents field moves the change handlers to this table, so any later
            ' edit to its rows clears the cached value.
            m_SecurityTbl = SecurityTbl
            ' One view serves both passes; only its RowFilter changes, and Finally disposes it.
            SecurityView = New DataView(SecurityTbl)
            ' Inheritance only matters for a schedule or relation target: its folder-level rows
            ' are scanned first, then the target's own rows. For a folder target both passes would
            ' read the same rows, so the first is skipped.
            If Inherit = True Then
                If ScheduleId <> 0 Or RelationId <> 0 Then
                    Line.Append("ScheduleID = 0 AND RelationId = 0")
                    Line.Append(" AND DeskTopFolderId=" & FolderId)
                    SecurityView.RowFilter = Line.ToString
                    Line.Remove(0, Line.Length)

                    For Each DataViewItem In SecurityView
                        SecurityRow = CType(DataViewItem.Row, SyncDBLib.DBTables.SecurityRow)
                        ' GroupName is stored as domain/name; the text before the first slash is
                        ' the domain used in the SID form of the match.
                        Index = SecurityRow.GroupName.IndexOf("/")
                        If Index <> -1 Then
                            DomainName = SecurityRow.GroupName.Substring(0, Index)
                        End If
                        ' The SID column holds the plain SID, a pipe, then the token from
                        ' EncryptSID; only the part before the first pipe is compared, and a
                        ' column with no pipe is used whole.
                        GroupSid = SecurityRow.SID.Split("|".ToCharArray)(0)

                        Dim GroupNameCompare As String = String.Format(",{0},", SecurityRow.GroupName.ToLower)
                        ' Matches the "{sid}" entries that GetUserGroups writes for non-account
                        ' groups. For example, a row "dom/x" with SID s matches the entry
                        ' ",dom/{s},".
                        Dim GroupSidCompare As String = String.Format(",{0}/{{{1}}},", DomainName.ToLower, GroupSid.ToLower)
                        ' A row is skipped unless its name entry or its domain/{sid} entry appears
                        ' in the list. Example: list ",d/alice,d/{s},d/users," matches a row named
                        ' "D/Users" through ",d/users,".
                        If GroupName.Contains(GroupNameCompare) = False And GroupName.Contains(GroupSidCompare) = False Then
                            Continue For
                        End If

                        With SecurityRow
                            ' Delete rights for relations and schedules are collected only when
                            ' the target is not a relation; for a relation target they stay unset
                            ' in both passes.
                            If RelationId = 0 Then
                                ' Each test Ands the row's bits with one mask; any nonzero result
                                ' counts as True in VB.
                                If (.Permissions And SecurityPermissions.Delete_Relation) Then
                                    Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.DeleteRelation
                                End If
                                If (.Permissions And SecurityPermissions.Delete_Schedule) Then
                                    Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.DeleteSchedule
                                End If
                                If (.Permissions And SecurityPermissions.DenyDelete_Schedule) Then
                                    DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.DeleteSchedule
                                End If
                                If (.Permissions And SecurityPermissions.DenyDelete_Relation) Then
                                    DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.DeleteRelation
                                End If
                            End If
                            If (.Permissions And SecurityPermissions.Push_SetupFile) Then
                                Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.PushSetupFile
                            End If
                            If (CInt(DataViewItem.Item("Permissions")) And SecurityPermissions.Read) Then
                                Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Read
                            End If
                            If (.Permissions And SecurityPermissions.Write) Then
                                Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Write
                            End If
                            If (.Permissions And SecurityPermissions.Execute) Then
                                Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Execute
                            End If
                            If (.Permissions And SecurityPermissions.DenyPush_SetupFile) Then
                                DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.PushSetupFile
                            End If
                            If (.Permissions And SecurityPermissions.DenyRead) Then
                                DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Read
                            End If
                            If (.Permissions And SecurityPermissions.DenyWrite) Then
                                DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Write
                            End If
                            If (.Permissions And SecurityPermissions.DenyExecute) Then
                                DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Execute
                            End If
                        End With
                    Next
                    ' DeniedPermissions is not reset after this, so folder denies are masked off
                    ' again at the end and a right denied at the folder cannot be granted back at
                    ' the target. Example: folder grants Read and Write and denies Write, the
                    ' relation grants Write; Permissions is Read here, Read and Write after the
                    ' second pass, and Read after the final mask.
                    Permissions = Permissions And Not (DeniedPermissions)
                End If
            End If
            ' RelationId is tested before ScheduleId, so a call with both set reads only relation
            ' rows. Each filter pins the other two ids to 0, which is how InitNewSecurityRow and
            ' AddDefaultSecurity create rows.
            If RelationId <> 0 Then
                Line.Append(" RelationId = " & RelationId)
                Line.Append(" AND ScheduleId=0 AND DesktopFolderId=0 ")
            ElseIf ScheduleId <> 0 Then
                Line.Append(" ScheduleID = " & ScheduleId)
                Line.Append(" AND RelationId=0 AND DesktopFolderId=0 ")
            Else
                Line.Append(" DeskTopFolderId=" & FolderId)
                Line.Append(" AND ScheduleID = 0 AND RelationId = 0")
            End If
            SecurityView.RowFilter = Line.ToString
            ' Same match and flag mapping as the inheritance pass; grants and denies add to what
            ' that pass left.
            For Each DataViewItem In SecurityView
                SecurityRow = CType(DataViewItem.Row, SyncDBLib.DBTables.SecurityRow)
                Index = SecurityRow.GroupName.IndexOf("/")
                If Index <> -1 Then
                    DomainName = SecurityRow.GroupName.Substring(0, Index)
                End If
                GroupSid = SecurityRow.SID.Split("|".ToCharArray)(0)

                Dim GroupNameCompare As String = String.Format(",{0},", SecurityRow.GroupName.ToLower)
                Dim GroupSidCompare As String = String.Format(",{0}/{{{1}}},", DomainName.ToLower, GroupSid.ToLower)
                If GroupName.Contains(GroupNameCompare) = False And GroupName.Contains(GroupSidCompare) = False Then
                    Continue For
                End If


                With SecurityRow
                    If RelationId = 0 Then
                        If (.Permissions And SecurityPermissions.Delete_Relation) Then
                            Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.DeleteRelation
                        End If
                        If (.Permissions And SecurityPermissions.Delete_Schedule) Then
                            Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.DeleteSchedule
                        End If
                        If (.Permissions And SecurityPermissions.DenyDelete_Schedule) Then
                            DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.DeleteSchedule
                        End If
                        If (.Permissions And SecurityPermissions.DenyDelete_Relation) Then
                            DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.DeleteRelation
                        End If
                    End If

                    If (.Permissions And SecurityPermissions.Push_SetupFile) Then
                        Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.PushSetupFile
                    End If
                    If (.Permissions And SecurityPermissions.Read) Then
                        Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Read
                    End If
                    If (.Permissions And SecurityPermissions.Write) Then
                        Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Write
                    End If
                    If (.Permissions And SecurityPermissions.Execute) Then
                        Permissions = Permissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Execute
                    End If

                    If (.Permissions And SecurityPermissions.DenyPush_SetupFile) Then
                        DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.PushSetupFile
                    End If
                    If (.Permissions And SecurityPermissions.DenyRead) Then
                        DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Read
                    End If
                    If (.Permissions And SecurityPermissions.DenyWrite) Then
                        DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Write
                    End If
                    If (.Permissions And SecurityPermissions.DenyExecute) Then
                        DeniedPermissions = DeniedPermissions Or SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Execute
                    End If
                End With
            Next

            ' Example: grants Read, Write and Execute with DenyWrite give Read and Execute.
            EffectiveRights = (Permissions And Not (DeniedPermissions))
            ' Any result still holding Read is replaced by All, so a user with Read gets every
            ' flag, including ones denied above; without Read the masked flags are returned as
            ' they are.
            If EffectiveRights And SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.Read Then
                EffectiveRights = SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags.All
            End If
        Catch Ex As Exception
            ' The error is attached to the trace and rethrown; Finally still releases the mutex
            ' and pops the routine.
            MELRADEXMsgManager.MELRADEX_AssertErrAttach(Ex)
            Throw
        Finally
            If SecurityView IsNot Nothing Then
                SecurityView.Dispose()
                SecurityView = Nothing
            End If
            d_EffectiveRights = EffectiveRights
            If MELRADEXMsgManager.cMELRADEX.cMELRADEXLog.LogIsActive Then
                MELRADEXMsgManager.cMELRADEX.cMELRADEXLog.InsertMsg(String.Format("EffectiveRights={0}, FolderId={1}, ScheduleId={2}, RelationId={3}", _
                                                                   EffectiveRights.ToString, FolderId, ScheduleId, RelationId), True)
            End If
            ' Released only after d_EffectiveRights is stored, so another caller waiting on the
            ' mutex never sees the new key paired with the old value.
            m_LockShared.ReleaseMutex()

            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try
RoutineExit:

    End Function

#End Region
#Region " Security Setup"
    ''' <summary>
    ''' Adds folder-level default rows for every row already loaded in DesktopFolders, then saves
    ''' the Security table; it does not fill DesktopFolders, so with an empty table nothing is
    ''' added. Each AddDefaultSecurity call also saves on its own. Errors are reported through
    ''' DebugNotify and not rethrown.
    ''' </summary>
    Public Sub BuildDefaultSecurity()
        Const ThisRoutineName As String = "SyncObjSecurity.BuildDefaultSecurity"
        Dim ThisRoutineInstance As Integer = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, MELRADEXCommonLib.MELRADEXCommon.TraceEngine.TraceLogic)
        Dim DeskFolderRow As SyncDBLib.DBTables.DesktopFoldersRow

        Try
            cSyncDBAccess.DataAdapterInit(cSyncDBAccess.Tables.Security, True)
            For Each DeskFolderRow In cSyncDBAccess.Tables.DesktopFolders.Rows
                AddDefaultSecurity(DeskFolderRow)
            Next

            cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.Security)

        Catch Ex As Exception
            cSyncCommon.DebugNotify(Ex, , MsgBoxStyle.Critical)
        Finally
            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try
    End Sub

    ''' <summary>
    ''' Ensures one folder has folder-level rows with all permissions for up to three names: the
    ''' logged-on user as domain/logon id, the local administrators group as computer/name, and on a
    ''' domain the domain admins group as domain/name. A name whose lookup failed is left empty and
    ''' skipped. An existing row for a name is kept, but SecurityRecordExists puts it back to All
    ''' and rebuilds its token.
    ''' </summary>
    Public Sub AddDefaultSecurity(ByVal DeskTopFolderRow As SyncDBLib.DBTables.DesktopFoldersRow)
        Dim OwnerDomainName As String = ""
        Dim ComputerName As String
        Dim TargetDomainName As String
        Dim OwnerName As String
        Dim IsOnDomain As Boolean
        Dim ThisRoutineInstance As Integer
        Dim AdminAccount As WellKnownSidInfo
        Dim AdminGroupName As String
        Dim OwnerRow As SyncDBLib.DBTables.SecurityRow
        Dim AdminRow As SyncDBLib.DBTables.SecurityRow
        Dim DomainAdminRow As SyncDBLib.DBTables.SecurityRow

        Const ThisRoutineName As String = "SyncObjSecurity.AddDefaultSecurity"
        Try
            ThisRoutineInstance = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, MELRADEXCommonLib.MELRADEXCommon.TraceEngine.TraceLogic)
            cSyncDBAccess.DataAdapterInit(cSyncDBAccess.Tables.Security, True)

            TargetDomainName = System.Environment.UserDomainName
            ComputerName = System.Environment.MachineName

            ' When the user's domain equals the computer name the account is local, so the
            ' computer name is used as the domain and the domain admins lookup is skipped.
            ' Example: domain "PC1" and computer "pc1" compare equal ignoring case, giving
            ' IsOnDomain False.
            If TargetDomainName Is Nothing OrElse String.Compare(TargetDomainName, ComputerName, True) = 0 Then
                IsOnDomain = False
                TargetDomainName = ComputerName
            Else
                IsOnDomain = True
            End If
            MELRADEXMsgManager.cMELRADEX.cMELRADEXLog.InsertMsg(String.Format("DomainName = {0},ComputerName = {1}, OnDomain = {2}", _
                                                     TargetDomainName, ComputerName, IsOnDomain), True)
            OwnerName = TargetDomainName & "/" & MELRADEXMsgManager.cMELRADEX.MELRADEX_GetLogonId
            Try
                ' The empty domain makes GetAccountBySIDType build the SID without a domain SID,
                ' and the name gets the computer prefix because this group is local to the
                ' machine.
                AdminAccount = GetAccountBySIDType(WELL_KNOWN_SID_TYPE.WinAccountAdministratorsSid, "")
                AdminGroupName = ComputerName & "/" & AdminAccount.UserName
            Catch Ex As Exception
                AdminGroupName = ""
                MELRADEXMsgManager.cMELRADEX.cMELRADEXLog.InsertMsg("Exception adding AdministratorsSid. ex - " & Ex.Message, True)
            End Try

            If IsOnDomain Then
                Try
                    ' The domain admins SID needs the domain's own SID, so the domain name is
                    ' passed for the domain controller and domain SID lookups.
                    AdminAccount = GetAccountBySIDType(WELL_KNOWN_SID_TYPE.WinAccountDomainAdminSid, TargetDomainName)
                    OwnerDomainName = TargetDomainName & "/" & AdminAccount.UserName
                Catch Ex As Exception
                    OwnerDomainName = ""
                    MELRADEXMsgManager.cMELRADEX.cMELRADEXLog.InsertMsg("Exception adding DomainAdminSid. ex - " & Ex.Message, True)
                End Try
            End If

            ' Compared with All, so an existing row with narrower permissions is widened back to
            ' All instead of being added twice.
            If SecurityRecordExists(OwnerName, SecurityPermissions.All, DeskTopFolderRow.DesktopFolderId) = False Then
                OwnerRow = cSyncDBAccess.Tables.Security.NewSecurityRow
                ' InitNewSecurityRow sets the ids, SecurityId and date that EncryptSID folds into
                ' the check, and GroupName is set before EncryptSID because it is part of the
                ' token; building the token before either step gives a row DecryptSID rejects.
                InitNewSecurityRow(DeskTopFolderRow, OwnerRow)
                OwnerRow.GroupName = OwnerName
                ' An account GetAccountSIDFromDE cannot resolve gives an empty plain SID, and the
                ' row is still stored with its token.
                OwnerRow.SID = EncryptSID(GetAccountSIDFromDE(OwnerRow.GroupName), OwnerRow)
                cSyncDBAccess.Tables.Security.AddSecurityRow(OwnerRow)
            End If
            If AdminGroupName.Length Then
                If SecurityRecordExists(AdminGroupName, SecurityPermissions.All, DeskTopFolderRow.DesktopFolderId) = False Then
                    AdminRow = cSyncDBAccess.Tables.Security.NewSecurityRow
                    InitNewSecurityRow(DeskTopFolderRow, AdminRow)
                    AdminRow.GroupName = AdminGroupName
                    AdminRow.SID = EncryptSID(GetAccountSIDFromDE(AdminRow.GroupName), AdminRow)
                    cSyncDBAccess.Tables.Security.AddSecurityRow(AdminRow)
                End If
            End If
            If OwnerDomainName.Length Then
                If SecurityRecordExists(OwnerDomainName, SecurityPermissions.All, DeskTopFolderRow.DesktopFolderId) = False Then
                    DomainAdminRow = cSyncDBAccess.Tables.Security.NewSecurityRow
                    InitNewSecurityRow(DeskTopFolderRow, DomainAdminRow)
                    DomainAdminRow.GroupName = OwnerDomainName
                    DomainAdminRow.SID = EncryptSID(GetAccountSIDFromDE(DomainAdminRow.GroupName), DomainAdminRow)
                    cSyncDBAccess.Tables.Security.AddSecurityRow(DomainAdminRow)
                End If
            End If
            ' Saves the added rows together with any permission changes SecurityRecordExists made
            ' to existing ones.
            cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.Security)

        Catch Ex As Exception
            cSyncCommon.DebugNotify(Ex, , MsgBoxStyle.Critical)
        Finally
            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try
    End Sub
    ''' <summary>
    ''' Looks only at rows for exactly this folder, schedule and relation. Quotes in GroupName are
    ''' doubled so the filter expression parses. When a row exists with different permissions, the
    ''' first match is given NewPermissions and its SID check is built again to match them.
    ''' </summary>
    Private Function SecurityRecordExists(ByVal GroupName As String, ByVal NewPermissions As Integer, ByVal FolderId As Integer, Optional ByVal ScheduleId As Integer = 0, Optional ByVal RelationId As Integer = 0) As Boolean
        Dim SecurityRows As SyncDBLib.DBTables.SecurityRow()
        Dim Exists As Boolean

        SecurityRows = cSyncDBAccess.Tables.Security.Select(String.Format("DesktopFolderId={0} and ScheduleId={1} and RelationId={2} and GroupName='{3}'", _
                                                            FolderId, ScheduleId, RelationId, Replace(GroupName, "'", "''")))
        Exists = (SecurityRows.Length > 0)
        If Exists AndAlso SecurityRows(0).Permissions <> NewPermissions Then
            'If this is an update of the permissions
            SecurityRows(0).Permissions = NewPermissions
            ' The ids and LastAlterDate are unchanged, so the rebuilt token differs from the old
            ' one only in its permissions part.
            SecurityRows(0).SID = EncryptSID(SecurityRows(0).SID, SecurityRows(0))
        End If
        Return Exists
    End Function
    ''' <summary>
    ''' Builds the SID column as the plain SID, a pipe, then TranslateTo with 3 of
    ''' "check|GroupName|Permissions". Input that already holds a token keeps only its part before
    ''' the first pipe; input starting with a pipe gives an empty plain SID. Any change to a row's
    ''' folder, relation or schedule id, Flags, SecurityId, LastAlterDate, GroupName or Permissions
    ''' must be followed by a new EncryptSID, or DecryptSID rejects the row. On error it returns an
    ''' empty string after DebugNotify.
    ''' </summary>
    Public Function EncryptSID(ByVal SID As String, ByVal SecurityRow As SyncDBLib.DBTables.SecurityRow) As String
        Dim Values() As String
        Try

            If SID.IndexOf("|") > 0 Then
                Values = Split(SID, "|")
                SID = Values(0)
            ElseIf SID.IndexOf("|") = 0 Then
                SID = ""
            End If

            ' VB evaluates * before \ before Mod before + before &, so the check is
            ' (DesktopFolderId + RelationId + ScheduleId + Flags + SecurityId) * (SecurityId Mod
            ' 7000) plus (Day * Month * Year) Mod 13 plus (Day * Year) \ 57, turned into text and
            ' joined to the rest. Example of the first term: folder 2, relation 0, schedule 0,
            ' flags 0 and SecurityId 5 give 7 * 5 = 35.
            Return String.Concat(SID, "|", MELRADEXLicenseLib.MELRADEXCrypto.Symmetric.TranslateTo((SecurityRow.DesktopFolderId + _
                                                                       SecurityRow.RelationId + _
                                                                       SecurityRow.ScheduleId + _
                                                                       SecurityRow.Flags + _
                                                                       SecurityRow.SecurityId) * _
                                                                       (SecurityRow.SecurityId Mod 7000) + _
                                                                       SecurityRow.LastAlterDate.Day * _
                                                                       SecurityRow.LastAlterDate.Month * _
                                                                       SecurityRow.LastAlterDate.Year Mod 13 + _
                                                                       SecurityRow.LastAlterDate.Day * _
                                                                       SecurityRow.LastAlterDate.Year \ 57 & _
                                                                       "|" & _
                                                                       SecurityRow.GroupName & "|" & _
                                                                       SecurityRow.Permissions, 3))
        Catch Ex As Exception
            cSyncCommon.DebugNotify(Ex, , MsgBoxStyle.Critical)
        End Try


        Return ""
    End Function
    ''' <summary>
    ''' Returns True, with the plain SID through the ByRef argument, when the row's token decodes to
    ''' the check value, GroupName and Permissions the row has now. A column that is empty or has no
    ''' pipe is taken as a plain SID and accepted, which lets VerifySecurityRecords add a token to
    ''' it.
    ''' </summary>
    Private Function DecryptSID(ByRef SID As String, ByVal SecurityRow As SyncDBLib.DBTables.SecurityRow) As Boolean
        Dim Valid As Boolean = False
        Dim Check As Integer
        Dim Values() As String
        Dim CheckValues() As String

        Try
            If Len(SecurityRow.SID) = 0 OrElse SecurityRow.SID.IndexOf("|") < 0 Then
                SID = SecurityRow.SID
                Valid = True
                Return Valid
            End If
            Values = Split(SecurityRow.SID, "|")
            SID = Values(0)
            ' Only the text between the first and second pipe is decoded; the row is valid only if
            ' TranslateFrom with 3 gives back the text EncryptSID passed to TranslateTo.
            CheckValues = Split(MELRADEXLicenseLib.MELRADEXCrypto.Symmetric.TranslateFrom(Values(1), 3), "|")
            ' Recomputed from the row's current fields with the same expression as in EncryptSID;
            ' the two copies must be changed together.
            Check = (SecurityRow.DesktopFolderId + _
                     SecurityRow.RelationId + _
                     SecurityRow.ScheduleId + _
                     SecurityRow.Flags + _
                     SecurityRow.SecurityId) * _
                     (SecurityRow.SecurityId Mod 7000) + _
                     SecurityRow.LastAlterDate.Day * SecurityRow.LastAlterDate.Month * SecurityRow.LastAlterDate.Year Mod 13 + _
                     SecurityRow.LastAlterDate.Day * _
                     SecurityRow.LastAlterDate.Year \ 57
            ' The empty branches leave Valid False at the first mismatch. A GroupName that contains
            ' a pipe splits into more than three parts, so its row never passes.
            If CheckValues.Length <> 3 Then
            ElseIf Not IsNumeric(CheckValues(0)) OrElse CInt(CheckValues(0)) <> Check Then
            ElseIf CheckValues(1) <> SecurityRow.GroupName Then
            ElseIf Not IsNumeric(CheckValues(2)) OrElse CInt(CheckValues(2)) <> SecurityRow.Permissions Then
            ElseIf True Then
                Valid = True
            End If
        Catch Ex As Exception
            cSyncCommon.DebugNotify(Ex, , MsgBoxStyle.Critical)
            Valid = False
            ' ReselectAccount is set only when decoding throws, not when the check simply fails to
            ' match.
            cSyncCommon.SyncStatus = SyncCommonLib.SyncCommon.SyncStsTypes.ReselectAccount
        End Try
        Return Valid
    End Function
    ''' <summary>
    ''' Adds default rows at every level: folder rows through BuildDefaultSecurity, then rows for
    ''' each schedule and each relation root, for the same three names as the per-folder overload.
    ''' Schedules flagged SyncOrInitalSynInProcess and relation roots flagged
    ''' RelationInitSyncRequired get no rows. Lookup failures here go to DebugNotify instead of only
    ''' the log, and the Security table is saved once more at the end.
    ''' </summary>
    Public Sub AddDefaultSecurity()
        Dim OwnerDomainName As String = ""
        Dim ComputerName As String
        Dim TargetDomainName As String
        Dim OwnerName As String
        Dim IsOnDomain As Boolean
        Dim DeskTopFolderRow As SyncDBLib.DBTables.DesktopFoldersRow
        Dim ThisRoutineInstance As Integer
        Dim AdminAccount As WellKnownSidInfo
        Dim AdminGroupName As String
        Dim OldEnforceConstraints As Boolean
        Const NullInt As Integer = 0
        Dim ScheduleRow As SyncDBLib.DBTables.SchedulesRow
        Dim RelationRootsRow As SyncDBLib.DBTables.RelationRootsRow
        Dim RelationFolderRow As SyncDBLib.DBTables.DesktopFoldersRow
        Dim ScheduleOwnerRow As SyncDBLib.DBTables.SecurityRow
        Dim ScheduleAdminRow As SyncDBLib.DBTables.SecurityRow
        Dim ScheduleDomainAdminRow As SyncDBLib.DBTables.SecurityRow
        Dim RelationOwnerRow As SyncDBLib.DBTables.SecurityRow
        Dim RelationAdminRow As SyncDBLib.DBTables.SecurityRow
        Dim RelationDomainAdminRow As SyncDBLib.DBTables.SecurityRow

        Const ThisRoutineName As String = "SyncObjSecurity.AddDefaultSecurity"
        Try
            ThisRoutineInstance = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, MELRADEXCommonLib.MELRADEXCommon.TraceEngine.TraceLogic)

            cSyncDBAccess.DataAdapterInit(cSyncDBAccess.Tables.Security, True)
            TargetDomainName = System.Environment.UserDomainName
            ComputerName = System.Environment.MachineName

            ' Same local-versus-domain test as the per-folder overload, with the two names
            ' compared in the other order, which makes no difference to an equality test.
            If TargetDomainName Is Nothing OrElse String.Compare(ComputerName, TargetDomainName, True) = 0 Then
                IsOnDomain = False
                TargetDomainName = ComputerName
            Else
                IsOnDomain = True
            End If
            MELRADEXMsgManager.cMELRADEX.cMELRADEXLog.InsertMsg(String.Format("DomainName = {0},ComputerName = {1}, OnDomain = {2}", _
                                                     TargetDomainName, ComputerName, IsOnDomain), True)
            OwnerName = TargetDomainName & "/" & MELRADEXMsgManager.cMELRADEX.MELRADEX_GetLogonId
            'Added computername/admin
            Try

                AdminAccount = GetAccountBySIDType(WELL_KNOWN_SID_TYPE.WinAccountAdministratorsSid, "")

                AdminGroupName = ComputerName & "/" & AdminAccount.UserName
            Catch Ex As Exception
                AdminGroupName = ""
                cSyncCommon.DebugNotify(Ex, , MsgBoxStyle.Critical)
            End Try

            'Added domainname/admin
            If IsOnDomain Then
                Try
                    AdminAccount = GetAccountBySIDType(WELL_KNOWN_SID_TYPE.WinAccountDomainAdminSid, TargetDomainName)
                    OwnerDomainName = TargetDomainName & "/" & AdminAccount.UserName
                Catch Ex As Exception
                    OwnerDomainName = ""
                    cSyncCommon.DebugNotify(Ex, , MsgBoxStyle.Critical)
                End Try
            End If

            OldEnforceConstraints = cSyncDBAccess.Tables.EnforceConstraints
            ' Kept off while the folder, schedule and relation root tables are filled. The old
            ' setting is restored before the relation loop, or in Catch when an error comes first.
            cSyncDBAccess.Tables.EnforceConstraints = False
            ' Folders are refilled before BuildDefaultSecurity, which only walks rows already
            ' loaded in DesktopFolders.
            cSyncDBAccess.DataAdapterInit(cSyncDBAccess.Tables.DesktopFolders, True)
            cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.DesktopFolders, False, NullInt)
            BuildDefaultSecurity()

            ' Schedules and relation roots are filled only when their table is empty, so rows
            ' already loaded, unsaved ones included, are used as they stand.
            If cSyncDBAccess.Tables.Schedules.Rows.Count = 0 Then
                cSyncDBAccess.DataAdapterInit(cSyncDBAccess.Tables.Schedules)
                cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.Schedules, False, NullInt)
            End If
            For Each ScheduleRow In cSyncDBAccess.Tables.Schedules.Rows
                If (ScheduleRow.Flags And SyncDBLib.DBTables.SchedulesRow.Flag.SyncOrInitalSynInProcess) = 0 Then
                    ' The folder row supplies the DesktopFolderId and the SecurityId counter;
                    ' InitNewSecurityRow clears ScheduleId, so it is set afterwards and before
                    ' EncryptSID.
                    DeskTopFolderRow = cSyncDBAccess.Tables.DesktopFolders.FindByDesktopFolderId(ScheduleRow.DesktopFolderId)
                    ' Passing the ScheduleId with RelationId left at 0 looks for rows at this
                    ' schedule's level only, the same level EffectiveRights filters on for a
                    ' schedule.
                    If SecurityRecordExists(OwnerName, SecurityPermissions.All, ScheduleRow.DesktopFolderId, ScheduleRow.ScheduleId) = False Then
                        ScheduleOwnerRow = cSyncDBAccess.Tables.Security.NewSecurityRow
                        InitNewSecurityRow(DeskTopFolderRow, ScheduleOwnerRow)
                        ScheduleOwnerRow.ScheduleId = ScheduleRow.ScheduleId
                        ScheduleOwnerRow.GroupName = OwnerName
                        ScheduleOwnerRow.SID = EncryptSID(GetAccountSIDFromDE(ScheduleOwnerRow.GroupName), ScheduleOwnerRow)
                        cSyncDBAccess.Tables.Security.AddSecurityRow(ScheduleOwnerRow)
                    End If
                    If AdminGroupName.Length Then
                        If SecurityRecordExists(AdminGroupName, SecurityPermissions.All, ScheduleRow.DesktopFolderId, ScheduleRow.ScheduleId) = False Then
                            ScheduleAdminRow = cSyncDBAccess.Tables.Security.NewSecurityRow
                            InitNewSecurityRow(DeskTopFolderRow, ScheduleAdminRow)
                            ScheduleAdminRow.ScheduleId = ScheduleRow.ScheduleId
                            ScheduleAdminRow.GroupName = AdminGroupName
                            ScheduleAdminRow.SID = EncryptSID(GetAccountSIDFromDE(ScheduleAdminRow.GroupName), ScheduleAdminRow)
                            cSyncDBAccess.Tables.Security.AddSecurityRow(ScheduleAdminRow)
                        End If
                    End If
                    If OwnerDomainName.Length Then
                        If SecurityRecordExists(OwnerDomainName, SecurityPermissions.All, ScheduleRow.DesktopFolderId, ScheduleRow.ScheduleId) = False Then
                            ScheduleDomainAdminRow = cSyncDBAccess.Tables.Security.NewSecurityRow
                            InitNewSecurityRow(DeskTopFolderRow, ScheduleDomainAdminRow)
                            ScheduleDomainAdminRow.ScheduleId = ScheduleRow.ScheduleId
                            ScheduleDomainAdminRow.GroupName = OwnerDomainName
                            ScheduleDomainAdminRow.SID = EncryptSID(GetAccountSIDFromDE(ScheduleDomainAdminRow.GroupName), ScheduleDomainAdminRow)
                            cSyncDBAccess.Tables.Security.AddSecurityRow(ScheduleDomainAdminRow)
                        End If
                    End If
                End If
            Next

            If cSyncDBAccess.Tables.RelationRoots.Rows.Count = 0 Then
                cSyncDBAccess.DataAdapterInit(cSyncDBAccess.Tables.RelationRoots)
                cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.RelationRoots, False, NullInt)
            End If
            ' Restored before relation rows are added; setting it back to True validates the
            ' loaded tables, and a violation throws a ConstraintException that the Catch below
            ' recognizes.
            cSyncDBAccess.Tables.EnforceConstraints = OldEnforceConstraints

            For Each RelationRootsRow In cSyncDBAccess.Tables.RelationRoots.Rows
                If (RelationRootsRow.Flags And SyncDBLib.DBTables.RelationRootsRow.Flag.RelationInitSyncRequired) = 0 Then
                    RelationFolderRow = cSyncDBAccess.Tables.DesktopFolders.FindByDesktopFolderId(RelationRootsRow.DesktopFolderId)
                    ' Schedule id 0 with the relation id selects the relation level, matching
                    ' EffectiveRights' relation filter.
                    If SecurityRecordExists(OwnerName, SecurityPermissions.All, RelationRootsRow.DesktopFolderId, 0, RelationRootsRow.RelationId) = False Then
                        RelationOwnerRow = cSyncDBAccess.Tables.Security.NewSecurityRow
                        InitNewSecurityRow(RelationFolderRow, RelationOwnerRow)
                        RelationOwnerRow.RelationId = RelationRootsRow.RelationId
                        RelationOwnerRow.GroupName = OwnerName
                        RelationOwnerRow.SID = EncryptSID(GetAccountSIDFromDE(RelationOwnerRow.GroupName), RelationOwnerRow)
                        cSyncDBAccess.Tables.Security.AddSecurityRow(RelationOwnerRow)
                    End If
                    If AdminGroupName.Length Then
                        If SecurityRecordExists(AdminGroupName, SecurityPermissions.All, RelationRootsRow.DesktopFolderId, 0, RelationRootsRow.RelationId) = False Then
                            RelationAdminRow = cSyncDBAccess.Tables.Security.NewSecurityRow
                            InitNewSecurityRow(RelationFolderRow, RelationAdminRow)
                            RelationAdminRow.RelationId = RelationRootsRow.RelationId
                            RelationAdminRow.GroupName = AdminGroupName
                            RelationAdminRow.SID = EncryptSID(GetAccountSIDFromDE(RelationAdminRow.GroupName), RelationAdminRow)
                            cSyncDBAccess.Tables.Security.AddSecurityRow(RelationAdminRow)
                        End If
                    End If
                    If OwnerDomainName.Length Then
                        If SecurityRecordExists(OwnerDomainName, SecurityPermissions.All, RelationRootsRow.DesktopFolderId, 0, RelationRootsRow.RelationId) = False Then
                            RelationDomainAdminRow = cSyncDBAccess.Tables.Security.NewSecurityRow
                            InitNewSecurityRow(RelationFolderRow, RelationDomainAdminRow)
                            RelationDomainAdminRow.RelationId = RelationRootsRow.RelationId
                            RelationDomainAdminRow.GroupName = OwnerDomainName
                            RelationDomainAdminRow.SID = EncryptSID(GetAccountSIDFromDE(RelationDomainAdminRow.GroupName), RelationDomainAdminRow)
                            cSyncDBAccess.Tables.Security.AddSecurityRow(RelationDomainAdminRow)
                        End If
                    End If
                End If
            Next
            ' Saves every schedule and relation row added above; folder rows were already saved by
            ' BuildDefaultSecurity.
            cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.Security)

        Catch Ex As Exception
            cSyncCommon.DebugNotify(Ex, , MsgBoxStyle.Critical)
            ' Constraints switched off above go on again, unless turning them on is what failed.
            If OldEnforceConstraints AndAlso Not TypeOf Ex Is ConstraintException Then cSyncDBAccess.Tables.EnforceConstraints = True
        Finally
            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try
    End Sub
    ''' <summary>
    ''' Fills a new row at folder level with all permissions, the current UTC time and the logon id.
    ''' Callers then set ScheduleId or RelationId, GroupName and finally the SID. NextSecurityId may
    ''' save the folder row to the database before this security row is added.
    ''' </summary>
    Private Sub InitNewSecurityRow(ByVal DeskFolderRow As SyncDBLib.DBTables.DesktopFoldersRow, ByVal rowSecurity As SyncDBLib.DBTables.SecurityRow)
        Const ThisRoutineName As String = "SyncObjSecurity.InitNewSecurityRow"
        Dim ThisRoutineInstance As Integer = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, MELRADEXCommonLib.MELRADEXCommon.TraceEngine.TraceLogic)
        Try
            With rowSecurity
                .DesktopFolderId = DeskFolderRow.DesktopFolderId
                .RelationId = 0
                .ScheduleId = 0
                ' Takes the next number from the folder row's counter; EncryptSID mixes this id
                ' into the check, so it must be set before the SID is built.
                .SecurityId = NextSecurityId(DeskFolderRow)
                .Flags = 0
                ' Its day, month and year feed the check, so any later change to LastAlterDate
                ' needs a new token.
                .LastAlterDate = Date.UtcNow
                .LastAlterUser = MELRADEXMsgManager.cMELRADEX.MELRADEX_GetLogonId
                .Permissions = SecurityPermissions.All
            End With

        Catch Ex As Exception
            MELRADEXMsgManager.MELRADEX_AssertErrAttach(Ex)
            Throw
        Finally
            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try
    End Sub
    ''' <summary>
    ''' Hands out the folder row's NextSecurityId and advances it by one. For a folder row already
    ''' in the database the advanced counter is saved at once so other writers do not take the same
    ''' number; on a concurrency conflict the folders are reloaded and the number is taken again
    ''' from the fresh row. A folder that no longer exists after the reload ends the call with an
    ''' exception.
    ''' </summary>
    Private Function NextSecurityId(ByVal DeskFolderRow As SyncDBLib.DBTables.DesktopFoldersRow) As Integer
        Dim NewSecurityId As Integer
        Dim ThisRoutineInstance As Integer
        Dim SaveRow As SyncDBLib.DBTables.DesktopFoldersRow = DeskFolderRow
        Dim CommitDone As Boolean
        Const ThisRoutineName As String = "SyncObjSecurity.NextSecurityId"

        Try
            ThisRoutineInstance = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName, MELRADEXCommonLib.MELRADEXCommon.TraceEngine.TraceLogic)
            cSyncDBAccess.DataAdapterInit(cSyncDBAccess.Tables.Security, True)
            While CommitDone = False
                NewSecurityId = SaveRow.NextSecurityId
                SaveRow.NextSecurityId += 1
                SaveRow.LastAlterDate = Date.UtcNow
                SaveRow.LastAlterUser = MELRADEXMsgManager.cMELRADEX.MELRADEX_GetLogonId
                ' A folder row not yet in the database will be saved later together with its
                ' advanced counter, so no update is made now.
                If SaveRow.RowState = DataRowState.Added Then
                    CommitDone = True
                    Exit While
                End If
                Try
                    ' A DBConcurrencyException here means another writer changed this folder row
                    ' first, so the number just taken may already be in use.
                    cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.DesktopFolders)
                    CommitDone = True
                Catch Ex As DBConcurrencyException
                    MELRADEXMsgManager.MELRADEX_AssertErrAttach(Ex)
                    cSyncDBAccess.DataAdapterFill(cSyncDBAccess.Tables.DesktopFolders, False, 0)
                    ' The loop then reads the counter again from the reloaded row, so the number
                    ' returned is always one the successful save accounted for.
                    SaveRow = cSyncDBAccess.Tables.DesktopFolders.FindByDesktopFolderId(DeskFolderRow.DesktopFolderId)
                    If SaveRow Is Nothing Then
                        Throw New Exception(MELRADEXMsgManager.MELRADEX_Msg(3099) & DeskFolderRow.DesktopFolderId)
                    End If
                Catch Ex As Exception
                    Throw
                End Try
            End While
            Return NewSecurityId

        Catch Ex As Exception
            MELRADEXMsgManager.MELRADEX_AssertErrAttach(Ex)
            Throw
        Finally
            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Binds the WinNT provider to domain/name or computer/name, reads objectSid and returns its
    ''' string form. Any failure, such as an unknown account, gives an empty string after the error
    ''' is attached to the trace. AccountName is passed ByRef but not changed.
    ''' </summary>
    Public Function GetAccountSIDFromDE(ByRef AccountName As String) As String
        Dim domainUser As DirectoryServices.DirectoryEntry = Nothing
        Const ThisRoutineName As String = "SyncObjSecurity.GetAccountSIDFromDE"
        Dim ThisRoutineInstance As Integer = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName)

        Try
            domainUser = New DirectoryServices.DirectoryEntry("WinNT://" + AccountName)
            Dim sid As New System.Security.Principal.SecurityIdentifier(DirectCast(domainUser.Properties("objectSid").Value(), Byte()), 0)
            Return sid.Value
        Catch ex As Exception
            MELRADEXMsgManager.MELRADEX_AssertErrAttach(ex)
            Return ""
        Finally
            If domainUser IsNot Nothing Then
                domainUser.Dispose()
            End If
            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try
    End Function
#Region "Server Account Info Via PInvokes"
    ''' <summary>
    ''' Resolves a well-known SID type to its account name. With a domain name, it asks NetGetDCName
    ''' for a domain controller, reads the domain SID there through NetUserModalsGet level 2 and
    ''' gives it to CreateWellKnownSid; with an empty name no domain SID is passed. A failure of
    ''' either network call throws; a failed CreateWellKnownSid or LookupAccountSid leaves SIDString
    ''' empty instead.
    ''' </summary>
    Function GetAccountBySIDType(ByVal SidType As WELL_KNOWN_SID_TYPE, _
                                 ByVal DomainName As String) As WellKnownSidInfo
        'The following steps are implemented:
        '1) Get DCName of the given domain
        '2) Get domainSid from NetUserModalsGet()
        '3) Get WellKnownSidInfo. and return values to caller
        Const ThisRoutineName As String = "SyncObjSecurity.GetAccountBySIDType"
        Dim ThisRoutineInstance As Integer
        Dim ReturnedStructure As WellKnownSidInfo
        Dim Status As Integer
        Dim ptrDomainSID As IntPtr
        Dim Sid As IntPtr
        Dim ptrDCName As IntPtr
        ' Far larger than any SID; CreateWellKnownSid writes back the size it actually used.
        Dim SidSize As Integer = 512
        Dim ModalsInfo As USER_MODALS_INFO_2
        Dim peUse As SID_NAME_USE
        Dim NameUse As StringBuilder
        Dim RefDomainName As StringBuilder
        Dim ptrSidString As IntPtr
        Dim DCName As String

        Try
            ThisRoutineInstance = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName)
            ReturnedStructure = New WellKnownSidInfo
            'If DomainName is passed, it means we are looking for domain user
            If DomainName.Length Then

                'Get DCName of DomainName
                Status = NetGetDCName(Nothing, DomainName, ptrDCName)
                If Status = 0 Then
                    DCName = Marshal.PtrToStringUni(ptrDCName)
                    ' The name buffer belongs to netapi32 and is freed as soon as it is copied
                    ' into a managed string.
                    NetApiBufferFree(ptrDCName)
                    ptrDCName = IntPtr.Zero
                Else
                    Throw New Exception(String.Format("NetGetDcname error:{0}, DomainName={1} ", _
                                                Status, DomainName))
                End If

                'Get ModalsInfo
                Status = NetUserModalsGet(DCName, 2, ptrDomainSID) 'Need Modal no 2
                ' ptrDomainSID now holds a netapi32 buffer and ModalsInfo.ptrDomainId points
                ' inside it, so the buffer is freed only in Finally, after CreateWellKnownSid has
                ' read it.
                If Status = 0 Then
                    ModalsInfo = CType(Marshal.PtrToStructure(ptrDomainSID, _
                                                             GetType(USER_MODALS_INFO_2)), _
                                                          USER_MODALS_INFO_2)
                Else
                    Throw New Exception(String.Format("NetUserModalsGet error:{0}, DCName={1}", _
                                                Status, DCName))
                End If
            Else
                ' A zeroed structure gives CreateWellKnownSid a null domain SID, which the local
                ' administrators type needs.
                ModalsInfo = Nothing
                ModalsInfo.ptrDomainId = IntPtr.Zero 'Needed in CreateWellKnownSid call.
            End If

            'CreateWellKnownSid() accepts the relativeId and Sid of the machine/Domain,
            'as the output parameter is the retrieved SID of the  server account.
            NameUse = New StringBuilder(255)
            RefDomainName = New StringBuilder(255)
            peUse = SID_NAME_USE.SidTypeInvalid

            ' Allocated through the MELRADEX allocator and released with MELRADEX_MemoryFree in
            ' Finally.
            Sid = MELRADEXMsgManager.cMELRADEX.MELRADEX_MemoryAllocate(SidSize)

            If CreateWellKnownSid(SidType, ModalsInfo.ptrDomainId, Sid, SidSize) Then

                'Check if operation successful and retrieves the account's name.
                If LookupAccountSid(Nothing, Sid, NameUse, 255, RefDomainName, 255, peUse) Then
                    ptrSidString = IntPtr.Zero

                    ConvertSidToStringSid(Sid, ptrSidString)

                    'Converts the SID to its string form.
                    ReturnedStructure.SIDString = Marshal.PtrToStringUni(ptrSidString).Trim
                    LocalFree(ptrSidString) 'Needed to free the pointer
                    ptrSidString = IntPtr.Zero
                Else
                    ' The Win32 error of the failed lookup is attached to the trace without
                    ' throwing; the name buffers are still copied below.
                    MELRADEXMsgManager.cMELRADEX.MELRADEX_ErrAttach(0, , , , Err.LastDllError)

                    ReturnedStructure.SIDString = ""
                End If
                ReturnedStructure.UserName = NameUse.ToString
                ReturnedStructure.RefDomainName = RefDomainName.ToString
                ReturnedStructure.PeUse = peUse

            Else 'If CreateWellKnownSid Call Fails
                ReturnedStructure.SIDString = ""
            End If
            Return ReturnedStructure

        Catch Ex As Exception
            MELRADEXMsgManager.MELRADEX_AssertErrAttach(Ex)
            Throw

        Finally
            ' Frees the netapi32 buffer and the SID block on every exit path, the throws above
            ' included.
            If ptrDomainSID <> IntPtr.Zero Then
                'Free allocated memory
                NetApiBufferFree(ptrDomainSID)
                ptrDomainSID = IntPtr.Zero
            End If
            If Sid <> IntPtr.Zero Then
                'Free allocated memory
                MELRADEXMsgManager.cMELRADEX.MELRADEX_MemoryFree(Sid)
                Sid = IntPtr.Zero
            End If

            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try
    End Function
    ''' <summary>
    ''' A Nothing ServerName asks the local computer; the returned name buffer is netapi32's and is
    ''' freed with NetApiBufferFree.
    ''' </summary>
    <DllImportAttribute("netapi32.dll", EntryPoint:="NetGetDCName", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Private Shared Function NetGetDCName(<MarshalAs(UnmanagedType.LPWStr)> ByVal ServerName As String, _
                    <MarshalAs(UnmanagedType.LPWStr)> ByVal DomainName As String, ByRef ptrDCName As IntPtr) As Integer
    End Function
    'structure that contains information that applies to all users
    ''' <summary>
    ''' This structure is needed to properly retrieve DomainRID
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure USER_MODALS_INFO_2
        ''' <summary>
        ''' Field order follows the native layout: the domain name pointer first, then the domain
        ''' SID pointer that GetAccountBySIDType reads.
        ''' </summary>
        Dim ptrDomainName As IntPtr
        Dim ptrDomainId As IntPtr
    End Structure

#End Region
#Region "Domains, Groups, accounts that current user is member of"
    ''' <summary>
    ''' The one-entry cache key and value for EffectiveRights, read and written only while
    ''' m_LockShared is held, but for SecurityTblChanged clearing the value.
    ''' </summary>
    Private m_DeskTopFolderID As Integer
    Private m_ScheduleId As Integer
    Private m_RelId As Integer
    Private m_Inherit As Boolean
    ''' <summary>
    ''' WithEvents lets SecurityTblChanged handle this table's row events; it stays Nothing until
    ''' the first computed EffectiveRights call.
    ''' </summary>
    Private WithEvents m_SecurityTbl As SyncDBLib.DBTables.SecurityDataTable
    Private d_EffectiveRights As SyncAsyncMsgsLib.SyncAsyncMsgs.AgentMsg_SecurityGrantedFlags
    ''' <summary>
    ''' A row of the cached table was added, changed or deleted, or the table was cleared: the
    ''' cached result no longer holds, and 0 is never reused.
    ''' </summary>
    Private Sub SecurityTblChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_SecurityTbl.RowChanged, m_SecurityTbl.RowDeleted, m_SecurityTbl.TableCleared
        d_EffectiveRights = 0
    End Sub
#End Region
    ''' <summary>
    ''' Builds the comma list that EffectiveRights matches against: the user as domain/logon id
    ''' first, then one or more entries per token group. Groups whose name has a domain part are
    ''' rewritten under the user's domain; account groups appear as domain/name, others as
    ''' domain/{sid} and domain/name, plus computer/{sid} when the computer name differs from the
    ''' domain. Groups that cannot be translated are left out, and on any other error the list built
    ''' so far is returned.
    ''' </summary>
    Public Function GetUserGroups() As String
        Dim Groups As Text.StringBuilder
        Dim TargetDomainName As String
        Dim ComputerName As String
        Dim ThisRoutineInstance As Integer
        Const ThisRoutineName As String = "SyncObjSecurity.GetUserGroups"

        Dim GroupName As String
        Dim Index As Integer
        GetUserGroups = ""
        Groups = New Text.StringBuilder(512)
        Try
            ThisRoutineInstance = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName)

            TargetDomainName = System.Environment.UserDomainName
            ComputerName = System.Environment.MachineName

            ' An empty domain falls back to the computer name, as AddDefaultSecurity does.
            If Len(TargetDomainName) = 0 Then
                TargetDomainName = ComputerName
            End If
            Groups.Append(TargetDomainName & "/" & MELRADEXMsgManager.cMELRADEX.MELRADEX_GetLogonId)

            MELRADEXMsgManager.cMELRADEX.MELRADEX_ErrClear()

            Dim userIdentity = System.Security.Principal.WindowsIdentity.GetCurrent
            Using usergroups = userIdentity.Groups.GetEnumerator

                Do While usergroups.MoveNext
                    With usergroups.Current
                        Try
                            ' Both translations come before the comma is written, so a group whose
                            ' translation throws leaves no empty entry.
                            GroupName = .Translate(GetType(System.Security.Principal.NTAccount)).Value
                            Dim groupSecurityID = CType(.Translate(GetType(System.Security.Principal.SecurityIdentifier)), _
                                                    System.Security.Principal.SecurityIdentifier)
                            Groups.Append(",")
                            ' Windows names use a backslash; a slash is accepted as well.
                            Index = GroupName.IndexOf("\")
                            If Index = -1 Then
                                Index = GroupName.IndexOf("/")
                            End If
                            ' The group's own domain part is dropped and the user's domain put in
                            ' its place, matching how default rows are named. Example: user domain
                            ' D on computer C and group X\Users with a non-account SID s give
                            ' ",D/{s},D/Users,C/{s}".
                            If Index <> -1 Then
                                Groups.Append(TargetDomainName)
                                Groups.Append("/")
                                ' Only account SIDs are listed by name alone; other groups also
                                ' get their SID form so they match rows through the domain/{sid}
                                ' compare in EffectiveRights.
                                If groupSecurityID.IsAccountSid Then
                                    Groups.Append(GroupName.Substring(Index + 1))
                                Else
                                    Groups.Append("{" & groupSecurityID.Value & "}")

                                    Groups.Append(",")
                                    Groups.Append(TargetDomainName)
                                    Groups.Append("/")
                                    Groups.Append(GroupName.Substring(Index + 1))


                                    If ComputerName.Equals(TargetDomainName, StringComparison.InvariantCultureIgnoreCase) = False Then
                                        Groups.Append(",")
                                        Groups.Append(ComputerName)
                                        Groups.Append("/")
                                        Groups.Append("{" & groupSecurityID.Value & "}")
                                    End If
                                End If
                                Continue Do
                            End If
                            ' A name with no domain part is appended unchanged; non-account ones
                            ' are also logged with their SID.
                            Groups.Append(GroupName)
                            If groupSecurityID.IsAccountSid = False Then
                                MELRADEXMsgManager.cMELRADEX.cMELRADEXLog.InsertMsg(String.Format("GroupName={0} is groupSecurityID={1}", GroupName, groupSecurityID.Value), True)
                            End If
                        Catch ex As Exception
                            MELRADEXMsgManager.MELRADEX_AssertErrAttach(ex)
                        End Try
                    End With
                Loop
            End Using
        Catch Ex As Exception
            MELRADEXMsgManager.MELRADEX_AssertErrAttach(Ex)
        Finally
            MELRADEXMsgManager.cMELRADEX.cMELRADEXLog.InsertMsg("UserId and Groups=" & Groups.ToString, True)
            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try

        Return Groups.ToString
    End Function
    ''' <summary>
    ''' Checks every loaded Security row with DecryptSID: a failing row is logged as a warning with
    ''' its group name and deleted, a row still holding a plain SID gets a token, and the table is
    ''' then saved. Errors go to DebugNotify.
    ''' </summary>
    Public Sub VerifySecurityRecords()
        Dim ThisRoutineInstance As Integer
        Const ThisRoutineName As String = "SyncObjSecurity.VerifySecurityRecords"
        Dim Security As SyncDBLib.DBTables.SecurityRow
        Dim SID As String
        Try
            ThisRoutineInstance = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName)
            SID = ""
            For Each Security In cSyncDBAccess.Tables.Security.Rows
                If DecryptSID(SID, Security) = False Then
                    MELRADEXMsgManager.cMELRADEX.MELRADEX_ErrClear()
                    cSyncCommon.LogEvent(MELRADEXCommonLib.MELRADEXCommon.EventSeverity.Warning, MELRADEXCommonLib.MELRADEXCommon.EventCategory.System, _
                                         MELRADEXMsgManager.MELRADEX_Msg(3887) & MELRADEXMsgManager.MELRADEX_Msg(3888) & Security.GroupName, _
                                         , , , , , , , , True)
                    Security.Delete()
                ElseIf Len(Security.SID) = 0 OrElse Security.SID.IndexOf("|") < 0 Then
                    ' DecryptSID handed back the plain column through SID, so the token is built
                    ' for that same value.
                    Security.SID = EncryptSID(SID, Security)
                End If
            Next

            cSyncDBAccess.DataAdapterUpdate(cSyncDBAccess.Tables.Security)
        Catch Ex As Exception
            cSyncCommon.DebugNotify(Ex, , MsgBoxStyle.Critical)
        Finally
            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try
    End Sub

    ''' <summary>
    ''' Turns a stored group name into display text. Names of the form &lt;&lt;Type{{sid are looked
    ''' up by SID and shown as Type\account, or as the account alone when Type is empty; all other
    ''' names, and any failed lookup, come back with slashes turned into backslashes. Example:
    ''' "D/Users" becomes "D\Users".
    ''' </summary>
    Public Shared Function GroupNameDisplayFromSID(ByVal GroupName As String) As String
        Dim peUse As SID_NAME_USE
        Dim Type As String
        Dim GroupSID As String
        Dim acctName As StringBuilder
        Dim ptrGroupSID As IntPtr = IntPtr.Zero

        Try
            If GroupName.StartsWith("<<") Then
                Dim EndType As Integer
                Type = ""
                ' Without "{{" EndType is -1, GroupSID becomes the name from its second character
                ' on, and Type stays empty.
                EndType = GroupName.IndexOf("{{")
                GroupSID = GroupName.Substring(EndType + 2)
                If EndType > 2 Then
                    Type = GroupName.Substring(2, EndType - 2)
                End If

                ' When the conversion fails the fallback is set as the return value, but the
                ' lookup below still runs with ptrGroupSID as it stands.
                If ConvertStringSidToSid(GroupSID, ptrGroupSID) = False Then
                    MELRADEXMsgManager.cMELRADEX.MELRADEX_ErrAttach(0, , , , Err.LastDllError)
                    GroupNameDisplayFromSID = Replace(GroupName, "/", "\")
                End If
                Dim referencedDomainName As StringBuilder
                acctName = New StringBuilder(256)
                referencedDomainName = New StringBuilder(256)

                If LookupAccountSid(Nothing, ptrGroupSID, acctName, 255, referencedDomainName, 255, peUse) Then
                    If Len(Type) > 0 Then
                        Return Type & "\" & acctName.ToString
                    Else
                        Return acctName.ToString
                    End If
                Else
                    MELRADEXMsgManager.cMELRADEX.MELRADEX_ErrAttach(0, , , , Err.LastDllError)
                    Return Replace(GroupName, "/", "\")
                End If
            Else
                Return Replace(GroupName, "/", "\")
            End If

        Catch Ex As Exception
            MELRADEXMsgManager.MELRADEX_AssertErrAttach(Ex)
            Return Replace(GroupName, "/", "\")
        Finally
            ' ConvertStringSidToSid allocates the SID with LocalAlloc, so LocalFree releases it on
            ' every exit path.
            If ptrGroupSID <> IntPtr.Zero Then
                LocalFree(ptrGroupSID)
                ptrGroupSID = IntPtr.Zero
            End If
        End Try
    End Function

#Region "NetUserXXX"
    ''' <summary>
    ''' Frees buffers returned by NetGetDCName and NetUserModalsGet.
    ''' </summary>
    <DllImport("netapi32", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Private Shared Function NetApiBufferFree(ByVal ptrBuffer As IntPtr) As Int32
    End Function
    ''' <summary>
    ''' ServerName is the domain controller name from NetGetDCName; level 2 returns a
    ''' USER_MODALS_INFO_2 in a buffer the caller frees with NetApiBufferFree.
    ''' </summary>
    <DllImport("netapi32.dll", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Private Shared Function NetUserModalsGet(<MarshalAs(UnmanagedType.LPWStr)> ByVal ServerName As String, ByVal ModalsType As Integer, ByRef ptrModalBuf As IntPtr) As Integer

    End Function
#End Region
    ''' <summary>
    ''' Stores clsMELRADEX in the shared MELRADEXMsgManager.cMELRADEX before the first trace call,
    ''' so every instance afterwards traces through the most recently constructed instance's object.
    ''' cSyncDBAccess is copied from clsSyncCommon at this point.
    ''' </summary>
    Public Sub New(ByVal clsMELRADEX As MELRADEXCommonLib.MELRADEXCommon, ByVal clsSyncCommon As SyncCommonLib.SyncCommon)
        Dim ThisRoutineInstance As Integer
        Const ThisRoutineName = "SyncObjSecurity.New"

        Try
            MELRADEXMsgManager.cMELRADEX = clsMELRADEX
            ThisRoutineInstance = MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePush(ThisRoutineName)

            Me.cSyncCommon = clsSyncCommon
            Me.cSyncDBAccess = Me.cSyncCommon.cSyncDBAccess
        Catch Ex As Exception
            MELRADEXMsgManager.MELRADEX_AssertErrAttach(Ex)
            Throw
        Finally
            MELRADEXMsgManager.cMELRADEX.MELRADEX_RoutinePop(ThisRoutineInstance)
        End Try

    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' Makes Dispose run its cleanup once: the mutex is closed on the first call only.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                If m_LockShared IsNot Nothing Then
                    m_LockShared.Close()
                    m_LockShared = Nothing
                End If
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
