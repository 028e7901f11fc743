Imports System.Threading.Tasks
Imports EW2C_SupportSoftware

''' <summary>
''' The jobs of the special mode (Ctrl+Shift and a key on the port window's OK button). They run in
''' a test process of their own (tests/run.sh): the special mode shows the main window's 受信データ
''' box, and under Mono a shown text box makes every later append of a frame slow.
''' </summary>
<Collection("Program"), Trait("Mode", "Special")>
Public Class SpecialModeTests

    Private Shared Sub InSpecialMode(units() As String, script As Func(Of Controllers, Task))
        Forms.ComSetForm.Show()
        Invoke(Forms.ComSetForm, "COM_SET_KeyDown", Forms.ComSetForm.COM_SET, New KeyEventArgs(Keys.Control Or Keys.Shift Or Keys.D2))
        Assert.True(DataList.Special_Version)
        Try
            RunConnected(units, script)
        Finally
            SetField(Forms.ComSetForm, "ura_1", False) ' what the port window's Timer1 does in the normal mode
            Invoke(Forms.ComSetForm, "COM_SET_KeyDown", Forms.ComSetForm.COM_SET, New KeyEventArgs(Keys.A))
        End Try
        Assert.False(DataList.Special_Version)
    End Sub

    <Fact>
    Public Sub MemoryCheckShowsItsCompletion()
        InSpecialMode({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Assert.True(Main.MOMCH.Visible)
                Await Press(AddressOf Main.MOMCH.PerformClick, SelectMessage.message_momch_complete, DialogResult.Yes)
                Assert.Contains("> @0,MOMCH", line.Log)
            End Function)
    End Sub

    <Fact>
    Public Sub TheEasyDemoRunsItsActionsTheGivenTimesAndStops()
        InSpecialMode({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Main.MainTabControl.SelectedTab = Main.EasyTabPage
                Main.DataGridViewPNT(1, 0).Value = "A" : Main.DataGridViewPNT(2, 0).Value = "3.00" : Main.DataGridViewPNT(3, 0).Value = "100"
                Await Press(AddressOf Main.W_PNT.PerformClick, SelectMessage.message_send_complete, DialogResult.Yes)
                Main.EasyAct1ComboBox.Text = "ORG" : Main.EasyAct2TextBox.Text = "100"
                Main.EasyAct3ComboBox.Text = "MOVP,0" : Main.EasyAct4TextBox.Text = "100"
                Main.EasyTimes1TextBox.Text = "2"
                Await Press(AddressOf Main.EasyStartButton.PerformClick, SelectMessage.message_complete, DialogResult.Yes)
                Assert.Equal("2", Main.EasyTimes2TextBox.Text)
                Assert.Equal(2, line.Log.Split(CChar(vbLf)).Count(Function(l) l.Contains("> @0,MOVP,0")))

                Main.EasyTimes1TextBox.Text = "100"
                Using d As New Dialogs(DialogResult.Yes)
                    Await Idle()
                    Main.EasyStartButton.PerformClick()
                    Await WaitFor(Function() Main.EasyTimes2TextBox.Text = "1")
                    Main.EasyStopButton.PerformClick()
                    Await Idle()
                End Using
                Assert.InRange(CInt(Main.EasyTimes2TextBox.Text), 1, 2)
                Main.MainTabControl.SelectedIndex = 0
            End Function)
    End Sub
End Class
