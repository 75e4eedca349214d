Namespace weldetra
Partial Class Form_Transfer
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewX1 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSourceExternData As System.Windows.Forms.BindingSource
    Friend WithEvents DGVDataQuellen As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSourceDataQuellen As System.Windows.Forms.BindingSource
    Friend WithEvents DS1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents Lagerort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBoxFtpParameter As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_FtpTimeout As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxPingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Bar3 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorEx_ExternData As DevComponents.DotNetBar.Controls.BindingNavigatorEx
    Friend WithEvents BindingNavigatorAddNewItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorCountItem As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BindingNavigatorDeleteItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveFirstItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMovePreviousItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorPositionItem As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents BindingNavigatorMoveNextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveLastItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ComboBox_Abgang As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Zugang As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Inventur As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Umlagerung As System.Windows.Forms.ComboBox
    Friend WithEvents SuperTabControl2 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem_Datenquellen As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem_Buchung As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents LabelBuchungsDatei As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelQuellenDatei As DevComponents.DotNetBar.LabelX
    Friend WithEvents RadioButton_US As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents RadioButton_DE As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RadioButton_ES As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents BindingNavigatorEx_ExternSource As DevComponents.DotNetBar.Controls.BindingNavigatorEx
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
End Class
End Namespace
