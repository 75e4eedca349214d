' Data exchange: CSV ("XLS") export and import, XML export, external data (Form_Transfer
' with its wizard, local and on an FTP server the test starts on loopback), the web viewer upload.
Public Class ExchangeTests
    ''' <summary>
    ''' The test reads and writes its CSV and booking files with code page 1252, so "Ä" in an
    ''' article text has to survive the round trip as that encoding.
    ''' </summary>
    Private Shared ReadOnly Cp1252 As Text.Encoding = Text.Encoding.GetEncoding(1252)

    <Fact>
    Public Sub CsvExportWritesTheChosenColumnsAndImportBringsTheArticlesBack()
        ' The test exports three articles to CSV and compares the file line by line. It then
        ' imports the file, with one column added, into an empty data file and checks both the
        ' rows and the history.
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("csv.xml", {"C1", "Schraube Ä", 5D}, {"C2", "Mutter", 7D}, {"C3", "Scheibe", 9D})
                    Dim csv = Path.Combine(App.Folder, "artikel.csv")
                    ' seen marks how many messages existed before the export, so Skip(seen)
                    ' compares only the new ones.
                    Dim seen = App.Dialogs.Messages.Count

                    ' Form_XLSExport: the standard columns, header, ";" and the last delimiter removed.
                    App.Dialogs.Expect(Of Form_XLSExport)(Sub(x)
                                                              x.ButtonItem2.PerformClick()
                                                              x.CB_ExportHeader.Checked = True
                                                              x.CheckBox1.Checked = True
                                                              x.RadioButton1.Checked = True
                                                              ' The export click is posted, so the save dialog and
                                                              ' the message it opens are answered by the steps
                                                              ' queued after this one.
                                                              x.BeginInvoke(New Action(AddressOf x.BT_ExportSelected.PerformClick))
                                                          End Sub)
                    ' This step accepts any Form, which here is the file dialog, and PickFile
                    ' chooses the CSV path in it.
                    App.Dialogs.Expect(Of Form)(Sub(d) App.PickFile(d, csv))
                    App.Dialogs.Answer(DialogResult.OK)
                    ' The OK above answers the "saved" message. This step then closes the export
                    ' window so the button click can return.
                    App.Dialogs.Expect(Of Form_XLSExport)(Sub(x) x.Close())
                    f.BT_XLSExport.PerformClick()

                    Assert.Equal({"CSV Artikelexport gespeichert in " & vbCrLf & csv}, App.Dialogs.Messages.Skip(seen))
                    ' StorageLocation is empty in every row, and with the last delimiter removed
                    ' each row ends after the stock. C1 becomes "C1;Schraube Ä;5".
                    Assert.Equal({"ArtNr;ArtText;StockQty;StorageLocation", "C1;Schraube Ä;5", "C2;Mutter;7", "C3;Scheibe;9"}, IO.File.ReadAllLines(csv, Cp1252))

                    ' Form_XLSImport into an empty data file: pick, import, with history. A NUM3 column is added.
                    IO.File.WriteAllLines(csv, IO.File.ReadAllLines(csv, Cp1252).Select(Function(l, i) l & If(i = 0, ";NUM3", ";;" & i)), Cp1252)
                    App.Open("leer.xml")
                    seen = App.Dialogs.Messages.Count
                    App.Dialogs.Expect(Of Form_XLSImport)(Sub(x)
                                                              x.CheckBoxX_TrennSemi.Checked = True
                                                              x.CB_UpdateHist.Checked = True
                                                              x.CB_AutoExit1.Checked = True
                                                              ' ButtonX1 is posted so the file dialog it opens is
                                                              ' matched by the next step. The OK after that
                                                              ' answers the first message box.
                                                              x.BeginInvoke(New Action(AddressOf x.ButtonX1.PerformClick))
                                                          End Sub)
                    App.Dialogs.Expect(Of Form)(Sub(d) App.PickFile(d, csv))
                    App.Dialogs.Answer(DialogResult.OK)
                    ' Import is posted as well. Yes answers the question it raises and OK answers
                    ' the result message: three message boxes in all, counted below.
                    App.Dialogs.Expect(Of Form_XLSImport)(Sub(x) x.BeginInvoke(New Action(AddressOf x.ButtonX_Import.PerformClick)))
                    App.Dialogs.Answer(DialogResult.Yes)
                    App.Dialogs.Answer(DialogResult.OK)
                    f.BT_XLSImport.PerformClick()

                    Assert.Equal("Found Columns: 5", App.Dialogs.Messages(seen))
                    Assert.Equal("Art Import OK! 3 Items", App.Dialogs.Messages.Last())
                    Assert.Equal(seen + 3, App.Dialogs.Messages.Count)
                    ' The imported rows keep their text and stock. NUM3 receives the row index 1
                    ' to 3 from the added column.
                    Assert.Equal({"C1|Schraube Ä|5|1", "C2|Mutter|7|2", "C3|Scheibe|9|3"},
                                 Form1.DT_Artikel.Rows.Cast(Of DataRow).Select(Function(r) r("ArtNr") & "|" & r("ArtText") & "|" & r("StockQty") & "|" & r("NUM3")))
                    ' With CB_UpdateHist checked, each imported article gets a history entry
                    ' showing its stock.
                    Assert.Equal({"C1 Imported (5)", "C2 Imported (7)", "C3 Imported (9)"},
                                 Form1.DT_LogFile.Rows.Cast(Of DataRow).Select(Function(r) r("Artikel") & " " & r("Aktion")))
                End Sub)
    End Sub

    <Fact>
    Public Sub XmlExportWritesTheShownArticles()
        ' With X2 filtered out, the XML export contains only X1 and X3. This shows that it writes
        ' the binding source's filtered view and not the whole table.
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("xml.xml", {"X1", "Blech", 1D}, {"X2", "Rohr", 2D}, {"X3", "Draht", 3D})
                    f.BindingSource1.Filter = "ArtNr <> 'X2'"
                    Dim xml = Path.Combine(App.Folder, "export.xml")

                    App.Dialogs.Expect(Of Form)(Sub(d) App.PickFile(d, xml))
                    ' ButtonItem27 opens a save dialog directly. No message box is queued or
                    ' expected.
                    f.ButtonItem27.PerformClick()

                    Dim back As New DataSet
                    back.ReadXml(xml)
                    Assert.Equal({"X1|Blech", "X3|Draht"}, back.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) r("ArtNr") & "|" & r("ArtText")))
                    f.BindingSource1.RemoveFilter()
                    ' Removing the filter still shows all three rows, so the export changed no
                    ' data.
                    Assert.Equal(3, f.BindingSource1.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub ExternalDataFromALocalFolderIsBookedWithABackup()
        ' Bookings are imported from a local folder. The test checks the stock, the history, the
        ' export file, the renamed import file, an error backup, and the saved list of data
        ' sources. A second run then shows that an unreadable error file is reported and left
        ' untouched.
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim file = App.Open("lokal.xml", {"E1", "Schraube", 5D}, {"E2", "Mutter", 7D}, {"E3", "Scheibe", 9D})
                    ' The exchange folder lives inside the test folder, and the booking file is
                    ' written into it before Form_Transfer opens.
                    Dim dir = Directory.CreateDirectory(Path.Combine(App.Folder, "lokal")).FullName
                    IO.File.WriteAllLines(Path.Combine(dir, "buchung.xls"), Bookings, Cp1252)
                    Dim seen = App.Dialogs.Messages.Count

                    ' The wizard's local sources (export artikel.txt, import buchung.xls), transfer, book.
                    App.Dialogs.Expect(Of Form_Transfer)(Sub(t) t.BeginInvoke(New Action(AddressOf t.ButtonItem_Konfigurator.PerformClick)))
                    App.Dialogs.Expect(Of FormExterneDatenWizzard)(Sub(w)
                                                                       w.TextBoxX3.Text = dir
                                                                       w.ButtonX3.PerformClick()
                                                                   End Sub)
                    TransferAndBook()
                    f.ButtonExterneDaten.PerformClick()

                    ' The only new message is the warning before booking, which TransferAndBook
                    ' answers with Yes.
                    Assert.Equal({"Achtung: Stimmen Buchungs DATUM und ZEIT??? Falsche Daten beschädigen die Konsistenz Ihrer Artikelhistorie." & vbCrLf & vbCrLf & "Soll der Buchungsvorgang gestartet werden?"}, App.Dialogs.Messages.Skip(seen))
                    AssertBooked()
                    ' The export writes each article with a trailing delimiter. The import file is
                    ' renamed to ".bak" with its content intact, and the original name is gone.
                    Assert.Equal({"E1;Schraube;5;", "E2;Mutter;7;", "E3;Scheibe;9;"}, IO.File.ReadAllLines(Path.Combine(dir, "artikel.txt"), Cp1252))
                    Assert.Equal(Bookings, IO.File.ReadAllLines(Path.Combine(dir, "buchung.xls.bak"), Cp1252))
                    Assert.False(IO.File.Exists(Path.Combine(dir, "buchung.xls")))
                    ' Exactly one backup of the error file exists, named after the data file. It
                    ' holds the E1 out-booking with an extra empty field after the article number.
                    Dim backup = Directory.GetFiles(App.Folder, "lokal.xml.err*.BAK").Single()
                    Assert.Contains("Abgang;hans;01.02.2024;10:00:00;E1;;R1;2;Kunde A", IO.File.ReadAllLines(backup))
                    ' The configured data sources are saved next to the data file as ".src", here
                    ' with the local CSV import kind.
                    Assert.Contains("Lokal Import CSV", IO.File.ReadAllText(file & ".src"))

                    ' An error file that cannot be read is reported and kept as it is.
                    IO.File.WriteAllText(file & ".err", "<kaputt")
                    ' The OK is queued first because the error report appears before Form_Transfer
                    ' is shown. Closing the window then ends the button click.
                    App.Dialogs.Answer(DialogResult.OK).Expect(Of Form_Transfer)(Sub(t) t.Close())
                    f.ButtonExterneDaten.PerformClick()
                    Assert.Equal(0, App.Dialogs.Pending)
                    Assert.Equal("<kaputt", IO.File.ReadAllText(file & ".err"))
                End Sub)
    End Sub

    <Fact>
    Public Sub ExternalDataOnAnFtpServerIsExportedImportedAndBooked()
        ' The same booking flow as the local test, run against a pyftpdlib server on loopback. The
        ' server holds the booking file, and the check is made on the export written to it.
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("ftp.xml", {"E1", "Schraube", 5D}, {"E2", "Mutter", 7D}, {"E3", "Scheibe", 9D})
                    ' Using stops the server at the end, even when an assertion fails.
                    Using server As New FtpServer("ftpex")
                        IO.File.WriteAllLines(Path.Combine(server.Folder, "buchung.xls"), Bookings, Cp1252)
                        Dim seen = App.Dialogs.Messages.Count

                        ' The wizard's FTP sources (export artikel.txt, import buchung.xls) with the
                        ' server's user and password typed into them, transfer, book.
                        App.Dialogs.Expect(Of Form_Transfer)(Sub(t) t.BeginInvoke(New Action(AddressOf t.ButtonItem_Konfigurator.PerformClick)))
                        App.Dialogs.Expect(Of FormExterneDatenWizzard)(Sub(w)
                                                                           ' The wizard receives only the server's address. The
                                                                           ' next Form_Transfer step writes the user and
                                                                           ' password into every data source before the
                                                                           ' transfer.
                                                                           w.TextBoxX1.Text = server.Address
                                                                           w.ButtonX_Exit.PerformClick()
                                                                       End Sub)
                        App.Dialogs.Expect(Of Form_Transfer)(Sub(t) server.LogInto(t.BindingSourceDataQuellen))
                        TransferAndBook()
                        f.ButtonExterneDaten.PerformClick()

                        ' One new message, the warning before booking.
                        Assert.Equal(seen + 1, App.Dialogs.Messages.Count)
                        AssertBooked()
                        Assert.Equal({"E1;Schraube;5;", "E2;Mutter;7;", "E3;Scheibe;9;"}, IO.File.ReadAllLines(Path.Combine(server.Folder, "artikel.txt"), Cp1252))
                        ' The booking file has been removed from the server after the import.
                        Assert.False(IO.File.Exists(Path.Combine(server.Folder, "buchung.xls")))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub ADataSourceWithAWrongAddressReportsTheTransferError()
        ' The data source points to a loopback port where no server is started, so the transfer
        ' gets no data and reports it with a single message.
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim file = App.Open("falsch.xml", {"E1", "Schraube", 5D})
                    ' FreePort returns a port that was free a moment ago, and the test starts
                    ' nothing on it.
                    Dim address = "127.0.0.1:" & FtpServer.FreePort()
                    ' The data sources file is written directly, with one active FTP CSV import
                    ' source using that address and an arbitrary login.
                    IO.File.WriteAllText(file & ".src", "<NewDataSet><Datenquellen><Aktiv>true</Aktiv><GerName>Lager</GerName><TransferArt>FTP Import CSV</TransferArt><Datei>buchung.xls</Datei><IP>" & address & "</IP><User>u</User><PW>p</PW></Datenquellen></NewDataSet>")
                    Dim seen = App.Dialogs.Messages.Count

                    ' Transfer is posted, the OK answers its error message, and the last step
                    ' closes the window.
                    App.Dialogs.Expect(Of Form_Transfer)(Sub(t) t.BeginInvoke(New Action(AddressOf t.BT_Transfer.PerformClick)))
                    App.Dialogs.Answer(DialogResult.OK)
                    App.Dialogs.Expect(Of Form_Transfer)(Sub(t) t.Close())
                    f.ButtonExterneDaten.PerformClick()

                    Assert.Equal(seen + 1, App.Dialogs.Messages.Count)
                    Assert.StartsWith("Keine Daten erhalten oder Datei nicht vorhanden! " & vbCrLf & vbCrLf, App.Dialogs.Messages.Last())
                End Sub)
    End Sub

    <Fact>
    Public Sub WebViewerUploadsTheListAndOpensTheWebAddress()
        ' Uploads the article list to the test's FTP server and opens the web address. The opening
        ' is observed through a script named xdg-open that appends its first argument to a file.
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("web.xml", {"W1", "Schraube", 5D}, {"W2", "Mutter", 7D}, {"W3", "Scheibe", 9D})
                    Dim opened = Path.Combine(App.Folder, "xdg-open.txt")
                    Dim bin = Directory.CreateDirectory(Path.Combine(App.Folder, "bin")).FullName
                    ' The script goes into a "bin" folder that is put first on PATH, so a lookup
                    ' of xdg-open finds it before any installed one.
                    IO.File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & opened & """" & vbLf)
                    ' chmod makes the script executable. The test waits for chmod to finish before
                    ' anything could run the script.
                    Process.Start("chmod", "+x """ & Path.Combine(bin, "xdg-open") & """").WaitForExit()
                    Dim oldPath = Environment.GetEnvironmentVariable("PATH")
                    ' PATH is changed for this process only and restored in Finally.
                    Environment.SetEnvironmentVariable("PATH", bin & ":" & oldPath)
                    Try
                        Using server As New FtpServer("web")
                            ' This http address is checked only as the text handed to xdg-open. No
                            ' HTTP server is started.
                            Dim web = "http://" & server.Address & "/lager"
                            Dim seen = App.Dialogs.Messages.Count

                            ' The grid's row typed to the test's server, its upload cell, the question, its browser cell.
                            App.Dialogs.Expect(Of Form_Web_Viewer)(Sub(w)
                                                                       Dim cells = w.DataGridViewX1.Rows(0).Cells
                                                                       ' The grid's first row receives the server's
                                                                       ' address, its user and password, and the web
                                                                       ' address.
                                                                       cells("Column1").Value = server.Address
                                                                       cells("FTP_User").Value = FtpServer.User
                                                                       cells("FTP_Pw").Value = FtpServer.Password
                                                                       cells("Column4").Value = web
                                                                       ' The click on cell 4 is posted, so the question it
                                                                       ' raises is answered by the queued Yes. The next
                                                                       ' step clicks cell 6 and closes the viewer.
                                                                       w.BeginInvoke(New Action(Sub() ClickCell(w.DataGridViewX1, 4)))
                                                                   End Sub)
                            App.Dialogs.Answer(DialogResult.Yes)
                            App.Dialogs.Expect(Of Form_Web_Viewer)(Sub(w)
                                                                       ClickCell(w.DataGridViewX1, 6)
                                                                       w.Close()
                                                                   End Sub)
                            f.BT_WebViewer.PerformClick()

                            Assert.Equal(seen + 1, App.Dialogs.Messages.Count)
                            Dim back As New DataSet
                            ' The uploaded file in the server folder holds all three articles.
                            back.ReadXml(Path.Combine(server.Folder, "pellerix-lite.xml"))
                            Assert.Equal({"W1", "W2", "W3"}, back.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) r("ArtNr")))
                            ' WaitFor polls because the script runs in its own process and may
                            ' finish after the click returns.
                            Assert.True(App.WaitFor(Function() IO.File.Exists(opened)))
                            Assert.Equal({web}, IO.File.ReadAllLines(opened))
                        End Using
                    Finally
                        Environment.SetEnvironmentVariable("PATH", oldPath)
                    End Try
                End Sub)
    End Sub

    ''' <summary>A click on a cell's content, as a button cell of the grid raises it.</summary>
    Private Shared Sub ClickCell(grid As DataGridView, column As Integer)
        ' OnCellContentClick is protected, so it is invoked by reflection for row 0 and the given
        ' column. The grid then raises CellContentClick as a click on a button cell would.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellEventArgs(column, 0)})
    End Sub

    ''' <summary>A booking file as devices write it: Typ;User;Datum;Zeit;ArtNr;StorageLocation;Menge;Vorgang.</summary>
    Private Shared ReadOnly Bookings As String() = {"Abgang;hans;01.02.2024;10:00:00;E1;R1;2;Kunde A", "Zugang;hans;01.02.2024;10:05:00;E2;R1;3;Lieferung"}

    ''' <summary>Queues Form_Transfer's Transfer and Buchen (answering its question) and closes it.</summary>
    Private Shared Sub TransferAndBook()
        ' Each click is posted so message boxes from Transfer and Buchen can be matched by the
        ' queued answers. The Yes answers the question Buchen asks before booking.
        App.Dialogs.Expect(Of Form_Transfer)(Sub(t) t.BeginInvoke(New Action(AddressOf t.BT_Transfer.PerformClick)))
        App.Dialogs.Expect(Of Form_Transfer)(Sub(t) t.BeginInvoke(New Action(AddressOf t.BT_Buchen.PerformClick)))
        App.Dialogs.Answer(DialogResult.Yes)
        App.Dialogs.Expect(Of Form_Transfer)(Sub(t) t.Close())
    End Sub

    ''' <summary>The two bookings changed the stock of E1 and E2 and are in the history.</summary>
    Private Shared Sub AssertBooked()
        ' E1 is 5 − 2 = 3, E2 is 7 + 3 = 10, and E3, which is not in the file, stays at 9.
        Assert.Equal({"E1|3", "E2|10", "E3|9"}, Form1.DT_Artikel.Rows.Cast(Of DataRow).Select(Function(r) r("ArtNr") & "|" & CDec(r("StockQty"))))
        ' Rows with an empty Artikel are left out and the rest are sorted by Artikel. This leaves
        ' exactly one entry per booked article, with its Vorgang from the file.
        Assert.Equal({"E1|Kunde A", "E2|Lieferung"}, Form1.DT_LogFile.Select("Artikel <> ''", "Artikel").Select(Function(r) r("Artikel") & "|" & r("Vorgang")))
    End Sub

    ''' <summary>An FTP server (Debian's python3-pyftpdlib) on a free loopback port, serving its own
    ''' folder to one user with write access; stopped at Dispose.</summary>
    Private NotInheritable Class FtpServer
        Implements IDisposable

        ''' <summary>
        ''' The server's root folder is created under the test folder, named after the constructor's
        ''' argument.
        ''' </summary>
        Public ReadOnly Folder As String
        Public ReadOnly Address As String
        Public Const User As String = "lager"
        Public Const Password As String = "geheim"
        Private ReadOnly server As Process

        Public Sub New(name As String)
            Folder = Directory.CreateDirectory(Path.Combine(App.Folder, name)).FullName
            Dim port = FreePort()
            Address = "127.0.0.1:" & port
            server = Process.Start(New ProcessStartInfo("/usr/bin/python3", String.Format("-m pyftpdlib -p {0} -i 127.0.0.1 -d ""{1}"" -u {2} -P {3} -w", port, Folder, User, Password)) With {.UseShellExecute = False})
            ' The constructor returns only once a TCP connection to the port succeeds. Otherwise
            ' the test fails with the install hint.
            Assert.True(App.WaitFor(Function() Listening(port), 10), "pyftpdlib did not start (apt-get install python3-pyftpdlib)")
        End Sub

        ''' <summary>Types the server's user and password into every data source.</summary>
        Public Sub LogInto(sources As BindingSource)
            ' Each data source is a DataRowView of the binding source. EndEdit commits the new
            ' user and password to its row.
            For Each source As DataRowView In sources
                source("User") = User
                source("PW") = Password
                source.EndEdit()
            Next
        End Sub

        Public Shared Function FreePort() As Integer
            ' Port 0 lets the system choose a free loopback port. The listener is stopped right
            ' after reading the port so that another process can bind it.
            Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            l.Start()
            FreePort = DirectCast(l.LocalEndpoint, Net.IPEndPoint).Port
            l.Stop()
        End Function

        ''' <summary>
        ''' A successful connection counts as listening. A refused connection raises SocketException
        ''' and returns False, so WaitFor keeps polling.
        ''' </summary>
        Private Shared Function Listening(port As Integer) As Boolean
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", port)
                    Return True
                End Using
            Catch ex As Net.Sockets.SocketException
                Return False
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Kill ends the server, and WaitForExit makes sure the process is gone before its
            ' handle is released.
            server.Kill()
            server.WaitForExit()
            server.Dispose()
        End Sub
    End Class

End Class
