' Printing (issue 15): the table print through Form1's PrintDocument1 and its handlers, and the
' barcode label template filled with an article's values. Mono's print preview, too, needs an
' installed printer: the CUPS queue of the README (.ci/run sets it up).
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Linq

Public Class PrintTests

    ''' <summary>A printer must be installed: the test fails with this message, it is not skipped.</summary>
    Private Shared Sub NeedPrinter()
        Assert.True(PrinterSettings.InstalledPrinters.Count > 0, "no CUPS queue: see the README (cups, printer-driver-cups-pdf, lpadmin -p PDF)")
    End Sub

    ''' <summary>Answers Mono's print dialog with its OK button (the printer it shows).</summary>
    Private Shared Sub AcceptPrintDialog()
        App.Dialogs.Expect(Of Form)(Sub(d) CType(d.AcceptButton, Button).PerformClick())
    End Sub

    ''' <summary>True when the band of the page image between y0 and y1 holds any dark pixel.</summary>
    Private Shared Function Drawn(page As Bitmap, y0 As Integer, y1 As Integer) As Boolean
        For y = Math.Max(0, y0) To Math.Min(page.Height, y1) - 1
            For x = 0 To page.Width - 1 Step 2
                If page.GetPixel(x, y).GetBrightness() < 0.5 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub PrintsTheTableWithHeaderAndFooter()
        App.Run(Sub()
                    NeedPrinter()
                    Dim f = App.Main()
                    App.Open("print.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 7D}, {"A300", "Scheibe", 1D}, {"A400", "Winkel", 2D}, {"A500", "Dübel", 9D})
                    Form1.DT_Artikel.Rows(2)("StorageLocation") = "Regal 3"
                    Dim since = App.Dialogs.Messages.Count
                    Dim preview As New PreviewPrintController
                    Dim controller = f.PrintDocument1.PrintController
                    Dim columns = Form1._PrintingColumns
                    f.PrintDocument1.PrintController = preview
                    Form1._PrintingColumns = "ArtNr;ArtText;StockQty;StorageLocation"
                    Try
                        AcceptPrintDialog()
                        f.BT_PrintTable.PerformClick()
                    Finally
                        f.PrintDocument1.PrintController = controller
                        Form1._PrintingColumns = columns
                    End Try

                    Assert.Empty(App.Dialogs.Messages.Skip(since))
                    Assert.Equal({"ArtNr", "ArtText", "StockQty", "StorageLocation"},
                                 f.dgv1.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name))
                    Assert.Equal(5, f.dgv1.Rows.Count)
                    Assert.Contains("File: print.xml", Form1.DruckHeader)
                    Dim pages = preview.GetPreviewPageInfo()
                    Assert.Equal(1, pages.Length)
                    Dim margins = f.PrintDocument1.DefaultPageSettings
                    Dim page = CType(pages(0).Image, Bitmap)
                    Dim scale = page.Height / pages(0).PhysicalSize.Height
                    ' The header sits above the top margin, the footer below the bottom one.
                    Assert.True(Drawn(page, 0, CInt(margins.Margins.Top * scale)), "no header")
                    Assert.True(Drawn(page, CInt((margins.Bounds.Height - margins.Margins.Bottom) * scale), page.Height), "no footer")
                End Sub)
    End Sub

    <Fact>
    Public Sub FillsTheLabelTemplateWithTheArticle()
        App.Run(Sub()
                    Dim f = App.Main()
                    App.Open("label.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 7D})
                    Form1.DT_Artikel.Rows(1)("StorageLocation") = "Regal 2"
                    Dim template = Path.Combine(App.Folder, "label.txt")
                    File.WriteAllText(template, "^XA" & vbCrLf & "^FX ArtNr ArtText StorageLocation" & vbCrLf & "^FO50,50^BCN,80,Y,N,N^FD%1^FS" & vbCrLf &
                                      "^FO50,160^A0N,30,30^FD%2^FS^FO50,200^A0N,30,30^FD%3^FS" & vbCrLf & "^PQ%Q" & vbCrLf & "^XZ" & vbCrLf)
                    ' The selected row, as BT_PrintBc marks it (the item itself stays disabled in demo mode).
                    f.DataGridViewX1.ClearSelection()
                    f.DataGridViewX1.CurrentCell = f.DataGridViewX1.Rows(1).Cells("ArtNr")
                    f.DataGridViewX1.CurrentRow.Selected = True
                    ' In debug mode the filled label is shown before it is sent: answering No reads it
                    ' without sending it to the printer.
                    Dim since = App.Dialogs.Messages.Count
                    f.Button_DebugMode.Checked = True
                    Try
                        AcceptPrintDialog()
                        App.Dialogs.Answer(DialogResult.No)
                        Using label As New Form_PrintLabel
                            label.PrintHidden_LabelArtikel(template)
                        End Using
                    Finally
                        f.Button_DebugMode.Checked = False
                    End Try

                    Assert.Equal({"^XA", "^FX ArtNr ArtText StorageLocation", "^FO50,50^BCN,80,Y,N,N^FDA200^FS",
                                  "^FO50,160^A0N,30,30^FDMutter^FS^FO50,200^A0N,30,30^FDRegal 2^FS", "^PQ1", "^XZ", ""},
                                 App.Dialogs.Messages.Skip(since).Single().Split({vbCrLf}, StringSplitOptions.None))
                End Sub)
    End Sub
End Class
