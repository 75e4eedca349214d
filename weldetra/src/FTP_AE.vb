Imports System.IO

Namespace weldetra
Public Class FTP_AE
    Public Host As String
    Public UserName As String
    Public Password As String
    ''' <summary>
    ''' When True, both delete methods also show the server's status text after a successful delete.
    ''' </summary>
    Public DebugMode As Boolean = False
    ''' <summary>
    ''' When False, Ping_Check returns True at once, so the ping-gated transfers go straight to FTP.
    ''' </summary>
    Public gbPingCheckActiveFlag As Boolean = True

    ''' <summary>
    ''' Downloads with FtpWebRequest in binary, active (non-passive) mode, with no proxy and no
    ''' kept-alive connection, and without a ping check. The local path is the temp folder plus
    ''' filename, so a filename containing subfolders needs those folders to exist locally.
    ''' </summary>
    Public Function FTPDownloadFile2007(filename As String, myIP As String, myUser As String, myPW As String, myName As String) As Boolean
        Dim request As Net.FtpWebRequest = Net.WebRequest.Create("ftp://" & myIP & "/" & filename)
        request.Credentials = New Net.NetworkCredential(myUser, myPW)
        request.KeepAlive = False
        request.UseBinary = True
        request.Proxy = Nothing
        request.UsePassive = False
        request.Method = Net.WebRequestMethods.Ftp.DownloadFile
        Try
            Using response As Net.FtpWebResponse = request.GetResponse
                Using s = response.GetResponseStream()
                    ' FileMode.Create truncates any existing temp copy, so an earlier download
                    ' with the same name is replaced.
                    Using fs As New FileStream(System.IO.Path.GetTempPath() & filename, FileMode.Create)
                        Dim buffer As Byte() = New Byte(2048 - 1) {}
                        Dim size As Integer = 0
                        ' Copies in 2048-byte chunks until Read returns 0; the last pass writes
                        ' zero bytes, which leaves the file unchanged.
                        Do
                            size = s.Read(buffer, 0, buffer.Length)
                            fs.Write(buffer, 0, size)
                        Loop While (size <> 0)
                        s.Close()
                        fs.Flush()
                        fs.Close()
                    End Using
                    s.Close()
                End Using
                response.Close()
            End Using
        Catch ex As Exception
            MessageBox.Show("Keine Daten erhalten oder Datei nicht vorhanden! " & vbCrLf & filename, "FTP Download File: " & Host, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
        Return True
    End Function

    Public Sub FTPDelFile(ByVal filename As String)
        Dim request As Net.FtpWebRequest = Net.WebRequest.Create(Host & "/" & filename)
        request.Credentials = New Net.NetworkCredential(UserName, Password)
        request.Method = Net.WebRequestMethods.Ftp.DeleteFile
        Try
            Dim response As Net.FtpWebResponse = request.GetResponse
            If DebugMode Then MsgBox(response.StatusDescription)
            response.Close()
        Catch ex As Exception
            MessageBox.Show("Fehler beim Löschen. Kann Datei nicht auf Zielsystem löschen!", "FTP Remote Delete File: " & Host, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same delete, but builds the URI from myIP and returns True only when GetResponse succeeds;
    ''' the error title still uses the Host field.
    ''' </summary>
    Public Function FTPDelFile(filename As String, myIP As String, myUser As String, myPW As String, myName As String) As Boolean
        Dim request As Net.FtpWebRequest = Net.WebRequest.Create("ftp://" & myIP & "/" & filename)
        request.Credentials = New Net.NetworkCredential(myUser, myPW)
        request.Method = Net.WebRequestMethods.Ftp.DeleteFile
        Try
            Dim response As Net.FtpWebResponse = request.GetResponse
            If DebugMode Then MsgBox(response.StatusDescription)
            response.Close()
            Return True
        Catch ex As Exception
            MessageBox.Show("Fehler beim Löschen. Kann Datei nicht auf Zielsystem löschen!" & vbCrLf & ex.Message, myName & ": " & Host, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return False
    End Function

    Public Function FTPRenameFaile(xquelle As String, xziel As String) As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Pings first, then downloads into the temp folder with a progress dialog, overwriting any
    ''' existing copy; xTimeout is the connection timeout in milliseconds.
    ''' </summary>
    Public Function FTPEmpfangen(myFile As String, myIP As String, myUser As String, myPW As String, myName As String, xTimeout As Integer) As Boolean
        If Not Ping_Check(myIP, myName) Then Return False
        Try
            My.Computer.Network.DownloadFile("ftp://" & myIP & "/" & myFile, Path.GetTempPath() & myFile, myUser, myPW, True, xTimeout, True)
            Return True
        Catch ex As Exception
            ' Removes what a failed transfer may have written, so a partial download is not left
            ' behind; File.Delete does nothing if no file was created.
            IO.File.Delete(Path.GetTempPath() & myFile)
            MessageBox.Show("Keine Daten erhalten oder Datei nicht vorhanden! " & vbCrLf & vbCrLf & ex.Message, myName & ": " & myIP, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Uploads File_Quelle to File_Ziel on the host with a progress dialog and the given connection
    ''' timeout. xFullTargetPath is declared before the Try so the error message can show the target
    ''' URI.
    ''' </summary>
    Public Function FTPSenden(File_Quelle As String, File_Ziel As String, myIP As String, myUser As String, myPW As String, myName As String, xTimeout As Integer) As Boolean
        If Not Ping_Check(myIP, myName) Then Return False
        Dim xFullTargetPath As String = ""
        Try
            xFullTargetPath = "ftp://" & myIP & "/" & File_Ziel
            My.Computer.Network.UploadFile(File_Quelle, xFullTargetPath, myUser, myPW, True, xTimeout)
            Return True
        Catch ex As Exception
            MessageBox.Show("Datei nicht gesendet!" & vbCrLf & myName & ": " & myIP & vbCrLf & xFullTargetPath & vbCrLf & ex.Message, myName & ": " & myIP, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' WebClient upload with the proxy disabled and no timeout argument; unlike FTPSenden, it also
    ''' confirms success with a message box.
    ''' </summary>
    Public Function FTPSenden_Beta(File_Quelle As String, File_Ziel As String, myIP As String, myUser As String, myPW As String, myName As String) As Boolean
        If Not Ping_Check(myIP, myName) Then Return False
        Dim oClient As New Net.WebClient()
        oClient.Proxy = Nothing
        Dim xFullTargetPath As String = ""
        Try
            xFullTargetPath = "ftp://" & myIP & "/" & File_Ziel
            oClient.Credentials = New Net.NetworkCredential(myUser, myPW)
            oClient.UploadFile(xFullTargetPath, File_Quelle)
            MessageBox.Show("Transfer OK" & vbCrLf & myName & ": " & myIP & vbCrLf & xFullTargetPath, "FTP Export CSV Beta", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        Catch ex As Exception
            MessageBox.Show("Datei nicht gesendet!" & vbCrLf & myName & ": " & myIP & vbCrLf & xFullTargetPath & vbCrLf & ex.Message, "FTP Export CSV Beta " & myName & ": " & myIP, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the whole source file into memory before connecting, so an unreadable source returns
    ''' False without any FTP traffic. The file length must fit in an Integer for the CInt
    ''' conversions below.
    ''' </summary>
    Public Function FTPUploadFile2007(File_Quelle As String, File_Ziel As String, myIP As String, myUser As String, myPW As String, myName As String) As Boolean
        If Not Ping_Check(myIP, myName) Then Return False
        Dim request As Net.FtpWebRequest = Net.WebRequest.Create("ftp://" & myIP & "/" & File_Ziel)
        request.Credentials = New Net.NetworkCredential(myUser, myPW)
        request.KeepAlive = False
        request.UseBinary = True
        request.Proxy = Nothing
        request.UsePassive = False
        request.Method = Net.WebRequestMethods.Ftp.UploadFile
        Dim oFilestream As FileStream
        Try
            oFilestream = File.Open(File_Quelle, FileMode.Open)
        Catch ex As Exception
            MessageBox.Show("ERROR X1" & vbCrLf & ex.Message, "FTP Export CSV 2007", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        ' Content(n) declares n+1 elements, so Length - 1 gives an array exactly the file's size;
        ' an empty file yields a zero-length array and uploads an empty file.
        Dim Content(CInt(oFilestream.Length - 1)) As Byte
        oFilestream.Read(Content, 0, CInt(oFilestream.Length))
        oFilestream.Close()

        Dim xFullTargetPath As String = "ftp://" & myIP & "/" & File_Ziel
        Try
            ' The connection and login happen in GetRequestStream, so server-side errors are
            ' caught by this Try.
            Dim GetMyStream As Stream = request.GetRequestStream
            GetMyStream.Write(Content, 0, Content.Length)
            GetMyStream.Close()
            MessageBox.Show("Transfer OK" & vbCrLf & myName & ": " & myIP & vbCrLf & xFullTargetPath, "FTP Export CSV 2007", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("ERROR X2" & vbCrLf & ex.Message, "FTP Export CSV 2007", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Reduces the address to a bare host name before pinging: everything from the last colon is
    ''' dropped, then everything from the first slash. For example, "server:21/in" becomes "server"
    ''' and "server/in" becomes "server".
    ''' </summary>
    Public Function Ping_Check(myIp As String, myName As String) As Boolean
        If Not gbPingCheckActiveFlag Then Return True
        If myIp.Contains(":") Then
            myIp = myIp.Substring(0, myIp.LastIndexOf(":"c))
        End If
        If myIp.Contains("/") Then
            myIp = myIp.Substring(0, myIp.IndexOf("/"c))
        End If
        ' Both an unanswered ping and a ping call that throws return False after a warning naming
        ' the cut-down host.
        Try
            If My.Computer.Network.Ping(myIp) = False Then
                MessageBox.Show("**PING Error** Zielsystem im Netzwerk nicht erreichbar!", myName & ": " & myIp, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show("**ERROR**: " & ex.Message, myName & ": " & myIp, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try
        Return True
    End Function

End Class
End Namespace
