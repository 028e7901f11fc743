' Turns text records in the array AllMonitorData into a position readout and twelve coloured lamps
' on each of sixteen controller panels, gated per slot by IsController. Each entry is split at its
' first comma. The front fills a text box, and the back replaces the entry and is walked character
' by character into BackColor assignments. Every entry is blanked at the end, so each call uses up
' what was stored since the previous one. DoEvents runs inside the character loops, so other form
' handlers can run mid-update and see an entry already cut down to its status part.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the latest buffered monitor record of each of the sixteen controllers (indexes 0 to
    ''' 15), then empties every buffered record. Each record is read as the position text, a comma,
    ''' then status characters. Controller n feeds PosTextBoxn and the signal labels whose names end
    ''' in n. The method sets control properties directly, so it has to run on the thread that
    ''' created the form.
    ''' </summary>
    Private Sub AllMonitorSetting()
        ' Serves as the slot index for all sixteen blocks, where the increments between blocks
        ' carry it from 0 to 15. It then counts the clearing loop, which leaves it at 16. Every
        ' array read and every IsController call goes through this variable, so the control names
        ' are the only place a block spells out its own slot number.
        Dim ControllerNum As Integer
        ' Holds the 1-based position of the first comma returned by InStr and is reused by every
        ' block. For a record of length L with its comma at p, the position text has p - 1
        ' characters and the status part has L - p. InStr returns 0 when no comma is present, so
        ' each non-empty record needs a comma for those two lengths to be valid.
        Dim CommaLocation As Integer
        ' Set once per block, before its loop starts. A VB For statement evaluates its end value
        ' only once, so if the entry changes while DoEvents runs, the number of passes stays what
        ' it was when the loop began.
        Dim BitLength As Integer
        ' Declared as String, not Char, so each test below is a string comparison against CStr(0),
        ' which is "0", or CStr(1), which is "1". For a single digit, Binary and Text comparison
        ' give the same answer.
        Dim BitValue As String
        ' Loop counter for all sixteen character loops. Each For statement restarts it at 1, so
        ' nothing carries from one block into the next. After a loop ends it holds BitLength + 1,
        ' a value no later statement reads before the next For resets it.
        Dim i As Integer

        ' The sixteen blocks below differ only in the array index and the control suffix. A change
        ' to the parsing or colour rules has to be made in every block, or the panels will read
        ' the same record differently.
        ControllerNum = 0
        ' A slot that IsController rejects is skipped entirely. Its text box and labels keep
        ' whatever they last showed rather than being reset.
        If IsController(ControllerNum) Then
            ' An empty record means nothing was buffered since the last call, and the Else branch
            ' below resets the panel.
            If AllMonitorData(ControllerNum) <> "" Then
                ' InStr is 1-based and finds the first comma only. The position text therefore
                ' cannot contain a comma, and everything after the first comma is treated as
                ' status characters.
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                ' Everything before the first comma is shown as the position, untrimmed and
                ' unconverted. For "1500,1010", CommaLocation is 5 and the text box gets "1500".
                PosTextBox0.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                ' The buffered entry is overwritten with only its status part. For "1500,1010"
                ' (length 9) with CommaLocation 5, Mid from 6 for 9 - 5 = 4 characters yields
                ' "1010". From here on the array entry no longer holds the position.
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                ' BitLength counts only the status characters, because the entry was just
                ' shortened.
                BitLength = Len(AllMonitorData(ControllerNum))
                ' i is the 1-based character position. The Select blocks use i - 1, so their cases
                ' are 0-based offsets into the status part.
                For i = 1 To BitLength
                    ' DoEvents lets the form repaint and take input while the loop runs. Other
                    ' event handlers, including any that write AllMonitorData, can also run
                    ' between characters.
                    Application.DoEvents()
                    ' One character per pass. i never exceeds BitLength, so Mid always returns
                    ' exactly one character here.
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    ' "0" paints the matching label WhiteSmoke, the same colour the panel gets
                    ' when no data is buffered.
                    If BitValue = CStr(0) Then
                        ' Only even offsets 0 to 22 have a label, so the status part carries one
                        ' signal every two characters, and odd offsets change nothing. All twelve
                        ' labels are set only when the status part is at least 23 characters long.
                        ' Labels whose offset lies past the end keep their previous colour, and
                        ' characters past offset 22 are ignored.
                        Select Case i - 1
                            ' "Case Is = 0" is the relational form of "Case 0" and matches the
                            ' first status character, reached when i is 1. In the "1500,1010"
                            ' trace this arm is skipped because that character is "1", and the Red
                            ' block sets HoldLabel0 instead.
                            Case Is = 0
                                HoldLabel0.BackColor = Color.WhiteSmoke
                            ' Reached on i = 3. The twelve mapped offsets correspond to i = 1, 3,
                            ' 5 and so on up to 23. The k-th case therefore needs a status part of
                            ' at least 2k - 1 characters before its label can change. For
                            ' InposLabel0, the second case, that is 3 characters.
                            Case Is = 2
                                InposLabel0.BackColor = Color.WhiteSmoke
                            ' Offset 4 is the fifth status character. A status part of 4
                            ' characters, such as "1010", ends before it, so BusyLabel0 keeps
                            ' whatever colour it had from an earlier call.
                            Case Is = 4
                                BusyLabel0.BackColor = Color.WhiteSmoke
                            ' ReadyLabel0 reads i = 7. Each Select stops at its first matching
                            ' arm, and the case values are all different, so one character changes
                            ' at most one label.
                            Case Is = 6
                                ReadyLabel0.BackColor = Color.WhiteSmoke
                            ' OrgLabel0 reads the ninth status character. For a status part of
                            ' "000000001", the ninth character is "1", so that pass takes the Red
                            ' block and this arm is not used. The four labels before it, at
                            ' offsets 0 to 6, are set WhiteSmoke by the zeros.
                            Case Is = 8
                                OrgLabel0.BackColor = Color.WhiteSmoke
                            ' StopLabel0 reads i = 11. By that pass, the characters at offsets 1,
                            ' 3, 5, 7 and 9 have been read and passed over without any label
                            ' change.
                            Case Is = 10
                                StopLabel0.BackColor = Color.WhiteSmoke
                            ' StartLabel0 is the seventh and last of the named labels. Offsets 0
                            ' to 12 hold those seven signals, and offsets 14 to 22 hold the five
                            ' numbered Pos labels. A status part of exactly 13 characters
                            ' therefore updates all the named labels and none of the Pos labels.
                            Case Is = 12
                                StartLabel0.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                ' The position-bit labels run from Pos4 at offset 14 down to Pos0
                                ' at offset 22, so the highest-numbered bit comes first in the
                                ' record.
                                Pos4Label0.BackColor = Color.WhiteSmoke
                            ' Pos3Label0 reads i = 17, so a status part needs at least 17
                            ' characters to reach it.
                            Case Is = 16
                                Pos3Label0.BackColor = Color.WhiteSmoke
                            ' Pos2Label0 reads i = 19. With a 19-character status part, Pos1Label0
                            ' and Pos0Label0 after it keep the colours they had before the call.
                            Case Is = 18
                                Pos2Label0.BackColor = Color.WhiteSmoke
                            ' Pos1Label0 reads i = 21, the second-highest mapped offset.
                            Case Is = 20
                                Pos1Label0.BackColor = Color.WhiteSmoke
                            ' This is the highest mapped offset. Passes with i above 23 still run,
                            ' including their DoEvents calls, but reach no arm in any of the three
                            ' Select blocks.
                            Case Is = 22
                                Pos0Label0.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        ' "1" paints Red using the same offset map. The offset-to-label mapping
                        ' must stay identical in all three Select blocks, or one signal would be
                        ' painted on another's label.
                        Select Case i - 1
                            ' In the "1500,1010" trace, i = 1 reads "1" and lands here, so
                            ' HoldLabel0 turns Red.
                            Case Is = 0
                                HoldLabel0.BackColor = Color.Red
                            ' The same trace reaches this arm with i = 3, which reads the second
                            ' "1" and turns InposLabel0 Red. The "0" characters at i = 2 and i = 4
                            ' sit at odd offsets and change nothing, so the trace ends with two
                            ' Red labels and ten unchanged ones.
                            Case Is = 2
                                InposLabel0.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel0.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel0.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel0.BackColor = Color.Red
                            Case Is = 10
                                StopLabel0.BackColor = Color.Red
                            Case Is = 12
                                StartLabel0.BackColor = Color.Red
                            ' Take a status part of fourteen "0" characters followed by one "1",
                            ' fifteen characters in all. This arm sets Pos4Label0 Red, and the
                            ' seven named labels go WhiteSmoke. Pos3Label0 to Pos0Label0 keep
                            ' their colours, because offsets 16 to 22 are absent.
                            Case Is = 14
                                Pos4Label0.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label0.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label0.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label0.BackColor = Color.Red
                            ' Reached only by a status part of 23 or more characters whose
                            ' twenty-third character is "1".
                            Case Is = 22
                                Pos0Label0.BackColor = Color.Red
                        End Select
                    Else
                        ' Any character other than "0" or "1" paints Orange, so an unexpected
                        ' value still changes the label instead of leaving the old colour.
                        Select Case i - 1
                            ' Characters such as "2", "X" or a space land here. An empty BitValue
                            ' lands here too. If the entry is shortened while DoEvents runs, Mid
                            ' returns an empty string for positions past its new end, and that
                            ' matches neither "0" nor "1".
                            Case Is = 0
                                HoldLabel0.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel0.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel0.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel0.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel0.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel0.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel0.BackColor = Color.Orange
                            ' An Orange Pos label shows only that the character at its offset was
                            ' neither "0" nor "1". The panel keeps no record of which character it
                            ' was.
                            Case Is = 14
                                Pos4Label0.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label0.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label0.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label0.BackColor = Color.Orange
                            ' Offset 22 is the last arm in this block too, so the three Select
                            ' blocks share the same twelve case values and differ only in the
                            ' colour they assign.
                            Case Is = 22
                                Pos0Label0.BackColor = Color.Orange
                        End Select
                        ' This second DoEvents runs only on the Orange branch. Odd-offset
                        ' characters that are not "0" or "1" also land here and pump messages
                        ' again without changing any label.
                        Application.DoEvents()
                    End If
                Next
            Else
                ' With nothing buffered, the position is blanked and all twelve labels go back to
                ' WhiteSmoke, so a slot that received nothing since the last call shows no old
                ' signals.
                PosTextBox0.Text = ""
                ' The thirteen reset assignments run with no DoEvents between them, so no queued
                ' message is processed while this panel is partly reset.
                HoldLabel0.BackColor = Color.WhiteSmoke
                InposLabel0.BackColor = Color.WhiteSmoke
                BusyLabel0.BackColor = Color.WhiteSmoke
                ReadyLabel0.BackColor = Color.WhiteSmoke
                OrgLabel0.BackColor = Color.WhiteSmoke
                StopLabel0.BackColor = Color.WhiteSmoke
                StartLabel0.BackColor = Color.WhiteSmoke
                ' Pos4 to Pos0 are reset in the same descending order they have in the record. The
                ' order is not significant, because none of these assignments reads another
                ' control.
                Pos4Label0.BackColor = Color.WhiteSmoke
                Pos3Label0.BackColor = Color.WhiteSmoke
                Pos2Label0.BackColor = Color.WhiteSmoke
                Pos1Label0.BackColor = Color.WhiteSmoke
                ' Pos0Label0 is reset last. After this line, panel 0 holds no trace of any earlier
                ' record, unlike the parse branch, which can leave labels from older records in
                ' place.
                Pos0Label0.BackColor = Color.WhiteSmoke
            End If
        End If
        ' ControllerNum steps by one per block, and block n must use index n and the controls
        ' ending in n. Reordering or dropping a block would show one controller's data on another
        ' panel.
        ControllerNum = ControllerNum + 1

        ' Controller 1 goes to PosTextBox1 and the labels ending in 1; the steps are those of
        ' controller 0.
        If IsController(ControllerNum) Then
            ' Each block tests only its own entry. One slot that received nothing resets only its
            ' own panel, while the other panels are still drawn from their records in the same
            ' call.
            If AllMonitorData(ControllerNum) <> "" Then
                ' For "-250,01", the minus sign stays on the position side, because the split
                ' happens only at the comma and no character before it is inspected.
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                ' No numeric parsing happens here. Whatever precedes the comma, digits or not,
                ' becomes the Text of PosTextBox1 unchanged.
                PosTextBox1.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                ' For "-250,01" (length 7), CommaLocation is 5, the position shown is "-250", and
                ' Mid from 6 for 2 characters leaves "01". That sets HoldLabel1 from "0" at offset
                ' 0, while offset 1 is ignored.
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                ' For "-250,01", this is 2, so the loop below makes two passes and only the first
                ' can change a label.
                BitLength = Len(AllMonitorData(ControllerNum))
                For i = 1 To BitLength
                    ' This DoEvents comes after the previous pass set a BackColor, so the repaint
                    ' queued for that label can be processed before the next character is read.
                    Application.DoEvents()
                    ' The character is read from the array on each pass rather than from a local
                    ' copy. A change made to this entry by a handler run during DoEvents is
                    ' therefore seen from the next pass on.
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                ' For "-250,01", i = 1 reads "0" and sets HoldLabel1 WhiteSmoke
                                ' here. i = 2 then reads "1" at offset 1, which no case in the Red
                                ' block matches.
                                HoldLabel1.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel1.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel1.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel1.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel1.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel1.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel1.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label1.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label1.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label1.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label1.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label1.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        ' Select Case evaluates i - 1 once and compares it with each case in turn.
                        ' The values are distinct, so rearranging the arms would not change which
                        ' label is set.
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel1.BackColor = Color.Red
                            Case Is = 2
                                InposLabel1.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel1.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel1.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel1.BackColor = Color.Red
                            Case Is = 10
                                StopLabel1.BackColor = Color.Red
                            Case Is = 12
                                StartLabel1.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label1.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label1.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label1.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label1.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label1.BackColor = Color.Red
                        End Select
                    Else
                        ' For panel 1, a status part of "?1" sets HoldLabel1 Orange on i = 1. The
                        ' "1" at offset 1 changes nothing, so the other eleven labels keep their
                        ' colours.
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel1.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel1.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel1.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel1.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel1.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel1.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel1.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label1.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label1.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label1.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label1.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label1.BackColor = Color.Orange
                        End Select
                        ' For a one-character status part of "2", this pass pumps messages twice:
                        ' once at the loop head and once here, after HoldLabel1 turns Orange.
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Also reached when the entry holds Nothing, because VB's string comparison treats
                ' Nothing as equal to "".
                PosTextBox1.Text = ""
                ' Apart from this branch, all twelve labels turn WhiteSmoke only when a record
                ' carries "0" at all twelve even offsets. That needs at least 23 status
                ' characters.
                HoldLabel1.BackColor = Color.WhiteSmoke
                InposLabel1.BackColor = Color.WhiteSmoke
                BusyLabel1.BackColor = Color.WhiteSmoke
                ReadyLabel1.BackColor = Color.WhiteSmoke
                OrgLabel1.BackColor = Color.WhiteSmoke
                StopLabel1.BackColor = Color.WhiteSmoke
                StartLabel1.BackColor = Color.WhiteSmoke
                Pos4Label1.BackColor = Color.WhiteSmoke
                Pos3Label1.BackColor = Color.WhiteSmoke
                Pos2Label1.BackColor = Color.WhiteSmoke
                Pos1Label1.BackColor = Color.WhiteSmoke
                Pos0Label1.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Next index must be 2 to match the controls of the following block.
        ControllerNum = ControllerNum + 1

        ' Controller 2 goes to PosTextBox2 and the labels ending in 2.
        If IsController(ControllerNum) Then
            ' A record of just "," also passes this test. Its position text and its status part
            ' are both empty, so PosTextBox2 is blanked while every label keeps its colour.
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                ' The position is written before any label, so during the first DoEvents of the
                ' loop the text box already shows the new value while the labels still show the
                ' old colours.
                PosTextBox2.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                ' For "0,1" (length 3), CommaLocation is 2, the position is "0", and Mid from 3
                ' for 1 character leaves "1". Only HoldLabel2 turns Red; the other eleven labels
                ' keep their colours.
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                ' After "0,1", the entry holds "1" and BitLength is 1, so the loop body runs once.
                BitLength = Len(AllMonitorData(ControllerNum))
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel2.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel2.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel2.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel2.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel2.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel2.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel2.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label2.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label2.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label2.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label2.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label2.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                ' The single "1" of the "0,1" example reaches this arm with i = 1.
                                HoldLabel2.BackColor = Color.Red
                            Case Is = 2
                                InposLabel2.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel2.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel2.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel2.BackColor = Color.Red
                            Case Is = 10
                                StopLabel2.BackColor = Color.Red
                            Case Is = 12
                                StartLabel2.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label2.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label2.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label2.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label2.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label2.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel2.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel2.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel2.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel2.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel2.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel2.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel2.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label2.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label2.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label2.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label2.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label2.BackColor = Color.Orange
                        End Select
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Blank position and all-WhiteSmoke labels mark controller 2 as having no buffered
                ' data.
                PosTextBox2.Text = ""
                ' This branch also clears any Orange left by an earlier malformed record. Orange
                ' is replaced only by a later character at the same offset or by a reset like this
                ' one.
                HoldLabel2.BackColor = Color.WhiteSmoke
                InposLabel2.BackColor = Color.WhiteSmoke
                BusyLabel2.BackColor = Color.WhiteSmoke
                ReadyLabel2.BackColor = Color.WhiteSmoke
                OrgLabel2.BackColor = Color.WhiteSmoke
                StopLabel2.BackColor = Color.WhiteSmoke
                StartLabel2.BackColor = Color.WhiteSmoke
                Pos4Label2.BackColor = Color.WhiteSmoke
                Pos3Label2.BackColor = Color.WhiteSmoke
                Pos2Label2.BackColor = Color.WhiteSmoke
                Pos1Label2.BackColor = Color.WhiteSmoke
                Pos0Label2.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 3 next.
        ControllerNum = ControllerNum + 1

        ' Controller 3 goes to PosTextBox3 and the labels ending in 3.
        If IsController(ControllerNum) Then
            ' The test checks only for a non-empty string. Length, digits and the number of commas
            ' are not checked before parsing starts.
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                ' For "32000,0", the five characters "32000" are shown as text. No number
                ' formatting or range check is applied.
                PosTextBox3.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                ' For "32000,0" (length 7), CommaLocation is 6, and Mid from 7 for 1 character
                ' leaves "0". A one-character status part touches only offset 0.
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                ' BitLength is 1 for "32000,0", so the loop makes one pass.
                BitLength = Len(AllMonitorData(ControllerNum))
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                ' The "32000,0" example ends here. i = 1 reads "0" and HoldLabel3
                                ' becomes WhiteSmoke, while the other eleven labels are left
                                ' unchanged.
                                HoldLabel3.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel3.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel3.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel3.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel3.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel3.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel3.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label3.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label3.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label3.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label3.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label3.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel3.BackColor = Color.Red
                            Case Is = 2
                                InposLabel3.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel3.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel3.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel3.BackColor = Color.Red
                            Case Is = 10
                                StopLabel3.BackColor = Color.Red
                            Case Is = 12
                                StartLabel3.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label3.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label3.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label3.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label3.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label3.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel3.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel3.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel3.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel3.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel3.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel3.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel3.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label3.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label3.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label3.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label3.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label3.BackColor = Color.Orange
                        End Select
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 3 when its record is empty.
                PosTextBox3.Text = ""
                ' PosTextBox3 is blanked rather than left at its last value. Together with twelve
                ' WhiteSmoke labels, an empty text box is how panel 3 shows that nothing arrived.
                HoldLabel3.BackColor = Color.WhiteSmoke
                InposLabel3.BackColor = Color.WhiteSmoke
                BusyLabel3.BackColor = Color.WhiteSmoke
                ReadyLabel3.BackColor = Color.WhiteSmoke
                OrgLabel3.BackColor = Color.WhiteSmoke
                StopLabel3.BackColor = Color.WhiteSmoke
                StartLabel3.BackColor = Color.WhiteSmoke
                Pos4Label3.BackColor = Color.WhiteSmoke
                Pos3Label3.BackColor = Color.WhiteSmoke
                Pos2Label3.BackColor = Color.WhiteSmoke
                Pos1Label3.BackColor = Color.WhiteSmoke
                Pos0Label3.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 4 next.
        ControllerNum = ControllerNum + 1

        ' Controller 4 goes to PosTextBox4 and the labels ending in 4.
        If IsController(ControllerNum) Then
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                ' A record starting with a comma, such as ",1010", gives CommaLocation 1 and an
                ' empty position text. The status characters are still applied.
                PosTextBox4.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                ' For ",1010" (length 5), Mid from 2 for 4 characters leaves "1010". Offsets 0 and
                ' 2 set HoldLabel4 Red and InposLabel4 WhiteSmoke.
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                ' For ",1010", BitLength is 4, so offsets 0 to 3 are visited and only offsets 0
                ' and 2 map to labels.
                BitLength = Len(AllMonitorData(ControllerNum))
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel4.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel4.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel4.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel4.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel4.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel4.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel4.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label4.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label4.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label4.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label4.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label4.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                ' With status "1010", i = 1 reads "1", so HoldLabel4 turns Red
                                ' here.
                                HoldLabel4.BackColor = Color.Red
                            Case Is = 2
                                ' With status "1010", offset 2 also holds "1", so this arm runs on
                                ' i = 3 and InposLabel4 turns Red as well. The "0" characters at
                                ' offsets 1 and 3 match no case and leave every label as it is.
                                InposLabel4.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel4.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel4.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel4.BackColor = Color.Red
                            Case Is = 10
                                StopLabel4.BackColor = Color.Red
                            Case Is = 12
                                StartLabel4.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label4.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label4.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label4.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label4.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label4.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel4.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel4.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel4.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel4.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel4.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel4.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel4.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label4.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label4.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label4.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label4.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label4.BackColor = Color.Orange
                        End Select
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 4 when its record is empty.
                PosTextBox4.Text = ""
                ' An all-WhiteSmoke panel 4 can come from this reset or from a record whose twelve
                ' mapped offsets all hold "0". Only the text box tells the two apart: the reset
                ' blanks it, while a record fills it.
                HoldLabel4.BackColor = Color.WhiteSmoke
                InposLabel4.BackColor = Color.WhiteSmoke
                BusyLabel4.BackColor = Color.WhiteSmoke
                ReadyLabel4.BackColor = Color.WhiteSmoke
                OrgLabel4.BackColor = Color.WhiteSmoke
                StopLabel4.BackColor = Color.WhiteSmoke
                StartLabel4.BackColor = Color.WhiteSmoke
                Pos4Label4.BackColor = Color.WhiteSmoke
                Pos3Label4.BackColor = Color.WhiteSmoke
                Pos2Label4.BackColor = Color.WhiteSmoke
                Pos1Label4.BackColor = Color.WhiteSmoke
                Pos0Label4.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 5 next.
        ControllerNum = ControllerNum + 1

        ' Controller 5 goes to PosTextBox5 and the labels ending in 5.
        If IsController(ControllerNum) Then
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                ' For "7,", Mid from 1 for CommaLocation - 1 = 1 character gives "7".
                PosTextBox5.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                ' For "7," (length 2), CommaLocation is 2, and Mid from 3 for 0 characters leaves
                ' "". BitLength is then 0, the loop body never runs, and every label keeps its
                ' previous colour even though the position text changed.
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                ' For "7,", this is 0.
                BitLength = Len(AllMonitorData(ControllerNum))
                ' With BitLength 0, For i = 1 To 0 makes no passes, so neither DoEvents call
                ' inside the loop runs for this controller.
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel5.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel5.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel5.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel5.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel5.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel5.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel5.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label5.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label5.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label5.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label5.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label5.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel5.BackColor = Color.Red
                            Case Is = 2
                                InposLabel5.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel5.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel5.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel5.BackColor = Color.Red
                            Case Is = 10
                                StopLabel5.BackColor = Color.Red
                            Case Is = 12
                                StartLabel5.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label5.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label5.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label5.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label5.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label5.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel5.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel5.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel5.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel5.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel5.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel5.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel5.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label5.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label5.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label5.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label5.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label5.BackColor = Color.Orange
                        End Select
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 5 when its record is empty.
                PosTextBox5.Text = ""
                ' An empty entry and a record with an empty status part behave differently. The
                ' empty entry resets every label, while "7," leaves them all as they were.
                HoldLabel5.BackColor = Color.WhiteSmoke
                InposLabel5.BackColor = Color.WhiteSmoke
                BusyLabel5.BackColor = Color.WhiteSmoke
                ReadyLabel5.BackColor = Color.WhiteSmoke
                OrgLabel5.BackColor = Color.WhiteSmoke
                StopLabel5.BackColor = Color.WhiteSmoke
                StartLabel5.BackColor = Color.WhiteSmoke
                Pos4Label5.BackColor = Color.WhiteSmoke
                Pos3Label5.BackColor = Color.WhiteSmoke
                Pos2Label5.BackColor = Color.WhiteSmoke
                Pos1Label5.BackColor = Color.WhiteSmoke
                Pos0Label5.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 6 next.
        ControllerNum = ControllerNum + 1

        ' Controller 6 goes to PosTextBox6 and the labels ending in 6.
        If IsController(ControllerNum) Then
            ' "10,20,1" is non-empty and passes this test. Nothing here rejects a record with more
            ' than one comma.
            If AllMonitorData(ControllerNum) <> "" Then
                ' Only the first comma splits the record. For "10,20,1", the position is "10" and
                ' the status part is "20,1".
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                PosTextBox6.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                ' With status "20,1", offset 0 is "2", so HoldLabel6 turns Orange. Offset 2 is
                ' ",", so InposLabel6 turns Orange too. Later commas are read as status
                ' characters.
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                ' For "10,20,1", BitLength is 4, the length of "20,1".
                BitLength = Len(AllMonitorData(ControllerNum))
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel6.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel6.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel6.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel6.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel6.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel6.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel6.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label6.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label6.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label6.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label6.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label6.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel6.BackColor = Color.Red
                            Case Is = 2
                                InposLabel6.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel6.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel6.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel6.BackColor = Color.Red
                            Case Is = 10
                                StopLabel6.BackColor = Color.Red
                            Case Is = 12
                                StartLabel6.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label6.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label6.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label6.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label6.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label6.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                ' Offset 0 of "20,1" is "2", so HoldLabel6 lands here.
                                HoldLabel6.BackColor = Color.Orange
                            Case Is = 2
                                ' Offset 2 of "20,1" is the second comma, so InposLabel6 turns
                                ' Orange here as well.
                                InposLabel6.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel6.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel6.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel6.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel6.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel6.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label6.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label6.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label6.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label6.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label6.BackColor = Color.Orange
                        End Select
                        ' The "20,1" example reaches this second DoEvents only for "2" and ",".
                        ' The "0" and "1" at offsets 1 and 3 take the other branches and match no
                        ' case, so messages are pumped 4 + 2 = 6 times for this controller.
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 6 when its record is empty.
                PosTextBox6.Text = ""
                HoldLabel6.BackColor = Color.WhiteSmoke
                InposLabel6.BackColor = Color.WhiteSmoke
                BusyLabel6.BackColor = Color.WhiteSmoke
                ReadyLabel6.BackColor = Color.WhiteSmoke
                OrgLabel6.BackColor = Color.WhiteSmoke
                StopLabel6.BackColor = Color.WhiteSmoke
                StartLabel6.BackColor = Color.WhiteSmoke
                Pos4Label6.BackColor = Color.WhiteSmoke
                Pos3Label6.BackColor = Color.WhiteSmoke
                Pos2Label6.BackColor = Color.WhiteSmoke
                Pos1Label6.BackColor = Color.WhiteSmoke
                Pos0Label6.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 7 next.
        ControllerNum = ControllerNum + 1

        ' Controller 7 goes to PosTextBox7 and the labels ending in 7.
        If IsController(ControllerNum) Then
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                PosTextBox7.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                ' For a 30-character record with its comma at position 7, Mid takes 30 - 7 = 23
                ' characters from position 8. That is exactly enough to reach Pos0Label7.
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                ' A status part of 23 characters reaches offset 22 and Pos0Label7, the last label.
                ' With 21 characters, Pos1Label7 at offset 20 is the last one set, and Pos0Label7
                ' keeps its colour.
                BitLength = Len(AllMonitorData(ControllerNum))
                ' With 23 status characters, the loop makes 23 passes and can change a label only
                ' on the twelve odd values of i from 1 to 23.
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel7.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel7.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel7.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel7.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel7.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel7.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel7.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label7.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label7.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label7.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label7.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                ' Reached on i = 23, the final pass of a 23-character status part.
                                Pos0Label7.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel7.BackColor = Color.Red
                            Case Is = 2
                                InposLabel7.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel7.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel7.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel7.BackColor = Color.Red
                            Case Is = 10
                                StopLabel7.BackColor = Color.Red
                            Case Is = 12
                                StartLabel7.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label7.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label7.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label7.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label7.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label7.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel7.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel7.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel7.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel7.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel7.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel7.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel7.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label7.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label7.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label7.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label7.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label7.BackColor = Color.Orange
                        End Select
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 7 when its record is empty.
                PosTextBox7.Text = ""
                HoldLabel7.BackColor = Color.WhiteSmoke
                InposLabel7.BackColor = Color.WhiteSmoke
                BusyLabel7.BackColor = Color.WhiteSmoke
                ReadyLabel7.BackColor = Color.WhiteSmoke
                OrgLabel7.BackColor = Color.WhiteSmoke
                StopLabel7.BackColor = Color.WhiteSmoke
                StartLabel7.BackColor = Color.WhiteSmoke
                Pos4Label7.BackColor = Color.WhiteSmoke
                Pos3Label7.BackColor = Color.WhiteSmoke
                Pos2Label7.BackColor = Color.WhiteSmoke
                Pos1Label7.BackColor = Color.WhiteSmoke
                Pos0Label7.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 8 next.
        ControllerNum = ControllerNum + 1

        ' Controller 8 goes to PosTextBox8 and the labels ending in 8.
        If IsController(ControllerNum) Then
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                PosTextBox8.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                ' From this assignment until the blanking loop, entry 8 holds only status
                ' characters. Entries 0 to 7 of accepted non-empty slots are already in the same
                ' state, and that is what any handler run during DoEvents would see.
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                ' A 16-character status part gives BitLength 16. The last pass, i = 16, is offset
                ' 15 and changes nothing.
                BitLength = Len(AllMonitorData(ControllerNum))
                ' When i is 15, the offset is 14, which sets Pos4Label8. When i is 16, the offset
                ' is 15 and matches no case.
                For i = 1 To BitLength
                    ' When every status character is "0" or "1", this is the only DoEvents that
                    ' runs, once per character. The one in the Orange branch never runs.
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel8.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel8.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel8.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel8.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel8.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel8.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel8.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                ' For a 15-character status part, this is the last arm a "0" can
                                ' reach. Pos3Label8 to Pos0Label8 keep their colours.
                                Pos4Label8.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label8.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label8.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label8.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label8.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel8.BackColor = Color.Red
                            Case Is = 2
                                InposLabel8.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel8.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel8.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel8.BackColor = Color.Red
                            Case Is = 10
                                StopLabel8.BackColor = Color.Red
                            Case Is = 12
                                StartLabel8.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label8.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label8.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label8.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label8.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label8.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel8.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel8.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel8.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel8.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel8.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel8.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel8.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label8.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label8.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label8.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label8.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label8.BackColor = Color.Orange
                        End Select
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 8 when its record is empty.
                PosTextBox8.Text = ""
                HoldLabel8.BackColor = Color.WhiteSmoke
                InposLabel8.BackColor = Color.WhiteSmoke
                BusyLabel8.BackColor = Color.WhiteSmoke
                ReadyLabel8.BackColor = Color.WhiteSmoke
                OrgLabel8.BackColor = Color.WhiteSmoke
                StopLabel8.BackColor = Color.WhiteSmoke
                StartLabel8.BackColor = Color.WhiteSmoke
                Pos4Label8.BackColor = Color.WhiteSmoke
                Pos3Label8.BackColor = Color.WhiteSmoke
                Pos2Label8.BackColor = Color.WhiteSmoke
                Pos1Label8.BackColor = Color.WhiteSmoke
                Pos0Label8.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 9 next.
        ControllerNum = ControllerNum + 1

        ' Controller 9 goes to PosTextBox9 and the labels ending in 9.
        If IsController(ControllerNum) Then
            ' A record of Nothing compares equal to "" here and takes the reset branch instead of
            ' being parsed.
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                ' A record such as "abc,1" shows "abc". The text box accepts any characters that
                ' come before the comma.
                PosTextBox9.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                BitLength = Len(AllMonitorData(ControllerNum))
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel9.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel9.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel9.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel9.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel9.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel9.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel9.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label9.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label9.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label9.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label9.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label9.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                ' A status part that starts with "1" turns HoldLabel9 Red on the
                                ' first pass, before any later character is looked at.
                                HoldLabel9.BackColor = Color.Red
                            Case Is = 2
                                InposLabel9.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel9.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel9.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel9.BackColor = Color.Red
                            Case Is = 10
                                StopLabel9.BackColor = Color.Red
                            Case Is = 12
                                StartLabel9.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label9.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label9.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label9.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label9.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label9.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel9.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel9.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel9.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel9.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel9.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel9.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel9.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label9.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label9.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label9.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label9.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label9.BackColor = Color.Orange
                        End Select
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 9 when its record is empty or Nothing.
                PosTextBox9.Text = ""
                HoldLabel9.BackColor = Color.WhiteSmoke
                InposLabel9.BackColor = Color.WhiteSmoke
                BusyLabel9.BackColor = Color.WhiteSmoke
                ReadyLabel9.BackColor = Color.WhiteSmoke
                OrgLabel9.BackColor = Color.WhiteSmoke
                StopLabel9.BackColor = Color.WhiteSmoke
                StartLabel9.BackColor = Color.WhiteSmoke
                Pos4Label9.BackColor = Color.WhiteSmoke
                Pos3Label9.BackColor = Color.WhiteSmoke
                Pos2Label9.BackColor = Color.WhiteSmoke
                Pos1Label9.BackColor = Color.WhiteSmoke
                Pos0Label9.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 10 next.
        ControllerNum = ControllerNum + 1

        ' Controller 10 goes to PosTextBox10 and the labels ending in 10.
        If IsController(ControllerNum) Then
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                PosTextBox10.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                ' For "5,1x0x1", CommaLocation is 2, so Mid from 3 for 7 - 2 = 5 characters keeps
                ' "1x0x1".
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                ' For "5,1x0x1", the status part is "1x0x1" and BitLength is 5. Offset 0 turns
                ' HoldLabel10 Red, offset 2 turns InposLabel10 WhiteSmoke, offset 4 turns
                ' BusyLabel10 Red, and each "x" at an odd offset is ignored.
                BitLength = Len(AllMonitorData(ControllerNum))
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel10.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                ' The "0" at offset 2 of "1x0x1" lands here with i = 3.
                                InposLabel10.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel10.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel10.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel10.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel10.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel10.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label10.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label10.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label10.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label10.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label10.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                ' The first "1" of "1x0x1" lands here with i = 1.
                                HoldLabel10.BackColor = Color.Red
                            Case Is = 2
                                InposLabel10.BackColor = Color.Red
                            Case Is = 4
                                ' The last "1" of "1x0x1" lands here with i = 5.
                                BusyLabel10.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel10.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel10.BackColor = Color.Red
                            Case Is = 10
                                StopLabel10.BackColor = Color.Red
                            Case Is = 12
                                StartLabel10.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label10.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label10.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label10.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label10.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label10.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel10.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel10.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel10.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel10.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel10.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel10.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel10.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label10.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label10.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label10.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label10.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label10.BackColor = Color.Orange
                        End Select
                        ' For "1x0x1", the two "x" characters at offsets 1 and 3 reach this second
                        ' DoEvents, so messages are pumped 5 + 2 = 7 times for this controller.
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 10 when its record is empty.
                PosTextBox10.Text = ""
                ' A controller whose records arrive only on alternate calls switches between its
                ' record and this blank state, because the entry is blanked at the end of every
                ' call.
                HoldLabel10.BackColor = Color.WhiteSmoke
                InposLabel10.BackColor = Color.WhiteSmoke
                BusyLabel10.BackColor = Color.WhiteSmoke
                ReadyLabel10.BackColor = Color.WhiteSmoke
                OrgLabel10.BackColor = Color.WhiteSmoke
                StopLabel10.BackColor = Color.WhiteSmoke
                StartLabel10.BackColor = Color.WhiteSmoke
                Pos4Label10.BackColor = Color.WhiteSmoke
                Pos3Label10.BackColor = Color.WhiteSmoke
                Pos2Label10.BackColor = Color.WhiteSmoke
                Pos1Label10.BackColor = Color.WhiteSmoke
                Pos0Label10.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 11 next.
        ControllerNum = ControllerNum + 1

        ' Controller 11 goes to PosTextBox11 and the labels ending in 11.
        If IsController(ControllerNum) Then
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                PosTextBox11.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                BitLength = Len(AllMonitorData(ControllerNum))
                ' DoEvents runs once per status character. A 23-character status part pumps
                ' messages at least 23 times for this controller alone.
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel11.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel11.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel11.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel11.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel11.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel11.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel11.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label11.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label11.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label11.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label11.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label11.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel11.BackColor = Color.Red
                            Case Is = 2
                                InposLabel11.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel11.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel11.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel11.BackColor = Color.Red
                            Case Is = 10
                                StopLabel11.BackColor = Color.Red
                            Case Is = 12
                                StartLabel11.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label11.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label11.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label11.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label11.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label11.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel11.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel11.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel11.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel11.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel11.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel11.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel11.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label11.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label11.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label11.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label11.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label11.BackColor = Color.Orange
                        End Select
                        ' Each character that is neither "0" nor "1" pumps messages twice. A
                        ' 23-character status part of all "2" pumps 46 times for this controller
                        ' and turns all twelve labels Orange.
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 11 when its record is empty.
                PosTextBox11.Text = ""
                HoldLabel11.BackColor = Color.WhiteSmoke
                InposLabel11.BackColor = Color.WhiteSmoke
                BusyLabel11.BackColor = Color.WhiteSmoke
                ReadyLabel11.BackColor = Color.WhiteSmoke
                OrgLabel11.BackColor = Color.WhiteSmoke
                StopLabel11.BackColor = Color.WhiteSmoke
                StartLabel11.BackColor = Color.WhiteSmoke
                Pos4Label11.BackColor = Color.WhiteSmoke
                Pos3Label11.BackColor = Color.WhiteSmoke
                Pos2Label11.BackColor = Color.WhiteSmoke
                Pos1Label11.BackColor = Color.WhiteSmoke
                Pos0Label11.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 12 next.
        ControllerNum = ControllerNum + 1

        ' Controller 12 goes to PosTextBox12 and the labels ending in 12.
        If IsController(ControllerNum) Then
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                PosTextBox12.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                BitLength = Len(AllMonitorData(ControllerNum))
                ' Only labels whose offset is present get a new colour. A shorter record than last
                ' time leaves the later labels showing the earlier values.
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel12.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                ' Suppose one call receives "5,111" and the next receives "5,0".
                                ' The first call turns HoldLabel12 and InposLabel12 Red. The
                                ' second sets HoldLabel12 WhiteSmoke, while InposLabel12 stays Red
                                ' because offset 2 is absent.
                                InposLabel12.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel12.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel12.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel12.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel12.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel12.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label12.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label12.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label12.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label12.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label12.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel12.BackColor = Color.Red
                            Case Is = 2
                                InposLabel12.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel12.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel12.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel12.BackColor = Color.Red
                            Case Is = 10
                                StopLabel12.BackColor = Color.Red
                            Case Is = 12
                                StartLabel12.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label12.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label12.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label12.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label12.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label12.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel12.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel12.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel12.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel12.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel12.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel12.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel12.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label12.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label12.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label12.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label12.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label12.BackColor = Color.Orange
                        End Select
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 12 when its record is empty.
                PosTextBox12.Text = ""
                HoldLabel12.BackColor = Color.WhiteSmoke
                InposLabel12.BackColor = Color.WhiteSmoke
                BusyLabel12.BackColor = Color.WhiteSmoke
                ReadyLabel12.BackColor = Color.WhiteSmoke
                OrgLabel12.BackColor = Color.WhiteSmoke
                StopLabel12.BackColor = Color.WhiteSmoke
                StartLabel12.BackColor = Color.WhiteSmoke
                Pos4Label12.BackColor = Color.WhiteSmoke
                Pos3Label12.BackColor = Color.WhiteSmoke
                Pos2Label12.BackColor = Color.WhiteSmoke
                Pos1Label12.BackColor = Color.WhiteSmoke
                Pos0Label12.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 13 next.
        ControllerNum = ControllerNum + 1

        ' Controller 13 goes to PosTextBox13 and the labels ending in 13.
        If IsController(ControllerNum) Then
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                ' The position is copied as text with surrounding spaces kept. " 12 ,1" shows " 12
                ' " in the text box.
                PosTextBox13.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                BitLength = Len(AllMonitorData(ControllerNum))
                For i = 1 To BitLength
                    ' When this runs, panels 0 to 12 have already been drawn in this call. A
                    ' repaint processed here shows them with new values while panels 14 and 15
                    ' still show what the previous call left.
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel13.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel13.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel13.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel13.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel13.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel13.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel13.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label13.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label13.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label13.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label13.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label13.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                ' The status part of " 12 ,1" is "1", with no space, so this arm
                                ' runs on i = 1 and HoldLabel13 turns Red.
                                HoldLabel13.BackColor = Color.Red
                            Case Is = 2
                                InposLabel13.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel13.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel13.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel13.BackColor = Color.Red
                            Case Is = 10
                                StopLabel13.BackColor = Color.Red
                            Case Is = 12
                                StartLabel13.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label13.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label13.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label13.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label13.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label13.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                ' For " 12 , 1", the status part is " 1". The space at offset 0
                                ' turns HoldLabel13 Orange, and the "1" at offset 1 changes
                                ' nothing.
                                HoldLabel13.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel13.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel13.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel13.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel13.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel13.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel13.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label13.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label13.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label13.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label13.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label13.BackColor = Color.Orange
                        End Select
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 13 when its record is empty.
                PosTextBox13.Text = ""
                HoldLabel13.BackColor = Color.WhiteSmoke
                InposLabel13.BackColor = Color.WhiteSmoke
                BusyLabel13.BackColor = Color.WhiteSmoke
                ReadyLabel13.BackColor = Color.WhiteSmoke
                OrgLabel13.BackColor = Color.WhiteSmoke
                StopLabel13.BackColor = Color.WhiteSmoke
                StartLabel13.BackColor = Color.WhiteSmoke
                Pos4Label13.BackColor = Color.WhiteSmoke
                Pos3Label13.BackColor = Color.WhiteSmoke
                Pos2Label13.BackColor = Color.WhiteSmoke
                Pos1Label13.BackColor = Color.WhiteSmoke
                Pos0Label13.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 14 next.
        ControllerNum = ControllerNum + 1

        ' Controller 14 goes to PosTextBox14 and the labels ending in 14.
        If IsController(ControllerNum) Then
            ' A record of a single space counts as non-empty and goes to the parse branch. Only an
            ' exact empty string or Nothing sends a slot to the reset branch.
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                PosTextBox14.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                BitLength = Len(AllMonitorData(ControllerNum))
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    ' The comparison is against the one-character strings "0" and "1" only. A
                    ' letter or space at an even offset falls through to Orange.
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel14.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel14.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel14.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel14.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel14.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel14.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel14.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label14.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label14.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label14.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label14.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                Pos0Label14.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel14.BackColor = Color.Red
                            Case Is = 2
                                InposLabel14.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel14.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel14.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel14.BackColor = Color.Red
                            Case Is = 10
                                StopLabel14.BackColor = Color.Red
                            Case Is = 12
                                StartLabel14.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label14.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label14.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label14.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label14.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label14.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                ' For "5,A", the "A" at offset 0 sets HoldLabel14 Orange. A
                                ' lower-case "a" does the same, because only the exact characters
                                ' "0" and "1" choose another colour.
                                HoldLabel14.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel14.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel14.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel14.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel14.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel14.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel14.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label14.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label14.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label14.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label14.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label14.BackColor = Color.Orange
                        End Select
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 14 when its record is empty.
                PosTextBox14.Text = ""
                HoldLabel14.BackColor = Color.WhiteSmoke
                InposLabel14.BackColor = Color.WhiteSmoke
                BusyLabel14.BackColor = Color.WhiteSmoke
                ReadyLabel14.BackColor = Color.WhiteSmoke
                OrgLabel14.BackColor = Color.WhiteSmoke
                StopLabel14.BackColor = Color.WhiteSmoke
                StartLabel14.BackColor = Color.WhiteSmoke
                Pos4Label14.BackColor = Color.WhiteSmoke
                Pos3Label14.BackColor = Color.WhiteSmoke
                Pos2Label14.BackColor = Color.WhiteSmoke
                Pos1Label14.BackColor = Color.WhiteSmoke
                Pos0Label14.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Index 15 next, the last slot handled.
        ControllerNum = ControllerNum + 1

        ' Controller 15 goes to PosTextBox15 and the labels ending in 15. No increment follows,
        ' and the loop below starts again from 0.
        If IsController(ControllerNum) Then
            ' Slot 15 is the last panel drawn. When this block finishes, every panel whose slot
            ' IsController accepted has been updated or reset, and only then is any entry blanked.
            If AllMonitorData(ControllerNum) <> "" Then
                CommaLocation = InStr(AllMonitorData(ControllerNum), ",")
                PosTextBox15.Text = Mid(AllMonitorData(ControllerNum), 1, CommaLocation - 1)
                AllMonitorData(ControllerNum) = Mid(AllMonitorData(ControllerNum), CommaLocation + 1, Len(AllMonitorData(ControllerNum)) - CommaLocation)
                BitLength = Len(AllMonitorData(ControllerNum))
                For i = 1 To BitLength
                    Application.DoEvents()
                    BitValue = Mid(AllMonitorData(ControllerNum), i, 1)
                    If BitValue = CStr(0) Then
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel15.BackColor = Color.WhiteSmoke
                            Case Is = 2
                                InposLabel15.BackColor = Color.WhiteSmoke
                            Case Is = 4
                                BusyLabel15.BackColor = Color.WhiteSmoke
                            Case Is = 6
                                ReadyLabel15.BackColor = Color.WhiteSmoke
                            Case Is = 8
                                OrgLabel15.BackColor = Color.WhiteSmoke
                            Case Is = 10
                                StopLabel15.BackColor = Color.WhiteSmoke
                            Case Is = 12
                                StartLabel15.BackColor = Color.WhiteSmoke
                            Case Is = 14
                                Pos4Label15.BackColor = Color.WhiteSmoke
                            Case Is = 16
                                Pos3Label15.BackColor = Color.WhiteSmoke
                            Case Is = 18
                                Pos2Label15.BackColor = Color.WhiteSmoke
                            Case Is = 20
                                Pos1Label15.BackColor = Color.WhiteSmoke
                            Case Is = 22
                                ' There are 48 Select blocks in all, three per controller, and
                                ' each lists these same twelve case values.
                                Pos0Label15.BackColor = Color.WhiteSmoke
                        End Select
                    ElseIf BitValue = CStr(1) Then
                        Select Case i - 1
                            Case Is = 0
                                ' A status part of 23 "1" characters turns all twelve panel-15
                                ' labels Red from this block, while the eleven "1" characters at
                                ' odd offsets change nothing.
                                HoldLabel15.BackColor = Color.Red
                            Case Is = 2
                                InposLabel15.BackColor = Color.Red
                            Case Is = 4
                                BusyLabel15.BackColor = Color.Red
                            Case Is = 6
                                ReadyLabel15.BackColor = Color.Red
                            Case Is = 8
                                OrgLabel15.BackColor = Color.Red
                            Case Is = 10
                                StopLabel15.BackColor = Color.Red
                            Case Is = 12
                                StartLabel15.BackColor = Color.Red
                            Case Is = 14
                                Pos4Label15.BackColor = Color.Red
                            Case Is = 16
                                Pos3Label15.BackColor = Color.Red
                            Case Is = 18
                                Pos2Label15.BackColor = Color.Red
                            Case Is = 20
                                Pos1Label15.BackColor = Color.Red
                            Case Is = 22
                                Pos0Label15.BackColor = Color.Red
                        End Select
                    Else
                        Select Case i - 1
                            Case Is = 0
                                HoldLabel15.BackColor = Color.Orange
                            Case Is = 2
                                InposLabel15.BackColor = Color.Orange
                            Case Is = 4
                                BusyLabel15.BackColor = Color.Orange
                            Case Is = 6
                                ReadyLabel15.BackColor = Color.Orange
                            Case Is = 8
                                OrgLabel15.BackColor = Color.Orange
                            Case Is = 10
                                StopLabel15.BackColor = Color.Orange
                            Case Is = 12
                                StartLabel15.BackColor = Color.Orange
                            Case Is = 14
                                Pos4Label15.BackColor = Color.Orange
                            Case Is = 16
                                Pos3Label15.BackColor = Color.Orange
                            Case Is = 18
                                Pos2Label15.BackColor = Color.Orange
                            Case Is = 20
                                Pos1Label15.BackColor = Color.Orange
                            Case Is = 22
                                Pos0Label15.BackColor = Color.Orange
                        End Select
                        ' This is the last DoEvents in the method. The clearing loop after it does
                        ' not pump messages, so no queued message is handled between the last
                        ' panel update and the blanking of the entries.
                        Application.DoEvents()
                    End If
                Next
            Else
                ' Reset for controller 15 when its record is empty.
                PosTextBox15.Text = ""
                ' The reset of slot 15 is the last panel change in the call. Only the blanking
                ' loop follows.
                HoldLabel15.BackColor = Color.WhiteSmoke
                InposLabel15.BackColor = Color.WhiteSmoke
                BusyLabel15.BackColor = Color.WhiteSmoke
                ReadyLabel15.BackColor = Color.WhiteSmoke
                OrgLabel15.BackColor = Color.WhiteSmoke
                StopLabel15.BackColor = Color.WhiteSmoke
                StartLabel15.BackColor = Color.WhiteSmoke
                Pos4Label15.BackColor = Color.WhiteSmoke
                Pos3Label15.BackColor = Color.WhiteSmoke
                Pos2Label15.BackColor = Color.WhiteSmoke
                Pos1Label15.BackColor = Color.WhiteSmoke
                Pos0Label15.BackColor = Color.WhiteSmoke
            End If
        End If
        ' Every entry is emptied after all panels are drawn, including slots IsController
        ' rejected. Each call therefore shows only data buffered since the previous call. An entry
        ' still empty at the next call resets its panel.
        ControllerNum = 0
        ' The test comes after the body, so index 0 is always cleared and 15 is the last index
        ' cleared.
        Do
            ' AllMonitorData needs at least 16 elements, indexes 0 to 15.
            AllMonitorData(ControllerNum) = ""
            ' The loop makes sixteen passes, 0 to 15, and ControllerNum ends at 16 and is not read
            ' again. Entries are blanked with the empty string rather than Nothing, and either
            ' value sends a slot to its reset branch on the next call.
            ControllerNum = ControllerNum + 1
        Loop Until ControllerNum > 15
    End Sub
End Class
