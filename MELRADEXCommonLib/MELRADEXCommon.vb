Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Threading

''' <summary>
''' Common services of the product's libraries: the routine stack that errors carry, the error
''' state, the product's log, lock files, memory and the product's names and folders. One
''' instance serves the whole process through MELRADEXMsgManager.cMELRADEX.
''' </summary>
Public Class MELRADEXCommon

    Public Enum TraceEngine
        TraceSync = 1
        TraceLogic = 2
    End Enum

    ''' <summary>
    ''' Severity of a logged event. 0 means there is no message.
    ''' </summary>
    Public Enum EventSeverity
        Warning = 2
    End Enum

    Public Enum EventCategory
        System = 1
    End Enum

    ''' <summary>
    ''' Bits of Schedules.Flags that keep the status a schedule had before it was made busy.
    ''' </summary>
    <Flags()> Public Enum ScheduleFlags
        WasRunning = &H1
        WasDisabled = &H2
    End Enum

    ''' <summary>
    ''' Values of Schedules.ScheduleType.
    ''' </summary>
    Public Enum ScheduleTypes As Byte
        DiskImageOnly = 2
    End Enum

    ''' <summary>
    ''' Bits of Security.Permissions. Each right has a grant bit and a deny bit; All holds every
    ''' grant bit and no deny bit.
    ''' </summary>
    <Flags()> Public Enum SecurityPermissions
        Read = &H1
        Write = &H2
        Execute = &H4
        Delete_Relation = &H8
        Delete_Schedule = &H10
        Push_SetupFile = &H20
        DenyRead = &H100
        DenyWrite = &H200
        DenyExecute = &H400
        DenyDelete_Relation = &H800
        DenyDelete_Schedule = &H1000
        DenyPush_SetupFile = &H2000
        All = Read Or Write Or Execute Or Delete_Relation Or Delete_Schedule Or Push_SetupFile
    End Enum

    Public ProductName As String = "SyncProduct"
    Public ReadOnly cMELRADEXLog As New MELRADEXLog

    Private m_Routines As New ThreadLocal(Of List(Of String))(Function() New List(Of String))
    Private m_LastError As String = ""

    ''' <summary>
    ''' Puts the routine on this thread's routine stack and returns the instance that
    ''' MELRADEX_RoutinePop takes back.
    ''' </summary>
    Public Function MELRADEX_RoutinePush(ByVal RoutineName As String, Optional ByVal Engine As TraceEngine = TraceEngine.TraceLogic) As Integer
        Dim Routines As List(Of String) = m_Routines.Value
        Routines.Add(RoutineName)
        Return Routines.Count - 1
    End Function

    ''' <summary>
    ''' Takes the routine and every routine pushed after it off the stack.
    ''' </summary>
    Public Sub MELRADEX_RoutinePop(ByVal Instance As Integer)
        Dim Routines As List(Of String) = m_Routines.Value
        If Instance >= 0 AndAlso Instance < Routines.Count Then
            Routines.RemoveRange(Instance, Routines.Count - Instance)
        End If
    End Sub

    ''' <summary>
    ''' This thread's routine stack, outermost first, joined with " > ".
    ''' </summary>
    Friend ReadOnly Property RoutineStack() As String
        Get
            Return String.Join(" > ", m_Routines.Value)
        End Get
    End Property

    Public ReadOnly Property MELRADEX_IsVista() As Boolean
        Get
            Return Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso Environment.OSVersion.Version.Major >= 6
        End Get
    End Property

    ''' <summary>
    ''' The current user's application data folder.
    ''' </summary>
    Public ReadOnly Property SharedDataFolder() As String
        Get
            Return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        End Get
    End Property

    Public ReadOnly Property MELRADEX_GetLogonId() As String
        Get
            Return Environment.UserName
        End Get
    End Property

    Public Sub MELRADEX_ErrClear()
        m_LastError = ""
    End Sub

    ''' <summary>
    ''' Records an error, with the routine stack, as the current error. DebugNotify without an
    ''' exception reports it.
    ''' </summary>
    Public Sub MELRADEX_ErrAttach(ByVal ErrNumber As Integer, Optional ByVal Source As String = "", Optional ByVal Description As String = "",
                                 Optional ByVal Detail As String = "", Optional ByVal DllError As Integer = 0)
        m_LastError = String.Format("Error {0} (system error {1}) {2} {3} {4} in {5}", ErrNumber, DllError, Source, Description, Detail, RoutineStack)
    End Sub

    ''' <summary>
    ''' Writes the exception, or without one the current error, to the product's log. A library
    ''' shows no message box, so Style only marks the entry.
    ''' </summary>
    Public Sub MELRADEX_DebugNotify(Optional ByVal Ex As Exception = Nothing, Optional ByVal Style As MsgBoxStyle = MsgBoxStyle.OkOnly)
        Dim Text As String = m_LastError
        If Ex IsNot Nothing Then
            Text = Ex.GetType.Name & ": " & Ex.Message
            If Ex.Data.Contains("RoutineStack") Then Text &= " in " & CStr(Ex.Data("RoutineStack"))
        End If
        If Text.Length Then cMELRADEXLog.InsertMsg(If(Style And MsgBoxStyle.Critical, "Critical: ", "") & Text, True, True)
    End Sub

    ' The lock files this process has taken, by full path.
    Private Shared m_LockFiles As New Dictionary(Of String, FileStream)

    ''' <summary>
    ''' Opens the lock file and locks it against every other holder: FileShare.None keeps out other
    ''' opens in this process, and a lock on its first byte other processes (under Mono a record
    ''' lock, which goes when the stream is closed). Returns Nothing when another holder has it. A
    ''' file this process holds is refused before it is opened again, since under Mono the close of
    ''' a refused open would drop the record lock.
    ''' </summary>
    Public Function MELRADEX_FileLockSet(ByVal LockPath As String) As FileStream
        Dim FullPath As String = Path.GetFullPath(LockPath)
        SyncLock m_LockFiles
            Dim Holder As FileStream = Nothing
            If m_LockFiles.TryGetValue(FullPath, Holder) AndAlso Holder.CanRead Then Return Nothing
            Dim Stream As FileStream = Nothing
            Try
                Stream = New FileStream(FullPath, FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
                Stream.Lock(0, 1)
                m_LockFiles(FullPath) = Stream
                Return Stream
            Catch ex As IOException
                If Stream IsNot Nothing Then Stream.Dispose()
                Return Nothing
            End Try
        End SyncLock
    End Function

    ''' <summary>
    ''' A library serves no message loop, so DoEvents changes nothing here.
    ''' </summary>
    Public Sub MELRADEX_Sleep(ByVal Milliseconds As Integer, ByVal DoEvents As Boolean)
        Thread.Sleep(Milliseconds)
    End Sub

    Public Function MELRADEX_MemoryAllocate(ByVal Size As Integer) As IntPtr
        Return Marshal.AllocHGlobal(Size)
    End Function

    Public Sub MELRADEX_MemoryFree(ByVal Memory As IntPtr)
        Marshal.FreeHGlobal(Memory)
    End Sub
End Class
