' Records stock bookings, article changes, external-data steps and program start and exit as rows
' in the log table behind Form1.BindingSourceLog. Both write methods add a row through that
' binding source. They stamp it with the user and the timestamp fixed in the constructor, fill the
' other columns and commit it with EndEdit. Only when Form1.OpenMode equals Form1.OpenModeSQL is
' the committed row also passed to Class_SQL100.Write2SQL_Log. UpdateHistorie builds the column
' texts from a type keyword, while UpdateHistorieNew stores its arguments unchanged.
Namespace weldetra
Public Class Class_History

    Public user As String
    ''' <summary>
    ''' Set once in the constructor, so every row this instance writes carries the same Datum; a
    ''' different booking time needs a new instance.
    ''' </summary>
    Private HistoryDateTime As DateTime
    Private TZ As Char = ControlChars.Tab

    Sub New(ByVal myUser As String, ByVal BuchungDateTime As DateTime)
        HistoryDateTime = BuchungDateTime
        user = myUser
    End Sub

    ''' <summary>
    ''' Column values depend on the typ keyword, which must match a Case exactly, including letter
    ''' case. An unknown keyword reaches the empty Case Else, so the row is still committed and
    ''' written with only Datum and AppUser set. Columns a case does not assign are left untouched.
    ''' </summary>
    Public Sub UpdateHistorie(ByVal typ As String, ByVal xIndex As Integer, ByVal xartnr As String, ByVal xArtText As String, ByVal xmenge As String, ByVal xbestand As String, ByVal xVorgang As String, Optional ByVal xId_Kst As String = "")

        Dim row As DataRowView = Form1.BindingSourceLog.AddNew()

        row("Datum") = HistoryDateTime
        row("AppUser") = user

        ' Article text is cut to its first 50 characters, so a 62-character text keeps characters
        ' 0 to 49. xArtText is read here for every typ, so it must not be Nothing even for
        ' keywords that never store it.
        Dim xLenght As Integer = 50
        If xArtText.Length >= xLenght Then
            xArtText = xArtText.Substring(0, xLenght)
        End If

        Select Case typ

            Case "zugang"
                row("Idx") = xIndex
                row("Artikel") = xartnr
                row("Hist_ArtText") = xArtText
                ' Aktion joins the prefix, the quantity and the stock in parentheses. For example,
                ' xmenge "5" and xbestand "12" give the prefix followed by "5 (12)".
                row("Aktion") = Form1.Kennzeichen_Zugang & xmenge & " (" & xbestand & ")"
                row("Vorgang") = xVorgang
                row("Id_Kst") = xId_Kst

            Case "abgang"
                row("Idx") = xIndex
                row("Artikel") = xartnr
                row("Hist_ArtText") = xArtText
                row("Aktion") = Form1.Kennzeichen_Abgang & xmenge & " (" & xbestand & ")"
                row("Vorgang") = xVorgang
                row("Id_Kst") = xId_Kst

            Case "inventur"
                row("Idx") = xIndex
                row("Artikel") = xartnr
                row("Hist_ArtText") = xArtText
                ' Inventory separates the two values with " / " instead of parentheses, so "5" and
                ' "12" give the prefix followed by "5 / 12".
                row("Aktion") = Form1.Kennzeichen_Inventur & xmenge & " / " & xbestand
                row("Vorgang") = xVorgang
                row("Id_Kst") = xId_Kst

            Case "del"
                row("Idx") = xIndex
                row("Artikel") = xartnr
                row("Aktion") = "Deleted"

            Case "add"
                row("Idx") = xIndex
                row("Artikel") = xartnr
                row("Hist_ArtText") = xArtText
                row("Aktion") = "New (" & xbestand & ")"

            Case "imported"
                row("Idx") = xIndex
                row("Artikel") = xartnr
                row("Hist_ArtText") = xArtText
                row("Aktion") = "Imported (" & xbestand & ")"

            Case "externaldata00"
                ' External-data entries are not tied to an article, so Idx is -1 and Artikel,
                ' Hist_ArtText and Vorgang are empty strings, whatever the arguments hold.
                row("Idx") = -1
                row("Artikel") = ""
                row("Hist_ArtText") = ""
                row("Aktion") = "External Data: Process started"
                row("Vorgang") = ""

            Case "externaldata1"
                row("Idx") = -1
                row("Artikel") = ""
                row("Hist_ArtText") = ""
                row("Aktion") = "External Data: Transfer"
                row("Vorgang") = ""

            Case "externaldata11"
                row("Idx") = -1
                row("Artikel") = ""
                row("Hist_ArtText") = ""
                row("Aktion") = "External Data: Manual Override"
                row("Vorgang") = ""

            Case "externaldata2"
                row("Idx") = -1
                row("Artikel") = ""
                row("Hist_ArtText") = xArtText
                row("Aktion") = "External Data: Import"
                row("Vorgang") = ""

            Case "delhistory"
                row("Idx") = -1
                row("Artikel") = ""
                row("Aktion") = "History Deleted"

            ' An article number change is logged as an ALT and a NEU row. ALT puts xVorgang after
            ' "Now: " and NEU puts it after "Old: ", so each row names the other number.
            Case "changeartnrALT"
                row("Idx") = xIndex
                row("Artikel") = xartnr
                row("Hist_ArtText") = xArtText
                row("Aktion") = "ArtNo changed (" & xbestand & ")"
                row("Vorgang") = "Now: " & xVorgang

            Case "changeartnrNEU"
                row("Idx") = xIndex
                row("Artikel") = xartnr
                row("Hist_ArtText") = xArtText
                row("Aktion") = "New ArtNo (" & xbestand & ")"
                row("Vorgang") = "Old: " & xVorgang

            Case "umlagerung"
                row("Idx") = xIndex
                row("Artikel") = xartnr
                row("Hist_ArtText") = xArtText
                row("Aktion") = "Umlagerung (" & xbestand & ")"
                row("Vorgang") = "= [" & xVorgang & "]"


            ' Start and exit rows use Idx -1 but still store xartnr, and put xVorgang after "START
            ' " or "EXIT ".
            Case "start_sw"
                row("Idx") = -1
                row("Artikel") = xartnr
                row("Aktion") = "START " & xVorgang

            Case "stop_sw"
                row("Idx") = -1
                row("Artikel") = xartnr
                row("Aktion") = "EXIT " & xVorgang

            Case Else


        End Select

        ' Commits the added row to the log table before it is passed to the SQL writer (the row
        ' itself: under Mono the BindingSource's EndEdit ends the current row, not the new one).
        row.EndEdit()

        ' The SQL write comes after EndEdit, so it receives the committed row; in every other open
        ' mode the row exists only in the bound table.
        If Form1.OpenMode = Form1.OpenModeSQL Then
            Dim mySQL As New Class_SQL100
            mySQL.Write2SQL_Log(row)
        End If

    End Sub

    ''' <summary>
    ''' Unlike UpdateHistorie, no keyword, prefix or 50-character cut is applied, so the caller must
    ''' pass finished Aktion and Vorgang texts.
    ''' </summary>
    Public Sub UpdateHistorieNew(ByVal F_ArtIdx As Integer, ByVal F_Artikel As String, ByVal F_ArtikelText As String, ByVal F_Aktion As String, ByVal F_Vorgang As String)
        'Falls F_ArtIdx=-1 wird ein Satz ohne Artikelbezug geschrieben

        Dim row As DataRowView = Form1.BindingSourceLog.AddNew()

        row("Datum") = HistoryDateTime
        row("AppUser") = user
        row("Idx") = F_ArtIdx
        row("Artikel") = F_Artikel
        row("Hist_ArtText") = F_ArtikelText
        row("Aktion") = F_Aktion
        row("Vorgang") = F_Vorgang

        row.EndEdit()

        If Form1.OpenMode = Form1.OpenModeSQL Then
            Dim mySQL As New Class_SQL100
            mySQL.Write2SQL_Log(row)
        End If

    End Sub

End Class
End Namespace
