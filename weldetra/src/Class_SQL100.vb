' Copies inventory article rows and log rows between the application's in-memory binding sources
' and SQL Server tables, reads SQL rows back into DataTables, and keeps a per-session row in a
' user-list table. ReadSQLIni fills the connection string and shared folder on Form1. Every other
' SQL method opens its own short-lived connection from Form1.SQLConnectionstringNeu, so ReadSQLIni
' must run first. Most methods do nothing unless Form1.OpenMode equals OpenModeSQL;
' Transfer_XML2SQL switches to that mode once the INI file is accepted. Table and column names are
' concatenated into the SQL text, while row values are bound as parameters. Read results land
' either in a caller-supplied DataTable or in the two public fields SQL_Bestand and SQL_Lagerort.
Imports System.Data.SqlClient

Namespace weldetra
Public Class Class_SQL100

    ''' <summary>
    ''' StockQty from the last row read by SQLReadItem_BestanduLagerort; it is never reset, so after
    ''' a lookup that finds no row it still holds the previous value.
    ''' </summary>
    Public SQL_Bestand As Decimal
    ''' <summary>
    ''' StorageLocation from the last row read by SQLReadItem_BestanduLagerort; it becomes an empty
    ''' string when the column value cannot be assigned to a String, such as a NULL.
    ''' </summary>
    Public SQL_Lagerort As String
    ''' <summary>
    ''' Returns 0 when the user or the checks stop the transfer before anything changes, 1 when
    ''' every data and log row was inserted, and 2 when the target table already holds rows or an
    ''' insert failed; in both cases of 2, OpenMode has already been switched to SQL.
    ''' </summary>
    Public Function Transfer_XML2SQL(ByVal myHeader As String) As Short
        'Function "transfers" all ADV data from XML file to new SQL file

        If Form1.OpenMode <> Form1.OpenModeXmlFile Then
            MessageBox.Show("Diese Funktion kann nur mit XML Dateien verwendet werden!", myHeader, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0    'false
        End If

        ' Path of the INI file that ReadSQLIni parses for the connection string and shared folder.
        Dim myFile As String = Form1.gbConnectionFileName

        'Check .ini file
        If Not System.IO.File.Exists(myFile) Then
            MessageBox.Show("#1610100901 ERROR. SQL INI Datei nicht vorhanden!" & vbNewLine & vbNewLine & myFile, myHeader, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0    'false
        End If

        'ask User!
        Dim myAnswer As DialogResult
        ' Only OK continues; Cancel or closing the dialog aborts with 0 before any state changes.
        myAnswer = MessageBox.Show("Artikel- und Logdateien nach SQL übertragen?" & vbNewLine & vbNewLine & _
                                   "Achung: Sie benötigen einen SQL Datenbankserver mit entsprechend konfigurierten leeren Tabellen, um diesen Vorgang richtig abzuschließen. Sie sollten wissen, was Sie tun, andernfalls brechen Sie den Vorgang jetzt ab!", myHeader, MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
        If Not myAnswer = DialogResult.OK Then Return 0    'false

        'Be sure...
        myAnswer = MessageBox.Show("Sind Sie sicher?", myHeader, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        ' The second prompt defaults to No, so pressing Enter aborts; only an explicit Yes goes
        ' on.
        If myAnswer = DialogResult.No Then
            Return 0
        End If

        ' Must run before the mode switch and before DatabaseSQLCount, because both the count and
        ' all inserts read the connection string that this call fills.
        If ReadSQLIni(myFile) = False Then Return 0 'false

        'If here, ini file is valid --> Change OpenMode
        Form1.OpenMode = Form1.OpenModeSQL

        ' Runs after OpenMode is already SQL, so returning 2 here leaves the application in SQL
        ' mode against the non-empty table.
        If DatabaseSQLCount(Form1.SQLTable_Data) > 0 Then
            MessageBox.Show("#1610100947 ERROR. SQL Tabelle enthält bereits Daten! Vorgang wird abbgebrochen." & vbNewLine & vbNewLine & Form1.SQLTable_Data, myHeader, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 2
        End If

        Dim myADV As DataRowView
        Try

            ' Write DT1 data
            Form1.BindingSource1.RemoveFilter()
            ' Both filters are cleared so the loops below enumerate every row in the sources, not
            ' only the rows currently visible.
            Form1.BindingSourceLog.RemoveFilter()
            ' Each row goes through Write2SQL_Data with its own connection; that method's OpenMode
            ' guard passes because the mode was switched above.
            For Each myADV In Form1.BindingSource1
                Write2SQL_Data(myADV)
            Next

            ' Write DTLog data
            For Each myADV In Form1.BindingSourceLog
                ' Log rows are written only after all data rows succeeded, since any exception in
                ' the first loop skips this one.
                Write2SQL_Log(myADV)
            Next

            Return 1    '-->true

        Catch ex As Exception
            ' No transaction wraps the two loops, so rows inserted before the failing row stay in
            ' the SQL tables.
            MessageBox.Show("Was auch immer Sie getan haben: Das war nicht so gut!" & vbNewLine & vbNewLine & ex.Message, "*** SQL Transfer Error ***", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Form1._ErrorHandlerFileOpen = True
            Return 2    'false
        End Try

    End Function

    ''' <summary>
    ''' Accepts lines of the form Key:Value, split at the first colon, so a value may itself contain
    ''' colons. Keys are compared exactly, with no trimming and with case, so " SQL_Connection:..."
    ''' is ignored. Returns True only when the good-entry counter reaches 2; it counts matches
    ''' rather than distinct keys, so two SQL_Connection lines pass even without a folder line. When
    ''' a key repeats, the last occurrence wins.
    ''' </summary>
    Public Function ReadSQLIni(ByVal myFile As String) As Boolean
        'Function reads .ini file & checks for valid entries
        ' --> INI file exists

        Dim myFiledata As String = myFile

        'Check .ini file
        If Not System.IO.File.Exists(myFiledata) Then
            MessageBox.Show("#1610100901 ERROR. SQL INI Datei nicht vorhanden!", "EXIT!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        'Clear global variable
        Form1.SQLConnectionstringNeu = ""
        ' Both globals are cleared first so a key missing from the file leaves its global empty
        ' instead of keeping a value from an earlier read.
        Form1.DataPfad = ""

        ' Incremented once per accepted SQL_Connection line and once per SQL_SharedFolder line
        ' whose directory exists.
        Dim CntGoodEntries As Short = 0

        Dim s As String
        Dim s1 As String
        Dim s2 As String
        Dim pos As Short

        ' INI File wird komplett in ein Array eingelesen.
        Dim strArray() As String = System.IO.File.ReadAllLines(myFiledata)

        For Each s In strArray
            ' IndexOf returns -1 when there is no colon and 0 when the line starts with one;
            ' neither passes the test below, so such lines are skipped.
            pos = s.IndexOf(":")
            If pos > 0 Then
                ' Example: "SQL_Connection: Server=a;Database=b" gives s1 "SQL_Connection" and s2
                ' " Server=a;Database=b", which is then trimmed of spaces.
                s1 = s.Substring(0, pos)
                s2 = s.Substring(pos + 1)

                If s1 = "SQL_Connection" Then
                    ' Only space characters are trimmed; tabs or other whitespace around the value
                    ' stay in the connection string.
                    Form1.SQLConnectionstringNeu = s2.Trim(" "c)
                    CntGoodEntries += 1

                ElseIf s1 = "SQL_SharedFolder" Then
                    Form1.DataPfad = s2.Trim(" "c)

                    ' The folder counts as a good entry only if it is reachable right now;
                    ' otherwise its path is still stored in DataPfad, but the read ends up False
                    ' unless other matches reach 2.
                    If System.IO.Directory.Exists(Form1.DataPfad) = True Then
                        CntGoodEntries += 1
                    Else
                        MessageBox.Show("#1610100935 ERROR: Kein Zugriff auf SQL Arbeitsverzeichnis!" & vbNewLine & vbNewLine & Form1.DataPfad, "SQL ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If

                End If
            End If
        Next

        '--> OK
        If CntGoodEntries >= 2 Then
            Return True

        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Outside SQL mode it leaves through Exit Function and so returns the Boolean default False,
    ''' the same result as the user-limit refusal.
    ''' </summary>
    Public Function WriteStatusRecord() As Boolean
        'Function writes status record
        Dim SQLTable As String

        If Form1.OpenMode <> Form1.OpenModeSQL Then Exit Function

        ' One row in this table stands for one running session; the row count is what the user
        ' limit is checked against.
        SQLTable = Form1.SQLUSR_List

        'Check current number of users
        If DatabaseSQLCount(SQLTable) >= Form1.SQLMaxUser Then
            ' Example: with SQLMaxUser 5 and 5 rows present, the count 5 is >= 5 and the session
            ' is refused. A count error returns -1 and does not trigger this branch.
            MessageBox.Show("#1610100912 ERROR. Sorry: Maximale Anzahl Benutzer erreicht! Sie benötigen einen Upgrade für mehr Benutzer. Aktuell erlaubt: " & Form1.SQLMaxUser.ToString, "User Limit!!!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' SessionID (for internal use only)
        Form1._SessionID = CStr(System.DateTime.Now) & "|" & Form1.TextBoxUser.Text & "|" & System.Environment.MachineName

        ' Write SQL data record
        If Form1.OpenMode = Form1.OpenModeSQL Then
            ' Form1._SessionID is kept so that DeleteStatusRecord can later remove exactly this
            ' row. It is built from the current time in the current culture's format, the user
            ' text box and the machine name, joined by "|".
            Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
                mySQLConnection.Open()
                Dim SQLda As New SqlDataAdapter
                Dim SQLCommand As New SqlCommand("INSERT INTO " & SQLTable & " (SessionID) VALUES (@SessionID)", mySQLConnection)
                SQLCommand.Parameters.AddWithValue("@SessionID", Form1._SessionID)
                SQLCommand.ExecuteNonQuery()
            End Using
        End If

        Return True
    End Function

    ''' <summary>
    ''' Removes every row whose SessionID equals the argument; pass Form1._SessionID as set by
    ''' WriteStatusRecord.
    ''' </summary>
    Public Sub DeleteStatusRecord(ByVal mySessionId As String)
        'Function deletes status record

        If Form1.OpenMode <> Form1.OpenModeSQL Then Exit Sub

        Dim SQLTable As String = Form1.SQLUSR_List

        If Form1.OpenMode = Form1.OpenModeSQL Then
            ' An exception from Open or ExecuteNonQuery is not caught here and propagates to the
            ' caller.
            Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
                mySQLConnection.Open()
                Dim SQLda As New SqlDataAdapter
                Dim SQLCommand As New SqlCommand("DELETE FROM " & SQLTable & " WHERE (SessionID = @SessionID)", mySQLConnection)
                SQLCommand.Parameters.AddWithValue("@SessionID", mySessionId)
                SQLCommand.ExecuteNonQuery()
            End Using
        End If

    End Sub

    ''' <summary>
    ''' Counts rows by loading the whole table into a DataTable, so its cost grows with table size.
    ''' On any error it shows the message and returns -1; callers compare the result with &gt; 0 or
    ''' &gt;= a limit.
    ''' </summary>
    Private Function DatabaseSQLCount(ByVal mySQLTable As String) As Integer
        Dim SQLTable As New DataTable
        Dim SQLda As New SqlDataAdapter("Select * from " & mySQLTable, Form1.SQLConnectionstringNeu)
        Try
            ' Fill opens and closes the connection itself, so no explicit Open is needed here.
            SQLda.Fill(SQLTable)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR DatabaseSQLCount", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return -1
        End Try

        Return SQLTable.Rows.Count

    End Function

    ''' <summary>
    ''' Has no OpenMode guard and runs in any mode, as long as the connection string is set; it
    ''' deletes all rows with the given Idx in the named table.
    ''' </summary>
    Public Sub SQLDelete_Item(ByVal myIdx As String, ByVal mySQLTable As String)

        Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
            mySQLConnection.Open()
            Dim SQLda As New SqlDataAdapter
            Dim SQLCommand As New SqlCommand("DELETE FROM " & mySQLTable & " WHERE (Idx = @Idx)", mySQLConnection)
            SQLCommand.Parameters.AddWithValue("@Idx", myIdx)
            SQLCommand.ExecuteNonQuery()
        End Using

    End Sub

    ''' <summary>
    ''' Inserts only Idx, ArtNr and StockQty; every other column of the row gets whatever the table
    ''' definition supplies. It has no OpenMode guard.
    ''' </summary>
    Public Sub SQLInsert_DataDRV(ByVal myAdv As DataRowView)
        'InsertLogData
        Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
        mySQLConnection.Open()

        Dim SQLda As New SqlDataAdapter
        ' The DataRowView must contain columns with these names, or Item throws before the command
        ' runs.
        Dim SQLCommand As New SqlCommand("INSERT INTO " & Form1.SQLTable_Data & " (Idx, ArtNr, StockQty) VALUES (@Idx, @ArtNr, @StockQty)", mySQLConnection)
        SQLCommand.Parameters.AddWithValue("@Idx", myAdv.Item("Idx"))
        SQLCommand.Parameters.AddWithValue("@ArtNr", myAdv.Item("ArtNr"))
        SQLCommand.Parameters.AddWithValue("@StockQty", myAdv.Item("StockQty"))
        SQLCommand.ExecuteNonQuery()

        mySQLConnection.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Like SQLInsert_DataDRV, but also copies ArtText and StorageLocation; it has no OpenMode
    ''' guard either.
    ''' </summary>
    Public Sub SQLInsert_DataDRVExtended(ByVal myAdv As DataRowView)
        'InsertLogData
        Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
        mySQLConnection.Open()

        Dim SQLda As New SqlDataAdapter
        Dim SQLCommand As New SqlCommand("INSERT INTO " & Form1.SQLTable_Data & " (Idx, ArtNr, ArtText, StockQty, StorageLocation) VALUES (@Idx, @ArtNr, @ArtText, @StockQty, @StorageLocation)", mySQLConnection)
        SQLCommand.Parameters.AddWithValue("@Idx", myAdv.Item("Idx"))
        SQLCommand.Parameters.AddWithValue("@ArtNr", myAdv.Item("ArtNr"))
        SQLCommand.Parameters.AddWithValue("@ArtText", myAdv.Item("ArtText"))
        SQLCommand.Parameters.AddWithValue("@StockQty", myAdv.Item("StockQty"))
        SQLCommand.Parameters.AddWithValue("@StorageLocation", myAdv.Item("StorageLocation"))
        SQLCommand.ExecuteNonQuery()

        mySQLConnection.Close()
        End Using

    End Sub

    ''' <summary>
    ''' The SET clause comes from Form1.SQLUpdateString1, and the parameters below supply every name
    ''' that clause may use. Unused parameters are harmless, but StockQty, StorageLocation, SumPR1,
    ''' SumPR2 and Partlist are not bound, so the clause cannot reference them; those columns are
    ''' written by SQLUpdate_DynamicValues.
    ''' </summary>
    Public Sub SQLUpdate_DataDRV(ByVal myAdv As DataRowView)

        If Form1.OpenMode <> Form1.OpenModeSQL Then Exit Sub

        If Form1.OpenMode = Form1.OpenModeSQL Then
            'Update SQL Record
            Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
                mySQLConnection.Open()
                Dim SQLda As New SqlDataAdapter
                ' The single space between the table name and the clause means SQLUpdateString1
                ' must itself begin with SET.
                Dim SQLCommand As New SqlCommand("UPDATE " & Form1.SQLTable_Data & " " & Form1.SQLUpdateString1 & " WHERE Idx = @Idx", mySQLConnection)
                SQLCommand.Parameters.AddWithValue("@Idx", myAdv.Item("Idx"))
                SQLCommand.Parameters.AddWithValue("@ArtNr", myAdv.Item("ArtNr"))
                SQLCommand.Parameters.AddWithValue("@ArtText", myAdv.Item("ArtText"))
                SQLCommand.Parameters.AddWithValue("@MaterialGroup", myAdv.Item("MaterialGroup"))
                SQLCommand.Parameters.AddWithValue("@MinStockQty", myAdv.Item("MinStockQty"))
                SQLCommand.Parameters.AddWithValue("@PR1", myAdv.Item("PR1"))
                SQLCommand.Parameters.AddWithValue("@PR2", myAdv.Item("PR2"))
                SQLCommand.Parameters.AddWithValue("@ScaleUnit", myAdv.Item("ScaleUnit"))
                SQLCommand.Parameters.AddWithValue("@Supplier", myAdv.Item("Supplier"))
                SQLCommand.Parameters.AddWithValue("@Note", myAdv.Item("Note"))
                SQLCommand.Parameters.AddWithValue("@TextF1", myAdv.Item("TextF1"))
                SQLCommand.Parameters.AddWithValue("@TextF2", myAdv.Item("TextF2"))
                SQLCommand.Parameters.AddWithValue("@TextF3", myAdv.Item("TextF3"))
                SQLCommand.Parameters.AddWithValue("@TextF4", myAdv.Item("TextF4"))
                SQLCommand.Parameters.AddWithValue("@TextF5", myAdv.Item("TextF5"))
                SQLCommand.Parameters.AddWithValue("@TextF6", myAdv.Item("TextF6"))
                SQLCommand.Parameters.AddWithValue("@DT1", myAdv.Item("DT1"))
                SQLCommand.Parameters.AddWithValue("@DT2", myAdv.Item("DT2"))
                SQLCommand.Parameters.AddWithValue("@DT3", myAdv.Item("DT3"))
                SQLCommand.Parameters.AddWithValue("@NUM1", myAdv.Item("NUM1"))
                SQLCommand.Parameters.AddWithValue("@NUM2", myAdv.Item("NUM2"))
                SQLCommand.Parameters.AddWithValue("@NUM3", myAdv.Item("NUM3"))
                SQLCommand.Parameters.AddWithValue("@CheckF1", myAdv.Item("CheckF1"))
                SQLCommand.Parameters.AddWithValue("@CheckF2", myAdv.Item("CheckF2"))
                SQLCommand.Parameters.AddWithValue("@CheckF3", myAdv.Item("CheckF3"))
                SQLCommand.Parameters.AddWithValue("@ListF1", myAdv.Item("ListF1"))
                SQLCommand.Parameters.AddWithValue("@ListF2", myAdv.Item("ListF2"))
                SQLCommand.Parameters.AddWithValue("@ListF3", myAdv.Item("ListF3"))
                SQLCommand.Parameters.AddWithValue("@Picture1", myAdv.Item("Picture1"))
                SQLCommand.Parameters.AddWithValue("@HomeDir", myAdv.Item("HomeDir"))
                SQLCommand.Parameters.AddWithValue("@Color1", myAdv.Item("Color1"))
                SQLCommand.Parameters.AddWithValue("@LockState", myAdv.Item("LockState"))
                Try
                    ' A failure is reported to the user but not rethrown, so the caller cannot
                    ' tell whether the update happened.
                    SQLCommand.ExecuteNonQuery()
                Catch ex As Exception
                    MessageBox.Show("#1610101010 ERROR: " & vbNewLine & ex.Message, "SQL Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    MessageBox.Show("Please Exit Software immediately and update your local SQL database!", "SQL Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Reads StockQty and StorageLocation for one Idx into the public fields; it has no OpenMode
    ''' guard. If several rows share the Idx, the While loop overwrites the fields for each one and
    ''' the last row read wins. If no row matches, both fields keep their earlier values.
    ''' </summary>
    Public Sub SQLReadItem_BestanduLagerort(ByVal mySQLTable As String, ByVal myId As String)
        Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
        Dim SQLCommand As SqlCommand
        Dim SQLDataReader As SqlDataReader

        Dim SqlQuery As String = "SELECT StockQty, StorageLocation FROM " & mySQLTable & " WHERE (Idx = @Idx) ORDER BY Idx"
        SQLCommand = New SqlCommand(SqlQuery, mySQLConnection)
        SQLCommand.Parameters.AddWithValue("@Idx", myId)
        ' The command is bound to the connection before Open; it only has to be open by the time
        ' ExecuteReader runs.
        mySQLConnection.Open()

        If Not mySQLConnection Is Nothing Then
            Try
                ' When execution fails, the connection is closed and the method leaves with both
                ' fields unchanged.
                SQLDataReader = SQLCommand.ExecuteReader()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "**SQL Error** ParseMitarbeiterZeitenV2", MessageBoxButtons.OK, MessageBoxIcon.Error)
                mySQLConnection.Close()
                Exit Sub
            End Try

            '  Entnehme Datensätze 
            If SQLDataReader.HasRows Then

                While SQLDataReader.Read()
                    ' The value goes through a string and back to Decimal in the current culture,
                    ' so 12.5 becomes "12.5" (or "12,5") and then 12.5 again. A NULL stock value
                    ' is not caught here.
                    SQL_Bestand = CDec(CStr(SQLDataReader.GetValue(0)))

                    Try
                        SQL_Lagerort = SQLDataReader.GetValue(1)
                    Catch ex As Exception
                        SQL_Lagerort = ""
                    End Try

                End While
            End If

        End If
        End Using

    End Sub

    ''' <summary>
    ''' Writes only the four values that change with stock movements, taken from the row view and
    ''' matched by Idx.
    ''' </summary>
    Public Sub SQLUpdate_DynamicValues(ByVal myadv As DataRowView)

        If Form1.OpenMode <> Form1.OpenModeSQL Then Exit Sub

        If Form1.OpenMode = Form1.OpenModeSQL Then
            'Update SQL Record
            Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
                mySQLConnection.Open()
                Dim SQLda As New SqlDataAdapter
                Dim SQLCommand As New SqlCommand("UPDATE " & Form1.SQLTable_Data & " SET StockQty = @StockQty, StorageLocation = @StorageLocation, SumPR1 = @SumPR1, " & _
                                                 "SumPR2 = @SumPR2 WHERE Idx = @Idx", mySQLConnection)
                SQLCommand.Parameters.AddWithValue("@Idx", myadv.Item("Idx"))
                SQLCommand.Parameters.AddWithValue("@StockQty", myadv.Item("StockQty"))
                SQLCommand.Parameters.AddWithValue("@StorageLocation", myadv.Item("StorageLocation"))
                SQLCommand.Parameters.AddWithValue("@SumPR1", myadv.Item("SumPR1"))
                SQLCommand.Parameters.AddWithValue("@SumPR2", myadv.Item("SumPR2"))
                SQLCommand.ExecuteNonQuery()
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Writes StorageLocation and ArtNr from the row view to the row with the same Idx.
    ''' </summary>
    Public Sub SQLUpdateItem_Lagerort(ByVal myadv As DataRowView)

        If Form1.OpenMode <> Form1.OpenModeSQL Then Exit Sub

        If Form1.OpenMode = Form1.OpenModeSQL Then
            'Update SQL Record
            Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
                mySQLConnection.Open()
                Dim SQLda As New SqlDataAdapter
                Dim SQLCommand As New SqlCommand("UPDATE " & Form1.SQLTable_Data & " SET StorageLocation = @StorageLocation, ArtNr = @ArtNr " & _
                                                 "WHERE Idx = @Idx", mySQLConnection)
                SQLCommand.Parameters.AddWithValue("@Idx", myadv.Item("Idx"))
                SQLCommand.Parameters.AddWithValue("@StorageLocation", myadv.Item("StorageLocation"))
                SQLCommand.Parameters.AddWithValue("@ArtNr", myadv.Item("ArtNr"))
                SQLCommand.ExecuteNonQuery()
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Stock comes from the myBestand argument, not from the row view, while the two sums come from
    ''' myADV. Example: myBestand 7 with a row holding SumPR1 70 stores StockQty 7 and SumPR1 70 for
    ''' the row myId.
    ''' </summary>
    Public Sub SQLUpdateItem_BestandSUM1SUM2(ByVal myId As String, ByVal myBestand As Decimal, ByVal myADV As DataRowView)

        If Form1.OpenMode <> Form1.OpenModeSQL Then Exit Sub

        If Form1.OpenMode = Form1.OpenModeSQL Then
            'Update SQL Record
            Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
                mySQLConnection.Open()
                Dim SQLda As New SqlDataAdapter
                Dim SQLCommand As New SqlCommand("UPDATE " & Form1.SQLTable_Data & " SET StockQty = @StockQty, SumPR1 = @SumPR1, " & _
                                                 "SumPR2 = @SumPR2 WHERE Idx = @Idx", mySQLConnection)
                SQLCommand.Parameters.AddWithValue("@Idx", myId)
                SQLCommand.Parameters.AddWithValue("@StockQty", myBestand)
                SQLCommand.Parameters.AddWithValue("@SumPR1", myADV.Item("SumPR1"))
                SQLCommand.Parameters.AddWithValue("@SumPR2", myADV.Item("SumPR2"))
                SQLCommand.ExecuteNonQuery()
            End Using

        End If

    End Sub

    ''' <summary>
    ''' The column name is inserted into the SQL text as given, while the value is always sent as a
    ''' string parameter. The server converts it to the column's type, and a value it cannot convert
    ''' raises an error from ExecuteNonQuery that is not caught here.
    ''' </summary>
    Public Sub SQLUpdateItem_Fieldx(ByVal myId As String, ByVal myFieldName As String, ByVal myFieldValue As String)

        If Form1.OpenMode <> Form1.OpenModeSQL Then Exit Sub
        If Form1.OpenMode = Form1.OpenModeSQL Then
            'Update SQL Record
            Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
                mySQLConnection.Open()
                Dim SQLda As New SqlDataAdapter
                Dim SQLCommand As New SqlCommand("UPDATE " & Form1.SQLTable_Data & " SET " & myFieldName & " = @VAR1 " & _
                                                 "WHERE Idx = @Idx", mySQLConnection)
                SQLCommand.Parameters.AddWithValue("@Idx", myId)
                SQLCommand.Parameters.AddWithValue("@VAR1", myFieldValue)
                SQLCommand.ExecuteNonQuery()
            End Using
        End If

    End Sub


    ''' <summary>
    ''' Outside SQL mode it returns False without touching myDT1. Otherwise it clears the table
    ''' first, so after a failed Fill the caller sees an empty table. True only means the query ran;
    ''' zero matching rows still return True, so callers must check Rows.Count.
    ''' </summary>
    Public Function SQLReadItembyIdx(ByVal myId As String, ByVal mySQLTable As String, ByVal myDT1 As DataTable) As Boolean

        If Form1.OpenMode <> Form1.OpenModeSQL Then Return False

        myDT1.Clear()

        Dim SQLda As New SqlDataAdapter("Select * from " & mySQLTable & " WHERE Idx = @Idx", Form1.SQLConnectionstringNeu)
        SQLda.SelectCommand.Parameters.AddWithValue("@Idx", myId)
        Try
            SQLda.Fill(myDT1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SQL Error: SQLReadItembyIdx", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Same contract as SQLReadItembyIdx, but it matches on ArtNr, which may return more than one
    ''' row.
    ''' </summary>
    Public Function SQLReadItembyArtNr(ByVal myArtNr As String, ByVal mySQLTable As String, ByVal myDT1 As DataTable) As Boolean

        If Form1.OpenMode <> Form1.OpenModeSQL Then Return False

        myDT1.Clear()

        Dim SQLda As New SqlDataAdapter("Select * from " & mySQLTable & " WHERE ArtNr = @ArtNr", Form1.SQLConnectionstringNeu)
        SQLda.SelectCommand.Parameters.AddWithValue("@ArtNr", myArtNr)
        Try
            SQLda.Fill(myDT1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SQL Error: SQLReadItembyArtNr", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Loads every row of the named table into myDT1 after clearing it; returns False outside SQL
    ''' mode or on error.
    ''' </summary>
    Public Function SQLReadTable(ByVal mySQLTable As String, ByVal myDT1 As DataTable) As Boolean

        If Form1.OpenMode <> Form1.OpenModeSQL Then Return False

        myDT1.Clear()
        Dim SQLda As New SqlDataAdapter("Select * from " & mySQLTable, Form1.SQLConnectionstringNeu)
        Try
            SQLda.Fill(myDT1)

        Catch ex As Exception
            MessageBox.Show("#1610101100 ERROR." & vbNewLine & vbNewLine & ex.Message, "SQL ERROR: sqlreadtable", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' myTime is appended verbatim after "where", so the caller must pass a complete SQL condition,
    ''' such as a range comparison on a date column. The rest of the contract matches SQLReadTable,
    ''' including the same error caption.
    ''' </summary>
    Public Function SQLReadTableZeitraum(ByVal mySQLTable As String, ByVal myDT1 As DataTable, ByVal myTime As String) As Boolean
        If Form1.OpenMode <> Form1.OpenModeSQL Then Return False

        Dim SqlQuery As String

        myDT1.Clear()

        SqlQuery = "Select * from " & mySQLTable & " where " & myTime
        Dim SQLda As New SqlDataAdapter(SqlQuery, Form1.SQLConnectionstringNeu)
        Try
            SQLda.Fill(myDT1)

        Catch ex As Exception
            MessageBox.Show("#1610101100 ERROR." & vbNewLine & vbNewLine & ex.Message, "SQL ERROR: sqlreadtable", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' Copies one article row with all the listed columns into the data table. Values are passed as
    ''' they come from the row view, so DBNull becomes NULL. The row view must contain every named
    ''' column, or Item throws before the insert.
    ''' </summary>
    Public Sub Write2SQL_Data(ByVal myAdv As DataRowView)

        If Form1.OpenMode <> Form1.OpenModeSQL Then Exit Sub

        If Form1.OpenMode = Form1.OpenModeSQL Then

            'Write single data record to SQL server

            Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
            ' A new connection per row; ADO.NET connection pooling normally keeps these repeated
            ' opens cheap during Transfer_XML2SQL.
            mySQLConnection.Open()

            Dim SQLda As New SqlDataAdapter
            ' The column list and the VALUES list must stay in the same order and count; adding a
            ' column means touching both strings and adding one parameter below.
            Dim SQLCommand As New SqlCommand("INSERT INTO " & Form1.SQLTable_Data & " (Idx, ArtNr, ArtText, MaterialGroup, StockQty, MinStockQty, PR1, SumPR1, PR2, " & _
                                                        "SumPR2, StorageLocation, ScaleUnit, Supplier, Note, TextF1, TextF2, TextF3, TextF4, TextF5, TextF6, " & _
                                                        "DT1, DT2, DT3, NUM1, NUM2, NUM3, CheckF1, CheckF2, CheckF3, ListF1, ListF2, ListF3, Picture1, Partlist, HomeDir, Color1, " & _
                                                        "LockState) " & _
                                                        "VALUES (@Idx, @ArtNr,  @ArtText,  @MaterialGroup,  @StockQty,  @MinStockQty,  @PR1, @SumPR1, @PR2, " & _
                                                        "@SumPR2, @StorageLocation, @ScaleUnit, @Supplier, @Note, @TextF1, @TextF2, @TextF3, @TextF4, @TextF5, @TextF6, " & _
                                                        "@DT1, @DT2, @DT3, @NUM1, @NUM2, @NUM3, @CheckF1, @CheckF2, @CheckF3, @ListF1, @ListF2, @ListF3, @Picture1, " & _
                                                        "@Partlist, @HomeDir, @Color1, @LockState)", mySQLConnection)
            SQLCommand.Parameters.AddWithValue("@Idx", myAdv.Item("Idx"))
            SQLCommand.Parameters.AddWithValue("@ArtNr", myAdv.Item("ArtNr"))
            SQLCommand.Parameters.AddWithValue("@ArtText", myAdv.Item("ArtText"))
            SQLCommand.Parameters.AddWithValue("@MaterialGroup", myAdv.Item("MaterialGroup"))
            SQLCommand.Parameters.AddWithValue("@StockQty", myAdv.Item("StockQty"))
            SQLCommand.Parameters.AddWithValue("@MinStockQty", myAdv.Item("MinStockQty"))
            SQLCommand.Parameters.AddWithValue("@PR1", myAdv.Item("PR1"))
            SQLCommand.Parameters.AddWithValue("@SumPR1", myAdv.Item("SumPR1"))
            SQLCommand.Parameters.AddWithValue("@PR2", myAdv.Item("PR2"))
            SQLCommand.Parameters.AddWithValue("@SumPR2", myAdv.Item("SumPR2"))
            SQLCommand.Parameters.AddWithValue("@StorageLocation", myAdv.Item("StorageLocation"))
            SQLCommand.Parameters.AddWithValue("@ScaleUnit", myAdv.Item("ScaleUnit"))
            SQLCommand.Parameters.AddWithValue("@Supplier", myAdv.Item("Supplier"))
            SQLCommand.Parameters.AddWithValue("@Note", myAdv.Item("Note"))
            SQLCommand.Parameters.AddWithValue("@TextF1", myAdv.Item("TextF1"))
            SQLCommand.Parameters.AddWithValue("@TextF2", myAdv.Item("TextF2"))
            SQLCommand.Parameters.AddWithValue("@TextF3", myAdv.Item("TextF3"))
            SQLCommand.Parameters.AddWithValue("@TextF4", myAdv.Item("TextF4"))
            SQLCommand.Parameters.AddWithValue("@TextF5", myAdv.Item("TextF5"))
            SQLCommand.Parameters.AddWithValue("@TextF6", myAdv.Item("TextF6"))
            SQLCommand.Parameters.AddWithValue("@DT1", myAdv.Item("DT1"))
            SQLCommand.Parameters.AddWithValue("@DT2", myAdv.Item("DT2"))
            SQLCommand.Parameters.AddWithValue("@DT3", myAdv.Item("DT3"))
            SQLCommand.Parameters.AddWithValue("@NUM1", myAdv.Item("NUM1"))
            SQLCommand.Parameters.AddWithValue("@NUM2", myAdv.Item("NUM2"))
            SQLCommand.Parameters.AddWithValue("@NUM3", myAdv.Item("NUM3"))
            SQLCommand.Parameters.AddWithValue("@CheckF1", myAdv.Item("CheckF1"))
            SQLCommand.Parameters.AddWithValue("@CheckF2", myAdv.Item("CheckF2"))
            SQLCommand.Parameters.AddWithValue("@CheckF3", myAdv.Item("CheckF3"))
            SQLCommand.Parameters.AddWithValue("@ListF1", myAdv.Item("ListF1"))
            SQLCommand.Parameters.AddWithValue("@ListF2", myAdv.Item("ListF2"))
            SQLCommand.Parameters.AddWithValue("@ListF3", myAdv.Item("ListF3"))
            SQLCommand.Parameters.AddWithValue("@Picture1", myAdv.Item("Picture1"))
            SQLCommand.Parameters.AddWithValue("@Partlist", myAdv.Item("Partlist"))
            SQLCommand.Parameters.AddWithValue("@HomeDir", myAdv.Item("HomeDir"))
            SQLCommand.Parameters.AddWithValue("@Color1", myAdv.Item("Color1"))
            SQLCommand.Parameters.AddWithValue("@LockState", myAdv.Item("LockState"))
            ' Exceptions are not caught here; during Transfer_XML2SQL they reach its Catch block
            ' and yield the result 2.
            SQLCommand.ExecuteNonQuery()

            mySQLConnection.Close()
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Copies one log row with eight columns into the log table under the same rules as
    ''' Write2SQL_Data: each named column must exist in the row view, and errors propagate to the
    ''' caller.
    ''' </summary>
    Public Sub Write2SQL_Log(ByVal myAdv As DataRowView)

        If Form1.OpenMode <> Form1.OpenModeSQL Then Exit Sub

        If Form1.OpenMode = Form1.OpenModeSQL Then


            Using mySQLConnection As New SqlConnection(Form1.SQLConnectionstringNeu)
            mySQLConnection.Open()

            Dim SQLda As New SqlDataAdapter
            ' The column and VALUES lists must match in order and count; the concatenated ") "
            ' only closes the column list.
            Dim SQLCommand As New SqlCommand("INSERT INTO " & Form1.SQLTable_Log & " (Datum, AppUser, Idx, Artikel, Hist_ArtText, Aktion, Vorgang, Id_Kst" & ") " & _
                                             "VALUES (@Datum, @AppUser, @Idx, @Artikel, @Hist_ArtText, @Aktion, @Vorgang, @Id_Kst)", mySQLConnection)

            SQLCommand.Parameters.AddWithValue("@Datum", myAdv.Item("Datum"))
            SQLCommand.Parameters.AddWithValue("@AppUser", myAdv.Item("AppUser"))
            SQLCommand.Parameters.AddWithValue("@Idx", myAdv.Item("Idx"))
            SQLCommand.Parameters.AddWithValue("@Artikel", myAdv.Item("Artikel"))
            SQLCommand.Parameters.AddWithValue("@Hist_ArtText", myAdv.Item("Hist_ArtText"))
            SQLCommand.Parameters.AddWithValue("@Aktion", myAdv.Item("Aktion"))
            SQLCommand.Parameters.AddWithValue("@Vorgang", myAdv.Item("Vorgang"))
            SQLCommand.Parameters.AddWithValue("@Id_Kst", myAdv.Item("Id_Kst"))
            SQLCommand.ExecuteNonQuery()

            mySQLConnection.Close()
            End Using

        End If

    End Sub

End Class
End Namespace
