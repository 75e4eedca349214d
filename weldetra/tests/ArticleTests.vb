' New article and article details: "Datensatz anlegen" asks for the number and the
' opening stock, then Form2 takes the fields; "Details" edits another article.
Public Class ArticleTests
    ''' <summary>
    ''' Looks up an article in Form1's shared article table by its number. Single throws unless
    ''' exactly one row matches, so every use also checks that the number is unique.
    ''' </summary>
    Private Shared Function Row(artNr As String) As DataRow
        Return Form1.DT_Artikel.Select("ArtNr = '" & artNr & "'").Single()
    End Function

    ''' <summary>
    ''' Follows one new article from its number to the saved file. Steps are queued before the click
    ''' that opens the dialogs and are used in the order the dialogs appear. A Pending count of 0
    ''' afterwards shows that every queued step was used.
    ''' </summary>
    <Fact>
    Public Sub NewArticleIsEnteredInForm2SavedAndADuplicateNumberIsRefused()
        App.Run(Sub()
                    Dim f = App.Main()
                    ' The file starts with the single article A100, so after B200 is added both
                    ' counts are 2. The returned path is read back after saving.
                    Dim file = App.Open("article.xml", {"A100", "Schraube", 5D})
                    Assert.True(f.ButtonNeuerArtikel.Enabled)

                    ' The first input box takes the article number and the second takes the
                    ' opening stock. Only then does Form2 open, already holding both answers.
                    App.Dialogs.Expect(Of Form_InputBoxStandard)(Sub(d)
                                                                    d.TextBoxX1.Text = "B200"
                                                                    d.ButtonX1.PerformClick()
                                                                End Sub) _
                        .Expect(Of Form_InputBoxStandard)(Sub(d)
                                                             Assert.Equal("Anfangsbestand", d.LabelX1.Text)
                                                             d.TextBoxX1.Text = "12"
                                                             d.ButtonX1.PerformClick()
                                                         End Sub) _
                        .Expect(Of Form2)(Sub(d)
                                              Assert.Equal("B200", d.TextBoxArtNr.Text)
                                              Assert.Equal("12", d.TextBoxStockQty.Text)
                                              d.TextBoxArtText.Text = "Winkel"
                                              d.ComboBoxMaterialGroup.Text = "Metall"
                                              d.ComboBoxStorageLocation.Text = "R1"
                                              ' The price is formatted in the current culture, so
                                              ' the check that it comes back as 2.5 also covers
                                              ' the form reading that culture's decimal mark.
                                              d.TextBoxPR1.Text = (2.5D).ToString()
                                              d.Button_OKExit.PerformClick()
                                          End Sub)
                    f.ButtonNeuerArtikel.PerformClick()
                    Assert.Equal(0, App.Dialogs.Pending)
                    ' The binding source and the grid both hold A100 and B200, and the grid's
                    ' current row is the new article, which the cell checks below rely on.
                    Assert.Equal(2, f.BindingSource1.Count)
                    Assert.Equal(2, f.DataGridViewX1.Rows.Count)
                    Dim cells = f.DataGridViewX1.CurrentRow.Cells
                    Assert.Equal("B200", cells("ArtNr").Value)
                    Assert.Equal("Winkel", cells("ArtText").Value)
                    Assert.Equal("Metall", cells("MaterialGroup").Value)
                    Assert.Equal("R1", cells("StorageLocation").Value)
                    Assert.Equal(12D, CDec(cells("StockQty").Value))
                    Assert.Equal(2.5D, CDec(cells("PR1").Value))

                    ' After saving, the file is read back into a fresh DataSet, so the checks
                    ' cover what reached disk and not only the table in memory.
                    f.BT_Save.PerformClick()
                    Dim back As New DataSet
                    back.ReadXml(file)
                    Dim saved = back.Tables(0).Select("ArtNr = 'B200'").Single()
                    Assert.Equal("Winkel", saved("ArtText"))
                    Assert.Equal("Metall", saved("MaterialGroup"))
                    Assert.Equal("R1", saved("StorageLocation"))
                    ' The saved values are read back without a schema and arrive as text. Val
                    ' turns them into numbers and CDec lets them be compared with decimals.
                    Assert.Equal(12D, CDec(Val(saved("StockQty"))))
                    Assert.Equal(2.5D, CDec(Val(saved("PR1"))))

                    ' The same number again, under a filter: the program's own check refuses it before
                    ' Form2, and the filter comes back.
                    f.BindingSource1.Filter = "ArtText = 'Winkel'"
                    ' The filter hides A100, whose text is Schraube. The refusal therefore shows
                    ' that the duplicate check also sees rows outside the filter. The queued OK
                    ' closes the refusal message.
                    App.Dialogs.Expect(Of Form_InputBoxStandard)(Sub(d)
                                                                    d.TextBoxX1.Text = "A100"
                                                                    d.ButtonX1.PerformClick()
                                                                End Sub) _
                        .Answer(DialogResult.OK)
                    f.ButtonNeuerArtikel.PerformClick()
                    Assert.Equal(0, App.Dialogs.Pending)
                    ' Messages collects the texts of the message boxes shown. The last one is the
                    ' duplicate refusal.
                    Assert.Contains("Artikelnummer bereits vorhanden", App.Dialogs.Messages.Last())
                    Assert.Equal("ArtText = 'Winkel'", f.BindingSource1.Filter)
                    f.BindingSource1.RemoveFilter()
                    ' After the filter is removed there are still two rows, so the refused attempt
                    ' added nothing.
                    Assert.Equal(2, f.BindingSource1.Count)

                    ' With automatic numbers the next number is offered.
                    Dim settings = Global.My.MySettingsProperty.Settings
                    ' This setting is shared application state, so it is switched back off right
                    ' after the click.
                    settings.PellerixLiteAutoArtNr = True
                    Dim offered As String = Nothing
                    ' The step first records what the input box offers and only then empties the
                    ' box and confirms.
                    App.Dialogs.Expect(Of Form_InputBoxStandard)(Sub(d)
                                                                    offered = d.TextBoxX1.Text
                                                                    d.TextBoxX1.Text = ""
                                                                    d.ButtonX1.PerformClick()
                                                                End Sub)
                    f.ButtonNeuerArtikel.PerformClick()
                    settings.PellerixLiteAutoArtNr = False
                    ' With two articles present, the number offered is "3".
                    Assert.Equal("3", offered)
                End Sub)
    End Sub

    ''' <summary>
    ''' Details opens Form2 for the binding source's current article, here the second row A200. The
    ''' test then checks that OK keeps an edit and that a refused OK followed by Cancel keeps the
    ''' row as it was.
    ''' </summary>
    <Fact>
    Public Sub DetailsShowAnotherArticleAndKeepAnEditOnlyWithOK()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("details.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 7D})
                    ' Find gives the index of A200 in the binding source. Setting Position makes
                    ' that row current, which both Details and the grid's CurrentRow follow.
                    f.BindingSource1.Position = f.BindingSource1.Find("ArtNr", "A200")

                    App.Dialogs.Expect(Of Form2)(Sub(d)
                                                     Assert.Equal("A200", d.TextBoxArtNr.Text)
                                                     Assert.Equal("Mutter", d.TextBoxArtText.Text)
                                                     ' The stock 7D is shown as the text "7".
                                                     Assert.Equal("7", d.TextBoxStockQty.Text)
                                                     d.TextBoxArtText.Text = "Mutter M8"
                                                     d.Button_OKExit.PerformClick()
                                                 End Sub)
                    f.ButtonX_Details.PerformClick()
                    ' OK writes the changed text straight back into the current row.
                    Assert.Equal("Mutter M8", f.DataGridViewX1.CurrentRow.Cells("ArtText").Value)

                    ' An invalid price is refused before any field is written; Cancel then leaves the row.
                    App.Dialogs.Expect(Of Form2)(Sub(d)
                                                     d.TextBoxArtText.Text = "Falsch"
                                                     d.TextBoxPR1.Text = "abc"
                                                     ' The click is posted instead of called, so it runs
                                                     ' after the step returns. The error box it raises is
                                                     ' then matched by the queued OK, and because Form2
                                                     ' stays open, the next Form2 step presses Cancel.
                                                     d.BeginInvoke(New Action(AddressOf d.Button_OKExit.PerformClick))
                                                 End Sub) _
                        .Answer(DialogResult.OK) _
                        .Expect(Of Form2)(Sub(d) d.Button_Cancel.PerformClick())
                    f.ButtonX_Details.PerformClick()
                    Assert.Equal(0, App.Dialogs.Pending)
                    Assert.Contains("Ungültiger Wert", App.Dialogs.Messages.Last())
                    ' After Cancel the row is still A200 and keeps the text from the first edit,
                    ' not "Falsch".
                    Assert.Equal("A200", f.DataGridViewX1.CurrentRow.Cells("ArtNr").Value)
                    Assert.Equal("Mutter M8", f.DataGridViewX1.CurrentRow.Cells("ArtText").Value)
                    ' A100 is unchanged, and Row's Single also confirms that exactly one A100
                    ' still exists.
                    Assert.Equal("Schraube", Row("A100")("ArtText"))
                End Sub)
    End Sub
End Class
