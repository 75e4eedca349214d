' A small SQL Server stand-in speaking TDS over loopback and storing its data in SQLite, for
' development and tests only. This file holds the TDS side (MS-TDS, version 7.4 as Mono's managed
' System.Data.SqlClient speaks it): packets, the login, SQL batches, sp_executesql calls, and the
' tokens of the answers (LOGINACK, ENVCHANGE, COLMETADATA, ROW, DONE, ERROR). No encryption and
' no authentication: any user and password are accepted.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>The type a result column is sent with.</summary>
Public Enum ColKind
    Int64
    Int32
    Bool
    Dbl
    Dec
    DateTime
    DateTime2
    DateOnly
    Str
    Bin
End Enum

Public Class ColInfo
    Public Name As String
    Public Kind As ColKind
    Public Precision As Integer = 18
    Public Scale As Integer
    ''' <summary>Characters (Str) or bytes (Bin); -1 sends the column as MAX (PLP).</summary>
    Public MaxLen As Integer
End Class

''' <summary>Builds the token stream of one answer.</summary>
Public Class TdsWriter
    Public ReadOnly Buf As New MemoryStream

    Public Sub B(ByVal v As Integer)
        Buf.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub Bytes(ByVal a As Byte())
        Buf.Write(a, 0, a.Length)
    End Sub
    Public Sub U16(ByVal v As Integer)
        Bytes(BitConverter.GetBytes(CUShort(v And &HFFFF)))
    End Sub
    Public Sub I32(ByVal v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub I64(ByVal v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    ''' <summary>B_VARCHAR: a byte with the character count, then UTF-16.</summary>
    Public Sub BVarChar(ByVal s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        B(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    ''' <summary>US_VARCHAR: a USHORT with the character count, then UTF-16.</summary>
    Public Sub UsVarChar(ByVal s As String)
        U16(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    ''' <summary>A token whose body starts with a USHORT length.</summary>
    Public Sub LengthToken(ByVal token As Integer, ByVal body As TdsWriter)
        B(token)
        U16(CInt(body.Buf.Length))
        Bytes(body.Buf.ToArray())
    End Sub

    Public Sub EnvChange(ByVal type As Integer, ByVal newValue As String, ByVal oldValue As String)
        Dim t As New TdsWriter
        t.B(type)
        t.BVarChar(newValue)
        t.BVarChar(oldValue)
        LengthToken(&HE3, t)
    End Sub

    Public Sub ErrorToken(ByVal message As String, ByVal number As Integer)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Dim t As New TdsWriter
        t.I32(number)
        t.B(1)      ' state
        t.B(16)     ' class: an error the user can correct, gives SqlException
        t.UsVarChar(message)
        ' The server name in every error is this fixed text, and the line number below is always
        ' 1. Real SQL Server reports its own instance name and the line of the failing statement.
        t.BVarChar("SqlServer stand-in")
        t.BVarChar("")
        t.I32(1)    ' line number
        LengthToken(&HAA, t)
    End Sub

    ''' <summary>DONE (FD), DONEPROC (FE) or DONEINPROC (FF) with TDS 7.2's 64-bit row count.</summary>
    Public Sub Done(ByVal token As Integer, ByVal status As Integer, ByVal curCmd As Integer, ByVal count As Long)
        B(token)
        U16(status)
        U16(curCmd)
        I64(count)
    End Sub

    Public Sub ColMetadata(ByVal cols As ColInfo())
        B(&H81)
        U16(cols.Length)
        For Each c In cols
            I32(0)          ' user type
            ' Every result column is announced as nullable, whatever its data. Real SQL Server
            ' sets this flag from the column's definition.
            U16(&H1)        ' flags: nullable
            Select Case c.Kind
                Case ColKind.Int64 : B(&H26) : B(8)
                Case ColKind.Int32 : B(&H26) : B(4)
                Case ColKind.Bool : B(&H68) : B(1)
                Case ColKind.Dbl : B(&H6D) : B(8)
                Case ColKind.Dec : B(&H6A) : B(17) : B(c.Precision) : B(c.Scale)
                Case ColKind.DateTime : B(&H6F) : B(8)
                ' DATETIME2 is always announced with scale 7, so Row sends 5 time bytes and 3 date
                ' bytes. Real SQL Server sends the column's declared scale, from 0 to 7, with a
                ' matching time length.
                Case ColKind.DateTime2 : B(&H2A) : B(7)
                Case ColKind.DateOnly : B(&H28)
                Case ColKind.Str
                    B(&HE7)
                    U16(If(c.MaxLen < 0, &HFFFF, c.MaxLen * 2))
                    Bytes(Collation)
                Case ColKind.Bin
                    B(&HA5)
                    U16(If(c.MaxLen < 0, &HFFFF, c.MaxLen))
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    ''' <summary>A ROW token; values are already of the column's .NET type, or DBNull.</summary>
    Public Sub Row(ByVal cols As ColInfo(), ByVal values As Object())
        B(&HD1)
        For i = 0 To cols.Length - 1
            Dim c = cols(i)
            Dim v = values(i)
            Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
            Select Case c.Kind
                Case ColKind.Int64 : If isNull Then B(0) Else B(8) : I64(CLng(v))
                Case ColKind.Int32 : If isNull Then B(0) Else B(4) : I32(CInt(v))
                Case ColKind.Bool : If isNull Then B(0) Else B(1) : B(If(CBool(v), 1, 0))
                Case ColKind.Dbl : If isNull Then B(0) Else B(8) : Bytes(BitConverter.GetBytes(CDbl(v)))
                Case ColKind.Dec
                    If isNull Then
                        B(0)
                    Else
                        Dim d = Decimal.Round(CDec(v), c.Scale, MidpointRounding.AwayFromZero)
                        Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, c.Scale))))
                        B(17)
                        B(If(d < 0, 0, 1))
                        I32(bits(0)) : I32(bits(1)) : I32(bits(2)) : I32(0)
                    End If
                Case ColKind.DateTime
                    If isNull Then
                        B(0)
                    Else
                        Dim dt = CDate(v)
                        Dim days = CInt((dt.Date - New DateTime(1900, 1, 1)).TotalDays)
                        Dim t300 = CLng(Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                        If t300 >= 25920000L Then days += 1 : t300 -= 25920000L
                        B(8) : I32(days) : I32(CInt(t300))
                    End If
                Case ColKind.DateTime2
                    If isNull Then
                        B(0)
                    Else
                        Dim dt = CDate(v)
                        B(8)
                        Buf.Write(BitConverter.GetBytes(dt.TimeOfDay.Ticks), 0, 5)
                        Buf.Write(BitConverter.GetBytes(CInt((dt.Date - DateTime.MinValue).TotalDays)), 0, 3)
                    End If
                Case ColKind.DateOnly
                    If isNull Then
                        B(0)
                    Else
                        B(3)
                        Buf.Write(BitConverter.GetBytes(CInt((CDate(v).Date - DateTime.MinValue).TotalDays)), 0, 3)
                    End If
                Case ColKind.Str, ColKind.Bin
                    Dim data As Byte() = Nothing
                    If Not isNull Then data = If(c.Kind = ColKind.Str, Encoding.Unicode.GetBytes(CStr(v)), CType(v, Byte()))
                    If c.MaxLen >= 0 Then
                        If isNull Then U16(&HFFFF) Else U16(data.Length) : Bytes(data)
                    ElseIf isNull Then
                        I64(-1L)    ' PLP NULL
                    Else
                        I64(data.Length)
                        If data.Length > 0 Then I32(data.Length) : Bytes(data)
                        I32(0)      ' PLP terminator
                    End If
            End Select
        Next
    End Sub

    ''' <summary>SQL_Latin1_General_CP1_CI_AS (code page 1252).</summary>
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
End Class

''' <summary>Reads the fields of a client message.</summary>
Public Class TdsReader
    Public ReadOnly Data As Byte()
    Public Pos As Integer

    Public Sub New(ByVal d As Byte(), ByVal start As Integer)
        Data = d
        Pos = start
    End Sub
    Public Function B() As Integer
        Pos += 1
        Return Data(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function
    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(Data, Pos - 4)
    End Function
    Public Function Take(ByVal n As Integer) As Byte()
        Dim a(n - 1) As Byte
        Array.Copy(Data, Pos, a, 0, n)
        Pos += n
        Return a
    End Function
    Public Function Unicode(ByVal chars As Integer) As String
        Pos += chars * 2
        Return Encoding.Unicode.GetString(Data, Pos - chars * 2, chars * 2)
    End Function
    ''' <summary>Little-endian unsigned integer of n bytes (n up to 8).</summary>
    Public Function UInt(ByVal n As Integer) As Long
        Dim v As Long = 0
        For i = n - 1 To 0 Step -1
            v = (v << 8) Or Data(Pos + i)
        Next
        Pos += n
        Return v
    End Function

    ''' <summary>One TYPE_INFO and its value, as .NET value (Long, Double, Decimal, Date, String,
    ''' Byte(), TimeSpan, DateTimeOffset) or DBNull.</summary>
    Public Function TypedValue() As Object
        Dim t = B()
        Select Case t
            Case &H1F : Return DBNull.Value                       ' NULLTYPE
            Case &H30 : Return Fixed(&H26, 1)                     ' TINYINT
            Case &H32 : Return Fixed(&H68, 1)                     ' BIT
            Case &H34 : Return Fixed(&H26, 2)                     ' SMALLINT
            Case &H38 : Return Fixed(&H26, 4)                     ' INT
            Case &H7F : Return Fixed(&H26, 8)                     ' BIGINT
            Case &H3B : Return Fixed(&H6D, 4)                     ' REAL
            Case &H3E : Return Fixed(&H6D, 8)                     ' FLOAT
            Case &H3A : Return Fixed(&H6F, 4)                     ' SMALLDATETIME
            Case &H3D : Return Fixed(&H6F, 8)                     ' DATETIME
            Case &H7A : Return Fixed(&H6E, 4)                     ' SMALLMONEY
            Case &H3C : Return Fixed(&H6E, 8)                     ' MONEY
            Case &H24, &H26, &H68, &H6D, &H6E, &H6F               ' GUID, INTN, BITN, FLTN, MONEYN, DATETIMN
                B()
                Dim len = B()
                If len = 0 Then Return DBNull.Value
                Return Fixed(t, len)
            Case &H6A, &H6C                                       ' DECIMALN, NUMERICN
                B()
                B()
                Dim scale = B()
                Dim len = B()
                If len = 0 Then Return DBNull.Value
                Dim positive = B() = 1
                Dim mag = Take(len - 1)
                Dim w(3) As Integer
                For i = 0 To mag.Length \ 4 - 1
                    w(i) = BitConverter.ToInt32(mag, i * 4)
                Next
                ' Only magnitudes that fit in 96 bits are accepted, because a .NET Decimal holds
                ' no more. Real SQL Server accepts DECIMAL and NUMERIC values of up to 38 digits,
                ' using all 16 bytes.
                If w(3) <> 0 Then Throw New OverflowException("Decimal value too large.")
                Return New Decimal(w(0), w(1), w(2), Not positive, CByte(scale))
            Case &H28                                             ' DATEN
                If B() = 0 Then Return DBNull.Value
                Return DateTime.MinValue.AddDays(UInt(3))
            Case &H29, &H2A, &H2B                                 ' TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim scale = B()
                Dim len = B()
                If len = 0 Then Return DBNull.Value
                Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim time = TimeSpan.FromTicks(UInt(tlen) * CLng(Math.Pow(10, 7 - scale)))
                If t = &H29 Then Return time
                Dim dt = DateTime.MinValue.AddDays(UInt(3)).Add(time)
                If t = &H2A Then Return dt
                Dim offset = CShort(UInt(2) And &HFFFF)
                Return New DateTimeOffset(dt.AddMinutes(offset).Ticks, TimeSpan.FromMinutes(offset))
            Case &HA5, &HA7, &HAD, &HAF, &HE7, &HEF               ' (N)VARCHAR, (N)CHAR, VARBINARY, BINARY
                Dim maxLen = U16()
                Dim isChar = t <> &HA5 AndAlso t <> &HAD
                If isChar Then Take(5)
                Dim raw As Byte()
                If maxLen = &HFFFF Then
                    raw = Plp()
                Else
                    Dim len = U16()
                    raw = If(len = &HFFFF, Nothing, Take(len))
                End If
                If raw Is Nothing Then Return DBNull.Value
                If Not isChar Then Return raw
                If t = &HE7 OrElse t = &HEF Then Return Encoding.Unicode.GetString(raw)
                Return AnsiEncoding().GetString(raw)
            Case &H22, &H23, &H63                                 ' IMAGE, TEXT, NTEXT
                I32()
                If t <> &H22 Then Take(5)
                Dim len = I32()
                If len = -1 Then Return DBNull.Value
                Dim raw = Take(len)
                If t = &H22 Then Return raw
                Return If(t = &H63, Encoding.Unicode.GetString(raw), AnsiEncoding().GetString(raw))
            ' Other parameter types, such as XML, SQL_VARIANT, UDT or table-valued parameters,
            ' make the whole RPC answer with an error here. Real SQL Server accepts them.
            Case Else
                Throw New NotSupportedException("TDS type 0x" & t.ToString("X2") & " is not supported by the stand-in.")
        End Select
    End Function

    ''' <summary>A value of the fixed-size type t (given as its nullable variant) of len bytes.</summary>
    Private Function Fixed(ByVal t As Integer, ByVal len As Integer) As Object
        Select Case t
            Case &H26
                Dim raw = Take(len)
                Select Case len
                    Case 1 : Return CLng(raw(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(raw, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(raw, 0))
                    Case Else : Return BitConverter.ToInt64(raw, 0)
                End Select
            Case &H68 : Return CLng(If(B() <> 0, 1, 0))
            Case &H6D
                Dim raw = Take(len)
                Return If(len = 4, CDbl(BitConverter.ToSingle(raw, 0)), BitConverter.ToDouble(raw, 0))
            Case &H6E
                If len = 4 Then Return CDec(I32()) / 10000D
                Dim hi = CLng(I32())
                Dim lo = CLng(I32()) And &HFFFFFFFFL
                Return CDec((hi << 32) Or lo) / 10000D
            Case &H6F
                If len = 4 Then
                    Dim d = U16()
                    Return New DateTime(1900, 1, 1).AddDays(d).AddMinutes(U16())
                End If
                Dim days = I32()
                Dim t300 = CLng(I32()) And &HFFFFFFFFL
                Return New DateTime(1900, 1, 1).AddDays(days).AddTicks(CLng(Math.Round(t300 * TimeSpan.TicksPerSecond / 300.0 / 10000.0)) * 10000L)
            Case &H24 : Return New Guid(Take(16)).ToString()
        End Select
        Throw New NotSupportedException("TDS type 0x" & t.ToString("X2"))
    End Function

    ''' <summary>A PLP value (MAX types): total length, then chunks up to a zero-length one.</summary>
    Private Function Plp() As Byte()
        Dim total = BitConverter.ToInt64(Data, Pos)
        Pos += 8
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim chunk = I32()
            If chunk = 0 Then Exit Do
            ms.Write(Data, Pos, chunk)
            Pos += chunk
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function AnsiEncoding() As Encoding
        Try
            Return Encoding.GetEncoding(1252)
        Catch ex As Exception
            Return Encoding.GetEncoding(28591)
        End Try
    End Function
End Class

''' <summary>One client connection: reads its messages and answers them.</summary>
Public Class TdsSession
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private ReadOnly Spid As Integer
    Private PacketSize As Integer = 4096

    Public Sub New(ByVal c As TcpClient, ByVal id As Integer)
        Client = c
        Net = c.GetStream()
        Spid = id
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer
                Dim data = ReadMessage(type)
                If data Is Nothing Then Exit Do
                Dim w As New TdsWriter
                Select Case type
                    Case &H12 : Send(PreLoginAnswer(), &H4) : Continue Do
                    Case &H10 : Login(data, w)
                    Case &H1 : Batch(data, w)
                    Case &H3 : Rpc(data, w)
                    Case &H6 : w.Done(&HFD, &H20, 0, 0)    ' attention: DONE_ATTN
                    Case Else
                        ' Other request types, such as bulk load (0x07) and transaction manager
                        ' requests (0x0E), only get error 50000 here. Real SQL Server carries them
                        ' out.
                        w.ErrorToken("Request type 0x" & type.ToString("X2") & " is not supported by the SqlServer stand-in.", 50000)
                        w.Done(&HFD, &H2, 0, 0)
                End Select
                Send(w.Buf.ToArray(), &H4)
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("session " & Spid & ": " & ex.ToString())
        Finally
            Client.Close()
        End Try
    End Sub

    ''' <summary>Reads packets up to the one marked end-of-message; Nothing when the client closed.</summary>
    Private Function ReadMessage(ByRef type As Integer) As Byte()
        Dim ms As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadFully(header, 8) Then Return Nothing
            type = header(0)
            Dim len = (CInt(header(2)) << 8) Or header(3)
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not ReadFully(body, len - 8) Then Return Nothing
            ms.Write(body, 0, len - 8)
            If (header(1) And 1) = 1 Then Return ms.ToArray()
        Loop
    End Function

    Private Function ReadFully(ByVal buf As Byte(), ByVal n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim r = Net.Read(buf, got, n - got)
            If r <= 0 Then Return False
            got += r
        End While
        Return True
    End Function

    ''' <summary>Sends data as one message, in packets of the negotiated size.</summary>
    Private Sub Send(ByVal data As Byte(), ByVal type As Integer)
        Dim chunk = PacketSize - 8
        Dim pos = 0
        Dim packetId = 1
        Do
            Dim n = Math.Min(chunk, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = CByte(type)
            p(1) = CByte(If(last, 1, 0))
            p(2) = CByte((n + 8) >> 8)
            p(3) = CByte((n + 8) And &HFF)
            p(4) = CByte(Spid >> 8)
            p(5) = CByte(Spid And &HFF)
            p(6) = CByte(packetId And &HFF)
            Array.Copy(data, pos, p, 8, n)
            Net.Write(p, 0, p.Length)
            pos += n
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    ''' <summary>PRELOGIN answer: version 11.0.2100, encryption not supported, no MARS.</summary>
    Private Function PreLoginAnswer() As Byte()
        Dim opts = New Byte()() {New Byte() {11, 0, 8, &H34, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim w As New TdsWriter
        Dim offset = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            w.B(i)
            w.B(offset >> 8) : w.B(offset)
            w.B(opts(i).Length >> 8) : w.B(opts(i).Length)
            offset += opts(i).Length
        Next
        w.B(&HFF)
        For Each o In opts
            w.Bytes(o)
        Next
        Return w.Buf.ToArray()
    End Function

    Private Sub Login(ByVal data As Byte(), ByVal w As TdsWriter)
        Dim r As New TdsReader(data, 0)
        Dim requested = BitConverter.ToInt32(data, 8)
        r.Pos = 68
        Dim dbOffset = r.U16()
        Dim dbChars = r.U16()
        Dim database = If(dbChars > 0, Encoding.Unicode.GetString(data, dbOffset, dbChars * 2), "master")
        Dim newSize = Math.Max(512, Math.Min(32767, If(requested > 0, requested, 4096)))

        ' Any database name is accepted and reported back as the new database. Real SQL Server
        ' refuses a login to a database that does not exist.
        w.EnvChange(1, database, "master")
        Dim t As New TdsWriter
        t.B(7)
        t.B(5) : t.Bytes(TdsWriter.Collation)
        t.B(0)
        w.LengthToken(&HE3, t)
        w.EnvChange(2, "us_english", "")
        w.EnvChange(4, newSize.ToString(), PacketSize.ToString())
        Dim ack As New TdsWriter
        ack.B(1)                                  ' interface: SQL
        ack.Bytes(New Byte() {&H74, 0, 0, &H4})   ' TDS 7.4
        ack.BVarChar("Microsoft SQL Server")
        ack.Bytes(New Byte() {11, 0, 8, &H34})
        w.LengthToken(&HAD, ack)
        w.Done(&HFD, 0, 0, 0)
        PacketSize = newSize
    End Sub

    ''' <summary>SQL batch: ALL_HEADERS, then the statement text.</summary>
    Private Sub Batch(ByVal data As Byte(), ByVal w As TdsWriter)
        Dim skip = BitConverter.ToInt32(data, 0)
        Dim sql = Encoding.Unicode.GetString(data, skip, data.Length - skip)
        SqlWork.Execute(sql, New List(Of KeyValuePair(Of String, Object)), w, False)
    End Sub

    ''' <summary>RPC: only sp_executesql (statement, declarations, then the named parameters).</summary>
    Private Sub Rpc(ByVal data As Byte(), ByVal w As TdsWriter)
        Dim r As New TdsReader(data, BitConverter.ToInt32(data, 0))
        Dim nameLen = r.U16()
        Dim proc As String
        If nameLen = &HFFFF Then
            ' Procedure ids other than 10 (sp_executesql), such as sp_prepare, sp_execute or
            ' sp_prepexec, end in error 2812 below. Real SQL Server runs them.
            proc = If(r.U16() = 10, "sp_executesql", "procedure id " & BitConverter.ToUInt16(data, r.Pos - 2))
        Else
            proc = r.Unicode(nameLen)
        End If
        r.U16()     ' option flags
        Dim args As New List(Of KeyValuePair(Of String, Object))
        Try
            While r.Pos < data.Length
                Dim name = r.Unicode(r.B())
                r.B()   ' status flags
                args.Add(New KeyValuePair(Of String, Object)(name, r.TypedValue()))
            End While
        Catch ex As Exception
            w.ErrorToken(ex.Message, 50000)
            w.Done(&HFE, &H2, 0, 0)
            Return
        End Try
        If Not String.Equals(proc, "sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse args.Count = 0 Then
            w.ErrorToken("Could not find stored procedure '" & proc & "' (the SqlServer stand-in runs sp_executesql only).", 2812)
            w.Done(&HFE, &H2, 0, 0)
            Return
        End If
        ' The second argument, the parameter declarations, is dropped unread, and each parameter
        ' keeps the type it arrived with. Real sp_executesql parses the declarations and converts
        ' the parameters to the declared types.
        SqlWork.Execute(CStr(args(0).Value), args.Skip(Math.Min(2, args.Count)).ToList(), w, True)
    End Sub
End Class
