Namespace weldetra
Public Class Form2

    ''' <summary>
    ''' The article row shown: Form1.BindingSource1.Current when the dialog starts.
    ''' </summary>
    Dim ArtDRV As DataRowView
    ''' <summary>
    ''' Data column name -> input control of every field that OK writes back. ArtNr and StockQty
    ''' are only shown: the number is checked when the article is created (ButtonNeuerArtikel_Click)
    ''' and the stock changes only by bookings.
    ''' </summary>
    Dim EditFields As New Dictionary(Of String, Control)
    ''' <summary>
    ''' True while Form1 is a LAN / USR viewer: nothing may be changed then.
    ''' </summary>
    Dim ReadOnlyMode As Boolean

    ''' <summary>
    ''' Input of the row Form1.Do_NewItem has just added (ArtNr and StockQty set) and made current.
    ''' </summary>
    Public Sub ArtStartNewInput()
        Me.Text = Form1.ButtonNeuerArtikel.Text
        ArtStart()

        ' The new row stays whatever the dialog returned. EndEdit also ends the pending AddNew of
        ' BindingSource1, so a later CancelEdit there cannot remove the new row.
        Form1.BindingSource1.EndEdit()
    End Sub

    ''' <summary>
    ''' Details of the current article. In SQL mode the caller has read the row by Idx before and
    ''' reads the tables again afterwards.
    ''' </summary>
    Public Sub ArtStartDetails()
        Me.Text = "Details"
        ArtStart()
    End Sub

    Private Sub ArtStart()
        ArtDRV = TryCast(Form1.BindingSource1.Current, DataRowView)
        If ArtDRV Is Nothing Then
            MessageBox.Show("Kein Artikel gewählt / No article selected!", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Returns only after the dialog closes.
        Me.ShowDialog()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ArtDRV Is Nothing Then ArtDRV = TryCast(Form1.BindingSource1.Current, DataRowView)
        If ArtDRV Is Nothing Then
            Me.Close()
            Exit Sub
        End If

        EditFields.Clear()
        EditFields.Add("ArtText", TextBoxArtText)
        EditFields.Add("MaterialGroup", ComboBoxMaterialGroup)
        EditFields.Add("StorageLocation", ComboBoxStorageLocation)
        EditFields.Add("MinStockQty", TextBoxMinStockQty)
        EditFields.Add("ScaleUnit", ComboBoxScaleUnit)
        EditFields.Add("Supplier", ComboBoxSupplier)
        EditFields.Add("Note", TextBoxNote)
        EditFields.Add("PR1", TextBoxPR1)
        EditFields.Add("PR2", TextBoxPR2)
        EditFields.Add("TextF1", TextBoxTextF1)
        EditFields.Add("TextF2", TextBoxTextF2)
        EditFields.Add("TextF3", TextBoxTextF3)
        EditFields.Add("TextF4", TextBoxTextF4)
        EditFields.Add("TextF5", TextBoxTextF5)
        EditFields.Add("TextF6", TextBoxTextF6)
        EditFields.Add("ListF1", TextBoxListF1)
        EditFields.Add("ListF2", TextBoxListF2)
        EditFields.Add("ListF3", TextBoxListF3)
        EditFields.Add("Picture1", TextBoxPicture1)
        EditFields.Add("Partlist", TextBoxPartlist)
        EditFields.Add("Color1", TextBoxColor1)
        EditFields.Add("DT1", TextBoxDT1)
        EditFields.Add("DT2", TextBoxDT2)
        EditFields.Add("DT3", TextBoxDT3)
        EditFields.Add("NUM1", TextBoxNum1)
        EditFields.Add("NUM2", TextBoxNum2)
        EditFields.Add("NUM3", TextBoxNum3)
        EditFields.Add("CheckF1", CheckBoxCheckF1)
        EditFields.Add("CheckF2", CheckBoxCheckF2)
        EditFields.Add("CheckF3", CheckBoxCheckF3)

        ' Show - hide Options: labels take the grid's header texts, fields of hidden grid columns
        ' are hidden. The names are those of the grid columns (Form1.designer.vb).
        LayoutControlOnOff("ArtNr", LabelArtNr, TextBoxArtNr)
        LayoutControlOnOff("ArtText", LabelArtText, TextBoxArtText)
        LayoutControlOnOff("MaterialGroup", LabelMaterialGroup, ComboBoxMaterialGroup)
        LayoutControlOnOff("StorageLocation", LabelStorageLocation, ComboBoxStorageLocation)
        LayoutControlOnOff("StockQty", LabelStockQty, TextBoxStockQty)
        LayoutControlOnOff("MinStockQty", LabelMinStockQty, TextBoxMinStockQty)
        LayoutControlOnOff("ScaleUnit", LabelScaleUnit, ComboBoxScaleUnit)
        LayoutControlOnOff("Supplier", LabelSupplier, ComboBoxSupplier)
        LayoutControlOnOff("Note", LabelNote, TextBoxNote)
        LayoutControlOnOff("PR1", LabelPR1, TextBoxPR1)
        LayoutControlOnOff("PR2", LabelPR2, TextBoxPR2)
        LayoutControlOnOff("TextF1", LabelTextF1, TextBoxTextF1)
        LayoutControlOnOff("TextF2", LabelTextF2, TextBoxTextF2)
        LayoutControlOnOff("TextF3", LabelTextF3, TextBoxTextF3)
        LayoutControlOnOff("TextF4", LabelTextF4, TextBoxTextF4)
        LayoutControlOnOff("TextF5", LabelTextF5, TextBoxTextF5)
        LayoutControlOnOff("TextF6", LabelTextF6, TextBoxTextF6)
        LayoutControlOnOff("Picture1", LabelPicture1, TextBoxPicture1)
        LayoutControlOnOff("Partlist", LabelPartlist, TextBoxPartlist)
        LayoutControlOnOff("Color1", LabelColor1, TextBoxColor1)
        LayoutControlOnOff("DT1", LabelDT1, TextBoxDT1)
        LayoutControlOnOff("DT2", LabelDT2, TextBoxDT2)
        LayoutControlOnOff("DT3", LabelDT3, TextBoxDT3)
        LayoutControlOnOff("Num1", LabelNum1, TextBoxNum1)
        LayoutControlOnOff("Num2", LabelNum2, TextBoxNum2)
        LayoutControlOnOff("Num3", LabelNum3, TextBoxNum3)
        ' ListF and CheckF have no designer column; the grid generates them from the table, so
        ' they may be missing.
        ColumnOnOff("ListF1", LabelListF1, TextBoxListF1)
        ColumnOnOff("ListF2", LabelListF2, TextBoxListF2)
        ColumnOnOff("ListF3", LabelListF3, TextBoxListF3)
        ColumnOnOff("CheckF1", Nothing, CheckBoxCheckF1)
        ColumnOnOff("CheckF2", Nothing, CheckBoxCheckF2)
        ColumnOnOff("CheckF3", Nothing, CheckBoxCheckF3)

        ' Pick lists; any other value can still be typed.
        FillList(ComboBoxMaterialGroup, Form1.GBListWaregroups)
        FillList(ComboBoxStorageLocation, Form1.GBListLocations)
        FillList(ComboBoxSupplier, Form1.GBListSupplier)
        ComboBoxScaleUnit.Items.Clear()
        For Each myUnit As String In Form1.GBListEinheiten.Split(";"c)
            If Not String.IsNullOrEmpty(myUnit.Trim) Then ComboBoxScaleUnit.Items.Add(myUnit.Trim)
        Next

        ' Values of the article
        TextBoxArtNr.Text = ParseValueDRV(ArtDRV, "ArtNr")
        TextBoxStockQty.Text = ParseValueDRV(ArtDRV, "StockQty")
        LabelIndex.Text = "Index: " & ParseValueDRV(ArtDRV, "Idx")
        For Each myField As KeyValuePair(Of String, Control) In EditFields
            If TypeOf myField.Value Is CheckBox Then
                CType(myField.Value, CheckBox).Checked = (ParseValueDRV(ArtDRV, myField.Key) = CStr(True))
            Else
                myField.Value.Text = ParseValueDRV(ArtDRV, myField.Key)
            End If
        Next
        If Not String.IsNullOrEmpty(TextBoxArtNr.Text) Then Me.Text &= ": " & TextBoxArtNr.Text

        ' Setting FormDetailsTabPricing
        If Not Form1.FlagFormDetailsTabPricing Then TabControl1.TabPages.Remove(TabPage_Preis)

        ' LAN / USR viewer: show only
        ReadOnlyMode = Form1.LabelLanViewer.Visible
        If ReadOnlyMode Then
            Me.Text &= " (" & Form1.LabelLanViewer.Text & ")"
            For Each myControl As Control In EditFields.Values
                If TypeOf myControl Is TextBox Then
                    CType(myControl, TextBox).ReadOnly = True
                Else
                    myControl.Enabled = False
                End If
            Next
            Button_OKExit.Enabled = False
        End If

        Me.ActiveControl = TextBoxArtText
    End Sub

    ''' <summary>
    ''' Like LayoutControlOnOff, for columns the grid may lack: a missing column leaves the field
    ''' shown with its default text. MyLabel Nothing puts the header text on the control itself.
    ''' </summary>
    Private Sub ColumnOnOff(ByVal ColString As String, ByVal MyLabel As Control, ByVal MyInput As Control)
        Dim myCol As DataGridViewColumn = Form1.DataGridViewX1.Columns(ColString)
        If myCol Is Nothing Then Exit Sub
        If myCol.Visible Then
            If MyLabel Is Nothing Then
                MyInput.Text = myCol.HeaderText
            Else
                MyLabel.Text = myCol.HeaderText
            End If
        Else
            If MyLabel IsNot Nothing Then MyLabel.Visible = False
            MyInput.Visible = False
        End If
    End Sub

    Private Sub FillList(ByVal MyBox As ComboBox, ByVal MyList As System.Collections.Specialized.StringCollection)
        MyBox.Items.Clear()
        For Each myEntry As String In MyList
            If Not String.IsNullOrEmpty(myEntry) Then MyBox.Items.Add(myEntry)
        Next
    End Sub

    ''' <summary>
    ''' Reads one field. Returns False when the text does not convert to the column's type (number,
    ''' date). NewValue stays Nothing when the field is unchanged; an emptied field gives DBNull.
    ''' </summary>
    Private Function ReadField(ByVal ColName As String, ByVal MyInput As Control, ByRef NewValue As Object) As Boolean
        Dim oldText As String = ParseValueDRV(ArtDRV, ColName)
        NewValue = Nothing

        If TypeOf MyInput Is CheckBox Then
            Dim isChecked As Boolean = CType(MyInput, CheckBox).Checked
            If isChecked <> (oldText = CStr(True)) Then NewValue = isChecked
            Return True
        End If

        Dim myText As String = MyInput.Text.Trim
        If myText = oldText.Trim Then Return True
        If String.IsNullOrEmpty(myText) Then
            NewValue = DBNull.Value
            Return True
        End If

        ' Numbers and dates are read in the current culture, as the grid shows them.
        Dim colType As Type = ArtDRV.Row.Table.Columns(ColName).DataType
        If colType Is GetType(Decimal) Then
            Dim myDecimal As Decimal
            If Not Decimal.TryParse(myText, myDecimal) Then Return False
            NewValue = myDecimal
        ElseIf colType Is GetType(DateTime) Then
            Dim myDate As DateTime
            If Not DateTime.TryParse(myText, myDate) Then Return False
            NewValue = myDate
        Else
            NewValue = myText
        End If
        Return True
    End Function

    Private Sub Button_OKExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OKExit.Click
        If ReadOnlyMode Or ArtDRV Is Nothing Then Exit Sub

        ' All fields are checked before anything is written, so a wrong entry changes nothing.
        Dim newValues As New Dictionary(Of String, Object)
        For Each myField As KeyValuePair(Of String, Control) In EditFields
            Dim myValue As Object = Nothing
            If Not ReadField(myField.Key, myField.Value, myValue) Then
                For Each myPage As TabPage In TabControl1.TabPages
                    If myPage.Contains(myField.Value) Then TabControl1.SelectedTab = myPage
                Next
                myField.Value.Focus()
                MessageBox.Show("Ungültiger Wert / Invalid value: " & myField.Value.Text, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If myValue IsNot Nothing Then newValues.Add(myField.Key, myValue)
        Next

        If newValues.Count > 0 Then
            Try
                For Each myValue As KeyValuePair(Of String, Object) In newValues
                    ArtDRV(myValue.Key) = myValue.Value
                Next
                ' The stock values follow the prices; CalculateLagerWertAdv also ends the edit.
                CalculateLagerWertAdv(ArtDRV)
            Catch ex As Exception
                ArtDRV.CancelEdit()
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            If Form1.OpenMode = Form1.OpenModeSQL Then
                Try
                    Dim mySQL As New Class_SQL100
                    mySQL.SQLUpdate_DataDRV(ArtDRV)
                    ' SQLUpdate_DataDRV leaves out StorageLocation, the sums and Partlist.
                    If newValues.ContainsKey("StorageLocation") Then mySQL.SQLUpdateItem_Lagerort(ArtDRV)
                    Dim myStock As Decimal
                    If (newValues.ContainsKey("PR1") Or newValues.ContainsKey("PR2")) AndAlso Decimal.TryParse(ParseValueDRV(ArtDRV, "StockQty"), myStock) Then
                        mySQL.SQLUpdateItem_BestandSUM1SUM2(ParseValueDRV(ArtDRV, "Idx"), myStock, ArtDRV)
                    End If
                    If newValues.ContainsKey("Partlist") Then
                        mySQL.SQLUpdateItem_Fieldx(ParseValueDRV(ArtDRV, "Idx"), "Partlist", ParseValueDRV(ArtDRV, "Partlist"))
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "SQL Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' This button is also the form's CancelButton, so Esc takes the same path. Nothing has been
    ''' written to the row; CancelEdit also drops an edit still open on it.
    ''' </summary>
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        If ArtDRV IsNot Nothing Then ArtDRV.CancelEdit()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
End Namespace
