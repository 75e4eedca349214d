' Edits the MaterialGroup field of the row currently selected in Form1.BindingSource1: loading
' shows the current value and fills a sorted combo box from Form1.GBListWaregroups, Button1 writes
' the combo text back and commits it, and Button2 closes without changes.
Imports System.Data.SqlClient

Namespace weldetra
Public Class Form_Change_Warengruppe


    ''' <summary>
    ''' Title and labels are set before ShowDialog, which blocks until the dialog closes and raises
    ''' Load along the way.
    ''' </summary>
    Public Sub FormStart(ByVal myText As String)

        Me.Text = myText

        LabelAlt.Text = "Aktuell:"
        LabelNeu.Text = "NEU:"


        Me.ShowDialog()

    End Sub

    Private Sub Form_Change_Warengruppe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim drv As DataRowView = Form1.BindingSource1.Current

        Try
            ' A null or non-string value throws here and is ignored, leaving the text box empty.
            TextBox1.Text = drv("MaterialGroup")
        Catch ex As Exception
            'nix zu tun
        End Try

        For Each warengruppe As String In Form1.GBListWaregroups
            ComboBox1.Items.Add(warengruppe)
            ComboBox1.AutoCompleteCustomSource.Add(warengruppe)
        Next
        ' Sorting is switched on after filling, so entries show alphabetically whatever the list
        ' order.
        ComboBox1.Sorted = True

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim drv As DataRowView = Form1.BindingSource1.Current
        Try
            drv("MaterialGroup") = ComboBox1.Text
            ' EndEdit commits the value to the bound row; on failure the edit is cancelled and the
            ' dialog stays open.
            Form1.BindingSource1.EndEdit()
        Catch ex As Exception
            Form1.BindingSource1.CancelEdit()
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Closes without touching the bound row.
        Me.Close()

    End Sub
End Class
End Namespace
