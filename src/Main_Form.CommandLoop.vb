' Runs the form's whole exchange with the controller as one polling loop: each pass reads the
' command number in Button_Command, runs the matching case of a large Select, and then picks the
' command for the next pass. Most cases follow the same pattern: tuusin_kakunin may abort,
' command_sousin sends text, jusin_kaisuu_hyouji handles the reply, and the result goes to
' tuusin_Data_jusin or tuusin_NG_Data_sousin. The shared flags tuusin_error, no_reply_error and
' outou tell each case how the last exchange went. Motion commands then poll ?MOVE with ?POS or
' ?TPOS, paced by ActPosMoveTimer, until IsMoving is cleared. The point and parameter grids supply
' the rows for reads, writes and verification, and some replies write back into them.
' Stop_Command, IsMoving, Teach_End and the jog counters are shared with handlers that run during
' the many DoEvents calls.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    '===============命令を統率するためのループ===============
    Private Sub M_LOOP_1()
        ' Holds the local time as text for the clock display in commands 56, 57 and 60. The Date
        ' is turned into text by the current culture, so which characters the later cut removes
        ' depends on that culture's time format.
        Dim clock_text As String '現在時刻を代入するための変数
        ' Holds the command number read at the start of the pass, whatever the trailing note says.
        ' The code uses it only for the comparison at the end of the loop that decides whether the
        ' pass falls back to the idle command 56.
        Dim pass_command As Int32  '送信する機種を判別するため、番号代入用変数
        ' Row and address counter shared by many loops in different cases, including the Act_No
        ' rebuild. Each For resets it, so no case relies on its value from an earlier case.
        Dim i As Int32
        ' Second loop counter, used for grid columns in the clearing loops and for rows in the
        ' verify command.
        Dim j As Int32

        ' 0 lets a case continue and 1 makes it leave through Exit Select. Cases 27 and 29 also
        ' test it for 0 after a second check with command 0, and there a non-zero result skips
        ' only the homing step.
        Dim err_chk As Int32 '' 送受信の有無を確認する為
        ' Command text assembled from grid cells before it is sent. Examples are "?PRM," plus the
        ' parameter number from column 0, or "WPRM,<number>,<value>" for a write.
        Dim send_data As String
        ' Number of the parameter set. Commands 9 and 10 take it from row 0 of the parameter grid;
        ' commands 20 and 21 copy it from INIT_PRM_Menu so IPRM, the grid rebuild and the final
        ' assignment all use one value.
        Dim prm_no As Int32

        ' Receives the Yes or No answer from the homing question in command 41.
        Dim hanbetsu As Int32

        ' Copy of column 1 of parameter row 22, taken once before the write loop of commands 17
        ' and 18. It serves as the address for the row 23 write in command 17 and as the new
        ' Act_No text after the rebuild.
        Dim operation_mode As String
        ' Copy of column 1 of parameter row 23, taken at the same moment. It is compared with
        ' PRM_SwitchOrPrm as the text "0" or "1" both in the row 23 write and in the Act_No
        ' rebuild.
        Dim prm_switch_or_address As String

        ' Per-row point write command. It starts as "WPNT,", becomes "DPNT,<row>" for a row with
        ' an empty column 1, or gets the mode and the values that fit the kind in column 1
        ' appended.
        Dim my_point_command As String
        ' These five hold the formatted text of point columns 0 to 4 for the row being written.
        ' Which of them go into the command depends on the kind letter held in pnt_stroke1.
        Dim pnt_operation_mode As String
        Dim pnt_stroke1 As String
        Dim pnt_speed As String
        Dim pnt_acc_dec As String
        Dim pnt_k_i As String

        Dim my_cell_add As System.Drawing.Point
        ' Scratch list of address strings used to rebuild Act_No in ascending order after a
        ' parameter write. Only the first prm_count entries are meaningful.
        Dim prm_address() As String
        ' Count of filled entries in prm_address. Command 12 also sets it to 0 at its start.
        Dim prm_count As Int32

        ' Any runtime error in any case jumps to ERROR_SYORI, and from there the Sub ends. An
        ' error therefore stops the whole command loop, not just the current command. CInt, CSng
        ' or CDbl on non-numeric text box contents is enough to get there.
        On Error GoTo ERROR_SYORI
        ' Each pass runs at most one case of the Select below. A long case, such as a jog, the
        ' teaching loop or the repeat test, holds the whole loop until it returns, so other
        ' commands wait until then.
        Do
            ' Both are reset every pass so an error left by the previous command cannot abort this
            ' one.
            err_chk = 0
            tuusin_error = False
            ' Lets pending UI events run, and possibly change Button_Command, before it is read.
            Application.DoEvents()
            ' Snapshot of the command before the Select runs. The end of the loop compares it with
            ' Button_Command to tell whether this pass or an event handler queued another command.
            pass_command = Button_Command
            ' Inside a case, calls such as tuusin_kakunin(Button_Command) read the field again. A
            ' UI handler that changes Button_Command during one of the DoEvents calls therefore
            ' changes the number those calls receive, even though the case already chosen keeps
            ' running.
            Select Case Button_Command
                ' Homing. It switches to the point tab, checks the link, sends ORG and, when the
                ' exchange succeeds, hands over to the motion poll in Case 2 rather than polling
                ' here.
                Case 0
                    SettingTabControl.SelectedTab = PointTabPage
                    Call GRID_ALL_VISIBLE(0, 1)
                    Application.DoEvents()
                    ' A result of 1 aborts the command before anything is sent.
                    err_chk = tuusin_kakunin(Button_Command)
                    ' tuusin_kakunin gets the command number. Its result 1 ends the case before
                    ' anything is sent, and the end-of-pass handling still runs.
                    If err_chk = 1 Then
                        Exit Select
                    End If
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    Call command_sousin("ORG")
                    ' Reset before each awaited reply. Failures are reported through
                    ' tuusin_NG_Data_sousin only if this flag is still False afterwards.
                    no_reply_error = False
                    Call jusin_kaisuu_hyouji(1, 15, "", True)
                    ' A True flag after the receive call marks a failed exchange. Bar_End runs
                    ' first so the progress timer is stopped before any message box opens.
                    If tuusin_error Then
                        Call Bar_End()
                        If no_reply_error = False Then
                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                        End If
                    Else
                        ' Queues the motion poll (Case 2) for the next pass. Because pass_command
                        ' still holds 0, the idle reset at the end of the loop does not overwrite it.
                        Button_Command = 2
                    End If
                ' Move to point. It sends MOVP with the row index of the current cell in the point
                ' grid, then queues the same motion poll as homing.
                Case 1
                    SettingTabControl.SelectedTab = PointTabPage
                    Call GRID_ALL_VISIBLE(0, 1)
                    Application.DoEvents()
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    End If
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    ' Taken from the current cell at the moment of sending, so the row selected
                    ' last in the grid is the one moved to, whatever row was shown before.
                    Pnt_Grid = DataGridViewPNT.CurrentCellAddress.Y
                    ' Two-digit point label: row 7 shows as "07" and is sent as "MOVP,7".
                    SelectNoLabel.Text = String.Format("{0:D2}", CInt(Pnt_Grid))
                    Call command_sousin("MOVP," & Pnt_Grid)
                    no_reply_error = False
                    Call jusin_kaisuu_hyouji(1, 15, "", True)
                    If tuusin_error Then
                        Call Bar_End()
                        If no_reply_error = False Then
                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                        End If
                    Else
                        ' Same hand-off to the motion poll as after homing.
                        Button_Command = 2
                    End If

                ' Motion poll queued by commands 0 and 1. It repeats ?MOVE and ?POS at timer-paced
                ' intervals until IsMoving is cleared, then reports completion once under command
                ' number 2.
                Case 2

                    ' Set before the loop so it runs at least once; the loop has no other exit
                    ' except the Exit Do on error.
                    IsMoving = True
                    ' IsMoving is cleared here only on error. Otherwise it must be cleared outside
                    ' this method while the replies are handled, or this loop never ends.
                    Do While IsMoving = True
                        ' Re-armed at the start of each iteration, so every poll first waits for
                        ' one period of ActPosMoveTimer to end.
                        ActPosMoveTimer.Enabled = True
                        ' Busy-waits with DoEvents until ActPosMoveTimer.Enabled is cleared
                        ' elsewhere. This paces each status poll and keeps the UI responsive.
                        Do While ActPosMoveTimer.Enabled = True
                            Application.DoEvents()
                        Loop '応答間隔タイマーの終了を待つ
                        ' ?MOVE is sent first so the motion state is known before the position is
                        ' read. no_reply_error is reset only once here, so it covers both the
                        ' ?MOVE and the ?POS exchange of this iteration.
                        Call command_sousin("?MOVE")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 32, True)
                        Call command_sousin("?POS")
                        Call jusin_kaisuu_hyouji(1, 15, 30, True)
                        ' The error is checked only after both the ?MOVE and ?POS replies. One
                        ' more ?POS is sent so the position display is refreshed before the
                        ' failure is reported.
                        If tuusin_error = True Then
                            IsMoving = False
                            Call Bar_End()
                            Call command_sousin("?POS")
                            Call jusin_kaisuu_hyouji(1, 15, 30, True)
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            Exit Do
                        End If
                        Application.DoEvents()
                        ' With no error, position is read twice per iteration, once before the
                        ' error test and once here, so the display follows the axis closely while
                        ' it moves.
                        Call command_sousin("?POS")
                        Call jusin_kaisuu_hyouji(1, 15, 30, True)
                        ' The completion report is sent once, on the pass where the move finished.
                        If IsMoving = False Then
                            ' Button_Command still holds 2 here, which tuusin_Data_jusin maps to
                            ' message_complete along with codes 0 and 1.
                            Call tuusin_Data_jusin(Button_Command)
                        End If
                    Loop '移動時間or停止時間が前回と同じならループ

                ' Version query. It has no link check and no error test of its own. The fourth
                ' argument is False, and tuusin_Data_jusin shows the version box, with
                ' Ver_Controller deciding whether the receive line heads it.
                Case 3
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    Call command_sousin("?VER")
                    Call jusin_kaisuu_hyouji(1, 15, 0, False)
                    Call tuusin_Data_jusin(Button_Command)
                ' MOMCH command. There is no tuusin_error test here; tuusin_Data_jusin checks the
                ' flag itself and shows the error message in place of the completion message when
                ' it is set.
                Case 55
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    Else
                        Call Bar_Start()
                        Application.DoEvents()
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("MOMCH")
                        ' MOMCH passes 4000 as the second argument, the largest value in this
                        ' loop.
                        Call jusin_kaisuu_hyouji(1, 4000, "", True)
                        Call Bar_End()
                        Call tuusin_Data_jusin(Button_Command)
                    End If
                ' Reads the error history on the all-error tab. Code 4 is reported as receive
                ' complete, or as the error message if tuusin_error was set by the exchange.
                Case 4
                    SettingTabControl.SelectedTab = AllErrorTabPage
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    Else
                        Call Bar_Start()
                        ' The four history boxes are cleared before ?EALL so only the fresh reply
                        ' fills them.
                        Err_Rireki1.Text = ""
                        Err_Rireki2.Text = ""
                        Err_Rireki3.Text = ""
                        Err_Rireki4.Text = ""
                        Application.DoEvents()
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("?EALL")
                        Call jusin_kaisuu_hyouji(1, 15, 4, True)
                        Call Bar_End()
                        Call tuusin_Data_jusin(Button_Command)
                    End If
                ' Sends IERR and then empties the history boxes. Code 5 is reported with the
                ' initial-setting completion message.
                Case 5
                    SettingTabControl.SelectedTab = AllErrorTabPage
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    Else
                        Call Bar_Start()
                        Application.DoEvents()
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("IERR")
                        Call jusin_kaisuu_hyouji(1, 1000, "", True)
                        ' Cleared after IERR is acknowledged, so the boxes empty only once the
                        ' controller has handled the command.
                        Err_Rireki1.Text = ""
                        Err_Rireki2.Text = ""
                        Err_Rireki3.Text = ""
                        Err_Rireki4.Text = ""
                        Call Bar_End()
                        Call tuusin_Data_jusin(Button_Command)
                    End If
                ' Point read: 7 reads all 32 rows and 8 only the selected row. ?PRM,0 is queried
                ' first, and a failure there ends the case before any row is touched.
                Case 7, 8
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    Else
                        Call Bar_Start()
                        SettingTabControl.SelectedTab = PointTabPage
                        Application.DoEvents()
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("?PRM,0")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 14, True)
                        If tuusin_error Then
                            Call Bar_End()
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            Exit Select
                        Else
                            ' Only command 8 needs the current row. Command 7 reads every row
                            ' whatever Pnt_Grid holds, and SelectNoLabel keeps its earlier text.
                            If Button_Command = 8 Then
                                Pnt_Grid = DataGridViewPNT.CurrentCellAddress.Y
                                SelectNoLabel.Text = String.Format("{0:D2}", CInt(Pnt_Grid))
                            End If

                            ' Columns 1 to 4 are blanked before reading, so a row that gets no
                            ' data back stays empty instead of showing old values.
                            For j = 1 To 4
                                ' Rows 0 to 31 match the indexes sent in the ?PNT requests below,
                                ' so every row that may be filled is cleared first.
                                For i = 0 To 31
                                    ' VB gives And higher precedence than Or, so this reads as 7
                                    ' Or (8 And i = row). Command 7 clears every row; command 8
                                    ' clears only the selected row. The same pattern in the read,
                                    ' write and parameter loops depends on that precedence.
                                    If Button_Command = 7 Or Button_Command = 8 And i = CInt(Pnt_Grid) Then
                                        DataGridViewPNT(j, i).Value = ""
                                    End If
                                Next
                            Next
                            受信データ.Text = ""

                            '-----データを読みに行く-----
                            For i = 0 To 31
                                If Button_Command = 7 Or Button_Command = 8 And i = CInt(Pnt_Grid) Then
                                    ' The request uses the row index itself: row 5 is read with
                                    ' "?PNT,5".
                                    Call command_sousin("?PNT," & CStr(i))
                                    ' Set before the reply is awaited, so reply handling that
                                    ' reads Pnt_No sees this row.
                                    Pnt_No = i
                                    no_reply_error = False
                                    Call jusin_kaisuu_hyouji(1, 15, 5, True) 'ポイントデータ1行目
                                    If tuusin_error Then
                                        Call Bar_End()
                                        If no_reply_error = False Then
                                            ' The failing row index is passed as no_data, but
                                            ' tuusin_NG_Data_sousin has no branch for 7 or 8, so
                                            ' the generic receive error is shown and the number
                                            ' does not appear.
                                            Call tuusin_NG_Data_sousin(Button_Command, i)
                                        End If
                                        ' Skips the remaining rows and the success report. Bar_End
                                        ' has already run, and the end-of-pass steps at LOOP_END
                                        ' still follow.
                                        GoTo LOOP_END
                                    End If
                                End If
                            Next
                            Call Bar_End()
                            ' Commands 7 and 8 report receive complete; a set tuusin_error would
                            ' switch this to the error message.
                            Call tuusin_Data_jusin(Button_Command)
                        End If
                    End If
                ' Parameter read: 9 reads rows 0 to 24 and 10 only the selected row. Both ?PRM,0
                ' and ?PRM,13 must answer first, and each failure ends the case with its own
                ' report.
                Case 9, 10
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    Else
                        Call Bar_Start()
                        SettingTabControl.SelectedTab = ParameterTabPage
                        Application.DoEvents()
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("?PRM,0")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 14, True)
                        If tuusin_error Then
                            Call Bar_End()
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            Exit Select
                        End If

                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        ' The same two preliminary queries are repeated in commands 20 and 21. The
                        ' verify command sends only ?PRM,13 before it starts.
                        Call command_sousin("?PRM,13")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 15, True)
                        If tuusin_error Then
                            Call Bar_End()
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            Exit Select
                        End If

                        '-----データを読みに行く-----
                        受信データ.Text = ""
                        ' Prm_Grid is refreshed only for 10. For 9 the row test passes on the
                        ' command number alone, so the stored row is not relied on.
                        If Button_Command = 10 Then
                            Prm_Grid = DataGridViewPRM.CurrentCellAddress.Y
                        End If
                        ' Twenty-five parameter rows, 0 to 24, the same range used by the verify
                        ' and load commands.
                        For i = 0 To 24
                            If Button_Command = 9 Or Button_Command = 10 And i = CInt(Prm_Grid) Then

                                ' The parameter number comes from column 0 of the grid row, not
                                ' from the row index.
                                send_data = "?PRM," & DataGridViewPRM(0, i).Value
                                ' Tag carries the parameter number of the row being read. It is
                                ' set before the send and the receive call, so it already names
                                ' this row while its reply is handled.
                                W_PRM.Tag = DataGridViewPRM(0, i).Value
                                ' Row 24 exists in the grid for every controller but is queried
                                ' only when is_controller_ccd is set.
                                If i = 24 Then
                                    If is_controller_ccd Then
                                        Call command_sousin(send_data)
                                    End If
                                Else
                                    Call command_sousin(send_data)
                                End If

                                ' Must mirror the send condition for row 24 above. With a non-CCD
                                ' controller row 24 is neither sent nor awaited, and awaiting it
                                ' would count as a missing reply.
                                If i = 24 And is_controller_ccd = False Then

                                Else
                                    no_reply_error = False
                                    Call jusin_kaisuu_hyouji(1, 15, 6, True)
                                    If tuusin_error Then
                                        Call Bar_End()
                                        If no_reply_error = False Then
                                            ' As with point reads, codes 9 and 10 fall to the
                                            ' generic receive error, so the row index passed here
                                            ' is not shown.
                                            Call tuusin_NG_Data_sousin(Button_Command, i)
                                        End If
                                        GoTo LOOP_END
                                    End If
                                End If
                            End If
                        Next

                        ' The value in row 0 decides which parameter set
                        ' Parameter_Grid_First_Input rebuilds the grid for. The rebuild runs only
                        ' after all rows have been read back.
                        prm_no = DataGridViewPRM(1, 0).Value

                        ' The second argument is False here; the load commands 20 and 21 pass True
                        ' after IPRM. The current language setting is passed through.
                        Call Initilize.Parameter_Grid_First_Input(prm_no, False, False, DataList.SelectLanguage)
                        ' INIT_PRM_Menu must be set before Paramerter_No_Change, which reads it. A
                        ' set number outside the listed menus shows label entry 22.
                        INIT_PRM_Menu = prm_no

                        Call Paramerter_No_Change()

                        Call Bar_End()
                        Call tuusin_Data_jusin(Button_Command)

                    End If
                ' Point write: 15 writes all 32 rows and 16 only the selected one. Each row's
                ' command is acknowledged before the next is built.
                Case 15, 16
                    On Error GoTo ERROR_SYORI
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    Else
                        Call Bar_Start()
                        SettingTabControl.SelectedTab = PointTabPage
                        Application.DoEvents()

                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("?PRM,0")
                        no_reply_error = False
                        ' This ?PRM,0 exchange passes 10 as the second argument, where the other
                        ' ?PRM,0 queries pass 15.
                        Call jusin_kaisuu_hyouji(1, 10, 14, True)
                        If tuusin_error Then
                            Call Bar_End()
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            Exit Select
                        Else
                            If Button_Command = 16 Then
                                Pnt_Grid = DataGridViewPNT.CurrentCellAddress.Y
                                SelectNoLabel.Text = String.Format("{0:D2}", CInt(Pnt_Grid))
                            End If

                        End If

                        受信データ.Text = ""
                        For i = 0 To 31
                            If Button_Command = 15 Or Button_Command = 16 And i = CInt(Pnt_Grid) Then
                                ' Reset for every row, so a row's command never carries text left
                                ' from the previous row.
                                my_point_command = "WPNT,"
                                ' An Integer 0 assigned to a String becomes "0". Column 4's text
                                ' replaces it a few lines later, before the value is used.
                                pnt_k_i = 0
                                ' FormattedValue is used so the command carries exactly the text
                                ' shown in the grid.
                                pnt_operation_mode = DataGridViewPNT.Item(0, i).FormattedValue
                                pnt_stroke1 = DataGridViewPNT.Item(1, i).FormattedValue
                                pnt_speed = DataGridViewPNT.Item(2, i).FormattedValue
                                pnt_acc_dec = DataGridViewPNT.Item(3, i).FormattedValue
                                pnt_k_i = DataGridViewPNT.Item(4, i).FormattedValue
                                ' An empty column 1 deletes the point with "DPNT,<row>" and blanks
                                ' the row's other columns.
                                If pnt_stroke1 = "" Then
                                    DataGridViewPNT.Item(2, i).Value = ""
                                    DataGridViewPNT.Item(3, i).Value = ""
                                    DataGridViewPNT.Item(4, i).Value = ""
                                    my_point_command = "DPNT," & i
                                Else
                                    If pnt_stroke1 = "A" Or pnt_stroke1 = "I" Then
                                        my_point_command = my_point_command & pnt_operation_mode & "," & pnt_stroke1 & "," & pnt_speed & "," & pnt_acc_dec
                                    Else
                                        ' O and C rows leave out column 2 and send columns 3 and 4
                                        ' instead. The cell check blanks column 2 for these kinds.
                                        If pnt_stroke1 = "O" Or pnt_stroke1 = "C" Then
                                            ''''''''''''''''''''''''変更 2018/1/16
                                            my_point_command = my_point_command & pnt_operation_mode & "," & pnt_stroke1 & "," & pnt_acc_dec & "," & pnt_k_i
                                        Else
                                            ' U rows send all four value columns: speed,
                                            ' acceleration and the column 4 value.
                                            If pnt_stroke1 = "U" Then
                                                ''''''''''''''''''''''''変更 2018/1/16
                                                my_point_command = my_point_command & pnt_operation_mode & "," & pnt_stroke1 & "," & pnt_speed & "," & pnt_acc_dec & "," & pnt_k_i
                                            End If
                                        End If
                                    End If
                                End If
                                ' The test always passes because my_point_command starts as
                                ' "WPNT,". A row whose column 1 holds a kind other than A, I, O, C
                                ' or U is therefore sent as "WPNT," with nothing after it.
                                If my_point_command <> "" Then
                                    Call command_sousin(my_point_command)
                                    no_reply_error = False
                                    ' Writes use 100 as the second argument, where plain queries
                                    ' use 15.
                                    Call jusin_kaisuu_hyouji(1, 100, "", True)
                                End If
                                If tuusin_error Then
                                    Call Bar_End()
                                    If no_reply_error = False Then
                                        ' Codes 15 and 16 show send_data_error1, the row index and
                                        ' send_data_error2, so the message names the failing row.
                                        Call tuusin_NG_Data_sousin(Button_Command, i)
                                    End If
                                    GoTo LOOP_END
                                Else
                                    ' The row colour changes only after its write was
                                    ' acknowledged.
                                    Call DataGridViewPNT_ColorChanged(i)
                                End If
                            End If
                        Next
                        Call Bar_End()
                        Call tuusin_Data_jusin(Button_Command)

                    End If
                ' Parameter write: 17 writes rows 1 to 24 and 18 only the selected row. ?PRM,61,
                ' ?PRM,13, ?PRM,60 and ?SW are queried first.
                Case 17, 18


                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    Else
                        Call Bar_Start()
                        SettingTabControl.SelectedTab = ParameterTabPage
                        Application.DoEvents()
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        ' Only ?PRM,61 and ?PRM,13 are tested for errors. ?PRM,60 and ?SW below
                        ' are sent and received without a test, and the write goes ahead either
                        ' way.
                        Call command_sousin("?PRM,61")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 18, True)
                        If tuusin_error Then
                            Call Bar_End()
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            Exit Select
                        End If

                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("?PRM,13")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 15, True)
                        If tuusin_error Then
                            Call Bar_End()
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            Exit Select
                        End If

                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("?PRM,60")
                        Call jusin_kaisuu_hyouji(1, 15, 17, True)

                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("?SW")
                        Call jusin_kaisuu_hyouji(1, 15, 9, True)

                        '-----データを読みに行く-----
                        受信データ.Text = ""
                        ' As in the read, only the single-row write needs the current row; the
                        ' full write ignores Prm_Grid in its row test.
                        If Button_Command = 18 Then
                            Prm_Grid = DataGridViewPRM.CurrentCellAddress.Y
                        End If
                        ' Rows 22 and 23 are read once before the loop. Both the row 23 addressing
                        ' and the Act_No rebuild after the loop use these copies.
                        operation_mode = DataGridViewPRM.Item(1, 22).Value
                        prm_switch_or_address = DataGridViewPRM.Item(1, 23).Value
                        ' Each row is sent, and where the rules below allow, its acknowledgement
                        ' is received before the next row is built.
                        For i = 1 To 24
                            ' Starts at 1, so row 0 is never written back, although every read
                            ' pass fills it.
                            If Button_Command = 17 Or Button_Command = 18 And i = CInt(Prm_Grid) Then
                                ' Example: a row with parameter number 35 in column 0 and 1250 in
                                ' column 1 is sent as "WPRM,35,1250".
                                send_data = "WPRM," & DataGridViewPRM.Item(0, i).Value & "," & DataGridViewPRM.Item(1, i).Value
                                ' Row 23 goes through command_sousinControllerNoSelect whenever
                                ' PRM_SwitchOrPrm is "1", whether or not it matches the grid
                                ' value. A full write (17) addresses it with row 22's value; a
                                ' single-row write (18) uses PRM_AddressPrm.
                                If PRM_SwitchOrPrm = prm_switch_or_address And PRM_SwitchOrPrm = "1" And i = 23 Then
                                    If Button_Command = 17 Then
                                        Call command_sousinControllerNoSelect(send_data, operation_mode)
                                    Else
                                        Call command_sousinControllerNoSelect(send_data, PRM_AddressPrm)
                                    End If
                                ElseIf PRM_SwitchOrPrm <> prm_switch_or_address And PRM_SwitchOrPrm = "1" And i = 23 Then
                                    If Button_Command = 17 Then
                                        Call command_sousinControllerNoSelect(send_data, operation_mode)
                                    Else
                                        Call command_sousinControllerNoSelect(send_data, PRM_AddressPrm)
                                    End If
                                Else

                                    ' Row 24 is sent only to a CCD controller, the same rule the
                                    ' read and load commands follow.
                                    If i = 24 Then
                                        If is_controller_ccd Then
                                            Call command_sousin(send_data)
                                        End If
                                    Else

                                        ' Rows 8 to 12 are written only when the controller is not
                                        ' CCD and either this is a single-row write (18) or
                                        ' INIT_PRM_Menu is between 10 and 38. In every other case
                                        ' those rows are skipped. For command 18 the row test is
                                        ' always true here, because the outer If already
                                        ' restricted i to Prm_Grid.
                                        If (Button_Command = 17 And (INIT_PRM_Menu > 9 And INIT_PRM_Menu < 39)) Or (Button_Command = 18 And i = CInt(Prm_Grid)) Then
                                            If is_controller_ccd Then
                                                Select Case i
                                                    ' Rows 8 to 12 in zero-based row numbers.
                                                    Case 9 - 1, 10 - 1, 11 - 1, 12 - 1, 13 - 1     'ｳｪｲﾄ限界値の場合、送信しない。
                                                    Case Else
                                                        Call command_sousin(send_data)
                                                End Select
                                            Else
                                                Call command_sousin(send_data)
                                            End If
                                        Else
                                            Select Case i
                                                Case 9 - 1, 10 - 1, 11 - 1, 12 - 1, 13 - 1     'ｳｪｲﾄ限界値の場合、送信しない。
                                                Case Else
                                                    Call command_sousin(send_data)
                                            End Select
                                        End If
                                    End If
                                End If

                                ' Uses the same row 24 rule as the send above, so no reply is
                                ' awaited for a row that was not sent.
                                If i = 24 And is_controller_ccd = False Then

                                Else

                                    ' This condition and the row list below must match the send
                                    ' logic above row for row. Otherwise a reply would be awaited
                                    ' for a command never sent, or a sent command's reply would be
                                    ' left unread.
                                    If (Button_Command = 17 And (INIT_PRM_Menu > 9 And INIT_PRM_Menu < 39)) Or (Button_Command = 18 And i = CInt(Prm_Grid)) Then
                                        If is_controller_ccd Then
                                            Select Case i
                                                Case 9 - 1, 10 - 1, 11 - 1, 12 - 1, 13 - 1     'ｳｪｲﾄ限界値の場合、応答確認を行わない。
                                                Case Else
                                                    no_reply_error = False
                                                    Call jusin_kaisuu_hyouji(1, 100, "", True)
                                                    If tuusin_error Then
                                                        Call Bar_End()
                                                        If no_reply_error = False Then
                                                            ' Codes 17 and 18 show send_data_error1, then the
                                                            ' parameter number from column 0 passed as no_data,
                                                            ' then send_data_error2. The message therefore names
                                                            ' the parameter, not the grid row.
                                                            Call tuusin_NG_Data_sousin(Button_Command, DataGridViewPRM.Item(0, i).Value)
                                                        End If
                                                        ' A failed row is reported and tuusin_error is
                                                        ' cleared so the remaining rows are still written.
                                                        ' Only the branch at the GoTo below stops the whole
                                                        ' write.
                                                        tuusin_error = False
                                                    Else

                                                    End If
                                            End Select
                                        Else
                                            no_reply_error = False
                                            Call jusin_kaisuu_hyouji(1, 100, "", True)
                                            If tuusin_error Then
                                                Call Bar_End()
                                                If no_reply_error = False Then
                                                    Call tuusin_NG_Data_sousin(Button_Command, DataGridViewPRM.Item(0, i).Value)
                                                End If
                                                tuusin_error = False
                                                ' Unlike the sibling branches, a failure on a
                                                ' non-CCD targeted write abandons the remaining
                                                ' rows.
                                                GoTo LOOP_END
                                            End If
                                        End If
                                    Else
                                        Select Case i
                                            Case 9 - 1, 10 - 1, 11 - 1, 12 - 1, 13 - 1     'ｳｪｲﾄ限界値の場合、応答確認を行わない。
                                            Case Else
                                                no_reply_error = False
                                                Call jusin_kaisuu_hyouji(1, 100, "", True)
                                                If tuusin_error Then
                                                    Call Bar_End()
                                                    If no_reply_error = False Then
                                                        Call tuusin_NG_Data_sousin(Button_Command, DataGridViewPRM.Item(0, i).Value)
                                                    End If
                                                    tuusin_error = False
                                                Else

                                                End If
                                        End Select
                                    End If

                                    ' These updates follow each row's exchange, including one
                                    ' reported as failed but not abandoned. An empty or
                                    ' non-numeric value in row 17 or 18 raises an error in CSng
                                    ' and ends the command loop through the handler.
                                    If i = 17 Then
                                        ' Stored value in hundredths: 1234 shows as 12.34.
                                        SIZE_Saidai_Iti.Text = CSng(DataGridViewPRM.Item(1, i).Value) / 100
                                    End If
                                    If i = 18 Then
                                        SIZE_Saisyou_Iti.Text = CSng(DataGridViewPRM.Item(1, i).Value) / 100
                                    End If
                                    If i = 19 Then
                                        ' A value of 1 highlights SIZE_Yuukou; any other value
                                        ' highlights SIZE_Mukou.
                                        If DataGridViewPRM.Item(1, i).Value = 1 Then
                                            SIZE_Yuukou.BackColor = Color.Wheat
                                            SIZE_Mukou.BackColor = Color.GhostWhite
                                        Else
                                            SIZE_Yuukou.BackColor = Color.GhostWhite
                                            SIZE_Mukou.BackColor = Color.Wheat
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        ' A single-row write of row 22 while PRM_SwitchOrPrm is 0 leaves the
                        ' address list untouched.
                        If Button_Command = 18 And CInt(Prm_Grid) = 22 And PRM_SwitchOrPrm = 0 Then

                        Else
                            ' For a full write, or a single-row write of row 22 or 23, Act_No is
                            ' brought in line with the addressing that was just written.
                            If Button_Command = 17 Or (Button_Command = 18 And CInt(Prm_Grid) = 22) Or (Button_Command = 18 And CInt(Prm_Grid) = 23) Then
                                ' Adds the newly written address to the list before the rebuild,
                                ' so the rebuild keeps it while removing the address shown before
                                ' the write.
                                If prm_switch_or_address = "0" And PRM_SwitchOrPrm = "1" Then
                                    Act_No.Items.Add(PRM_AddressSwitch)
                                ElseIf prm_switch_or_address = "1" Then
                                    ' With "1" in row 23, the row 22 value as it stands in the
                                    ' grid now is the address added.
                                    Act_No.Items.Add(DataGridViewPRM.Item(1, 22).Value)
                                End If


                                ' Same condition as the additions above, so the list is rebuilt
                                ' only when an address has just been added.
                                If (prm_switch_or_address = "0" And PRM_SwitchOrPrm = "1") Or prm_switch_or_address = "1" Then
                                    ' Seventeen slots (0 to 16) for at most sixteen digits 0 to F.
                                    ' prm_count ends as the number actually kept.
                                    ReDim prm_address(16)
                                    prm_count = 0
                                    ' Rebuilds Act_No as the distinct hex digits 0 to F in
                                    ' ascending order, leaving out the address currently shown in
                                    ' Act_No.Text. Example: items {0,2}, text "0", and "5" just
                                    ' added gives {0,2,5}. The rebuild drops "0" to give {2,5},
                                    ' and the text then becomes "5".
                                    If Act_No.FindStringExact("0") <> -1 And Act_No.Text <> "0" Then
                                        prm_address(prm_count) = "0"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("1") <> -1 And Act_No.Text <> "1" Then
                                        prm_address(prm_count) = "1"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("2") <> -1 And Act_No.Text <> "2" Then
                                        prm_address(prm_count) = "2"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("3") <> -1 And Act_No.Text <> "3" Then
                                        prm_address(prm_count) = "3"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("4") <> -1 And Act_No.Text <> "4" Then
                                        prm_address(prm_count) = "4"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("5") <> -1 And Act_No.Text <> "5" Then
                                        prm_address(prm_count) = "5"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("6") <> -1 And Act_No.Text <> "6" Then
                                        prm_address(prm_count) = "6"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("7") <> -1 And Act_No.Text <> "7" Then
                                        prm_address(prm_count) = "7"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("8") <> -1 And Act_No.Text <> "8" Then
                                        prm_address(prm_count) = "8"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("9") <> -1 And Act_No.Text <> "9" Then
                                        prm_address(prm_count) = "9"
                                        prm_count = prm_count + 1
                                    End If
                                    ' The checks run 0 to 9 and then A to F, so the rebuilt list
                                    ' is in that order whatever order the items had before.
                                    If Act_No.FindStringExact("A") <> -1 And Act_No.Text <> "A" Then
                                        prm_address(prm_count) = "A"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("B") <> -1 And Act_No.Text <> "B" Then
                                        prm_address(prm_count) = "B"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("C") <> -1 And Act_No.Text <> "C" Then
                                        prm_address(prm_count) = "C"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("D") <> -1 And Act_No.Text <> "D" Then
                                        prm_address(prm_count) = "D"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("E") <> -1 And Act_No.Text <> "E" Then
                                        prm_address(prm_count) = "E"
                                        prm_count = prm_count + 1
                                    End If
                                    If Act_No.FindStringExact("F") <> -1 And Act_No.Text <> "F" Then
                                        prm_address(prm_count) = "F"
                                        prm_count = prm_count + 1
                                    End If

                                    ' The items are cleared only after all sixteen FindStringExact
                                    ' checks have read the old list; clearing earlier would leave
                                    ' nothing to find.
                                    Act_No.Items.Clear()
                                    ' Reuses the row counter i; the row loop has already finished
                                    ' at this point.
                                    For i = 0 To prm_count - 1
                                        Act_No.Items.Add(prm_address(i))
                                    Next
                                    ' The switch case shows PRM_AddressSwitch; otherwise the row
                                    ' 22 value copied before the write loop is shown.
                                    If prm_switch_or_address = "0" And PRM_SwitchOrPrm = "1" Then
                                        Act_No.Text = PRM_AddressSwitch
                                    ElseIf prm_switch_or_address = "1" Then
                                        Act_No.Text = operation_mode
                                    End If
                                End If
                            End If
                        End If
                        Call Bar_End()
                        ' Codes 17 and 18 report send complete. Per-row failures have already been
                        ' reported inside the loop.
                        Call tuusin_Data_jusin(Button_Command)
                    End If
                ' Verify: compares the text in both grids with what the controller returns for 32
                ' points and 25 parameters, and stops at the first difference with a numbered
                ' report.
                Case 12
                    prm_count = 0
                    Application.DoEvents()
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    End If
                    ' Verify skips ?PRM,0, and calls jusin_kaisuu_hyoujinashi_Saisyo only after
                    ' ?PRM,13 succeeds. The progress bar starts only after this query.
                    Call command_sousin("?PRM,13")
                    no_reply_error = False
                    Call jusin_kaisuu_hyouji(1, 15, 15, True)
                    If tuusin_error Then
                        Call Bar_End()
                        If no_reply_error = False Then
                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                        End If
                        Exit Select
                    Else
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call Bar_Start()
                        ' All four arrays are emptied first, so nothing from an earlier verify
                        ' remains in the expected or the read-back values.
                        For j = 0 To 31
                            DataList.Verification_DispPnt(j) = ""
                            DataList.Verification_ReadPnt(j) = ""
                        Next
                        For j = 0 To 24
                            DataList.Verification_DispPrm(j) = ""
                            DataList.Verification_ReadPrm(j) = ""
                        Next

                        ' Builds the expected text for each point row from non-empty columns 1 to
                        ' 4. A row whose column 1 is empty keeps an expected value of "" and has
                        ' columns 2 to 4 blanked.
                        For j = 0 To 31
                            If DataGridViewPNT.Item(1, j).Value <> "" Then
                                If DataGridViewPNT.Item(1, j).Value <> "" Then
                                    DataList.Verification_DispPnt(j) = DataList.Verification_DispPnt(j) & DataGridViewPNT.Item(1, j).Value & ","
                                End If
                                If DataGridViewPNT.Item(2, j).Value <> "" Then
                                    DataList.Verification_DispPnt(j) = DataList.Verification_DispPnt(j) & DataGridViewPNT.Item(2, j).Value & ","
                                End If
                                If DataGridViewPNT.Item(3, j).Value <> "" Then
                                    DataList.Verification_DispPnt(j) = DataList.Verification_DispPnt(j) & DataGridViewPNT.Item(3, j).Value & ","
                                End If
                                If DataGridViewPNT.Item(4, j).Value <> "" Then
                                    DataList.Verification_DispPnt(j) = DataList.Verification_DispPnt(j) & DataGridViewPNT.Item(4, j).Value & ","
                                End If
                                ' Safe to drop one character because column 1 is non-empty on this
                                ' branch, so the string always ends with a comma. Example: "A",
                                ' "50", "30", "" gives "A,50,30," then "A,50,30".
                                DataList.Verification_DispPnt(j) = Strings.Left(DataList.Verification_DispPnt(j), Len(DataList.Verification_DispPnt(j)) - 1)
                            Else
                                DataGridViewPNT.Item(2, j).Value = ""
                                DataGridViewPNT.Item(3, j).Value = ""
                                DataGridViewPNT.Item(4, j).Value = ""
                            End If

                        Next

                        ' Parameter expectations are the column 1 values of rows 0 to 24, without
                        ' any assembly.
                        For j = 0 To 24
                            DataList.Verification_DispPrm(j) = DataGridViewPRM.Item(1, j).Value
                        Next

                        For j = 0 To 31
                            '-----データを読みに行く-----
                            send_data = "?PNT," & DataGridViewPNT.Item(0, j).Value
                            W_PNT.Tag = DataGridViewPNT.Item(0, j).Value
                            Call command_sousin(send_data)
                            no_reply_error = False
                            Call jusin_kaisuu_hyouji(1, 15, 12, True)
                            If tuusin_error Then
                                Call Bar_End()
                                If no_reply_error = False Then
                                    ' Code 12 has no branch in tuusin_NG_Data_sousin, so an
                                    ' exchange failure shows the generic receive error.
                                    Call tuusin_NG_Data_sousin(Button_Command, j)
                                End If
                                GoTo LOOP_END
                            End If

                            ' Verification_DispPnt holds the grid text and Verification_ReadPnt
                            ' the read-back value. Any difference stops the verify and reports
                            ' code 13 with the row index.
                            If DataList.Verification_DispPnt(j) <> DataList.Verification_ReadPnt(j) Then
                                Call Bar_End()
                                If no_reply_error = False Then
                                    ' Code 13 shows send_data_error1, the row index and
                                    ' send_data_error3 under the verify title.
                                    Call tuusin_NG_Data_sousin(13, j)
                                End If
                                GoTo LOOP_END
                            End If
                        Next

                        For j = 0 To 24
                            '-----データを読みに行く-----
                            send_data = "?PRM," & DataGridViewPRM.Item(0, j).Value
                            ' Here the Tag gets the row index j, whereas the read cases store the
                            ' parameter number from column 0.
                            W_PRM.Tag = j
                            Call command_sousin(send_data)
                            no_reply_error = False
                            Call jusin_kaisuu_hyouji(1, 15, 13, True)
                            If tuusin_error Then
                                Call Bar_End()
                                If no_reply_error = False Then
                                    Call tuusin_NG_Data_sousin(Button_Command, j)
                                End If
                                GoTo LOOP_END
                            Else
                                ' Row 24 is still queried for every controller; only its
                                ' comparison is skipped when the controller is not CCD.
                                If j = 24 And is_controller_ccd = False Then

                                Else
                                    If DataList.Verification_DispPrm(j) <> DataList.Verification_ReadPrm(j) Then
                                        Call Bar_End()
                                        If no_reply_error = False Then
                                            ' A parameter mismatch reports code 14 with the
                                            ' parameter number from column 0, not the row index.
                                            Call tuusin_NG_Data_sousin(14, DataGridViewPRM.Item(0, j).Value)
                                        End If
                                        GoTo LOOP_END
                                    End If
                                End If
                            End If
                        Next

                        Call Bar_End()
                        ' Code 12 reports verify OK. last_syori runs here and again at the end of
                        ' the pass.
                        Call tuusin_Data_jusin(Button_Command)
                        Call last_syori()
                    End If
                ' Point initialisation. IPNT is sent only after ?PRM,0 answers, and a failure
                ' there ends the case with a report.
                Case 19
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    End If

                    Call Bar_Start()
                    SettingTabControl.SelectedTab = PointTabPage
                    Application.DoEvents()
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    Call command_sousin("?PRM,0")
                    no_reply_error = False
                    Call jusin_kaisuu_hyouji(1, 15, 14, True)
                    If tuusin_error Then
                        Call Bar_End()
                        If no_reply_error = False Then
                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                        End If
                        Exit Select
                    Else

                        Call command_sousin("IPNT")

                        no_reply_error = False
                        ' The grid is cleared and the report made whatever the outcome of the IPNT
                        ' exchange. If tuusin_error is set, tuusin_Data_jusin shows the error
                        ' message in place of the initial-setting message.
                        Call jusin_kaisuu_hyouji(1, 1000, "", True)

                        For i = 0 To 31
                            ' After IPNT, columns 1 to 5 of all 32 rows are blanked locally. The
                            ' grid is not read back from the controller.
                            For j = 1 To 5
                                DataGridViewPNT(j, i).Value = ""
                                ' DoEvents after each of the 160 cells, 32 rows by 5 columns, lets
                                ' the grid repaint while it empties.
                                Application.DoEvents()
                            Next
                        Next
                        Call Bar_End()
                        Call tuusin_Data_jusin(Button_Command)
                    End If
                ' Loads the current parameter set, INIT_PRM_Menu, into the controller with IPRM.
                ' It then rebuilds the grid with defaults, reads all rows back, and refreshes the
                ' menu label.
                Case 21
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    Else
                        Call Bar_Start()
                        '受信データクリア
                        SettingTabControl.SelectedTab = ParameterTabPage
                        Application.DoEvents()
                        ' Copied once, so IPRM, the grid rebuild and the final assignment use the
                        ' same set number even if INIT_PRM_Menu changes during a DoEvents.
                        prm_no = INIT_PRM_Menu
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        受信データ.Text = ""
                        Call command_sousin("?PRM,0")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 14, True)
                        If tuusin_error Then
                            Call Bar_End()
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            Exit Select
                        Else

                            Call jusin_kaisuu_hyoujinashi_Saisyo()
                            Call command_sousin("?PRM,13")
                            no_reply_error = False
                            Call jusin_kaisuu_hyouji(1, 15, 15, True)
                            If tuusin_error Then
                                Call Bar_End()
                                If no_reply_error = False Then
                                    Call tuusin_NG_Data_sousin(Button_Command, 0)
                                End If
                                Exit Select
                            Else
                                '-----Flash ROMからパラメーターロードを行う-----
                                Call command_sousin("IPRM," & prm_no)
                                no_reply_error = False
                                ' No error test follows the IPRM exchange. The row read-back below
                                ' reports a failure that is still flagged.
                                Call jusin_kaisuu_hyouji(1, 1000, "", True)

                                '-----デフォルトデータで書き換え-----
                                Call Initilize.Parameter_Grid_First_Input(prm_no, True, False, DataList.SelectLanguage)

                                '-----デフォルトデータを表示-----
                                受信データ.Text = ""

                                '-----データを読みに行く-----
                                For i = 0 To 24
                                    send_data = "?PRM," & DataGridViewPRM.Item(0, i).Value
                                    W_PRM.Tag = DataGridViewPRM.Item(0, i).Value
                                    If i = 24 And is_controller_ccd = False Then

                                    Else
                                        Call command_sousin(send_data)
                                        ' no_reply_error is not reset before these reads, so it
                                        ' keeps the value left by the IPRM exchange.
                                        Call jusin_kaisuu_hyouji(1, 15, 6, True) 'パラメーターデータ1行目
                                        If tuusin_error Then
                                            Call Bar_End()
                                            If no_reply_error = False Then
                                                ' Passes 0 rather than the row index. Codes 20 and
                                                ' 21 fall to the generic receive error, so no number
                                                ' is shown either way.
                                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                                            End If
                                            GoTo LOOP_END
                                        End If
                                    End If
                                Next
                                INIT_PRM_Menu = prm_no
                                Call Paramerter_No_Change()
                                Call Bar_End()
                                Call tuusin_Data_jusin(Button_Command)
                            End If
                        End If
                    End If
                ' Same load as 21, with two differences: the label is refreshed before the load,
                ' and no_reply_error is not reset before the IPRM receive call.
                Case 20
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    Else
                        Call Bar_Start()
                        ' Case 20 calls Paramerter_No_Change before the load; Case 21 calls it
                        ' after the read-back.
                        Call Paramerter_No_Change()
                        '受信データクリア
                        SettingTabControl.SelectedTab = ParameterTabPage
                        Application.DoEvents()
                        prm_no = INIT_PRM_Menu
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        受信データ.Text = ""
                        Call command_sousin("?PRM,0")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 14, True)
                        If tuusin_error Then
                            Call Bar_End()
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            Exit Select
                        Else

                            Call jusin_kaisuu_hyoujinashi_Saisyo()
                            Call command_sousin("?PRM,13")
                            no_reply_error = False
                            Call jusin_kaisuu_hyouji(1, 15, 15, True)
                            If tuusin_error Then
                                Call Bar_End()
                                If no_reply_error = False Then
                                    Call tuusin_NG_Data_sousin(Button_Command, 0)
                                End If
                                Exit Select
                            End If

                            '-----Flash ROMからパラメーターロードを行う-----
                            Call command_sousin("IPRM," & prm_no)
                            Call jusin_kaisuu_hyouji(1, 1000, "", True)

                            '-----デフォルトデータで書き換え-----
                            Call Initilize.Parameter_Grid_First_Input(prm_no, True, False, DataList.SelectLanguage)

                            '-----デフォルトデータを表示-----
                            受信データ.Text = ""

                            '-----データを読みに行く-----
                            For i = 0 To 24
                                send_data = "?PRM," & DataGridViewPRM.Item(0, i).Value
                                W_PRM.Tag = DataGridViewPRM.Item(0, i).Value
                                If i = 24 And is_controller_ccd = False Then

                                Else
                                    Call command_sousin(send_data)
                                    Call jusin_kaisuu_hyouji(1, 15, 6, True) 'パラメーターデータ1行目
                                    If tuusin_error Then
                                        Call Bar_End()
                                        If no_reply_error = False Then
                                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                                        End If
                                        GoTo LOOP_END
                                    End If
                                End If
                            Next
                            ' The set number is stored, but no label refresh follows in this case;
                            ' the refresh happened at its start.
                            INIT_PRM_Menu = prm_no
                            Call Bar_End()
                            Call tuusin_Data_jusin(Button_Command)
                        End If
                    End If

                ' Maximum size detection. It homes the axis, runs GMAX while polling the target
                ' position until motion stops, reads ?PRM,31, and acts on the result left in
                ' SIZE_Saidai.Tag.
                Case 27
                    ' An empty speed box ends the case with a message before any link check or
                    ' motion.
                    If SIZE_Sokudo.Text = "" Then
                        MsgBox(SelectMessage.message_speed_data_error, MsgBoxStyle.Critical, SelectMessage.title_error)
                        Exit Select
                    End If
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    End If
                    ' Second check with command 0. A non-zero result skips only the homing; the
                    ' GMAX measurement below still runs.
                    err_chk = tuusin_kakunin(0)
                    If err_chk = 0 Then
                        Application.DoEvents()
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("ORG")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, "", True)

                        IsMoving = True
                        Do While IsMoving = True
                            ActPosMoveTimer.Enabled = True
                            Do While ActPosMoveTimer.Enabled = True
                                Application.DoEvents()
                            Loop
                            Call command_sousin("?MOVE")
                            no_reply_error = False
                            Call jusin_kaisuu_hyouji(1, 15, 32, True)
                            ' Unlike the motion poll of command 2, a stop request also ends homing
                            ' here. The case then leaves through LOOP_END without measuring.
                            If tuusin_error Or Stop_Command Then
                                IsMoving = False
                                Call Bar_End()
                                Call command_sousin("?POS")
                                no_reply_error = False
                                Call jusin_kaisuu_hyouji(1, 15, 30, True)
                                If no_reply_error = False Then
                                    ' Code 27 shows the size-detection NG message.
                                    Call tuusin_NG_Data_sousin(Button_Command, 0)
                                End If
                                GoTo LOOP_END
                            End If
                            Application.DoEvents()
                            Call command_sousin("?POS")
                            no_reply_error = False
                            Call jusin_kaisuu_hyouji(1, 15, 30, True)
                            If IsMoving = False Then
                                ' Homing completion is reported as code 30, the origin-and-size
                                ' message, not under 27.
                                Call tuusin_Data_jusin(30)
                            End If
                        Loop '移動時間or停止時間が前回と同じならループ
                    End If
                    Application.DoEvents()
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    ' Cleared before the measurement so only an "OK" or "NG" written during this
                    ' run is acted on. It is cleared again afterwards for the same reason.
                    SIZE_Saidai.Tag = ""
                    If SIZE_Houkou.SelectedIndex = 0 Then
                        ' The direction is "C" when the first entry of SIZE_Houkou is selected and
                        ' "O" otherwise. It is followed by the speed and force text exactly as
                        ' typed.
                        Call command_sousin("GMAX,C," & SIZE_Sokudo.Text & "," & SIZE_Hajiryoku.Text)
                    Else
                        Call command_sousin("GMAX,O," & SIZE_Sokudo.Text & "," & SIZE_Hajiryoku.Text)
                    End If

                    no_reply_error = False
                    Call jusin_kaisuu_hyouji(1, 15, "", True)

                    IsMoving = True
                    Do While IsMoving
                        ActPosMoveTimer.Enabled = True
                        Do While ActPosMoveTimer.Enabled = True
                            Application.DoEvents()
                        Loop
                        Call command_sousin("?MOVE")
                        no_reply_error = False
                        ' The measurement poll passes 33 as the third argument, where homing polls
                        ' pass 32.
                        Call jusin_kaisuu_hyouji(1, 15, 33, True)
                        If tuusin_error Or Stop_Command Then
                            IsMoving = False
                            Call Bar_End()
                            ' The measurement is tracked with ?TPOS, where homing uses ?POS.
                            Call command_sousin("?TPOS")
                            no_reply_error = False
                            Call jusin_kaisuu_hyouji(1, 15, 30, True)
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            GoTo LOOP_END
                        End If
                        Application.DoEvents()
                        Call command_sousin("?TPOS")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 30, True)
                    Loop
                    ' Read after motion has stopped and before SIZE_Saidai.Tag is tested.
                    Call command_sousin("?PRM,31")
                    Call jusin_kaisuu_hyouji(1, 15, 19, True)
                    ' "OK" stops the motion and reports success; "NG" reports code 28. Any other
                    ' Tag value reports nothing.
                    If SIZE_Saidai.Tag = "OK" Then
                        Call command_sousin("STOP")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, "", False)
                        ' Stop_Command stays True only until the end of this pass, where it is
                        ' cleared.
                        Stop_Command = True
                        ' Code 27 reports size detection OK.
                        Call tuusin_Data_jusin(Button_Command)
                    ElseIf SIZE_Saidai.Tag = "NG" Then
                        If no_reply_error = False Then
                            ' Code 28 shows the size-detection no-data message.
                            Call tuusin_NG_Data_sousin(28, 0)
                        End If
                    End If
                    SIZE_Saidai.Tag = ""


                ' Minimum size detection. It follows the same sequence as 27, with GMIN, and reads
                ' ?PRM,32 with 20 as the third argument.
                Case 29 '最小設定
                    If SIZE_Sokudo.Text = "" Then
                        MsgBox(SelectMessage.message_speed_data_error, MsgBoxStyle.Critical, SelectMessage.title_error)
                        Exit Select
                    End If
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    End If
                    err_chk = tuusin_kakunin(0)
                    If err_chk = 0 Then
                        Application.DoEvents()
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        Call command_sousin("ORG")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, "", True)

                        IsMoving = True
                        Do While IsMoving = True
                            ActPosMoveTimer.Enabled = True
                            Do While ActPosMoveTimer.Enabled = True
                                Application.DoEvents()
                            Loop
                            Call command_sousin("?MOVE")
                            no_reply_error = False
                            Call jusin_kaisuu_hyouji(1, 15, 32, True)
                            If tuusin_error Or Stop_Command Then
                                IsMoving = False
                                Call Bar_End()
                                Call command_sousin("?POS")
                                no_reply_error = False
                                Call jusin_kaisuu_hyouji(1, 15, 30, True)
                                If no_reply_error = False Then
                                    Call tuusin_NG_Data_sousin(Button_Command, 0)
                                End If
                                GoTo LOOP_END
                            End If
                            Application.DoEvents()
                            Call command_sousin("?POS")
                            ' no_reply_error is not reset before this ?POS read, unlike the
                            ' matching step in 27.
                            Call jusin_kaisuu_hyouji(1, 15, 30, True)
                            If IsMoving = False Then
                                Call tuusin_Data_jusin(30)
                            End If
                        Loop
                    End If
                    Application.DoEvents()
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    ' The minimum measurement uses SIZE_Saidai.Tag for its result, the same
                    ' control as the maximum case.
                    SIZE_Saidai.Tag = ""
                    If SIZE_Houkou.SelectedIndex = 0 Then
                        Call command_sousin("GMIN,C," & SIZE_Sokudo.Text & "," & SIZE_Hajiryoku.Text)
                    Else
                        Call command_sousin("GMIN,O," & SIZE_Sokudo.Text & "," & SIZE_Hajiryoku.Text)
                    End If

                    no_reply_error = False
                    Call jusin_kaisuu_hyouji(1, 15, "", True)
                    IsMoving = True
                    Do While IsMoving
                        ActPosMoveTimer.Enabled = True
                        Do While ActPosMoveTimer.Enabled = True
                            Application.DoEvents()
                        Loop
                        Call command_sousin("?MOVE")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 33, True)
                        If tuusin_error Or Stop_Command Then
                            IsMoving = False
                            Call Bar_End()
                            Call command_sousin("?TPOS")
                            no_reply_error = False
                            Call jusin_kaisuu_hyouji(1, 15, 30, True)
                            If no_reply_error = False Then
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                            GoTo LOOP_END
                        End If
                        Application.DoEvents()
                        Call command_sousin("?TPOS")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, 30, True)
                    Loop
                    Call command_sousin("?PRM,32")
                    no_reply_error = False
                    Call jusin_kaisuu_hyouji(1, 15, 20, True)
                    If SIZE_Saidai.Tag = "OK" Then
                        Call command_sousin("STOP")
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 15, "", False)
                        Stop_Command = True
                        ' Code 29 reports size detection OK, the same message as 27.
                        Call tuusin_Data_jusin(Button_Command)
                    ElseIf SIZE_Saidai.Tag = "NG" Then
                        If no_reply_error = False Then
                            Call tuusin_NG_Data_sousin(28, 0)
                        End If
                    End If
                    SIZE_Saidai.Tag = ""

                ' Codes 33 and 34 both report message_send_complete after the refresh.
                Case 33
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    End If

                    Application.DoEvents()
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    ' Row 19's column 0 supplies the parameter number; value 1 is written here and
                    ' 0 in Case 34. ?PRM,33 is then read to refresh the display.
                    send_data = "WPRM," & DataGridViewPRM.Item(0, 19).Value & ",1"
                    Call command_sousin(send_data)
                    Call jusin_kaisuu_hyouji(1, 100, "", True)
                    ' outou is tested here rather than tuusin_error. A set tuusin_error is left
                    ' for tuusin_Data_jusin, which then shows the error message.
                    If outou = False Then
                        ' Leaves the command loop entirely through the error handler when the
                        ' write got no reply.
                        GoTo ERROR_SYORI
                    End If
                    Call command_sousin("?PRM,33")
                    Call jusin_kaisuu_hyouji(1, 15, 21, True)
                    Call tuusin_Data_jusin(Button_Command)

                Case 34
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    End If
                    Application.DoEvents()
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    send_data = "WPRM," & DataGridViewPRM.Item(0, 19).Value & ",0"
                    Call command_sousin(send_data)
                    Call jusin_kaisuu_hyouji(1, 100, "", True)
                    If outou = False Then
                        GoTo ERROR_SYORI
                    End If
                    Call command_sousin("?PRM,33")
                    Call jusin_kaisuu_hyouji(1, 15, 21, True)
                    Call tuusin_Data_jusin(Button_Command)

                ' Writes the maximum and minimum position boxes to the parameters of rows 17 and
                ' 18, then reads ?PRM,31 and ?PRM,32 back. Both boxes must be non-empty or a
                ' message is shown and nothing is sent.
                Case 32
                    If SIZE_Saidai_Iti.Text = "" Then
                        MsgBox(SelectMessage.message_max_pos_data_error, MsgBoxStyle.Critical, SelectMessage.title_error)
                    ElseIf SIZE_Saisyou_Iti.Text = "" Then
                        MsgBox(SelectMessage.message_min_pos_data_error, MsgBoxStyle.Critical, SelectMessage.title_error)
                    Else
                        err_chk = tuusin_kakunin(Button_Command)
                        If err_chk = 1 Then
                            Exit Select
                        End If
                        Application.DoEvents()
                        Call jusin_kaisuu_hyoujinashi_Saisyo()
                        ' Positions are sent in hundredths: 12.34 in the box is written as 1234.
                        ' Rows 17 and 18 are shown as the stored value divided by 100 after a
                        ' parameter write.
                        send_data = "WPRM," & DataGridViewPRM.Item(0, 17).Value & "," & CDbl(SIZE_Saidai_Iti.Text) * 100
                        Call command_sousin(send_data)
                        no_reply_error = False
                        Call jusin_kaisuu_hyouji(1, 100, "", True)
                        ' outou False sends control to the error handler and ends the loop.
                        ' Otherwise a set tuusin_error reports the failure and skips the minimum
                        ' write.
                        If outou = False Then
                            GoTo ERROR_SYORI
                        End If
                        If tuusin_error Then
                            Call Bar_End()
                            If no_reply_error = False Then
                                ' Code 32 has no branch in tuusin_NG_Data_sousin, so the generic
                                ' receive error is shown.
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                            End If
                        Else
                            send_data = "WPRM," & DataGridViewPRM.Item(0, 18).Value & "," & CDbl(SIZE_Saisyou_Iti.Text) * 100
                            Call command_sousin(send_data)
                            no_reply_error = False
                            Call jusin_kaisuu_hyouji(1, 100, "", True)
                            If outou = False Then
                                GoTo ERROR_SYORI
                            End If
                            If tuusin_error Then
                                Call Bar_End()
                                If no_reply_error = False Then
                                    Call tuusin_NG_Data_sousin(Button_Command, 0)
                                End If
                            Else
                                Call command_sousin("?PRM,31")
                                Call jusin_kaisuu_hyouji(1, 15, 19, True)
                                Call command_sousin("?PRM,32")
                                Call jusin_kaisuu_hyouji(1, 15, 20, True)
                                ' Code 32 reports size sent.
                                Call tuusin_Data_jusin(Button_Command)
                            End If
                        End If
                    End If

                ' Direct teaching. It checks ?PRM,35, homes, and keeps reading the target position
                ' until Teach_End is set elsewhere. It then stores the position and homes again.
                Case 40
                    ' Numeric input and teaching playback are disabled for the case; the error and
                    ' finish paths below re-enable Suuti_Input.
                    Suuti_Input.Enabled = False
                    Teach_Input.Enabled = False
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Suuti_Input.Enabled = True
                        Teach_Set.Enabled = True
                        Suuti_Input.Checked = True
                    Else
                        Call command_sousin("?PRM,35")
                        Call jusin_kaisuu_hyouji(1, 15, 16, True)
                        If tuusin_error Then
                            Call Bar_End()
                            ' Code 40 shows the size-detection NG message. Unlike most cases,
                            ' no_reply_error is not consulted before the report.
                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                            Teach_Set.Enabled = True
                            Suuti_Input.Enabled = True
                            Exit Select
                        Else
                            ' The user must dismiss this box before ORG is sent; the loop makes no
                            ' progress until then.
                            Call MsgBox(SelectMessage.message_org_check, MsgBoxStyle.OkOnly, SelectMessage.title_direct_teach)
                            Call command_sousin("ORG")
                            Call jusin_kaisuu_hyouji(1, 15, "", True)

                            IsMoving = True
                            Do While IsMoving = True
                                ActPosMoveTimer.Enabled = True
                                Do While ActPosMoveTimer.Enabled = True
                                    Application.DoEvents()
                                Loop
                                Call command_sousin("?MOVE")
                                Call jusin_kaisuu_hyouji(1, 15, 32, True)
                                If tuusin_error Or Stop_Command Then
                                    IsMoving = False
                                    Call Bar_End()
                                    Call command_sousin("?POS")
                                    Call jusin_kaisuu_hyouji(1, 15, 30, True)
                                    Call tuusin_NG_Data_sousin(Button_Command, 0)
                                    GoTo LOOP_END
                                End If
                                Application.DoEvents()
                                Call command_sousin("?POS")
                                Call jusin_kaisuu_hyouji(1, 15, 30, True)
                            Loop
                        End If
                        ' Checked again after the homing loop because an error ends that loop with
                        ' a GoTo, while a normal end leaves both flags False.
                        If tuusin_error Or Stop_Command Then
                            Call Bar_End()
                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                            Teach_Set.Enabled = True
                            Suuti_Input.Enabled = True
                        Else
                            ' Code 40 reports direct teach set. The teaching loop starts only
                            ' after this message is dismissed.
                            Call tuusin_Data_jusin(Button_Command)
                            Teach_End = False
                            Call First_syori()
                            Suuti_Input.Enabled = True
                            Teach_Set.Enabled = True
                            ' Teach_End is never set inside this loop. It ends only when something
                            ' outside, such as a button handler run through DoEvents, sets it.
                            Do Until Teach_End = True
                                ActPosMoveTimer.Enabled = True
                                Do While ActPosMoveTimer.Enabled = True
                                    Application.DoEvents()
                                Loop
                                ' Mokuhyou chooses how the ?TPOS reply is handled, 26 when checked
                                ' and 27 otherwise; the command sent is the same either way.
                                If Mokuhyou.Checked = True Then
                                    Call command_sousin("?TPOS")
                                    Call jusin_kaisuu_hyouji(1, 15, 26, True) '移動時間or停止時間
                                    受信データ.Text = ""
                                Else
                                    Call command_sousin("?TPOS")
                                    Call jusin_kaisuu_hyouji(1, 15, 27, True) '移動時間or停止時間
                                    受信データ.Text = ""
                                End If
                            Loop
                            ' An empty Suuti_Input.Tag means teaching finished normally, so the
                            ' position is stored (unless Mokuhyou is checked) and the axis homed. A
                            ' non-empty Tag is cleared and only the end message is shown.
                            If Suuti_Input.Tag = "" Then
                                If Mokuhyou.Checked = True Then
                                    Call MsgBox(SelectMessage.message_org_check, MsgBoxStyle.OkOnly, SelectMessage.title_teaching)
                                Else
                                    ' The taught position is sent in hundredths: 12.5 becomes
                                    ' "WPRM,35,1250".
                                    send_data = "WPRM,35," & CSng(Teach_Pos.Text) * 100
                                    Call command_sousin(send_data)
                                    Call jusin_kaisuu_hyouji(1, 100, "", True)
                                    If outou = False Then
                                        GoTo ERROR_SYORI
                                    End If
                                    ' Reported with code 40, the size-detection NG message, and
                                    ' the case ends without the final homing.
                                    If tuusin_error Then
                                        Call Bar_End()
                                        Call tuusin_NG_Data_sousin(Button_Command, 0)
                                        Exit Select
                                    End If
                                End If
                                ' Homes again after the position is stored, or at once when
                                ' Mokuhyou is checked.
                                Call command_sousin("ORG")
                                Call jusin_kaisuu_hyouji(1, 15, "", True)
                                IsMoving = True
                                Do While IsMoving = True
                                    ActPosMoveTimer.Enabled = True
                                    Do While ActPosMoveTimer.Enabled = True
                                        Application.DoEvents()
                                    Loop
                                    Call command_sousin("?MOVE")
                                    Call jusin_kaisuu_hyouji(1, 15, 32, True)
                                    If tuusin_error Or Stop_Command Then
                                        IsMoving = False
                                        Call Bar_End()
                                        Call command_sousin("?POS")
                                        Call jusin_kaisuu_hyouji(1, 15, 30, True)
                                        Call tuusin_NG_Data_sousin(Button_Command, 0)
                                        GoTo LOOP_END
                                    End If
                                    Application.DoEvents()
                                    Call command_sousin("?POS")
                                    Call jusin_kaisuu_hyouji(1, 15, 30, True)
                                Loop
                                Call MsgBox(SelectMessage.message_complete, MsgBoxStyle.OkOnly, SelectMessage.title_teaching)
                            Else
                                Suuti_Input.Tag = ""
                                Call MsgBox(SelectMessage.message_direct_teach_end, MsgBoxStyle.OkOnly, SelectMessage.title_teaching)
                            End If
                        End If
                    End If

                ' Teaching playback. It checks ?PRM,35 and ?ORG, asks whether to home, and on Yes
                ' enables the Kai and Hei jog controls.
                Case 41
                    ' Numeric and direct input are disabled for the case; each path that ends it
                    ' re-enables Suuti_Input.
                    Suuti_Input.Enabled = False
                    Direct_Input.Enabled = False
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Suuti_Input.Enabled = True
                        Direct_Input.Enabled = True
                        Suuti_Input.Checked = True
                    Else
                        Call command_sousin("?PRM,35")
                        Call jusin_kaisuu_hyouji(1, 15, 16, True)
                        If tuusin_error Then
                            Call Bar_End()
                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                            Suuti_Input.Enabled = True
                            Direct_Input.Enabled = True
                            Exit Select
                        End If
                        ' The ?ORG query must answer before the user is asked. A failure
                        ' re-enables both input modes and ends the case.
                        Call command_sousin("?ORG")
                        Call jusin_kaisuu_hyouji(1, 15, 1, True)
                        If tuusin_error Then
                            Call Bar_End()
                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                            Suuti_Input.Enabled = True
                            Direct_Input.Enabled = True
                            Exit Select
                        End If
                        ' Yes homes the axis and then enables the Kai and Hei controls with bold
                        ' fonts. No leaves the teaching mode and returns to numeric input.
                        hanbetsu = MsgBox(SelectMessage.message_qorg, MsgBoxStyle.YesNo, SelectMessage.title_teaching_playback)
                        Select Case hanbetsu
                            Case MsgBoxResult.Yes
                                Call MsgBox(SelectMessage.message_org_check, MsgBoxStyle.OkOnly, SelectMessage.title_teaching)
                                Call command_sousin("ORG")
                                Call jusin_kaisuu_hyouji(1, 15, "", True)

                                IsMoving = True
                                Do While IsMoving = True
                                    ActPosMoveTimer.Enabled = True
                                    Do While ActPosMoveTimer.Enabled = True
                                        Application.DoEvents()
                                    Loop
                                    Call command_sousin("?MOVE")
                                    Call jusin_kaisuu_hyouji(1, 15, 32, True)
                                    If tuusin_error Or Stop_Command Then
                                        IsMoving = False
                                        Call Bar_End()
                                        Call command_sousin("?POS")
                                        Call jusin_kaisuu_hyouji(1, 15, 30, True)
                                        Call tuusin_NG_Data_sousin(Button_Command, 0)
                                        GoTo LOOP_END_2
                                    End If
                                    Application.DoEvents()
                                    Call command_sousin("?POS")
                                    Call jusin_kaisuu_hyouji(1, 15, 30, True)
                                Loop

                                If tuusin_error Or Stop_Command Then
                                    Call Bar_End()
                                    Call tuusin_NG_Data_sousin(Button_Command, 0)
                                    Suuti_Input.Enabled = True
                                    Direct_Input.Enabled = True
                                    GoTo LOOP_END_2
                                Else
                                    ' Code 41 reports teaching playback set.
                                    Call tuusin_Data_jusin(Button_Command)
                                    Suuti_Input.Enabled = True
                                    Kai.Enabled = True
                                    Hei.Enabled = True
                                    Call First_syori()
                                    Teach_Set.Enabled = True
                                    ' Bold fonts mark the jog controls as active. They are built
                                    ' from the current fonts, so family and size stay unchanged.
                                    Hei.Font = New Drawing.Font(Hei.Font, FontStyle.Bold)
                                    Kai.Font = New Drawing.Font(Kai.Font, FontStyle.Bold)
                                End If

                            Case MsgBoxResult.No
                                ' No calls last_syori at once and returns to numeric input without
                                ' homing.
                                Call last_syori()
                                Suuti_Input.Enabled = True
                                Direct_Input.Enabled = True
                                Suuti_Input.Checked = True
                        End Select
                    End If
' Jumping here only ends Case 41. Execution then reaches End Select and LOOP_END like any other
' case.
LOOP_END_2:
                ' Minus-direction jog. It repeats until Stop_Command is set or Mouse_Leave_Check
                ' returns 1.
                Case 42
                    ' Cleared on entry, so only a stop request raised during this jog takes
                    ' effect.
                    kaihei_stop = False
                    Do While Stop_Command = False
                        受信データ.Text = ""
                        ' The first three passes send a single step X- each. From the fourth pass
                        ' on the case sends XDEC instead. kai_count and hei_count are reset to 0
                        ' only when kaihei_stop is seen.
                        Select Case kai_count
                            Case 0, 1, 2
                                kai_count = kai_count + 1
                                Call command_sousin("X-")
                                Call jusin_kaisuu_hyouji(1, 15, "", True)
                                IsMoving = True
                                Do While IsMoving = True
                                    ActPosMoveTimer.Enabled = True
                                    Do While ActPosMoveTimer.Enabled = True
                                        Application.DoEvents()
                                    Loop
                                    Call command_sousin("?MOVE")
                                    ' Jog exchanges pass 30 as the second argument, where most
                                    ' other polls pass 15.
                                    Call jusin_kaisuu_hyouji(1, 30, 32, True)
                                    ' No Exit Do here: clearing IsMoving ends the loop after the
                                    ' trailing ?TPOS poll below, not at once.
                                    If tuusin_error Or Stop_Command Then
                                        IsMoving = False
                                        Call Bar_End()
                                        Call command_sousin("?TPOS")
                                        Call jusin_kaisuu_hyouji(1, 30, 30, True)
                                        If tuusin_error Then
                                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                                        End If
                                    End If
                                    Application.DoEvents()
                                    Call command_sousin("?TPOS")
                                    Call jusin_kaisuu_hyouji(1, 30, 30, True)

                                Loop
                                ' After a single step, a pending stop request resets both counters
                                ' and sends STOP. Setting Stop_Command ends the outer jog loop
                                ' after the closing ?TPOS read.
                                If kaihei_stop = True Then
                                    kai_count = 0
                                    hei_count = 0
                                    Call command_sousin("STOP")
                                    Call jusin_kaisuu_hyouji(1, 30, 25, False)
                                    Stop_Command = True
                                End If
                            Case Else
                                Call command_sousin("XDEC")
                                Call jusin_kaisuu_hyouji(1, 15, "", True)
                                IsMoving = True
                                Do While IsMoving = True
                                    ActPosMoveTimer.Enabled = True
                                    Do While ActPosMoveTimer.Enabled = True
                                        Application.DoEvents()
                                    Loop
                                    ' Checked both before and after the ?MOVE poll. A STOP request
                                    ' is therefore sent at the next poll either way, and
                                    ' Stop_Command then ends the outer jog loop.
                                    If kaihei_stop = True Then
                                        kai_count = 0
                                        hei_count = 0
                                        Call command_sousin("STOP")
                                        Call jusin_kaisuu_hyouji(1, 30, 25, False)
                                        Stop_Command = True
                                    End If
                                    Call command_sousin("?MOVE")
                                    Call jusin_kaisuu_hyouji(1, 30, 32, True)
                                    If tuusin_error Or Stop_Command Then
                                        IsMoving = False
                                        Call Bar_End()
                                        Call command_sousin("?TPOS")
                                        Call jusin_kaisuu_hyouji(1, 30, 30, True)
                                        If tuusin_error Then
                                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                                        End If
                                    End If
                                    If kaihei_stop = True Then
                                        kai_count = 0
                                        hei_count = 0
                                        Call command_sousin("STOP")
                                        Call jusin_kaisuu_hyouji(1, 30, 25, False)
                                        Stop_Command = True
                                    End If
                                    Application.DoEvents()
                                    Call command_sousin("?TPOS")
                                    Call jusin_kaisuu_hyouji(1, 30, 30, True)
                                Loop
                        End Select
                        ' Each jog pass ends with one more ?TPOS read, handled as 26 or 27
                        ' according to Mokuhyou, as in direct teaching.
                        If Mokuhyou.Checked = True Then

                            Call command_sousin("?TPOS")
                            Call jusin_kaisuu_hyouji(1, 30, 26, True)
                        Else
                            Call command_sousin("?TPOS")
                            Call jusin_kaisuu_hyouji(1, 30, 27, True)
                        End If
                        ' A return of 1 ends jogging even while Stop_Command is still False.
                        If Mouse_Leave_Check() = 1 Then '↓↓↓↓↓↓↓ 2015.10.26Ver1.9　インターフェース統一　M03
                            Exit Do '2015.10.30　
                        End If
                    Loop
                Case 43
                    kaihei_stop = False
                    Do While Stop_Command = False
                        受信データ.Text = ""
                        ' Mirrors Case 42 with X+ and XINC, counting presses in hei_count.
                        Select Case hei_count
                            Case 0, 1, 2
                                hei_count = hei_count + 1
                                Call command_sousin("X+")
                                Call jusin_kaisuu_hyouji(1, 15, "", True)
                                IsMoving = True
                                Do While IsMoving = True
                                    ActPosMoveTimer.Enabled = True
                                    Do While ActPosMoveTimer.Enabled = True
                                        Application.DoEvents()
                                    Loop
                                    Call command_sousin("?MOVE")
                                    Call jusin_kaisuu_hyouji(1, 30, 32, True)
                                    If tuusin_error Or Stop_Command Then
                                        IsMoving = False
                                        Call Bar_End()
                                        Call command_sousin("?TPOS")
                                        Call jusin_kaisuu_hyouji(1, 30, 30, True)
                                        If tuusin_error Then
                                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                                        End If
                                    End If
                                    Application.DoEvents()
                                    Call command_sousin("?TPOS")
                                    Call jusin_kaisuu_hyouji(1, 30, 30, True)
                                Loop
                                If kaihei_stop = True Then
                                    kai_count = 0
                                    hei_count = 0
                                    Call command_sousin("STOP")
                                    Call jusin_kaisuu_hyouji(1, 30, 25, False)
                                    Stop_Command = True
                                End If
                            Case Else
                                Call command_sousin("XINC")
                                Call jusin_kaisuu_hyouji(1, 15, "", True)
                                IsMoving = True
                                Do While IsMoving = True
                                    ActPosMoveTimer.Enabled = True
                                    Do While ActPosMoveTimer.Enabled = True
                                        Application.DoEvents()
                                    Loop
                                    If kaihei_stop = True Then
                                        kai_count = 0
                                        hei_count = 0
                                        Call command_sousin("STOP")
                                        Call jusin_kaisuu_hyouji(1, 30, 25, False)
                                        Stop_Command = True
                                    End If
                                    Call command_sousin("?MOVE")
                                    Call jusin_kaisuu_hyouji(1, 30, 32, True)
                                    If tuusin_error Or Stop_Command Then
                                        IsMoving = False
                                        Call Bar_End()
                                        Call command_sousin("?TPOS")
                                        Call jusin_kaisuu_hyouji(1, 30, 30, True)
                                        If tuusin_error Then
                                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                                        End If
                                    End If
                                    If kaihei_stop = True Then
                                        kai_count = 0
                                        hei_count = 0
                                        Call command_sousin("STOP")
                                        Call jusin_kaisuu_hyouji(1, 30, 25, False)
                                        Stop_Command = True
                                    End If
                                    Application.DoEvents()
                                    Call command_sousin("?TPOS")
                                    Call jusin_kaisuu_hyouji(1, 30, 30, True)
                                Loop
                        End Select
                        If Mokuhyou.Checked = True Then

                            Call command_sousin("?TPOS")
                            Call jusin_kaisuu_hyouji(1, 30, 26, True)
                        Else
                            Call command_sousin("?TPOS")
                            Call jusin_kaisuu_hyouji(1, 30, 27, True)
                        End If
                        If Mouse_Leave_Check() = 1 Then '↓↓↓↓↓↓↓ 2015.10.26Ver1.9　インターフェース統一　M03
                            Exit Do '2015.10.30　
                        End If
                    Loop
                ' Homing with no link check. Completion is reported as code 44, which uses the
                ' generic completion message.
                Case 44
                    Call Bar_Start()
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    Call command_sousin("ORG")
                    Call jusin_kaisuu_hyouji(1, 15, "", True)
                    IsMoving = True
                    Do While IsMoving = True
                        ActPosMoveTimer.Enabled = True
                        Do While ActPosMoveTimer.Enabled = True
                            Application.DoEvents()
                        Loop
                        Call command_sousin("?MOVE")
                        Call jusin_kaisuu_hyouji(1, 15, 32, True)
                        If tuusin_error Or Stop_Command Then
                            IsMoving = False
                            Call Bar_End()
                            Call command_sousin("?POS")
                            Call jusin_kaisuu_hyouji(1, 15, 30, True)
                            Call tuusin_NG_Data_sousin(Button_Command, 0)
                            GoTo LOOP_END
                        End If
                        Application.DoEvents()
                        Call command_sousin("?POS")
                        Call jusin_kaisuu_hyouji(1, 15, 30, True)

                    Loop
                    Call Bar_End()
                    Call tuusin_Data_jusin(Button_Command)

                ' Writes the row 20 value to parameter 35 and then homes unless Mokuhyou is
                ' checked. The result of the write is not tested before homing.
                Case 39
                    Call Bar_Start()
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    ' Parameter number 35 is fixed here, where cases 33 and 34 take theirs from
                    ' column 0 of row 19.
                    Call command_sousin("WPRM,35," & DataGridViewPRM.Item(1, 20).Value)
                    Call jusin_kaisuu_hyouji(1, 100, "", True)
                    Call Bar_End()
                    ' Case 39 homes afterwards unless Mokuhyou is checked. Case 46 writes the
                    ' same row 20 value without homing.
                    If Mokuhyou.Checked = True Then
                        '特に無し
                    Else
                        Call command_sousin("ORG")
                        Call jusin_kaisuu_hyouji(1, 15, "", True)
                        IsMoving = True
                        Do While IsMoving = True
                            ActPosMoveTimer.Enabled = True
                            Do While ActPosMoveTimer.Enabled = True
                                Application.DoEvents()
                            Loop
                            Call command_sousin("?MOVE")
                            Call jusin_kaisuu_hyouji(1, 15, 32, True)
                            If tuusin_error Or Stop_Command Then
                                IsMoving = False
                                Call Bar_End()
                                Call command_sousin("?POS")
                                Call jusin_kaisuu_hyouji(1, 15, 30, True)
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                                GoTo LOOP_END
                            End If
                            Application.DoEvents()
                            Call command_sousin("?POS")
                            Call jusin_kaisuu_hyouji(1, 15, 30, True)
                        Loop
                    End If
                    Call tuusin_Data_jusin(Button_Command)
                Case 46
                    Call Bar_Start()
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    Call command_sousin("WPRM,35," & DataGridViewPRM.Item(1, 20).Value)
                    Call jusin_kaisuu_hyouji(1, 100, "", True)
                    Call Bar_End()
                    ' Code 46 reports through the generic completion message, like 39 and 44.
                    Call tuusin_Data_jusin(Button_Command)

                ' Position read: one ?POS exchange, then the completion box, whatever the reply
                ' was.
                Case 48
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    Call command_sousin("?POS")
                    Call jusin_kaisuu_hyouji(1, 15, 30, True)
                    Call MsgBox(SelectMessage.message_complete, MsgBoxStyle.OkOnly, SelectMessage.title_reseive)
                ' I/O poll. It sends ?PDIO with the fourth argument False, and the end of the pass
                ' skips last_syori for this command.
                Case 49
                    受信データ.Text = ""
                    Call command_sousin("?PDIO")
                    Call jusin_kaisuu_hyouji(1, 15, 10, False)
                    ' No reply to ?PDIO greys every I/O indicator and clears the position, so no
                    ' state from an earlier poll stays on screen.
                    If outou = False Then
                        O_HOLD.BackColor = Color.WhiteSmoke
                        O_INPOS.BackColor = Color.WhiteSmoke
                        O_BUSY.BackColor = Color.WhiteSmoke
                        O_READY.BackColor = Color.WhiteSmoke
                        II_ORG.BackColor = Color.WhiteSmoke
                        I_STOP.BackColor = Color.WhiteSmoke
                        I_START.BackColor = Color.WhiteSmoke
                        I_P4.BackColor = Color.WhiteSmoke
                        I_P3.BackColor = Color.WhiteSmoke
                        I_P2.BackColor = Color.WhiteSmoke
                        I_P1.BackColor = Color.WhiteSmoke
                        I_P0.BackColor = Color.WhiteSmoke
                        NOW_POS.Text = ""

                    End If
                ' Switches to the chain-check form. It clears the address list and all sixteen
                ' indicators, starts that form's timer, and hides this form.
                Case 11

                    Act_No.Text = ""
                    Act_No.Items.Clear()

                    DG_Chain_Check.CheckBox0.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox1.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox2.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox3.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox4.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox5.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox6.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox7.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox8.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox9.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox10.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox11.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox12.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox13.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox14.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox15.BackColor = Color.WhiteSmoke
                    ' The chain-check form's timer is enabled before the form is shown. This form
                    ' is then hidden, and the loop keeps running.
                    DG_Chain_Check.Timer2.Enabled = True
                    Application.DoEvents()
                    ' Cleared before the chain-check form is shown.
                    DataList.InitContorol = False
                    DG_Chain_Check.Show()
                    ' The loop keeps running after the hide, and the end-of-pass rules pick the
                    ' next command as usual.
                    Me.Hide()

                Case 50
                    ' The port is closed before the COM list is rebuilt and the settings form
                    ' shown. After this case the loop exits.
                    ComSetForm.SerialPort1.Close()
                    ' outou is cleared along with the port, so no later test sees the reply state
                    ' from before the close.
                    outou = False
                    ' The selected point returns to row 0, shown as "00".
                    Pnt_Grid = 0
                    SelectNoLabel.Text = String.Format("{0:D2}", CInt(Pnt_Grid))
                    ' Timer2 and Timer3 are stopped and T_Time cleared before the settings form is
                    ' shown.
                    Timer2.Enabled = False
                    Timer3.Enabled = False
                    T_Time = False
                    ComSetForm.COM_BOX.Text = ""
                    ComSetForm.COM_BOX.Items.Clear()
                    ' Runs after the COM list and text are emptied, so it fills the list from
                    ' nothing.
                    Call ComSetForm.COM_Settei_Again()
                    ComSetForm.Show()
                    Err_Rireki1.Text = ""
                    Err_Rireki2.Text = ""
                    Err_Rireki3.Text = ""
                    Err_Rireki4.Text = ""
                    Act_No.Text = ""
                    Act_No.Items.Clear()
                    SettingTabControl.SelectedTab = PointTabPage
                    Application.DoEvents()
                    ' Each scroll reset is followed by DoEvents, so the tab change and both scroll
                    ' positions are applied before the form hides.
                    DataGridViewPNT.FirstDisplayedScrollingRowIndex = 0
                    Application.DoEvents()
                    DataGridViewPRM.FirstDisplayedScrollingRowIndex = 0
                    Application.DoEvents()
                    Me.Hide()
                    DG_Chain_Check.CheckBox0.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox1.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox2.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox3.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox4.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox5.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox6.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox7.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox8.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox9.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox10.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox11.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox12.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox13.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox14.BackColor = Color.WhiteSmoke
                    DG_Chain_Check.CheckBox15.BackColor = Color.WhiteSmoke
                    ' This Exit Do sits directly in the Select, so it leaves the outer command
                    ' loop. Together with the error handler it is the only way out of M_LOOP_1.
                    ' Execution continues at LOOP_END_3, which calls last_syori and exits.
                    Exit Do

                ' DEMO is sent after a link check; no reply is read and no report is made in this
                ' pass.
                Case 53
                    Application.DoEvents()
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    End If
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    ' DEMO and DS are sent without waiting for a reply in this pass.
                    Call command_sousin("DEMO")
                ' DS is sent with no link check and no report.
                Case 54
                    Application.DoEvents()
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    Call command_sousin("DS")
                ' Free-terminal pass. It runs again on every pass while tab 1 is selected.
                Case 57
                    Application.DoEvents()
                    Call First_syori()
                    ' Receive runs before the optional send on every pass, so replies to the
                    ' previous pass's send are collected first.
                    Call command_jusin_free()
                    ' Data is read on every pass but sent only while SendTiming is True.
                    If SendTiming = True Then
                        Call command_sousin_free()
                    End If
                    Application.DoEvents()
                    clock_text = My.Computer.Clock.LocalTime
                    ' Drops the last three characters of the time text, so a value ending in ":ss"
                    ' loses its seconds.
                    Clock_Hyouji.Text = Mid(clock_text, 1, Len(clock_text) - 3)
                ' Multi-unit monitor pass, run again on every pass while tab 2 is selected. It
                ' refreshes the clock first and then polls up to sixteen addresses.
                Case 60
                    clock_text = My.Computer.Clock.LocalTime
                    Clock_Hyouji.Text = Mid(clock_text, 1, Len(clock_text) - 3)
                    Application.DoEvents()

                    受信データ.Text = ""
                    ' One pass covers addresses 0 to 15. Each waits for Timer1 (Interval 20 ms) to
                    ' be disabled before its query.
                    For i = 0 To 15
                        Timer1.Interval = 20
                        Timer1.Enabled = True
                        Do While Timer1.Enabled = True
                            Application.DoEvents()
                        Loop
                        ' The initializer runs on every iteration. Without it a True from the
                        ' previous address would carry over and poll an unchecked unit.
                        Dim result As Boolean = False
                        ' Only addresses that DataList.IsController marks and whose checkbox is
                        ' ticked are polled. Every other address, and any polled address whose
                        ' reply fails, has its monitor entry cleared so stale readings are not
                        ' shown.
                        If DataList.IsController(i) = True Then
                            ' Picks the checkbox matching address i; for a given i at most one
                            ' branch applies.
                            If i = 0 And AdressCheckBox0.Checked = True Then
                                result = True
                            ElseIf i = 1 And AdressCheckBox1.Checked = True Then
                                result = True
                            ElseIf i = 2 And AdressCheckBox2.Checked = True Then
                                result = True
                            ElseIf i = 3 And AdressCheckBox3.Checked = True Then
                                result = True
                            ElseIf i = 4 And AdressCheckBox4.Checked = True Then
                                result = True
                            ElseIf i = 5 And AdressCheckBox5.Checked = True Then
                                result = True
                            ElseIf i = 6 And AdressCheckBox6.Checked = True Then
                                result = True
                            ElseIf i = 7 And AdressCheckBox7.Checked = True Then
                                result = True
                            ElseIf i = 8 And AdressCheckBox8.Checked = True Then
                                result = True
                            ElseIf i = 9 And AdressCheckBox9.Checked = True Then
                                result = True
                            ElseIf i = 10 And AdressCheckBox10.Checked = True Then
                                result = True
                            ElseIf i = 11 And AdressCheckBox11.Checked = True Then
                                result = True
                            ElseIf i = 12 And AdressCheckBox12.Checked = True Then
                                result = True
                            ElseIf i = 13 And AdressCheckBox13.Checked = True Then
                                result = True
                            ElseIf i = 14 And AdressCheckBox14.Checked = True Then
                                result = True
                            ElseIf i = 15 And AdressCheckBox15.Checked = True Then
                                result = True
                            End If
                            If result = True Then
                                ' Builds the frame "@<address>,?PDIO" followed by CR in bytes 0 to
                                ' 8. Byte 9 holds a zero, and PutSendDataPosition is set to 9, the
                                ' count of bytes before it.
                                DataList.SendFreeData(0) = &H40 '@
                                ' Turns address 0 to 15 into one hex digit: 3 + &H30 = &H33 "3",
                                ' and 11 + &H37 = &H42 "B". The frame for address 11 is therefore
                                ' "@B,?PDIO".
                                If i < 10 Then
                                    DataList.SendFreeData(1) = i + &H30
                                Else
                                    DataList.SendFreeData(1) = i + &H37
                                End If
                                DataList.SendFreeData(2) = &H2C ','
                                DataList.SendFreeData(3) = &H3F '?
                                DataList.SendFreeData(4) = &H50 'P
                                DataList.SendFreeData(5) = &H44 'D
                                DataList.SendFreeData(6) = &H49 'I
                                DataList.SendFreeData(7) = &H4F 'O
                                DataList.SendFreeData(8) = &HD 'CR
                                DataList.SendFreeData(9) = 0
                                PutSendDataPosition = 9
                                受信データ.Text = 受信データ.Text & System.Text.Encoding.GetEncoding(932).GetString(DataList.SendFreeData)
                                Call jusin_kaisuu_hyoujinashi_Saisyo()

                                Call command_sousin_free()
                                ' Set after the query is sent but before its reply is awaited, so
                                ' code reading AllMonitorNo while the reply is handled sees this
                                ' address.
                                DataList.AllMonitorNo = i
                                Application.DoEvents()
                                受信データ.Text = 受信データ.Text & vbCrLf
                                ' Cleared for each address, so a failure on one unit empties only
                                ' that unit's monitor entry.
                                tuusin_error = False
                                ' Monitor reads pass 3 as the second argument and False as the
                                ' fourth.
                                Call jusin_kaisuu_hyouji(1, 3, 31, False)
                                If tuusin_error Then
                                    DataList.AllMonitorData(i) = ""
                                End If
                            Else
                                DataList.AllMonitorData(i) = ""
                            End If
                        Else
                            DataList.AllMonitorData(i) = ""
                        End If
                    Next

                    ' Called once after all sixteen addresses, so the monitor display updates with
                    ' the whole set at once.
                    Call AllMonitorSetting()
                    Application.DoEvents()

                ' Repeat test. Each cycle runs action 1, waits the first dwell, runs action 3,
                ' waits the second dwell and counts itself. It ends when the count in
                ' EasyTimes1TextBox is reached or a check fails.
                Case 58
                    Application.DoEvents()
                    err_chk = tuusin_kakunin(Button_Command)
                    If err_chk = 1 Then
                        Exit Select
                    End If
                    Call jusin_kaisuu_hyoujinashi_Saisyo()
                    ' easy_end is not set inside this case. The loop ends through its Exit Do
                    ' paths, a GoTo, or easy_end being set during a DoEvents.
                    easy_end = False
                    easy_now_counter = 0
                    easy_last_counter = EasyTimes1TextBox.Text
                    Do While easy_end = False
                        受信データ.Text = ""
                        ' Compared before each cycle, so a count of 0 finishes at once with a
                        ' success report. A non-numeric count raises an error and goes to the
                        ' error handler.
                        If easy_last_counter = easy_now_counter Then
                            ' Code 58 reports the generic completion message.
                            Call tuusin_Data_jusin(Button_Command)
                            Exit Do
                        End If
                        ' "Direct Command" sends the free text box; any other selection sends the
                        ' combo text itself as the command.
                        If EasyAct1ComboBox.Text = "Direct Command" Then
                            Call command_sousin(EasyAct1TextBox.Text)
                        Else
                            Call command_sousin(EasyAct1ComboBox.Text)
                        End If
                        Call jusin_kaisuu_hyouji(1, 15, "", True)
                        IsMoving = True
                        Do While IsMoving = True
                            ActPosMoveTimer.Enabled = True
                            Do While ActPosMoveTimer.Enabled = True
                                Application.DoEvents()
                            Loop
                            Call command_sousin("?MOVE")
                            ' The motion query inside the repeat test uses the same 32 handling as
                            ' the homing polls.
                            Call jusin_kaisuu_hyouji(1, 15, 32, True)
                            ' While the repeat test runs, motion is tracked with ?PDIO instead of
                            ' ?POS. Any communication error or stop request abandons the whole
                            ' test.
                            If tuusin_error Or Stop_Command Then
                                IsMoving = False
                                Call Bar_End()
                                Call command_sousin("?PDIO")
                                Call jusin_kaisuu_hyouji(1, 15, 11, True)
                                ' Code 58 has no branch in tuusin_NG_Data_sousin, so the generic
                                ' receive error is shown.
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                                GoTo LOOP_END
                            End If
                            Application.DoEvents()
                            Call command_sousin("?PDIO")
                            Call jusin_kaisuu_hyouji(1, 15, 11, True)
                        Loop
                        ' When the start button's Tag equals label entry 30 and EasyCheckBox is
                        ' ticked, the run stops with an error message after the first action.
                        If EasyStartButton.Tag = SelectMessage.LabelLanguageListVerification(30) And EasyCheckBox.Checked = True Then
                            Call MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly, SelectMessage.title_error)
                            Exit Do
                        End If
                        ' The timer is stopped before the interval is checked, so an invalid value
                        ' leaves EasyTimer stopped.
                        EasyTimer.Stop()

                        ''成功
                        If Not CInt(EasyAct2TextBox.Text) < 10 Then
                            '何もしない
                        Else
                            ' The dwell must be 10 to 10000 and a multiple of 10: 250 passes,
                            ' while 5, 10005 and 255 each stop the test with the error message.
                            ' Non-numeric text raises an error and leaves through the handler.
                            Call MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly, SelectMessage.title_error)
                            Exit Do
                        End If
                        If Not CInt(EasyAct2TextBox.Text) > 10000 Then
                            '何もしない
                        Else
                            Call MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly, SelectMessage.title_error)
                            Exit Do
                        End If
                        If (CInt(EasyAct2TextBox.Text) Mod 10) <> 0 Then
                            Call MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly, SelectMessage.title_error)
                            Exit Do
                        End If
                        ' The validated text goes straight into Interval. EasyTimer_Tick disables
                        ' the timer on its first tick, so the wait below lasts one interval.
                        EasyTimer.Interval = EasyAct2TextBox.Text
                        EasyTimer.Start()

                        ' Waits for EasyTimer to be disabled elsewhere, so the dwell here lasts
                        ' until that happens.
                        Do While EasyTimer.Enabled = True
                            Application.DoEvents()
                        Loop

                        ' The second action follows the same rule as the first: "Direct Command"
                        ' sends the free text box, any other selection sends the combo text.
                        If EasyAct3ComboBox.Text = "Direct Command" Then
                            Call command_sousin(EasyAct3TextBox.Text)
                        Else
                            Call command_sousin(EasyAct3ComboBox.Text)
                        End If
                        Call jusin_kaisuu_hyouji(1, 15, "", True)
                        IsMoving = True
                        Do While IsMoving = True
                            ActPosMoveTimer.Enabled = True
                            Do While ActPosMoveTimer.Enabled = True
                                Application.DoEvents()
                            Loop
                            Call command_sousin("?MOVE")
                            Call jusin_kaisuu_hyouji(1, 15, 32, True)
                            If tuusin_error Or Stop_Command Then
                                IsMoving = False
                                Call Bar_End()
                                Call command_sousin("?PDIO")
                                Call jusin_kaisuu_hyouji(1, 15, 11, True)
                                Call tuusin_NG_Data_sousin(Button_Command, 0)
                                GoTo LOOP_END
                            End If

                            Application.DoEvents()
                            Call command_sousin("?PDIO")
                            Call jusin_kaisuu_hyouji(1, 15, 11, True)
                        Loop
                        If EasyStartButton.Tag = SelectMessage.LabelLanguageListVerification(30) And EasyCheckBox.Checked = True Then
                            Call MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly, SelectMessage.title_error)
                            Exit Do
                        End If
                        EasyTimer.Stop()

                        ''成功
                        If Not CInt(EasyAct4TextBox.Text) < 10 Then
                            '何もしない
                        Else
                            Call MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly, SelectMessage.title_error)
                            Exit Do
                        End If
                        If Not CInt(EasyAct4TextBox.Text) > 10000 Then
                            '何もしない
                        Else
                            Call MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly, SelectMessage.title_error)
                            Exit Do
                        End If

                        If (CInt(EasyAct4TextBox.Text) Mod 10) <> 0 Then
                            Call MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly, SelectMessage.title_error)
                            Exit Do
                        End If
                        EasyTimer.Interval = EasyAct4TextBox.Text
                        EasyTimer.Start()

                        Do While EasyTimer.Enabled = True
                            Application.DoEvents()
                        Loop

                        ' Counted only after both actions and both dwells complete, so an aborted
                        ' cycle is not shown as done.
                        easy_now_counter = easy_now_counter + 1
                        ' Shows progress after each finished cycle. With a count of 3 the box
                        ' shows 1, 2 and 3, and the next check reports success.
                        EasyTimes2TextBox.Text = easy_now_counter
                    Loop


                Case 56

                    ' Idle pass: one receive call with no command sent, then a clock refresh.
                    Call jusin_kaisuu_hyouji(1, 15, "", False)
                    Application.DoEvents()
                    clock_text = My.Computer.Clock.LocalTime
                    Clock_Hyouji.Text = Mid(clock_text, 1, Len(clock_text) - 3)

            End Select
' Every GoTo LOOP_END lands here. It skips the rest of its case, but not the end-of-pass handling
' below.
LOOP_END:
            Application.DoEvents()

            ' last_syori runs after every command except 49 and the repeating tab commands 57 and
            ' 60, and only while Hei is disabled, that is, while jogging is not active. The test
            ' uses Button_Command after the case ran, so a follow-on value such as 2 is what gets
            ' checked.
            If Button_Command <> 49 And Hei.Enabled = False Then
                If Button_Command = 60 _
                    Or Button_Command = 57 Then

                Else
                    Call last_syori()
                End If
            End If


            ' Tab 1 keeps re-running the free-terminal command 57, and tab 2 keeps re-running the
            ' multi-unit monitor 60, on every pass.
            If MainTabControl.SelectedIndex = 1 Then
                Button_Command = 57
            ElseIf MainTabControl.SelectedIndex = 2 Then
                Button_Command = 60
            Else
                ' The command is dropped to idle (56) only when nothing changed Button_Command
                ' during this pass. A case that sets a follow-on command, such as 0 and 1 setting
                ' 2, or a UI handler run by DoEvents, leaves pass_command different from
                ' Button_Command, so the new value runs on the next pass.
                If pass_command = Button_Command Then
                    Button_Command = 56
                End If
            End If

            ' Cleared every pass, so a stop request affects only the command during which it was
            ' raised.
            Stop_Command = False
            ' Stops the progress timer and zeroes the bar after every pass, whatever the case did.
            Call Bar_End()
        Loop
LOOP_END_3:
        Call last_syori()
        Exit Sub
' Reached on any runtime error and on the explicit GoTo after a failed write in cases 32, 33, 34
' and 40. After this block End Sub is reached, so nothing polls Button_Command until this method
' is started again.
ERROR_SYORI:
        ' Puts the UI back in a resting state: numeric input selected, teaching ended, jog
        ' controls disabled, Timer3 on and Timer4 off.
        Call MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.Critical, SelectMessage.title_error)
        ' Runs before the controls are reset.
        Call last_syori()
        Suuti_Input.Checked = True
        Teach_End = True
        Hei.Enabled = False
        Kai.Enabled = False
        ' Timer3 is turned back on here, while command 50 turns it off.
        Timer3.Enabled = True
        Timer4.Enabled = False

    End Sub

End Class
