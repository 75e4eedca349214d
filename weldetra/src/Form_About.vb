Namespace weldetra
Public Class Form_About
    ''' <summary>
    ''' On load, fills the about box: the version is copied from the main form's label, and the four
    ''' serial boxes are only filled when the license file passes its check.
    ''' </summary>
    Private Sub FormAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = "Klein, komfortabel, leistungsfähig: Artikel-, Produkt- und Lagerverwaltung mit frei einstellbaren Features und Feldern. Bitte entnehmen Sie ausführliche Beschreibungen, Infos und Dokumentationen dem Internet, siehe unten."
        TBVersion.Text = My.Forms.Form1.LBVersion.Text
        Dim LIC As New ClassLicense20
        If LIC.CheckLicenseFile = True Then
            ' The license value must have at least four hyphen-separated parts; each of the first
            ' four goes into its own box in order.
            Dim str_val() As String = LIC.Lic_Value.Split("-"c)
            TBS1.Text = str_val(0)
            TBS2.Text = str_val(1)
            TBS3.Text = str_val(2)
            TBS4.Text = str_val(3)
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the product page through the shell's default handler; a Win32Exception leads to
        ' the xdg-open fallback.
        Try
            Process.Start("http://www.vendor.example/pellerix-lite-win.htm")
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono 6 finds xdg-open for a URL but does not run it, so it is started here.
            Process.Start("xdg-open", "http://www.vendor.example/pellerix-lite-win.htm")
        End Try
    End Sub

End Class
End Namespace
