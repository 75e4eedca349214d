Namespace weldetra
Partial Class Form_Einstellungen
    Inherits System.Windows.Forms.Form

End Class
End Namespace
