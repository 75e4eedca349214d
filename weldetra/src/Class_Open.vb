Imports System
Imports System.IO
Namespace weldetra
Public Class Class_Open

    ''' <summary>
    ''' Loads the .conf, .log and data file in that order, and returns False if the log or the data
    ''' file fails. In the unencrypted branch a failed .conf read does not stop the open.
    ''' </summary>
    Public Function OpenDateiAction(ByVal xs As String) As Boolean

        '******************************
        '**** Check if Directory Name given in xml(xs) Else Add Actual PELLERIX DATA Path
        Dim myPos As Integer = xs.LastIndexOfAny({"\"c, "/"c})
        ' A path separator at position 0 does not count as a path. For example, "C:\data\lager.xml"
        ' sets DataPfad to "C:\data", while "lager.xml" becomes DataPfad & "\lager.xml".
        If myPos > 0 Then
            Form1.DataPfad = xs.Substring(0, myPos)
        Else
            'kein Pfad im xml File - add actual DataPfad
            xs = Form1.DataPfad & "\" & xs
        End If

        ' This label text is the base path for every sibling file used later: .AES, .conf, .log,
        ' .usr and the .~ lock file.
        Form1.LabelItem_DataFile.Text = xs

        ' The .AES file only switches on encrypted mode. It is not read here.
        If Form1.SecurityMode1 And IO.File.Exists(Form1.LabelItem_DataFile.Text & ".AES") Then

            Form1.Label_AESSecurity.Visible = True

            Dim myAESForm As New Form_InputBoxStandard
            myAESForm.Form_Start("Open AES Security File", "Bitte Security Password für diese Datei eingeben:", True)

            Form1._AESPassword = myAESForm.TextBoxX1.Text 'eingabe wird als key verwendet...padding bis auf 16-bit...
            ' One temp path is reused for conf, log and data in turn. Each decrypted copy must be
            ' consumed and deleted before the next decrypt writes to it.
            Dim myTemp As String = System.IO.Path.GetTempPath & "pellerix.tmp"

            'check conf file exists (HauptConfig)...AES
            If IO.File.Exists(Form1.LabelItem_DataFile.Text & ".conf") Then

                ' A wrong password shows up only as DecryptFile returning False. The .conf file is
                ' optional, but the log and data files are required.
                If Not AE_Secure.DecryptFile(Form1.LabelItem_DataFile.Text & ".conf", myTemp, Form1.KeyAddon & Form1._AESPassword, 4096) Then
                    MessageBox.Show("Eingabe fehlerhaft! Datei kann nicht entschlüsselt werden!1608142018", "Open AES Security File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

                ReadConfFile(myTemp)

                'GARBAGE... remove temp files
                System.IO.File.Delete(myTemp)

            End If


            'Dateien Log, DB & Config ent- bzw. verschlüsselt
            If Not AE_Secure.DecryptFile(Form1.LabelItem_DataFile.Text & ".log", myTemp, Form1.KeyAddon & Form1._AESPassword, 4096) Then
                MessageBox.Show("Eingabe fehlerhaft! Datei kann nicht entschlüsselt werden! #1608142019", "Open AES Security File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Else
                ' The temp copy is deleted on both the failure and success paths, so decrypted
                ' content does not stay in the temp folder.
                If Not ReadLogFileIntoGrid(myTemp) Then
                    System.IO.File.Delete(myTemp)
                    Return False
                End If
                System.IO.File.Delete(myTemp)
            End If

            If Not AE_Secure.DecryptFile(Form1.LabelItem_DataFile.Text, myTemp, Form1.KeyAddon & Form1._AESPassword, 4096) Then
                MessageBox.Show("Eingabe fehlerhaft! Datei kann nicht entschlüsselt werden! #1608142020", "Open AES Security File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Else
                If Not DateiOeffnen2(myTemp) Then
                    System.IO.File.Delete(myTemp)
                    Return False
                End If
                System.IO.File.Delete(myTemp)
            End If

            Return True

        Else
            'Open ohne AES Security File

            ReadConfFile(Form1.LabelItem_DataFile.Text & ".conf")

            If ReadLogFileIntoGrid(Form1.LabelItem_DataFile.Text & ".log") Then
                If DateiOeffnen2(Form1.LabelItem_DataFile.Text) Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If

        End If

    End Function

    ''' <summary>
    ''' myDatei can be the decrypted temp file. The .usr and lock file paths therefore come from
    ''' LabelItem_DataFile.Text, not from myDatei.
    ''' </summary>
    Private Function DateiOeffnen2(ByVal myDatei As String) As Boolean

        'Check User Role and clear data (if no AccessRight)
        Dim myFile As String = Form1.LabelItem_DataFile.Text & ".usr"

        If IO.File.Exists(myFile) Then

            Dim myInputUserPassword As New Form_InputBoxStandard
            myInputUserPassword.Form_Start("User Login " & Form1.TextBoxUser.Text, "Password:", True)
            ' Kept in TextBoxPassword because Check_LockFile_User uses it to look up the role.
            Form1.TextBoxPassword.Text = myInputUserPassword.TextBoxX1.Text

            Dim myUserList As New Class_Userlist
            If Not myUserList.Check_UserPassword(myFile, Form1.TextBoxUser.Text, Form1.TextBoxPassword.Text) Then
                MessageBox.Show("User hat keine Berechtigung zum Öffnen dieser Datei! #1305121038 ERROR", "User: " & Form1.TextBoxUser.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        End If

        'Set LAN Viewer Mode
        Form1.LabelLanViewer.Visible = Check_LockFile_User()

        'Open XML Data File
        If IO.File.Exists(myDatei) Then

            Try
                Form1.DataGridViewX1.SuspendLayout()
                ' BeginLoadData turns off constraint checks during the load. EndLoadData
                ' re-applies them, so violations are raised there and caught below.
                Form1.DS1.Tables("artikelsatz").BeginLoadData()
                Form1.DS1.Tables("artikelsatz").ReadXml(myDatei)
                Form1.DS1.Tables("artikelsatz").EndLoadData()

            Catch ex As Exception
                MessageBox.Show("XML Artikeldatei enthält fehlerhafte Daten oder ist nicht lesbar:" & vbNewLine & Form1.LabelItem_DataFile.Text & vbNewLine & vbNewLine & ex.Message, "XML File ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Return False
            Finally
                Try
                    Form1.DS1.Tables("artikelsatz").EndLoadData()
                Catch
                End Try
                Form1.DataGridViewX1.ResumeLayout()
            End Try

        Else
            MessageBox.Show("XML Artikeldaten: Datei nicht gefunden! Dubios:" & vbNewLine & Form1.LabelItem_DataFile.Text, "XML File ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        'Den Lockfile für den Eigentümer neu anlegen
        'Die kann auch übernommen sein aus dem fremdbenuzter Programminstanz...falls Sie die File geöffnet hat.
        If Not Form1.LabelLanViewer.Visible Then CreateLockFile(Form1.LabelItem_DataFile.Text)

        ' The lock file is created only by an instance not in viewer mode, after the data has
        ' loaded.
        Return True

    End Function


    ''' <summary>
    ''' Returns True for read-only access: the lock file exists, the role is "read only", or the
    ''' role is empty. Returns False for read-write, any other role, or when there is no .usr file
    ''' or module.
    ''' </summary>
    Private Function Check_LockFile_User() As Boolean

        'Wird beim Start der Programminstanz (2. LAN Nutzer) geprüft ob die zu öffnende Datei bereits benutzt wird.
        'falls ja, wird die Datei nur schreibgeschützt geöffnet.
        'Das verhindert, dass das Programm in presevative LAN Mehrfachnutzung konkurrierende UserFiles schreibt.
        'Wir erläutern dem User diesen Schutzmechanismus. Es soll die Datei geschlossen werden und einmal
        'mit Read Write geöffnet werden. VErhindert, dass überkreuz Prozesse Files öffnen.

        'Zwingt den Benutzer eine Datei mit RW-Rechten zu öffnen! -> Protects Programm from concurrent LAN Modifications.
        Dim myLockfile As String = Form1.LabelItem_DataFile.Text & ".~"

        ' Only the existence of the lock file is checked. A leftover .~ file also forces viewer
        ' mode.
        If File.Exists(myLockfile) Then
            'Der Pfad zeigt auf eine von einem anderen Prozess geöffnete File.

            Form1.LabelLanViewer.Text = "LAN Viewer"
            Form1.LabelLanViewer.Visible = True

            MessageBox.Show("Hinweis: Die gewünschte Datei wird bereits bearbeitet oder Sie besitzen nur Leserechte. Änderungen werden nicht gespeichert! #0099 INFO" & vbNewLine & vbNewLine & Form1.LabelItem_DataFile.Text, "LAN Viewer Mode", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Return True

        End If

        'Check User Role
        If IO.File.Exists(Form1.LabelItem_DataFile.Text & ".usr") And Form1.ModulUserVerwaltungAllowed Then

            'Module Userverwaltung
            Dim myUserList As New Class_Userlist

            ' Roles are compared in lower case. Values other than the three cases fall through to
            ' read-write.
            Select Case myUserList.GetRole_UserPassword(Form1.LabelItem_DataFile.Text & ".usr", Form1.TextBoxUser.Text, Form1.TextBoxPassword.Text).ToLower

                Case "read write"


                Case "read only"
                    Form1.LabelLanViewer.Text = "USR Viewer"
                    Form1.LabelLanViewer.Visible = True
                    MessageBox.Show("Prüfung Benutzerrechte: Read Only! Der Benutzer erhält NUR Leserechte #1305121040 INFO", "User: " & Form1.TextBoxUser.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return True

                Case ""
                    MessageBox.Show("Role undefined", "Check_LockFile_User", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return True

            End Select
        Else
            'no usr file or... no userverwaltung
            If Form1.Button_DebugMode.Checked Then MessageBox.Show(Form1.LabelItem_DataFile.Text & ".usr", "No User File or missing Module!")
        End If

        Return False

    End Function

    ''' <summary>
    ''' Viewer mode never saves. In XML mode the data, log and conf files are written in that order.
    ''' In SQL mode only the session status record is removed, because log rows were already written
    ''' per event.
    ''' </summary>
    Public Sub DoSpeichernFunction(ByVal DelLOCKFile As Boolean, ByVal myFileName As String)  'myFilename nur benötigt, wenn "save"

        'Optionen: Datei ist nicht als eigene Datei geöffnet: nur speichern möglich. Speichern als... wird unterbunden
        If Form1.LabelLanViewer.Visible Then
            MessageBox.Show("Hinweis: Die gewünschte Datei wird bereits bearbeitet oder Sie besitzen nur Leserechte. Änderungen werden nicht gespeichert! #0099 INFO", Form1.LabelLanViewer.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Select Case Form1.OpenMode

            Case Form1.OpenModeXmlFile

                ' Saving needs a file name. An empty name aborts before anything is written.
                If String.IsNullOrEmpty(myFileName) Then
                    MessageBox.Show("Dateiname noch nicht vergeben. Bitte wählen Sie Speichern unter...", "Datei speichern", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                Else
                    SaveXMLDatabase(myFileName, Form1.DS1.Tables("artikelsatz"), False)
                    SaveLOGFile(myFileName & ".log")
                    SaveConfigFile(myFileName & ".conf")
                    ' The lock file is removed only if this instance owns it and the caller asks
                    ' for it. Its path comes from myFileName, not from the opened path.
                    If Form1.gbLockFileOwner And DelLOCKFile Then DeleteLockFile(myFileName & ".~")
                End If

            Case Form1.OpenModeSQL
                'Lock Active
                If DelLOCKFile Then
                    Dim mySQL As New Class_SQL100
                    mySQL.DeleteStatusRecord(Form1._SessionID)
                End If

            Case Else
                MessageBox.Show("Open Mode Undefined!", "Do Speichern Function", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

        End Select

    End Sub

    Public Function OpenDateiWeb(ByVal myS As String) As Boolean

        MsgBox("Web öffnen")

    End Function

End Class
End Namespace
