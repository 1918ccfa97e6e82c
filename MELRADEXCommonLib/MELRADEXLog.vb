''' <summary>
''' The product's log: a plain text file, active while LogFile names one.
''' </summary>
Public Class MELRADEXLog
    Public LogFile As String = ""
    Private m_Lock As New Object

    Public ReadOnly Property LogIsActive() As Boolean
        Get
            Return Len(LogFile) > 0
        End Get
    End Property

    ''' <summary>
    ''' Appends one line. Each line is written through at once, so Flush changes nothing.
    ''' </summary>
    Public Sub InsertMsg(ByVal Msg As String, ByVal AddTimeStamp As Boolean, Optional ByVal Flush As Boolean = False)
        If Not LogIsActive Then Return
        If AddTimeStamp Then Msg = Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff ") & Msg
        SyncLock m_Lock
            System.IO.File.AppendAllText(LogFile, Msg & Environment.NewLine)
        End SyncLock
    End Sub
End Class
