' Sends a request to the controller and reads back text replies, repeating the exchange a set
' number of times. Each reply line is sent into form controls and shared fields according to a
' numeric reply kind. On each pass the code calls command_jusin, then copies bytes from
' DataList.RendData up to a carriage return or zero byte into one string. It echoes that string
' into the 受信データ box and passes it to the Select Case on naiyou. Most branches expect a
' three-character prefix such as "OK," and a trailing terminator, so they drop the first three
' characters and the last one. After the branch, a line holding "NG," or "STOP" is reported in
' NG_Box, clears outou and ends the call; several branches also leave early on their own.
Imports System.IO.Ports

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' kaisuu is the number of request/reply passes. Matikaisuu and jusinumu are only passed on to
    ''' command_jusin. naiyou picks the parsing branch and is compared with numeric Case values, so
    ''' it must hold the branch number as text, for example "6".
    ''' </summary>
    Private Sub jusin_kaisuu_hyouji(ByVal kaisuu As Integer, ByVal Matikaisuu As Integer, ByVal naiyou As String, ByVal jusinumu As Boolean)
        ' Holds the zero-based index in RendData where the line stopped, which the point-grid
        ' branch passes on. A Byte is enough because the scan never goes past index 80. Zero means
        ' either that the stop byte was at index 0 or that no stop byte was found.
        Dim gyou As Byte
        ' Holds the one-based position that InStr returns for a comma; zero means no comma was
        ' found.
        Dim commatigyou As Integer
        Dim motochar(5) As Char
        Dim jusindata As String
        ' Counts passes from 1; the point branch uses it to tell the first pass from later ones.
        Dim pointer As Integer
        ' Holds one reply line including its stop byte. The error-history branch cuts this string
        ' down as it parses, so the common NG/STOP checks after the Select see the shortened text.
        Dim uketorimoji As String
        Dim syorikaisuu As Integer

        syorikaisuu = kaisuu

        For pointer = 1 To syorikaisuu
            'データをすべて破棄
            uketorimoji = ""
            ' Reset on every pass so the If gyou = 0 guards below keep only the first stop
            ' position of this line.
            gyou = 0
            'コマンド送信
            command_jusin(Matikaisuu, jusinumu)
            ' outou is read right after command_jusin. If it is False, the whole call ends before
            ' any bytes are copied, so no parsing happens and no later pass runs.
            If outou = False Then
                Exit Sub
            End If
            '行データを改行マークまで読み出す
            For startgyou = 0 To 80
                ' The stop byte is appended before the tests, so a line ends with its carriage
                ' return, or with Chr(0). Branches below rely on this when they drop the last
                ' character: "OK,125" plus CR becomes "OK,125".
                uketorimoji &= Chr(DataList.RendData(startgyou))

                ' This matches only when the very first byte is 13. Unlike the two tests below,
                ' this branch does not leave the loop, so copying goes on into the following
                ' bytes.
                If uketorimoji = vbCr Then
                    If gyou = 0 Then
                        gyou = startgyou
                    End If
                ElseIf DataList.RendData(startgyou) = 13 Then
                    If gyou = 0 Then
                        gyou = startgyou
                    End If
                    Exit For
                ElseIf DataList.RendData(startgyou) = 0 Then
                    If gyou = 0 Then
                        gyou = startgyou
                    End If
                    Exit For
                End If

            Next
            '文字列を表示
            受信データ.Text += uketorimoji & vbCrLf
            ' Lets the form repaint the echoed text during a multi-pass read; other queued UI
            ' events can also run at this point.
            My.Application.DoEvents()
            '受信したコマンドを処理

            Select Case naiyou
                Case 6
                    ' This branch does not test for "OK,"; it drops the last character and then
                    ' the first three, whatever they are. For example, "OK,1200" plus CR gives
                    ' jusindata "OK,1200" and PRM_jusin_data "1200".
                    jusindata = Mid(uketorimoji, 1, Len(uketorimoji) - 1)
                    PRM_jusin_data = Mid(jusindata, 4)
                    GRID_ALL_VISIBLE(1, 0)

                    '開いて更新したダイアログ更新
                    My.Application.DoEvents()
                    ' W_PRM.Tag holds the number of the parameter that was requested. Each listed
                    ' number maps to a fixed row in column 1 of DataGridViewPRM, for example 31 to
                    ' row 17. Numbers not listed change no row.
                    Select Case CInt(W_PRM.Tag)
                        Case 0 '"ctrl"
                            ' Only parameter 0 also stores the value as a number in INIT_PRM_Menu,
                            ' so CInt needs numeric text here.
                            INIT_PRM_Menu = CInt(Mid(jusindata, 4))
                            DataGridViewPRM.Item(1, 0).Value = PRM_jusin_data
                        Case 1 '"encd"
                            DataGridViewPRM.Item(1, 1).Value = PRM_jusin_data
                        Case 2 '"moto"
                            DataGridViewPRM.Item(1, 2).Value = PRM_jusin_data
                        Case 5 'major_ver
                            DataGridViewPRM.Item(1, 3).Value = PRM_jusin_data
                        Case 7 'device
                            DataGridViewPRM.Item(1, 4).Value = PRM_jusin_data
                        Case 8 'mode
                            DataGridViewPRM.Item(1, 5).Value = PRM_jusin_data
                        Case 9 'dir_run_cur_pnt
                            DataGridViewPRM.Item(1, 6).Value = PRM_jusin_data
                        Case 10 'enc_res
                            DataGridViewPRM.Item(1, 7).Value = PRM_jusin_data
                        Case 14 'PID_old_or_new
                            DataGridViewPRM.Item(1, 8).Value = PRM_jusin_data
                        Case 17 'pwm_deadband
                            DataGridViewPRM.Item(1, 9).Value = PRM_jusin_data
                        Case 18 'band_range_level
                            DataGridViewPRM.Item(1, 10).Value = PRM_jusin_data
                        Case 19 'band_move_avg
                            DataGridViewPRM.Item(1, 11).Value = PRM_jusin_data
                        Case 20 'band_stay_avg
                            DataGridViewPRM.Item(1, 12).Value = PRM_jusin_data
                        Case 21 'anti_wu_limit
                            DataGridViewPRM.Item(1, 13).Value = PRM_jusin_data
                        Case 24 'max_home_fail_timeout
                            DataGridViewPRM.Item(1, 14).Value = PRM_jusin_data
                        Case 25 'ls_hold_time
                            DataGridViewPRM.Item(1, 15).Value = PRM_jusin_data
                        Case 26 'stall_flag_threshold
                            DataGridViewPRM.Item(1, 16).Value = PRM_jusin_data


                        Case 31 'open_scr_size
                            DataGridViewPRM.Item(1, 17).Value = PRM_jusin_data
                            ' The size arrives in hundredths: "1250" becomes 12.5 and is shown as
                            ' "12.50". The same applies to the close size below.
                            SIZE_Saidai_Iti.Text = Format((PRM_jusin_data / 100), "##0.00")
                        Case 32 'close_scr_size
                            DataGridViewPRM.Item(1, 18).Value = PRM_jusin_data
                            SIZE_Saisyou_Iti.Text = Format((PRM_jusin_data / 100), "##0.00")
                        Case 33 'buy_limit
                            '35 input_line_mode を　0b1111にすればメカストップは無効になる
                            DataGridViewPRM.Item(1, 19).Value = PRM_jusin_data
                            ' A zero limit highlights SIZE_Mukou with Wheat; any nonzero value
                            ' highlights SIZE_Yuukou instead.
                            If CDbl(PRM_jusin_data) = 0 Then
                                SIZE_Yuukou.BackColor = System.Drawing.Color.GhostWhite
                                SIZE_Mukou.BackColor = System.Drawing.Color.Wheat
                            Else
                                SIZE_Yuukou.BackColor = System.Drawing.Color.Wheat
                                SIZE_Mukou.BackColor = System.Drawing.Color.GhostWhite
                            End If
                        Case 35 'input_line_mode
                            '1で読み込み、0に書き込み
                            DataGridViewPRM.Item(1, 20).Value = PRM_jusin_data
                        Case 36 'LED_Flash
                            DataGridViewPRM.Item(1, 21).Value = PRM_jusin_data
                        Case 60 'Error_count
                            DataGridViewPRM.Item(1, 22).Value = PRM_jusin_data
                        Case 61 'ESD_count
                            DataGridViewPRM.Item(1, 23).Value = PRM_jusin_data
                        Case 62 'voltage_room
                            DataGridViewPRM.Item(1, 24).Value = PRM_jusin_data

                    End Select
                    ' The tag is cleared after each use. Another pass through this branch needs
                    ' W_PRM.Tag set again first, because CInt of an empty string raises an
                    ' exception.
                    W_PRM.Tag = ""

                Case 5
                    ' InStr returns a position, and any nonzero position counts as True, so this
                    ' test means the line contains "OK," anywhere.
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        ' Receives the pass number, the stop index and the line. The grid writes
                        ' below read Pnt_No, Pnt_Mode, Pnt_iti, Pnt_sokudo and Pnt_tikara right
                        ' after this call, so the call must stay first.
                        Call PNT_Grid_hyouji(pointer, gyou, uketorimoji)
                        ' Grid visibility is switched only on the first pass, so a multi-point
                        ' read does it once.
                        If pointer = 1 Then
                            GRID_ALL_VISIBLE(0, 1)
                            My.Application.DoEvents()
                        End If
                        ' Pnt_No selects the row; columns 1 to 4 take mode, position, speed field
                        ' and force field in that order.
                        DataGridViewPNT.Item(1, Pnt_No).Value = Pnt_Mode
                        DataGridViewPNT.Item(2, Pnt_No).Value = Pnt_iti
                        DataGridViewPNT.Item(3, Pnt_No).Value = Pnt_sokudo
                        DataGridViewPNT.Item(4, Pnt_No).Value = Pnt_tikara
                    End If

                Case 12
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        'read_pnt信号受信
                        jusindata = Mid(uketorimoji, 1, Len(uketorimoji) - 1)
                        ' Stores the text between the prefix and the terminator in the slot chosen
                        ' by W_PNT.Tag. For example, "OK,3.50" plus CR stores "3.50".
                        DataList.Verification_ReadPnt(CInt(W_PNT.Tag)) = Mid(jusindata, 4)
                    End If
                Case 13
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        'read_prm信号受信
                        jusindata = Mid(uketorimoji, 1, Len(uketorimoji) - 1)
                        ' Same trimming as the point read, but stored in the parameter
                        ' verification array at the index in W_PRM.Tag.
                        DataList.Verification_ReadPrm(CInt(W_PRM.Tag)) = Mid(jusindata, 4)
                    End If
                Case 14
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        'コントローラーID　目録のIDをさーち
                        INIT_PRM_Menu = Mid(uketorimoji, 4, 2)

                    End If
                Case 15
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        ' Character 4 is the first one after the prefix. "0" sets
                        ' is_controller_ccd to False and "2" sets it to True; any other character
                        ' leaves it as it was.
                        If Mid(uketorimoji, 4, 1) = "0" Then
                            is_controller_ccd = False '非アブソ=ture　ABSO＝false
                        ElseIf Mid(uketorimoji, 4, 1) = "2" Then
                            is_controller_ccd = True '非アブソ=ture　ABSO＝false
                        End If
                    End If

                Case 18

                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        ' This branch and the two below each keep only one character after the
                        ' prefix, so a multi-digit value is cut to its first digit.
                        PRM_SwitchOrPrm = Mid(uketorimoji, 4, 1)
                    End If
                Case 17

                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        PRM_AddressPrm = Mid(uketorimoji, 4, 1)
                    End If
                Case 9

                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        PRM_AddressSwitch = Mid(uketorimoji, 4, 1)
                    End If
                Case 4
                    ' Unlike most branches, this test looks for "OK" without the comma.
                    If InStr(uketorimoji, "OK", vbBinaryCompare) Then
                        '(数行あるデータ)（区切り線を見つける）＝（区切り線の数だけ行数が発生する。
                        Dim errorkugiri As Boolean = False
                        Dim icount As Integer = 0
                        '文字列中からカンマの数を数え上げる。
                        Dim comacount As Integer
                        ' Commas are counted as the length lost when they are removed.
                        ' "OK,05,12,30" plus CR has three commas, so three history entries are
                        ' produced.
                        comacount = uketorimoji.Length - uketorimoji.Replace(",", "").Length
                        While True
                            ' Each loop pass finds the first comma in what remains, reads the two
                            ' characters after it as an error code, and then cuts the string just
                            ' after that comma. The loop ends when no comma is left.
                            commatigyou = InStr(uketorimoji, ",", vbBinaryCompare)
                            If commatigyou = 0 Then
                                Exit While
                            End If
                            ' The ordinal label is the number of commas still ahead, so entries
                            ' are numbered downward. In the three-comma example, codes 05, 12 and
                            ' 30 are labelled 3rd, 2nd and 1st. Only 1, 2 and 3 get st/nd/rd
                            ' suffixes; every other count gets th.
                            If comacount = 3 Then
                                If errorkugiri = False Then
                                    ' The history boxes are appended to, never cleared here, so
                                    ' repeated reads build up. The label goes to the first box of
                                    ' each pair and the code with its message to the second.
                                    Err_Rireki1.Text += CStr(comacount) & "rd" + vbCrLf
                                    ' The code is converted with CInt before lookup in
                                    ' ErrorMessage.ErrorListVerification, so the two characters
                                    ' after each comma must be numeric.
                                    Err_Rireki2.Text = Err_Rireki2.Text & (Mid(uketorimoji, commatigyou + 1, 2)) & ":" &
                                        ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, commatigyou + 1, 2))) & vbCrLf
                                Else
                                    Err_Rireki3.Text += CStr(comacount) & "rd" + vbCrLf
                                    Err_Rireki4.Text = Err_Rireki4.Text & (Mid(uketorimoji, commatigyou + 1, 2)) & ":" &
                                        ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, commatigyou + 1, 2))) & vbCrLf
                                End If

                            ElseIf comacount = 2 Then
                                If errorkugiri = False Then
                                    Err_Rireki1.Text += CStr(comacount) & "nd" + vbCrLf
                                    Err_Rireki2.Text = Err_Rireki2.Text & (Mid(uketorimoji, commatigyou + 1, 2)) & ":" &
                                        ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, commatigyou + 1, 2))) & vbCrLf
                                Else
                                    Err_Rireki3.Text += CStr(comacount) & "nd" + vbCrLf
                                    Err_Rireki4.Text = Err_Rireki4.Text & (Mid(uketorimoji, commatigyou + 1, 2)) & ":" &
                                        ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, commatigyou + 1, 2))) & vbCrLf
                                End If

                            ElseIf comacount = 1 Then
                                If errorkugiri = False Then
                                    Err_Rireki1.Text += CStr(comacount) & "st" + vbCrLf
                                    Err_Rireki2.Text = Err_Rireki2.Text & (Mid(uketorimoji, commatigyou + 1, 2)) & ":" &
                                        ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, commatigyou + 1, 2))) & vbCrLf
                                Else
                                    Err_Rireki3.Text += CStr(comacount) & "st" + vbCrLf
                                    Err_Rireki4.Text = Err_Rireki4.Text & (Mid(uketorimoji, commatigyou + 1, 2)) & ":" &
                                        ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, commatigyou + 1, 2))) & vbCrLf
                                End If

                            Else
                                If errorkugiri = False Then
                                    Err_Rireki1.Text += CStr(comacount) & "th" + vbCrLf
                                    Err_Rireki2.Text = Err_Rireki2.Text & (Mid(uketorimoji, commatigyou + 1, 2)) & ":" &
                                        ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, commatigyou + 1, 2))) & vbCrLf
                                Else
                                    Err_Rireki3.Text += CStr(comacount) & "th" + vbCrLf
                                    Err_Rireki4.Text = Err_Rireki4.Text & (Mid(uketorimoji, commatigyou + 1, 2)) & ":" &
                                        ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, commatigyou + 1, 2))) & vbCrLf
                                End If

                            End If
                            comacount -= 1
                            ' The cut keeps everything after the comma just used. The next InStr
                            ' therefore finds the following comma at position 3 when codes are two
                            ' digits.
                            uketorimoji = Mid(uketorimoji, commatigyou + 1)

                            ' icount runs from 0 to 7, so after the eighth entry errorkugiri turns
                            ' True. All later entries of this reply go to Err_Rireki3 and
                            ' Err_Rireki4, and the flag is never set back to False inside the
                            ' loop.
                            If icount = 7 Then
                                errorkugiri = True
                                icount = 0
                            Else
                                icount += 1
                            End If
                        End While

                    End If

                Case 30

                    ' For an NG line, the prefix and terminator are dropped, then everything up to
                    ' the first comma: "NG,05,23.5" plus CR becomes "05,23.5" and then "23.5". For
                    ' an OK line, "OK,23.5" plus CR becomes "23.5".
                    jusindata = uketorimoji

                    If InStr(jusindata, "NG", vbBinaryCompare) Then
                        jusindata = Mid(jusindata, 4, Len(jusindata) - 4)
                        commatigyou = InStr(jusindata, ",", vbBinaryCompare)
                        jusindata = Mid(jusindata, commatigyou + 1, Len(jusindata) - commatigyou)
                    ElseIf InStr(jusindata, "OK", vbBinaryCompare) Then
                        jusindata = Mid(jusindata, 4, Len(jusindata) - 4)
                    End If
                    ' NOW_POS changes only when the text holds a decimal point; otherwise it keeps
                    ' its old value.
                    If InStr(jusindata, ".", vbBinaryCompare) Then
                        '温度取得
                        NOW_POS.Text = jusindata
                    End If

                Case 10
                    ' The prefix is trimmed the same way as in branch 30. The text before the
                    ' first comma then goes to NOW_POS, and the rest is read as status flags.
                    jusindata = uketorimoji

                    If InStr(jusindata, "NG", vbBinaryCompare) Then
                        jusindata = Mid(jusindata, 4, Len(jusindata) - 4)
                        commatigyou = InStr(jusindata, ",", vbBinaryCompare)
                        jusindata = Mid(jusindata, commatigyou + 1, Len(jusindata) - commatigyou)
                    ElseIf InStr(jusindata, "OK", vbBinaryCompare) Then
                        jusindata = Mid(jusindata, 4, Len(jusindata) - 4)
                    End If
                    If InStr(jusindata, ".", vbBinaryCompare) Then
                        '数だけ読み込んで表示
                        commatigyou = InStr(jusindata, ",", vbBinaryCompare)
                        NOW_POS.Text = Mid(jusindata, 1, commatigyou - 1)
                        jusindata = Mid(jusindata, commatigyou + 1, Len(jusindata) - commatigyou)
                        ' Zero-based offsets 0, 2, … 22 map to twelve lamps, from O_HOLD first to
                        ' I_P0 last; characters at odd offsets match no lamp. "0" paints
                        ' WhiteSmoke, "1" Red and any other character Orange. For example, a "1"
                        ' at offset 4 turns O_BUSY red.
                        For teststartgyou = 1 To Len(jusindata)
                            ' Running DoEvents on each character lets lamp colours repaint while
                            ' the loop runs.
                            My.Application.DoEvents()

                            Select Case Mid(jusindata, teststartgyou, 1)
                                Case 0
                                    Select Case teststartgyou - 1
                                        Case 0
                                            O_HOLD.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 2
                                            O_INPOS.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 4
                                            O_BUSY.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 6
                                            O_READY.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 8
                                            II_ORG.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 10
                                            I_STOP.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 12
                                            I_START.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 14
                                            I_P4.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 16
                                            I_P3.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 18
                                            I_P2.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 20
                                            I_P1.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 22
                                            I_P0.BackColor = System.Drawing.Color.WhiteSmoke
                                    End Select
                                Case 1
                                    Select Case teststartgyou - 1
                                        Case 0
                                            O_HOLD.BackColor = System.Drawing.Color.Red
                                        Case 2
                                            O_INPOS.BackColor = System.Drawing.Color.Red
                                        Case 4
                                            O_BUSY.BackColor = System.Drawing.Color.Red
                                        Case 6
                                            O_READY.BackColor = System.Drawing.Color.Red
                                        Case 8
                                            II_ORG.BackColor = System.Drawing.Color.Red
                                        Case 10
                                            I_STOP.BackColor = System.Drawing.Color.Red
                                        Case 12
                                            I_START.BackColor = System.Drawing.Color.Red
                                        Case 14
                                            I_P4.BackColor = System.Drawing.Color.Red
                                        Case 16
                                            I_P3.BackColor = System.Drawing.Color.Red
                                        Case 18
                                            I_P2.BackColor = System.Drawing.Color.Red
                                        Case 20
                                            I_P1.BackColor = System.Drawing.Color.Red
                                        Case 22
                                            I_P0.BackColor = System.Drawing.Color.Red
                                    End Select
                                Case Else
                                    Select Case teststartgyou - 1
                                        Case 0
                                            O_HOLD.BackColor = System.Drawing.Color.Orange
                                        Case 2
                                            O_INPOS.BackColor = System.Drawing.Color.Orange
                                        Case 4
                                            O_BUSY.BackColor = System.Drawing.Color.Orange
                                        Case 6
                                            O_READY.BackColor = System.Drawing.Color.Orange
                                        Case 8
                                            II_ORG.BackColor = System.Drawing.Color.Orange
                                        Case 10
                                            I_STOP.BackColor = System.Drawing.Color.Orange
                                        Case 12
                                            I_START.BackColor = System.Drawing.Color.Orange
                                        Case 14
                                            I_P4.BackColor = System.Drawing.Color.Orange
                                        Case 16
                                            I_P3.BackColor = System.Drawing.Color.Orange
                                        Case 18
                                            I_P2.BackColor = System.Drawing.Color.Orange
                                        Case 20
                                            I_P1.BackColor = System.Drawing.Color.Orange
                                        Case 22
                                            I_P0.BackColor = System.Drawing.Color.Orange
                                    End Select
                                    My.Application.DoEvents()
                            End Select
                        Next
                        ' After the lamps are set, a line holding NG or OK ends the whole call.
                        ' This skips the remaining passes and the common NG/STOP checks, so an NG
                        ' line here does not set tuusin_error. A line without a decimal point goes
                        ' on to the common checks.
                        If InStr(uketorimoji, "NG", vbBinaryCompare) Then
                            Exit Sub
                        ElseIf InStr(uketorimoji, "OK", vbBinaryCompare) Then
                            Exit Sub
                        End If
                    End If

                Case 11
                    '通信エラーには反応していない。
                    jusindata = uketorimoji

                    ' Parsed the same way as branch 10, but the position goes to EasyPosTextBox
                    ' and the flags to the Easy labels.
                    If InStr(jusindata, "NG", vbBinaryCompare) Then
                        jusindata = Mid(jusindata, 4, Len(jusindata) - 4)
                        commatigyou = InStr(jusindata, ",", vbBinaryCompare)
                        jusindata = Mid(jusindata, commatigyou + 1, Len(jusindata) - commatigyou)
                    ElseIf InStr(jusindata, "OK", vbBinaryCompare) Then
                        jusindata = Mid(jusindata, 4, Len(jusindata) - 4)
                    End If
                    If InStr(jusindata, ".", vbBinaryCompare) Then
                        '数だけ読み込んで表示
                        commatigyou = InStr(jusindata, ",", vbBinaryCompare)
                        EasyPosTextBox.Text = Mid(jusindata, 1, commatigyou - 1)
                        jusindata = Mid(jusindata, commatigyou + 1, Len(jusindata) - commatigyou)
                        ' Same twelve even offsets and the same three colours as branch 10,
                        ' applied to the Easy labels.
                        For teststartgyou = 1 To Len(jusindata)
                            My.Application.DoEvents()

                            Select Case Mid(jusindata, teststartgyou, 1)
                                Case 0
                                    Select Case teststartgyou - 1
                                        Case 0
                                            EasyHoldLabel.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 2
                                            EasyInposLabel.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 4
                                            EasyBusyLabel.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 6
                                            EasyReadyLabel.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 8
                                            EasyOrgLabel.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 10
                                            EasyStartLabel.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 12
                                            EasyStopLabel.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 14
                                            EasyPos4Label.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 16
                                            EasyPos3Label.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 18
                                            EasyPos2Label.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 20
                                            EasyPos1Label.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 22
                                            EasyPos0Label.BackColor = System.Drawing.Color.WhiteSmoke
                                    End Select
                                Case 1
                                    Select Case teststartgyou - 1
                                        Case 0
                                            EasyHoldLabel.BackColor = System.Drawing.Color.Red
                                        Case 2
                                            EasyInposLabel.BackColor = System.Drawing.Color.Red
                                        Case 4
                                            EasyBusyLabel.BackColor = System.Drawing.Color.Red
                                        Case 6
                                            EasyReadyLabel.BackColor = System.Drawing.Color.Red
                                        Case 8
                                            EasyOrgLabel.BackColor = System.Drawing.Color.Red
                                        Case 10
                                            EasyStartLabel.BackColor = System.Drawing.Color.Red
                                        Case 12
                                            EasyStopLabel.BackColor = System.Drawing.Color.Red
                                        Case 14
                                            EasyPos4Label.BackColor = System.Drawing.Color.Red
                                        Case 16
                                            EasyPos3Label.BackColor = System.Drawing.Color.Red
                                        Case 18
                                            EasyPos2Label.BackColor = System.Drawing.Color.Red
                                        Case 20
                                            EasyPos1Label.BackColor = System.Drawing.Color.Red
                                        Case 22
                                            EasyPos0Label.BackColor = System.Drawing.Color.Red
                                    End Select
                                Case Else
                                    Select Case teststartgyou - 1
                                        Case 0
                                            EasyHoldLabel.BackColor = System.Drawing.Color.Orange
                                        Case 2
                                            EasyInposLabel.BackColor = System.Drawing.Color.Orange
                                        Case 4
                                            EasyBusyLabel.BackColor = System.Drawing.Color.Orange
                                        Case 6
                                            EasyReadyLabel.BackColor = System.Drawing.Color.Orange
                                        Case 8
                                            EasyOrgLabel.BackColor = System.Drawing.Color.Orange
                                        Case 10
                                            EasyStartLabel.BackColor = System.Drawing.Color.Orange
                                        Case 12
                                            EasyStopLabel.BackColor = System.Drawing.Color.Orange
                                        Case 14
                                            EasyPos4Label.BackColor = System.Drawing.Color.Orange
                                        Case 16
                                            EasyPos3Label.BackColor = System.Drawing.Color.Orange
                                        Case 18
                                            EasyPos2Label.BackColor = System.Drawing.Color.Orange
                                        Case 20
                                            EasyPos1Label.BackColor = System.Drawing.Color.Orange
                                        Case 22
                                            EasyPos0Label.BackColor = System.Drawing.Color.Orange
                                    End Select
                                    My.Application.DoEvents()
                            End Select
                        Next
                        ' Same early exit as branch 10: passes that remain and the common NG/STOP
                        ' checks are skipped.
                        If InStr(uketorimoji, "NG", vbBinaryCompare) Then
                            Exit Sub
                        ElseIf InStr(uketorimoji, "OK", vbBinaryCompare) Then
                            Exit Sub
                        End If
                    End If

                Case 31
                    jusindata = uketorimoji

                    ' An NG line holding a decimal point loses six leading characters and the
                    ' terminator: "NG,05,1.25" plus CR gives "1.25". An NG line without one stores
                    ' an empty string, and a line with neither NG nor OK is stored as received,
                    ' terminator included.
                    If InStr(jusindata, "NG", vbBinaryCompare) Then
                        If InStr(jusindata, ".", vbBinaryCompare) Then
                            jusindata = Mid(jusindata, 7, Len(jusindata) - 7)
                        Else
                            jusindata = ""
                        End If
                    ElseIf InStr(jusindata, "OK", vbBinaryCompare) Then
                        jusindata = Mid(jusindata, 4, Len(jusindata) - 4)

                    End If
                    ' The slot is chosen by DataList.AllMonitorNo, which must be set before the
                    ' call.
                    DataList.AllMonitorData(DataList.AllMonitorNo) = jusindata
                    ' This branch always leaves after the first pass. A kaisuu above 1 has no
                    ' effect here, and the common NG/STOP handling never runs for it.
                    Exit Sub

                Case 32
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        jusindata = Mid(uketorimoji, 1, Len(uketorimoji) - 1)
                        jusindata = Mid(jusindata, 4)

                        ' The trimmed text is compared with entries 29 to 33 of
                        ' SelectMessage.LabelLanguageListVerification. A match stores the text on
                        ' EasyStartButton.Tag and clears IsMoving; any other text sets IsMoving.
                        If jusindata = SelectMessage.LabelLanguageListVerification(29) _
                            Or jusindata = SelectMessage.LabelLanguageListVerification(30) _
                            Or jusindata = SelectMessage.LabelLanguageListVerification(31) _
                            Or jusindata = SelectMessage.LabelLanguageListVerification(32) _
                            Or jusindata = SelectMessage.LabelLanguageListVerification(33) Then
                            EasyStartButton.Tag = jusindata
                            IsMoving = False
                        Else
                            '低速動作時向け、移動中は更新を行わないので点滅してしまう。
                            IsMoving = True
                        End If


                        ' The same text is then read as flags, but only offsets 0, 2, 4 and 6
                        ' drive O_HOLD, O_INPOS, O_BUSY and O_READY, with the same three colours.
                        For teststartgyou = 1 To Len(jusindata)
                            '０は消灯
                            Select Case Mid(jusindata, teststartgyou, 1)
                                Case 0
                                    Select Case teststartgyou - 1
                                        Case 0
                                            O_HOLD.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 2
                                            O_INPOS.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 4
                                            O_BUSY.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 6
                                            O_READY.BackColor = System.Drawing.Color.WhiteSmoke
                                    End Select
                                Case 1
                                    Select Case teststartgyou - 1
                                        Case 0
                                            O_HOLD.BackColor = System.Drawing.Color.Red
                                        Case 2
                                            O_INPOS.BackColor = System.Drawing.Color.Red
                                        Case 4
                                            O_BUSY.BackColor = System.Drawing.Color.Red
                                        Case 6
                                            O_READY.BackColor = System.Drawing.Color.Red
                                    End Select
                                Case Else
                                    Select Case teststartgyou - 1
                                        Case 0
                                            O_HOLD.BackColor = System.Drawing.Color.Orange
                                        Case 2
                                            O_INPOS.BackColor = System.Drawing.Color.Orange
                                        Case 4
                                            O_BUSY.BackColor = System.Drawing.Color.Orange
                                        Case 6
                                            O_READY.BackColor = System.Drawing.Color.Orange
                                    End Select
                                    My.Application.DoEvents()
                            End Select
                        Next

                    End If

                Case 33

                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        jusindata = Mid(uketorimoji, 1, Len(uketorimoji) - 1)
                        jusindata = Mid(jusindata, 4)

                        ' Entries 32 or 33 set SIZE_Saidai.Tag to "OK" and entries 29 to 31 set it
                        ' to "NG". Any other text leaves the tag unchanged and sets IsMoving.
                        If jusindata = SelectMessage.LabelLanguageListVerification(33) Or jusindata = SelectMessage.LabelLanguageListVerification(32) Then
                            IsMoving = False
                            SIZE_Saidai.Tag = "OK"
                        ElseIf jusindata = SelectMessage.LabelLanguageListVerification(29) _
                            Or jusindata = SelectMessage.LabelLanguageListVerification(30) _
                            Or jusindata = SelectMessage.LabelLanguageListVerification(31) Then
                            IsMoving = False
                            SIZE_Saidai.Tag = "NG"
                        Else
                            '低速動作時向け、移動中は更新を行わないので点滅してしまう。
                            IsMoving = True
                        End If

                        ' Same four-lamp flag reading as branch 32.
                        For teststartgyou = 1 To Len(jusindata)
                            '０は消灯
                            Select Case Mid(jusindata, teststartgyou, 1)
                                Case 0
                                    Select Case teststartgyou - 1
                                        Case 0
                                            O_HOLD.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 2
                                            O_INPOS.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 4
                                            O_BUSY.BackColor = System.Drawing.Color.WhiteSmoke
                                        Case 6
                                            O_READY.BackColor = System.Drawing.Color.WhiteSmoke
                                    End Select
                                Case 1
                                    Select Case teststartgyou - 1
                                        Case 0
                                            O_HOLD.BackColor = System.Drawing.Color.Red
                                        Case 2
                                            O_INPOS.BackColor = System.Drawing.Color.Red
                                        Case 4
                                            O_BUSY.BackColor = System.Drawing.Color.Red
                                        Case 6
                                            O_READY.BackColor = System.Drawing.Color.Red
                                    End Select
                                Case Else
                                    Select Case teststartgyou - 1
                                        Case 0
                                            O_HOLD.BackColor = System.Drawing.Color.Orange
                                        Case 2
                                            O_INPOS.BackColor = System.Drawing.Color.Orange
                                        Case 4
                                            O_BUSY.BackColor = System.Drawing.Color.Orange
                                        Case 6
                                            O_READY.BackColor = System.Drawing.Color.Orange
                                    End Select
                                    My.Application.DoEvents()
                            End Select
                        Next

                    End If
                Case 19

                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        jusindata = Mid(uketorimoji, 1, Len(uketorimoji) - 1)
                        jusindata = Mid(jusindata, 4)
                        ' Row 17 is the same row that branch 6 fills for parameter 31. Int turns
                        ' the text into a whole number, for example "1250" into 1250.
                        DataGridViewPRM.Item(1, 17).Value = Int(jusindata)
                        ' Shown in hundredths: "1250" becomes "12.50".
                        SIZE_Saidai_Iti.Text = Format((jusindata / 100), "0.00")
                    End If

                Case 20
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        jusindata = Mid(uketorimoji, 1, Len(uketorimoji) - 1)
                        jusindata = Mid(jusindata, 4)
                        ' Row 18 matches parameter 32 in branch 6 and takes the same hundredths
                        ' scaling.
                        DataGridViewPRM.Item(1, 18).Value = Int(jusindata)
                        SIZE_Saisyou_Iti.Text = Format((jusindata / 100), "0.00")
                    End If

                Case 21
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        jusindata = Mid(uketorimoji, 1, Len(uketorimoji) - 1)
                        jusindata = Mid(jusindata, 4)
                        ' Row 19 is the same row that branch 6 fills for parameter 33.
                        DataGridViewPRM.Item(1, 19).Value = Int(jusindata)
                        ' Here only the value 1 highlights SIZE_Yuukou; every other value,
                        ' including 0, highlights SIZE_Mukou.
                        If DataGridViewPRM.Item(1, 19).Value = 1 Then
                            SIZE_Yuukou.BackColor = System.Drawing.Color.Wheat
                            SIZE_Mukou.BackColor = System.Drawing.Color.GhostWhite
                        Else
                            SIZE_Yuukou.BackColor = System.Drawing.Color.GhostWhite
                            SIZE_Mukou.BackColor = System.Drawing.Color.Wheat
                        End If
                    End If
                Case 24
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        ' Keeps the text between "OK," and the terminator.
                        H_ORG = Mid(uketorimoji, 4, Len(uketorimoji) - 4)
                    End If
                Case 26
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        ' The value is converted with CSng and shown to two decimals in both
                        ' boxes. For example, "OK,3.456" plus CR shows "3.46".
                        Teach_Pos.Text = Format(CSng(Mid(uketorimoji, 4, Len(uketorimoji) - 4)), "0.00")
                        NOW_POS.Text = Format(CSng(Mid(uketorimoji, 4, Len(uketorimoji) - 4)), "0.00")

                    End If
                Case 27
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        ' Teach_Pos adds PRM35_data, read in hundredths, to the reported value,
                        ' while NOW_POS shows the value alone. PRM35_data 250 and "OK,10.5" plus
                        ' CR give Teach_Pos "13.00" and NOW_POS "10.50". The offset comes from
                        ' whatever branch 16 last stored.
                        Teach_Pos.Text = Format(CSng(PRM35_data / 100) + CSng(Mid(uketorimoji, 4, Len(uketorimoji) - 4)), "0.00")
                        NOW_POS.Text = Format(CSng(Mid(uketorimoji, 4, Len(uketorimoji) - 4)), "0.00")
                    End If
                Case 25
                    ' This branch checks neither OK nor NG. Characters 6 and 7 are taken as the
                    ' code, which fits a five-character "STOP," prefix. It writes to NG_Box only,
                    ' then clears outou and ends the call after the first pass.
                    NG_Box.Text = Clock_Hyouji.Text + vbCrLf + "STOP" + vbCrLf +
                        (Mid(uketorimoji, 6, 2)) + ":" + ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, 6, 2))) + vbCrLf
                    My.Application.DoEvents()
                    outou = False
                    Exit Sub

                Case 16
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        ' Saved for branch 27, which adds it to the reported position in
                        ' hundredths.
                        PRM35_data = CInt(Mid(uketorimoji, 4, Len(uketorimoji) - 4))
                    End If

                Case 0
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        ' The controller version is stored as text between the prefix and the
                        ' terminator.
                        Ver_Controller = Mid(uketorimoji, 4, Len(uketorimoji) - 4)

                    End If
                Case 1
                    If InStr(uketorimoji, "OK,", vbBinaryCompare) Then
                        '原点せっと
                        ORG_data = CInt(Mid(uketorimoji, 4, Len(uketorimoji) - 4))
                    End If
            End Select

            '以下受信バッファ処理 共通
            My.Application.DoEvents()
            ' Runs for every branch that did not leave early. "NG," anywhere sets tuusin_error,
            ' and characters 4 and 5 are read as the code, so "NG,07" plus CR reports "07" with
            ' its message. When tab index 3 is selected, the same text also goes to
            ' EasyErrorTextBox.
            If InStr(uketorimoji, "NG,", vbBinaryCompare) Then
                tuusin_error = True
                NG_Box.Text = Clock_Hyouji.Text + vbCrLf + "NG" + vbCrLf +
                    (Mid(uketorimoji, 4, 2)) + ":" + ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, 4, 2))) + vbCrLf
                If MainTabControl.SelectedIndex = 3 Then
                    EasyErrorTextBox.Text = Clock_Hyouji.Text + vbCrLf + "NG" + vbCrLf +
                        (Mid(uketorimoji, 4, 2)) + ":" + ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, 4, 2))) + vbCrLf
                End If
                My.Application.DoEvents()
                ' Clearing outou ends the remaining passes; it is the same flag checked after
                ' command_jusin at the top of each pass.
                outou = False
                Exit Sub
            End If
            ' A STOP line takes its code from characters 6 and 7, after "STOP,", and is reported
            ' like NG but without setting tuusin_error.
            If InStr(uketorimoji, "STOP", vbBinaryCompare) Then
                NG_Box.Text = Clock_Hyouji.Text + vbCrLf + "STOP" + vbCrLf +
                    (Mid(uketorimoji, 6, 2)) + ":" + ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, 6, 2))) + vbCrLf
                If MainTabControl.SelectedIndex = 3 Then
                    EasyErrorTextBox.Text = Clock_Hyouji.Text + vbCrLf + "STOP" + vbCrLf +
                        (Mid(uketorimoji, 6, 2)) + ":" + ErrorMessage.ErrorListVerification(CInt(Mid(uketorimoji, 6, 2))) + vbCrLf
                End If
                My.Application.DoEvents()
                ' As with NG, outou is cleared and the remaining passes are dropped.
                outou = False
                Exit Sub
            End If
            '変数を解析しおえた場所で受信カウントをひとつ進める。

        Next

    End Sub
End Class
