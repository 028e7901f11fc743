Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(202, 118)
        Me.GroupBox7.TabIndex = 21
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "設定方法"
        '
        'Teach_Input
        '
        Me.Teach_Input.Location = New System.Drawing.Point(14, 82)
        Me.Teach_Input.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Teach_Input.Name = "Teach_Input"
        Me.Teach_Input.Size = New System.Drawing.Size(170, 22)
        Me.Teach_Input.TabIndex = 9
        Me.Teach_Input.Text = "ティーチングプレイバック"
        Me.Teach_Input.UseVisualStyleBackColor = True
        '
        'Direct_Input
        '
        Me.Direct_Input.Location = New System.Drawing.Point(14, 52)
        Me.Direct_Input.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Direct_Input.Name = "Direct_Input"
        Me.Direct_Input.Size = New System.Drawing.Size(134, 22)
        Me.Direct_Input.TabIndex = 8
        Me.Direct_Input.Text = "ダイレクトティーチ"
        Me.Direct_Input.UseVisualStyleBackColor = True
        '
        'Suuti_Input
        '
        Me.Suuti_Input.Checked = True
        Me.Suuti_Input.Location = New System.Drawing.Point(14, 22)
        Me.Suuti_Input.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Suuti_Input.Name = "Suuti_Input"
        Me.Suuti_Input.Size = New System.Drawing.Size(170, 22)
        Me.Suuti_Input.TabIndex = 7
        Me.Suuti_Input.TabStop = True
        Me.Suuti_Input.Text = "数値直接入力"
        Me.Suuti_Input.UseVisualStyleBackColor = True
        '
        'position_label_mm
        '
        Me.position_label_mm.AutoSize = True
        Me.position_label_mm.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.position_label_mm.Location = New System.Drawing.Point(238, 110)
        Me.position_label_mm.Name = "position_label_mm"
        Me.position_label_mm.Size = New System.Drawing.Size(31, 20)
        Me.position_label_mm.TabIndex = 3
        Me.position_label_mm.Text = "mm"
        '
        'NOW_POS
        '
        Me.NOW_POS.BackColor = System.Drawing.Color.White
        Me.NOW_POS.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NOW_POS.Location = New System.Drawing.Point(152, 101)
        Me.NOW_POS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NOW_POS.Name = "NOW_POS"
        Me.NOW_POS.ReadOnly = True
        Me.NOW_POS.Size = New System.Drawing.Size(80, 29)
        Me.NOW_POS.TabIndex = 2
        Me.NOW_POS.TabStop = False
        Me.NOW_POS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Silver
        Me.GroupBox2.Controls.Add(Me.DEMOSTOP)
        Me.GroupBox2.Controls.Add(Me.DEMOSTART)
        Me.GroupBox2.Controls.Add(Me.SelectNoLabel)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.position_label_mm)
        Me.GroupBox2.Controls.Add(Me.STOP_C)
        Me.GroupBox2.Controls.Add(Me.MOVP)
        Me.GroupBox2.Controls.Add(Me.NOW_POS)
        Me.GroupBox2.Controls.Add(Me.ORG)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 414)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(283, 145)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "運転及び現在位置エリア"
        '
        'SelectNoLabel
        '
        Me.SelectNoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectNoLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SelectNoLabel.Location = New System.Drawing.Point(241, 29)
        Me.SelectNoLabel.Name = "SelectNoLabel"
        Me.SelectNoLabel.Size = New System.Drawing.Size(32, 22)
        Me.SelectNoLabel.TabIndex = 17
        Me.SelectNoLabel.Text = "00"
        Me.SelectNoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(142, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 18)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "選択ポイントNo."
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(145, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 18)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "現在位置"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'STOP_C
        '
        Me.STOP_C.BackColor = System.Drawing.Color.GhostWhite
        Me.STOP_C.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.STOP_C.Location = New System.Drawing.Point(7, 100)
        Me.STOP_C.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.STOP_C.Name = "STOP_C"
        Me.STOP_C.Size = New System.Drawing.Size(126, 30)
        Me.STOP_C.TabIndex = 2
        Me.STOP_C.Text = "ストップ(Alt+2)"
        Me.STOP_C.UseVisualStyleBackColor = False
        '
        'MOVP
        '
        Me.MOVP.BackColor = System.Drawing.Color.GhostWhite
        Me.MOVP.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MOVP.Location = New System.Drawing.Point(6, 62)
        Me.MOVP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MOVP.Name = "MOVP"
        Me.MOVP.Size = New System.Drawing.Size(126, 30)
        Me.MOVP.TabIndex = 1
        Me.MOVP.Text = "スタート(Alt+1)"
        Me.MOVP.UseVisualStyleBackColor = False
        '
        'ORG
        '
        Me.ORG.BackColor = System.Drawing.Color.GhostWhite
        Me.ORG.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ORG.Location = New System.Drawing.Point(7, 26)
        Me.ORG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ORG.Name = "ORG"
        Me.ORG.Size = New System.Drawing.Size(126, 32)
        Me.ORG.TabIndex = 0
        Me.ORG.Text = "原点復帰(Alt+0)"
        Me.ORG.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.LightBlue
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Blue
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 562)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressBar1.MarqueeAnimationSpeed = 25
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(717, 14)
        Me.ProgressBar1.Step = 0
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 29
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(15, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 18)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "エラー履歴表示"
        '
        'Err_Rireki2
        '
        Me.Err_Rireki2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Err_Rireki2.Location = New System.Drawing.Point(129, 25)
        Me.Err_Rireki2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Err_Rireki2.Multiline = True
        Me.Err_Rireki2.Name = "Err_Rireki2"
        Me.Err_Rireki2.ReadOnly = True
        Me.Err_Rireki2.Size = New System.Drawing.Size(200, 150)
        Me.Err_Rireki2.TabIndex = 41
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(813, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 18)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "送受信内容表示"
        Me.Label14.Visible = False
        '
        '受信データ
        '
        Me.受信データ.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.受信データ.Location = New System.Drawing.Point(742, 89)
        Me.受信データ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.受信データ.Multiline = True
        Me.受信データ.Name = "受信データ"
        Me.受信データ.ReadOnly = True
        Me.受信データ.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.受信データ.Size = New System.Drawing.Size(240, 537)
        Me.受信データ.TabIndex = 40
        Me.受信データ.Visible = False
        '
        'SettingTabControl
        '
        Me.SettingTabControl.Controls.Add(Me.PointTabPage)
        Me.SettingTabControl.Controls.Add(Me.ParameterTabPage)
        Me.SettingTabControl.Controls.Add(Me.GripPointTabPage)
        Me.SettingTabControl.Controls.Add(Me.AllErrorTabPage)
        Me.SettingTabControl.ItemSize = New System.Drawing.Size(85, 21)
        Me.SettingTabControl.Location = New System.Drawing.Point(6, 2)
        Me.SettingTabControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SettingTabControl.Name = "SettingTabControl"
        Me.SettingTabControl.SelectedIndex = 0
        Me.SettingTabControl.Size = New System.Drawing.Size(717, 210)
        Me.SettingTabControl.TabIndex = 46
        '
        'PointTabPage
        '
        Me.PointTabPage.BackColor = System.Drawing.Color.Silver
        Me.PointTabPage.Controls.Add(Me.DataGridViewPNT)
        Me.PointTabPage.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointTabPage.Location = New System.Drawing.Point(4, 25)
        Me.PointTabPage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PointTabPage.Name = "PointTabPage"
        Me.PointTabPage.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PointTabPage.Size = New System.Drawing.Size(709, 181)
        Me.PointTabPage.TabIndex = 0
        Me.PointTabPage.Text = "ポイント設定"
        '
        'ParameterTabPage
        '
        Me.ParameterTabPage.BackColor = System.Drawing.Color.Silver
        Me.ParameterTabPage.Controls.Add(Me.DataGridViewPRM)
        Me.ParameterTabPage.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParameterTabPage.Location = New System.Drawing.Point(4, 25)
        Me.ParameterTabPage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ParameterTabPage.Name = "ParameterTabPage"
        Me.ParameterTabPage.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ParameterTabPage.Size = New System.Drawing.Size(709, 181)
        Me.ParameterTabPage.TabIndex = 1
        Me.ParameterTabPage.Text = "パラメータ設定"
        '
        'GripPointTabPage
        '
        Me.GripPointTabPage.BackColor = System.Drawing.Color.Silver
        Me.GripPointTabPage.Controls.Add(Me.GroupBox3)
        Me.GripPointTabPage.Controls.Add(Me.GroupBox6)
        Me.GripPointTabPage.Controls.Add(Me.GroupBox5)
        Me.GripPointTabPage.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GripPointTabPage.Location = New System.Drawing.Point(4, 25)
        Me.GripPointTabPage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GripPointTabPage.Name = "GripPointTabPage"
        Me.GripPointTabPage.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GripPointTabPage.Size = New System.Drawing.Size(709, 181)
        Me.GripPointTabPage.TabIndex = 2
        Me.GripPointTabPage.Text = "サイズ検出設定"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SIZE_Mukou)
        Me.GroupBox3.Controls.Add(Me.SIZE_Yuukou)
        Me.GroupBox3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 8)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(187, 106)
        Me.GroupBox3.TabIndex = 33
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "検出有効/検出無効設定"
        '
        'AllErrorTabPage
        '
        Me.AllErrorTabPage.BackColor = System.Drawing.Color.Silver
        Me.AllErrorTabPage.Controls.Add(Me.Err_Rireki1)
        Me.AllErrorTabPage.Controls.Add(Me.Err_Rireki4)
        Me.AllErrorTabPage.Controls.Add(Me.Err_Rireki3)
        Me.AllErrorTabPage.Controls.Add(Me.Label15)
        Me.AllErrorTabPage.Controls.Add(Me.Err_Rireki2)
        Me.AllErrorTabPage.Location = New System.Drawing.Point(4, 25)
        Me.AllErrorTabPage.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AllErrorTabPage.Name = "AllErrorTabPage"
        Me.AllErrorTabPage.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AllErrorTabPage.Size = New System.Drawing.Size(709, 181)
        Me.AllErrorTabPage.TabIndex = 3
        Me.AllErrorTabPage.Text = "エラー履歴"
        '
        'Err_Rireki1
        '
        Me.Err_Rireki1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Err_Rireki1.Location = New System.Drawing.Point(80, 25)
        Me.Err_Rireki1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Err_Rireki1.Multiline = True
        Me.Err_Rireki1.Name = "Err_Rireki1"
        Me.Err_Rireki1.ReadOnly = True
        Me.Err_Rireki1.Size = New System.Drawing.Size(45, 150)
        Me.Err_Rireki1.TabIndex = 48
        '
        'Err_Rireki4
        '
        Me.Err_Rireki4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Err_Rireki4.Location = New System.Drawing.Point(440, 25)
        Me.Err_Rireki4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Err_Rireki4.Multiline = True
        Me.Err_Rireki4.Name = "Err_Rireki4"
        Me.Err_Rireki4.ReadOnly = True
        Me.Err_Rireki4.Size = New System.Drawing.Size(200, 150)
        Me.Err_Rireki4.TabIndex = 47
        '
        'Err_Rireki3
        '
        Me.Err_Rireki3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Err_Rireki3.Location = New System.Drawing.Point(390, 25)
        Me.Err_Rireki3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Err_Rireki3.Multiline = True
        Me.Err_Rireki3.Name = "Err_Rireki3"
        Me.Err_Rireki3.ReadOnly = True
        Me.Err_Rireki3.Size = New System.Drawing.Size(45, 150)
        Me.Err_Rireki3.TabIndex = 46
        '
        'TotalDisplayGroup
        '
        Me.TotalDisplayGroup.BackColor = System.Drawing.Color.Silver
        Me.TotalDisplayGroup.Controls.Add(Me.Label17)
        Me.TotalDisplayGroup.Controls.Add(Me.Label19)
        Me.TotalDisplayGroup.Controls.Add(Me.DetailsDisplayButton)
        Me.TotalDisplayGroup.Controls.Add(Me.TotalTimeUnitLabel)
        Me.TotalDisplayGroup.Controls.Add(Me.TotalTimeTextBox)
        Me.TotalDisplayGroup.Controls.Add(Me.TotalTimeNameLabel)
        Me.TotalDisplayGroup.Location = New System.Drawing.Point(14, 110)
        Me.TotalDisplayGroup.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TotalDisplayGroup.Name = "TotalDisplayGroup"
        Me.TotalDisplayGroup.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TotalDisplayGroup.Size = New System.Drawing.Size(680, 53)
        Me.TotalDisplayGroup.TabIndex = 48
        Me.TotalDisplayGroup.TabStop = False
        Me.TotalDisplayGroup.Text = "計算結果"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(306, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(224, 18)
        Me.Label17.TabIndex = 60
        Me.Label17.Text = "負荷やバラつきで実測誤差があります。"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(306, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 18)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "計算結果は参考値です。"
        '
        'DetailsDisplayButton
        '
        Me.DetailsDisplayButton.BackColor = System.Drawing.Color.GhostWhite
        Me.DetailsDisplayButton.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DetailsDisplayButton.Location = New System.Drawing.Point(227, 16)
        Me.DetailsDisplayButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DetailsDisplayButton.Name = "DetailsDisplayButton"
        Me.DetailsDisplayButton.Size = New System.Drawing.Size(69, 26)
        Me.DetailsDisplayButton.TabIndex = 42
        Me.DetailsDisplayButton.Text = "詳細表示"
        Me.DetailsDisplayButton.UseVisualStyleBackColor = False
        '
        'TotalTimeUnitLabel
        '
        Me.TotalTimeUnitLabel.AutoSize = True
        Me.TotalTimeUnitLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TotalTimeUnitLabel.Location = New System.Drawing.Point(197, 20)
        Me.TotalTimeUnitLabel.Name = "TotalTimeUnitLabel"
        Me.TotalTimeUnitLabel.Size = New System.Drawing.Size(26, 18)
        Me.TotalTimeUnitLabel.TabIndex = 59
        Me.TotalTimeUnitLabel.Text = "ms"
        '
        'TotalTimeTextBox
        '
        Me.TotalTimeTextBox.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TotalTimeTextBox.Location = New System.Drawing.Point(131, 16)
        Me.TotalTimeTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TotalTimeTextBox.Name = "TotalTimeTextBox"
        Me.TotalTimeTextBox.ReadOnly = True
        Me.TotalTimeTextBox.Size = New System.Drawing.Size(65, 25)
        Me.TotalTimeTextBox.TabIndex = 58
        '
        'TotalTimeNameLabel
        '
        Me.TotalTimeNameLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TotalTimeNameLabel.Location = New System.Drawing.Point(5, 20)
        Me.TotalTimeNameLabel.Name = "TotalTimeNameLabel"
        Me.TotalTimeNameLabel.Size = New System.Drawing.Size(127, 18)
        Me.TotalTimeNameLabel.TabIndex = 57
        Me.TotalTimeNameLabel.Text = "総移動時間"
        Me.TotalTimeNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SetU_TactPointGroup
        '
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_HajiSpeedUnitLabel)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_HajiSpeedTextBox)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_HajiSpeedNameLabel)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_HajiUnitLabel)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_HajiTextBox)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_HajiNameLabel)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_CalculationButton)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_SpeedUnitLabel)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_SpeedTextBox)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_SpeedNameLabel)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_KyoriUnitLabel)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_KyoriTextBox)
        Me.SetU_TactPointGroup.Controls.Add(Me.SetU_KyoriNameLabel)
        Me.SetU_TactPointGroup.Location = New System.Drawing.Point(241, 2)
        Me.SetU_TactPointGroup.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetU_TactPointGroup.Name = "SetU_TactPointGroup"
        Me.SetU_TactPointGroup.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetU_TactPointGroup.Size = New System.Drawing.Size(453, 108)
        Me.SetU_TactPointGroup.TabIndex = 41
        Me.SetU_TactPointGroup.TabStop = False
        Me.SetU_TactPointGroup.Text = "Uモード入力"
        '
        'SetU_HajiSpeedUnitLabel
        '
        Me.SetU_HajiSpeedUnitLabel.AutoSize = True
        Me.SetU_HajiSpeedUnitLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetU_HajiSpeedUnitLabel.Location = New System.Drawing.Point(394, 50)
        Me.SetU_HajiSpeedUnitLabel.Name = "SetU_HajiSpeedUnitLabel"
        Me.SetU_HajiSpeedUnitLabel.Size = New System.Drawing.Size(44, 18)
        Me.SetU_HajiSpeedUnitLabel.TabIndex = 51
        Me.SetU_HajiSpeedUnitLabel.Text = "mm/s"
        '
        'SetU_HajiSpeedTextBox
        '
        Me.SetU_HajiSpeedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetU_HajiSpeedTextBox.Location = New System.Drawing.Point(338, 44)
        Me.SetU_HajiSpeedTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetU_HajiSpeedTextBox.Name = "SetU_HajiSpeedTextBox"
        Me.SetU_HajiSpeedTextBox.Size = New System.Drawing.Size(49, 21)
        Me.SetU_HajiSpeedTextBox.TabIndex = 40
        '
        'SetU_HajiSpeedNameLabel
        '
        Me.SetU_HajiSpeedNameLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetU_HajiSpeedNameLabel.Location = New System.Drawing.Point(220, 50)
        Me.SetU_HajiSpeedNameLabel.Name = "SetU_HajiSpeedNameLabel"
        Me.SetU_HajiSpeedNameLabel.Size = New System.Drawing.Size(118, 18)
        Me.SetU_HajiSpeedNameLabel.TabIndex = 49
        Me.SetU_HajiSpeedNameLabel.Text = "把持(押付)移動速度"
        Me.SetU_HajiSpeedNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SetU_HajiUnitLabel
        '
        Me.SetU_HajiUnitLabel.AutoSize = True
        Me.SetU_HajiUnitLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetU_HajiUnitLabel.Location = New System.Drawing.Point(394, 20)
        Me.SetU_HajiUnitLabel.Name = "SetU_HajiUnitLabel"
        Me.SetU_HajiUnitLabel.Size = New System.Drawing.Size(32, 18)
        Me.SetU_HajiUnitLabel.TabIndex = 48
        Me.SetU_HajiUnitLabel.Text = "mm"
        '
        'SetU_HajiTextBox
        '
        Me.SetU_HajiTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetU_HajiTextBox.Location = New System.Drawing.Point(338, 14)
        Me.SetU_HajiTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetU_HajiTextBox.Name = "SetU_HajiTextBox"
        Me.SetU_HajiTextBox.Size = New System.Drawing.Size(49, 21)
        Me.SetU_HajiTextBox.TabIndex = 39
        '
        'SetU_HajiNameLabel
        '
        Me.SetU_HajiNameLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetU_HajiNameLabel.Location = New System.Drawing.Point(220, 20)
        Me.SetU_HajiNameLabel.Name = "SetU_HajiNameLabel"
        Me.SetU_HajiNameLabel.Size = New System.Drawing.Size(118, 18)
        Me.SetU_HajiNameLabel.TabIndex = 46
        Me.SetU_HajiNameLabel.Text = "把持(押付)移動距離"
        Me.SetU_HajiNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SetU_CalculationButton
        '
        Me.SetU_CalculationButton.BackColor = System.Drawing.Color.GhostWhite
        Me.SetU_CalculationButton.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetU_CalculationButton.Location = New System.Drawing.Point(160, 74)
        Me.SetU_CalculationButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetU_CalculationButton.Name = "SetU_CalculationButton"
        Me.SetU_CalculationButton.Size = New System.Drawing.Size(100, 26)
        Me.SetU_CalculationButton.TabIndex = 41
        Me.SetU_CalculationButton.Text = "計算"
        Me.SetU_CalculationButton.UseVisualStyleBackColor = False
        '
        'SetU_SpeedUnitLabel
        '
        Me.SetU_SpeedUnitLabel.AutoSize = True
        Me.SetU_SpeedUnitLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetU_SpeedUnitLabel.Location = New System.Drawing.Point(176, 50)
        Me.SetU_SpeedUnitLabel.Name = "SetU_SpeedUnitLabel"
        Me.SetU_SpeedUnitLabel.Size = New System.Drawing.Size(44, 18)
        Me.SetU_SpeedUnitLabel.TabIndex = 35
        Me.SetU_SpeedUnitLabel.Text = "mm/s"
        '
        'SetU_SpeedTextBox
        '
        Me.SetU_SpeedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetU_SpeedTextBox.Location = New System.Drawing.Point(120, 44)
        Me.SetU_SpeedTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetU_SpeedTextBox.Name = "SetU_SpeedTextBox"
        Me.SetU_SpeedTextBox.Size = New System.Drawing.Size(49, 21)
        Me.SetU_SpeedTextBox.TabIndex = 37
        '
        'SetU_SpeedNameLabel
        '
        Me.SetU_SpeedNameLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetU_SpeedNameLabel.Location = New System.Drawing.Point(7, 50)
        Me.SetU_SpeedNameLabel.Name = "SetU_SpeedNameLabel"
        Me.SetU_SpeedNameLabel.Size = New System.Drawing.Size(108, 18)
        Me.SetU_SpeedNameLabel.TabIndex = 33
        Me.SetU_SpeedNameLabel.Text = "速度"
        Me.SetU_SpeedNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SetU_KyoriUnitLabel
        '
        Me.SetU_KyoriUnitLabel.AutoSize = True
        Me.SetU_KyoriUnitLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetU_KyoriUnitLabel.Location = New System.Drawing.Point(176, 20)
        Me.SetU_KyoriUnitLabel.Name = "SetU_KyoriUnitLabel"
        Me.SetU_KyoriUnitLabel.Size = New System.Drawing.Size(32, 18)
        Me.SetU_KyoriUnitLabel.TabIndex = 32
        Me.SetU_KyoriUnitLabel.Text = "mm"
        '
        'SetU_KyoriTextBox
        '
        Me.SetU_KyoriTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetU_KyoriTextBox.Location = New System.Drawing.Point(120, 14)
        Me.SetU_KyoriTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetU_KyoriTextBox.Name = "SetU_KyoriTextBox"
        Me.SetU_KyoriTextBox.Size = New System.Drawing.Size(49, 21)
        Me.SetU_KyoriTextBox.TabIndex = 36
        '
        'SetU_KyoriNameLabel
        '
        Me.SetU_KyoriNameLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetU_KyoriNameLabel.Location = New System.Drawing.Point(7, 20)
        Me.SetU_KyoriNameLabel.Name = "SetU_KyoriNameLabel"
        Me.SetU_KyoriNameLabel.Size = New System.Drawing.Size(108, 18)
        Me.SetU_KyoriNameLabel.TabIndex = 30
        Me.SetU_KyoriNameLabel.Text = "移動距離"
        Me.SetU_KyoriNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SetA_TactPointGroup
        '
        Me.SetA_TactPointGroup.Controls.Add(Me.SetA_CalculationButton)
        Me.SetA_TactPointGroup.Controls.Add(Me.SetA_SpeedUnitLabel)
        Me.SetA_TactPointGroup.Controls.Add(Me.SetA_SpeedTextBox)
        Me.SetA_TactPointGroup.Controls.Add(Me.SetA_SpeedNameLabel)
        Me.SetA_TactPointGroup.Controls.Add(Me.SetA_KyoriUnitLabel)
        Me.SetA_TactPointGroup.Controls.Add(Me.SetA_KyoriTextBox)
        Me.SetA_TactPointGroup.Controls.Add(Me.SetA_KyoriNameLabel)
        Me.SetA_TactPointGroup.Location = New System.Drawing.Point(14, 2)
        Me.SetA_TactPointGroup.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetA_TactPointGroup.Name = "SetA_TactPointGroup"
        Me.SetA_TactPointGroup.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetA_TactPointGroup.Size = New System.Drawing.Size(212, 108)
        Me.SetA_TactPointGroup.TabIndex = 39
        Me.SetA_TactPointGroup.TabStop = False
        Me.SetA_TactPointGroup.Text = "A,Iモード入力"
        '
        'SetA_CalculationButton
        '
        Me.SetA_CalculationButton.BackColor = System.Drawing.Color.GhostWhite
        Me.SetA_CalculationButton.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetA_CalculationButton.Location = New System.Drawing.Point(66, 74)
        Me.SetA_CalculationButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetA_CalculationButton.Name = "SetA_CalculationButton"
        Me.SetA_CalculationButton.Size = New System.Drawing.Size(100, 26)
        Me.SetA_CalculationButton.TabIndex = 35
        Me.SetA_CalculationButton.Text = "計算"
        Me.SetA_CalculationButton.UseVisualStyleBackColor = False
        '
        'SetA_SpeedUnitLabel
        '
        Me.SetA_SpeedUnitLabel.AutoSize = True
        Me.SetA_SpeedUnitLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetA_SpeedUnitLabel.Location = New System.Drawing.Point(159, 50)
        Me.SetA_SpeedUnitLabel.Name = "SetA_SpeedUnitLabel"
        Me.SetA_SpeedUnitLabel.Size = New System.Drawing.Size(44, 18)
        Me.SetA_SpeedUnitLabel.TabIndex = 35
        Me.SetA_SpeedUnitLabel.Text = "mm/s"
        '
        'SetA_SpeedTextBox
        '
        Me.SetA_SpeedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetA_SpeedTextBox.Location = New System.Drawing.Point(103, 44)
        Me.SetA_SpeedTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetA_SpeedTextBox.Name = "SetA_SpeedTextBox"
        Me.SetA_SpeedTextBox.Size = New System.Drawing.Size(49, 21)
        Me.SetA_SpeedTextBox.TabIndex = 32
        '
        'SetA_SpeedNameLabel
        '
        Me.SetA_SpeedNameLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetA_SpeedNameLabel.Location = New System.Drawing.Point(9, 48)
        Me.SetA_SpeedNameLabel.Name = "SetA_SpeedNameLabel"
        Me.SetA_SpeedNameLabel.Size = New System.Drawing.Size(92, 18)
        Me.SetA_SpeedNameLabel.TabIndex = 33
        Me.SetA_SpeedNameLabel.Text = "速度"
        Me.SetA_SpeedNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SetA_KyoriUnitLabel
        '
        Me.SetA_KyoriUnitLabel.AutoSize = True
        Me.SetA_KyoriUnitLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetA_KyoriUnitLabel.Location = New System.Drawing.Point(159, 20)
        Me.SetA_KyoriUnitLabel.Name = "SetA_KyoriUnitLabel"
        Me.SetA_KyoriUnitLabel.Size = New System.Drawing.Size(32, 18)
        Me.SetA_KyoriUnitLabel.TabIndex = 32
        Me.SetA_KyoriUnitLabel.Text = "mm"
        '
        'SetA_KyoriTextBox
        '
        Me.SetA_KyoriTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetA_KyoriTextBox.Location = New System.Drawing.Point(103, 14)
        Me.SetA_KyoriTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SetA_KyoriTextBox.Name = "SetA_KyoriTextBox"
        Me.SetA_KyoriTextBox.Size = New System.Drawing.Size(49, 21)
        Me.SetA_KyoriTextBox.TabIndex = 31
        '
        'SetA_KyoriNameLabel
        '
        Me.SetA_KyoriNameLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetA_KyoriNameLabel.Location = New System.Drawing.Point(6, 20)
        Me.SetA_KyoriNameLabel.Name = "SetA_KyoriNameLabel"
        Me.SetA_KyoriNameLabel.Size = New System.Drawing.Size(94, 18)
        Me.SetA_KyoriNameLabel.TabIndex = 30
        Me.SetA_KyoriNameLabel.Text = "移動距離"
        Me.SetA_KyoriNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CalTeachTabControl
        '
        Me.CalTeachTabControl.Controls.Add(Me.CalculationTabPage)
        Me.CalTeachTabControl.Controls.Add(Me.TeachingTabPage)
        Me.CalTeachTabControl.ItemSize = New System.Drawing.Size(133, 21)
        Me.CalTeachTabControl.Location = New System.Drawing.Point(6, 215)
        Me.CalTeachTabControl.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CalTeachTabControl.Name = "CalTeachTabControl"
        Me.CalTeachTabControl.SelectedIndex = 0
        Me.CalTeachTabControl.Size = New System.Drawing.Size(717, 199)
        Me.CalTeachTabControl.TabIndex = 48
        '
        'CalculationTabPage
        '
        Me.CalculationTabPage.BackColor = System.Drawing.Color.Silver
        Me.CalculationTabPage.Controls.Add(Me.TotalDisplayGroup)
        Me.CalculationTabPage.Controls.Add(Me.SetA_TactPointGroup)
        Me.CalculationTabPage.Controls.Add(Me.SetU_TactPointGroup)
        Me.CalculationTabPage.Location = New System.Drawing.Point(4, 25)
        Me.CalculationTabPage.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CalculationTabPage.Name = "CalculationTabPage"
        Me.CalculationTabPage.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CalculationTabPage.Size = New System.Drawing.Size(709, 170)
        Me.CalculationTabPage.TabIndex = 0
        Me.CalculationTabPage.Text = "タクトタイム計算"
        '
        'TeachingTabPage
        '
        Me.TeachingTabPage.BackColor = System.Drawing.Color.Silver
        Me.TeachingTabPage.Controls.Add(Me.GroupBox10)
        Me.TeachingTabPage.Controls.Add(Me.GroupBox1)
        Me.TeachingTabPage.Controls.Add(Me.GroupBox7)
        Me.TeachingTabPage.Location = New System.Drawing.Point(4, 25)
        Me.TeachingTabPage.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TeachingTabPage.Name = "TeachingTabPage"
        Me.TeachingTabPage.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TeachingTabPage.Size = New System.Drawing.Size(709, 170)
        Me.TeachingTabPage.TabIndex = 1
        Me.TeachingTabPage.Text = "ティーチング"
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.MainTabPage)
        Me.MainTabControl.Controls.Add(Me.FreeCommandTabPage)
        Me.MainTabControl.Controls.Add(Me.MonitorTabPage)
        Me.MainTabControl.Controls.Add(Me.EasyTabPage)
        Me.MainTabControl.ItemSize = New System.Drawing.Size(78, 21)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 56)
        Me.MainTabControl.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(740, 610)
        Me.MainTabControl.TabIndex = 49
        '
        'MainTabPage
        '
        Me.MainTabPage.BackColor = System.Drawing.Color.Silver
        Me.MainTabPage.Controls.Add(Me.SettingTabControl)
        Me.MainTabPage.Controls.Add(Me.CalTeachTabControl)
        Me.MainTabPage.Controls.Add(Me.ProgressBar1)
        Me.MainTabPage.Controls.Add(Me.GroupBox2)
        Me.MainTabPage.Controls.Add(Me.GroupBox8)
        Me.MainTabPage.Location = New System.Drawing.Point(4, 25)
        Me.MainTabPage.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MainTabPage.Name = "MainTabPage"
        Me.MainTabPage.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MainTabPage.Size = New System.Drawing.Size(732, 581)
        Me.MainTabPage.TabIndex = 0
        Me.MainTabPage.Text = "メイン"
        '
        'FreeCommandTabPage
        '
        Me.FreeCommandTabPage.BackColor = System.Drawing.Color.Silver
        Me.FreeCommandTabPage.Controls.Add(Me.FreeCommandClearButton)
        Me.FreeCommandTabPage.Controls.Add(Me.FreeLabel)
        Me.FreeCommandTabPage.Controls.Add(Me.CommunucationText)
        Me.FreeCommandTabPage.Location = New System.Drawing.Point(4, 25)
        Me.FreeCommandTabPage.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FreeCommandTabPage.Name = "FreeCommandTabPage"
        Me.FreeCommandTabPage.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FreeCommandTabPage.Size = New System.Drawing.Size(732, 581)
        Me.FreeCommandTabPage.TabIndex = 1
        Me.FreeCommandTabPage.Text = "フリーコマンド"
        '
        'FreeCommandClearButton
        '
        Me.FreeCommandClearButton.BackColor = System.Drawing.Color.GhostWhite
        Me.FreeCommandClearButton.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FreeCommandClearButton.Location = New System.Drawing.Point(602, 486)
        Me.FreeCommandClearButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FreeCommandClearButton.Name = "FreeCommandClearButton"
        Me.FreeCommandClearButton.Size = New System.Drawing.Size(87, 43)
        Me.FreeCommandClearButton.TabIndex = 56
        Me.FreeCommandClearButton.Text = "表示クリア"
        Me.FreeCommandClearButton.UseVisualStyleBackColor = False
        '
        'FreeLabel
        '
        Me.FreeLabel.AutoSize = True
        Me.FreeLabel.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FreeLabel.Location = New System.Drawing.Point(258, 7)
        Me.FreeLabel.Name = "FreeLabel"
        Me.FreeLabel.Size = New System.Drawing.Size(100, 23)
        Me.FreeLabel.TabIndex = 55
        Me.FreeLabel.Text = "フリー送受信"
        '
        'CommunucationText
        '
        Me.CommunucationText.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommunucationText.Location = New System.Drawing.Point(63, 32)
        Me.CommunucationText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CommunucationText.Multiline = True
        Me.CommunucationText.Name = "CommunucationText"
        Me.CommunucationText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CommunucationText.Size = New System.Drawing.Size(532, 497)
        Me.CommunucationText.TabIndex = 54
        '
        'MonitorTabPage
        '
        Me.MonitorTabPage.BackColor = System.Drawing.Color.Silver
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox15)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox14)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox13)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox12)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox11)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox10)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox9)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox8)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox7)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox6)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox5)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox4)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox3)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox2)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox1)
        Me.MonitorTabPage.Controls.Add(Me.AdressGroupBox0)
        Me.MonitorTabPage.Location = New System.Drawing.Point(4, 25)
        Me.MonitorTabPage.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MonitorTabPage.Name = "MonitorTabPage"
        Me.MonitorTabPage.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MonitorTabPage.Size = New System.Drawing.Size(732, 581)
        Me.MonitorTabPage.TabIndex = 2
        Me.MonitorTabPage.Text = "一括モニタ"
        '
        'AdressGroupBox15
        '
        Me.AdressGroupBox15.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox15.Controls.Add(Me.AdressCheckBox15)
        Me.AdressGroupBox15.Controls.Add(Me.Label91)
        Me.AdressGroupBox15.Controls.Add(Me.StopLabel15)
        Me.AdressGroupBox15.Controls.Add(Me.PosTextBox15)
        Me.AdressGroupBox15.Controls.Add(Me.Pos0Label15)
        Me.AdressGroupBox15.Controls.Add(Me.Pos1Label15)
        Me.AdressGroupBox15.Controls.Add(Me.OrgLabel15)
        Me.AdressGroupBox15.Controls.Add(Me.Pos2Label15)
        Me.AdressGroupBox15.Controls.Add(Me.StartLabel15)
        Me.AdressGroupBox15.Controls.Add(Me.Pos3Label15)
        Me.AdressGroupBox15.Controls.Add(Me.Pos4Label15)
        Me.AdressGroupBox15.Controls.Add(Me.HoldLabel15)
        Me.AdressGroupBox15.Controls.Add(Me.InposLabel15)
        Me.AdressGroupBox15.Controls.Add(Me.BusyLabel15)
        Me.AdressGroupBox15.Controls.Add(Me.ReadyLabel15)
        Me.AdressGroupBox15.Location = New System.Drawing.Point(365, 497)
        Me.AdressGroupBox15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox15.Name = "AdressGroupBox15"
        Me.AdressGroupBox15.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox15.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox15.TabIndex = 52
        Me.AdressGroupBox15.TabStop = False
        Me.AdressGroupBox15.Text = "Adress.F"
        '
        'AdressCheckBox15
        '
        Me.AdressCheckBox15.AutoSize = True
        Me.AdressCheckBox15.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox15.Name = "AdressCheckBox15"
        Me.AdressCheckBox15.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox15.TabIndex = 44
        Me.AdressCheckBox15.Text = "dis"
        Me.AdressCheckBox15.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(67, 44)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(24, 16)
        Me.Label91.TabIndex = 43
        Me.Label91.Text = "mm"
        '
        'StopLabel15
        '
        Me.StopLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel15.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel15.Name = "StopLabel15"
        Me.StopLabel15.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel15.TabIndex = 14
        Me.StopLabel15.Text = "STOP   "
        '
        'PosTextBox15
        '
        Me.PosTextBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox15.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox15.Multiline = True
        Me.PosTextBox15.Name = "PosTextBox15"
        Me.PosTextBox15.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox15.TabIndex = 42
        Me.PosTextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label15
        '
        Me.Pos0Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
