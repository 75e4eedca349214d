' Declares the controls and working fields of a transfer form, and builds it in its constructor
' through InitializeComponent. The controls include toolbars, an action panel with transfer and
' booking buttons, and grid columns for a source list and for booking rows. The file names for the
' source list and for booking errors are derived from Form1's data file label when the form is
' created, so that label must be set before any instance is made. Dispose releases the component
' container before the base form.
Imports DevComponents.DotNetBar

Namespace weldetra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_Transfer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles clauses attach to these controls, and Friend
    ''' makes them reachable from other code in the assembly.
    ''' </summary>
    Friend WithEvents TextBoxItem1 As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents GroupPanel_Aktion As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BT_Transfer As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CB_DataSingleStep As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents BT_Buchen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents BT_DataEdit As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_DataPrint As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_DataXlsExport As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckBox_ShowLagerplatzverwaltung As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents BT_DataAdd As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_EditQuellen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_FtpParameter As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_PingTest As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Konfigurator As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' ColAktiv through ColPW form the source list columns: an active check box, name, a type
    ''' picked from a combo box, file, IP, user and password.
    ''' </summary>
    Friend WithEvents ColAktiv As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColArt As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColDatei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColIP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColPW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    ''' <summary>
    ''' Buchungstyp through Addon are the columns for booking rows, with date and time kept in
    ''' separate columns.
    ''' </summary>
    Friend WithEvents Buchungstyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents User As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zeit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Artikel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Menge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Addon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' Field initializers run before the constructor body, so Form1.LabelItem_DataFile.Text is read
    ''' at construction; a label of "lager.dat" gives "lager.dat.src".
    ''' </summary>
    Private FileDatenQuellen As String = Form1.LabelItem_DataFile.Text & ".src"
    ''' <summary>
    ''' This uses the same base path with ".err" appended, e.g. "lager.dat.err".
    ''' </summary>
    Private FileBuchungsError As String = Form1.LabelItem_DataFile.Text & ".err"

    ''' <summary>
    ''' Each of the four key arrays holds one booking kind's label in three languages, in the order
    ''' German, English, Spanish.
    ''' </summary>
    Private _KeyAbgang As String() = {"Abgang", "Dispatch", "Salidas"}
    Private _KeyZugang As String() = {"Zugang", "Approach", "Entradas"}
    Private _KeyInventur As String() = {"Inventur", "Inventory", "Inventario"}
    Private _KeyUmlagerung As String() = {"Umlagerung", "Relocation", "Reubicacion"}

    Private _DateTime1 As DateTime

    Private FtpTimeout As Integer = 500

    ''' <summary>
    ''' The controls are created here, after the fields above have already been initialized.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), and it is
            ' skipped when no components were ever added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
