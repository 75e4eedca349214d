' Shows the rows of the SQL user list table in a grid and lets the operator delete one entry or
' clear the whole table. Load reads the table into DT_UserData, which BindingSourceUser binds to
' the grid. The single-delete path removes the record for the current row's SessionId, then
' rereads the table. The clear path deletes every row and then closes the form.
Imports System
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Namespace weldetra
Public Class Form_SQLUserAdministration

    Dim UserTableName = "TableUser"
    Dim DS_User As New DataSet
    ''' <summary>
    ''' The table is registered in DS_User under UserTableName, so Load's lookup by that name binds
    ''' the grid to this same object, which the refresh also fills.
    ''' </summary>
    Dim DT_UserData As DataTable = DS_User.Tables.Add(UserTableName)

    Private Sub Form_UserAdministration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TB_UserMax.Text = Form1.SQLMaxUser.ToString

        ' ------------- SQL-User lesen ---------------
        Dim SQL As New Class_SQL100
        SQL.SQLReadTable(Form1.SQLUSR_List, DT_UserData)

        ' -------------- Displaying Data ---------------
        BindingSourceUser.DataSource = DS_User.Tables.Item(UserTableName)
        With DataGridViewX1
            .DataSource = BindingSourceUser
            .AutoResizeColumns()
        End With
    End Sub

    Private Sub Form_UserAdministration_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Shown fires after Load, so in XML-file mode the read has already been attempted before
        ' the warning appears and the form closes.
        If Form1.OpenMode = Form1.OpenModeXmlFile Then
            MessageBox.Show("SQL Mode only!", sender.text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If BindingSourceUser.Count <= 0 Then Exit Sub
        ' Button2 makes No the default answer, and only No aborts.
        If MessageBox.Show("Wirklich löeschen? Sind Sie sicher?", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then Return

        Try
            Dim sessionValue = ParseValueDRV(BindingSourceUser.Current, "SessionId")
            Dim sqlDelete As New Class_SQL100
            sqlDelete.DeleteStatusRecord(sessionValue)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Refresh
        Dim SQL As New Class_SQL100
        ' Refilling the bound DataTable updates the grid through BindingSourceUser.
        SQL.SQLReadTable(Form1.SQLUSR_List, DT_UserData)

    End Sub

    Private Sub BT_KillUser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_KillUser.Click
        If BindingSourceUser.Count <= 0 Then Exit Sub
        If MessageBox.Show("Wirklich löeschen? Sind Sie sicher?", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then Return

        ' Benutzertabelle löschen
        Dim tablename As String = Form1.SQLUSR_List
        ' SQL
        If Form1.OpenMode = Form1.OpenModeSQL Then
            Using conn As New SqlConnection(Form1.SQLConnectionstringNeu)
                conn.Open()
                Dim da As New SqlDataAdapter
                ' With no WHERE clause, every row of the table named in Form1.SQLUSR_List is
                ' removed.
                Dim cmd As New SqlCommand("DELETE FROM " & tablename, conn)
                cmd.ExecuteNonQuery()
            End Using
        End If

        ' The grid is hidden rather than refreshed, so it stops showing the removed rows.
        DataGridViewX1.Visible = False
        MessageBox.Show("Alle aktiven Benutzereinträge zurückgesetzt. Bitte Anwendung schliessen und neu starten!", sender.ToString, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Me.Close()

    End Sub

End Class
End Namespace
