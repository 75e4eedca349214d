' Quick-booking form: the user picks a booking type, enters a user, an article number and a
' quantity, and each confirmed entry is logged in a local grid and booked against the matching
' article row of Form1.BindingSource1 through Class_Buchen. The type buttons set _Typ, the caption
' written to the log, and _TypKz, the key that chooses the booking method. Leaving the article
' field looks the number up and stores the found row's Idx in LabelX_Idx. The OK handler finds the
' article again by that Idx, so the lookup must run before OK.
Imports DevComponents.DotNetBar


Namespace weldetra
Public Class Form_Schnellbuchen
    ''' <summary>
    ''' Caption of the chosen type button, written to the log column xTyp; it stays empty until a
    ''' type button is clicked.
    ''' </summary>
    Private _Typ As String = ""
    ''' <summary>
    ''' Key that selects the Class_Buchen call in BT_OK_Click; the order button sets "bestellung",
    ''' which has no branch there.
    ''' </summary>
    Private _TypKz As String = ""    'KZ: "abgang" "zugang" "inventur"
    Private DataSet1 As DataSet = New DataSet()
    ''' <summary>
    ''' The table is added to DataSet1 when the form is constructed, so it is the Tables.Item(0)
    ''' bound in the Load handler.
    ''' </summary>
    Private DataTable1 As DataTable = DataSet1.Tables.Add()

    Private Sub Form_Schnellbuchen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CheckBox_Automenge.Text = "Automenge"
        CheckBoxX_FreeArtAllowed.Text = "Unbekannte Artikel neu anlegen"
        ' The captions are copied from Form1 because _Typ takes its value from these captions, so
        ' the log shows the main form's wording.
        BT_Abgang.Text = Form1.ButtonAbgang.Text
        BT_Zugang.Text = Form1.ButtonZugang.Text
        BT_Inventur.Text = Form1.ButtonInventur.Text
        LayoutControlOnOff("ArtNr", Label_ArtNr, TB_ANr)
        LayoutControlOnOff("ArtText", Label_ArtText, TB_AText)
        LayoutControlOnOff("StorageLocation", Label_Lagerort, TB_Lagerort)
        LayoutControlOnOff("StockQty", Label_Bestand, TB_Bestand)
        LabelX_Vg.Text = Form1.AccountingInputField1
        LabelX_Menge.Text = "Menge"
        PanelDemo.Visible = Form1.LabelDemo.Visible
        'Data Setting 
        DataTable1.BeginInit()                                              'Vorgeben der Spaltenformate
        DataTable1.Columns.Add("xTyp", Type.GetType("System.String"))
        DataTable1.Columns.Add("xUser", Type.GetType("System.String"))
        DataTable1.Columns.Add("xDateTime", Type.GetType("System.DateTime"))
        DataTable1.Columns.Add("xArtNr", Type.GetType("System.String"))
        DataTable1.Columns.Add("xArtText", Type.GetType("System.String"))
        DataTable1.Columns.Add("xLocation", Type.GetType("System.String"))
        DataTable1.Columns.Add("xValue", Type.GetType("System.Decimal"))
        DataTable1.Columns.Add("xVG01", Type.GetType("System.String"))
        DataTable1.EndInit()                                                'Abschluß des Layout
        With BindingSourceData
            .DataSource = DataSet1.Tables.Item(0)
            .RaiseListChangedEvents = True
        End With
        DataGridViewX1.DataSource = BindingSourceData
        UpdateTime(Label_Date, Label_Time)
    End Sub

    ''' <summary>
    ''' Checks the input, appends a log row, then books against Form1's article row; the log row is
    ''' added before the article lookup and removed again if that lookup fails.
    ''' </summary>
    Private Sub BT_OK_Click(sender As System.Object, e As System.EventArgs) Handles BT_OK.Click
        'Speichern
        Dim xColor As Color
        ' While the message box is open the empty field is shown red; its colour is restored
        ' afterwards.
        If String.IsNullOrEmpty(TB_ANr.Text) Then
            xColor = TB_ANr.BackColor
            TB_ANr.BackColor = Color.Red
            MessageBox.Show("Bitte Werte eingeben!", BT_OK.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            TB_ANr.BackColor = xColor
            Exit Sub
        End If
        If String.IsNullOrEmpty(TB_Menge.Text) Then
            xColor = TB_Menge.BackColor
            TB_Menge.BackColor = Color.Red
            MessageBox.Show("Bitte Werte eingeben!", BT_OK.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            TB_Menge.BackColor = xColor
            Exit Sub
        End If

        ' AddNew puts a new row into DataTable1 through the binding source, so the grid shows it
        ' after EndEdit and ResetBindings.
        Dim newRow As DataRowView = BindingSourceData.AddNew
        newRow("xTyp") = _Typ
        newRow("xUser") = TB_User.Text
        newRow("xDateTime") = DateTime.Now
        newRow("xArtNr") = TB_ANr.Text
        newRow("xLocation") = TB_Lagerort.Text 'Lagerort
        ' The text goes into a Decimal column, so a quantity that cannot be stored as Decimal
        ' raises an exception here, before anything is booked.
        newRow("xValue") = TB_Menge.Text     'Menge Variante
        newRow("xVG01") = TB_Vorgang.Text   'Vorgang Variante
        newRow("xArtText") = TB_AText.Text
        newRow.EndEdit()
        BindingSourceData.EndEdit()
        BindingSourceData.ResetBindings(False)
        ' Find returns -1 when no row has this Idx, for example when LabelX_Idx still holds the
        ' reset text "Idx" because no lookup succeeded.
        Dim xIdx As Integer = Form1.BindingSource1.Find("Idx", LabelX_Idx.Text)
        If xIdx < 0 Then
            ' Removes the log row just added, so the grid only lists entries that were actually
            ' booked.
            newRow.Delete()
            MessageBox.Show("Item verschwunden!", "Sorry")
            Exit Sub
        End If
        'Buchen
        Form1.BindingSource1.Position = xIdx
        Dim drv As DataRowView = Form1.BindingSource1.Current
        Dim ClsBuchen As New Class_Buchen
        ' The quantity is passed on as text, unchanged. "bestellung" matches no case, so for
        ' orders only the log row is written.
        Select Case _TypKz
            Case "abgang"
                ClsBuchen.AbgangBuchen(drv, TB_Menge.Text, TB_User.Text, DateTime.Now, TB_Vorgang.Text, "")
                'partlist buchen?
                If Form1.BT_Partlist.Enabled Then
                    Dim f As New FormBuchen
                    f.BuchenPartlist(drv, TB_Menge.Text, "Abgang", TB_User.Text, DateTime.Now, TB_Vorgang.Text, "")
                End If
            Case "zugang"
                ClsBuchen.ZugangBuchen(drv, TB_Menge.Text, TB_User.Text, DateTime.Now, TB_Vorgang.Text, "")
                'partlist buchen?
                If Form1.BT_Partlist.Enabled Then
                    Dim f As New FormBuchen
                    f.BuchenPartlist(drv, TB_Menge.Text, "Zugang", TB_User.Text, DateTime.Now, TB_Vorgang.Text, "")
                End If
            Case "inventur"
                ClsBuchen.InventurBuchen(drv, TB_Menge.Text, TB_User.Text, DateTime.Now, TB_Vorgang.Text)
        End Select
        Clear_InputFields()
        TB_ANr.Focus()
    End Sub

    ''' <summary>
    ''' Resets the article fields and LabelX_Idx to "Idx", so a later OK without a new lookup cannot
    ''' find a row. The quantity falls back to the preset when Automenge is checked.
    ''' </summary>
    Private Sub Clear_InputFields()
        TB_ANr.Text = ""
        TB_AText.Text = ""
        TB_Lagerort.Text = ""
        TB_Bestand.Text = ""
        LabelX_Idx.Text = "Idx"
        If CheckBox_Automenge.Checked Then
            TB_Menge.Text = TextBoxX_Automenge.Text
        Else
            TB_Menge.Text = ""
        End If
        TB_ANr.Focus()
    End Sub


    Private Sub BT_Abgang_Click(sender As System.Object, e As System.EventArgs) Handles BT_Abgang.Click
        BT_Abgang.Checked = True
        BT_Zugang.Checked = False
        BT_Inventur.Checked = False
        BT_Order.Checked = False
        _Typ = BT_Abgang.Text
        _TypKz = "abgang"
        ' The action panel is enabled only once a type is chosen, so _Typ and _TypKz are set
        ' before any booking.
        GroupPanel_Aktion.Enabled = True
        TB_User.Focus()
    End Sub

    Private Sub BT_Zugang_Click(sender As System.Object, e As System.EventArgs) Handles BT_Zugang.Click
        BT_Abgang.Checked = False
        BT_Zugang.Checked = True
        BT_Inventur.Checked = False
        BT_Order.Checked = False
        _Typ = BT_Zugang.Text
        _TypKz = "zugang"
        GroupPanel_Aktion.Enabled = True
        TB_User.Focus()
    End Sub

    Private Sub BT_Inventur_Click(sender As System.Object, e As System.EventArgs) Handles BT_Inventur.Click
        BT_Abgang.Checked = False
        BT_Zugang.Checked = False
        BT_Inventur.Checked = True
        BT_Order.Checked = False
        _Typ = BT_Inventur.Text
        _TypKz = "inventur"
        GroupPanel_Aktion.Enabled = True
        TB_User.Focus()
    End Sub

    Private Sub BT_Order_Click(sender As System.Object, e As System.EventArgs) Handles BT_Order.Click
        BT_Abgang.Checked = False
        BT_Zugang.Checked = False
        BT_Inventur.Checked = False
        BT_Order.Checked = True
        _Typ = BT_Order.Text
        _TypKz = "bestellung"
        GroupPanel_Aktion.Enabled = True
        TB_User.Focus()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        UpdateTime(Label_Date, Label_Time)
    End Sub
    ''' <summary>
    ''' Format "d" gives the culture's short date and "T" its long time; Timer1 calls this on each
    ''' tick to keep the clock current.
    ''' </summary>
    Public Sub UpdateTime(ByVal xdate As LabelX, ByVal xTime As LabelX)
        'ShowTime
        xdate.Text = DateTime.Now.Date.ToString("d")
        xTime.Text = DateTime.Now.ToString("T")
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the article field; an empty number is skipped without a lookup.
    ''' </summary>
    Private Sub TB_ANr_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TB_ANr.Validating
        If String.IsNullOrEmpty(TB_ANr.Text) Then
        Else
            'Werte einlesen! Achtung ChildForm vs. ParentForm CurrencyManager ...
            If SuchenArtikelNummer(TB_ANr.Text) Then
                'Artikel suchen
                ShowArtValues()
                'Anzahl setzen
                TB_Menge.Focus()
            Else
                If CheckBoxX_FreeArtAllowed.Checked Then
                    ' In demo mode no new article is created once Form1's list holds DEMOMax rows
                    ' or more.
                    If Form1.LabelDemo.Visible And Form1.BindingSource1.Count >= Form1.DEMOMax Then
                        MessageBox.Show("Demoversion speichert maximal " & Form1.DEMOMax.ToString & " Datensätze" & vbCrLf & "Bitte führen Sie einen Upgrade auf die Vollversion durch!", "FREE Demo Version LIMIT", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Clear_InputFields()
                        Exit Sub
                    End If
                    ' InputBox returns an empty string when cancelled, so the new article may get
                    ' empty text or location; the location prompt offers TB_Vorgang's text as its
                    ' default.
                    TB_AText.Text = InputBox(Label_ArtText.Text)
                    TB_Lagerort.Text = InputBox(Label_Lagerort.Text, , TB_Vorgang.Text)
                    Dim newRow As DataRowView = Form1.BindingSource1.AddNew

                    newRow("ArtNr") = TB_ANr.Text
                    newRow("ArtText") = TB_AText.Text
                    ' A new article starts with stock 0, so the booking that follows sets its
                    ' first quantity.
                    newRow("StockQty") = 0D
                    newRow("StorageLocation") = TB_Lagerort.Text
                    newRow.EndEdit()
                    Form1.BindingSource1.ResetBindings(False)
                    ' Keeps the new row's Idx so the OK handler can find this row with
                    ' BindingSource1.Find.
                    LabelX_Idx.Text = newRow("Idx").ToString
                    Dim Cls As New Class_SQL100
                    ' The row is written to the SQL database only when Form1 runs in SQL mode.
                    If Form1.OpenMode = Form1.OpenModeSQL Then Cls.SQLInsert_DataDRVExtended(newRow)
                    TB_Menge.Focus()
                Else
                    MessageBox.Show("Gewünschter Datensatz nicht (mehr) vorhanden!", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Clear_InputFields()
                    TB_ANr.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the row current in Form1.BindingSource1 at call time; it is called right after
    ''' SuchenArtikelNummer reports a hit.
    ''' </summary>
    Private Sub ShowArtValues()
        'Ausgabe aufbereiten
        Dim ActRowView As DataRowView = Form1.BindingSource1.Current
        LabelX_Idx.Text = ParseValueDRV(ActRowView, "Idx")
        TB_AText.Text = ParseValueDRV(ActRowView, "ArtText")
        TB_Lagerort.Text = ParseValueDRV(ActRowView, "StorageLocation")
        TB_Bestand.Text = ParseValueDRV(ActRowView, "StockQty")

    End Sub

    Private Sub TB_ANr_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TB_ANr.KeyPress
        Select Case e.KeyChar
            ' Moving focus away raises the article field's Validating event, so Enter starts the
            ' lookup.
            Case Chr(Keys.Enter)
                TB_Menge.Focus()
        End Select
    End Sub

    Private Sub TB_Menge_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Menge.KeyPress
        ' Control characters pass the filter, so Enter still reaches the Select below. Both comma
        ' and period are allowed as decimal marks and typed as that of the current culture.
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = ","c Or e.KeyChar = "."c) Then
            e.Handled = True
        End If
        If e.KeyChar = ","c Or e.KeyChar = "."c Then e.KeyChar = CChar(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        Select Case e.KeyChar
            ' Enter in the quantity field books at once, as if OK were clicked.
            Case Chr(Keys.Enter)
                BT_OK.PerformClick()
        End Select
    End Sub


    Private Sub TB_ANr_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles TB_ANr.ButtonCustomClick
        Clear_InputFields()

    End Sub

    ''' <summary>
    ''' Opens a numeric input dialog captioned with the article number; on OK the value is taken
    ''' over and booked immediately.
    ''' </summary>
    Private Sub TB_Menge_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles TB_Menge.ButtonCustomClick
        Dim f As New Form_InputBoxNumeric
        f.Text = TB_ANr.Text
        With f
            .GroupPanel1.Text = LabelX_Menge.Text
            .ShowDialog()
        End With
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            TB_Menge.Text = f.TextBoxX1.Text
            BT_OK.PerformClick()
        End If
    End Sub

    Private Sub CheckBox_Automenge_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox_Automenge.CheckedChanged
        ' When checked, the preset quantity is copied; when unchecked, the field is cleared.
        Select Case CheckBox_Automenge.Checked
            Case True
                TB_Menge.Text = TextBoxX_Automenge.Text
            Case Else
                TB_Menge.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' With Automenge on, entering the quantity field (for example after a successful lookup) fills
    ''' in the preset and books at once, so a scan plus Enter completes a booking; with an empty
    ''' article number, OK shows its error instead.
    ''' </summary>
    Private Sub TB_Menge_Enter(sender As Object, e As System.EventArgs) Handles TB_Menge.Enter
        If CheckBox_Automenge.Checked Then
            TB_Menge.Text = TextBoxX_Automenge.Text
            BT_OK.PerformClick()
        End If
    End Sub


End Class
End Namespace
