' Stand-in for one Mono failure: the VB runtime's My.Computer.Network.UploadFile/DownloadFile with
' showUI:=True throw a NullReferenceException under Mono (in its progress dialog). My.Computer.Network
' here gives a small class with only the overloads the program calls (FTP_AE, Form_Web_Viewer,
' Form_Transfer); they hand the transfer to the VB runtime's own Network with showUI False.
Namespace My

    Partial Friend Class MyComputer
        Private ReadOnly _network As New MyNetwork

        Public Shadows ReadOnly Property Network As MyNetwork
            Get
                Return _network
            End Get
        End Property
    End Class

    Friend Class MyNetwork
        Private ReadOnly runtime As New Global.Microsoft.VisualBasic.Devices.Network

        Public Function Ping(hostNameOrAddress As String) As Boolean
            Return runtime.Ping(hostNameOrAddress)
        End Function

        Public Sub UploadFile(sourceFileName As String, address As String, userName As String, password As String, showUI As Boolean, connectionTimeout As Integer)
            runtime.UploadFile(sourceFileName, address, userName, password, False, connectionTimeout)
        End Sub

        Public Sub DownloadFile(address As String, destinationFileName As String, userName As String, password As String, showUI As Boolean, connectionTimeout As Integer, overwrite As Boolean)
            runtime.DownloadFile(address, destinationFileName, userName, password, False, connectionTimeout, overwrite)
        End Sub
    End Class

End Namespace
