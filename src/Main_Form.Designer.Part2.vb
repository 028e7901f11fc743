Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'EW2G12ToolStripMenuItem
        '
        EW2G12ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EW2G12S20ToolStripMenuItem, EW2G12S40ToolStripMenuItem, EW2G12S60ToolStripMenuItem, EW2G12S80ToolStripMenuItem, EW2G12H20ToolStripMenuItem, EW2G12H40ToolStripMenuItem, EW2G12H60ToolStripMenuItem, EW2G12H80ToolStripMenuItem})
        Me.EW2G12ToolStripMenuItem.Name = "EW2G12ToolStripMenuItem"
        Me.EW2G12ToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EW2G12ToolStripMenuItem.Text = "EW2G12"
        '
        'EW2G12S20ToolStripMenuItem
        '
        Me.EW2G12S20ToolStripMenuItem.Name = "EW2G12S20ToolStripMenuItem"
        Me.EW2G12S20ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G12S20ToolStripMenuItem.Text = "20:EW2G12S-20"
        '
        'EW2G12S40ToolStripMenuItem
        '
        Me.EW2G12S40ToolStripMenuItem.Name = "EW2G12S40ToolStripMenuItem"
        Me.EW2G12S40ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G12S40ToolStripMenuItem.Text = "21:EW2G12S-40"
        '
        'EW2G12S60ToolStripMenuItem
        '
        Me.EW2G12S60ToolStripMenuItem.Name = "EW2G12S60ToolStripMenuItem"
        Me.EW2G12S60ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G12S60ToolStripMenuItem.Text = "22:EW2G12S-60"
        '
        'EW2G12S80ToolStripMenuItem
        '
        Me.EW2G12S80ToolStripMenuItem.Name = "EW2G12S80ToolStripMenuItem"
        Me.EW2G12S80ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G12S80ToolStripMenuItem.Text = "23:EW2G12S-80"
        '
        'EW2G12H20ToolStripMenuItem
        '
        Me.EW2G12H20ToolStripMenuItem.Name = "EW2G12H20ToolStripMenuItem"
        Me.EW2G12H20ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G12H20ToolStripMenuItem.Text = "25:EW2G12H-20"
        '
        'EW2G12H40ToolStripMenuItem
        '
        Me.EW2G12H40ToolStripMenuItem.Name = "EW2G12H40ToolStripMenuItem"
        Me.EW2G12H40ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G12H40ToolStripMenuItem.Text = "26:EW2G12H-40"
        '
        'EW2G12H60ToolStripMenuItem
        '
        Me.EW2G12H60ToolStripMenuItem.Name = "EW2G12H60ToolStripMenuItem"
        Me.EW2G12H60ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G12H60ToolStripMenuItem.Text = "27:EW2G12H-60"
        '
        'EW2G12H80ToolStripMenuItem
        '
        Me.EW2G12H80ToolStripMenuItem.Name = "EW2G12H80ToolStripMenuItem"
        Me.EW2G12H80ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G12H80ToolStripMenuItem.Text = "28:EW2G12H-80"
        '
        'EW2G16ToolStripMenuItem
        '
        EW2G16ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EW2G16S20ToolStripMenuItem, EW2G16S40ToolStripMenuItem, EW2G16S60ToolStripMenuItem, EW2G16S100ToolStripMenuItem, EW2G16H20ToolStripMenuItem, EW2G16H40ToolStripMenuItem, EW2G16H60ToolStripMenuItem, EW2G16H100ToolStripMenuItem})
        Me.EW2G16ToolStripMenuItem.Name = "EW2G16ToolStripMenuItem"
        Me.EW2G16ToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EW2G16ToolStripMenuItem.Text = "EW2G16"
        '
        'EW2G16S20ToolStripMenuItem
        '
        Me.EW2G16S20ToolStripMenuItem.Name = "EW2G16S20ToolStripMenuItem"
        Me.EW2G16S20ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EW2G16S20ToolStripMenuItem.Text = "30:EW2G16S-20"
        '
        'EW2G16S40ToolStripMenuItem
        '
        Me.EW2G16S40ToolStripMenuItem.Name = "EW2G16S40ToolStripMenuItem"
        Me.EW2G16S40ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EW2G16S40ToolStripMenuItem.Text = "31:EW2G16S-40"
        '
        'EW2G16S60ToolStripMenuItem
        '
        Me.EW2G16S60ToolStripMenuItem.Name = "EW2G16S60ToolStripMenuItem"
        Me.EW2G16S60ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EW2G16S60ToolStripMenuItem.Text = "32:EW2G16S-60"
        '
        'EW2G16S100ToolStripMenuItem
        '
        Me.EW2G16S100ToolStripMenuItem.Name = "EW2G16S100ToolStripMenuItem"
        Me.EW2G16S100ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EW2G16S100ToolStripMenuItem.Text = "33:EW2G16S-100"
        '
        'EW2G16H20ToolStripMenuItem
        '
        Me.EW2G16H20ToolStripMenuItem.Name = "EW2G16H20ToolStripMenuItem"
        Me.EW2G16H20ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EW2G16H20ToolStripMenuItem.Text = "35:EW2G16H-20"
        '
        'EW2G16H40ToolStripMenuItem
        '
        Me.EW2G16H40ToolStripMenuItem.Name = "EW2G16H40ToolStripMenuItem"
        Me.EW2G16H40ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EW2G16H40ToolStripMenuItem.Text = "36:EW2G16H-40"
        '
        'EW2G16H60ToolStripMenuItem
        '
        Me.EW2G16H60ToolStripMenuItem.Name = "EW2G16H60ToolStripMenuItem"
        Me.EW2G16H60ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EW2G16H60ToolStripMenuItem.Text = "37:EW2G16H-60"
        '
        'EW2G16H100ToolStripMenuItem
        '
        Me.EW2G16H100ToolStripMenuItem.Name = "EW2G16H100ToolStripMenuItem"
        Me.EW2G16H100ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EW2G16H100ToolStripMenuItem.Text = "38:EW2G16H-100"
        '
        '初期化エラー履歴ToolStripMenuItem
        '
        Me.初期化エラー履歴ToolStripMenuItem.Name = "初期化エラー履歴ToolStripMenuItem"
        Me.初期化エラー履歴ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.初期化エラー履歴ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.初期化エラー履歴ToolStripMenuItem.Text = "初期化(エラー履歴)"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(209, 6)
        '
        '照合ToolStripMenuItem
        '
        Me.照合ToolStripMenuItem.Name = "照合ToolStripMenuItem"
        Me.照合ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.照合ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.照合ToolStripMenuItem.Text = "照合"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(209, 6)
        '
        'COM設定ToolStripMenuItem
        '
        Me.COM設定ToolStripMenuItem.Name = "COM設定ToolStripMenuItem"
        Me.COM設定ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.COM設定ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.COM設定ToolStripMenuItem.Text = "COM設定"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(209, 6)
        '
        'RS485アドレス取得ToolStripMenuItem
        '
        Me.RS485アドレス取得ToolStripMenuItem.Name = "RS485アドレス取得ToolStripMenuItem"
        Me.RS485アドレス取得ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.RS485アドレス取得ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.RS485アドレス取得ToolStripMenuItem.Text = "RS485アドレス取得"
        '
        '初期化パラメータToolStripMenuItem1
        '
        Me.初期化パラメータToolStripMenuItem1.Name = "初期化パラメータToolStripMenuItem1"
        Me.初期化パラメータToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control _
            Or System.Windows.Forms.Keys.D1) _
            Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.初期化パラメータToolStripMenuItem1.Size = New System.Drawing.Size(212, 22)
        Me.初期化パラメータToolStripMenuItem1.Text = "初期化パラメータ"
        Me.初期化パラメータToolStripMenuItem1.Visible = False
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報ToolStripMenuItem})
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(65, 20)
        Me.ToolStripMenuItem8.Text = "ヘルプ(&H)"
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
        '
        '運転ToolStripMenuItem
        '
        Me.運転ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.原点復帰ToolStripMenuItem, Me.スタートToolStripMenuItem, Me.ストップToolStripMenuItem})
        Me.運転ToolStripMenuItem.Name = "運転ToolStripMenuItem"
        Me.運転ToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.運転ToolStripMenuItem.Text = "運転"
        Me.運転ToolStripMenuItem.Visible = False
        '
        '原点復帰ToolStripMenuItem
        '
        Me.原点復帰ToolStripMenuItem.Name = "原点復帰ToolStripMenuItem"
        Me.原点復帰ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.原点復帰ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.原点復帰ToolStripMenuItem.Text = "原点復帰"
        '
        'スタートToolStripMenuItem
        '
        Me.スタートToolStripMenuItem.Name = "スタートToolStripMenuItem"
        Me.スタートToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.スタートToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.スタートToolStripMenuItem.Text = "スタート"
        '
        'ストップToolStripMenuItem
        '
        Me.ストップToolStripMenuItem.Name = "ストップToolStripMenuItem"
        Me.ストップToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.ストップToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ストップToolStripMenuItem.Text = "ストップ"
        '
        'Timer4
        '
        Me.Timer4.Interval = NormalTimerInterval
        '
        'Timer2
        '
        Me.Timer2.Interval = 300
        '
        'DataGridViewPNT
        '
        Me.DataGridViewPNT.AllowUserToAddRows = False
        Me.DataGridViewPNT.AllowUserToDeleteRows = False
        Me.DataGridViewPNT.AllowUserToResizeColumns = False
        Me.DataGridViewPNT.AllowUserToResizeRows = False
        Me.DataGridViewPNT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPNT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView_PNT, Me.DataGridView_mode, Me.DataGridView_iti, Me.DataGridView_sokudo, Me.DataGridView_lebel, Me.DataGridView_bikou, Me.DataGridView_sendPnt, Me.DataGridView_receivePnt})
        Me.DataGridViewPNT.Location = New System.Drawing.Point(5, 4)
        Me.DataGridViewPNT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewPNT.Name = "DataGridViewPNT"
        Me.DataGridViewPNT.RowTemplate.Height = 21
        Me.DataGridViewPNT.Size = New System.Drawing.Size(698, 166)
        Me.DataGridViewPNT.TabIndex = 6
        '
        'DataGridView_PNT
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("メイリオ", 9.0!)
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridView_PNT.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_PNT.HeaderText = "PNT No."
        Me.DataGridView_PNT.Name = "DataGridView_PNT"
        Me.DataGridView_PNT.ReadOnly = True
        Me.DataGridView_PNT.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_PNT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridView_PNT.Width = 40
        '
        'DataGridView_mode
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 6.0!)
        Me.DataGridView_mode.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_mode.HeaderText = "作動モード"
        Me.DataGridView_mode.Items.AddRange(New Object() {"", "A", "I", "C", "O", "U"})
        Me.DataGridView_mode.MaxDropDownItems = 6
        Me.DataGridView_mode.Name = "DataGridView_mode"
        Me.DataGridView_mode.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridView_iti
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("メイリオ", 9.0!)
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridView_iti.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView_iti.HeaderText = "位置(mm)"
        Me.DataGridView_iti.Name = "DataGridView_iti"
        Me.DataGridView_iti.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_iti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridView_iti.Width = 70
        '
        'DataGridView_sokudo
        '
        DataGridViewCellStyle4.Font = New System.Drawing.Font("メイリオ", 9.0!)
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridView_sokudo.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView_sokudo.HeaderText = "速度(mm/s)"
        Me.DataGridView_sokudo.Name = "DataGridView_sokudo"
        Me.DataGridView_sokudo.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_sokudo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridView_sokudo.Width = 70
        '
        'DataGridView_lebel
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("メイリオ", 9.0!)
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridView_lebel.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView_lebel.HeaderText = "把持(押付)レベル"
        Me.DataGridView_lebel.Name = "DataGridView_lebel"
        Me.DataGridView_lebel.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_lebel.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridView_lebel.Width = 70
        '
        'DataGridView_bikou
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.DataGridView_bikou.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView_bikou.HeaderText = "コメント"
        Me.DataGridView_bikou.Name = "DataGridView_bikou"
        Me.DataGridView_bikou.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_bikou.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridView_bikou.Width = 180
        '
        'DataGridView_sendPnt
        '
        Me.DataGridView_sendPnt.HeaderText = "送信"
        Me.DataGridView_sendPnt.Name = "DataGridView_sendPnt"
        Me.DataGridView_sendPnt.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_sendPnt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridView_sendPnt.Width = 30
        '
        'DataGridView_receivePnt
        '
        Me.DataGridView_receivePnt.HeaderText = "受信"
        Me.DataGridView_receivePnt.Name = "DataGridView_receivePnt"
        Me.DataGridView_receivePnt.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_receivePnt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridView_receivePnt.Width = 30
        '
        'DataGridViewPRM
        '
        Me.DataGridViewPRM.AllowUserToAddRows = False
        Me.DataGridViewPRM.AllowUserToDeleteRows = False
        Me.DataGridViewPRM.AllowUserToResizeColumns = False
        Me.DataGridViewPRM.AllowUserToResizeRows = False
        Me.DataGridViewPRM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPRM.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.DataGridView_sendPrm, Me.DataGridView_receivePrm})
        Me.DataGridViewPRM.Location = New System.Drawing.Point(5, 4)
        Me.DataGridViewPRM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewPRM.Name = "DataGridViewPRM"
        Me.DataGridViewPRM.RowTemplate.Height = 21
        Me.DataGridViewPRM.Size = New System.Drawing.Size(698, 172)
        Me.DataGridViewPRM.TabIndex = 6
        '
        'Column1
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("メイリオ", 9.0!)
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column1.HeaderText = "PRM No."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 80
        '
        'Column2
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column2.HeaderText = "値"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        DataGridViewCellStyle9.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column3.HeaderText = "入力範囲"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 50
        '
        'Column4
        '
        DataGridViewCellStyle10.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column4.HeaderText = "単位"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 160
        '
        'Column5
        '
        DataGridViewCellStyle11.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column5.HeaderText = "初期値"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 120
        '
        'Column6
        '
        DataGridViewCellStyle12.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column6.HeaderText = "説明"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 280
        '
        'DataGridView_sendPrm
        '
        Me.DataGridView_sendPrm.HeaderText = "送信"
        Me.DataGridView_sendPrm.Name = "DataGridView_sendPrm"
        Me.DataGridView_sendPrm.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_sendPrm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridView_receivePrm
        '
        Me.DataGridView_receivePrm.HeaderText = "受信"
        Me.DataGridView_receivePrm.Name = "DataGridView_receivePrm"
        Me.DataGridView_receivePrm.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_receivePrm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Silver
        Me.GroupBox6.Controls.Add(Me.Size_Set)
        Me.GroupBox6.Controls.Add(Me.SIZE_Saisyou_Iti)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.SIZE_Saidai_Iti)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(26, 115)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(653, 58)
        Me.GroupBox6.TabIndex = 32
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "位置"
        '
        'Size_Set
        '
        Me.Size_Set.BackColor = System.Drawing.Color.GhostWhite
        Me.Size_Set.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Size_Set.Location = New System.Drawing.Point(537, 22)
        Me.Size_Set.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Size_Set.Name = "Size_Set"
        Me.Size_Set.Size = New System.Drawing.Size(65, 28)
        Me.Size_Set.TabIndex = 25
        Me.Size_Set.Text = "送信"
        Me.Size_Set.UseVisualStyleBackColor = False
        '
        'SIZE_Saisyou_Iti
        '
        Me.SIZE_Saisyou_Iti.BackColor = System.Drawing.Color.White
        Me.SIZE_Saisyou_Iti.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SIZE_Saisyou_Iti.Location = New System.Drawing.Point(416, 26)
        Me.SIZE_Saisyou_Iti.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SIZE_Saisyou_Iti.Name = "SIZE_Saisyou_Iti"
        Me.SIZE_Saisyou_Iti.Size = New System.Drawing.Size(62, 21)
        Me.SIZE_Saisyou_Iti.TabIndex = 24
        Me.SIZE_Saisyou_Iti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(264, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(150, 20)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "最小位置"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(485, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 16)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "mm"
        '
        'SIZE_Saidai_Iti
        '
        Me.SIZE_Saidai_Iti.BackColor = System.Drawing.Color.White
        Me.SIZE_Saidai_Iti.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SIZE_Saidai_Iti.Location = New System.Drawing.Point(161, 25)
        Me.SIZE_Saidai_Iti.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SIZE_Saidai_Iti.Name = "SIZE_Saidai_Iti"
        Me.SIZE_Saidai_Iti.Size = New System.Drawing.Size(62, 21)
        Me.SIZE_Saidai_Iti.TabIndex = 23
        Me.SIZE_Saidai_Iti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(150, 20)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "最大位置"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(229, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 16)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "mm"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Silver
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.SIZE_Sokudo)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.SIZE_Saisyou)
        Me.GroupBox5.Controls.Add(Me.SIZE_Saidai)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.SIZE_Houkou)
        Me.GroupBox5.Controls.Add(Me.SIZE_Hajiryoku)
        Me.GroupBox5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(202, 8)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(492, 106)
        Me.GroupBox5.TabIndex = 31
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "動作設定"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(303, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "mm/s"
        '
        'SIZE_Sokudo
        '
        Me.SIZE_Sokudo.BackColor = System.Drawing.Color.White
        Me.SIZE_Sokudo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SIZE_Sokudo.Location = New System.Drawing.Point(266, 21)
        Me.SIZE_Sokudo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SIZE_Sokudo.Name = "SIZE_Sokudo"
        Me.SIZE_Sokudo.Size = New System.Drawing.Size(30, 21)
        Me.SIZE_Sokudo.TabIndex = 19
        Me.SIZE_Sokudo.Text = "10"
        Me.SIZE_Sokudo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(174, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(94, 18)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "把持(押付)速度"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(336, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(111, 18)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "把持(押付)レベル"
        '
        'SIZE_Saisyou
        '
        Me.SIZE_Saisyou.BackColor = System.Drawing.Color.GhostWhite
        Me.SIZE_Saisyou.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SIZE_Saisyou.Location = New System.Drawing.Point(280, 56)
        Me.SIZE_Saisyou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SIZE_Saisyou.Name = "SIZE_Saisyou"
        Me.SIZE_Saisyou.Size = New System.Drawing.Size(136, 43)
        Me.SIZE_Saisyou.TabIndex = 22
        Me.SIZE_Saisyou.Text = "最小設定動作開始"
        Me.SIZE_Saisyou.UseVisualStyleBackColor = False
        '
        'SIZE_Saidai
        '
        Me.SIZE_Saidai.BackColor = System.Drawing.Color.GhostWhite
        Me.SIZE_Saidai.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SIZE_Saidai.Location = New System.Drawing.Point(88, 56)
        Me.SIZE_Saidai.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SIZE_Saidai.Name = "SIZE_Saidai"
        Me.SIZE_Saidai.Size = New System.Drawing.Size(136, 43)
        Me.SIZE_Saidai.TabIndex = 21
        Me.SIZE_Saidai.Text = "最大設定動作開始"
        Me.SIZE_Saidai.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(73, 18)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "検出方向"
        '
        'SIZE_Houkou
        '
        Me.SIZE_Houkou.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIZE_Houkou.FormattingEnabled = True
        Me.SIZE_Houkou.Items.AddRange(New Object() {"閉側(引側)", "開側(出側)"})
        Me.SIZE_Houkou.Location = New System.Drawing.Point(84, 21)
        Me.SIZE_Houkou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SIZE_Houkou.Name = "SIZE_Houkou"
        Me.SIZE_Houkou.Size = New System.Drawing.Size(83, 26)
        Me.SIZE_Houkou.TabIndex = 18
        Me.SIZE_Houkou.Text = "閉側(引側)"
        '
        'SIZE_Hajiryoku
        '
        Me.SIZE_Hajiryoku.BackColor = System.Drawing.Color.White
        Me.SIZE_Hajiryoku.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SIZE_Hajiryoku.FormattingEnabled = True
        Me.SIZE_Hajiryoku.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.SIZE_Hajiryoku.Location = New System.Drawing.Point(450, 21)
        Me.SIZE_Hajiryoku.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SIZE_Hajiryoku.Name = "SIZE_Hajiryoku"
        Me.SIZE_Hajiryoku.Size = New System.Drawing.Size(35, 23)
        Me.SIZE_Hajiryoku.TabIndex = 20
        Me.SIZE_Hajiryoku.Text = "5"
        '
        'SIZE_Mukou
        '
        Me.SIZE_Mukou.BackColor = System.Drawing.Color.Wheat
        Me.SIZE_Mukou.Location = New System.Drawing.Point(97, 37)
        Me.SIZE_Mukou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SIZE_Mukou.Name = "SIZE_Mukou"
        Me.SIZE_Mukou.Size = New System.Drawing.Size(78, 44)
        Me.SIZE_Mukou.TabIndex = 16
        Me.SIZE_Mukou.Text = "検出無効"
        Me.SIZE_Mukou.UseVisualStyleBackColor = False
        '
        'SIZE_Yuukou
        '
        Me.SIZE_Yuukou.BackColor = System.Drawing.Color.GhostWhite
        Me.SIZE_Yuukou.Location = New System.Drawing.Point(10, 37)
        Me.SIZE_Yuukou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SIZE_Yuukou.Name = "SIZE_Yuukou"
        Me.SIZE_Yuukou.Size = New System.Drawing.Size(78, 44)
        Me.SIZE_Yuukou.TabIndex = 17
        Me.SIZE_Yuukou.Text = "検出有効"
        Me.SIZE_Yuukou.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Silver
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.O_ZON)
        Me.GroupBox8.Controls.Add(Me.I_STOP)
        Me.GroupBox8.Controls.Add(Me.NG_Box)
        Me.GroupBox8.Controls.Add(Me.II_ORG)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.I_START)
        Me.GroupBox8.Controls.Add(Me.I_P0)
        Me.GroupBox8.Controls.Add(Me.I_P1)
        Me.GroupBox8.Controls.Add(Me.I_P2)
        Me.GroupBox8.Controls.Add(Me.I_P3)
        Me.GroupBox8.Controls.Add(Me.I_P4)
        Me.GroupBox8.Controls.Add(Me.I_P5)
        Me.GroupBox8.Controls.Add(Me.O_HOLD)
        Me.GroupBox8.Controls.Add(Me.O_INPOS)
        Me.GroupBox8.Controls.Add(Me.O_BUSY)
        Me.GroupBox8.Controls.Add(Me.O_READY)
        Me.GroupBox8.Location = New System.Drawing.Point(296, 414)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(427, 145)
        Me.GroupBox8.TabIndex = 30
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "モニタエリア"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 8.0!)
        Me.Label3.Location = New System.Drawing.Point(219, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(201, 17)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "※I/O動作時エラーは表示されません。"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'O_ZON
        '
        Me.O_ZON.BackColor = System.Drawing.Color.WhiteSmoke
        Me.O_ZON.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_ZON.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_ZON.Location = New System.Drawing.Point(10, 118)
        Me.O_ZON.Name = "O_ZON"
        Me.O_ZON.Size = New System.Drawing.Size(60, 20)
        Me.O_ZON.TabIndex = 6
        Me.O_ZON.Text = "N.C."
        Me.O_ZON.Visible = False
        '
        'I_STOP
        '
        Me.I_STOP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.I_STOP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_STOP.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_STOP.Location = New System.Drawing.Point(150, 43)
        Me.I_STOP.Name = "I_STOP"
        Me.I_STOP.Size = New System.Drawing.Size(60, 20)
        Me.I_STOP.TabIndex = 14
        Me.I_STOP.Text = "STOP   "
        '
        'NG_Box
        '
        Me.NG_Box.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NG_Box.Location = New System.Drawing.Point(216, 79)
        Me.NG_Box.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NG_Box.Multiline = True
        Me.NG_Box.Name = "NG_Box"
        Me.NG_Box.Size = New System.Drawing.Size(203, 60)
        Me.NG_Box.TabIndex = 42
        '
        'II_ORG
        '
        Me.II_ORG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.II_ORG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.II_ORG.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.II_ORG.Location = New System.Drawing.Point(150, 18)
        Me.II_ORG.Name = "II_ORG"
        Me.II_ORG.Size = New System.Drawing.Size(60, 20)
        Me.II_ORG.TabIndex = 13
        Me.II_ORG.Text = "ORG    "
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(259, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(115, 18)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "最新エラー内容表示"
        '
        'I_START
        '
        Me.I_START.BackColor = System.Drawing.Color.WhiteSmoke
        Me.I_START.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_START.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_START.Location = New System.Drawing.Point(150, 68)
        Me.I_START.Name = "I_START"
        Me.I_START.Size = New System.Drawing.Size(60, 20)
        Me.I_START.TabIndex = 12
        Me.I_START.Text = "START"
        '
        'I_P0
        '
        Me.I_P0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.I_P0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_P0.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_P0.Location = New System.Drawing.Point(80, 18)
        Me.I_P0.Name = "I_P0"
        Me.I_P0.Size = New System.Drawing.Size(60, 20)
        Me.I_P0.TabIndex = 11
        Me.I_P0.Text = "POS0"
        '
        'I_P1
        '
        Me.I_P1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.I_P1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_P1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_P1.Location = New System.Drawing.Point(80, 43)
        Me.I_P1.Name = "I_P1"
        Me.I_P1.Size = New System.Drawing.Size(60, 20)
        Me.I_P1.TabIndex = 10
        Me.I_P1.Text = "POS1"
        '
        'I_P2
        '
        Me.I_P2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.I_P2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_P2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_P2.Location = New System.Drawing.Point(80, 68)
        Me.I_P2.Name = "I_P2"
        Me.I_P2.Size = New System.Drawing.Size(60, 20)
        Me.I_P2.TabIndex = 9
        Me.I_P2.Text = "POS2"
        '
        'I_P3
        '
        Me.I_P3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.I_P3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_P3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_P3.Location = New System.Drawing.Point(80, 93)
        Me.I_P3.Name = "I_P3"
        Me.I_P3.Size = New System.Drawing.Size(60, 20)
        Me.I_P3.TabIndex = 8
        Me.I_P3.Text = "POS3"
        '
        'I_P4
        '
        Me.I_P4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.I_P4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_P4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_P4.Location = New System.Drawing.Point(80, 118)
        Me.I_P4.Name = "I_P4"
        Me.I_P4.Size = New System.Drawing.Size(60, 20)
        Me.I_P4.TabIndex = 7
        Me.I_P4.Text = "POS4"
        '
        'I_P5
        '
        Me.I_P5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.I_P5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_P5.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_P5.Location = New System.Drawing.Point(150, 93)
        Me.I_P5.Name = "I_P5"
        Me.I_P5.Size = New System.Drawing.Size(60, 20)
        Me.I_P5.TabIndex = 6
        Me.I_P5.Text = "N.C."
        Me.I_P5.Visible = False
        '
        'O_HOLD
        '
        Me.O_HOLD.BackColor = System.Drawing.Color.WhiteSmoke
        Me.O_HOLD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_HOLD.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_HOLD.Location = New System.Drawing.Point(10, 93)
        Me.O_HOLD.Name = "O_HOLD"
        Me.O_HOLD.Size = New System.Drawing.Size(60, 20)
        Me.O_HOLD.TabIndex = 5
        Me.O_HOLD.Text = "HOLD  "
        '
        'O_INPOS
        '
        Me.O_INPOS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.O_INPOS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_INPOS.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_INPOS.Location = New System.Drawing.Point(10, 68)
        Me.O_INPOS.Name = "O_INPOS"
        Me.O_INPOS.Size = New System.Drawing.Size(60, 20)
        Me.O_INPOS.TabIndex = 4
        Me.O_INPOS.Text = "INPOS"
        '
        'O_BUSY
        '
        Me.O_BUSY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.O_BUSY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_BUSY.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_BUSY.Location = New System.Drawing.Point(10, 43)
        Me.O_BUSY.Name = "O_BUSY"
        Me.O_BUSY.Size = New System.Drawing.Size(60, 20)
        Me.O_BUSY.TabIndex = 3
        Me.O_BUSY.Text = "BUSY  "
        '
        'O_READY
        '
        Me.O_READY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.O_READY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_READY.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_READY.Location = New System.Drawing.Point(10, 18)
        Me.O_READY.Name = "O_READY"
        Me.O_READY.Size = New System.Drawing.Size(60, 20)
        Me.O_READY.TabIndex = 2
        Me.O_READY.Text = "READY"
        '
        'DEMOSTOP
        '
        Me.DEMOSTOP.BackColor = System.Drawing.Color.GhostWhite
        Me.DEMOSTOP.Font = New System.Drawing.Font("メイリオ", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DEMOSTOP.Location = New System.Drawing.Point(206, 53)
        Me.DEMOSTOP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DEMOSTOP.Name = "DEMOSTOP"
        Me.DEMOSTOP.Size = New System.Drawing.Size(73, 22)
        Me.DEMOSTOP.TabIndex = 4
        Me.DEMOSTOP.Text = "デモストップ"
        Me.DEMOSTOP.UseVisualStyleBackColor = False
        Me.DEMOSTOP.Visible = False
        '
        'DEMOSTART
        '
        Me.DEMOSTART.BackColor = System.Drawing.Color.GhostWhite
        Me.DEMOSTART.Font = New System.Drawing.Font("メイリオ", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DEMOSTART.Location = New System.Drawing.Point(136, 53)
        Me.DEMOSTART.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DEMOSTART.Name = "DEMOSTART"
        Me.DEMOSTART.Size = New System.Drawing.Size(71, 22)
        Me.DEMOSTART.TabIndex = 3
        Me.DEMOSTART.Text = "デモスタート"
        Me.DEMOSTART.UseVisualStyleBackColor = False
        Me.DEMOSTART.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Silver
        Me.GroupBox1.Controls.Add(Me.Teach_Set)
        Me.GroupBox1.Controls.Add(Me.Kai)
        Me.GroupBox1.Controls.Add(Me.Hei)
        Me.GroupBox1.Controls.Add(Me.teach_label_mm)
        Me.GroupBox1.Controls.Add(Me.Teach_Pos)
        Me.GroupBox1.Location = New System.Drawing.Point(394, 8)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(274, 118)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ティーチング及び設定"
        '
        'Teach_Set
        '
        Me.Teach_Set.BackColor = System.Drawing.Color.GhostWhite
        Me.Teach_Set.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Teach_Set.Location = New System.Drawing.Point(192, 72)
        Me.Teach_Set.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Teach_Set.Name = "Teach_Set"
        Me.Teach_Set.Size = New System.Drawing.Size(76, 32)
        Me.Teach_Set.TabIndex = 15
        Me.Teach_Set.Text = "SET"
        Me.Teach_Set.UseVisualStyleBackColor = False
        '
        'Kai
        '
        Me.Kai.BackColor = System.Drawing.Color.GhostWhite
        Me.Kai.Enabled = False
        Me.Kai.Location = New System.Drawing.Point(16, 26)
        Me.Kai.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Kai.Name = "Kai"
        Me.Kai.Size = New System.Drawing.Size(100, 30)
        Me.Kai.TabIndex = 13
        Me.Kai.Text = "開側(出側)"
        Me.Kai.UseVisualStyleBackColor = False
        '
        'Hei
        '
        Me.Hei.BackColor = System.Drawing.Color.GhostWhite
        Me.Hei.Enabled = False
        Me.Hei.Location = New System.Drawing.Point(128, 26)
        Me.Hei.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Hei.Name = "Hei"
        Me.Hei.Size = New System.Drawing.Size(100, 30)
        Me.Hei.TabIndex = 12
        Me.Hei.Text = "閉側(引側)"
        Me.Hei.UseVisualStyleBackColor = False
        '
        'teach_label_mm
        '
        Me.teach_label_mm.AutoSize = True
        Me.teach_label_mm.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teach_label_mm.Location = New System.Drawing.Point(142, 84)
        Me.teach_label_mm.Name = "teach_label_mm"
        Me.teach_label_mm.Size = New System.Drawing.Size(34, 17)
        Me.teach_label_mm.TabIndex = 13
        Me.teach_label_mm.Text = "mm"
        '
        'Teach_Pos
        '
        Me.Teach_Pos.BackColor = System.Drawing.Color.White
        Me.Teach_Pos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Teach_Pos.Location = New System.Drawing.Point(36, 74)
        Me.Teach_Pos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Teach_Pos.Name = "Teach_Pos"
        Me.Teach_Pos.Size = New System.Drawing.Size(100, 26)
        Me.Teach_Pos.TabIndex = 14
        Me.Teach_Pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Silver
        Me.GroupBox10.Controls.Add(Me.Kasou)
        Me.GroupBox10.Controls.Add(Me.Mokuhyou)
        Me.GroupBox10.Location = New System.Drawing.Point(213, 8)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(174, 86)
        Me.GroupBox10.TabIndex = 22
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "設定項目"
        '
        'Kasou
        '
        Me.Kasou.Location = New System.Drawing.Point(14, 52)
        Me.Kasou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Kasou.Name = "Kasou"
        Me.Kasou.Size = New System.Drawing.Size(140, 22)
        Me.Kasou.TabIndex = 11
        Me.Kasou.Text = "仮想原点"
        Me.Kasou.UseVisualStyleBackColor = True
        '
        'Mokuhyou
        '
        Me.Mokuhyou.Checked = True
        Me.Mokuhyou.Location = New System.Drawing.Point(14, 22)
        Me.Mokuhyou.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Mokuhyou.Name = "Mokuhyou"
        Me.Mokuhyou.Size = New System.Drawing.Size(140, 22)
        Me.Mokuhyou.TabIndex = 10
        Me.Mokuhyou.TabStop = True
        Me.Mokuhyou.Text = "目標位置"
        Me.Mokuhyou.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Silver
        Me.GroupBox7.Controls.Add(Me.Teach_Input)
        Me.GroupBox7.Controls.Add(Me.Direct_Input)
        Me.GroupBox7.Controls.Add(Me.Suuti_Input)
    End Sub

End Class
