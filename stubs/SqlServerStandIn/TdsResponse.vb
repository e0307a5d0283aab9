' A stand-in for SQL Server: the tokens of its answers, written as TDS 7.4 lays them out.
Friend Class TdsResponse
    Inherits BinaryWriter

    ' SQL_Latin1_General_CP1_CI_AS: varchar values travel in code page 1252.
    Friend Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(1252)
    ''' <summary>
    ''' Every column is declared nullable with user type 0, unlike SQL Server, which clears the
    ''' nullable flag for NOT NULL columns.
    ''' </summary>
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private Enum ColumnType
        Int
        BigInt
        VarChar
        NVarChar
        [Date]
        DateTime
    End Enum

    Public Sub New()
        MyBase.New(New MemoryStream(), Encoding.Unicode)
    End Sub

    Public Function Bytes() As Byte()
        Flush()
        Return CType(BaseStream, MemoryStream).ToArray()
    End Function

    Public Sub BVarChar(ByVal text As String)
        Write(CByte(text.Length))
        Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Public Sub Token(ByVal type As Byte, ByVal body As TdsResponse)
        Dim data = body.Bytes()
        Write(type)
        Write(CUShort(data.Length))
        Write(data)
    End Sub

    Public Sub EnvChange(ByVal type As Byte, ByVal newValue As String, ByVal oldValue As String)
        Dim body As New TdsResponse
        body.Write(type)
        body.BVarChar(newValue)
        body.BVarChar(oldValue)
        Token(&HE3, body)
    End Sub

    Public Sub CollationChange()
        Dim body As New TdsResponse
        body.Write(CByte(7))
        body.Write(CByte(Collation.Length))
        body.Write(Collation)
        body.Write(CByte(0))
        Token(&HE3, body)
    End Sub

    Public Sub Done(ByVal type As Byte, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        Write(type)
        Write(CUShort(status))
        Write(CUShort(command))
        Write(count)
    End Sub

    Public Sub ErrorToken(ByVal message As String)
        Dim body As New TdsResponse
        body.Write(50000)
        body.Write(CByte(1))
        body.Write(CByte(16))
        body.Write(CUShort(message.Length))
        body.Write(Encoding.Unicode.GetBytes(message))
        body.BVarChar("")
        body.BVarChar("")
        body.Write(1)
        Token(&HAA, body)
    End Sub

    ' COLMETADATA and a ROW for each row of the reader; returns the number of rows.
    Public Function ResultSet(ByVal reader As DbDataReader) As Integer
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
        End While
        Dim types(reader.FieldCount - 1) As ColumnType
        Write(CByte(&H81))
        Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim column = i
            types(i) = TypeOfColumn(reader.GetDataTypeName(i), rows.ConvertAll(Function(row) row(column)))
            Write(0)
            Write(CUShort(1))
            Select Case types(i)
                Case ColumnType.Int, ColumnType.BigInt
                    Write(New Byte() {&H26, If(types(i) = ColumnType.Int, CByte(4), CByte(8))})
                Case ColumnType.VarChar, ColumnType.NVarChar
                    Write(If(types(i) = ColumnType.VarChar, CByte(&HA7), CByte(&HE7)))
                    ' Text columns always announce a maximum of 8000 bytes, unlike SQL Server,
                    ' which sends the column's declared length.
                    Write(CUShort(8000))
                    Write(Collation)
                Case ColumnType.Date
                    Write(CByte(&H28))
                Case ColumnType.DateTime
                    Write(New Byte() {&H6F, 8})
            End Select
            BVarChar(reader.GetName(i))
        Next
        For Each row In rows
            Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                WriteValue(types(i), row(i))
            Next
        Next
        Return rows.Count
    End Function

    ' A column's type as SQL Server gives it: the declared type of a table's column; for an
    ' expression, which SQLite leaves untyped, the type its values have.
    Private Shared Function TypeOfColumn(ByVal declared As String, ByVal values As List(Of Object)) As ColumnType
        declared = declared.ToLowerInvariant()
        If declared.StartsWith("bigint") Then Return ColumnType.BigInt
        ' Any declared type containing "int", such as smallint or tinyint, is sent as a 4-byte
        ' int, unlike SQL Server, which sends those at their own width.
        If declared.Contains("int") Then Return ColumnType.Int
        If declared.StartsWith("datetime") Then Return ColumnType.DateTime
        If declared.StartsWith("date") Then Return ColumnType.Date
        If declared.StartsWith("n") Then Return ColumnType.NVarChar
        If declared <> "" Then Return ColumnType.VarChar
        values.RemoveAll(Function(value) IsDBNull(value))
        If values.TrueForAll(Function(value) TypeOf value Is Long OrElse TypeOf value Is Integer) Then
            Return If(values.TrueForAll(Function(value) Math.Abs(CLng(value)) <= Integer.MaxValue), ColumnType.Int, ColumnType.BigInt)
        End If
        If values.TrueForAll(Function(value) RegularExpressions.Regex.IsMatch(value.ToString(), "^\d{4}-\d\d-\d\d$")) Then Return ColumnType.Date
        If values.TrueForAll(Function(value) RegularExpressions.Regex.IsMatch(value.ToString(), "^\d{4}-\d\d-\d\d[ T]\d\d:\d\d")) Then Return ColumnType.DateTime
        Return ColumnType.VarChar
    End Function

    Private Sub WriteValue(ByVal type As ColumnType, ByVal value As Object)
        Select Case type
            Case ColumnType.Int, ColumnType.BigInt
                If IsDBNull(value) Then
                    Write(CByte(0))
                ElseIf type = ColumnType.Int Then
                    Write(CByte(4))
                    Write(Convert.ToInt32(value))
                Else
                    Write(CByte(8))
                    Write(Convert.ToInt64(value))
                End If
            Case ColumnType.VarChar, ColumnType.NVarChar
                If IsDBNull(value) Then
                    Write(UShort.MaxValue)
                Else
                    Dim text = Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
                    Dim data = If(type = ColumnType.VarChar, Latin1, Encoding.Unicode).GetBytes(text)
                    Write(CUShort(data.Length))
                    Write(data)
                End If
            Case ColumnType.Date
                If IsDBNull(value) Then
                    Write(CByte(0))
                Else
                    Dim days = (ToDate(value).Date - Date.MinValue).Days
                    Write(New Byte() {3, CByte(days And &HFF), CByte((days >> 8) And &HFF), CByte(days >> 16)})
                End If
            Case ColumnType.DateTime
                If IsDBNull(value) Then
                    Write(CByte(0))
                Else
                    Dim moment = ToDate(value)
                    Write(CByte(8))
                    Write((moment.Date - New Date(1900, 1, 1)).Days)
                    Write(CInt(Math.Round(moment.TimeOfDay.TotalMilliseconds * 0.3)))
                End If
        End Select
    End Sub

    Private Shared Function ToDate(ByVal value As Object) As Date
        If TypeOf value Is Date Then Return CDate(value)
        Return Date.Parse(value.ToString(), Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
