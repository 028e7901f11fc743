''' <summary>
''' Lets the user choose a serial port and a language, then starts the main application either
''' connected to a port or without one. Load runs first: it fills the shared language lists, the
''' buffers and the grids on Main_Form, then probes COM1 to COM150 and lists the ports that open,
''' followed by one extra non-port entry. COM_BOX selection stores the port name in com_p, and the
''' KeyDown and Timer1 handlers decide whether Special_Version is set. COM_SET_Click reads all of
''' this to resize Main_Form and toggle its controls. It then either opens SerialPort1 and shows
''' DG_Chain_Check, or opens nothing and shows SelectForm_SelectController. COM_Settei_Again
''' re-probes the ports and sets reacquire, so the next confirm also calls
''' Main_Form.DisplaySizeChange.
''' </summary>
Public Class ComSetForm

    Dim com_p As String
    Dim ura_1 As Boolean
    Dim reacquire As Boolean

    Private Sub COM_SET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COM_SET.Click
        Dim getLocalTime As String
        ' Any runtime error below jumps to the message box, most likely a failed Open on a port
        ' that is now busy. Steps done before the error are not undone, and Timer1 stays disabled.
        On Error GoTo catch_com_set_error
        ' Stopping Timer1 keeps the tick from clearing ura_1 while the chosen mode is applied.
        Timer1.Enabled = False

        Call select_language_change()

        ' reacquire is true only after COM_Settei_Again, and it is cleared right after use, so the
        ' resize runs once per re-probe.
        If reacquire = True Then
            Main_Form.DisplaySizeChange()
        End If

        reacquire = False

        ' Special_Version shows the extra Main_Form controls and makes the window 1000 by 730.
        ' Otherwise those controls are hidden, the window is fixed at 765 by 730, and EasyTabPage
        ' is removed when four tabs exist.
        If Special_Version = True Then
            Main_Form.受信データ.Visible = True
            Main_Form.Label14.Visible = True
            Main_Form.ToolStripSeparator12.Visible = True
            Main_Form.MOMCH.Visible = True
            Main_Form.MaximumSize = New Size(1000, 730)
            Main_Form.Size = New Size(1000, 730)
        Else

            Main_Form.受信データ.Visible = False
            Main_Form.Label14.Visible = False
            Main_Form.ToolStripSeparator12.Visible = False
            Main_Form.MOMCH.Visible = False
            Main_Form.Size = New Size(765, 730)
            Main_Form.MaximumSize = New Size(765, 730)
            If Main_Form.MainTabControl.TabCount.ToString = 4 Then
                Main_Form.MainTabControl.TabPages.Remove(Main_Form.EasyTabPage)
            End If

        End If

        ' The entry at index 28 of LabelLanguageListVerification is the non-port choice added
        ' after the probed ports. Choosing it opens no port and locks the communication controls.
        If COM_BOX.Text = LabelLanguageListVerification(28) Then

            Main_Form.COM_Hyouji.Text = LabelLanguageListVerification(28)
            getLocalTime = My.Computer.Clock.LocalTime
            ' The time string follows the current culture, and Mid drops its last three
            ' characters. For a time ending in seconds, such as 12:34:56, the display shows 12:34.
            Main_Form.Clock_Hyouji.Text = Mid(getLocalTime, 1, Len(getLocalTime) - 3)

            '**********************************************************
            'ボタン、メニュー等 使用不可
            '**********************************************************

            With Main_Form
                .PRM.Enabled = False
                .R_ERR.Enabled = False
                .PNT.Enabled = False
                .I_PRM.Enabled = False
                .I_PNT.Enabled = False
                .I_ERR.Enabled = False
                .W_PRM.Enabled = False
                .W_PNT.Enabled = False
                .W_PRM.Enabled = False
                .MOMCH.Enabled = False
                .VERIFICATION.Enabled = False
                .Cont_Check.Enabled = False
                .ORG.Enabled = False
                .MOVP.Enabled = False
                .STOP_C.Enabled = False

                .SIZE_Mukou.Enabled = False
                .SIZE_Yuukou.Enabled = False
                .SIZE_Saidai.Enabled = False
                .SIZE_Saisyou.Enabled = False
                .Size_Set.Enabled = False
                .Teach_Set.Enabled = False
                .STOP_C.Enabled = False

                .エラー履歴取得ToolStripMenuItem.Enabled = False
                .RS485アドレス取得ToolStripMenuItem.Enabled = False
                .ハンドToolStripMenuItem.Enabled = False
                .受信ポイントToolStripMenuItem.Enabled = False
                .受信パラメータToolStripMenuItem.Enabled = False
                .初期化エラー履歴ToolStripMenuItem.Enabled = False
                .初期化パラメータToolStripMenuItem.Enabled = False
                .初期化パラメータToolStripMenuItem1.Enabled = False
                .初期化ポイントToolStripMenuItem.Enabled = False
                .送信パラメータToolStripMenuItem.Enabled = False
                .送信ポイントToolStripMenuItem.Enabled = False
                .照合ToolStripMenuItem.Enabled = False
                .原点復帰ToolStripMenuItem.Enabled = False
                .スタートToolStripMenuItem.Enabled = False
                .ストップToolStripMenuItem.Enabled = False

                .Teach_Input.Enabled = False
                .Direct_Input.Enabled = False

            End With
            ' Control passes to SelectForm_SelectController, and this form stays loaded but
            ' hidden.
            Me.Hide()
            SelectForm_SelectController.Show()

        Else
            ' com_p holds the name last set by COM_BOX.SelectedIndexChanged. If Open throws, the
            ' error handler runs before any Main_Form control is enabled or DG_Chain_Check is
            ' shown.
            With SerialPort1
                .PortName = com_p
                .Open()
            End With
            Main_Form.COM_Hyouji.Text = com_p
            ' DG_Chain_Check's Timer2 is started before that form is shown.
            DG_Chain_Check.Timer2.Enabled = True
            Me.Hide()
            InitContorol = False
            DG_Chain_Check.Show()

            ' This list repeats the disabled set, plus Ver and バージョン情報ToolStripMenuItem, which the
            ' non-port branch leaves unchanged.
            With Main_Form
                .PRM.Enabled = True
                .Ver.Enabled = True
                .R_ERR.Enabled = True
                .PNT.Enabled = True
                .I_PRM.Enabled = True
                .I_PNT.Enabled = True
                .I_ERR.Enabled = True
                .W_PRM.Enabled = True
                .W_PNT.Enabled = True
                .W_PRM.Enabled = True
                .MOMCH.Enabled = True
                .VERIFICATION.Enabled = True
                .Cont_Check.Enabled = True
                .ORG.Enabled = True
                .MOVP.Enabled = True
                .STOP_C.Enabled = True

                .SIZE_Mukou.Enabled = True
                .SIZE_Yuukou.Enabled = True
                .SIZE_Saidai.Enabled = True
                .SIZE_Saisyou.Enabled = True
                .Size_Set.Enabled = True
                .Teach_Set.Enabled = True
                .STOP_C.Enabled = True

                .エラー履歴取得ToolStripMenuItem.Enabled = True
                .RS485アドレス取得ToolStripMenuItem.Enabled = True
                .バージョン情報ToolStripMenuItem.Enabled = True
                .ハンドToolStripMenuItem.Enabled = True
                .受信ポイントToolStripMenuItem.Enabled = True
                .受信パラメータToolStripMenuItem.Enabled = True
                .初期化エラー履歴ToolStripMenuItem.Enabled = True
                .初期化パラメータToolStripMenuItem.Enabled = True
                .初期化パラメータToolStripMenuItem1.Enabled = True
                .初期化ポイントToolStripMenuItem.Enabled = True
                .送信パラメータToolStripMenuItem.Enabled = True
                .送信ポイントToolStripMenuItem.Enabled = True
                .照合ToolStripMenuItem.Enabled = True
                .原点復帰ToolStripMenuItem.Enabled = True
                .スタートToolStripMenuItem.Enabled = True
                .ストップToolStripMenuItem.Enabled = True

                .Teach_Input.Enabled = True
                .Direct_Input.Enabled = True

            End With

        End If

        ' Pending UI messages are processed before the handler returns, so the hidden and shown
        ' forms repaint.
        My.Application.DoEvents()

        Exit Sub
catch_com_set_error:
        MsgBox(message_com_error, MsgBoxStyle.Critical, title_com_error)

    End Sub

    Private Sub ComSetForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '超過性能表示が初めて出たかどうか。
        SoftLaunchFirst = True
        ura_1 = False 'Enter中断の替わり
        Special_Version = False
        reacquire = False
        ' The value 1 matches the English mapping in ComboBox1_TextChanged, so English is the
        ' default until the user changes it.
        SelectLanguage = 1

        Call select_language_change()

        Call SetLabelLanguageList() 'SelectMessage内にあるLabelリストを、文字列から列番号へ数字に変換するモジュール呼び出し

        Call com_set_form_size_select()

        Call dg_chain_check_form_size_select()

        Call select_form_select_controller_form_size_select()

        Call select_form_main_form_size_select()

        Dim i As Integer

        ' Clears indices 0 to 79 of both SendData and RendData, so every send and receive slot
        ' starts at zero.
        For i = 0 To 79
            SendData(i) = 0
        Next i

        For i = 0 To 79
            RendData(i) = 0
        Next i

        Call Parameter_Grid_First_Input(0, True, True, SelectLanguage)   'パラメータ0Gridの初期入力をする

        ' Adds 32 point rows, numbered 0 to 31, each with three empty cells.
        For i = 0 To 31
            Main_Form.DataGridViewPNT.Rows.Add(New String() {i, "", "", ""})
        Next

        ' Row 0 of column 1 in the parameter grid cannot be edited.
        Main_Form.DataGridViewPRM.Item(1, 0).ReadOnly = True

        ' A port is listed only if it both opens and closes without an exception. Absent or busy
        ' ports are skipped silently. The first port that succeeds becomes the default text.
        For i = 1 To 150

            Try
                SerialPort1.PortName = "COM" & i
                SerialPort1.Open()
                SerialPort1.Close()

                COM_BOX.Items.Add("COM" & i)
                If COM_BOX.Text = "" Then COM_BOX.Text = "COM" & i
                My.Application.DoEvents()
            Catch ex As Exception

            End Try
        Next i

        Call ErrorMessage.SetErrorList(SelectLanguage)

        ' The non-port entry always comes last. It becomes the default only when no port could be
        ' opened.
        COM_BOX.Items.Add(LabelLanguageListVerification(28))
        If COM_BOX.Text = "" Then COM_BOX.Text = LabelLanguageListVerification(28)
        ' Timer1 starts only after setup, so ura_1 is cleared periodically from then on.
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Appends newly probed ports and the non-port entry to COM_BOX, restarts Timer1 and sets
    ''' reacquire. The next COM_SET_Click uses reacquire to call DisplaySizeChange.
    ''' </summary>
    Public Sub COM_Settei_Again()
        For I As Integer = 1 To 150

            Try
                SerialPort1.PortName = "COM" & I
                SerialPort1.Open()
                SerialPort1.Close()

                COM_BOX.Items.Add("COM" & I)
                If COM_BOX.Text = "" Then COM_BOX.Text = "COM" & I
                My.Application.DoEvents()
            Catch ex As Exception

            End Try
        Next I


        COM_BOX.Items.Add(LabelLanguageListVerification(28))
        If COM_BOX.Text = "" Then COM_BOX.Text = LabelLanguageListVerification(28)
        Timer1.Enabled = True
        reacquire = True
    End Sub

    Private Sub COM_BOX_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COM_BOX.SelectedIndexChanged
        ' The chosen text is copied to com_p, which COM_SET_Click uses as the port name.
        com_p = COM_BOX.Text
    End Sub

    Private Sub COM_SET_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles COM_SET.KeyDown

        'CTRL + SHIFT + @を同時に押し、その後Enter 超過性能を実行
        '
        '       CTRL + SHIFT + ] --> Enter
        '       ↓
        '       超過性能 実行 
        '

        If e.Control And e.Shift Then
            ' Any key pressed while Ctrl and Shift are held latches ura_1. The same press then
            ' turns on Special_Version and colours the form salmon.
            ura_1 = True
        End If

        ' Once ura_1 is latched, every key down, including Enter, keeps special mode on. In normal
        ' mode Enter returns early, so the Click it triggers sees Special_Version unchanged.
        If ura_1 = True Then
            Special_Version = True
            My.Application.DoEvents()
            BackColor = Color.Salmon
            GroupBox1.BackColor = Color.Salmon
            GroupBox2.BackColor = Color.Salmon
        Else

            If e.KeyCode = Keys.Return Then
                Exit Sub
            End If

            Special_Version = False
            My.Application.DoEvents()
            BackColor = Color.Silver
            GroupBox1.BackColor = Color.Silver
            GroupBox2.BackColor = Color.Silver
        End If
    End Sub


    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged


        ' Any text other than the two names leaves SelectLanguage unchanged. The error list is
        ' reloaded on every text change with whatever value SelectLanguage then holds.
        If ComboBox1.Text = "Japanese" Then
            SelectLanguage = 0
        ElseIf ComboBox1.Text = "English" Then
            SelectLanguage = 1
        End If

        Call ErrorMessage.SetErrorList(SelectLanguage)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'tick処理自体は内容が消されひつようないのだが、エラーするため処理だけは記載する
        If Special_Version = True Then

        Else
            ' The latch is cleared only while special mode is off. After Special_Version is set,
            ' this tick leaves ura_1 alone, so the mode stays on.
            ura_1 = False
            My.Application.DoEvents()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Only the labels and fonts of this form change here. The language value itself is set in
        ' ComboBox1_TextChanged.
        If ComboBox1.Text = "Japanese" Then

            GroupBox1.Font = New Font("メイリオ", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            GroupBox2.Font = New Font("メイリオ", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            COM_SET.Font = New Font("メイリオ", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            GroupBox1.Text = "COMポートを選択してください。"
            GroupBox2.Text = "言語を選択してください。"
            COM_SET.Text = "決定"

        ElseIf ComboBox1.Text = "English" Then

            GroupBox1.Font = New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
            GroupBox2.Font = New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
            ComboBox1.Font = New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, 0)

            COM_SET.Font = New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
            GroupBox1.Text = "Select the communication port."
            GroupBox2.Text = "Select a language."
            ComboBox1.Text = "English"
            COM_SET.Text = "OK"

        End If

    End Sub
End Class

Friend Class COM設定

End Class
