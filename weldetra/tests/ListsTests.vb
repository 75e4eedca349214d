' Lists: Form_Add_Wg edits the program's lists from the "Listen" menu, and the .conf file
' written on saving keeps them.
Public Class ListsTests

    <Fact>
    Public Sub MaterialGroupsAddRemoveAndRefuseAnEmptyEntry()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("listen.xml", {"A1", "Schraube", 1D})
                    ' The material-group list starts with the single entry "Alt", which the dialog
                    ' must show when it opens and which is deleted further down.
                    Form1.GBListWaregroups.Clear()
                    Form1.GBListWaregroups.Add("Alt")
                    ' Messages shown before this point are skipped in the message assertion below,
                    ' so only the two texts this test causes are compared.
                    Dim seen = App.Dialogs.Messages.Count

                    ' Steps that open a message box run after the dialog's timer tick (BeginInvoke).
                    Dim shown As String() = Nothing
                    App.Dialogs.Expect(Of Form_Add_Wg)(Sub(d)
                                                           shown = d.ListBox1.Items.Cast(Of String)().ToArray()
                                                           ' The spaces around the text are dropped when the
                                                           ' entry is added: the list ends up as "Schrauben",
                                                           ' not " Schrauben ".
                                                           d.TextBoxX1.Text = " Schrauben "
                                                           d.ButtonX_Add.PerformClick()
                                                           ' Clearing first leaves "Alt" as the only selected
                                                           ' item, so the delete removes that entry and not the
                                                           ' one just added.
                                                           d.ListBox1.ClearSelected()
                                                           d.ListBox1.SelectedItem = "Alt"
                                                           ' The delete opens a confirmation box, so
                                                           ' BeginInvoke runs it after the handler has
                                                           ' returned, inside the dialog's own message loop.
                                                           d.BeginInvoke(New Action(AddressOf d.ButtonX_Delete.PerformClick))
                                                       End Sub)
                    ' This Yes answers the delete confirmation t_MarkierteEintraegeloeschen;
                    ' without it "Alt" would stay in the list.
                    App.Dialogs.Answer(DialogResult.Yes)
                    App.Dialogs.Expect(Of Form_Add_Wg)(Sub(d)
                                                           ' Text made only of spaces is refused with
                                                           ' t_BitteWerteEingeben, answered OK below, and adds
                                                           ' nothing to the list.
                                                           d.TextBoxX1.Text = "  "
                                                           d.BeginInvoke(New Action(AddressOf d.ButtonX_Add.PerformClick))
                                                       End Sub)
                    App.Dialogs.Answer(DialogResult.OK)
                    App.Dialogs.Expect(Of Form_Add_Wg)(Sub(d) d.ButtonX_Close.PerformClick())
                    ' All handlers and answers are set up before this click, because the dialog
                    ' runs modally inside it.
                    f.BT_Warengruppen.PerformClick()

                    Assert.Equal({"Alt"}, shown)
                    Assert.Equal({"Schrauben"}, Form1.GBListWaregroups.Cast(Of String)().ToArray())
                    Assert.Equal({Class1.t_MarkierteEintraegeloeschen, Class1.t_BitteWerteEingeben}, App.Dialogs.Messages.Skip(seen))
                    Assert.Equal(0, App.Dialogs.Pending)
                End Sub)
    End Sub

    <Fact>
    Public Sub ALocationAddedIsKeptInTheConfFile()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim file = App.Open("conf.xml", {"A1", "Schraube", 1D})
                    ' Emptied first, so the location typed in the dialog is the only entry the
                    ' list can hold.
                    Form1.GBListLocations.Clear()
                    App.Dialogs.Expect(Of Form_Add_Wg)(Sub(d)
                                                           d.TextBoxX1.Text = "Gerüst 3"
                                                           d.ButtonX_Add.PerformClick()
                                                           d.ButtonX_Close.PerformClick()
                                                       End Sub)
                    f.BT_Lagerorte.PerformClick()
                    Form1.GBListSupplier.Clear()
                    Form1.GBListSupplier.Add("Würth")

                    f.BT_Save.PerformClick()
                    ' The list is emptied after saving, so an entry seen after ReadConfFile can
                    ' only come from the .conf file named after the data file.
                    Form1.GBListLocations.Clear()
                    ReadConfFile(file & ".conf")
                    Assert.Equal({"Gerüst 3"}, Form1.GBListLocations.Cast(Of String)().ToArray())
                    ' Read again, the suppliers replace the list as the other lists do.
                    Assert.Equal({"Würth"}, Form1.GBListSupplier.Cast(Of String)().ToArray())
                End Sub)
    End Sub
End Class
