' Button and toggle handlers of the transfer form, working on two binding sources:
' BindingSourceDataQuellen holds data sources with an IP, and BindingSourceExternData holds
' imported external rows shown in DataGridViewX1. Rows enter the external list through
' ReadCSVFile. They can be deleted once the edit toggle unlocks the grid, and leave it through the
' export, print, add-to-stock and booking handlers. Several handlers write into Form1's members
' (BindingSource1, PrintDocument1 and its print fields), so they depend on Form1's state. Actions
' that change data are logged through Class_History.UpdateHistorie with an event key.
Imports System.IO
Imports System.IO.File
Imports System.Text.Encoding
Imports System.Text
Imports System.Data
Imports System.Data.OleDb
Imports weldetra.ServerLinksWS


Namespace weldetra
Partial Public Class Form_Transfer
    Inherits System.Windows.Forms.Form

    Private Sub BT_PingTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_PingTest.Click

        ' Nothing happens when there are no data sources. With rows but no selection, the current
        ' row is selected, so the highlighted row matches the row whose IP is read from Current.
        If (Me.BindingSourceDataQuellen.Count > 0) Then
            If Me.DGVDataQuellen.SelectedRows.Count <= 0 Then Me.DGVDataQuellen.CurrentRow.Selected = True
            Dim HostIP As String = ParseValueDRV(BindingSourceDataQuellen.Current, "IP")

            If String.IsNullOrEmpty(HostIP) Then

                MessageBox.Show("No IP Adress = No Ping Test!", sender.text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            If MessageBox.Show("Run Ping Test...?", HostIP, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                Dim ReturnValue As String = ""
                Try
                    ' A host that cannot be resolved throws instead of returning False. The catch
                    ' shows that error text. A ":port" is no part of the host, as in FTP_AE.Ping_Check.
                    If HostIP.Contains(":") Then HostIP = HostIP.Substring(0, HostIP.LastIndexOf(":"c))
                    If My.Computer.Network.Ping(HostIP) Then
                        ReturnValue = "Status Ping OK"
                    Else
                        ReturnValue = "Status Ping ERROR!"
                    End If
                Catch ex As Exception
                    ReturnValue = "ERROR" & ControlChars.NewLine & ex.Message
                End Try

                MessageBox.Show(ReturnValue, HostIP)
            End If
        End If
    End Sub

    Private Sub BT_FtpParameter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_FtpParameter.CheckedChanged
        ' The FTP parameter group box is visible only while this toggle is checked.
        GroupBoxFtpParameter.Visible = BT_FtpParameter.Checked
    End Sub

    Private Sub ButtonItem_Konfigurator_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_Konfigurator.Click
        Dim f As FormExterneDatenWizzard
        f = New FormExterneDatenWizzard
        ' BS1 is assigned through the class name, so the wizard gets the data source binding as
        ' shared state, and it has to be set before ShowDialog opens the wizard.
        FormExterneDatenWizzard.BS1 = Me.BindingSourceDataQuellen
        f.ShowDialog()
        ' After the modal wizard closes, ResetBindings(False) makes bound controls re-read the
        ' list values and pick up changes the wizard made. False means the schema is treated as
        ' unchanged.
        Me.BindingSourceDataQuellen.ResetBindings(False)
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Deletion asks first, with No as the default button. Each selected grid row is then
        ' removed from the grid. The navigator holding this button is enabled only while
        ' BT_DataEdit is checked.
        If (Me.BindingSourceExternData.Count > 0) Then
            If Me.DataGridViewX1.SelectedRows.Count <= 0 Then Me.DataGridViewX1.CurrentRow.Selected = True
            If MessageBox.Show("Ausgewählte Datensätze dauerhaft entfernen?" & ControlChars.NewLine & "Achtung: der Vorgang kann nicht rückgängig gemacht werden!", "Datensatz löschen", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                For Each row As DataGridViewRow In DataGridViewX1.SelectedRows
                    DataGridViewX1.Rows.Remove(row)
                Next
            End If
        End If
    End Sub


    Private Sub BT_DataPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_DataPrint.Click
        If Me.BindingSourceExternData.Count > 0 Then

            ' The print source, header and user name go into Form1's members before the dialog
            ' opens, because Form1.PrintDocument1 is the document that gets printed.
            Form1.DruckQuelleDGV = Me.DataGridViewX1
            Form1.DruckHeader = "PELLERIX-Lite2 Externe Importdaten"
            Form1.DruckUserName = Form1.TextBoxUser.Text

            Dim pd As PrintDialog
            pd = New PrintDialog
            pd.AllowSelection = True
            pd.AllowPrintToFile = False
            pd.AllowCurrentPage = False
            pd.AllowSelection = False
            pd.Document = Form1.PrintDocument1
            pd.UseEXDialog = True
            If (pd.ShowDialog() = DialogResult.OK) Then
                Try
                    ' Landscape is forced on DefaultPageSettings just before printing. Print
                    ' errors are shown in a message box and not rethrown.
                    Form1.PrintDocument1.DefaultPageSettings.Landscape = True
                    Form1.PrintDocument1.Print()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
        End If
    End Sub

    Private Sub BT_DataXlsExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_DataXlsExport.Click
        If Me.BindingSourceExternData.Count > 0 Then

            Dim CSVSeparator As Char = ";"

            Dim SFD As New SaveFileDialog
            SFD.Filter = "XLS Format (*.xls)|*.xls|CSV Format (*.csv)|*.csv"
            SFD.DefaultExt = "XLS"
            SFD.Title = "XLS / CSV Export"

            If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Me.Cursor = Cursors.WaitCursor
                Dim LineVar As String = ""


                Me.Cursor = Cursors.WaitCursor

                ' The file is overwritten, not appended, and written in code page 1252. Whichever
                ' filter the user picks, the content is the same semicolon-separated text with no
                ' header line.
                Dim Filewriter As Object = New System.IO.StreamWriter(SFD.FileName, False, System.Text.Encoding.GetEncoding(1252))
                ' Enumerating the binding source visits rows in its current sort and filter order.
                For Each rowView As DataRowView In Me.BindingSourceExternData

                    For idx As Integer = 0 To rowView.Row.ItemArray.Length - 1
                        LineVar &= ParseValueDRV(rowView, idx) & CSVSeparator
                    Next
                    ' Each value is followed by a separator, and TrimEnd then strips the trailing
                    ' one. For example, values A and 5 give "A;5;" and then "A;5".
                    LineVar = LineVar.TrimEnd(CSVSeparator)
                    Filewriter.WriteLine(LineVar)
                    LineVar = ""
                Next
                Filewriter.Close()
                Me.Cursor = Cursors.Default
                MessageBox.Show("CSV Artikelexport gespeichert in " & ControlChars.NewLine & SFD.FileName, Me.BT_DataXlsExport.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        End If
    End Sub

    Private Sub ButtonItem10_PopupOpen(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.PopupOpenEventArgs) Handles ButtonItem10.PopupOpen
        ' Button Unbekannte Artikel in Artikelstamm aufnehmen
        If Me.BindingSourceExternData.Count <= 0 Then
            Me.BT_DataAdd.Enabled = False
            Me.ButtonItem2.Enabled = False
        End If
    End Sub

#Region " Unbekannte Artikel in Artikelstamm aufnehmen "
    ' Externe Daten 
    Private Sub BT_DataAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_DataAdd.Click


        Dim SourceRowView As DataRowView
        If Me.BindingSourceExternData.Count > 0 Then
            ' Any answer other than No goes ahead with the booking.
            If MessageBox.Show("Buchen Inventur: Unbekannte Artikel in Artikelstamm aufnehmen?", Me.BT_DataAdd.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.No Then
                Dim idx As Integer = 0
                Dim TotalRows As Integer = Me.BindingSourceExternData.Count
                ' idx advances only past rows that are kept. A booked row is removed and TotalRows
                ' re-read, so the next row slides into the same idx. For example, with three rows
                ' where the first matches, row 0 is removed, the count drops to 2, and idx 0 then
                ' points at the former second row.
                Do Until idx > TotalRows - 1
                    Try
                        SourceRowView = Me.BindingSourceExternData.Item(idx)
                        ' Only rows whose Typ equals the text of ComboBox_Inventur are booked, and
                        ' all others stay in the external list.
                        If SourceRowView("Typ") = Me.ComboBox_Inventur.Text Then
                            ' Buchen
                            Dim RowView As DataRowView = CType(Form1.BindingSource1.AddNew, DataRowView)
                            RowView("ArtNr") = SourceRowView("ArtNr")
                            RowView("StockQty") = SourceRowView("Menge")
                            RowView("StorageLocation") = SourceRowView("StorageLocation")
                            RowView.EndEdit()

                            Try
                            ' The history entry uses the source row's user and its Datum and Zeit
                            ' joined with a space, not the current time. It passes the new row's
                            ' Idx, ArtNr, ArtText, "0" and StockQty.
                            Dim DatumText As String = SourceRowView.Item("Datum")
                            Dim Zeit As String = SourceRowView.Item("Zeit")

                            'Datenbank History Update
                            Dim HistoryID As New Class_History(SourceRowView("User"), DatumText & " " & Zeit)
                            HistoryID.UpdateHistorie("add", RowView.Item("Idx").ToString, RowView.Item("ArtNr").ToString, ParseValueDRV(RowView, "ArtText"), "0", RowView.Item("StockQty").ToString, "", "")
                            Catch histEx As Exception
                                MessageBox.Show(histEx.Message, "**ERROR** " & Me.BT_DataAdd.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                            End Try

                            Me.BindingSourceExternData.Remove(Me.BindingSourceExternData.Item(idx))
                            TotalRows = Me.BindingSourceExternData.Count
                        Else
                            idx += 1
                        End If
                    Catch ex As Exception
                        ' If reading or adding a row fails, the error is shown and idx moves on.
                        ' That row stays in the external list, and the loop does not retry it.
                        MessageBox.Show(ex.Message, "**ERROR** " & Me.BT_DataAdd.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                        idx += 1
                    End Try
                Loop
                ' Bound article controls refresh once, after all rows have been processed.
                Form1.BindingSource1.ResetBindings(False)

            End If
        End If


    End Sub
#End Region

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        ' No stops the handler, while Yes rewrites Zeit in every external row.
        If MessageBox.Show("Zeit Werte korregieren: Von HH.MM.SS in HH:MM:SS?" & ControlChars.NewLine & ControlChars.NewLine & "Achtung: Nur verwenden, wenn Ihr Computer die Zeit mit Doppelpunkt trennt!", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            MsgBox("Do nothing!", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        Dim Value As String
        For Each rowView As DataRowView In Me.BindingSourceExternData
            Value = ParseValueDRV(rowView, "Zeit")
            ' Every dot becomes a colon, so "12.30.05" becomes "12:30:05". Values without dots are
            ' written back unchanged, and EndEdit commits each row.
            Value = Value.Replace("."c, ":"c)
            rowView.Item("Zeit") = Value
            rowView.EndEdit()
        Next
    End Sub

    Private Sub BT_DataEdit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_DataEdit.CheckedChanged

        ' Checked enables the navigator with its delete item, shows row headers for selecting rows
        ' and makes the grid editable. Unchecked reverses all three. Only the unlock is logged,
        ' under the key externaldata11.
        Select Case BT_DataEdit.Checked
            Case True
                Me.BindingNavigatorEx_ExternData.Enabled = True
                Me.DataGridViewX1.RowHeadersVisible = True
                Me.DataGridViewX1.ReadOnly = False

                Dim HistoryID As New Class_History(Form1.TextBoxUser.Text, DateTime.Now)
                HistoryID.UpdateHistorie("externaldata11", 0, "", "", "", "", "")
                MessageBox.Show("Löschen Externe Daten freigegeben!", "Externe Daten bearbeiten", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Case False
                Me.BindingNavigatorEx_ExternData.Enabled = False
                Me.DataGridViewX1.RowHeadersVisible = False
                Me.DataGridViewX1.ReadOnly = True
        End Select
    End Sub

    Private Sub BT_Transfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Transfer.Click
        Dim HistoryID As New Class_History(Form1.TextBoxUser.Text, DateTime.Now)
        ' The transfer is logged under externaldata1 before Do_Transfer runs, so the entry is
        ' written even if the transfer fails.
        HistoryID.UpdateHistorie("externaldata1", 0, "", "", "", "", "")
        Do_Transfer()
    End Sub

    Private Sub BT_Buchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Buchen.Click
        Me.Cursor = Cursors.WaitCursor
        Dim datestring As String = DateTime.Now.ToString("yyyyMMddHHmmss")
        ' The backup name is FileBuchungsError plus a 14-digit timestamp running from year to
        ' second, then .BAK, so each booking gets its own file. Only the file name part goes into
        ' the history.
        Dim newBackupFileName As String = Me.FileBuchungsError & datestring & ".BAK"
        Dim HistoryID As New Class_History(Form1.TextBoxUser.Text, DateTime.Now)
        HistoryID.UpdateHistorie("externaldata2", 0, "", System.IO.Path.GetFileName(newBackupFileName), "", "", "")
        Try
            Dim WM As New weldetra.RFCWriter()
            ' The grid contents are saved as semicolon-separated text before booking changes
            ' anything. A write failure only warns, and Do_Buchen still runs afterwards, after the
            ' ArtNr sort.
            WM.RFC4180Writer(DataGridViewX1, newBackupFileName, True, ";"c)
        Catch ex As Exception
            MessageBox.Show("Kann ERR Datendatei nicht schreiben: " & ControlChars.NewLine & ex.Message, "Externe Daten", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        'Datenbank Artikel: Sortieren nach ArtNr
        Form1.BindingSource1.Sort = "ArtNr"


        Do_Buchen()

        Me.Cursor = Cursors.Default
    End Sub



    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click

        Dim openFileDialog1 As New OpenFileDialog

        openFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The chosen path is shown first. The file is then read into the external data list
            ' with "Single USB Transfer" as the label, and an import error shows a warning and
            ' leaves the handler.
            MsgBox(openFileDialog1.FileName)

            Try
                Call ReadCSVFile(openFileDialog1.FileName, Me.BindingSourceExternData, "Single USB Transfer")

            Catch Ex As Exception
                Call MessageBox.Show("Lokale Datei kann nicht importiert werden!" & ControlChars.NewLine & ControlChars.NewLine & Ex.Message, "Single USB Transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End Try

        End If
    End Sub
End Class
End Namespace
