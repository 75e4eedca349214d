' Loads a delimited text file into the shared table DT1, shows it in this form's grid through
' BindingSourceImport, and on request copies its rows into Form1's item list. Row 0 of the loaded
' table is always treated as the header. Do_ImportFromGrid matches the header texts against a
' fixed set of field names to find each column's position. It then adds one record to
' Form1.BindingSource1 per later row and fills it through PutValueAdv2Adv, optionally writing each
' record to SQL and to history. XLS_ReadFile and ButtonOpenn are two alternative loaders, and a
' file must be loaded before the check or import buttons have anything to work on.
Imports DevComponents.DotNetBar

Namespace weldetra
Public Class Form_XLSImport

    ''' <summary>
    ''' DT1 is Shared, so the loaded table belongs to the class rather than to one form instance.
    ''' Each loader clears both its rows and its columns before refilling it.
    ''' </summary>
    Private Shared DS1 As New DataSet
    Private Shared DT1 As New DataTable
    ''' <summary>
    ''' Binds DT1 to the navigator and the local grid. Do_ImportFromGrid reads rows from it by
    ''' position, so position 0 must be the header row.
    ''' </summary>
    Private BindingSourceImport As New BindingSource
    ''' <summary>
    ''' Starts at Form1.DataPfad. ButtonItem_Select1_Click replaces it with the folder of the chosen
    ''' file, so the next dialog of this form instance opens there; ButtonOpenn leaves it unchanged.
    ''' </summary>
    Private MyInitialDir As String = Form1.DataPfad

    Private Sub Form_XLSImport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ButtonX1.Text = "Import Datei wählen"
        ' The import options are enabled only when Form1's XLS import button is enabled.
        GroupPanel2.Enabled = Form1.BT_XLSImport.Enabled

        BindingNavigatorEx1.BindingSource = BindingSourceImport
        
    End Sub

    Private Sub Form_XLSImport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub

    Private Sub Form_XLSImport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub


#Region "Import Data from Grid"

    Private Sub Do_ImportFromGrid()

        ' Each Idx variable holds the column position of one known header, and -1 means that
        ' header was not found. PutValueAdv2Adv turns -1 into DBNull, because reading position -1
        ' throws and is caught.
        Dim Idx001 As Integer = -1
        Dim Idx002 As Integer = -1
        Dim Idx003 As Integer = -1
        Dim Idx004 As Integer = -1
        Dim Idx005 As Integer = -1
        Dim Idx006 As Integer = -1
        Dim Idx007 As Integer = -1
        Dim Idx008 As Integer = -1
        Dim Idx009 As Integer = -1
        Dim Idx010 As Integer = -1
        Dim Idx011 As Integer = -1
        Dim Idx012 As Integer = -1
        Dim Idx013 As Integer = -1
        Dim Idx014 As Integer = -1
        Dim Idx015 As Integer = -1
        Dim Idx016 As Integer = -1
        Dim Idx017 As Integer = -1
        Dim Idx018 As Integer = -1
        Dim Idx019 As Integer = -1
        Dim Idx020 As Integer = -1
        Dim Idx021 As Integer = -1
        Dim Idx022 As Integer = -1
        Dim Idx023 As Integer = -1
        Dim Idx024 As Integer = -1
        Dim Idx025 As Integer = -1
        Dim Idx026 As Integer = -1
        Dim Idx027 As Integer = -1
        Dim Idx028 As Integer = -1
        Dim Idx029 As Integer = -1
        Dim Idx030 As Integer = -1
        Dim Idx031 As Integer = -1
        Dim Idx032 As Integer = -1
        Dim Idx033 As Integer = -1

        '' Import Header geht immer auf den ersten Records los!
        Me.BindingSourceImport.MoveFirst()
        ' ButtonX2_Click calls this method only when BindingSourceImport.Count > 0, so after
        ' MoveFirst, Current is the header row.
        Dim mvDRV As System.Data.DataRowView = Me.BindingSourceImport.Current
        Dim myXLS_ColumnHeader As String = ""
        '' Import Header geht immer auf den ersten Records los!

        For i As Integer = 0 To mvDRV.Row.ItemArray.Length - 1
            ' A header cell that cannot be read as a String aborts the whole import before any
            ' record is added.
            Try
                myXLS_ColumnHeader = mvDRV.Item(i)
                myXLS_ColumnHeader = myXLS_ColumnHeader.ToLower
                myXLS_ColumnHeader = myXLS_ColumnHeader.Trim(Form1.vbANF)
            Catch ex As Exception
                MessageBox.Show("ERROR in Header Line (Row 1)" & vbNewLine & vbNewLine & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' Matching is exact after lowercasing and trimming, and unknown headers are ignored.
            ' If a name appears twice, the later column wins because the index is overwritten. For
            ' example, headers "ArtNr;Note;ARTNR" give Idx002 = 2.
            Select Case myXLS_ColumnHeader
                Case "materialgroup"
                    Idx001 = i
                Case "artnr"
                    Idx002 = i
                Case "arttext"
                    Idx003 = i
                Case "stockqty"
                    Idx004 = i
                Case "minstockqty"
                    Idx005 = i
                Case "scaleunit"
                    Idx006 = i
                Case "storagelocation"
                    Idx007 = i
                Case "pr1"
                    Idx008 = i
                Case "pr2"
                    Idx009 = i
                Case "sumpr1"
                    Idx010 = i
                Case "supplier"
                    Idx011 = i
                Case "note"
                    Idx012 = i
                Case "picture1"
                    Idx013 = i
                Case "partlist"
                    Idx014 = i
                Case "textf1"
                    Idx015 = i
                Case "textf2"
                    Idx016 = i
                Case "textf3"
                    Idx017 = i
                Case "textf4"
                    Idx018 = i
                Case "textf5"
                    Idx019 = i
                Case "textf6"
                    Idx020 = i
                Case "dt1"
                    Idx021 = i
                Case "dt2"
                    Idx022 = i
                Case "dt3"
                    Idx023 = i
                Case "num1"
                    Idx024 = i
                Case "num2"
                    Idx025 = i
                Case "num3"
                    Idx026 = i
                Case "checkf1"
                    Idx027 = i
                Case "checkf2"
                    Idx028 = i
                Case "checkf3"
                    Idx029 = i
                Case "listf1"
                    Idx030 = i
                Case "listf2"
                    Idx031 = i
                Case "listf3"
                    Idx032 = i
                Case "homedir"
                    Idx033 = i
            End Select
        Next

        ' ArtNr is the only required column. Without it no record is added.
        If Idx002 < 0 Then
            MessageBox.Show("Spalte ArtNr nicht gefunden. Bitte lesen Sie das Handbuch zum Thema Artikel importieren", "ERROR Import XLS / CSV Artikeldaten", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        Dim myHistory As New Class_History(Form1.TextBoxUser.Text, Date.Now)
        Dim myHIST_ArtNr As String = ""
        Dim myCount As Integer = 0


        Dim mySqlDBItem As New Class_SQL100()

        ' Form1's grid is unbound while records are added and gets its old data source back after
        ' the loop.
        Dim holder_bindingsource As Object = Form1.DataGridViewX1.DataSource
        Form1.DataGridViewX1.DataSource = Nothing
        ' Row 0 is the header, so N table rows give N-1 data rows and N-1 increments. For example,
        ' 11 rows give Maximum 10 and ten steps.
        ProgressBarItem1.Maximum = BindingSourceImport.Count - 1


        ' Starts at 1 to skip the header row.
        For i As Integer = 1 To BindingSourceImport.Count - 1


            ProgressBarItem1.Increment(1)
            ' The loop runs on the UI thread, so Update repaints the form and lets the progress
            ' bar visibly advance.
            Me.Update()


            mvDRV = Me.BindingSourceImport(i)
            ' AddNew creates the target record before any field is set. EndEdit below commits it.
            Dim newItemNR_DRV As DataRowView = Form1.BindingSource1.AddNew()

            ' Counts every added record, including those stored with the placeholder ArtNr.
            myCount += 1

            ' If the ArtNr cell can't be read as a String (for example DBNull in a short row), the
            ' row is still imported under "XXXXXX" and the message appears once per such row. An
            ' empty cell doesn't throw and is stored as an empty string.
            Try
                myHIST_ArtNr = mvDRV.Item(Idx002)
                myHIST_ArtNr = myHIST_ArtNr.Trim(Form1.vbANF)
            Catch ex As Exception
                '' Data Error ArtNumer must exist
                MessageBox.Show("Achtung Datenfehler: min. eine Artikel Nr nicht korrekt angegeben! Artikel wurde mit ArtNr XXXXXX importiert.", "ERROR Import XLS / CSV Artikeldaten", MessageBoxButtons.OK, MessageBoxIcon.Error)
                myHIST_ArtNr = "XXXXXX"
                '' Data Error ArtNumer must exist
            End Try

            newItemNR_DRV.Item("ArtNr") = myHIST_ArtNr


            PutValueAdv2Adv(mvDRV, Idx003, newItemNR_DRV, "ArtText")

            PutValueAdv2Adv(mvDRV, Idx001, newItemNR_DRV, "MaterialGroup")

            ' Unlike the fields filled by PutValueAdv2Adv, StockQty gets 0 instead of DBNull when
            ' the column is missing, the cell is empty, or the text is rejected by the target
            ' column.
            If Idx004 < 0 Then
                newItemNR_DRV.Item("StockQty") = 0
            Else
                Try
                    Dim iData As String = mvDRV.Item(Idx004)
                    If String.IsNullOrEmpty(iData) Then
                        newItemNR_DRV.Item("StockQty") = 0
                    Else
                        newItemNR_DRV.Item("StockQty") = iData
                    End If
                Catch ex As Exception
                    newItemNR_DRV.Item("StockQty") = 0
                End Try
            End If

            PutValueAdv2Adv(mvDRV, Idx005, newItemNR_DRV, "MinStockQty")

            PutValueAdv2Adv(mvDRV, Idx006, newItemNR_DRV, "ScaleUnit")
            PutValueAdv2Adv(mvDRV, Idx007, newItemNR_DRV, "StorageLocation")
            PutValueAdv2Adv(mvDRV, Idx008, newItemNR_DRV, "PR1")
            PutValueAdv2Adv(mvDRV, Idx009, newItemNR_DRV, "PR2")
            PutValueAdv2Adv(mvDRV, Idx010, newItemNR_DRV, "SumPR1")
            PutValueAdv2Adv(mvDRV, Idx011, newItemNR_DRV, "Supplier")
            PutValueAdv2Adv(mvDRV, Idx012, newItemNR_DRV, "Note")
            PutValueAdv2Adv(mvDRV, Idx013, newItemNR_DRV, "Picture1")
            PutValueAdv2Adv(mvDRV, Idx014, newItemNR_DRV, "Partlist")
            PutValueAdv2Adv(mvDRV, Idx015, newItemNR_DRV, "TextF1")
            PutValueAdv2Adv(mvDRV, Idx016, newItemNR_DRV, "TextF2")
            PutValueAdv2Adv(mvDRV, Idx017, newItemNR_DRV, "TextF3")
            PutValueAdv2Adv(mvDRV, Idx018, newItemNR_DRV, "TextF4")
            PutValueAdv2Adv(mvDRV, Idx019, newItemNR_DRV, "TextF5")
            PutValueAdv2Adv(mvDRV, Idx020, newItemNR_DRV, "TextF6")
            PutValueAdv2Adv(mvDRV, Idx021, newItemNR_DRV, "DT1")
            PutValueAdv2Adv(mvDRV, Idx022, newItemNR_DRV, "DT2")
            PutValueAdv2Adv(mvDRV, Idx023, newItemNR_DRV, "DT3")
            PutValueAdv2Adv(mvDRV, Idx024, newItemNR_DRV, "NUM1")
            PutValueAdv2Adv(mvDRV, Idx025, newItemNR_DRV, "NUM2")
            PutValueAdv2Adv(mvDRV, Idx026, newItemNR_DRV, "NUM3")
            PutValueAdv2Adv(mvDRV, Idx027, newItemNR_DRV, "CheckF1")
            PutValueAdv2Adv(mvDRV, Idx028, newItemNR_DRV, "CheckF2")
            PutValueAdv2Adv(mvDRV, Idx029, newItemNR_DRV, "CheckF3")
            PutValueAdv2Adv(mvDRV, Idx030, newItemNR_DRV, "ListF1")
            PutValueAdv2Adv(mvDRV, Idx031, newItemNR_DRV, "ListF2")
            PutValueAdv2Adv(mvDRV, Idx032, newItemNR_DRV, "ListF3")
            PutValueAdv2Adv(mvDRV, Idx033, newItemNR_DRV, "HomeDir")

            ' Commits the new record. The SQL write and the history entry below read the committed
            ' record, including its Idx field.
            newItemNR_DRV.EndEdit()

            ' Only in SQL open mode is each record also passed to Write2SQL_Data, one call per
            ' row.
            If Form1.OpenMode = Form1.OpenModeSQL Then
                mySqlDBItem.Write2SQL_Data(newItemNR_DRV)
            End If

            If Me.CB_UpdateHist.Checked = True Then
                ' The history entry uses the action "imported", the record's Idx, ArtNr and
                ' ArtText, "0", and the stored StockQty.
                myHistory.UpdateHistorie("imported", CInt(newItemNR_DRV.Item("Idx").ToString), newItemNR_DRV.Item("ArtNr").ToString, ParseValueDRV(newItemNR_DRV, "ArtText"), "0", newItemNR_DRV.Item("StockQty").ToString, "", "")
            End If

        Next

        ' Rebinds Form1's grid to the data source saved before the loop.
        Form1.DataGridViewX1.DataSource = holder_bindingsource


        Dim myWWSINI As New Class_WorkWithConfigFiles

        ' After the import, the configuration is loaded again from Form1.gb_FileNameINI.
        myWWSINI.KonfigurationLaden(Form1.gb_FileNameINI)


        MessageBox.Show("Art Import OK! " & myCount.ToString & " Items", "Import XLS / CSV Artikeldaten", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub
    ''' <summary>
    ''' Copies the cell at position Idx1 of the source row into the named field of the target row.
    ''' The emptiness check runs before trimming. So a missing column (Idx1 = -1), a DBNull cell, an
    ''' empty text, or a value the target column rejects all give DBNull. A cell made only of vbANF
    ''' characters becomes an empty string instead, because it is not empty until after the trim.
    ''' </summary>
    Private Sub PutValueAdv2Adv(ByVal adv_Quelle As DataRowView, ByVal Idx1 As Integer, ByVal adv_Ziel As DataRowView, ByVal adv_Name As String)

        Dim iData As String
        Try
            iData = adv_Quelle.Item(Idx1)
        Catch ex As Exception
            iData = ""
        End Try

        Try

            If String.IsNullOrEmpty(iData) Then
                adv_Ziel.Item(adv_Name) = DBNull.Value
            Else
                adv_Ziel.Item(adv_Name) = iData.Trim(Form1.vbANF)
            End If
            Exit Sub

        Catch ex As Exception
            adv_Ziel.Item(adv_Name) = DBNull.Value
        End Try

    End Sub

#End Region


    ''' <summary>
    ''' Reads every line as code page 1252 and splits it on each occurrence of xDelimiter, including
    ''' those inside quotes. Every line, the header included, becomes a row of untyped columns.
    ''' Returns False when the file doesn't exist or can't be opened, and leaves DT1 untouched in
    ''' that case.
    ''' </summary>
    Private Function XLS_ReadFile(ByVal myFile As String, ByVal xDelimiter As Char) As Boolean

        If IO.File.Exists(myFile) = False Then
            Return False
        End If

        Dim sr As IO.StreamReader

        Try
            sr = New IO.StreamReader(myFile, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try

        Dim lineFields As String()
        Dim isFirstLine As Boolean
        Dim MyRow As DataRow
        Dim myHeaderColumnCount As Integer


        ' Rows and then columns are cleared, so a file with a different width starts from an empty
        ' schema.
        DT1.Clear()
        DT1.Columns.Clear()

        isFirstLine = True

        For Each line As String In System.IO.File.ReadAllLines(myFile, System.Text.Encoding.GetEncoding(1252))
            lineFields = line.Split(xDelimiter)

            If isFirstLine = True Then
                ' The first line fixes the column count. For example, "a;b;c" gives Length 3,
                ' myHeaderColumnCount 2, and the loop over 0 to 2 adds three columns.
                myHeaderColumnCount = lineFields.Length - 1
                For i As Integer = 0 To myHeaderColumnCount
                    DT1.Columns.Add()
                Next
                isFirstLine = False
            End If

            Dim index As Integer = 0
            MyRow = DT1.NewRow()

            For Each cellValue As String In lineFields
                ' A line with more fields than the header loses its extra fields, because
                ' assigning past the last column throws and is ignored. A shorter line leaves its
                ' trailing cells DBNull. For example, with three columns the line "1;2;3;4" drops
                ' the 4.
                Try

                    MyRow(index) = cellValue

                Catch ex As Exception
                    '' ERROR velue to big...

                End Try
                index += 1
            Next
            ' Add row to dataset table 
            DT1.Rows.Add(MyRow)
        Next

        DT1.EndLoadData()

        BindingSourceImport.DataSource = DT1
        ' This path enables import without any status check.
        ButtonX_Import.Enabled = True

        sr.Close()

        Return True

    End Function
#Region "Buttons Import XLS Clicked"

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Me.Close()
    End Sub

    Private Sub ButtonItem_Select1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Select1.Click

        Dim myOFD As New OpenFileDialog
        myOFD.Filter = "XLS CSV Format (*.xls) (*.csv)|*.xls;*.csv|All Files (*.*)|*.*"
        myOFD.Title = "XLS CSV XML File..."
        myOFD.InitialDirectory = MyInitialDir


        Dim xDelimiter As Char
        If myOFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.TBImportFile.Text = myOFD.FileName
            MyInitialDir = IO.Path.GetDirectoryName(myOFD.FileName)

            ' The boxes are tested in the order semicolon, tab, comma, so the last checked one
            ' wins. If none is checked, xDelimiter keeps its default value ChrW(0).
            If CheckBoxX_TrennSemi.Checked = True Then xDelimiter = ";"
            If CheckBoxX_TrennTab.Checked = True Then xDelimiter = vbTab

            If CheckBoxX_TrennKomma.Checked = True Then xDelimiter = ","

            ' When this returns False, DT1 keeps its previous content, which the grid then shows.
            XLS_ReadFile(Me.TBImportFile.Text, xDelimiter)

            DataGridViewX1.DataSource = BindingSourceImport

        End If


    End Sub

    Private Sub ButtonItem_Select2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Select2.Click

        ButtonOpenn(ButtonItem_Select2.Text)

    End Sub
    ''' <summary>
    ''' Loads the chosen file with TextFieldParser, which handles delimited fields, instead of
    ''' splitting lines. The first record fixes the number of columns. Loading stops at the first
    ''' record with more fields than columns (Rows.Add throws) or at the first malformed line. Rows
    ''' read before the stop stay in DT1, and the status label and import button report whether
    ''' loading finished cleanly.
    ''' </summary>
    Private Sub ButtonOpenn(ByVal myHeader As String)

        Dim myOFD As New OpenFileDialog
        myOFD.Filter = "XLS CSV Format (*.xls) (*.csv)|*.xls;*.csv|All Files (*.*)|*.*"
        myOFD.Title = "XLS CSV XML File..."
        myOFD.InitialDirectory = MyInitialDir


        If myOFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.TBImportFile.Text = myOFD.FileName

            Dim xDelimiter As Char

            If CheckBoxX_TrennSemi.Checked = True Then xDelimiter = ";"
            If CheckBoxX_TrennTab.Checked = True Then xDelimiter = vbTab

            If CheckBoxX_TrennKomma.Checked = True Then xDelimiter = ","


            Dim isFirstLine As Boolean = True
            Dim myERRORStatus As Boolean = False

            DT1.Clear()
            DT1.Columns.Clear()

            LabelItem_Status.Text = "Status ?"
            ' Import stays disabled until a load finishes without error.
            ButtonX_Import.Enabled = False

            Using strReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(myOFD.FileName, System.Text.Encoding.GetEncoding(1252))
                strReader.TextFieldType = FileIO.FieldType.Delimited
                ' Only the single selected delimiter is used, as a one-character string.
                strReader.Delimiters = New String() {xDelimiter}  ' add any additional delimiters here like commas or spaces

                Do Until strReader.EndOfData
                    Try
                        Dim sRow As String() = strReader.ReadFields()
                        If isFirstLine = True Then
                            Dim iCount As Integer = sRow.Length

                            '' Anzahl der Spalten festlegen

                            For i As Integer = 0 To iCount - 1
                                DT1.Columns.Add()
                            Next
                            isFirstLine = False

                            MsgBox("Found Columns: " & iCount.ToString)
                        End If

                        Try
                            ' A record with fewer fields than columns fills the leading columns
                            ' and leaves the rest DBNull.
                            DT1.Rows.Add(sRow)
                        Catch ex As Exception

                            MessageBox.Show(ex.Message, "ERROR")
                            myERRORStatus = True
                            Exit Do

                        End Try


                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Line " & ex.Message & " is invalid.  Skipping")
                        myERRORStatus = True
                        Exit Do

                    End Try

                Loop
            End Using
            DT1.EndLoadData()

            ' The table is bound even after an error, so the user can see how far loading got.
            BindingSourceImport.DataSource = DT1

            DataGridViewX1.DataSource = BindingSourceImport

            If myERRORStatus = True Then
                LabelItem_Status.Text = "Data ERROR!"
                ButtonX_Import.Enabled = False
            Else
                LabelItem_Status.Text = "Ready for Import"
                ButtonX_Import.Enabled = True
            End If

        End If


    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Import.Click

        Dim mydialog As DialogResult


        If BindingSourceImport.Count > 0 Then
            ' Asks for confirmation because the import cannot be undone. Nothing happens when no
            ' rows are loaded.
            mydialog = MessageBox.Show("Daten Import nun starten?" & vbNewLine & "Achtung: Der Vorgang kann nicht rückgängig gemacht werden! Import bitte nicht unterbrechen und bis zum Ende warten. Der Datenimport kann einige Zeit dauern.", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If mydialog = DialogResult.No Then
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor

            ' Import
            Do_ImportFromGrid()
            
            Me.Cursor = Cursors.Default

            ' When CB_AutoExit1 is checked, the form closes after every confirmed import, whether
            ' or not Do_ImportFromGrid exited early.
            If CB_AutoExit1.Checked = True Then
                Me.Close()
            End If

        End If

    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks every cell of the header row against Form1's grid column names. Columns(name) gives
    ''' Nothing for an unknown name, and IndexOf(Nothing) gives -1, so the import is disabled and
    ''' the grid turns red. A cell with no value throws on ToString and also disables import. Each
    ''' failing cell shows its own message.
    ''' </summary>
    Private Sub ButtonItem_Check1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Check1.Click
        If DataGridViewX1.Rows.Count = 0 Then Exit Sub
        ButtonX_Import.Enabled = True
        DataGridViewX1.BackgroundColor = Color.White
        Dim queryRow As DataGridViewRow = DataGridViewX1.Rows(0)
        Dim tempCellValue As String = ""


        For j As Integer = 0 To DataGridViewX1.Columns.Count - 1
            Try

                tempCellValue = queryRow.Cells(j).Value.ToString

                If Form1.DataGridViewX1.Columns.IndexOf(Form1.DataGridViewX1.Columns(tempCellValue)) < 0 Then
                    ButtonX_Import.Enabled = False
                    DataGridViewX1.BackgroundColor = Color.Red
                    MessageBox.Show("Spalte oder Wert unbekannt!" & vbNewLine & tempCellValue, sender.ToString, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Catch ex As Exception
                ButtonX_Import.Enabled = False
                MessageBox.Show(ex.Message, sender.ToString, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Next

    End Sub

    Private Sub ButtonItem_Viewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Viewer.Click

        If String.IsNullOrEmpty(TBImportFile.Text) = False Then
            Dim myChangeINIFrm As New Form_ChangeINI

            ' Shows the raw file text read-only, without any parsing.
            myChangeINIFrm.TextBoxX1.Text = System.IO.File.ReadAllText(Me.TBImportFile.Text)
            myChangeINIFrm.TextBoxX1.ReadOnly = True
            myChangeINIFrm.LabelX_File.Text = Me.TBImportFile.Text
            myChangeINIFrm.ShowDialog()
        End If


    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Uses the TextFieldParser loader, the same one as ButtonItem_Select2.
        ButtonOpenn(ButtonX1.Text)
    End Sub
#End Region


End Class
End Namespace
