<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectForm_SelectController
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectForm_SelectController))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SelectController = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SelectForm = New System.Windows.Forms.ComboBox()
        Me.COM_SET = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Silver
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.SelectController)
        Me.GroupBox1.Location = New System.Drawing.Point(43, 130)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(250, 88)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "RS485アドレスを選択してください。"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(19, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 18)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "RS485アドレス No."
        '
        'SelectController
        '
        Me.SelectController.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"})
        Me.SelectController.Location = New System.Drawing.Point(142, 44)
        Me.SelectController.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SelectController.MaxDropDownItems = 16
        Me.SelectController.Name = "SelectController"
        Me.SelectController.Size = New System.Drawing.Size(45, 26)
        Me.SelectController.TabIndex = 3
        Me.SelectController.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Silver
        Me.GroupBox2.Controls.Add(Me.SelectForm)
        Me.GroupBox2.Location = New System.Drawing.Point(43, 18)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(250, 88)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "本体形式を選択してください。"
        '
        'SelectForm
        '
        Me.SelectForm.Items.AddRange(New Object() {"10:EW2G10S-10", "11:EW2G10S-30", "12:EW2G10S-50", "15:EW2G10H-10", "16:EW2G10H-30", "17:EW2G10H-50", "20:EW2G12S-20", "21:EW2G12S-40", "22:EW2G12S-60", "23:EW2G12S-80", "25:EW2G12H-20", "26:EW2G12H-40", "27:EW2G12H-60", "28:EW2G12H-80", "30:EW2G16S-20", "31:EW2G16S-40", "32:EW2G16S-60", "33:EW2G16S-100", "35:EW2G16H-20", "36:EW2G16H-40", "37:EW2G16H-60", "38:EW2G16H-100", "72:EW2H8", "73:EW2H18", "74:EW2H28", "82:EW2HL8", "83:EW2HL18", "84:EW2HL28"})
        Me.SelectForm.Location = New System.Drawing.Point(54, 33)
        Me.SelectForm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SelectForm.MaxDropDownItems = 16
        Me.SelectForm.Name = "SelectForm"
        Me.SelectForm.Size = New System.Drawing.Size(146, 26)
        Me.SelectForm.TabIndex = 3
        Me.SelectForm.Text = "72:EW2H8"
        '
        'COM_SET
        '
        Me.COM_SET.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.COM_SET.Location = New System.Drawing.Point(102, 238)
        Me.COM_SET.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.COM_SET.Name = "COM_SET"
        Me.COM_SET.Size = New System.Drawing.Size(124, 44)
        Me.COM_SET.TabIndex = 6
        Me.COM_SET.Text = "決定"
        Me.COM_SET.UseVisualStyleBackColor = False
        '
        'SelectForm_SelectController
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(331, 305)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.COM_SET)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(347, 344)
        Me.MinimumSize = New System.Drawing.Size(347, 344)
        Me.Name = "SelectForm_SelectController"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EW2C SupprotSoftware"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SelectController As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectForm As System.Windows.Forms.ComboBox
    Friend WithEvents COM_SET As System.Windows.Forms.Button
End Class
