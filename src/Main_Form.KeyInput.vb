' Handles keyboard and tab-selection input for the main form. Eight input boxes share one pattern:
' pressing Enter disables and then re-enables the box, so focus leaves it without the user tabbing
' away. Whether a tab can be selected depends on the numeric-input check box and on whether the
' serial port on ComSetForm is open. A Ctrl+Shift key chord on the clear button reveals a hidden
' tab page and menu items.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter arrives as a carriage return. Disabling the focused box makes Windows Forms move focus
    ''' to another control, and re-enabling it leaves the box editable but unfocused. Other keys
    ''' pass through untouched, since Handled is never set.
    ''' </summary>
    Private Sub SetA_KyoriTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SetA_KyoriTextBox.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Return)) Then
            SetA_KyoriTextBox.Enabled = False
            SetA_KyoriTextBox.Enabled = True
        End If
    End Sub

    Private Sub SetA_SpeedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SetA_SpeedTextBox.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Return)) Then
            SetA_SpeedTextBox.Enabled = False
            SetA_SpeedTextBox.Enabled = True
        End If
    End Sub

    Private Sub SetU_KyoriTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SetU_KyoriTextBox.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Return)) Then
            SetU_KyoriTextBox.Enabled = False
            SetU_KyoriTextBox.Enabled = True
        End If
    End Sub

    Private Sub SetU_SpeedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SetU_SpeedTextBox.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Return)) Then
            SetU_SpeedTextBox.Enabled = False
            SetU_SpeedTextBox.Enabled = True
        End If
    End Sub

    Private Sub SetU_HajiTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SetU_HajiTextBox.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Return)) Then
            SetU_HajiTextBox.Enabled = False
            SetU_HajiTextBox.Enabled = True
        End If
    End Sub

    Private Sub SetU_HajiSpeedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SetU_HajiSpeedTextBox.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Return)) Then
            SetU_HajiSpeedTextBox.Enabled = False
            SetU_HajiSpeedTextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The size boxes use the same Enter toggle; without it, Enter would leave focus in the box.
    ''' </summary>
    Private Sub SIZE_Houkou_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SIZE_Houkou.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Return)) Then
            SIZE_Houkou.Enabled = False
            SIZE_Houkou.Enabled = True
        End If
    End Sub

    Private Sub SIZE_Hajiryoku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SIZE_Hajiryoku.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Return)) Then
            SIZE_Hajiryoku.Enabled = False
            SIZE_Hajiryoku.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Tab 1 needs numeric input checked, while tab 2 also needs the port open. For example, with
    ''' numeric input on and the port closed, selecting tab 1 goes ahead and tab 2 is cancelled. Tab
    ''' 0 and any tab after 2 are never blocked.
    ''' </summary>
    Private Sub MainTabControl_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles MainTabControl.Selecting
        If Not Suuti_Input.Checked Then
            '数値入力で無ければ選択の機能は使用出来ない。
            '変数セットタブのインデックス
            If e.TabPageIndex = 1 Then
                e.Cancel = True
            End If
            '引数セットタブのインデックス
            If e.TabPageIndex = 2 Then
                e.Cancel = True
            End If
        End If
        If Not ComSetForm.SerialPort1.IsOpen Then
            If e.TabPageIndex = 2 Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub 連続運転ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This fires for any key pressed while Ctrl and Shift are held and the button has focus. The
    ''' count check stops EasyTabPage from being added twice: the first chord makes it the fourth
    ''' tab, and later chords only show the separator and MOMCH again.
    ''' </summary>
    Private Sub FreeCommandClearButton_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FreeCommandClearButton.KeyDown
        If e.Control And e.Shift Then
            If MainTabControl.TabCount.ToString() = 3 Then
                MainTabControl.TabPages.Add(EasyTabPage)
            End If
            ToolStripSeparator12.Visible = True
            MOMCH.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Both enums use the same 0 to 3 layout, so a value cast from one to the other keeps its
    ''' position.
    ''' </summary>
    Public Enum GRID_ALL_ENABLE_SELECT As Byte
        GRID_ALL_ENABLE_SELECT_TRUE = 0
        GRID_ALL_ENABLE_SELECT_FALSE = 1
        GRID_ALL_ENABLE_SELECT_NON = 2
        GRID_ALL_ENABLE_SELECT_ALL = 3
    End Enum

    Public Enum GRID_ALL_VISIBLE_SELECT As Byte
        GRID_ALL_VISIBLE_SELECT_TRUE = 0
        GRID_ALL_VISIBLE_SELECT_FALSE = 1
        GRID_ALL_VISIBLE_SELECT_NON = 2
        GRID_ALL_VISIBLE_SELECT_ALL = 3
    End Enum

End Class
