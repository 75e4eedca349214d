Imports System.Collections.Specialized
Namespace weldetra
''' <summary>
''' Edits one of the program's lists (material groups, locations, suppliers, text and booking
''' templates). Changes go straight into that Form1 list, which SaveConfigFile writes to the .conf
''' file when the data file is saved.
''' </summary>
Public Class Form_Add_Wg

    Private _List As StringCollection

    Public Sub FormStartWg(ByVal myTitle As String)
        FormStart(myTitle, Form1.GBListWaregroups)
    End Sub

    Public Sub FormStartLagerort(ByVal myTitle As String)
        FormStart(myTitle, Form1.GBListLocations)
    End Sub

    Public Sub FormStartLieferant(ByVal myTitle As String)
        FormStart(myTitle, Form1.GBListSupplier)
    End Sub

    Public Sub FormStartTextTemplate(ByVal myTitle As String)
        FormStart(myTitle, Form1.GBListTextTemplates)
    End Sub

    Public Sub FormStartBuchungsTemplate(ByVal myTitle As String)
        FormStart(myTitle, Form1.GBListAccountingTemplates)
    End Sub

    ''' <summary>
    ''' Blocks until the dialog closes; the list then holds the user's changes.
    ''' </summary>
    Private Sub FormStart(ByVal myTitle As String, ByVal myList As StringCollection)
        _List = myList
        Text = myTitle
        ListBox1.Items.Clear()
        For Each myEntry As String In myList
            ListBox1.Items.Add(myEntry)
        Next
        ShowDialog()
    End Sub

    Private Sub Form_Add_Wg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelX1.Text = Class1.t_HILFE_LISTEN
    End Sub

    Private Sub ButtonX_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Add.Click
        ' An empty entry is refused.
        If String.IsNullOrEmpty(TextBoxX1.Text.Trim()) Then
            MessageBox.Show(Class1.t_BitteWerteEingeben, Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            AddEntry(TextBoxX1.Text)
        End If
        TextBoxX1.Focus()
    End Sub

    Private Sub ButtonX_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Delete.Click
        If ListBox1.SelectedIndices.Count = 0 Then
            MessageBox.Show(Class1.t_EintragMarkieren, Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show(Class1.t_MarkierteEintraegeloeschen, Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            RemoveMarked()
        End If
    End Sub

    ''' <summary>
    ''' Adds the trimmed entry to the list; an empty entry is refused, one already in the list is only
    ''' selected. Returns True when the entry was added.
    ''' </summary>
    Friend Function AddEntry(ByVal myEntry As String) As Boolean
        myEntry = myEntry.Trim()
        If String.IsNullOrEmpty(myEntry) Then Return False

        TextBoxX1.Text = ""
        ListBox1.ClearSelected()
        If _List.Contains(myEntry) Then
            ListBox1.SelectedItem = myEntry
            Return False
        End If

        _List.Add(myEntry)
        ListBox1.SelectedIndex = ListBox1.Items.Add(myEntry)
        Return True
    End Function

    ''' <summary>
    ''' Removes the marked entries from the dialog and from the list.
    ''' </summary>
    Friend Sub RemoveMarked()
        DeleteSelectedItemsInListbox(ListBox1)
        _List.Clear()
        For Each myEntry As String In ListBox1.Items
            _List.Add(myEntry)
        Next
    End Sub

End Class
End Namespace
