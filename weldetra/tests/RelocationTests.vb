' Relocation: "Umlagerung" moves the current article, or all marked
' rows after the question, to the location entered in Form_Change_Lagerort.
Public Class RelocationTests
    Private Shared Function Location(artNr As String) As Object
        ' Select filters the article table by an expression. Single fails on zero or several
        ' matches, so it also checks that the number is unique.
        Return Form1.DT_Artikel.Select("ArtNr = '" & artNr & "'").Single()("StorageLocation")
    End Function

    <Fact>
    Public Sub MovesOneArticleOrTheMarkedOnesAndCancelChangesNothing()
        App.Run(Sub()
                    Dim f = App.Main()
                    ' App.Open returns the data file's path, which is used later to read the saved
                    ' file back.
                    Dim file = App.Open("relocation.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 7D}, {"A300", "Scheibe", 9D})
                    Assert.True(f.ButtonUmlagerung.Enabled)
                    Dim grid = f.DataGridViewX1

                    ' One article: the dialog shows it, the grid and the history get the new location.
                    f.BindingSource1.Position = f.BindingSource1.Find("ArtNr", "A100")
                    ' The dialog is filled from the current article, so its number and text must
                    ' match A100.
                    App.Dialogs.Expect(Of Form_Change_Lagerort)(Sub(d)
                                                                    Assert.Equal("A100", d.LabelItem_ArtNr.Text)
                                                                    Assert.Equal("Schraube", d.LabelItem_ArtText.Text)
                                                                    d.TB_Lagerort1.Text = "R2"
                                                                    d.Button_OKExit.PerformClick()
                                                                End Sub)
                    f.ButtonUmlagerung.PerformClick()
                    ' Pending of 0 means every queued step was used by the click.
                    Assert.Equal(0, App.Dialogs.Pending)
                    Assert.Equal("R2", grid.CurrentRow.Cells("StorageLocation").Value)
                    Dim last = Form1.DT_LogFile.Rows(Form1.DT_LogFile.Rows.Count - 1)
                    Assert.Equal("A100", last("Artikel"))
                    ' The action text carries A100's stock of 5 in brackets.
                    Assert.Equal("Umlagerung (5)", last("Aktion"))
                    Assert.Equal("= [R2]", last("Vorgang"))
                    ' After saving, the file is read back to check that the new location is stored
                    ' on disk, not only in the grid.
                    f.BT_Save.PerformClick()
                    Dim back As New DataSet
                    back.ReadXml(file)
                    Assert.Equal("R2", back.Tables(0).Select("ArtNr = 'A100'").Single()("StorageLocation"))

                    ' Two marked rows, as a click on A300 and a Ctrl+click on A200 leave them.
                    grid.CurrentCell = grid.Rows(f.BindingSource1.Find("ArtNr", "A300")).Cells("ArtNr")
                    ' Selecting A200 adds it to the selection that setting CurrentCell gave A300.
                    grid.Rows(f.BindingSource1.Find("ArtNr", "A200")).Selected = True
                    ' Yes answers the question about moving every marked row. It is queued before
                    ' the dialog step because the question comes first.
                    App.Dialogs.Answer(DialogResult.Yes) _
                        .Expect(Of Form_Change_Lagerort)(Sub(d)
                                                             ' With several rows marked, the panel stays hidden.
                                                             Assert.False(d.GroupPanel1.Visible)
                                                             d.TB_Lagerort1.Text = "R3"
                                                             d.Button_OKExit.PerformClick()
                                                         End Sub)
                    f.ButtonUmlagerung.PerformClick()
                    Assert.Equal(0, App.Dialogs.Pending)
                    Assert.Equal("R3", Location("A200"))
                    Assert.Equal("R3", Location("A300"))
                    Assert.Equal("R2", Location("A100"))
                    ' In LIKE, "[[]" matches a literal "[". The three entries are the move of A100
                    ' and one move for each of the two marked rows.
                    Assert.Equal(3, Form1.DT_LogFile.Select("Vorgang LIKE '= [[]R%'").Length)

                    ' Cancel changes nothing.
                    grid.ClearSelection()
                    ' With the selection cleared, only the current row is marked, so the
                    ' single-article path runs without a question.
                    grid.CurrentCell = grid.Rows(f.BindingSource1.Find("ArtNr", "A100")).Cells("ArtNr")
                    Dim logCount = Form1.DT_LogFile.Rows.Count
                    App.Dialogs.Expect(Of Form_Change_Lagerort)(Sub(d)
                                                                    d.TB_Lagerort1.Text = "R9"
                                                                    d.Button_Cancel.PerformClick()
                                                                End Sub)
                    f.ButtonUmlagerung.PerformClick()
                    Assert.Equal(0, App.Dialogs.Pending)
                    Assert.Equal("R2", Location("A100"))
                    ' The log length is unchanged, so Cancel wrote no history entry.
                    Assert.Equal(logCount, Form1.DT_LogFile.Rows.Count)
                End Sub)
    End Sub
End Class
