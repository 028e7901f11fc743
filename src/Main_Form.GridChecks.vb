' Handles replies read into RendData and cell checks for two grids on the main form. The two
' receive routines send a command, read outou and RendData right after each call, and append each
' reply as one text line to 受信データ. PNT_Grid_hyouji splits one reply string into the shared
' Pnt_Mode, Pnt_iti, Pnt_sokudo and Pnt_tikara fields. The grid handlers read the edited cell and
' the mode letter in column 1 of its row, then pass them to GridPRM_Check or GridPNT_Check. A
' return of 1 from the check makes the handler blank the cell, and 0 keeps it.
Option Strict On

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the debug command up to kaisuu times and shows only the first reply received; if
    ''' kaisuu is zero or less, nothing is sent.
    ''' </summary>
    Private Sub jusin_kaisuu_hyouji_debug(kaisuu As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim k As Byte
        Dim Str_RendData As String

        For i = 1 To kaisuu
            Str_RendData = ""
            k = 0
            ' outou and RendData are read right after this call, so the call must leave them
            ' describing its reply.
            command_jusin_debug(10, False)
            If outou Then
                ' Scans at most 81 bytes, RendData(0) to RendData(80). Each byte is appended
                ' before it is tested, so the CR or zero byte that ends the scan also goes into
                ' the shown text.
                For j = 0 To 80
                    ' DoEvents runs once per byte to keep the form responsive, so other form
                    ' events can run in the middle of this loop.
                    My.Application.DoEvents()
                    Str_RendData = Str_RendData & Chr(RendData(j))
                    ' The whole string equals vbCr only when RendData(0) is 13, and then k stays 0
                    ' and the scan goes on. A CR found later at j = 5, for example, sets k to 5
                    ' and stops the scan.
                    If Str_RendData = vbCr Then
                        If k = 0 Then
                            k = CByte(j)
                        End If
                    ElseIf RendData(j) = 13 Then
                        If k = 0 Then
                            k = CByte(j)
                        End If
                        Exit For
                    ElseIf RendData(j) = 0 Then
                        If k = 0 Then
                            k = CByte(j)
                        End If
                        Exit For
                    End If
                Next 'For j
                受信データ.Text = 受信データ.Text & Str_RendData & vbNewLine
                My.Application.DoEvents()
                ' outou is cleared after the reply is shown, so a later reader of the flag does
                ' not take this reply as new.
                outou = False
                ' Only the first reply is shown, so polling ends here.
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs First_syori, then polls up to 8 times and stops at the first poll where outou is False.
    ''' Unlike the debug version, a CR or zero byte here only sets k and never stops the scan. Each
    ''' line therefore carries all 81 bytes, zero bytes included, and outou is left as it is.
    ''' </summary>
    Private Sub jusin_kaisuu_hyoujinashi_Saisyo()
        Dim i As Integer
        Dim j As Integer
        Dim k As Byte
        Dim Str_RendData As String

        First_syori()

        For i = 1 To 8
            My.Application.DoEvents()
            Str_RendData = ""
            k = 0
            command_jusin(1, False)
            ' Ends on the first missing reply, so replies after a gap are never read.
            If outou = False Then Exit For
            For j = 0 To 80
                My.Application.DoEvents()
                Str_RendData = Str_RendData & Chr(RendData(j))
                If Str_RendData = vbCr Then
                    If k = 0 Then
                        k = CByte(j)
                    End If
                ElseIf RendData(j) = 0 Then
                    If k = 0 Then
                        k = CByte(j)
                    End If
                End If
            Next 'For j
            受信データ.Text = 受信データ.Text & Str_RendData & vbNewLine
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Passes (0, 1) to GRID_ALL_VISIBLE, and PRM_hyouji_Click passes the reverse (1, 0).
    ''' </summary>
    Private Sub PNT_hyouji_Click(sender As System.Object, e As System.EventArgs)
        GRID_ALL_VISIBLE(0, 1)
    End Sub

    Private Sub PRM_hyouji_Click(sender As System.Object, e As System.EventArgs)
        GRID_ALL_VISIBLE(1, 0)
    End Sub

    ''' <summary>
    ''' Splits a reply such as "xxxA,123,45" plus one trailing character into the Pnt_ fields. The
    ''' fourth character is the mode, the last character is dropped, and the first five are skipped.
    ''' It always returns 1, and kaisuu and end_data are not read.
    ''' </summary>
    Private Function PNT_Grid_hyouji(kaisuu As Integer, end_data As Byte, RendData_chr As String) As Byte
        Dim Grid_Data As String
        Dim Grid_Data_i As Integer
        Dim ichi As Integer

        ' All four fields are cleared first. A mode other than A, I, O, C or U therefore leaves
        ' Pnt_iti, Pnt_sokudo and Pnt_tikara empty.
        Pnt_Mode = ""
        Pnt_iti = ""
        Pnt_sokudo = ""
        Pnt_tikara = ""

        Grid_Data = RendData_chr
        ichi = 4
        Pnt_Mode = Mid(Grid_Data, ichi, 1)
        ' For "xxxA,123,45" plus a terminator, 12 characters in all, this leaves 11 characters and
        ' the next line keeps the right 6, "123,45".
        Grid_Data = Mid(Grid_Data, 1, Len(Grid_Data) - 1)
        Grid_Data = Microsoft.VisualBasic.Right(Grid_Data, Len(Grid_Data) - (ichi + 1))

        Select Case Pnt_Mode
                Case "A", "I"
                    ' With "123,45", the comma is at 4, so Pnt_iti is "123" and Pnt_sokudo is
                    ' "45". If there is no comma, InStr returns 0 and Left(..., -1) throws.
                    ichi = InStr(Grid_Data, ",")
                    Pnt_iti = Microsoft.VisualBasic.Left(Grid_Data, ichi - 1)
                    Grid_Data = Microsoft.VisualBasic.Right(Grid_Data, Len(Grid_Data) - ichi)
                    ' Passing the value through CInt turns "007" into "7". Text that is not
                    ' numeric throws InvalidCastException, because this method has no error
                    ' handler.
                    Grid_Data_i = CInt(Grid_Data)
                    Pnt_sokudo = CStr(Grid_Data_i)
                    Pnt_tikara = ""
                Case "O", "C"
                    Pnt_iti = ""
                    ichi = InStr(Grid_Data, ",")
                    Pnt_sokudo = Microsoft.VisualBasic.Left(Grid_Data, ichi - 1)
                    Grid_Data = Microsoft.VisualBasic.Right(Grid_Data, Len(Grid_Data) - ichi)
                    Grid_Data_i = CInt(Grid_Data)
                    Pnt_tikara = CStr(Grid_Data_i)
                Case "U"
                    ' Mode U needs two commas. "123,45,6" gives Pnt_iti "123", Pnt_sokudo "45" and
                    ' Pnt_tikara "6".
                    ichi = InStr(Grid_Data, ",")
                    Pnt_iti = Microsoft.VisualBasic.Left(Grid_Data, ichi - 1)
                    Grid_Data = Microsoft.VisualBasic.Right(Grid_Data, Len(Grid_Data) - ichi)
                    ichi = InStr(Grid_Data, ",")
                    Pnt_sokudo = Microsoft.VisualBasic.Left(Grid_Data, ichi - 1)
                    Grid_Data = Microsoft.VisualBasic.Right(Grid_Data, Len(Grid_Data) - ichi)
                    Grid_Data_i = CInt(Grid_Data)
                    Pnt_tikara = CStr(Grid_Data_i)
        End Select

        Return 1

    End Function

    Private Sub DataGridViewPRM_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridViewPRM.KeyPress
        Dim Grid_Data_Str As String
        Dim Grow_Mode As String
        Dim X As Integer
        Dim Y As Integer
        Dim f As Integer
        X = DataGridViewPRM.CurrentCellAddress.X
        Y = DataGridViewPRM.CurrentCellAddress.Y
        ' The cell text and the row's column 1 mode are taken from CurrentCellAddress, so a key
        ' press acts on whichever cell is current.
        Grid_Data_Str = CStr(DataGridViewPRM.Item(X, Y).FormattedValue)
        Grow_Mode = CStr(DataGridViewPRM.Item(1, Y).FormattedValue)
        ' Stores the current row index as text in the shared Prm_Grid.
        Prm_Grid = CStr(DataGridViewPRM.CurrentCellAddress.Y)

        ' Only column 1 reacts to keys, and key presses in other columns change nothing here.
        Select Case X
            Case 1
                Select Case e.KeyChar
                    ' Backspace blanks column 1 outright, with no check.
                    Case Chr(Keys.Back)
                        DataGridViewPRM.Item(1, Y).Value = ""
                    Case Chr(Keys.Enter)
                        ' Enter runs the check only when both the mode and the cell text are
                        ' non-empty. The check receives X, which is 1 on this path.
                        If Grow_Mode <> "" And Grid_Data_Str <> "" Then

                            f = GridPRM_Check(Grow_Mode, X, Grid_Data_Str)
                            If f = 1 Then
                                DataGridViewPRM.Item(X, Y).Value = ""
                            End If
                        End If
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Returns 0 to accept the text for column iti of a row with this mode and 1 to reject it. The
    ''' caller blanks the cell on 1.
    ''' </summary>
    Private Function GridPRM_Check(mode As String, iti As Integer, Grid_Data As String) As Integer
        Dim hani As Single
        Dim hani_BTE As Single
        Dim hani_MCMD As Single
        Dim hani_BTE_rev As Single
        Dim hani_MCMD_rev As Single
        Dim RoboNo As Single
        Dim Grid_Data_d As Single

        ' Any conversion error below, such as text that is not numeric or a PRM0_Text that does
        ' not start with a number, jumps to Err_handle. The result is then 1.
        On Error GoTo Err_handle

        hani = 10.0
        ' The limits depend on the number formed by the first two characters of PRM0_Text.
        RoboNo = CSng(Microsoft.VisualBasic.Left(PRM0_Text.Text, 2))

        ' This Select has no Case Else. For values outside the listed ranges, hani_BTE_rev stays
        ' at the Single default of 0, and then only 0 passes the column 3 range test.
        Select Case RoboNo
            Case 10 To 12
                hani_BTE_rev = 1000.0
            Case 15 To 17
                hani_BTE_rev = 1000.0
            Case 20 To 23
                hani_BTE_rev = 1000.0
            Case 25 To 28
                hani_BTE_rev = 1000.0
            Case 30 To 33
                hani_BTE_rev = 1000.0
            Case 35 To 38
                hani_BTE_rev = 1000.0
            Case 72
                hani_BTE_rev = 1000.0
            Case 73
                hani_BTE_rev = 1000.0
            Case 74
                hani_BTE_rev = 1000.0
            Case 82
                hani_BTE_rev = 1000.0
            Case 83
                hani_BTE_rev = 1000.0
            Case 84
                hani_BTE_rev = 1000.0
        End Select

        ' hani_MCMD_rev follows the same rule, with 1000 for the listed numbers and 0 otherwise.
        Select Case RoboNo
            Case 10 To 12
                hani_MCMD_rev = 1000.0
            Case 15 To 17
                hani_MCMD_rev = 1000.0
            Case 20 To 23
                hani_MCMD_rev = 1000.0
            Case 25 To 28
                hani_MCMD_rev = 1000.0
            Case 30 To 33
                hani_MCMD_rev = 1000.0
            Case 35 To 38
                hani_MCMD_rev = 1000.0
            Case 72
                hani_MCMD_rev = 1000.0
            Case 73
                hani_MCMD_rev = 1000.0
            Case 74
                hani_MCMD_rev = 1000.0
            Case 82
                hani_MCMD_rev = 1000.0
            Case 83
                hani_MCMD_rev = 1000.0
            Case 84
                hani_MCMD_rev = 1000.0
        End Select

        ' A mode outside A, I, O, C and U skips every test and returns 0.
        Select Case mode
            Case "A", "I"
                Select Case iti
                    Case 2
                        ' The value is not used later. Converting it makes text that is not
                        ' numeric, such as "abc", jump to Err_handle.
                        Grid_Data_d = CSng(Int(Grid_Data))
                    Case 3
                        Grid_Data_d = CSng(Int(Grid_Data))
                        ' The test uses CDbl on the raw text and includes both ends. "1000"
                        ' passes, while "1000.5" fails even though Int gives 1000.
                        If CDbl(Grid_Data) < 0 Or CDbl(Grid_Data) > hani_BTE_rev Then
                            MsgBox(SelectMessage.message_data_over_error, MsgBoxStyle.Critical, SelectMessage.title_data)
                            Return 1
                        End If
                    Case 4
                        ' For modes A and I, column 4 is always rejected without a message.
                        Return 1
                End Select
            Case "O", "C"
                Select Case iti
                    Case 2
                        ' For modes O and C, column 2 is always rejected without a message.
                        Return 1
                    Case 3
                        Grid_Data_d = CSng(Int(Grid_Data))
                        If CDbl(Grid_Data) < 0 Or CDbl(Grid_Data) > hani_MCMD_rev Then
                            MsgBox(SelectMessage.message_data_over_error, MsgBoxStyle.Critical, SelectMessage.title_data)
                            Return 1
                        End If
                    Case 4
                        Grid_Data_d = CSng(Int(Grid_Data))
                        ' hani is 10. For example, "12" is shown the data-over message and
                        ' rejected.
                        If CDbl(Grid_Data) < 0 Or CDbl(Grid_Data) > hani Then
                            MsgBox(SelectMessage.message_data_over_error, MsgBoxStyle.Critical, SelectMessage.title_data)
                            Return 1
                        Else
                            Return 1
                        End If
                End Select
            Case "U"

                ' Mode U checks three columns: column 2 only has to be numeric, column 3 uses
                ' hani_BTE_rev and column 4 uses the 0 to 10 range.
                Select Case iti
                    Case 2
                        Grid_Data_d = CSng(Int(Grid_Data))
                    Case 3
                        Grid_Data_d = CSng(Int(Grid_Data))
                        If CDbl(Grid_Data) < 0 Or CDbl(Grid_Data) > hani_BTE_rev Then
                            MsgBox(SelectMessage.message_data_over_error, MsgBoxStyle.Critical, SelectMessage.title_data)
                            Return 1
                        End If
                    Case 4
                        Grid_Data_d = CSng(Int(Grid_Data))
                        If CDbl(Grid_Data) < 0 Or CDbl(Grid_Data) > hani Then
                            MsgBox(SelectMessage.message_data_over_error, MsgBoxStyle.Critical, SelectMessage.title_data)
                            Return 1
                        End If
                End Select
        End Select

        ' Reached when no test rejects the text, which includes any column other than 2 to 4.
        Return 0

' Err_handle shows the general problem message instead of the range message and reports a reject.
Err_handle:
        Call MsgBox(SelectMessage.message_problem_error, MsgBoxStyle.Critical, SelectMessage.title_problem_error)
        Return 1

    End Function

    ''' <summary>
    ''' Checks the current cell on every mouse-up, in any column, once the row has a mode in column
    ''' 1 and the cell is not empty.
    ''' </summary>
    Private Sub DataGridViewPNT_CellMouseUp(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewPNT.CellMouseUp
        Dim Grid_Data_Str As String
        Dim Grow_Mode As String
        Dim X As Integer
        Dim Y As Integer
        Dim f As Integer

        ' The cell comes from CurrentCellAddress, not from e, so the check runs on the cell that
        ' is current after the click.
        X = DataGridViewPNT.CurrentCellAddress.X
        Y = DataGridViewPNT.CurrentCellAddress.Y
        Grid_Data_Str = CStr(DataGridViewPNT.Item(X, Y).FormattedValue)
        Grow_Mode = CStr(DataGridViewPNT.Item(1, Y).FormattedValue)
        Pnt_Grid = CStr(DataGridViewPNT.CurrentCellAddress.Y)
        ' Shows the row index padded to two digits; row 3 appears as "03".
        SelectNoLabel.Text = String.Format("{0:D2}", CInt(Pnt_Grid))

        If Grow_Mode <> "" And Grid_Data_Str <> "" Then

            f = GridPNT_Check(Grow_Mode, X, Grid_Data_Str)
            If f = 1 Then
                DataGridViewPNT.Item(X, Y).Value = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' Applies the same rules and return codes as GridPRM_Check, with two differences. Case Else
    ''' here sets both limits to 1000 for any RoboNo. For modes O and C, column 4 accepts text from
    ''' 0 to 10 inclusive.
    ''' </summary>
    Private Function GridPNT_Check(mode As String, iti As Integer, Grid_Data As String) As Integer
        Dim hani As Single
        Dim hani_BTE As Single
        Dim hani_BTE_rev As Single
        Dim hani_MCMD As Single
        Dim hani_MCMD_rev As Single
        Dim Grid_Data_d As Single
        Dim RoboNo As Single

        On Error GoTo Err_handle

        hani = 10.0
        RoboNo = CSng(Microsoft.VisualBasic.Left(PRM0_Text.Text, 2))

        Select Case RoboNo
            Case 10 To 12
                hani_BTE_rev = 1000.0
            Case 15 To 17
                hani_BTE_rev = 1000.0
            Case 20 To 23
                hani_BTE_rev = 1000.0
            Case 25 To 28
                hani_BTE_rev = 1000.0
            Case 30 To 33
                hani_BTE_rev = 1000.0
            Case 35 To 38
                hani_BTE_rev = 1000.0
            Case 72
                hani_BTE_rev = 1000.0
            Case 73
                hani_BTE_rev = 1000.0
            Case 74
                hani_BTE_rev = 1000.0
            Case 82
                hani_BTE_rev = 1000.0
            Case 83
                hani_BTE_rev = 1000.0
            Case 84
                hani_BTE_rev = 1000.0
            ' With this Case Else, hani_BTE_rev is 1000 whatever number PRM0_Text starts with.
            Case Else
                hani_BTE_rev = 1000.0
        End Select

        Select Case RoboNo
            Case 10 To 12
                hani_MCMD_rev = 1000.0
            Case 15 To 17
                hani_MCMD_rev = 1000.0
            Case 20 To 23
                hani_MCMD_rev = 1000.0
            Case 25 To 28
                hani_MCMD_rev = 1000.0
            Case 30 To 33
                hani_MCMD_rev = 1000.0
            Case 35 To 38
                hani_MCMD_rev = 1000.0
            Case 72
                hani_MCMD_rev = 1000.0
            Case 73
                hani_MCMD_rev = 1000.0
            Case 74
                hani_MCMD_rev = 1000.0
            Case 82
                hani_MCMD_rev = 1000.0
            Case 83
                hani_MCMD_rev = 1000.0
            Case 84
                hani_MCMD_rev = 1000.0
            Case Else
                hani_MCMD_rev = 1000.0
        End Select

        Select Case mode
            Case "A", "I"
                Select Case iti
                    Case 2
                        Grid_Data_d = CSng(Int(Grid_Data))
                    Case 3
                        Grid_Data_d = CSng(Int(Grid_Data))
                        If CDbl(Grid_Data) < 0 Or CDbl(Grid_Data) > hani_BTE_rev Then
                            MsgBox(SelectMessage.message_data_over_error, MsgBoxStyle.Critical, SelectMessage.title_data)
                            Return 1
                        End If
                    Case 4
                        Return 1
                End Select
            Case "O", "C"
                Select Case iti
                    Case 2
                        Return 1
                    Case 3
                        Grid_Data_d = CSng(Int(Grid_Data))
                        If CDbl(Grid_Data) < 0 Or CDbl(Grid_Data) > hani_MCMD_rev Then
                            MsgBox(SelectMessage.message_data_over_error, MsgBoxStyle.Critical, SelectMessage.title_data)
                            Return 1
                        End If
                    Case 4
                        ' Here, in-range text falls through to Return 0, so "7" is kept and "11"
                        ' is blanked by the caller.
                        Grid_Data_d = CSng(Int(Grid_Data))
                        If CDbl(Grid_Data) < 0 Or CDbl(Grid_Data) > hani Then
                            MsgBox(SelectMessage.message_data_over_error, MsgBoxStyle.Critical, SelectMessage.title_data)
                            Return 1
                        End If
                End Select
            Case "U"

                Select Case iti
                    Case 2
                        Grid_Data_d = CSng(Int(Grid_Data))
                    Case 3
                        Grid_Data_d = CSng(Int(Grid_Data))
                        If CDbl(Grid_Data) < 0 Or CDbl(Grid_Data) > hani_BTE_rev Then
                            MsgBox(SelectMessage.message_data_over_error, MsgBoxStyle.Critical, SelectMessage.title_data)
                            Return 1
                        End If
                    Case 4
                        Grid_Data_d = CSng(Int(Grid_Data))
                        If CDbl(Grid_Data) < 0 Or CDbl(Grid_Data) > hani Then
                            MsgBox(SelectMessage.message_data_over_error, MsgBoxStyle.Critical, SelectMessage.title_data)
                            Return 1
                        End If
                End Select
        End Select

        Return 0

' Reports any conversion failure as a reject, so the caller blanks the cell.
Err_handle:
        Call MsgBox(SelectMessage.message_problem_error, MsgBoxStyle.Critical, SelectMessage.title_problem_error)
        Return 1

    End Function

    ''' <summary>
    ''' On each tick, a Button_Command of 56 becomes 49, and any other value is left unchanged.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick

        If Button_Command = 56 Then
            Button_Command = 49
        End If

    End Sub

End Class
