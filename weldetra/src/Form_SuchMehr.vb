' Lets the user narrow Form1's shared BindingSource1 by typing text into TextBoxX1 and pressing a
' field button, or jump to one record by its index. Each field button passes a column name to
' Such_Funktion_Text, which builds a "like" condition, ANDs it onto any existing filter so
' searches accumulate, and hands the result to SetFilter. The form closes only when a filter was
' applied. The index button instead moves the binding position to a matching record and can then
' open its details.
Namespace weldetra
Public Class Form_SuchMehr

    Private Sub Form_SuchMehr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each call pairs a field button with the grid column of the same name that its click
        ' handler later filters on.
        ConfigureButton(Form1.DataGridViewX1.Columns("MaterialGroup"), BT_Warengruppe)
        ConfigureButton(Form1.DataGridViewX1.Columns("StorageLocation"), BT_Lagerort)
        ConfigureButton(Form1.DataGridViewX1.Columns("TextF1"), BT_F1)
        ConfigureButton(Form1.DataGridViewX1.Columns("TextF2"), BT_F2)
        ConfigureButton(Form1.DataGridViewX1.Columns("TextF3"), BT_F3)
        ConfigureButton(Form1.DataGridViewX1.Columns("TextF4"), BT_F4)
        ConfigureButton(Form1.DataGridViewX1.Columns("TextF5"), BT_F5)
        ConfigureButton(Form1.DataGridViewX1.Columns("TextF6"), BT_F6)
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If String.IsNullOrEmpty(TextBoxX1.Text) = False Then
            ' Single quotes are doubled so that input such as O'Neil becomes 'O''Neil' and cannot
            ' end the string literal early.
            Dim filter As String = "(Feld1 like '" + TextBoxX1.Text.Replace("'", "''") + "')"
            If String.IsNullOrEmpty(Form1.BindingSource1.Filter) = False Then
                ' Combining with the existing filter narrows the current result further. For
                ' example, "(TextF1 like 'A')" followed by B here gives "(TextF1 like 'A') and
                ' (Feld1 like 'B')".
                filter = Form1.BindingSource1.Filter + " and " + filter
            End If
            SetFilter(filter)
            ' The form closes only after the filter is set. With empty text nothing changes and
            ' the form stays open.
            Me.Close()
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If String.IsNullOrEmpty(TextBoxX1.Text) = False Then
            Dim filter As String = "(Feld6 like '" + TextBoxX1.Text.Replace("'", "''") + "')"
            If String.IsNullOrEmpty(Form1.BindingSource1.Filter) = False Then
                filter = Form1.BindingSource1.Filter + " and " + filter
            End If
            SetFilter(filter)
            Me.Close()
        End If
    End Sub
    Private Sub BT_Index_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Index.Click
        If String.IsNullOrEmpty(TextBoxX1.Text) = False Then
            Try
                ' Find returns -1 when no row has this Idx value. Failures such as a list that
                ' cannot be searched arrive as exceptions and are caught below.
                Dim indx As Integer = Form1.BindingSource1.Find("Idx", TextBoxX1.Text)
                If indx >= 0 Then
                    Form1.BindingSource1.Position = indx
                Else
                    MessageBox.Show("Gewünschter Datensatz nicht (mehr) vorhanden!", "Suchen: " + BT_Index.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Leaving here means the details button is not clicked for a record that was
                    ' not found.
                    Exit Sub
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Suchen: " + BT_Index.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' This is reached only after the position moved successfully.
            If Form1.SearchAutoDetails Then
                Form1.ButtonX_Details.PerformClick()
            End If
        End If
    End Sub

    Private Sub BT_Warengruppe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Warengruppe.Click
        ' The form stays open when Such_Funktion_Text returns False because the search text is
        ' empty.
        If Such_Funktion_Text("MaterialGroup") Then Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True only when a filter was built and passed to SetFilter. It returns False, with no
    ''' change, for empty text.
    ''' </summary>
    Private Function Such_Funktion_Text(ByVal mySuch As String) As Boolean
        If String.IsNullOrEmpty(TextBoxX1.Text) = False Then
            Dim filter As String = "(" + mySuch + " like '" + TextBoxX1.Text.Replace("'", "''") + "')"
            If String.IsNullOrEmpty(Form1.BindingSource1.Filter) = False Then
                ' Each new condition is wrapped in parentheses, so appending with "and" keeps
                ' earlier conditions grouped as they were.
                filter = Form1.BindingSource1.Filter + " and " + filter
            End If
            SetFilter(filter)
            Return True
        End If
        Return False

    End Function

    Private Sub BT_Lagerort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Lagerort.Click
        If Such_Funktion_Text("StorageLocation") Then Me.Close()
    End Sub

    Private Sub BT_F1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_F1.Click
        If Such_Funktion_Text("TextF1") Then Me.Close()
    End Sub

    Private Sub BT_F2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_F2.Click
        If Such_Funktion_Text("TextF2") Then Me.Close()
    End Sub

    Private Sub BT_F3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_F3.Click
        If Such_Funktion_Text("TextF3") Then Me.Close()
    End Sub

    Private Sub BT_F4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_F4.Click
        If Such_Funktion_Text("TextF4") Then Me.Close()
    End Sub

    Private Sub BT_F5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_F5.Click
        If Such_Funktion_Text("TextF5") Then Me.Close()
    End Sub

    Private Sub BT_F6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_F6.Click
        ' All field buttons share the same shape and differ only in the column name passed.
        If Such_Funktion_Text("TextF6") Then Me.Close()
    End Sub
End Class
End Namespace
