' Handles the main form's stop, close, parameter-list and size-field events, and writes the point
' and parameter grids to a text file. Both close paths ask Yes/No/Cancel and, on Yes, call
' Data_Save_Function, whose 0/1/2 result decides whether the save dialog reopens, the program ends
' or it stays open. Choosing an address in Act_No sets cont_ter and writes a list label into
' PRM0_Text, whose own TextChanged handler then loads the parameter grid for the two-digit code at
' the start of that label. The size boxes share suuji_KeyPress for key filtering and copy their
' values, scaled by 100, into rows 17 and 18 of DataGridViewPRM, which the save writes as PRM31
' and PRM32.
Imports System.IO

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    Private Const NormalTimerInterval As Integer = 50

    Private Sub Hei_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Hei.MouseUp
        ' The stop flag is set on every release, but Stop_Command is raised only once either
        ' counter has reached 3, and both counters are cleared at that moment so the next count
        ' starts from zero.
        kaihei_stop = True
        If kai_count >= 3 Or hei_count >= 3 Then
            kai_count = 0
            hei_count = 0
            Stop_Command = True
        End If
    End Sub

    Private Sub STOP_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOP_C.Click, ストップToolStripMenuItem.Click
        ' Both stop controls are disabled before the stop is sent, so it can't be issued again
        ' from either of them.
        STOP_C.Enabled = False
        ストップToolStripMenuItem.Enabled = False
        Call STOP_SOUSIN()
    End Sub

    Private Sub Main_Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim cancel_check As Integer
        Dim end_check As Integer

        ' Any runtime error jumps to err_close, which only shows a message; e.Cancel is left False
        ' there, so the close goes on.
        On Error GoTo err_close

        Do
            ' Yes saves, No closes without saving, and Cancel keeps the form open by setting
            ' e.Cancel.
            end_check = MsgBox(SelectMessage.message_qsave, vbYesNoCancel, SelectMessage.title_save)

ConfirmationAgain:
            Select Case end_check
                Case vbYes
                    cancel_check = Data_Save_Function(sender, e)
                    ' A cancelled save dialog returns 0 and jumps back with end_check still vbYes,
                    ' so the dialog opens again. Only a saved file (1) or a failed save (2) leaves
                    ' the loop, and 2 keeps the form open.
                    If cancel_check = 0 Then
                        GoTo ConfirmationAgain
                    End If
                    If cancel_check = 2 Then
                        MsgBox(SelectMessage.message_save_open_error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SelectMessage.title_save)
                        e.Cancel = True
                        Exit Sub
                    End If
                Case vbNo
                    Exit Do
                Case vbCancel
                    e.Cancel = True
                    Exit Sub
            End Select

        Loop While cancel_check = 0

        Application.DoEvents()

        ' Button_Command is set to 50 before M_LOOP_1 runs, so that call sees this command value;
        ' End then stops the whole program at once rather than letting the form finish closing.
        Button_Command = 50
        Call M_LOOP_1()

        End

        Exit Sub

err_close:
        MsgBox(SelectMessage.message_error_occurred, vbOKOnly, SelectMessage.title_error)

    End Sub

    Private Sub PRM0_Text_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRM0_Text.TextChanged


        On Error GoTo err_PRM0_Text_TextChanged
        ' Mono raises TextChanged once with empty text before the text of a picked list item.
        If PRM0_Text.Text = "" Then Exit Sub

        ' The first two characters of the label are its parameter code: a label starting "12"
        ' loads the grid with 12 and stores the text "12" in INIT_PRM_Menu. A non-numeric start
        ' raises an error and lands in the handler below.
        Call Parameter_Grid_First_Input(Int(Mid(PRM0_Text.Text, 1, 2)), False, False, SelectLanguage)
        INIT_PRM_Menu = Mid(PRM0_Text.Text, 1, 2)


        'DataGridViewPRMの表示を行う。「SettingTabControl.SelectedIndex=1」パラメータ設定画面。
        If SettingTabControl.SelectedIndex = 0 Then
            ' Tab 0 and tab 1 get opposite visibility arguments; any other tab index leaves the
            ' grids as they are.
            Call GRID_ALL_VISIBLE(0, 1)
        ElseIf SettingTabControl.SelectedIndex = 1 Then
            Call GRID_ALL_VISIBLE(1, 0)
        End If

        If COM_Hyouji.Text = SelectMessage.LabelLanguageListVerification(28) Then
            Call GRID_ALL_ENABLE(0, 0)
        End If

        Exit Sub

err_PRM0_Text_TextChanged:
        MsgBox(SelectMessage.message_error_occurred, vbOKOnly, SelectMessage.title_error)
        ' When this changes the text, TextChanged fires again and this handler reruns with that
        ' label's code.
        PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(23)
    End Sub

    Private Sub Act_No_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Act_No.KeyPress
        ' Only Enter, '.' and '/' get through; digits, hex letters and Backspace are all blocked,
        ' so typing alone can't produce an address.
        Select Case e.KeyChar
            Case Chr(13)
                e.Handled = False
            Case "."c, "/"c
                e.Handled = False
            Case Else
                e.Handled = True
        End Select
    End Sub

    ' Mono does not always raise TextChanged when the text is set to a listed address after the list
    ' was emptied; SelectedIndexChanged comes with the new text.
    Private Sub Act_No_TextChanged(sender As Object, e As EventArgs) Handles Act_No.TextChanged, Act_No.SelectedIndexChanged

        On Error GoTo err_Act_No_TextChanged

        ' Only one of the sixteen listed characters converts, e.g. "B" gives cont_ter 11. Other
        ' non-empty text leaves cont_ter at its previous value, and empty text sets &H61, which
        ' the check below treats as no address.
        If Act_No.Text <> "" Then
            Select Case Act_No.Text
                Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"
                    cont_ter = Convert.ToInt32(Act_No.Text, 16)
            End Select
        Else
            cont_ter = &H61
        End If


        Select Case cont_ter
            Case &H61
                Exit Sub
        End Select


        ' The value ControllerActuatorNo gives for the address picks one list label, e.g. 15
        ' selects label 3 and 72 selects label 22. Setting PRM0_Text.Text runs its TextChanged
        ' handler, which loads the grid, and an unlisted value leaves PRM0_Text unchanged.
        Select Case ControllerActuatorNo(cont_ter)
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
        End Select

        Exit Sub

err_Act_No_TextChanged:
        MsgBox(SelectMessage.message_error_occurred, vbOKOnly, SelectMessage.title_error)
        ' Falling back to "0" runs this handler again with address 0.
        Act_No.Text = "0"
    End Sub

    ''' <summary>
    ''' Returns 0 when the user answers Yes and 1 otherwise, so callers treat 0 as go ahead. Paired
    ''' codes such as 7 and 8 share one question, and any code not listed, e.g. 2 or 6, gets the
    ''' generic question.
    ''' </summary>
    Private Function tuusin_kakunin(ByVal Command_data As Integer) As Integer

        Dim Responce As String
        Dim Yes_Number As Integer
        Dim Title As String

        Select Case Command_data
            Case 0
                Responce = SelectMessage.message_qorg
                Title = SelectMessage.title_qorg
            Case 1
                Responce = SelectMessage.message_qmovp
                Title = SelectMessage.title_movp
            Case 3
                Responce = SelectMessage.message_qver
                Title = SelectMessage.title_ver
            Case 4
                Responce = SelectMessage.message_qrerr
                Title = SelectMessage.title_rerr
            Case 5
                Responce = SelectMessage.message_qierr
                Title = SelectMessage.title_ierr
            Case 7, 8
                Responce = SelectMessage.message_qrpnt
                Title = SelectMessage.title_rpnt
            Case 9, 10
                Responce = SelectMessage.message_qrprm
                Title = SelectMessage.title_rprm
            Case 15, 16
                Responce = SelectMessage.message_qwpnt
                Title = SelectMessage.title_wpnt
            Case 17, 18
                Responce = SelectMessage.message_qwprm
                Title = SelectMessage.title_wprm
            Case 12
                Responce = SelectMessage.message_qverify
                Title = SelectMessage.title_verify
            Case 19
                Responce = SelectMessage.message_qipnt
                Title = SelectMessage.title_ipnt
            Case 20, 21
                Responce = SelectMessage.message_qiprm
                Title = SelectMessage.title_iprm
            Case 55
                Responce = SelectMessage.message_qmomch
                Title = SelectMessage.title_momch

            Case 27
                Responce = SelectMessage.message_qsize_max_detection
                Title = SelectMessage.title_size_detection
            Case 29
                Responce = SelectMessage.message_qsize_min_detection
                Title = SelectMessage.title_size_detection
            Case 33
                Responce = SelectMessage.message_qsize_detection_on
                Title = SelectMessage.title_size_detection
            Case 34
                Responce = SelectMessage.message_qsize_detection_off
                Title = SelectMessage.title_size_detection
            Case 32
                Responce = SelectMessage.message_qsize_send
                Title = SelectMessage.title_size

            Case 40
                Responce = SelectMessage.message_qdirect_teach_start
                Title = SelectMessage.title_direct_teach
            Case 41
                Responce = SelectMessage.message_qteaching_playback_start
                Title = SelectMessage.title_teaching_playback

            Case 53
                Responce = SelectMessage.message_qdemo_start
                Title = SelectMessage.title_demo

            Case 58
                Responce = SelectMessage.message_qeasy_start
                Title = SelectMessage.title_easy

            Case Else
                Responce = SelectMessage.message_other_question
                Title = SelectMessage.title_other_question
        End Select


        Yes_Number = MsgBox(Responce, vbYesNo, Title)
        Select Case Yes_Number
            Case vbYes
                Return 0
            Case Else
                Return 1
        End Select

    End Function

    ''' <summary>
    ''' Returns 0 when the save dialog is cancelled, 1 after the file is written and 2 on any
    ''' runtime error; both close handlers branch on exactly these three values.
    ''' </summary>
    Private Function Data_Save_Function(ByVal sender As Object, ByVal e As System.EventArgs) As Integer
        On Error GoTo data_save_gamenn

        ' Only entries 0 to 133 are filled and written, one per file line.
        Dim data(2000) As String
        Dim fs As Stream = Nothing
        Dim filename As String
        Dim gyou_num As Integer
        Dim retsu_num As Integer
        Dim max_gyou As Integer
        Dim count_prm As Integer

        ' count_prm is the next DataGridViewPRM row to read, and it moves on only for parameters
        ' the grid holds.
        count_prm = 0

        SaveFileDialog1.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        SaveFileDialog1.Filter = SelectMessage.message_file_format
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.Title = SelectMessage.message_select_save_file


        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            '.SFE編集開始
        Else

            Return 0

        End If

        '一旦ホールディングレジスタの値をそれぞれ、data()配列に入力


            For gyou_num = 0 To 133
                For retsu_num = 0 To 8

                    Select Case gyou_num 'ホールディング
                        Case 0
                            Select Case retsu_num
                                Case 0
                                    data(gyou_num) = SelectMessage.LabelLanguageListVerification(34)
                            End Select
                        Case 1 To 32
                            Select Case retsu_num
                                Case 0
                                    data(gyou_num) = "P" & gyou_num - 1 & "="
                                Case 1 To 4
                                    data(gyou_num) = data(gyou_num) & DataGridViewPNT(retsu_num, gyou_num - 1).Value
                                Case 5
                                    data(gyou_num) = data(gyou_num) & Chr(34) & DataGridViewPNT(retsu_num, gyou_num - 1).Value & Chr(34)
                            End Select
                        Case 33 To 133
                            Select Case retsu_num
                                Case 0
                                    data(gyou_num) = "PRM" & gyou_num - 33 & "="
                                Case 1

                                    ' Only 25 of the 101 parameter numbers come from the grid, in
                                    ' ascending order, so grid row k belongs to the k-th listed
                                    ' number: PRM31 reads row 17, PRM32 row 18 and PRM60 row 22.
                                    ' Every other number is written as **.
                                    Select Case gyou_num - 33
                                        Case 0, 1, 2, 5, 7, 8, 9, 10, 14, 17, 18, 19, 20, 21, 24, 25, 26, 31, 32, 33, 35, 36, 61, 62
                                            ' Int rounds down toward negative infinity, e.g. 12.7
                                            ' gives 12 and -1.5 gives -2; PRM60 alone is written
                                            ' without this.
                                            data(gyou_num) = data(gyou_num) & Int(DataGridViewPRM(retsu_num, count_prm).Value)
                                            count_prm = count_prm + 1
                                        Case 60
                                            data(gyou_num) = data(gyou_num) & DataGridViewPRM(retsu_num, count_prm).Value
                                            count_prm = count_prm + 1
                                        Case Else
                                            data(gyou_num) = data(gyou_num) & "**"
                                    End Select
                            End Select

                    End Select

                    ' Each of the nine column passes appends a comma even when it added nothing,
                    ' so every line has the same field count; point row 1 becomes
                    ' P0=,v1,v2,v3,v4,"v5",,,, with nine commas.
                    data(gyou_num) = data(gyou_num) & ","

                Next
            Next

            filename = SaveFileDialog1.FileName
            ' File number 1 is opened for output, replacing any existing file; Print writes each
            ' line unquoted and WriteLine(1) with no values ends it.
            FileOpen(1, filename, OpenMode.Output)

            For max_gyou = 0 To 133

                Print(1, data(max_gyou))
                WriteLine(1)

            Next

        FileClose(1)

        Return 1


data_save_gamenn:
        ' Errors from reading the grids or from the file calls all land here and report 2.
        Return 2

    End Function

    ''' <summary>
    ''' Same prompt as FormClosing, but a Click can't be cancelled, so Cancel and a failed save just
    ''' return. A completed save or No ends the program with End, without setting Button_Command or
    ''' calling M_LOOP_1, and errors return silently at err_close.
    ''' </summary>
    Private Sub 閉じるToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じるToolStripMenuItem.Click

        Dim cancel_check As Integer
        Dim end_check As Integer

        On Error GoTo err_close

        Do
            end_check = MsgBox(SelectMessage.message_qsave, vbYesNoCancel, SelectMessage.title_save)

ConfirmationAgain:
            Select Case end_check
                Case vbYes
                    cancel_check = Data_Save_Function(sender, e)
                    If cancel_check = 0 Then
                        GoTo ConfirmationAgain
                    End If
                    If cancel_check = 2 Then
                        MsgBox(SelectMessage.message_save_open_error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SelectMessage.title_save)
                        Exit Sub
                    End If
                Case vbNo
                    Exit Do
                Case vbCancel
                    Exit Sub
            End Select

        Loop While cancel_check = 0

        Application.DoEvents()


        End

        Exit Sub

err_close:

    End Sub

    ''' <summary>
    ''' Returns True only for Enter, which it leaves unhandled. Digits and Backspace pass, '.' needs
    ''' syousuu, '-' needs hu_data, and anything else is blocked. Position and repeats aren't
    ''' checked, so text such as 1-2 can reach the Leave handler.
    ''' </summary>
    Private Function suuji_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs, ByVal syousuu As Boolean, ByVal hu_data As Boolean) As Boolean

        If e.KeyChar = Chr(13) Then
            'Windowsのビープ音を消す
            Return True
        End If

        Select Case e.KeyChar
            Case "0"c To "9"c, ChrW(Keys.Back)
                'キー入力はすべて有効にする
                Application.DoEvents()
            Case "."c
                If syousuu = True Then
                    Application.DoEvents()
                Else
                    e.Handled = True
                End If
            Case "-"c
                If hu_data = True Then
                    Application.DoEvents()
                Else
                    e.Handled = True
                End If
            Case Else
                'Windowsのビープ音を消す
                e.Handled = True
        End Select
        Return False

    End Function

    Private Sub SIZE_Saidai_Iti_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SIZE_Saidai_Iti.KeyPress
        ' On Enter the box is disabled and re-enabled; disabling a focused WinForms control moves
        ' focus away, so Leave runs and formats and stores the value.
        If suuji_KeyPress(sender, e, True, True) = True Then SIZE_Saidai_Iti.Enabled = False : SIZE_Saidai_Iti.Enabled = True

    End Sub

    Private Sub SIZE_Saidai_Iti_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIZE_Saidai_Iti.Leave


        On Error GoTo err_SIZE_Saidai_Iti_Leave

        If SIZE_Saidai_Iti.Text <> "" Then
            ' For example, "3.456" shows as "3.46". The stored value is 3.46 * 100 worked in
            ' Double and rounded by CSng to single precision, so row 17 receives "346". Text that
            ' won't convert skips to the label, leaving both box and grid unchanged.
            SIZE_Saidai_Iti.Text = Format(CSng(SIZE_Saidai_Iti.Text), "##0.00")
            DataGridViewPRM(1, 17).Value = CStr(CSng(CDbl(SIZE_Saidai_Iti.Text) * 100))


        End If

' The success path also falls through to this label, and nothing follows it, so both paths simply
' return.
err_SIZE_Saidai_Iti_Leave:

    End Sub


    Private Sub SIZE_Saisyou_Iti_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SIZE_Saisyou_Iti.KeyPress
        If suuji_KeyPress(sender, e, True, True) Then SIZE_Saisyou_Iti.Enabled = False : SIZE_Saisyou_Iti.Enabled = True

    End Sub

    Private Sub SIZE_Saisyou_Iti_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIZE_Saisyou_Iti.Leave

        On Error GoTo err_SIZE_Saisyou_Iti_Leave

        If SIZE_Saisyou_Iti.Text <> "" Then
            SIZE_Saisyou_Iti.Text = Format(CSng(SIZE_Saisyou_Iti.Text), "##0.00")
            ' Works like the maximum box but writes row 18, saved as PRM32; e.g. "-0.5" shows as
            ' "-0.50" and stores "-50".
            DataGridViewPRM(1, 18).Value = CStr(CSng(CDbl(SIZE_Saisyou_Iti.Text) * 100))

        End If

err_SIZE_Saisyou_Iti_Leave:

    End Sub

End Class
