' The main window's jobs: each group clicks Form1's own buttons and menu items and
' answers the dialogs they open.
Public Class MainWindowTests

    ''' <summary>
    ''' Returns the first row whose ArtNr equals artNr; Select gives an empty array when nothing
    ''' matches, and indexing it then throws.
    ''' </summary>
    Private Shared Function Row(artNr As String) As DataRow
        Return Form1.DT_Artikel.Select("ArtNr = '" & artNr & "'")(0)
    End Function

    Private Shared Function Current() As String
        ' Reads ArtNr of the row at the current position of BindingSource1 on the default Form1
        ' instance, so the asserts rely on f being that same instance.
        Return CType(Global.My.MyProject.Forms.Form1.BindingSource1.Current, DataRowView)("ArtNr").ToString
    End Function

    <Fact>
    Public Sub SearchesByNumberTextAndMore()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("search.xml", {"A100", "Schraube M4", 5D}, {"A200", "Mutter M4", 7D}, {"A300", "Scheibe", 0D})
                    Row("A300")("StorageLocation") = "Regal 2"
                    ' Auto-details is switched off for the number search, so a hit does not open
                    ' the details window, which no handler here answers; Finally puts the shared
                    ' setting back.
                    Dim autoDetails = Form1.SearchAutoDetails
                    Form1.SearchAutoDetails = False
                    Try
                        f.TextBoxX_SearchArtNr.Text = "A200"
                        f.BT_SearchArtNr.PerformClick()
                        Assert.Equal("A200", Current())

                        ' The OK is queued before the click because the not-found message box
                        ' opens inside it and would otherwise block.
                        App.Dialogs.Answer(DialogResult.OK)
                        f.TextBoxX_SearchArtNr.Text = "A999"
                        f.BT_SearchArtNr.PerformClick()
                        Assert.Contains("Gewünschter Datensatz nicht (mehr) vorhanden!", App.Dialogs.Messages.Last())
                    Finally
                        Form1.SearchAutoDetails = autoDetails
                    End Try

                    f.TextBoxX_SearchArtNr.Text = "M4"
                    f.BT_SearchArtText.PerformClick()
                    ' "M4" occurs in the texts of A100 and A200 only, so two of the three rows
                    ' stay listed and the filter switch turns on.
                    Assert.Equal(2, f.BindingSource1.Count)
                    Assert.True(f.SwitchButton_FilterOFF.Value)

                    ' Turning the switch off removes the filter: all three rows are listed again
                    ' and the label reads "Filter OFF".
                    f.SwitchButton_FilterOFF.Value = False
                    Assert.Equal(3, f.BindingSource1.Count)
                    Assert.Equal("Filter OFF", f.LabelItem_Filter.Text)

                    ' Form_SuchMehr: the typed text filters the location column.
                    App.Dialogs.Expect(Of Form_SuchMehr)(Sub(d)
                                                             d.TextBoxX1.Text = "Regal%"
                                                             d.BT_Lagerort.PerformClick()
                                                         End Sub)
                    f.TextBoxX_SearchArtNr.Text = ""
                    ' The search box is emptied first; after the click it holds the value typed
                    ' into Form_SuchMehr.
                    f.BT_SearchMehr.PerformClick()
                    ' Only A300 has a location, "Regal 2", which "Regal%" matches as a prefix.
                    Assert.Equal(1, f.BindingSource1.Count)
                    Assert.Equal("A300", Current())
                    Assert.Equal("Regal%", f.TextBoxX_SearchArtNr.Text)
                    ' The location filter is removed so that the index jump below starts from the
                    ' full list.
                    f.SwitchButton_FilterOFF.Value = False

                    ' The index jump opens the details of the article it finds (SearchAutoDetails).
                    Dim details As String = Nothing
                    App.Dialogs.Expect(Of Form_SuchMehr)(Sub(d)
                                                             ' The Idx value of A200 is typed in, so the jump
                                                             ' must land on A200.
                                                             d.TextBoxX1.Text = Row("A200")("Idx").ToString
                                                             ' BeginInvoke lets the handler return first; the
                                                             ' click then runs in the dialog's message loop,
                                                             ' opens Form2 from there, and the dialog is closed
                                                             ' afterwards.
                                                             d.BeginInvoke(Sub()
                                                                               d.BT_Index.PerformClick()
                                                                               d.Close()
                                                                           End Sub)
                                                         End Sub).Expect(Of Form2)(Sub(d)
                                                                                       ' This handler belongs to the details window the
                                                                                       ' index jump opens; it records the shown article
                                                                                       ' number and cancels, so nothing is changed.
                                                                                       details = d.TextBoxArtNr.Text
                                                                                       d.Button_Cancel.PerformClick()
                                                                                   End Sub)
                    ' Auto-details on is what makes the index jump open Form2; Finally resets it
                    ' even if the click throws.
                    Form1.SearchAutoDetails = True
                    Try
                        f.BT_SearchMehr.PerformClick()
                    Finally
                        Form1.SearchAutoDetails = autoDetails
                    End Try
                    Assert.Equal("A200", details)
                End Sub)
    End Sub

    <Fact>
    Public Sub OneClickFilterNarrowsAndSwitchTurnsItOff()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("oneclick.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 7D}, {"B300", "Schraube lang", 1D})
                    ' A click into a cell fills these two fields (DataGridViewX1_CellContentClick).
                    f.LabelX_1ClickFilterSearchType.Text = f.DataGridViewX1.Columns("ArtText").HeaderText
                    f.TextBoxX_1ClickFilterSearchValue.Text = "Schraube"
                    ' "Schraube" matches A100 and B300 ("Schraube lang"), two of the three rows.
                    f.ButtonX1.PerformClick()
                    Assert.Equal(2, f.BindingSource1.Count)

                    f.LabelX_1ClickFilterSearchType.Text = f.DataGridViewX1.Columns("ArtNr").HeaderText
                    f.TextBoxX_1ClickFilterSearchValue.Text = "B"
                    ' The second click adds to the first filter: of the two listed rows only B300
                    ' has "B" in its number, and the label shows the conditions joined with "and".
                    f.ButtonX1.PerformClick()
                    Assert.Equal(1, f.BindingSource1.Count)
                    Assert.Contains("and", f.LabelItem_Filter.Text)

                    ' Switching off lists all three rows, disables the switch and leaves B300 as
                    ' the current row.
                    f.SwitchButton_FilterOFF.Value = False
                    Assert.Equal(3, f.BindingSource1.Count)
                    Assert.False(f.SwitchButton_FilterOFF.Enabled)
                    Assert.Equal("B300", Current())
                End Sub)
    End Sub

    ''' <summary>
    ''' Queues a handler for the next Form_Input_Box: it types the text and confirms with OK.
    ''' </summary>
    Private Shared Sub Type(text As String)
        App.Dialogs.Expect(Of Form_Input_Box)(Sub(d)
                                                  d.TextBoxX1.Text = text
                                                  d.BT_OK.PerformClick()
                                              End Sub)
    End Sub

    ''' <summary>
    ''' Queues a handler for the next Form_SelectWg: it selects entry, which must be among the items
    ''' shown, and confirms.
    ''' </summary>
    Private Shared Sub Choose(entry As String)
        App.Dialogs.Expect(Of Form_SelectWg)(Sub(d)
                                                 d.ListBoxAdv1.SelectedItem = entry
                                                 d.Button_OKExit.PerformClick()
                                             End Sub)
    End Sub

    <Fact>
    Public Sub FilterDropDownItemsListsCalcAndLocks()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("filter.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 12D}, {"A300", "Scheibe", 2D})
                    ' The first two suppliers begin alike, A200 keeps two locations separated by a
                    ' comma, and only A300 carries a lock.
                    Row("A100")("Supplier") = "Würth" : Row("A100")("MaterialGroup") = "Schrauben" : Row("A100")("PR1") = 2D
                    Row("A200")("Supplier") = "Würth GmbH" : Row("A200")("StorageLocation") = "R1,R2" : Row("A200")("PR1") = 0.5D
                    Row("A300")("Supplier") = "Bossard" : Row("A300")("LockState") = "LOCKED by x"

                    ' The drop-down names its column items after the grid's headers.
                    f.ButtonItem16.ShowDropDown()
                    f.ButtonItem16.HideDropDown()
                    Assert.Equal(f.DataGridViewX1.Columns("Supplier").HeaderText, f.BTx1_Lieferant.Text)
                    Assert.Equal(f.DataGridViewX1.Columns("Num3").HeaderText, f.BTx1_Num3.Text)

                    ' One handler serves all column items of ButtonItem16; the value may end in %.
                    Type("Würth%")
                    ' The trailing % matches both suppliers that begin with the typed text, so
                    ' A100 and A200 are listed.
                    f.BTx1_Lieferant.PerformClick()
                    Assert.Equal(2, f.BindingSource1.Count)
                    ' A stock of 12 belongs to A200 alone.
                    Type("12")
                    f.BTx1_Bestand.PerformClick()
                    Assert.Equal(1, f.BindingSource1.Count)
                    Assert.Equal("A200", Current())

                    ' Variable Filter: the expression is edited as a whole; a wrong one is reported.
                    Type("StockQty < 10")
                    ' Stock below 10 holds for A100 (5) and A300 (2); A300 is listed although it
                    ' failed the supplier filter, so this expression replaces the earlier one.
                    f.ButtonItem4.PerformClick()
                    Assert.Equal(2, f.BindingSource1.Count)
                    Type("StockQty <")
                    ' OK answers the message about the invalid expression: exactly one message is
                    ' added and the previous filter stays in force.
                    App.Dialogs.Answer(DialogResult.OK)
                    Dim before = App.Dialogs.Messages.Count
                    f.ButtonItem4.PerformClick()
                    Assert.Equal(before + 1, App.Dialogs.Messages.Count)
                    Assert.Equal(2, f.BindingSource1.Count)
                    Assert.Equal("StockQty < 10", f.BindingSource1.Filter)

                    ' Bar2's Warengruppen / Lagerorte: an entry of the program's lists filters the list.
                    Form1.GBListWaregroups.Clear() : Form1.GBListWaregroups.Add("Schrauben")
                    Form1.GBListLocations.Clear() : Form1.GBListLocations.Add("R1") : Form1.GBListLocations.Add("R2")
                    ' Only A100 has the group "Schrauben".
                    Choose("Schrauben")
                    f.ButtonItem_Warengruppe.PerformClick()
                    Assert.Equal("A100", Current())
                    Assert.Equal(1, f.BindingSource1.Count)
                    ' R2 matches A200, whose location field is "R1,R2", so an entry inside a
                    ' comma-separated list is found.
                    Choose("R2")
                    f.ButtonItem_Lagerort.PerformClick()
                    Assert.Equal("A200", Current())
                    Assert.Equal(1, f.BindingSource1.Count)

                    ' Calc: stock values of the listed rows recalculated, their sum shown.
                    f.SwitchButton_FilterOFF.Value = False
                    Dim sum As String = Nothing
                    App.Dialogs.Expect(Of Form_Lagerwert)(Sub(d)
                                                              sum = d.TextBoxSumme.Text
                                                              d.Close()
                                                          End Sub)
                    f.ButtonX2.PerformClick()
                    Assert.Equal(10D, CDec(Row("A100")("SumPR1")))
                    Assert.Equal(6D, CDec(Row("A200")("SumPR1")))
                    Assert.Equal(16D.ToString(Form1.Decimal_Currency), sum)

                    ' Record locks: shown, then all released.
                    f.BT_LockShow.PerformClick()
                    Assert.Equal(1, f.BindingSource1.Count)
                    Assert.True(f.BT_LockEnable.Enabled)
                    ' Yes confirms releasing the locks; afterwards LockState is empty, the filter
                    ' is gone and the button is disabled again.
                    App.Dialogs.Answer(DialogResult.Yes)
                    f.BT_LockEnable.PerformClick()
                    Assert.Equal(DBNull.Value, Row("A300")("LockState"))
                    Assert.Equal(3, f.BindingSource1.Count)
                    Assert.False(f.BT_LockEnable.Enabled)
                    ' No queued handler or answer may be left unused.
                    Assert.Equal(0, App.Dialogs.Pending)
                End Sub)
    End Sub

    ''' <summary>Raises FormClosing, whose handler keeps the view settings, without closing the window.</summary>
    Private Shared Sub RaiseFormClosing(f As Form1)
        ' OnFormClosing is not public, so it is looked up on Form with NonPublic binding and
        ' invoked on f, raising FormClosing with a user-closing reason.
        GetType(Form).GetMethod("OnFormClosing", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(f, {New FormClosingEventArgs(CloseReason.UserClosing, False)})
    End Sub

    <Fact>
    Public Sub ViewTogglesFollowAndKeepTheSettings()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("view.xml", {"A100", "Schraube", 5D})
                    ' Shown sets each toggle and its control from My.Settings; FormClosing keeps them there.
                    Dim settings = Global.My.MySettingsProperty.Settings
                    ' Each tuple pairs a menu toggle, the control it shows or hides, and the
                    ' setting's value at the start; that value is captured so it can still be
                    ' compared after the clicks have changed the settings.
                    Dim pairs = {Tuple.Create(f.ButtonItem10, CType(f.GroupPanel_ArtItem, Control), settings.ShowPanelInfoText),
                                 Tuple.Create(f.ButtonItem14, CType(f.Bar_StatusLine, Control), settings.ShowStatusZeile),
                                 Tuple.Create(f.ButtonItem13, CType(f.ButtonX_Details, Control), settings.ShowDetails)}
                    For Each p In pairs
                        Assert.Equal(p.Item3, p.Item1.Checked)
                        Assert.Equal(p.Item3, p.Item2.Visible)
                    Next
                    Assert.Equal(settings.ShowSchnellwahl, f.ButtonItem_Schnellwahl.Checked)
                    Assert.Equal(settings.ShowSchnellwahl, f.BT_Schnellwahl.Visible)
                    Try
                        For Each p In pairs
                            ' Each click flips its control's visibility away from the stored
                            ' setting.
                            p.Item1.PerformClick()
                            Assert.Equal(Not p.Item3, p.Item2.Visible)
                        Next
                        f.ButtonItem_Schnellwahl.PerformClick()
                        Assert.Equal(Not settings.ShowSchnellwahl, f.BT_Schnellwahl.Visible)

                        ' The flipped states reach My.Settings only when FormClosing is raised.
                        RaiseFormClosing(f)
                        Assert.Equal(Not pairs(0).Item3, settings.ShowPanelInfoText)
                        Assert.Equal(Not pairs(1).Item3, settings.ShowStatusZeile)
                        Assert.Equal(Not pairs(2).Item3, settings.ShowDetails)

                        ' InfoText off keeps Details on, though its button sits in the InfoText panel.
                        If f.ButtonItem10.Checked Then f.ButtonItem10.PerformClick()
                        If Not f.ButtonItem13.Checked Then f.ButtonItem13.PerformClick()
                        RaiseFormClosing(f)
                        Assert.True(settings.ShowDetails)
                    Finally
                        ' Every toggle is clicked back to its starting state and closing is raised
                        ' again, so My.Settings leave the test as they entered it, even after a
                        ' failed assert.
                        For Each p In pairs
                            If p.Item1.Checked <> p.Item3 Then p.Item1.PerformClick()
                        Next
                        If f.BT_Schnellwahl.Visible <> settings.ShowSchnellwahl Then f.ButtonItem_Schnellwahl.PerformClick()
                        RaiseFormClosing(f)
                    End Try
                    Assert.Equal(pairs(0).Item3, settings.ShowPanelInfoText)
                End Sub)
    End Sub

    <Fact>
    Public Sub SavesQuickAsAndBacksUp()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim file = App.Open("save.xml", {"A100", "Schraube", 5D})
                    ' Reads a saved file into a fresh DataSet and counts the rows of its first
                    ' table, which is what was actually written to disk.
                    Dim count = Function(name As String)
                                    Dim back As New DataSet
                                    back.ReadXml(name)
                                    Return back.Tables(0).Rows.Count
                                End Function

                    ' Columns are filled by position: the first is left as Nothing, followed by
                    ' ArtNr and text.
                    Form1.DT_Artikel.Rows.Add(Nothing, "A200", "Mutter")
                    ' Quick save writes both rows to the open file.
                    f.ButtonQuickSave.PerformClick()
                    Assert.Equal(2, count(file))

                    Form1.DT_Artikel.Rows.Add(Nothing, "A300", "Scheibe")
                    f.BT_Save.PerformClick()
                    Assert.Equal(3, count(file))

                    ' The answers are used in order: Yes confirms the backup, OK closes the
                    ' success message.
                    App.Dialogs.Answer(DialogResult.Yes).Answer(DialogResult.OK)
                    f.BT_Backup.PerformClick()
                    ' Backup names append the day as yyyyMMdd and ".BAK" to the data file, to its
                    ' ".LOG" and to its ".CONF".
                    Dim day = Date.Now.ToString("yyyyMMdd")
                    Assert.True(IO.File.Exists(file & day & ".BAK"))
                    Assert.True(IO.File.Exists(file & ".LOG" & day & ".BAK"))
                    Assert.True(IO.File.Exists(file & ".CONF" & day & ".BAK"))
                    Assert.Contains("Daten gesichert", App.Dialogs.Messages.Last())

                    ' Save as: the dialog's file name box and its Save button.
                    Dim copy = Path.Combine(App.Folder, "saveas.xml")
                    ' The save dialog is handled as a plain Form; PickFile enters the name and
                    ' saves.
                    App.Dialogs.Expect(Of Form)(Sub(d) App.PickFile(d, copy))
                    f.BT_SaveAs.PerformClick()
                    ' After Save as, the new path is the open file: the label shows it, it holds
                    ' all three rows, and the "~" side file exists for it but no longer for the
                    ' old file.
                    Assert.Equal(copy, f.LabelItem_DataFile.Text)
                    Assert.Equal(3, count(copy))
                    Assert.True(IO.File.Exists(copy & ".~"))
                    Assert.False(IO.File.Exists(file & ".~"))
                    Assert.Equal(0, App.Dialogs.Pending)
                End Sub)
    End Sub

    <Fact>
    Public Sub StockValueRecalculationAndMinimumStock()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("value.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 2D}, {"A300", "Scheibe", 0D})
                    Row("A100")("PR1") = 1.5D : Row("A100")("PR2") = 3D : Row("A100")("MinStockQty") = 2D
                    Row("A200")("PR1") = 4D : Row("A200")("MinStockQty") = 3D
                    Row("A300")("PR1") = 9D : Row("A300")("SumPR1") = 99D

                    ' Sums are stock times price: A100 5 × 1.5 = 7.5 and 5 × 3 = 15, A200 2 × 4 =
                    ' 8; A300 has stock 0, so its earlier 99 is emptied even though it has a
                    ' price.
                    f.BT_Recalc.PerformClick()
                    Assert.Equal(7.5D, CDec(Row("A100")("SumPR1")))
                    Assert.Equal(15D, CDec(Row("A100")("SumPR2")))
                    Assert.Equal(8D, CDec(Row("A200")("SumPR1")))
                    Assert.Equal(DBNull.Value, Row("A300")("SumPR1"))
                    ' A price cleared: its sum is emptied, not left at the old value.
                    Row("A200")("PR1") = DBNull.Value
                    f.BT_Recalc.PerformClick()
                    Assert.Equal(DBNull.Value, Row("A200")("SumPR1"))
                    ' The price is restored and recalculated, so the totals below include A200
                    ' again.
                    Row("A200")("PR1") = 4D
                    f.BT_Recalc.PerformClick()

                    Dim shown As String() = Nothing
                    App.Dialogs.Expect(Of Form_Lagerwert)(Sub(d)
                                                              shown = {d.TextBoxSumme.Text, d.TB_Summe2.Text, d.TextBoxBestand.Text, d.TextBoxPos.Text}
                                                              d.Close()
                                                          End Sub)
                    ' Expected totals: price-1 sums 7.5 + 8 = 15.5, price-2 sums 15, stock 5 + 2 +
                    ' 0 = 7, and three positions.
                    f.BT_ShowSumme.PerformClick()
                    Assert.Equal({15.5D.ToString(Form1.Decimal_Currency), 15D.ToString(Form1.Decimal_Currency), "7", "3"}, shown)

                    ' Minimum stock: only A200 lies below its minimum (2 < 3); A300 has none.
                    f.BT_BstCheck.PerformClick()
                    Assert.Equal(1, f.BindingSource1.Count)
                    Assert.Equal("A200", Current())
                    f.SwitchButton_FilterOFF.Value = False
                End Sub)
    End Sub

    <Fact>
    Public Sub MarkerIsSetAndReset()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("marker.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 2D})
                    ' The marker applies to the current row, so A200 is made current first.
                    f.BindingSource1.Position = f.BindingSource1.Find("ArtNr", "A200")
                    ' The dialog the menu item opens is accepted unchanged; the current row stores
                    ' the chosen colour as its ARGB value in text, here black, and A100 stays
                    ' unmarked.
                    App.Dialogs.Expect(Of Form)(Sub(d) d.DialogResult = DialogResult.OK)
                    f.ToolStripMenuItem2.PerformClick()
                    Assert.Equal(Drawing.Color.Black.ToArgb.ToString, Row("A200")("Color1"))
                    Assert.Equal(DBNull.Value, Row("A100")("Color1"))

                    ' Resetting clears the colour of the current row.
                    f.ToolStripMenuItem3.PerformClick()
                    Assert.Equal(DBNull.Value, Row("A200")("Color1"))
                    Assert.Equal(0, App.Dialogs.Pending)
                End Sub)
    End Sub

    <Fact>
    Public Sub DeletesMarkedRowsAndZeroStock()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("delete.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 0D}, {"A300", "Scheibe", 0D}, {"A400", "Stift", 4D})
                    ' BT_Markieren selects the current row, A100, in the cleared grid.
                    f.BindingSource1.Position = f.BindingSource1.Find("ArtNr", "A100")
                    f.DataGridViewX1.ClearSelection()
                    f.BT_Markieren.PerformClick()
                    Assert.Equal(1, f.DataGridViewX1.SelectedRows.Count)

                    ' No keeps the row; the following Yes deletes it from the table and writes one
                    ' log entry for it.
                    App.Dialogs.Answer(DialogResult.No)
                    f.BT_DelItem.PerformClick()
                    Assert.Equal(4, f.BindingSource1.Count)
                    App.Dialogs.Answer(DialogResult.Yes)
                    f.BT_DelItem.PerformClick()
                    Assert.Equal(3, f.BindingSource1.Count)
                    Assert.Empty(Form1.DT_Artikel.Select("ArtNr = 'A100'"))
                    Assert.Equal(1, Form1.DT_LogFile.Select("Artikel = 'A100'").Length)

                    ' Zero stock: only the rows inside the filter, which comes back afterwards.
                    f.TextBoxX_SearchArtNr.Text = "t"
                    f.BT_SearchArtText.PerformClick()
                    Dim myFilter = f.BindingSource1.Filter
                    ' Yes confirms; only A200 is deleted and the text filter is set again, so A300
                    ' and A400 remain once the switch is off.
                    App.Dialogs.Answer(DialogResult.Yes)
                    f.ButtonItem_Del0Bestand.PerformClick()
                    Assert.Equal(myFilter, f.BindingSource1.Filter)
                    f.SwitchButton_FilterOFF.Value = False
                    Assert.Equal({"A300", "A400"}, Form1.DT_Artikel.Select("", "ArtNr").Select(Function(r) r("ArtNr").ToString))

                    ' Both remaining rows get selected.
                    f.BT_MarkAll.PerformClick()
                    Assert.Equal(2, f.DataGridViewX1.SelectedRows.Count)

                    ' A filter with OR stays one condition: A400, which has stock, is kept.
                    f.BindingSource1.Filter = "ArtNr = 'A400' OR ArtNr = 'A300'"
                    ' Of the two rows the filter lists, only A300 has zero stock, so only A300 is
                    ' deleted.
                    App.Dialogs.Answer(DialogResult.Yes)
                    f.ButtonItem_Del0Bestand.PerformClick()
                    f.BindingSource1.RemoveFilter()
                    Assert.Equal({"A400"}, Form1.DT_Artikel.Select("", "ArtNr").Select(Function(r) r("ArtNr").ToString))
                    Assert.Equal(0, App.Dialogs.Pending)
                End Sub)
    End Sub

    <Fact>
    Public Sub ChangesGroupTextAndDateOfMarkedRows()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("change.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 2D}, {"A300", "Scheibe", 1D})
                    Form1.GBListWaregroups.Clear() : Form1.GBListWaregroups.Add("Kleinteile")
                    ' mark selects exactly the grid rows whose ArtNr is listed here, after
                    ' clearing any other selection.
                    Dim marked = {"A100", "A300"}
                    Dim mark = Sub()
                                   f.DataGridViewX1.ClearSelection()
                                   For Each r As DataGridViewRow In f.DataGridViewX1.Rows
                                       r.Selected = marked.Contains(r.Cells("ArtNr").Value.ToString)
                                   Next
                               End Sub
                    mark()

                    ' Each change is prepared as value handler first, then Yes for the
                    ' confirmation, then the click that uses both.
                    Choose("Kleinteile")
                    App.Dialogs.Answer(DialogResult.Yes)
                    f.BT_ChangeWg.PerformClick()

                    ' Each change moves the current row through the marked rows: mark them again.
                    mark()
                    Type("rot")
                    App.Dialogs.Answer(DialogResult.Yes)
                    f.BT_ChangeF3.PerformClick()

                    mark()
                    ' The chosen day is set in the picker and confirmed; the check below compares
                    ' only the day part of the stored value.
                    App.Dialogs.Expect(Of Form_Datum)(Sub(d)
                                                          d.DateTimeInput1.Value = New Date(2024, 3, 15)
                                                          d.Button_OK.PerformClick()
                                                      End Sub)
                    App.Dialogs.Answer(DialogResult.Yes)
                    f.BT_ChangeDT2.PerformClick()

                    For Each a In marked
                        Assert.Equal("Kleinteile", Row(a)("MaterialGroup"))
                        Assert.Equal("rot", Row(a)("TextF3"))
                        Assert.Equal(New Date(2024, 3, 15), CDate(Row(a)("DT2")).Date)
                    Next
                    ' A200 was never marked, so all three of its fields stay empty.
                    Assert.Equal(DBNull.Value, Row("A200")("MaterialGroup"))
                    Assert.Equal(DBNull.Value, Row("A200")("TextF3"))
                    Assert.Equal(DBNull.Value, Row("A200")("DT2"))

                    Assert.Equal(0, App.Dialogs.Pending)
                End Sub)
    End Sub

    <Fact>
    Public Sub StoragePlacesAndListScanner()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim file = App.Open("places.xml", {"A100", "Schraube", 5D}, {"A100@R1", "Schraube", 2D}, {"A1000", "Bolzen", 1D}, {"A200", "Mutter", 3D})
                    Row("A100")("StorageLocation") = "R1,R2" : Row("A100")("MaterialGroup") = "Schrauben"
                    Row("A200")("StorageLocation") = "R3" : Row("A200")("Supplier") = "Würth"

                    f.BindingSource1.Position = f.BindingSource1.Find("ArtNr", "A100@R1")
                    ' From the current row A100@R1 two rows are listed, although three numbers
                    ' begin with A100, so not every such number is taken.
                    f.BT_LagerplatzAnzeige.PerformClick()
                    Assert.Equal(2, f.BindingSource1.Count)

                    ' The scanner reads every row, whatever the filter, and keeps the filter.
                    IO.File.Delete(file & ".conf")
                    ' Yes starts the scan and OK closes the message at its end.
                    App.Dialogs.Answer(DialogResult.Yes).Answer(DialogResult.OK)
                    f.BT_ListScanner.PerformClick()
                    ' The two-row filter is kept, yet R3 comes from A200, which lies outside it,
                    ' so the scanner reads every row; "R1,R2" is split at the comma.
                    Assert.Equal(2, f.BindingSource1.Count)
                    Assert.Equal({"R1", "R2", "R3"}, Form1.GBListLocations.Cast(Of String).OrderBy(Function(x) x))
                    Assert.Equal({"Schrauben"}, Form1.GBListWaregroups.Cast(Of String))
                    Assert.Equal({"Würth"}, Form1.GBListSupplier.Cast(Of String))
                    Assert.True(IO.File.Exists(file & ".conf"))
                    f.SwitchButton_FilterOFF.Value = False
                    Assert.Equal(0, App.Dialogs.Pending)
                End Sub)
    End Sub

End Class
