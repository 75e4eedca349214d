Namespace weldetra
''' <summary>
''' Declares no members.
''' </summary>
Public Class Class_DivLibs

End Class
End Namespace
