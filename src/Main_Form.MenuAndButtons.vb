' Handles the main window's menu items and buttons. The file actions (new, open and save) work
' directly on the point grid DataGridViewPNT and the parameter grid DataGridViewPRM. Most device
' actions only store a numeric code in the shared Button_Command field and return. Each file
' action follows one sequence: re-enable both grids, show the grid for the current tab, ask
' whether to save, and use the integer from Data_Save_Function (0, 1 or 2) to decide whether to go
' on. Teaching and jog buttons coordinate through shared flags such as Teach_End, kaihei_stop and
' Stop_Command, and through the kai_count and hei_count counters. Opening a file reads it item by
' item into an array and maps fixed item positions onto grid cells.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the static Control.MouseButtons state rather than an event argument, so it reports the
    ''' button state at the moment of the call. It returns 0 while the left button is held and 1
    ''' otherwise, including when only another button is pressed.
    ''' </summary>
    Private Function Mouse_Leave_Check() As Integer
        If MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            Return 0
        Else
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Works as a one-shot start-up step. It disables itself below, so the flag resets, the switch
    ''' to Timer2 and the single M_LOOP_1 call happen once each time Timer3 is enabled.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' The communication error flag and the response flag are cleared before Timer2 starts, so
        ' the timer starts with both cleared.
        tuusin_error = False
        '起動時の選択Noのグリッドラインの設定
        outou = False
        Pnt_Grid = 0
        SelectNoLabel.Text = String.Format("{0:D2}", CInt(Pnt_Grid))
        'データ通信タイマー処理
        Timer2.Enabled = True
        T_Time = False
        ' Turning Timer3 off here is what stops this handler from repeating; the communication
        ' timer enabled just above carries on instead.
        Timer3.Enabled = False
        ' Command code 56 is stored before M_LOOP_1 runs. Suuti_Input_Click sets the same code
        ' when leaving direct or teach input.
        Button_Command = 56
        'データ更新
        M_LOOP_1()
    End Sub

    '新規作成
    Private Sub New_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成ToolStripMenuItem.Click, New_Data.Click
        ' Any run-time error after this point jumps to error_label and shows the save-file error
        ' instead of propagating. This includes errors raised inside Data_Save_Function or while
        ' writing the grids.
        On Error GoTo error_label
        Dim save_end As Integer
        Dim i As Integer
        Dim j As Integer

        ' Both grids are re-enabled and the grid for the selected tab is made visible before the
        ' prompt, so the user sees the data that may be saved or cleared. Tab 0 uses
        ' GRID_ALL_VISIBLE(0, 1) and tab 1 uses (1, 0); the open and save handlers begin the same
        ' way.
        GRID_ALL_ENABLE(1, 1)
        GRID_ALL_ENABLE(0, 0)
        If SettingTabControl.SelectedIndex = 0 Then
            GRID_ALL_VISIBLE(0, 1)
        ElseIf SettingTabControl.SelectedIndex = 1 Then
            GRID_ALL_VISIBLE(1, 0)
        End If

        ' save_end takes Data_Save_Function's codes as this handler reads them: 0 stops without a
        ' message, 1 lets the reset go ahead, and 2 reports a save or open error. Answering No
        ' skips saving and forces 1, so it is treated like a finished save.
        Select Case MsgBox(SelectMessage.message_qsave, MsgBoxStyle.YesNoCancel, SelectMessage.title_new)
            Case MsgBoxResult.Yes   ' IDYESボタンがクリックされたとき
                save_end = Data_Save_Function(sender, e)
            Case MsgBoxResult.No    ' IDNOボタンがクリックされたとき
                save_end = 1
            Case MsgBoxResult.Cancel    ' IDCANCELボタンがクリックされたとき
                Exit Sub
        End Select

        Select Case save_end
            Case 0
                Exit Sub
                '保存しない時と保存がノーマルに完了した時
            Case 1
                ' Blanks columns 1 to 5 of the 32 point rows (0 to 31); column 0 is left
                ' untouched.
                For i = 1 To 5 Step 1
                    For j = 0 To 31 Step 1
                        DataGridViewPNT(i, j).Value = ""
                    Next j
                Next i
                ' Each of the 25 parameter rows (0 to 24) copies column 4 of the same row into
                ' column 1, so a new data set starts from the values held in column 4 rather than
                ' from blanks.
                For i = 0 To 24 Step 1
                    DataGridViewPRM(1, i).Value = DataGridViewPRM(4, i).Value   '基本パラメータデータ
                Next i
                MsgBox(SelectMessage.message_complete, MsgBoxStyle.OkOnly, SelectMessage.title_new)

            Case 2
                MsgBox(SelectMessage.message_save_open_error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SelectMessage.title_new)

                Exit Sub
        End Select

        ' Normal exit, placed so the success path does not fall into the error handler below.
        Exit Sub
error_label:
        'エラー処理を実行
        MsgBox(SelectMessage.message_save_file_error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SelectMessage.title_new)
    End Sub

    'データ読み込み
    Private Sub Data_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data_Open.Click, 開くToolStripMenuItem.Click
        On Error GoTo error_Label
        ' Holds one input item per element, indexes 0 to 2000. Items beyond that count are never
        ' read, and elements after the last item read stay Nothing.
        Dim Data_Line(2000) As String
        Dim PointData_Space As String
        Dim PointData_Space_No As Integer
        Dim Space_int As Integer
        Dim Begin_DataNo As Integer
        Dim Begin_DataNo_Param As Integer
        Dim i As Integer
        Dim data_to As String
        Dim save_end As Integer
        Dim FO As IO.Stream = Nothing

        '＊＊＊ファイルをオープンする
        GRID_ALL_ENABLE(1, 1)
        GRID_ALL_ENABLE(0, 0)
        If SettingTabControl.SelectedIndex = 0 Then
            GRID_ALL_VISIBLE(0, 1)
        ElseIf SettingTabControl.SelectedIndex = 1 Then
            GRID_ALL_VISIBLE(1, 0)
        End If

        Select Case MsgBox(SelectMessage.message_qsave, MsgBoxStyle.YesNoCancel, SelectMessage.title_open)
            Case MsgBoxResult.Yes   ' IDYESボタンがクリックされたとき
                save_end = Data_Save_Function(sender, e)
            ' Answering No leaves save_end at its default 0, which the next Select treats as a
            ' reason to continue, so the open goes ahead without saving.
            Case MsgBoxResult.No    ' IDNOボタンがクリックされたとき

            Case MsgBoxResult.Cancel    ' IDCANCELボタンがクリックされたとき
                Exit Sub
        End Select

        ' Unlike New_Data_Click, both 0 and 1 continue to the file dialog here; only 2 stops,
        ' after an error message.
        Select Case save_end
            Case 0
            Case 1

            Case 2
                MsgBox(SelectMessage.message_save_open_error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SelectMessage.title_open)
                Exit Sub
        End Select


        'まず開ファイルダイアログを表示する
        OpenFileDialog1.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
        OpenFileDialog1.Filter = SelectMessage.message_file_format
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.Title = SelectMessage.message_select_open_file
        ' Cancelling the dialog returns without touching the grids.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The stream returned by OpenFile is closed straight away. The contents are read
            ' afterwards through the FileOpen channel using the chosen path.
            FO = OpenFileDialog1.OpenFile()
            If FO IsNot Nothing Then
            End If

            If FO IsNot Nothing Then
                FO.Close()
            End If
        Else
            Exit Sub
        End If
        Dim FilePath As String = OpenFileDialog1.FileName '＊＊＊
        If FilePath = "" Then Exit Sub
        ' File number 1 is opened for sequential input. error_Label closes the same number, so it
        ' is released when an error occurs while reading.
        FileOpen(1, FilePath, OpenMode.Input) '1回目
        For i = 0 To 2000 Step 1
            ' Input reads the next comma- or line-delimited field into sender, whose Object type
            ' accepts any field, and the value is copied into Data_Line. The loop exits after
            ' storing the item at which EOF becomes true, so a file of 500 items fills indexes 0
            ' to 499.
            Input(1, sender)
            Data_Line(i) = sender
            If EOF(1) Then
                Exit For
            End If
        Next i
        ' FileClose takes a parameter array of file numbers, so a one-element array holding 1
        ' closes the channel opened above.
        Dim FC(0) As Integer
        FC(0) = 1
        FileClose(FC)

        'Data_Line(330) - Data_Line(1329)までのASCIIDataを転送
        '****ASCIIデータの中の==と****をASCIIDataに記入
        '****データ型を区別して代入
        data_to = ""
        ' This value is replaced after the grids are loaded, from parameter row 0. The loop below
        ' fills that row from item 331 unless the item reads "**".
        INIT_PRM_Menu = Int(Data_Line(331))

        ' Item 0 must match a fixed verification label before anything is written to the grids.
        ' Otherwise the open-file error is shown and the grids keep their current contents.
        If Data_Line(0) = SelectMessage.LabelLanguageListVerification(34) Then
            'ポイントデータ表作成：１行目
            For PointData_No = 10 To 329 Step 1
                PointData_Space = Data_Line(PointData_No)
                ' Items 10 to 329 form a 32-by-10 block: the tens part minus one gives the row and
                ' the last digit gives the column. So item 47 maps to row 3, column 7, and item 42
                ' to row 3, column 2.
                PointData_Space_No = PointData_No \ 10 - 1
                Space_int = Int(Microsoft.VisualBasic.Right(PointData_No, 1))
                ' Only last digits 1 to 5 are placed; items ending in 0 or 6 to 9 are read but
                ' ignored. Column 1 is stored unchanged and kept in data_to. Because the loop runs
                ' in ascending order, column 1 is always handled before columns 2 to 4 of the same
                ' row, which depend on it.
                Select Case Space_int
                    Case 1
                        DataGridViewPNT(Space_int, PointData_Space_No).Value = PointData_Space
                        data_to = PointData_Space
                    Case 2
                        If data_to = "A" Or data_to = "I" Or data_to = "U" Then
                            DataGridViewPNT(Space_int, PointData_Space_No).Value = Format(CSng(PointData_Space), "0.00")
                        Else
                            DataGridViewPNT(Space_int, PointData_Space_No).Value = ""
                        End If
                    Case 3
                        ' Column 3 is left blank when the type is empty or a single space.
                        ' Otherwise it is converted to a whole number, so a non-numeric value here
                        ' raises an error and ends the load in error_Label.
                        If data_to = "" Or data_to = " " Then
                            DataGridViewPNT(Space_int, PointData_Space_No).Value = ""
                        Else
                            DataGridViewPNT(Space_int, PointData_Space_No).Value = Format(CInt(PointData_Space), "0")
                        End If
                    Case 4
                        ' Column 4 is filled only for types C, O or U and blanked for every other
                        ' type.
                        If data_to = "C" Or data_to = "O" Or data_to = "U" Then
                            DataGridViewPNT(Space_int, PointData_Space_No).Value = Format(CInt(PointData_Space), "0")
                        Else
                            DataGridViewPNT(Space_int, PointData_Space_No).Value = ""
                        End If

                    Case 5
                        DataGridViewPNT(Space_int, PointData_Space_No).Value = PointData_Space
                End Select
            Next
            'パラメータ:DataGridViewPRM(1,A)
            Begin_DataNo_Param = 0
            ' Only the 25 item positions in the Case list are used. Each match goes to the next
            ' parameter row in ascending item order: item 331 fills row 0, 341 row 1, 381 row 3
            ' and 951 row 24. Every other item from 330 to 1329 is skipped.
            For Begin_DataNo = 330 To 1329 Step 1
                PointData_Space = Data_Line(Begin_DataNo)
                Select Case Begin_DataNo
                    Case 331, 341, 351, 381, 401, 411, 421, 431, 471, 501, 511, 521, 531, 541, 571, 581, 591, 641, 651, 661, 681, 691, 931, 941, 951
                        'コントローラアドレス未設定、仮機能選択は、(27)オリジナル信号出力設定を**にする、**は代入しない-｢4｣為に
                        If PointData_Space = "**" Then PointData_Space = DataGridViewPRM(4, 24).Value '例外だけ設定する
                        DataGridViewPRM(1, Begin_DataNo_Param).Value = PointData_Space
                        Begin_DataNo_Param = Begin_DataNo_Param + 1
                End Select
            Next Begin_DataNo
            'DataGridView Set Data End
        Else
            MsgBox(SelectMessage.message_open_file_error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SelectMessage.title_open)
            Exit Sub
        End If
        'INIT_PRM_Menu設定
        INIT_PRM_Menu = Int(DataGridViewPRM(1, 0).Value)
        Paramerter_No_Change()
        MsgBox(SelectMessage.message_complete, MsgBoxStyle.OkOnly, SelectMessage.title_open)
        Exit Sub

' Reached on any run-time error in this handler, such as a failed conversion or a missing item.
' File 1 is closed here so a later open can use that number again.
error_Label:
        '＊＊＊ファイル指定に問題がある場合の対処
        FileClose(1)
        MsgBox(SelectMessage.message_save_open_error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SelectMessage.title_open)
    End Sub ' 開く処理

    '保存
    Private Sub Data_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data_Save.Click, 保存ToolStripMenuItem.Click
        On Error GoTo error_label
        Dim save_end As Integer

        GRID_ALL_ENABLE(1, 1)
        GRID_ALL_ENABLE(0, 0)
        If SettingTabControl.SelectedIndex = 0 Then
            GRID_ALL_VISIBLE(0, 1)
        ElseIf SettingTabControl.SelectedIndex = 1 Then
            GRID_ALL_VISIBLE(1, 0)
        End If
        ' Only Yes or No is offered, so there is no cancel path; answering No returns without
        ' saving.
        Select Case MsgBox(SelectMessage.message_qsave, MsgBoxStyle.YesNo, SelectMessage.title_save)
            Case MsgBoxResult.Yes   ' IDYESボタンがクリック
                save_end = Data_Save_Function(sender, e)
            Case MsgBoxResult.No    ' IDNOボタンがクリック
                Exit Sub
        End Select
        ' Uses Data_Save_Function's codes: 0 returns silently, 1 confirms the save, and 2 shows
        ' the save/open error.
        Select Case save_end
            Case 0
                Exit Sub
            Case 1
                '保存が完了した時
                MsgBox(SelectMessage.message_save_ok, MsgBoxStyle.OkOnly, SelectMessage.title_save)
            Case 2
                MsgBox(SelectMessage.message_save_open_error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SelectMessage.title_save)

                Exit Sub
        End Select
        Exit Sub

error_label:
        'エラー処理を実行
        MsgBox(SelectMessage.message_save_error, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SelectMessage.title_save)
    End Sub

    'COM設定
    Private Sub COM_SETTEI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COM設定ToolStripMenuItem.Click, COM_SETTEI.Click
        'このボタンは通信中でもクリックすることができる。クリックすると通信を中止する
        Select Case MsgBox(SelectMessage.message_qcom_select, MsgBoxStyle.YesNo, SelectMessage.title_com_select)
            Case MsgBoxResult.Yes   ' IDYESボタンがクリック
                MsgBox(SelectMessage.message_com1 & vbCrLf & SelectMessage.message_com2, MsgBoxStyle.OkOnly, SelectMessage.title_com_select)
            Case MsgBoxResult.No    ' IDNOボタンがクリック
                Exit Sub
        End Select

        ' Reached only after Yes; both grids are re-enabled before the handler decides between
        ' reconfiguring and stopping.
        GRID_ALL_ENABLE(1, 1)
        GRID_ALL_ENABLE(0, 0)
        ' When COM_Hyouji shows the text of label 28, this form resets its selection and timer
        ' flags and empties both port lists. It then has ComSetForm rebuild its port choices and
        ' hands control to that form by hiding itself. Otherwise only command code 50 is stored.
        If COM_Hyouji.Text = SelectMessage.LabelLanguageListVerification(28) Then
            '通信未接続の時
            outou = False
            '起動時の選択Noのグリッドラインの設定
            Pnt_Grid = 0
            SelectNoLabel.Text = String.Format("{0:D2}", CInt(Pnt_Grid))
            'データ通信タイマー処理
            T_Time = False
            ComSetForm.COM_BOX.Text = ""
            ComSetForm.COM_BOX.Items.Clear()
            Act_No.Text = ""
            Act_No.Items.Clear()
            ComSetForm.COM_Settei_Again()
            ComSetForm.Show()
            ' Hiding rather than closing keeps this form and its grid contents in place; DoEvents
            ' processes pending window messages before the handler returns.
            Me.Hide()
            My.Application.DoEvents()
        Else
            'ノーマルの状態の固有の数字
            Button_Command = 50
        End If

        Exit Sub
    End Sub

    '初期化
    '初期化ポイント設定
    Private Sub I_PNT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 初期化ポイントToolStripMenuItem.Click, I_PNT.Click
        ' Like most buttons in this file, this handler only stores a command code in
        ' Button_Command and returns.
        Button_Command = 19
    End Sub

    '初期化パラメータ設定
    Private Sub I_PRM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 初期化パラメータToolStripMenuItem1.Click, I_PRM.Click
        Button_Command = 20
    End Sub

    ''' <summary>
    ''' Each model preset item sets its own INIT_PRM_Menu value first and then the shared command
    ''' code 21. The same command therefore carries the chosen preset through INIT_PRM_Menu.
    ''' </summary>
    Private Sub EW2H8ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EW2H8ToolStripMenuItem.Click
        INIT_PRM_Menu = 72
        Button_Command = 21
    End Sub

    Private Sub EW2H18ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2H18ToolStripMenuItem.Click
        INIT_PRM_Menu = 73
        Button_Command = 21
    End Sub

    Private Sub EW2H28ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2H28ToolStripMenuItem.Click
        INIT_PRM_Menu = 74
        Button_Command = 21
    End Sub

    Private Sub EW2HL8ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2HL8ToolStripMenuItem.Click
        INIT_PRM_Menu = 82
        Button_Command = 21
    End Sub

    Private Sub EW2HL18ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2HL18ToolStripMenuItem.Click
        INIT_PRM_Menu = 83
        Button_Command = 21
    End Sub

    Private Sub EW2HL28ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2HL28ToolStripMenuItem.Click
        INIT_PRM_Menu = 84
        Button_Command = 21
    End Sub

    Private Sub EW2G10S10ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G10S10ToolStripMenuItem.Click
        INIT_PRM_Menu = 10
        Button_Command = 21
    End Sub

    Private Sub EW2G10S30ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G10S30ToolStripMenuItem.Click
        INIT_PRM_Menu = 11
        Button_Command = 21
    End Sub

    Private Sub EW2G10S50ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G10S50ToolStripMenuItem.Click
        INIT_PRM_Menu = 12
        Button_Command = 21
    End Sub

    Private Sub EW2G10H10ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G10H10ToolStripMenuItem.Click
        INIT_PRM_Menu = 15
        Button_Command = 21
    End Sub

    Private Sub EW2G10H30ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G10H30ToolStripMenuItem.Click
        INIT_PRM_Menu = 16
        Button_Command = 21
    End Sub

    Private Sub EW2G10H50ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G10H50ToolStripMenuItem.Click
        INIT_PRM_Menu = 17
        Button_Command = 21
    End Sub

    Private Sub EW2G12S20ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G12S20ToolStripMenuItem.Click
        INIT_PRM_Menu = 20
        Button_Command = 21
    End Sub

    Private Sub EW2G12S40ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G12S40ToolStripMenuItem.Click
        INIT_PRM_Menu = 21
        Button_Command = 21
    End Sub

    Private Sub EW2G12S60ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G12S60ToolStripMenuItem.Click
        INIT_PRM_Menu = 22
        Button_Command = 21
    End Sub

    Private Sub EW2G12S80ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G12S80ToolStripMenuItem.Click
        INIT_PRM_Menu = 23
        Button_Command = 21
    End Sub

    Private Sub EW2G12H20ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G12H20ToolStripMenuItem.Click
        INIT_PRM_Menu = 25
        Button_Command = 21
    End Sub

    Private Sub EW2G12H40ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G12H40ToolStripMenuItem.Click
        INIT_PRM_Menu = 26
        Button_Command = 21
    End Sub

    Private Sub EW2G12H60ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G12H60ToolStripMenuItem.Click
        INIT_PRM_Menu = 27
        Button_Command = 21
    End Sub

    Private Sub EW2G12H80ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G12H80ToolStripMenuItem.Click
        INIT_PRM_Menu = 28
        Button_Command = 21
    End Sub

    Private Sub EW2G16S20ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G16S20ToolStripMenuItem.Click
        INIT_PRM_Menu = 30
        Button_Command = 21
    End Sub

    Private Sub EW2G16S40ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G16S40ToolStripMenuItem.Click
        INIT_PRM_Menu = 31
        Button_Command = 21
    End Sub

    Private Sub EW2G16S60ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G16S60ToolStripMenuItem.Click
        INIT_PRM_Menu = 32
        Button_Command = 21
    End Sub

    Private Sub EW2G16S100ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G16S100ToolStripMenuItem.Click
        INIT_PRM_Menu = 33
        Button_Command = 21
    End Sub

    Private Sub EW2G16H20ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G16H20ToolStripMenuItem.Click
        INIT_PRM_Menu = 35
        Button_Command = 21
    End Sub

    Private Sub EW2G16H40ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G16H40ToolStripMenuItem.Click
        INIT_PRM_Menu = 36
        Button_Command = 21
    End Sub

    Private Sub EW2G16H60ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G16H60ToolStripMenuItem.Click
        INIT_PRM_Menu = 37
        Button_Command = 21
    End Sub

    Private Sub EW2G16H100ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EW2G16H100ToolStripMenuItem.Click
        INIT_PRM_Menu = 38
        Button_Command = 21
    End Sub

    Private Sub I_ERR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 初期化エラー履歴ToolStripMenuItem.Click, I_ERR.Click
        Button_Command = 5
    End Sub

    '書き込み
    '送信ポイント
    Private Sub W_PNT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 送信ポイントToolStripMenuItem.Click, W_PNT.Click
        Button_Command = 15
    End Sub

    '送信パラメータ
    Private Sub W_PRM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 送信パラメータToolStripMenuItem.Click, W_PRM.Click
        Button_Command = 17
    End Sub

    '読みだし
    '受信ポイント
    Private Sub PNT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 受信ポイントToolStripMenuItem.Click, PNT.Click
        Button_Command = 7
    End Sub

    '受信パラメータ
    Private Sub PRM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 受信パラメータToolStripMenuItem.Click, PRM.Click
        Button_Command = 9
    End Sub

    'エラー履歴取得
    Private Sub R_ERR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles エラー履歴取得ToolStripMenuItem.Click, R_ERR.Click
        Button_Command = 4
    End Sub

    '照合
    Private Sub VERIFICATION_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 照合ToolStripMenuItem.Click, VERIFICATION.Click
        Button_Command = 12
    End Sub

    '接続確認
    Private Sub Cont_Check_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RS485アドレス取得ToolStripMenuItem.Click, Cont_Check.Click
        Button_Command = 11
    End Sub

    'バーション情報
    Private Sub Ver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click, Ver.Click
        ' Ver_Controller is emptied before the request, so the previous version text is gone
        ' before a new one arrives.
        Ver_Controller = ""
        Button_Command = 3
        ' With the serial port closed, tuusin_Data_jusin is called at once with code 3 (VB names
        ' ignore case, so button_command is Button_Command). With the port open, only the code is
        ' stored.
        If ComSetForm.SerialPort1.IsOpen = False Then
            tuusin_Data_jusin(button_command)
        End If
    End Sub

    '主原点
    Private Sub MOMCH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOMCH.Click
        Button_Command = 55
    End Sub

    '原点復帰
    Private Sub ORG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 原点復帰ToolStripMenuItem.Click, ORG.Click
        Button_Command = 0
    End Sub

    'スタート
    Private Sub MOVP_Click(sender As System.Object, e As System.EventArgs) Handles スタートToolStripMenuItem.Click, MOVP.Click
        Button_Command = 1
    End Sub

    'デモスタート
    Private Sub DEMOSTART_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEMOSTART.Click
        Button_Command = 53
    End Sub
    'デモストップ
    Private Sub DEMOSTOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEMOSTOP.Click
        Button_Command = 54
    End Sub

    '簡単システム
    Private Sub EasyStartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EasyStartButton.Click
        '2011.10.01
        '簡単テストスタート3秒以内、スタートしないと次に行く
        Button_Command = 58
    End Sub

    Private Sub EasyStopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EasyStopButton.Click
        ' Stopping the easy test sets the easy_end flag instead of a command code, so any command
        ' pending in Button_Command is not replaced.
        easy_end = True
    End Sub


    Private Sub SIZE_Mukou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIZE_Mukou.Click
        ' The four size buttons and Size_Set each store a distinct command code and do nothing
        ' else.
        Button_Command = 34
    End Sub

    Private Sub SIZE_Yuukou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIZE_Yuukou.Click
        Button_Command = 33
    End Sub

    Private Sub SIZE_Sidai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIZE_Saidai.Click
        Button_Command = 27
    End Sub


    Private Sub SIZE_Saisyou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIZE_Saisyou.Click
        Button_Command = 29
    End Sub

    Private Sub Size_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Size_Set.Click
        Button_Command = 32
    End Sub

    Private Sub FreeCommandClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeCommandClearButton.Click
        Dim count As Integer
        ' Zeros elements 0 to 160 of DataList.SendFreeData, 161 in all, then clears the text box.
        For count = 0 To 160 Step 1
            DataList.SendFreeData(count) = 0
        Next count
        CommunucationText.Clear()
    End Sub

    ''' <summary>
    ''' Leaving direct or teach mode raises Teach_End, disables both jog buttons and sets them to
    ''' regular font. DoEvents repaints them before the command check.
    ''' </summary>
    Private Sub Suuti_Input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuti_Input.Click
        Teach_End = True
        Kai.Enabled = False
        Hei.Enabled = False
        Hei.Font = New System.Drawing.Font(Hei.Font, FontStyle.Regular)
        Kai.Font = New System.Drawing.Font(Kai.Font, FontStyle.Regular)
        My.Application.DoEvents()
        ' The pending code is replaced by 56 and the Tag marked "Suuti" only when it is 40 or 41,
        ' the codes stored by Direct_Input_Click and Teach_Input_Click. Any other pending command
        ' stays.
        If Button_Command = 40 Or Button_Command = 41 Then
            Button_Command = 56
            Suuti_Input.Tag = "Suuti"
        End If
    End Sub

    ''' <summary>
    ''' Entering direct input stores code 40 and clears Suuti_Input.Tag, removing the "Suuti" mark
    ''' set when numeric input was last chosen.
    ''' </summary>
    Private Sub Direct_Input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Direct_Input.Click
        Button_Command = 40
        Suuti_Input.Tag = ""
    End Sub

    Private Sub Teach_Input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Teach_Input.Click
        Button_Command = 41
        Suuti_Input.Tag = ""
    End Sub


    '表・ラジオボタン
    Private Sub Mokuhyou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mokuhyou.Click
        ' Selecting the point tab with GRID_ALL_VISIBLE(0, 1) matches the tab-0 case used by the
        ' file handlers. Teach_Sentaku is True for this point target and False in Kasou_Click.
        SettingTabControl.SelectedTab = PointTabPage
        Teach_Sentaku = True
        GRID_ALL_VISIBLE(0, 1)
    End Sub

    Private Sub Kasou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kasou.Click
        SettingTabControl.SelectedTab = ParameterTabPage
        Teach_Sentaku = False
        GRID_ALL_VISIBLE(1, 0)
    End Sub

    'ティーチングセットボタンが押された時
    'テーチングボタンを離したときに送る
    Private Sub Teach_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Teach_Set.Click
        ' Any error, such as a non-numeric Teach_Pos in a parameter branch, jumps to Teach_error.
        ' That label is also reached by falling through after a normal run, so its clean-up always
        ' executes.
        On Error GoTo Teach_error     '未入力対処

        ' An empty position skips every branch but still runs the clean-up below.
        If Teach_Pos.Text <> "" Then   '未入力なら設定しない
            '目標数字入力
            If Suuti_Input.Checked = True And Mokuhyou.Checked = True Then
                SettingTabControl.SelectedTab = PointTabPage
                GRID_ALL_VISIBLE(0, 1)
                My.Application.DoEvents()
                ' The target row is the grid's current cell row, stored in Pnt_Grid so the
                ' selection label at the end shows it.
                Pnt_Grid = DataGridViewPNT.CurrentCellAddress.Y
                DataGridViewPNT(2, Int(Pnt_Grid)).Value = Teach_Pos.Text
            ElseIf Suuti_Input.Checked = True And Mokuhyou.Checked = False Then
                SettingTabControl.SelectedTab = ParameterTabPage
                GRID_ALL_VISIBLE(1, 0)
                My.Application.DoEvents()
                ' The parameter value is stored as the entered number times 100, so "1.25" becomes
                ' 125. Row 20 of column 1 is the only cell written in any parameter branch.
                DataGridViewPRM(1, 20).Value = CDbl(Teach_Pos.Text) * 100
                ' Command 46 is queued and the message shown only while the serial port is open;
                ' with the port closed, only the grid value changes.
                If ComSetForm.SerialPort1.IsOpen = True Then
                    Button_Command = 46
                    'パラメータ変更を伝えないと新しいティーチングが組めない
                    'パラメータの再適用を伝える
                    MsgBox(SelectMessage.message_write_virtual_org, MsgBoxStyle.OkOnly, SelectMessage.title_direct_input)
                End If
            ElseIf Direct_Input.Checked = True And Mokuhyou.Checked = True Then
                ' The direct and teach branches switch the radio choice back to Suuti_Input after
                ' writing, so the next click is handled as numeric input.
                Pnt_Grid = DataGridViewPNT.CurrentCellAddress.Y
                DataGridViewPNT(2, Int(Pnt_Grid)).Value = Teach_Pos.Text
                GRID_ALL_VISIBLE(0, 1)
                My.Application.DoEvents()
                MsgBox(SelectMessage.message_direct_teach_end, MsgBoxStyle.OkOnly, SelectMessage.title_direct_teach)
                Suuti_Input.Checked = True
            ElseIf Direct_Input.Checked = True And Mokuhyou.Checked = False Then
                DataGridViewPRM(1, 20).Value = CDbl(Teach_Pos.Text) * 100
                GRID_ALL_VISIBLE(1, 0)
                My.Application.DoEvents()
                MsgBox(SelectMessage.message_direct_teach_end & vbCrLf & SelectMessage.message_write_virtual_org_and_move, MsgBoxStyle.OkOnly, SelectMessage.title_direct_teach)
                Suuti_Input.Checked = True
            ElseIf Teach_Input.Checked = True And Mokuhyou.Checked = True Then
                Pnt_Grid = DataGridViewPNT.CurrentCellAddress.Y
                DataGridViewPNT(2, Int(Pnt_Grid)).Value = Teach_Pos.Text
                GRID_ALL_VISIBLE(0, 1)
                My.Application.DoEvents()
                MsgBox(SelectMessage.message_teaching_end, MsgBoxStyle.OkOnly, SelectMessage.title_teaching)
                Suuti_Input.Checked = True
            ElseIf Teach_Input.Checked = True And Mokuhyou.Checked = False Then
                DataGridViewPRM(1, 20).Value = CDbl(Teach_Pos.Text) * 100
                GRID_ALL_VISIBLE(1, 0)
                My.Application.DoEvents()
                MsgBox(SelectMessage.message_teaching_playback_end & vbCrLf & SelectMessage.message_write_virtual_org_and_move, MsgBoxStyle.OkOnly, SelectMessage.title_teaching_playback)
                Suuti_Input.Checked = True
                ' Among the branches, only this teach parameter branch and the open-port numeric
                ' one queue a command; here it is code 39, set after the value is written.
                Button_Command = 39
            End If
        End If
' Clean-up shared by the normal path and the error path. Teach_End is raised, and both jog buttons
' are disabled and reset to regular font.
Teach_error:
        'チェックを入れさせる

        Teach_End = True
        Hei.Enabled = False
        Kai.Enabled = False
        Hei.Font = New System.Drawing.Font(Hei.Font, FontStyle.Regular)
        Kai.Font = New System.Drawing.Font(Kai.Font, FontStyle.Regular)
        ' Shows Pnt_Grid as two digits, so row 7 reads "07". After a parameter branch or an empty
        ' entry, Pnt_Grid keeps its earlier value.
        SelectNoLabel.Text = String.Format("{0:D2}", CInt(Pnt_Grid))

    End Sub

    'カーソルキー押下で回が押された時
    Private Sub Kai_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Kai.MouseDown
        ' Both counters are cleared on press, so the check on release counts only from this press.
        ' This button stores code 43; Hei_MouseDown uses 42.
        kai_count = 0
        hei_count = 0
        Button_Command = 43
    End Sub

    '上下キー離した時
    Private Sub Kai_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Kai.MouseUp
        ' kaihei_stop is always raised on release. Stop_Command is set only when either counter
        ' reached 3 or more, and the counters are then cleared.
        kaihei_stop = True
        If kai_count >= 3 Or hei_count >= 3 Then
            kai_count = 0
            hei_count = 0
            Stop_Command = True
        End If
    End Sub

    '平方向
    Private Sub Hei_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Hei.MouseDown
        ' Same reset as Kai_MouseDown, so a press of either button starts both counters from zero.
        kai_count = 0
        hei_count = 0
        Button_Command = 42
    End Sub

End Class
