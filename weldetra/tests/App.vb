Imports System.Collections.Concurrent
Imports System.Threading

' weldetra's main window is a default instance whose tables are Shared: it is started once per test
' run, on one thread that runs every test body, as the program runs on its one UI thread.
Friend Module App
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread
    Private window As Form1
    Friend Dialogs As Dialogs
    Friend StartMessages As String()
    Friend ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "weldetra_tests_" & Guid.NewGuid().ToString("N"))

    ''' <summary>Runs body on the UI thread and rethrows what it throws.</summary>
    Friend Sub Run(body As Action)
        SyncLock work
            If uiThread Is Nothing Then
                uiThread = New Thread(Sub()
                                          For Each a In work.GetConsumingEnumerable()
                                              a()
                                          Next
                                      End Sub)
                uiThread.IsBackground = True
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
            End If
        End SyncLock
        Dim err As Exception = Nothing
        Using done As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             If Dialogs IsNot Nothing Then Dialogs.DropPending()
                             body()
                         Catch ex As Exception
                             err = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>Pumps messages until done() or the time runs out.</summary>
    Friend Function WaitFor(done As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim until = Date.Now.AddSeconds(seconds)
        Do Until done()
            If Date.Now > until Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' The main window as Shown leaves it, started once: the login is skipped by _NOUSER.TXT in the
    ''' working folder and the licence message is answered. The test host's own first argument is
    ''' what Shown takes for the data file, a new name; each test then opens its own file.
    ''' </summary>
    Friend Function Main() As Form1
        If window IsNot Nothing Then Return window
        Directory.CreateDirectory(Folder)
        File.WriteAllText(Class1.File_NoUserMarker, "")
        ' Shown writes the configuration of that new name beside the test host: start from none.
        File.Delete(Path.Combine(Application.StartupPath, Environment.GetCommandLineArgs()(1) & ".ini"))
        Dialogs = New Dialogs
        window = Global.My.MyProject.Forms.Form1
        window.Show()
        If Not WaitFor(Function() Not String.IsNullOrEmpty(window.LabelItem_DataFile.Text) AndAlso Dialogs.Pending = 0 AndAlso Not AnyModal()) Then
            Throw New TimeoutException("weldetra did not start: " & String.Join(" / ", Dialogs.Messages))
        End If
        StartMessages = Dialogs.Messages.ToArray()
        Return window
    End Function

    Private Function AnyModal() As Boolean
        For Each f As Form In Application.OpenForms
            If f.Modal Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Writes a data file holding the given articles (ArtNr, ArtText, StockQty) and opens it as the
    ''' open dialog does (Form_Open.OpenXmlFile: Class_Open.OpenDateiAction and the configuration).
    ''' </summary>
    Friend Function Open(name As String, ParamArray articles As Object()()) As String
        Dim f = Main()
        Dim file = Path.Combine(Folder, name)
        Dim table = Form1.DT_Artikel.Clone()
        For Each a In articles
            Dim row = table.NewRow()
            row("ArtNr") = a(0)
            row("ArtText") = a(1)
            row("StockQty") = a(2)
            table.Rows.Add(row)
        Next
        table.WriteXml(file)
        IO.File.Delete(file & ".~")
        Form1.DT_Artikel.Clear()
        Form1.DT_LogFile.Clear()
        Dim opener As New Form_Open
        If Not opener.OpenXmlFile(file) Then Throw New InvalidOperationException("open failed: " & String.Join(" / ", Dialogs.Messages))
        Return file
    End Function

    ''' <summary>Mono's file dialog is a Form: type the full name into its file name box and press
    ''' its accept button (Open, Save).</summary>
    Friend Sub PickFile(d As Form, file As String)
        Dim box = FindCombo(d)
        Assert.NotNull(box)
        box.Text = file
        DirectCast(d.AcceptButton, Button).PerformClick()
    End Sub

    Private Function FindCombo(c As Control) As ComboBox
        For Each child As Control In c.Controls
            If TypeOf child Is ComboBox AndAlso DirectCast(child, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then Return DirectCast(child, ComboBox)
            Dim inner = FindCombo(child)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function
End Module
