' Sets up transfer settings through a wizard form. Each of three buttons appends a pair of rows to
' the shared binding source BS1, one for export and one for import, then closes the form with an
' OK result. The three paths are FTP with CSV, FTP with XML, and a local folder. They differ only
' in the transfer type, the target address or folder, the file names and the login fields. The
' caller must assign BS1 before any of these buttons is clicked, and can read the OK result to
' learn that rows were added.
Namespace weldetra
Public Class FormExterneDatenWizzard
    ''' <summary>
    ''' Shared by all instances of the form. Rows are created with AddNew, so its data source must
    ''' allow new items.
    ''' </summary>
    Public Shared BS1 As BindingSource
    Private Sub FormExterneDatenWizzard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Configuration Wizzard. Select kind of transmission"
        ButtonImportLokal.Text = "Select..."
        GroupPanel9.Text = "Local File"
        LabelX3.Text = "Directory"
        ' Pre-fills the local folder with Form1.DataPfad, which the folder browser below also uses
        ' as its start folder.
        TextBoxX3.Text = Form1.DataPfad

    End Sub

    ''' <summary>
    ''' Replaces the drive part with the local computer name. For example, C:\data\x.txt on a
    ''' computer named PC1 becomes \\PC1\data\x.txt. With no colon, IndexOf returns -1, so the whole
    ''' full path is appended after the name.
    ''' </summary>
    Public Function ConvertToUNC(ByVal filePath As String) As String
        Dim fInfo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(filePath)
        Return "\\" + My.Computer.Name + fInfo.FullName.Substring(fInfo.FullName.IndexOf(":") + 1)
    End Function

    Private Sub ButtonX_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Exit.Click
        ' An empty FTP address adds no rows and leaves the form open.
        If String.IsNullOrEmpty(TextBoxX1.Text) Then
            Exit Sub
        End If
        Dim datarowview1 As DataRowView

        Dim TXT As String = ""
        Dim XLS As String = ""
        ' With the German option the import file is buchung.xls, otherwise it is data.xls. The
        ' export file is artikel.txt either way.
        If RadioButton_DE.Checked = True Then
            TXT = "artikel.txt"
            XLS = "buchung.xls"
        Else
            TXT = "artikel.txt"
            XLS = "data.xls"
        End If
        datarowview1 = BS1.AddNew()
        datarowview1("Aktiv") = True
        datarowview1("GerName") = "Export"
        datarowview1("Transferart") = "FTP Export CSV"
        datarowview1("IP") = TextBoxX1.Text
        datarowview1("Datei") = TXT
        datarowview1("User") = "anonymous"
        datarowview1("PW") = "egal"
        ' A second AddNew starts the import row. The export row above has no EndEdit call of its
        ' own.
        datarowview1 = BS1.AddNew()

        datarowview1("Aktiv") = True
        datarowview1("GerName") = "Import"
        datarowview1("Transferart") = "FTP Import CSV"
        datarowview1("IP") = TextBoxX1.Text
        datarowview1("Datei") = XLS
        datarowview1("User") = "anonymous"
        datarowview1("PW") = "egal"
        ' EndEdit commits the import row before the form closes.
        datarowview1.EndEdit()
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub

    ''' <summary>
    ''' Builds the same export and import pair as the CSV button, but with an XML import type,
    ''' savedata.xml, and xml login fields.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        If String.IsNullOrEmpty(TextBoxX2.Text) Then
            Exit Sub
        End If
        Dim datarowview1 As DataRowView

        Dim TXT As String = ""
        Dim XLS As String = ""
        ' Both branches give the same file names, so the language choice has no effect on this
        ' path.
        If RadioButton_DE.Checked = True Then
            TXT = "artikel.txt"
            XLS = "savedata.xml"
        Else
            TXT = "artikel.txt"
            XLS = "savedata.xml"
        End If
        datarowview1 = BS1.AddNew()
        datarowview1("Aktiv") = True
        datarowview1("GerName") = "Export"
        datarowview1("Transferart") = "FTP Export CSV"
        datarowview1("IP") = TextBoxX2.Text
        datarowview1("Datei") = TXT
        datarowview1("User") = "xml"
        datarowview1("PW") = "xml"
        datarowview1 = BS1.AddNew()

        datarowview1("Aktiv") = True
        datarowview1("GerName") = "Import"
        datarowview1("Transferart") = "FTP Import XML"
        datarowview1("IP") = TextBoxX2.Text
        datarowview1("Datei") = XLS
        datarowview1("User") = "xml"
        datarowview1("PW") = "xml"
        datarowview1.EndEdit()
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub ButtonImportLokal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportLokal.Click
        Dim myFb As FolderBrowserDialog = New FolderBrowserDialog
        Dim dlgResult As System.Windows.Forms.DialogResult
        With myFb
            .Description = "Speicherpfad festlegen"
            .SelectedPath = Form1.DataPfad
        End With
        dlgResult = myFb.ShowDialog()
        ' Cancelling the dialog leaves the current folder text unchanged.
        If dlgResult = Windows.Forms.DialogResult.OK Then
            TextBoxX3.Text = myFb.SelectedPath
        End If
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click

        If String.IsNullOrEmpty(TextBoxX3.Text) Then
            Exit Sub
        End If
        Dim datarowview1 As DataRowView

        Dim TXT As String = ""
        Dim XLS As String = ""
        If RadioButton_DE.Checked = True Then
            TXT = "artikel.txt"
            XLS = "buchung.xls"
        Else
            TXT = "artikel.txt"
            XLS = "data.xls"
        End If
        datarowview1 = BS1.AddNew()
        datarowview1("Aktiv") = True
        datarowview1("GerName") = "Export"
        datarowview1("Transferart") = "Lokal Export CSV"
        ' Local rows store a full path built from the chosen folder, so D:\Daten gives
        ' D:\Daten\artikel.txt. IP, User and PW are not set on these rows.
        datarowview1("Datei") = TextBoxX3.Text + "\" + TXT
        datarowview1 = BS1.AddNew()

        datarowview1("Aktiv") = True
        datarowview1("GerName") = "Import"
        datarowview1("Transferart") = "Lokal Import CSV"
        datarowview1("Datei") = TextBoxX3.Text + "\" + XLS
        datarowview1.EndEdit()
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub
End Class
End Namespace
