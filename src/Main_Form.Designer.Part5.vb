Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.StopLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel10.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel10.Name = "StopLabel10"
        Me.StopLabel10.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel10.TabIndex = 14
        Me.StopLabel10.Text = "STOP   "
        '
        'PosTextBox10
        '
        Me.PosTextBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox10.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox10.Multiline = True
        Me.PosTextBox10.Name = "PosTextBox10"
        Me.PosTextBox10.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox10.TabIndex = 42
        Me.PosTextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label10
        '
        Me.Pos0Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label10.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label10.Name = "Pos0Label10"
        Me.Pos0Label10.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label10.TabIndex = 11
        Me.Pos0Label10.Text = "POS0"
        '
        'Pos1Label10
        '
        Me.Pos1Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label10.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label10.Name = "Pos1Label10"
        Me.Pos1Label10.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label10.TabIndex = 10
        Me.Pos1Label10.Text = "POS1"
        '
        'OrgLabel10
        '
        Me.OrgLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel10.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel10.Name = "OrgLabel10"
        Me.OrgLabel10.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel10.TabIndex = 13
        Me.OrgLabel10.Text = "ORG    "
        '
        'Pos2Label10
        '
        Me.Pos2Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label10.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label10.Name = "Pos2Label10"
        Me.Pos2Label10.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label10.TabIndex = 9
        Me.Pos2Label10.Text = "POS2"
        '
        'StartLabel10
        '
        Me.StartLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel10.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel10.Name = "StartLabel10"
        Me.StartLabel10.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel10.TabIndex = 12
        Me.StartLabel10.Text = "START"
        '
        'Pos3Label10
        '
        Me.Pos3Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label10.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label10.Name = "Pos3Label10"
        Me.Pos3Label10.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label10.TabIndex = 8
        Me.Pos3Label10.Text = "POS3"
        '
        'Pos4Label10
        '
        Me.Pos4Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label10.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label10.Name = "Pos4Label10"
        Me.Pos4Label10.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label10.TabIndex = 7
        Me.Pos4Label10.Text = "POS4"
        '
        'HoldLabel10
        '
        Me.HoldLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel10.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel10.Name = "HoldLabel10"
        Me.HoldLabel10.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel10.TabIndex = 5
        Me.HoldLabel10.Text = "HOLD  "
        '
        'InposLabel10
        '
        Me.InposLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel10.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel10.Name = "InposLabel10"
        Me.InposLabel10.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel10.TabIndex = 4
        Me.InposLabel10.Text = "INPOS"
        '
        'BusyLabel10
        '
        Me.BusyLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel10.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel10.Name = "BusyLabel10"
        Me.BusyLabel10.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel10.TabIndex = 3
        Me.BusyLabel10.Text = "BUSY  "
        '
        'ReadyLabel10
        '
        Me.ReadyLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel10.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel10.Name = "ReadyLabel10"
        Me.ReadyLabel10.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel10.TabIndex = 2
        Me.ReadyLabel10.Text = "READY"
        '
        'AdressGroupBox9
        '
        Me.AdressGroupBox9.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox9.Controls.Add(Me.AdressCheckBox9)
        Me.AdressGroupBox9.Controls.Add(Me.Label195)
        Me.AdressGroupBox9.Controls.Add(Me.StopLabel9)
        Me.AdressGroupBox9.Controls.Add(Me.PosTextBox9)
        Me.AdressGroupBox9.Controls.Add(Me.Pos0Label9)
        Me.AdressGroupBox9.Controls.Add(Me.Pos1Label9)
        Me.AdressGroupBox9.Controls.Add(Me.OrgLabel9)
        Me.AdressGroupBox9.Controls.Add(Me.Pos2Label9)
        Me.AdressGroupBox9.Controls.Add(Me.StartLabel9)
        Me.AdressGroupBox9.Controls.Add(Me.Pos3Label9)
        Me.AdressGroupBox9.Controls.Add(Me.Pos4Label9)
        Me.AdressGroupBox9.Controls.Add(Me.HoldLabel9)
        Me.AdressGroupBox9.Controls.Add(Me.InposLabel9)
        Me.AdressGroupBox9.Controls.Add(Me.BusyLabel9)
        Me.AdressGroupBox9.Controls.Add(Me.ReadyLabel9)
        Me.AdressGroupBox9.Location = New System.Drawing.Point(365, 76)
        Me.AdressGroupBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox9.Name = "AdressGroupBox9"
        Me.AdressGroupBox9.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox9.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox9.TabIndex = 46
        Me.AdressGroupBox9.TabStop = False
        Me.AdressGroupBox9.Text = "Adress.9"
        '
        'AdressCheckBox9
        '
        Me.AdressCheckBox9.AutoSize = True
        Me.AdressCheckBox9.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox9.Name = "AdressCheckBox9"
        Me.AdressCheckBox9.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox9.TabIndex = 44
        Me.AdressCheckBox9.Text = "dis"
        Me.AdressCheckBox9.UseVisualStyleBackColor = True
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(67, 44)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(24, 16)
        Me.Label195.TabIndex = 43
        Me.Label195.Text = "mm"
        '
        'StopLabel9
        '
        Me.StopLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel9.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel9.Name = "StopLabel9"
        Me.StopLabel9.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel9.TabIndex = 14
        Me.StopLabel9.Text = "STOP   "
        '
        'PosTextBox9
        '
        Me.PosTextBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox9.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox9.Multiline = True
        Me.PosTextBox9.Name = "PosTextBox9"
        Me.PosTextBox9.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox9.TabIndex = 42
        Me.PosTextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label9
        '
        Me.Pos0Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label9.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label9.Name = "Pos0Label9"
        Me.Pos0Label9.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label9.TabIndex = 11
        Me.Pos0Label9.Text = "POS0"
        '
        'Pos1Label9
        '
        Me.Pos1Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label9.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label9.Name = "Pos1Label9"
        Me.Pos1Label9.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label9.TabIndex = 10
        Me.Pos1Label9.Text = "POS1"
        '
        'OrgLabel9
        '
        Me.OrgLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel9.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel9.Name = "OrgLabel9"
        Me.OrgLabel9.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel9.TabIndex = 13
        Me.OrgLabel9.Text = "ORG    "
        '
        'Pos2Label9
        '
        Me.Pos2Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label9.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label9.Name = "Pos2Label9"
        Me.Pos2Label9.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label9.TabIndex = 9
        Me.Pos2Label9.Text = "POS2"
        '
        'StartLabel9
        '
        Me.StartLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel9.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel9.Name = "StartLabel9"
        Me.StartLabel9.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel9.TabIndex = 12
        Me.StartLabel9.Text = "START"
        '
        'Pos3Label9
        '
        Me.Pos3Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label9.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label9.Name = "Pos3Label9"
        Me.Pos3Label9.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label9.TabIndex = 8
        Me.Pos3Label9.Text = "POS3"
        '
        'Pos4Label9
        '
        Me.Pos4Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label9.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label9.Name = "Pos4Label9"
        Me.Pos4Label9.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label9.TabIndex = 7
        Me.Pos4Label9.Text = "POS4"
        '
        'HoldLabel9
        '
        Me.HoldLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel9.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel9.Name = "HoldLabel9"
        Me.HoldLabel9.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel9.TabIndex = 5
        Me.HoldLabel9.Text = "HOLD  "
        '
        'InposLabel9
        '
        Me.InposLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel9.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel9.Name = "InposLabel9"
        Me.InposLabel9.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel9.TabIndex = 4
        Me.InposLabel9.Text = "INPOS"
        '
        'BusyLabel9
        '
        Me.BusyLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel9.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel9.Name = "BusyLabel9"
        Me.BusyLabel9.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel9.TabIndex = 3
        Me.BusyLabel9.Text = "BUSY  "
        '
        'ReadyLabel9
        '
        Me.ReadyLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel9.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel9.Name = "ReadyLabel9"
        Me.ReadyLabel9.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel9.TabIndex = 2
        Me.ReadyLabel9.Text = "READY"
        '
        'AdressGroupBox8
        '
        Me.AdressGroupBox8.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox8.Controls.Add(Me.AdressCheckBox8)
        Me.AdressGroupBox8.Controls.Add(Me.Label208)
        Me.AdressGroupBox8.Controls.Add(Me.StopLabel8)
        Me.AdressGroupBox8.Controls.Add(Me.PosTextBox8)
        Me.AdressGroupBox8.Controls.Add(Me.Pos0Label8)
        Me.AdressGroupBox8.Controls.Add(Me.Pos1Label8)
        Me.AdressGroupBox8.Controls.Add(Me.OrgLabel8)
        Me.AdressGroupBox8.Controls.Add(Me.Pos2Label8)
        Me.AdressGroupBox8.Controls.Add(Me.StartLabel8)
        Me.AdressGroupBox8.Controls.Add(Me.Pos3Label8)
        Me.AdressGroupBox8.Controls.Add(Me.Pos4Label8)
        Me.AdressGroupBox8.Controls.Add(Me.HoldLabel8)
        Me.AdressGroupBox8.Controls.Add(Me.InposLabel8)
        Me.AdressGroupBox8.Controls.Add(Me.BusyLabel8)
        Me.AdressGroupBox8.Controls.Add(Me.ReadyLabel8)
        Me.AdressGroupBox8.Location = New System.Drawing.Point(365, 7)
        Me.AdressGroupBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox8.Name = "AdressGroupBox8"
        Me.AdressGroupBox8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox8.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox8.TabIndex = 45
        Me.AdressGroupBox8.TabStop = False
        Me.AdressGroupBox8.Text = "Adress.8"
        '
        'AdressCheckBox8
        '
        Me.AdressCheckBox8.AutoSize = True
        Me.AdressCheckBox8.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox8.Name = "AdressCheckBox8"
        Me.AdressCheckBox8.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox8.TabIndex = 44
        Me.AdressCheckBox8.Text = "dis"
        Me.AdressCheckBox8.UseVisualStyleBackColor = True
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(67, 44)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(24, 16)
        Me.Label208.TabIndex = 43
        Me.Label208.Text = "mm"
        '
        'StopLabel8
        '
        Me.StopLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel8.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel8.Name = "StopLabel8"
        Me.StopLabel8.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel8.TabIndex = 14
        Me.StopLabel8.Text = "STOP   "
        '
        'PosTextBox8
        '
        Me.PosTextBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox8.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox8.Multiline = True
        Me.PosTextBox8.Name = "PosTextBox8"
        Me.PosTextBox8.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox8.TabIndex = 42
        Me.PosTextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label8
        '
        Me.Pos0Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label8.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label8.Name = "Pos0Label8"
        Me.Pos0Label8.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label8.TabIndex = 11
        Me.Pos0Label8.Text = "POS0"
        '
        'Pos1Label8
        '
        Me.Pos1Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label8.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label8.Name = "Pos1Label8"
        Me.Pos1Label8.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label8.TabIndex = 10
        Me.Pos1Label8.Text = "POS1"
        '
        'OrgLabel8
        '
        Me.OrgLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel8.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel8.Name = "OrgLabel8"
        Me.OrgLabel8.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel8.TabIndex = 13
        Me.OrgLabel8.Text = "ORG    "
        '
        'Pos2Label8
        '
        Me.Pos2Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label8.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label8.Name = "Pos2Label8"
        Me.Pos2Label8.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label8.TabIndex = 9
        Me.Pos2Label8.Text = "POS2"
        '
        'StartLabel8
        '
        Me.StartLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel8.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel8.Name = "StartLabel8"
        Me.StartLabel8.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel8.TabIndex = 12
        Me.StartLabel8.Text = "START"
        '
        'Pos3Label8
        '
        Me.Pos3Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label8.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label8.Name = "Pos3Label8"
        Me.Pos3Label8.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label8.TabIndex = 8
        Me.Pos3Label8.Text = "POS3"
        '
        'Pos4Label8
        '
        Me.Pos4Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label8.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label8.Name = "Pos4Label8"
        Me.Pos4Label8.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label8.TabIndex = 7
        Me.Pos4Label8.Text = "POS4"
        '
        'HoldLabel8
        '
        Me.HoldLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel8.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel8.Name = "HoldLabel8"
        Me.HoldLabel8.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel8.TabIndex = 5
        Me.HoldLabel8.Text = "HOLD  "
        '
        'InposLabel8
        '
        Me.InposLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel8.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel8.Name = "InposLabel8"
        Me.InposLabel8.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel8.TabIndex = 4
        Me.InposLabel8.Text = "INPOS"
        '
        'BusyLabel8
        '
        Me.BusyLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel8.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel8.Name = "BusyLabel8"
        Me.BusyLabel8.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel8.TabIndex = 3
        Me.BusyLabel8.Text = "BUSY  "
        '
        'ReadyLabel8
        '
        Me.ReadyLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel8.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel8.Name = "ReadyLabel8"
        Me.ReadyLabel8.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel8.TabIndex = 2
        Me.ReadyLabel8.Text = "READY"
        '
        'AdressGroupBox7
        '
        Me.AdressGroupBox7.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox7.Controls.Add(Me.AdressCheckBox7)
        Me.AdressGroupBox7.Controls.Add(Me.Label117)
        Me.AdressGroupBox7.Controls.Add(Me.StopLabel7)
        Me.AdressGroupBox7.Controls.Add(Me.PosTextBox7)
        Me.AdressGroupBox7.Controls.Add(Me.Pos0Label7)
        Me.AdressGroupBox7.Controls.Add(Me.Pos1Label7)
        Me.AdressGroupBox7.Controls.Add(Me.OrgLabel7)
        Me.AdressGroupBox7.Controls.Add(Me.Pos2Label7)
        Me.AdressGroupBox7.Controls.Add(Me.StartLabel7)
        Me.AdressGroupBox7.Controls.Add(Me.Pos3Label7)
        Me.AdressGroupBox7.Controls.Add(Me.Pos4Label7)
        Me.AdressGroupBox7.Controls.Add(Me.HoldLabel7)
        Me.AdressGroupBox7.Controls.Add(Me.InposLabel7)
        Me.AdressGroupBox7.Controls.Add(Me.BusyLabel7)
        Me.AdressGroupBox7.Controls.Add(Me.ReadyLabel7)
        Me.AdressGroupBox7.Location = New System.Drawing.Point(6, 496)
        Me.AdressGroupBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox7.Name = "AdressGroupBox7"
        Me.AdressGroupBox7.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox7.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox7.TabIndex = 44
        Me.AdressGroupBox7.TabStop = False
        Me.AdressGroupBox7.Text = "Adress.7"
        '
        'AdressCheckBox7
        '
        Me.AdressCheckBox7.AutoSize = True
        Me.AdressCheckBox7.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox7.Name = "AdressCheckBox7"
        Me.AdressCheckBox7.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox7.TabIndex = 44
        Me.AdressCheckBox7.Text = "dis"
        Me.AdressCheckBox7.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(67, 44)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(24, 16)
        Me.Label117.TabIndex = 43
        Me.Label117.Text = "mm"
        '
        'StopLabel7
        '
        Me.StopLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel7.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel7.Name = "StopLabel7"
        Me.StopLabel7.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel7.TabIndex = 14
        Me.StopLabel7.Text = "STOP   "
        '
        'PosTextBox7
        '
        Me.PosTextBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox7.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox7.Multiline = True
        Me.PosTextBox7.Name = "PosTextBox7"
        Me.PosTextBox7.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox7.TabIndex = 42
        Me.PosTextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label7
        '
        Me.Pos0Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label7.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label7.Name = "Pos0Label7"
        Me.Pos0Label7.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label7.TabIndex = 11
        Me.Pos0Label7.Text = "POS0"
        '
        'Pos1Label7
        '
        Me.Pos1Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label7.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label7.Name = "Pos1Label7"
        Me.Pos1Label7.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label7.TabIndex = 10
        Me.Pos1Label7.Text = "POS1"
        '
        'OrgLabel7
        '
        Me.OrgLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel7.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel7.Name = "OrgLabel7"
        Me.OrgLabel7.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel7.TabIndex = 13
        Me.OrgLabel7.Text = "ORG    "
        '
        'Pos2Label7
        '
        Me.Pos2Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label7.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label7.Name = "Pos2Label7"
        Me.Pos2Label7.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label7.TabIndex = 9
        Me.Pos2Label7.Text = "POS2"
        '
        'StartLabel7
        '
        Me.StartLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel7.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel7.Name = "StartLabel7"
        Me.StartLabel7.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel7.TabIndex = 12
        Me.StartLabel7.Text = "START"
        '
        'Pos3Label7
        '
        Me.Pos3Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label7.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label7.Name = "Pos3Label7"
        Me.Pos3Label7.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label7.TabIndex = 8
        Me.Pos3Label7.Text = "POS3"
        '
        'Pos4Label7
        '
        Me.Pos4Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label7.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label7.Name = "Pos4Label7"
        Me.Pos4Label7.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label7.TabIndex = 7
        Me.Pos4Label7.Text = "POS4"
        '
        'HoldLabel7
        '
        Me.HoldLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel7.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel7.Name = "HoldLabel7"
        Me.HoldLabel7.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel7.TabIndex = 5
        Me.HoldLabel7.Text = "HOLD  "
        '
        'InposLabel7
        '
        Me.InposLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel7.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel7.Name = "InposLabel7"
        Me.InposLabel7.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel7.TabIndex = 4
        Me.InposLabel7.Text = "INPOS"
        '
        'BusyLabel7
        '
        Me.BusyLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel7.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel7.Name = "BusyLabel7"
        Me.BusyLabel7.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel7.TabIndex = 3
        Me.BusyLabel7.Text = "BUSY  "
        '
        'ReadyLabel7
        '
        Me.ReadyLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel7.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel7.Name = "ReadyLabel7"
        Me.ReadyLabel7.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel7.TabIndex = 2
        Me.ReadyLabel7.Text = "READY"
        '
        'AdressGroupBox6
        '
        Me.AdressGroupBox6.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox6.Controls.Add(Me.AdressCheckBox6)
        Me.AdressGroupBox6.Controls.Add(Me.Label104)
        Me.AdressGroupBox6.Controls.Add(Me.StopLabel6)
        Me.AdressGroupBox6.Controls.Add(Me.PosTextBox6)
        Me.AdressGroupBox6.Controls.Add(Me.Pos0Label6)
        Me.AdressGroupBox6.Controls.Add(Me.Pos1Label6)
        Me.AdressGroupBox6.Controls.Add(Me.OrgLabel6)
        Me.AdressGroupBox6.Controls.Add(Me.Pos2Label6)
        Me.AdressGroupBox6.Controls.Add(Me.StartLabel6)
        Me.AdressGroupBox6.Controls.Add(Me.Pos3Label6)
        Me.AdressGroupBox6.Controls.Add(Me.Pos4Label6)
        Me.AdressGroupBox6.Controls.Add(Me.HoldLabel6)
        Me.AdressGroupBox6.Controls.Add(Me.InposLabel6)
        Me.AdressGroupBox6.Controls.Add(Me.BusyLabel6)
        Me.AdressGroupBox6.Controls.Add(Me.ReadyLabel6)
        Me.AdressGroupBox6.Location = New System.Drawing.Point(6, 426)
        Me.AdressGroupBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox6.Name = "AdressGroupBox6"
        Me.AdressGroupBox6.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox6.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox6.TabIndex = 43
        Me.AdressGroupBox6.TabStop = False
        Me.AdressGroupBox6.Text = "Adress.6"
        '
        'AdressCheckBox6
        '
        Me.AdressCheckBox6.AutoSize = True
        Me.AdressCheckBox6.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox6.Name = "AdressCheckBox6"
        Me.AdressCheckBox6.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox6.TabIndex = 44
        Me.AdressCheckBox6.Text = "dis"
        Me.AdressCheckBox6.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(67, 44)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(24, 16)
        Me.Label104.TabIndex = 43
        Me.Label104.Text = "mm"
        '
        'StopLabel6
        '
        Me.StopLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel6.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel6.Name = "StopLabel6"
        Me.StopLabel6.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel6.TabIndex = 14
        Me.StopLabel6.Text = "STOP   "
        '
        'PosTextBox6
        '
        Me.PosTextBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox6.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox6.Multiline = True
        Me.PosTextBox6.Name = "PosTextBox6"
        Me.PosTextBox6.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox6.TabIndex = 42
        Me.PosTextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label6
        '
        Me.Pos0Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label6.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label6.Name = "Pos0Label6"
        Me.Pos0Label6.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label6.TabIndex = 11
        Me.Pos0Label6.Text = "POS0"
        '
        'Pos1Label6
        '
        Me.Pos1Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label6.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label6.Name = "Pos1Label6"
        Me.Pos1Label6.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label6.TabIndex = 10
        Me.Pos1Label6.Text = "POS1"
        '
        'OrgLabel6
        '
        Me.OrgLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel6.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel6.Name = "OrgLabel6"
        Me.OrgLabel6.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel6.TabIndex = 13
        Me.OrgLabel6.Text = "ORG    "
        '
        'Pos2Label6
        '
        Me.Pos2Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label6.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label6.Name = "Pos2Label6"
        Me.Pos2Label6.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label6.TabIndex = 9
        Me.Pos2Label6.Text = "POS2"
        '
        'StartLabel6
        '
        Me.StartLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel6.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel6.Name = "StartLabel6"
        Me.StartLabel6.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel6.TabIndex = 12
        Me.StartLabel6.Text = "START"
        '
        'Pos3Label6
        '
        Me.Pos3Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label6.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label6.Name = "Pos3Label6"
        Me.Pos3Label6.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label6.TabIndex = 8
        Me.Pos3Label6.Text = "POS3"
        '
        'Pos4Label6
        '
        Me.Pos4Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label6.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label6.Name = "Pos4Label6"
        Me.Pos4Label6.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label6.TabIndex = 7
        Me.Pos4Label6.Text = "POS4"
        '
        'HoldLabel6
        '
        Me.HoldLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel6.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel6.Name = "HoldLabel6"
        Me.HoldLabel6.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel6.TabIndex = 5
        Me.HoldLabel6.Text = "HOLD  "
        '
        'InposLabel6
        '
        Me.InposLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel6.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel6.Name = "InposLabel6"
        Me.InposLabel6.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel6.TabIndex = 4
        Me.InposLabel6.Text = "INPOS"
        '
        'BusyLabel6
        '
        Me.BusyLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel6.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel6.Name = "BusyLabel6"
        Me.BusyLabel6.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel6.TabIndex = 3
        Me.BusyLabel6.Text = "BUSY  "
        '
        'ReadyLabel6
        '
        Me.ReadyLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel6.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel6.Name = "ReadyLabel6"
        Me.ReadyLabel6.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel6.TabIndex = 2
        Me.ReadyLabel6.Text = "READY"
        '
        'AdressGroupBox5
        '
        Me.AdressGroupBox5.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox5.Controls.Add(Me.AdressCheckBox5)
        Me.AdressGroupBox5.Controls.Add(Me.Label78)
        Me.AdressGroupBox5.Controls.Add(Me.StopLabel5)
        Me.AdressGroupBox5.Controls.Add(Me.PosTextBox5)
        Me.AdressGroupBox5.Controls.Add(Me.Pos0Label5)
        Me.AdressGroupBox5.Controls.Add(Me.Pos1Label5)
        Me.AdressGroupBox5.Controls.Add(Me.OrgLabel5)
        Me.AdressGroupBox5.Controls.Add(Me.Pos2Label5)
        Me.AdressGroupBox5.Controls.Add(Me.StartLabel5)
        Me.AdressGroupBox5.Controls.Add(Me.Pos3Label5)
        Me.AdressGroupBox5.Controls.Add(Me.Pos4Label5)
        Me.AdressGroupBox5.Controls.Add(Me.HoldLabel5)
        Me.AdressGroupBox5.Controls.Add(Me.InposLabel5)
        Me.AdressGroupBox5.Controls.Add(Me.BusyLabel5)
        Me.AdressGroupBox5.Controls.Add(Me.ReadyLabel5)
        Me.AdressGroupBox5.Location = New System.Drawing.Point(6, 356)
        Me.AdressGroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox5.Name = "AdressGroupBox5"
        Me.AdressGroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox5.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox5.TabIndex = 42
        Me.AdressGroupBox5.TabStop = False
        Me.AdressGroupBox5.Text = "Adress.5"
    End Sub

End Class
