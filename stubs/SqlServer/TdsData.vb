' Stand-in for SQL Server: reading and writing the TDS data types (MS-TDS 2.2.5) that
' System.Data.SqlClient sends and that the journal's tables hold.
Imports System.IO
Imports System.Text
Imports Microsoft.Data.Sqlite

Public Class TdsReader
    Private ReadOnly _data As Byte()
    Public Position As Integer

    Public Sub New(data As Byte())
        _data = data
    End Sub

    Public Function Byte1() As Byte
        Position += 1
        Return _data(Position - 1)
    End Function

    Public Function Word() As Integer
        Position += 2
        Return BitConverter.ToUInt16(_data, Position - 2)
    End Function

    Public Function Int() As Integer
        Position += 4
        Return BitConverter.ToInt32(_data, Position - 4)
    End Function

    Public Function Bytes(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(_data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Public Function ReadUnicode(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    ' A LOGIN7 string: its offset and length in characters stand at that place.
    Public Function StringAt(place As Integer) As String
        Dim offset = BitConverter.ToUInt16(_data, place)
        Dim length = BitConverter.ToUInt16(_data, place + 2)
        Return Encoding.Unicode.GetString(_data, offset, length * 2)
    End Function

    ' ALL_HEADERS: its total length comes first.
    Public Sub SkipAllHeaders()
        Dim total = BitConverter.ToInt32(_data, Position)
        If total >= 4 AndAlso Position + total <= _data.Length Then Position += total
    End Sub

    ' A parameter's TYPE_INFO followed by its value; Nothing stands for NULL.
    Public Function TypedValue() As Object
        Dim type = Byte1()
        Select Case type
            Case &H1F ' NULL
                Return Nothing
            ' Fixed-length values are read with the sizes that MS-TDS gives each type, and nothing
            ' is checked against the length of the message.
            Case &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3D, &H3A, &H3C, &H7A ' fixed length
                Dim size = If(type = &H30 OrElse type = &H32, 1, If(type = &H34, 2, If(type = &H38 OrElse type = &H3B OrElse type = &H3A OrElse type = &H7A, 4, 8)))
                Return FixedValue(type, Bytes(size))
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 ' INTN, BITN, FLTN, MONEYN, DATETIMN, GUID
                Byte1()
                Dim size = Byte1()
                If size = 0 Then Return Nothing
                Dim value = Bytes(size)
                Select Case type
                    Case &H26
                        Return FixedValue(If(size = 1, &H30, If(size = 2, &H34, If(size = 4, &H38, &H7F))), value)
                    Case &H68
                        Return FixedValue(&H32, value)
                    Case &H6D
                        Return FixedValue(If(size = 4, &H3B, &H3E), value)
                    Case &H6E
                        Return FixedValue(If(size = 4, &H7A, &H3C), value)
                    Case &H6F
                        Return FixedValue(If(size = 4, &H3A, &H3D), value)
                    Case Else
                        Return New Guid(value)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                Byte1()
                Byte1()
                Dim scale = Byte1()
                Dim size = Byte1()
                If size = 0 Then Return Nothing
                Dim positive = Byte1() = 1
                Dim magnitude = Bytes(size - 1)
                Dim number As Decimal = 0
                For i = magnitude.Length - 1 To 0 Step -1
                    number = number * 256 + magnitude(i)
                Next
                number /= CDec(Math.Pow(10, scale))
                Return If(positive, number, -number)
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' varchar, char, nvarchar, nchar, varbinary, binary
                Dim maxLength = Word()
                Dim isText = type <> &HA5 AndAlso type <> &HAD
                ' The five collation bytes are skipped, and FixedValue/Decode read char and
                ' varchar as code page 1252 whatever collation was sent, whereas SQL Server uses
                ' the code page of that collation.
                If isText Then Bytes(5)
                Dim value As Byte()
                If maxLength = &HFFFF Then
                    value = PartlyLengthPrefixed()
                Else
                    Dim size = Word()
                    value = If(size = &HFFFF, Nothing, Bytes(size))
                End If
                Return Decode(type, value)
            Case &H23, &H63, &H22 ' text, ntext, image
                Int()
                If type <> &H22 Then Bytes(5)
                Dim size = Int()
                Return Decode(type, If(size = -1, Nothing, Bytes(size)))
            ' Types outside these lists, such as date, time, datetime2, datetimeoffset, xml,
            ' sql_variant and UDTs, throw here, while SQL Server accepts them.
            Case Else
                Throw New NotSupportedException("TDS type 0x" & type.ToString("X2") & " is not served by this stand-in.")
        End Select
    End Function

    Private Function PartlyLengthPrefixed() As Byte()
        Dim total = BitConverter.ToUInt64(Bytes(8), 0)
        If total = UInt64.MaxValue Then Return Nothing
        Dim value As New MemoryStream
        Do
            Dim chunk = Int()
            If chunk = 0 Then Exit Do
            value.Write(Bytes(chunk), 0, chunk)
        Loop
        Return value.ToArray()
    End Function

    Private Shared Function Decode(type As Byte, value As Byte()) As Object
        If value Is Nothing Then Return Nothing
        Select Case type
            Case &HE7, &HEF, &H63
                Return Encoding.Unicode.GetString(value)
            Case &HA7, &HAF, &H23
                Return TdsSession.TextEncoding.GetString(value)
            Case Else
                Return value
        End Select
    End Function

    Private Shared Function FixedValue(type As Byte, value As Byte()) As Object
        Select Case type
            Case &H30 : Return CInt(value(0))
            Case &H32 : Return value(0) <> 0
            Case &H34 : Return CInt(BitConverter.ToInt16(value, 0))
            Case &H38 : Return BitConverter.ToInt32(value, 0)
            Case &H7F : Return BitConverter.ToInt64(value, 0)
            Case &H3B : Return CDbl(BitConverter.ToSingle(value, 0))
            Case &H3E : Return BitConverter.ToDouble(value, 0)
            Case &H7A : Return BitConverter.ToInt32(value, 0) / 10000D
            Case &H3C : Return ((CLng(BitConverter.ToInt32(value, 0)) << 32) Or BitConverter.ToUInt32(value, 4)) / 10000D
            Case &H3A : Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(value, 0)).AddMinutes(BitConverter.ToUInt16(value, 2))
            Case Else ' DATETIME: days since 1900 and 1/300 seconds since midnight
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(value, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(value, 4) * 10 / 3.0))
        End Select
    End Function
End Class

Public Class TdsWriter
    Private ReadOnly _data As New MemoryStream

    Public ReadOnly Property Length As Integer
        Get
            Return CInt(_data.Length)
        End Get
    End Property

    Public Function ToArray() As Byte()
        Return _data.ToArray()
    End Function

    Public Sub Bytes(value As Byte())
        _data.Write(value, 0, value.Length)
    End Sub

    Public Sub Byte1(value As Byte)
        _data.WriteByte(value)
    End Sub

    Public Sub Word(value As Integer)
        Bytes(BitConverter.GetBytes(CUShort(value)))
    End Sub

    Public Sub UShortBigEndian(value As Integer)
        Byte1(CByte(value >> 8))
        Byte1(CByte(value And &HFF))
    End Sub

    Public Sub Int(value As Integer)
        Bytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub BVarChar(value As String)
        Byte1(CByte(value.Length))
        Bytes(Encoding.Unicode.GetBytes(value))
    End Sub

    Public Sub USVarChar(value As String)
        Word(value.Length)
        Bytes(Encoding.Unicode.GetBytes(value))
    End Sub

    Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Byte1(&HE3)
        Word(3 + 2 * (newValue.Length + oldValue.Length))
        Byte1(type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Public Sub EnvChangeBytes(type As Byte, newValue As Byte(), oldValue As Byte())
        Byte1(&HE3)
        Word(3 + newValue.Length + oldValue.Length)
        Byte1(type)
        Byte1(CByte(newValue.Length))
        Bytes(newValue)
        Byte1(CByte(oldValue.Length))
        Bytes(oldValue)
    End Sub

    Public Sub Done(token As Byte, status As Short, curCmd As Integer, count As Long)
        Byte1(token)
        Word(status)
        Word(curCmd)
        Bytes(BitConverter.GetBytes(count))
    End Sub

    Public Sub ErrorToken(number As Integer, message As String)
        Dim body As New TdsWriter
        body.Int(number)
        body.Byte1(1) ' state
        body.Byte1(16) ' class: an error the user can correct
        body.USVarChar(message)
        body.BVarChar("SqlServerStandIn")
        body.BVarChar("")
        body.Int(1)
        Byte1(&HAA)
        Word(body.Length)
        Bytes(body.ToArray())
    End Sub
End Class

' A result set: COLMETADATA, then a ROW for each row, with the types the columns are declared with.
Public Class ResultSet
    Private Enum Kind
        Int
        BigInt
        Float
        DateTime
        Text
        Image
        NVarChar
        Bit
    End Enum

    Public Shared Function Write(answer As TdsWriter, reader As SqliteDataReader) As Long
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
        End While
        Dim kinds(reader.FieldCount - 1) As Kind
        For i = 0 To reader.FieldCount - 1
            Dim column = i
            kinds(i) = ColumnKind(reader.GetDataTypeName(i), rows.Select(Function(r) r(column)).FirstOrDefault(Function(v) v IsNot DBNull.Value))
        Next

        answer.Byte1(&H81)
        answer.Word(reader.FieldCount)
        For i = 0 To reader.FieldCount - 1
            answer.Int(0) ' user type
            answer.Word(1) ' nullable
            Select Case kinds(i)
                Case Kind.Int, Kind.BigInt
                    answer.Byte1(&H26)
                    answer.Byte1(CByte(If(kinds(i) = Kind.Int, 4, 8)))
                Case Kind.Float
                    answer.Byte1(&H6D)
                    answer.Byte1(8)
                Case Kind.Bit
                    answer.Byte1(&H68)
                    answer.Byte1(1)
                Case Kind.DateTime
                    answer.Byte1(&H6F)
                    answer.Byte1(8)
                Case Kind.NVarChar
                    answer.Byte1(&HE7)
                    answer.Word(8000)
                    answer.Bytes(TdsSession.TextCollation)
                Case Kind.Text, Kind.Image
                    answer.Byte1(CByte(If(kinds(i) = Kind.Text, &H23, &H22)))
                    answer.Int(Integer.MaxValue)
                    If kinds(i) = Kind.Text Then answer.Bytes(TdsSession.TextCollation)
                    answer.Byte1(1)
                    answer.USVarChar("t")
            End Select
            answer.BVarChar(reader.GetName(i))
        Next

        For Each values In rows
            answer.Byte1(&HD1)
            For i = 0 To values.Length - 1
                WriteValue(answer, kinds(i), values(i))
            Next
        Next
        Return rows.Count
    End Function

    ''' <summary>
    ''' Only eight column types are ever sent. A smallint or tinyint column goes out as a 4-byte
    ''' int, and a real column as an 8-byte float. A decimal, money or uniqueidentifier column
    ''' matches no rule, so its first value decides: SQLite doubles give float and text gives
    ''' nvarchar, whereas SQL Server sends the declared type.
    ''' </summary>
    Private Shared Function ColumnKind(declared As String, sample As Object) As Kind
        declared = If(declared, "").ToLowerInvariant()
        If declared = "bigint" Then Return Kind.BigInt
        If declared.Contains("int") Then Return Kind.Int
        If declared.Contains("date") Then Return Kind.DateTime
        If declared = "bit" Then Return Kind.Bit
        If declared = "float" OrElse declared = "real" Then Return Kind.Float
        If declared = "text" OrElse declared = "ntext" Then Return Kind.Text
        If declared.Contains("char") Then Return Kind.NVarChar
        If declared = "image" OrElse declared.Contains("binary") OrElse declared = "blob" Then Return Kind.Image
        ' An expression: its first value tells.
        If TypeOf sample Is Long Then Return Kind.BigInt
        If TypeOf sample Is Double Then Return Kind.Float
        If TypeOf sample Is Byte() Then Return Kind.Image
        Return Kind.NVarChar
    End Function

    Private Shared Sub WriteValue(answer As TdsWriter, kind As Kind, value As Object)
        Dim isNull = value Is Nothing OrElse value Is DBNull.Value
        Select Case kind
            Case Kind.Int, Kind.BigInt, Kind.Float, Kind.Bit, Kind.DateTime
                If isNull Then
                    answer.Byte1(0)
                    Return
                End If
                Select Case kind
                    Case Kind.Int
                        answer.Byte1(4)
                        answer.Int(CInt(value))
                    Case Kind.BigInt
                        answer.Byte1(8)
                        answer.Bytes(BitConverter.GetBytes(CLng(value)))
                    Case Kind.Float
                        answer.Byte1(8)
                        answer.Bytes(BitConverter.GetBytes(CDbl(value)))
                    Case Kind.Bit
                        answer.Byte1(1)
                        answer.Byte1(CByte(If(CLng(value) <> 0, 1, 0)))
                    Case Else
                        Dim moment = If(TypeOf value Is String, DateTime.Parse(CStr(value), Globalization.CultureInfo.InvariantCulture), CDate(value))
                        Dim midnight = moment.Date
                        answer.Byte1(8)
                        answer.Int(CInt((midnight - New DateTime(1900, 1, 1)).TotalDays))
                        answer.Bytes(BitConverter.GetBytes(CUInt(Math.Round((moment - midnight).TotalMilliseconds * 0.3))))
                End Select
            Case Kind.NVarChar
                If isNull Then
                    answer.Word(&HFFFF)
                Else
                    Dim text = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                    answer.Word(text.Length)
                    answer.Bytes(text)
                End If
            Case Else ' text and image: a text pointer and time stamp, then the data
                If isNull Then
                    answer.Byte1(0)
                    Return
                End If
                Dim data = If(TypeOf value Is Byte(), CType(value, Byte()), TdsSession.TextEncoding.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)))
                ' The 16-byte text pointer and 8-byte timestamp are all zeros, so they cannot be
                ' used with the text-pointer functions that SQL Server supports.
                answer.Byte1(16)
                answer.Bytes(New Byte(15) {})
                answer.Bytes(New Byte(7) {})
                answer.Int(data.Length)
                answer.Bytes(data)
        End Select
    End Sub
End Class
