' Scans the serial chain for controllers at addresses 0 through 15 and builds the actuator
' selection from the ones that answer. Timer2_Tick drives the scan by calling SendCommand and then
' ReciveCommand for each address in turn. The pair must run in that order, because SendCommand
' clears the address's flags and starts Timer1, which ReciveCommand waits on before reading.
' Timer1 works as a one-shot delay: code enables it and spins on DoEvents until Timer1_Tick
' switches it off. FirstRobotNo is shared across calls; it holds the number from the first reply
' in a scan and decides whether the main form or the controller selection form is shown
' afterwards.
Imports System.IO.Ports
Public Class DG_Chain_Check

    ''' <summary>
    ''' Holds the local time as a string so its last three characters can be cut before display.
    ''' </summary>
    Dim ClockText As String
    ''' <summary>
    ''' Number parsed from the first OK reply of the current scan. 0 means no controller has
    ''' answered yet, and Timer2_Tick puts it back to 0 after a scan that found one, so the next
    ''' scan starts fresh.
    ''' </summary>
    Dim FirstRobotNo As Integer = 0

    ''' <summary>
    ''' Sends the ?PRM query to one address and starts the 50 ms settle delay; cont_set is expected
    ''' in 0–15, the range Timer2_Tick passes. Any port error shows the shared error message and
    ''' returns without starting Timer1.
    ''' </summary>
    Public Sub SendCommand(ByVal cont_set As Byte)
        On Error GoTo err_handle
        Dim NewRobotNo As Integer

        ' Addresses 0–9 are sent as offsets from CHR_0, and 10 and up as offsets from CHR_A less
        ' 10. So cont_set 3 becomes CHR_0 + 3 and cont_set 12 becomes CHR_A + 2.
        If (cont_set < 10) Then
            NewRobotNo = cont_set + CHR_0
        Else
            NewRobotNo = cont_set + CHR_A - 10

        End If

        '命令セット
        '送信 ...... @x,?PRM,0 \r
        '応答 ...... OK, ***, 

        SendData(0) = &H40 : SendData(1) = NewRobotNo : SendData(2) = CHR_CAMMA

        ' The frame is ten bytes in all, indices 0 to 9, matching the write loop below; the final
        ' &HD ends the command.
        SendData(3) = CHR_QUESTION : SendData(4) = CHR_P : SendData(5) = CHR_R : SendData(6) = CHR_M : SendData(7) = CHR_CAMMA : SendData(8) = CHR_0 : SendData(9) = &HD
        ' Flags are cleared before sending so an address that does not reply stays marked absent;
        ' ReciveCommand sets them again only on an OK reply.
        IsController(cont_set) = False
        ControllerActuatorNo(cont_set) = 0

        Dim SendDataCount As Integer
        ' Bytes go out one at a time with DoEvents between them, keeping the form responsive
        ' during the write.
        For SendDataCount = 0 To 9
            ComSetForm.SerialPort1.Write(SendData, SendDataCount, 1)
            My.Application.DoEvents()
        Next
        ' Timer1_Tick disables the timer, so ReciveCommand can tell the 50 ms has passed by
        ' polling Timer1.Enabled.
        Timer1.Interval = 50
        Timer1.Enabled = True
        Exit Sub
err_handle:
        MsgBox(message_error, MsgBoxStyle.Critical, title_error)
        Exit Sub

    End Sub
    ''' <summary>
    ''' Waits out the delays started by SendCommand, reads whatever the port holds, and, if the
    ''' reply contains OK, records the controller and adds it to Main_Form's Act_No list. It reads
    ''' the reply for the cont_set just sent to, so it must follow SendCommand for that address.
    ''' </summary>
    Public Sub ReciveCommand(ByVal cont_set As Integer)


        Dim count As Integer
        Dim sprintdata(80) As Char
        Dim byteread As Integer
        Dim FirstData As Boolean = False
        Dim DataFormString As String

        On Error GoTo err_handle
        ' FirstData marks that this call may carry the first reply of the scan; it decides below
        ' whether FirstRobotNo and the parameter grid are filled.
        If FirstRobotNo = 0 Then
            FirstData = True
        End If

        '接続されていれば応答が返ってくる
        DataFormString = ""
        ' The first loop finishes the 50 ms started by SendCommand; the second gives the
        ' controller ReceiveCommandAfterTimer more before the buffer is read.
        While (Timer1.Enabled = True)
            My.Application.DoEvents()
        End While
        Timer1.Interval = ReceiveCommandAfterTimer
        Timer1.Enabled = True

        '通過が終わるまで待つ
        While (Timer1.Enabled = True)
            My.Application.DoEvents()
        End While
        byteread = ComSetForm.SerialPort1.BytesToRead
        ' An empty buffer ends the call early, so the flags cleared by SendCommand stay False and
        ' none of the label or grid updates below run.
        If (byteread = 0) Then
            'データがない場合はその時点でお終い
            Exit Sub

        End If
        For count = 0 To (byteread - 1)
            ComSetForm.SerialPort1.Read(RendData, count, 1)
        Next

        DataFormString = ""
        ' Each byte becomes one character through Chr, so the reply is handled as single-byte
        ' text.
        For count = 0 To (byteread - 1)
            DataFormString = DataFormString + Chr(RendData(count))
        Next

        ''アクチュエータが接続されていれば "OK"　という文字が返ってくる
        If (InStr(DataFormString, "OK,")) Then
            ' The number is taken from characters 4–5 of the whole reply: a reply reading
            ' OK,12,... gives "12", converted implicitly to 12. The position presumes OK, starts
            ' the reply, and text that cannot convert jumps to err_handle.
            If FirstData = True Then
                FirstRobotNo = Mid(DataFormString, 4, 2)
            End If
            ControllerActuatorNo(cont_set) = Mid(DataFormString, 4, 2)
            IsController(cont_set) = True
        End If
        ' Only an OK in this call can make this true, since SendCommand cleared the flag. The
        ' first address to answer fills an empty Act_No and writes FirstRobotNo to cell (1, 0) of
        ' the parameter grid; later ones are only added to the list. Addresses 10–15 are listed as
        ' A–F.
        If IsController(cont_set) = True Then
            Select Case cont_set

                Case 0
                    CheckBox0.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("0")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "0"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 1
                    CheckBox1.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("1")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "1"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 2
                    CheckBox2.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("2")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "2"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 3
                    CheckBox3.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("3")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "3"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 4
                    CheckBox4.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("4")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "4"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 5
                    CheckBox5.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("5")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "5"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 6
                    CheckBox6.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("6")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "6"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 7
                    CheckBox7.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("7")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "7"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 8
                    CheckBox8.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("8")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "8"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 9
                    CheckBox9.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("9")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "9"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 10
                    CheckBox10.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("A")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "A"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 11
                    CheckBox11.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("B")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "B"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 12
                    CheckBox12.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("C")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "C"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 13
                    CheckBox13.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("D")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "D"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 14
                    CheckBox14.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("E")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "E"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
                Case 15
                    CheckBox15.BackColor = Color.Red
                    Main_Form.Act_No.Items.Add("F")
                    If Main_Form.Act_No.Text = "" Then
                        Main_Form.Act_No.Text = "F"
                        Main_Form.DataGridViewPRM.Item(1, 0).Value = FirstRobotNo
                    End If
            End Select
        End If

        ' Clears indices 0 to 80 of RendData so bytes from this reply are not read as part of the
        ' next one.
        For count = 0 To 80
            RendData(count) = 0
        Next
        ' The PRM0_Text label is chosen from the first controller's number less 10, not from
        ' cont_set, so every call that read data writes the same label. For example, if
        ' FirstRobotNo equals PRM_5 + 10, the label is LabelLanguageListVerification(3). A value
        ' matching no case leaves the label unchanged.
        Select Case FirstRobotNo - 10
            Case Is = PRM_0
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(0)
            Case Is = PRM_1
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(1)
            Case Is = PRM_2
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(2)
            Case Is = PRM_5
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(3)
            Case Is = PRM_6
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(4)
            Case Is = PRM_7
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(5)
            Case Is = PRM_A
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(6)
            Case Is = PRM_B
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(7)
            Case Is = PRM_C
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(8)
            Case Is = PRM_D
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(9)
            Case Is = PRM_F
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(10)
            Case Is = PRM_10
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(11)
            Case Is = PRM_11
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(12)
            Case Is = PRM_12
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(13)
            Case Is = PRM_14
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(14)
            Case Is = PRM_15
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(15)
            Case Is = PRM_16
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(16)
            Case Is = PRM_17
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(17)
            Case Is = PRM_19
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(18)
            Case Is = PRM_1A
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(19)
            Case Is = PRM_1B
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(20)
            Case Is = PRM_1C
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(21)
            Case Is = PRM_3E
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(22)
            Case Is = PRM_3F
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(23)
            Case Is = PRM_40
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(24)
            Case Is = PRM_48
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(25)
            Case Is = PRM_49
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(26)
            Case Is = PRM_4A
                Main_Form.PRM0_Text.Text = LabelLanguageListVerification(27)

        End Select
        ' Runs on any call that read data while FirstRobotNo was 0 on entry. If those bytes held
        ' no OK, it is passed 0.
        If FirstData = True Then
            Parameter_Grid_First_Input(FirstRobotNo, True, True, SelectLanguage)
        End If
        Exit Sub
err_handle:
        MsgBox(message_error, MsgBoxStyle.Critical, title_error)
        Exit Sub
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs the whole scan once. Timer2 is disabled first so the DoEvents calls inside the scan
    ''' cannot let it tick again.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim CountColloct As Integer
        Timer2.Enabled = False
        ' Each address 0–15 is queried and read in turn, with the progress bar showing the address
        ' being checked.
        For CountColloct = 0 To 15
            ProgressBar1.Value = CountColloct
            SendCommand(CountColloct)
            ReciveCommand(CountColloct)


        Next

        ' Six more Timer1 periods pass before Timer3 is started. The interval is the
        ' ReceiveCommandAfterTimer value last set by ReciveCommand.
        For CountColloct = 0 To 5
            Timer1.Enabled = True
            While (Timer1.Enabled = True)
                My.Application.DoEvents()
            End While
        Next
        '不安定な操作を約束するために３秒ほど経ってから書き込み可能とする
        Main_Form.Timer3.Enabled = True
        ' Assigning the Date to a String formats it by the current culture. The last three
        ' characters are then cut, for example a trailing :ss field when the format ends in
        ' seconds.
        ClockText = My.Computer.Clock.LocalTime
        Main_Form.Clock_Hyouji.Text = Mid(ClockText, 1, Len(ClockText) - 3)
        'そもそも動作が確立していなければ接続をやり直してもらう
        Call MonitorControl.DisplayAdressEnable()
        ' FirstRobotNo still at 0 means no address answered OK during the scan, so the controller
        ' selection form is shown instead of the main form.
        If FirstRobotNo = 0 Then

            SelectForm_SelectController.Show()
            'この段階で表示したら前に起動したロボットの表示をしてしまう。
        Else
            ' Reset here so the next scan can detect its own first reply.
            FirstRobotNo = 0
            ' When InitContorol is set, any address that did not answer puts NowContorolNo back
            ' into Act_No; otherwise Main_Form is shown.
            If InitContorol = True Then
                For CountColloct = 0 To 15
                    If IsController(CountColloct) = False Then
                        Main_Form.Act_No.Text = NowContorolNo

                    End If
                Next
            Else
                Main_Form.Show()


            End If

        End If
        ' The scan form is hidden on every path, and the progress bar is reset for the next scan.
        Me.Hide()
        ProgressBar1.Value = 0
    End Sub

    ''' <summary>
    ''' End stops the whole application, so closing this form exits the program rather than
    ''' returning to another form.
    ''' </summary>
    Private Sub DG_Chain_Check_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'ワークスレッドや他のフォームが存在する可能性がある場合：まず最初にアプリケーション終了
        My.Application.DoEvents()
        End
    End Sub

End Class
