' A small SQL Server stand-in speaking TDS over loopback and storing its data in SQLite, for
' development and tests only (the real SQL Server cannot be had on these machines).
'   mono SqlServer.exe <port> <database-file>
' listens on 127.0.0.1:<port> (0 takes a free port; the first line printed names it) and keeps the
' data in the SQLite file, so it outlives a restart. This file holds the SQL side: statements go to
' SQLite as they come (SQLite reads the plain SQL the program sends, [brackets] included) with the
' parameters bound as parameters; result columns take their TDS type from the declared column type.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program
    Function Main(ByVal args As String()) As Integer
        Dim port As Integer
        If args.Length <> 2 OrElse Not Integer.TryParse(args(0), port) Then
            Console.Error.WriteLine("usage: mono SqlServer.exe <port> <database-file>")
            Return 2
        End If
        SqlWork.Open(args(1))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
        listener.Start()
        Console.WriteLine("SqlServer stand-in listening on 127.0.0.1," & CType(listener.LocalEndpoint, IPEndPoint).Port & " with database " & Path.GetFullPath(args(1)))
        Dim spid = 50
        Do
            Dim client = listener.AcceptTcpClient()
            spid += 1
            Dim session As New TdsSession(client, spid)
            Dim t As New Thread(AddressOf session.Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Function
End Module

Public Module SqlWork
    Private Db As SqliteConnection
    Private ReadOnly DbLock As New Object

    Public Sub Open(ByVal file As String)
        ' The e_sqlite3 provider finds libe_sqlite3.so beside the exe (copied there by the project).
        SQLitePCL.raw.SetProvider(New SQLitePCL.SQLite3Provider_e_sqlite3())
        Dim csb As New SqliteConnectionStringBuilder
        csb.DataSource = file
        Db = New SqliteConnection(csb.ToString())
        Db.Open()
    End Sub

    ''' <summary>Runs one batch (one or more statements) and writes its answer: for each result set
    ''' COLMETADATA, ROWs and a DONE with the row count, then a DONE with the rows changed, or an
    ''' ERROR token. With inProc (sp_executesql) the DONEs are DONEINPROC and end with DONEPROC.</summary>
    Public Sub Execute(ByVal sql As String, ByVal params As List(Of KeyValuePair(Of String, Object)), ByVal w As TdsWriter, ByVal inProc As Boolean)
        Dim doneToken = If(inProc, &HFF, &HFD)
        Dim pending As Long() = Nothing     ' status, curCmd, count of the DONE not yet written
        Dim failed = False
        SyncLock DbLock
            Try
                Using cmd = Db.CreateCommand()
                    cmd.CommandText = sql
                    BindParameters(cmd, sql, params)
                    Using r = cmd.ExecuteReader()
                        Do
                            If r.FieldCount > 0 Then
                                Dim cols As ColInfo() = Nothing
                                Dim rows = ReadResult(r, cols)
                                If pending IsNot Nothing Then w.Done(doneToken, CInt(pending(0)) Or 1, CInt(pending(1)), pending(2))
                                w.ColMetadata(cols)
                                For Each row In rows
                                    w.Row(cols, row)
                                Next
                                pending = New Long() {&H10, &HC1, rows.Count}
                            End If
                        Loop While r.NextResult()
                        ' SQL Server counts rows for INSERT, UPDATE and DELETE only (ExecuteNonQuery gives -1
                        ' for a CREATE TABLE); SQLite's count would repeat the last change there.
                        If r.RecordsAffected >= 0 AndAlso Regex.IsMatch(sql, "\b(INSERT|UPDATE|DELETE|REPLACE)\b", RegexOptions.IgnoreCase) Then
                            If pending IsNot Nothing Then w.Done(doneToken, CInt(pending(0)) Or 1, CInt(pending(1)), pending(2))
                            pending = New Long() {&H10, 0, r.RecordsAffected}
                        End If
                    End Using
                End Using
            Catch ex As Exception
                If pending IsNot Nothing Then w.Done(doneToken, CInt(pending(0)) Or 1, CInt(pending(1)), pending(2))
                w.ErrorToken(ex.Message, 50000)
                pending = New Long() {&H2, 0, 0}
                failed = True
            End Try
        End SyncLock
        If pending Is Nothing Then pending = New Long() {0, 0, 0}
        If inProc Then
            If Not failed Then w.Done(&HFF, CInt(pending(0)) Or 1, CInt(pending(1)), pending(2))
            w.B(&H79) : w.I32(If(failed, -6, 0))     ' RETURNSTATUS
            w.Done(&HFE, If(failed, 2, 0), 0, 0)
        Else
            w.Done(&HFD, CInt(pending(0)), CInt(pending(1)), pending(2))
        End If
    End Sub

    ''' <summary>Binds the parameters under the spelling the statement uses (SQL Server matches
    ''' parameter names without regard to case, SQLite does not).</summary>
    Private Sub BindParameters(ByVal cmd As SqliteCommand, ByVal sql As String, ByVal params As List(Of KeyValuePair(Of String, Object)))
        Dim used As New HashSet(Of String)
        For Each m As Match In Regex.Matches(sql, "@[\w@#$]+")
            If Not used.Add(m.Value) Then Continue For
            For Each p In params
                If String.Equals(p.Key, m.Value, StringComparison.OrdinalIgnoreCase) Then
                    cmd.Parameters.AddWithValue(m.Value, ToSqlite(p.Value))
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>Dates are stored as ISO text (so they sort and compare as text), booleans as 0/1.</summary>
    Private Function ToSqlite(ByVal v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        If TypeOf v Is DateTimeOffset Then Return CType(v, DateTimeOffset).ToString("yyyy-MM-dd HH:mm:ss.fffffff zzz", CultureInfo.InvariantCulture)
        If TypeOf v Is TimeSpan Then Return CType(v, TimeSpan).ToString("c", CultureInfo.InvariantCulture)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        Return v
    End Function

    ''' <summary>Reads all rows of the current result set, chooses the column types, and converts the
    ''' values to them (a value that does not convert is an error, as in SQL Server).</summary>
    Private Function ReadResult(ByVal r As SqliteDataReader, ByRef cols As ColInfo()) As List(Of Object())
        Dim n = r.FieldCount
        cols = New ColInfo(n - 1) {}
        Dim decl = DeclaredTypes(r)
        Dim rows As New List(Of Object())
        While r.Read()
            Dim vals(n - 1) As Object
            r.GetValues(vals)
            rows.Add(vals)
        End While
        For i = 0 To n - 1
            Dim c As New ColInfo With {.Name = r.GetName(i)}
            If decl(i) <> "" Then
                SetKindFromDeclaration(c, decl(i))
            Else
                ' An expression: the type of its first non-NULL value.
                c.Kind = ColKind.Str
                c.MaxLen = 4000
                For Each row In rows
                    If TypeOf row(i) Is Long Then c.Kind = ColKind.Int64
                    If TypeOf row(i) Is Double Then c.Kind = ColKind.Dbl
                    If TypeOf row(i) Is Byte() Then c.Kind = ColKind.Bin : c.MaxLen = 8000
                    If Not TypeOf row(i) Is DBNull Then Exit For
                Next
            End If
            Dim longest = 0
            For Each row In rows
                row(i) = ConvertOut(row(i), c)
                If TypeOf row(i) Is String Then longest = Math.Max(longest, CStr(row(i)).Length)
                If TypeOf row(i) Is Byte() Then longest = Math.Max(longest, CType(row(i), Byte()).Length)
            Next
            If longest > c.MaxLen Then c.MaxLen = -1
            cols(i) = c
        Next
        Return rows
    End Function

    ''' <summary>The declared type of each column ("DECIMAL(18,4)"), from the table it comes from;
    ''' "" for an expression.</summary>
    Private Function DeclaredTypes(ByVal r As SqliteDataReader) As String()
        Dim result(r.FieldCount - 1) As String
        For i = 0 To result.Length - 1
            result(i) = ""
        Next
        Try
            Dim schema = r.GetSchemaTable()
            For i = 0 To result.Length - 1
                Dim table = schema.Rows(i)("BaseTableName")
                Dim column = schema.Rows(i)("BaseColumnName")
                If TypeOf table Is String AndAlso TypeOf column Is String AndAlso CStr(table) <> "" Then
                    Using info = Db.CreateCommand()
                        info.CommandText = "SELECT type FROM pragma_table_info(@t) WHERE name = @c COLLATE NOCASE"
                        info.Parameters.AddWithValue("@t", table)
                        info.Parameters.AddWithValue("@c", column)
                        result(i) = If(TryCast(info.ExecuteScalar(), String), "")
                    End Using
                End If
            Next
        Catch ex As Exception
            ' No schema (PRAGMA and the like): the values decide.
        End Try
        Return result
    End Function

    Private Sub SetKindFromDeclaration(ByVal c As ColInfo, ByVal decl As String)
        Dim m = Regex.Match(decl.ToUpperInvariant(), "^\s*([A-Z0-9_ ]*?)\s*(?:\(\s*(\w+)\s*(?:,\s*(\d+)\s*)?\))?\s*$")
        Dim name = m.Groups(1).Value
        Dim arg1 = m.Groups(2).Value
        Dim arg2 = m.Groups(3).Value
        c.MaxLen = 4000
        Select Case name
            Case "BIGINT", "INTEGER", "INT8", "UNSIGNED BIG INT" : c.Kind = ColKind.Int64
            Case "INT", "INT4", "SMALLINT", "TINYINT", "MEDIUMINT", "INT2" : c.Kind = ColKind.Int32
            Case "BIT", "BOOLEAN", "BOOL" : c.Kind = ColKind.Bool
            Case "FLOAT", "REAL", "DOUBLE", "DOUBLE PRECISION" : c.Kind = ColKind.Dbl
            Case "DECIMAL", "NUMERIC", "DEC"
                c.Kind = ColKind.Dec
                c.Precision = If(IsNumeric(arg1), Math.Min(38, CInt(arg1)), 18)
                c.Scale = If(IsNumeric(arg2), Math.Min(c.Precision, CInt(arg2)), 0)
            Case "MONEY", "SMALLMONEY" : c.Kind = ColKind.Dec : c.Precision = 19 : c.Scale = 4
            Case "DATETIME", "SMALLDATETIME" : c.Kind = ColKind.DateTime
            Case "DATETIME2", "TIMESTAMP" : c.Kind = ColKind.DateTime2
            Case "DATE" : c.Kind = ColKind.DateOnly
            Case "BLOB", "VARBINARY", "BINARY", "IMAGE"
                c.Kind = ColKind.Bin
                c.MaxLen = If(IsNumeric(arg1), Math.Min(8000, CInt(arg1)), 8000)
            Case Else
                c.Kind = ColKind.Str
                If IsNumeric(arg1) Then c.MaxLen = Math.Min(4000, CInt(arg1))
        End Select
    End Sub

    ''' <summary>A SQLite value (Long, Double, String, Byte() or DBNull) as the column's .NET type.</summary>
    Private Function ConvertOut(ByVal v As Object, ByVal c As ColInfo) As Object
        If TypeOf v Is DBNull Then Return v
        Dim inv = CultureInfo.InvariantCulture
        Dim s = TryCast(v, String)
        Select Case c.Kind
            Case ColKind.Int64, ColKind.Int32
                Dim l As Long
                If s Is Nothing Then
                    l = Convert.ToInt64(v)
                ElseIf Not Long.TryParse(s.Trim(), NumberStyles.Integer, inv, l) Then
                    Throw New FormatException("Conversion failed when converting the nvarchar value '" & s & "' to data type " & If(c.Kind = ColKind.Int64, "bigint", "int") & ".")
                End If
                If c.Kind = ColKind.Int32 Then Return CInt(l)
                Return l
            Case ColKind.Bool
                If s Is Nothing Then Return Convert.ToDouble(v) <> 0
                Select Case s.Trim().ToUpperInvariant()
                    Case "TRUE", "1" : Return True
                    Case "FALSE", "0" : Return False
                End Select
                Throw New FormatException("Conversion failed when converting the nvarchar value '" & s & "' to data type bit.")
            Case ColKind.Dbl
                If s Is Nothing Then Return Convert.ToDouble(v)
                Dim x As Double
                If Double.TryParse(s.Trim(), NumberStyles.Float, inv, x) Then Return x
                Throw New FormatException("Error converting data type nvarchar to float: '" & s & "'.")
            Case ColKind.Dec
                If TypeOf v Is Long Then Return CDec(v)
                ' SQLite keeps decimals as REAL: its shortest round-trip text gives back the decimal
                ' that was stored (up to about 15 significant digits).
                If s Is Nothing Then s = Convert.ToDouble(v).ToString("R", inv)
                Dim d As Decimal
                If Decimal.TryParse(s.Trim(), NumberStyles.Float, inv, d) Then Return d
                Throw New FormatException("Error converting data type nvarchar to numeric: '" & s & "'.")
            Case ColKind.DateTime, ColKind.DateTime2, ColKind.DateOnly
                Dim dt As DateTime
                If s Is Nothing Then
                    dt = New DateTime(1900, 1, 1).AddDays(Convert.ToDouble(v))
                ElseIf Not ParseDate(s.Trim(), dt) Then
                    Throw New FormatException("Conversion failed when converting date and/or time from character string '" & s & "'.")
                End If
                Return If(c.Kind = ColKind.DateOnly, dt.Date, dt)
            Case ColKind.Bin
                If s IsNot Nothing Then Return Text.Encoding.UTF8.GetBytes(s)
                Return v
            Case Else
                If TypeOf v Is Byte() Then Return Text.Encoding.UTF8.GetString(CType(v, Byte()))
                Return Convert.ToString(v, inv)
        End Select
    End Function

    ''' <summary>Dates stored by the stand-in are ISO text; text that came as a string value is read
    ''' in ISO, the current culture (unless invariant), German (the program's), or invariant.</summary>
    Private Function ParseDate(ByVal s As String, ByRef dt As DateTime) As Boolean
        Dim iso = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd", "yyyyMMdd", "yyyyMMdd HH:mm:ss.FFFFFFF"}
        If DateTime.TryParseExact(s, iso, CultureInfo.InvariantCulture, DateTimeStyles.None, dt) Then Return True
        Dim cultures As New List(Of CultureInfo)
        If CultureInfo.CurrentCulture.Name <> "" Then cultures.Add(CultureInfo.CurrentCulture)
        cultures.Add(New CultureInfo("de-DE"))
        cultures.Add(CultureInfo.InvariantCulture)
        For Each culture In cultures
            If DateTime.TryParse(s, culture, DateTimeStyles.None, dt) Then Return True
        Next
        Return False
    End Function
End Module
