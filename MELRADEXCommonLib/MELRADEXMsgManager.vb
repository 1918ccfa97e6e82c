Namespace Global

    ''' <summary>
    ''' The process-wide MELRADEXCommon and the helpers that report errors and look up the
    ''' library's numbered messages.
    ''' </summary>
    Public Module MELRADEXMsgManager
        Public cMELRADEX As MELRADEXCommonLib.MELRADEXCommon

        Private m_Messages As New System.Resources.ResourceManager("MELRADEXCommonLib.MELRADEXMsgs", GetType(MELRADEXMsgManager).Assembly)

        ''' <summary>
        ''' The folder of the running program, ending in a path separator.
        ''' </summary>
        Public ReadOnly Property AppPath() As String
            Get
                Dim Folder As String = AppDomain.CurrentDomain.BaseDirectory
                If Not Folder.EndsWith(System.IO.Path.DirectorySeparatorChar) Then Folder &= System.IO.Path.DirectorySeparatorChar
                Return Folder
            End Get
        End Property

        ''' <summary>
        ''' Attaches the current routine stack, and the routine and detail when given, to the
        ''' exception. The first attach, made in the innermost routine, is kept.
        ''' </summary>
        Public Sub MELRADEX_AssertErrAttach(ByVal Ex As Exception, Optional ByVal Routine As String = "", Optional ByVal Detail As String = "")
            If Ex Is Nothing OrElse cMELRADEX Is Nothing OrElse Ex.Data.Contains("RoutineStack") Then Return
            Ex.Data("RoutineStack") = Trim(cMELRADEX.RoutineStack & " " & Routine & " " & Detail)
        End Sub

        ''' <summary>
        ''' Attaches the routine stack and writes the exception to the product's log.
        ''' </summary>
        Public Sub MELRADEX_AssertNotify(ByVal Ex As Exception)
            MELRADEX_AssertErrAttach(Ex)
            If cMELRADEX IsNot Nothing Then cMELRADEX.MELRADEX_DebugNotify(Ex, MsgBoxStyle.Critical)
        End Sub

        ''' <summary>
        ''' Message number MsgNumber from the library's message resource, or "" when it holds none.
        ''' </summary>
        Public Function MELRADEX_Msg(ByVal MsgNumber As Integer) As String
            Return If(m_Messages.GetString(MsgNumber.ToString), "")
        End Function
    End Module

End Namespace
