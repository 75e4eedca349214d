' Part lists (Form_Partlist and part-list bookings) and the history window (Form_History and
' its four sub-dialogs), through Form1's own buttons.
Imports System.Linq

Public Class PartlistHistoryTests

    ''' <summary>Makes the article of that number the current row of the main grid.</summary>
    Private Shared Sub Pick(f As Form1, artNr As String)
        ' Find returns the row's index in the binding source's current view, which is the index
        ' Position expects. Setting Position makes that article the current row, and the booking
        ' and part-list buttons act on the current row.
        f.BindingSource1.Position = f.BindingSource1.Find("ArtNr", artNr)
    End Sub

    Private Shared Function Article(f As Form1, artNr As String) As DataRowView
        ' The returned view is bound to the article's row, so assigning a field through it (as the
        ' tests do with "Partlist") changes the table itself.
        Return CType(f.BindingSource1(f.BindingSource1.Find("ArtNr", artNr)), DataRowView)
    End Function

    Private Shared Function Stock(f As Form1, ParamArray artNrs As String()) As Decimal()
        ' The values come back in the order the numbers are given, converted to Decimal, so they
        ' can be compared with literal arrays such as {7D, 94D, 88D}.
        Return artNrs.Select(Function(a) CDec(Article(f, a)("StockQty"))).ToArray()
    End Function

    ''' <summary>The unexpected dialogs recorded since message number since.</summary>
    Private Shared Function Unexpected(since As Integer) As String
        ' Only messages from index since on are considered, so earlier tests and setup don't
        ' count. The result is "" when none match, and asserting it equals "" puts any unexpected
        ' dialog texts into the failure message.
        Return String.Join(" / ", App.Dialogs.Messages.Skip(since).Where(Function(m) m.StartsWith("unexpected")))
    End Function

    ''' <summary>
    ''' Clicks a button of an open dialog once the current step has ended, so that the dialog the
    ''' click opens is answered by the next queued step.
    ''' </summary>
    Private Shared Sub ClickLater(b As Button)
        ' BeginInvoke queues the click on the button's thread instead of running it now. Otherwise
        ' the modal sub-dialog would open inside the handler of the step that is still running.
        b.BeginInvoke(New Action(AddressOf b.PerformClick))
    End Sub

    ''' <summary>
    ''' Books qty of the current article out (ButtonAbgang) or in (ButtonZugang) and answers the
    ''' given number of message boxes that follow with OK.
    ''' </summary>
    Private Shared Sub Book(button As Button, qty As String, Optional messages As Integer = 0)
        ' The dialog step is queued before the click because the click opens FormBuchen modally
        ' and takes the next queued step at that moment.
        App.Dialogs.Expect(Of FormBuchen)(Sub(d)
                                              d.TextBoxX_Menge.Text = qty
                                              d.Button_OKExit.PerformClick()
                                          End Sub)
        ' The OK answers are queued after the dialog step, in the order the boxes appear. With
        ' messages = 0 nothing is queued.
        For i = 1 To messages
            App.Dialogs.Answer(DialogResult.OK)
        Next
        ' The click comes last, once every answer the booking needs is already waiting in the
        ' queue.
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Draws the first page of Form1's print document on a bitmap through its own BeginPrint and
    ''' PrintPage handlers, as printing does, without needing a printer.
    ''' </summary>
    Private Shared Sub PrintFirstPage(f As Form1)
        ' OnBeginPrint and OnPrintPage are protected members of PrintDocument, hence NonPublic.
        ' Invoking them raises the BeginPrint and PrintPage events that Form1 handles.
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' The page bounds match the bitmap, and the margin bounds are inset by 50 on each side: 50
        ' + 1000 = 1050 wide and 50 + 750 = 800 high.
        Using bmp As New Drawing.Bitmap(1100, 850), g = Drawing.Graphics.FromImage(bmp)
            ' BeginPrint is raised before the page so that the handlers start from the state a
            ' print job would give them.
            GetType(Drawing.Printing.PrintDocument).GetMethod("OnBeginPrint", flags).Invoke(f.PrintDocument1, {New Drawing.Printing.PrintEventArgs()})
            Dim page As New Drawing.Printing.PrintPageEventArgs(g, New Drawing.Rectangle(50, 50, 1000, 750), New Drawing.Rectangle(0, 0, 1100, 850), Nothing)
            ' Only one page is drawn, and whatever HasMorePages is left at is ignored.
            GetType(Drawing.Printing.PrintDocument).GetMethod("OnPrintPage", flags).Invoke(f.PrintDocument1, {page})
        End Using
    End Sub

    <Fact>
    Public Sub EditsAPartListAndKeepsItInItsFile()
        App.Run(Sub()
                    Dim f = App.Main()
                    ' The data file holds three articles, each given as number, text and stock.
                    App.Open("pl_edit.xml", {"SET1", "Set", 10D}, {"P1", "Schraube", 100D}, {"P2", "Mutter", 100D})
                    ' Messages up to here come from startup and opening, so Unexpected only looks
                    ' at what the part-list steps raise.
                    Dim since = App.Dialogs.Messages.Count
                    Pick(f, "SET1")
                    ' The step must be queued before the click below, which opens Form_Partlist
                    ' modally for the current article SET1.
                    App.Dialogs.Expect(Of Form_Partlist)(Sub(d)
                                                              d.TextBoxX_ArtNr.Text = "P1"
                                                              d.TextBoxX_Menge.Text = "2"
                                                              d.ButtonX_Add.PerformClick()
                                                              d.TextBoxX_ArtNr.Text = "P2"
                                                              d.TextBoxX_Menge.Text = "4"
                                                              d.ButtonX_Add.PerformClick()
                                                              d.ButtonX_Save.PerformClick()
                                                          End Sub)
                    f.BT_Partlist.PerformClick()

                    Assert.Equal("", Unexpected(since))
                    ' Saving stores the list's file name, built from the article number, in the
                    ' article's Partlist field.
                    Assert.Equal("PL_SET1.xml", Article(f, "SET1")("Partlist"))
                    Dim back As New DataSet
                    back.ReadXml(Path.Combine(App.Folder, "Partlist", "PL_SET1.xml"))
                    ' Each row is read back as "number:quantity", so both the order and the
                    ' quantities of the two added parts are checked.
                    Assert.Equal({"P1:2", "P2:4"}, From r As DataRow In back.Tables(0).Rows Select r("Partlist_ArtNr").ToString & ":" & r("PartList_Menge").ToString)

                    ' The grid's context menu opens the list again from its file.
                    Dim shown As New List(Of String)
                    ' The rows are collected inside the step because the dialog is gone once the
                    ' click returns, and Cancel closes it without saving again.
                    App.Dialogs.Expect(Of Form_Partlist)(Sub(d)
                                                              For Each r As DataGridViewRow In d.DataGridViewX1.Rows
                                                                  shown.Add(r.Cells("Col_ArtNr").Value & ":" & r.Cells("Col_Menge").Value)
                                                              Next
                                                              d.ButtonX_Cancel.PerformClick()
                                                          End Sub)
                    f.TStuecklisteToolStripMenuItem.PerformClick()
                    ' The reopened list shows the same rows as the file written above.
                    Assert.Equal({"P1:2", "P2:4"}, shown)
                End Sub)
    End Sub

    <Fact>
    Public Sub BookingAnArticleBooksItsParts()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("pl_book.xml", {"SET1", "Set", 10D}, {"P1", "Schraube", 100D}, {"P2", "Mutter", 100D})
                    Dim since = App.Dialogs.Messages.Count
                    ' Demo mode has the part-list module.
                    Assert.True(f.BT_Partlist.Enabled)
                    ' The part list as Form_Partlist writes it: the table's own XML.
                    Dim parts = Form1.DS1.Tables("Partlist").Clone()
                    ' The values follow the column order of the Partlist table, with the quantity
                    ' given as text.
                    parts.Rows.Add("P1", "Schraube", "2", "-", "+")
                    parts.Rows.Add("P2", "Mutter", "4", "-", "+")
                    Directory.CreateDirectory(Path.Combine(App.Folder, "Partlist"))
                    parts.WriteXml(Path.Combine(App.Folder, "Partlist", "PL_SET1.xml"))
                    ' Linking the file name to the article is all that turns SET1 into an article
                    ' with parts.
                    Article(f, "SET1")("Partlist") = "PL_SET1.xml"
                    Pick(f, "SET1")

                    ' Each part's booking is announced by a message box.
                    Book(f.ButtonAbgang, "3", 2)
                    ' Booking 3 sets out takes SET1 from 10 to 7. P1 drops by 3 × 2 = 6 to 94, and
                    ' P2 by 3 × 4 = 12 to 88.
                    Assert.Equal({7D, 94D, 88D}, Stock(f, "SET1", "P1", "P2"))
                    ' The log gets the set first and then its parts, each with its signed quantity
                    ' and the new stock in brackets.
                    Assert.Equal({"SET1 -3 (7)", "P1 -6 (94)", "P2 -12 (88)"},
                                 From r As DataRow In Form1.DT_LogFile.Rows Select r("Artikel").ToString & " " & r("Aktion").ToString)

                    Book(f.ButtonZugang, "3", 2)
                    ' Booking 3 back in reverses every change: 7 + 3 = 10, 94 + 6 = 100 and 88 +
                    ' 12 = 100.
                    Assert.Equal({10D, 100D, 100D}, Stock(f, "SET1", "P1", "P2"))
                    ' Three more log rows, one for the set and one for each part, make 6.
                    Assert.Equal(6, Form1.DT_LogFile.Rows.Count)
                    Assert.Equal("", Unexpected(since))

                    ' An article whose part-list file is gone.
                    Article(f, "SET1")("Partlist") = "PL_GONE.xml"
                    ' Only one box is answered, and it shows the access error for the missing
                    ' file.
                    Book(f.ButtonAbgang, "1", 1)
                    Assert.Equal("No Access to Partlist!", App.Dialogs.Messages.Last())
                    ' SET1 is still booked out (10 to 9), but P1 stays at 100 because no part list
                    ' could be read.
                    Assert.Equal({9D, 100D}, Stock(f, "SET1", "P1"))
                End Sub)
    End Sub

    ''' <summary>
    ''' A data file with bookings of today (A100 out 2, A200 in 5 and out 1) and an entry of last
    ''' month; A100 is the current article.
    ''' </summary>
    Private Shared Sub BookSome(f As Form1, name As String)
        App.Open(name, {"A100", "Schraube", 5D}, {"A200", "Mutter", 7D})
        ' This entry is dated a month back, so a filter on the current month leaves it out. It
        ' still counts wherever no period applies.
        Form1.DT_LogFile.Rows.Add(Date.Today.AddMonths(-1), "alt", Article(f, "A100")("Idx"), "A100", "Schraube", "-1 (4)")
        Pick(f, "A100")
        Book(f.ButtonAbgang, "2")
        Pick(f, "A200")
        Book(f.ButtonZugang, "5")
        Book(f.ButtonAbgang, "1")
        ' A100 is made current again, so a later change of the current row to A200 can only come
        ' from the history.
        Pick(f, "A100")
    End Sub

    <Fact>
    Public Sub HistoryNarrowsToAPeriodAndAText()
        App.Run(Sub()
                    Dim f = App.Main()
                    BookSome(f, "hist_period.xml")
                    Dim since = App.Dialogs.Messages.Count
                    ' Each step on the history counts what it shows, then opens the next sub-dialog.
                    Dim counts As New List(Of Integer)
                    App.Dialogs.Expect(Of Form_History)(Sub(h)
                                                            counts.Add(h.DataGridViewLog.Rows.Count)
                                                            ClickLater(h.BT_Zeitraum)
                                                        End Sub)
                    App.Dialogs.Expect(Of Form_HistoryZeitraum)(Sub(z)
                                                                    ' Controls.Find searches all nested controls. The
                                                                    ' check box whose name ends in the current month
                                                                    ' number is ticked, and indexing (0) fails if no
                                                                    ' such box exists.
                                                                    CType(z.Controls.Find("CheckBoxX" & Date.Today.Month, True)(0), CheckBox).Checked = True
                                                                    z.Button_OKExit.PerformClick()
                                                                End Sub)
                    App.Dialogs.Expect(Of Form_History)(Sub(h)
                                                            counts.Add(h.DataGridViewLog.Rows.Count)
                                                            ClickLater(h.BT_FilterAnpassen)
                                                        End Sub)
                    App.Dialogs.Expect(Of Form_HistoryFilterAnpassen)(Sub(a)
                                                                          a.TB_Filter.Text = "Mutter"
                                                                          ' After ButtonX19 the next history step counts only
                                                                          ' the rows that contain the text entered here.
                                                                          a.ButtonX19.PerformClick()
                                                                      End Sub)
                    App.Dialogs.Expect(Of Form_History)(Sub(h)
                                                            counts.Add(h.DataGridViewLog.Rows.Count)
                                                            ' Clicking an entry selects its article in the main grid.
                                                            Dim col = h.DataGridViewLog.Columns("xArtikel").Index
                                                            h.DataGridViewLog.CurrentCell = h.DataGridViewLog.Rows(0).Cells(col)
                                                            ' OnCellContentClick is protected, so reflection
                                                            ' raises CellContentClick the way a user's click
                                                            ' would. CurrentCell is set first, so the clicked
                                                            ' row is also the current one.
                                                            GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                                                                Invoke(h.DataGridViewLog, {New DataGridViewCellEventArgs(col, 0)})
                                                            h.BT_Close.PerformClick()
                                                        End Sub)
                    f.BT_History.PerformClick()
                    Assert.Equal("", Unexpected(since))
                    ' 4 rows are one old entry plus three bookings. The current month leaves the 3
                    ' bookings, and "Mutter" leaves A200's 2.
                    Assert.Equal({4, 3, 2}, counts)
                    ' Row 0 of the filtered history is an A200 entry, so clicking it moved the
                    ' main grid to A200.
                    Assert.Equal("A200", CType(f.BindingSource1.Current, DataRowView)("ArtNr"))
                    ' Closing the history leaves Form1's log binding without a filter.
                    Assert.True(String.IsNullOrEmpty(f.BindingSourceLog.Filter))
                End Sub)
    End Sub

    <Fact>
    Public Sub HistoryReadBackHoldsEveryBookingAndFiltersThem()
        App.Run(Sub()
                    Dim f = App.Main()
                    ' The log is written before opening, next to the data file with ".log"
                    ' appended. It has five tab-separated entries in consecutive months, and each
                    ' one's sixth field holds RE-1, LS-2 and so on.
                    IO.File.WriteAllLines(Path.Combine(App.Folder, "hist_reopen.xml.log"), {"RE-1", "LS-2", "RE-3", "LS-4", "LS-8"}.Select(
                        Function(v, i) String.Join(vbTab, {New Date(2026, i + 1, 1).ToString(), "anna", "1", "A100", "-1", v, "", "Schraube", ""})))
                    App.Open("hist_reopen.xml", {"A100", "Schraube", 5D})
                    ' The first count is the number of entries read from that log, which is 5.
                    Dim counts As New List(Of Integer) From {Form1.DT_LogFile.Rows.Count}
                    Using h As New Form_History
                        ' The text filter acts on Form1's BindingSourceLog. "RE" leaves RE-1 and
                        ' RE-3, which makes 2.
                        h.SetTextFilter("RE")
                        counts.Add(f.BindingSourceLog.Count)
                        ' The filter is removed before the form is disposed, so the shared log
                        ' binding is left unfiltered.
                        h.RemoveHistoryFilter()
                    End Using
                    Assert.Equal({5, 2}, counts)
                End Sub)
    End Sub

    <Fact>
    Public Sub HistoryShowsStatisticsAndPrintsTheChosenColumns()
        App.Run(Sub()
                    Dim f = App.Main()
                    BookSome(f, "hist_stats.xml")
                    Dim since = App.Dialogs.Messages.Count
                    Dim stats As New List(Of String)
                    Dim printed As New List(Of String)
                    App.Dialogs.Expect(Of Form_History)(Sub(h) ClickLater(h.BT_Statistik))
                    App.Dialogs.Expect(Of Form_HistoryTopList)(Sub(t)
                                                                   ' Each row sums one article's bookings in and out.
                                                                   ' A100 has out 2 plus the old out 1, which gives "+0
                                                                   ' -3", and A200 has in 5 and out 1.
                                                                   For Each r As DataRowView In t.BindingSource_TopView
                                                                       stats.Add(r("ArtNr") & " +" & r("ValuePlus") & " -" & r("ValueMinus"))
                                                                   Next
                                                                   t.Close()
                                                               End Sub)
                    App.Dialogs.Expect(Of Form_History)(Sub(h) ClickLater(h.BT_Druckspalten))
                    App.Dialogs.Expect(Of Form_HistorySettings)(Sub(s)
                                                                    ' The items checked before any change are recorded
                                                                    ' first, as the default print columns.
                                                                    For Each c In s.CheckedListBox1.CheckedItems
                                                                        printed.Add(CStr(c))
                                                                    Next
                                                                    For i = 0 To s.CheckedListBox1.Items.Count - 1
                                                                        ' Only Datum, xArtikel and Aktion stay checked, and
                                                                        ' every other item is unchecked.
                                                                        s.CheckedListBox1.SetItemChecked(i, {"Datum", "xArtikel", "Aktion"}.Contains(CStr(s.CheckedListBox1.Items(i))))
                                                                    Next
                                                                    s.ButtonX3.PerformClick()
                                                                End Sub)
                    App.Dialogs.Expect(Of Form_History)(Sub(h)
                                                            ' PreparePrintHistory fills DGV_Print with the
                                                            ' chosen columns before the page is drawn.
                                                            h.PreparePrintHistory()
                                                            Try
                                                                PrintFirstPage(f)
                                                            Catch ex As Exception
                                                                ' A print failure is recorded into printed, so it
                                                                ' shows up in the final assertion instead of leaving
                                                                ' the history dialog open.
                                                                printed.Add(ex.GetBaseException().Message)
                                                            End Try
                                                            For Each c As DataGridViewColumn In h.DGV_Print.Columns
                                                                printed.Add(c.Name)
                                                            Next
                                                            ' All 4 log rows are printed, because no filter is
                                                            ' active.
                                                            printed.Add(h.DGV_Print.Rows.Count.ToString)
                                                            h.BT_Close.PerformClick()
                                                        End Sub)
                    ' The settings dialog changes this shared value, so it is put back afterwards
                    ' for the other tests.
                    Dim saved = Form1._PrintingHistoryColumns
                    Try
                        f.BT_History.PerformClick()
                    Finally
                        Form1._PrintingHistoryColumns = saved
                    End Try
                    Assert.Equal("", Unexpected(since))
                    Assert.Equal({"A100 +0 -3", "A200 +5 -1"}, stats.OrderBy(Function(s) s))
                    ' The list holds six default columns, then the three chosen ones, then the row
                    ' count. Any printing exception would also appear in it.
                    Assert.Equal({"Datum", "User", "xArtikel", "xArtText", "Aktion", "Vorgang", "Id_Kst", "Datum", "xArtikel", "Aktion", "4"}, printed)
                End Sub)
    End Sub
End Class
