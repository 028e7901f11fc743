''' <summary>
''' Applies fixed pixel layouts to four forms: each public Sub sets one form's scaling mode, client
''' size and the location, size, margin and padding of its controls, and the Main_Form Sub also
''' sizes strip and menu items and grid columns. All four Subs reach the forms through their Visual
''' Basic default instances, so they change the instance that the form's type name refers to and not
''' any separately constructed copy of that form. The Subs share no state and do not call each
''' other, so each can run on its own, and running one twice reapplies the same values. Any property
''' not assigned here keeps whatever value it had before the call.
''' </summary>
Module SizeSelect
    '***************************************************
    'com_set_form用
    Public Sub com_set_form_size_select()

        'フォーム全体設定
        ComSetForm.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        ' Lays out ComSetForm. With AutoScaleMode set to None the form does not rescale its
        ' controls for font or DPI changes, so every Point and Size in this Sub is used as raw
        ' pixels. The 7 by 18 AutoScaleDimensions assigned just before records a base size but
        ' drives no scaling while the mode stays None.
        ComSetForm.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        ' ClientSize is the area inside the border and title bar. In the same coordinates,
        ' GroupBox1 spans y 24 to 126 (24 + 102), GroupBox2 spans 149 to 237 (149 + 88) and
        ' COM_SET spans 260 to 304 (260 + 44), so the stack ends 11 pixels above the 315-pixel
        ' bottom.
        ComSetForm.ClientSize = New System.Drawing.Size(328, 315)
        ' Padding(3, 4, 3, 4) means left 3, top 4, right 3, bottom 4. A Margin like this only
        ' affects placement when a layout container or docking arranges the control, so with the
        ' fixed Location values used throughout this module it does not shift anything.
        ComSetForm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)

        'コンボボックス
        ComSetForm.COM_BOX.Location = New System.Drawing.Point(50, 42)
        ' Locations are relative to each control's own parent container, not to the form, so
        ' COM_BOX at (50, 42) and ComboBox1 at (70, 37) only line up with the group boxes if they
        ' share a parent with them.
        ComSetForm.COM_BOX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ComSetForm.ComboBox1.Location = New System.Drawing.Point(70, 37)
        ' ComboBox1 gets a location and margin here but no Size, so its width and height stay as
        ' they were before this call; only COM_BOX is resized, to 125 by 26.
        ComSetForm.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ComSetForm.COM_BOX.Size = New System.Drawing.Size(125, 26)

        'グループボックス
        ComSetForm.GroupBox2.Location = New System.Drawing.Point(50, 149)
        ComSetForm.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' Padding, unlike Margin, is space inside the container: it sets the gap that docked
        ' children keep from the group box's inner edge.
        ComSetForm.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' GroupBox2 and GroupBox1 share x = 50 and width 217, so their left and right edges line
        ' up at 50 and 267.
        ComSetForm.GroupBox2.Size = New System.Drawing.Size(217, 88)
        ComSetForm.GroupBox1.Location = New System.Drawing.Point(50, 24)
        ComSetForm.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ComSetForm.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ComSetForm.GroupBox1.Size = New System.Drawing.Size(217, 102)

        'ボタン
        ComSetForm.COM_SET.Location = New System.Drawing.Point(102, 260)
        ComSetForm.COM_SET.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' COM_SET is centred horizontally on the form: 102 + 124 / 2 = 164, half of the 328-pixel
        ' client width.
        ComSetForm.COM_SET.Size = New System.Drawing.Size(124, 44)

    End Sub

    '*********************************************
    'dg_chain_check用
    Public Sub dg_chain_check_form_size_select()
        'フォーム全体設定
        DG_Chain_Check.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        ' Lays out DG_Chain_Check with the same unscaled pixel rule as ComSetForm; its client area
        ' is 400 by 520 to hold the two columns of check boxes placed below.
        DG_Chain_Check.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        DG_Chain_Check.ClientSize = New System.Drawing.Size(400, 520)
        DG_Chain_Check.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)

        'グループボックス
        DG_Chain_Check.GroupBox1.Location = New System.Drawing.Point(30, 19)
        DG_Chain_Check.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' GroupBox1 spans x 30 to 358 and y 19 to 469 (19 + 450), leaving 51 pixels beneath it
        ' inside the 520-pixel client height.
        DG_Chain_Check.GroupBox1.Size = New System.Drawing.Size(328, 450)

        'プログレスバー
        DG_Chain_Check.ProgressBar1.Location = New System.Drawing.Point(17, 392)
        DG_Chain_Check.ProgressBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' ProgressBar1 spans y 392 to 414, below Label1 at y 360 and below the last check-box row,
        ' which ends at 320 + 33 = 353.
        DG_Chain_Check.ProgressBar1.Size = New System.Drawing.Size(282, 22)

        'ラベル
        DG_Chain_Check.Label1.AutoSize = True
        ' AutoSize is turned on before the Size assignment; with AutoSize on, the label measures
        ' its own text to set its size, so the 145 by 33 value below is an initial size that the
        ' label may replace.
        DG_Chain_Check.Label1.Location = New System.Drawing.Point(113, 360)
        DG_Chain_Check.Label1.Size = New System.Drawing.Size(145, 33)

        'チェックボックス
        DG_Chain_Check.CheckBox0.Location = New System.Drawing.Point(17, 40)
        ' The sixteen check boxes form two columns of eight, each 145 by 33: CheckBox0 to
        ' CheckBox7 at x 17 and CheckBox8 to CheckBox15 at x 169, each column starting at y 40 and
        ' stepping 40 pixels, so CheckBoxN sits at y = 40 + 40 × (N mod 8); for CheckBox9 that
        ' gives 40 + 40 × 1 = 80.
        DG_Chain_Check.CheckBox0.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox0.Size = New System.Drawing.Size(145, 33)
        ' Rows are 40 pixels apart but each box is 33 high, which leaves a 7-pixel gap between
        ' vertical neighbours.
        DG_Chain_Check.CheckBox1.Location = New System.Drawing.Point(17, 80)
        DG_Chain_Check.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox1.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox2.Location = New System.Drawing.Point(17, 120)
        DG_Chain_Check.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox2.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox3.Location = New System.Drawing.Point(17, 160)
        DG_Chain_Check.CheckBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox3.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox4.Location = New System.Drawing.Point(17, 200)
        DG_Chain_Check.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox4.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox5.Location = New System.Drawing.Point(17, 240)
        DG_Chain_Check.CheckBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox5.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox6.Location = New System.Drawing.Point(17, 280)
        DG_Chain_Check.CheckBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox6.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox7.Location = New System.Drawing.Point(17, 320)
        DG_Chain_Check.CheckBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox7.Size = New System.Drawing.Size(145, 33)
        ' The second column starts at x 169; the first column ends at 17 + 145 = 162, so the
        ' columns are 7 pixels apart, and the second ends at 169 + 145 = 314.
        DG_Chain_Check.CheckBox8.Location = New System.Drawing.Point(169, 40)
        DG_Chain_Check.CheckBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox8.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox9.Location = New System.Drawing.Point(169, 80)
        DG_Chain_Check.CheckBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox9.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox10.Location = New System.Drawing.Point(169, 120)
        DG_Chain_Check.CheckBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox10.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox11.Location = New System.Drawing.Point(169, 160)
        DG_Chain_Check.CheckBox11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox11.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox12.Location = New System.Drawing.Point(169, 200)
        DG_Chain_Check.CheckBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox12.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox13.Location = New System.Drawing.Point(169, 240)
        DG_Chain_Check.CheckBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox13.Size = New System.Drawing.Size(145, 33)
        DG_Chain_Check.CheckBox14.Location = New System.Drawing.Point(169, 280)
        DG_Chain_Check.CheckBox14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox14.Size = New System.Drawing.Size(145, 33)
        ' CheckBox15 closes the second column at y 320, level with CheckBox7. Another row would
        ' fall at y 360, where Label1 is already placed, so adding boxes means moving Label1 and
        ' ProgressBar1 as well.
        DG_Chain_Check.CheckBox15.Location = New System.Drawing.Point(169, 320)
        DG_Chain_Check.CheckBox15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DG_Chain_Check.CheckBox15.Size = New System.Drawing.Size(145, 33)
    End Sub

    '***********************************************
    'select_form_select_controller用
    Public Sub select_form_select_controller_form_size_select()

        'フォーム全体設定
        SelectForm_SelectController.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        ' Lays out SelectForm_SelectController, again as unscaled pixels.
        SelectForm_SelectController.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        SelectForm_SelectController.ClientSize = New System.Drawing.Size(331, 306)
        SelectForm_SelectController.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' MaximumSize and MinimumSize are both 347 by 344, so the user cannot resize this form.
        ' They bound the outer size, which includes border and title bar, and are therefore 16
        ' wider and 38 taller than the 331 by 306 client size set just above.
        SelectForm_SelectController.MaximumSize = New System.Drawing.Size(347, 344)
        SelectForm_SelectController.MinimumSize = New System.Drawing.Size(347, 344)

        'グループボックス
        SelectForm_SelectController.GroupBox1.Location = New System.Drawing.Point(43, 130)
        SelectForm_SelectController.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        SelectForm_SelectController.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' GroupBox1 spans y 130 to 218, below GroupBox2, which spans 18 to 106; both run from x 43
        ' to 293 (43 + 250).
        SelectForm_SelectController.GroupBox1.Size = New System.Drawing.Size(250, 88)
        SelectForm_SelectController.Label1.Location = New System.Drawing.Point(19, 47)
        ' Label1 ends at x 19 + 117 = 136 and SelectController starts at 142, a 6-pixel gap
        ' between the label and the control beside it.
        SelectForm_SelectController.Label1.Size = New System.Drawing.Size(117, 18)
        SelectForm_SelectController.SelectController.Location = New System.Drawing.Point(142, 44)
        SelectForm_SelectController.SelectController.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        SelectForm_SelectController.SelectController.Size = New System.Drawing.Size(45, 26)

        SelectForm_SelectController.GroupBox2.Location = New System.Drawing.Point(43, 18)
        SelectForm_SelectController.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        SelectForm_SelectController.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        SelectForm_SelectController.GroupBox2.Size = New System.Drawing.Size(250, 88)
        SelectForm_SelectController.SelectForm.Location = New System.Drawing.Point(54, 33)
        SelectForm_SelectController.SelectForm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' MaxDropDownItems = 16 limits the opened SelectForm list to 16 visible entries; longer
        ' lists scroll.
        SelectForm_SelectController.SelectForm.MaxDropDownItems = 16
        SelectForm_SelectController.SelectForm.Size = New System.Drawing.Size(146, 26)

        'ボタン
        SelectForm_SelectController.COM_SET.Location = New System.Drawing.Point(102, 238)
        SelectForm_SelectController.COM_SET.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' COM_SET spans y 238 to 282, 20 pixels below GroupBox1's bottom edge at 218, and has the
        ' same 124 by 44 size as the COM_SET button on ComSetForm.
        SelectForm_SelectController.COM_SET.Size = New System.Drawing.Size(124, 44)

    End Sub

    '**********************************************************************************************
    'select_form_main_form用
    Public Sub select_form_main_form_size_select()
        'フォーム全体設定
        Main_Form.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        '------------------------------------------------------------
        Main_Form.ToolStrip2.Location = New System.Drawing.Point(0, 665)
        ' Lays out Main_Form. AutoScaleMode is set to None before any control is touched, so
        ' nothing below is rescaled; AutoScaleDimensions, ClientSize and the size limits come at
        ' the end of the Sub. ToolStrip2 spans y 665 to 692 (665 + 27), ending exactly at the
        ' bottom of the 984 by 692 client area.
        Main_Form.ToolStrip2.Size = New System.Drawing.Size(984, 27)


        ' Items inside a strip get only a Size here; the strip's own layout places them one after
        ' another, so changing a width shifts every item that follows it.
        Main_Form.ToolStripLabel2.Size = New System.Drawing.Size(125, 22)
        ' Separators are 6 wide and as tall as their strip: 27 in ToolStrip2 and 26 in ToolStrip1
        ' below.
        Main_Form.ToolStripSeparator9.Size = New System.Drawing.Size(6, 27)
        Main_Form.COM_Hyouji.Size = New System.Drawing.Size(46, 24)
        Main_Form.ToolStripSeparator10.Size = New System.Drawing.Size(6, 27)
        Main_Form.Clock.Size = New System.Drawing.Size(280, 22)
        Main_Form.ToolStripSeparator11.Size = New System.Drawing.Size(6, 27)
        Main_Form.Clock_Hyouji.Size = New System.Drawing.Size(173, 24)
        '-------------------------------------------------------------------------
        Main_Form.ToolStrip1.Location = New System.Drawing.Point(0, 28)
        ' ToolStrip1 starts at y 28, right under MenuStrip1 (0 + 28), and ends at 54; the menu and
        ' both strips span the full 984-pixel client width.
        Main_Form.ToolStrip1.Size = New System.Drawing.Size(984, 26)

        ' Most items in this strip are 23 by 23 squares; PRM0_Text, ToolStripLabel1 and Act_No get
        ' widths of 150, 117 and 46 instead.
        Main_Form.New_Data.Size = New System.Drawing.Size(23, 23)
        Main_Form.Data_Open.Size = New System.Drawing.Size(23, 23)
        Main_Form.Data_Save.Size = New System.Drawing.Size(23, 23)
        Main_Form.ToolStripSeparator1.Size = New System.Drawing.Size(6, 26)
        Main_Form.W_PNT.Size = New System.Drawing.Size(23, 23)
        Main_Form.W_PRM.Size = New System.Drawing.Size(23, 23)
        Main_Form.ToolStripSeparator4.Size = New System.Drawing.Size(6, 26)
        Main_Form.PNT.Size = New System.Drawing.Size(23, 23)
        Main_Form.PRM.Size = New System.Drawing.Size(23, 23)
        Main_Form.R_ERR.Size = New System.Drawing.Size(23, 23)
        Main_Form.ToolStripSeparator5.Size = New System.Drawing.Size(6, 26)
        Main_Form.PRM0_Text.Size = New System.Drawing.Size(150, 26)
        Main_Form.I_PNT.Size = New System.Drawing.Size(23, 23)
        Main_Form.I_PRM.Size = New System.Drawing.Size(23, 23)
        Main_Form.I_ERR.Size = New System.Drawing.Size(23, 23)
        Main_Form.MOMCH.Size = New System.Drawing.Size(23, 23)
        Main_Form.ToolStripSeparator7.Size = New System.Drawing.Size(6, 26)
        Main_Form.VERIFICATION.Size = New System.Drawing.Size(23, 23)
        Main_Form.ToolStripSeparator2.Size = New System.Drawing.Size(6, 26)
        Main_Form.COM_SETTEI.Size = New System.Drawing.Size(23, 23)
        Main_Form.ToolStripSeparator3.Size = New System.Drawing.Size(6, 26)
        Main_Form.ToolStripLabel1.Size = New System.Drawing.Size(117, 23)
        Main_Form.Act_No.Size = New System.Drawing.Size(46, 26)
        Main_Form.Cont_Check.Size = New System.Drawing.Size(23, 23)
        Main_Form.ToolStripSeparator8.Size = New System.Drawing.Size(6, 26)
        Main_Form.Ver.Size = New System.Drawing.Size(23, 23)
        '-------------------------------------------------------------------------

        Main_Form.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        ' Padding(7, 3, 0, 3) gives MenuStrip1 7 pixels inside on the left, 3 above and below, and
        ' none on the right.
        Main_Form.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 3, 0, 3)
        Main_Form.MenuStrip1.Size = New System.Drawing.Size(984, 28)

        ' Menu entries come in runs that share one width (172, 240, 144, 182 or 165 pixels) so the
        ' entries of each run line up; the 6-pixel-high entries in the 240-wide run use 237.
        Main_Form.ToolStripMenuItem1.Size = New System.Drawing.Size(85, 22)
        Main_Form.新規作成ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Main_Form.開くToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Main_Form.保存ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Main_Form.閉じるToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Main_Form.ToolStripMenuItem2.Size = New System.Drawing.Size(74, 22)
        Main_Form.送信ポイントToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Main_Form.送信パラメータToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        ' ToolStripMenuItem3 is 237 by 6, the same shape as ToolStripSeparator6 further down,
        ' three pixels narrower than the 240-wide entries around it.
        Main_Form.ToolStripMenuItem3.Size = New System.Drawing.Size(237, 6)
        Main_Form.受信ポイントToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Main_Form.受信パラメータToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Main_Form.ToolStripMenuItem4.Size = New System.Drawing.Size(237, 6)
        Main_Form.エラー履歴取得ToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Main_Form.ToolStripMenuItem7.Size = New System.Drawing.Size(237, 6)
        Main_Form.初期化ポイントToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Main_Form.初期化パラメータToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Main_Form.ハンドToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        ' The EW2H and EW2G entries all share 144 by 22; a new entry in this run needs the same
        ' size to stay aligned.
        Main_Form.EW2H8ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2H18ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2H28ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2HL8ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2HL18ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2HL28ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.スライダToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Main_Form.EW2G10ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G10S10ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G10S30ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G10S50ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G10H10ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G10H30ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G10H50ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G12ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G12S20ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G12S40ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G12S60ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G12S80ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G12H20ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G12H40ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G12H60ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G12H80ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G16ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G16S20ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G16S40ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G16S60ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G16S100ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G16H20ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G16H40ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G16H60ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.EW2G16H100ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Main_Form.初期化エラー履歴ToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Main_Form.ToolStripMenuItem5.Size = New System.Drawing.Size(237, 6)
        Main_Form.照合ToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Main_Form.ToolStripSeparator6.Size = New System.Drawing.Size(237, 6)
        Main_Form.COM設定ToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Main_Form.ToolStripMenuItem6.Size = New System.Drawing.Size(237, 6)
        Main_Form.RS485アドレス取得ToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Main_Form.初期化パラメータToolStripMenuItem1.Size = New System.Drawing.Size(240, 22)
        Main_Form.ToolStripMenuItem8.Size = New System.Drawing.Size(75, 22)
        Main_Form.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Main_Form.運転ToolStripMenuItem.Size = New System.Drawing.Size(44, 22)
        Main_Form.原点復帰ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Main_Form.スタートToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Main_Form.ストップToolStripMenuItem.Size = New System.Drawing.Size(165, 22)

        '-----------------------------------------------------------------

        Main_Form.DataGridViewPNT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        ' ColumnHeadersHeightSizeMode AutoSize, set just above, makes the header row height follow
        ' its content, so no header height is assigned. DataGridViewPNT and DataGridViewPRM are
        ' both placed at (5, 4), each relative to its own parent.
        Main_Form.DataGridViewPNT.Location = New System.Drawing.Point(5, 4)
        Main_Form.DataGridViewPNT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' RowTemplate.Height = 21 applies to rows created from the template after this point; rows
        ' already in the grid keep their height.
        Main_Form.DataGridViewPNT.RowTemplate.Height = 21
        Main_Form.DataGridViewPNT.Size = New System.Drawing.Size(683, 167)
        ' DataGridViewPNT column widths: DataGridView_PNT 40, DataGridView_iti,
        ' DataGridView_sokudo and DataGridView_lebel 70 each, DataGridView_bikou 180, and the send
        ' and receive columns 30 each, 490 in all; DataGridView_mode gets no width here and keeps
        ' its previous one.
        Main_Form.DataGridView_PNT.Width = 40
        ' Resizable False stops the user from dragging this column's edge; in this grid only
        ' DataGridView_sendPnt and DataGridView_receivePnt are left Resizable True.
        Main_Form.DataGridView_mode.Resizable = System.Windows.Forms.DataGridViewTriState.False
        Main_Form.DataGridView_iti.Resizable = System.Windows.Forms.DataGridViewTriState.False
        Main_Form.DataGridView_iti.Width = 70
        Main_Form.DataGridView_sokudo.Resizable = System.Windows.Forms.DataGridViewTriState.False
        Main_Form.DataGridView_sokudo.Width = 70
        Main_Form.DataGridView_lebel.Resizable = System.Windows.Forms.DataGridViewTriState.False
        Main_Form.DataGridView_lebel.Width = 70
        Main_Form.DataGridView_bikou.Resizable = System.Windows.Forms.DataGridViewTriState.False
        Main_Form.DataGridView_bikou.Width = 180
        Main_Form.DataGridView_sendPnt.Resizable = System.Windows.Forms.DataGridViewTriState.True
        Main_Form.DataGridView_sendPnt.Width = 30
        Main_Form.DataGridView_receivePnt.Resizable = System.Windows.Forms.DataGridViewTriState.True
        Main_Form.DataGridView_receivePnt.Width = 30
        Main_Form.DataGridViewPRM.Location = New System.Drawing.Point(5, 4)
        Main_Form.DataGridViewPRM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.DataGridViewPRM.RowTemplate.Height = 21
        ' DataGridViewPRM is 687 by 172, 4 pixels wider and 5 taller than DataGridViewPNT.
        Main_Form.DataGridViewPRM.Size = New System.Drawing.Size(687, 172)
        Main_Form.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.False
        Main_Form.Column1.Width = 80
        ' Column2 gets only Resizable here, so its width is whatever it was before the call;
        ' Column1, Column3, Column4, Column5 and Column6 are fixed at 80, 50, 160, 120 and 280.
        Main_Form.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.False
        Main_Form.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.False
        Main_Form.Column3.Width = 50
        Main_Form.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.False
        Main_Form.Column4.Width = 160
        Main_Form.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.False
        ' NotSortable keeps a header click on Column5 from sorting the rows by that column.
        Main_Form.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Main_Form.Column5.Width = 120
        Main_Form.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.False
        Main_Form.Column6.Width = 280

        ' The send and receive parameter columns are made resizable but get no width here, so
        ' their widths stay as before.
        Main_Form.DataGridView_sendPrm.Resizable = System.Windows.Forms.DataGridViewTriState.True
        Main_Form.DataGridView_receivePrm.Resizable = System.Windows.Forms.DataGridViewTriState.True


        '-------------------------------------------------------------------------------
        Main_Form.GroupBox6.Location = New System.Drawing.Point(26, 115)
        Main_Form.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' GroupBox6 starts at y 115, one pixel below GroupBox5's bottom edge at 8 + 106 = 114, and
        ' spans x 26 to 679.
        Main_Form.GroupBox6.Size = New System.Drawing.Size(653, 58)

        Main_Form.Size_Set.Location = New System.Drawing.Point(537, 22)
        Main_Form.Size_Set.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' Size_Set spans x 537 to 602, inside GroupBox6's 653-pixel width.
        Main_Form.Size_Set.Size = New System.Drawing.Size(65, 28)

        ' The two value entries mirror each other as a 150-wide label, a 62-wide box and a 26-wide
        ' label: Label9 (8 to 158), SIZE_Saidai_Iti (161 to 223) and Label10 (from 229) on the
        ' left; Label11 (264 to 414), SIZE_Saisyou_Iti (416 to 478) and Label12 (from 485) on the
        ' right.
        Main_Form.SIZE_Saisyou_Iti.Location = New System.Drawing.Point(416, 26)
        Main_Form.SIZE_Saisyou_Iti.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.SIZE_Saisyou_Iti.Size = New System.Drawing.Size(62, 21)

        Main_Form.Label11.Location = New System.Drawing.Point(264, 27)
        Main_Form.Label11.Size = New System.Drawing.Size(150, 20)

        Main_Form.Label12.Location = New System.Drawing.Point(485, 32)
        Main_Form.Label12.Size = New System.Drawing.Size(26, 16)

        Main_Form.SIZE_Saidai_Iti.Location = New System.Drawing.Point(161, 25)
        Main_Form.SIZE_Saidai_Iti.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.SIZE_Saidai_Iti.Size = New System.Drawing.Size(62, 21)

        Main_Form.Label9.Location = New System.Drawing.Point(8, 27)
        Main_Form.Label9.Size = New System.Drawing.Size(150, 20)

        Main_Form.Label10.Location = New System.Drawing.Point(229, 32)
        Main_Form.Label10.Size = New System.Drawing.Size(26, 16)

        '-------------------------------------------------------------------------------
        Main_Form.GroupBox5.Location = New System.Drawing.Point(202, 8)
        Main_Form.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' GroupBox5 spans x 202 to 694 and y 8 to 114.
        Main_Form.GroupBox5.Size = New System.Drawing.Size(492, 106)

        Main_Form.Label2.Location = New System.Drawing.Point(303, 26)
        Main_Form.Label2.Size = New System.Drawing.Size(32, 16)

        Main_Form.SIZE_Sokudo.Location = New System.Drawing.Point(266, 21)
        Main_Form.SIZE_Sokudo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' SIZE_Sokudo is 30 wide and ends at 266 + 30 = 296, 7 pixels before Label2 starts at x
        ' 303.
        Main_Form.SIZE_Sokudo.Size = New System.Drawing.Size(30, 21)

        Main_Form.Label8.Location = New System.Drawing.Point(174, 24)
        Main_Form.Label8.Size = New System.Drawing.Size(94, 18)

        Main_Form.Label7.Location = New System.Drawing.Point(336, 24)
        Main_Form.Label7.Size = New System.Drawing.Size(111, 18)

        Main_Form.SIZE_Saisyou.Location = New System.Drawing.Point(280, 56)
        Main_Form.SIZE_Saisyou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' SIZE_Saisyou and SIZE_Saidai are a pair, both 137 by 43 at y 56, at x 280 and 88, so the
        ' gap between them is 280 − (88 + 137) = 55 pixels.
        Main_Form.SIZE_Saisyou.Size = New System.Drawing.Size(137, 43)

        Main_Form.SIZE_Saidai.Location = New System.Drawing.Point(88, 56)
        Main_Form.SIZE_Saidai.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.SIZE_Saidai.Size = New System.Drawing.Size(137, 43)

        Main_Form.Label6.Location = New System.Drawing.Point(6, 24)
        Main_Form.Label6.Size = New System.Drawing.Size(73, 18)

        Main_Form.SIZE_Houkou.Location = New System.Drawing.Point(84, 21)
        Main_Form.SIZE_Houkou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' SIZE_Houkou starts at x 84, 5 pixels after Label6 ends at 6 + 73 = 79.
        Main_Form.SIZE_Houkou.Size = New System.Drawing.Size(83, 26)

        Main_Form.SIZE_Hajiryoku.Location = New System.Drawing.Point(450, 21)
        Main_Form.SIZE_Hajiryoku.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' SIZE_Hajiryoku at x 450 follows Label7, which ends at 336 + 111 = 447.
        Main_Form.SIZE_Hajiryoku.Size = New System.Drawing.Size(35, 23)

        Main_Form.SIZE_Mukou.Location = New System.Drawing.Point(97, 37)
        Main_Form.SIZE_Mukou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' SIZE_Mukou and SIZE_Yuukou are a same-sized pair, 78 by 45 at y 37; SIZE_Yuukou ends at
        ' 11 + 78 = 89, 8 pixels before SIZE_Mukou starts at 97.
        Main_Form.SIZE_Mukou.Size = New System.Drawing.Size(78, 45)

        Main_Form.SIZE_Yuukou.Location = New System.Drawing.Point(11, 37)
        Main_Form.SIZE_Yuukou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.SIZE_Yuukou.Size = New System.Drawing.Size(78, 45)

        '-----------------------------------------------------------------------------------
        Main_Form.GroupBox8.Location = New System.Drawing.Point(296, 414)
        Main_Form.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' GroupBox8 spans x 296 to 723 and y 414 to 559; GroupBox2, set further down, spans x 6 to
        ' 290 at the same y and height, leaving a 6-pixel gap between the two boxes.
        Main_Form.GroupBox8.Size = New System.Drawing.Size(427, 145)

        Main_Form.Label3.Location = New System.Drawing.Point(219, 58)
        Main_Form.Label3.Size = New System.Drawing.Size(201, 17)

        ' The 60 by 20 indicators form three columns at x 10, 80 and 150 on rows 25 pixels apart
        ' from y 18: O_READY, O_BUSY, O_INPOS and O_HOLD at x 10, I_P0 to I_P4 at x 80, and
        ' II_ORG, I_STOP, I_START and I_P5 at x 150. O_ZON alone sits at x 20, on the y 118 row.
        Main_Form.O_ZON.Location = New System.Drawing.Point(20, 118)
        Main_Form.O_ZON.Size = New System.Drawing.Size(60, 20)

        Main_Form.I_STOP.Location = New System.Drawing.Point(150, 43)
        Main_Form.I_STOP.Size = New System.Drawing.Size(60, 20)

        Main_Form.NG_Box.Location = New System.Drawing.Point(216, 79)
        Main_Form.NG_Box.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' NG_Box spans x 216 to 419 and y 79 to 140, below Label3 at y 58 to 75.
        Main_Form.NG_Box.Size = New System.Drawing.Size(203, 61)

        Main_Form.II_ORG.Location = New System.Drawing.Point(150, 18)
        Main_Form.II_ORG.Size = New System.Drawing.Size(60, 20)

        Main_Form.Label13.Location = New System.Drawing.Point(259, 40)
        Main_Form.Label13.Size = New System.Drawing.Size(116, 18)

        Main_Form.I_START.Location = New System.Drawing.Point(150, 68)
        Main_Form.I_START.Size = New System.Drawing.Size(60, 20)

        Main_Form.I_P0.Location = New System.Drawing.Point(80, 18)
        Main_Form.I_P0.Size = New System.Drawing.Size(60, 20)

        Main_Form.I_P1.Location = New System.Drawing.Point(80, 43)
        Main_Form.I_P1.Size = New System.Drawing.Size(60, 20)

        Main_Form.I_P2.Location = New System.Drawing.Point(80, 68)
        Main_Form.I_P2.Size = New System.Drawing.Size(60, 20)

        Main_Form.I_P3.Location = New System.Drawing.Point(80, 93)
        Main_Form.I_P3.Size = New System.Drawing.Size(60, 20)

        Main_Form.I_P4.Location = New System.Drawing.Point(80, 118)
        Main_Form.I_P4.Size = New System.Drawing.Size(60, 20)

        Main_Form.I_P5.Location = New System.Drawing.Point(150, 93)
        Main_Form.I_P5.Size = New System.Drawing.Size(60, 20)

        Main_Form.O_HOLD.Location = New System.Drawing.Point(10, 93)
        Main_Form.O_HOLD.Size = New System.Drawing.Size(60, 20)

        Main_Form.O_INPOS.Location = New System.Drawing.Point(10, 68)
        Main_Form.O_INPOS.Size = New System.Drawing.Size(60, 20)

        Main_Form.O_BUSY.Location = New System.Drawing.Point(10, 43)
        Main_Form.O_BUSY.Size = New System.Drawing.Size(60, 20)

        Main_Form.O_READY.Location = New System.Drawing.Point(10, 18)
        Main_Form.O_READY.Size = New System.Drawing.Size(60, 20)

        Main_Form.DEMOSTOP.Location = New System.Drawing.Point(206, 53)
        Main_Form.DEMOSTOP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.DEMOSTOP.Size = New System.Drawing.Size(73, 22)

        Main_Form.DEMOSTART.Location = New System.Drawing.Point(136, 53)
        Main_Form.DEMOSTART.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.DEMOSTART.Size = New System.Drawing.Size(71, 23)

        '------------------------------------------------------------------------------------------
        Main_Form.GroupBox1.Location = New System.Drawing.Point(394, 8)
        Main_Form.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' GroupBox7 (x 6 to 208), GroupBox10 (214 to 388) and GroupBox1 (394 to 668) sit side by
        ' side at y 8 with 6-pixel gaps; GroupBox7 and GroupBox1 are 118 tall, GroupBox10 is 86.
        Main_Form.GroupBox1.Size = New System.Drawing.Size(274, 118)

        ' Teach_Set and Teach_Pos receive only a location, so their sizes stay as they were before
        ' the call.
        Main_Form.Teach_Set.Location = New System.Drawing.Point(192, 72)
        Main_Form.Teach_Set.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)

        Main_Form.Kai.Location = New System.Drawing.Point(16, 26)
        Main_Form.Kai.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' Kai and Hei are both 100 by 30 at y 26; Kai ends at 16 + 100 = 116, 12 pixels before Hei
        ' starts at 128.
        Main_Form.Kai.Size = New System.Drawing.Size(100, 30)

        Main_Form.Hei.Location = New System.Drawing.Point(128, 26)
        Main_Form.Hei.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.Hei.Size = New System.Drawing.Size(100, 30)

        Main_Form.teach_label_mm.Location = New System.Drawing.Point(142, 84)
        Main_Form.teach_label_mm.Size = New System.Drawing.Size(34, 17)

        Main_Form.Teach_Pos.Location = New System.Drawing.Point(36, 75)

        '------------------------------------------------------------------------------------------
        Main_Form.GroupBox10.Location = New System.Drawing.Point(214, 8)
        Main_Form.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GroupBox10.Size = New System.Drawing.Size(174, 86)

        Main_Form.Kasou.Location = New System.Drawing.Point(14, 52)
        Main_Form.Kasou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' Mokuhyou and Kasou share x 14 and the size 140 by 22, stacked 30 pixels apart at y 22
        ' and 52.
        Main_Form.Kasou.Size = New System.Drawing.Size(140, 22)

        Main_Form.Mokuhyou.Location = New System.Drawing.Point(14, 22)
        Main_Form.Mokuhyou.Size = New System.Drawing.Size(140, 22)

        '-----------------------------------------------------------------------------------------
        Main_Form.GroupBox7.Location = New System.Drawing.Point(6, 8)
        Main_Form.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GroupBox7.Size = New System.Drawing.Size(202, 118)

        Main_Form.Teach_Input.Location = New System.Drawing.Point(14, 82)
        ' Suuti_Input, Direct_Input and Teach_Input follow the same 30-pixel rhythm at y 22, 52
        ' and 82, all at x 14; Direct_Input is 134 wide, the other two 170.
        Main_Form.Teach_Input.Size = New System.Drawing.Size(170, 22)

        Main_Form.Direct_Input.Location = New System.Drawing.Point(14, 52)
        Main_Form.Direct_Input.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.Direct_Input.Size = New System.Drawing.Size(134, 22)

        Main_Form.Suuti_Input.Location = New System.Drawing.Point(14, 22)
        Main_Form.Suuti_Input.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.Suuti_Input.Size = New System.Drawing.Size(170, 22)

        '--------------------------------------------------------------------------------------------
        Main_Form.position_label_mm.Location = New System.Drawing.Point(238, 110)
        ' position_label_mm at x 238 sits 6 pixels after NOW_POS, which spans 152 to 232.
        Main_Form.position_label_mm.Size = New System.Drawing.Size(31, 20)

        Main_Form.NOW_POS.Location = New System.Drawing.Point(152, 101)
        Main_Form.NOW_POS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.NOW_POS.Size = New System.Drawing.Size(80, 29)

        '--------------------------------------------------------------------------------------------
        Main_Form.GroupBox2.Location = New System.Drawing.Point(6, 414)
        Main_Form.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' Inside this area ORG, MOVP and STOP_C form a column of 126-wide buttons at y 26, 63 and
        ' 100, 37 pixels apart.
        Main_Form.GroupBox2.Size = New System.Drawing.Size(284, 145)

        Main_Form.SelectNoLabel.Location = New System.Drawing.Point(242, 29)
        ' SelectNoLabel starts at x 242, exactly where Label16 ends (142 + 100).
        Main_Form.SelectNoLabel.Size = New System.Drawing.Size(32, 22)

        Main_Form.Label16.Location = New System.Drawing.Point(142, 32)
        Main_Form.Label16.Size = New System.Drawing.Size(100, 18)

        Main_Form.Label4.Location = New System.Drawing.Point(145, 80)
        Main_Form.Label4.Size = New System.Drawing.Size(121, 18)

        Main_Form.STOP_C.Location = New System.Drawing.Point(7, 100)
        Main_Form.STOP_C.Size = New System.Drawing.Size(126, 30)

        Main_Form.MOVP.Location = New System.Drawing.Point(6, 63)
        Main_Form.MOVP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.MOVP.Size = New System.Drawing.Size(126, 30)

        Main_Form.ORG.Location = New System.Drawing.Point(7, 26)
        Main_Form.ORG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.ORG.Size = New System.Drawing.Size(126, 31)

        '--------------------------------------------------------------------------------------------
        Main_Form.ProgressBar1.Location = New System.Drawing.Point(6, 563)
        Main_Form.ProgressBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' ProgressBar1 spans y 563 to 577, 4 pixels under the group-box row ending at 559, and is
        ' 717 wide, the same as SettingTabControl and CalTeachTabControl.
        Main_Form.ProgressBar1.Size = New System.Drawing.Size(717, 14)

        Main_Form.Label15.Location = New System.Drawing.Point(15, 3)
        Main_Form.Label15.Size = New System.Drawing.Size(92, 18)

        ' Err_Rireki1 to Err_Rireki4 are all 150 high, with widths 45, 200, 45 and 200.
        ' Err_Rireki1 spans x 80 to 125, Err_Rireki2 130 to 330 and Err_Rireki4 440 to 640, all at
        ' y 25; Err_Rireki3 gets no location here and keeps its previous one.
        Main_Form.Err_Rireki2.Location = New System.Drawing.Point(130, 25)
        Main_Form.Err_Rireki2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.Err_Rireki2.Size = New System.Drawing.Size(200, 150)

        Main_Form.Label14.Location = New System.Drawing.Point(813, 67)
        Main_Form.Label14.Size = New System.Drawing.Size(92, 18)

        Main_Form.受信データ.Location = New System.Drawing.Point(742, 89)
        Main_Form.受信データ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' 受信データ spans x 742 to 982 and y 89 to 626, to the right of MainTabControl, which ends at
        ' x 0 + 740 = 740.
        Main_Form.受信データ.Size = New System.Drawing.Size(240, 537)

        '--------------------------------------------------------------------------------------------
        Main_Form.SettingTabControl.Location = New System.Drawing.Point(6, 3)
        Main_Form.SettingTabControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' SettingTabControl spans y 3 to 213 and CalTeachTabControl, set further down, spans 215
        ' to 414, so the two tab controls, the group-box row at 414 and ProgressBar1 stack
        ' downward without overlapping.
        Main_Form.SettingTabControl.Size = New System.Drawing.Size(717, 210)

        '--------------------------------------------------------------------------------------------

        Main_Form.PointTabPage.Location = New System.Drawing.Point(4, 25)
        Main_Form.PointTabPage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.PointTabPage.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' These 709 by 181 pages at (4, 25) fit the 717 by 210 SettingTabControl: 4 + 709 + 4 =
        ' 717 across and 25 + 181 + 4 = 210 down, leaving 25 pixels at the top for the tab
        ' headers.
        Main_Form.PointTabPage.Size = New System.Drawing.Size(709, 181)

        Main_Form.ParameterTabPage.Location = New System.Drawing.Point(4, 25)
        Main_Form.ParameterTabPage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.ParameterTabPage.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.ParameterTabPage.Size = New System.Drawing.Size(709, 181)

        Main_Form.GripPointTabPage.Location = New System.Drawing.Point(4, 25)
        Main_Form.GripPointTabPage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GripPointTabPage.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.GripPointTabPage.Size = New System.Drawing.Size(709, 181)

        Main_Form.GroupBox3.Location = New System.Drawing.Point(9, 8)
        Main_Form.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' GroupBox3 gets location, margin and padding but no size, so its size stays as before.
        Main_Form.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)

        Main_Form.AllErrorTabPage.Location = New System.Drawing.Point(4, 25)
        Main_Form.AllErrorTabPage.Padding = New System.Windows.Forms.Padding(3)
        ' Padding(3) is 3 on all four sides, unlike the (3, 4, 3, 4) used on the other pages of
        ' the same size.
        Main_Form.AllErrorTabPage.Size = New System.Drawing.Size(709, 181)

        Main_Form.Err_Rireki1.Location = New System.Drawing.Point(80, 25)
        Main_Form.Err_Rireki1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.Err_Rireki1.Size = New System.Drawing.Size(45, 150)

        Main_Form.Err_Rireki4.Location = New System.Drawing.Point(440, 25)
        Main_Form.Err_Rireki4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.Err_Rireki4.Size = New System.Drawing.Size(200, 150)

        Main_Form.Err_Rireki3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Main_Form.Err_Rireki3.Size = New System.Drawing.Size(45, 150)

        ' TotalDisplayGroup gets only a size here, so its location stays as before.
        Main_Form.TotalDisplayGroup.Size = New System.Drawing.Size(680, 53)
        Main_Form.Label17.Location = New System.Drawing.Point(306, 32)
        Main_Form.Label17.Size = New System.Drawing.Size(224, 18)
        Main_Form.Label19.Location = New System.Drawing.Point(306, 16)
        Main_Form.Label19.Size = New System.Drawing.Size(140, 18)
        Main_Form.DetailsDisplayButton.Location = New System.Drawing.Point(227, 16)
        ' DetailsDisplayButton spans x 227 to 296, and Label19 and Label17 start 10 pixels later
        ' at 306, stacked at y 16 and 32.
        Main_Form.DetailsDisplayButton.Size = New System.Drawing.Size(69, 27)
        Main_Form.TotalTimeUnitLabel.Location = New System.Drawing.Point(197, 21)
        Main_Form.TotalTimeUnitLabel.Size = New System.Drawing.Size(26, 18)
        Main_Form.TotalTimeTextBox.Location = New System.Drawing.Point(131, 16)
        ' TotalTimeTextBox is only moved, to x 131, and keeps its previous size.
        Main_Form.TotalTimeNameLabel.Location = New System.Drawing.Point(5, 20)
        Main_Form.TotalTimeNameLabel.Size = New System.Drawing.Size(127, 18)

        Main_Form.SetU_TactPointGroup.Location = New System.Drawing.Point(241, 3)
        ' SetA_TactPointGroup (x 14 to 226) and SetU_TactPointGroup (241 to 694) sit side by side
        ' at y 3, both 108 tall.
        Main_Form.SetU_TactPointGroup.Size = New System.Drawing.Size(453, 108)

        Main_Form.SetU_HajiSpeedUnitLabel.Location = New System.Drawing.Point(394, 50)
        Main_Form.SetU_HajiSpeedUnitLabel.Size = New System.Drawing.Size(44, 18)
        ' Each input row in these groups is a name label, a 50 by 21 text box and a unit label,
        ' with text boxes at y 15 and 45 and labels 5 pixels lower; the right-hand SetU pair runs
        ' name label 220 to 338, text box 338 to 388, unit label from 394.
        Main_Form.SetU_HajiSpeedTextBox.Location = New System.Drawing.Point(338, 45)
        Main_Form.SetU_HajiSpeedTextBox.Size = New System.Drawing.Size(50, 21)
        Main_Form.SetU_HajiSpeedNameLabel.Location = New System.Drawing.Point(220, 50)
        Main_Form.SetU_HajiSpeedNameLabel.Size = New System.Drawing.Size(118, 18)

        Main_Form.SetU_HajiUnitLabel.Location = New System.Drawing.Point(394, 20)
        Main_Form.SetU_HajiUnitLabel.Size = New System.Drawing.Size(32, 18)
        Main_Form.SetU_HajiTextBox.Location = New System.Drawing.Point(338, 15)
        Main_Form.SetU_HajiTextBox.Size = New System.Drawing.Size(50, 21)
        Main_Form.SetU_HajiNameLabel.Location = New System.Drawing.Point(220, 20)
        Main_Form.SetU_HajiNameLabel.Size = New System.Drawing.Size(118, 18)
        Main_Form.SetU_CalculationButton.Location = New System.Drawing.Point(160, 75)
        ' SetU_CalculationButton spans y 75 to 102, below both input rows and inside the group's
        ' 108-pixel height; SetA_CalculationButton uses the same 100 by 27 size at the same y.
        Main_Form.SetU_CalculationButton.Size = New System.Drawing.Size(100, 27)

        Main_Form.SetU_SpeedTextBox.Location = New System.Drawing.Point(120, 45)
        Main_Form.SetU_SpeedTextBox.Size = New System.Drawing.Size(50, 21)
        Main_Form.SetU_SpeedNameLabel.Location = New System.Drawing.Point(7, 50)
        Main_Form.SetU_SpeedNameLabel.Size = New System.Drawing.Size(109, 18)

        Main_Form.SetU_KyoriUnitLabel.Location = New System.Drawing.Point(176, 20)
        Main_Form.SetU_KyoriUnitLabel.Size = New System.Drawing.Size(32, 18)
        Main_Form.SetU_KyoriTextBox.Location = New System.Drawing.Point(120, 15)
        ' The left-hand SetU pair runs name label 7 to 116, text box 120 to 170, unit label from
        ' 176.
        Main_Form.SetU_KyoriTextBox.Size = New System.Drawing.Size(50, 21)
        Main_Form.SetU_KyoriNameLabel.Location = New System.Drawing.Point(7, 20)
        Main_Form.SetU_KyoriNameLabel.Size = New System.Drawing.Size(109, 18)

        Main_Form.SetA_TactPointGroup.Location = New System.Drawing.Point(14, 3)
        Main_Form.SetA_TactPointGroup.Size = New System.Drawing.Size(212, 108)

        Main_Form.SetA_CalculationButton.Location = New System.Drawing.Point(67, 75)
        Main_Form.SetA_CalculationButton.Size = New System.Drawing.Size(100, 27)

        Main_Form.SetA_SpeedUnitLabel.Location = New System.Drawing.Point(159, 50)
        Main_Form.SetA_SpeedUnitLabel.Size = New System.Drawing.Size(44, 18)
        ' In SetA the text boxes span x 103 to 153 and the unit labels start at 159, a 6-pixel
        ' gap; the name labels start at x 6 or 9.
        Main_Form.SetA_SpeedTextBox.Location = New System.Drawing.Point(103, 45)
        Main_Form.SetA_SpeedTextBox.Size = New System.Drawing.Size(50, 21)
        Main_Form.SetA_SpeedNameLabel.Location = New System.Drawing.Point(9, 48)
        Main_Form.SetA_SpeedNameLabel.Size = New System.Drawing.Size(92, 18)

        Main_Form.SetA_KyoriUnitLabel.Location = New System.Drawing.Point(159, 20)
        Main_Form.SetA_KyoriUnitLabel.Size = New System.Drawing.Size(32, 18)
        Main_Form.SetA_KyoriTextBox.Location = New System.Drawing.Point(103, 15)
        Main_Form.SetA_KyoriTextBox.Size = New System.Drawing.Size(50, 21)
        Main_Form.SetA_KyoriNameLabel.Location = New System.Drawing.Point(6, 21)
        Main_Form.SetA_KyoriNameLabel.Size = New System.Drawing.Size(95, 18)


        Main_Form.CalTeachTabControl.Location = New System.Drawing.Point(6, 215)
        ' CalTeachTabControl spans y 215 to 414; its 709 by 170 pages at (4, 25) fill it, since 4
        ' + 709 + 4 = 717 and 25 + 170 + 4 = 199.
        Main_Form.CalTeachTabControl.Size = New System.Drawing.Size(717, 199)

        Main_Form.CalculationTabPage.Location = New System.Drawing.Point(4, 25)
        Main_Form.CalculationTabPage.Padding = New System.Windows.Forms.Padding(3)
        Main_Form.CalculationTabPage.Size = New System.Drawing.Size(709, 170)

        Main_Form.TeachingTabPage.Location = New System.Drawing.Point(4, 25)
        Main_Form.TeachingTabPage.Padding = New System.Windows.Forms.Padding(3)
        Main_Form.TeachingTabPage.Size = New System.Drawing.Size(709, 170)

        Main_Form.MainTabControl.Location = New System.Drawing.Point(0, 57)
        ' MainTabControl spans x 0 to 740 and y 57 to 667; its 732 by 581 pages at (4, 25) fill
        ' it, since 4 + 732 + 4 = 740 and 25 + 581 + 4 = 610. On the main page the lowest content,
        ' ProgressBar1, ends at 577, within the 581-pixel page height.
        Main_Form.MainTabControl.Size = New System.Drawing.Size(740, 610)

        Main_Form.MainTabPage.Location = New System.Drawing.Point(4, 25)
        Main_Form.MainTabPage.Padding = New System.Windows.Forms.Padding(3)
        Main_Form.MainTabPage.Size = New System.Drawing.Size(732, 581)

        Main_Form.FreeCommandTabPage.Location = New System.Drawing.Point(4, 25)
        Main_Form.FreeCommandTabPage.Padding = New System.Windows.Forms.Padding(3)
        Main_Form.FreeCommandTabPage.Size = New System.Drawing.Size(732, 581)

        Main_Form.FreeCommandClearButton.Location = New System.Drawing.Point(602, 486)
        ' FreeCommandClearButton spans y 486 to 529, ending level with CommunucationText (32 + 497
        ' = 529), and starts at x 602, 6 pixels right of the text area's edge at 63 + 533 = 596.
        Main_Form.FreeCommandClearButton.Size = New System.Drawing.Size(88, 43)

        Main_Form.FreeLabel.Location = New System.Drawing.Point(258, 7)
        Main_Form.FreeLabel.Size = New System.Drawing.Size(100, 23)

        Main_Form.CommunucationText.Location = New System.Drawing.Point(63, 32)
        Main_Form.CommunucationText.Size = New System.Drawing.Size(533, 497)

        Main_Form.MonitorTabPage.Location = New System.Drawing.Point(4, 25)
        Main_Form.MonitorTabPage.Padding = New System.Windows.Forms.Padding(3)
        Main_Form.MonitorTabPage.Size = New System.Drawing.Size(732, 581)

        ' AutoScaleDimensions is assigned after every control, while AutoScaleMode has been None
        ' since the top of the Sub, so this value causes no rescaling of the layout above.
        Main_Form.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)

        ' The 984-pixel width matches the full-width menu and strips, and the 692-pixel height
        ' matches ToolStrip2's bottom edge.
        Main_Form.ClientSize = New System.Drawing.Size(984, 692)

        Main_Form.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ' These limits fix the outer height at 730 and let the width range from 750 to 1000;
        ' because they are set after ClientSize, the form's current outer size is clamped into
        ' that range. With the same 16 by 38 outer-minus-client difference seen on
        ' SelectForm_SelectController, the 984 by 692 client area gives an outer 1000 by 730,
        ' exactly the maximum.
        Main_Form.MaximumSize = New System.Drawing.Size(1000, 730)
        Main_Form.MinimumSize = New System.Drawing.Size(750, 730)

    End Sub
End Module
