' Sends ASCII command frames to controllers over ComSetForm.SerialPort1 and collects their replies
' into DataList buffers, echoing the traffic into text boxes on the form. The send routines fill
' DataList.SendData with an address byte, the command characters and a CR, then write the frame
' one byte at a time. command_sousin_free instead flushes DataList.SendFreeData up to
' PutSendDataPosition. The receive routines wait in Timer1 loops, whose Tick handler only disables
' the timer, then read BytesToRead bytes into DataList.RendData from index 0. They report the
' result through the shared outou flag, alongside tuusin_error, no_reply_error and Stop_Command.
' Every wait pumps the message loop with Application.DoEvents, so UI events and Tick can run in
' the middle of an exchange.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    '--------------------------------------------------------------------------------
    '   機能：コマンドの送信（全コントローラ及び指定コントローラ）
    '   引数：command As String    : 送信コマンドが割り当てられたバイト配列
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub command_sousin(ByVal command As String)
        ' Any runtime error jumps to errsyori, which shows the send-error message and returns;
        ' bytes already written stay sent.
        On Error GoTo errsyori

        Dim joken, i As Integer

        '<<<入力引数の長さを確保>>>
        joken = Len(command)

        '<<<駆動コントローラ番号の格納（１バイト目アドレス）>>>
        If cont_ter < &HA Then
            ' The address becomes the ASCII hex digit of cont_ter: 5 + &H30 = &H35 ('5') and 12 +
            ' &H37 = &H43 ('C'). Bytes 0 and 2 of SendData are not written here and go out with
            ' whatever they already hold.
            DataList.SendData(1) = cont_ter + &H30
        Else
            DataList.SendData(1) = cont_ter + &H37
        End If

        '<<<送信コマンド文字列の分解格納（２バイト目以降：バイト数分）>>>
        For i = 1 To joken
            ' Command characters start at index 3. After the loop i is joken + 1, so the CR lands
            ' right after the last character; for "AB", the bytes go to 3 and 4 and the CR to 5.
            DataList.SendData(i + 2) = Asc(Mid(command, i, 1))
        Next

        '<<<終端文字（１７２Ｈ、＜ＣＲ＞）の格納（バイト数＋３バイト目)>>>
        DataList.SendData(i + 2) = &HD
        ' joken now holds the last index to send, so the loop below writes indices 0 through
        ' joken: six bytes for "AB".
        joken = i + 2

        '<<<コマンド送信（バイト数分）
        If cont_ter <> 255 Then                      'コマンド送信
            ' Reached only when cont_ter is not 255; with 255 the frame is still built but nothing
            ' is written or echoed.
            For i = 0 To joken                      '送信バイトの数だけ繰り返す

                'RS232Cポートのオープン中判定
                If ComSetForm.SerialPort1.IsOpen Then
                    ' Writing one byte per call lets each byte be echoed into 受信データ as it goes
                    ' out; if the port is closed, that byte is skipped without an error.
                    ComSetForm.SerialPort1.Write(DataList.SendData, i, 1)
                    Application.DoEvents()
                    受信データ.Text = 受信データ.Text & Chr(DataList.SendData(i))
                    Application.DoEvents()
                End If
            Next

            受信データ.Text = 受信データ.Text & vbNewLine
            Application.DoEvents()
        End If

        Exit Sub

errsyori:
        '送信エラーメッセージ表示
        MsgBox(SelectMessage.message_send_error, MsgBoxStyle.Critical, SelectMessage.title_send)
        Exit Sub

    End Sub


    '--------------------------------------------------------------------------------
    '   機能：コマンドの送信（全コントローラ及び指定コントローラ）
    '   引数：command As String    : 送信コマンドが割り当てられたバイト配列
    '           adress As String    : 送信コントローラ番号（ASCII文字）
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub command_sousinControllerNoSelect(ByVal command As String, ByVal adress As String)
        ' Uses the same frame layout and sending as command_sousin, but the address byte comes
        ' from adress; sending is still gated on cont_ter, not on adress.
        On Error GoTo errsyori

        Dim joken, i As Integer

        '<<<入力引数の長さを確保>>>
        joken = Len(command)

        '<<<駆動コントローラ番号の格納（１バイト目アドレス）>>>
        Select Case If(IsNumeric(adress), CDbl(adress), -1)
            ' A numeric adress from 0 to 9 becomes its ASCII digit ("7" gives &H37). Non-numeric
            ' text maps to -1 and falls to Case Else, which sends the code of its first character
            ' ("A" gives &H41). A number outside 0–9 also lands there, so "12" sends only &H31.
            Case 0 To 9
                DataList.SendData(1) = CByte(adress.ToString) + &H30
            Case Else
                DataList.SendData(1) = Asc(adress.ToString)
        End Select

        '<<<送信コマンド文字列の分解格納（２バイト目以降：バイト数分）>>>
        For i = 1 To joken
            DataList.SendData(i + 2) = Asc(Mid(command, i, 1))
        Next

        '<<<終端文字（１７２Ｈ、＜ＣＲ＞）の格納（バイト数＋３バイト目)>>>
        DataList.SendData(i + 2) = &HD
        joken = i + 2

        '<<<コマンド送信（バイト数分）
        If cont_ter <> 255 Then                      'コマンド送信
            For i = 0 To joken                      '送信バイトの数だけ繰り返す

                'RS232Cポートのオープン中判定
                If ComSetForm.SerialPort1.IsOpen Then
                    ComSetForm.SerialPort1.Write(DataList.SendData, i, 1)
                    Application.DoEvents()
                    受信データ.Text = 受信データ.Text & Chr(DataList.SendData(i))
                    Application.DoEvents()
                End If
            Next

            受信データ.Text = 受信データ.Text & vbNewLine
            Application.DoEvents()
        End If

        Exit Sub

errsyori:
        '送信エラーメッセージ表示
        MsgBox(SelectMessage.message_send_error, MsgBoxStyle.Critical, SelectMessage.title_send)
        Exit Sub

    End Sub

    '--------------------------------------------------------------------------------
    '   機能：コマンドの送信（全コントローラ及び指定コントローラ）
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub command_sousin_free()
        Dim i As Integer

        ' Writes SendFreeData bytes 0 to PutSendDataPosition - 1 and stops early at the first
        ' element equal to Nothing, the element type's default value.
        For i = 0 To PutSendDataPosition - 1
            Application.DoEvents()

            'RS232Cポートのオープン中判定
            If ComSetForm.SerialPort1.IsOpen Then
                Call Application.DoEvents()
                If DataList.SendFreeData(i) = Nothing Then Exit For

                Try
                    ' A write timeout is swallowed and the element is still cleared below, so a
                    ' timed-out byte is dropped rather than retried.
                    ComSetForm.SerialPort1.Write(DataList.SendFreeData, i, 1)
                    Call Application.DoEvents()
                Catch ex As TimeoutException
                    Call Application.DoEvents()
                End Try
                DataList.SendFreeData(i) = Nothing
            End If

        Next i

        ' The position and SendTiming are reset even when the port was closed and nothing was
        ' sent; in that case the unsent elements stay in SendFreeData uncleared.
        PutSendDataPosition = 0
        SendTiming = False
        Exit Sub

    End Sub

    '--------------------------------------------------------------------------------
    '   機能：データの受信（全コントローラ及び指定コントローラ）
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub command_jusin_debug(ByVal tuusin_kaisuu As Integer, ByVal hensinmati As Boolean)
        ' Polls for a reply up to tuusin_kaisuu + 1 times and reads it like command_jusin, but
        ' without the CR continuation; silence sets tuusin_error but not no_reply_error.
        On Error GoTo errsyori

        Dim i As Integer
        '<<<変数定義>>>
        Dim byte_suu As Integer
        Dim tuusin As Integer               '通信間の待ち時間用変数
        Dim RecvBuffer(80) As Char          ' 受信データ用配列

        '<<<データ受信>>>
        For tuusin = 0 To tuusin_kaisuu

            'MCO-03R用ウエイト
            Timer1.Interval = DataList.ReceiveCommandAfterTimer     '通信後、次のコマンド送信までのタイマー設定(mS)
            ' Each round waits twice for ReceiveCommandAfterTimer ms. Enabling Timer1 starts a
            ' wait that Timer1_Tick ends by disabling it, and DoEvents is what lets that Tick run.
            Timer1.Enabled = True
            While Timer1.Enabled = True
                Application.DoEvents()
            End While
            '中継器用ウエイト
            Timer1.Interval = DataList.ReceiveCommandAfterTimer     '通信後、次のコマンド送信までのタイマー設定(mS)
            Timer1.Enabled = True
            While Timer1.Enabled = True
                Application.DoEvents()
            End While


            'RS232Cポートのオープン中判定
            If ComSetForm.SerialPort1.IsOpen Then

                byte_suu = ComSetForm.SerialPort1.BytesToRead  '受信バッファのバイト数代入
            Else
                byte_suu = 0
            End If

            ' Polling stops as soon as any bytes are buffered or Stop_Command is set; if the last
            ' round passes with neither, byte_suu is 0.
            If byte_suu <> 0 Then
                Exit For
            ElseIf Stop_Command = True Then
                Exit For
            End If
        Next tuusin

        If byte_suu = 0 Then
            ' The no-reply message and error flag apply only when a reply was expected and the
            ' user did not stop; outou is False in every silent case.
            If hensinmati = True And Stop_Command = False Then
                MsgBox(SelectMessage.message_reseive_no_error, MsgBoxStyle.Critical, SelectMessage.title_reseive)
                tuusin_error = True
            End If
            outou = False
            Exit Sub
        End If

        For i = 0 To byte_suu - 1

            'RS232Cポートのオープン中判定
            If ComSetForm.SerialPort1.IsOpen Then

                ' Reads exactly the count seen while polling into RendData, starting at index 0;
                ' bytes arriving later stay in the port buffer.
                ComSetForm.SerialPort1.Read(DataList.RendData, i, 1)
                Application.DoEvents()
            End If
        Next i

        '正常処理
        outou = True
        Exit Sub

errsyori:
        MsgBox(SelectMessage.message_reseive_error, MsgBoxStyle.Critical, SelectMessage.title_reseive)
        outou = False
        Exit Sub

    End Sub


    '--------------------------------------------------------------------------------
    '   機能：データの受信（全コントローラ及び指定コントローラ）
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub command_jusin_nashi(ByVal tuusin_kaisuu As Integer)
        ' Same wait-and-read as command_jusin_debug, for callers expecting no reply: silence only
        ' sets outou to False, with no message and no error flags.
        On Error GoTo errsyori

        Dim i As Integer
        '<<<変数定義>>>
        Dim byte_suu As Integer
        Dim tuusin As Integer               '通信間の待ち時間用変数
        Dim RecvBuffer(80) As Char          ' 受信データ用配列

        '<<<データ受信>>>
        For tuusin = 0 To tuusin_kaisuu

            'MCO-03R用ウエイト
            Timer1.Interval = DataList.ReceiveCommandAfterTimer     '通信後、次のコマンド送信までのタイマー設定(mS)
            Timer1.Enabled = True
            While Timer1.Enabled = True
                Application.DoEvents()
            End While
            '中継器用ウエイト
            Timer1.Interval = DataList.ReceiveCommandAfterTimer     '通信後、次のコマンド送信までのタイマー設定(mS)
            Timer1.Enabled = True
            While Timer1.Enabled = True
                Application.DoEvents()
            End While


            'RS232Cポートのオープン中判定
            If ComSetForm.SerialPort1.IsOpen Then

                byte_suu = ComSetForm.SerialPort1.BytesToRead  '受信バッファのバイト数代入
            Else
                byte_suu = 0
            End If

            If byte_suu <> 0 Then
                Exit For
            ElseIf Stop_Command = True Then
                Exit For
            End If

        Next tuusin

        If byte_suu = 0 Then
            outou = False
            Exit Sub
        End If

        For i = 0 To byte_suu - 1

            'RS232Cポートのオープン中判定
            If ComSetForm.SerialPort1.IsOpen Then

                ComSetForm.SerialPort1.Read(DataList.RendData, i, 1)
                Application.DoEvents()
            End If
        Next i

        '正常処理
        outou = True
        Exit Sub

errsyori:
        MsgBox(SelectMessage.message_reseive_error, MsgBoxStyle.Critical, SelectMessage.title_reseive)
        outou = False
        Exit Sub

    End Sub

    '--------------------------------------------------------------------------------
    '   機能：データの受信（全コントローラ及び指定コントローラ）
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub command_jusin(ByVal tuusin_kaisuu As Integer, ByVal hensinmati As Boolean)
        ' Waits for a reply like command_jusin_debug, then keeps reading until the last byte
        ' received is a CR or four extra waits have passed.
        On Error GoTo errsyori

        Dim RecvBuffer(80) As Char ' 受信データ用配列

        '<<<変数定義>>>
        Dim byte_suu As Integer
        Dim i, k, end_ As Integer
        Dim tuusin As Integer               '通信間の待ち時間用変数

        '<<<データ受信>>>
        For tuusin = 0 To tuusin_kaisuu

            'MCO-03R用ウエイト
            Timer1.Interval = DataList.ReceiveCommandAfterTimer     '通信後、次のコマンド送信までのタイマー設定(mS)
            ' With tuusin_kaisuu = 2 and no reply, three rounds of two timer waits each, six in
            ' all, pass before giving up.
            Timer1.Enabled = True
            While Timer1.Enabled = True
                Application.DoEvents()
            End While
            '中継器用ウエイト
            Timer1.Interval = DataList.ReceiveCommandAfterTimer     '通信後、次のコマンド送信までのタイマー設定(mS)
            Timer1.Enabled = True
            While Timer1.Enabled = True
                Application.DoEvents()
            End While


            'RS232Cポートのオープン中判定
            If ComSetForm.SerialPort1.IsOpen Then

                byte_suu = ComSetForm.SerialPort1.BytesToRead  '受信バッファのバイト数代入
            Else
                byte_suu = 0
            End If

            If byte_suu <> 0 Then
                Exit For
            ElseIf Stop_Command = True Then
                Exit For
            End If

        Next tuusin

        If byte_suu = 0 Then
            If hensinmati = True And Stop_Command = False Then
                MsgBox(SelectMessage.message_reseive_no_error, MsgBoxStyle.Critical, SelectMessage.title_reseive)
                ' Unlike command_jusin_debug, silence here sets no_reply_error as well as
                ' tuusin_error.
                no_reply_error = True
                tuusin_error = True
            End If
            outou = False
            Exit Sub
        End If

        ' Re-reading BytesToRead picks up bytes that arrived between the last poll and here, so
        ' more of the reply is taken in one pass.
        byte_suu = (ComSetForm.SerialPort1.BytesToRead)

        For i = 0 To byte_suu - 1

            'RS232Cポートのオープン中判定
            If ComSetForm.SerialPort1.IsOpen Then

                ComSetForm.SerialPort1.Read(DataList.RendData, i, 1)
                Application.DoEvents()
            End If
        Next i

        '-----------末尾が<CR>ならば、下記付きコマンド受信---------------

        For k = 0 To 3

            ' After the read loop, i equals the number of bytes stored, so RendData(i - 1) is the
            ' last byte received. On each of up to four passes where that byte is not CR, one more
            ' timer wait runs and newly buffered bytes are appended from end_. Example: 5 bytes
            ' without a CR give i = 5; 3 more arrive and fill indices 5–7, i becomes 8, and
            ' RendData(7) is checked next. Once a CR is last, the remaining passes do nothing.
            end_ = i

            If DataList.RendData(i - 1) <> &HD Then

                'MCO-03R用ウエイト
                Timer1.Interval = DataList.ReceiveCommandAfterTimer     '通信後、次のコマンド送信までのタイマー設定(mS)
                Timer1.Enabled = True
                While Timer1.Enabled = True
                    Application.DoEvents()
                End While

                byte_suu = (ComSetForm.SerialPort1.BytesToRead)

                If byte_suu <> 0 Then
                    For i = 0 To byte_suu - 1

                        'RS232Cポートのオープン中判定
                        If ComSetForm.SerialPort1.IsOpen Then

                            ComSetForm.SerialPort1.Read(DataList.RendData, end_ + i, 1)
                            Application.DoEvents()
                        End If
                    Next i
                End If

                ' The inner For reused i as its counter, so i is rebuilt here as the new total of
                ' stored bytes.
                i = end_ + byte_suu
            End If
        Next k

        '正常処理
        outou = True
        Exit Sub

' A runtime error anywhere, including in the continuation passes, shows the receive-error message
' and leaves outou False.
errsyori:
        MsgBox(SelectMessage.message_reseive_error, MsgBoxStyle.Critical, SelectMessage.title_reseive)
        outou = False

    End Sub
    '--------------------------------------------------------------------------------
    '   機能：データの受信（全コントローラ及び指定コントローラ）
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub command_jusin_free()
        ' Reads only what is already buffered, with no timer wait, and echoes each byte into
        ' CommunucationText. It never sets outou and returns quietly if the port is closed.
        On Error GoTo errsyori

        Dim i, byte_suu As Integer
        ' 受信データ用配列
        Dim RecvBuffer(160) As Char

        '<<<データ受信>>>

        'RS232Cポートのオープン中判定
        If ComSetForm.SerialPort1.IsOpen Then
            byte_suu = ComSetForm.SerialPort1.BytesToRead  '受信バッファのバイト数代入
        Else
            Exit Sub
        End If

        For i = 0 To byte_suu - 1

            'RS232Cポートのオープン中判定
            If ComSetForm.SerialPort1.IsOpen Then

                ComSetForm.SerialPort1.Read(DataList.RendData, i, 1)

                CommunucationText.Text = CommunucationText.Text & Chr(DataList.RendData(i))
                ' A CR gets an LF appended, so each CR-terminated reply starts a new line in the
                ' box.
                If DataList.RendData(i) = &HD Then
                    CommunucationText.Text = CommunucationText.Text & ControlChars.Lf
                End If
                ' Keeps the box to at most 26 lines by dropping the oldest line whenever a 27th
                ' appears; the check runs after every byte, so the limit is never exceeded by more
                ' than one.
                If CommunucationText.Lines.Length > 26 Then
                    CommunucationText.Lines = CommunucationText.Lines.Skip(1).ToArray()
                End If

                Application.DoEvents()
            End If
        Next i

        Exit Sub

errsyori:
        MsgBox(SelectMessage.message_reseive_error, MsgBoxStyle.Critical, SelectMessage.title_reseive)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer here is what ends every While Timer1.Enabled loop in the receive
        ' routines, so each wait lasts one Interval.
        Timer1.Enabled = False
    End Sub


End Class
