' Fills a printer-language label template with field values and sends the finished text straight
' to a printer through RawPrinterHelper. A template is a text file whose second line, split on
' spaces, names fields at token positions 1 to 5, while its body holds placeholders %1 to %5 and
' %Q for the copy count. The interactive path runs ReadValues to load the template and prefill
' captions and text boxes, then ConfigureLabel to fill myPrintBuffer, then PrintLabel or a
' temp-file send. The two PrintHidden_ methods skip the text boxes and print one label per
' selected grid row or list item, then close the form.
Imports System.IO
Namespace weldetra
Public Class Form_PrintLabel

    '*****************************************
    Private myPrintBuffer As String          '*
    '*****************************************

    Private Sub Form_PrintLabel_Load(ByVal sender As System.Object,
                                     ByVal e As System.EventArgs) Handles MyBase.Load
        LabelX_Info.Text = "Direkter Barcode Druck für TSPL / EPL / ZPL (c) kompatible Drucksysteme!"
        LabelX_Count.Text = "Anzahl"
        ButtonItem2.Text = "Öffnen"
    End Sub

    ''' <summary>
    ''' TB_FileName must already hold a path when the form is first shown; a missing file shows the
    ''' error and leaves every field unfilled.
    ''' </summary>
    Private Sub Form_PrintLabel_Shown(ByVal sender As System.Object,
                                      ByVal e As System.EventArgs) Handles MyBase.Shown

        If File.Exists(TB_FileName.Text) = False Then
            MessageBox.Show("Template Datei fehlt oder falsch:" & vbNewLine & vbNewLine & TB_FileName.Text, "**ERROR 0017**", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ReadValues()

    End Sub

    ''' <summary>
    ''' Shows the raw template in TextBoxX_FileData, then uses tokens 1 to 5 of its second line as
    ''' field names. Example: the line "^FX ^A Name Preis" splits into four tokens; token 0 is
    ''' ignored, LabelX1 keeps its caption because "^A" starts with ^, LabelX2 becomes "Name",
    ''' LabelX3 becomes "Preis".
    ''' </summary>
    Private Sub ReadValues()

        Dim myTemplateFields() As String

        If File.Exists(TB_FileName.Text) = False Then
            MessageBox.Show("No Template File: " & vbNewLine & TB_FileName.Text, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Each file line is appended with vbNewLine, so the box ends with a trailing newline that
        ' ConfigureLabel later sends as part of the label.
        TextBoxX_FileData.Text = ""

        Dim allLines() As String = System.IO.File.ReadAllLines(TB_FileName.Text)

        For Each line As String In allLines
            TextBoxX_FileData.Text = TextBoxX_FileData.Text & line & vbNewLine
        Next

        ' With fewer than two lines the array is empty, so the first index below throws and the
        ' Try blocks leave all captions and boxes unchanged.
        If allLines.Length > 1 Then
            myTemplateFields = allLines(1).Split(" ")
        Else
            myTemplateFields = New String() {}
        End If

        ' Assignments run in order and the first missing token aborts the rest: a second line with
        ' four tokens updates labels 1 to 3 only.
        Try

            LabelX1.Text = ProcessParameter(myTemplateFields(1), LabelX1.Text)
            LabelX2.Text = ProcessParameter(myTemplateFields(2), LabelX2.Text)
            LabelX3.Text = ProcessParameter(myTemplateFields(3), LabelX3.Text)
            LabelX4.Text = ProcessParameter(myTemplateFields(4), LabelX4.Text)
            LabelX5.Text = ProcessParameter(myTemplateFields(5), LabelX5.Text)

        Catch ex As Exception
        End Try

        ' Values come from the row currently selected through Form1.BindingSource1, with the same
        ' early-stop rule when tokens run out.
        Dim drv As DataRowView = Form1.BindingSource1.Current

        Try
            TextBoxX1.Text = ParseValueDRV(drv, myTemplateFields(1))
            TextBoxX2.Text = ParseValueDRV(drv, myTemplateFields(2))
            TextBoxX3.Text = ParseValueDRV(drv, myTemplateFields(3))
            TextBoxX4.Text = ParseValueDRV(drv, myTemplateFields(4))
            TextBoxX5.Text = ParseValueDRV(drv, myTemplateFields(5))

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' A token starting with ^ keeps the existing caption; any other token becomes the caption. A
    ''' Nothing token throws inside the Try and also keeps the caption.
    ''' </summary>
    Private Function ProcessParameter(ByVal myField As String,
                                      ByVal myOrgLabel As String) As String
        Try
            If (myField.StartsWith("^")) Then
                Return myOrgLabel
            Else
                Return myField
            End If
        Catch ex As Exception
            Return myOrgLabel
        End Try
    End Function

    ''' <summary>
    ''' Prints one label with a copy count of 1 for each selected row of Form1.DataGridViewX1, using
    ''' tokens 1 to 5 as column names. A placeholder missing from the template skips its lookup; a
    ''' present one whose column is missing or whose cell is Nothing throws, stopping the run at
    ''' that row after earlier labels were sent.
    ''' </summary>
    Sub PrintHidden_LabelArtikel(ByVal myTemplateFile As String)

        If File.Exists(myTemplateFile) = False Then
            MessageBox.Show("Template Datei fehlt oder falsch:" & vbNewLine & vbNewLine & myTemplateFile, "**ERROR 0017**", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' This local hides the form-level myPrintBuffer, so hidden prints leave the
            ' interactive buffer unchanged.
            Dim myPrintBuffer As String = ""

            Try
                ' A template with fewer than two lines throws here; the Catch below reports it
                ' with the file name.
                Dim myFields As String = File.ReadAllLines(myTemplateFile)(1)     ' second line contain the field-names
                Dim myTemplateFields() As String = myFields.Split(" ")
                ' The whole file, field-name line included, is the template, and each row starts
                ' again from this unmodified copy.
                Dim myMasterBuffer As String = File.ReadAllText(myTemplateFile)

                For Each artikelROW As DataGridViewRow In Form1.DataGridViewX1.SelectedRows

                    myPrintBuffer = myMasterBuffer

                    ' Example: tokens "x ArtNr Bez" replace %1 with the row's ArtNr cell and %2
                    ' with its Bez cell.
                    If myPrintBuffer.IndexOf("%1") >= 0 Then
                        myPrintBuffer = myPrintBuffer.Replace("%1", artikelROW.Cells(myTemplateFields(1)).Value.ToString)
                    End If

                    If myPrintBuffer.IndexOf("%2") >= 0 Then
                        myPrintBuffer = myPrintBuffer.Replace("%2", artikelROW.Cells(myTemplateFields(2)).Value.ToString)
                    End If

                    If myPrintBuffer.IndexOf("%3") >= 0 Then
                        myPrintBuffer = myPrintBuffer.Replace("%3", artikelROW.Cells(myTemplateFields(3)).Value.ToString)
                    End If

                    If myPrintBuffer.IndexOf("%4") >= 0 Then
                        myPrintBuffer = myPrintBuffer.Replace("%4", artikelROW.Cells(myTemplateFields(4)).Value.ToString)
                    End If

                    If myPrintBuffer.IndexOf("%5") >= 0 Then
                        myPrintBuffer = myPrintBuffer.Replace("%5", artikelROW.Cells(myTemplateFields(5)).Value.ToString)
                    End If

                    ' %Q becomes 1, giving one copy per selected row.
                    myPrintBuffer = myPrintBuffer.Replace("%Q", "1")

                    ' Answering No in debug mode ends the method at once: remaining rows are not
                    ' printed and the form stays open.
                    If Form1.Button_DebugMode.Checked Then
                        If MessageBox.Show(myPrintBuffer, "Print Barcode Label?", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If
                    End If

                    ' Send ZPL to the printer and produce a label.
                    RawPrinterHelper.SendStringToPrinter(PrintDialog1.PrinterSettings.PrinterName, myPrintBuffer)

                Next

            Catch ex As Exception
                MessageBox.Show(myTemplateFile & vbNewLine & ex.Message, "Print Barcode Label 0084", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same flow as the article print, but the source is the list box's selected items and both %1
    ''' and %2 receive the item's text. The template must still have a second line, since reading it
    ''' throws otherwise.
    ''' </summary>
    Sub PrintHidden_LabelLagerort(ByVal myTemplateFile As String,
                                  ByVal myLB As DevComponents.DotNetBar.ListBoxAdv)

        If File.Exists(myTemplateFile) = False Then
            MessageBox.Show("Template Datei fehlt oder falsch:" & vbNewLine & vbNewLine & myTemplateFile, "**ERROR 0017**", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim myPrintBuffer As String = ""

            Try
                Dim myFields As String = File.ReadAllLines(myTemplateFile)(1)     ' second line contain the field-names
                Dim myTemplateFields() As String = myFields.Split(" ")

                Dim myMasterBuffer As String = File.ReadAllText(myTemplateFile)

                For Each myItem As DevComponents.DotNetBar.ListBoxItem In myLB.SelectedItems

                    myPrintBuffer = myMasterBuffer

                    ' Unlike the article print, no presence check is needed, since Replace on an
                    ' absent placeholder leaves the text as it is.
                    myPrintBuffer = myPrintBuffer.Replace("%1", myItem.ToString)
                    myPrintBuffer = myPrintBuffer.Replace("%2", myItem.ToString)

                    myPrintBuffer = myPrintBuffer.Replace("%Q", "1")


                    If Form1.Button_DebugMode.Checked Then

                        If MessageBox.Show(myPrintBuffer, "Print Barcode Label?", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If

                    End If

                    RawPrinterHelper.SendStringToPrinter(PrintDialog1.PrinterSettings.PrinterName, myPrintBuffer)

                Next
            Catch ex As Exception
                MessageBox.Show(myTemplateFile & vbNewLine & ex.Message, "Print Barcode Label 0084", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' Printing is refused while Form1.BT_PrintBc is disabled. ConfigureLabel must run first; a
    ''' Nothing buffer after it means the preview was declined.
    ''' </summary>
    Private Sub BT_Print_Click(ByVal sender As System.Object,
                               ByVal e As System.EventArgs) Handles BT_Print.Click

        If Not Form1.BT_PrintBc.Enabled Then
            MessageBox.Show("Feature nicht verfügbar in Demoversion oder Modul nicht installiert! Sorry.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ConfigureLabel()
        If myPrintBuffer Is Nothing Then Exit Sub
        PrintLabel(sender.text)
    End Sub

    ''' <summary>
    ''' Fills from the text in TextBoxX_FileData, including any hand edits, not from the file,
    ''' replacing %1 to %5 with the five text boxes. Example: NumericUpDown1 at 3 turns %Q into "3",
    ''' so the printer is asked for three copies.
    ''' </summary>
    Private Sub ConfigureLabel()
        Try

            myPrintBuffer = TextBoxX_FileData.Text

            If myPrintBuffer.IndexOf("%1") >= 0 Then
                myPrintBuffer = myPrintBuffer.Replace("%1", TextBoxX1.Text)
            End If

            If myPrintBuffer.IndexOf("%2") >= 0 Then
                myPrintBuffer = myPrintBuffer.Replace("%2", TextBoxX2.Text)
            End If

            If myPrintBuffer.IndexOf("%3") >= 0 Then
                myPrintBuffer = myPrintBuffer.Replace("%3", TextBoxX3.Text)
            End If

            If myPrintBuffer.IndexOf("%4") >= 0 Then
                myPrintBuffer = myPrintBuffer.Replace("%4", TextBoxX4.Text)
            End If

            If myPrintBuffer.IndexOf("%5") >= 0 Then
                myPrintBuffer = myPrintBuffer.Replace("%5", TextBoxX5.Text)
            End If

            myPrintBuffer = myPrintBuffer.Replace("%Q", NumericUpDown1.Value.ToString)

        Catch ex As Exception
        End Try


        ' In debug mode the filled text is shown for approval; No sets the buffer to Nothing,
        ' which both callers treat as cancel.
        If Form1.Button_DebugMode.Checked Then

            If MessageBox.Show(myPrintBuffer, "Print Barcode Label?", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                myPrintBuffer = Nothing
                Exit Sub
            End If

        End If
    End Sub

    ''' <summary>
    ''' Cancelling the printer dialog sends nothing; a send error is shown together with the
    ''' template path.
    ''' </summary>
    Private Sub PrintLabel(ByVal myHeader As String)

        Try
            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' -- Send ZPL to the printer and produce a label.
                RawPrinterHelper.SendStringToPrinter(PrintDialog1.PrinterSettings.PrinterName, myPrintBuffer)
            End If
        Catch ex As Exception
            MessageBox.Show(TB_FileName.Text & vbNewLine & ex.Message, "Print Barcode Label 0180", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object,
                                  ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picks a .txt template starting in Form1.SoftwarePfad and reloads captions, boxes and
    ''' template text from it at once.
    ''' </summary>
    Private Sub ButtonItem2_Click(ByVal sender As System.Object,
                                  ByVal e As System.EventArgs) Handles ButtonItem2.Click
        Dim myOpenFileDialog As New OpenFileDialog

        myOpenFileDialog.Title = ("Öffnen...")
        myOpenFileDialog.AddExtension = True
        myOpenFileDialog.CheckFileExists = True
        myOpenFileDialog.Filter = "Template TXT Datei (*.txt)|*.txt"
        myOpenFileDialog.InitialDirectory = Form1.SoftwarePfad

        If myOpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            TB_FileName.Text = myOpenFileDialog.FileName
            ReadValues()
        End If

    End Sub

    ''' <summary>
    ''' Reloads from the current path, discarding edits in TextBoxX_FileData and the five text
    ''' boxes.
    ''' </summary>
    Private Sub ButtonItem3_Click(ByVal sender As System.Object,
                                  ByVal e As System.EventArgs) Handles ButtonItem3.Click
        ReadValues()
    End Sub

    ''' <summary>
    ''' Alternative print route: the filled buffer goes to a fixed file in the temp folder,
    ''' overwritten on each use, and that file is sent with SendFileToPrinter.
    ''' </summary>
    Private Sub ButtonItem5_Click(ByVal sender As System.Object,
                                  ByVal e As System.EventArgs) Handles ButtonItem5.Click

        ConfigureLabel()
        If myPrintBuffer Is Nothing Then Exit Sub

        Dim printpath = System.IO.Path.GetTempPath() + "PELLERIX_LabelPrint01.tmp"
        ' The file is written before the printer dialog opens, so cancelling the dialog still
        ' leaves it on disk.
        System.IO.File.WriteAllText(printpath, myPrintBuffer)

        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RawPrinterHelper.SendFileToPrinter(PrintDialog1.PrinterSettings.PrinterName, printpath)
        End If

    End Sub

End Class
End Namespace
