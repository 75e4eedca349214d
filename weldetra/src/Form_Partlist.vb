Namespace weldetra
''' <summary>
''' Edits the part list (Stückliste/Set) of the current article of Form1.BindingSource1. The rows are
''' held in Form1.DS1's table "Partlist" and kept in the file &lt;DataPfad&gt;\Partlist\&lt;name&gt;, where
''' name is the article's Partlist column; FormBuchen.BuchenPartlist reads that same file with the
''' table's ReadXml, so it is written here with the table's WriteXml.
''' </summary>
Public Class Form_Partlist

    Private PartlistPath As String = ""
    ''' <summary>
    ''' The file name of the list being edited; for an article without a list it is a new name that
    ''' is written to the article only when the list is saved.
    ''' </summary>
    Private PartlistName As String = ""
    Private ArtikelDrv As DataRowView

    ''' <summary>
    ''' Loads the part list of the current article and shows the dialog; returns when it is closed.
    ''' </summary>
    Public Sub Start_FromTable()
        If Not LoadPartlist() Then Exit Sub

        Me.ShowDialog()

        ' BuchenPartlist loads the table again from the file; unsaved edits are not kept.
        DataGridViewX1.DataSource = Nothing
        BindingSource_Partlist.DataSource = Nothing
        Form1.DS1.Tables("Partlist").Clear()
    End Sub

    ''' <summary>
    ''' Fills the table "Partlist" and the dialog for the current article. False when there is no
    ''' current article or its file cannot be read.
    ''' </summary>
    Friend Function LoadPartlist() As Boolean
        ArtikelDrv = CType(Form1.BindingSource1.Current, DataRowView)
        If ArtikelDrv Is Nothing Then Return False

        PartlistPath = Form1.DataPfad & "\Partlist\"
        Dim myArtNr As String = ParseValueDRV(ArtikelDrv, "ArtNr")
        PartlistName = ParseValueDRV(ArtikelDrv, "Partlist").Trim

        Dim myTable As DataTable = Form1.DS1.Tables("Partlist")
        myTable.Clear()

        If String.IsNullOrEmpty(PartlistName) Then
            PartlistName = NewPartlistName(myArtNr)
        ElseIf IO.File.Exists(PartlistPath & PartlistName) Then
            Try
                myTable.ReadXml(PartlistPath & PartlistName)
            Catch ex As Exception
                MessageBox.Show(Class1.t_KANN_PARTLIST_NICHT_LESEN & vbNewLine & PartlistPath & PartlistName & vbNewLine & vbNewLine & ex.Message, Class1.t_PARTLIST_EINGABE, MessageBoxButtons.OK, MessageBoxIcon.Error)
                myTable.Clear()
                Return False
            End Try
        Else
            ' The article names a list whose file is gone: an empty list is shown, and saving
            ' writes the file again under the same name.
            MessageBox.Show(Class1.t_KEIN_ZUGRIFF_AUF_PARTLIST & vbNewLine & PartlistPath & PartlistName, Class1.t_PARTLIST_EINGABE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        myTable.AcceptChanges()

        Me.Text = Class1.t_PARTLIST_EINGABE & " - " & myArtNr
        LabelX_Artikel.Text = myArtNr & "   " & ParseValueDRV(ArtikelDrv, "ArtText")
        LabelX_Datei.Text = PartlistPath & PartlistName

        Col_ArtNr.HeaderText = Form1.DataGridViewX1.Columns("ArtNr").HeaderText
        Col_ArtText.HeaderText = Form1.DataGridViewX1.Columns("ArtText").HeaderText
        LabelX_ArtNr.Text = Col_ArtNr.HeaderText
        Col_Abgang.HeaderText = Form1.ButtonAbgang.Text
        Col_Zugang.HeaderText = Form1.ButtonZugang.Text
        LabelX_Abgang.Text = Col_Abgang.HeaderText
        LabelX_Zugang.Text = Col_Zugang.HeaderText
        ' Defaults of a new row: the part goes out with the article and comes in with it.
        CB_Abgang.SelectedIndex = 0
        CB_Zugang.SelectedIndex = 0

        BindingSource_Partlist.DataSource = myTable
        DataGridViewX1.DataSource = BindingSource_Partlist
        Return True
    End Function

    ''' <summary>
    ''' "PL_" and the article number with characters unfit for a file name replaced by "_", plus
    ''' ".xml"; a number is appended while a file of that name exists.
    ''' </summary>
    Private Function NewPartlistName(ByVal myArtNr As String) As String
        Dim myStem As String = myArtNr.Trim
        If String.IsNullOrEmpty(myStem) Then myStem = ParseValueDRV(ArtikelDrv, "Idx")
        For Each c As Char In IO.Path.GetInvalidFileNameChars()
            myStem = myStem.Replace(c, "_"c)
        Next
        For Each c As Char In "\/:*?""<>|"
            myStem = myStem.Replace(c, "_"c)
        Next
        myStem = "PL_" & myStem

        Dim myName As String = myStem & ".xml"
        Dim i As Integer = 1
        Do While IO.File.Exists(PartlistPath & myName)
            myName = myStem & "_" & i.ToString & ".xml"
            i += 1
        Loop
        Return myName
    End Function

    ''' <summary>
    ''' The article row of that number (case-insensitive, like BindingSource1.Find in
    ''' BuchenPartlist), or Nothing.
    ''' </summary>
    Private Function FindArtikel(ByVal myArtNr As String) As DataRow
        For Each myRow As DataRow In Form1.DS1.Tables("artikelsatz").Rows
            If myRow.RowState = DataRowState.Deleted OrElse myRow.RowState = DataRowState.Detached Then Continue For
            If String.Compare(myRow("ArtNr").ToString, myArtNr, True) = 0 Then
                Return myRow
            End If
        Next
        Return Nothing
    End Function

    Private Sub ButtonX_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Add.Click
        Dim myArtNr As String = TextBoxX_ArtNr.Text.Trim
        If String.IsNullOrEmpty(myArtNr) Then
            TextBoxX_ArtNr.Focus()
            Exit Sub
        End If

        Dim myMenge As Decimal
        If Not Decimal.TryParse(TextBoxX_Menge.Text, myMenge) OrElse myMenge <= 0D Then
            MessageBox.Show(Class1.t_BitteWerteEingeben & " (" & LabelX_Menge.Text & ")", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBoxX_Menge.Focus()
            Exit Sub
        End If

        Dim myRow As DataRow = FindArtikel(myArtNr)
        If myRow Is Nothing Then
            MessageBox.Show(Class1.t_PARTLIST_UNBEKANNTER_ARTIKEL & myArtNr, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBoxX_ArtNr.Focus()
            Exit Sub
        End If
        ' An article cannot be a part of its own list.
        If String.Compare(myRow("ArtNr").ToString, ParseValueDRV(ArtikelDrv, "ArtNr"), True) = 0 Then
            MessageBox.Show("Ein Artikel kann nicht Teil seiner eigenen Stückliste sein: " & myArtNr, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim myPart As DataRow = Form1.DS1.Tables("Partlist").NewRow()
        myPart("Partlist_ArtNr") = myRow("ArtNr").ToString
        myPart("Partlist_ArtText") = myRow("ArtText").ToString
        ' Kept as text in the current culture, which is how BuchenPartlist parses it.
        myPart("PartList_Menge") = myMenge.ToString
        myPart("Partlist_Abgang") = CB_Abgang.Text
        myPart("Partlist_Zugang") = CB_Zugang.Text
        Form1.DS1.Tables("Partlist").Rows.Add(myPart)

        TextBoxX_ArtNr.Text = ""
        TextBoxX_ArtNr.Focus()
    End Sub

    Private Sub TextBoxX_ArtNr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX_ArtNr.KeyPress, TextBoxX_Menge.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            ButtonX_Add.PerformClick()
        End If
    End Sub

    Private Sub ButtonX_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Remove.Click
        Dim myRows As New List(Of DataRowView)
        For Each myGridRow As DataGridViewRow In DataGridViewX1.SelectedRows
            If TypeOf myGridRow.DataBoundItem Is DataRowView Then myRows.Add(CType(myGridRow.DataBoundItem, DataRowView))
        Next
        If myRows.Count = 0 AndAlso BindingSource_Partlist.Current IsNot Nothing Then
            myRows.Add(CType(BindingSource_Partlist.Current, DataRowView))
        End If
        For Each drv As DataRowView In myRows
            drv.Delete()
        Next
    End Sub

    Private Sub ButtonX_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Save.Click
        If SavePartlist() Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes the list to its file and names it in the article. An empty list of an article that
    ''' has one removes it after asking. False when nothing was written and the dialog stays open.
    ''' </summary>
    Friend Function SavePartlist() As Boolean
        DataGridViewX1.EndEdit()
        If BindingSource_Partlist.Count > 0 Then BindingSource_Partlist.EndEdit()

        Dim myTable As DataTable = Form1.DS1.Tables("Partlist")
        Dim myCount As Integer = 0
        For Each myRow As DataRow In myTable.Rows
            If myRow.RowState = DataRowState.Deleted Then Continue For
            Dim d As Decimal
            If Not Decimal.TryParse(myRow("PartList_Menge").ToString, d) Then
                MessageBox.Show(Class1.t_BitteWerteEingeben & " (" & LabelX_Menge.Text & ": " & myRow("Partlist_ArtNr").ToString & ")", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
            myCount += 1
        Next

        Dim myOldName As String = ParseValueDRV(ArtikelDrv, "Partlist").Trim

        If myCount = 0 Then
            ' Nothing to keep for an article without a list.
            If String.IsNullOrEmpty(myOldName) Then Return True
            If MessageBox.Show(Class1.t_PARTLIST_LOESCHEN, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Return False
            End If
            Try
                If IO.File.Exists(PartlistPath & myOldName) Then IO.File.Delete(PartlistPath & myOldName)
            Catch ex As Exception
                MessageBox.Show(Class1.t_KANN_PARTLIST_NICHT_SCHREIBEN & vbNewLine & PartlistPath & myOldName & vbNewLine & vbNewLine & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            SetArtikelPartlist("")
            Return True
        End If

        Try
            ' Creates the Partlist folder when it is missing; does nothing when it exists.
            IO.Directory.CreateDirectory(PartlistPath)
            myTable.WriteXml(PartlistPath & PartlistName)
        Catch ex As Exception
            MessageBox.Show(Class1.t_KANN_PARTLIST_NICHT_SCHREIBEN & vbNewLine & PartlistPath & PartlistName & vbNewLine & vbNewLine & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        myTable.AcceptChanges()

        If myOldName <> PartlistName Then SetArtikelPartlist(PartlistName)
        Return True
    End Function

    ''' <summary>
    ''' Sets the article's Partlist column ("" clears it), in SQL mode also in its SQL record.
    ''' </summary>
    Private Sub SetArtikelPartlist(ByVal myName As String)
        If String.IsNullOrEmpty(myName) Then
            ArtikelDrv("Partlist") = DBNull.Value
        Else
            ArtikelDrv("Partlist") = myName
        End If
        ArtikelDrv.EndEdit()

        If Form1.OpenMode = Form1.OpenModeSQL Then
            Try
                Dim mySQL As New Class_SQL100
                mySQL.SQLUpdateItem_Fieldx(ParseValueDRV(ArtikelDrv, "Idx"), "Partlist", myName)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

End Class
End Namespace
