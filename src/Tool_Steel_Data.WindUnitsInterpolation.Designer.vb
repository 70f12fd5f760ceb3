Partial Class Tool_Steel_Data
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label_C_C
        '
        Me.Label_C_C.Name = "Label_C_C"
        Me.Label_C_C.Size = New System.Drawing.Size(35, 12)
        Me.Label_C_C.TabIndex = 64
        Me.Label_C_C.Text = "宽度C"
        '
        'Txb_B_9
        '
        Me.Txb_B_9.Location = New System.Drawing.Point(92, 16)
        Me.Txb_B_9.Name = "Txb_B_9"
        Me.Txb_B_9.Size = New System.Drawing.Size(36, 21)
        Me.Txb_B_9.TabIndex = 22
        '
        'Txb_C_9
        '
        Me.Txb_C_9.Location = New System.Drawing.Point(251, 16)
        Me.Txb_C_9.Name = "Txb_C_9"
        Me.Txb_C_9.Size = New System.Drawing.Size(36, 21)
        Me.Txb_C_9.TabIndex = 65
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label71.Location = New System.Drawing.Point(133, 20)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(17, 12)
        Me.Label71.TabIndex = 34
        Me.Label71.Text = "mm"
        '
        'Tab_L
        '
        Me.Tab_L.Controls.Add(Me.Grb_L_3)
        Me.Tab_L.Controls.Add(Me.Grb_L_1)
        Me.Tab_L.Controls.Add(Me.Grb_L_2)
        Me.Tab_L.Location = New System.Drawing.Point(4, 22)
        Me.Tab_L.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_L.Name = "Tab_L"
        Me.Tab_L.Size = New System.Drawing.Size(508, 226)
        Me.Tab_L.TabIndex = 9
        Me.Tab_L.Text = "L形"
        Me.Tab_L.UseVisualStyleBackColor = True
        '
        'Grb_L_3
        '
        Me.Grb_L_3.Controls.Add(Me.RichTextBox10)
        Me.Grb_L_3.Location = New System.Drawing.Point(151, 75)
        Me.Grb_L_3.Name = "Grb_L_3"
        Me.Grb_L_3.Size = New System.Drawing.Size(320, 145)
        Me.Grb_L_3.TabIndex = 60
        Me.Grb_L_3.TabStop = False
        Me.Grb_L_3.Text = "计算结果"
        '
        'RichTextBox10
        '
        Me.RichTextBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox10.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Size = New System.Drawing.Size(314, 125)
        Me.RichTextBox10.TabIndex = 0
        Me.RichTextBox10.Text = ""
        '
        'Grb_L_1
        '
        Me.Grb_L_1.Controls.Add(Me.PictureBox10)
        Me.Grb_L_1.Location = New System.Drawing.Point(0, 2)
        Me.Grb_L_1.Name = "Grb_L_1"
        Me.Grb_L_1.Size = New System.Drawing.Size(147, 218)
        Me.Grb_L_1.TabIndex = 57
        Me.Grb_L_1.TabStop = False
        Me.Grb_L_1.Text = "示意图"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox10.Image = My.Resources.Resources.几何特征_2D_L形
        Me.PictureBox10.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(141, 198)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'Grb_L_2
        '
        Me.Grb_L_2.Controls.Add(Me.Label72)
        Me.Grb_L_2.Controls.Add(Me.Label_L_H)
        Me.Grb_L_2.Controls.Add(Me.Label_L_d)
        Me.Grb_L_2.Controls.Add(Me.Txb_H_10)
        Me.Grb_L_2.Controls.Add(Me.Txb_d_10)
        Me.Grb_L_2.Controls.Add(Me.Label75)
        Me.Grb_L_2.Controls.Add(Me.Label76)
        Me.Grb_L_2.Controls.Add(Me.Label_L_B)
        Me.Grb_L_2.Controls.Add(Me.Label_L_C)
        Me.Grb_L_2.Controls.Add(Me.Txb_B_10)
        Me.Grb_L_2.Controls.Add(Me.Txb_C_10)
        Me.Grb_L_2.Controls.Add(Me.Label79)
        Me.Grb_L_2.Location = New System.Drawing.Point(151, 2)
        Me.Grb_L_2.Name = "Grb_L_2"
        Me.Grb_L_2.Size = New System.Drawing.Size(320, 64)
        Me.Grb_L_2.TabIndex = 58
        Me.Grb_L_2.TabStop = False
        Me.Grb_L_2.Text = "输入参数"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.Location = New System.Drawing.Point(297, 42)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(17, 12)
        Me.Label72.TabIndex = 84
        Me.Label72.Text = "mm"
        '
        'Label_L_H
        '
        Me.Label_L_H.AutoSize = True
        Me.Label_L_H.Location = New System.Drawing.Point(6, 42)
        Me.Label_L_H.Name = "Label_L_H"
        Me.Label_L_H.Size = New System.Drawing.Size(35, 12)
        Me.Label_L_H.TabIndex = 79
        Me.Label_L_H.Text = "尺寸H"
        '
        'Label_L_d
        '
        Me.Label_L_d.AutoSize = True
        Me.Label_L_d.Location = New System.Drawing.Point(182, 41)
        Me.Label_L_d.Name = "Label_L_d"
        Me.Label_L_d.Size = New System.Drawing.Size(35, 12)
        Me.Label_L_d.TabIndex = 82
        Me.Label_L_d.Text = "尺寸d"
        '
        'Txb_H_10
        '
        Me.Txb_H_10.Location = New System.Drawing.Point(90, 39)
        Me.Txb_H_10.Name = "Txb_H_10"
        Me.Txb_H_10.Size = New System.Drawing.Size(36, 21)
        Me.Txb_H_10.TabIndex = 80
        '
        'Txb_d_10
        '
        Me.Txb_d_10.Location = New System.Drawing.Point(256, 38)
        Me.Txb_d_10.Name = "Txb_d_10"
        Me.Txb_d_10.Size = New System.Drawing.Size(36, 21)
        Me.Txb_d_10.TabIndex = 83
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label75.Location = New System.Drawing.Point(131, 43)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(17, 12)
        Me.Label75.TabIndex = 81
        Me.Label75.Text = "mm"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.Location = New System.Drawing.Point(297, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(17, 12)
        Me.Label76.TabIndex = 78
        Me.Label76.Text = "mm"
        '
        'Label_L_B
        '
        Me.Label_L_B.AutoSize = True
        Me.Label_L_B.Location = New System.Drawing.Point(6, 20)
        Me.Label_L_B.Name = "Label_L_B"
        Me.Label_L_B.Size = New System.Drawing.Size(35, 12)
        Me.Label_L_B.TabIndex = 73
        Me.Label_L_B.Text = "宽度B"
        '
        'Label_L_C
        '
        Me.Label_L_C.AutoSize = True
        Me.Label_L_C.Location = New System.Drawing.Point(182, 19)
        Me.Label_L_C.Name = "Label_L_C"
        Me.Label_L_C.Size = New System.Drawing.Size(35, 12)
        Me.Label_L_C.TabIndex = 76
        Me.Label_L_C.Text = "宽度C"
        '
        'Txb_B_10
        '
        Me.Txb_B_10.Location = New System.Drawing.Point(90, 17)
        Me.Txb_B_10.Name = "Txb_B_10"
        Me.Txb_B_10.Size = New System.Drawing.Size(36, 21)
        Me.Txb_B_10.TabIndex = 74
        '
        'Txb_C_10
        '
        Me.Txb_C_10.Location = New System.Drawing.Point(256, 16)
        Me.Txb_C_10.Name = "Txb_C_10"
        Me.Txb_C_10.Size = New System.Drawing.Size(36, 21)
        Me.Txb_C_10.TabIndex = 77
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label79.Location = New System.Drawing.Point(131, 21)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(17, 12)
        Me.Label79.TabIndex = 75
        Me.Label79.Text = "mm"
        '
        'Btn_Cal
        '
        Me.Btn_Cal.Location = New System.Drawing.Point(202, 268)
        Me.Btn_Cal.Name = "Btn_Cal"
        Me.Btn_Cal.Size = New System.Drawing.Size(178, 27)
        Me.Btn_Cal.TabIndex = 55
        Me.Btn_Cal.Text = "计  算"
        Me.Btn_Cal.UseVisualStyleBackColor = True
        '
        'TabPage34
        '
        Me.TabPage34.Controls.Add(Me.Button4)
        Me.TabPage34.Controls.Add(Me.GroupBox12)
        Me.TabPage34.Controls.Add(Me.GroupBox8)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(717, 538)
        Me.TabPage34.TabIndex = 7
        Me.TabPage34.Text = "风速转换"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(53, 212)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(177, 23)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "转化为国标风速（风压）"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RichTextBox11)
        Me.GroupBox12.Location = New System.Drawing.Point(268, 12)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(438, 220)
        Me.GroupBox12.TabIndex = 26
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "计算结果(近似估算，仅供参考)"
        '
        'RichTextBox11
        '
        Me.RichTextBox11.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox11.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.Size = New System.Drawing.Size(432, 200)
        Me.RichTextBox11.TabIndex = 8
        Me.RichTextBox11.Text = ""
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.Txb_WindSpeed)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Txb_MRI)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.Cmb_TimeSpace)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.Cmb_Height)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(250, 190)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "国外风速数据"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(94, 165)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(131, 12)
        Me.Label29.TabIndex = 13
        Me.Label29.Text = "1 km/hour = 0.278 m/s"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(212, 27)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(11, 12)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "m"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(212, 81)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 12)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "年"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(70, 142)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(173, 12)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "注：1 miles/hour = 0.447 m/s"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(212, 109)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 12)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "m/s"
        '
        'Txb_WindSpeed
        '
        Me.Txb_WindSpeed.Location = New System.Drawing.Point(129, 106)
        Me.Txb_WindSpeed.Name = "Txb_WindSpeed"
        Me.Txb_WindSpeed.Size = New System.Drawing.Size(74, 21)
        Me.Txb_WindSpeed.TabIndex = 8
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 109)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "风速"
        '
        'Txb_MRI
        '
        Me.Txb_MRI.Location = New System.Drawing.Point(129, 78)
        Me.Txb_MRI.Name = "Txb_MRI"
        Me.Txb_MRI.Size = New System.Drawing.Size(74, 21)
        Me.Txb_MRI.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "重现期"
        '
        'Cmb_TimeSpace
        '
        Me.Cmb_TimeSpace.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_TimeSpace.FormattingEnabled = True
        Me.Cmb_TimeSpace.Location = New System.Drawing.Point(129, 51)
        Me.Cmb_TimeSpace.Name = "Cmb_TimeSpace"
        Me.Cmb_TimeSpace.Size = New System.Drawing.Size(74, 20)
        Me.Cmb_TimeSpace.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 54)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "测量时距"
        '
        'Cmb_Height
        '
        Me.Cmb_Height.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Height.FormattingEnabled = True
        Me.Cmb_Height.Location = New System.Drawing.Point(129, 24)
        Me.Cmb_Height.Name = "Cmb_Height"
        Me.Cmb_Height.Size = New System.Drawing.Size(74, 20)
        Me.Cmb_Height.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "风速测量高度"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage2.Size = New System.Drawing.Size(717, 538)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "单位转换"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 259)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(185, 12)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "注：1个行单位 = 数值 × 列单位"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Location = New System.Drawing.Point(6, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(693, 250)
        Me.TabControl2.TabIndex = 57
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Cmb1_2)
        Me.TabPage3.Controls.Add(Me.Txb1_1)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Dgv_1)
        Me.TabPage3.Controls.Add(Me.Cmb1_1)
        Me.TabPage3.Controls.Add(Me.Txb1_2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage3.Size = New System.Drawing.Size(685, 224)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "长度"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Cmb1_2
        '
        Me.Cmb1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb1_2.FormattingEnabled = True
        Me.Cmb1_2.Location = New System.Drawing.Point(273, 8)
        Me.Cmb1_2.Name = "Cmb1_2"
        Me.Cmb1_2.Size = New System.Drawing.Size(69, 20)
        Me.Cmb1_2.TabIndex = 60
        '
        'Txb1_1
        '
        Me.Txb1_1.Location = New System.Drawing.Point(5, 8)
        Me.Txb1_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb1_1.Name = "Txb1_1"
        Me.Txb1_1.Size = New System.Drawing.Size(56, 21)
        Me.Txb1_1.TabIndex = 59
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(151, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "="
        '
        'Dgv_1
        '
        Me.Dgv_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Dgv_1.Location = New System.Drawing.Point(3, 33)
        Me.Dgv_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Dgv_1.Name = "Dgv_1"
        Me.Dgv_1.RowTemplate.Height = 27
        Me.Dgv_1.Size = New System.Drawing.Size(679, 188)
        Me.Dgv_1.TabIndex = 0
        '
        'Cmb1_1
        '
        Me.Cmb1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb1_1.FormattingEnabled = True
        Me.Cmb1_1.Location = New System.Drawing.Point(70, 8)
        Me.Cmb1_1.Name = "Cmb1_1"
        Me.Cmb1_1.Size = New System.Drawing.Size(64, 20)
        Me.Cmb1_1.TabIndex = 56
        '
        'Txb1_2
        '
        Me.Txb1_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb1_2.ForeColor = System.Drawing.Color.Red
        Me.Txb1_2.Location = New System.Drawing.Point(180, 8)
        Me.Txb1_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb1_2.Name = "Txb1_2"
        Me.Txb1_2.ReadOnly = True
        Me.Txb1_2.Size = New System.Drawing.Size(88, 21)
        Me.Txb1_2.TabIndex = 57
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Cmb2_2)
        Me.TabPage4.Controls.Add(Me.Txb2_1)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.Cmb2_1)
        Me.TabPage4.Controls.Add(Me.Txb2_2)
        Me.TabPage4.Controls.Add(Me.Dgv_2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage4.Size = New System.Drawing.Size(685, 224)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "面积"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Cmb2_2
        '
        Me.Cmb2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb2_2.FormattingEnabled = True
        Me.Cmb2_2.Location = New System.Drawing.Point(273, 9)
        Me.Cmb2_2.Name = "Cmb2_2"
        Me.Cmb2_2.Size = New System.Drawing.Size(69, 20)
        Me.Cmb2_2.TabIndex = 70
        '
        'Txb2_1
        '
        Me.Txb2_1.Location = New System.Drawing.Point(5, 9)
        Me.Txb2_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb2_1.Name = "Txb2_1"
        Me.Txb2_1.Size = New System.Drawing.Size(56, 21)
        Me.Txb2_1.TabIndex = 69
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(151, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 16)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "="
        '
        'Cmb2_1
        '
        Me.Cmb2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb2_1.FormattingEnabled = True
        Me.Cmb2_1.Location = New System.Drawing.Point(70, 9)
        Me.Cmb2_1.Name = "Cmb2_1"
        Me.Cmb2_1.Size = New System.Drawing.Size(64, 20)
        Me.Cmb2_1.TabIndex = 66
        '
        'Txb2_2
        '
        Me.Txb2_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb2_2.ForeColor = System.Drawing.Color.Red
        Me.Txb2_2.Location = New System.Drawing.Point(180, 9)
        Me.Txb2_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb2_2.Name = "Txb2_2"
        Me.Txb2_2.ReadOnly = True
        Me.Txb2_2.Size = New System.Drawing.Size(88, 21)
        Me.Txb2_2.TabIndex = 67
        '
        'Dgv_2
        '
        Me.Dgv_2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Dgv_2.Location = New System.Drawing.Point(3, 34)
        Me.Dgv_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Dgv_2.Name = "Dgv_2"
        Me.Dgv_2.RowTemplate.Height = 27
        Me.Dgv_2.Size = New System.Drawing.Size(679, 187)
        Me.Dgv_2.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Cmb3_2)
        Me.TabPage5.Controls.Add(Me.Txb3_1)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.Cmb3_1)
        Me.TabPage5.Controls.Add(Me.Txb3_2)
        Me.TabPage5.Controls.Add(Me.Dgv_3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(685, 224)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "体积"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Cmb3_2
        '
        Me.Cmb3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb3_2.FormattingEnabled = True
        Me.Cmb3_2.Location = New System.Drawing.Point(273, 7)
        Me.Cmb3_2.Name = "Cmb3_2"
        Me.Cmb3_2.Size = New System.Drawing.Size(69, 20)
        Me.Cmb3_2.TabIndex = 70
        '
        'Txb3_1
        '
        Me.Txb3_1.Location = New System.Drawing.Point(5, 7)
        Me.Txb3_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb3_1.Name = "Txb3_1"
        Me.Txb3_1.Size = New System.Drawing.Size(56, 21)
        Me.Txb3_1.TabIndex = 69
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(151, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 16)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "="
        '
        'Cmb3_1
        '
        Me.Cmb3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb3_1.FormattingEnabled = True
        Me.Cmb3_1.Location = New System.Drawing.Point(70, 7)
        Me.Cmb3_1.Name = "Cmb3_1"
        Me.Cmb3_1.Size = New System.Drawing.Size(64, 20)
        Me.Cmb3_1.TabIndex = 66
        '
        'Txb3_2
        '
        Me.Txb3_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb3_2.ForeColor = System.Drawing.Color.Red
        Me.Txb3_2.Location = New System.Drawing.Point(180, 7)
        Me.Txb3_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb3_2.Name = "Txb3_2"
        Me.Txb3_2.ReadOnly = True
        Me.Txb3_2.Size = New System.Drawing.Size(88, 21)
        Me.Txb3_2.TabIndex = 67
        '
        'Dgv_3
        '
        Me.Dgv_3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Dgv_3.Location = New System.Drawing.Point(0, 32)
        Me.Dgv_3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Dgv_3.Name = "Dgv_3"
        Me.Dgv_3.RowTemplate.Height = 27
        Me.Dgv_3.Size = New System.Drawing.Size(685, 192)
        Me.Dgv_3.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Cmb4_2)
        Me.TabPage6.Controls.Add(Me.Txb4_1)
        Me.TabPage6.Controls.Add(Me.Label2)
        Me.TabPage6.Controls.Add(Me.Cmb4_1)
        Me.TabPage6.Controls.Add(Me.Txb4_2)
        Me.TabPage6.Controls.Add(Me.Dgv_4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(685, 224)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "力"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Cmb4_2
        '
        Me.Cmb4_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb4_2.FormattingEnabled = True
        Me.Cmb4_2.Location = New System.Drawing.Point(273, 8)
        Me.Cmb4_2.Name = "Cmb4_2"
        Me.Cmb4_2.Size = New System.Drawing.Size(69, 20)
        Me.Cmb4_2.TabIndex = 70
        '
        'Txb4_1
        '
        Me.Txb4_1.Location = New System.Drawing.Point(5, 8)
        Me.Txb4_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb4_1.Name = "Txb4_1"
        Me.Txb4_1.Size = New System.Drawing.Size(56, 21)
        Me.Txb4_1.TabIndex = 69
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(151, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "="
        '
        'Cmb4_1
        '
        Me.Cmb4_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb4_1.FormattingEnabled = True
        Me.Cmb4_1.Location = New System.Drawing.Point(70, 8)
        Me.Cmb4_1.Name = "Cmb4_1"
        Me.Cmb4_1.Size = New System.Drawing.Size(64, 20)
        Me.Cmb4_1.TabIndex = 66
        '
        'Txb4_2
        '
        Me.Txb4_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb4_2.ForeColor = System.Drawing.Color.Red
        Me.Txb4_2.Location = New System.Drawing.Point(180, 8)
        Me.Txb4_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb4_2.Name = "Txb4_2"
        Me.Txb4_2.ReadOnly = True
        Me.Txb4_2.Size = New System.Drawing.Size(88, 21)
        Me.Txb4_2.TabIndex = 67
        '
        'Dgv_4
        '
        Me.Dgv_4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Dgv_4.Location = New System.Drawing.Point(0, 33)
        Me.Dgv_4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Dgv_4.Name = "Dgv_4"
        Me.Dgv_4.RowTemplate.Height = 27
        Me.Dgv_4.Size = New System.Drawing.Size(685, 191)
        Me.Dgv_4.TabIndex = 1
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Cmb5_2)
        Me.TabPage7.Controls.Add(Me.Txb5_1)
        Me.TabPage7.Controls.Add(Me.Label3)
        Me.TabPage7.Controls.Add(Me.Cmb5_1)
        Me.TabPage7.Controls.Add(Me.Txb5_2)
        Me.TabPage7.Controls.Add(Me.Dgv_5)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(685, 224)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "应力"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Cmb5_2
        '
        Me.Cmb5_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb5_2.FormattingEnabled = True
        Me.Cmb5_2.Location = New System.Drawing.Point(281, 8)
        Me.Cmb5_2.Name = "Cmb5_2"
        Me.Cmb5_2.Size = New System.Drawing.Size(88, 20)
        Me.Cmb5_2.TabIndex = 70
        '
        'Txb5_1
        '
        Me.Txb5_1.Location = New System.Drawing.Point(5, 8)
        Me.Txb5_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb5_1.Name = "Txb5_1"
        Me.Txb5_1.Size = New System.Drawing.Size(56, 21)
        Me.Txb5_1.TabIndex = 69
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(159, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "="
        '
        'Cmb5_1
        '
        Me.Cmb5_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb5_1.FormattingEnabled = True
        Me.Cmb5_1.Location = New System.Drawing.Point(70, 8)
        Me.Cmb5_1.Name = "Cmb5_1"
        Me.Cmb5_1.Size = New System.Drawing.Size(83, 20)
        Me.Cmb5_1.TabIndex = 66
        '
        'Txb5_2
        '
        Me.Txb5_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb5_2.ForeColor = System.Drawing.Color.Red
        Me.Txb5_2.Location = New System.Drawing.Point(188, 8)
        Me.Txb5_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb5_2.Name = "Txb5_2"
        Me.Txb5_2.ReadOnly = True
        Me.Txb5_2.Size = New System.Drawing.Size(88, 21)
        Me.Txb5_2.TabIndex = 67
        '
        'Dgv_5
        '
        Me.Dgv_5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Dgv_5.Location = New System.Drawing.Point(0, 33)
        Me.Dgv_5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Dgv_5.Name = "Dgv_5"
        Me.Dgv_5.RowTemplate.Height = 27
        Me.Dgv_5.Size = New System.Drawing.Size(685, 191)
        Me.Dgv_5.TabIndex = 2
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Cmb6_2)
        Me.TabPage8.Controls.Add(Me.Txb6_1)
        Me.TabPage8.Controls.Add(Me.Label4)
        Me.TabPage8.Controls.Add(Me.Cmb6_1)
        Me.TabPage8.Controls.Add(Me.Txb6_2)
        Me.TabPage8.Controls.Add(Me.Dgv_6)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(685, 224)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "质量"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Cmb6_2
        '
        Me.Cmb6_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb6_2.FormattingEnabled = True
        Me.Cmb6_2.Location = New System.Drawing.Point(273, 7)
        Me.Cmb6_2.Name = "Cmb6_2"
        Me.Cmb6_2.Size = New System.Drawing.Size(69, 20)
        Me.Cmb6_2.TabIndex = 70
        '
        'Txb6_1
        '
        Me.Txb6_1.Location = New System.Drawing.Point(5, 7)
        Me.Txb6_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb6_1.Name = "Txb6_1"
        Me.Txb6_1.Size = New System.Drawing.Size(56, 21)
        Me.Txb6_1.TabIndex = 69
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(151, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "="
        '
        'Cmb6_1
        '
        Me.Cmb6_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb6_1.FormattingEnabled = True
        Me.Cmb6_1.Location = New System.Drawing.Point(70, 7)
        Me.Cmb6_1.Name = "Cmb6_1"
        Me.Cmb6_1.Size = New System.Drawing.Size(64, 20)
        Me.Cmb6_1.TabIndex = 66
        '
        'Txb6_2
        '
        Me.Txb6_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb6_2.ForeColor = System.Drawing.Color.Red
        Me.Txb6_2.Location = New System.Drawing.Point(180, 7)
        Me.Txb6_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb6_2.Name = "Txb6_2"
        Me.Txb6_2.ReadOnly = True
        Me.Txb6_2.Size = New System.Drawing.Size(88, 21)
        Me.Txb6_2.TabIndex = 67
        '
        'Dgv_6
        '
        Me.Dgv_6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Dgv_6.Location = New System.Drawing.Point(0, 32)
        Me.Dgv_6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Dgv_6.Name = "Dgv_6"
        Me.Dgv_6.RowTemplate.Height = 27
        Me.Dgv_6.Size = New System.Drawing.Size(685, 192)
        Me.Dgv_6.TabIndex = 2
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Label5)
        Me.TabPage9.Controls.Add(Me.Cmb7_2)
        Me.TabPage9.Controls.Add(Me.Txb7_1)
        Me.TabPage9.Controls.Add(Me.Cmb7_1)
        Me.TabPage9.Controls.Add(Me.Txb7_2)
        Me.TabPage9.Controls.Add(Me.Dgv_7)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(685, 224)
        Me.TabPage9.TabIndex = 6
        Me.TabPage9.Text = "重度"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(147, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "="
        '
        'Cmb7_2
        '
        Me.Cmb7_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb7_2.FormattingEnabled = True
        Me.Cmb7_2.Location = New System.Drawing.Point(273, 7)
        Me.Cmb7_2.Name = "Cmb7_2"
        Me.Cmb7_2.Size = New System.Drawing.Size(69, 20)
        Me.Cmb7_2.TabIndex = 69
        '
        'Txb7_1
        '
        Me.Txb7_1.Location = New System.Drawing.Point(5, 7)
        Me.Txb7_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb7_1.Name = "Txb7_1"
        Me.Txb7_1.Size = New System.Drawing.Size(56, 21)
        Me.Txb7_1.TabIndex = 68
        '
        'Cmb7_1
        '
        Me.Cmb7_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb7_1.FormattingEnabled = True
        Me.Cmb7_1.Location = New System.Drawing.Point(72, 7)
        Me.Cmb7_1.Name = "Cmb7_1"
        Me.Cmb7_1.Size = New System.Drawing.Size(64, 20)
        Me.Cmb7_1.TabIndex = 66
        '
        'Txb7_2
        '
        Me.Txb7_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb7_2.ForeColor = System.Drawing.Color.Red
        Me.Txb7_2.Location = New System.Drawing.Point(174, 7)
        Me.Txb7_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb7_2.Name = "Txb7_2"
        Me.Txb7_2.ReadOnly = True
        Me.Txb7_2.Size = New System.Drawing.Size(88, 21)
        Me.Txb7_2.TabIndex = 67
        '
        'Dgv_7
        '
        Me.Dgv_7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Dgv_7.Location = New System.Drawing.Point(0, 32)
        Me.Dgv_7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Dgv_7.Name = "Dgv_7"
        Me.Dgv_7.RowTemplate.Height = 27
        Me.Dgv_7.Size = New System.Drawing.Size(685, 192)
        Me.Dgv_7.TabIndex = 2
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox4)
        Me.TabPage10.Controls.Add(Me.GroupBox7)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(717, 538)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "插值工具"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Txb_y_)
        Me.GroupBox4.Controls.Add(Me.Txb_x2y2)
        Me.GroupBox4.Controls.Add(Me.Txb_x1y2)
        Me.GroupBox4.Controls.Add(Me.Txb_x2y1)
        Me.GroupBox4.Controls.Add(Me.Txb_x1y1)
        Me.GroupBox4.Controls.Add(Me.Txb_x1_)
        Me.GroupBox4.Controls.Add(Me.Txb_x_)
        Me.GroupBox4.Controls.Add(Me.Txb_x2_)
        Me.GroupBox4.Controls.Add(Me.Txb_y2_)
        Me.GroupBox4.Controls.Add(Me.Txb_xy)
        Me.GroupBox4.Controls.Add(Me.Txb_y1_)
        Me.GroupBox4.Controls.Add(Me.Pic_Twop)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox4.Location = New System.Drawing.Point(9, 136)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(497, 190)
        Me.GroupBox4.TabIndex = 57
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "二次插值"
        '
        'Txb_y_
        '
        Me.Txb_y_.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_y_.ForeColor = System.Drawing.Color.Blue
        Me.Txb_y_.Location = New System.Drawing.Point(49, 108)
        Me.Txb_y_.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_y_.Name = "Txb_y_"
        Me.Txb_y_.Size = New System.Drawing.Size(63, 26)
        Me.Txb_y_.TabIndex = 54
        '
        'Txb_x2y2
        '
        Me.Txb_x2y2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_x2y2.Location = New System.Drawing.Point(409, 144)
        Me.Txb_x2y2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_x2y2.Name = "Txb_x2y2"
        Me.Txb_x2y2.Size = New System.Drawing.Size(65, 26)
        Me.Txb_x2y2.TabIndex = 53
        '
        'Txb_x1y2
        '
        Me.Txb_x1y2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_x1y2.Location = New System.Drawing.Point(163, 144)
        Me.Txb_x1y2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_x1y2.Name = "Txb_x1y2"
        Me.Txb_x1y2.Size = New System.Drawing.Size(67, 26)
        Me.Txb_x1y2.TabIndex = 52
        '
        'Txb_x2y1
        '
        Me.Txb_x2y1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_x2y1.Location = New System.Drawing.Point(409, 69)
        Me.Txb_x2y1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_x2y1.Name = "Txb_x2y1"
        Me.Txb_x2y1.Size = New System.Drawing.Size(65, 26)
        Me.Txb_x2y1.TabIndex = 51
        '
        'Txb_x1y1
        '
        Me.Txb_x1y1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_x1y1.Location = New System.Drawing.Point(163, 69)
        Me.Txb_x1y1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_x1y1.Name = "Txb_x1y1"
        Me.Txb_x1y1.Size = New System.Drawing.Size(67, 26)
        Me.Txb_x1y1.TabIndex = 50
        '
        'Txb_x1_
        '
        Me.Txb_x1_.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_x1_.Location = New System.Drawing.Point(163, 31)
        Me.Txb_x1_.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_x1_.Name = "Txb_x1_"
        Me.Txb_x1_.Size = New System.Drawing.Size(67, 26)
        Me.Txb_x1_.TabIndex = 38
        '
        'Txb_x_
        '
        Me.Txb_x_.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_x_.ForeColor = System.Drawing.Color.Blue
        Me.Txb_x_.Location = New System.Drawing.Point(286, 31)
        Me.Txb_x_.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_x_.Name = "Txb_x_"
        Me.Txb_x_.Size = New System.Drawing.Size(71, 26)
        Me.Txb_x_.TabIndex = 39
        '
        'Txb_x2_
        '
        Me.Txb_x2_.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_x2_.Location = New System.Drawing.Point(409, 31)
        Me.Txb_x2_.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_x2_.Name = "Txb_x2_"
        Me.Txb_x2_.Size = New System.Drawing.Size(65, 26)
        Me.Txb_x2_.TabIndex = 40
        '
        'Txb_y2_
        '
        Me.Txb_y2_.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_y2_.Location = New System.Drawing.Point(49, 144)
        Me.Txb_y2_.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_y2_.Name = "Txb_y2_"
        Me.Txb_y2_.Size = New System.Drawing.Size(63, 26)
        Me.Txb_y2_.TabIndex = 46
        '
        'Txb_xy
        '
        Me.Txb_xy.BackColor = System.Drawing.SystemColors.Control
        Me.Txb_xy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_xy.ForeColor = System.Drawing.Color.Red
        Me.Txb_xy.Location = New System.Drawing.Point(286, 108)
        Me.Txb_xy.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_xy.Name = "Txb_xy"
        Me.Txb_xy.Size = New System.Drawing.Size(71, 26)
        Me.Txb_xy.TabIndex = 45
        '
        'Txb_y1_
        '
        Me.Txb_y1_.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_y1_.Location = New System.Drawing.Point(49, 69)
        Me.Txb_y1_.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_y1_.Name = "Txb_y1_"
        Me.Txb_y1_.Size = New System.Drawing.Size(63, 26)
        Me.Txb_y1_.TabIndex = 44
        '
        'Pic_Twop
        '
        Me.Pic_Twop.Image = My.Resources.Resources.插值背景2
        Me.Pic_Twop.Location = New System.Drawing.Point(6, 24)
        Me.Pic_Twop.Name = "Pic_Twop"
        Me.Pic_Twop.Size = New System.Drawing.Size(486, 158)
        Me.Pic_Twop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Twop.TabIndex = 58
        Me.Pic_Twop.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Txb_x1)
        Me.GroupBox7.Controls.Add(Me.Txb_x)
        Me.GroupBox7.Controls.Add(Me.Txb_x2)
        Me.GroupBox7.Controls.Add(Me.Txb_y2)
        Me.GroupBox7.Controls.Add(Me.Txb_y)
        Me.GroupBox7.Controls.Add(Me.Txb_y1)
    End Sub

End Class
