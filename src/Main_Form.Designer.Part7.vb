Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        '
        'AdressGroupBox0
        '
        Me.AdressGroupBox0.Controls.Add(Me.Pos4Label0)
        Me.AdressGroupBox0.Controls.Add(Me.HoldLabel0)
        Me.AdressGroupBox0.Controls.Add(Me.InposLabel0)
        Me.AdressGroupBox0.Controls.Add(Me.BusyLabel0)
        Me.AdressGroupBox0.Controls.Add(Me.ReadyLabel0)
        Me.AdressGroupBox0.Location = New System.Drawing.Point(6, 6)
        Me.AdressGroupBox0.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox0.Name = "AdressGroupBox0"
        Me.AdressGroupBox0.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox0.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox0.TabIndex = 31
        Me.AdressGroupBox0.TabStop = False
        Me.AdressGroupBox0.Text = "Adress.0"
        '
        'Label0
        '
        Me.Label0.AutoSize = True
        Me.Label0.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label0.Location = New System.Drawing.Point(67, 44)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(24, 16)
        Me.Label0.TabIndex = 45
        Me.Label0.Text = "mm"
        '
        'AdressCheckBox0
        '
        Me.AdressCheckBox0.AutoSize = True
        Me.AdressCheckBox0.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox0.Name = "AdressCheckBox0"
        Me.AdressCheckBox0.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox0.TabIndex = 44
        Me.AdressCheckBox0.Text = "dis"
        Me.AdressCheckBox0.UseVisualStyleBackColor = True
        '
        'StopLabel0
        '
        Me.StopLabel0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel0.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel0.Name = "StopLabel0"
        Me.StopLabel0.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel0.TabIndex = 14
        Me.StopLabel0.Text = "STOP   "
        '
        'PosTextBox0
        '
        Me.PosTextBox0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox0.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox0.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox0.Multiline = True
        Me.PosTextBox0.Name = "PosTextBox0"
        Me.PosTextBox0.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox0.TabIndex = 42
        Me.PosTextBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label0
        '
        Me.Pos0Label0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label0.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label0.Name = "Pos0Label0"
        Me.Pos0Label0.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label0.TabIndex = 11
        Me.Pos0Label0.Text = "POS0"
        '
        'Pos1Label0
        '
        Me.Pos1Label0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label0.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label0.Name = "Pos1Label0"
        Me.Pos1Label0.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label0.TabIndex = 10
        Me.Pos1Label0.Text = "POS1"
        '
        'OrgLabel0
        '
        Me.OrgLabel0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel0.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel0.Name = "OrgLabel0"
        Me.OrgLabel0.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel0.TabIndex = 13
        Me.OrgLabel0.Text = "ORG    "
        '
        'Pos2Label0
        '
        Me.Pos2Label0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label0.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label0.Name = "Pos2Label0"
        Me.Pos2Label0.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label0.TabIndex = 9
        Me.Pos2Label0.Text = "POS2"
        '
        'StartLabel0
        '
        Me.StartLabel0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel0.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel0.Name = "StartLabel0"
        Me.StartLabel0.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel0.TabIndex = 12
        Me.StartLabel0.Text = "START"
        '
        'Pos3Label0
        '
        Me.Pos3Label0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label0.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label0.Name = "Pos3Label0"
        Me.Pos3Label0.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label0.TabIndex = 8
        Me.Pos3Label0.Text = "POS3"
        '
        'Pos4Label0
        '
        Me.Pos4Label0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label0.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label0.Name = "Pos4Label0"
        Me.Pos4Label0.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label0.TabIndex = 7
        Me.Pos4Label0.Text = "POS4"
        '
        'HoldLabel0
        '
        Me.HoldLabel0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel0.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel0.Name = "HoldLabel0"
        Me.HoldLabel0.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel0.TabIndex = 5
        Me.HoldLabel0.Text = "HOLD  "
        '
        'InposLabel0
        '
        Me.InposLabel0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel0.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel0.Name = "InposLabel0"
        Me.InposLabel0.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel0.TabIndex = 4
        Me.InposLabel0.Text = "INPOS"
        '
        'BusyLabel0
        '
        Me.BusyLabel0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel0.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel0.Name = "BusyLabel0"
        Me.BusyLabel0.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel0.TabIndex = 3
        Me.BusyLabel0.Text = "BUSY  "
        '
        'ReadyLabel0
        '
        Me.ReadyLabel0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel0.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel0.Name = "ReadyLabel0"
        Me.ReadyLabel0.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel0.TabIndex = 2
        Me.ReadyLabel0.Text = "READY"
        '
        'EasyTabPage
        '
        Me.EasyTabPage.BackColor = System.Drawing.Color.Silver
        Me.EasyTabPage.Controls.Add(Me.EasyMonitorGroupBox)
        Me.EasyTabPage.Controls.Add(Me.EasyActGroupBox)
        Me.EasyTabPage.Location = New System.Drawing.Point(4, 25)
        Me.EasyTabPage.Name = "EasyTabPage"
        Me.EasyTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.EasyTabPage.Size = New System.Drawing.Size(732, 581)
        Me.EasyTabPage.TabIndex = 3
        Me.EasyTabPage.Text = "簡易デモ"
        '
        'EasyMonitorGroupBox
        '
        Me.EasyMonitorGroupBox.BackColor = System.Drawing.Color.Silver
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyPosLabel)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasymmLabel)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyPosTextBox)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyStopLabel)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyErrorTextBox)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyOrgLabel)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyErrorLabel)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyStartLabel)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyPos0Label)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyPos1Label)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyPos2Label)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyPos3Label)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyPos4Label)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyHoldLabel)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyInposLabel)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyBusyLabel)
        Me.EasyMonitorGroupBox.Controls.Add(Me.EasyReadyLabel)
        Me.EasyMonitorGroupBox.Location = New System.Drawing.Point(8, 400)
        Me.EasyMonitorGroupBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EasyMonitorGroupBox.Name = "EasyMonitorGroupBox"
        Me.EasyMonitorGroupBox.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EasyMonitorGroupBox.Size = New System.Drawing.Size(718, 162)
        Me.EasyMonitorGroupBox.TabIndex = 33
        Me.EasyMonitorGroupBox.TabStop = False
        Me.EasyMonitorGroupBox.Text = "モニタエリア"
        '
        'EasyPosLabel
        '
        Me.EasyPosLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EasyPosLabel.Location = New System.Drawing.Point(29, 70)
        Me.EasyPosLabel.Name = "EasyPosLabel"
        Me.EasyPosLabel.Size = New System.Drawing.Size(121, 18)
        Me.EasyPosLabel.TabIndex = 47
        Me.EasyPosLabel.Text = "現在位置"
        Me.EasyPosLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EasymmLabel
        '
        Me.EasymmLabel.AutoSize = True
        Me.EasymmLabel.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasymmLabel.Location = New System.Drawing.Point(143, 101)
        Me.EasymmLabel.Name = "EasymmLabel"
        Me.EasymmLabel.Size = New System.Drawing.Size(31, 20)
        Me.EasymmLabel.TabIndex = 46
        Me.EasymmLabel.Text = "mm"
        '
        'EasyPosTextBox
        '
        Me.EasyPosTextBox.BackColor = System.Drawing.Color.White
        Me.EasyPosTextBox.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyPosTextBox.Location = New System.Drawing.Point(57, 92)
        Me.EasyPosTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EasyPosTextBox.Name = "EasyPosTextBox"
        Me.EasyPosTextBox.ReadOnly = True
        Me.EasyPosTextBox.Size = New System.Drawing.Size(80, 29)
        Me.EasyPosTextBox.TabIndex = 45
        Me.EasyPosTextBox.TabStop = False
        Me.EasyPosTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EasyStopLabel
        '
        Me.EasyStopLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyStopLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyStopLabel.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyStopLabel.Location = New System.Drawing.Point(348, 49)
        Me.EasyStopLabel.Name = "EasyStopLabel"
        Me.EasyStopLabel.Size = New System.Drawing.Size(60, 20)
        Me.EasyStopLabel.TabIndex = 14
        Me.EasyStopLabel.Text = "STOP   "
        '
        'EasyErrorTextBox
        '
        Me.EasyErrorTextBox.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyErrorTextBox.Location = New System.Drawing.Point(499, 85)
        Me.EasyErrorTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EasyErrorTextBox.Multiline = True
        Me.EasyErrorTextBox.Name = "EasyErrorTextBox"
        Me.EasyErrorTextBox.Size = New System.Drawing.Size(203, 60)
        Me.EasyErrorTextBox.TabIndex = 42
        '
        'EasyOrgLabel
        '
        Me.EasyOrgLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyOrgLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyOrgLabel.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyOrgLabel.Location = New System.Drawing.Point(348, 24)
        Me.EasyOrgLabel.Name = "EasyOrgLabel"
        Me.EasyOrgLabel.Size = New System.Drawing.Size(60, 20)
        Me.EasyOrgLabel.TabIndex = 13
        Me.EasyOrgLabel.Text = "ORG    "
        '
        'EasyErrorLabel
        '
        Me.EasyErrorLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EasyErrorLabel.Location = New System.Drawing.Point(547, 63)
        Me.EasyErrorLabel.Name = "EasyErrorLabel"
        Me.EasyErrorLabel.Size = New System.Drawing.Size(115, 18)
        Me.EasyErrorLabel.TabIndex = 43
        Me.EasyErrorLabel.Text = "最新エラー内容表示"
        '
        'EasyStartLabel
        '
        Me.EasyStartLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyStartLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyStartLabel.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyStartLabel.Location = New System.Drawing.Point(348, 74)
        Me.EasyStartLabel.Name = "EasyStartLabel"
        Me.EasyStartLabel.Size = New System.Drawing.Size(60, 20)
        Me.EasyStartLabel.TabIndex = 12
        Me.EasyStartLabel.Text = "START"
        '
        'EasyPos0Label
        '
        Me.EasyPos0Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyPos0Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyPos0Label.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyPos0Label.Location = New System.Drawing.Point(278, 24)
        Me.EasyPos0Label.Name = "EasyPos0Label"
        Me.EasyPos0Label.Size = New System.Drawing.Size(60, 20)
        Me.EasyPos0Label.TabIndex = 11
        Me.EasyPos0Label.Text = "POS0"
        '
        'EasyPos1Label
        '
        Me.EasyPos1Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyPos1Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyPos1Label.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyPos1Label.Location = New System.Drawing.Point(278, 49)
        Me.EasyPos1Label.Name = "EasyPos1Label"
        Me.EasyPos1Label.Size = New System.Drawing.Size(60, 20)
        Me.EasyPos1Label.TabIndex = 10
        Me.EasyPos1Label.Text = "POS1"
        '
        'EasyPos2Label
        '
        Me.EasyPos2Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyPos2Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyPos2Label.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyPos2Label.Location = New System.Drawing.Point(278, 74)
        Me.EasyPos2Label.Name = "EasyPos2Label"
        Me.EasyPos2Label.Size = New System.Drawing.Size(60, 20)
        Me.EasyPos2Label.TabIndex = 9
        Me.EasyPos2Label.Text = "POS2"
        '
        'EasyPos3Label
        '
        Me.EasyPos3Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyPos3Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyPos3Label.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyPos3Label.Location = New System.Drawing.Point(278, 99)
        Me.EasyPos3Label.Name = "EasyPos3Label"
        Me.EasyPos3Label.Size = New System.Drawing.Size(60, 20)
        Me.EasyPos3Label.TabIndex = 8
        Me.EasyPos3Label.Text = "POS3"
        '
        'EasyPos4Label
        '
        Me.EasyPos4Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyPos4Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyPos4Label.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyPos4Label.Location = New System.Drawing.Point(278, 124)
        Me.EasyPos4Label.Name = "EasyPos4Label"
        Me.EasyPos4Label.Size = New System.Drawing.Size(60, 20)
        Me.EasyPos4Label.TabIndex = 7
        Me.EasyPos4Label.Text = "POS4"
        '
        'EasyHoldLabel
        '
        Me.EasyHoldLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyHoldLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyHoldLabel.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyHoldLabel.Location = New System.Drawing.Point(208, 99)
        Me.EasyHoldLabel.Name = "EasyHoldLabel"
        Me.EasyHoldLabel.Size = New System.Drawing.Size(60, 20)
        Me.EasyHoldLabel.TabIndex = 5
        Me.EasyHoldLabel.Text = "HOLD  "
        '
        'EasyInposLabel
        '
        Me.EasyInposLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyInposLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyInposLabel.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyInposLabel.Location = New System.Drawing.Point(208, 74)
        Me.EasyInposLabel.Name = "EasyInposLabel"
        Me.EasyInposLabel.Size = New System.Drawing.Size(60, 20)
        Me.EasyInposLabel.TabIndex = 4
        Me.EasyInposLabel.Text = "INPOS"
        '
        'EasyBusyLabel
        '
        Me.EasyBusyLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyBusyLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyBusyLabel.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyBusyLabel.Location = New System.Drawing.Point(208, 49)
        Me.EasyBusyLabel.Name = "EasyBusyLabel"
        Me.EasyBusyLabel.Size = New System.Drawing.Size(60, 20)
        Me.EasyBusyLabel.TabIndex = 3
        Me.EasyBusyLabel.Text = "BUSY  "
        '
        'EasyReadyLabel
        '
        Me.EasyReadyLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EasyReadyLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EasyReadyLabel.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyReadyLabel.Location = New System.Drawing.Point(208, 24)
        Me.EasyReadyLabel.Name = "EasyReadyLabel"
        Me.EasyReadyLabel.Size = New System.Drawing.Size(60, 20)
        Me.EasyReadyLabel.TabIndex = 2
        Me.EasyReadyLabel.Text = "READY"
        '
        'EasyActGroupBox
        '
        Me.EasyActGroupBox.BackColor = System.Drawing.Color.Silver
        Me.EasyActGroupBox.Controls.Add(Me.EasyActLabel31)
        Me.EasyActGroupBox.Controls.Add(Me.EasyActLabel11)
        Me.EasyActGroupBox.Controls.Add(Me.EasyCautionLabel)
        Me.EasyActGroupBox.Controls.Add(Me.EasyTimes2TextBox)
        Me.EasyActGroupBox.Controls.Add(Me.EasyTimesLabel2)
        Me.EasyActGroupBox.Controls.Add(Me.EasyCheckBox)
        Me.EasyActGroupBox.Controls.Add(Me.EasyTimes1TextBox)
        Me.EasyActGroupBox.Controls.Add(Me.EasyTimesLabel1)
        Me.EasyActGroupBox.Controls.Add(Me.EasyAct4TextBox)
        Me.EasyActGroupBox.Controls.Add(Me.EasyActLabel4)
        Me.EasyActGroupBox.Controls.Add(Me.EasyAct3TextBox)
        Me.EasyActGroupBox.Controls.Add(Me.EasyActLabel3)
        Me.EasyActGroupBox.Controls.Add(Me.EasyAct3ComboBox)
        Me.EasyActGroupBox.Controls.Add(Me.EasyAct2TextBox)
        Me.EasyActGroupBox.Controls.Add(Me.EasyActLabel2)
        Me.EasyActGroupBox.Controls.Add(Me.EasyAct1TextBox)
        Me.EasyActGroupBox.Controls.Add(Me.EasyStopButton)
        Me.EasyActGroupBox.Controls.Add(Me.EasyStartButton)
        Me.EasyActGroupBox.Controls.Add(Me.EasyActLabel1)
        Me.EasyActGroupBox.Controls.Add(Me.EasyAct1ComboBox)
        Me.EasyActGroupBox.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EasyActGroupBox.Location = New System.Drawing.Point(32, 8)
        Me.EasyActGroupBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EasyActGroupBox.Name = "EasyActGroupBox"
        Me.EasyActGroupBox.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EasyActGroupBox.Size = New System.Drawing.Size(650, 380)
        Me.EasyActGroupBox.TabIndex = 32
        Me.EasyActGroupBox.TabStop = False
        Me.EasyActGroupBox.Text = "動作設定"
        '
        'EasyActLabel31
        '
        Me.EasyActLabel31.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EasyActLabel31.Location = New System.Drawing.Point(319, 116)
        Me.EasyActLabel31.Name = "EasyActLabel31"
        Me.EasyActLabel31.Size = New System.Drawing.Size(137, 18)
        Me.EasyActLabel31.TabIndex = 51
        Me.EasyActLabel31.Text = "コマンド入力"
        Me.EasyActLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EasyActLabel11
        '
        Me.EasyActLabel11.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EasyActLabel11.Location = New System.Drawing.Point(319, 28)
        Me.EasyActLabel11.Name = "EasyActLabel11"
        Me.EasyActLabel11.Size = New System.Drawing.Size(137, 18)
        Me.EasyActLabel11.TabIndex = 50
        Me.EasyActLabel11.Text = "コマンド入力"
        Me.EasyActLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EasyCautionLabel
        '
        Me.EasyCautionLabel.AutoSize = True
        Me.EasyCautionLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EasyCautionLabel.Location = New System.Drawing.Point(157, 192)
        Me.EasyCautionLabel.Name = "EasyCautionLabel"
        Me.EasyCautionLabel.Size = New System.Drawing.Size(332, 18)
        Me.EasyCautionLabel.TabIndex = 49
        Me.EasyCautionLabel.Text = "※待ち時間、次への時間は、10 - 10000 ms で、10ms単位"
        '
        'EasyTimes2TextBox
        '
        Me.EasyTimes2TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyTimes2TextBox.Location = New System.Drawing.Point(387, 226)
        Me.EasyTimes2TextBox.Name = "EasyTimes2TextBox"
        Me.EasyTimes2TextBox.Size = New System.Drawing.Size(96, 21)
        Me.EasyTimes2TextBox.TabIndex = 47
        '
        'EasyTimesLabel2
        '
        Me.EasyTimesLabel2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyTimesLabel2.Location = New System.Drawing.Point(262, 229)
        Me.EasyTimesLabel2.Name = "EasyTimesLabel2"
        Me.EasyTimesLabel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EasyTimesLabel2.Size = New System.Drawing.Size(125, 18)
        Me.EasyTimesLabel2.TabIndex = 46
        Me.EasyTimesLabel2.Text = "現在の回数"
        '
        'EasyCheckBox
        '
        Me.EasyCheckBox.AutoSize = True
        Me.EasyCheckBox.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EasyCheckBox.Location = New System.Drawing.Point(133, 269)
        Me.EasyCheckBox.Name = "EasyCheckBox"
        Me.EasyCheckBox.Size = New System.Drawing.Size(407, 22)
        Me.EasyCheckBox.TabIndex = 45
        Me.EasyCheckBox.Text = "把持(押付)動作で、把持(押付)出来なかった場合はそこで終了とする。"
        Me.EasyCheckBox.UseVisualStyleBackColor = True
        '
        'EasyTimes1TextBox
        '
        Me.EasyTimes1TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyTimes1TextBox.Location = New System.Drawing.Point(160, 226)
        Me.EasyTimes1TextBox.Name = "EasyTimes1TextBox"
        Me.EasyTimes1TextBox.Size = New System.Drawing.Size(96, 21)
        Me.EasyTimes1TextBox.TabIndex = 44
        '
        'EasyTimesLabel1
        '
        Me.EasyTimesLabel1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyTimesLabel1.Location = New System.Drawing.Point(21, 230)
        Me.EasyTimesLabel1.Name = "EasyTimesLabel1"
        Me.EasyTimesLabel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EasyTimesLabel1.Size = New System.Drawing.Size(139, 18)
        Me.EasyTimesLabel1.TabIndex = 43
        Me.EasyTimesLabel1.Text = "繰り返し回数"
        '
        'EasyAct4TextBox
        '
        Me.EasyAct4TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyAct4TextBox.Location = New System.Drawing.Point(160, 150)
        Me.EasyAct4TextBox.Name = "EasyAct4TextBox"
        Me.EasyAct4TextBox.Size = New System.Drawing.Size(96, 21)
        Me.EasyAct4TextBox.TabIndex = 42
        '
        'EasyActLabel4
        '
        Me.EasyActLabel4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyActLabel4.Location = New System.Drawing.Point(21, 150)
        Me.EasyActLabel4.Name = "EasyActLabel4"
        Me.EasyActLabel4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EasyActLabel4.Size = New System.Drawing.Size(130, 18)
        Me.EasyActLabel4.TabIndex = 40
        Me.EasyActLabel4.Text = "待ち時間 ms"
        '
        'EasyAct3TextBox
        '
        Me.EasyAct3TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyAct3TextBox.Location = New System.Drawing.Point(462, 109)
        Me.EasyAct3TextBox.Name = "EasyAct3TextBox"
        Me.EasyAct3TextBox.Size = New System.Drawing.Size(161, 21)
        Me.EasyAct3TextBox.TabIndex = 39
        '
        'EasyActLabel3
        '
        Me.EasyActLabel3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyActLabel3.Location = New System.Drawing.Point(21, 109)
        Me.EasyActLabel3.Name = "EasyActLabel3"
        Me.EasyActLabel3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EasyActLabel3.Size = New System.Drawing.Size(129, 18)
        Me.EasyActLabel3.TabIndex = 38
        Me.EasyActLabel3.Text = "動作2"
        '
        'EasyAct3ComboBox
        '
        Me.EasyAct3ComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyAct3ComboBox.FormattingEnabled = True
        Me.EasyAct3ComboBox.Items.AddRange(New Object() {"MOVP,0", "MOVP,1", "MOVP,2", "MOVP,3", "MOVP,4", "MOVP,5", "MOVP,6", "MOVP,7", "MOVP,8", "MOVP,9", "MOVP,10", "MOVP,11", "MOVP,12", "MOVP,13", "MOVP,14", "MOVP,15", "MOVP,16", "MOVP,17", "MOVP,18", "MOVP,19", "MOVP,20", "MOVP,21", "MOVP,22", "MOVP,23", "MOVP,24", "MOVP,25", "MOVP,26", "MOVP,27", "MOVP,28", "MOVP,29", "MOVP,30", "MOVP,31", "ORG", "Direct Command"})
        Me.EasyAct3ComboBox.Location = New System.Drawing.Point(160, 106)
        Me.EasyAct3ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EasyAct3ComboBox.Name = "EasyAct3ComboBox"
        Me.EasyAct3ComboBox.Size = New System.Drawing.Size(153, 23)
        Me.EasyAct3ComboBox.TabIndex = 37
        '
        'EasyAct2TextBox
        '
        Me.EasyAct2TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyAct2TextBox.Location = New System.Drawing.Point(160, 65)
        Me.EasyAct2TextBox.Name = "EasyAct2TextBox"
        Me.EasyAct2TextBox.Size = New System.Drawing.Size(96, 21)
        Me.EasyAct2TextBox.TabIndex = 35
        '
        'EasyActLabel2
        '
        Me.EasyActLabel2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyActLabel2.Location = New System.Drawing.Point(21, 65)
        Me.EasyActLabel2.Name = "EasyActLabel2"
        Me.EasyActLabel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EasyActLabel2.Size = New System.Drawing.Size(139, 18)
        Me.EasyActLabel2.TabIndex = 34
        Me.EasyActLabel2.Text = "待ち時間 ms"
        '
        'EasyAct1TextBox
        '
        Me.EasyAct1TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyAct1TextBox.Location = New System.Drawing.Point(462, 25)
        Me.EasyAct1TextBox.Name = "EasyAct1TextBox"
        Me.EasyAct1TextBox.Size = New System.Drawing.Size(161, 21)
        Me.EasyAct1TextBox.TabIndex = 32
        '
        'EasyStopButton
        '
        Me.EasyStopButton.BackColor = System.Drawing.Color.GhostWhite
        Me.EasyStopButton.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EasyStopButton.Location = New System.Drawing.Point(347, 312)
        Me.EasyStopButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EasyStopButton.Name = "EasyStopButton"
        Me.EasyStopButton.Size = New System.Drawing.Size(136, 43)
        Me.EasyStopButton.TabIndex = 22
        Me.EasyStopButton.Text = "動作停止"
        Me.EasyStopButton.UseVisualStyleBackColor = False
        '
        'EasyStartButton
        '
        Me.EasyStartButton.BackColor = System.Drawing.Color.GhostWhite
        Me.EasyStartButton.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EasyStartButton.Location = New System.Drawing.Point(159, 312)
        Me.EasyStartButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EasyStartButton.Name = "EasyStartButton"
        Me.EasyStartButton.Size = New System.Drawing.Size(136, 43)
        Me.EasyStartButton.TabIndex = 21
        Me.EasyStartButton.Text = "動作開始"
        Me.EasyStartButton.UseVisualStyleBackColor = False
        '
        'EasyActLabel1
        '
        Me.EasyActLabel1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyActLabel1.Location = New System.Drawing.Point(21, 28)
        Me.EasyActLabel1.Name = "EasyActLabel1"
        Me.EasyActLabel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EasyActLabel1.Size = New System.Drawing.Size(130, 18)
        Me.EasyActLabel1.TabIndex = 28
        Me.EasyActLabel1.Text = "動作1"
        '
        'EasyAct1ComboBox
        '
        Me.EasyAct1ComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyAct1ComboBox.FormattingEnabled = True
        Me.EasyAct1ComboBox.Items.AddRange(New Object() {"", "MOVP,0", "MOVP,1", "MOVP,2", "MOVP,3", "MOVP,4", "MOVP,5", "MOVP,6", "MOVP,7", "MOVP,8", "MOVP,9", "MOVP,10", "MOVP,11", "MOVP,12", "MOVP,13", "MOVP,14", "MOVP,15", "MOVP,16", "MOVP,17", "MOVP,18", "MOVP,19", "MOVP,20", "MOVP,21", "MOVP,22", "MOVP,23", "MOVP,24", "MOVP,25", "MOVP,26", "MOVP,27", "MOVP,28", "MOVP,29", "MOVP,30", "MOVP,31", "ORG", "Direct Command"})
        Me.EasyAct1ComboBox.Location = New System.Drawing.Point(160, 25)
        Me.EasyAct1ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EasyAct1ComboBox.Name = "EasyAct1ComboBox"
        Me.EasyAct1ComboBox.Size = New System.Drawing.Size(153, 23)
        Me.EasyAct1ComboBox.TabIndex = 18
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 26)
        Me.ToolStripSeparator12.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.welritor_logo2
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 667)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 22)
        Me.PictureBox1.TabIndex = 33
        Me.PictureBox1.TabStop = False
        '
        'New_Data
        '
        Me.New_Data.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.New_Data.Image = CType(resources.GetObject("New_Data.Image"), System.Drawing.Image)
        Me.New_Data.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.New_Data.Name = "New_Data"
        Me.New_Data.Size = New System.Drawing.Size(23, 23)
        Me.New_Data.Text = "新規作成"
        '
        'Data_Open
        '
        Me.Data_Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Data_Open.Image = CType(resources.GetObject("Data_Open.Image"), System.Drawing.Image)
        Me.Data_Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Data_Open.Name = "Data_Open"
        Me.Data_Open.Size = New System.Drawing.Size(23, 23)
        Me.Data_Open.Text = "開く"
        '
        'Data_Save
        '
        Me.Data_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Data_Save.Image = CType(resources.GetObject("Data_Save.Image"), System.Drawing.Image)
        Me.Data_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Data_Save.Name = "Data_Save"
        Me.Data_Save.Size = New System.Drawing.Size(23, 23)
        Me.Data_Save.Text = "保存"
        '
        'W_PNT
        '
        Me.W_PNT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.W_PNT.Image = My.Resources.Resources.Point_Send
        Me.W_PNT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.W_PNT.Name = "W_PNT"
        Me.W_PNT.Size = New System.Drawing.Size(23, 23)
        Me.W_PNT.Text = "ポイント一括送信"
        '
        'W_PRM
        '
        Me.W_PRM.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.W_PRM.Image = My.Resources.Resources.Parameter_Send
        Me.W_PRM.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.W_PRM.Name = "W_PRM"
        Me.W_PRM.Size = New System.Drawing.Size(23, 23)
        Me.W_PRM.Text = "パラメータ一括送信"
        '
        'PNT
        '
        Me.PNT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PNT.Image = My.Resources.Resources.Point_Receive
        Me.PNT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PNT.Name = "PNT"
        Me.PNT.Size = New System.Drawing.Size(23, 23)
        Me.PNT.Text = "ポイント一括受信"
        '
        'PRM
        '
        Me.PRM.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PRM.Image = My.Resources.Resources.Parameter_Receive
        Me.PRM.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.PRM.Name = "PRM"
        Me.PRM.Size = New System.Drawing.Size(23, 23)
        Me.PRM.Text = "パラメータ一括受信"
        '
        'R_ERR
        '
        Me.R_ERR.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.R_ERR.Image = My.Resources.Resources.Error_Receive
        Me.R_ERR.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.R_ERR.Name = "R_ERR"
        Me.R_ERR.Size = New System.Drawing.Size(23, 23)
        Me.R_ERR.Text = "エラー履歴取得"
        '
        'I_PNT
        '
        Me.I_PNT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.I_PNT.Image = My.Resources.Resources.Point_Init
        Me.I_PNT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.I_PNT.Name = "I_PNT"
        Me.I_PNT.Size = New System.Drawing.Size(23, 23)
        Me.I_PNT.Text = "ポイント初期化"
        '
        'I_PRM
        '
        Me.I_PRM.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.I_PRM.Image = My.Resources.Resources.Parameter_Init
        Me.I_PRM.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.I_PRM.Name = "I_PRM"
        Me.I_PRM.Size = New System.Drawing.Size(23, 23)
        Me.I_PRM.Text = "パラメータ初期化"
        '
        'I_ERR
        '
        Me.I_ERR.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.I_ERR.Image = My.Resources.Resources.Error_Init
        Me.I_ERR.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.I_ERR.Name = "I_ERR"
        Me.I_ERR.Size = New System.Drawing.Size(23, 23)
        Me.I_ERR.Text = "エラー履歴初期化"
        '
        'VERIFICATION
        '
        Me.VERIFICATION.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VERIFICATION.Image = My.Resources.Resources.Verification
        Me.VERIFICATION.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VERIFICATION.Name = "VERIFICATION"
        Me.VERIFICATION.Size = New System.Drawing.Size(23, 23)
        Me.VERIFICATION.Text = "照合"
        '
        'COM_SETTEI
        '
        Me.COM_SETTEI.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.COM_SETTEI.Image = My.Resources.Resources.ComSelect
        Me.COM_SETTEI.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.COM_SETTEI.Name = "COM_SETTEI"
        Me.COM_SETTEI.Size = New System.Drawing.Size(23, 23)
        Me.COM_SETTEI.Text = "COM設定"
        '
        'Cont_Check
        '
        Me.Cont_Check.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Cont_Check.Image = CType(resources.GetObject("Cont_Check.Image"), System.Drawing.Image)
        Me.Cont_Check.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Cont_Check.Name = "Cont_Check"
        Me.Cont_Check.Size = New System.Drawing.Size(23, 23)
        Me.Cont_Check.Text = "RS485アドレス取得"
        '
        'Ver
        '
        Me.Ver.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ver.Image = My.Resources.Resources.Help
        Me.Ver.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Ver.Name = "Ver"
        Me.Ver.Size = New System.Drawing.Size(23, 23)
        Me.Ver.Text = "バージョン情報取得"
        '
        'MOMCH
        '
        Me.MOMCH.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MOMCH.Image = My.Resources.Resources.Momch
        Me.MOMCH.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MOMCH.Name = "MOMCH"
        Me.MOMCH.Size = New System.Drawing.Size(23, 23)
        Me.MOMCH.Text = "メモリーチェック"
        Me.MOMCH.Visible = False
        '
        'Main_Form
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(984, 691)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.受信データ)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 730)
        Me.MinimumSize = New System.Drawing.Size(750, 730)
        Me.Name = "Main_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EW2C SupprotSoftware"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridViewPNT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewPRM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.SettingTabControl.ResumeLayout(False)
        Me.PointTabPage.ResumeLayout(False)
        Me.ParameterTabPage.ResumeLayout(False)
        Me.GripPointTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.AllErrorTabPage.ResumeLayout(False)
        Me.AllErrorTabPage.PerformLayout()
        Me.TotalDisplayGroup.ResumeLayout(False)
        Me.TotalDisplayGroup.PerformLayout()
        Me.SetU_TactPointGroup.ResumeLayout(False)
        Me.SetU_TactPointGroup.PerformLayout()
        Me.SetA_TactPointGroup.ResumeLayout(False)
        Me.SetA_TactPointGroup.PerformLayout()
        Me.CalTeachTabControl.ResumeLayout(False)
        Me.CalculationTabPage.ResumeLayout(False)
        Me.TeachingTabPage.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.MainTabPage.ResumeLayout(False)
        Me.FreeCommandTabPage.ResumeLayout(False)
        Me.FreeCommandTabPage.PerformLayout()
        Me.MonitorTabPage.ResumeLayout(False)
        Me.AdressGroupBox15.ResumeLayout(False)
        Me.AdressGroupBox15.PerformLayout()
        Me.AdressGroupBox14.ResumeLayout(False)
        Me.AdressGroupBox14.PerformLayout()
        Me.AdressGroupBox13.ResumeLayout(False)
        Me.AdressGroupBox13.PerformLayout()
        Me.AdressGroupBox12.ResumeLayout(False)
        Me.AdressGroupBox12.PerformLayout()
        Me.AdressGroupBox11.ResumeLayout(False)
        Me.AdressGroupBox11.PerformLayout()
        Me.AdressGroupBox10.ResumeLayout(False)
        Me.AdressGroupBox10.PerformLayout()
        Me.AdressGroupBox9.ResumeLayout(False)
        Me.AdressGroupBox9.PerformLayout()
        Me.AdressGroupBox8.ResumeLayout(False)
        Me.AdressGroupBox8.PerformLayout()
        Me.AdressGroupBox7.ResumeLayout(False)
        Me.AdressGroupBox7.PerformLayout()
        Me.AdressGroupBox6.ResumeLayout(False)
        Me.AdressGroupBox6.PerformLayout()
        Me.AdressGroupBox5.ResumeLayout(False)
        Me.AdressGroupBox5.PerformLayout()
        Me.AdressGroupBox4.ResumeLayout(False)
        Me.AdressGroupBox4.PerformLayout()
        Me.AdressGroupBox3.ResumeLayout(False)
        Me.AdressGroupBox3.PerformLayout()
        Me.AdressGroupBox2.ResumeLayout(False)
        Me.AdressGroupBox2.PerformLayout()
        Me.AdressGroupBox1.ResumeLayout(False)
        Me.AdressGroupBox1.PerformLayout()
        Me.AdressGroupBox0.ResumeLayout(False)
        Me.AdressGroupBox0.PerformLayout()
        Me.EasyTabPage.ResumeLayout(False)
        Me.EasyMonitorGroupBox.ResumeLayout(False)
        Me.EasyMonitorGroupBox.PerformLayout()
        Me.EasyActGroupBox.ResumeLayout(False)
        Me.EasyActGroupBox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
