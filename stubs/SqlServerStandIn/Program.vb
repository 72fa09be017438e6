' Stand-in for SQL Server: speaks the part of TDS 7.4 that Mono's SqlClient uses on TDS_ADDRESS:TDS_PORT
' and hands every statement to PostgreSQL (PG_CONNECTION) through Npgsql, one PostgreSQL connection per client.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Npgsql
Imports NpgsqlTypes

''' <summary>
''' Unlike SQL Server, nothing here encrypts the stream or reads the login packet's user name and
''' password. Each client works under the PG_CONNECTION credentials, and T-SQL that PostgreSQL
''' rejects fails here though SQL Server would run it.
''' </summary>
Module Program
    Private ReadOnly Base1900 As New DateTime(1900, 1, 1)
    Private PgConnection As String

    Sub Main()
        Dim address = If(Environment.GetEnvironmentVariable("TDS_ADDRESS"), "127.0.0.1")
        Dim port = CInt(If(Environment.GetEnvironmentVariable("TDS_PORT"), "14330"))
        PgConnection = Environment.GetEnvironmentVariable("PG_CONNECTION")
        Dim listener As New TcpListener(IPAddress.Parse(address), port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on " & address & ":" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Dim pg As NpgsqlConnection = Nothing
        Try
            client.NoDelay = True
            Dim s = client.GetStream()
            Do
                Dim type As Integer
                Dim msg = ReadMessage(s, type)
                If msg Is Nothing Then Exit Do
                Dim buffer As New MemoryStream
                Dim w As New BinaryWriter(buffer)
                Try
                    Select Case type
                        Case &H12
                            w.Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                                                15, 0, 0, 0, 0, 0, 2, 0, 0})
                        Case &H10
                            pg = New NpgsqlConnection(PgConnection)
                            pg.Open()
                            WriteLoginAck(w, pg.Database)
                        Case 1, 3
                            If pg.State <> Data.ConnectionState.Open Then pg.Close() : pg.Open()
                            Run(pg, msg, type = 3, w)
                        ' An attention only gets a DONE reply and cancels nothing, unlike SQL
                        ' Server, because the previous request has already finished by the time it
                        ' is read.
                        Case 6
                            WriteDone(w, &H20, 0, 0)
                        ' Other packet types, such as transaction-manager requests, come back as
                        ' an error where SQL Server would carry them out.
                        Case Else
                            Throw New NotSupportedException("TDS packet type " & type & " is not supported")
                    End Select
                Catch ex As Exception
                    ' Result sets a failing request produced before its error are dropped here,
                    ' whereas SQL Server has already streamed them to the client.
                    buffer.SetLength(0)
                    WriteError(w, If(TypeOf ex Is PostgresException, CType(ex, PostgresException).MessageText, ex.Message))
                    WriteDone(w, 2, 0, 0)
                End Try
                w.Flush()
                Send(s, buffer.ToArray())
            Loop
        Catch ex As Exception
            Console.WriteLine("connection ended: " & ex.Message)
        Finally
            If pg IsNot Nothing Then pg.Dispose()
            client.Dispose()
        End Try
    End Sub

    Private Function ReadMessage(s As Stream, ByRef type As Integer) As Byte()
        Dim body As New MemoryStream
        Dim header(7) As Byte
        Do
            Dim got = 0
            Do While got < 8
                Dim n = s.Read(header, got, 8 - got)
                If n = 0 Then Return Nothing
                got += n
            Loop
            type = header(0)
            Dim data(header(2) * 256 + header(3) - 9) As Byte
            s.ReadExactly(data, 0, data.Length)
            body.Write(data, 0, data.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Sub Send(s As Stream, data As Byte())
        Dim pos = 0, id = 1, last = False
        Do
            Dim n = Math.Min(4096 - 8, data.Length - pos)
            last = pos + n >= data.Length
            s.Write(New Byte() {4, If(last, 1, 0), (n + 8) >> 8, (n + 8) And 255, 0, 0, id And 255, 0}, 0, 8)
            s.Write(data, pos, n)
            pos += n
            id += 1
        Loop Until last
    End Sub

    Private Sub WriteLoginAck(w As BinaryWriter, database As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + database.Length * 2))
        w.Write(CByte(1)) : WriteBVarChar(w, database) : w.Write(CByte(0))
        w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(New Byte() {7, 5, 9, 4, &HD0, 0, &H34, 0})
        Dim name = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) : w.Write(CUShort(10 + name.Length * 2))
        w.Write(New Byte() {1, &H74, 0, 0, 4}) : WriteBVarChar(w, name) : w.Write(New Byte() {15, 0, 7, &HD0})
        WriteDone(w, 0, 0, 0)
    End Sub

    Private Sub WriteBVarChar(w As BinaryWriter, text As String)
        w.Write(CByte(text.Length)) : w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub WriteDone(w As BinaryWriter, status As Integer, command As Integer, count As Long)
        w.Write(CByte(&HFD)) : w.Write(CUShort(status)) : w.Write(CUShort(command)) : w.Write(count)
    End Sub

    Private Sub WriteError(w As BinaryWriter, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Dim server = "standin"
        w.Write(CByte(&HAA)) : w.Write(CUShort(14 + message.Length * 2 + server.Length * 2))
        ' Number, state and severity are the same for every error, unlike SQL Server, so
        ' SqlException.Number cannot tell failures apart.
        w.Write(50000) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(message.Length)) : w.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(w, server) : w.Write(CByte(0)) : w.Write(1)
    End Sub

    ' A SQL batch is the statement text; an RPC is sp_executesql with the statement, the declaration and the values.
    Private Sub Run(pg As NpgsqlConnection, msg As Byte(), isRpc As Boolean, w As BinaryWriter)
        Dim r As New BinaryReader(New MemoryStream(msg))
        r.BaseStream.Position = r.ReadInt32()
        Using cmd As New NpgsqlCommand With {.Connection = pg}
            If Not isRpc Then
                cmd.CommandText = Encoding.Unicode.GetString(msg, CInt(r.BaseStream.Position), msg.Length - CInt(r.BaseStream.Position))
            Else
                Dim nameLength = r.ReadUInt16()
                ' Any procedure id is run as sp_executesql and named procedures are refused, while
                ' SQL Server runs whichever procedure is asked for.
                If nameLength <> &HFFFF Then Throw New NotSupportedException("only sp_executesql is supported")
                r.ReadUInt16() : r.ReadUInt16()
                Dim name As String = Nothing
                cmd.CommandText = CStr(ReadParameter(r, name))
                ReadParameter(r, name)
                Do While r.BaseStream.Position < msg.Length
                    Dim value = ReadParameter(r, name)
                    Dim p As New NpgsqlParameter(name, value)
                    If TypeOf value Is String OrElse value Is DBNull.Value Then p.NpgsqlDbType = NpgsqlDbType.Unknown
                    cmd.Parameters.Add(p)
                Loop
            End If
            Dim pending As Long() = Nothing
            Using rd = cmd.ExecuteReader()
                Do
                    If rd.FieldCount > 0 Then
                        If pending IsNot Nothing Then WriteDone(w, pending(0) Or 1, pending(1), pending(2))
                        pending = New Long() {&H10, &HC1, WriteResult(rd, w)}
                    End If
                Loop While rd.NextResult()
#Disable Warning BC40000
                ' Insert, delete and update counts follow all result sets rather than coming in
                ' statement order as SQL Server sends them. Statements that are neither queries
                ' nor these get no DONE of their own.
                For Each st In rd.Statements
#Enable Warning BC40000
                    Dim code = Array.IndexOf({StatementType.Insert, StatementType.Delete, StatementType.Update}, st.StatementType)
                    If code < 0 Then Continue For
                    If pending IsNot Nothing Then WriteDone(w, pending(0) Or 1, pending(1), pending(2))
                    pending = New Long() {&H10, &HC3 + code, CLng(st.RecordsAffected)}
                Next
            End Using
            If pending Is Nothing Then pending = New Long() {0, 0, 0}
            WriteDone(w, pending(0), pending(1), pending(2))
        End Using
    End Sub

    Private Function ReadParameter(r As BinaryReader, ByRef name As String) As Object
        name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
        r.ReadByte()
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F
                r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                If type = &H68 Then Return r.ReadByte() <> 0
                If type = &H6D Then Return If(n = 4, CDbl(r.ReadSingle()), r.ReadDouble())
                If type = &H6F AndAlso n = 4 Then Return Base1900.AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())
                If type = &H6F Then Return Base1900.AddDays(r.ReadInt32()).AddMilliseconds(Math.Floor(r.ReadUInt32() * 10 / 3.0 + 0.5))
                Select Case n
                    Case 1 : Return CInt(r.ReadByte())
                    Case 2 : Return CInt(r.ReadInt16())
                    Case 4 : Return r.ReadInt32()
                    Case Else : Return r.ReadInt64()
                End Select
            Case &HE7
                Dim max = r.ReadUInt16()
                r.ReadBytes(5)
                Dim data As New MemoryStream
                If max = &HFFFF Then
                    If r.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
                    Do
                        Dim chunk = r.ReadInt32()
                        If chunk = 0 Then Exit Do
                        data.Write(r.ReadBytes(chunk), 0, chunk)
                    Loop
                Else
                    Dim n = r.ReadUInt16()
                    If n = &HFFFF Then Return DBNull.Value
                    data.Write(r.ReadBytes(n), 0, n)
                End If
                Return Encoding.Unicode.GetString(data.ToArray())
            Case &H63
                r.ReadBytes(9)
                Dim n = r.ReadInt32()
                If n = -1 Then Return DBNull.Value
                Return Encoding.Unicode.GetString(r.ReadBytes(n))
            ' Parameter types not handled above, such as decimal or varchar, are refused, though
            ' SQL Server accepts them.
            Case Else
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported")
        End Select
    End Function

    ' Column kinds: I int, L bigint, F float, B bit, D datetime, S nvarchar(max); every column nullable.
    Private Function WriteResult(rd As NpgsqlDataReader, w As BinaryWriter) As Long
        Dim kinds(rd.FieldCount - 1) As Char
        w.Write(CByte(&H81)) : w.Write(CUShort(rd.FieldCount))
        For i = 0 To rd.FieldCount - 1
            Select Case Type.GetTypeCode(rd.GetFieldType(i))
                Case TypeCode.Int16, TypeCode.Int32 : kinds(i) = "I"c
                Case TypeCode.Int64 : kinds(i) = "L"c
                ' Decimal goes out as float and unlisted types go out as text, where SQL Server
                ' sends each column in its own type.
                Case TypeCode.Single, TypeCode.Double, TypeCode.Decimal : kinds(i) = "F"c
                Case TypeCode.Boolean : kinds(i) = "B"c
                Case TypeCode.DateTime : kinds(i) = "D"c
                Case Else : kinds(i) = "S"c
            End Select
            w.Write(0) : w.Write(CUShort(1))
            Select Case kinds(i)
                Case "I"c : w.Write(New Byte() {&H26, 4})
                Case "L"c : w.Write(New Byte() {&H26, 8})
                Case "F"c : w.Write(New Byte() {&H6D, 8})
                Case "B"c : w.Write(New Byte() {&H68, 1})
                Case "D"c : w.Write(New Byte() {&H6F, 8})
                Case "S"c : w.Write(New Byte() {&HE7, &HFF, &HFF, 9, 4, &HD0, 0, &H34})
            End Select
            WriteBVarChar(w, rd.GetName(i))
        Next
        Dim rows = 0L
        While rd.Read()
            w.Write(CByte(&HD1))
            For i = 0 To rd.FieldCount - 1
                Dim v = rd.GetValue(i)
                If v Is DBNull.Value Then
                    If kinds(i) = "S"c Then w.Write(ULong.MaxValue) Else w.Write(CByte(0))
                    Continue For
                End If
                Select Case kinds(i)
                    Case "I"c : w.Write(CByte(4)) : w.Write(Convert.ToInt32(v))
                    Case "L"c : w.Write(CByte(8)) : w.Write(Convert.ToInt64(v))
                    Case "F"c : w.Write(CByte(8)) : w.Write(Convert.ToDouble(v))
                    Case "B"c : w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
                    Case "D"c
                        Dim d = CDate(v)
                        If d.Kind = DateTimeKind.Utc Then d = d.ToLocalTime()
                        Dim days = (d.Date - Base1900).Days
                        Dim ticks = CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                        If ticks >= 25920000 Then days += 1 : ticks = 0
                        w.Write(CByte(8)) : w.Write(days) : w.Write(ticks)
                    Case Else
                        Dim bytes = Encoding.Unicode.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture))
                        w.Write(CULng(bytes.Length))
                        If bytes.Length > 0 Then w.Write(bytes.Length) : w.Write(bytes)
                        w.Write(0)
                End Select
            Next
            rows += 1
        End While
        Return rows
    End Function
End Module
