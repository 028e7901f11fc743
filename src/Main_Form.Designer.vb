Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.COM_Hyouji = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.Clock = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.Clock_Hyouji = New System.Windows.Forms.ToolStripLabel()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PRM0_Text = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Act_No = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.新規作成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.閉じるToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.送信ポイントToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.送信パラメータToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.受信ポイントToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.受信パラメータToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.エラー履歴取得ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.初期化ポイントToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初期化パラメータToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ハンドToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2H8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2H18ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2H28ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2HL8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2HL18ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2HL28ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.スライダToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G10S10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G10S30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G10S50ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G10H10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G10H30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G10H50ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G12S20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G12S40ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G12S60ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G12S80ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G12H20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G12H40ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G12H60ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G12H80ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G16ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G16S20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G16S40ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G16S60ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G16S100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G16H20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G16H40ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G16H60ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EW2G16H100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初期化エラー履歴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.照合ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.COM設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.RS485アドレス取得ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初期化パラメータToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.運転ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.原点復帰ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.スタートToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ストップToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewPNT = New System.Windows.Forms.DataGridView()
        Me.DataGridView_PNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_mode = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridView_iti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_sokudo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_lebel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_bikou = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_sendPnt = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridView_receivePnt = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewPRM = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView_sendPrm = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridView_receivePrm = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Size_Set = New System.Windows.Forms.Button()
        Me.SIZE_Saisyou_Iti = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SIZE_Saidai_Iti = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SIZE_Sokudo = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SIZE_Saisyou = New System.Windows.Forms.Button()
        Me.SIZE_Saidai = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SIZE_Houkou = New System.Windows.Forms.ComboBox()
        Me.SIZE_Hajiryoku = New System.Windows.Forms.ComboBox()
        Me.SIZE_Mukou = New System.Windows.Forms.Button()
        Me.SIZE_Yuukou = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.O_ZON = New System.Windows.Forms.Label()
        Me.I_STOP = New System.Windows.Forms.Label()
        Me.NG_Box = New System.Windows.Forms.TextBox()
        Me.II_ORG = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.I_START = New System.Windows.Forms.Label()
        Me.I_P0 = New System.Windows.Forms.Label()
        Me.I_P1 = New System.Windows.Forms.Label()
        Me.I_P2 = New System.Windows.Forms.Label()
        Me.I_P3 = New System.Windows.Forms.Label()
        Me.I_P4 = New System.Windows.Forms.Label()
        Me.I_P5 = New System.Windows.Forms.Label()
        Me.O_HOLD = New System.Windows.Forms.Label()
        Me.O_INPOS = New System.Windows.Forms.Label()
        Me.O_BUSY = New System.Windows.Forms.Label()
        Me.O_READY = New System.Windows.Forms.Label()
        Me.DEMOSTOP = New System.Windows.Forms.Button()
        Me.DEMOSTART = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Teach_Set = New System.Windows.Forms.Button()
        Me.Kai = New System.Windows.Forms.Button()
        Me.Hei = New System.Windows.Forms.Button()
        Me.teach_label_mm = New System.Windows.Forms.Label()
        Me.Teach_Pos = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Kasou = New System.Windows.Forms.RadioButton()
        Me.Mokuhyou = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Teach_Input = New System.Windows.Forms.RadioButton()
        Me.Direct_Input = New System.Windows.Forms.RadioButton()
        Me.Suuti_Input = New System.Windows.Forms.RadioButton()
        Me.position_label_mm = New System.Windows.Forms.Label()
        Me.NOW_POS = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SelectNoLabel = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.STOP_C = New System.Windows.Forms.Button()
        Me.MOVP = New System.Windows.Forms.Button()
        Me.ORG = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Err_Rireki2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.受信データ = New System.Windows.Forms.TextBox()
        Me.SettingTabControl = New System.Windows.Forms.TabControl()
        Me.PointTabPage = New System.Windows.Forms.TabPage()
        Me.ParameterTabPage = New System.Windows.Forms.TabPage()
        Me.GripPointTabPage = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AllErrorTabPage = New System.Windows.Forms.TabPage()
        Me.Err_Rireki1 = New System.Windows.Forms.TextBox()
        Me.Err_Rireki4 = New System.Windows.Forms.TextBox()
        Me.Err_Rireki3 = New System.Windows.Forms.TextBox()
        Me.TotalDisplayGroup = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DetailsDisplayButton = New System.Windows.Forms.Button()
        Me.TotalTimeUnitLabel = New System.Windows.Forms.Label()
        Me.TotalTimeTextBox = New System.Windows.Forms.TextBox()
        Me.TotalTimeNameLabel = New System.Windows.Forms.Label()
        Me.SetU_TactPointGroup = New System.Windows.Forms.GroupBox()
        Me.SetU_HajiSpeedUnitLabel = New System.Windows.Forms.Label()
        Me.SetU_HajiSpeedTextBox = New System.Windows.Forms.TextBox()
        Me.SetU_HajiSpeedNameLabel = New System.Windows.Forms.Label()
        Me.SetU_HajiUnitLabel = New System.Windows.Forms.Label()
        Me.SetU_HajiTextBox = New System.Windows.Forms.TextBox()
        Me.SetU_HajiNameLabel = New System.Windows.Forms.Label()
        Me.SetU_CalculationButton = New System.Windows.Forms.Button()
        Me.SetU_SpeedUnitLabel = New System.Windows.Forms.Label()
        Me.SetU_SpeedTextBox = New System.Windows.Forms.TextBox()
        Me.SetU_SpeedNameLabel = New System.Windows.Forms.Label()
        Me.SetU_KyoriUnitLabel = New System.Windows.Forms.Label()
        Me.SetU_KyoriTextBox = New System.Windows.Forms.TextBox()
        Me.SetU_KyoriNameLabel = New System.Windows.Forms.Label()
        Me.SetA_TactPointGroup = New System.Windows.Forms.GroupBox()
        Me.SetA_CalculationButton = New System.Windows.Forms.Button()
        Me.SetA_SpeedUnitLabel = New System.Windows.Forms.Label()
        Me.SetA_SpeedTextBox = New System.Windows.Forms.TextBox()
        Me.SetA_SpeedNameLabel = New System.Windows.Forms.Label()
        Me.SetA_KyoriUnitLabel = New System.Windows.Forms.Label()
        Me.SetA_KyoriTextBox = New System.Windows.Forms.TextBox()
        Me.SetA_KyoriNameLabel = New System.Windows.Forms.Label()
        Me.CalTeachTabControl = New System.Windows.Forms.TabControl()
        Me.CalculationTabPage = New System.Windows.Forms.TabPage()
        Me.TeachingTabPage = New System.Windows.Forms.TabPage()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.MainTabPage = New System.Windows.Forms.TabPage()
        Me.FreeCommandTabPage = New System.Windows.Forms.TabPage()
        Me.FreeCommandClearButton = New System.Windows.Forms.Button()
        Me.FreeLabel = New System.Windows.Forms.Label()
        Me.CommunucationText = New System.Windows.Forms.TextBox()
        Me.MonitorTabPage = New System.Windows.Forms.TabPage()
        Me.AdressGroupBox15 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox15 = New System.Windows.Forms.CheckBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.StopLabel15 = New System.Windows.Forms.Label()
        Me.PosTextBox15 = New System.Windows.Forms.TextBox()
        Me.Pos0Label15 = New System.Windows.Forms.Label()
        Me.Pos1Label15 = New System.Windows.Forms.Label()
        Me.OrgLabel15 = New System.Windows.Forms.Label()
        Me.Pos2Label15 = New System.Windows.Forms.Label()
        Me.StartLabel15 = New System.Windows.Forms.Label()
        Me.Pos3Label15 = New System.Windows.Forms.Label()
        Me.Pos4Label15 = New System.Windows.Forms.Label()
        Me.HoldLabel15 = New System.Windows.Forms.Label()
        Me.InposLabel15 = New System.Windows.Forms.Label()
        Me.BusyLabel15 = New System.Windows.Forms.Label()
        Me.ReadyLabel15 = New System.Windows.Forms.Label()
        Me.AdressGroupBox14 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox14 = New System.Windows.Forms.CheckBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.StopLabel14 = New System.Windows.Forms.Label()
        Me.PosTextBox14 = New System.Windows.Forms.TextBox()
        Me.Pos0Label14 = New System.Windows.Forms.Label()
        Me.Pos1Label14 = New System.Windows.Forms.Label()
        Me.OrgLabel14 = New System.Windows.Forms.Label()
        Me.Pos2Label14 = New System.Windows.Forms.Label()
        Me.StartLabel14 = New System.Windows.Forms.Label()
        Me.Pos3Label14 = New System.Windows.Forms.Label()
        Me.Pos4Label14 = New System.Windows.Forms.Label()
        Me.HoldLabel14 = New System.Windows.Forms.Label()
        Me.InposLabel14 = New System.Windows.Forms.Label()
        Me.BusyLabel14 = New System.Windows.Forms.Label()
        Me.ReadyLabel14 = New System.Windows.Forms.Label()
        Me.AdressGroupBox13 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.StopLabel13 = New System.Windows.Forms.Label()
        Me.PosTextBox13 = New System.Windows.Forms.TextBox()
        Me.Pos0Label13 = New System.Windows.Forms.Label()
        Me.Pos1Label13 = New System.Windows.Forms.Label()
        Me.OrgLabel13 = New System.Windows.Forms.Label()
        Me.Pos2Label13 = New System.Windows.Forms.Label()
        Me.StartLabel13 = New System.Windows.Forms.Label()
        Me.Pos3Label13 = New System.Windows.Forms.Label()
        Me.Pos4Label13 = New System.Windows.Forms.Label()
        Me.HoldLabel13 = New System.Windows.Forms.Label()
        Me.InposLabel13 = New System.Windows.Forms.Label()
        Me.BusyLabel13 = New System.Windows.Forms.Label()
        Me.ReadyLabel13 = New System.Windows.Forms.Label()
        Me.AdressGroupBox12 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.StopLabel12 = New System.Windows.Forms.Label()
        Me.PosTextBox12 = New System.Windows.Forms.TextBox()
        Me.Pos0Label12 = New System.Windows.Forms.Label()
        Me.Pos1Label12 = New System.Windows.Forms.Label()
        Me.OrgLabel12 = New System.Windows.Forms.Label()
        Me.Pos2Label12 = New System.Windows.Forms.Label()
        Me.StartLabel12 = New System.Windows.Forms.Label()
        Me.Pos3Label12 = New System.Windows.Forms.Label()
        Me.Pos4Label12 = New System.Windows.Forms.Label()
        Me.HoldLabel12 = New System.Windows.Forms.Label()
        Me.InposLabel12 = New System.Windows.Forms.Label()
        Me.BusyLabel12 = New System.Windows.Forms.Label()
        Me.ReadyLabel12 = New System.Windows.Forms.Label()
        Me.AdressGroupBox11 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.StopLabel11 = New System.Windows.Forms.Label()
        Me.PosTextBox11 = New System.Windows.Forms.TextBox()
        Me.Pos0Label11 = New System.Windows.Forms.Label()
        Me.Pos1Label11 = New System.Windows.Forms.Label()
        Me.OrgLabel11 = New System.Windows.Forms.Label()
        Me.Pos2Label11 = New System.Windows.Forms.Label()
        Me.StartLabel11 = New System.Windows.Forms.Label()
        Me.Pos3Label11 = New System.Windows.Forms.Label()
        Me.Pos4Label11 = New System.Windows.Forms.Label()
        Me.HoldLabel11 = New System.Windows.Forms.Label()
        Me.InposLabel11 = New System.Windows.Forms.Label()
        Me.BusyLabel11 = New System.Windows.Forms.Label()
        Me.ReadyLabel11 = New System.Windows.Forms.Label()
        Me.AdressGroupBox10 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.StopLabel10 = New System.Windows.Forms.Label()
        Me.PosTextBox10 = New System.Windows.Forms.TextBox()
        Me.Pos0Label10 = New System.Windows.Forms.Label()
        Me.Pos1Label10 = New System.Windows.Forms.Label()
        Me.OrgLabel10 = New System.Windows.Forms.Label()
        Me.Pos2Label10 = New System.Windows.Forms.Label()
        Me.StartLabel10 = New System.Windows.Forms.Label()
        Me.Pos3Label10 = New System.Windows.Forms.Label()
        Me.Pos4Label10 = New System.Windows.Forms.Label()
        Me.HoldLabel10 = New System.Windows.Forms.Label()
        Me.InposLabel10 = New System.Windows.Forms.Label()
        Me.BusyLabel10 = New System.Windows.Forms.Label()
        Me.ReadyLabel10 = New System.Windows.Forms.Label()
        Me.AdressGroupBox9 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.StopLabel9 = New System.Windows.Forms.Label()
        Me.PosTextBox9 = New System.Windows.Forms.TextBox()
        Me.Pos0Label9 = New System.Windows.Forms.Label()
        Me.Pos1Label9 = New System.Windows.Forms.Label()
        Me.OrgLabel9 = New System.Windows.Forms.Label()
        Me.Pos2Label9 = New System.Windows.Forms.Label()
        Me.StartLabel9 = New System.Windows.Forms.Label()
        Me.Pos3Label9 = New System.Windows.Forms.Label()
        Me.Pos4Label9 = New System.Windows.Forms.Label()
        Me.HoldLabel9 = New System.Windows.Forms.Label()
        Me.InposLabel9 = New System.Windows.Forms.Label()
        Me.BusyLabel9 = New System.Windows.Forms.Label()
        Me.ReadyLabel9 = New System.Windows.Forms.Label()
        Me.AdressGroupBox8 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.StopLabel8 = New System.Windows.Forms.Label()
        Me.PosTextBox8 = New System.Windows.Forms.TextBox()
        Me.Pos0Label8 = New System.Windows.Forms.Label()
        Me.Pos1Label8 = New System.Windows.Forms.Label()
        Me.OrgLabel8 = New System.Windows.Forms.Label()
        Me.Pos2Label8 = New System.Windows.Forms.Label()
        Me.StartLabel8 = New System.Windows.Forms.Label()
        Me.Pos3Label8 = New System.Windows.Forms.Label()
        Me.Pos4Label8 = New System.Windows.Forms.Label()
        Me.HoldLabel8 = New System.Windows.Forms.Label()
        Me.InposLabel8 = New System.Windows.Forms.Label()
        Me.BusyLabel8 = New System.Windows.Forms.Label()
        Me.ReadyLabel8 = New System.Windows.Forms.Label()
        Me.AdressGroupBox7 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.StopLabel7 = New System.Windows.Forms.Label()
        Me.PosTextBox7 = New System.Windows.Forms.TextBox()
        Me.Pos0Label7 = New System.Windows.Forms.Label()
        Me.Pos1Label7 = New System.Windows.Forms.Label()
        Me.OrgLabel7 = New System.Windows.Forms.Label()
        Me.Pos2Label7 = New System.Windows.Forms.Label()
        Me.StartLabel7 = New System.Windows.Forms.Label()
        Me.Pos3Label7 = New System.Windows.Forms.Label()
        Me.Pos4Label7 = New System.Windows.Forms.Label()
        Me.HoldLabel7 = New System.Windows.Forms.Label()
        Me.InposLabel7 = New System.Windows.Forms.Label()
        Me.BusyLabel7 = New System.Windows.Forms.Label()
        Me.ReadyLabel7 = New System.Windows.Forms.Label()
        Me.AdressGroupBox6 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.StopLabel6 = New System.Windows.Forms.Label()
        Me.PosTextBox6 = New System.Windows.Forms.TextBox()
        Me.Pos0Label6 = New System.Windows.Forms.Label()
        Me.Pos1Label6 = New System.Windows.Forms.Label()
        Me.OrgLabel6 = New System.Windows.Forms.Label()
        Me.Pos2Label6 = New System.Windows.Forms.Label()
        Me.StartLabel6 = New System.Windows.Forms.Label()
        Me.Pos3Label6 = New System.Windows.Forms.Label()
        Me.Pos4Label6 = New System.Windows.Forms.Label()
        Me.HoldLabel6 = New System.Windows.Forms.Label()
        Me.InposLabel6 = New System.Windows.Forms.Label()
        Me.BusyLabel6 = New System.Windows.Forms.Label()
        Me.ReadyLabel6 = New System.Windows.Forms.Label()
        Me.AdressGroupBox5 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.StopLabel5 = New System.Windows.Forms.Label()
        Me.PosTextBox5 = New System.Windows.Forms.TextBox()
        Me.Pos0Label5 = New System.Windows.Forms.Label()
        Me.Pos1Label5 = New System.Windows.Forms.Label()
        Me.OrgLabel5 = New System.Windows.Forms.Label()
        Me.Pos2Label5 = New System.Windows.Forms.Label()
        Me.StartLabel5 = New System.Windows.Forms.Label()
        Me.Pos3Label5 = New System.Windows.Forms.Label()
        Me.Pos4Label5 = New System.Windows.Forms.Label()
        Me.HoldLabel5 = New System.Windows.Forms.Label()
        Me.InposLabel5 = New System.Windows.Forms.Label()
        Me.BusyLabel5 = New System.Windows.Forms.Label()
        Me.ReadyLabel5 = New System.Windows.Forms.Label()
        Me.AdressGroupBox4 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.StopLabel4 = New System.Windows.Forms.Label()
        Me.PosTextBox4 = New System.Windows.Forms.TextBox()
        Me.Pos0Label4 = New System.Windows.Forms.Label()
        Me.Pos1Label4 = New System.Windows.Forms.Label()
        Me.OrgLabel4 = New System.Windows.Forms.Label()
        Me.Pos2Label4 = New System.Windows.Forms.Label()
        Me.StartLabel4 = New System.Windows.Forms.Label()
        Me.Pos3Label4 = New System.Windows.Forms.Label()
        Me.Pos4Label4 = New System.Windows.Forms.Label()
        Me.HoldLabel4 = New System.Windows.Forms.Label()
        Me.InposLabel4 = New System.Windows.Forms.Label()
        Me.BusyLabel4 = New System.Windows.Forms.Label()
        Me.ReadyLabel4 = New System.Windows.Forms.Label()
        Me.AdressGroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.StopLabel3 = New System.Windows.Forms.Label()
        Me.PosTextBox3 = New System.Windows.Forms.TextBox()
        Me.Pos0Label3 = New System.Windows.Forms.Label()
        Me.Pos1Label3 = New System.Windows.Forms.Label()
        Me.OrgLabel3 = New System.Windows.Forms.Label()
        Me.Pos2Label3 = New System.Windows.Forms.Label()
        Me.StartLabel3 = New System.Windows.Forms.Label()
        Me.Pos3Label3 = New System.Windows.Forms.Label()
        Me.Pos4Label3 = New System.Windows.Forms.Label()
        Me.HoldLabel3 = New System.Windows.Forms.Label()
        Me.InposLabel3 = New System.Windows.Forms.Label()
        Me.BusyLabel3 = New System.Windows.Forms.Label()
        Me.ReadyLabel3 = New System.Windows.Forms.Label()
        Me.AdressGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.StopLabel2 = New System.Windows.Forms.Label()
        Me.PosTextBox2 = New System.Windows.Forms.TextBox()
        Me.Pos0Label2 = New System.Windows.Forms.Label()
        Me.Pos1Label2 = New System.Windows.Forms.Label()
        Me.OrgLabel2 = New System.Windows.Forms.Label()
        Me.Pos2Label2 = New System.Windows.Forms.Label()
        Me.StartLabel2 = New System.Windows.Forms.Label()
        Me.Pos3Label2 = New System.Windows.Forms.Label()
        Me.Pos4Label2 = New System.Windows.Forms.Label()
        Me.HoldLabel2 = New System.Windows.Forms.Label()
        Me.InposLabel2 = New System.Windows.Forms.Label()
        Me.BusyLabel2 = New System.Windows.Forms.Label()
        Me.ReadyLabel2 = New System.Windows.Forms.Label()
        Me.AdressGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AdressCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StopLabel1 = New System.Windows.Forms.Label()
        Me.PosTextBox1 = New System.Windows.Forms.TextBox()
        Me.Pos0Label1 = New System.Windows.Forms.Label()
        Me.Pos1Label1 = New System.Windows.Forms.Label()
        Me.OrgLabel1 = New System.Windows.Forms.Label()
        Me.Pos2Label1 = New System.Windows.Forms.Label()
        Me.StartLabel1 = New System.Windows.Forms.Label()
        Me.Pos3Label1 = New System.Windows.Forms.Label()
        Me.Pos4Label1 = New System.Windows.Forms.Label()
        Me.HoldLabel1 = New System.Windows.Forms.Label()
        Me.InposLabel1 = New System.Windows.Forms.Label()
        Me.BusyLabel1 = New System.Windows.Forms.Label()
        Me.ReadyLabel1 = New System.Windows.Forms.Label()
        Me.AdressGroupBox0 = New System.Windows.Forms.GroupBox()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.AdressCheckBox0 = New System.Windows.Forms.CheckBox()
        Me.StopLabel0 = New System.Windows.Forms.Label()
        Me.PosTextBox0 = New System.Windows.Forms.TextBox()
        Me.Pos0Label0 = New System.Windows.Forms.Label()
        Me.Pos1Label0 = New System.Windows.Forms.Label()
        Me.OrgLabel0 = New System.Windows.Forms.Label()
        Me.Pos2Label0 = New System.Windows.Forms.Label()
        Me.StartLabel0 = New System.Windows.Forms.Label()
        Me.Pos3Label0 = New System.Windows.Forms.Label()
        Me.Pos4Label0 = New System.Windows.Forms.Label()
        Me.HoldLabel0 = New System.Windows.Forms.Label()
        Me.InposLabel0 = New System.Windows.Forms.Label()
        Me.BusyLabel0 = New System.Windows.Forms.Label()
        Me.ReadyLabel0 = New System.Windows.Forms.Label()
        Me.EasyTabPage = New System.Windows.Forms.TabPage()
        Me.EasyMonitorGroupBox = New System.Windows.Forms.GroupBox()
        Me.EasyPosLabel = New System.Windows.Forms.Label()
        Me.EasymmLabel = New System.Windows.Forms.Label()
        Me.EasyPosTextBox = New System.Windows.Forms.TextBox()
        Me.EasyStopLabel = New System.Windows.Forms.Label()
        Me.EasyErrorTextBox = New System.Windows.Forms.TextBox()
        Me.EasyOrgLabel = New System.Windows.Forms.Label()
        Me.EasyErrorLabel = New System.Windows.Forms.Label()
        Me.EasyStartLabel = New System.Windows.Forms.Label()
        Me.EasyPos0Label = New System.Windows.Forms.Label()
        Me.EasyPos1Label = New System.Windows.Forms.Label()
        Me.EasyPos2Label = New System.Windows.Forms.Label()
        Me.EasyPos3Label = New System.Windows.Forms.Label()
        Me.EasyPos4Label = New System.Windows.Forms.Label()
        Me.EasyHoldLabel = New System.Windows.Forms.Label()
        Me.EasyInposLabel = New System.Windows.Forms.Label()
        Me.EasyBusyLabel = New System.Windows.Forms.Label()
        Me.EasyReadyLabel = New System.Windows.Forms.Label()
        Me.EasyActGroupBox = New System.Windows.Forms.GroupBox()
        Me.EasyActLabel31 = New System.Windows.Forms.Label()
        Me.EasyActLabel11 = New System.Windows.Forms.Label()
        Me.EasyCautionLabel = New System.Windows.Forms.Label()
        Me.EasyTimes2TextBox = New System.Windows.Forms.TextBox()
        Me.EasyTimesLabel2 = New System.Windows.Forms.Label()
        Me.EasyCheckBox = New System.Windows.Forms.CheckBox()
        Me.EasyTimes1TextBox = New System.Windows.Forms.TextBox()
        Me.EasyTimesLabel1 = New System.Windows.Forms.Label()
        Me.EasyAct4TextBox = New System.Windows.Forms.TextBox()
        Me.EasyActLabel4 = New System.Windows.Forms.Label()
        Me.EasyAct3TextBox = New System.Windows.Forms.TextBox()
        Me.EasyActLabel3 = New System.Windows.Forms.Label()
        Me.EasyAct3ComboBox = New System.Windows.Forms.ComboBox()
        Me.EasyAct2TextBox = New System.Windows.Forms.TextBox()
        Me.EasyActLabel2 = New System.Windows.Forms.Label()
        Me.EasyAct1TextBox = New System.Windows.Forms.TextBox()
        Me.EasyStopButton = New System.Windows.Forms.Button()
        Me.EasyStartButton = New System.Windows.Forms.Button()
        Me.EasyActLabel1 = New System.Windows.Forms.Label()
        Me.EasyAct1ComboBox = New System.Windows.Forms.ComboBox()
        Me.ActPosMoveTimer = New System.Windows.Forms.Timer(Me.components)
        Me.EasyTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.New_Data = New System.Windows.Forms.ToolStripButton()
        Me.Data_Open = New System.Windows.Forms.ToolStripButton()
        Me.Data_Save = New System.Windows.Forms.ToolStripButton()
        Me.W_PNT = New System.Windows.Forms.ToolStripButton()
        Me.W_PRM = New System.Windows.Forms.ToolStripButton()
        Me.PNT = New System.Windows.Forms.ToolStripButton()
        Me.PRM = New System.Windows.Forms.ToolStripButton()
        Me.R_ERR = New System.Windows.Forms.ToolStripButton()
        Me.I_PNT = New System.Windows.Forms.ToolStripButton()
        Me.I_PRM = New System.Windows.Forms.ToolStripButton()
        Me.I_ERR = New System.Windows.Forms.ToolStripButton()
        Me.VERIFICATION = New System.Windows.Forms.ToolStripButton()
        Me.COM_SETTEI = New System.Windows.Forms.ToolStripButton()
        Me.Cont_Check = New System.Windows.Forms.ToolStripButton()
        Me.Ver = New System.Windows.Forms.ToolStripButton()
        Me.MOMCH = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridViewPNT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewPRM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SettingTabControl.SuspendLayout()
        Me.PointTabPage.SuspendLayout()
        Me.ParameterTabPage.SuspendLayout()
        Me.GripPointTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.AllErrorTabPage.SuspendLayout()
        Me.TotalDisplayGroup.SuspendLayout()
        Me.SetU_TactPointGroup.SuspendLayout()
        Me.SetA_TactPointGroup.SuspendLayout()
        Me.CalTeachTabControl.SuspendLayout()
        Me.CalculationTabPage.SuspendLayout()
        Me.TeachingTabPage.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.MainTabPage.SuspendLayout()
        Me.FreeCommandTabPage.SuspendLayout()
        Me.MonitorTabPage.SuspendLayout()
        Me.AdressGroupBox15.SuspendLayout()
        Me.AdressGroupBox14.SuspendLayout()
        Me.AdressGroupBox13.SuspendLayout()
        Me.AdressGroupBox12.SuspendLayout()
        Me.AdressGroupBox11.SuspendLayout()
        Me.AdressGroupBox10.SuspendLayout()
        Me.AdressGroupBox9.SuspendLayout()
        Me.AdressGroupBox8.SuspendLayout()
        Me.AdressGroupBox7.SuspendLayout()
        Me.AdressGroupBox6.SuspendLayout()
        Me.AdressGroupBox5.SuspendLayout()
        Me.AdressGroupBox4.SuspendLayout()
        Me.AdressGroupBox3.SuspendLayout()
        Me.AdressGroupBox2.SuspendLayout()
        Me.AdressGroupBox1.SuspendLayout()
        Me.AdressGroupBox0.SuspendLayout()
        Me.EasyTabPage.SuspendLayout()
        Me.EasyMonitorGroupBox.SuspendLayout()
        Me.EasyActGroupBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "CSV files (*.csv)|*.csv"
        Me.OpenFileDialog1.InitialDirectory = "c:\"
        '
        'Timer1
        '
        Me.Timer1.Interval = NormalTimerInterval
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripSeparator9, Me.COM_Hyouji, Me.ToolStripSeparator10, Me.Clock, Me.ToolStripSeparator11, Me.Clock_Hyouji})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 664)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(984, 27)
        Me.ToolStrip2.TabIndex = 26
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.AutoSize = False
        Me.ToolStripLabel2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(125, 22)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 27)
        '
        'COM_Hyouji
        '
        Me.COM_Hyouji.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COM_Hyouji.Name = "COM_Hyouji"
        Me.COM_Hyouji.Size = New System.Drawing.Size(46, 24)
        Me.COM_Hyouji.Text = "COM1"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 27)
        '
        'Clock
        '
        Me.Clock.AutoSize = False
        Me.Clock.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Clock.Name = "Clock"
        Me.Clock.Size = New System.Drawing.Size(280, 22)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 27)
        '
        'Clock_Hyouji
        '
        Me.Clock_Hyouji.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Clock_Hyouji.Name = "Clock_Hyouji"
        Me.Clock_Hyouji.Size = New System.Drawing.Size(173, 24)
        Me.Clock_Hyouji.Text = "0000/00/00 00:00"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "CSV files (*.csv)|*.csv"
        Me.SaveFileDialog1.InitialDirectory = "c:\"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.New_Data, Me.Data_Open, Me.Data_Save, Me.ToolStripSeparator1, Me.W_PNT, Me.W_PRM, Me.ToolStripSeparator4, Me.PNT, Me.PRM, Me.R_ERR, Me.ToolStripSeparator5, Me.PRM0_Text, Me.I_PNT, Me.I_PRM, Me.I_ERR, Me.ToolStripSeparator7, Me.VERIFICATION, Me.ToolStripSeparator2, Me.COM_SETTEI, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.Act_No, Me.Cont_Check, Me.ToolStripSeparator8, Me.Ver, Me.ToolStripSeparator12, Me.MOMCH})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(984, 26)
        Me.ToolStrip1.TabIndex = 25
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 26)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 26)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 26)
        '
        'PRM0_Text
        '
        Me.PRM0_Text.AutoCompleteCustomSource.AddRange(New String() {"72", "73", "74"})
        Me.PRM0_Text.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PRM0_Text.Items.AddRange(New Object() {"10:EW2G10S-10", "11:EW2G10S-30", "12:EW2G10S-50", "15:EW2G10H-10", "16:EW2G10H-30", "17:EW2G10H-50", "20:EW2G12S-20", "21:EW2G12S-40", "22:EW2G12S-60", "23:EW2G12S-80", "25:EW2G12H-20", "26:EW2G12H-40", "27:EW2G12H-60", "28:EW2G12H-80", "30:EW2G16S-20", "31:EW2G16S-40", "32:EW2G16S-60", "33:EW2G16S-100", "35:EW2G16H-20", "36:EW2G16H-40", "37:EW2G16H-60", "38:EW2G16H-100", "72:EW2H8", "73:EW2H18", "74:EW2H28", "82:EW2HL8", "83:EW2HL18", "84:EW2HL28"})
        Me.PRM0_Text.Name = "PRM0_Text"
        Me.PRM0_Text.Size = New System.Drawing.Size(116, 26)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 26)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 26)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 26)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(95, 23)
        Me.ToolStripLabel1.Text = "RS485アドレス No."
        '
        'Act_No
        '
        Me.Act_No.AutoSize = False
        Me.Act_No.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Act_No.Name = "Act_No"
        Me.Act_No.Size = New System.Drawing.Size(46, 26)
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 26)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem8, Me.運転ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 24
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成ToolStripMenuItem, Me.開くToolStripMenuItem, Me.保存ToolStripMenuItem, Me.閉じるToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(67, 20)
        Me.ToolStripMenuItem1.Text = "ファイル(&F)"
        '
        '新規作成ToolStripMenuItem
        '
        Me.新規作成ToolStripMenuItem.Name = "新規作成ToolStripMenuItem"
        Me.新規作成ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規作成ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.新規作成ToolStripMenuItem.Text = "新規作成"
        '
        '開くToolStripMenuItem
        '
        Me.開くToolStripMenuItem.Name = "開くToolStripMenuItem"
        Me.開くToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.開くToolStripMenuItem.Text = "開く"
        '
        '保存ToolStripMenuItem
        '
        Me.保存ToolStripMenuItem.Name = "保存ToolStripMenuItem"
        Me.保存ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.保存ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.保存ToolStripMenuItem.Text = "保存"
        '
        '閉じるToolStripMenuItem
        '
        Me.閉じるToolStripMenuItem.Name = "閉じるToolStripMenuItem"
        Me.閉じるToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.閉じるToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.閉じるToolStripMenuItem.Text = "終了"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.送信ポイントToolStripMenuItem, Me.送信パラメータToolStripMenuItem, Me.ToolStripMenuItem3, Me.受信ポイントToolStripMenuItem, Me.受信パラメータToolStripMenuItem, Me.ToolStripMenuItem4, Me.エラー履歴取得ToolStripMenuItem, Me.ToolStripMenuItem7, Me.初期化ポイントToolStripMenuItem, Me.初期化パラメータToolStripMenuItem, Me.初期化エラー履歴ToolStripMenuItem, Me.ToolStripMenuItem5, Me.照合ToolStripMenuItem, Me.ToolStripSeparator6, Me.COM設定ToolStripMenuItem, Me.ToolStripMenuItem6, Me.RS485アドレス取得ToolStripMenuItem, Me.初期化パラメータToolStripMenuItem1})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(60, 20)
        Me.ToolStripMenuItem2.Text = "ツール(&T)"
        '
        '送信ポイントToolStripMenuItem
        '
        Me.送信ポイントToolStripMenuItem.Name = "送信ポイントToolStripMenuItem"
        Me.送信ポイントToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.送信ポイントToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.送信ポイントToolStripMenuItem.Text = "一括送信(ポイント)"
        '
        '送信パラメータToolStripMenuItem
        '
        Me.送信パラメータToolStripMenuItem.Name = "送信パラメータToolStripMenuItem"
        Me.送信パラメータToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.送信パラメータToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.送信パラメータToolStripMenuItem.Text = "一括送信(パラメータ)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(209, 6)
        '
        '受信ポイントToolStripMenuItem
        '
        Me.受信ポイントToolStripMenuItem.Name = "受信ポイントToolStripMenuItem"
        Me.受信ポイントToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.受信ポイントToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.受信ポイントToolStripMenuItem.Text = "一括受信(ポイント)"
        '
        '受信パラメータToolStripMenuItem
        '
        Me.受信パラメータToolStripMenuItem.Name = "受信パラメータToolStripMenuItem"
        Me.受信パラメータToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.受信パラメータToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.受信パラメータToolStripMenuItem.Text = "一括受信(パラメータ)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(209, 6)
        '
        'エラー履歴取得ToolStripMenuItem
        '
        Me.エラー履歴取得ToolStripMenuItem.Name = "エラー履歴取得ToolStripMenuItem"
        Me.エラー履歴取得ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.エラー履歴取得ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.エラー履歴取得ToolStripMenuItem.Text = "エラー履歴取得"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(209, 6)
        '
        '初期化ポイントToolStripMenuItem
        '
        Me.初期化ポイントToolStripMenuItem.Name = "初期化ポイントToolStripMenuItem"
        Me.初期化ポイントToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.初期化ポイントToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.初期化ポイントToolStripMenuItem.Text = "初期化(ポイント)"
        '
        '初期化パラメータToolStripMenuItem
        '
        Me.初期化パラメータToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ハンドToolStripMenuItem, Me.スライダToolStripMenuItem})
        Me.初期化パラメータToolStripMenuItem.Name = "初期化パラメータToolStripMenuItem"
        Me.初期化パラメータToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.初期化パラメータToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.初期化パラメータToolStripMenuItem.Text = "初期化(パラメータ)"
        '
        'ハンドToolStripMenuItem
        '
        Me.ハンドToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EW2H8ToolStripMenuItem, Me.EW2H18ToolStripMenuItem, Me.EW2H28ToolStripMenuItem, Me.EW2HL8ToolStripMenuItem, Me.EW2HL18ToolStripMenuItem, Me.EW2HL28ToolStripMenuItem})
        Me.ハンドToolStripMenuItem.Name = "ハンドToolStripMenuItem"
        Me.ハンドToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.ハンドToolStripMenuItem.Text = "ハンド"
        '
        'EW2H8ToolStripMenuItem
        '
        Me.EW2H8ToolStripMenuItem.Name = "EW2H8ToolStripMenuItem"
        Me.EW2H8ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.EW2H8ToolStripMenuItem.Text = "72:EW2H8"
        '
        'EW2H18ToolStripMenuItem
        '
        Me.EW2H18ToolStripMenuItem.Name = "EW2H18ToolStripMenuItem"
        Me.EW2H18ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.EW2H18ToolStripMenuItem.Text = "73:EW2H18"
        '
        'EW2H28ToolStripMenuItem
        '
        Me.EW2H28ToolStripMenuItem.Name = "EW2H28ToolStripMenuItem"
        Me.EW2H28ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.EW2H28ToolStripMenuItem.Text = "74:EW2H28"
        '
        'EW2HL8ToolStripMenuItem
        '
        Me.EW2HL8ToolStripMenuItem.Name = "EW2HL8ToolStripMenuItem"
        Me.EW2HL8ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.EW2HL8ToolStripMenuItem.Text = "82:EW2HL8"
        '
        'EW2HL18ToolStripMenuItem
        '
        Me.EW2HL18ToolStripMenuItem.Name = "EW2HL18ToolStripMenuItem"
        Me.EW2HL18ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.EW2HL18ToolStripMenuItem.Text = "83:EW2HL18"
        '
        'EW2HL28ToolStripMenuItem
        '
        Me.EW2HL28ToolStripMenuItem.Name = "EW2HL28ToolStripMenuItem"
        Me.EW2HL28ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.EW2HL28ToolStripMenuItem.Text = "84:EW2HL28"
        '
        'スライダToolStripMenuItem
        '
        Me.スライダToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EW2G10ToolStripMenuItem, Me.EW2G12ToolStripMenuItem, Me.EW2G16ToolStripMenuItem})
        Me.スライダToolStripMenuItem.Name = "スライダToolStripMenuItem"
        Me.スライダToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.スライダToolStripMenuItem.Text = "スライダ"
        '
        'EW2G10ToolStripMenuItem
        '
        Me.EW2G10ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EW2G10S10ToolStripMenuItem, Me.EW2G10S30ToolStripMenuItem, Me.EW2G10S50ToolStripMenuItem, Me.EW2G10H10ToolStripMenuItem, Me.EW2G10H30ToolStripMenuItem, Me.EW2G10H50ToolStripMenuItem})
        Me.EW2G10ToolStripMenuItem.Name = "EW2G10ToolStripMenuItem"
        Me.EW2G10ToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EW2G10ToolStripMenuItem.Text = "EW2G10"
        '
        'EW2G10S10ToolStripMenuItem
        '
        Me.EW2G10S10ToolStripMenuItem.Name = "EW2G10S10ToolStripMenuItem"
        Me.EW2G10S10ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G10S10ToolStripMenuItem.Text = "10:EW2G10S-10"
        '
        'EW2G10S30ToolStripMenuItem
        '
        Me.EW2G10S30ToolStripMenuItem.Name = "EW2G10S30ToolStripMenuItem"
        Me.EW2G10S30ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G10S30ToolStripMenuItem.Text = "11:EW2G10S-30"
        '
        'EW2G10S50ToolStripMenuItem
        '
        Me.EW2G10S50ToolStripMenuItem.Name = "EW2G10S50ToolStripMenuItem"
        Me.EW2G10S50ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G10S50ToolStripMenuItem.Text = "12:EW2G10S-50"
        '
        'EW2G10H10ToolStripMenuItem
        '
        Me.EW2G10H10ToolStripMenuItem.Name = "EW2G10H10ToolStripMenuItem"
        Me.EW2G10H10ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G10H10ToolStripMenuItem.Text = "15:EW2G10H-10"
        '
        'EW2G10H30ToolStripMenuItem
        '
        Me.EW2G10H30ToolStripMenuItem.Name = "EW2G10H30ToolStripMenuItem"
        Me.EW2G10H30ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G10H30ToolStripMenuItem.Text = "16:EW2G10H-30"
        '
        'EW2G10H50ToolStripMenuItem
        '
        Me.EW2G10H50ToolStripMenuItem.Name = "EW2G10H50ToolStripMenuItem"
        Me.EW2G10H50ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EW2G10H50ToolStripMenuItem.Text = "17:EW2G10H-50"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()

    End Sub

End Class
