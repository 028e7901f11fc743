' Drives the connected main window's motion, demo, teaching, size detection, free command, monitor
' and address jobs. RunConnected gets a list of unit entries and an async body; the body receives
' a line object whose Log text it searches for the frames sent and received, and which it can
' freeze. Each step either goes through Press, given the expected message and the answers, or
' opens a Dialogs itself, awaits Idle and clicks. Waits are on a log line or a control state
' through WaitFor, not on fixed delays, so slow moves and replies are tolerated.
Imports System.Drawing
Imports System.Threading.Tasks
Imports EW2C_SupportSoftware

''' <summary>The motion and live jobs against the controller stand-in, driven as their controls drive them.</summary>
<Collection("Program")>
Public Class MotionTests

    ''' <summary>
    ''' Clicking ORG with one Yes answer; the first test below then reads 0.00 as the position.
    ''' </summary>
    Private Shared Async Function Home() As Task
        Await Press(AddressOf Main.ORG.PerformClick, SelectMessage.message_complete, DialogResult.Yes)
    End Function

    ''' <summary>
    ''' Setting CurrentCell alone does not run the grid's mouse-up handler, which the selection
    ''' relies on; that handler is called by reflection with a left click on column 1 of the row.
    ''' </summary>
    Private Shared Sub SelectPoint(row As Integer)
        Dim pnt = Main.DataGridViewPNT
        pnt.CurrentCell = pnt(1, row)
        Invoke(Main, "DataGridViewPNT_CellMouseUp", pnt, New DataGridViewCellMouseEventArgs(1, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)))
    End Sub

    <Fact>
    Public Sub OriginStartAndStopMoveTheUnitAndAnUnsetPointShowsTheNgText()
        RunConnected({"0:11"},
            Async Function(line)
                Await MainWindowConnected()
                Await Home()
                Assert.Equal("0.00", Main.NOW_POS.Text)

                Dim pnt = Main.DataGridViewPNT
                ' Point 2 lies at 4.00 with speed 100, and point 3 lies at 29.00 with speed 1, so
                ' the move to point 3 is slow enough to be stopped halfway.
                pnt(1, 2).Value = "A" : pnt(2, 2).Value = "4.00" : pnt(3, 2).Value = "100"
                pnt(1, 3).Value = "A" : pnt(2, 3).Value = "29.00" : pnt(3, 3).Value = "1"
                ' W_PNT writes the edited points to the unit before any move can use them.
                Await Press(AddressOf Main.W_PNT.PerformClick, SelectMessage.message_send_complete, DialogResult.Yes)
                SelectPoint(2)
                Await Press(AddressOf Main.MOVP.PerformClick, SelectMessage.message_complete, DialogResult.Yes)
                Assert.Equal("4.00", Main.NOW_POS.Text)

                ' A slow move to point 3, stopped on the way.
                SelectPoint(3)
                Using d As New Dialogs(DialogResult.Yes)
                    Await Idle()
                    ' Only log text after this mark is searched, so a reply left by the earlier
                    ' move to point 2 cannot satisfy the next wait.
                    Dim mark = line.Log.Length
                    Main.MOVP.PerformClick()
                    Await WaitFor(Function() line.Log.Substring(mark).Contains("< OK,0,0,1,1"))
                    Main.STOP_C.PerformClick()
                    Await WaitFor(Function() line.Log.Contains("< STOP,61"))
                    Await Idle()
                End Using
                Dim stoppedAt = CDbl(Main.NOW_POS.Text)
                ' A stop that took effect leaves the position strictly between the start at 4.00
                ' and the target at 29.00; this gives the range 4.01 to 28.99.
                Assert.InRange(stoppedAt, 4.01, 28.99)

                ' Row 9 was never filled, so the move fails and the NG box must show error 52's
                ' text from ErrorListVerification.
                SelectPoint(9)
                Using d As New Dialogs(DialogResult.Yes)
                    Await Idle()
                    Main.MOVP.PerformClick()
                    Await WaitFor(Function() Main.NG_Box.Text.Contains("52"))
                End Using
                Assert.Contains(ErrorMessage.ErrorListVerification(52), Main.NG_Box.Text)
            End Function)
    End Sub

    <Fact>
    Public Sub AUnitThatDoesNotAnswerShowsNoReply()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Await Idle()
                ' While frozen, the line gives no replies; the Finally unfreezes it even when an
                ' assert fails, so later steps and tests still get answers.
                line.Freeze(True)
                Try
                    Dim shown = Await Press(AddressOf Main.R_ERR.PerformClick, SelectMessage.message_error_occurred, DialogResult.Yes)
                    ' The Dialogs that Press returns keeps every box's text, so the no-reply
                    ' message is found even though a final box follows it.
                    Assert.Contains(SelectMessage.message_reseive_no_error, shown.Texts)
                Finally
                    line.Freeze(False)
                End Try
                ' Once answers flow again, the same button completes normally.
                Await Press(AddressOf Main.R_ERR.PerformClick, SelectMessage.message_reseive_complete, DialogResult.Yes)
            End Function)
    End Sub

    <Fact>
    Public Sub DemoStartsAndStops()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Await Home()
                Using d As New Dialogs(DialogResult.Yes)
                    Await Idle()
                    Invoke(Main, "DEMOSTART_Click", Main.DEMOSTART, EventArgs.Empty) ' the designer hides both demo buttons
                    Await WaitFor(Function() line.Log.Contains("> @0,DEMO"))
                    ' The busy lamp turns red while the demo runs, and the wait below needs it to
                    ' leave red after the stop command.
                    Await WaitFor(Function() Main.O_BUSY.BackColor = Color.Red)
                    Await Idle()
                    Invoke(Main, "DEMOSTOP_Click", Main.DEMOSTOP, EventArgs.Empty)
                    Await WaitFor(Function() line.Log.Contains("> @0,DS"))
                    Await WaitFor(Function() Main.O_BUSY.BackColor <> Color.Red)
                End Using
            End Function)
    End Sub

    <Fact>
    Public Sub SizeDetectionFindsTheWorkpieceSendsItAndSwitchesDetection()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                ' Tab 2 of the setting tabs holds size detection; speed 20, the field value 3 and
                ' direction index 1 appear in the logged command as O,20,3.
                Main.SettingTabControl.SelectedIndex = 2
                Main.SIZE_Sokudo.Text = "20" : Main.SIZE_Hajiryoku.Text = "3"
                Main.SIZE_Houkou.SelectedIndex = 1
                ' Two Yes answers are passed for this click.
                Await Press(AddressOf Main.SIZE_Saidai.PerformClick, SelectMessage.message_size_detection_ok, DialogResult.Yes, DialogResult.Yes)
                Assert.Contains("> @0,GMAX,O,20,3", line.Log)
                Assert.Equal("5.00", Main.SIZE_Saidai_Iti.Text)
                ' The position found, 5.00, is stored as 500 in parameter row 17, that is,
                ' hundredths of the displayed unit.
                Assert.Equal(500, CInt(Main.DataGridViewPRM(1, 17).Value))

                ' From the origin there is nothing on the closing side.
                Main.SIZE_Houkou.SelectedIndex = 0
                ' Direction index 0 makes the same search on the other side, where nothing is
                ' found.
                Await Press(AddressOf Main.SIZE_Saisyou.PerformClick, SelectMessage.message_size_detection_none, DialogResult.Yes, DialogResult.Yes)

                Main.SIZE_Saisyou_Iti.Text = "1.25"
                Await Press(AddressOf Main.Size_Set.PerformClick, SelectMessage.message_size_send, DialogResult.Yes)
                ' Size_Set sends both sizes in hundredths: 5.00 as 500 to parameter 31 and 1.25 as
                ' 125 to parameter 32.
                Assert.Contains("> @0,WPRM,31,500", line.Log)
                Assert.Contains("> @0,WPRM,32,125", line.Log)

                ' Yuukou sends 1 to parameter 33 and mirrors it in grid row 19; Mukou then sends
                ' 0.
                Await Press(AddressOf Main.SIZE_Yuukou.PerformClick, SelectMessage.message_send_complete, DialogResult.Yes)
                Assert.Contains("> @0,WPRM,33,1", line.Log)
                Assert.Equal(1, CInt(Main.DataGridViewPRM(1, 19).Value))
                Await Press(AddressOf Main.SIZE_Mukou.PerformClick, SelectMessage.message_send_complete, DialogResult.Yes)
                Assert.Contains("> @0,WPRM,33,0", line.Log)
            End Function)
    End Sub

    <Fact>
    Public Sub NumericTeachingWritesThePointOrTheVirtualOrigin()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Main.CalTeachTabControl.SelectedTab = Main.TeachingTabPage
                ' With Mokuhyou chosen, Teach_Set writes the typed position into the selected
                ' point's column 2 without contacting the unit.
                Main.Mokuhyou.PerformClick()
                SelectPoint(5)
                Main.Teach_Pos.Text = "3.25"
                Main.Teach_Set.PerformClick()
                Assert.Equal("3.25", Main.DataGridViewPNT(2, 5).Value)

                Main.Kasou.PerformClick()
                Main.Teach_Pos.Text = "1.5"
                ' With Kasou chosen, the value goes to the unit instead: 1.5 becomes 150 on
                ' parameter 35.
                Await Press(AddressOf Main.Teach_Set.PerformClick, SelectMessage.message_complete)
                Assert.Contains("> @0,WPRM,35,150", line.Log)
            End Function)
    End Sub

    <Fact>
    Public Sub DirectTeachShowsTheLivePositionAndSetStoresIt()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Main.CalTeachTabControl.SelectedTab = Main.TeachingTabPage
                Main.Mokuhyou.PerformClick()
                SelectPoint(7)
                Using d As New Dialogs(DialogResult.Yes)
                    Await Idle()
                    Main.Direct_Input.PerformClick()
                    Await WaitFor(Function() line.Log.Contains("> @0,?TPOS"))
                    ' Once ?TPOS has been sent, Teach_Pos shows the unit's position, here the
                    ' origin at 0.00.
                    Await WaitFor(Function() Main.Teach_Pos.Text = "0.00")
                    Main.Teach_Set.PerformClick()
                    Await WaitFor(Function() d.Texts.Contains(SelectMessage.message_complete))
                End Using
                Assert.Equal("0.00", Main.DataGridViewPNT(2, 7).Value)
                ' After the set, the numeric input option is checked again.
                Assert.True(Main.Suuti_Input.Checked)
            End Function)
    End Sub

    <Fact>
    Public Sub TeachingPlaybackJogsWhileTheButtonIsPressed()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Main.CalTeachTabControl.SelectedTab = Main.TeachingTabPage
                Main.Mokuhyou.PerformClick()
                ' Both Yes answers are for the boxes Teach_Input raises before the jog button Kai
                ' becomes enabled.
                Using d As New Dialogs(DialogResult.Yes, DialogResult.Yes)
                    Await Idle()
                    Main.Teach_Input.PerformClick()
                    Await WaitFor(Function() Main.Kai.Enabled)
                End Using
                Await Idle()
                ' PerformClick does not raise MouseDown or MouseUp, so the press-and-release
                ' handlers are called directly; the jog runs only between them.
                Invoke(Main, "Kai_MouseDown", Main.Kai, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                Await WaitFor(Function() line.Log.Contains("> @0,X+"))
                Invoke(Main, "Kai_MouseUp", Main.Kai, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                Await Idle()
                ' One short press moves the position from 0.00 to 0.10, and the matching Hei press
                ' brings it back to 0.00.
                Assert.Equal("0.10", Main.Teach_Pos.Text)
                Assert.Contains("STOP" & vbCrLf & "61:", Main.NG_Box.Text) ' released: the stop's reply is shown
                Invoke(Main, "Hei_MouseDown", Main.Hei, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                Await WaitFor(Function() line.Log.Contains("> @0,X-"))
                Invoke(Main, "Hei_MouseUp", Main.Hei, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                Await Idle()
                Assert.Equal("0.00", Main.Teach_Pos.Text)
                SelectPoint(8)
                ' No answers are queued, so the teaching-end box gets Dialogs' default.
                Using d As New Dialogs()
                    Main.Teach_Set.PerformClick()
                    Assert.Equal(SelectMessage.message_teaching_end, d.Last)
                End Using
                Assert.Equal("0.00", Main.DataGridViewPNT(2, 8).Value)
            End Function)
    End Sub

    <Fact>
    Public Sub TheFreeCommandTabSendsATypedFrameAndShowsTheReply()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Main.MainTabControl.SelectedIndex = 1
                Assert.Equal(1, Main.MainTabControl.SelectedIndex)
                ' Each character goes through the box's KeyPress handler, and the closing carriage
                ' return ends the typed frame.
                For Each c In "@0,?VER" & vbCr
                    Invoke(Main, "CommunucationText_KeyPress", Main.CommunucationText, New KeyPressEventArgs(c))
                Next
                Await WaitFor(Function() Main.CommunucationText.Text.Contains("OK,SIM 1.00"))
                ' The first tab is selected again because the next test otherwise starts on the
                ' tab this one left shown.
                Main.MainTabControl.SelectedIndex = 0
            End Function)
    End Sub

    <Fact>
    Public Sub TheMonitorTabShowsEachUnitsPositionAndLamps()
        ' Two unit entries at addresses 0 and 3 give the monitor tab two positions to fill.
        RunConnected({"0:10", "3:72"},
            Async Function(line)
                Await MainWindowConnected()
                Main.MainTabControl.SelectedIndex = 2
                Assert.Equal(2, Main.MainTabControl.SelectedIndex)
                ' Both position boxes must be filled before the lamp and the group box are
                ' checked.
                Await WaitFor(Function() Main.PosTextBox0.Text <> "" AndAlso Main.PosTextBox3.Text <> "")
                Assert.Contains("> @3,?PDIO", line.Log)
                Assert.Equal(Color.Red, Main.ReadyLabel3.BackColor)
                Assert.False(Main.AdressGroupBox1.Visible)
                Main.MainTabControl.SelectedIndex = 0
            End Function)
    End Sub

    <Fact>
    Public Sub TheAddressButtonScansAgainAndComSettingConnectsAgain()
        RunConnected({"0:10", "3:72"},
            Async Function(line)
                Await MainWindowConnected()
                ' Address 3 is picked first, so the check at 436 shows the scan resetting the
                ' choice to 0.
                Main.Act_No.Text = "3"
                Await Idle()
                Main.Cont_Check.PerformClick()
                Await WaitFor(Function() Forms.DG_Chain_Check.Visible)
                Await MainWindowConnected()
                ' The scan rebuilds the address list from the units found, which here are 0 and 3.
                Assert.Equal({"0", "3"}, Main.Act_No.Items.Cast(Of String)())
                Assert.Equal("0", Main.Act_No.Text)

                Using d As New Dialogs(DialogResult.Yes, DialogResult.OK)
                    Main.COM_SETTEI.PerformClick()
                    ' The wait lasts until LoopRunning reports false, so the port checks below do
                    ' not race a live exchange.
                    Await WaitFor(Function() Not LoopRunning())
                End Using
                Assert.True(Forms.ComSetForm.Visible)
                Assert.False(Forms.ComSetForm.SerialPort1.IsOpen)
                Assert.False(Main.Visible)
                Assert.Contains("COM3", Forms.ComSetForm.COM_BOX.Items.Cast(Of String)())
                Forms.ComSetForm.COM_BOX.SelectedItem = "COM3"
                Forms.ComSetForm.COM_SET.PerformClick()
                Await MainWindowConnected()
                ' Picking COM3 reconnects, and unit 0 shows the model entry 10:EW2G10S-10.
                Assert.Equal("10:EW2G10S-10", Main.PRM0_Text.Text)
            End Function)
    End Sub
End Class
