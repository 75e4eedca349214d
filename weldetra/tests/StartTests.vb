' The start: Form1's Shown with login skip and demo mode, a data
' file opened through Class_Open, saved with its .log and .conf.
Public Class StartTests
    <Fact>
    Public Sub StartsInDemoModeAndOpensAndSavesAFile()
        App.Run(Sub()
                    Dim f = App.Main()
                    ' With no license file found, the window starts in demo mode: the demo label
                    ' shows, barcode printing is disabled, and a start message reports the missing
                    ' REGLICENSE.DAT.
                    Assert.True(f.LabelDemo.Visible)
                    Assert.False(f.BT_PrintBc.Enabled)
                    Assert.Equal(Environment.UserName, f.TextBoxUser.Text)
                    Assert.Contains(App.StartMessages, Function(m) m.Contains("Lizenz Infos REGLICENSE.DAT nicht gefunden"))

                    ' App.Open is given two rows, so the count of 2 here and in the reread XML
                    ' ties both to these rows. The .~ file is the lock left beside the open data
                    ' file.
                    Dim file = App.Open("start.xml", {"A100", "Schraube", 5D}, {"A200", "Mutter", 7D})
                    Assert.Equal(file, f.LabelItem_DataFile.Text)
                    Assert.Equal(2, f.BindingSource1.Count)
                    Assert.Equal(Form1.OpenModeXmlFile, Form1.OpenMode)
                    Assert.True(IO.File.Exists(file & ".~"))

                    ' Saving through the button must leave the .conf and .ini beside the data
                    ' file. The data file itself must read back as a plain DataSet.
                    f.BT_Save.PerformClick()
                    Assert.True(IO.File.Exists(file & ".conf"))
                    Assert.True(IO.File.Exists(file & ".ini"))
                    Dim back As New DataSet
                    back.ReadXml(file)
                    Assert.Equal(2, back.Tables(0).Rows.Count)
                End Sub)
    End Sub
End Class
