' Event handlers of the main form that pass manual arc and linear move entries to Calculation,
' collect typed characters into a byte buffer for serial sending, turn tab and grid clicks into
' Button_Command values, and size the two grids. The manual-setting handlers read a two-digit
' number from the start of PRM0_Text, check the text boxes, and pass the values to Calculation
' before calling its SelectKeisanButton. The key, tab and mouse handlers share form state:
' PutSendDataPosition and SendTiming for the buffer in DataList.SendFreeData, and Button_Command.
' Grid clicks set Button_Command only while ComSetForm.SerialPort1 is open, and the cell-edit
' handler reads it to choose a text colour. DisplaySizeChange is public and also runs whenever the
' setting tab changes.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region "#### <<< 2017/12/15 ****** サブルーチン領域 ****** >>> ####"

    '***** < 手動設定(円弧動作) > ***********************************************************
    Private Sub SetA_CalculationButton_Click(sender As System.Object, e As System.EventArgs) Handles SetA_CalculationButton.Click
        ' Holds the number made from the first two characters of PRM0_Text; for example "21..."
        ' gives 21, which falls in the 20 To 23 case.
        Dim CutNum As Integer

        ' Any conversion failure below, such as non-numeric text in PRM0_Text or a text box, jumps
        ' to the error message instead of raising an exception.
        On Error GoTo ErrorMsg
        CutNum = Int(Mid(PRM0_Text.Text, 1, 2))
        ' A zero distance or a non-positive speed returns silently with no message; a negative
        ' distance is allowed because only equality with zero is tested. Or does not
        ' short-circuit, so every box is converted and any bad text reaches the error label.
        If CSng(SetA_KyoriTextBox.Text) = 0 Or CSng(SetA_SpeedTextBox.Text) <= 0 Then
            Exit Sub
        End If
        ' Every listed range makes the same call, with 100 as the third argument and zero for the
        ' two linear-only values; a CutNum outside all ranges makes no call but still reaches
        ' SelectKeisanButton.
        Select Case CutNum
            Case 10 To 12
                Calculation.HandCalculationTime(CSng(SetA_KyoriTextBox.Text), CSng(SetA_SpeedTextBox.Text), 100, 0, 0, CutNum)

            Case 15 To 17
                Calculation.HandCalculationTime(CSng(SetA_KyoriTextBox.Text), CSng(SetA_SpeedTextBox.Text), 100, 0, 0, CutNum)

            Case 20 To 23
                Calculation.HandCalculationTime(CSng(SetA_KyoriTextBox.Text), CSng(SetA_SpeedTextBox.Text), 100, 0, 0, CutNum)

            Case 25 To 28
                Calculation.HandCalculationTime(CSng(SetA_KyoriTextBox.Text), CSng(SetA_SpeedTextBox.Text), 100, 0, 0, CutNum)

            Case 30 To 33
                Calculation.HandCalculationTime(CSng(SetA_KyoriTextBox.Text), CSng(SetA_SpeedTextBox.Text), 100, 0, 0, CutNum)

            Case 35 To 38
                Calculation.HandCalculationTime(CSng(SetA_KyoriTextBox.Text), CSng(SetA_SpeedTextBox.Text), 100, 0, 0, CutNum)

            Case 72 To 84      'prv.  7/29
                Calculation.HandCalculationTime(CSng(SetA_KyoriTextBox.Text), CSng(SetA_SpeedTextBox.Text), 100, 0, 0, CutNum)

        End Select
        ' True marks the arc entry; the linear handler passes False.
        Calculation.SelectKeisanButton(True)
        Exit Sub

ErrorMsg:
        MsgBox(SelectMessage.message_input_data_error, MsgBoxStyle.Critical, SelectMessage.title_calculation)
    End Sub

    '***** < 手動設定(直線動作) > ***********************************************************
    Private Sub SetU_CalculationButton_Click(sender As System.Object, e As System.EventArgs) Handles SetU_CalculationButton.Click
        Dim CutNum As Integer

        On Error GoTo ErrorMsg
        CutNum = Int(Mid(PRM0_Text.Text, 1, 2))
        ' All four boxes are converted even when an earlier test already fails, so bad text in any
        ' of them shows the error message.
        If CSng(SetU_KyoriTextBox.Text) = 0 Or CSng(SetU_SpeedTextBox.Text) <= 0 Or CSng(SetU_HajiTextBox.Text) <= 0 Or CSng(SetU_HajiSpeedTextBox.Text) <= 0 Then
            Exit Sub
        End If
        ' The absolute distance must be at least the Haji value; for example distance -5 with Haji
        ' 10 gives 5 < 10 and shows the input error.
        If Math.Abs(CSng(SetU_KyoriTextBox.Text)) < CSng(SetU_HajiTextBox.Text) Then
            GoTo ErrorMsg
        End If
        ' Same ranges as the arc handler, but the Haji value and its speed are passed in place of
        ' the two zeros.
        Select Case CutNum
            Case 10 To 12
                Calculation.HandCalculationTime(CSng(SetU_KyoriTextBox.Text), CSng(SetU_SpeedTextBox.Text), 100, CSng(SetU_HajiTextBox.Text), CSng(SetU_HajiSpeedTextBox.Text), CutNum)

            Case 15 To 17
                Calculation.HandCalculationTime(CSng(SetU_KyoriTextBox.Text), CSng(SetU_SpeedTextBox.Text), 100, CSng(SetU_HajiTextBox.Text), CSng(SetU_HajiSpeedTextBox.Text), CutNum)

            Case 20 To 23
                Calculation.HandCalculationTime(CSng(SetU_KyoriTextBox.Text), CSng(SetU_SpeedTextBox.Text), 100, CSng(SetU_HajiTextBox.Text), CSng(SetU_HajiSpeedTextBox.Text), CutNum)

            Case 25 To 28
                Calculation.HandCalculationTime(CSng(SetU_KyoriTextBox.Text), CSng(SetU_SpeedTextBox.Text), 100, CSng(SetU_HajiTextBox.Text), CSng(SetU_HajiSpeedTextBox.Text), CutNum)

            Case 30 To 33
                Calculation.HandCalculationTime(CSng(SetU_KyoriTextBox.Text), CSng(SetU_SpeedTextBox.Text), 100, CSng(SetU_HajiTextBox.Text), CSng(SetU_HajiSpeedTextBox.Text), CutNum)

            Case 35 To 38
                Calculation.HandCalculationTime(CSng(SetU_KyoriTextBox.Text), CSng(SetU_SpeedTextBox.Text), 100, CSng(SetU_HajiTextBox.Text), CSng(SetU_HajiSpeedTextBox.Text), CutNum)

            Case 72 To 84      'prv.  7/29
                Calculation.HandCalculationTime(CSng(SetU_KyoriTextBox.Text), CSng(SetU_SpeedTextBox.Text), 100, CSng(SetU_HajiTextBox.Text), CSng(SetU_HajiSpeedTextBox.Text), CutNum)

        End Select
        Calculation.SelectKeisanButton(False)
        Exit Sub

ErrorMsg:
        MsgBox(SelectMessage.message_input_data_error, MsgBoxStyle.Critical, SelectMessage.title_calculation)
    End Sub

    '***** < 詳細内容表示 > ***********************************************************
    Private Sub DetailsDisplayButton_Click(sender As System.Object, e As System.EventArgs) Handles DetailsDisplayButton.Click
        'prv. 10/06
        Calculation.SyousaiHyouji()
    End Sub

    ''' <summary>
    ''' Turns itself off on the first tick, so each enabling of the timer gives a single tick and no
    ''' other work is done here.
    ''' </summary>
    Private Sub ActPosMoveTimer_Tick(sender As System.Object, e As System.EventArgs) Handles ActPosMoveTimer.Tick
        ActPosMoveTimer.Enabled = False
    End Sub

    '***** < テキスト = キー入力 > ***********************************************************
    Private Sub CommunucationText_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CommunucationText.KeyPress
        Dim ii As Integer
        ' With the port closed the key is not recorded and, since e.Handled stays unset, still
        ' reaches the text box.
        If ComSetForm.SerialPort1.IsOpen = False Then Exit Sub

        Select Case e.KeyChar
            Case Chr(&H8)       'Backspace?
                ' Backspace at the start of the buffer does nothing; otherwise the last stored
                ' byte is cleared and the position moves back one.
                If PutSendDataPosition > 0 Then 'カーソルが先頭でない時
                    DataList.SendFreeData(PutSendDataPosition - 1) = 0
                    PutSendDataPosition = PutSendDataPosition - 1
                End If
            Case Chr(&HD)       'Enter?
                ' Enter stores a carriage return as the final byte and raises SendTiming; nothing
                ' in this handler clears the buffer after that.
                DataList.SendFreeData(PutSendDataPosition) = &HD
                PutSendDataPosition = PutSendDataPosition + 1
                SendTiming = True
            Case Else
                Dim AscCode As Integer = Asc(e.KeyChar)
                ' Characters that do not fit in one byte are not entered.
                If AscCode < 0 Or AscCode > 255 Then
                    e.Handled = True
                    Exit Sub
                End If
                ' The character code is stored as one byte and the position advances, so the
                ' buffer holds raw byte codes in typing order.
                DataList.SendFreeData(PutSendDataPosition) = CByte(AscCode)
                PutSendDataPosition = PutSendDataPosition + 1
        End Select

        ' When the position reaches 160 the user is warned, the buffer is zeroed and typing starts
        ' again from position 0.
        If PutSendDataPosition >= 160 Then
            MsgBox(SelectMessage.message_free_command_error, MsgBoxStyle.Critical, SelectMessage.title_free_command)
            For ii = 0 To 160 Step 1
                DataList.SendFreeData(ii) = 0
            Next
            PutSendDataPosition = 0
        End If

        ' Keeps the box short: once it has more than 26 lines the first two are dropped.
        If CommunucationText.Lines.Length > 26 Then
            CommunucationText.Lines = CommunucationText.Lines.Skip(2).ToArray
        End If

        ' Caret to the end, focus and scroll keep the newest input visible after lines are
        ' trimmed.
        CommunucationText.SelectionStart = CommunucationText.Text.Length
        CommunucationText.Focus() 'フォーカスをテキストボックスに移す
        CommunucationText.ScrollToCaret() 'キャレット位置までスクロール
    End Sub

    '***** < タブコントロールの状態 > ***********************************************************
    Private Sub MainTabControl_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MainTabControl.SelectedIndexChanged
        ' Tabs 0, 1 and 2 set Button_Command to 56, 57 and 60; any other tab index leaves it
        ' unchanged.
        If MainTabControl.SelectedIndex = 0 Then
            Button_Command = 56
        End If

        If MainTabControl.SelectedIndex = 1 Then
            Button_Command = 57
        End If

        If MainTabControl.SelectedIndex = 2 Then
            Button_Command = 60
        End If
    End Sub

    '***** < セレインデックスの変更 > *****************************************(2015/01/29)
    Private Sub SettingTabControl_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SettingTabControl.SelectedIndexChanged
        DisplaySizeChange()
    End Sub

    '***** < DataGridViewPNTのセル編集完了 > *****************************************************************
    Private Sub DataGridViewPNT_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewPNT.CellValueChanged
        Dim i As Integer

        ' Changes made while the form is hidden get no colouring.
        If Me.Visible = False Then Exit Sub

        ' Only columns 2 to 4 are coloured: black when Button_Command is 7, 8, 15, 16 or 19, red
        ' for any other value.
        Select Case e.ColumnIndex       'テーブルの列
            Case 2 To 4
                Select Case Button_Command
                    Case 7, 8, 15, 16, 19
                        DataGridViewPNT.Item(e.ColumnIndex, e.RowIndex).Style.ForeColor = Color.Black
                    Case Else
                        DataGridViewPNT.Item(e.ColumnIndex, e.RowIndex).Style.ForeColor = Color.Red
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Resets the text of every column 0 to 7 in row iti to black; the row must exist and the grid
    ''' must have at least eight columns.
    ''' </summary>
    Private Sub DataGridViewPNT_ColorChanged(ByVal iti As Integer)
        Dim i As Integer
        For i = 0 To 7 Step 1
            DataGridViewPNT.Item(i, iti).Style.ForeColor = Color.Black
        Next
    End Sub

    ''' <summary>
    ''' Fixes each grid's width to its ConstantData maximum, splits the rest by percentages that add
    ''' up to 100 for both grids, and sizes the height for six rows.
    ''' </summary>
    Public Sub DisplaySizeChange()
        Const PNT_NUM As Integer = 6
        Const PRM_NUM As Integer = 6
        Const GRIDS_RIGHT = 3
        Const GRIDS_BOTTOM = 6
        Dim ii As Integer
        Dim IskeyWidth As Integer
        Dim Data_Width As Integer
        Dim IskeyData As Integer
        Dim IskeyRight As Integer
        Dim IskeyBottom As Integer

        IskeyRight = DataGridViewPNT.Margin.Right
        IskeyBottom = DataGridViewPNT.Margin.Bottom

        DataGridViewPNT.RowHeadersWidth = 24
        DataGridViewPRM.RowHeadersWidth = 24

        'プログラムグリッド以外はすべて固定
        '目一杯使用する
        Data_Width = ConstantData.GridPNT_Maxsize - DataGridViewPNT.RowHeadersWidth - 18 - 1
        ' The usable width for columns is the grid maximum less the 24-pixel row header, 18 and 1;
        ' a maximum of 643 gives 600.
        IskeyData = ConstantData.GridPRM_Maxsize - DataGridViewPRM.RowHeadersWidth - 18 - 1
        DataGridViewPNT.Width = ConstantData.GridPNT_Maxsize
        DataGridViewPRM.Width = ConstantData.GridPRM_Maxsize
        DataGridViewPNT.Columns(0).Width = CInt(9 * Data_Width / 100)   '項目　　　9%
        DataGridViewPNT.Columns(1).Width = CInt(8 * Data_Width / 100)   'SNo 　　8%
        DataGridViewPNT.Columns(2).Width = CInt(13 * Data_Width / 100)  '種類　　13%
        DataGridViewPNT.Columns(3).Width = CInt(13 * Data_Width / 100)  '寸法　　13%
        DataGridViewPNT.Columns(4).Width = CInt(10 * Data_Width / 100)  '座標　　10%
        DataGridViewPNT.Columns(5).Width = CInt(33 * Data_Width / 100)  'PRM   　33%
        DataGridViewPNT.Columns(6).Width = CInt(7 * Data_Width / 100)   '挿入　　 7%
        DataGridViewPNT.Columns(7).Width = CInt(7 * Data_Width / 100)   '削除　　 7%

        DataGridViewPRM.Columns(0).Width = CInt(8 * IskeyData / 100)   '項目　　　8%
        DataGridViewPRM.Columns(1).Width = CInt(7 * IskeyData / 100)   'SNo 　　7%
        DataGridViewPRM.Columns(2).Width = CInt(24 * IskeyData / 100)  '種類　　24%
        DataGridViewPRM.Columns(3).Width = CInt(12 * IskeyData / 100)  '寸法　　12%
        DataGridViewPRM.Columns(4).Width = CInt(7 * IskeyData / 100)   '単位　　 7%
        DataGridViewPRM.Columns(5).Width = CInt(28 * IskeyData / 100)  'PRM 　　28%
        DataGridViewPRM.Columns(6).Width = CInt(7 * IskeyData / 100)   '挿入　　 7%
        DataGridViewPRM.Columns(7).Width = CInt(7 * IskeyData / 100)   '削除　　 7%

        'コラム幅の最大値を求める
        Dim i1 As Integer
        Dim Col_Side As Integer
        Col_Side = 0
        ' CInt rounding can make the columns add up to more than the usable width; for example a
        ' usable width of 609 gives a total of 610, so column 5 loses 1 pixel and goes from 201 to
        ' 200.
        For ii = 0 To 7 Step 1
            Col_Side = Col_Side + DataGridViewPNT.Columns(ii).Width
        Next
        If Col_Side > Data_Width Then
            DataGridViewPNT.Columns(5).Width = DataGridViewPNT.Columns(5).Width - (Col_Side - Data_Width)
        End If

        Col_Side = 0
        For ii = 0 To 7 Step 1
            Col_Side = Col_Side + DataGridViewPRM.Columns(ii).Width
        Next
        If Col_Side > IskeyData Then
            DataGridViewPRM.Columns(5).Width = DataGridViewPRM.Columns(5).Width - (Col_Side - IskeyData)
        End If

        ' Height is the header plus the bottom margin plus six template rows; the margin of
        ' DataGridViewPNT is used for both grids.
        DataGridViewPNT.Height = DataGridViewPNT.ColumnHeadersHeight + IskeyBottom * 1 + DataGridViewPNT.RowTemplate.Height * PNT_NUM
        DataGridViewPRM.Height = DataGridViewPRM.ColumnHeadersHeight + IskeyBottom * 1 + DataGridViewPRM.RowTemplate.Height * PRM_NUM

    End Sub

    Private Sub DataGridViewPNT_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewPNT.MouseDown
        Dim hti As System.Windows.Forms.DataGridView.HitTestInfo
        hti = DataGridViewPNT.HitTest(e.X, e.Y)
        ' HitTest gives -1 outside the cell area, so header clicks are ignored; only rows 0 to 31
        ' react.
        If (hti.RowIndex >= 0 And hti.RowIndex <= 31) Then      'プログラム全点
            Select Case hti.ColumnIndex       'テーブルの列
                Case 6          '挿入
                    ' Column 6 sets 16 and column 7 sets 8, and only while the serial port is
                    ' open.
                    If ComSetForm.SerialPort1.IsOpen = True Then Button_Command = 16
                Case 7         '削除
                    If ComSetForm.SerialPort1.IsOpen = True Then Button_Command = 8
            End Select

        End If
    End Sub

    Private Sub DataGridViewPRM_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewPRM.MouseDown
        Dim hti As System.Windows.Forms.DataGridView.HitTestInfo
        hti = DataGridViewPRM.HitTest(e.X, e.Y)
        ' Only rows 0 to 24 react; column 7 sets 10 on any of them while the port is open.
        If (hti.RowIndex >= 0 And hti.RowIndex <= 24) Then       'パラメーター全数

            Select Case hti.ColumnIndex    'テーブルの列
                Case 6          '追加
                    If ComSetForm.SerialPort1.IsOpen = True Then
                        ' Column 6 on row 0 shows an error instead of setting 18; other rows set
                        ' 18.
                        If hti.RowIndex = 0 Then
                            MsgBox(SelectMessage.message_prm0_error, MsgBoxStyle.Critical, SelectMessage.title_parameter)
                        Else
                            Button_Command = 18
                        End If
                    End If
                Case 7         '削除
                    If ComSetForm.SerialPort1.IsOpen = True Then Button_Command = 10


            End Select

        End If
    End Sub
#End Region
End Class
