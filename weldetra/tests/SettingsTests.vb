' Settings, configuration, info and service items: Form_Einstellungen with
' Class_WorkWithConfigFiles, Module1.ServiceClearFile, and the info and modules views, each opened
' from Form1's own menu item (the lock-file view is in UserTests).
Public Class SettingsTests
    <Fact>
    Public Sub SettingChangedInTheDialogIsSavedAndReloaded()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim file = App.Open("settings_roundtrip.xml", {"A100", "Schraube", 5D})
                    ' The shared format is saved so the Finally block can restore it for later
                    ' tests.
                    Dim oldQty = Form1._Decimal_Qty
                    Dim seen = App.Dialogs.Messages.Count
                    Try
                        ' OK is clicked after the dialog's step is done, so the overwrite question
                        ' of SaveINIValues is answered by the next step.
                        App.Dialogs.Expect(Of Form_Einstellungen)(Sub(d)
                                                                      ' The settings file is the data file's path with
                                                                      ' ".ini" appended.
                                                                      Assert.Equal(file & ".ini", d.LB_INIFile.Text)
                                                                      Assert.Equal(oldQty, d.TB_DecimalQty.Text)
                                                                      Assert.True(d.GroupPanel_Inventur.Enabled)
                                                                      ' "N1" is a .NET number format with one decimal
                                                                      ' place.
                                                                      d.TB_DecimalQty.Text = "N1"
                                                                      d.BeginInvoke(Sub() d.ButtonX2.PerformClick())
                                                                  End Sub).Answer(DialogResult.Yes)
                        f.BT_Config.PerformClick()
                        ' Each setting is stored as a "Key: value" line.
                        Assert.Contains("DecimalQty: N1", IO.File.ReadAllLines(file & ".ini"))

                        ' The value is reset before the reload, so "N1" can only come back from
                        ' the file.
                        Form1._Decimal_Qty = oldQty
                        f.BT_ConfigReload.PerformClick()
                        Assert.Equal("N1", Form1._Decimal_Qty)
                        ' The reload also applies the format to the stock column of the grid.
                        Assert.Equal("N1", f.DataGridViewX1.Columns("StockQty").DefaultCellStyle.Format)
                        ' The only message is the overwrite question, with the file path on its
                        ' own line.
                        Assert.Equal({"Configdatei bereis vorhanden. Überschreiben?" & vbNewLine & file & ".ini"}, App.Dialogs.Messages.Skip(seen))
                    Finally
                        Form1._Decimal_Qty = oldQty
                        ' The grid formats are put back as well, because the reload changed them.
                        f.DataGridViewX1.Columns("StockQty").DefaultCellStyle.Format = oldQty
                        f.DataGridViewX1.Columns("MinStockQty").DefaultCellStyle.Format = oldQty
                    End Try
                End Sub)
    End Sub

    ''' <summary>The input box of Microsoft.VisualBasic is a plain form with one text box.</summary>
    Private Shared Sub TypeUser(box As Form, user As String)
        ' First throws if the box has no text box.
        box.Controls.OfType(Of TextBox)().First().Text = user
        ' Setting DialogResult on a modal form closes it with that result.
        box.DialogResult = DialogResult.OK
    End Sub

    <Fact>
    Public Sub ServiceItemsDeleteTheirFileOnlyForTheLoggedInUser()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim file = App.Open("settings_service.xml", {"A100", "Schraube", 5D})
                    Dim ini = file & ".ini"
                    Assert.True(IO.File.Exists(ini))
                    Dim seen = App.Dialogs.Messages.Count

                    ' The answers queue Yes to the question, the wrong user name for the input
                    ' box, and OK for the refusal that follows.
                    App.Dialogs.Answer(DialogResult.Yes).Expect(Of Form)(Sub(b) TypeUser(b, "someone else")).Answer(DialogResult.OK)
                    f.BT_DelConfig.PerformClick()
                    Assert.True(IO.File.Exists(ini))

                    ' The name shown in the main window's user box is accepted, so the file is
                    ' deleted.
                    App.Dialogs.Answer(DialogResult.Yes).Expect(Of Form)(Sub(b) TypeUser(b, f.TextBoxUser.Text)).Answer(DialogResult.OK)
                    f.BT_DelConfig.PerformClick()
                    Assert.False(IO.File.Exists(ini))

                    ' Demo mode: there is no serial number file to delete.
                    App.Dialogs.Answer(DialogResult.OK)
                    f.BT_DelSerialNo.PerformClick()
                    ' The messages are the question (the path), the refusal, the question again,
                    ' the success note, and the missing serial-number file.
                    Assert.Equal({ini, "User falsch. Löschen verweigert!", ini, "File Deleted OK!" & vbNewLine & vbNewLine & ini, "No File: " & Form1.gb_FileSerialNo},
                                 App.Dialogs.Messages.Skip(seen))
                End Sub)
    End Sub

    <Fact>
    Public Sub InstalledModulesShowTheEnabledModulesAndTheSelfTest()
        App.Run(Sub()
                    Dim f = App.Main()
                    Dim file = App.Open("settings_modules.xml", {"A100", "Schraube", 5D})
                    ' Demo mode enables the booking buttons and the stock check, not barcode labels.
                    App.Dialogs.Expect(Of Form_Module)(Sub(m)
                                                           Assert.True(m.CBAbgang.Checked)
                                                           Assert.True(m.CBBestandsCheck.Checked)
                                                           Assert.False(m.CB_BarcodePrinting.Checked)
                                                           Assert.Equal(file & ".ini", m.TB_IniFile.Text)
                                                           Assert.StartsWith("File not found", m.TBLicense.Text)
                                                           ' ButtonX1 runs the self-test, and its first line in
                                                           ' ListBox1 reports the missing serial file.
                                                           m.ButtonX1.PerformClick()
                                                           Assert.Equal("Test1 ERROR: Not found File Serial ID!", m.ListBox1.Items(0))
                                                           ' Setting DialogResult closes the modal module view.
                                                           m.DialogResult = DialogResult.OK
                                                       End Sub)
                    f.BT_InstModule.PerformClick()
                    Assert.Equal(0, App.Dialogs.Pending)
                    ' Once the module view closes, the main window is enabled again.
                    Assert.True(f.Enabled)
                End Sub)
    End Sub
End Class
