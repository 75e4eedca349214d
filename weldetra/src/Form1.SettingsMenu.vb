' Button handlers for the form's settings menu. Each handler opens a modal dialog, reloads
' settings from the INI file, clears a service file or shows the data folder in Explorer. A plain
' holder class for one article's values follows.
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar.Keyboard
Imports System.Drawing.Printing
Imports DevComponents.DotNetBar.Controls


Namespace weldetra
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub BT_Config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Config.Click
        Dim F As New Form_Einstellungen
        F.ShowDialog()
    End Sub

    Private Sub BT_ConfigReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_ConfigReload.Click
        Dim IniObj As New Class_WorkWithConfigFiles
        ' A new loader is created on every click and reads the file named by gb_FileNameINI again.
        IniObj.KonfigurationLaden(gb_FileNameINI)
    End Sub

    Private Sub BT_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Info.Click
        Dim F As New Form_About
        F.ShowDialog()
    End Sub

    Private Sub BT_InstModule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_InstModule.Click
        Dim F As New Form_Module
        F.ShowDialog()
    End Sub

    Private Sub BT_DelConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_DelConfig.Click
        ' sender is typed as Object, so .Text is resolved by late binding and passes the clicked
        ' button's caption to ServiceClearFile.
        ServiceClearFile(gb_FileNameINI, sender.Text)
    End Sub

    Private Sub BT_DelSerialNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_DelSerialNo.Click
        ServiceClearFile(gb_FileSerialNo, sender.Text)
    End Sub

    ''' <summary>
    ''' Opens the data folder (data file, .ini, .conf, .log, lock file) in the file manager.
    ''' </summary>
    Private Sub BT_OpenServiceFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_OpenServiceFolder.Click
        ' Explorer is started only when the folder exists, so a missing folder makes the click do
        ' nothing.
        If IO.Directory.Exists(DataPfad) Then Process.Start("explorer.exe", DataPfad)
    End Sub

End Class


''' <summary>
''' Public fields with no logic. Stock and text values stay strings, while the price is Decimal.
''' </summary>
Public Class ArtikelDaten
    Public Neueingabe As Boolean
    Public ANr As String
    Public AWg As String
    Public AText As String
    Public ABestand As String
    Public ALagerort As String
    Public ANotiz As String
    Public WgList() As String
    Public Preis1 As Decimal
End Class

End Namespace
