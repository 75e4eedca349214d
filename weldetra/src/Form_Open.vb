Namespace weldetra
''' <summary>
''' The open dialog at start, shown by Form1_Shown when no data file was given or opening it failed.
''' OK leaves Form1 as the command-line open does (data file in LabelItem_DataFile, OpenMode set,
''' gb_FileNameINI loaded); Cancel, or closing the window, ends the program without saving.
''' </summary>
Public Class Form_Open

    Private Sub Form_Open_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Class1.t_Start_Lager
        ButtonX_OpenXML.Text = Class1.t_SELECT
    End Sub

    ''' <summary>
    ''' The marker file _AUTOSTARTSQL.TXT starts SQL without asking, as _NOUSER.TXT skips the login.
    ''' If the SQL start fails, the dialog stays open.
    ''' </summary>
    Private Sub Form_Open_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        If IO.File.Exists(Class1.File_AutoStartSQL) Then
            If StartSQL() Then
                DialogResult = Windows.Forms.DialogResult.OK
                Close()
            End If
        End If
    End Sub

    Private Sub ButtonX_OpenXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_OpenXML.Click
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' A file that does not open leaves the dialog open for another choice.
        If OpenXmlFile(OpenFileDialog1.FileName) Then
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        End If
    End Sub

    Private Sub ButtonX_SQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_SQL.Click
        If StartSQL() Then
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Opens an XML data file with the same steps as the command-line branch of Form1_Shown. On
    ''' failure the half-loaded state is cleared and False is returned.
    ''' </summary>
    Public Function OpenXmlFile(ByVal myFile As String) As Boolean
        Dim oldDataPfad As String = Form1.DataPfad
        Try
            Dim OpenObj As New Class_Open
            If Not OpenObj.OpenDateiAction(myFile) Then
                ResetOpen(oldDataPfad)
                Return False
            End If
            Form1.OpenMode = Form1.OpenModeXmlFile
            LoadConfiguration()
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & vbNewLine & myFile, "XML File ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ResetOpen(oldDataPfad)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' SQL start: reads the connection file (Form1.gbConnectionFileName), writes the session record
    ''' (refused at Form1.SQLMaxUser, the licence limit) and reads the article and log tables.
    ''' DoSpeichernFunction deletes the session record again when the program closes.
    ''' </summary>
    Public Function StartSQL() As Boolean
        Dim oldDataPfad As String = Form1.DataPfad
        Dim mySQL As New Class_SQL100

        ' ReadSQLIni reports a missing file itself; a file without valid entries only returns False.
        If Not mySQL.ReadSQLIni(Form1.gbConnectionFileName) Then
            If IO.File.Exists(Form1.gbConnectionFileName) Then
                MessageBox.Show(Class1.t_SQL_INI_Fehlt & vbNewLine & vbNewLine & "SQL_Connection / SQL_SharedFolder: " & Form1.gbConnectionFileName, "SQL ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ResetOpen(oldDataPfad)
            Return False
        End If

        ' WriteStatusRecord and SQLReadTable work only in SQL mode.
        Form1.OpenMode = Form1.OpenModeSQL

        Dim myResult As Boolean
        Try
            myResult = mySQL.WriteStatusRecord()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SQL ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            myResult = False
        End Try
        If Not myResult Then
            ResetOpen(oldDataPfad)
            Return False
        End If

        If Not (mySQL.SQLReadTable(Form1.SQLTable_Data, Form1.DT_Artikel) AndAlso mySQL.SQLReadTable(Form1.SQLTable_Log, Form1.DT_LogFile)) Then
            Try
                mySQL.DeleteStatusRecord(Form1._SessionID)
            Catch ex As Exception
            End Try
            ResetOpen(oldDataPfad)
            Return False
        End If

        ' The configuration files (.ini, .conf) are kept in the SQL shared folder, named after the
        ' article table.
        Form1.LabelItem_DataFile.Text = IO.Path.Combine(Form1.DataPfad, Form1.SQLTable_Data)
        If IO.File.Exists(Form1.LabelItem_DataFile.Text & ".conf") Then ReadConfFile(Form1.LabelItem_DataFile.Text & ".conf")
        Form1.PanelEx_Sql.Visible = True
        LoadConfiguration()
        Return True
    End Function

    ''' <summary>
    ''' As the command-line branch: the configuration file is the data file name plus ".ini".
    ''' </summary>
    Private Sub LoadConfiguration()
        Form1.gb_FileNameINI = Form1.LabelItem_DataFile.Text & ".ini"
        Dim IniObj As New Class_WorkWithConfigFiles
        IniObj.KonfigurationLaden(Form1.gb_FileNameINI)
    End Sub

    ''' <summary>
    ''' Undoes a failed open, so Form1 holds no data file and no half-read rows.
    ''' </summary>
    Private Sub ResetOpen(ByVal myDataPfad As String)
        Form1.OpenMode = 0
        Form1.DataPfad = myDataPfad
        Form1.LabelItem_DataFile.Text = ""
        Form1.LabelLanViewer.Visible = False
        Form1.PanelEx_Sql.Visible = False
        Form1.DT_Artikel.Clear()
        Form1.DT_LogFile.Clear()
    End Sub

End Class
End Namespace
