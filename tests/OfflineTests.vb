' Tests the Not connected mode through the main window and its companion forms. The tests cover
' controller selection checks, reloading the model ranges, the tact time calculators, the cell
' checks in the point and parameter grids, the tabs refused without a port, the version box and
' the way back to the port window. Most tests start with StartOffline, set controls or call
' private handlers by reflection, and read the last box text from a Dialogs created around the
' click. All tests share the program's one set of windows with the other test classes.
Imports EW2C_SupportSoftware

''' <summary>The jobs of the 'Not connected' mode, run through the main window's own controls.</summary>
<Collection("Program")>
Public Class OfflineTests

    <Fact>
    Public Sub ControllerSelectionNamesTheWrongEntry()
        Forms.ComSetForm.Show()
        Forms.ComSetForm.COM_BOX.Text = "Not connected"
        Forms.ComSetForm.COM_SET.PerformClick()
        Dim pick = Forms.SelectForm_SelectController
        ' Sets the model and address, clicks OK and returns the last box text, which is Nothing
        ' when no box opened.
        Dim shown = Function(model As String, address As String)
                        pick.SelectForm.Text = model
                        pick.SelectController.Text = address
                        Using d As New Dialogs()
                            pick.COM_SET.PerformClick()
                            Return d.Last
                        End Using
                    End Function

        Assert.Equal(SelectMessage.message_actuator_no_error, shown("50:EW2X", "0"))
        Assert.Equal(SelectMessage.message_rs485_address_no_error, shown("72:EW2H8", "10"))
        ' A non-numeric address and a model entry without a number before the colon both give the
        ' problem error.
        Assert.Equal(SelectMessage.message_problem_error, shown("72:EW2H8", "G"))
        Assert.Equal(SelectMessage.message_problem_error, shown("EW2H8", "0"))
        ' A valid pair opens no box and goes on to the main window.
        Assert.Null(shown("73:EW2H18", "1"))
        Assert.True(Main.Visible)
    End Sub

    <Fact>
    Public Sub TheModelBoxReloadsTheRangesAndTypingIsBlocked()
        StartOffline("72:EW2H8")
        ' Changing the model text reloads the parameter ranges and defaults; INIT_PRM_Menu takes
        ' 16, the number before the colon.
        Main.PRM0_Text.Text = "16:EW2G10H-30"
        Assert.Equal("10 - 20", Main.DataGridViewPRM(2, 7).Value)
        Assert.Equal(3000, Main.DataGridViewPRM(4, 13).Value)
        Assert.Equal(16, GetField(Main, "INIT_PRM_Menu"))

        For Each box In {Main.PRM0_Text.ComboBox, Main.Act_No.ComboBox}
            Dim key As New KeyPressEventArgs("7"c)
            ' Each box's own KeyPress handler must mark the digit handled, so typing cannot change
            ' the entry.
            Invoke(Main, If(box Is Main.Act_No.ComboBox, "Act_No_KeyPress", "PRM0_Text_KeyPress"), box, key)
            Assert.True(key.Handled)
        Next
    End Sub

    <Fact>
    Public Sub TactTimeGrowsWithTheDistanceAndEmptyInputShowsTheError()
        StartOffline("10:EW2G10S-10")
        Main.CalTeachTabControl.SelectedIndex = 0
        Main.SetA_SpeedTextBox.Text = "100"
        Main.SetA_KyoriTextBox.Text = "10"
        Main.SetA_CalculationButton.PerformClick()
        Dim shortMove = CDbl(Main.TotalTimeTextBox.Text)
        Main.SetA_KyoriTextBox.Text = "50"
        Main.SetA_CalculationButton.PerformClick()
        Assert.True(CDbl(Main.TotalTimeTextBox.Text) > shortMove)

        Using d As New Dialogs()
            Main.DetailsDisplayButton.PerformClick()
            ' The details box reports the last calculation, the 50 distance at speed 100.
            Assert.Contains(SelectMessage.cal_total_time_aiu & "666.667 (ms)", d.Last)
        End Using

        Main.SetU_KyoriTextBox.Text = "20" : Main.SetU_SpeedTextBox.Text = "100"
        Main.SetU_HajiTextBox.Text = "5" : Main.SetU_HajiSpeedTextBox.Text = ""
        ' An empty speed field stops the calculation with the input error.
        Using d As New Dialogs()
            Main.SetU_CalculationButton.PerformClick()
            Assert.Equal(SelectMessage.message_input_data_error, d.Last)
        End Using
        Main.SetU_HajiSpeedTextBox.Text = "200"
        Main.SetU_CalculationButton.PerformClick()
        ' With every field filled, this set of inputs still yields ERROR as the total rather than
        ' a time.
        Assert.Equal("ERROR", Main.TotalTimeTextBox.Text)
    End Sub

    ''' <summary>Edits a cell as a user does: make it current, set its value, move away.</summary>
    Private Shared Sub Edit(grid As DataGridView, column As Integer, row As Integer, value As Object)
        ' BeginEdit(True) selects the cell's text, so the edit replaces it rather than adding to
        ' it.
        grid.CurrentCell = grid(column, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = CStr(value)
        ' Moving to another cell commits the edit and runs the grid's validation; row 1 is used
        ' when the edited row is 0, so the target is always a different cell.
        grid.CurrentCell = grid(0, If(row = 0, 1, 0))
    End Sub

    <Fact>
    Public Sub PointCellsAreFormattedAndOutOfRangeValuesReplaced()
        StartOffline("10:EW2G10S-10")
        Dim pnt = Main.DataGridViewPNT
        Main.SettingTabControl.SelectedIndex = 0
        Edit(pnt, 1, 5, "U")
        Edit(pnt, 2, 5, "3.14159")
        Edit(pnt, 3, 5, "1500")
        Edit(pnt, 4, 5, "12")
        ' Out-of-range values are replaced rather than refused, so 1500 becomes 10 and 12 becomes
        ' 5, while 3.14159 is cut to two decimals.
        Assert.Equal({"3.14", "10", "5"}, {pnt(2, 5).Value, pnt(3, 5).Value, pnt(4, 5).Value})
        Using d As New Dialogs()
            Edit(pnt, 2, 5, "abc")
            Assert.Equal(SelectMessage.message_numeric_value_error, d.Last)
        End Using
        ' A non-numeric entry shows the numeric error and leaves the cell empty.
        Assert.Equal("", pnt(2, 5).Value)
    End Sub

    <Fact>
    Public Sub ASpeedOverTheLimitIsClearedWhenClicked()
        StartOffline("10:EW2G10S-10")
        Dim pnt = Main.DataGridViewPNT
        pnt(1, 6).Value = "A"
        pnt(3, 6).Value = "1200"
        pnt.CurrentCell = pnt(3, 6)
        Using d As New Dialogs()
            ' The cell holds 1200 before the click, and the mouse-up handler checks it, clears it
            ' and shows the over-limit box.
            Invoke(Main, "DataGridViewPNT_CellMouseUp", pnt, New DataGridViewCellMouseEventArgs(3, 6, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)))
            Assert.Equal(SelectMessage.message_data_over_error, d.Last)
        End Using
        Assert.Equal("", pnt(3, 6).Value)
        ' The selected point number is shown with two digits, so row 6 becomes 06.
        Assert.Equal("06", Main.SelectNoLabel.Text)
    End Sub

    <Fact>
    Public Sub ParameterCellsTakeIntegersAndAHexAddressOrRevert()
        StartOffline("10:EW2G10S-10")
        ' New first gives every parameter row its default in column 1, which the checks that
        ' revert cells compare with.
        Using d As New Dialogs(DialogResult.No)
            Main.New_Data.PerformClick()
        End Using
        Dim prm = Main.DataGridViewPRM
        Main.SettingTabControl.SelectedIndex = 1
        Edit(prm, 1, 3, "12.7")
        ' The decimal part is dropped, not rounded, so 12.7 becomes 12 rather than 13.
        Assert.Equal(12, prm(1, 3).Value)
        Edit(prm, 1, 22, "C")
        Assert.Equal("C", prm(1, 22).Value)
        Edit(prm, 1, 22, "G")
        ' Row 22 takes one hex digit, so C stays but G reverts to column 4's default.
        Assert.Equal(prm(4, 22).Value, prm(1, 22).Value)
        Using d As New Dialogs()
            Edit(prm, 1, 3, "x")
            Assert.Equal(SelectMessage.message_interger_error, d.Last)
        End Using
        ' A non-integer shows the integer error and puts back the default.
        Assert.Equal(prm(4, 3).Value, prm(1, 3).Value)
    End Sub

    <Fact>
    Public Sub WithNoPortTheMonitorTabStaysClosedAndTheSettingTabsSwitch()
        StartOffline()
        Main.MainTabControl.SelectedIndex = 2
        ' Without a port, the monitor tab is refused and the selection returns to tab 0; tab 1 is
        ' also refused while numeric input is off.
        Assert.Equal(0, Main.MainTabControl.SelectedIndex)
        Main.Suuti_Input.Checked = False
        Main.MainTabControl.SelectedIndex = 1
        Assert.Equal(0, Main.MainTabControl.SelectedIndex)
        Main.Suuti_Input.Checked = True
        Main.SettingTabControl.SelectedIndex = 3
        ' Setting tabs switch freely, and tab 0 is selected again for later tests.
        Assert.Equal(3, Main.SettingTabControl.SelectedIndex)
        Main.SettingTabControl.SelectedIndex = 0
    End Sub

    <Fact>
    Public Sub VersionWithNoPortShowsTheSoftwareVersion()
        StartOffline()
        Using d As New Dialogs()
            Main.Ver.PerformClick()
            ' Without a port, the version box can only show the support software's version, which
            ' starts with the program's product version.
            Assert.StartsWith(SelectMessage.message_support_ver & Application.ProductVersion, d.Last)
        End Using
    End Sub

    <Fact>
    Public Sub ComSettingWithNoPortShowsThePortWindowToStartAgain()
        StartOffline()
        ' Yes and OK answer the two boxes on the way back to the port window, which keeps Not
        ' connected as its choice.
        Using d As New Dialogs(DialogResult.Yes, DialogResult.OK)
            Main.COM_SETTEI.PerformClick()
        End Using
        Assert.True(Forms.ComSetForm.Visible)
        Assert.False(Main.Visible)
        Assert.Equal("Not connected", Forms.ComSetForm.COM_BOX.Text)

        ' Starting again from the port window with a new model and address brings the main window
        ' back with that model.
        StartOffline("74:EW2H28", "5")
        Assert.True(Main.Visible)
        Assert.Equal("74:EW2H28", Main.PRM0_Text.Text)
    End Sub
End Class
