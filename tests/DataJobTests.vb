Imports System.Threading.Tasks
Imports EW2C_SupportSoftware

''' <summary>
''' The data jobs against the controller stand-in, each driven as its button drives it: the click
''' sets the command, the program's loop asks its question and talks to the unit.
''' </summary>
<Collection("Program")>
Public Class DataJobTests

    ''' <summary>
    ''' Writes columns 1 to 5 of the row and blanks every column past the given cells, so
    ''' SetPoint(row) with no cells clears the row, and SetPoint(2, "O", "", "20", "5") leaves the
    ''' position cell empty.
    ''' </summary>
    Private Shared Sub SetPoint(row As Integer, ParamArray cells() As String)
        For c = 1 To 5
            Main.DataGridViewPNT(c, row).Value = If(c <= cells.Length, cells(c - 1), "")
        Next
    End Sub

    ''' <summary>
    ''' Joins only columns 1 to 4 with "|", so a cleared row reads "|||" and an "A" point with two
    ''' values reads "A|5.00|100|".
    ''' </summary>
    Private Shared Function Point(row As Integer) As String
        Return String.Join("|", Enumerable.Range(1, 4).Select(Function(c) CStr(Main.DataGridViewPNT(c, row).Value)))
    End Function

    <Fact>
    Public Sub PointsSentAreReadBackAndARefusedPointIsNamed()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Using d As New Dialogs(DialogResult.Yes)
                    Main.I_PNT.PerformClick()
                    Await WaitFor(Function() d.Texts.Contains(SelectMessage.message_init_complete))
                End Using
                ' Three point types: an A point and a U point with positions, and an O point whose
                ' position cell stays empty.
                SetPoint(0, "A", "5.00", "100")
                SetPoint(1, "U", "7.50", "50", "3")
                SetPoint(2, "O", "", "20", "5")
                Await Press(AddressOf Main.W_PNT.PerformClick, SelectMessage.message_send_complete, DialogResult.Yes)
                Assert.Contains("> @0,WPNT,1,U,7.50,50,3", line.Log)

                ' Rows 0 and 1 are cleared and row 2 is overwritten, so the reads that follow can
                ' only come back right if the receive job restores them from the unit.
                SetPoint(0) : SetPoint(1) : SetPoint(2, "A", "1.00", "1")
                Await Press(AddressOf Main.PNT.PerformClick, SelectMessage.message_reseive_complete, DialogResult.Yes)
                Assert.Equal("A|5.00|100|", Point(0))
                Assert.Equal("U|7.50|50|3", Point(1))
                Assert.Equal("O||20|5", Point(2))
                Assert.Equal("|||", Point(3))

                SetPoint(3, "A", "1.00", "5000")
                Dim refused = Await Press(AddressOf Main.W_PNT.PerformClick, SelectMessage.message_send_data_error1 & 3 & SelectMessage.message_send_data_error2, DialogResult.Yes)
                Assert.Contains("NG", Main.NG_Box.Text)
            End Function)
    End Sub

    <Fact>
    Public Sub OnePointRowIsSentAndReadBackFromItsButtons()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Dim pnt = Main.DataGridViewPNT
                ' Only row 4 is filled, and the check for "WPNT,3" confirms that its send button
                ' wrote that row alone.
                SetPoint(4, "I", "2.50", "30")
                Await ClickCell(pnt, 6, 4, SelectMessage.message_send_complete)
                Assert.Contains("> @0,WPNT,4,I,2.50,30", line.Log)
                Assert.DoesNotContain("WPNT,3", line.Log)
                SetPoint(4)
                Await ClickCell(pnt, 7, 4, SelectMessage.message_reseive_complete)
                Assert.Equal("I|2.50|30|", Point(4))
            End Function)
    End Sub

    ''' <summary>Presses the grid's send (6) or receive (7) button of a row, answering Yes.</summary>
    Private Shared Async Function ClickCell(grid As DataGridView, column As Integer, row As Integer, until As String) As Task
        ' Waits for the idle loop first, because a press made while the loop ends a command with
        ' the same number is dropped. The cell's MouseDown handler is called by name, with a point
        ' 2 pixels inside the cell's display rectangle, so the coordinates fall in that cell.
        Await Idle()
        grid.CurrentCell = grid(column, row)
        Dim r = grid.GetCellDisplayRectangle(column, row, False)
        Using d As New Dialogs(DialogResult.Yes)
            Invoke(Main, grid.Name & "_MouseDown", grid, New MouseEventArgs(MouseButtons.Left, 1, r.X + 2, r.Y + 2, 0))
            Await WaitFor(Function() d.Texts.Contains(until))
        End Using
    End Function

    <Fact>
    Public Sub ParametersSentAreReadBackAndInitialisingLoadsTheModelsDefaults()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Dim prm = Main.DataGridViewPRM
                Main.SettingTabControl.SelectedIndex = 1
                ' Sent straight after the scan: every row holds a value to send.
                prm(1, 1).Value = 900 : prm(1, 13).Value = 900 : prm(1, 20).Value = 50
                Await Press(AddressOf Main.W_PRM.PerformClick, SelectMessage.message_send_complete, DialogResult.Yes)
                Assert.Contains("> @0,WPRM,35,50", line.Log)
                ' The cell is zeroed so that the receive that follows must restore 900 from the
                ' unit.
                prm(1, 1).Value = 0
                Await Press(AddressOf Main.PRM.PerformClick, SelectMessage.message_reseive_complete, DialogResult.Yes)
                Assert.Equal("900", CStr(prm(1, 1).Value))

                ' One row: its send button writes it, its receive button reads it.
                prm(1, 7).Value = 8
                Await ClickCell(prm, 6, 7, SelectMessage.message_send_complete)
                prm(1, 7).Value = 0
                Await ClickCell(prm, 7, 7, SelectMessage.message_reseive_complete)
                Assert.Equal("8", CStr(prm(1, 7).Value))

                Await Press(AddressOf Main.I_PRM.PerformClick, SelectMessage.message_init_complete, DialogResult.Yes)
                Assert.Contains("> @0,IPRM,10", line.Log)
                Assert.Equal("1000", CStr(prm(1, 1).Value))
                Assert.Equal("10", CStr(prm(1, 7).Value))

                ' The model menu initialises the unit for another model.
                Await Press(AddressOf Main.EW2G12H40ToolStripMenuItem.PerformClick, SelectMessage.message_init_complete, DialogResult.Yes)
                Assert.Contains("> @0,IPRM,26", line.Log)
                Assert.Equal("26:EW2G12H-40", Main.PRM0_Text.Text)
                Assert.Equal("4000", CStr(prm(1, 13).Value))
            End Function)
    End Sub

    <Fact>
    Public Sub ErrorHistoryIsReadAndCleared()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                ' A move before the origin return is refused with NG 32, which the unit records.
                SetPoint(9)
                Main.DataGridViewPNT.CurrentCell = Main.DataGridViewPNT(1, 9)
                Invoke(Main, "DataGridViewPNT_CellMouseUp", Main.DataGridViewPNT, New DataGridViewCellMouseEventArgs(1, 9, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)))
                Using d As New Dialogs(DialogResult.Yes)
                    Main.MOVP.PerformClick()
                    ' Waits for the reply in the log and then for the idle loop, so the R_ERR
                    ' press below is not dropped.
                    Await WaitFor(Function() line.Log.Contains("< NG,32"))
                    Await Idle()
                End Using
                Await Press(AddressOf Main.R_ERR.PerformClick, SelectMessage.message_reseive_complete, DialogResult.Yes)
                Dim shown = Main.Err_Rireki1.Text & Main.Err_Rireki2.Text & Main.Err_Rireki3.Text & Main.Err_Rireki4.Text
                Assert.Contains("32", shown)
                Await Press(AddressOf Main.I_ERR.PerformClick, SelectMessage.message_init_complete, DialogResult.Yes)
                ' After IERR the unit's history is empty, so the first two history fields are
                ' blank.
                Assert.Equal("", Main.Err_Rireki1.Text & Main.Err_Rireki2.Text)
                Await Press(AddressOf Main.R_ERR.PerformClick, SelectMessage.message_reseive_complete, DialogResult.Yes)
                Assert.DoesNotContain("32", Main.Err_Rireki1.Text & Main.Err_Rireki2.Text & Main.Err_Rireki3.Text & Main.Err_Rireki4.Text)
            End Function)
    End Sub

    <Fact>
    Public Sub VerificationReportsAMatchAndNamesTheFirstDifference()
        ' Uses a model 72 unit. Both grids are read from the unit first, so the first verification
        ' has nothing to differ and reports a match.
        RunConnected({"0:72"},
            Async Function(line)
                Await MainWindowConnected()
                Await Press(AddressOf Main.PNT.PerformClick, SelectMessage.message_reseive_complete, DialogResult.Yes)
                Await Press(AddressOf Main.PRM.PerformClick, SelectMessage.message_reseive_complete, DialogResult.Yes)
                Await Press(AddressOf Main.VERIFICATION.PerformClick, SelectMessage.message_verify_ok, DialogResult.Yes)

                ' Changing this cell makes the verification name parameter 8 with the
                ' parameter-difference text. The point row set afterwards is named 6 with the
                ' point-difference text.
                Main.DataGridViewPRM(1, 5).Value = 123
                Await Press(AddressOf Main.VERIFICATION.PerformClick, SelectMessage.message_send_data_error1 & 8 & SelectMessage.message_send_data_error4, DialogResult.Yes)
                SetPoint(6, "A", "1.00", "10")
                Await Press(AddressOf Main.VERIFICATION.PerformClick, SelectMessage.message_send_data_error1 & 6 & SelectMessage.message_send_data_error3, DialogResult.Yes)
            End Function)
    End Sub

    <Fact>
    Public Sub VersionShowsTheControllersVersionAndNoSendsNothing()
        RunConnected({"0:10"},
            Async Function(line)
                Await MainWindowConnected()
                Dim box = Await Press(AddressOf Main.Ver.PerformClick, SelectMessage.message_reseive_complete & vbNewLine & vbNewLine & SelectMessage.message_support_ver & Application.ProductVersion & vbNewLine & SelectMessage.message_cont_ver & "SIM 1.00" & vbNewLine & vbNewLine & SelectMessage.message_copyright, DialogResult.Yes)

                Dim before = line.Log
                ' Answering No to the send question should send nothing. The wait for the idle
                ' loop makes sure the log is checked only after the loop has finished the command.
                Using d As New Dialogs(DialogResult.No)
                    Main.W_PRM.PerformClick()
                    Await WaitFor(Function() d.Texts.Contains(SelectMessage.message_qwprm))
                    Await Idle()
                End Using
                Assert.DoesNotContain("WPRM", line.Log)
            End Function)
    End Sub
End Class
