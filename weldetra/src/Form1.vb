' Declares the state of the main inventory form: bit flag constants, process-wide Shared fields,
' private per-instance fields for text and print layout, and references to the WinForms and
' DotNetBar controls it hosts. The flag constants come in three independent groups. Each group is
' meant to be combined with Or into one integer mask and tested with And. The Public Shared fields
' are reachable from any code in the assembly as Form1.Name without an instance, so they can carry
' paths, print settings and a connection string between forms. The control fields are declared
' WithEvents, so event handlers written with Handles clauses are attached whenever a field is
' assigned.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Threading
Imports System.Reflection
Imports System.Security.Principal
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls


Namespace weldetra

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#Region "Public Declarations"

    ''' <summary>
    ''' First flag group: each value is a distinct power of two (1 through 128), so the eight flags
    ''' fit in one byte and any mix is a plain sum. For example, a mask of 37 (1+4+32) has
    ''' ModulAbgang, ModulInventur and ModulBestandsCheck set: 37 And ModulInventur gives 4, which
    ''' is non-zero, while 37 And ModulZugang gives 0. Being Private Const, these values are fixed
    ''' at compile time and visible only inside Form1.
    ''' </summary>
    Private Const ModulAbgang As Integer = 1
    Private Const ModulZugang As Integer = 2
    Private Const ModulInventur As Integer = 4
    Private Const ModulUmlagerung As Integer = 8
    Private Const ModulExterneDaten As Integer = 16
    Private Const ModulBestandsCheck As Integer = 32
    Private Const ModulWebViewer As Integer = 64
    Private Const ModulPartList As Integer = 128

    ''' <summary>
    ''' Second flag group: the values restart at 1, so they share the numbers of the first group.
    ''' Test a mask only against the constants of its own group, because a mask of 1 would read as
    ''' both ModulAbgang and ModulQuickSelect if the groups were mixed. Example: 64 Or 8 gives 72,
    ''' which has ModulBarcodePrinting and ModulAutoSave set.
    ''' </summary>
    Private Const ModulQuickSelect As Integer = 1
    Private Const ModulImportFilter As Integer = 2
    Private Const ModulBenutzerverwaltung As Integer = 4
    Private Const ModulAutoSave As Integer = 8
    Private Const ModulBatchBuchen As Integer = 16
    Private Const ModulAES1 As Integer = 32
    Private Const ModulBarcodePrinting As Integer = 64
    Private Const ModulSpezialVersion As Integer = 128

    ''' <summary>
    ''' Third group, with a single flag of value 1. It again overlaps the lowest bit of the other
    ''' two groups, so it needs its own mask variable.
    ''' </summary>
    Private Const ModulSqlMode As Integer = 1

    ''' <summary>
    ''' Color is a structure, so until it is assigned this holds Color.Empty (IsEmpty is True), not
    ''' black. Drawing with it before assignment gives an empty colour rather than raising an error.
    ''' </summary>
    Private ColorBestand As Color
    ''' <summary>
    ''' Shared strings are one copy per process, shared by every Form1 instance, and they stay
    ''' Nothing until some code assigns them. Code that combines paths from them must cope with that
    ''' unassigned state.
    ''' </summary>
    Public Shared DataPfad As String
    Public Shared SoftwarePfad As String

    ''' <summary>
    ''' Print inputs stored as Shared fields, so another form can read them without a Form1
    ''' reference. DruckLagerwert starts at 0 as a Decimal. While DruckQuelleDGV is set, it keeps
    ''' the referenced grid reachable for garbage collection, even after that grid's form has
    ''' closed, until the field is reset.
    ''' </summary>
    Public Shared DruckQuelleDGV As DataGridView
    Public Shared DruckHeader As String
    Public Shared DruckUserName As String
    Public Shared DruckLagerwert As Decimal
    ''' <summary>
    ''' Shared like the fields above, so a value written here by one form is seen by every other
    ''' form until it is overwritten.
    ''' </summary>
    Public Shared GlobalArtNrSuch As String

    ''' <summary>
    ''' Process-wide connection string, Nothing until assigned. Any connection opened from it sees
    ''' whatever value was last stored here.
    ''' </summary>
    Public Shared SQLConnectionstringNeu As String
    ''' <summary>
    ''' A Shared reader and font live beyond any single form instance. Whichever code opens the
    ''' reader has to close it, because the field itself releases nothing.
    ''' </summary>
    Public Shared streamToPrint As StreamReader
    Public Shared printFont As Font

#End Region

#Region "Private Declarations"

    ''' <summary>
    ''' Dim at class level declares Private instance fields, so each Form1 instance has its own
    ''' copies, unlike the Shared fields above. Reference types here start as Nothing.
    ''' </summary>
    Dim oStringFormat As StringFormat
    Dim oStringFormatComboBox As StringFormat
    Dim oButton As Button
    Dim oCheckbox As CheckBox
    Dim oComboBox As ComboBox
    ''' <summary>
    ''' Int16 holds only -32768 to 32767. Under Visual Basic's default integer overflow checking,
    ''' arithmetic past that range throws OverflowException instead of wrapping, unless the project
    ''' turns that checking off.
    ''' </summary>
    Dim nTotalWidth As Int16
    Dim nRowPos As Int16
    ''' <summary>
    ''' As fields rather than locals, NewPage and nPageNo keep their values between separate method
    ''' or event calls. Each new form starts them at False and 0.
    ''' </summary>
    Dim NewPage As Boolean
    Dim nPageNo As Int16


#End Region

#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on each control field means that assigning the field detaches Handles-clause
    ''' handlers from the old object and attaches them to the new one. Setting a field to Nothing
    ''' therefore silences its handlers. Friend access exposes these fields to other classes in the
    ''' same assembly.
    ''' </summary>
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LBVersion As System.Windows.Forms.Label
    ''' <summary>
    ''' A PrintDocument raises PrintPage once per page and keeps printing for as long as the handler
    ''' sets HasMorePages to True.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' A second BindingSource gives the form an independent current position and filter next to
    ''' BindingSource1. Moving one does not move the other.
    ''' </summary>
    Friend WithEvents BindingSourceLog As System.Windows.Forms.BindingSource
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelDemo As System.Windows.Forms.Label
    Friend WithEvents LabelRWExclusive As System.Windows.Forms.Label
    Friend WithEvents LabelLanViewer As System.Windows.Forms.Label
    ''' <summary>
    ''' These five column objects belong to a grid, not to the form. Declaring them as fields lets
    ''' code refer to a column directly instead of looking it up by index or name.
    ''' </summary>
    Friend WithEvents Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents User As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Artikel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aktion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vorgang As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The license box and label are ordinary controls. Their content is whatever code writes into
    ''' them at run time.
    ''' </summary>
    Friend WithEvents TBLicense As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLicense As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem_Details As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Marker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A DotNetBar SwitchButton exposes an on/off Value, and handlers react to changes in that
    ''' value.
    ''' </summary>
    Friend WithEvents SwitchButton_FilterOFF As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents ButtonX_Details As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel_Aktion As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX_SearchArtNr As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handlers may touch
    ''' controls directly. A long-running Tick handler blocks the form for that long.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BT_SearchArtNr As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_SearchArtText As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_SearchMehr As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' A DotNetBar Bar hosts ButtonItem entries, which are lightweight items drawn by the bar
    ''' rather than separate windowed controls. The many ButtonItem fields below are such entries,
    ''' and each one is clickable through its own Click event.
    ''' </summary>
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Save As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_SaveAs As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Listen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Lagerwert As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_BstCheck As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Schnellwahl As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_TableResize As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Warengruppen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Lagerorte As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_History As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_PrintTable As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ShowTable As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_XLSExport As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_WebViewer As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_XLSImport As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Aendern As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ChangeWg As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ChangeLagerort As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Lagerplatzverwaltung As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_LagerplatzAnzeige As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ShowSumme As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Recalc As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_PrintingTable As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ArtikelGen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Userverwaltung As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Besitzer As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_UserDataPath As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ListScanner As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Service As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ConfigReload As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Config As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_OpenServiceFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_DelConfig As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_DelSerialNo As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Info As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_InstModule As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_User As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LB_User1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    ''' <summary>
    ''' TextBoxItem fields are text entries hosted inside a bar. Their Text is read like that of an
    ''' ordinary text box.
    ''' </summary>
    Friend WithEvents TextBoxUser As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents TextBoxPassword As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents BT_ChangeF1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ChangeF2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ChangeF3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ChangeF4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ChangeF5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' The BTx1_ items form a matched set with the ArtNr, ArtText, F1 to F6, Num1 to Num3 and
    ''' similar grid columns declared further down. Keep the two lists aligned when a field is added
    ''' or removed.
    ''' </summary>
    Friend WithEvents BTx1_ArtNr As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_ArtText As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_Wg As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_Lagerort As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_Notiz As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_Bestand As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_MBest As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_Preis1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_Preis2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_F1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_F2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_F3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_F4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_F5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_F6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_Num1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_Num2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_Num3 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Two grids coexist: a DotNetBar DataGridViewX and a plain DataGridView. Each has its own
    ''' columns, selection and data source.
    ''' </summary>
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents dgv1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Schnellwahl As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Panel_Tabelle As System.Windows.Forms.Panel
    Friend WithEvents BT_Datensatz As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Markieren As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_MarkAll As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_DelItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The navigator's count, move and position items step through whatever BindingSource the
    ''' navigator is bound to. The position box shows a one-based record number.
    ''' </summary>
    Friend WithEvents BindingNavigatorEx1 As DevComponents.DotNetBar.Controls.BindingNavigatorEx
    Friend WithEvents BindingNavigatorCountItem As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BindingNavigatorMoveFirstItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMovePreviousItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorPositionItem As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents BindingNavigatorMoveNextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveLastItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_DetailsItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonAbgang As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonZugang As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonInventur As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonQuickSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonExterneDaten As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonUmlagerung As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem_Buchen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem17 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem19 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem20 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Schnellbuchen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Textvorlagen1 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' The three BT_ChangeDT items parallel the DT1 to DT3 columns, just as BT_ChangeF1 to F5
    ''' parallel the text columns.
    ''' </summary>
    Friend WithEvents BT_ChangeDT1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ChangeDT2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ChangeDT3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Del0Bestand As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem23 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Label_AESSecurity As System.Windows.Forms.Label
    Friend WithEvents BT_PrintBc As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Button_DebugMode As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Status bar items: the data file, symbol, filter and maximum labels show whatever text code
    ''' assigns to them at run time.
    ''' </summary>
    Friend WithEvents Bar_StatusLine As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_DataFile As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_Symbol As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_Filter As DevComponents.DotNetBar.LabelItem
    ''' <summary>
    ''' The CheckBoxItem entries keep a Checked state inside the status bar. Handlers can act on it
    ''' through CheckedChanged.
    ''' </summary>
    Friend WithEvents CheckBox_AutoSave As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBox_AutoBackup As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ButtonItem_BuchungsVorlagen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Label_SpecialVersion As System.Windows.Forms.Label
    Friend WithEvents LabelItem_Max1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_MaxValue As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BT_StartSql As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' The SQL panel groups a radio button, a refresh button and a label. Hiding or disabling the
    ''' panel affects all of its child controls together.
    ''' </summary>
    Friend WithEvents PanelEx_Sql As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RB_SqlConnection As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonX_SqlRefresh As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label_SqlSupport As System.Windows.Forms.Label
    ''' <summary>
    ''' Column fields for the main grid: the text, DT and Num columns line up with the BTx1_ and
    ''' BT_Change items above.
    ''' </summary>
    Friend WithEvents Supplier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextF1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextF2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextF3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextF4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextF5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextF6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DT1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DT2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DT3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Num1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Num2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Num3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Color1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Picture1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Partlist As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomeDir As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' DataGridViewLabelXColumn is a DotNetBar column type that draws each cell as a label. Code
    ''' reaches it through this field, just like the text columns.
    ''' </summary>
    Friend WithEvents Marker1 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents Button_Schnellbuchen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonNeuerArtikel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Line2 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX

End Class

End Namespace
