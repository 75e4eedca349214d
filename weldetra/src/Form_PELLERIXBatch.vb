' Prepares and launches an external batch capture program. On load, the form fills in the article
' and input file paths under Form1's data path. On start, it saves the article list if there is
' one, writes an ini file naming the user and both paths, and runs the executable with that ini
' path as its argument.
Namespace weldetra
Public Class Form_PELLERIXBatch
    Private Sub PELLERIX_Batch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TB_Art.Text = Form1.DataPfad & "\artikel.txt"
        TB_Buchungsdaten.Text = Form1.DataPfad & "\buchung.xls"

        LabelX3.Text = "Please define input file and article file as data source inside external data!" ' t_PELLERIXInfotext

        LabelX1.Text = "Article File" ' t_SpeicherortArtikeldatei
        LabelX2.Text = "Input File" ' t_SpeicherortBuchungsdaten
        BT_Start.Text = "Start Data Capturing" ' t_StartErfassungsvorgang
        ButtonX1.Text = "Data Import / External Data" ' t_StartExternDaten
    End Sub

    Private Sub BT_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Start.Click
        Dim wwsbatch As String
        Dim IniFileName = Application.UserAppDataPath & "\pellerix_batch_start.ini"
        ' When BindingSource1 is empty this is skipped, so the batch reads whatever article file
        ' already exists at that path.
        If Form1.BindingSource1.Count > 0 Then SaveArticleToTXT(Form1.BindingSource1, TB_Art.Text, Form1.XlsDelimiter)
        ' VB bounds give four slots; the unset last one is written as an empty line.
        Dim Ini(3) As String
        Ini(0) = "User: " & Form1.TextBoxUser.Text
        Ini(1) = "InputData: " & TB_Buchungsdaten.Text
        Ini(2) = "ArtHostFile: " & TB_Art.Text
        IO.File.WriteAllLines(IniFileName, Ini)
        wwsbatch = Form1.SoftwarePfad & "\PELLERIX_Batch\pellerix_batch-us.exe"
        Try
            ' Quoting keeps the ini path one argument even if it contains spaces.
            System.Diagnostics.Process.Start(wwsbatch, ControlChars.Quote & IniFileName & ControlChars.Quote)

        Catch ex As Exception

            ' The executable path is shown with the error so a wrong SoftwarePfad is visible.
            MessageBox.Show(ex.Message & vbNewLine & wwsbatch, Form1.ButtonItem_Schnellbuchen.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim TransferForm As New Form_Transfer
        TransferForm.ShowDialog()
    End Sub

End Class
End Namespace
