Namespace weldetra
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Warengruppe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bestand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MindestBestand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lagerort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Preis1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lagerwert As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Preis2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumWert2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notiz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feld1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feld2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feld3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feld4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feld5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feld6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_LockShow As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_LockEnable As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem24 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem25 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_SQL As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem26 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel_SuchenFinden As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel_1ClickFilter As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX_1ClickFilterSearchType As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_1ClickFilterSearchValue As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonItem_AES As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem28 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem29 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PictureBox_Logo As System.Windows.Forms.PictureBox
    Friend WithEvents GroupPanel_ArtItem As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonItem27 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Backup As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_ExternalProcess As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_Partlist As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TStuecklisteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TB_ArtT1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonItem_Lagerort As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Warengruppe As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelTableRW As System.Windows.Forms.Label
    Friend WithEvents BT_Lieferanten As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BTx1_Lieferant As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Idx As DataGridViewTextBoxColumn
    Friend WithEvents MaterialGroup As DataGridViewTextBoxColumn
    Friend WithEvents ArtNr As DataGridViewTextBoxColumn
    Friend WithEvents ArtText As DataGridViewTextBoxColumn
    Friend WithEvents StockQty As DataGridViewTextBoxColumn
    Friend WithEvents MinStockQty As DataGridViewTextBoxColumn
    Friend WithEvents StorageLocation As DataGridViewTextBoxColumn
    Friend WithEvents PR1 As DataGridViewTextBoxColumn
    Friend WithEvents SumPR1 As DataGridViewTextBoxColumn
    Friend WithEvents PR2 As DataGridViewTextBoxColumn
    Friend WithEvents SumPR2 As DataGridViewTextBoxColumn
    Friend WithEvents ScaleUnit As DataGridViewTextBoxColumn
End Class
End Namespace
