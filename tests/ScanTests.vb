' Runs each script against units given as address and number pairs, where the number turns up
' again at the front of the model text (0:36 gives 36:EW2G16H-40). One test checks that a scan
' fills the address list, the model text and the parameter grid. The other checks that when no
' unit answers, the controller selection form opens instead.
Imports System.Drawing
Imports EW2C_SupportSoftware

<Collection("Program")>
Public Class ScanTests

    <Fact>
    Public Sub TheScanFindsBothUnitsAndShowsTheFirstModel()
        RunConnected({"0:36", "3:72"},
            Async Function(line)
                Await MainWindowConnected()
                ' Both answering addresses enter the list in the given order, and the first is
                ' selected, so the model text checked next belongs to unit 0.
                Assert.Equal({"0", "3"}, Main.Act_No.Items.Cast(Of String)())
                Assert.Equal("0", Main.Act_No.Text)
                Assert.Equal("36:EW2G16H-40", Main.PRM0_Text.Text)
                Assert.Equal(Color.Red, Forms.DG_Chain_Check.CheckBox3.BackColor)
                Assert.Equal("10 - 100", Main.DataGridViewPRM(2, 21).Value)
                Assert.Equal(4000, Main.DataGridViewPRM(1, 13).Value)
                ' The idle poll shows the unit's position.
                Await WaitFor(Function() Main.NOW_POS.Text <> "")
                ' Setting the selected address alone switches the shown model at once, with no
                ' wait.
                Main.Act_No.Text = "3"
                Assert.Equal("72:EW2H8", Main.PRM0_Text.Text)
            End Function)
    End Sub

    <Fact>
    Public Sub WithNoUnitAnsweringTheControllerSelectionOpens()
        RunConnected({},
            Async Function(line)
                ' With an empty unit list the scan ends without a unit, so the selection form is
                ' waited for while DG_Chain_Check is hidden.
                Await WaitFor(Function() Forms.SelectForm_SelectController.Visible AndAlso Not Forms.DG_Chain_Check.Visible)
                Assert.False(Main.Visible)
                Assert.Empty(Main.Act_No.Items)
                ' Here the main window appears only after COM_SET is pressed.
                Forms.SelectForm_SelectController.COM_SET.PerformClick()
                Assert.True(Main.Visible)
            End Function)
    End Sub
End Class
