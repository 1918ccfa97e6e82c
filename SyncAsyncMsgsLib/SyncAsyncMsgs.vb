Public Class SyncAsyncMsgs

    ''' <summary>
    ''' The rights granted to an account on a folder, schedule or relation. 0 grants nothing;
    ''' All holds every right.
    ''' </summary>
    <Flags()> Public Enum AgentMsg_SecurityGrantedFlags
        Read = &H1
        Write = &H2
        Execute = &H4
        DeleteRelation = &H8
        DeleteSchedule = &H10
        PushSetupFile = &H20
        All = Read Or Write Or Execute Or DeleteRelation Or DeleteSchedule Or PushSetupFile
    End Enum
End Class
