' Printing: the table print through Form1's PrintDocument1 and its handlers (barcode
' labels are disabled in demo mode: StartTests). Mono's print preview, too, needs an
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
End Class
