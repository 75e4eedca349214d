' Helpers that read a data row column as text and test whether a master file exists.
Imports System.IO

Module Module1
    Public Function ParseValueDRV(ByVal myAdv As System.Data.DataRowView, ByVal xitem As String) As String
        Try
            Return CStr(myAdv(xitem))
        Catch ex As Exception

        End Try
        ' Reached when the read throws, such as a missing column or DBNull value.
        Return ""
    End Function
    Public Function Check_Super_Master(ByVal MasterFile As String) As Boolean
        Return File.Exists(MasterFile)
    End Function

End Module
