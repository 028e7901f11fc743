Imports EW2C_SupportSoftware.Hand_ActNo

Public Class SelectForm_SelectController

    Private Sub COM_SET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COM_SET.Click
        ' Any runtime error below, such as a non-numeric prefix or a non-hex address, jumps to the
        ' generic problem message.
        On Error GoTo COM_SET_Click_Error

        ' The first two characters of the selected text are read as a number, e.g. "12..." gives
        ' 12, which must lie in one of the listed ranges.
        Select Case Int(Microsoft.VisualBasic.Left(SelectForm.Text, 2))
            Case EW2G10S To EW2G10SNum, EW2G10H To EW2G10HNum, EW2G12S To EW2G12SNum, EW2G12SNum To EW2G12HNum, EW2G12HNum To EW2G16SNum, EW2G16SNum To EW2G16HNum, EW2H To EW2HNum, EW2HL To Num
                ' パラメータ設定で使用するためPRM0_Textに設定
                Main_Form.PRM0_Text.Text = SelectForm.Text
            Case Else
                MsgBox(SelectMessage.message_actuator_no_error, vbCritical, SelectMessage.title_actuator_no_error)
                Exit Sub
        End Select

        ' The address is parsed as hexadecimal, so "F" gives 15 and is accepted, while "10" gives
        ' 16 and is rejected.
        Select Case Convert.ToInt32(SelectController.Text, 16)
            Case 0 To 15
                Main_Form.Act_No.Items.Add(SelectController.Text)
            Case Else
                MsgBox(SelectMessage.message_rs485_address_no_error, vbCritical, SelectMessage.title_rs485_address_no_error)
                Exit Sub
        End Select

        ' Clearing right after the add leaves exactly one entry, the chosen address.
        Main_Form.Act_No.Items.Clear()
        Main_Form.Act_No.Items.Add(SelectController.Text)

        ' An address already shown in Act_No is kept and only a blank one is filled in.
        If Main_Form.Act_No.Text = "" Then
            Main_Form.Act_No.Text = SelectController.Text
        End If

        Me.Hide()
        Main_Form.Show()
        My.Application.DoEvents()
        Exit Sub

COM_SET_Click_Error:
        MsgBox(SelectMessage.message_problem_error, vbCritical, SelectMessage.title_problem_error)
    End Sub

    ''' <summary>
    ''' Closing this dialog ends the whole application with End.
    ''' </summary>
    Private Sub SelectForm_SelectController_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        My.Application.DoEvents()
        End
    End Sub
End Class
