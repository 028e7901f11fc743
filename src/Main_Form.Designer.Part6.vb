Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        'AdressCheckBox5
        Me.AdressCheckBox5.AutoSize = True
        Me.AdressCheckBox5.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox5.Name = "AdressCheckBox5"
        Me.AdressCheckBox5.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox5.TabIndex = 44
        Me.AdressCheckBox5.Text = "dis"
        Me.AdressCheckBox5.UseVisualStyleBackColor = True
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(67, 44)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(24, 16)
        Me.Label78.TabIndex = 43
        Me.Label78.Text = "mm"
        'StopLabel5
        Me.StopLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel5.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel5.Name = "StopLabel5"
        Me.StopLabel5.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel5.TabIndex = 14
        Me.StopLabel5.Text = "STOP   "
        'PosTextBox5
        Me.PosTextBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox5.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox5.Multiline = True
        Me.PosTextBox5.Name = "PosTextBox5"
        Me.PosTextBox5.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox5.TabIndex = 42
        Me.PosTextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Pos0Label5
        Me.Pos0Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label5.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label5.Name = "Pos0Label5"
        Me.Pos0Label5.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label5.TabIndex = 11
        Me.Pos0Label5.Text = "POS0"
        'Pos1Label5
        Me.Pos1Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label5.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label5.Name = "Pos1Label5"
        Me.Pos1Label5.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label5.TabIndex = 10
        Me.Pos1Label5.Text = "POS1"
        'OrgLabel5
        Me.OrgLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel5.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel5.Name = "OrgLabel5"
        Me.OrgLabel5.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel5.TabIndex = 13
        Me.OrgLabel5.Text = "ORG    "
        'Pos2Label5
        Me.Pos2Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label5.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label5.Name = "Pos2Label5"
        Me.Pos2Label5.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label5.TabIndex = 9
        Me.Pos2Label5.Text = "POS2"
        'StartLabel5
        Me.StartLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel5.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel5.Name = "StartLabel5"
        Me.StartLabel5.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel5.TabIndex = 12
        Me.StartLabel5.Text = "START"
        'Pos3Label5
        Me.Pos3Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label5.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label5.Name = "Pos3Label5"
        Me.Pos3Label5.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label5.TabIndex = 8
        Me.Pos3Label5.Text = "POS3"
        'Pos4Label5
        Me.Pos4Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label5.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label5.Name = "Pos4Label5"
        Me.Pos4Label5.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label5.TabIndex = 7
        Me.Pos4Label5.Text = "POS4"
        'HoldLabel5
        Me.HoldLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel5.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel5.Name = "HoldLabel5"
        Me.HoldLabel5.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel5.TabIndex = 5
        Me.HoldLabel5.Text = "HOLD  "
        'InposLabel5
        Me.InposLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel5.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel5.Name = "InposLabel5"
        Me.InposLabel5.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel5.TabIndex = 4
        Me.InposLabel5.Text = "INPOS"
        'BusyLabel5
        Me.BusyLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel5.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel5.Name = "BusyLabel5"
        Me.BusyLabel5.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel5.TabIndex = 3
        Me.BusyLabel5.Text = "BUSY  "
        'ReadyLabel5
        Me.ReadyLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel5.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel5.Name = "ReadyLabel5"
        Me.ReadyLabel5.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel5.TabIndex = 2
        Me.ReadyLabel5.Text = "READY"
        'AdressGroupBox4
        Me.AdressGroupBox4.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox4.Controls.Add(Me.AdressCheckBox4)
        Me.AdressGroupBox4.Controls.Add(Me.Label65)
        Me.AdressGroupBox4.Controls.Add(Me.StopLabel4)
        Me.AdressGroupBox4.Controls.Add(Me.PosTextBox4)
        Me.AdressGroupBox4.Controls.Add(Me.Pos0Label4)
        Me.AdressGroupBox4.Controls.Add(Me.Pos1Label4)
        Me.AdressGroupBox4.Controls.Add(Me.OrgLabel4)
        Me.AdressGroupBox4.Controls.Add(Me.Pos2Label4)
        Me.AdressGroupBox4.Controls.Add(Me.StartLabel4)
        Me.AdressGroupBox4.Controls.Add(Me.Pos3Label4)
        Me.AdressGroupBox4.Controls.Add(Me.Pos4Label4)
        Me.AdressGroupBox4.Controls.Add(Me.HoldLabel4)
        Me.AdressGroupBox4.Controls.Add(Me.InposLabel4)
        Me.AdressGroupBox4.Controls.Add(Me.BusyLabel4)
        Me.AdressGroupBox4.Controls.Add(Me.ReadyLabel4)
        Me.AdressGroupBox4.Location = New System.Drawing.Point(6, 286)
        Me.AdressGroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox4.Name = "AdressGroupBox4"
        Me.AdressGroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox4.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox4.TabIndex = 41
        Me.AdressGroupBox4.TabStop = False
        Me.AdressGroupBox4.Text = "Adress.4"
        'AdressCheckBox4
        Me.AdressCheckBox4.AutoSize = True
        Me.AdressCheckBox4.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox4.Name = "AdressCheckBox4"
        Me.AdressCheckBox4.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox4.TabIndex = 44
        Me.AdressCheckBox4.Text = "dis"
        Me.AdressCheckBox4.UseVisualStyleBackColor = True
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(67, 44)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(24, 16)
        Me.Label65.TabIndex = 43
        Me.Label65.Text = "mm"
        'StopLabel4
        Me.StopLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel4.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel4.Name = "StopLabel4"
        Me.StopLabel4.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel4.TabIndex = 14
        Me.StopLabel4.Text = "STOP   "
        'PosTextBox4
        Me.PosTextBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox4.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox4.Multiline = True
        Me.PosTextBox4.Name = "PosTextBox4"
        Me.PosTextBox4.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox4.TabIndex = 42
        Me.PosTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Pos0Label4
        Me.Pos0Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label4.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label4.Name = "Pos0Label4"
        Me.Pos0Label4.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label4.TabIndex = 11
        Me.Pos0Label4.Text = "POS0"
        'Pos1Label4
        Me.Pos1Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label4.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label4.Name = "Pos1Label4"
        Me.Pos1Label4.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label4.TabIndex = 10
        Me.Pos1Label4.Text = "POS1"
        'OrgLabel4
        Me.OrgLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel4.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel4.Name = "OrgLabel4"
        Me.OrgLabel4.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel4.TabIndex = 13
        Me.OrgLabel4.Text = "ORG    "
        'Pos2Label4
        Me.Pos2Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label4.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label4.Name = "Pos2Label4"
        Me.Pos2Label4.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label4.TabIndex = 9
        Me.Pos2Label4.Text = "POS2"
        'StartLabel4
        Me.StartLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel4.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel4.Name = "StartLabel4"
        Me.StartLabel4.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel4.TabIndex = 12
        Me.StartLabel4.Text = "START"
        'Pos3Label4
        Me.Pos3Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label4.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label4.Name = "Pos3Label4"
        Me.Pos3Label4.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label4.TabIndex = 8
        Me.Pos3Label4.Text = "POS3"
        'Pos4Label4
        Me.Pos4Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label4.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label4.Name = "Pos4Label4"
        Me.Pos4Label4.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label4.TabIndex = 7
        Me.Pos4Label4.Text = "POS4"
        'HoldLabel4
        Me.HoldLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel4.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel4.Name = "HoldLabel4"
        Me.HoldLabel4.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel4.TabIndex = 5
        Me.HoldLabel4.Text = "HOLD  "
        'InposLabel4
        Me.InposLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel4.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel4.Name = "InposLabel4"
        Me.InposLabel4.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel4.TabIndex = 4
        Me.InposLabel4.Text = "INPOS"
        'BusyLabel4
        Me.BusyLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel4.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel4.Name = "BusyLabel4"
        Me.BusyLabel4.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel4.TabIndex = 3
        Me.BusyLabel4.Text = "BUSY  "
        'ReadyLabel4
        Me.ReadyLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel4.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel4.Name = "ReadyLabel4"
        Me.ReadyLabel4.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel4.TabIndex = 2
        Me.ReadyLabel4.Text = "READY"
        'AdressGroupBox3
        Me.AdressGroupBox3.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox3.Controls.Add(Me.AdressCheckBox3)
        Me.AdressGroupBox3.Controls.Add(Me.Label52)
        Me.AdressGroupBox3.Controls.Add(Me.StopLabel3)
        Me.AdressGroupBox3.Controls.Add(Me.PosTextBox3)
        Me.AdressGroupBox3.Controls.Add(Me.Pos0Label3)
        Me.AdressGroupBox3.Controls.Add(Me.Pos1Label3)
        Me.AdressGroupBox3.Controls.Add(Me.OrgLabel3)
        Me.AdressGroupBox3.Controls.Add(Me.Pos2Label3)
        Me.AdressGroupBox3.Controls.Add(Me.StartLabel3)
        Me.AdressGroupBox3.Controls.Add(Me.Pos3Label3)
        Me.AdressGroupBox3.Controls.Add(Me.Pos4Label3)
        Me.AdressGroupBox3.Controls.Add(Me.HoldLabel3)
        Me.AdressGroupBox3.Controls.Add(Me.InposLabel3)
        Me.AdressGroupBox3.Controls.Add(Me.BusyLabel3)
        Me.AdressGroupBox3.Controls.Add(Me.ReadyLabel3)
        Me.AdressGroupBox3.Location = New System.Drawing.Point(6, 216)
        Me.AdressGroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox3.Name = "AdressGroupBox3"
        Me.AdressGroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox3.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox3.TabIndex = 40
        Me.AdressGroupBox3.TabStop = False
        Me.AdressGroupBox3.Text = "Adress.3"
        'AdressCheckBox3
        Me.AdressCheckBox3.AutoSize = True
        Me.AdressCheckBox3.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox3.Name = "AdressCheckBox3"
        Me.AdressCheckBox3.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox3.TabIndex = 44
        Me.AdressCheckBox3.Text = "dis"
        Me.AdressCheckBox3.UseVisualStyleBackColor = True
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(67, 44)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(24, 16)
        Me.Label52.TabIndex = 43
        Me.Label52.Text = "mm"
        'StopLabel3
        Me.StopLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel3.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel3.Name = "StopLabel3"
        Me.StopLabel3.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel3.TabIndex = 14
        Me.StopLabel3.Text = "STOP   "
        'PosTextBox3
        Me.PosTextBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox3.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox3.Multiline = True
        Me.PosTextBox3.Name = "PosTextBox3"
        Me.PosTextBox3.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox3.TabIndex = 42
        Me.PosTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Pos0Label3
        Me.Pos0Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label3.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label3.Name = "Pos0Label3"
        Me.Pos0Label3.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label3.TabIndex = 11
        Me.Pos0Label3.Text = "POS0"
        'Pos1Label3
        Me.Pos1Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label3.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label3.Name = "Pos1Label3"
        Me.Pos1Label3.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label3.TabIndex = 10
        Me.Pos1Label3.Text = "POS1"
        'OrgLabel3
        Me.OrgLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel3.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel3.Name = "OrgLabel3"
        Me.OrgLabel3.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel3.TabIndex = 13
        Me.OrgLabel3.Text = "ORG    "
        'Pos2Label3
        Me.Pos2Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label3.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label3.Name = "Pos2Label3"
        Me.Pos2Label3.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label3.TabIndex = 9
        Me.Pos2Label3.Text = "POS2"
        'StartLabel3
        Me.StartLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel3.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel3.Name = "StartLabel3"
        Me.StartLabel3.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel3.TabIndex = 12
        Me.StartLabel3.Text = "START"
        'Pos3Label3
        Me.Pos3Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label3.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label3.Name = "Pos3Label3"
        Me.Pos3Label3.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label3.TabIndex = 8
        Me.Pos3Label3.Text = "POS3"
        'Pos4Label3
        Me.Pos4Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label3.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label3.Name = "Pos4Label3"
        Me.Pos4Label3.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label3.TabIndex = 7
        Me.Pos4Label3.Text = "POS4"
        'HoldLabel3
        Me.HoldLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel3.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel3.Name = "HoldLabel3"
        Me.HoldLabel3.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel3.TabIndex = 5
        Me.HoldLabel3.Text = "HOLD  "
        'InposLabel3
        Me.InposLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel3.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel3.Name = "InposLabel3"
        Me.InposLabel3.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel3.TabIndex = 4
        Me.InposLabel3.Text = "INPOS"
        'BusyLabel3
        Me.BusyLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel3.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel3.Name = "BusyLabel3"
        Me.BusyLabel3.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel3.TabIndex = 3
        Me.BusyLabel3.Text = "BUSY  "
        'ReadyLabel3
        Me.ReadyLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel3.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel3.Name = "ReadyLabel3"
        Me.ReadyLabel3.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel3.TabIndex = 2
        Me.ReadyLabel3.Text = "READY"
        'AdressGroupBox2
        Me.AdressGroupBox2.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox2.Controls.Add(Me.AdressCheckBox2)
        Me.AdressGroupBox2.Controls.Add(Me.Label39)
        Me.AdressGroupBox2.Controls.Add(Me.StopLabel2)
        Me.AdressGroupBox2.Controls.Add(Me.PosTextBox2)
        Me.AdressGroupBox2.Controls.Add(Me.Pos0Label2)
        Me.AdressGroupBox2.Controls.Add(Me.Pos1Label2)
        Me.AdressGroupBox2.Controls.Add(Me.OrgLabel2)
        Me.AdressGroupBox2.Controls.Add(Me.Pos2Label2)
        Me.AdressGroupBox2.Controls.Add(Me.StartLabel2)
        Me.AdressGroupBox2.Controls.Add(Me.Pos3Label2)
        Me.AdressGroupBox2.Controls.Add(Me.Pos4Label2)
        Me.AdressGroupBox2.Controls.Add(Me.HoldLabel2)
        Me.AdressGroupBox2.Controls.Add(Me.InposLabel2)
        Me.AdressGroupBox2.Controls.Add(Me.BusyLabel2)
        Me.AdressGroupBox2.Controls.Add(Me.ReadyLabel2)
        Me.AdressGroupBox2.Location = New System.Drawing.Point(6, 146)
        Me.AdressGroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox2.Name = "AdressGroupBox2"
        Me.AdressGroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox2.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox2.TabIndex = 39
        Me.AdressGroupBox2.TabStop = False
        Me.AdressGroupBox2.Text = "Adress.2"
        'AdressCheckBox2
        Me.AdressCheckBox2.AutoSize = True
        Me.AdressCheckBox2.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox2.Name = "AdressCheckBox2"
        Me.AdressCheckBox2.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox2.TabIndex = 44
        Me.AdressCheckBox2.Text = "dis"
        Me.AdressCheckBox2.UseVisualStyleBackColor = True
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(67, 44)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 43
        Me.Label39.Text = "mm"
        'StopLabel2
        Me.StopLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel2.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel2.Name = "StopLabel2"
        Me.StopLabel2.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel2.TabIndex = 14
        Me.StopLabel2.Text = "STOP   "
        'PosTextBox2
        Me.PosTextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox2.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox2.Multiline = True
        Me.PosTextBox2.Name = "PosTextBox2"
        Me.PosTextBox2.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox2.TabIndex = 42
        Me.PosTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Pos0Label2
        Me.Pos0Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label2.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label2.Name = "Pos0Label2"
        Me.Pos0Label2.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label2.TabIndex = 11
        Me.Pos0Label2.Text = "POS0"
        'Pos1Label2
        Me.Pos1Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label2.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label2.Name = "Pos1Label2"
        Me.Pos1Label2.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label2.TabIndex = 10
        Me.Pos1Label2.Text = "POS1"
        'OrgLabel2
        Me.OrgLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel2.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel2.Name = "OrgLabel2"
        Me.OrgLabel2.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel2.TabIndex = 13
        Me.OrgLabel2.Text = "ORG    "
        'Pos2Label2
        Me.Pos2Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label2.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label2.Name = "Pos2Label2"
        Me.Pos2Label2.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label2.TabIndex = 9
        Me.Pos2Label2.Text = "POS2"
        'StartLabel2
        Me.StartLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel2.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel2.Name = "StartLabel2"
        Me.StartLabel2.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel2.TabIndex = 12
        Me.StartLabel2.Text = "START"
        'Pos3Label2
        Me.Pos3Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label2.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label2.Name = "Pos3Label2"
        Me.Pos3Label2.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label2.TabIndex = 8
        Me.Pos3Label2.Text = "POS3"
        'Pos4Label2
        Me.Pos4Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label2.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label2.Name = "Pos4Label2"
        Me.Pos4Label2.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label2.TabIndex = 7
        Me.Pos4Label2.Text = "POS4"
        'HoldLabel2
        Me.HoldLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel2.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel2.Name = "HoldLabel2"
        Me.HoldLabel2.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel2.TabIndex = 5
        Me.HoldLabel2.Text = "HOLD  "
        'InposLabel2
        Me.InposLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel2.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel2.Name = "InposLabel2"
        Me.InposLabel2.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel2.TabIndex = 4
        Me.InposLabel2.Text = "INPOS"
        'BusyLabel2
        Me.BusyLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel2.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel2.Name = "BusyLabel2"
        Me.BusyLabel2.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel2.TabIndex = 3
        Me.BusyLabel2.Text = "BUSY  "
        'ReadyLabel2
        Me.ReadyLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel2.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel2.Name = "ReadyLabel2"
        Me.ReadyLabel2.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel2.TabIndex = 2
        Me.ReadyLabel2.Text = "READY"
        'AdressGroupBox1
        Me.AdressGroupBox1.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox1.Controls.Add(Me.AdressCheckBox1)
        Me.AdressGroupBox1.Controls.Add(Me.Label5)
        Me.AdressGroupBox1.Controls.Add(Me.StopLabel1)
        Me.AdressGroupBox1.Controls.Add(Me.PosTextBox1)
        Me.AdressGroupBox1.Controls.Add(Me.Pos0Label1)
        Me.AdressGroupBox1.Controls.Add(Me.Pos1Label1)
        Me.AdressGroupBox1.Controls.Add(Me.OrgLabel1)
        Me.AdressGroupBox1.Controls.Add(Me.Pos2Label1)
        Me.AdressGroupBox1.Controls.Add(Me.StartLabel1)
        Me.AdressGroupBox1.Controls.Add(Me.Pos3Label1)
        Me.AdressGroupBox1.Controls.Add(Me.Pos4Label1)
        Me.AdressGroupBox1.Controls.Add(Me.HoldLabel1)
        Me.AdressGroupBox1.Controls.Add(Me.InposLabel1)
        Me.AdressGroupBox1.Controls.Add(Me.BusyLabel1)
        Me.AdressGroupBox1.Controls.Add(Me.ReadyLabel1)
        Me.AdressGroupBox1.Location = New System.Drawing.Point(6, 76)
        Me.AdressGroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox1.Name = "AdressGroupBox1"
        Me.AdressGroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdressGroupBox1.Size = New System.Drawing.Size(344, 70)
        Me.AdressGroupBox1.TabIndex = 38
        Me.AdressGroupBox1.TabStop = False
        Me.AdressGroupBox1.Text = "Adress.1"
        'AdressCheckBox1
        Me.AdressCheckBox1.AutoSize = True
        Me.AdressCheckBox1.Location = New System.Drawing.Point(6, 14)
        Me.AdressCheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AdressCheckBox1.Name = "AdressCheckBox1"
        Me.AdressCheckBox1.Size = New System.Drawing.Size(43, 22)
        Me.AdressCheckBox1.TabIndex = 44
        Me.AdressCheckBox1.Text = "dis"
        Me.AdressCheckBox1.UseVisualStyleBackColor = True
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(67, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "mm"
        'StopLabel1
        Me.StopLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StopLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StopLabel1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopLabel1.Location = New System.Drawing.Point(145, 46)
        Me.StopLabel1.Name = "StopLabel1"
        Me.StopLabel1.Size = New System.Drawing.Size(45, 14)
        Me.StopLabel1.TabIndex = 14
        Me.StopLabel1.Text = "STOP   "
        'PosTextBox1
        Me.PosTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosTextBox1.Location = New System.Drawing.Point(8, 38)
        Me.PosTextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PosTextBox1.Multiline = True
        Me.PosTextBox1.Name = "PosTextBox1"
        Me.PosTextBox1.Size = New System.Drawing.Size(58, 20)
        Me.PosTextBox1.TabIndex = 42
        Me.PosTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Pos0Label1
        Me.Pos0Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos0Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos0Label1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos0Label1.Location = New System.Drawing.Point(289, 29)
        Me.Pos0Label1.Name = "Pos0Label1"
        Me.Pos0Label1.Size = New System.Drawing.Size(45, 14)
        Me.Pos0Label1.TabIndex = 11
        Me.Pos0Label1.Text = "POS0"
        'Pos1Label1
        Me.Pos1Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos1Label1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos1Label1.Location = New System.Drawing.Point(241, 29)
        Me.Pos1Label1.Name = "Pos1Label1"
        Me.Pos1Label1.Size = New System.Drawing.Size(45, 14)
        Me.Pos1Label1.TabIndex = 10
        Me.Pos1Label1.Text = "POS1"
        'OrgLabel1
        Me.OrgLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrgLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OrgLabel1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgLabel1.Location = New System.Drawing.Point(97, 46)
        Me.OrgLabel1.Name = "OrgLabel1"
        Me.OrgLabel1.Size = New System.Drawing.Size(45, 14)
        Me.OrgLabel1.TabIndex = 13
        Me.OrgLabel1.Text = "ORG    "
        'Pos2Label1
        Me.Pos2Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos2Label1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos2Label1.Location = New System.Drawing.Point(192, 29)
        Me.Pos2Label1.Name = "Pos2Label1"
        Me.Pos2Label1.Size = New System.Drawing.Size(45, 14)
        Me.Pos2Label1.TabIndex = 9
        Me.Pos2Label1.Text = "POS2"
        'StartLabel1
        Me.StartLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StartLabel1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartLabel1.Location = New System.Drawing.Point(192, 46)
        Me.StartLabel1.Name = "StartLabel1"
        Me.StartLabel1.Size = New System.Drawing.Size(45, 14)
        Me.StartLabel1.TabIndex = 12
        Me.StartLabel1.Text = "START"
        'Pos3Label1
        Me.Pos3Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos3Label1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos3Label1.Location = New System.Drawing.Point(145, 29)
        Me.Pos3Label1.Name = "Pos3Label1"
        Me.Pos3Label1.Size = New System.Drawing.Size(45, 14)
        Me.Pos3Label1.TabIndex = 8
        Me.Pos3Label1.Text = "POS3"
        'Pos4Label1
        Me.Pos4Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pos4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pos4Label1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pos4Label1.Location = New System.Drawing.Point(97, 29)
        Me.Pos4Label1.Name = "Pos4Label1"
        Me.Pos4Label1.Size = New System.Drawing.Size(45, 14)
        Me.Pos4Label1.TabIndex = 7
        Me.Pos4Label1.Text = "POS4"
        'HoldLabel1
        Me.HoldLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoldLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldLabel1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldLabel1.Location = New System.Drawing.Point(97, 14)
        Me.HoldLabel1.Name = "HoldLabel1"
        Me.HoldLabel1.Size = New System.Drawing.Size(45, 14)
        Me.HoldLabel1.TabIndex = 5
        Me.HoldLabel1.Text = "HOLD  "
        'InposLabel1
        Me.InposLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InposLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InposLabel1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InposLabel1.Location = New System.Drawing.Point(145, 14)
        Me.InposLabel1.Name = "InposLabel1"
        Me.InposLabel1.Size = New System.Drawing.Size(45, 14)
        Me.InposLabel1.TabIndex = 4
        Me.InposLabel1.Text = "INPOS"
        'BusyLabel1
        Me.BusyLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BusyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BusyLabel1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusyLabel1.Location = New System.Drawing.Point(192, 14)
        Me.BusyLabel1.Name = "BusyLabel1"
        Me.BusyLabel1.Size = New System.Drawing.Size(45, 14)
        Me.BusyLabel1.TabIndex = 3
        Me.BusyLabel1.Text = "BUSY  "
        'ReadyLabel1
        Me.ReadyLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadyLabel1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadyLabel1.Location = New System.Drawing.Point(241, 14)
        Me.ReadyLabel1.Name = "ReadyLabel1"
        Me.ReadyLabel1.Size = New System.Drawing.Size(45, 14)
        Me.ReadyLabel1.TabIndex = 2
        Me.ReadyLabel1.Text = "READY"
        'AdressGroupBox0
        Me.AdressGroupBox0.BackColor = System.Drawing.Color.Silver
        Me.AdressGroupBox0.Controls.Add(Me.Label0)
        Me.AdressGroupBox0.Controls.Add(Me.AdressCheckBox0)
        Me.AdressGroupBox0.Controls.Add(Me.StopLabel0)
        Me.AdressGroupBox0.Controls.Add(Me.PosTextBox0)
        Me.AdressGroupBox0.Controls.Add(Me.Pos0Label0)
        Me.AdressGroupBox0.Controls.Add(Me.Pos1Label0)
        Me.AdressGroupBox0.Controls.Add(Me.OrgLabel0)
        Me.AdressGroupBox0.Controls.Add(Me.Pos2Label0)
        Me.AdressGroupBox0.Controls.Add(Me.StartLabel0)
        Me.AdressGroupBox0.Controls.Add(Me.Pos3Label0)
    End Sub

End Class
