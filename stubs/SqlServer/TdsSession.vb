' Stand-in for SQL Server: one client connection. It reads TDS messages (MS-TDS), runs their SQL
' on SQLite and writes the answers back as TDS token streams.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Class TdsSession
    ' Message types
    Private Const SqlBatch As Byte = &H1
    Private Const RpcRequest As Byte = &H3
    Private Const TabularResult As Byte = &H4
    Private Const Attention As Byte = &H6
    Private Const TransactionRequest As Byte = &HE
    Private Const Login7 As Byte = &H10
    Private Const PreLogin As Byte = &H12

    ' DONE status bits
    Private Const DoneMore As Short = &H1
    Private Const DoneError As Short = &H2
    Private Const DoneCount As Short = &H10
    Private Const DoneAttention As Short = &H20

    ' Latin1_General_CI_AS: the collation of the text this stand-in sends and expects.
    Friend Shared ReadOnly TextCollation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Friend Shared ReadOnly TextEncoding As Encoding = Encoding.GetEncoding(1252)

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _dataFolder As String
    Private _packetSize As Integer = 4096
    Private _db As SqliteConnection
    Private _transaction As SqliteTransaction
    Private _transactionId As Long

    Public Sub New(client As TcpClient, dataFolder As String)
        _client = client
        _stream = client.GetStream()
        _dataFolder = dataFolder
    End Sub

    Public Sub Serve()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case PreLogin
                        Send(PreLoginAnswer())
                    Case Login7
                        Send(Login(message))
                    Case SqlBatch
                        Dim data As New TdsReader(message)
                        data.SkipAllHeaders()
                        Send(Execute(data.ReadUnicode((message.Length - data.Position) \ 2), New List(Of SqliteParameter), False))
                    Case RpcRequest
                        Send(Rpc(message))
                    Case TransactionRequest
                        Send(Transaction(message))
                    Case Attention
                        Dim answer As New TdsWriter
                        answer.Done(&HFD, DoneAttention, 0, 0)
                        Send(answer)
                End Select
            Loop
        Catch ex As IOException
        Finally
            If _transaction IsNot Nothing Then _transaction.Dispose()
            If _db IsNot Nothing Then _db.Dispose()
            _client.Close()
        End Try
    End Sub

    ' A message is one or more packets; the last has the end-of-message bit.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length = header(2) * 256 + header(3)
            Dim body = ReadExactly(length - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim n = _stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    Private Sub Send(answer As TdsWriter)
        Dim data = answer.ToArray()
        Dim room = _packetSize - 8
        Dim offset = 0
        Dim packetId = 1
        Do
            Dim n = Math.Min(room, data.Length - offset)
            Dim last = offset + n >= data.Length
            Dim length = n + 8
            Dim header As Byte() = {TabularResult, CByte(If(last, 1, 0)), CByte(length >> 8), CByte(length And &HFF), 0, 0, CByte(packetId And &HFF), 0}
            _stream.Write(header, 0, 8)
            _stream.Write(data, offset, n)
            offset += n
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Function PreLoginAnswer() As TdsWriter
        ' Options: version, encryption (not supported), instance, thread id, MARS (off).
        Dim answer As New TdsWriter
        ' Encryption is always refused here, so a client that demands encryption cannot connect,
        ' whereas SQL Server with a certificate would encrypt.
        Dim options As Byte()() = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            answer.Byte1(CByte(i))
            answer.UShortBigEndian(offset)
            answer.UShortBigEndian(options(i).Length)
            offset += options(i).Length
        Next
        answer.Byte1(&HFF)
        For Each value In options
            answer.Bytes(value)
        Next
        Return answer
    End Function

    ''' <summary>
    ''' No user name or password is checked. The login only opens the SQLite file that
    ''' AttachDbFilename names, and without it the login fails, whereas SQL Server authenticates and
    ''' can open a database by name alone.
    ''' </summary>
    Private Function Login(message As Byte()) As TdsWriter
        Dim data As New TdsReader(message)
        _packetSize = BitConverter.ToInt32(message, 8)
        Dim file = data.StringAt(82)
        Dim database = data.StringAt(68)
        Dim answer As New TdsWriter
        Try
            If file = "" Then Throw New InvalidOperationException("This stand-in needs AttachDbFilename in the connection string.")
            file = IO.Path.Combine(_dataFolder, file.Replace("\", "/"))
            Dim isNew = Not IO.File.Exists(file)
            _db = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Pooling = False}.ToString())
            _db.Open()
            If isNew Then CreateSchema(file)
        Catch ex As Exception
            answer.ErrorToken(15350, "Cannot attach the database '" & file & "': " & ex.Message)
            answer.Done(&HFD, DoneError, 0, 0)
            Return answer
        End Try
        If database = "" Then database = IO.Path.GetFileNameWithoutExtension(file)
        answer.EnvChange(1, database, "master")
        answer.EnvChangeBytes(7, TextCollation, New Byte() {})
        answer.EnvChange(4, _packetSize.ToString(), _packetSize.ToString())
        ' LOGINACK: SQL interface, TDS 7.4, program name and version
        Dim ack As New TdsWriter
        ack.Byte1(1)
        ack.Bytes(New Byte() {&H74, 0, 0, 4})
        ack.BVarChar("Microsoft SQL Server")
        ack.Bytes(New Byte() {15, 0, 7, 208})
        answer.Byte1(&HAD)
        answer.Word(ack.Length)
        answer.Bytes(ack.ToArray())
        answer.Done(&HFD, 0, 0, 0)
        Return answer
    End Function

    Private Sub CreateSchema(file As String)
        Dim schema = IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetDirectoryName(file), "Database1.sql"))
        ' SQLite numbers its rows itself: an IDENTITY key becomes its row id.
        schema = Regex.Replace(schema, "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(.*?)\bPRIMARY\s+KEY\b", "INTEGER PRIMARY KEY AUTOINCREMENT$1", RegexOptions.IgnoreCase)
        Using command = _db.CreateCommand()
            command.CommandText = schema
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Only sp_executesql is served: its statement, its declarations, then the values.
    Private Function Rpc(message As Byte()) As TdsWriter
        Dim data As New TdsReader(message)
        data.SkipAllHeaders()
        Dim nameLength = data.Word()
        Dim procedure As String
        If nameLength = &HFFFF Then
            procedure = If(data.Word() = 10, "sp_executesql", "")
        Else
            procedure = data.ReadUnicode(nameLength)
        End If
        data.Word() ' option flags
        ' Any procedure other than sp_executesql, including sp_prepare or a stored procedure of
        ' the database, gets error 2812.
        If Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim answer As New TdsWriter
            answer.ErrorToken(2812, "Could not find stored procedure '" & procedure & "'.")
            answer.Done(&HFE, DoneError, 0, 0)
            Return answer
        End If
        Dim values As New List(Of Object)
        Dim names As New List(Of String)
        While data.Position < message.Length
            names.Add(data.ReadUnicode(data.Byte1()))
            data.Byte1() ' status flags
            values.Add(data.TypedValue())
        End While
        Dim parameters As New List(Of SqliteParameter)
        ' The statement and its declarations come first and are not bound; the declared types are
        ' ignored, so each parameter takes its type from its value as ToSqlite converts it.
        For i = 2 To values.Count - 1
            parameters.Add(New SqliteParameter(names(i), ToSqlite(values(i))))
        Next
        Return Execute(CStr(values(0)), parameters, True)
    End Function

    Private Shared Function ToSqlite(value As Object) As Object
        If value Is Nothing Then Return DBNull.Value
        If TypeOf value Is DateTime Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
        If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
        If TypeOf value Is Guid Then Return value.ToString()
        Return value
    End Function

    Private Function Transaction(message As Byte()) As TdsWriter
        Dim data As New TdsReader(message)
        data.SkipAllHeaders()
        Dim request = data.Word()
        Dim answer As New TdsWriter
        Dim descriptor = BitConverter.GetBytes(_transactionId)
        Select Case request
            Case 5 ' begin
                ' A nested begin reuses the one SQLite transaction but still raises the
                ' descriptor, and a single commit or rollback ends it whole; SQL Server instead
                ' commits only when the outermost transaction commits. Requests other than begin,
                ' commit and rollback, such as save points, get only DONE.
                If _transaction Is Nothing Then _transaction = _db.BeginTransaction()
                _transactionId += 1
                answer.EnvChangeBytes(8, BitConverter.GetBytes(_transactionId), New Byte() {})
            Case 7, 8 ' commit, rollback
                If _transaction IsNot Nothing Then
                    If request = 7 Then _transaction.Commit() Else _transaction.Rollback()
                    _transaction.Dispose()
                    _transaction = Nothing
                End If
                answer.EnvChangeBytes(CByte(If(request = 7, 9, 10)), New Byte() {}, descriptor)
        End Select
        answer.Done(&HFD, 0, 0, 0)
        Return answer
    End Function

    ' Runs each statement of the batch and answers with its rows or its count.
    Private Function Execute(sql As String, parameters As List(Of SqliteParameter), inProcedure As Boolean) As TdsWriter
        Dim answer As New TdsWriter
        Dim doneToken As Byte = If(inProcedure, CByte(&HFF), CByte(&HFD))
        Dim failed = False
        ' Apart from SCOPE_IDENTITY, no T-SQL is translated, so syntax that only SQL Server knows
        ' reaches SQLite unchanged and fails.
        For Each statement In Statements(sql.Replace("SCOPE_IDENTITY()", "last_insert_rowid()"))
            Try
                Using command = _db.CreateCommand()
                    command.CommandText = statement
                    command.Transaction = _transaction
                    For Each parameter In parameters
                        ' A parameter is bound only when its name occurs in the statement, matched
                        ' as a substring that ignores case.
                        If statement.IndexOf(parameter.ParameterName, StringComparison.OrdinalIgnoreCase) >= 0 Then
                            command.Parameters.Add(New SqliteParameter(parameter.ParameterName, parameter.Value))
                        End If
                    Next
                    Using reader = command.ExecuteReader()
                        If reader.FieldCount > 0 Then
                            Dim count = ResultSet.Write(answer, reader)
                            answer.Done(doneToken, DoneMore Or DoneCount, &HC1, count)
                        Else
                            Dim verb = statement.Split({" "c, vbCr(0), vbLf(0), vbTab(0)}, 2)(0).ToUpperInvariant()
                            Dim curCmd = Array.IndexOf({"INSERT", "DELETE", "UPDATE"}, verb)
                            If curCmd >= 0 Then
                                answer.Done(doneToken, DoneMore Or DoneCount, &HC3 + curCmd, reader.RecordsAffected)
                            Else
                                answer.Done(doneToken, DoneMore, 0, 0)
                            End If
                        End If
                    End Using
                End Using
            Catch ex As SqliteException
                ' Every SQLite error is reported as number 50000 and stops the rest of the batch,
                ' whereas SQL Server reports its own numbers and goes on past many statement
                ' errors.
                answer.ErrorToken(50000, ex.Message)
                answer.Done(doneToken, DoneMore Or DoneError, 0, 0)
                failed = True
                Exit For
            End Try
        Next
        If inProcedure Then
            answer.Byte1(&H79) ' return status
            answer.Int(0)
            answer.Done(&HFE, If(failed, DoneError, 0S), 0, 0)
        Else
            answer.Done(&HFD, If(failed, DoneError, 0S), 0, 0)
        End If
        Return answer
    End Function

    ' Splits a batch at semicolons that stand outside quotes and brackets.
    Private Shared Function Statements(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Dim current As New StringBuilder
        Dim closing As Char = Nothing
        For Each c In sql
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                If current.ToString().Trim() <> "" Then result.Add(current.ToString().Trim())
                current.Clear()
                Continue For
            End If
            current.Append(c)
        Next
        If current.ToString().Trim() <> "" Then result.Add(current.ToString().Trim())
        Return result
    End Function
End Class
