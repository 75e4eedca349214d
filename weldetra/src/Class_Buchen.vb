Namespace weldetra
Public Class Class_Buchen

    ''' <summary>
    ''' Moves an article to a new storage location. It rewrites the row, commits it, updates SQL
    ''' when in SQL mode, and logs the move. Any exception shows a message and returns False.
    ''' Otherwise the result is True, returned as Object.
    ''' </summary>
    Public Function UmlagerungBuchen(ByVal CurrentAdv As System.Data.DataRowView, ByVal myUser As String, ByVal DateTime1 As Date, ByVal LagerortNeu As String) As Object
        Try
            ' An empty or null location is stored as DBNull rather than as an empty string.
            If Not String.IsNullOrEmpty(LagerortNeu) Then
                CurrentAdv.Item("StorageLocation") = LagerortNeu
            Else
                CurrentAdv.Item("StorageLocation") = DBNull.Value
            End If

            Dim artikelNr As String = ParseValueDRV(CurrentAdv, "ArtNr")
            Dim delimiterPos = artikelNr.IndexOf(Form1.gbLagerplatzDelimiter)
            ' The rewrite runs only when the delimiter appears after position 0. It keeps the text
            ' before the delimiter and appends the new location. Example: "A100" + delimiter +
            ' "R1" moved to "R2" becomes "A100" + delimiter + "R2". If there is no delimiter, the
            ' article number is left as it is.
            If delimiterPos > 0 Then
                artikelNr = artikelNr.Substring(0, delimiterPos)
                artikelNr = artikelNr & Form1.gbLagerplatzDelimiter & LagerortNeu
                CurrentAdv.Item("ArtNr") = artikelNr
            End If

            ' EndEdit commits the pending edits so the SQL update and the history read the new
            ' values.
            CurrentAdv.EndEdit()

            If Form1.OpenMode = Form1.OpenModeSQL Then
                Dim _SQL As New Class_SQL100
                _SQL.SQLUpdateItem_Lagerort(CurrentAdv)
            End If

            Dim myActivityLog As New Class_History(myUser, DateTime1)

            ' The history records artikelNr, which may be the rewritten number, together with the
            ' new location and the current stock.
            myActivityLog.UpdateHistorie("umlagerung", CInt(ParseValueDRV(CurrentAdv, "Idx")), artikelNr, ParseValueDRV(CurrentAdv, "ArtText"), "", ParseValueDRV(CurrentAdv, "StockQty"), LagerortNeu, "")

        Catch ex As Exception
            MessageBox.Show("Funktion nicht möglich: " & vbCrLf & ex.Message, "Umlagerung", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Books a withdrawal. It subtracts xwert from the stock, recomputes both stock values,
    ''' refreshes the bound UI, writes to SQL in SQL mode, then logs to the history and the
    ''' last-booking file.
    ''' </summary>
    Public Function AbgangBuchen(ByVal CurrentAdv As System.Data.DataRowView, ByVal xwert As String, ByVal user As String, ByVal DateTime1 As Date, ByVal Vorgang As String, Optional ByVal myIdKst As String = "") As Boolean
        Dim SQLReg As New Class_SQL100
        ' In SQL mode, stock and location are first reloaded from the database, so the withdrawal
        ' is applied to the stored stock and not to the value the grid held.
        If Form1.OpenMode = Form1.OpenModeSQL Then
            SQLReg.SQLReadItem_BestanduLagerort(Form1.SQLTable_Data, ParseValueDRV(CurrentAdv, "Idx"))
            CurrentAdv.Item("StockQty") = SQLReg.SQL_Bestand
            CurrentAdv.Item("StorageLocation") = SQLReg.SQL_Lagerort
        End If

        Dim Value1 As Decimal

        Dim Bestand As Decimal
        Dim BestandString As String

        ' Unlike ZugangBuchen, a missing or unparsable stock aborts the withdrawal instead of
        ' counting as 0.
        Try
            BestandString = CurrentAdv.Item("StockQty")
            Bestand = Decimal.Parse(BestandString)
        Catch ex As Exception
            MessageBox.Show("Artikel hat keinen Bestand. Abgang nicht möglich!", "Abgang", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        Try
            Value1 = Decimal.Parse(xwert)
        Catch ex As Exception
            MessageBox.Show("Zahlenfehler! Wert ungültig", "Abgang", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        ' Negative stock is allowed. The flag only controls the warning. Example: stock 5 and
        ' withdrawal 8 warn if the flag is set, and the stock becomes -3 either way.
        If Value1 > Bestand And Form1.FlagWarningNegativeBestand Then
            MessageBox.Show("#" & CurrentAdv.Item("ArtNr") & vbCrLf & "Achtung: negativer Bestand erreicht!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Bestand = Bestand - Value1
        CurrentAdv.Item("StockQty") = Bestand.ToString

        ' Stock value = new stock × PR1. If the price is missing or unparsable, the sum field
        ' becomes DBNull and is not left stale.
        Try
            Dim Preis1 As Decimal
            Preis1 = Decimal.Parse(CurrentAdv.Item("PR1"))
            CurrentAdv.Item("SumPR1") = (Bestand * Preis1).ToString
        Catch ex As Exception
            CurrentAdv.Item("SumPR1") = DBNull.Value
        End Try

        Try
            Dim Preis2 As Decimal
            Preis2 = Decimal.Parse(CurrentAdv.Item("PR2"))
            CurrentAdv.Item("SumPR2") = (Bestand * Preis2).ToString
        Catch ex As Exception
            CurrentAdv.Item("SumPR2") = DBNull.Value
        End Try

        ' Refreshes controls bound to the current row so they show the new stock and sums.
        Form1.BindingSource1.ResetCurrentItem()

        'SQL: Lade den aktuellen Vorgang und schreibe ihn über
        If Form1.OpenMode = Form1.OpenModeSQL Then
            SQLReg.SQLUpdate_DynamicValues(CurrentAdv)
        End If

        Dim myActivityLog As New Class_History(user, DateTime1)
        myActivityLog.UpdateHistorie("abgang", CInt(CurrentAdv.Item("Idx").ToString), CStr(CurrentAdv.Item("ArtNr")), _
ParseValueDRV(CurrentAdv, "ArtText"), Value1.ToString, CStr(CurrentAdv.Item("StockQty")), Vorgang, myIdKst)
        ' SaveLastBooking reports its own errors and does not undo the booking, so the result
        ' stays True.
        SaveLastBooking("abgang", user, DateTime1, CurrentAdv, Value1.ToString, Vorgang, myIdKst)

        Return True

    End Function

    ''' <summary>
    ''' Books a receipt. It follows the same sequence as AbgangBuchen but adds xwert to the stock
    ''' and shows no negative-stock warning.
    ''' </summary>
    Public Function ZugangBuchen(ByVal CurrentAdv As System.Data.DataRowView, ByVal xwert As String, ByVal user As String, ByVal DateTime1 As Date, ByVal Vorgang As String, Optional ByVal myIdKst As String = "") As Boolean
        Dim SQLReg As New Class_SQL100
        If Form1.OpenMode = Form1.OpenModeSQL Then
            SQLReg.SQLReadItem_BestanduLagerort(Form1.SQLTable_Data, ParseValueDRV(CurrentAdv, "Idx"))
            CurrentAdv.Item("StockQty") = SQLReg.SQL_Bestand
            CurrentAdv.Item("StorageLocation") = SQLReg.SQL_Lagerort
        End If


        Dim Value1 As Decimal
        Dim Bestand As Decimal
        Try
            Bestand = Decimal.Parse(CurrentAdv.Item("StockQty"))
        Catch ex As Exception
            ' A missing or unparsable stock counts as 0, so the first receipt works. Example:
            ' empty stock and xwert "12" give 12.
            Bestand = 0
        End Try

        Try
            Value1 = Decimal.Parse(xwert)
        Catch ex As Exception
            MessageBox.Show("Zahlenfehler! Wert ungültig", "Zugang", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        Bestand = Bestand + Value1
        CurrentAdv.Item("StockQty") = Bestand.ToString

        Try
            Dim Preis1 As Decimal
            Preis1 = Decimal.Parse(CurrentAdv.Item("PR1"))
            CurrentAdv.Item("SumPR1") = (Bestand * Preis1).ToString
        Catch ex As Exception
            CurrentAdv.Item("SumPR1") = DBNull.Value
        End Try

        Try
            Dim Preis2 As Decimal
            Preis2 = Decimal.Parse(CurrentAdv.Item("PR2"))
            CurrentAdv.Item("SumPR2") = (Bestand * Preis2).ToString
        Catch ex As Exception
            CurrentAdv.Item("SumPR2") = DBNull.Value
        End Try

        Form1.BindingSource1.ResetCurrentItem()

        'SQL: Lade den aktuellen Vorgang und schreibe ihn über
        If Form1.OpenMode = Form1.OpenModeSQL Then
            SQLReg.SQLUpdate_DynamicValues(CurrentAdv)
        End If

        Dim myActivityLog As New Class_History(user, DateTime1)
        myActivityLog.UpdateHistorie("zugang", CInt(CurrentAdv.Item("Idx").ToString), CStr(CurrentAdv.Item("ArtNr")), _
ParseValueDRV(CurrentAdv, "ArtText"), Value1.ToString, CStr(CurrentAdv.Item("StockQty")), Vorgang, myIdKst)
        SaveLastBooking("zugang", user, DateTime1, CurrentAdv, Value1.ToString, Vorgang, myIdKst)

        Return True
    End Function


    ''' <summary>
    ''' Books a stocktake. The counted value xwert replaces the stock instead of being added or
    ''' subtracted. The previous stock and the difference text go to the history.
    ''' </summary>
    Public Function InventurBuchen(ByVal CurrentAdv As System.Data.DataRowView, ByVal xwert As String, ByVal user As String, ByVal DateTime1 As Date, ByVal Vorgang As String) As Boolean
        Dim SQLReg As New Class_SQL100
        If Form1.OpenMode = Form1.OpenModeSQL Then
            SQLReg.SQLReadItem_BestanduLagerort(Form1.SQLTable_Data, ParseValueDRV(CurrentAdv, "Idx"))
            CurrentAdv.Item("StockQty") = SQLReg.SQL_Bestand
            CurrentAdv.Item("StorageLocation") = SQLReg.SQL_Lagerort
        End If


        'Inventur: Differenzbetrag zum bisherigen Bestand ermitteln
        'Ausgabe: Erklärungstext des Differenzbetrags
        Dim Preis1 As Decimal = 0
        ' hasPrice records whether PR1 parsed, so a difference value is formatted only when a
        ' price exists.
        Dim hasPrice As Boolean = False
        Try
            Preis1 = Decimal.Parse(ParseValueDRV(CurrentAdv, "PR1"))
            hasPrice = True
        Catch ex As Exception
            hasPrice = False
        End Try

        Dim Bestand As Decimal
        Dim BestandString As String
        Dim BestandInventur As Decimal
        Dim InventurWert As Decimal

        Dim TextInventur As String
        Dim TextDiffValue As String
        Try
            BestandString = CurrentAdv.Item("StockQty")
            Bestand = Decimal.Parse(BestandString)
        Catch ex As Exception
            ' An unparsable previous stock is logged as an empty string and counts as 0 for the
            ' difference.
            BestandString = ""
            Bestand = 0
        End Try

        Try
            InventurWert = Decimal.Parse(xwert)
        Catch ex As Exception
            MessageBox.Show("Zahlenfehler! Wert ungültig", "Inventur", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        ' Without gbInventurDiff the history text is just Vorgang. With it, the difference is
        ' counted minus previous. Example: previous 10, counted 7 gives -3 and " Fehlmenge: -3".
        ' With PR1 2.50, the value is -7.50, formatted with Decimal_Currency.
        TextInventur = Vorgang
        TextDiffValue = ""
        If Form1.gbInventurDiff = True Then
            BestandInventur = InventurWert - Bestand
            If BestandInventur = 0 Then
                TextInventur = " OK"
            ElseIf BestandInventur < 0 Then
                TextInventur = " Fehlmenge: " & BestandInventur.ToString
                If hasPrice Then
                    TextDiffValue = (BestandInventur * Preis1).ToString(Form1.Decimal_Currency)
                End If
            Else
                TextInventur = " Überschuss: " & BestandInventur.ToString
                If hasPrice Then
                    TextDiffValue = (BestandInventur * Preis1).ToString(Form1.Decimal_Currency)
                End If
            End If
        End If

        Try
            Dim Preis1b As Decimal
            Preis1b = Decimal.Parse(CurrentAdv.Item("PR1"))
            ' The sums use the counted value xwert directly, since the stock has not been
            ' overwritten yet.
            CurrentAdv.Item("SumPR1") = (CDbl(xwert) * Preis1b).ToString
        Catch ex As Exception
            CurrentAdv.Item("SumPR1") = DBNull.Value
        End Try

        Try
            Dim Preis2 As Decimal
            Preis2 = Decimal.Parse(CurrentAdv.Item("PR2"))
            CurrentAdv.Item("SumPR2") = (CDbl(xwert) * Preis2).ToString
        Catch ex As Exception
            CurrentAdv.Item("SumPR2") = DBNull.Value
        End Try

        ' The stock is stored as the raw input string, not in the form Decimal.ToString would
        ' produce.
        CurrentAdv.Item("StockQty") = xwert
        Form1.BindingSource1.ResetCurrentItem()

        'SQL: Lade den aktuellen Vorgang und schreibe ihn über
        If Form1.OpenMode = Form1.OpenModeSQL Then
            SQLReg.SQLUpdate_DynamicValues(CurrentAdv)
        End If

        Dim myActivityLog As New Class_History(user, DateTime1)
        ' In the history, the last four arguments are the counted value, the previous stock, the
        ' result text and the difference value. The last-booking file gets Vorgang and no second
        ' input.
        myActivityLog.UpdateHistorie("inventur", CInt(CurrentAdv.Item("Idx").ToString), CStr(CurrentAdv.Item("ArtNr")), _
        ParseValueDRV(CurrentAdv, "ArtText"), xwert, BestandString, TextInventur, TextDiffValue)
        SaveLastBooking("inventur", user, DateTime1, CurrentAdv, xwert, Vorgang, "")
        Return True

    End Function

    ''' <summary>
    ''' With the setting LastBookingReporting on, each booking overwrites the last booking file
    ''' (Class_LastBooking) with the booked article, the quantity and the two input fields.
    ''' </summary>
    Private Sub SaveLastBooking(ByVal typ As String, ByVal user As String, ByVal DateTime1 As Date, ByVal CurrentAdv As DataRowView, ByVal menge As String, ByVal input1 As String, ByVal input2 As String)
        ' When reporting is off, nothing is written. Otherwise a failure is shown to the user but
        ' not passed back to the booking method.
        If Not Form1._LastBooking_Reporting Then Exit Sub
        Try
            Dim LastBooking As New Class_LastBooking
            LastBooking.SaveLastBookingFile(Form1._LastBooking_FileName, typ, user, DateTime1, CurrentAdv, menge, input1, input2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Last Booking File", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
End Namespace
