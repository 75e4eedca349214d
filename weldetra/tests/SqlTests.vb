' SQL mode: the SQL jobs of weldetra against the SQL Server stand-in (stubs/SqlServer),
' which each test starts on a free loopback port with the schema of weldetra/sql/create-tables.sql
' and the connection file the program reads (Form1.gbConnectionFileName).
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices

Public Class SqlTests

    <Fact>
    Public Sub TransferWritesArticlesAndLogOnceAndNeedsTheConnectionFile()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("transfer.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 7.5D}, {"A300", "Scheibe", 0D})
                    Dim history As New Class_History(f.TextBoxUser.Text, New Date(2024, 3, 1, 10, 30, 0))
                    history.UpdateHistorie("zugang", 2, "A200", "Mutter", "2", "7.5", "Lieferung")
                    Dim seen = App.Dialogs.Messages.Count
                    IO.File.Delete(Form1.gbConnectionFileName)
                    App.Dialogs.Answer(DialogResult.OK)
                    f.ButtonItem24.PerformClick()
                    Assert.Equal(Form1.OpenModeXmlFile, Form1.OpenMode)

                    Using server As New SqlStandIn
                        ' Both question boxes are answered, then the closing of the main window that
                        ' the program asks for (a restart in SQL mode) is refused by the test.
                        App.Dialogs.Answer(DialogResult.OK).Answer(DialogResult.Yes).Answer(DialogResult.OK)
                        SqlStandIn.KeepMainOpen(Sub() f.ButtonItem24.PerformClick())
                        Assert.Equal(Form1.OpenModeSQL, Form1.OpenMode)
                        Assert.Equal({"A100|Schraube|5", "A200|Mutter|7.5", "A300|Scheibe|0"},
                                     server.Rows("SELECT ArtNr, ArtText, StockQty FROM ARTLIST100 ORDER BY Idx"))
                        Dim log = server.Rows("SELECT Datum, AppUser, Idx, Artikel, Aktion, Vorgang FROM LOGLIST100")
                        Assert.Equal(Form1.DT_LogFile.Rows.Count, log.Count)
                        Assert.Contains(String.Join("|", {"2024-03-01 10:30:00", f.TextBoxUser.Text, "2", "A200", Form1.Kennzeichen_Zugang & "2 (7.5)", "Lieferung"}), log)

                        ' Opened as an XML file again: the table with rows refuses a second transfer.
                        Form1.OpenMode = Form1.OpenModeXmlFile
                        App.Dialogs.Answer(DialogResult.OK).Answer(DialogResult.Yes).Answer(DialogResult.OK).Answer(DialogResult.OK)
                        SqlStandIn.KeepMainOpen(Sub() f.ButtonItem24.PerformClick())
                        Assert.Equal(3, server.Rows("SELECT Idx FROM ARTLIST100").Count)
                        Assert.Equal(log.Count, server.Rows("SELECT Idx FROM LOGLIST100").Count)
                    End Using
                    Assert.Equal({"#1610100901 ERROR. SQL INI Datei nicht vorhanden!" & vbNewLine & vbNewLine & Form1.gbConnectionFileName,
                                  "Artikel- und Logdateien nach SQL übertragen?", "Sind Sie sicher?", "Transfer vollzogen! Bitte Anwendung neu mit SQL Anmeldung starten!",
                                  "Artikel- und Logdateien nach SQL übertragen?", "Sind Sie sicher?",
                                  "#1610100947 ERROR. SQL Tabelle enthält bereits Daten! Vorgang wird abbgebrochen." & vbNewLine & vbNewLine & Form1.SQLTable_Data, "User Aborting!"},
                                 App.Dialogs.Messages.Skip(seen).Select(Function(m) m.Split({vbNewLine & vbNewLine & "Achung"}, StringSplitOptions.None)(0)))
                End Sub)
    End Sub

End Class

''' <summary>
''' The SQL Server stand-in on a free loopback port with a fresh database holding the schema, and the
''' connection file pointing at it. Dispose stops it, removes the file and puts back the SQL state of
''' Form1 (open mode, connection string, data folder, abort flag) as it was.
''' </summary>
Friend Class SqlStandIn
    Implements IDisposable

    Private ReadOnly server As Process
    Friend ReadOnly ConnectionString As String
    Private ReadOnly oldMode As Integer = Form1.OpenMode
    Private ReadOnly oldConnection As String = Form1.SQLConnectionstringNeu
    Private ReadOnly oldDataPfad As String = Form1.DataPfad

    Friend Sub New(<CallerFilePath> Optional source As String = "")
        ' CodeBase names the built file (the test runner may run a shadow copy).
        Dim here = New DirectoryInfo(Path.GetDirectoryName(New Uri(GetType(SqlStandIn).Assembly.CodeBase).LocalPath))
        ' The solution's own output (stubs/SqlServer/bin/Debug/net48, as tests/bin/Debug/net48) or an
        ' --artifacts-path build (<artifacts>/bin/SqlServer/debug, as bin/weldetra.Tests/debug).
        Dim exe = FindUp(here.FullName, Path.Combine("stubs", "SqlServer", "bin", here.Parent.Name, here.Name, "SqlServer.exe"))
        If exe Is Nothing Then exe = FindUp(here.FullName, Path.Combine("SqlServer", here.Name, "SqlServer.exe"))
        If exe Is Nothing Then Throw New FileNotFoundException("SqlServer.exe not built (stubs/SqlServer)")
        Dim schema = Path.Combine("weldetra", "sql", "create-tables.sql")
        schema = If(FindUp(here.FullName, schema), FindUp(Path.GetDirectoryName(source), schema))

        Dim db = Path.Combine(App.Folder, "sql_" & Guid.NewGuid().ToString("N") & ".db")
        server = Process.Start(New ProcessStartInfo(exe, "0 """ & db & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            ' "SqlServer stand-in listening on <host>,<port> with database ..."
            Dim address = server.StandardOutput.ReadLine().Split(" "c)(4)
            ConnectionString = "Data Source=" & address & ";Initial Catalog=weldetra;Integrated Security=False;User ID=sa;Password=x"
            Execute(File.ReadAllText(schema))
        Catch
            server.Kill()
            Throw
        End Try
        File.WriteAllLines(Form1.gbConnectionFileName, {"SQL_Connection: " & ConnectionString, "SQL_SharedFolder: " & App.Folder})
    End Sub

    Private Shared Function FindUp(start As String, relative As String) As String
        Dim d = New DirectoryInfo(start)
        Do While d IsNot Nothing
            If File.Exists(Path.Combine(d.FullName, relative)) Then Return Path.Combine(d.FullName, relative)
            d = d.Parent
        Loop
        Return Nothing
    End Function

    Friend Sub Execute(sql As String, ParamArray values As Object())
        Using c As New SqlConnection(ConnectionString)
            c.Open()
            Dim cmd As New SqlCommand(sql, c)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The rows of a SELECT, each as its values joined with "|".</summary>
    Friend Function Rows(sql As String) As List(Of String)
        Dim t As New DataTable
        Using a As New SqlDataAdapter(sql, ConnectionString)
            a.Fill(t)
        End Using
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray.Select(AddressOf Text))).ToList()
    End Function

    ''' <summary>A value as the tests compare it: dates as yyyy-MM-dd HH:mm:ss, numbers invariant.</summary>
    Friend Shared Function Text(v As Object) As String
        If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss")
        If TypeOf v Is Decimal Then Return CDec(v).ToString("0.####", Globalization.CultureInfo.InvariantCulture)
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Runs a job that closes the main window (to restart it) and refuses the close.</summary>
    Friend Shared Sub KeepMainOpen(job As Action)
        Dim refuse As FormClosingEventHandler = Sub(s, e) e.Cancel = True
        AddHandler Global.My.MyProject.Forms.Form1.FormClosing, refuse
        Try
            job()
        Finally
            RemoveHandler Global.My.MyProject.Forms.Form1.FormClosing, refuse
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(Form1.gbConnectionFileName)
        Form1.OpenMode = oldMode
        Form1.SQLConnectionstringNeu = oldConnection
        Form1.DataPfad = oldDataPfad
        Form1._ErrorHandlerFileOpen = False
        Global.My.MyProject.Forms.Form1.PanelEx_Sql.Visible = False
        SqlConnection.ClearAllPools()
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        server.Dispose()
    End Sub
End Class
