' Prints the form's data grid page by page and handles the item actions: new items, stock
' bookings, location moves and the quick list. PrintDocument1_PrintPage and DrawFooter share state
' with the rest of the form: nPageNo, nRowPos and NewPage carry over between page events. The
' column layout kept in static lists is built on page 1 and reused on later pages. The remaining
' handlers switch controls on and off as status labels appear. They also check limits and the grid
' selection before opening the dialogs that create, book or move items.
Option Strict Off
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports weldetra.Module1

Namespace weldetra
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' These lists keep their contents across PrintPage calls. They are cleared and rebuilt
        ' only while nPageNo is 1, so every later page reuses the first page's column positions.
        ' They are indexed by column order.
        Static arrColumnLefts As New ArrayList
        Static arrColumnWidths As New ArrayList
        Static arrGridColumnType As New ArrayList
        Static arrColumnHeight As Short
        ' Local, so it restarts at 0 on each page. It counts only the rows drawn on this page, and
        ' DrawFooter uses it to estimate the page total.
        Dim nCounter As Short        'Counter for the number of records printed.
        Dim PointX, PointY, PointWidth As Short
        Dim myColIndex As Short

        Dim myGridColumn As System.Windows.Forms.DataGridViewColumn

        ' Under Mono a column's InheritedStyle is its own style alone, without font and colour: the
        ' headers then take the grid's default style.
        Dim HeaderStyle = Function(c As DataGridViewColumn) If(c.InheritedStyle.Font Is Nothing, DruckQuelleDGV.DefaultCellStyle, c.InheritedStyle)

        ' Mono's printer page (not its preview) places and sizes text in points where its unit is
        ' 1/100 inch, so text lands too large and too far out, or clipped away in its cell. Points
        ' scaled by 0.72 are 1/100 inch for lines and text alike.
        If Not PrintDocument1.PrintController.IsPreview Then
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
        End If

        PointY = CShort(e.MarginBounds.Top)
        PointX = CShort(e.MarginBounds.Left)

        ' nPageNo must be 1 when the first page is drawn, or the layout lists stay empty or stale
        ' from a previous job.
        If nPageNo = 1 Then

            arrColumnLefts.Clear()
            arrColumnWidths.Clear()
            arrGridColumnType.Clear()
            arrColumnHeight = 0

            For Each myGridColumn In DruckQuelleDGV.Columns

                ' Scales the grid column width to the printable width. For example, with width
                ' 100, nTotalWidth 1000 and a margin width of 800: 100/1000*1000*(800/1000) = 80,
                ' floored to 80.
                PointWidth = CShort(Math.Floor(CDbl(myGridColumn.Width) / nTotalWidth * nTotalWidth * (e.MarginBounds.Width / nTotalWidth)))

                ' Overwritten for each column, so it ends up as the measured header height of the
                ' last column plus 11. That one height is used for the header band and for every
                ' data row.
                arrColumnHeight = CShort(e.Graphics.MeasureString(myGridColumn.HeaderText, HeaderStyle(myGridColumn).Font, PointWidth).Height + 11)

                arrColumnLefts.Add(PointX)
                arrColumnWidths.Add(PointWidth)
                arrGridColumnType.Add(myGridColumn.GetType)
                PointX += PointWidth
            Next
        End If

        ' nRowPos is a field, so after a page break the next PrintPage call resumes at the row
        ' that did not fit.
        Do While nRowPos < DruckQuelleDGV.Rows.Count
            Dim myGridRow As DataGridViewRow = DruckQuelleDGV.Rows(nRowPos)

            ' The row about to be drawn would reach the bottom margin. The page is closed without
            ' advancing nRowPos, so that row is drawn first on the next page.
            If PointY + arrColumnHeight >= e.MarginBounds.Height + e.MarginBounds.Top Then

                '_Print+Footer
                DrawFooter(e, nCounter, False)

                'Prepare the next page for printing. Set the flag for a new page
                'and increase the page number for following pages.
                NewPage = True
                nPageNo += CShort(1)

                ' The HasMorePages property, if set to true, will cause another PageOnPrint event
                e.HasMorePages = True
                Exit Sub
            Else

                ' The column header band and page title are drawn only when NewPage is set. The
                ' first page needs NewPage True on entry, and every page break sets it again.
                If NewPage Then


                    ' print new page header before print data
                    e.Graphics.DrawString(DruckHeader, New Font(DruckQuelleDGV.Font, FontStyle.Bold), System.Drawing.Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top - e.Graphics.MeasureString(DruckHeader, New Font(DruckQuelleDGV.Font, FontStyle.Bold), e.MarginBounds.Width).Height - 13)

                    PointY = CShort(e.MarginBounds.Top)

                    myColIndex = 0
                    For Each myGridColumn In DruckQuelleDGV.Columns

                        e.Graphics.FillRectangle(New SolidBrush(Drawing.Color.LightGray), New Rectangle(arrColumnLefts(myColIndex), PointY, arrColumnWidths(myColIndex), arrColumnHeight))
                        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, New Rectangle(arrColumnLefts(myColIndex), PointY, arrColumnWidths(myColIndex), arrColumnHeight))
                        e.Graphics.DrawString(myGridColumn.HeaderText, HeaderStyle(myGridColumn).Font, New SolidBrush(HeaderStyle(myGridColumn).ForeColor), New RectangleF(arrColumnLefts(myColIndex), PointY, arrColumnWidths(myColIndex), arrColumnHeight), oStringFormat)
                        myColIndex += 1S

                    Next
                    NewPage = False

                End If

                ' Moves down past the header band, or past the previous row, before drawing; the
                ' first data row therefore starts one band below the top margin.
                PointY += arrColumnHeight
                myColIndex = 0
                ' Cells are enumerated in column order, so myColIndex lines up with the layout
                ' lists built from DruckQuelleDGV.Columns.
                For Each myGridCell As System.Windows.Forms.DataGridViewCell In myGridRow.Cells

                    ' Only text and link columns are formatted as text. Columns of any type not
                    ' handled below get just the cell border.
                    If arrGridColumnType(myColIndex) Is GetType(DataGridViewTextBoxColumn) OrElse arrGridColumnType(myColIndex) Is GetType(DataGridViewLinkColumn) Then

                        Dim PrintString As String = myGridCell.InheritedStyle.Format.ToString
                        ' Builds a composite format from the cell style's Format. For example,
                        ' Format "N2" and value 3.5 give "{0:N2}", which prints 3.50 in a culture
                        ' using a dot.
                        Dim CellText As String = String.Format("{0:" & PrintString & "}", myGridCell.Value)

                        ' print data
                        e.Graphics.DrawString(CellText, myGridCell.InheritedStyle.Font, New SolidBrush(myGridCell.InheritedStyle.ForeColor), New RectangleF(arrColumnLefts(myColIndex), PointY, arrColumnWidths(myColIndex), arrColumnHeight), oStringFormat)

                    ElseIf arrGridColumnType(myColIndex) Is GetType(DataGridViewButtonColumn) Then

                        ' The shared oButton control is resized to the cell and rendered into a
                        ' bitmap. The bitmap is pasted at the cell position, giving the printout
                        ' the look of a button.
                        oButton.Text = myGridCell.Value.ToString

                        oButton.Size = New Size(CInt(arrColumnWidths(myColIndex)), arrColumnHeight)

                        Dim oBitmap As New Bitmap(oButton.Width, oButton.Height)
                        oButton.DrawToBitmap(oBitmap, New Rectangle(0, 0, oBitmap.Width, oBitmap.Height))
                        e.Graphics.DrawImage(oBitmap, New Point(arrColumnLefts(myColIndex), PointY))
                        oBitmap.Dispose()

                    ElseIf arrGridColumnType(myColIndex) Is GetType(DataGridViewCheckBoxColumn) Then

                        ' A 14x14 checkbox is centred in a white bitmap of the cell's size. For
                        ' example, a cell of 80x20 places it at (33,3).
                        oCheckbox.Size = New Size(14, 14)

                        oCheckbox.Checked = CBool(myGridCell.Value)
                        Dim oBitmap As Bitmap = New Bitmap(arrColumnWidths(myColIndex), arrColumnHeight)
                        Dim oTempGraphics As Graphics = Graphics.FromImage(oBitmap)
                        oTempGraphics.FillRectangle(System.Drawing.Brushes.White, New Rectangle(0, 0, oBitmap.Width, oBitmap.Height))
                        oCheckbox.DrawToBitmap(oBitmap, New Rectangle(CInt((oBitmap.Width - oCheckbox.Width) / 2), CInt((oBitmap.Height - oCheckbox.Height) / 2), oCheckbox.Width, oCheckbox.Height))

                        e.Graphics.DrawImage(oBitmap, New Point(arrColumnLefts(myColIndex), PointY))
                        oTempGraphics.Dispose()
                        oBitmap.Dispose()

                    ElseIf arrGridColumnType(myColIndex) Is GetType(DataGridViewComboBoxColumn) Then

                        ' Renders an empty combo box at cell size, then draws the value on top.
                        ' The text rectangle starts 1 unit in and is 16 narrower, so the text does
                        ' not run into the drop-down arrow area.
                        oComboBox.Size = New Size(CInt(arrColumnWidths(myColIndex)), arrColumnHeight)
                        Dim oBitmap As New Bitmap(oComboBox.Width, oComboBox.Height)
                        oComboBox.DrawToBitmap(oBitmap, New Rectangle(0, 0, oBitmap.Width, oBitmap.Height))
                        e.Graphics.DrawImage(oBitmap, New Point(arrColumnLefts(myColIndex), PointY))
                        oBitmap.Dispose()
                        e.Graphics.DrawString(Convert.ToString(myGridCell.Value), myGridCell.InheritedStyle.Font, New SolidBrush(myGridCell.InheritedStyle.ForeColor), New RectangleF(arrColumnLefts(myColIndex) + 1, PointY, arrColumnWidths(myColIndex) - 16, arrColumnHeight), oStringFormatComboBox)

                    ElseIf arrGridColumnType(myColIndex) Is GetType(DataGridViewImageColumn) AndAlso TypeOf myGridCell.Value Is Image Then

                        Dim myRectangle As Rectangle = New Rectangle(arrColumnLefts(myColIndex), PointY, arrColumnWidths(myColIndex), arrColumnHeight)
                        Dim myImageSize As Size = New Size
                        myImageSize = CType(myGridCell.Value, Image).Size

                        ' print data (image)
                        e.Graphics.DrawImage(myGridCell.Value, New Rectangle(arrColumnLefts(myColIndex) + CInt(((myRectangle.Width - myImageSize.Width) / 2)), PointY + CInt(((myRectangle.Height - myImageSize.Height) / 2)), CType(myGridCell.Value, Image).Width, CType(myGridCell.Value, Image).Height))

                    End If


                    ' Every cell gets a black border, whatever its type.
                    e.Graphics.DrawRectangle(System.Drawing.Pens.Black, New Rectangle(arrColumnLefts(myColIndex), PointY, arrColumnWidths(myColIndex), arrColumnHeight))

                    myColIndex += 1S

                Next

                nRowPos += 1S
                nCounter += 1S

            End If

        Loop

        ' Reached only when all rows are drawn, so this footer is marked as the last page.
        DrawFooter(e, nCounter, True)

        ' The HasMorePages property sets to false,then the PageOnPrint event will not be caused.
        e.HasMorePages = False

        ' Mono hands the orientation to CUPS only when the job ends. The pages are landscape
        ' already: CUPS turning them once more would cut off the right of every page after the first.
        If Not PrintDocument1.PrintController.IsPreview Then PrintDocument1.DefaultPageSettings.Landscape = False

    End Sub

    ''' <summary>
    ''' Draws three footer items below the bottom margin. The user name is right-aligned and the
    ''' date and time left-aligned at 25 below it. The page number is centred 15 lower.
    ''' </summary>
    Private Sub DrawFooter(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal RowsPerPage As Integer, ByVal LastPage As Boolean)

        'Draw the footer.
        Dim sPageNo As String
        ' On the last page only the page number is shown. Earlier pages add an estimated total:
        ' rows divided by the rows that fit on this page, rounded up. For example, 95 rows with 40
        ' per page print "1 of 3".
        If LastPage Then
            sPageNo = nPageNo.ToString
        Else
            sPageNo = nPageNo.ToString & " of " & Math.Ceiling(DruckQuelleDGV.Rows.Count / RowsPerPage).ToString
        End If

        e.Graphics.DrawString(DruckUserName, DruckQuelleDGV.Font, System.Drawing.Brushes.Black, e.MarginBounds.Left + (e.MarginBounds.Width - e.Graphics.MeasureString(DruckUserName, DruckQuelleDGV.Font, e.MarginBounds.Width).Width), e.MarginBounds.Top + e.MarginBounds.Height + 25)

        e.Graphics.DrawString(Now.ToLongDateString() & " " & Now.ToShortTimeString(), DruckQuelleDGV.Font, System.Drawing.Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + e.MarginBounds.Height + 25)
        e.Graphics.DrawString(sPageNo, DruckQuelleDGV.Font, System.Drawing.Brushes.Black, e.MarginBounds.Left + (e.MarginBounds.Width - e.Graphics.MeasureString(sPageNo, DruckQuelleDGV.Font, e.MarginBounds.Width).Width) / 2, e.MarginBounds.Top + e.MarginBounds.Height + 40)

    End Sub


    ''' <summary>
    ''' Lets through only characters that Char.IsNumber accepts, plus control keys such as
    ''' Backspace; everything else is swallowed. It has no Handles clause, so it acts only on
    ''' controls it is attached to with AddHandler.
    ''' </summary>
    Private Sub CheckZahl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Locks editing, booking and configuration while LabelLanViewer is visible. Hiding the label
    ''' again does not re-enable anything here.
    ''' </summary>
    Private Sub LabelRShared_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelLanViewer.VisibleChanged
        If LabelLanViewer.Visible = True Then
            DataGridViewX1.ReadOnly = True
            BT_Save.Enabled = False
            BT_SaveAs.Enabled = False
            GroupPanel_Aktion.Enabled = False
            BT_DelItem.Enabled = False
            ButtonItem3.Enabled = False
            ButtonItem_Buchen.Enabled = False
            BT_Warengruppen.Enabled = False
            BT_Lagerorte.Enabled = False
            BT_Lieferanten.Enabled = False
            ButtonItem_Textvorlagen1.Enabled = False
            ButtonItem_BuchungsVorlagen.Enabled = False
            BT_ListScanner.Enabled = False
            ButtonItem_Del0Bestand.Enabled = False
            CheckBox_AutoSave.Checked = False
            BT_Config.Enabled = False
            ButtonItem_AES.Enabled = False
            Label_SqlSupport.Visible = False
            BT_Partlist.Enabled = False
            ContextMenuStrip1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Re-enables the save, delete, booking, product group and storage location controls when
    ''' LabelRWExclusive becomes visible. The other controls that LabelLanViewer's handler turns off
    ''' are not restored here.
    ''' </summary>
    Private Sub LabelLANLock_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelRWExclusive.VisibleChanged
        If LabelRWExclusive.Visible = True Then
            BT_Save.Enabled = True
            BT_SaveAs.Enabled = True
            GroupPanel_Aktion.Enabled = True
            BT_DelItem.Enabled = True
            ButtonItem3.Enabled = True
            ButtonItem_Buchen.Enabled = True
            BT_Warengruppen.Enabled = True
            BT_Lagerorte.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Every listed control, and the flags FlagQuickSelect, ModulUserVerwaltungAllowed and
    ''' SecurityMode1, follow LabelDemo.Visible: showing the label enables them and hiding it
    ''' disables them. BT_PrintBc is disabled and Label_SqlSupport shown in both directions.
    ''' </summary>
    Private Sub LabelDemo_VisibleChanged(sender As Object, e As EventArgs) Handles LabelDemo.VisibleChanged
        LabelItem_Max1.Visible = LabelDemo.Visible
        LabelItem_MaxValue.Text = DEMOMax.ToString
        LabelItem_MaxValue.Visible = LabelDemo.Visible
        BindingNavigatorEx1.Refresh()

        ButtonAbgang.Enabled = LabelDemo.Visible
        ButtonZugang.Enabled = LabelDemo.Visible
        ButtonInventur.Enabled = LabelDemo.Visible
        ButtonUmlagerung.Enabled = LabelDemo.Visible
        Button_Schnellbuchen.Enabled = LabelDemo.Visible
        ButtonExterneDaten.Enabled = LabelDemo.Visible
        BT_BstCheck.Enabled = LabelDemo.Visible
        BT_WebViewer.Enabled = LabelDemo.Visible
        BT_Partlist.Enabled = LabelDemo.Visible
        FlagQuickSelect = LabelDemo.Visible

        BT_XLSImport.Enabled = LabelDemo.Visible
        ModulUserVerwaltungAllowed = LabelDemo.Visible
        SecurityMode1 = LabelDemo.Visible
        BT_PrintBc.Enabled = False

        Label_SqlSupport.Visible = True

    End Sub

    ''' <summary>
    ''' Shares the limit labels with LabelDemo's handler, so LabelItem_MaxValue shows whichever
    ''' maximum was written last.
    ''' </summary>
    Private Sub Label_SpecialVersion_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_SpecialVersion.VisibleChanged
        LabelItem_Max1.Visible = Label_SpecialVersion.Visible
        LabelItem_MaxValue.Text = SPECMax.ToString
        LabelItem_MaxValue.Visible = Label_SpecialVersion.Visible
        BindingNavigatorEx1.Refresh()
    End Sub


    ''' <summary>
    ''' Enter is swallowed and replaced by a simulated Tab, so Enter moves focus to the next
    ''' control.
    ''' </summary>
    Private Sub TB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub


    Private Sub ButtonNeuerArtikel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNeuerArtikel.Click

        Dim newArtNr As String
        Dim PriorFilter As String

        ' Both limit checks run before the filter is removed, so they compare the count of the
        ' rows the current filter shows.
        If LabelDemo.Visible = True And BindingSource1.Count >= DEMOMax Then
            MessageBox.Show("Demoversion speichert maximal " & DEMOMax.ToString & " Datensätze" & vbCrLf & "Bitte führen Sie einen Upgrade auf die Vollversion durch!", "FREE Demo Version LIMIT", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
            Exit Sub
        End If
        If Label_SpecialVersion.Visible = True And BindingSource1.Count >= SPECMax Then
            MessageBox.Show("Ende der SPEZIAL Version erreicht! Bitte führen Sie einen Upgrade durch oder löschen Sie unbenutzte Artikel!", "SPECIAL Version LIMIT", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
            Exit Sub
        End If

        PriorFilter = BindingSource1.Filter
        ' With the filter removed, Count covers all rows, so the automatic number is one above the
        ' total. For example, 57 rows give "58".
        BindingSource1.RemoveFilter()

        ' With the setting off, newArtNr stays Nothing and the input box opens empty.
        If My.Settings.PellerixLiteAutoArtNr Then newArtNr = CStr(BindingSource1.Count + 1)

        Dim InputOne As New Form_InputBoxStandard
        InputOne.TextBoxX1.Text = newArtNr
        InputOne.Form_Start("PELLERIX-Lite: Neuen Datensatz eingeben", DataGridViewX1.Columns("ArtNr").HeaderText, False)
        newArtNr = InputOne.TextBoxX1.Text

        ' An empty entry means cancel. Each exit path puts the previous filter back, but only when
        ' there was one.
        If String.IsNullOrEmpty(newArtNr) Then
            If Not String.IsNullOrEmpty(PriorFilter) Then BindingSource1.Filter = PriorFilter
            Exit Sub
        End If
        ' Duplicate item numbers are refused unless FlagDoubleArtNo allows them.
        If Not FlagDoubleArtNo And SuchenArtikelNummer(newArtNr) Then
            MessageBox.Show("Diesen Artikel kann ich nicht zufügen. Artikelnummer bereits vorhanden!", newArtNr, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            If Not String.IsNullOrEmpty(PriorFilter) Then BindingSource1.Filter = PriorFilter
            Exit Sub
        End If

        Do_NewItem(newArtNr)

        If Not String.IsNullOrEmpty(PriorFilter) Then BindingSource1.Filter = PriorFilter

    End Sub

    ''' <summary>
    ''' Creates a row with the given item number and a starting quantity, stores it in the SQL
    ''' database when OpenMode is OpenModeSQL, and selects it. Then it opens the item entry form for
    ''' the remaining fields.
    ''' </summary>
    Private Sub Do_NewItem(ByVal myArtNr As String)
        Dim mybestand As String
        Dim myDRV As DataRowView
        Dim mynewIdx As Integer
        Dim [myCLASS] As Class_SQL100

        mybestand = "0"
        ' With FlagAutoMenge set, the preset quantity is used without asking.
        If FlagAutoMenge = True Then
            mybestand = ValueAutoMenge.ToString
        Else
            Dim InputMengeAnfang As New Form_InputBoxStandard
            InputMengeAnfang.Form_Start(ButtonNeuerArtikel.Text, "Anfangsbestand", False)
            mybestand = InputMengeAnfang.TextBoxX1.Text
            Try
                ' Decimal.Parse uses the current culture. Any text it rejects, such as "abc" or an
                ' empty entry, becomes "0".
                Decimal.Parse(mybestand)
            Catch ex As Exception
                mybestand = "0"
            End Try

        End If

        'Legt neue DRV an, weißt ArtNr und Menge zu
        myDRV = CType(BindingSource1.AddNew(), DataRowView)
        myDRV("ArtNr") = myArtNr
        myDRV("StockQty") = mybestand
        ' EndEdit commits the new row to the underlying list before Idx is read and before the row
        ' is sent to SQL.
        myDRV.EndEdit()
        BindingSource1.ResetBindings(False)
        mynewIdx = CType(myDRV("Idx"), Integer)

        ' Übertrage in SQL-Server
        [myCLASS] = New Class_SQL100
        If OpenMode = OpenModeSQL Then
            [myCLASS].SQLInsert_DataDRV(myDRV)
        End If

        ' Makes the new row current, so the following input form works on it.
        BindingSource1.Position = BindingSource1.Find("Idx", myDRV("Idx"))

        Dim InputMengeForm As New Form2
        InputMengeForm.ArtStartNewInput()
        InputMengeForm.Dispose()
        If Button_DebugMode.Checked Then MsgBox("Debug: Dispose Form Artikel Input OK.")

    End Sub

    Private Sub ButtonAbgang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbgang.Click

        ' The booking handlers do nothing on an empty list and stop when CheckSelectedItemError
        ' reports a problem with the selection. sender.text is resolved at run time under Option
        ' Strict Off.
        If BindingSource1.Count > 0 Then
            If CheckSelectedItemError(DataGridViewX1, sender.text) Then Exit Sub
            Dim BuchungForm As New FormBuchen
            BuchungForm.BuchenAbgang()
        End If
    End Sub

    Private Sub ButtonZugang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZugang.Click
        If BindingSource1.Count > 0 Then
            If CheckSelectedItemError(DataGridViewX1, sender.text) Then Exit Sub
            Dim BuchungForm As New FormBuchen
            BuchungForm.BuchenZugang()
        End If
    End Sub

    Private Sub ButtonInventur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInventur.Click
        '16.1.2010
        Dim t As String
        Dim myBuchungForm As FormBuchen
        Dim myDRV As DataRowView
        If BindingSource1.Count > 0 Then
            If CheckSelectedItemError(DataGridViewX1, sender.text) Then Exit Sub

            myBuchungForm = New FormBuchen
            myDRV = CType(BindingSource1.Current, DataRowView)
            ' Inventory booking starts with the current stock quantity already in the quantity
            ' field.
            t = myDRV("StockQty").ToString
            myBuchungForm.TextBoxX_Menge.Text = t
            myBuchungForm.BuchenInventur()
        End If
    End Sub

    Private Sub ButtonUmlagerung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUmlagerung.Click
        Start_Umlagerung()
    End Sub

    Private Sub Start_Umlagerung()
        Dim BuchungForm As Form_Change_Lagerort
        Dim myDRV As DataRowView

        If BindingSource1.Count > 0 Then
            If CheckSelectedItemError(DataGridViewX1, ButtonUmlagerung.Text) Then Exit Sub
            If DataGridViewX1.SelectedRows.Count > 1 Then
                ' Any answer except No goes to the multi-row move; No cancels the whole action.
                If MessageBox.Show("Achtung: es sind diverse Artikel für die Umlagerung markiert! Wollen Sie wirklich mehrere Artikel gleichzeitig umlagern?", "Umlagerung", System.Windows.Forms.MessageBoxButtons.YesNo) <> System.Windows.Forms.DialogResult.No Then
                    Umlagerung_Multi()
                    Exit Sub
                Else
                    Exit Sub
                End If

            End If
            myDRV = CType(BindingSource1.Current, DataRowView)

            ParseValueDRV(myDRV, "ArtNr")
            ParseValueDRV(myDRV, "StockQty")
            ParseValueDRV(myDRV, "StorageLocation")

            BuchungForm = New Form_Change_Lagerort
            BuchungForm.Text = ButtonUmlagerung.Text & ": " & DataGridViewX1.Columns("StorageLocation").HeaderText
            ' The dialog receives the current row. The move is booked only when the dialog closes
            ' with OK, using the location typed into TB_Lagerort1.
            BuchungForm.Umlagerung_ADV = myDRV
            BuchungForm.ShowDialog()
            If BuchungForm.DialogResult = Windows.Forms.DialogResult.OK Then
                Dim myBuchungClass As New Class_Buchen
                myBuchungClass.UmlagerungBuchen(myDRV, TextBoxUser.Text, Date.Now, BuchungForm.TB_Lagerort1.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks once for a new storage location and applies it to every selected row, one at a time.
    ''' For each row it moves the binding position there, writes the location, stores it in SQL in
    ''' SQL mode, and adds a history entry.
    ''' </summary>
    Private Sub Umlagerung_Multi()

        Dim LagerOrtForm As New Form_Change_Lagerort
        LagerOrtForm.Text = ButtonUmlagerung.Text
        LagerOrtForm.Bar1.Visible = False
        LagerOrtForm.GroupPanel1.Visible = False
        Dim newlagerort As String = LagerOrtForm.Change_Lagerort_START("")
        Dim SelectedMultiItem As String
        Dim SelectedMultiIdxPos As Integer
        Dim myUpdateDRV As DataRowView
        Dim myIDX As String
        Dim myArtNR As String
        Dim myBestand As String

        If LagerOrtForm.DialogResult = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor
            Dim [myCLASS] As New Class_SQL100
            For Each MyRow As DataGridViewRow In DataGridViewX1.SelectedRows
                SelectedMultiItem = MyRow.Cells("Idx").Value.ToString
                ' Rows are found again by Idx, because grid and binding positions can differ. If
                ' one is not found, the loop stops, and rows already processed keep their new
                ' location.
                SelectedMultiIdxPos = BindingSource1.Find("Idx", SelectedMultiItem)

                If SelectedMultiIdxPos >= 0 Then
                    BindingSource1.Position = SelectedMultiIdxPos
                    myUpdateDRV = CType(BindingSource1.Current, DataRowView)
                Else
                    MessageBox.Show("Can not locate this item!", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cursor = Cursors.Default
                    Exit Sub
                End If

                myIDX = ParseValueDRV(myUpdateDRV, "Idx")
                myArtNR = ParseValueDRV(myUpdateDRV, "ArtNr")
                myBestand = ParseValueDRV(myUpdateDRV, "StockQty")

                ' FIX_Newlagerort ins DRV übertragen
                If Not String.IsNullOrEmpty(newlagerort) Then
                    myUpdateDRV("StorageLocation") = newlagerort
                Else
                    myUpdateDRV("StorageLocation") = DBNull.Value
                End If


                Dim delimiterPos = myArtNR.IndexOf(gbLagerplatzDelimiter)
                ' When the item number carries a location suffix after gbLagerplatzDelimiter, the
                ' suffix is replaced with the new location. For example, with "#", "A100#R1" moved
                ' to "R2" becomes "A100#R2". A delimiter at position 0 is left alone.
                If delimiterPos > 0 Then
                    myArtNR = myArtNR.Substring(0, delimiterPos)
                    myArtNR = myArtNR & gbLagerplatzDelimiter & newlagerort
                    myUpdateDRV("ArtNr") = myArtNR
                End If


                myUpdateDRV.EndEdit()
                If OpenMode = OpenModeSQL Then
                    [myCLASS].SQLUpdateItem_Lagerort(myUpdateDRV)
                End If
                Dim myHistory As New Class_History(TextBoxUser.Text, Date.Now)
                ' The history entry uses the item number as rewritten above and the stock quantity
                ' read before the change.
                myHistory.UpdateHistorie("umlagerung", CType(myIDX, Integer), myArtNR, ParseValueDRV(myUpdateDRV, "ArtText"), "", myBestand, newlagerort, "")


            Next
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button_Schnellbuchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Schnellbuchen.Click
        ' In SQL mode the data is refreshed first, so the quick list starts from the database's
        ' current state.
        If OpenMode = OpenModeSQL Then ButtonX_SqlRefresh.PerformClick()
        Dim mySCHNELLBUCHEN As Form_Schnellbuchen
        mySCHNELLBUCHEN = New Form_Schnellbuchen
        mySCHNELLBUCHEN.Text = "QuickList: " & Button_Schnellbuchen.Text
        ' The user name is tagged with " (QL)", so bookings from the quick list can be told apart.
        mySCHNELLBUCHEN.TB_User.Text = TextBoxUser.Text & " (QL)"

        mySCHNELLBUCHEN.ShowDialog()
        mySCHNELLBUCHEN.Dispose()

    End Sub


End Class
End Namespace
