' Checks and normalizes what is typed into the main form's two grids and two text boxes, and shows
' feedback around serial commands. Grid checks run at CellEndEdit. Values are cut to six
' characters, converted to fixed formats and clamped to ranges, and a conversion failure sends the
' On Error handler to clear or revert the cell. In the point grid, the type letter in column 1
' decides whether column 2 or column 4 is blanked, both on each key press and after the edit. Two
' dispatch routines turn communication result codes into message boxes, and the failure routine
' also resets the input-mode controls. Bar_Start and Bar_End bracket Timer4's progress animation.
Imports System
Imports System.IO.Ports

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    '   #################################################################
    '       SIZEスピードフォームダイヤログ キー入力トラップ
    '   #################################################################
    Private Sub SIZE_Sokudo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SIZE_Sokudo.KeyPress

        ' The result of suuji_KeyPress decides the reaction: on True the box is disabled and at
        ' once re-enabled, which in Windows Forms makes it give up keyboard focus.
        If suuji_KeyPress(sender, e, False, False) = True Then
            SIZE_Sokudo.Enabled = False
            SIZE_Sokudo.Enabled = True
        Else
        End If

    End Sub
    '   #################################################################
    '       直接指令時フォームダイヤログ キー入力トラップ
    '   #################################################################
    Private Sub Teach_Pos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Teach_Pos.KeyPress

        ' Same pattern as the speed box, but suuji_KeyPress is called with both flags set to True.
        If suuji_KeyPress(sender, e, True, True) = True Then
            Teach_Pos.Enabled = False
            Teach_Pos.Enabled = True
        Else
        End If

    End Sub

    ' Under Mono CellValidated comes before the typed text is stored, so the check runs at CellEndEdit.
    Private Sub DataGridViewPNT_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewPNT.CellEndEdit
        ' Any conversion failure below, such as CSng or Int on non-numeric text, jumps to
        ' Cell_error, which blanks the cell and reports by column.
        On Error GoTo Cell_error

        Dim buf, buf1 As String
        Dim x, X1 As Integer
        Dim Y1 As Integer
        Dim buf_value As Single
        Dim Grid_position_y As Integer
        ' ---------------------------------
        Dim Kaitenn_Up_top As Single = 10
        Dim Kaitenn_Up_Low As Single
        Dim Kaitenn_Down_UP As Single
        Dim Kaitenn_Down_Low As Single = 10
        Dim Syougenn_Low As Single = 5
        ' Every branch of this Select, and of the next one, assigns 1000, so Kaitenn_Down_UP and
        ' Kaitenn_Up_Low are 1000 for any INIT_PRM_Menu. The column 3 limit is therefore 1000 with
        ' a fallback of 10, and column 4 accepts 1 to 10 with a fallback of 5.
        Select Case INIT_PRM_Menu
            Case 10 To 12
                Kaitenn_Down_UP = 1000
            Case 15 To 17
                Kaitenn_Down_UP = 1000
            Case 20 To 23
                Kaitenn_Down_UP = 1000
            Case 25 To 28
                Kaitenn_Down_UP = 1000
            Case 30 To 33
                Kaitenn_Down_UP = 1000
            Case 35 To 38
                Kaitenn_Down_UP = 1000
            Case 72
                Kaitenn_Down_UP = 1000
            Case 73
                Kaitenn_Down_UP = 1000
            Case 74
                Kaitenn_Down_UP = 1000
            Case 82
                Kaitenn_Down_UP = 1000
            Case 83
                Kaitenn_Down_UP = 1000
            Case 84
                Kaitenn_Down_UP = 1000
            Case Else
                Kaitenn_Down_UP = 1000
        End Select
        Select Case INIT_PRM_Menu
            Case 10 To 12
                Kaitenn_Up_Low = 1000
            Case 15 To 17
                Kaitenn_Up_Low = 1000
            Case 20 To 23
                Kaitenn_Up_Low = 1000
            Case 25 To 28
                Kaitenn_Up_Low = 1000
            Case 30 To 33
                Kaitenn_Up_Low = 1000
            Case 35 To 38
                Kaitenn_Up_Low = 1000
            Case 72
                Kaitenn_Up_Low = 1000
            Case 73
                Kaitenn_Up_Low = 1000
            Case 74
                Kaitenn_Up_Low = 1000
            Case 82
                Kaitenn_Up_Low = 1000
            Case 83
                Kaitenn_Up_Low = 1000
            Case 84
                Kaitenn_Up_Low = 1000
            Case Else
                Kaitenn_Up_Low = 1000
        End Select
        ' ---------------------------------
        X1 = DataGridViewPNT.CurrentCellAddress.X
        Grid_position_y = DataGridViewPNT.CurrentCellAddress.Y
        ' Columns 2 to 4 keep at most their first six characters before any conversion, so
        ' "123.4567" becomes "123.45" and column 2 then formats it as 123.45.
        Select Case X1
            Case 2 To 4
                DataGridViewPNT(X1, Grid_position_y).Value = Mid(DataGridViewPNT(X1, Grid_position_y).Value, 1, 6)
        End Select
        ' --------------------------------------------------------
        buf = CStr(DataGridViewPNT(X1, Grid_position_y).FormattedValue)
        ' Column 1 holds the row's type letter, and its formatted text drives both the blanking
        ' below and the limit chosen for column 3.
        buf1 = CStr(DataGridViewPNT(1, Grid_position_y).FormattedValue)
        ' The edited row index is also stored in the shared Prm_Grid field.
        Prm_Grid = DataGridViewPNT.CurrentCellAddress.Y
        '-----------------------------------
        Select Case buf1
            Case "A", "I"
                DataGridViewPNT(4, Grid_position_y).Value = ""
            Case "C", "O"
                DataGridViewPNT(2, Grid_position_y).Value = ""
        End Select
        ' --------------------------------------------------------
        Select Case X1
            ' Column 2 becomes a number with two decimals, for example "2.5" becomes "2.50"; text
            ' that CSng cannot read goes to Cell_error.
            Case 2
                '半角数値
                If DataGridViewPNT(X1, Grid_position_y).Value <> "" Then
                    buf_value = CSng(DataGridViewPNT(X1, Grid_position_y).Value)
                    DataGridViewPNT(X1, Grid_position_y).Value = Format(buf_value, "0.00")
                End If
                Exit Select
            Case 3
                '半角数値整数
                If DataGridViewPNT(X1, Grid_position_y).Value <> "" Then
                    ' Int rounds toward negative infinity before CInt, so "12.7" is stored as "12"
                    ' and "-0.5" as "-1".
                    x = CInt(Int(DataGridViewPNT(X1, Grid_position_y).Value))
                    DataGridViewPNT(X1, Grid_position_y).Value = Format(x, "0")
                End If
                '回転
                Select Case buf1
                    ' C and O rows are bounded by Kaitenn_Up_Low and all other row types by
                    ' Kaitenn_Down_UP; both are 1000, so the two branches give the same range.
                    Case "C", "O"
                        Select Case DataGridViewPNT(X1, Grid_position_y).Value
                            Case ""
                            Case 1 To Kaitenn_Up_Low
                            Case Else
                                DataGridViewPNT(X1, Grid_position_y).Value = Format(Kaitenn_Down_Low, "0")
                        End Select
                    Case Else
                        '回転
                        Select Case DataGridViewPNT(X1, Grid_position_y).Value
                            Case ""
                            Case 1 To Kaitenn_Down_UP
                            Case Else
                                DataGridViewPNT(X1, Grid_position_y).Value = Format(Kaitenn_Down_Low, "0")
                        End Select
                End Select
            Case 4
                '半角数値整数
                If DataGridViewPNT(X1, Grid_position_y).Value <> "" Then
                    x = CInt(Int(DataGridViewPNT(X1, Grid_position_y).Value))
                    DataGridViewPNT(X1, Grid_position_y).Value = Format(x, "0")
                End If

                ' Column 4 accepts 1 to Kaitenn_Up_top (10); an out-of-range value such as "15" or
                ' "0" is replaced by Syougenn_Low, giving "5".
                Select Case DataGridViewPNT(X1, Grid_position_y).Value
                    Case ""
                    Case 1 To Kaitenn_Up_top
                    Case Else
                        DataGridViewPNT(X1, Grid_position_y).Value = Format(Syougenn_Low, "0")
                End Select

            Case 5
                ' A double quote in column 5 only raises a warning box, and the text stays in the
                ' cell as entered.
                If InStr(DataGridViewPNT(X1, Grid_position_y).Value, Chr(34)) = 0 Then
                Else
                    MsgBox(SelectMessage.message_comment_caution1 & vbNewLine & SelectMessage.message_comment_caution2, vbCritical, SelectMessage.title_error)
                End If


        End Select
        ' Exit Sub keeps the normal path from falling into the error label.
        Exit Sub
Cell_error:
        ' The failing cell is blanked, and DoEvents lets pending window messages such as its
        ' repaint run before the modal box appears. Columns other than 2 to 4 are cleared without
        ' any message.
        DataGridViewPNT(X1, Grid_position_y).Value = ""
        My.Application.DoEvents()
        Select Case X1
            Case 2
                MsgBox(SelectMessage.message_numeric_value_error, vbCritical, SelectMessage.title_error)
            Case 3, 4
                MsgBox(SelectMessage.message_interger_error, vbCritical, SelectMessage.title_error)
            Case Else
        End Select
    End Sub
    ' Under Mono typed text is parsed into the type of the value the cell holds, so a cell that
    ' holds a number would refuse "x" or "12.7" before the check below: the edit starts from text.
    Private Sub DataGridViewPRM_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridViewPRM.CellBeginEdit
        DataGridViewPRM(e.ColumnIndex, e.RowIndex).Value = CStr(DataGridViewPRM(e.ColumnIndex, e.RowIndex).Value)
    End Sub
    ' Under Mono CellValidated comes before the typed text is stored, so the check runs at CellEndEdit.
    Private Sub DataGridViewPRM_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewPRM.CellEndEdit

        Dim X1, x, Y1 As Integer
        Dim buf As String
        Dim buf1 As String

        ' Any failure of Int or CInt on column 1's text jumps to cell_error1.
        On Error GoTo cell_error1

        '----------------------------------------
        X1 = DataGridViewPRM.CurrentCellAddress.X
        ' Whichever column raised the event, only column 1 of the current row is cut to six
        ' characters, checked and rewritten.
        Y1 = DataGridViewPRM.CurrentCellAddress.Y
        '
        DataGridViewPRM(1, Y1).Value = Mid(DataGridViewPRM(1, Y1).Value, 1, 6)
        '
        buf = CStr(DataGridViewPRM(X1, Y1).FormattedValue)
        buf1 = CStr(DataGridViewPRM(1, Y1).FormattedValue)
        '
        If Y1 = 22 Then
            ' Row 22 takes a single character from the sixteen listed, the digits and A to F;
            ' anything else restores the value kept in column 4 of the same row.
            Select Case DataGridViewPRM(1, Y1).Value
                Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"
                Case Else
                    DataGridViewPRM(1, Y1).Value = DataGridViewPRM(4, Y1).Value '戻る
                    Exit Sub
            End Select
        Else
            ' Every other row must hold a number: Int rounds down and the cell is stored back as
            ' an Integer, so "7.9" becomes 7 and "-2.5" becomes -3, while non-numeric text raises
            ' an error.
            x = CInt(Format(Int(DataGridViewPRM(1, Y1).Value), "0"))
            DataGridViewPRM(1, Y1).Value = x
        End If
        Exit Sub

        '----------------------------------------
cell_error1:
        ' The message is shown first, then column 1 is reverted from column 4, the same fallback
        ' used for a bad row 22 entry.
        MsgBox(SelectMessage.message_interger_error, vbCritical, SelectMessage.title_error)
        DataGridViewPRM(1, Y1).Value = DataGridViewPRM(4, Y1).Value '戻る
        Exit Sub

    End Sub

    Private Sub PRM0_Text_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PRM0_Text.KeyPress
        ' Only Enter, '.' and '/' reach the box; every other key, digits and Backspace included,
        ' is swallowed by setting Handled.
        Select Case e.KeyChar
            Case ControlChars.Cr
                e.Handled = False
                Exit Select
            Case "."c, "/"c
                e.Handled = False
                Exit Select
            Case Else
                e.Handled = True

        End Select
    End Sub
    ' メニュー表示用
    Private Sub Paramerter_No_Change()
        '------------------------------------------------------------
        Select Case INIT_PRM_Menu
            ' Menu numbers come in blocks (10-12, 15-17, 20-23, 25-28, 30-33, 35-38, 72-74, 82-84)
            ' that map in order onto label indexes 0 to 27; for example 25 gives index 10 and 83
            ' gives 26.
            Case 10
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(0)
            Case 11
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(1)
            Case 12
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(2)
            Case 15
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(3)
            Case 16
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(4)
            Case 17
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(5)
            Case 20
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(6)
            Case 21
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(7)
            Case 22
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(8)
            Case 23
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(9)
            Case 25
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(10)
            Case 26
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(11)
            Case 27
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(12)
            Case 28
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(13)
            Case 30
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(14)
            Case 31
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(15)
            Case 32
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(16)
            Case 33
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(17)
            Case 35
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(18)
            Case 36
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(19)
            Case 37
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(20)
            Case 38
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(21)
            Case 72
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(22)
            Case 73
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(23)
            Case 74
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(24)
            Case 82
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(25)
            Case 83
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(26)
            Case 84
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(27)

                ' --------------------------------------------------------------------------------------------------
            Case Else
                ' Any unlisted menu number shows the same label as menu 72, index 22.
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(22)

        End Select
    End Sub

    '   #################################################################
    '       プログレスバー タイマー
    '   #################################################################
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' Starting from 0, as Bar_Start and Bar_End set it, steps of 4 land exactly on 100 after
        ' 25 ticks, and the next tick wraps back to 0, so the bar cycles while Timer4 runs.
        ' DoEvents processes pending messages so each new value is painted at once.
        Select Case ProgressBar1.Value
            Case 0 To 99
                ProgressBar1.Value = ProgressBar1.Value + 4
                My.Application.DoEvents()
            Case 100
                ProgressBar1.Value = 0
                My.Application.DoEvents()
        End Select
    End Sub

    Private Sub EasyTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EasyTimer.Tick
        ' One-shot: the timer switches itself off on its first tick, so each enabling yields a
        ' single Tick.
        EasyTimer.Enabled = False
    End Sub

    '------------------------------------------------------------------------------------------
    Private Sub Bar_End()
        ' Stops the animation and leaves the bar empty.
        Timer4.Enabled = False
        ProgressBar1.Value = 0
    End Sub

    '------------------------------------------------------------------------------------------
    Private Sub Bar_Start()
        ' The bar restarts from 0, which keeps Timer4's steps of 4 aligned with the wrap at 100.
        Timer4.Enabled = True
        ProgressBar1.Value = 0
    End Sub

    '   #################################################################
    '       データの受信内容分岐
    '   #################################################################
    Private Sub tuusin_Data_jusin(ByVal Command_data As Integer)
        ' A pending tuusin_error flag takes precedence over the code: the error box is shown, the
        ' flag is cleared, and Command_data is ignored for this call.
        Select Case tuusin_error
            Case True
                MsgBox(SelectMessage.message_error_occurred, vbOKOnly, SelectMessage.title_error)
                tuusin_error = False
            Case False
                ' Each completion code picks its own message, and a code not listed here produces
                ' no message at all.
                Select Case Command_data
                    Case 0 To 2, 58  ' 0:データ送信完了、1:データ送信完了、2:データ送信完了, 58:色指定送信完了
                        MsgBox(SelectMessage.message_complete, vbOKOnly, SelectMessage.title_transmit)
                    Case 3
                        ' Code 3 shows the application and controller versions; when
                        ' Ver_Controller is empty, the receive-complete line is left out and the
                        ' controller version prints blank.
                        If Ver_Controller = "" Then
                            MsgBox(SelectMessage.message_support_ver & Application.ProductVersion.ToString & vbNewLine & _
                            SelectMessage.message_cont_ver & Ver_Controller & vbNewLine & vbNewLine & _
                            SelectMessage.message_copyright, vbOKOnly, SelectMessage.title_ver)
                        Else
                            MsgBox(SelectMessage.message_reseive_complete & vbNewLine & vbNewLine & _
                            SelectMessage.message_support_ver & Application.ProductVersion.ToString & vbNewLine & _
                            SelectMessage.message_cont_ver & Ver_Controller & vbNewLine & vbNewLine & _
                            SelectMessage.message_copyright, vbOKOnly, SelectMessage.title_ver)
                        End If
                    Case 4, 7 To 10 ' 4, 7 To 10:受信完了
                        MsgBox(SelectMessage.message_reseive_complete, vbOKOnly, SelectMessage.title_transmit)
                    Case 15 To 18, 33, 34 ' 15 To 18, 33,34:送信完了
                        MsgBox(SelectMessage.message_send_complete, vbOKOnly, SelectMessage.title_transmit)
                    Case 5, 6, 19 To 21 ' 5, 6, 19 To 21:初期設定送信完了
                        MsgBox(SelectMessage.message_init_complete, vbOKOnly, SelectMessage.title_transmit)
                    Case 55  '   16SET送信完了   55
                        MsgBox(SelectMessage.message_momch_complete, vbOKOnly, SelectMessage.title_transmit)
                    Case 12 ' ベリファイ
                        MsgBox(SelectMessage.message_verify_ok, vbOKOnly, SelectMessage.title_verify)
                    Case 30 ' サイズ検出
                        MsgBox(SelectMessage.message_org_ok_and_size_detection, vbOKOnly, SelectMessage.title_size_detection)
                    Case 27, 29 ' サイズ検出
                        MsgBox(SelectMessage.message_size_detection_ok, vbOKOnly, SelectMessage.title_size_detection)
                    Case 32 ' SIZEスピード
                        MsgBox(SelectMessage.message_size_send, vbOKOnly, SelectMessage.title_size)
                    Case 40 ' 直接指令
                        MsgBox(SelectMessage.message_direct_teach_set, vbOKOnly, SelectMessage.title_direct_teach)
                    Case 41 ' エコー
                        MsgBox(SelectMessage.message_teaching_playback_set, vbOKOnly, SelectMessage.title_teaching)
                    Case 39, 44, 46  ' エラー２     延長スタート指令    位置決め指令
                        MsgBox(SelectMessage.message_complete, vbOKOnly, SelectMessage.title_transmit)
                End Select
        End Select
    End Sub
    ' *************************************************************
    '   データの内容間違い
    ' *************************************************************
    Private Sub tuusin_NG_Data_sousin(ByVal Command_data As Integer, ByVal no_data As Integer)
        ' For codes 13 to 18, no_data is inserted between two message halves. Codes 27, 28, 29, 40
        ' and 41 use fixed texts, and any other code gets a general receive error.
        Select Case Command_data
            Case 15 To 18 ' 15 To 18:return 1, 2, 3, 4:送信データ間違い
                MsgBox(SelectMessage.message_send_data_error1 & no_data & SelectMessage.message_send_data_error2, vbOKOnly, SelectMessage.title_transmit)
            Case 28 ' サイズ検出データ無
                MsgBox(SelectMessage.message_size_detection_none, vbOKOnly, SelectMessage.title_transmit)
            Case 27, 29, 40, 41 ' サイズ検出データNG
                MsgBox(SelectMessage.message_size_detection_ng, vbOKOnly, SelectMessage.title_transmit)
            Case 13 ' ベリファイ Fコマンド
                MsgBox(SelectMessage.message_send_data_error1 & no_data & SelectMessage.message_send_data_error3, vbOKOnly, SelectMessage.title_verify)
            Case 14 ' ベリファイ Gコマンド
                MsgBox(SelectMessage.message_send_data_error1 & no_data & SelectMessage.message_send_data_error4, vbOKOnly, SelectMessage.title_verify)
            Case Else
                MsgBox(SelectMessage.message_receive_error, vbOKOnly, SelectMessage.title_transmit)
        End Select

        ' Whatever the code, the form then returns to numeric input mode: direct and teach input
        ' are enabled again, Teach_End is set, and the Hei and Kai controls are disabled.
        Suuti_Input.Checked = True
        Direct_Input.Enabled = True
        Teach_Input.Enabled = True
        Teach_End = True
        Hei.Enabled = False
        Kai.Enabled = False

    End Sub

    Private Sub Main_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '画面表示解像度変更
        DisplaySizeChange()


        ' Setup runs in order: display resizing first, then the communication settings form is
        ' hidden if shown, then the flags, the receive text area and the send position are reset.
        If ComSetForm.Visible = True Then '通信設定画面非表示
            ComSetForm.Hide()
        End If

        Teach_Sentaku = True '未選択（半自動）
        SendTiming = False
        CommunucationText.Text = ""     ' 受信値フォームデータ受信エリア

        PutSendDataPosition = 0

    End Sub

    Private Sub DataGridViewPNT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridViewPNT.KeyPress
        Dim X1 As Integer
        Dim Y1 As Integer
        Dim buf As String

        '-----------------------------------
        X1 = DataGridViewPNT.CurrentCellAddress.X
        Y1 = DataGridViewPNT.CurrentCellAddress.Y

        ' Backspace erases the whole current cell rather than one character. A double quote is
        ' discarded so it cannot be typed, and any other key applies the column 1 type rule to
        ' columns 2 and 4.
        Select Case e.KeyChar
            Case ControlChars.Back
                DataGridViewPNT(X1, Y1).Value = ""
            Case Chr(34)
                e.Handled = True
            Case Else

                buf = DataGridViewPNT(1, Y1).Value

                Select Case buf
                    Case "A", "I"
                        DataGridViewPNT(4, Y1).Value = ""
                    Case "C", "O"
                        DataGridViewPNT(2, Y1).Value = ""
                    Case Else
                        ' 変更なし
                End Select

                Exit Select
        End Select
        ' --------------------------------------------------------

    End Sub

    '   ################################################################################
    '       マスターストップ ルーチン
    '   ################################################################################
    Private Sub STOP_SOUSIN()
        ' Sends the STOP command, then updates the receive display and sets the shared
        ' Stop_Command flag; the stop button and its menu item are enabled again afterward.
        command_sousin("STOP")
        jusin_kaisuu_hyouji(1, 15, "", False)
        Stop_Command = True
        STOP_C.Enabled = True
        ストップToolStripMenuItem.Enabled = True
    End Sub

    ' ----------------------------------------------------------------------------------
End Class
