' Bookings: stock out, stock in, stocktake and quick booking as Form1's buttons start
' them, and the rules they rest on.
Public Class BookingTests

    ''' <summary>Opens a file with article A1 (given stock, PR1 2, PR2 5) and clears the messages.</summary>
    Private Shared Function OpenA1(name As String, stock As Decimal) As DataRow
        ' The file has a single row, so Rows(0) is A1.
        App.Open(name, {"A1", "Schraube", stock})
        Dim row = Form1.DT_Artikel.Rows(0)
        ' The prices are set after opening so that the bookings below recalculate the value
        ' columns from them. For example, a stock of 7 gives SumPR1 7×2 = 14 and SumPR2 7×5 = 35.
        row("PR1") = 2D
        row("PR2") = 5D
        ' Clearing the messages lets each test check only the messages its own bookings raise, for
        ' example with Assert.Empty or with counts.
        App.Dialogs.Messages.Clear()
        Return row
    End Function

    ''' <summary>
    ''' Queues FormBuchen: enter quantity, Vorgang and Id/Kst and press ENTER. The click is posted,
    ''' so the message boxes it opens are answered by the steps queued after this one.
    ''' </summary>
    Private Shared Sub Book(qty As String, Optional vorgang As String = "", Optional idKst As String = "")
        ' Vorgang and Id/Kst default to empty, so Book("4") is a booking with only a quantity.
        App.Dialogs.Expect(Of FormBuchen)(Sub(b)
                                              b.TextBoxX_Menge.Text = qty
                                              b.TextBoxX_Vorgang.Text = vorgang
                                              b.TextBoxX_IdKst.Text = idKst
                                              b.BeginInvoke(New Action(AddressOf b.Button_OKExit.PerformClick))
                                          End Sub)
    End Sub

    ''' <summary>Queues the quick booking window: choose the kind, run scans, close.</summary>
    Private Shared Sub Quick(scans As Action(Of Form_Schnellbuchen))
        ' The step only posts the work. The scans run after it returns, while the quick booking
        ' window is shown, and Close then ends the window. Input boxes that the scans open are
        ' matched by steps queued after Quick.
        App.Dialogs.Expect(Of Form_Schnellbuchen)(Sub(q) q.BeginInvoke(New Action(Sub()
                                                                                      scans(q)
                                                                                      q.Close()
                                                                                  End Sub)))
    End Sub

    ''' <summary>A scan: the number into TB_ANr, on to the quantity (Validating looks it up), OK.</summary>
    Private Shared Sub Scan(q As Form_Schnellbuchen, artNr As String, qty As String)
        ' Focus goes to TB_ANr before its text is set. Moving focus to TB_Menge afterwards makes
        ' TB_ANr validate with the number already in it.
        q.TB_ANr.Focus()
        q.TB_ANr.Text = artNr
        q.TB_Menge.Focus()
        q.TB_Menge.Text = qty
        q.BT_OK.PerformClick()
    End Sub

    ''' <summary>Answers the next InputBox with text.</summary>
    Private Shared Sub Input(text As String)
        ' This step accepts any Form, so it has to be queued exactly where the next dialog is the
        ' input box. It fills the first TextBox and confirms with the form's AcceptButton.
        App.Dialogs.Expect(Of Form)(Sub(x)
                                        x.Controls.OfType(Of TextBox)().First().Text = text
                                        x.AcceptButton.PerformClick()
                                    End Sub)
    End Sub

    ''' <summary>
    ''' The tests read the most recent booking from the last row of the history table.
    ''' </summary>
    Private Shared Function History() As DataRow
        Return Form1.DT_LogFile.Rows(Form1.DT_LogFile.Rows.Count - 1)
    End Function

    ''' <summary>
    ''' A1 starts at 10 and is booked out 3, in 5, out 2 on the number pad, and out 2.5 with the
    ''' other decimal mark. Each step is checked against the stock the previous one left.
    ''' </summary>
    <Fact>
    Public Sub StockOutAndStockInBookQuantityValuesAndHistory()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim row = OpenA1("inout.xml", 10D)

                    Book("3", "RE-17", "K4711")
                    f.ButtonAbgang.PerformClick()
                    ' 10 − 3 = 7, then 7×2 = 14 and 7×5 = 35.
                    Assert.Equal(New Object() {7D, 14D, 35D}, {row("StockQty"), row("SumPR1"), row("SumPR2")})
                    Dim h = History()
                    ' Aktion holds the signed quantity followed by the new stock in brackets.
                    ' AppUser is copied from the main form's user box.
                    Assert.Equal(New Object() {"-3 (7)", f.TextBoxUser.Text, "RE-17", "K4711", "A1"}, {h("Aktion"), h("AppUser"), h("Vorgang"), h("Id_Kst"), h("Artikel")})

                    Book("5", "LS-2", "K1")
                    f.ButtonZugang.PerformClick()
                    ' 7 + 5 = 12, then 12×2 = 24 and 12×5 = 60.
                    Assert.Equal(New Object() {12D, 24D, 60D}, {row("StockQty"), row("SumPR1"), row("SumPR2")})
                    h = History()
                    Assert.Equal(New Object() {"+5 (12)", f.TextBoxUser.Text, "LS-2", "K1"}, {h("Aktion"), h("AppUser"), h("Vorgang"), h("Id_Kst")})

                    ' Without the accounting fields and with the automatic quantity no box has had focus:
                    ' the number pad writes the quantity.
                    Form1.AccountingInputField2Used = False
                    ' These are shared flags on Form1. They are reset in Finally so a failing step
                    ' does not leave them set for other tests.
                    Form1.FlagAutoMenge = True
                    Try
                        App.Dialogs.Expect(Of FormBuchen)(Sub(b)
                                                              ' Clear followed by 2 gives the quantity 2, so 12 −
                                                              ' 2 brings the stock back to 10.
                                                              b.ButtonNrClr.PerformClick()
                                                              b.ButtonNr2.PerformClick()
                                                              b.BeginInvoke(New Action(AddressOf b.Button_OKExit.PerformClick))
                                                          End Sub)
                        f.ButtonAbgang.PerformClick()
                    Finally
                        Form1.AccountingInputField2Used = True
                        Form1.FlagAutoMenge = False
                    End Try
                    Assert.Equal(10D, row("StockQty"))

                    ' A comma or period typed where the culture has the other is the decimal mark too.
                    Dim otherMark = If(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator = ".", ",", ".")
                    App.Dialogs.Expect(Of FormBuchen)(Sub(b)
                                                          ' The characters are sent one at a time through the
                                                          ' box's window procedure instead of through Text, so
                                                          ' the box's key handling sees each one. WndProc is
                                                          ' protected, which is why it is reached by
                                                          ' reflection.
                                                          For Each c In "2" & otherMark & "5"
                                                              ' WM_CHAR, as a key typed into the box
                                                              Dim m = Message.Create(b.TextBoxX_Menge.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)
                                                              GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(b.TextBoxX_Menge, {m})
                                                          Next
                                                          b.BeginInvoke(New Action(AddressOf b.Button_OKExit.PerformClick))
                                                      End Sub)
                    f.ButtonAbgang.PerformClick()
                    ' The typed 2.5 is read as 2.5 and 10 − 2.5 leaves 7.5. No message means it
                    ' was accepted without any prompt.
                    Assert.Equal(7.5D, row("StockQty"))
                    Assert.Empty(App.Dialogs.Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' A stocktake counted at 8 against a stock of 10 sets the stock and, with difference recording
    ''' on, logs the difference and its value.
    ''' </summary>
    <Fact>
    Public Sub StocktakeStartsFromTheStockAndRecordsTheDifference()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim row = OpenA1("inventur.xml", 10D)
                    Form1.gbInventurDiff = True
                    Dim shown As String = Nothing
                    App.Dialogs.Expect(Of FormBuchen)(Sub(b)
                                                          ' FormBuchen opens showing the current stock of 10
                                                          ' as the starting count.
                                                          shown = b.TextBoxX_Menge.Text
                                                          b.TextBoxX_Menge.Text = "8"
                                                          b.Button_OKExit.PerformClick()
                                                      End Sub)
                    f.ButtonInventur.PerformClick()
                    Assert.Equal("10", shown)
                    ' The stock becomes the counted 8, then 8×2 = 16 and 8×5 = 40.
                    Assert.Equal(New Object() {8D, 16D, 40D}, {row("StockQty"), row("SumPR1"), row("SumPR2")})
                    ' With gbInventurDiff, Vorgang names the difference and Id_Kst gives its value at PR1.
                    Dim h = History()
                    ' Aktion shows the new and old stock. The difference is 8 − 10 = −2, and at
                    ' PR1 it is worth −2×2 = −4, formatted as currency in the current culture.
                    Assert.Equal(New Object() {"INV: 8 / 10", " Fehlmenge: -2", (-4D).ToString("C2"), f.TextBoxUser.Text}, {h("Aktion"), h("Vorgang"), h("Id_Kst"), h("AppUser")})
                    Assert.Empty(App.Dialogs.Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' Two scans of A1 out (2 and 1) leave 10 − 3 = 7. Then an in-booking of the unknown N9 creates
    ''' that article with a stock of 4.
    ''' </summary>
    <Fact>
    Public Sub QuickBookingBooksEachScanAndCreatesAnUnknownArticle()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim row = OpenA1("quick.xml", 10D)
                    Quick(Sub(q)
                              ' The kind of booking is chosen before the scans and stays in force
                              ' until the other button is pressed.
                              q.BT_Abgang.PerformClick()
                              Scan(q, "A1", "2")
                              Scan(q, "A1", "1")
                              q.BT_Zugang.PerformClick()
                              q.CheckBoxX_FreeArtAllowed.Checked = True
                              Scan(q, "N9", "4")
                          End Sub)
                    ' These two answers are matched in order to the questions the unknown N9
                    ' raises, its text first and then its storage location.
                    Input("Mutter")
                    Input("Regal 3")
                    f.Button_Schnellbuchen.PerformClick()

                    Assert.Equal(7D, row("StockQty"))
                    Dim created = Form1.DT_Artikel.Select("ArtNr = 'N9'").Single()
                    Assert.Equal(New Object() {"Mutter", "Regal 3", 4D}, {created("ArtText"), created("StorageLocation"), created("StockQty")})
                    Dim h = History()
                    ' Quick bookings append " (QL)" to the user. The new article's first booking
                    ' shows 4 in and a stock of 4.
                    Assert.Equal(New Object() {"N9", "+4 (4)", f.TextBoxUser.Text & " (QL)"}, {h("Artikel"), h("Aktion"), h("AppUser")})
                    ' The second-to-last history row is the last A1 scan: 1 out, leaving 7.
                    Assert.Equal("-1 (7)", Form1.DT_LogFile.Rows(Form1.DT_LogFile.Rows.Count - 2)("Aktion"))
                    Assert.Empty(App.Dialogs.Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' The minimum is 8, so booking 4 out of 10 would leave 6, below the minimum, and a question
    ''' comes first.
    ''' </summary>
    <Fact>
    Public Sub StockOutUnderTheMinimumAsksFirstAndNoCancels()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim row = OpenA1("minimum.xml", 10D)
                    row("MinStockQty") = 8D
                    Book("4")
                    ' No declines the booking. The next FormBuchen step presses ButtonX3, after
                    ' which both the stock and the history are unchanged.
                    App.Dialogs.Answer(DialogResult.No)
                    App.Dialogs.Expect(Of FormBuchen)(Sub(b) b.ButtonX3.PerformClick())
                    f.ButtonAbgang.PerformClick()
                    Assert.Equal(10D, row("StockQty"))
                    Assert.Equal(0, Form1.DT_LogFile.Rows.Count)

                    Book("4")
                    ' Yes lets the booking through: 10 − 4 = 6. Each of the two attempts showed
                    ' the minimum warning once, so there are two messages.
                    App.Dialogs.Answer(DialogResult.Yes)
                    f.ButtonAbgang.PerformClick()
                    Assert.Equal(6D, row("StockQty"))
                    Assert.Equal(2, App.Dialogs.Messages.Count)
                    Assert.All(App.Dialogs.Messages, Sub(m) Assert.StartsWith("Dispatch undercut minimum asset", m))
                End Sub)
    End Sub

    <Fact>
    Public Sub AQuantityThatIsNotANumberIsRefused()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim row = OpenA1("nan.xml", 10D)
                    ' "3x" is not a number. The single queued OK answers the error box.
                    Book("3x")
                    App.Dialogs.Answer(DialogResult.OK)
                    f.ButtonAbgang.PerformClick()
                    ' Exactly one message was shown, and nothing was booked or logged.
                    Assert.Equal({"Zahlenfehler! Wert ungültig"}, App.Dialogs.Messages)
                    Assert.Equal(10D, row("StockQty"))
                    Assert.Equal(0, Form1.DT_LogFile.Rows.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub QuickBookingCreatesNoArticleBeyondTheDemoLimit()
        App.Run(Sub()
                    Dim f = App.Main()
                    ' Fills the table up to Form1.DEMOMax articles, numbered A1 upward. The checks
                    ' below expect this to be 49.
                    App.Open("limit.xml", Enumerable.Range(1, Form1.DEMOMax).Select(Function(i) New Object() {"A" & i, "Teil", 1D}).ToArray())
                    App.Dialogs.Messages.Clear()
                    Quick(Sub(q)
                              q.BT_Zugang.PerformClick()
                              q.CheckBoxX_FreeArtAllowed.Checked = True
                              ' No quantity is typed and OK is never pressed. The limit message
                              ' comes from moving focus off the number of the new article N50.
                              q.TB_ANr.Focus()
                              q.TB_ANr.Text = "N50"
                              q.TB_Menge.Focus()
                          End Sub)
                    App.Dialogs.Answer(DialogResult.OK)
                    f.Button_Schnellbuchen.PerformClick()
                    ' There are still 49 rows, so N50 was not created.
                    Assert.Equal(49, Form1.DT_Artikel.Rows.Count)
                    Assert.StartsWith("Demoversion speichert maximal 49 Datensätze", Assert.Single(App.Dialogs.Messages))
                End Sub)
    End Sub

    <Fact>
    Public Sub WithLastBookingReportingEachBookingWritesTheLastBookingFile()
        App.Run(Sub()
                    Dim f = App.Main()
                    OpenA1("lastbooking.xml", 10D)
                    ' The report file goes into the test folder. The shared reporting switch on
                    ' Form1 is turned off again in Finally.
                    Dim file = Path.Combine(App.Folder, "LastBooking.TXT")
                    Form1._LastBooking_Reporting = True
                    Form1._LastBooking_FileName = file
                    Try
                        Book("3", "RE-17", "K4711")
                        f.ButtonAbgang.PerformClick()
                        Book("5", "LS-2", "K1")
                        f.ButtonZugang.PerformClick()
                    Finally
                        Form1._LastBooking_Reporting = False
                    End Try
                    Dim lines = IO.File.ReadAllLines(file)
                    ' There is a header and one line after two bookings, so each booking rewrites
                    ' the file with only its own booking.
                    Assert.Equal(2, lines.Length)
                    Assert.StartsWith("Type;User;DateTime;ArtNr;ArtText;MaterialGroup;StockQty;", lines(0))
                    Dim fields = lines(1).Split(";"c)
                    ' The type is written in lower case. The stock is 12 after both bookings.
                    ' Fields 25 to 27 hold "5", the Vorgang and the Id/Kst of the in-booking.
                    Assert.Equal(New String() {"zugang", f.TextBoxUser.Text, "A1", "Schraube", "12", "5", "LS-2", "K1"},
                                 {fields(0), fields(1), fields(3), fields(4), fields(6), fields(25), fields(26), fields(27)})
                End Sub)
    End Sub
End Class
