' Shows which program modules and license details are active by copying state from the main form
' into this dialog when it loads. Each module checkbox mirrors whether the matching Form1 button
' is enabled, or a Form1 flag or label visibility. Nothing in this form writes the checkbox states
' back to Form1. A button runs four license checks in a fixed order and lists each result. A
' second button opens the data folder in Explorer.
Imports System.IO


Namespace weldetra
Public Class Form_Module

    Private Sub Form_Module_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Installierte Module"

        Me.CBAbgang.Text = Form1.ButtonAbgang.Text
        ' Checked reflects the Form1 button's Enabled state. The caption is copied from the same
        ' button so both forms use the same wording.
        Me.CBAbgang.Checked = Form1.ButtonAbgang.Enabled
        Me.CBZugang.Text = Form1.ButtonZugang.Text
        Me.CBZugang.Checked = Form1.ButtonZugang.Enabled
        Me.CBInventur.Text = Form1.ButtonInventur.Text
        Me.CBInventur.Checked = Form1.ButtonInventur.Enabled
        Me.CBUmlagerung.Text = Form1.ButtonUmlagerung.Text
        Me.CBUmlagerung.Checked = Form1.ButtonUmlagerung.Enabled
        Me.CB_Schnellbuchen.Text = Form1.Button_Schnellbuchen.Text
        Me.CB_Schnellbuchen.Checked = Form1.Button_Schnellbuchen.Enabled

        Me.CBExterneDaten.Text = Form1.ButtonExterneDaten.Text
        Me.CBExterneDaten.Checked = Form1.ButtonExterneDaten.Enabled

        Me.CBBestandsCheck.Text = "BestandsCheck"
        Me.CBBestandsCheck.Checked = Form1.BT_BstCheck.Enabled

        Me.CBStueckliste.Text = "Stückliste/Set"
        Me.CBStueckliste.Checked = Form1.BT_Partlist.Enabled

        Me.CheckBoxQuickSelect.Text = "Schnellwahl"
        Me.CheckBoxQuickSelect.Checked = Form1.FlagQuickSelect

        Me.CheckBoxBenutzerverwaltung.Text = "Benutzerverwaltung"
        Me.CheckBoxBenutzerverwaltung.Checked = Form1.ModulUserVerwaltungAllowed

        Me.CBWebViewer.Checked = Form1.BT_WebViewer.Enabled

        Me.CheckBoxArtImport1.Checked = Form1.BT_XLSImport.Enabled
        Me.CheckBox_AutoSave.Checked = Form1.ModulAutoSaveAllowed

        ' The AES checkbox follows Form1.SecurityMode1. The special-version and SQL boxes follow
        ' whether their Form1 labels are visible.
        Me.CB_AES.Checked = Form1.SecurityMode1
        Me.CB_BarcodePrinting.Checked = Form1.BT_PrintBc.Enabled
        Me.CB_SpezialVersion.Checked = Form1.Label_SpecialVersion.Visible
        Me.CB_SqlMode.Checked = Form1.Label_SqlSupport.Visible

        Dim m_lic2 As ClassLicense20 = New ClassLicense20
        ' The four key boxes are filled only when CheckLicenseFile succeeds, and stay empty
        ' otherwise. For a value A-B-C-D, TBS1 gets A and TBS4 gets D.
        If m_lic2.CheckLicenseFile Then
            Dim s() As String = m_lic2.Lic_Value.Split("-"c)
            Me.TBS1.Text = s(0)
            Me.TBS2.Text = s(1)
            Me.TBS3.Text = s(2)
            Me.TBS4.Text = s(3)
        End If

        If Not System.IO.File.Exists(Form1.gb_FileNameLicense) Then
            Me.TBLicense.Text = "File not found: " & Form1.gb_FileNameLicense
        Else
            Dim myAeCoder As New Class_Encoder
            ' AeLicenseEncoder processes the license file and leaves its output in the shared
            ' Class_Encoder.Encoding_Text, which is read on the next line.
            myAeCoder.AeLicenseEncoder(Form1.gb_FileNameLicense)
            Me.TBLicense.Text = Class_Encoder.Encoding_Text
        End If

        Me.LabelX_Version.Text = Form1.LBVersion.Text
        Me.LabelX_User.Text = Form1.TextBoxUser.Text
        ' The limit label joins the caption and value text from Form1 with no separator.
        Me.LabelX_Limits.Text = Form1.LabelItem_Max1.Text & Form1.LabelItem_MaxValue.Text

        Me.TB_File.Text = Form1.LabelItem_DataFile.Text
        Me.TB_DataPath.Text = Form1.DataPfad
        Me.TB_IniFile.Text = Form1.gb_FileNameINI
        ' The conf file name is the data file name with ".conf" appended.
        Me.TB_Conf.Text = Form1.LabelItem_DataFile.Text & ".conf"


    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        'test1 seriell ID file find
        'test2 Seriell ID File read values
        'test3 Check Serial ID fields
        'test4 Check ComputerName

        Me.ListBox1.Items.Clear()
        Dim a As String = ""
        ' Test1 checks only that the serial file exists and does not stop the later tests.
        If Not System.IO.File.Exists(Form1.gb_FileSerialNo) Then
            a = "Test1 ERROR: Not found File Serial ID!"
        Else
            a = "Test1 OK: Serial ID File Found"
        End If
        Me.ListBox1.Items.Add(a)
        Me.ListBox1.Items.Add("------------------------------")

        ' ReadLicense fills mLic1, and Tests 3 and 4 read the values it loaded. Those tests still
        ' run when this read fails, using whatever mLic1 then holds.
        Dim mLic1 As New ClassLicense20
        If Not mLic1.ReadLicense Then
            a = "Test2 ERROR: Can not read Serial ID Values!!"
        Else
            a = "Test2 OK: Serial ID Values Read"
        End If
        Me.ListBox1.Items.Add(a)
        Me.ListBox1.Items.Add("------------------------------")


        If mLic1.CheckLicenseValue(mLic1.Lic_Value) = False Then
            a = "Test3 ERROR: Serial ID Values Math Module WRONG!!!"
        Else
            a = "Test3 OK: Serial ID Values Math Module"
        End If
        Me.ListBox1.Items.Add(a)
        Me.ListBox1.Items.Add("------------------------------")

        ' Test4 passes only on an exact match between the stored PC name and the current machine
        ' name. The SOLL and IST lines list the expected and actual names.
        If Not mLic1.Lic_PC = Environment.MachineName Then
            a = "Test4 ERROR: Computer Name not correct!!!!"
        Else
            a = "Test4 OK: Computer Name Checked"
        End If
        Me.ListBox1.Items.Add(a)
        Me.ListBox1.Items.Add(vbTab & "SOLL: " & vbTab & mLic1.Lic_PC)
        Me.ListBox1.Items.Add(vbTab & "IST: " & vbTab & Environment.MachineName)
        Me.ListBox1.Items.Add("------------------------------")

    End Sub

    Private Sub TB_DataPath_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_DataPath.ButtonCustomClick
        ' The existence check uses Form1.DataPfad, but Explorer opens the path currently shown in
        ' TB_DataPath.
        If Directory.Exists(Form1.DataPfad) Then
            Process.Start("explorer.exe", Me.TB_DataPath.Text)
        End If
    End Sub
End Class
End Namespace
