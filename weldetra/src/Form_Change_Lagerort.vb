Namespace weldetra
Public Class Form_Change_Lagerort

    ''' <summary>
    ''' The article moved, set by the caller before ShowDialog. Nothing for a move of several
    ''' marked rows: then only the new location is asked for and Bar1 and GroupPanel1 stay hidden.
    ''' </summary>
    Public Umlagerung_ADV As DataRowView

    ''' <summary>
    ''' Shows the dialog modally with StartLagerort in TB_Lagerort1. Returns the location chosen
    ''' after OK, else StartLagerort; the caller also reads DialogResult.
    ''' </summary>
    Public Function Change_Lagerort_START(ByVal StartLagerort As String) As String
        TB_Lagerort1.Text = StartLagerort
        Me.ShowDialog()
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then Return TB_Lagerort1.Text
        Return StartLagerort
    End Function

    Private Sub Form_Change_Lagerort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pick list of the program's locations; any other location can be typed.
        For Each myLocation As String In Form1.GBListLocations
            If Not String.IsNullOrEmpty(myLocation) AndAlso Not TB_Lagerort1.Items.Contains(myLocation) Then
                TB_Lagerort1.Items.Add(myLocation)
            End If
        Next
        LabelX_LagerortNeu.Text = "NEU / New: " & HeaderOf("StorageLocation")

        If Umlagerung_ADV Is Nothing Then
            ' Several articles: the article part is left out and the form shrinks by its height.
            Bar1.Visible = False
            GroupPanel1.Visible = False
            Me.ClientSize = New Size(Me.ClientSize.Width, Me.ClientSize.Height - Bar1.Height - GroupPanel1.Height)
        Else
            LabelItem_ArtNr.Text = ParseValueDRV(Umlagerung_ADV, "ArtNr")
            LabelItem_ArtText.Text = ParseValueDRV(Umlagerung_ADV, "ArtText")
            LabelX_Bestand.Text = HeaderOf("StockQty")
            TextBoxX_Bestand.Text = ParseValueDRV(Umlagerung_ADV, "StockQty")
            LabelX_LagerortAlt.Text = HeaderOf("StorageLocation")
            TextBoxX_LagerortAlt.Text = ParseValueDRV(Umlagerung_ADV, "StorageLocation")
        End If

        Me.ActiveControl = TB_Lagerort1
    End Sub

    ''' <summary>
    ''' The grid's header text of a column, or the column name if the grid lacks it.
    ''' </summary>
    Private Function HeaderOf(ByVal ColName As String) As String
        Dim myCol As DataGridViewColumn = Form1.DataGridViewX1.Columns(ColName)
        If myCol Is Nothing Then Return ColName
        Return myCol.HeaderText
    End Function

    Private Sub Button_OKExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OKExit.Click
        TB_Lagerort1.Text = TB_Lagerort1.Text.Trim
        ' The caller books after ShowDialog returns, based on this result.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' This button is also the form's CancelButton, so Esc takes the same path: nothing is booked.
    ''' </summary>
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
End Namespace
