''' <summary>
''' Fills the main form's parameter grid with the defaults, allowed ranges and some descriptions
''' that belong to a model number, and can also copy defaults into the current-value column. A
''' single Select on the number picks a case that writes the same set of cells as every other case,
''' each with its own constants. The syokika flag adds current values inside that case, and the
''' saisyo flag copies selected defaults across once the Select has ended. The grid on Main_Form is
''' the only shared state, and the saisyo copy has to follow the Select because it reads the column
''' 4 cells the case has just written.
''' </summary>
Module Initilize

    ''' <summary>
    ''' Loads the defaults and allowed ranges for model Robo_No into DataGridViewPRM, addressed as
    ''' Item(column, row). Column 4 holds the default, column 2 the allowed range as text, column 5
    ''' the item description and column 1 the current setting. Columns 0 and 3 are never written
    ''' here. Rows up to 21 and columns up to 5 are addressed, so the grid needs at least 22 rows
    ''' and 6 columns. Numeric cells receive Integer values and range cells receive String values.
    ''' </summary>
    Public Sub Parameter_Grid_First_Input(ByVal Robo_No As Integer, ByVal syokika As Boolean, ByVal saisyo As Boolean, ByVal select_language As Integer)
        ' Any run-time error in the body, such as an Item index past the grid's columns or rows,
        ' jumps to L0, which is End Sub. The method then returns without raising anything, and
        ' every cell written before the failing one keeps its new value, so a caller gets no sign
        ' that the fill stopped part way.
        On Error GoTo L0
        ' Written before the Select so the number is stored even when no case matches, and so the
        ' saisyo step at the end finds it in column 4 and carries it into the current value of row
        ' 0.
        Main_Form.DataGridViewPRM.Item(4, 0).Value = Robo_No
        ' The cases fall into three families. Cases 10 to 12, 20 to 23 and 30 to 33 use 5 - 10 for
        ' the speed rows with default 10 and "5 - 50" for row 21. Cases 15 to 17, 25 to 28 and 35
        ' to 38 use 10 - 20 with default 20 and "10 - 100" for row 21. Cases 72 to 74 and 82 to 84
        ' use 9995 limits and mark rows 8 to 12 unused. Within the first two families only the row
        ' 1 and row 13 default and the row 17 and 18 bounds change from case to case. A number
        ' outside the list matches no case, so only row 0 changes and every other cell keeps its
        ' previous contents.
        Select Case Robo_No
            ' Each case touches the same cells. Rows 3, 16 and 19 are never written. Rows 4, 5, 6,
            ' 8, 14, 15, 20 and 21 receive only a range, so their default and current cells keep
            ' whatever they held before this call. Only rows 1, 2, 7 and 9 to 13 receive a
            ' default.
            Case 10 'ＥＷ２Ｃ
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 1000
                ' The range text is the low bound, a space, a hyphen, a space, then the high
                ' bound, so a negative low bound reads "-19995 - 0". Every case writes this same
                ' layout.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                ' Row 2 default 0 is the top of its range -19995 to 0. Row 1's range starts at 0,
                ' so row 1 stays at or above zero and row 2 at or below it.
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                ' Together with the row 1 range above, this gives rows 1 and 2 a combined span of
                ' -19995 to 19995, which is the text row 20 receives further down. Every range is
                ' a literal string, and no shared constant ties the texts together, so widening a
                ' limit means editing the same string in each case where it appears.
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                ' In this family rows 4, 7, 9, 10 and 14 all share the range 5 - 10.
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                ' Rows 5 and 6 get a range in every case but never a default or a current value,
                ' so their columns 4 and 1 are left exactly as they stood before this call. Their
                ' lower bound of 5 matches the lower bound of rows 13 and 15.
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                ' Row 6 repeats row 5's text exactly. In the first two families both read 5 -
                ' 19995, and in the 9995 family both read 5 - 9995, so the two rows carry
                ' identical range text after any case.
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                ' The row 7 default 10 sits at the top of its 5 - 10 range.
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                ' The syokika block below writes the same 10 into column 1 for row 7, and the
                ' saisyo step copies column 4 across, so after either path the default, the
                ' current value and the top of this range all agree at 10.
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                ' Row 8 receives a range of 0 - 2 but no default here; its column 4 and column 1
                ' keep whatever they held.
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                ' Only value 1 selects English; 0, 2 or any other number falls to the Japanese
                ' text. Only rows 8 to 12 get a description from this routine, so a language
                ' switch through this call leaves the other rows' descriptions unchanged.
                If select_language = 1 Then
                    ' The English branch writes five description cells, rows 8 to 12, and these
                    ' five texts are the same in every case from 10 to 38. Only the 9995 family,
                    ' cases 72 to 84, replaces them with a single repeated word.
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    ' Descriptions are plain strings put straight into column 5; nothing in this
                    ' routine reads them back, so editing a text changes only what the grid shows.
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    ' Rows 9 and 10 form a pushing and pulling pair, as do rows 11 and 12. Within
                    ' every case each pair shares one range text and one default, and the syokika
                    ' block gives both members the same current value.
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    ' Row 12 is the last description written in the English branch; the Japanese
                    ' branch below ends on the same row, so both branches touch rows 8 to 12 and
                    ' nothing else.
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    ' The Japanese branch writes exactly the same five cells as the English one.
                    ' Whichever branch runs, the set of changed cells is identical and only the
                    ' text placed in them differs.
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                ' Rows 9 and 10 allow 5 - 10 and rows 11 and 12 allow 1 - 5. The defaults set just
                ' below are each range's upper end, 10 and 5.
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                ' Row 10's range must stay equal to row 9's, since the syokika block writes 10
                ' into both current cells; that 10 is valid against this text only while the
                ' text's upper bound stays at 10 or above.
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                ' Rows 11 and 12 read 1 - 5 in every case from 10 to 38, in the speed family and
                ' the CCD family alike. Only the 9995 family replaces the text, with 0 - 0.
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                ' Nothing inside the Select reads a cell back, so the order of range, description
                ' and default writes within a case does not change the finished grid. Order
                ' matters only for how far a fill gets before a failure jumps to the end, and for
                ' the saisyo step, which reads column 4 only after the whole case has run.
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                ' Row 11's default of 5 is the top of its 1 - 5 range here and in the CCD family;
                ' in the 9995 family the same cell receives 0, the only value a 0 - 0 range
                ' admits.
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' The row 13 default equals the row 1 default, 1000 in this case, and it also sets
                ' the bounds of rows 17 and 18.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 1000
                ' Row 13's range starts at 5 while its default is 1000, so the default sits well
                ' inside. The same 5 - 19995 text is written in every case of the first two
                ' families, whatever row 13's default happens to be.
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                ' Row 15 receives only a range, the same text as rows 5, 6 and 13. Nothing in this
                ' routine sets its default or current value, so those cells keep their earlier
                ' contents.
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' Rows 17 and 18 are bounded by the row 13 default mirrored around zero: 1000
                ' gives "-1000 - 1000". These bounds, the row 13 default and the row 1 default
                ' change together from case to case.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-1000 - 1000"
                ' Row 18's bounds are written from the same literal as row 17's rather than read
                ' from it, so the two strings have to be edited together whenever the row 13
                ' default of the case changes.
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-1000 - 1000"
                ' Row 20 covers both signs of the row 1 and row 2 limit, -19995 to 19995.
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                ' In the CCD family the range is "10 - 100", with both bounds doubled from this
                ' family's 5 and 50.
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    ' Writes into column 1 the same numbers this case put into column 4, for rows
                    ' 1, 2, 7 and 9 to 13, so after a reset the current settings equal the
                    ' defaults. The current value of row 0 is not written here; only the saisyo
                    ' step fills it.
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 1000
                    ' Row 2's current value 0 sits at the upper end of its -19995 - 0 range,
                    ' matching the default. In the 9995 family this same cell instead receives the
                    ' negative row 2 default of the case.
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    ' Row 7's current value is 10 in this family; in the CCD family the same cell
                    ' gets 20, following that family's column 4 value.
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    ' With syokika False these cells are not written at all, so a current value of
                    ' 20 left in row 9 by an earlier CCD case stays beside the 5 - 10 range this
                    ' case has just written.
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    ' Row 12's current value 5 is the top of its 1 - 5 range, the same as row 11's
                    ' just above.
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    ' Row 13's current value 1000 is the same constant as row 1's current value at
                    ' the top of this block, so the two stay equal after a syokika call in this
                    ' family.
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 1000
                End If
            ' Same cells and values as case 10, except that the row 1 and row 13 default is 3000
            ' and rows 17 and 18 are bounded at -3000 and 3000.
            Case 11 'ＥＷ３Ｃ
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 3000
                ' The 3000 default written just above leaves 16995 of room below the 19995 top of
                ' this range. The range text does not follow the default, so a default above 19995
                ' would need this string changed as well.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                ' Row 2's default stays 0 in every case of the first two families, regardless of
                ' the row 1 default; only the 9995 family gives it a negative value.
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                ' select_language is tested afresh inside each of the 28 cases, so adding a
                ' language or changing a description has to be done in every case rather than once
                ' for the whole routine.
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' Row 13's 3000 lies inside its 5 - 19995 range and repeats the row 1 default. The
                ' two are separate literals, so keeping them equal depends on editing both
                ' together.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 3000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 3000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-3000 - 3000"
                ' Row 18 is given the same -3000 - 3000 text as row 17; with 3000 in rows 1 and
                ' 13, each side of these bounds has exactly that magnitude.
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-3000 - 3000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    ' With both syokika and saisyo True, this 3000 is written here and then the
                    ' same 3000 is copied from column 4 again after the Select, so the second
                    ' write changes nothing whenever a case has matched.
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 3000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 3000
                End If
            ' Same as case 10 with a row 1 and row 13 default of 5000 and bounds of -5000 - 5000
            ' for rows 17 and 18.
            Case 12 'ＳＷＣ
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 5000
                ' Row 1 allows 0 to 19995 and here defaults to 5000, the largest of the three
                ' values used by cases 10 to 12, which are 1000, 3000 and 5000.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 5000 for row 13 sits inside its 5 - 19995 range and gives rows 17 and 18 a span
                ' of 10000, from -5000 to 5000.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 5000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 5000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-5000 - 5000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-5000 - 5000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    ' Current row 1 becomes 5000. The saisyo copy reads column 4, not this cell,
                    ' so editing only this number would leave syokika and saisyo calls disagreeing
                    ' on row 1's current value.
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 5000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    ' Row 13's current value is the last cell this case writes when syokika is
                    ' True, so a failure anywhere earlier in the case leaves some of its current
                    ' values unwritten.
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 5000
                End If
            ' First case of the CCD family. Rows 4, 7, 9, 10 and 14 allow 10 - 20 with default 20,
            ' and row 21 allows 10 - 100. The row 1 and row 13 default is 1000, and rows 17 and 18
            ' are bounded at -1000 and 1000.
            Case 15 'ＣＣＤ頂点
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 1000
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                ' Here row 4 allows 10 - 20 instead of the 5 - 10 of cases 10 to 12.
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                ' Rows 5 and 6 keep the 5 - 19995 range in the CCD family even though the speed
                ' rows move to 10 - 20; their text is the same in both families.
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                ' Default 20 is the top of the 10 - 20 range, as the default 10 was the top of 5 -
                ' 10 in the other family.
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                ' Rows 11 and 12 stay at 1 - 5 with default 5, the same as in the other family;
                ' only the speed rows move to 10 - 20.
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                ' Rows 9 and 10 default to 20 in this family, double the 10 used in cases 10 to
                ' 12, matching the doubled 10 - 20 range written just above.
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 1000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                ' Row 14 follows rows 4, 7, 9 and 10 to 10 - 20 in this family; like row 4 it gets
                ' a range but no default.
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-1000 - 1000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-1000 - 1000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                ' 10 - 100 against 5 - 50 for cases 10 to 12.
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 1000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    ' Rows 7, 9 and 10 start at 20 here, matching column 4 for this family.
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    ' Row 13's current value 1000 matches the row 1 current value; rows 1, 2 and
                    ' 13 receive the same numbers here as case 10 gives them, since both use 1000.
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 1000
                End If
            ' CCD family again, with a row 1 and row 13 default of 3000 and bounds of -3000 - 3000
            ' for rows 17 and 18.
            Case 16 'ＣＣＤ上昇
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 3000
                ' Case 16 shares its 3000 with case 11 for rows 1 and 13, but carries the 10 - 20
                ' speed ranges and the 10 - 100 row 21 range, so the two cases differ only in
                ' those rows.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                ' Row 7's default 20 is the top of the 10 - 20 text written on the next line; in
                ' the speed family the same cell gets 10.
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 3000 is written to row 13 here and to row 1 at the top of the case; both, and
                ' the -3000 - 3000 bounds of rows 17 and 18, have to move together if this case's
                ' value changes.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 3000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 3000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-3000 - 3000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-3000 - 3000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 3000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    ' Row 7 current becomes 20, equal to the column 4 value set above; with saisyo
                    ' also True the copy after the Select rewrites the same 20.
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 3000
                End If
            ' CCD family, with a row 1 and row 13 default of 5000 and bounds of -5000 - 5000 for
            ' rows 17 and 18.
            Case 17 'ＣＣＤ回転
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 5000
                ' Case 17 matches case 12 in its 5000 and cases 15 and 16 in family; the range
                ' texts for rows 1 and 2 are the same 0 - 19995 and -19995 - 0 as everywhere
                ' outside the 9995 family.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 5000 here gives rows 17 and 18 the same -5000 - 5000 bounds as case 12, so cases
                ' 12 and 17 differ only in the speed rows and row 21.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 5000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 5000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-5000 - 5000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-5000 - 5000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                ' This range is written even when syokika and saisyo are both False. Range and
                ' description cells are refreshed on every call that matches a case; only the
                ' current-value cells depend on the flags.
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 5000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 5000
                End If
            ' Speed family like case 10, with a row 1 and row 13 default of 2000 and bounds of
            ' -2000 - 2000 for rows 17 and 18. Case 30 writes exactly the same cells and values.
            Case 20 'ＣＮＣ
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 2000
                ' Case 20 opens the 20 series, whose four speed-family cases step the row 1 and
                ' row 13 default by 2000: 2000, 4000, 6000 and 8000.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                ' Row 8's range 0 - 2 is written but its default is not, so after a call for a
                ' 9995-family number, where the range is 0 - 0, row 8's default and current cells
                ' stay as they were when this case runs.
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 2000 for row 13 lets rows 17 and 18 range over 4000 units, from -2000 to 2000.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 2000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 2000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-2000 - 2000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-2000 - 2000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    ' Row 1 current becomes 2000. Each syokika block lists its eight current
                    ' values as literals rather than reading column 4, so any edit to a default in
                    ' the case must be repeated here.
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 2000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 2000
                End If
            ' Speed family with a row 1 and row 13 default of 4000 and bounds of -4000 - 4000 for
            ' rows 17 and 18. Case 31 writes exactly the same cells and values.
            Case 21 'ＣＮＣ
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 4000
                ' 4000 in row 1 is the second step of the 20 series; the allowed range stays 0 -
                ' 19995 whatever the step.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' Row 13 default 4000, equal to row 1's; rows 17 and 18 below therefore read -4000
                ' - 4000, a span of 8000.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 4000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 4000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-4000 - 4000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-4000 - 4000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    ' Current row 1 is 4000 after a syokika call; without syokika this cell
                    ' changes only when saisyo is True, through the copy from column 4.
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 4000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 4000
                End If
            ' Speed family with a row 1 and row 13 default of 6000 and bounds of -6000 - 6000 for
            ' rows 17 and 18. Case 32 writes exactly the same cells and values.
            Case 22 'ＣＮＣ
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 6000
                ' Row 1's default 6000 is well inside 0 - 19995; the 20 series never comes near
                ' the 19995 limit, its largest value being 8000.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' Row 13's 6000 gives rows 17 and 18 a width of 12000, from -6000 to 6000.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 6000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 6000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-6000 - 6000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-6000 - 6000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 6000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    ' Row 13 current 6000 closes the syokika block; if saisyo is True, the next
                    ' write copies the same number from column 4.
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 6000
                End If
            ' Speed family with a row 1 and row 13 default of 8000 and bounds of -8000 - 8000 for
            ' rows 17 and 18. The matching slot in the 30 series, case 33, uses 10000 instead.
            Case 23 'ＣＮＣ
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 8000
                ' 8000, the largest value of the 20 series, is written just above; 19995 minus
                ' 8000 leaves 11995 before the row 1 limit.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 8000 is the row 13 default; with the bounds below it gives rows 17 and 18 a span
                ' of 16000, from -8000 to 8000.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 8000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 8000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-8000 - 8000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-8000 - 8000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 8000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 8000
                End If
            ' CCD family with a row 1 and row 13 default of 2000 and bounds of -2000 - 2000 for
            ' rows 17 and 18. Case 35 writes exactly the same cells and values.
            Case 25 'ＣＣＤ頂点
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 2000
                ' Case 25 begins the CCD cases of the 20 series, reusing 2000, 4000, 6000 and 8000
                ' as cases 20 to 23 do, but with the 10 - 20 speed ranges and 10 - 100 for row 21.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                ' Row 7 default 20, the top of 10 - 20; the same number goes to column 1 in the
                ' syokika block below.
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 2000 for row 13; its allowed range 5 - 19995 is the same text as in every other
                ' case of the first two families.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 2000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 2000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-2000 - 2000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-2000 - 2000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 2000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 2000
                End If
            ' CCD family with a row 1 and row 13 default of 4000 and bounds of -4000 - 4000 for
            ' rows 17 and 18. Case 36 writes exactly the same cells and values.
            Case 26 'ＣＣＤ上昇
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 4000
                ' Rows 1 and 2 keep the same range texts as every case outside the 9995 family;
                ' only their defaults differ, 4000 and 0 here.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' Row 13 default 4000, giving -4000 - 4000 for rows 17 and 18 just below.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 4000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 4000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-4000 - 4000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-4000 - 4000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 4000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    ' Rows 7, 9 and 10 receive current value 20 here, the same as their column 4
                    ' defaults in this family, while rows 11 and 12 receive 5.
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 4000
                End If
            ' CCD family with a row 1 and row 13 default of 6000 and bounds of -6000 - 6000 for
            ' rows 17 and 18. Case 37 writes exactly the same cells and values.
            Case 27 'ＣＣＤ回転
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 6000
                ' Apart from the bounds of rows 17 and 18, no range text in this case depends on
                ' the 6000 written to rows 1 and 13; every other range is a fixed string shared
                ' with the rest of the CCD family.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 6000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 6000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-6000 - 6000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-6000 - 6000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    ' Row 1 current becomes 6000 and row 2 current 0 just below, the pair
                    ' mirroring their column 4 defaults.
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 6000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 6000
                End If
            ' CCD family with a row 1 and row 13 default of 8000 and bounds of -8000 - 8000 for
            ' rows 17 and 18. The matching slot in the 30 series, case 38, uses 10000 instead.
            Case 28
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 8000
                ' Row 1 range 0 - 19995 with an 8000 default; rows 17 and 18 end up at -8000 -
                ' 8000, the widest bounds of the 20 series.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 8000 for row 13 is also the value saisyo copies into its current cell after the
                ' Select, since that copy reads this column 4 cell.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 8000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 8000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-8000 - 8000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-8000 - 8000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 8000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 8000
                End If
            ' Identical in every cell to case 20: speed family, 2000 default, and rows 17 and 18
            ' bounded at -2000 and 2000.
            Case 30
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 2000
                ' Case 30 writes the very same values as case 20, so the two numbers leave
                ' identical grids except in row 0, which holds the number itself.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 2000 for row 13 again, with its -2000 - 2000 bounds following just below.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 2000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-2000 - 2000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-2000 - 2000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 2000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 2000
                End If
            ' Identical in every cell to case 21: speed family, 4000 default, and rows 17 and 18
            ' bounded at -4000 and 4000.
            Case 31
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 4000
                ' With saisyo True, row 0's current cell receives 31 here rather than 21, the only
                ' visible trace in the grid of which of the two numbers was passed.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 4000 for row 13, with rows 17 and 18 bounded at -4000 and 4000 below.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 4000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-4000 - 4000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-4000 - 4000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 4000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 4000
                End If
            ' Identical in every cell to case 22: speed family, 6000 default, and rows 17 and 18
            ' bounded at -6000 and 6000.
            Case 32
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 6000
                ' The 6000 written to row 1 above lies inside this 0 - 19995 text, as do all row 1
                ' defaults of the 30 series: 2000, 4000, 6000 and 10000.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 6000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-6000 - 6000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-6000 - 6000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    ' Row 1 current 6000; in this family the current values of rows 1 and 13 are
                    ' equal whenever syokika is True.
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 6000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 6000
                End If
            ' Speed family with the largest default in the list, 10000 for rows 1 and 13, and rows
            ' 17 and 18 bounded at -10000 and 10000. This is still inside the 0 - 19995 range of
            ' row 1.
            Case 33
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 10000
                ' 10000 above is the largest row 1 default in the routine; 19995 minus 10000 still
                ' leaves 9995 of room before the limit.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 10
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 10000 for row 13 sits inside 5 - 19995 and sets rows 17 and 18 to -10000 -
                ' 10000.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 10000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 10"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 10000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-10000 - 10000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-10000 - 10000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    ' Row 1 current becomes 10000; row 13 current receives the same number at the
                    ' end of this block.
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 10000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 10000
                End If
            ' Identical in every cell to case 25: CCD family, 2000 default, and rows 17 and 18
            ' bounded at -2000 and 2000.
            Case 35
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 2000
                ' Case 35 writes what case 25 writes; with saisyo True, row 0's current cell gets
                ' 35, which is how the grid records the difference.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 2000 for row 13; the -2000 - 2000 bounds of rows 17 and 18 follow.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 2000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-2000 - 2000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-2000 - 2000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 2000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 2000
                End If
            ' Identical in every cell to case 26: CCD family, 4000 default, and rows 17 and 18
            ' bounded at -4000 and 4000.
            Case 36
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 4000
                ' Row 1 keeps the 0 - 19995 range with this case's 4000 default.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 4000 for row 13 here; rows 17 and 18 get -4000 - 4000.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 4000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-4000 - 4000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-4000 - 4000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 4000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 4000
                End If
            ' Identical in every cell to case 27: CCD family, 6000 default, and rows 17 and 18
            ' bounded at -6000 and 6000.
            Case 37
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 6000
                ' Row 1 keeps the 0 - 19995 range with this case's 6000 default, the same pair as
                ' case 27.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 6000 for row 13; rows 17 and 18 get -6000 - 6000 below.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 6000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-6000 - 6000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-6000 - 6000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 6000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 6000
                End If
            ' CCD family with a row 1 and row 13 default of 10000 and rows 17 and 18 bounded at
            ' -10000 and 10000.
            Case 38
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 10000
                ' Row 1 defaults to 10000 in this last CCD case, the same largest value as case 33
                ' uses in the speed family.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 2).Value = 0
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-19995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 20
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 2"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "Operation mode selection (slider only)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "Pushing speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "Pulling speed for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "Pushing level for Easy mode (other than CCD)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "Pulling level for Easy mode (other than CCD)"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "動作モード選択(スライダのみ)"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "簡単モード出側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "簡単モード引側押付速度(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "簡単モード出側押付力(CCD以外)"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "簡単モード引側押付力(CCD以外)"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "1 - 5"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 20
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 5
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 5
                ' 10000 for row 13; the bounds just below are the widest rows 17 and 18 receive
                ' anywhere in the routine, a span of 20000.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 10000
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "10 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 19995"
                ' 10000 follows the row 13 default set above.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-10000 - 10000"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-10000 - 10000"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-19995 - 19995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "10 - 100"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 10000
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 20
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 5
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 5
                    ' Row 13 current 10000 is the final syokika write of the last case before the
                    ' 9995 family.
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 10000
                End If
            ' Start of the third family, cases 72 to 74 and 82 to 84. The limits drop from 19995
            ' to 9995. The row 1 default is 10, and the row 2 default is negative instead of 0.
            ' Rows 4, 7 and 14 allow 5 - 20. Rows 8 to 12 are fixed at "0 - 0" with default 0 and
            ' are described as unused.
            Case 72 'ＣＣＤ超高
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 10
                ' With a default of 10 against a 0 - 9995 range, row 1 starts near its lower end
                ' here, whereas in the other families its default is in the thousands.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 9995"
                ' Row 2 default -500. The row 13 default set below is its magnitude, 500, and rows
                ' 17 and 18 are bounded at -500 and 500. The three values change together from
                ' case to case: 700 for 73, 900 for 74, 1600 for 82, 2100 for 83 and 2600 for 84.
                Main_Form.DataGridViewPRM.Item(4, 2).Value = -500
                ' The -500 default written above is 500 below zero, well inside this -9995 lower
                ' limit.
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-9995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 20"
                ' Rows 5 and 6 take 5 - 9995 here, the 9995 limit replacing 19995 in their range
                ' text too.
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 9995"
                ' Row 7's default 10 is no longer the top of its range: in this family the range
                ' is 5 - 20, so 10 sits inside it rather than at its end.
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 20"
                ' A range of 0 - 0 leaves 0 as the only value inside it.
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 0"
                ' The same language rule applies, but both texts now say the item is unused, for
                ' rows 8 to 12.
                If select_language = 1 Then
                    ' Both language branches here write one repeated string to rows 8 to 12, so
                    ' the text depends on select_language but not on the row.
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "unused"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "未使用"
                End If
                ' Rows 9 to 12 collapse to 0 - 0 and their defaults below are 0, so the syokika
                ' block writes 0 into their current values.
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "0 - 0"
                ' These zero defaults are the only values a 0 - 0 range admits, so default and
                ' range agree for rows 9 to 12.
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 0
                ' 500 is the magnitude of the row 2 default -500 and bounds rows 17 and 18.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 500
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 9995"
                ' The -500 - 500 bounds are the row 13 default mirrored around zero, as in the
                ' other families, but here row 1's default no longer shares that value.
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-500 - 500"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-500 - 500"
                ' -9995 to 9995, following the 9995 limit of rows 1 and 2 in this family.
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-9995 - 9995"
                ' Row 21 keeps 5 - 50 in this family, the same text as in the speed family rather
                ' than the CCD family's 10 - 100.
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    ' Row 1 current is 10, not the row 13 value. In this family rows 1 and 13 no
                    ' longer share a default.
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 10
                    ' Row 2 current is set to -500, a negative value, whereas in the first two
                    ' families this cell always receives 0.
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = -500
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    ' Rows 9 to 12 current values become 0, inside their 0 - 0 range; with syokika
                    ' False they keep whatever an earlier call left, such as 10 or 20 from another
                    ' family.
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 0
                    ' With saisyo True, the copy after the Select writes 10 and 500 again into the
                    ' current cells of rows 1 and 13, the same pair this block has just written.
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 500
                End If
            ' Same as case 72 with 700 in place of 500 for the row 2, row 13 and row 17 and 18
            ' values. Row 4 here allows 5 - 30, while rows 7 and 14 stay at 5 - 20.
            Case 73 'ＣＣＤ超高
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 10
                ' Row 1 keeps the 10 default and 0 - 9995 range of case 72; only the row 2, 13, 17
                ' and 18 numbers and row 4's range change in this case.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 9995"
                ' -700 pairs with the row 13 default 700 and the -700 - 700 bounds of rows 17 and
                ' 18.
                Main_Form.DataGridViewPRM.Item(4, 2).Value = -700
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-9995 - 0"
                ' 5 - 30 is wider than row 7's 5 - 20, so rows 4 and 7 carry different range texts
                ' here and in case 83, while in the other cases they carry the same text.
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 30"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 0"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "unused"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "未使用"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 0
                ' 700 for row 13, the magnitude of the -700 row 2 default written above.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 700
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-700 - 700"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-700 - 700"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-9995 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 10
                    ' Row 2 current -700 matches column 4; the saisyo copy would write the same
                    ' -700.
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = -700
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 700
                End If
            ' Same as case 72 with 900 in place of 500. Row 4 is back to 5 - 20.
            Case 74 'ＣＣＤ超高
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 9995"
                ' -900 pairs with the row 13 default 900 and the -900 - 900 bounds of rows 17 and
                ' 18.
                Main_Form.DataGridViewPRM.Item(4, 2).Value = -900
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-9995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 0"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "unused"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "未使用"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 0
                ' 900 for row 13, giving rows 17 and 18 a span of 1800 from -900 to 900.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 900
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-900 - 900"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-900 - 900"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-9995 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 10
                    ' Row 2 current -900, inside its -9995 - 0 range.
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = -900
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 900
                End If
            ' Same layout as case 72 with 1600: row 2 default -1600, row 13 default 1600, and rows
            ' 17 and 18 bounded at -1600 and 1600.
            Case 82 'ＣＣＤ超低
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 10
                ' Cases 82 to 84 repeat the layout of cases 72 to 74 with larger magnitudes, 1600,
                ' 2100 and 2600; the range texts of rows 1 and 2 are unchanged.
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 9995"
                ' -1600 pairs with the row 13 default 1600 and the -1600 - 1600 bounds of rows 17
                ' and 18.
                Main_Form.DataGridViewPRM.Item(4, 2).Value = -1600
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-9995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 0"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "unused"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "未使用"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 0
                ' 1600 for row 13, inside 5 - 9995; rows 17 and 18 span 3200, from -1600 to 1600.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 1600
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-1600 - 1600"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-1600 - 1600"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-9995 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 10
                    ' Row 2 current -1600, the negative default of this case.
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = -1600
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 1600
                End If
            ' Same layout as case 82 with 2100. Row 4 allows 5 - 30 here, as in case 73.
            Case 83 'ＣＣＤ超低
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 9995"
                ' -2100 pairs with the row 13 default 2100 and the -2100 - 2100 bounds of rows 17
                ' and 18.
                Main_Form.DataGridViewPRM.Item(4, 2).Value = -2100
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-9995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 30"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 0"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "unused"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "未使用"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 0
                ' 2100 for row 13, inside 5 - 9995; rows 17 and 18 become -2100 - 2100.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 2100
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-2100 - 2100"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-2100 - 2100"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-9995 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 10
                    ' Row 2 current -2100, matching column 4 for row 2.
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = -2100
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 2100
                End If
            ' Same layout as case 82 with 2600, and row 4 at 5 - 20.
            Case 84 'ＣＣＤ超低
                'パラメータＧｒｉｄ初期入力 第1条件項目
                Main_Form.DataGridViewPRM.Item(4, 1).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 1).Value = "0 - 9995"
                ' -2600 pairs with the row 13 default 2600 and the -2600 - 2600 bounds of rows 17
                ' and 18.
                Main_Form.DataGridViewPRM.Item(4, 2).Value = -2600
                ' -9995 - 0 still leaves room for the largest negative default in the routine, the
                ' -2600 written just above.
                Main_Form.DataGridViewPRM.Item(2, 2).Value = "-9995 - 0"
                Main_Form.DataGridViewPRM.Item(2, 4).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 5).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 6).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(4, 7).Value = 10
                Main_Form.DataGridViewPRM.Item(2, 7).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 8).Value = "0 - 0"
                If select_language = 1 Then
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "unused"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "unused"
                Else
                    Main_Form.DataGridViewPRM.Item(5, 8).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 9).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 10).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 11).Value = "未使用"
                    Main_Form.DataGridViewPRM.Item(5, 12).Value = "未使用"
                End If
                Main_Form.DataGridViewPRM.Item(2, 9).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 10).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 11).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(2, 12).Value = "0 - 0"
                Main_Form.DataGridViewPRM.Item(4, 9).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 10).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 11).Value = 0
                Main_Form.DataGridViewPRM.Item(4, 12).Value = 0
                ' 2600 is the largest row 13 default in this family; rows 17 and 18 get -2600 -
                ' 2600, a span of 5200.
                Main_Form.DataGridViewPRM.Item(4, 13).Value = 2600
                Main_Form.DataGridViewPRM.Item(2, 13).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 14).Value = "5 - 20"
                Main_Form.DataGridViewPRM.Item(2, 15).Value = "5 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 17).Value = "-2600 - 2600"
                Main_Form.DataGridViewPRM.Item(2, 18).Value = "-2600 - 2600"
                Main_Form.DataGridViewPRM.Item(2, 20).Value = "-9995 - 9995"
                Main_Form.DataGridViewPRM.Item(2, 21).Value = "5 - 50"
                '初期化なら現在設定値も入れる
                If syokika = True Then
                    Main_Form.DataGridViewPRM.Item(1, 1).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 2).Value = -2600
                    Main_Form.DataGridViewPRM.Item(1, 7).Value = 10
                    Main_Form.DataGridViewPRM.Item(1, 9).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 10).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 11).Value = 0
                    Main_Form.DataGridViewPRM.Item(1, 12).Value = 0
                    ' Row 13 current 2600 is the last write of the last case; after it control
                    ' leaves the Select and reaches the saisyo test.
                    Main_Form.DataGridViewPRM.Item(1, 13).Value = 2600
                End If

        End Select
        ' Runs after the Select, so with both flags set this copy replaces whatever the syokika
        ' block put into rows 1, 2, 7 and 13. Rows 9 to 12 are not copied here; their current
        ' values come only from the syokika block. If no case matched, this copies whatever column
        ' 4 held from an earlier call, not values for Robo_No.
        If saisyo = True Then
            ' Row 0 column 4 was set from Robo_No at the start, so this puts the model number into
            ' the current column as well.
            Main_Form.DataGridViewPRM.Item(1, 0).Value = Main_Form.DataGridViewPRM.Item(4, 0).Value
            ' Each copy assigns a column 4 cell's Value object straight to column 1, so after a
            ' matched case the current column receives the Integer the case stored, not a text
            ' form of it.
            Main_Form.DataGridViewPRM.Item(1, 1).Value = Main_Form.DataGridViewPRM.Item(4, 1).Value
            ' Row 2 current takes the column 4 value for row 2, which is 0 in the first two
            ' families and the case's negative default, such as -500 for case 72, in the third.
            Main_Form.DataGridViewPRM.Item(1, 2).Value = Main_Form.DataGridViewPRM.Item(4, 2).Value
            ' Row 7 current receives 10 in the speed and 9995 families and 20 in the CCD family,
            ' depending on which case last wrote column 4.
            Main_Form.DataGridViewPRM.Item(1, 7).Value = Main_Form.DataGridViewPRM.Item(4, 7).Value
            ' Row 13 is the last cell copied. Rows 4, 5, 6, 8, 14, 15 and 17 to 21 never get a
            ' column 4 value from this routine, so none of them takes part in the copy.
            Main_Form.DataGridViewPRM.Item(1, 13).Value = Main_Form.DataGridViewPRM.Item(4, 13).Value
        End If
' Reached both by the normal end of the method and by the On Error jump, so nothing after the
' Select can tell a full fill from a partial one.
L0:
    End Sub
End Module
