' Resolves a mapped drive letter to its network share path by passing the letter to the Windows
' WNetGetConnection call and reading back the buffer it fills.
Imports System.Runtime.InteropServices

Namespace weldetra
Public Class clsUnc



    Private Declare Function WNetGetConnection Lib "mpr.dll" _
    Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, _
    ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As Integer


    Friend Shared Function fnGetUncPath(ByVal strDriveLetter As String) As String
        Dim uncPath As String = ""
        ' The buffer holds 260 spaces so that its size matches the length passed in.
        Dim NetShareName As String = New String(" "c, 260)
        Dim NetShareLen As Integer = 260
        Dim f As Integer = 0
        ' Only the first character is kept, so "Z", "Z:" and "Z:\" all become "Z:"; an empty input
        ' throws.
        Dim available As String = strDriveLetter.Substring(0, 1) & ":"
       
        WNetGetConnection(available, NetShareName, NetShareLen)

        ' Copying stops at the terminating null, and the trailing space padding is not returned.
        While f < NetShareName.Length AndAlso NetShareName.Chars(f) <> ChrW(0)
            uncPath = uncPath & NetShareName.Substring(f, 1)
            f += 1
        End While
        Return uncPath.TrimEnd(" "c)
    End Function
End Class
End Namespace
