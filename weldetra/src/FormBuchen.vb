' Runs a modal booking dialog for the article that is current in Form1.BindingSource1. A caller
' picks the mode with BuchenAbgang, BuchenZugang or BuchenInventur. Each of these sets the title
' and colour, shows the form, and on OK passes the current row, the typed quantity, the user, the
' time and the text fields to Class_Buchen. It then calls CalculateLagerWert and ends the edit.
' Withdrawals and receipts can also book the article's part-list components through
' BuchenPartlist, which reads an XML file into Form1.DS1 and searches Form1.BindingSource1 for
' each component.
Imports DevComponents.DotNetBar.Keyboard

Namespace weldetra
Public Class FormBuchen

    ''' <summary>
    ''' Built once, when the form instance is created, from Form1.DataPfad. BuchenPartlist appends
    ''' the file name from the article's Partlist column to this path.
    ''' </summary>
    Dim PartlistPath As String = Form1.DataPfad & "\Partlist\"
    ''' <summary>
    ''' Set to Menge by Load and then by the Enter handlers of Vorgang and Menge, so the number
    ''' pad never writes to IdKst.
    ''' </summary>
    Dim TextBoxActiv As TextBox  ' aktive TextBox Nummernblock


    ''' <summary>
    ''' Runs when ShowDialog opens the form, so the caption changes made by the Buchen methods are
    ''' already in place. The bindings added here follow BindingSource1.Current, which is the same
    ''' row the Buchen methods book after OK.
    ''' </summary>
    Private Sub FormBuchen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        GroupPanel1.Text = "Basic Data"
        GroupPanel2.Text = "Accounting"

        Label3.Text = "Qty"
        TextBoxX_Menge.WatermarkText = "Qty"

        ' Show - hide Options
        LayoutControlOnOff("ArtNr", LabelArtNr, TextBoxArtNr)
        LayoutControlOnOff("StockQty", LabelBestand, TextBoxBestand)
        LayoutControlOnOff("StorageLocation", LabelLagerort, TextBoxLagerort)
        LayoutControlOnOff("ArtText", LabelArtikel, TextBoxArtikel)

        ' Binding Data to form
        TextBoxArtNr.DataBindings.Add(New Binding("Text", Form1.BindingSource1, "ArtNr"))
        TextBoxArtikel.DataBindings.Add(New Binding("Text", Form1.BindingSource1, "ArtText"))
        TextBoxLagerort.DataBindings.Add(New Binding("Text", Form1.BindingSource1, "StorageLocation"))
        TextBoxBestand.DataBindings.Add(New Binding("Text", Form1.BindingSource1, "StockQty"))
        LabelIndex.DataBindings.Add(New Binding("Text", Form1.BindingSource1, "Idx"))

        ' Picture
        Try
            ' The picture and its enabled state are taken from the main form. Any exception is
            ' ignored, and the dialog then opens without the picture.
            PictureBox1.Image = Form1.PictureBox1.Image
            PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
            PictureBox1.Enabled = Form1.PictureBox1.Enabled
        Catch ex As Exception

        End Try

        ' An empty ArtNr box means the binding found no current article (or an empty number), so
        ' the dialog closes before any input is taken.
        If String.IsNullOrEmpty(TextBoxArtNr.Text) Then
            MessageBox.Show(LabelArtNr.Text & " Missing. Processing aborted!", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.Close()
        End If

        ' Handle Value Auto Menge
        If Form1.FlagAutoMenge Then
            TextBoxX_Menge.Text = Form1.ValueAutoMenge.ToString
            TextBoxX_Menge.TabStop = False
        End If

        ' Accounting Addon Input
        TextBoxX_Vorgang.Enabled = Form1.AccountingInputField2Used
        TextBoxX_IdKst.Enabled = Form1.AccountingInputField2Used
        TextBoxActiv = TextBoxX_Menge

    End Sub

    ''' <summary>
    ''' Books a withdrawal. The title must equal ButtonAbgang's text, because the OK handler
    ''' compares Me.Text with it to decide whether to run the minimum-stock check.
    ''' </summary>
    Public Sub BuchenAbgang()
        Me.Text = Form1.ButtonAbgang.Text
        Me.BackColor = Color.Maroon
        Label1.Text = "Invoice" ' t_RECHNUNG_VORGANG
        TextBoxX_Vorgang.WatermarkText = "Invoice"
        Label2.Text = "ID"  ' t_Id_Kst
        TextBoxX_IdKst.WatermarkText = "ID"

        ' Get Values Article
        GetValuesArt()

        ' New Form Buchen Dialog
        Me.ShowDialog()

        ' Only a close through the OK button sets DialogResult to OK. Part-list and valuation
        ' steps run only when AbgangBuchen returns True, while EndEdit runs after any OK.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            Dim SelectDrv As DataRowView = Form1.BindingSource1.Current
            Dim Buchung As New Class_Buchen

            ' The quantity goes on as raw text; Class_Buchen receives it unparsed.
            If Buchung.AbgangBuchen(SelectDrv, TextBoxX_Menge.Text, Form1.TextBoxUser.Text, Date.Now, TextBoxX_Vorgang.Text, TextBoxX_IdKst.Text) Then

                ' Buchung Form Partlist
                If Form1.BT_Partlist.Enabled = True Then
                    ' Date.Now is read again here, so the part-list bookings can carry a slightly
                    ' later time than the main booking.
                    BuchenPartlist(SelectDrv, TextBoxX_Menge.Text, "Abgang", Form1.TextBoxUser.Text, Date.Now, TextBoxX_Vorgang.Text, TextBoxX_IdKst.Text)
                End If

                CalculateLagerWert()        ' Anzeige aktualisieren
            End If
            Form1.BindingSource1.EndEdit()
        End If
    End Sub

    ''' <summary>
    ''' Books a receipt in the same way as BuchenAbgang. The result of ZugangBuchen is not tested,
    ''' so part-list booking and CalculateLagerWert follow every OK.
    ''' </summary>
    Public Sub BuchenZugang()

        Me.Text = Form1.ButtonZugang.Text
        Me.BackColor = Color.Green

        Label1.Text = "Invoice"
        TextBoxX_Vorgang.WatermarkText = "Delivery Note"
        Label2.Text = "ID"
        TextBoxX_IdKst.WatermarkText = "ID"

        ' Get Values Article
        GetValuesArt()

        ' New Form Buchen Dialog
        Me.ShowDialog()

        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            Dim SelectDrv As DataRowView = Form1.BindingSource1.Current
            Dim Buchung As New Class_Buchen

            Buchung.ZugangBuchen(SelectDrv, TextBoxX_Menge.Text, Form1.TextBoxUser.Text, Date.Now, TextBoxX_Vorgang.Text, TextBoxX_IdKst.Text)

            ' Buchung Form Partlist
            If Form1.BT_Partlist.Enabled = True Then
                BuchenPartlist(SelectDrv, TextBoxX_Menge.Text, "Zugang", Form1.TextBoxUser.Text, Date.Now, TextBoxX_Vorgang.Text, TextBoxX_IdKst.Text)
            End If

            CalculateLagerWert()        ' Anzeige aktualisieren

            Form1.BindingSource1.EndEdit()
        End If
    End Sub

    ''' <summary>
    ''' Books each part-list row of the article tmpDrv. Typ must be "Abgang" or "Zugang"; any other
    ''' value books nothing.
    ''' </summary>
    Public Sub BuchenPartlist(ByVal tmpDrv As DataRowView, ByVal HauptMenge As String, ByVal Typ As String, ByVal myUser As String, ByVal DateTime1 As Date, ByVal myVorgang As String, Optional ByVal myIdKst As String = "")
        Dim tmpFilter As String
        Dim bs1 As BindingSource
        Dim KlasseBuchen As Class_Buchen
        Dim MyArtNr As String = ""
        Dim MyPartlist As String = ""

        ' Read values from the BindigSource
        Try
            ' Any failure while reading these columns, such as a missing column or a value that
            ' cannot convert to String, ends the method silently. The error text is shown only in
            ' debug mode.
            MyArtNr = tmpDrv.Item("ArtNr")
            MyPartlist = tmpDrv.Item("Partlist")
        Catch ex As Exception
            If Form1.Button_DebugMode.Checked Then
                MessageBox.Show(ex.Message)
            End If

            Exit Sub
        End Try

        ' Check if Partlist entry exist
        If Not IO.File.Exists(PartlistPath & MyPartlist) Then
            MessageBox.Show("No Access to Partlist!", "**ERROR**", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Import Partlist Data
        Form1.DS1.Tables("Partlist").Clear()
        Try
            Form1.DS1.Tables("Partlist").ReadXml(PartlistPath & MyPartlist)
        Catch ex As Exception
            MessageBox.Show("Can not read Partlist File!", "**ERROR**", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' ByPass BindingSource
        bs1 = New BindingSource
        bs1.DataSource = Form1.DS1.Tables("Partlist")

        ' Clear Filter
        tmpFilter = ""
        If Not (String.IsNullOrEmpty(Form1.BindingSource1.Filter)) Then
            tmpFilter = Form1.BindingSource1.Filter
            Form1.BindingSource1.RemoveFilter()
        End If

        ' Calculate Buchung
        KlasseBuchen = New Class_Buchen
        Dim RowArt As Integer = 0
        For RowArt = 0 To bs1.Count - 1

            ' Lese Position der Stückliste
            tmpDrv = CType(bs1(RowArt), DataRowView)

            Dim Partlist_Menge As Decimal
            Dim BuchungsMenge As Decimal
            Dim Partlist_Artnr As String
            Dim Index1 As Integer


            ' Menge des Ausgangs- oder Einganges
            Try
                BuchungsMenge = Decimal.Parse(HauptMenge)
                Partlist_Menge = Decimal.Parse(tmpDrv("Partlist_Menge"))
            Catch ex As Exception
                BuchungsMenge = 0.0
                Partlist_Menge = 0.0
            End Try
            ' Example: HauptMenge "3" and Partlist_Menge "2.5" give a component booking of 7.5.
            BuchungsMenge *= Partlist_Menge

            ' Artikelnummer des StücklistenArtikels
            Try
                Partlist_Artnr = tmpDrv("Partlist_Artnr")
            Catch ex As Exception
                MessageBox.Show("Wrong Article in Partlist. Aborted!", "**ERROR**", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' Suche Artikel im BindingSource
            Index1 = Form1.BindingSource1.Find("ArtNr", Partlist_Artnr)
            If Index1 >= 0 Then
                MessageBox.Show("Buche Stückliste, Artikel: " & Partlist_Artnr, "Accounting Partlist", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Buche
                Dim SelectDrv2 As DataRowView = CType(Form1.BindingSource1.Item(Index1), DataRowView)
                Dim Normal_Abgang As String = ""

                ' The part-list row sets the direction: Partlist_Abgang is used for withdrawals
                ' and Partlist_Zugang for receipts. "+" books the component as a receipt, "-" as a
                ' withdrawal, and any other value skips that row. Example: withdrawing 3 of an
                ' article whose row has Partlist_Menge 2 and Partlist_Abgang "-" withdraws 6 of
                ' the component.
                Select Case Typ
                    Case "Abgang"
                        Normal_Abgang = ParseValueDRV(tmpDrv, "Partlist_Abgang")
                        If Normal_Abgang = "+" Then
                            KlasseBuchen.ZugangBuchen(SelectDrv2, BuchungsMenge.ToString, myUser, DateTime1, myVorgang, myIdKst)
                        ElseIf Normal_Abgang = "-" Then
                            KlasseBuchen.AbgangBuchen(SelectDrv2, BuchungsMenge.ToString, myUser, DateTime1, myVorgang, myIdKst)
                        End If
                    Case "Zugang"
                        Normal_Abgang = ParseValueDRV(tmpDrv, "Partlist_Zugang")
                        If Normal_Abgang = "+" Then
                            KlasseBuchen.ZugangBuchen(SelectDrv2, BuchungsMenge.ToString, myUser, DateTime1, myVorgang, myIdKst)
                        ElseIf Normal_Abgang = "-" Then
                            KlasseBuchen.AbgangBuchen(SelectDrv2, BuchungsMenge.ToString, myUser, DateTime1, myVorgang, myIdKst)
                        End If
                End Select

            Else
                MessageBox.Show("Note: Unknown Article Item in Partlist: " & Partlist_Artnr, "Accounting Partlist", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Next RowArt

        ' Restore Filter
        If Not String.IsNullOrEmpty(tmpFilter) Then
            Form1.BindingSource1.Filter = tmpFilter
        End If
    End Sub

    ''' <summary>
    ''' Books a stock count. The process and ID fields and the copy button are hidden, and the fixed
    ''' text "INVENTUR" is passed instead. No part-list booking takes place.
    ''' </summary>
    Public Sub BuchenInventur()
        Me.Text = Form1.ButtonInventur.Text
        Me.BackColor = Color.SaddleBrown

        ' Update labels and texts
        TextBoxX_Menge.WatermarkText = "Asset:"
        Label1.Visible = False
        TextBoxX_Vorgang.Visible = False
        Button_Copy.Visible = False
        Label2.Visible = False
        TextBoxX_IdKst.Visible = False


        ' Get Values Article
        GetValuesArt()

        ' New Form Buchen Dialog
        Me.ShowDialog()
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            Dim SelectedDrv As DataRowView = Form1.BindingSource1.Current
            Dim Buchung As New Class_Buchen

            Buchung.InventurBuchen(SelectedDrv, TextBoxX_Menge.Text, Form1.TextBoxUser.Text, Date.Now, "INVENTUR")

            CalculateLagerWert()        ' Anzeige aktualisieren

            Form1.BindingSource1.EndEdit()
        End If
    End Sub

    Private Sub GetValuesArt()

    End Sub


    Private Sub TextBoxVorgang_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxX_Vorgang.Enter
        TextBoxActiv = TextBoxX_Vorgang
    End Sub

    Private Sub TextBoxMenge_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxX_Menge.Enter
        TextBoxActiv = TextBoxX_Menge
    End Sub

    ''' <summary>
    ''' The number-pad buttons append digits to TextBoxActiv without the KeyPress filter. Pressing
    ''' "00" adds two zeros, and Clr empties the box.
    ''' </summary>
    Private Sub ButtonNr1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr1.Click
        TextBoxActiv.Text &= "1"
    End Sub

    Private Sub ButtonNr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr2.Click
        TextBoxActiv.Text &= "2"
    End Sub

    Private Sub ButtonNr3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr3.Click
        TextBoxActiv.Text &= "3"
    End Sub

    Private Sub ButtonNr4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr4.Click
        TextBoxActiv.Text &= "4"
    End Sub

    Private Sub ButtonNr5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr5.Click
        TextBoxActiv.Text &= "5"
    End Sub

    Private Sub ButtonNr6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr6.Click
        TextBoxActiv.Text &= "6"
    End Sub

    Private Sub ButtonNr7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr7.Click
        TextBoxActiv.Text &= "7"
    End Sub

    Private Sub ButtonNr8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr8.Click
        TextBoxActiv.Text &= "8"
    End Sub

    Private Sub ButtonNr9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr9.Click
        TextBoxActiv.Text &= "9"
    End Sub

    Private Sub ButtonNr0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNr0.Click
        TextBoxActiv.Text &= "0"
    End Sub

    Private Sub ButtonX_Nr00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Nr00.Click
        TextBoxActiv.Text &= "00"
    End Sub

    Private Sub ButtonNrClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNrClr.Click
        TextBoxActiv.Text = ""
    End Sub

    ''' <summary>
    ''' Copies the process text to the clipboard and shows it. Any exception, for example a
    ''' clipboard held by another process, is ignored.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Copy.Click
        Try
            Dim myVorgangText As String = TextBoxX_Vorgang.Text

            Clipboard.SetDataObject(myVorgangText)
            MessageBox.Show("Copy to Clipboard: " & vbCrLf & myVorgangText, "Copy Text", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception

        End Try
    End Sub

    '---------------------------------------------------------------------------------------------------------------
    ' TextBox - Eingabe nur numerisch und mit Enter weiter
    '---------------------------------------------------------------------------------------------------------------
    Private Sub TextBoxX_Menge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX_Menge.KeyPress
        ' Accepts anything Char.IsNumber accepts, control keys such as Backspace and Enter, and
        ' both comma and period as the decimal mark of the current culture, which the booking
        ' parses. Pasted text and number-pad input are not filtered.
        If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = "." Then
        Else
            e.Handled = True
        End If
        ' Either key is replaced by the culture's decimal separator. Example: under a culture
        ' whose separator is a comma, typing "." inserts ",".
        If e.KeyChar = "," Or e.KeyChar = "." Then e.KeyChar = CChar(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)

        ' Enter does not submit the form. It moves focus to the OK button, so a second Enter
        ' presses OK.
        Select Case e.KeyChar
            Case ControlChars.Cr
                Button_OKExit.Focus()
        End Select
    End Sub

    Dim KB1 As New TouchKeyboard
    Dim KB1_State As Boolean = False

    ''' <summary>
    ''' Opens the DotNetBar touch keyboard for this form, using style value 2 cast to
    ''' TouchKeyboardStyle.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        KB1.ShowKeyboard(Me, CType(2, TouchKeyboardStyle))
    End Sub

    ''' <summary>
    ''' This is the only place that sets DialogResult to OK. An empty quantity flashes the box red
    ''' while the message is shown, then sets it to white and refocuses it.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OKExit.Click
        If String.IsNullOrEmpty(TextBoxX_Menge.Text) Then
            TextBoxX_Menge.BackColor = Color.Red
            MessageBox.Show("Value is missing!", "Accounting not possible", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBoxX_Menge.BackColor = Color.White
            TextBoxX_Menge.Focus()
            Exit Sub
        End If

        ' 2008-11-30
        ' Check For Min Bestand
        If Me.Text = Form1.ButtonAbgang.Text And Form1.BT_BstCheck.Enabled Then
            If Check_MbmCancel(Me.Text) Then
                Exit Sub
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ' Check For Min Bestand
    Private Function Check_MbmCancel(ByVal myHeader As String) As Boolean
        Dim mySelectDrv As DataRowView = Form1.BindingSource1.Current
        Dim myMinWert As String = ParseValueDRV(mySelectDrv, "MinStockQty")
        If Not String.IsNullOrEmpty(myMinWert) Then
            Dim mybestand As Decimal
            ' A value that cannot be parsed (stock, minimum or quantity) counts as 0.
            Decimal.TryParse(ParseValueDRV(mySelectDrv, "StockQty"), mybestand)
            Dim myWertNew As Decimal
            Dim myMinWert1 As Decimal
            Decimal.TryParse(myMinWert, myMinWert1)
            Decimal.TryParse(TextBoxX_Menge.Text, myWertNew)

            ' Example: stock 10, quantity 4 and minimum 8 give 6, which is below 8, so the user is
            ' asked. A quantity of 2 leaves exactly 8, which does not trigger the prompt.
            If (mybestand - myWertNew) < myMinWert1 Then
                Dim SaveBackColor As Color = TextBoxX_Menge.BackColor
                Dim f1 As DialogResult
                ' Menge markieren
                TextBoxX_Menge.BackColor = Color.Red
                f1 = MessageBox.Show("Dispatch undercut minimum asset" & vbCrLf & "Continue?", Form1.BT_BstCheck.Text & ": " & Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                TextBoxX_Menge.BackColor = SaveBackColor
                If f1 = DialogResult.No Then
                    Return True
                Else
                    ' allow one time snooze mode
                    Form1.BT_BstCheck.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
                End If
            End If
        End If

        Return False
    End Function

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Builds a quoted path from DataPfad, the Bilder folder and the Picture1 column of the current
    ''' row, and hands it to Process.Start. If that fails, the message shows both the error and the
    ''' path.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim drv1 As DataRowView = CType(Form1.BindingSource1.Current, DataRowView)
        Dim myFilename As String = ParseValueDRV(drv1, "Picture1")
        Dim CMD1 As String

        CMD1 = """" & Form1.DataPfad & "\Bilder\" & myFilename & """"

        If Form1.Button_DebugMode.Checked Then
            MsgBox(CMD1)
        End If

        Try
            Process.Start(CMD1)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & CMD1, "Picture Box", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TextBoxX_Vorgang_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX_Vorgang.ButtonCustomClick
        ' Template Select Off
        Dim MyAdd As String
        ' If no templates exist, the user can create them. The selection dialog then opens in
        ' either case, even if the list is still empty.
        If Form1.GBListAccountingTemplates.Count <= 0 Then
            Dim fres1 As DialogResult = MessageBox.Show("Template list empty! Will you create templates?", "Accounting Templates", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If fres1 = Windows.Forms.DialogResult.Yes Then
                Dim GB As New Form_Add_Wg
                GB.FormStartBuchungsTemplate("Accounting Templates")
            Else
                Exit Sub
            End If
        End If

        ' List Values to Select 
        Dim AWG As New Form_SelectWg
        AWG.Text = "Accounting Templates"
        AWG.ListBoxAdv1.Items.Clear()
        For Each MyAdd In Form1.GBListAccountingTemplates
            AWG.ListBoxAdv1.Items.Add(MyAdd)
        Next

        ' Show Dialog 
        AWG.ShowDialog()

        ' The chosen template is appended to the text already in the field rather than replacing
        ' it.
        If AWG.DialogResult = DialogResult.OK AndAlso AWG.ListBoxAdv1.SelectedIndex >= 0 Then
            TextBoxX_Vorgang.Text &= AWG.ListBoxAdv1.SelectedItem
        End If
    End Sub

    ''' <summary>
    ''' Works like the process-field template picker, but appends the chosen template to the ID
    ''' field.
    ''' </summary>
    Private Sub TextBoxX_IdKst_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX_IdKst.ButtonCustomClick
        ' Template Select Off
        Dim MyAdd As String
        If Form1.GBListAccountingTemplates.Count <= 0 Then
            Dim fres1 As DialogResult = MessageBox.Show("Template list empty! Will you create templates?", "Accounting Templates", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If fres1 = Windows.Forms.DialogResult.Yes Then
                Dim GB As New Form_Add_Wg
                GB.FormStartBuchungsTemplate("Accounting Templates")
            Else
                Exit Sub
            End If
        End If

        ' List Values to Select 
        Dim AWG As New Form_SelectWg
        AWG.Text = "Accounting Templates"
        AWG.ListBoxAdv1.Items.Clear()
        For Each MyAdd In Form1.GBListAccountingTemplates
            AWG.ListBoxAdv1.Items.Add(MyAdd)
        Next

        ' Show Dialog 
        AWG.ShowDialog()

        If AWG.DialogResult = DialogResult.OK AndAlso AWG.ListBoxAdv1.SelectedIndex >= 0 Then
            TextBoxX_IdKst.Text &= AWG.ListBoxAdv1.SelectedItem
        End If
    End Sub
End Class
End Namespace
