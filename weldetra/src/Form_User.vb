' Dialog that collects the user name and, when no valid license file exists, a product ID. On load
' it fills the user and machine fields from the environment. If the license file checks out, it
' hides the product ID panel, unless debug mode is on in Form1. Entered IDs are validated and
' written through ClassLicense20. Closing re-checks the license file to set the demo label in
' Form1.
Imports System.Security.AccessControl
Imports System.Security.Principal
Namespace weldetra
Public Class Form_User

    Private Sub Form_User_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text += " " + Form1.LBVersion.Text
        LabelUser.Text = "Benutzer"
        GroupPanel_ProduktId.Text = "Produkt ID"
        BT_SaveId.Text = "ID speichern"

        TextBoxUser.Text = Environment.UserName
        TBRechner.Text = Environment.MachineName.ToString

        Dim LIC As ClassLicense20 = New ClassLicense20
        ' The panel stays visible when the check fails, so unlicensed users can enter an ID.
        If LIC.CheckLicenseFile Then
            GroupPanel_ProduktId.Visible = False
            If Form1.Button_DebugMode.Checked = True Then
                GroupPanel_ProduktId.Visible = True
            End If

        End If


    End Sub


    Private Sub Form_User_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim LIC As ClassLicense20 = New ClassLicense20
        ' The check runs again here, so an ID saved during this dialog hides the demo label at
        ' once.
        If LIC.CheckLicenseFile = False Then
            Form1.LabelDemo.Visible = True
        Else

            Form1.LabelDemo.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click

        Form1.TextBoxUser.Text = TextBoxUser.Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK ' Ergebnis auf OK setzen und Fenster schließen


        Me.Close()
    End Sub


    Private Sub TextBoxX1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxUser.Leave
        ' The red colour shows only while the modal warning is open. Focus then returns to the
        ' box, so it cannot be left blank by tabbing away.
        If String.IsNullOrEmpty(TextBoxUser.Text) Then
            TextBoxUser.BackColor = Color.Red
            MessageBox.Show("Bitte einen Usernamen eingeben!", "User Name", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBoxUser.BackColor = Color.White
            TextBoxUser.Focus()

        End If
    End Sub

    Private Sub TextBoxX1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxUser.TextChanged

    End Sub

    Private Sub BT_SaveId_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SaveId.Click
        If Not String.IsNullOrEmpty(TextBoxX_License.Text) Then
            Dim LIC As ClassLicense20 = New ClassLicense20
            ' Only a value that passes the check is written. A rejected ID closes the dialog, and
            ' FormClosing then shows the demo label.
            If LIC.CheckLicenseValue(TextBoxX_License.Text) Then
                LIC.WriteLicense(TextBoxX_License.Text)
                MessageBox.Show("License OK!", "ProductID")
                GroupPanel_ProduktId.Enabled = False
            Else
                MessageBox.Show("License ERROR!" + vbNewLine + "Software in Demo Mode", "ProductID")
                Me.Close()

            End If
        End If

    End Sub

    Private Sub TextBoxX_License_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxX_License.TextChanged
        ' This keeps saving disabled for an empty ID, which matches the guard in BT_SaveId_Click.
        If String.IsNullOrEmpty(TextBoxX_License.Text) Then
            BT_SaveId.Enabled = False

        Else
            BT_SaveId.Enabled = True

        End If

    End Sub

End Class
End Namespace
