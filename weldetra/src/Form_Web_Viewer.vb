#Region "Imports"
Imports System.IO                                   ' Access to Files
Imports DevComponents.DotNetBar                     ' GUI Designer
#End Region

Namespace weldetra
''' <summary>
''' Keeps a small table of transfer settings (info, FTP server, user, password, web address), shown
''' in the grid through BS_WebViewer, and acts on the grid's current row. On load the columns are
''' built and one default row is added, and a saved settings file, if there is one, then replaces
''' that row. Clicking grid column 4 pings the row's server and uploads the main form's filtered
''' table there as an XML file, and column 6 opens the row's web address. Editing shows the user and
''' password columns. Saving hides them again and writes the table back to the settings file unless
''' the demo label is visible.
''' </summary>
Public Class Form_Web_Viewer
    ''' <summary>
    ''' Settings file in the per-user application data folder, read at load and written by
    ''' BT_Save_Click.
    ''' </summary>
    Private WebViewerIni As String = Application.UserAppDataPath & "\webviewer.ini.xml"
    Private TransferHostIp As String = "ftp.strato.com"
    Private TransferUser As String = "webviewer@vendor.example"
    Private TransferPw As String = "<FTP_PASSWORD>"
    Private transferWeb As String = "http://www.vendor.example/server1/stock/CUSTOMER"
    Private DataSetx As New DataSet
    ''' <summary>
    ''' This is the DataSet's first and only table, so both Tables(0) and DataSetx.ReadXml reach it.
    ''' </summary>
    Private DT_WebViewer As DataTable = DataSetx.Tables.Add()

    Private Sub Web_Viewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BT_Save.Text = "Speichern"
        ButtonItem1.Text = "Bearbeiten"


        DT_WebViewer.BeginInit()
        DT_WebViewer.Columns.Add("FTP_Info", System.Type.GetType("System.String"))
        DT_WebViewer.Columns.Add("FTP_Server", System.Type.GetType("System.String"))
        DT_WebViewer.Columns.Add("FTP_User", System.Type.GetType("System.String"))
        DT_WebViewer.Columns.Add("FTP_Pw", System.Type.GetType("System.String"))
        DT_WebViewer.Columns.Add("FTP_WebServer", System.Type.GetType("System.String"))

        DT_WebViewer.EndInit()

        ' The binding source must point at the table before Set2Default, which adds its row
        ' through BS_WebViewer.AddNew.
        BS_WebViewer.DataSource = DataSetx.Tables(0)

        Call Set2Default()

        DataGridViewX1.DataSource = BS_WebViewer

        ' In demo mode the navigator is disabled, and BT_Save_Click skips writing the file too.
        If Form1.LabelDemo.Visible = True Then
            BindingNavigatorEx1.Enabled = False
        End If

        If File.Exists(WebViewerIni) Then
            ' Clearing drops the default row, so the saved rows replace it instead of being
            ' appended after it.
            DataSetx.Clear()
            DataSetx.ReadXml(WebViewerIni)
        End If
        ' The designer bound the grid before the table had its columns; under Mono the grid maps
        ' its cells to the fields only when it is bound again (as in Form_Transfer).
        DataGridViewX1.DataSource = Nothing
        DataGridViewX1.DataSource = BS_WebViewer
    End Sub

    Private Sub Web_Viewer_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Close()
    End Sub

#Region "Transfer FTP"
    Private Sub Aktion_FTPTransfer(ByVal myFTP As String, ByVal myUser As String, ByVal myPW As String)
        Dim ping As String

        ' Answering No stops before any network access.
        Dim frgReply As DialogResult = MessageBox.Show("Ihr Computer benötigt Zugang zum Internet, um diese Funktion zu verwenden. Fortsetzen?", "Start WebViewer Transfer", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If frgReply = DialogResult.No Then
            Exit Sub
        End If

        ping = myFTP                    ' Extract Host Adress

        ' Only the host part is pinged, cut at the first "/" or ":", e.g. "host.example:21/dir"
        ' becomes "host.example". A separator at index 0, or none (-1), leaves the string
        ' unchanged.
        Dim shPosition As Integer = ping.IndexOfAny({"/"c, ":"c})        '11.03.2016 (a ":port" is no part of the host)
        If shPosition > 0 Then
            ping = ping.Substring(0, shPosition)                   '
        End If
        Try
            ' A ping that throws, e.g. on an unresolvable name, aborts just like an unreachable
            ' host.
            If My.Computer.Network.Ping(ping) = False Then
                MessageBox.Show("HOST Computer nicht erreichbar!", "WebViewer Ping", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "WebViewer ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim XMLinfo As String = System.IO.Path.GetTempPath & "pellerix-lite.xml"

        Dim DSX As New DataSet                      ' Temporary DataSet
        DSX.Tables.Add()

        Dim DT As DataTable = Form1.BindingSource1.DataSource
        ' The main form's filter is applied to its table's default view, so ToTable below copies
        ' only the rows visible there.
        DT.DefaultView.RowFilter = Form1.BindingSource1.Filter

        Dim DTx As DataTable = DSX.Tables.Add()     ' Temporary DataTable
        ' ToTable returns a new table with the filtered rows, and that table is what gets written
        ' to the temporary file.
        DTx = DT.DefaultView.ToTable                ' TableAdapter

        Call SaveXMLDatabase(XMLinfo, DTx, False)

        DT = Nothing
        DTx.Dispose()
        DSX.Dispose()

        Dim shortName As String = XMLinfo

        ' The remote file name is the part after the last "\" or "/", here "pellerix-lite.xml".
        Dim slashPosition As Integer = XMLinfo.LastIndexOfAny({"\"c, "/"c})        ' 11.03.2016
        If slashPosition > 0 Then
            shortName = XMLinfo.Substring(slashPosition + 1)          '
        End If

        If Form1.Button_DebugMode.Checked = True Then
            MsgBox(XMLinfo & vbCrLf & shortName)
        End If
        Try
            ' The full server value, with any port or directory, goes into the FTP address. True
            ' shows the progress dialog and 100 is the connection timeout in milliseconds. A
            ' failure is only reported.
            My.Computer.Network.UploadFile(XMLinfo, "ftp://" & myFTP & "/" & shortName, myUser, myPW, True, 100)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "** WebViewer FTP ERROR **", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Runs after both success and a caught upload error, so the temporary file does not
        ' remain.
        System.IO.File.Delete(XMLinfo)

    End Sub

    Private Sub Set2Default()
        ' Clear and then AddNew leave exactly one row with the defaults, and FTP_Info stays empty.
        ' EndEdit commits that new row to the table.
        DT_WebViewer.Clear()
        Dim DRV As DataRowView = BS_WebViewer.AddNew()
        DRV("FTP_Server") = TransferHostIp          ' Set Default Values
        DRV("FTP_User") = TransferUser              '
        DRV("FTP_Pw") = TransferPw                  '
        DRV("FTP_WebServer") = transferWeb          '
        DRV.EndEdit()
    End Sub

    Private Sub DataGridViewX1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick
        Dim webAddress As String
        Dim DRV As DataRowView
        Select Case e.ColumnIndex
            Case 4  ' FTP UpDate
                DRV = BS_WebViewer.Current
                Dim FTP_Host As String = ParseValueDRV(DRV, "FTP_Server")
                Dim FTP_User As String = ParseValueDRV(DRV, "FTP_User")
                Dim FTP_Pw As String = ParseValueDRV(DRV, "FTP_Pw")

                Dim ErrorFound As Boolean = False
                ' Host and user are required, but an empty password is allowed.
                If String.IsNullOrEmpty(FTP_Host) Then
                    ErrorFound = True
                End If
                If String.IsNullOrEmpty(FTP_User) Then
                    ErrorFound = True
                End If
                If ErrorFound = True Then
                    MessageBox.Show("FTP Data Error. #160914.1913 ERROR", "FTP Transfer Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                Aktion_FTPTransfer(FTP_Host, FTP_User, FTP_Pw)

            Case 6  ' Web Viewer
                DRV = BS_WebViewer.Current
                webAddress = ParseValueDRV(DRV, "FTP_WebServer")                      ' AnsiString
                Try
                    System.Diagnostics.Process.Start(webAddress)                 'Web Adresse (as AnsiString)
                Catch ex As System.ComponentModel.Win32Exception
                    ' Mono 6 finds xdg-open for a URL but does not run it, so it is started here.
                    System.Diagnostics.Process.Start("xdg-open", webAddress)
                Catch ex As Exception
                    ' Any other failure to start the address is only reported.
                    MessageBox.Show(ex.Message & " #160914.1209 ERROR", "Web Viewer Browser Call", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
        End Select
    End Sub
#End Region

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        DataGridViewX1.RowHeadersVisible = True
        ' Shows the hidden user and password columns for editing. BT_Save_Click hides them again.
        DataGridViewX1.Columns("FTP_User").Visible = True
        DataGridViewX1.Columns("FTP_Pw").Visible = True
    End Sub

    Private Sub BT_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Save.Click
        ' Commits the cell and row being edited, so the last typed value is in the table before it
        ' is saved.
        DataGridViewX1.EndEdit()
        BS_WebViewer.EndEdit()

        DataGridViewX1.RowHeadersVisible = False
        DataGridViewX1.Columns("FTP_User").Visible = False
        DataGridViewX1.Columns("FTP_Pw").Visible = False

        ' In demo mode the edits stay in memory only and are lost when the form closes.
        If Form1.LabelDemo.Visible = False Then
            Call SaveXMLDatabase(WebViewerIni, DT_WebViewer, False)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' A new row is edited with the same columns shown as after ButtonItem1_Click.
        DataGridViewX1.RowHeadersVisible = True
        DataGridViewX1.Columns("FTP_User").Visible = True
        DataGridViewX1.Columns("FTP_Pw").Visible = True
    End Sub

End Class
End Namespace
