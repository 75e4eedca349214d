' Handlers for the main form's article menus and ribbon buttons. They export the filtered article
' view to XML, change fields of marked rows through selection, input and date dialogs, filter the
' grid, recalculate stock values and generate test articles. They also switch file encryption on
' or off, rebuild the location, material group and supplier lists, and delete or unlock articles.
' Most handlers work on BindingSource1, the source behind DataGridViewX1, and return early when it
' lists no rows. List and column filters double single quotes before handing the text to
' SetFilter. In SQL mode, changed or deleted rows also go to the server through Class_SQL100, and
' tables are read back from it before lock handling.
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System


Imports System.Runtime.InteropServices

Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Rendering
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports DevComponents.DotNetBar.Common
Imports DevComponents.DotNetBar.Ribbon
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.Schedule.Model
Imports DevComponents.DotNetBar.Layout

Namespace weldetra
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Exports only the rows the grid currently shows. The bound table's DefaultView takes
    ''' BindingSource1's filter, ToTable copies the visible rows into a separate table, and
    ''' SaveXMLDatabase writes that table to the chosen file. The dialog starts in the DataPfad
    ''' folder and asks before overwriting.
    ''' </summary>
    Private Sub ButtonItem27_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem27.Click
        Dim fs As New SaveFileDialog
        fs.DefaultExt = "xml"
        fs.OverwritePrompt = True
        fs.Filter = "XML Dateien (*.xml)|*.xml|Alle Dateien (*.*)|*.*"
        fs.InitialDirectory = DataPfad

        If fs.ShowDialog() = DialogResult.OK Then
            Dim fds As New DataSet()
            fds.Tables.Add()

            Dim fwt As DataTable = CType(BindingSource1.DataSource, DataTable)
            ' Copying the BindingSource filter into RowFilter makes the view match the grid; with
            ' an empty filter every row is exported.
            fwt.DefaultView.RowFilter = BindingSource1.Filter

            Dim fst As DataTable = fds.Tables.Add()

            ' ToTable builds a new table holding only the rows of the filtered view, in view
            ' order, so the bound table itself is not written out.
            fst = fwt.DefaultView.ToTable

            SaveXMLDatabase(fs.FileName, fst, True)

            fwt.Dispose()
            fst.Dispose()
            fds.Dispose()

        End If

    End Sub

#Region "Wagren Button Click"

#Region "Artikel ändern"

    ''' <summary>
    ''' The web viewer opens modally and only when the list has at least one row.
    ''' </summary>
    Private Sub BT_WebViewer_Click(sender As System.Object, e As System.EventArgs) Handles BT_WebViewer.Click

        If BindingSource1.Count <= 0 Then Exit Sub

        'Artikel Web Viewer
        Dim f4 As New Form_Web_Viewer

        f4.ShowDialog()

    End Sub

    Private Sub BT_XLSImport_Click(sender As System.Object, e As System.EventArgs) Handles BT_XLSImport.Click
        Dim f As New Form_XLSImport
        f.Text = BT_XLSImport.Text
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets the material group of the marked rows to an entry chosen from GBListWaregroups. If no
    ''' row is marked, the current row is marked, so a selection exists when ChangeFx2 runs.
    ''' </summary>
    Private Sub BT_ChangeWg_Click(sender As System.Object, e As System.EventArgs) Handles BT_ChangeWg.Click
        If BindingSource1.Count <= 0 Then Exit Sub

        If DataGridViewX1.SelectedRows.Count <= 0 Then
            'wenn keine Zeile selektiert ist:
            DataGridViewX1.CurrentRow.Selected = True
        End If
        ' Using disposes the dialog even when the Exit Sub below leaves early.
        Using f As New Form_SelectWg
        f.Text = "Neue Warengruppe auswählen:"

        f.ListBoxAdv1.Items.Clear()

        For Each cWaregroup As String In GBListWaregroups
            f.ListBoxAdv1.Items.Add(cWaregroup)
        Next
        f.ShowDialog()

        ' If the dialog is not closed with OK or no entry is selected, nothing is changed.
        If f.DialogResult <> DialogResult.OK OrElse f.ListBoxAdv1.SelectedIndex < 0 Then Exit Sub
        Dim n2 As New Class_ChangeValues
        ' The dialog caption goes in as the header, "MaterialGroup" as the column and the chosen
        ' list entry as the new value.
        n2.ChangeFx2(f.Text, "MaterialGroup", f.ListBoxAdv1.SelectedItem)
        End Using
    End Sub

    ''' <summary>
    ''' Unlike BT_ChangeWg, only the current row is changed, and it is written directly through its
    ''' DataRowView rather than through ChangeFx2.
    ''' </summary>
    Private Sub BT_ChangeLagerort_Click(sender As System.Object, e As System.EventArgs) Handles BT_ChangeLagerort.Click
        If BindingSource1.Count <= 0 Then Exit Sub
        Using f As New Form_SelectWg
        f.Text = "Edit " & BT_ChangeLagerort.Text
        f.ListBoxAdv1.Items.Clear()

        For Each cLagerort As String In GBListLocations
            f.ListBoxAdv1.Items.Add(cLagerort)
        Next

        f.ShowDialog()

        If f.DialogResult = DialogResult.OK AndAlso f.ListBoxAdv1.SelectedIndex >= 0 Then
            Dim drw As DataRowView = CType(BindingSource1.Current, DataRowView)
            ' An empty list entry clears the field with DBNull instead of storing an empty string.
            If Not String.IsNullOrEmpty(f.ListBoxAdv1.SelectedItem) Then
                drw.Item("StorageLocation") = f.ListBoxAdv1.SelectedItem
            Else
                drw.Item("StorageLocation") = DBNull.Value
            End If
            ' EndEdit commits the edit to the underlying DataRow, so the grid and later saves see
            ' the new location.
            drw.EndEdit()
        End If
        End Using

    End Sub

    ''' <summary>
    ''' The five F buttons share ChangeFxTextFields1 and differ only in the button passed in and the
    ''' column TextF1 to TextF5.
    ''' </summary>
    Private Sub BT_ChangeF1_Click(sender As System.Object, e As System.EventArgs) Handles BT_ChangeF1.Click
        If BindingSource1.Count <= 0 Then Exit Sub
        ChangeFxTextFields1(BT_ChangeF1, "TextF1")
    End Sub

    ''' <summary>
    ''' Asks for a new text in Form_Input_Box and passes it to ChangeFx2 for the given column. The
    ''' header is "Ändern" plus the button caption. If nothing is marked, the current row is marked
    ''' first, as in BT_ChangeWg.
    ''' </summary>
    Private Sub ChangeFxTextFields1(ByVal myBT As ButtonItem, ByVal myField As String)

        Dim s As String = "Ändern " & myBT.Text

        If DataGridViewX1.SelectedRows.Count <= 0 Then
            'wenn keine Zeile selektiert ist:
            DataGridViewX1.CurrentRow.Selected = True
        End If

        Dim f As New Form_Input_Box
        f.Text = s & " Neue Warengruppe auswählen:"

        f.ShowDialog()
        ' Any result other than OK, including closing the window, leaves the data unchanged.
        If f.DialogResult <> DialogResult.OK Then Exit Sub

        Dim n2 As New Class_ChangeValues
        n2.ChangeFx2(s, myField, f.TextBoxX1.Text)

    End Sub

    Private Sub BT_ChangeF2_Click(sender As System.Object, e As System.EventArgs) Handles BT_ChangeF2.Click
        If BindingSource1.Count <= 0 Then Exit Sub
        ChangeFxTextFields1(BT_ChangeF2, "TextF2")
    End Sub

    Private Sub BT_ChangeF3_Click(sender As System.Object, e As System.EventArgs) Handles BT_ChangeF3.Click
        If BindingSource1.Count <= 0 Then Exit Sub
        ChangeFxTextFields1(BT_ChangeF3, "TextF3")
    End Sub

    Private Sub BT_ChangeF4_Click(sender As System.Object, e As System.EventArgs) Handles BT_ChangeF4.Click
        If BindingSource1.Count <= 0 Then Exit Sub
        ChangeFxTextFields1(BT_ChangeF4, "TextF4")
    End Sub

    Private Sub BT_ChangeF5_Click(sender As System.Object, e As System.EventArgs) Handles BT_ChangeF5.Click
        If BindingSource1.Count <= 0 Then Exit Sub
        ChangeFxTextFields1(BT_ChangeF5, "TextF5")
    End Sub

    Private Sub BT_ChangeDT1_Click(sender As System.Object, e As System.EventArgs) Handles BT_ChangeDT1.Click
        If BindingSource1.Count <= 0 Then Exit Sub
        ' sender.text is late-bound and yields the caption of the clicked button, so the header
        ' reads for example "Ändern" followed by that caption; the value goes into column DT1.
        ChangeFx_DTFields("Ändern " & sender.text, "DT1")
    End Sub

    ''' <summary>
    ''' Reuses the range dialog Form_Datum for a single date by blanking its group and start labels
    ''' and hiding the end-date controls. The value passed to ChangeFx2 is DateTimeInput1's Text, so
    ''' it arrives in the control's displayed format rather than as a Date.
    ''' </summary>
    Private Sub ChangeFx_DTFields(ByVal myHeader As String, ByVal myField As String)

        Dim f As New Form_Datum
        f.Text = myHeader

        f.GroupPanel1.Text = ""
        f.Label_Start.Text = ""

        f.Label_End.Visible = False
        f.DateTimeInput_End.Visible = False

        f.ShowDialog()
        ' Cancelling the date dialog leaves the data unchanged.
        If f.DialogResult <> DialogResult.OK Then Exit Sub

        Dim n2 As New Class_ChangeValues
        n2.ChangeFx2(f.Text, myField, f.DateTimeInput1.Text)


    End Sub

    Private Sub BT_ChangeDT2_Click(sender As System.Object, e As System.EventArgs) Handles BT_ChangeDT2.Click
        If BindingSource1.Count <= 0 Then Exit Sub
        ' Same as DT1, but the date is written to column DT2.
        ChangeFx_DTFields("Ändern " & sender.text, "DT2")

    End Sub

    Private Sub BT_ChangeDT3_Click(sender As System.Object, e As System.EventArgs) Handles BT_ChangeDT3.Click
        If BindingSource1.Count <= 0 Then Exit Sub
        ' Same as DT1, but the date is written to column DT3.
        ChangeFx_DTFields("Ändern " & sender.text, "DT3")

    End Sub


#End Region

    Private Sub BT_LagerplatzAnzeige_Click(sender As System.Object, e As System.EventArgs) Handles BT_LagerplatzAnzeige.Click
        If BindingSource1.Count <= 0 Then Exit Sub
        ' The storage place display runs only when the list has rows.
        Do_Lagerplatzanzeigen()
    End Sub

    ''' <summary>
    ''' The ribbon button and the menu item both run this. The part list form is driven through
    ''' Start_FromTable and disposed as soon as that call returns.
    ''' </summary>
    Private Sub BT_Partlist_Click(sender As System.Object, e As System.EventArgs) Handles BT_Partlist.Click, TStuecklisteToolStripMenuItem.Click
        If BindingSource1.Count <= 0 Then Exit Sub

        Dim f As New Form_Partlist
        f.Start_FromTable()
        f.Dispose()

    End Sub

    ''' <summary>
    ''' Prints labels for the marked rows through a hidden Form_PrintLabel. If CurrentRow is
    ''' Nothing, for example when the grid is empty, selecting it throws; the user is then told to
    ''' mark rows and nothing is printed.
    ''' </summary>
    Private Sub BT_PrintBc_Click(sender As System.Object, e As System.EventArgs) Handles BT_PrintBc.Click
        Dim myTemplate As String

        Try
            DataGridViewX1.CurrentRow.Selected = True
        Catch ex As Exception
            MessageBox.Show("Bitte gewünschte Datenzeile(n) durch Mausklick in Zeilenkopf (ganz links) markieren!", sender.text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        ' The template path last used is offered as default. A cancelled or empty input returns an
        ' empty string and prints nothing.
        myTemplate = InputBox("Template Datei:", sender.text, _BCTemplateFileArtItem)

        If Not String.IsNullOrEmpty(myTemplate) Then
            ' Stored before printing, so the next call offers this template even if printing
            ' fails.
            _BCTemplateFileArtItem = myTemplate
            Dim flbp As New Form_PrintLabel
            Using flbp
                flbp.PrintHidden_LabelArtikel(myTemplate)
            End Using
        End If

    End Sub

    ''' <summary>
    ''' Before the list popup opens, ConfigureButton sets up each list button from its grid column,
    ''' then a "..." prefix is put in front of the caption.
    ''' </summary>
    Private Sub ButtonItem4_PopupOpen(sender As System.Object, e As DevComponents.DotNetBar.PopupOpenEventArgs) Handles ButtonItem_Listen.PopupOpen
        ConfigureButton(DataGridViewX1.Columns("MaterialGroup"), BT_Warengruppen)
        BT_Warengruppen.Text = " ..." & BT_Warengruppen.Text

        ConfigureButton(DataGridViewX1.Columns("StorageLocation"), BT_Lagerorte)
        BT_Lagerorte.Text = "..." & BT_Lagerorte.Text

        ConfigureButton(DataGridViewX1.Columns("Supplier"), BT_Lieferanten)
        BT_Lieferanten.Text = "..." & BT_Lieferanten.Text

        ButtonItem_Textvorlagen1.Text = "...Artikel Vorlagen"
        ButtonItem_BuchungsVorlagen.Text = "...Buchungs Vorlagen"

    End Sub

    ''' <summary>
    ''' Opens the list editor for material groups, captioned with the text of
    ''' ButtonItem_Warengruppe.
    ''' </summary>
    Private Sub BT_Warengruppen_Click(sender As System.Object, e As System.EventArgs) Handles BT_Warengruppen.Click

        Dim f5 As New Form_Add_Wg
        f5.FormStartWg(ButtonItem_Warengruppe.Text)

    End Sub

    Private Sub BT_Lagerorte_Click(sender As System.Object, e As System.EventArgs) Handles BT_Lagerorte.Click
        ' Same editor form, started for storage locations and captioned with ButtonItem_Lagerort's
        ' text.
        Dim f5 As New Form_Add_Wg
        f5.FormStartLagerort(ButtonItem_Lagerort.Text)
    End Sub

    ''' <summary>
    ''' Bar2's "Warengruppen" / "Lagerorte": shows only the articles of a material group or location
    ''' chosen from the program's lists.
    ''' </summary>
    Private Sub ButtonItem_Warengruppe_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_Warengruppe.Click
        FilterFromList(ButtonItem_Warengruppe.Text, GBListWaregroups, "MaterialGroup = '{0}'")
    End Sub

    Private Sub ButtonItem_Lagerort_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_Lagerort.Click
        ' A location field may hold several comma-separated names, so the name is looked for inside it.
        FilterFromList(ButtonItem_Lagerort.Text, GBListLocations, "StorageLocation like '%{0}%'")
    End Sub

    ''' <summary>
    ''' Fills Form_SelectWg with the given list and, on OK with an entry chosen, formats the filter
    ''' pattern with that entry. The result replaces any current filter rather than narrowing it.
    ''' For example, "Hall 'A'" with the location pattern gives "(StorageLocation like '%Hall
    ''' ''A''%')".
    ''' </summary>
    Private Sub FilterFromList(ByVal myHeader As String, ByVal myList As System.Collections.Specialized.StringCollection, ByVal myFilter As String)
        Dim f As New Form_SelectWg
        f.Text = myHeader
        f.ListBoxAdv1.Items.Clear()
        For Each s As String In myList
            f.ListBoxAdv1.Items.Add(s)
        Next
        f.ShowDialog()

        If f.DialogResult = DialogResult.OK AndAlso f.ListBoxAdv1.SelectedIndex >= 0 Then
            ' Doubling a single quote keeps it inside the filter literal; unescaped, it would end
            ' the string and break the expression.
            SetFilter("(" & String.Format(myFilter, CStr(f.ListBoxAdv1.SelectedItem).Replace("'", "''")) & ")")
        End If
    End Sub

    Private Sub BT_Lieferanten_Click(sender As System.Object, e As System.EventArgs) Handles BT_Lieferanten.Click
        ' The supplier list editor is captioned with the header text of the Supplier grid column.
        Dim f5 As New Form_Add_Wg
        f5.FormStartLieferant(DataGridViewX1.Columns("Supplier").HeaderText)
    End Sub

    Private Sub ButtonItem_Textvorlagen1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_Textvorlagen1.Click
        Dim f5 As New Form_Add_Wg
        ' Opens the article text template editor in the same Form_Add_Wg.
        f5.FormStartTextTemplate(ButtonItem_Textvorlagen1.Text)

    End Sub


    Private Sub ButtonItem_BuchungsVorlagen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_BuchungsVorlagen.Click

        Dim f5 As New Form_Add_Wg
        ' Opens the booking template editor in the same Form_Add_Wg.
        f5.FormStartBuchungsTemplate(ButtonItem_BuchungsVorlagen.Text)

    End Sub

    Private Sub BT_History_Click(sender As System.Object, e As System.EventArgs) Handles BT_History.Click

        ' Clears any filter left on BindingSourceLog before the history form opens; the form is
        ' disposed after it closes.
        BindingSourceLog.RemoveFilter()

        Dim f As New Form_History
        f.ShowDialog()

        f.Dispose()

    End Sub


#Region "Buchen Buttons Click"
    ''' <summary>
    ''' Mirrors the toolbar booking buttons into this popup each time it opens, copying text,
    ''' Enabled and Visible. The menu entries therefore show the same state as the buttons at that
    ''' moment.
    ''' </summary>
    Private Sub ButtonItem_Buchen_PopupOpen(sender As System.Object, e As DevComponents.DotNetBar.PopupOpenEventArgs) Handles ButtonItem_Buchen.PopupOpen
        '===========================================================
        ButtonItem17.Text = ButtonAbgang.Text
        ButtonItem17.Enabled = ButtonAbgang.Enabled
        ButtonItem17.Visible = ButtonAbgang.Visible
        '===========================================================
        ButtonItem18.Text = ButtonZugang.Text
        ButtonItem18.Enabled = ButtonZugang.Enabled
        ButtonItem18.Visible = ButtonZugang.Visible
        '===========================================================
        ButtonItem19.Text = ButtonInventur.Text
        ButtonItem19.Enabled = ButtonInventur.Enabled
        ButtonItem19.Visible = ButtonInventur.Visible
        '===========================================================
        ButtonItem20.Text = ButtonUmlagerung.Text
        ButtonItem20.Enabled = ButtonUmlagerung.Enabled
        ButtonItem20.Visible = ButtonUmlagerung.Visible
        '===========================================================
        ButtonItem_Schnellbuchen.Text = Button_Schnellbuchen.Text
        ButtonItem_Schnellbuchen.Enabled = Button_Schnellbuchen.Enabled
        ButtonItem_Schnellbuchen.Visible = Button_Schnellbuchen.Visible
        '===========================================================
        ButtonItem22.Text = ButtonExterneDaten.Text
        ButtonItem22.Enabled = ButtonExterneDaten.Enabled
        ButtonItem22.Visible = ButtonExterneDaten.Visible

    End Sub

    Private Sub ButtonItem17_Click_1(sender As System.Object, e As System.EventArgs) Handles ButtonItem17.Click
        ' The menu entries forward to the toolbar buttons with PerformClick, so the same booking
        ' handlers run for both.
        ButtonAbgang.PerformClick()
    End Sub

    Private Sub ButtonItem18_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem18.Click
        ButtonZugang.PerformClick()
    End Sub

    Private Sub ButtonItem19_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem19.Click
        ButtonInventur.PerformClick()
    End Sub

    Private Sub ButtonItem20_Click_1(sender As System.Object, e As System.EventArgs) Handles ButtonItem20.Click
        ButtonUmlagerung.PerformClick()
    End Sub

    Private Sub ButtonItem21_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_Schnellbuchen.Click
        Button_Schnellbuchen.PerformClick()
    End Sub

    Private Sub ButtonItem22_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem22.Click
        ButtonExterneDaten.PerformClick()
    End Sub

#End Region


    Private Sub ButtonItem15_Click(sender As System.Object, e As System.EventArgs) Handles BT_ShowSumme.Click
        ' Opens the stock value summary modally.
        Dim f As New Form_Lagerwert
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' CalculateLagerWert takes no argument, so the loop moves BindingSource1's position through
    ''' every listed row and calls it once per position. With a filter set, only the visible rows
    ''' are recalculated. The wait cursor shows during the loop.
    ''' </summary>
    Private Sub ButtonItem16_Click(sender As System.Object, e As System.EventArgs) Handles BT_Recalc.Click
        Me.Cursor = Cursors.WaitCursor

        Dim i As Integer = 0

        ' The counter, not MoveNext, ends the loop: MoveNext stays on the last row, so Count
        ' passes are made and then the loop stops.
        BindingSource1.MoveFirst()

        While i < BindingSource1.Count
            CalculateLagerWert()

            If OpenMode = OpenModeSQL Then
                Dim sqlx As New Class_SQL100

                ' In SQL mode each row's recalculated values are sent to the server right after
                ' the calculation for that row.
                sqlx.SQLUpdate_DynamicValues(CType(BindingSource1.Current, DataRowView))
            End If

            i += 1
            BindingSource1.MoveNext()
        End While

        ' Commits the edit still pending on the row where the loop stopped.
        BindingSource1.EndEdit()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' "Calc" under the table: recalculates the stock values of the listed rows and shows their sums.
    ''' </summary>
    Private Sub ButtonX2_Click_1(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click
        ' The recalculation runs first, so the sums shown next are built from fresh values.
        ButtonItem16_Click(sender, e)
        ButtonItem15_Click(sender, e)
    End Sub

    Private Sub BT_BstCheck_Click(sender As System.Object, e As System.EventArgs) Handles BT_BstCheck.Click

        ' Filters the list by minimum stock through DoFilterMindestBestand.
        DoFilterMindestBestand()

    End Sub

    ''' <summary>
    ''' The column items of Bar2's filter drop-down: each item's name ends with the grid column it
    ''' filters ("BTx1_Wg" filters MaterialGroup).
    ''' </summary>
    Private Function FilterColumn(ByVal myItem As BaseItem) As String
        ' Substring(5) strips the five-character "BTx1_" prefix. Names not listed below, such as
        ' ArtNr or Num1, are taken as the column name unchanged.
        Dim ColName As String = myItem.Name.Substring(5)
        Select Case ColName
            Case "Wg" : ColName = "MaterialGroup"
            Case "Lagerort" : ColName = "StorageLocation"
            Case "Lieferant" : ColName = "Supplier"
            Case "Notiz" : ColName = "Note"
            Case "Bestand" : ColName = "StockQty"
            Case "MBest" : ColName = "MinStockQty"
            ' For "Preis2", Substring(5) leaves "2", giving column "PR2"; "F3" becomes "TextF3".
            Case "Preis1", "Preis2" : ColName = "PR" & ColName.Substring(5)
            Case "F1", "F2", "F3", "F4", "F5", "F6" : ColName = "Text" & ColName
        End Select
        Return ColName
    End Function

    Private Sub ButtonItem16_PopupOpen(sender As System.Object, e As DevComponents.DotNetBar.PopupOpenEventArgs) Handles ButtonItem16.PopupOpen
        ' ButtonItem4 is skipped because its name maps to no grid column; every other item is set
        ' up from the column FilterColumn gives it.
        For Each myItem As BaseItem In ButtonItem16.SubItems
            If myItem IsNot ButtonItem4 Then ConfigureButton(DataGridViewX1.Columns(FilterColumn(myItem)), CType(myItem, ButtonItem))
        Next
    End Sub

    ''' <summary>
    ''' The value is typed in Form_Input_Box, with % as wildcard at the start or end, and narrows the
    ''' current filter like the other searches.
    ''' </summary>
    Private Sub BTx1_Click(sender As System.Object, e As System.EventArgs) Handles BTx1_ArtNr.Click, BTx1_ArtText.Click, BTx1_Wg.Click, BTx1_Lagerort.Click, BTx1_Lieferant.Click, BTx1_Notiz.Click, BTx1_Bestand.Click, BTx1_MBest.Click, BTx1_Preis1.Click, BTx1_Preis2.Click, BTx1_F1.Click, BTx1_F2.Click, BTx1_F3.Click, BTx1_F4.Click, BTx1_F5.Click, BTx1_F6.Click, BTx1_Num1.Click, BTx1_Num2.Click, BTx1_Num3.Click
        ' Builds a LIKE condition on the column behind the clicked item and adds it to the current
        ' filter. A cancelled dialog or an empty value does nothing.
        Dim ColName As String = FilterColumn(CType(sender, BaseItem))

        Dim f As New Form_Input_Box
        Dim cv As String = f.start("Filter: " & DataGridViewX1.Columns(ColName).HeaderText, "")
        If f.DialogResult <> DialogResult.OK OrElse String.IsNullOrEmpty(cv) Then Exit Sub

        ' Convert lets LIKE compare the number columns as text as well.
        Dim _NewFilter As String = "(Convert(" & ColName & ", 'System.String') like '" & cv.Replace("'", "''") & "')"
        ' Example: with filter "(MaterialGroup = 'X')" and "AB%" typed for ArtNr, the new filter
        ' is "(MaterialGroup = 'X') and (Convert(ArtNr, 'System.String') like 'AB%')".
        If Not String.IsNullOrEmpty(BindingSource1.Filter) Then
            _NewFilter = BindingSource1.Filter & " and " & _NewFilter
        End If
        SetFilter(_NewFilter)
    End Sub

    ''' <summary>
    ''' "Variable Filter...": the whole filter expression is edited; SetFilter reports one it rejects.
    ''' </summary>
    Private Sub ButtonItem4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem4.Click
        Dim f As New Form_Input_Box
        ' The current filter is offered as the starting text; on OK the edited expression goes to
        ' SetFilter as typed, even when emptied.
        Dim myFilter As String = f.start(ButtonItem4.Text, BindingSource1.Filter)
        If f.DialogResult = DialogResult.OK Then SetFilter(myFilter)
    End Sub

    Private Sub ButtonItem7_PopupOpen(sender As System.Object, e As DevComponents.DotNetBar.PopupOpenEventArgs) Handles ButtonItem7.PopupOpen

        ' The printing table item is shown only while debug mode is checked.
        BT_PrintingTable.Visible = Button_DebugMode.Checked

    End Sub

    Private Sub BT_PrintingTable_Click(sender As System.Object, e As System.EventArgs) Handles BT_PrintingTable.Click
        ' The check mark and dgv1's visibility are switched together, so the check always shows
        ' whether dgv1 is displayed.
        If BT_PrintingTable.Checked Then
            dgv1.Visible = False
            BT_PrintingTable.Checked = False
        Else
            dgv1.Visible = True
            BT_PrintingTable.Checked = True
        End If

    End Sub


    ''' <summary>
    ''' Generates test articles with article numbers made of the start text plus a running index.
    ''' For example, start "X" and count 3 give X0, X1 and X2, each with text "Text n", stock 58 and
    ''' price 4.82. The default start is the current timestamp, so repeated runs produce different
    ''' numbers.
    ''' </summary>
    Private Sub BT_ArtikelGen_Click(sender As System.Object, e As System.EventArgs) Handles BT_ArtikelGen.Click
        Dim drv As DataRowView = BindingSource1.Current
        Dim I As Integer
        Dim nr As String
        Dim count As Integer

        ' The column ordinals are looked up once, outside the loop.
        Dim col1 As Int32 = DS1.Tables("artikelsatz").Columns("ArtNr").Ordinal
        Dim col2 As Int32 = DS1.Tables("artikelsatz").Columns("ArtText").Ordinal

        ' A cancelled prompt returns an empty string, so the numbers become the bare indices 0, 1,
        ' 2 and so on.
        nr = InputBox("ArtikelNo Start: ", "Artikel Generator", Date.Now.ToString("yyyyMMddHHmmss"), -1, -1)
        Dim cc As String = InputBox("Count: ", "Artikel Generator", "100", -1, -1)
        Try
            ' A count that is not a whole number shows the parse error and stops before any row is
            ' added; zero or a negative count adds none.
            count = Integer.Parse(cc)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            count = 0
            Exit Sub
        End Try

        ' BeginLoadData suspends notifications, index maintenance and constraints on the table
        ' while the rows are added; EndLoadData below turns them back on.
        DS1.Tables("artikelsatz").BeginLoadData()
        Me.Cursor = Cursors.WaitCursor

        For I = 0 To count - 1
            drv = BindingSource1.AddNew()
            drv.Item(col1) = nr & I.ToString
            drv.Item(col2) = "Text " & I.ToString
            drv.Item("StockQty") = 58D
            drv.Item("PR1") = 4.82D
        Next

        ' Commits the last row added.
        drv.EndEdit()
        DS1.Tables("artikelsatz").EndLoadData()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BT_Userverwaltung_Click(sender As System.Object, e As System.EventArgs) Handles BT_Userverwaltung.Click

        ' User administration requires the module flag. A ".usr" file next to the data file shows
        ' that it is already set up; without one, the user must confirm activation before the form
        ' opens.
        If Not ModulUserVerwaltungAllowed Then
            MessageBox.Show("Modul Benutzerverwaltung nicht installiert!", BT_Userverwaltung.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If Not File.Exists(LabelItem_DataFile.Text & ".usr") Then

            If MessageBox.Show("Es existiert noch keine USR Benutzerverwaltung für diese Lager-/Artikeldatei!" & vbNewLine & vbNewLine _
                                & "Soll die Benutzerverwaltung für diese Lagerdatei aktiviert werden? " _
                                & "Hinweis: Sie müssen sich fortan mit ihrem Benutzernamen und Passwort einloggen, um Ihre Lagerdatei weiter verwenden zu können. Diese Abfrage erscheint nur einmal.", BT_Userverwaltung.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
        End If

        Dim F As New Form_UserAdministration
        F.Text = BT_Userverwaltung.Text
        F.LabelItem_DatenFile.Text = LabelItem_DataFile.Text

        F.ShowDialog()

    End Sub

    Private Sub BT_Besitzer_Click(sender As System.Object, e As System.EventArgs) Handles BT_Besitzer.Click
        Dim F As New Form_LOCKFile
        ' The lock file is the data file's path with ".~" appended.
        F.LockFile = LabelItem_DataFile.Text & ".~"
        F.ShowDialog()
    End Sub

    Private Sub ButtonItem28_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem28.Click
        ' Switches encryption on. The module flag must be set and no ".AES" marker may exist yet;
        ' after confirmation a password is asked for.
        If Not SecurityMode1 Then
            MessageBox.Show("Zusatz Modul nicht vorhanden oder nicht archiviert!", sender.text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If File.Exists(LabelItem_DataFile.Text & ".AES") Then
            MessageBox.Show("Security Mode Verschlüsselung für diese Datei bereits aktiviert!" & vbNewLine & LabelItem_DataFile.Text & ".AES", sender.text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If MessageBox.Show("Security Verschlüsselung aktivieren für: " & vbNewLine & vbNewLine & LabelItem_DataFile.Text, sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub

        Dim myPW As String = InputBox("Bitte Security Password für diese Datei eingeben:", LabelItem_DataFile.Text, "")
        ' A cancelled InputBox returns an empty string: nothing is switched on.
        If String.IsNullOrEmpty(myPW) Then Exit Sub
        'neue SecurityList-Datei anlegen:
        IO.File.WriteAllText(LabelItem_DataFile.Text & ".AES", Date.Now.ToString & vbTab & TextBoxUser.Text & vbTab & Environment.MachineName)
        ' The password is set before the saves below run.
        _AESPassword = myPW

        ' In XML mode the data, log and config files are saved again; in SQL mode only the config
        ' file is.
        Select Case OpenMode
            Case OpenModeXmlFile
                'Datei als AES verschlüsselt abspeichern
                SaveXMLDatabase(LabelItem_DataFile.Text, DS1.Tables("artikelsatz"), False)
                SaveLOGFile(LabelItem_DataFile.Text & ".log")
                SaveConfigFile(LabelItem_DataFile.Text & ".conf")

            Case OpenModeSQL
                ' SQL Verbindung: nur Konfiguration abspeichern
                SaveConfigFile(LabelItem_DataFile.Text & ".conf")

        End Select

        Label_AESSecurity.Visible = True
        MessageBox.Show("AES Security Verschlüsselung nun gestartet. Bitte sicherstellen, dass alle Benutzer das Programm neu starten!", sender.text, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub ButtonItem29_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem29.Click
        ' Switches encryption off. File.Delete raises no error when the marker is already gone.
        ' The same files as when switching it on are then saved for the open mode, and the
        ' security label is hidden.
        If MessageBox.Show("Sind Sie sicher?", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub

        File.Delete(LabelItem_DataFile.Text & ".AES")
        Select Case OpenMode
            Case OpenModeXmlFile
                SaveXMLDatabase(LabelItem_DataFile.Text, DS1.Tables("artikelsatz"), False)
                SaveLOGFile(LabelItem_DataFile.Text & ".log")
                SaveConfigFile(LabelItem_DataFile.Text & ".conf")

            Case OpenModeSQL
                ' SQL Verbindung: nur Konfiguration abspeichern
                SaveConfigFile(LabelItem_DataFile.Text & ".conf")

        End Select

        Label_AESSecurity.Visible = False
        MessageBox.Show("Verschlüsselung nun ausgeschaltet!", sender.text, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub


    Private Sub BT_UserDataPath_Click(sender As System.Object, e As System.EventArgs) Handles BT_UserDataPath.Click
        MessageBox.Show(Application.UserAppDataPath, "User Data Path:", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Rebuilds the location, material group and supplier lists from every article. The three lists
    ''' are cleared first and the config file is saved at the end.
    ''' </summary>
    Private Sub BT_ListScanner_Click(sender As System.Object, e As System.EventArgs) Handles BT_ListScanner.Click
        If MessageBox.Show("Artikel Datei nach verwendeten LAGERORTEN und WARENGRUPPEN scannen und Listen automatisch aufbauen? " & _
                           "Achtung: Ihre bisherigen Listen für Lagerorten und Warengruppen werden dadurch überschrieben!" & vbNewLine _
                           & "Scannvorgang Starten?", "Dyn. List Scanner", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        Dim drw As DataRowView
        Dim myLocations As String
        Dim myWaregroup As String
        Dim mySupplier As String
        Dim myFilter As String

        Me.Cursor = Cursors.WaitCursor

        myFilter = BindingSource1.Filter
        ' The filter is removed for the scan, so rows hidden by it are also read; it is restored
        ' after the loop.
        If Not String.IsNullOrEmpty(myFilter) Then BindingSource1.RemoveFilter()

        GBListLocations.Clear()
        GBListWaregroups.Clear()
        GBListSupplier.Clear()


        For Each drw In BindingSource1

            Try
                myLocations = drw.Item("StorageLocation")

                ' Parts are not trimmed, so "A, B" yields "A" and " B" as two separate entries;
                ' empty parts such as those from "A,,B" are skipped.
                Dim myTokens() As String = myLocations.Split(",")

                For Each s As String In myTokens
                    If Not String.IsNullOrEmpty(s) Then
                        If Not GBListLocations.Contains(s) Then GBListLocations.Add(s)
                    End If
                Next
            Catch ex As Exception

            End Try

            Try
                ' A DBNull group cannot be converted to String; the Try swallows that, so rows
                ' without a group add nothing to the list.
                myWaregroup = drw.Item("MaterialGroup")

                If Not GBListWaregroups.Contains(myWaregroup) Then GBListWaregroups.Add(myWaregroup)
            Catch ex As Exception

            End Try

            Try
                ' A failure on one field of a row is swallowed by its own Try and does not stop
                ' the scan of the other fields or rows.
                mySupplier = ParseValueDRV(drw, "Supplier")

                ' ParseValueDRV gives "" for an empty field, which is no supplier.
                If mySupplier <> "" AndAlso Not GBListSupplier.Contains(mySupplier) Then GBListSupplier.Add(mySupplier)
            Catch ex As Exception

            End Try

        Next

        If Not String.IsNullOrEmpty(myFilter) Then BindingSource1.Filter = myFilter

        Me.Cursor = Cursors.Default

        SaveConfigFile(LabelItem_DataFile.Text & ".conf")

        MessageBox.Show("Scan beendet! Listen Lagerorte und Warengruppen wurden neu aufgebaut.", "Dyn. List Scanner", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Deletes the marked rows of the article table, each with its history entry; in SQL mode also
    ''' from the server. Without NoQuestion the user is asked first.
    ''' </summary>
    Public Sub Delete_MarkedItems(ByVal NoQuestion As Boolean)
        If DataGridViewX1.SelectedRows.Count <= 0 Then Exit Sub
        If Not NoQuestion AndAlso MessageBox.Show("Markierte Artikel Positionen löschen?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub

        Cursor = Cursors.WaitCursor
        Dim myHistory As New Class_History(TextBoxUser.Text, Date.Now)
        For Each MyRow As DataGridViewRow In DataGridViewX1.SelectedRows
            Dim myDRV As DataRowView = CType(MyRow.DataBoundItem, DataRowView)
            ' Idx and ArtNr are read for the history entry before the row is removed from the
            ' binding source.
            myHistory.UpdateHistorie("del", CInt(ParseValueDRV(myDRV, "Idx")), ParseValueDRV(myDRV, "ArtNr"), "", "", "", "", "")
            If OpenMode = OpenModeSQL Then
                Dim sdb As New Class_SQL100
                ' The server row is deleted by its Idx from SQLTable_Data before the local row is
                ' removed.
                sdb.SQLDelete_Item(ParseValueDRV(myDRV, "Idx"), SQLTable_Data)
            End If
            BindingSource1.Remove(myDRV)
        Next
        Cursor = Cursors.Default
    End Sub

    Private Sub BT_Markieren_Click(sender As System.Object, e As System.EventArgs) Handles BT_Markieren.Click
        CheckSelectedItemError(DataGridViewX1, BT_Markieren.Text)
    End Sub

    Private Sub BT_MarkAll_Click(sender As System.Object, e As System.EventArgs) Handles BT_MarkAll.Click
        DataGridViewX1.SelectAll()
    End Sub

    Private Sub BT_DelItem_Click(sender As System.Object, e As System.EventArgs) Handles BT_DelItem.Click
        ' Empty lists are left alone before the delete question is asked.
        If BindingSource1.Count <= 0 Then Exit Sub
        ' With no row marked, the current row is the one deleted.
        If DataGridViewX1.SelectedRows.Count <= 0 Then DataGridViewX1.CurrentRow.Selected = True
        Delete_MarkedItems(False)
    End Sub

    ''' <summary>
    ''' Deletes the articles with zero stock among those the current filter shows. If any match, all
    ''' shown rows are marked and, once confirmed here, deleted without the second question from
    ''' Delete_MarkedItems. The original filter is put back whether or not anything was deleted.
    ''' </summary>
    Private Sub ButtonItem_Del0Bestand_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_Del0Bestand.Click

        Dim myFilter As String = BindingSource1.Filter

        Dim filterDef As String = "(StockQty = 0)"

        ' The zero-stock condition is ANDed onto the existing filter. For example, "MaterialGroup
        ' = 'X'" becomes "(MaterialGroup = 'X') and (StockQty = 0)".
        If Not String.IsNullOrEmpty(BindingSource1.Filter) Then
            BindingSource1.Filter = "(" & BindingSource1.Filter & ") and " & filterDef
        Else
            BindingSource1.Filter = filterDef
        End If

        If BindingSource1.Count > 0 Then
            DataGridViewX1.SelectAll()
            ' The default button is No, so pressing Enter does not delete.
            If MessageBox.Show("Angezeigte Artikel Positionen löschen?", sender.ToString, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                Delete_MarkedItems(True)
            End If
        End If

        BindingSource1.Filter = myFilter

    End Sub

    Private Sub BT_LockShow_Click(sender As System.Object, e As System.EventArgs) Handles BT_LockShow.Click
        ' In SQL mode both tables are read from the server first, so the lock states shown are the
        ' current ones.
        If OpenMode = OpenModeSQL Then
            Dim sdb As New Class_SQL100

            sdb.SQLReadTable(SQLTable_Data, DT_Artikel)
            sdb.SQLReadTable(SQLTable_Log, DT_LogFile)

        End If

        ' Shows only locked rows and enables the unlock button.
        SetFilter("LockState like '%LOCKED%'")
        BT_LockEnable.Enabled = True
    End Sub

    ''' <summary>
    ''' Counterpart of BT_LockShow: clears LockState on every locked article (in SQL mode on the
    ''' server too) and shows the whole list again.
    ''' </summary>
    Private Sub BT_LockEnable_Click(sender As System.Object, e As System.EventArgs) Handles BT_LockEnable.Click
        If MessageBox.Show(BT_LockEnable.Text & "?", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub

        ' Uses its own DataView over DT_Artikel, independent of the grid filter. In SQL mode the
        ' table is read from the server first.
        Dim sdb As New Class_SQL100
        If OpenMode = OpenModeSQL Then sdb.SQLReadTable(SQLTable_Data, DT_Artikel)

        ' A row leaves this view as soon as its lock is cleared.
        Dim myLocked As New DataView(DT_Artikel, "LockState like '%LOCKED%'", "", DataViewRowState.CurrentRows)
        ' Taking item 0 each time visits each locked row once; the loop ends when no locked row is
        ' left.
        While myLocked.Count > 0
            Dim myDRV As DataRowView = myLocked(0)
            myDRV("LockState") = DBNull.Value
            ' In SQL mode the cleared lock is written to the server before EndEdit commits it
            ' locally.
            If OpenMode = OpenModeSQL Then sdb.SQLUpdate_DataDRV(myDRV)
            myDRV.EndEdit()
        End While

        SetFilter("")
        BT_LockEnable.Enabled = False
    End Sub

    ''' <summary>
    ''' Reads the data and log tables from the SQL server again.
    ''' </summary>
    Private Sub ButtonX_SqlRefresh_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX_SqlRefresh.Click
        ' Does nothing unless a SQL connection is open.
        If OpenMode <> OpenModeSQL Then Exit Sub
        Dim sdb As New Class_SQL100
        sdb.SQLReadTable(SQLTable_Data, DT_Artikel)
        sdb.SQLReadTable(SQLTable_Log, DT_LogFile)
    End Sub

#End Region

End Class
End Namespace
