' Stands in for SQL Server: writes the TDS tokens of a reply, little-endian as TDS wants them.
Imports System.IO
Imports System.Text

''' <summary>
''' Builds one reply's bytes in a memory stream; TdsSession fills it token by token, then sends what
''' ToArray returns. For a length-prefixed token, the body is built in a second writer, and Token
''' copies it in after its two-byte length. A result set is written as column metadata, then
''' browse-mode table and column information when asked, then the rows. FixedType, TypeInfo and
''' Value all work from the same column, so each row value matches the type its metadata announced.
''' </summary>
Friend Class TdsWriter
    ' Latin1_General_CI_AS: LCID 1033 with case, accent and width rules, sort id 0.
    Friend Shared ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H0}
    ' Day 0 of TDS datetime values.
    Friend Shared ReadOnly BaseDate As New Date(1900, 1, 1)
    Private m_Buffer As New MemoryStream

    Public Function ToArray() As Byte()
        Return m_Buffer.ToArray
    End Function

    Public Sub [Byte](ByVal Value As Byte)
        m_Buffer.WriteByte(Value)
    End Sub

    Public Sub Bytes(ByVal Value() As Byte, ByVal Offset As Integer, ByVal Count As Integer)
        m_Buffer.Write(Value, Offset, Count)
    End Sub

    Public Sub [UShort](ByVal Value As Integer)
        Bytes(BitConverter.GetBytes(CUShort(Value)), 0, 2)
    End Sub

    Public Sub Int(ByVal Value As Integer)
        Bytes(BitConverter.GetBytes(Value), 0, 4)
    End Sub

    Public Sub [Long](ByVal Value As Long)
        Bytes(BitConverter.GetBytes(Value), 0, 8)
    End Sub

    Public Sub Unicode(ByVal Value As String)
        Dim Data() As Byte = Encoding.Unicode.GetBytes(Value)
        Bytes(Data, 0, Data.Length)
    End Sub

    Public Sub BVarChar(ByVal Value As String)
        [Byte](CByte(Value.Length))
        Unicode(Value)
    End Sub

    ''' <summary>
    ''' A token whose body is preceded by its length in two bytes.
    ''' </summary>
    Public Sub Token(ByVal TokenType As Byte, ByVal Body As TdsWriter)
        Dim Data() As Byte = Body.ToArray
        [Byte](TokenType)
        [UShort](Data.Length)
        Bytes(Data, 0, Data.Length)
    End Sub

    Public Sub EnvChange(ByVal ChangeType As Byte, ByVal NewValue As String, ByVal OldValue As String)
        Dim Body As New TdsWriter
        Body.Byte(ChangeType)
        Body.BVarChar(NewValue)
        Body.BVarChar(OldValue)
        Token(&HE3, Body)
    End Sub

    Public Sub Done(ByVal DoneToken As Byte, ByVal Status As UShort, ByVal Command As UShort, ByVal Count As Long)
        [Byte](DoneToken)
        [UShort](Status)
        [UShort](Command)
        [Long](Count)
    End Sub

    ''' <summary>
    ''' An ERROR token of class 16, which SqlClient raises as a SqlException.
    ''' </summary>
    Public Sub ErrorToken(ByVal Message As String)
        Dim Body As New TdsWriter
        Body.Int(50000)
        Body.Byte(1)
        Body.Byte(16)
        Body.UShort(Message.Length)
        Body.Unicode(Message)
        Body.BVarChar("SqlServerStandIn")
        Body.BVarChar("")
        Body.Int(1)
        Token(&HAA, Body)
    End Sub

    ''' <summary>
    ''' The column metadata, in browse mode the table names and column information, then the rows.
    ''' </summary>
    Public Sub ResultSet(ByVal Result As StatementResult, ByVal Browse As Boolean)
        [Byte](&H81)
        [UShort](Result.Columns.Count)
        For Each Column As ResultColumn In Result.Columns
            Int(0)
            [UShort](If(Column.Nullable, 1, 0) Or If(Column.IsExpression, 0, 8))
            TypeInfo(Column)
            BVarChar(Column.Name)
        Next
        If Browse Then
            Dim Tables As List(Of String) = Result.Columns.Where(Function(c) c.BaseTable.Length > 0).Select(Function(c) c.BaseTable).Distinct.ToList
            Dim Names As New TdsWriter
            For Each Table As String In Tables
                Names.Byte(1)
                Names.UShort(Table.Length)
                Names.Unicode(Table)
            Next
            Token(&HA4, Names)
            Dim Info As New TdsWriter
            For i As Integer = 0 To Result.Columns.Count - 1
                Dim Column As ResultColumn = Result.Columns(i)
                Dim Renamed As Boolean = Column.BaseColumn.Length > 0 AndAlso Column.BaseColumn <> Column.Name
                Info.Byte(CByte(i + 1))
                Info.Byte(CByte(Tables.IndexOf(Column.BaseTable) + 1))
                Info.Byte(CByte(If(Column.IsExpression, 4, 0) Or If(Column.IsKey, 8, 0) Or If(Column.IsHidden, &H10, 0) Or If(Renamed, &H20, 0)))
                If Renamed Then Info.BVarChar(Column.BaseColumn)
            Next
            Token(&HA5, Info)
        End If
        For Each Row As Object() In Result.Rows
            [Byte](&HD1)
            For i As Integer = 0 To Row.Length - 1
                Value(Result.Columns(i), Row(i))
            Next
        Next
    End Sub

    Private Shared Function IntSize(ByVal TypeName As String) As Integer
        Select Case TypeName
            Case "tinyint" : Return 1
            Case "smallint" : Return 2
            Case "bigint" : Return 8
            Case Else : Return 4
        End Select
    End Function

    Private Shared Function DecimalSize(ByVal Precision As Byte) As Integer
        Return If(Precision <= 9, 5, If(Precision <= 19, 9, If(Precision <= 28, 13, 17)))
    End Function

    Private Shared Function IsLongText(ByVal Column As ResultColumn) As Boolean
        Return Column.Size <= 0 OrElse Column.Size > 4000
    End Function

    ''' <summary>
    ''' The type's TDS code and the length its values carry: a column that takes no NULL has the
    ''' fixed-length type, whose values carry no length.
    ''' </summary>
    Private Shared Function FixedType(ByVal Column As ResultColumn, ByRef Length As Integer) As Byte
        Select Case Column.TypeName
            Case "int", "smallint", "tinyint", "bigint"
                Length = IntSize(Column.TypeName)
                Return CByte(If(Column.Nullable, &H26, If(Length = 1, &H30, If(Length = 2, &H34, If(Length = 4, &H38, &H7F)))))
            Case "bit"
                Length = 1 : Return CByte(If(Column.Nullable, &H68, &H32))
            Case "float"
                Length = 8 : Return CByte(If(Column.Nullable, &H6D, &H3E))
            Case "real"
                Length = 4 : Return CByte(If(Column.Nullable, &H6D, &H3B))
            Case "money"
                Length = 8 : Return CByte(If(Column.Nullable, &H6E, &H3C))
            Case "datetime"
                Length = 8 : Return CByte(If(Column.Nullable, &H6F, &H3D))
            Case Else
                Return 0
        End Select
    End Function

    Private Sub TypeInfo(ByVal Column As ResultColumn)
        Dim Length As Integer
        Dim TdsType As Byte = FixedType(Column, Length)
        If TdsType <> 0 Then
            [Byte](TdsType)
            If Column.Nullable Then [Byte](CByte(Length))
        ElseIf Column.TypeName = "decimal" Then
            [Byte](&H6A) : [Byte](CByte(DecimalSize(Column.Precision))) : [Byte](Column.Precision) : [Byte](Column.Scale)
        Else
            ' Any type not handled above, such as varchar, date or uniqueidentifier, is announced
            ' and sent as nvarchar with this fixed collation, where SQL Server sends the column's
            ' own type.
            [Byte](&HE7)
            [UShort](If(IsLongText(Column), &HFFFF, Column.Size * 2))
            Bytes(Collation, 0, 5)
        End If
    End Sub

    ''' <summary>
    ''' One value of a row, in the form its column's type info announced.
    ''' </summary>
    Private Sub Value(ByVal Column As ResultColumn, ByVal Data As Object)
        Dim IsNull As Boolean = Data Is Nothing OrElse IsDBNull(Data)
        Dim Length As Integer
        If FixedType(Column, Length) <> 0 Then
            If IsNull Then [Byte](0) : Return
            If Column.Nullable Then [Byte](CByte(Length))
        End If
        Select Case Column.TypeName
            Case "int", "smallint", "tinyint", "bigint"
                Bytes(BitConverter.GetBytes(Convert.ToInt64(Data)), 0, Length)
            Case "bit"
                [Byte](CByte(If(Convert.ToBoolean(Data), 1, 0)))
            Case "float"
                Bytes(BitConverter.GetBytes(Convert.ToDouble(Data)), 0, 8)
            Case "real"
                Bytes(BitConverter.GetBytes(Convert.ToSingle(Data)), 0, 4)
            Case "money"
                Dim Units As Long = CLng(Math.Round(Convert.ToDecimal(Data) * 10000D))
                Int(CInt(Units >> 32)) : Bytes(BitConverter.GetBytes(CUInt(Units And &HFFFFFFFFL)), 0, 4)
            Case "datetime"
                Dim Moment As Date = If(TypeOf Data Is Date, CDate(Data), Date.Parse(CStr(Data), Globalization.CultureInfo.InvariantCulture))
                Dim Days As Integer = CInt((Moment.Date - BaseDate).TotalDays)
                Dim Ticks As Long = CLng(Math.Round(Moment.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If Ticks >= 300L * 86400 Then Days += 1 : Ticks = 0
                Int(Days) : Int(CInt(Ticks))
            Case "decimal"
                If IsNull Then [Byte](0) : Return
                Dim Scaled As Decimal = Decimal.Round(Convert.ToDecimal(Data), Column.Scale) * CDec(Math.Pow(10, Column.Scale))
                Dim Parts() As Integer = Decimal.GetBits(Decimal.Truncate(Scaled))
                Dim Size As Integer = DecimalSize(Column.Precision)
                [Byte](CByte(Size))
                [Byte](CByte(If(Scaled < 0, 0, 1)))
                Dim Magnitude(15) As Byte
                For i As Integer = 0 To 2
                    Array.Copy(BitConverter.GetBytes(Parts(i)), 0, Magnitude, i * 4, 4)
                Next
                Bytes(Magnitude, 0, Size - 1)
            Case Else
                If IsLongText(Column) Then
                    If IsNull Then [Long](-1) : Return
                    Dim Text() As Byte = Encoding.Unicode.GetBytes(Convert.ToString(Data, Globalization.CultureInfo.InvariantCulture))
                    [Long](Text.Length)
                    If Text.Length > 0 Then Int(Text.Length) : Bytes(Text, 0, Text.Length)
                    Int(0)
                Else
                    If IsNull Then [UShort](&HFFFF) : Return
                    Dim Text() As Byte = Encoding.Unicode.GetBytes(Convert.ToString(Data, Globalization.CultureInfo.InvariantCulture))
                    [UShort](Text.Length) : Bytes(Text, 0, Text.Length)
                End If
        End Select
    End Sub
End Class
