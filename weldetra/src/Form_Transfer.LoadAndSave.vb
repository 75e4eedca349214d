Imports System.IO
Imports System.Timers
Imports weldetra.pellerix_common
Imports DevComponents.DotNetBar

Namespace weldetra
Partial Public Class Form_Transfer
    Inherits System.Windows.Forms.Form

    Private _ErrorFileNotLoaded As Boolean = False

#Region "Methoden"
    Private Sub Form_Transfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Opens in the same window state as the main form.
        Me.WindowState = Form1.WindowState

        Me.Text = "Externe Daten"
        Me.BT_DataPrint.Text = "Tabelle Drucken"
        Me.BT_DataAdd.Text = "Unbekannte Artikel neu anlegen"
        Me.ButtonItem_Konfigurator.Text = "Konfigurator!"
        Me.BT_DataEdit.Text = "Bearbeiten"
        Me.ButtonItem_EditQuellen.Text = "Bearbeiten"
        Me.GroupPanel1.Text = "Keywords Buchungstyp"
        Me.SuperTabItem_Buchung.Text = "Buchungsdaten"
        Me.SuperTabItem_Datenquellen.Text = "Datenquellen"
        Me.BT_Buchen.Text = "Buchen"
        Me.CheckBox_ShowLagerplatzverwaltung.Text = "Lagerplatzverwaltung"

        Me.DGVDataQuellen.Columns("ColDatei").HeaderText = "Lagerdatei"

        Me.DataGridViewX1.Columns("Buchungstyp").HeaderText = "Buchungstyp"
        Me.DataGridViewX1.Columns("Datum").HeaderText = "Datum"
        Me.DataGridViewX1.Columns("Zeit").HeaderText = "Zeit"
        ' Headers for article number and storage location are copied from the main grid, so both
        ' windows use the same names.
        Me.DataGridViewX1.Columns("Artikel").HeaderText = Form1.DataGridViewX1.Columns("ArtNr").HeaderText
        Me.DataGridViewX1.Columns("StorageLocation").HeaderText = Form1.DataGridViewX1.Columns("StorageLocation").HeaderText
        Me.DataGridViewX1.Columns("Menge").HeaderText = "Menge"
        Me.DataGridViewX1.Columns("Addon").HeaderText = "Lagerort / Vorgang / Kunde"

        Me.ComboBox_Abgang.Items.AddRange(_KeyAbgang)
        Me.ComboBox_Zugang.Items.AddRange(_KeyZugang)
        Me.ComboBox_Inventur.Items.AddRange(_KeyInventur)
        Me.ComboBox_Umlagerung.Items.AddRange(_KeyUmlagerung)

        Me.CheckBox_ShowLagerplatzverwaltung.Checked = Form1.gbLagerplatzVerwaltung

        Me.LabelBuchungsDatei.Text = FileBuchungsError
        Me.LabelQuellenDatei.Text = FileDatenQuellen

        Me.BindingSourceDataQuellen.DataSource = DS1.Tables("Datenquellen")
        Dim datei As String = FileDatenQuellen
        ' Without the file the table keeps whatever rows it already holds. Clearing first keeps
        ' ReadXml from adding duplicates.
        If File.Exists(datei) Then
            DS1.Tables("Datenquellen").Clear()
            DS1.Tables("Datenquellen").ReadXml(datei)
        End If
        ' Do_Transfer reads the sources from this grid's rows; under Mono the grid on the hidden tab
        ' gives its cells no values until it is bound again to the now filled source.
        Me.DGVDataQuellen.DataSource = Nothing
        Me.DGVDataQuellen.DataSource = Me.BindingSourceDataQuellen

        ' Clear runs before ReadXml, so a missing or unreadable error file leaves the table empty,
        ' not holding old rows. A missing file is only reported in debug mode; an existing file that
        ' cannot be read is always reported and is not overwritten on close.
        Try
            '--- Daten Error einlesen
            DS1.Tables("ExterneBuchung").Clear()
            DS1.Tables("ExterneBuchung").ReadXml(FileBuchungsError)
        Catch ex As Exception
            _ErrorFileNotLoaded = File.Exists(FileBuchungsError)
            If _ErrorFileNotLoaded OrElse Form1.Button_DebugMode.Checked Then MessageBox.Show(ex.Message, "Z100 DataSource")
        End Try

        ' Bound after the table is filled, so the grid shows the loaded rows.
        Me.BindingSourceExternData.DataSource = DS1.Tables("ExterneBuchung")
        Me.DataGridViewX1.DataSource = Me.BindingSourceExternData

        Me.NumericUpDown_FtpTimeout.Value = FtpTimeout

        Dim myHistory As New Class_History(Form1.TextBoxUser.Text, Now)
        myHistory.UpdateHistorie("externaldata00", 0, "", "", "", "", "", "")
    End Sub

    Private Sub Form_Transfer_Shown(ByVal sender As Object, ByVal e As System.EventArgs) _
                                 Handles Me.Shown
        Me.RadioButton_DE.Checked = True
    End Sub

    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        'Daten Error schreiben
        Try
            ' Overwrites the error file with the current table. If an existing file could not be
            ' loaded, it is left untouched.
            If Not _ErrorFileNotLoaded Then DS1.Tables("ExterneBuchung").WriteXml(FileBuchungsError)

        Catch ex As Exception
            MessageBox.Show("Kann ERR Datendatei nicht schreiben: " & vbCrLf & ex.Message, _
                             "Externe Daten", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        ' Each table has its own Try, so a failed write of the error file does not stop the data
        ' sources from being saved.
        Try '-- Datenquellen
            DS1.Tables("Datenquellen").WriteXml(FileDatenQuellen)
        Catch ex As Exception
            MessageBox.Show("Kann SRC Datenquelle nicht schreiben: " & vbCrLf & ex.Message, _
                             "Externe Daten", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False only when the file is missing. Lines that fail to import still give True.
    ''' </summary>
    Private Function ReadCSVFile(ByVal myDatei As String, ByVal myBs As BindingSource, ByVal myTransName As String) As Boolean
        If Not File.Exists(myDatei) Then
            MessageBox.Show("Datei nicht vorhanden: " & myDatei, "Import ERROR: " & myTransName, MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation)
            Return False
        End If

        ' Detaching the grid while rows are added avoids a redraw per row. It is rebound to
        ' BindingSourceExternData afterwards, whichever binding source was passed in.
        Me.DataGridViewX1.DataSource = Nothing  '- beschleunigt das Einlesen
        Dim XlsDelimiter As Char = Form1.XlsDelimiter
        ' The whole file is read into memory before any row is added.
        Dim lines As String() = File.ReadAllLines(myDatei)
        Dim fields As String()

        For Each line As String In lines
            Try
                ' A line with fewer than eight fields, including an empty line, throws below after
                ' AddNew has already created the row. The error is shown only in debug mode and
                ' the loop goes on with the next line.
                fields = line.Split(XlsDelimiter)
                Dim row As DataRowView = CType(myBs.AddNew, DataRowView)

                row("Typ") = fields(0)
                row("User") = fields(1)
                row("Datum") = fields(2)
                row("Zeit") = fields(3)
                row("ArtNr") = fields(4)
                row("StorageLocation") = fields(5)
                row("Menge") = fields(6)
                row("Vorgang") = fields(7)
                ' The ninth field, the article text, is optional. Further fields are ignored.
                If fields.Length >= 9 Then row("ArtText") = fields(8)
                ' Under Mono the last added row is not committed by the binding source's EndEdit
                ' and is lost at the first booking.
                row.EndEdit()

            Catch ex As Exception
                myBs.CancelEdit()
                If Form1.Button_DebugMode.Checked Then MessageBox.Show(ex.Message, "ReadCSSVFile")
            End Try
        Next
        Me.DataGridViewX1.DataSource = Me.BindingSourceExternData
        Return True
    End Function

#End Region
End Class
End Namespace
