' Switches the form's controls between a busy state and an idle state, and keeps the label beside
' the actuator selector in step with the chosen actuator. First_syori disables the command
' buttons, menu items and both grids and stops Timer2. last_syori re-enables them, along with a
' few stop and input controls, and restarts Timer2. Both set the grids through GRID_ALL_ENABLE and
' re-check Mokuhyou or Kasou through GRID_ALL_VISIBLE, depending on the selected settings tab.
' Act_No_SelectedIndexChanged uses the shared cont_ter index to look up an actuator code in
' DataList and picks the matching SelectMessage label.
Imports System.Threading
Imports System.Resources

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the selected actuator into the cont_ter index, looks up that actuator's code string
    ''' and shows the matching verification label in PRM0_Text.
    ''' </summary>
    Private Sub Act_No_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' Any runtime error in the steps below jumps to err. One example is cont_ter falling
        ' outside ControllerActuatorNo's range.
        On Error GoTo err

        Select Case Act_No.Text
            ' Only a single hex digit updates cont_ter, so "B" gives 11. Any other text, such as
            ' "10", leaves cont_ter at its previous value, and the lookup then uses that older
            ' selection.
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"
                cont_ter = Convert.ToInt32(Act_No.Text, 16)
        End Select
        Select Case cont_ter
            ' Parsing one hex digit yields only 0 to 15, so this exit fires only when cont_ter
            ' already held &H61 (97).
            Case &H61
                Exit Sub
        End Select
        ' The listed codes map in order to label indexes 0 through 27. For example, if
        ' ControllerActuatorNo(11) is "20", PRM0_Text gets entry 6. A code not listed here leaves
        ' PRM0_Text unchanged.
        Select Case DataList.ControllerActuatorNo(cont_ter)
            Case "10"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(0)
            Case "11"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(1)
            Case "12"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(2)
            Case "15"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(3)
            Case "16"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(4)
            Case "17"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(5)
            Case "20"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(6)
            Case "21"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(7)
            Case "22"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(8)
            Case "23"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(9)
            Case "25"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(10)
            Case "26"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(11)
            Case "27"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(12)
            Case "28"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(13)
            Case "30"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(14)
            Case "31"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(15)
            Case "32"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(16)
            Case "33"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(17)
            Case "35"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(18)
            Case "36"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(19)
            Case "37"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(20)
            Case "38"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(21)
            Case "72"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(22)
            Case "73"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(23)
            Case "74"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(24)
            Case "82"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(25)
            Case "83"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(26)
            Case "84"
                PRM0_Text.Text = SelectMessage.LabelLanguageListVerification(27)
        End Select
        Exit Sub
err:
        ' After the error message, the selector is reset to "0" so that it shows a known actuator.
        MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly, SelectMessage.title_error)
        Act_No.Text = "0"
    End Sub
    Private Sub DataGridViewPNT_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewPNT.CellEndEdit
        ' Clears the row's error indicator once the user finishes editing a cell in that row.
        DataGridViewPNT.Rows(e.RowIndex).ErrorText = String.Empty
    End Sub

    ''' <summary>
    ''' Puts the form into its busy state: it disables commands and menu items, locks both grids,
    ''' re-syncs the tab's check control and stops Timer2.
    ''' </summary>
    Private Sub First_syori()
        PRM.Enabled = False
        Ver.Enabled = False
        COM_SETTEI.Enabled = False
        R_ERR.Enabled = False
        PNT.Enabled = False
        I_PRM.Enabled = False
        I_PNT.Enabled = False
        I_ERR.Enabled = False
        W_PRM.Enabled = False
        W_PNT.Enabled = False
        W_PRM.Enabled = False
        MOMCH.Enabled = False
        VERIFICATION.Enabled = False
        Cont_Check.Enabled = False
        ORG.Enabled = False
        MOVP.Enabled = False
        DEMOSTART.Enabled = False
        SIZE_Mukou.Enabled = False
        SIZE_Yuukou.Enabled = False
        SIZE_Saidai.Enabled = False
        SIZE_Saisyou.Enabled = False
        Size_Set.Enabled = False
        Teach_Set.Enabled = False
        エラー履歴取得ToolStripMenuItem.Enabled = False
        RS485アドレス取得ToolStripMenuItem.Enabled = False
        バージョン情報ToolStripMenuItem.Enabled = False
        ハンドToolStripMenuItem.Enabled = False
        受信ポイントToolStripMenuItem.Enabled = False
        受信パラメータToolStripMenuItem.Enabled = False
        初期化エラー履歴ToolStripMenuItem.Enabled = False
        初期化パラメータToolStripMenuItem.Enabled = False
        初期化パラメータToolStripMenuItem1.Enabled = False
        初期化ポイントToolStripMenuItem.Enabled = False
        送信パラメータToolStripMenuItem.Enabled = False
        送信ポイントToolStripMenuItem.Enabled = False
        照合ToolStripMenuItem.Enabled = False
        COM設定ToolStripMenuItem.Enabled = False
        原点復帰ToolStripMenuItem.Enabled = False
        スタートToolStripMenuItem.Enabled = False
        ' Passing (1,1) disables both DataGridViewPNT and DataGridViewPRM.
        GRID_ALL_ENABLE(1, 1)
        ' Tab 0 checks Mokuhyou and tab 1 checks Kasou. Any other tab index changes neither.
        If SettingTabControl.SelectedIndex = 0 Then
            GRID_ALL_VISIBLE(0, 1)
        ElseIf SettingTabControl.SelectedIndex = 1 Then
            GRID_ALL_VISIBLE(1, 0)
        End If
        ' Timer2 stays stopped until last_syori turns it back on.
        Timer2.Enabled = False
    End Sub

    ''' <summary>
    ''' Returns the form to its idle state by re-enabling what First_syori disabled, unlocking both
    ''' grids and restarting Timer2.
    ''' </summary>
    Private Sub last_syori()
        PRM.Enabled = True
        Ver.Enabled = True
        COM_SETTEI.Enabled = True
        R_ERR.Enabled = True
        PNT.Enabled = True
        I_PRM.Enabled = True
        I_PNT.Enabled = True
        I_ERR.Enabled = True
        I_PRM.Enabled = True
        I_ERR.Enabled = True
        W_PNT.Enabled = True
        W_PRM.Enabled = True
        MOMCH.Enabled = True
        VERIFICATION.Enabled = True
        Cont_Check.Enabled = True
        ORG.Enabled = True
        MOVP.Enabled = True
        DEMOSTART.Enabled = True
        ' First_syori never touches DEMOSTOP, STOP_C or the stop menu item, so enabling them here
        ' only has an effect if something else disabled them.
        DEMOSTOP.Enabled = True
        STOP_C.Enabled = True
        SIZE_Mukou.Enabled = True
        SIZE_Yuukou.Enabled = True
        SIZE_Saidai.Enabled = True
        SIZE_Saisyou.Enabled = True
        Size_Set.Enabled = True
        Teach_Set.Enabled = True
        エラー履歴取得ToolStripMenuItem.Enabled = True
        RS485アドレス取得ToolStripMenuItem.Enabled = True
        バージョン情報ToolStripMenuItem.Enabled = True
        ハンドToolStripMenuItem.Enabled = True
        受信ポイントToolStripMenuItem.Enabled = True
        受信パラメータToolStripMenuItem.Enabled = True
        初期化エラー履歴ToolStripMenuItem.Enabled = True
        初期化パラメータToolStripMenuItem.Enabled = True
        初期化パラメータToolStripMenuItem1.Enabled = True
        初期化ポイントToolStripMenuItem.Enabled = True
        送信パラメータToolStripMenuItem.Enabled = True
        送信ポイントToolStripMenuItem.Enabled = True
        照合ToolStripMenuItem.Enabled = True
        COM設定ToolStripMenuItem.Enabled = True
        原点復帰ToolStripMenuItem.Enabled = True
        スタートToolStripMenuItem.Enabled = True
        ストップToolStripMenuItem.Enabled = True
        ' Passing (0,0) enables both grids again.
        GRID_ALL_ENABLE(0, 0)
        If SettingTabControl.SelectedIndex = 0 Then
            GRID_ALL_VISIBLE(0, 1)
        ElseIf SettingTabControl.SelectedIndex = 1 Then
            GRID_ALL_VISIBLE(1, 0)
        End If
        ' Teach_Input and Direct_Input are enabled here but are not changed by First_syori.
        Teach_Input.Enabled = True
        Direct_Input.Enabled = True
        Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' For each grid, 0 enables it, 1 disables it and 2 leaves it as it is.
    ''' </summary>
    Private Sub GRID_ALL_ENABLE(Hand_Point As Byte, Hand_Parameter As Byte)
        ' A value of 3 or more shows an error message but does not return. Because no branch below
        ' matches such a value, that grid keeps its current state.
        If Hand_Point >= 3 Then MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly)
        If Hand_Parameter >= 3 Then MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly)
        If Hand_Point = 0 Then
            DataGridViewPNT.Enabled = True
        ElseIf Hand_Point = 1 Then
            DataGridViewPNT.Enabled = False
        End If
        If Hand_Parameter = 0 Then
            DataGridViewPRM.Enabled = True
        ElseIf Hand_Parameter = 1 Then
            DataGridViewPRM.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A value of 0 checks the matching control. Any other value leaves it untouched, so this
    ''' method never unchecks anything.
    ''' </summary>
    Private Sub GRID_ALL_VISIBLE(Hand_Point As Byte, Hand_Parameter As Byte)
        ' As in GRID_ALL_ENABLE, a value of 3 or more only shows a message and then falls through
        ' without any change.
        If Hand_Point >= 3 Then MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly)
        If Hand_Parameter >= 3 Then MsgBox(SelectMessage.message_error_occurred, MsgBoxStyle.OkOnly)
        If Hand_Point = 0 Then Mokuhyou.Checked = True
        If Hand_Parameter = 0 Then Kasou.Checked = True
    End Sub
End Class
