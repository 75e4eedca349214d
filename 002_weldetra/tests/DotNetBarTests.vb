' DotNetBar stand-in (issue 3): in the real main window a menu item's click and a drop-down's
' PopupOpen reach the program's handlers.
Public Class DotNetBarTests
    <Fact>
    Public Sub MenuItemClickAndDropDownOpenReachTheirHandlers()
        App.Run(Sub()
                    Dim f = App.Main()

                    ' View > InfoText (AutoCheckOnClick): its CheckedChanged shows or hides the info panel.
                    Dim shown = f.GroupPanel_ArtItem.Visible
                    f.ButtonItem10.PerformClick()
                    Assert.Equal(Not shown, f.ButtonItem10.Checked)
                    Assert.Equal(Not shown, f.GroupPanel_ArtItem.Visible)
                    f.ButtonItem10.PerformClick()
                    Assert.Equal(shown, f.GroupPanel_ArtItem.Visible)

                    ' Extras: its PopupOpen shows "Show Printing Table" only in debug mode.
                    Try
                        For Each debug In {True, False}
                            f.Button_DebugMode.Checked = debug
                            f.ButtonItem7.ShowDropDown()
                            Assert.True(f.ButtonItem7.DropDown.Visible)
                            Assert.Equal(debug, f.BT_PrintingTable.Available)
                            f.ButtonItem7.HideDropDown()
                        Next
                    Finally
                        f.Button_DebugMode.Checked = False
                    End Try
                End Sub)
    End Sub
End Class
