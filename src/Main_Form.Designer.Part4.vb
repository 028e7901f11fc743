Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.Pos0Label15.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label15.Name = "Pos0Label15"
        Me.Pos0Label15.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label15.TabIndex = 11
        Me.Pos0Label15.Text = "POS0"
        '
        'Pos1Label15
        '
        Me.Pos1Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label15.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label15.Name = "Pos1Label15"
        Me.Pos1Label15.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label15.TabIndex = 10
        Me.Pos1Label15.Text = "POS1"
        '
        'OrgLabel15
        '
        Me.OrgLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel15.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel15.Name = "OrgLabel15"
        Me.OrgLabel15.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel15.TabIndex = 13
        Me.OrgLabel15.Text = "ORG    "
        '
        'Pos2Label15
        '
        Me.Pos2Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label15.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label15.Name = "Pos2Label15"
        Me.Pos2Label15.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label15.TabIndex = 9
        Me.Pos2Label15.Text = "POS2"
        '
        'StartLabel15
        '
        Me.StartLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel15.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel15.Name = "StartLabel15"
        Me.StartLabel15.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel15.TabIndex = 12
        Me.StartLabel15.Text = "START"
        '
        'Pos3Label15
        '
        Me.Pos3Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label15.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label15.Name = "Pos3Label15"
        Me.Pos3Label15.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label15.TabIndex = 8
        Me.Pos3Label15.Text = "POS3"
        '
        'Pos4Label15
        '
        Me.Pos4Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label15.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label15.Name = "Pos4Label15"
        Me.Pos4Label15.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label15.TabIndex = 7
        Me.Pos4Label15.Text = "POS4"
        '
        'HoldLabel15
        '
        Me.HoldLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel15.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel15.Name = "HoldLabel15"
        Me.HoldLabel15.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel15.TabIndex = 5
        Me.HoldLabel15.Text = "HOLD  "
        '
        'InposLabel15
        '
        Me.InposLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel15.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel15.Name = "InposLabel15"
        Me.InposLabel15.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel15.TabIndex = 4
        Me.InposLabel15.Text = "INPOS"
        '
        'BusyLabel15
        '
        Me.BusyLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel15.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel15.Name = "BusyLabel15"
        Me.BusyLabel15.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel15.TabIndex = 3
        Me.BusyLabel15.Text = "BUSY  "
        '
        'ReadyLabel15
        '
        Me.ReadyLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel15.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel15.Name = "ReadyLabel15"
        Me.ReadyLabel15.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel15.TabIndex = 2
        Me.ReadyLabel15.Text = "READY"
        '
        'AdressGroupBox14
        '
        Me.AdressGroupBox14.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox14.Controls.Add(Me.AdressCheckBox14)
        Me.AdressGroupBox14.Controls.Add(Me.Label130)
        Me.AdressGroupBox14.Controls.Add(Me.StopLabel14)
        Me.AdressGroupBox14.Controls.Add(Me.PosTextBox14)
        Me.AdressGroupBox14.Controls.Add(Me.Pos0Label14)
        Me.AdressGroupBox14.Controls.Add(Me.Pos1Label14)
        Me.AdressGroupBox14.Controls.Add(Me.OrgLabel14)
        Me.AdressGroupBox14.Controls.Add(Me.Pos2Label14)
        Me.AdressGroupBox14.Controls.Add(Me.StartLabel14)
        Me.AdressGroupBox14.Controls.Add(Me.Pos3Label14)
        Me.AdressGroupBox14.Controls.Add(Me.Pos4Label14)
        Me.AdressGroupBox14.Controls.Add(Me.HoldLabel14)
        Me.AdressGroupBox14.Controls.Add(Me.InposLabel14)
        Me.AdressGroupBox14.Controls.Add(Me.BusyLabel14)
        Me.AdressGroupBox14.Controls.Add(Me.ReadyLabel14)
        Me.AdressGroupBox14.Location = New System.Drawing.Point(365, 428)
        Me.AdressGroupBox14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox14.Name = "AdressGroupBox14"
        Me.AdressGroupBox14.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox14.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox14.TabIndex = 51
        Me.AdressGroupBox14.TabStop = False
        Me.AdressGroupBox14.Text = "Adress.E"
        '
        'AdressCheckBox14
        '
        Me.AdressCheckBox14.AutoSize = True
        Me.AdressCheckBox14.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox14.Name = "AdressCheckBox14"
        Me.AdressCheckBox14.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox14.TabIndex = 44
        Me.AdressCheckBox14.Text = "dis"
        Me.AdressCheckBox14.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(67, 44)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(24, 16)
        Me.Label130.TabIndex = 43
        Me.Label130.Text = "mm"
        '
        'StopLabel14
        '
        Me.StopLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel14.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel14.Name = "StopLabel14"
        Me.StopLabel14.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel14.TabIndex = 14
        Me.StopLabel14.Text = "STOP   "
        '
        'PosTextBox14
        '
        Me.PosTextBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox14.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox14.Multiline = True
        Me.PosTextBox14.Name = "PosTextBox14"
        Me.PosTextBox14.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox14.TabIndex = 42
        Me.PosTextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label14
        '
        Me.Pos0Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label14.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label14.Name = "Pos0Label14"
        Me.Pos0Label14.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label14.TabIndex = 11
        Me.Pos0Label14.Text = "POS0"
        '
        'Pos1Label14
        '
        Me.Pos1Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label14.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label14.Name = "Pos1Label14"
        Me.Pos1Label14.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label14.TabIndex = 10
        Me.Pos1Label14.Text = "POS1"
        '
        'OrgLabel14
        '
        Me.OrgLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel14.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel14.Name = "OrgLabel14"
        Me.OrgLabel14.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel14.TabIndex = 13
        Me.OrgLabel14.Text = "ORG    "
        '
        'Pos2Label14
        '
        Me.Pos2Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label14.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label14.Name = "Pos2Label14"
        Me.Pos2Label14.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label14.TabIndex = 9
        Me.Pos2Label14.Text = "POS2"
        '
        'StartLabel14
        '
        Me.StartLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel14.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel14.Name = "StartLabel14"
        Me.StartLabel14.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel14.TabIndex = 12
        Me.StartLabel14.Text = "START"
        '
        'Pos3Label14
        '
        Me.Pos3Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label14.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label14.Name = "Pos3Label14"
        Me.Pos3Label14.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label14.TabIndex = 8
        Me.Pos3Label14.Text = "POS3"
        '
        'Pos4Label14
        '
        Me.Pos4Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label14.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label14.Name = "Pos4Label14"
        Me.Pos4Label14.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label14.TabIndex = 7
        Me.Pos4Label14.Text = "POS4"
        '
        'HoldLabel14
        '
        Me.HoldLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel14.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel14.Name = "HoldLabel14"
        Me.HoldLabel14.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel14.TabIndex = 5
        Me.HoldLabel14.Text = "HOLD  "
        '
        'InposLabel14
        '
        Me.InposLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel14.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel14.Name = "InposLabel14"
        Me.InposLabel14.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel14.TabIndex = 4
        Me.InposLabel14.Text = "INPOS"
        '
        'BusyLabel14
        '
        Me.BusyLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel14.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel14.Name = "BusyLabel14"
        Me.BusyLabel14.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel14.TabIndex = 3
        Me.BusyLabel14.Text = "BUSY  "
        '
        'ReadyLabel14
        '
        Me.ReadyLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel14.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel14.Name = "ReadyLabel14"
        Me.ReadyLabel14.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel14.TabIndex = 2
        Me.ReadyLabel14.Text = "READY"
        '
        'AdressGroupBox13
        '
        Me.AdressGroupBox13.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox13.Controls.Add(Me.AdressCheckBox13)
        Me.AdressGroupBox13.Controls.Add(Me.Label143)
        Me.AdressGroupBox13.Controls.Add(Me.StopLabel13)
        Me.AdressGroupBox13.Controls.Add(Me.PosTextBox13)
        Me.AdressGroupBox13.Controls.Add(Me.Pos0Label13)
        Me.AdressGroupBox13.Controls.Add(Me.Pos1Label13)
        Me.AdressGroupBox13.Controls.Add(Me.OrgLabel13)
        Me.AdressGroupBox13.Controls.Add(Me.Pos2Label13)
        Me.AdressGroupBox13.Controls.Add(Me.StartLabel13)
        Me.AdressGroupBox13.Controls.Add(Me.Pos3Label13)
        Me.AdressGroupBox13.Controls.Add(Me.Pos4Label13)
        Me.AdressGroupBox13.Controls.Add(Me.HoldLabel13)
        Me.AdressGroupBox13.Controls.Add(Me.InposLabel13)
        Me.AdressGroupBox13.Controls.Add(Me.BusyLabel13)
        Me.AdressGroupBox13.Controls.Add(Me.ReadyLabel13)
        Me.AdressGroupBox13.Location = New System.Drawing.Point(365, 356)
        Me.AdressGroupBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox13.Name = "AdressGroupBox13"
        Me.AdressGroupBox13.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox13.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox13.TabIndex = 50
        Me.AdressGroupBox13.TabStop = False
        Me.AdressGroupBox13.Text = "Adress.D"
        '
        'AdressCheckBox13
        '
        Me.AdressCheckBox13.AutoSize = True
        Me.AdressCheckBox13.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox13.Name = "AdressCheckBox13"
        Me.AdressCheckBox13.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox13.TabIndex = 44
        Me.AdressCheckBox13.Text = "dis"
        Me.AdressCheckBox13.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(67, 44)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(24, 16)
        Me.Label143.TabIndex = 43
        Me.Label143.Text = "mm"
        '
        'StopLabel13
        '
        Me.StopLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel13.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel13.Name = "StopLabel13"
        Me.StopLabel13.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel13.TabIndex = 14
        Me.StopLabel13.Text = "STOP   "
        '
        'PosTextBox13
        '
        Me.PosTextBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox13.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox13.Multiline = True
        Me.PosTextBox13.Name = "PosTextBox13"
        Me.PosTextBox13.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox13.TabIndex = 42
        Me.PosTextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label13
        '
        Me.Pos0Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label13.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label13.Name = "Pos0Label13"
        Me.Pos0Label13.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label13.TabIndex = 11
        Me.Pos0Label13.Text = "POS0"
        '
        'Pos1Label13
        '
        Me.Pos1Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label13.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label13.Name = "Pos1Label13"
        Me.Pos1Label13.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label13.TabIndex = 10
        Me.Pos1Label13.Text = "POS1"
        '
        'OrgLabel13
        '
        Me.OrgLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel13.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel13.Name = "OrgLabel13"
        Me.OrgLabel13.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel13.TabIndex = 13
        Me.OrgLabel13.Text = "ORG    "
        '
        'Pos2Label13
        '
        Me.Pos2Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label13.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label13.Name = "Pos2Label13"
        Me.Pos2Label13.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label13.TabIndex = 9
        Me.Pos2Label13.Text = "POS2"
        '
        'StartLabel13
        '
        Me.StartLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel13.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel13.Name = "StartLabel13"
        Me.StartLabel13.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel13.TabIndex = 12
        Me.StartLabel13.Text = "START"
        '
        'Pos3Label13
        '
        Me.Pos3Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label13.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label13.Name = "Pos3Label13"
        Me.Pos3Label13.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label13.TabIndex = 8
        Me.Pos3Label13.Text = "POS3"
        '
        'Pos4Label13
        '
        Me.Pos4Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label13.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label13.Name = "Pos4Label13"
        Me.Pos4Label13.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label13.TabIndex = 7
        Me.Pos4Label13.Text = "POS4"
        '
        'HoldLabel13
        '
        Me.HoldLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel13.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel13.Name = "HoldLabel13"
        Me.HoldLabel13.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel13.TabIndex = 5
        Me.HoldLabel13.Text = "HOLD  "
        '
        'InposLabel13
        '
        Me.InposLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel13.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel13.Name = "InposLabel13"
        Me.InposLabel13.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel13.TabIndex = 4
        Me.InposLabel13.Text = "INPOS"
        '
        'BusyLabel13
        '
        Me.BusyLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel13.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel13.Name = "BusyLabel13"
        Me.BusyLabel13.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel13.TabIndex = 3
        Me.BusyLabel13.Text = "BUSY  "
        '
        'ReadyLabel13
        '
        Me.ReadyLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel13.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel13.Name = "ReadyLabel13"
        Me.ReadyLabel13.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel13.TabIndex = 2
        Me.ReadyLabel13.Text = "READY"
        '
        'AdressGroupBox12
        '
        Me.AdressGroupBox12.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox12.Controls.Add(Me.AdressCheckBox12)
        Me.AdressGroupBox12.Controls.Add(Me.Label156)
        Me.AdressGroupBox12.Controls.Add(Me.StopLabel12)
        Me.AdressGroupBox12.Controls.Add(Me.PosTextBox12)
        Me.AdressGroupBox12.Controls.Add(Me.Pos0Label12)
        Me.AdressGroupBox12.Controls.Add(Me.Pos1Label12)
        Me.AdressGroupBox12.Controls.Add(Me.OrgLabel12)
        Me.AdressGroupBox12.Controls.Add(Me.Pos2Label12)
        Me.AdressGroupBox12.Controls.Add(Me.StartLabel12)
        Me.AdressGroupBox12.Controls.Add(Me.Pos3Label12)
        Me.AdressGroupBox12.Controls.Add(Me.Pos4Label12)
        Me.AdressGroupBox12.Controls.Add(Me.HoldLabel12)
        Me.AdressGroupBox12.Controls.Add(Me.InposLabel12)
        Me.AdressGroupBox12.Controls.Add(Me.BusyLabel12)
        Me.AdressGroupBox12.Controls.Add(Me.ReadyLabel12)
        Me.AdressGroupBox12.Location = New System.Drawing.Point(365, 287)
        Me.AdressGroupBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox12.Name = "AdressGroupBox12"
        Me.AdressGroupBox12.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox12.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox12.TabIndex = 49
        Me.AdressGroupBox12.TabStop = False
        Me.AdressGroupBox12.Text = "Adress.C"
        '
        'AdressCheckBox12
        '
        Me.AdressCheckBox12.AutoSize = True
        Me.AdressCheckBox12.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox12.Name = "AdressCheckBox12"
        Me.AdressCheckBox12.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox12.TabIndex = 44
        Me.AdressCheckBox12.Text = "dis"
        Me.AdressCheckBox12.UseVisualStyleBackColor = True
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(67, 44)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(24, 16)
        Me.Label156.TabIndex = 43
        Me.Label156.Text = "mm"
        '
        'StopLabel12
        '
        Me.StopLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel12.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel12.Name = "StopLabel12"
        Me.StopLabel12.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel12.TabIndex = 14
        Me.StopLabel12.Text = "STOP   "
        '
        'PosTextBox12
        '
        Me.PosTextBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox12.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox12.Multiline = True
        Me.PosTextBox12.Name = "PosTextBox12"
        Me.PosTextBox12.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox12.TabIndex = 42
        Me.PosTextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label12
        '
        Me.Pos0Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label12.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label12.Name = "Pos0Label12"
        Me.Pos0Label12.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label12.TabIndex = 11
        Me.Pos0Label12.Text = "POS0"
        '
        'Pos1Label12
        '
        Me.Pos1Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label12.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label12.Name = "Pos1Label12"
        Me.Pos1Label12.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label12.TabIndex = 10
        Me.Pos1Label12.Text = "POS1"
        '
        'OrgLabel12
        '
        Me.OrgLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel12.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel12.Name = "OrgLabel12"
        Me.OrgLabel12.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel12.TabIndex = 13
        Me.OrgLabel12.Text = "ORG    "
        '
        'Pos2Label12
        '
        Me.Pos2Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label12.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label12.Name = "Pos2Label12"
        Me.Pos2Label12.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label12.TabIndex = 9
        Me.Pos2Label12.Text = "POS2"
        '
        'StartLabel12
        '
        Me.StartLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel12.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel12.Name = "StartLabel12"
        Me.StartLabel12.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel12.TabIndex = 12
        Me.StartLabel12.Text = "START"
        '
        'Pos3Label12
        '
        Me.Pos3Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label12.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label12.Name = "Pos3Label12"
        Me.Pos3Label12.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label12.TabIndex = 8
        Me.Pos3Label12.Text = "POS3"
        '
        'Pos4Label12
        '
        Me.Pos4Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label12.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label12.Name = "Pos4Label12"
        Me.Pos4Label12.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label12.TabIndex = 7
        Me.Pos4Label12.Text = "POS4"
        '
        'HoldLabel12
        '
        Me.HoldLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel12.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel12.Name = "HoldLabel12"
        Me.HoldLabel12.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel12.TabIndex = 5
        Me.HoldLabel12.Text = "HOLD  "
        '
        'InposLabel12
        '
        Me.InposLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel12.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel12.Name = "InposLabel12"
        Me.InposLabel12.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel12.TabIndex = 4
        Me.InposLabel12.Text = "INPOS"
        '
        'BusyLabel12
        '
        Me.BusyLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel12.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel12.Name = "BusyLabel12"
        Me.BusyLabel12.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel12.TabIndex = 3
        Me.BusyLabel12.Text = "BUSY  "
        '
        'ReadyLabel12
        '
        Me.ReadyLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel12.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel12.Name = "ReadyLabel12"
        Me.ReadyLabel12.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel12.TabIndex = 2
        Me.ReadyLabel12.Text = "READY"
        '
        'AdressGroupBox11
        '
        Me.AdressGroupBox11.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox11.Controls.Add(Me.AdressCheckBox11)
        Me.AdressGroupBox11.Controls.Add(Me.Label169)
        Me.AdressGroupBox11.Controls.Add(Me.StopLabel11)
        Me.AdressGroupBox11.Controls.Add(Me.PosTextBox11)
        Me.AdressGroupBox11.Controls.Add(Me.Pos0Label11)
        Me.AdressGroupBox11.Controls.Add(Me.Pos1Label11)
        Me.AdressGroupBox11.Controls.Add(Me.OrgLabel11)
        Me.AdressGroupBox11.Controls.Add(Me.Pos2Label11)
        Me.AdressGroupBox11.Controls.Add(Me.StartLabel11)
        Me.AdressGroupBox11.Controls.Add(Me.Pos3Label11)
        Me.AdressGroupBox11.Controls.Add(Me.Pos4Label11)
        Me.AdressGroupBox11.Controls.Add(Me.HoldLabel11)
        Me.AdressGroupBox11.Controls.Add(Me.InposLabel11)
        Me.AdressGroupBox11.Controls.Add(Me.BusyLabel11)
        Me.AdressGroupBox11.Controls.Add(Me.ReadyLabel11)
        Me.AdressGroupBox11.Location = New System.Drawing.Point(365, 217)
        Me.AdressGroupBox11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox11.Name = "AdressGroupBox11"
        Me.AdressGroupBox11.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox11.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox11.TabIndex = 48
        Me.AdressGroupBox11.TabStop = False
        Me.AdressGroupBox11.Text = "Adress.B"
        '
        'AdressCheckBox11
        '
        Me.AdressCheckBox11.AutoSize = True
        Me.AdressCheckBox11.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox11.Name = "AdressCheckBox11"
        Me.AdressCheckBox11.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox11.TabIndex = 44
        Me.AdressCheckBox11.Text = "dis"
        Me.AdressCheckBox11.UseVisualStyleBackColor = True
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(67, 44)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(24, 16)
        Me.Label169.TabIndex = 43
        Me.Label169.Text = "mm"
        '
        'StopLabel11
        '
        Me.StopLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel11.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel11.Name = "StopLabel11"
        Me.StopLabel11.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel11.TabIndex = 14
        Me.StopLabel11.Text = "STOP   "
        '
        'PosTextBox11
        '
        Me.PosTextBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox11.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox11.Multiline = True
        Me.PosTextBox11.Name = "PosTextBox11"
        Me.PosTextBox11.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox11.TabIndex = 42
        Me.PosTextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pos0Label11
        '
        Me.Pos0Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label11.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label11.Name = "Pos0Label11"
        Me.Pos0Label11.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label11.TabIndex = 11
        Me.Pos0Label11.Text = "POS0"
        '
        'Pos1Label11
        '
        Me.Pos1Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label11.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label11.Name = "Pos1Label11"
        Me.Pos1Label11.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label11.TabIndex = 10
        Me.Pos1Label11.Text = "POS1"
        '
        'OrgLabel11
        '
        Me.OrgLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel11.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel11.Name = "OrgLabel11"
        Me.OrgLabel11.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel11.TabIndex = 13
        Me.OrgLabel11.Text = "ORG    "
        '
        'Pos2Label11
        '
        Me.Pos2Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label11.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label11.Name = "Pos2Label11"
        Me.Pos2Label11.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label11.TabIndex = 9
        Me.Pos2Label11.Text = "POS2"
        '
        'StartLabel11
        '
        Me.StartLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel11.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel11.Name = "StartLabel11"
        Me.StartLabel11.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel11.TabIndex = 12
        Me.StartLabel11.Text = "START"
        '
        'Pos3Label11
        '
        Me.Pos3Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label11.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label11.Name = "Pos3Label11"
        Me.Pos3Label11.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label11.TabIndex = 8
        Me.Pos3Label11.Text = "POS3"
        '
        'Pos4Label11
        '
        Me.Pos4Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label11.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label11.Name = "Pos4Label11"
        Me.Pos4Label11.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label11.TabIndex = 7
        Me.Pos4Label11.Text = "POS4"
        '
        'HoldLabel11
        '
        Me.HoldLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel11.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel11.Name = "HoldLabel11"
        Me.HoldLabel11.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel11.TabIndex = 5
        Me.HoldLabel11.Text = "HOLD  "
        '
        'InposLabel11
        '
        Me.InposLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel11.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel11.Name = "InposLabel11"
        Me.InposLabel11.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel11.TabIndex = 4
        Me.InposLabel11.Text = "INPOS"
        '
        'BusyLabel11
        '
        Me.BusyLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel11.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel11.Name = "BusyLabel11"
        Me.BusyLabel11.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel11.TabIndex = 3
        Me.BusyLabel11.Text = "BUSY  "
        '
        'ReadyLabel11
        '
        Me.ReadyLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel11.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel11.Name = "ReadyLabel11"
        Me.ReadyLabel11.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel11.TabIndex = 2
        Me.ReadyLabel11.Text = "READY"
        '
        'AdressGroupBox10
        '
        Me.AdressGroupBox10.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox10.Controls.Add(Me.AdressCheckBox10)
        Me.AdressGroupBox10.Controls.Add(Me.Label182)
        Me.AdressGroupBox10.Controls.Add(Me.StopLabel10)
        Me.AdressGroupBox10.Controls.Add(Me.PosTextBox10)
        Me.AdressGroupBox10.Controls.Add(Me.Pos0Label10)
        Me.AdressGroupBox10.Controls.Add(Me.Pos1Label10)
        Me.AdressGroupBox10.Controls.Add(Me.OrgLabel10)
        Me.AdressGroupBox10.Controls.Add(Me.Pos2Label10)
        Me.AdressGroupBox10.Controls.Add(Me.StartLabel10)
        Me.AdressGroupBox10.Controls.Add(Me.Pos3Label10)
        Me.AdressGroupBox10.Controls.Add(Me.Pos4Label10)
        Me.AdressGroupBox10.Controls.Add(Me.HoldLabel10)
        Me.AdressGroupBox10.Controls.Add(Me.InposLabel10)
        Me.AdressGroupBox10.Controls.Add(Me.BusyLabel10)
        Me.AdressGroupBox10.Controls.Add(Me.ReadyLabel10)
        Me.AdressGroupBox10.Location = New System.Drawing.Point(365, 146)
        Me.AdressGroupBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox10.Name = "AdressGroupBox10"
        Me.AdressGroupBox10.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox10.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox10.TabIndex = 47
        Me.AdressGroupBox10.TabStop = False
        Me.AdressGroupBox10.Text = "Adress.A"
        '
        'AdressCheckBox10
        '
        Me.AdressCheckBox10.AutoSize = True
        Me.AdressCheckBox10.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox10.Name = "AdressCheckBox10"
        Me.AdressCheckBox10.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox10.TabIndex = 44
        Me.AdressCheckBox10.Text = "dis"
        Me.AdressCheckBox10.UseVisualStyleBackColor = True
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(67, 44)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(24, 16)
        Me.Label182.TabIndex = 43
        Me.Label182.Text = "mm"
    End Sub

#End Region

End Class
