' Stands in for SQL Server: reads a client's TDS request, including the typed values of RPC
' parameters in the types this project's schema uses.
Imports System.Text

Friend Class TdsReader
    Private m_Data() As Byte
    Private m_Position As Integer

    Public Sub New(ByVal Data() As Byte)
        m_Data = Data
    End Sub

    Public ReadOnly Property Remaining() As Integer
        Get
            Return m_Data.Length - m_Position
        End Get
    End Property

    Public Function Peek() As Byte
        Return m_Data(m_Position)
    End Function

    Public Function [Byte]() As Byte
        m_Position += 1
        Return m_Data(m_Position - 1)
    End Function

    Public Function Bytes(ByVal Count As Integer) As Byte()
        Dim Result(Count - 1) As Byte
        Array.Copy(m_Data, m_Position, Result, 0, Count)
        m_Position += Count
        Return Result
    End Function

    Public Function [UShort]() As Integer
        m_Position += 2
        Return BitConverter.ToUInt16(m_Data, m_Position - 2)
    End Function

    Public Function Int() As Integer
        m_Position += 4
        Return BitConverter.ToInt32(m_Data, m_Position - 4)
    End Function

    Public Function [Long]() As Long
        m_Position += 8
        Return BitConverter.ToInt64(m_Data, m_Position - 8)
    End Function

    Public Function UnicodeString(ByVal Chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(Chars * 2))
    End Function

    ''' <summary>
    ''' Skips the ALL_HEADERS block that opens batches and RPCs; its first four bytes hold its length.
    ''' </summary>
    Public Sub SkipAllHeaders()
        m_Position += BitConverter.ToInt32(m_Data, m_Position)
    End Sub

    ''' <summary>
    ''' Reads a TYPE_INFO and the value after it, as the .NET value it stands for (DBNull for NULL).
    ''' SqlClient sends parameters in the nullable types: those of the schema's columns are read.
    ''' </summary>
    Public Function TypedValue() As Object
        Dim TdsType As Byte = [Byte]()
        Select Case TdsType
            Case &H26, &H68, &H6D, &H6E, &H6F ' INTN, BITN, FLTN, MONEYN, DATETIMN
                [Byte]()
                Dim Length As Integer = [Byte]()
                If Length = 0 Then Return DBNull.Value
                Return FixedValue(TdsType, Length)
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                [Byte]()
                [Byte]()
                Dim Scale As Byte = [Byte]()
                Dim Length As Integer = [Byte]()
                If Length = 0 Then Return DBNull.Value
                Dim Positive As Boolean = [Byte]() = 1
                Dim Magnitude(15) As Byte
                Array.Copy(Bytes(Length - 1), Magnitude, Length - 1)
                Return New Decimal(BitConverter.ToInt32(Magnitude, 0), BitConverter.ToInt32(Magnitude, 4), BitConverter.ToInt32(Magnitude, 8), Not Positive, Scale)
            Case &HE7, &HEF ' NVARCHAR, NCHAR
                Dim MaxLength As Integer = [UShort]()
                Bytes(5)
                Dim Data() As Byte = If(MaxLength = &HFFFF, PlpBytes(), ShortLengthBytes())
                If Data Is Nothing Then Return DBNull.Value
                Return Encoding.Unicode.GetString(Data)
            Case &H63 ' NTEXT, which SqlClient uses for a long sp_executesql statement
                Int()
                Bytes(5)
                Dim Length As Integer = Int()
                If Length = -1 Then Return DBNull.Value
                Return Encoding.Unicode.GetString(Bytes(Length))
            Case Else
                Throw New NotSupportedException("The SQL Server stand-in does not take parameters of TDS type " & TdsType)
        End Select
    End Function

    Private Function FixedValue(ByVal TdsType As Byte, ByVal Length As Integer) As Object
        Select Case TdsType
            Case &H68
                Return [Byte]() <> 0
            Case &H6D
                If Length = 4 Then Return CDbl(BitConverter.ToSingle(Bytes(4), 0))
                Return BitConverter.ToDouble(Bytes(8), 0)
            Case &H6E
                If Length = 4 Then Return Int() / 10000D
                Dim High As Long = Int()
                Dim Low As Long = BitConverter.ToUInt32(Bytes(4), 0)
                Return ((High << 32) Or Low) / 10000D
            Case &H6F
                If Length = 4 Then Return TdsWriter.BaseDate.AddDays([UShort]()).AddMinutes([UShort]())
                Dim Days As Integer = Int()
                Dim Ticks As Long = BitConverter.ToUInt32(Bytes(4), 0)
                Return TdsWriter.BaseDate.AddDays(Days).AddTicks(CLng(Math.Round(Ticks * TimeSpan.TicksPerSecond / 300.0)))
            Case Else
                Select Case Length
                    Case 1 : Return [Byte]()
                    Case 2 : Return BitConverter.ToInt16(Bytes(2), 0)
                    Case 4 : Return Int()
                    Case Else : Return [Long]()
                End Select
        End Select
    End Function

    Private Function ShortLengthBytes() As Byte()
        Dim Length As Integer = [UShort]()
        If Length = &HFFFF Then Return Nothing
        Return Bytes(Length)
    End Function

    ''' <summary>
    ''' A partially length-prefixed value: its total length, then chunks up to a chunk of length 0.
    ''' </summary>
    Private Function PlpBytes() As Byte()
        If [Long]() = -1 Then Return Nothing
        Dim Data As New IO.MemoryStream
        Do
            Dim Length As Integer = Int()
            If Length = 0 Then Exit Do
            Data.Write(Bytes(Length), 0, Length)
        Loop
        Return Data.ToArray
    End Function
End Class
