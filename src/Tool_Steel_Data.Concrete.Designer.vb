Partial Class Tool_Steel_Data
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tool_Steel_Data))
        Me.GroupBox7.Controls.Add(Me.Pic_Onep)
        Me.GroupBox7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox7.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox7.Size = New System.Drawing.Size(349, 114)
        Me.GroupBox7.TabIndex = 56
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "一次插值"
        '
        'Txb_x1
        '
        Me.Txb_x1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_x1.Location = New System.Drawing.Point(48, 33)
        Me.Txb_x1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_x1.Name = "Txb_x1"
        Me.Txb_x1.Size = New System.Drawing.Size(66, 26)
        Me.Txb_x1.TabIndex = 38
        '
        'Txb_x
        '
        Me.Txb_x.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_x.Location = New System.Drawing.Point(153, 33)
        Me.Txb_x.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_x.Name = "Txb_x"
        Me.Txb_x.Size = New System.Drawing.Size(66, 26)
        Me.Txb_x.TabIndex = 39
        '
        'Txb_x2
        '
        Me.Txb_x2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_x2.Location = New System.Drawing.Point(266, 33)
        Me.Txb_x2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_x2.Name = "Txb_x2"
        Me.Txb_x2.Size = New System.Drawing.Size(62, 26)
        Me.Txb_x2.TabIndex = 40
        '
        'Txb_y2
        '
        Me.Txb_y2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_y2.Location = New System.Drawing.Point(266, 69)
        Me.Txb_y2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_y2.Name = "Txb_y2"
        Me.Txb_y2.Size = New System.Drawing.Size(62, 26)
        Me.Txb_y2.TabIndex = 46
        '
        'Txb_y
        '
        Me.Txb_y.BackColor = System.Drawing.SystemColors.Control
        Me.Txb_y.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_y.ForeColor = System.Drawing.Color.Red
        Me.Txb_y.Location = New System.Drawing.Point(153, 69)
        Me.Txb_y.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_y.Name = "Txb_y"
        Me.Txb_y.Size = New System.Drawing.Size(66, 26)
        Me.Txb_y.TabIndex = 45
        '
        'Txb_y1
        '
        Me.Txb_y1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txb_y1.Location = New System.Drawing.Point(48, 69)
        Me.Txb_y1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Txb_y1.Name = "Txb_y1"
        Me.Txb_y1.Size = New System.Drawing.Size(66, 26)
        Me.Txb_y1.TabIndex = 44
        '
        'Pic_Onep
        '
        Me.Pic_Onep.Image = My.Resources.Resources.插值背景1
        Me.Pic_Onep.Location = New System.Drawing.Point(7, 20)
        Me.Pic_Onep.Name = "Pic_Onep"
        Me.Pic_Onep.Size = New System.Drawing.Size(333, 88)
        Me.Pic_Onep.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Onep.TabIndex = 58
        Me.Pic_Onep.TabStop = False
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.TabControl3)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(717, 538)
        Me.TabPage11.TabIndex = 6
        Me.TabPage11.Text = "混凝土"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage21)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Controls.Add(Me.TabPage29)
        Me.TabControl3.Controls.Add(Me.TabPage22)
        Me.TabControl3.Controls.Add(Me.TabPage23)
        Me.TabControl3.Controls.Add(Me.TabPage27)
        Me.TabControl3.Controls.Add(Me.TabPage28)
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(711, 532)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.PictureBox11)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage14.Size = New System.Drawing.Size(703, 506)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "钢筋面积"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(697, 500)
        Me.PictureBox11.TabIndex = 0
        Me.PictureBox11.TabStop = False
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.PictureBox12)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage15.Size = New System.Drawing.Size(703, 506)
        Me.TabPage15.TabIndex = 1
        Me.TabPage15.Text = "板筋面积"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'PictureBox12
        '
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(697, 500)
        Me.PictureBox12.TabIndex = 0
        Me.PictureBox12.TabStop = False
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.PictureBox17)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(703, 506)
        Me.TabPage21.TabIndex = 3
        Me.TabPage21.Text = "强度、弹模"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'PictureBox17
        '
        Me.PictureBox17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(703, 506)
        Me.PictureBox17.TabIndex = 0
        Me.PictureBox17.TabStop = False
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.TabControl4)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(703, 506)
        Me.TabPage16.TabIndex = 2
        Me.TabPage16.Text = "梁纵筋最大根数"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl4.Controls.Add(Me.TabPage17)
        Me.TabControl4.Controls.Add(Me.TabPage18)
        Me.TabControl4.Controls.Add(Me.TabPage19)
        Me.TabControl4.Controls.Add(Me.TabPage20)
        Me.TabControl4.Location = New System.Drawing.Point(3, 0)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(697, 452)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Panel1)
        Me.TabPage17.Location = New System.Drawing.Point(4, 25)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage17.Size = New System.Drawing.Size(689, 423)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "保护层25mm"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(683, 417)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(665, 509)
        Me.PictureBox13.TabIndex = 0
        Me.PictureBox13.TabStop = False
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Panel2)
        Me.TabPage18.Location = New System.Drawing.Point(4, 25)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage18.Size = New System.Drawing.Size(689, 423)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "保护层30mm"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.PictureBox14)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(683, 417)
        Me.Panel2.TabIndex = 1
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(1, 2)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(665, 509)
        Me.PictureBox14.TabIndex = 1
        Me.PictureBox14.TabStop = False
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.Panel3)
        Me.TabPage19.Location = New System.Drawing.Point(4, 25)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(689, 423)
        Me.TabPage19.TabIndex = 2
        Me.TabPage19.Text = "保护层35mm"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.PictureBox15)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(689, 423)
        Me.Panel3.TabIndex = 1
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(-19, 1)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(691, 506)
        Me.PictureBox15.TabIndex = 1
        Me.PictureBox15.TabStop = False
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.Panel4)
        Me.TabPage20.Location = New System.Drawing.Point(4, 25)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(689, 423)
        Me.TabPage20.TabIndex = 3
        Me.TabPage20.Text = "保护层40mm"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.PictureBox16)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(689, 423)
        Me.Panel4.TabIndex = 1
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(-13, 2)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(685, 509)
        Me.PictureBox16.TabIndex = 2
        Me.PictureBox16.TabStop = False
        '
        'TabPage29
        '
        Me.TabPage29.Controls.Add(Me.TabControl6)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Size = New System.Drawing.Size(703, 506)
        Me.TabPage29.TabIndex = 8
        Me.TabPage29.Text = "柱纵筋最大根数"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'TabControl6
        '
        Me.TabControl6.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl6.Controls.Add(Me.TabPage30)
        Me.TabControl6.Controls.Add(Me.TabPage31)
        Me.TabControl6.Controls.Add(Me.TabPage32)
        Me.TabControl6.Controls.Add(Me.TabPage33)
        Me.TabControl6.Location = New System.Drawing.Point(3, 3)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(697, 452)
        Me.TabControl6.TabIndex = 1
        '
        'TabPage30
        '
        Me.TabPage30.Controls.Add(Me.Panel8)
        Me.TabPage30.Location = New System.Drawing.Point(4, 25)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage30.Size = New System.Drawing.Size(689, 423)
        Me.TabPage30.TabIndex = 0
        Me.TabPage30.Text = "保护层30mm"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.PictureBox24)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(683, 417)
        Me.Panel8.TabIndex = 0
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(665, 509)
        Me.PictureBox24.TabIndex = 0
        Me.PictureBox24.TabStop = False
        '
        'TabPage31
        '
        Me.TabPage31.Controls.Add(Me.Panel9)
        Me.TabPage31.Location = New System.Drawing.Point(4, 25)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage31.Size = New System.Drawing.Size(689, 423)
        Me.TabPage31.TabIndex = 1
        Me.TabPage31.Text = "保护层35mm"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.AutoScroll = True
        Me.Panel9.Controls.Add(Me.PictureBox25)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(3, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(683, 417)
        Me.Panel9.TabIndex = 1
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(1, 2)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(665, 509)
        Me.PictureBox25.TabIndex = 1
        Me.PictureBox25.TabStop = False
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.Panel10)
        Me.TabPage32.Location = New System.Drawing.Point(4, 25)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Size = New System.Drawing.Size(689, 423)
        Me.TabPage32.TabIndex = 2
        Me.TabPage32.Text = "保护层40mm"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.AutoScroll = True
        Me.Panel10.Controls.Add(Me.PictureBox26)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(689, 423)
        Me.Panel10.TabIndex = 1
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(691, 506)
        Me.PictureBox26.TabIndex = 1
        Me.PictureBox26.TabStop = False
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.Panel11)
        Me.TabPage33.Location = New System.Drawing.Point(4, 25)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Size = New System.Drawing.Size(689, 423)
        Me.TabPage33.TabIndex = 3
        Me.TabPage33.Text = "保护层50mm"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.AutoScroll = True
        Me.Panel11.Controls.Add(Me.PictureBox27)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(689, 423)
        Me.Panel11.TabIndex = 1
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(-3, 2)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(685, 509)
        Me.PictureBox27.TabIndex = 2
        Me.PictureBox27.TabStop = False
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.TabControl5)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(703, 506)
        Me.TabPage22.TabIndex = 4
        Me.TabPage22.Text = "附加箍筋承载力"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl5.Controls.Add(Me.TabPage24)
        Me.TabControl5.Controls.Add(Me.TabPage25)
        Me.TabControl5.Controls.Add(Me.TabPage26)
        Me.TabControl5.Location = New System.Drawing.Point(3, 3)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(697, 452)
        Me.TabControl5.TabIndex = 1
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.Panel5)
        Me.TabPage24.Location = New System.Drawing.Point(4, 25)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage24.Size = New System.Drawing.Size(689, 423)
        Me.TabPage24.TabIndex = 0
        Me.TabPage24.Text = "HPB300"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.PictureBox18)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(683, 417)
        Me.Panel5.TabIndex = 0
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(665, 509)
        Me.PictureBox18.TabIndex = 0
        Me.PictureBox18.TabStop = False
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.Panel6)
        Me.TabPage25.Location = New System.Drawing.Point(4, 25)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage25.Size = New System.Drawing.Size(689, 423)
        Me.TabPage25.TabIndex = 1
        Me.TabPage25.Text = "HRB335"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.PictureBox19)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(683, 417)
        Me.Panel6.TabIndex = 1
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(1, 2)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(665, 509)
        Me.PictureBox19.TabIndex = 1
        Me.PictureBox19.TabStop = False
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.Panel7)
        Me.TabPage26.Location = New System.Drawing.Point(4, 25)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(689, 423)
        Me.TabPage26.TabIndex = 2
        Me.TabPage26.Text = "HRB400"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.PictureBox20)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(689, 423)
        Me.Panel7.TabIndex = 1
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(-1, 1)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(672, 506)
        Me.PictureBox20.TabIndex = 1
        Me.PictureBox20.TabStop = False
        '
        'TabPage23
        '
        Me.TabPage23.AutoScroll = True
        Me.TabPage23.Controls.Add(Me.PictureBox21)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(703, 506)
        Me.TabPage23.TabIndex = 5
        Me.TabPage23.Text = "附加吊筋承载力"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(682, 756)
        Me.PictureBox21.TabIndex = 0
        Me.PictureBox21.TabStop = False
        '
        'TabPage27
        '
        Me.TabPage27.Controls.Add(Me.PictureBox22)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(703, 506)
        Me.TabPage27.TabIndex = 6
        Me.TabPage27.Text = "锚固长度"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'PictureBox22
        '
        Me.PictureBox22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(703, 506)
        Me.PictureBox22.TabIndex = 0
        Me.PictureBox22.TabStop = False
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.PictureBox23)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(703, 506)
        Me.TabPage28.TabIndex = 7
        Me.TabPage28.Text = "环境类别"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'PictureBox23
        '
        Me.PictureBox23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(703, 506)
        Me.PictureBox23.TabIndex = 0
        Me.PictureBox23.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(259, 574)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "退  出"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(154, 574)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "确  定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Chk_En
        '
        Me.Chk_En.AutoSize = True
        Me.Chk_En.Location = New System.Drawing.Point(12, 579)
        Me.Chk_En.Name = "Chk_En"
        Me.Chk_En.Size = New System.Drawing.Size(66, 16)
        Me.Chk_En.TabIndex = 32
        Me.Chk_En.Text = "English"
        Me.Chk_En.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(277, 620)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Label8"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.PictureBox28)
        Me.GroupBox13.Location = New System.Drawing.Point(767, 579)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(180, 103)
        Me.GroupBox13.TabIndex = 28
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "计算依据"
        '
        'PictureBox28
        '
        Me.PictureBox28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox28.Image = My.Resources.Resources.Snap41
        Me.PictureBox28.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(174, 83)
        Me.PictureBox28.TabIndex = 0
        Me.PictureBox28.TabStop = False
        '
        'Tool_Steel_Data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(756, 607)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Chk_En)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Tool_Steel_Data"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Pic_Member1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Steel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.Pic_Member2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Member_User, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Panel_tf.ResumeLayout(False)
        Me.Panel_tf.PerformLayout()
        Me.Panel_b.ResumeLayout(False)
        Me.Panel_b.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.Tab_Input.ResumeLayout(False)
        Me.Tab_Rec.ResumeLayout(False)
        Me.Grb_Rec_3.ResumeLayout(False)
        Me.Grb_Rec_1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grb_Rec_2.ResumeLayout(False)
        Me.Grb_Rec_2.PerformLayout()
        Me.Tab_Rec_Hollow.ResumeLayout(False)
        Me.Grb_RecH_3.ResumeLayout(False)
        Me.Grb_RecH_1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grb_RecH_2.ResumeLayout(False)
        Me.Grb_RecH_2.PerformLayout()
        Me.Tab_Tri.ResumeLayout(False)
        Me.Grb_Tri_3.ResumeLayout(False)
        Me.Grb_Tri_1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grb_Tri_2.ResumeLayout(False)
        Me.Grb_Tri_2.PerformLayout()
        Me.Tab_Trap.ResumeLayout(False)
        Me.Grb_Tra_3.ResumeLayout(False)
        Me.Grb_Tra_1.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grb_Tra_2.ResumeLayout(False)
        Me.Grb_Tra_2.PerformLayout()
        Me.Tab_Circle.ResumeLayout(False)
        Me.Grb_Circle_3.ResumeLayout(False)
        Me.Grb_Circle_1.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grb_Circle_2.ResumeLayout(False)
        Me.Grb_Circle_2.PerformLayout()
        Me.Tab_Donut.ResumeLayout(False)
        Me.Grb_Donut_3.ResumeLayout(False)
        Me.Grb_Donut_1.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grb_Donut_2.ResumeLayout(False)
        Me.Grb_Donut_2.PerformLayout()
        Me.Tab_T.ResumeLayout(False)
        Me.Grb_T_3.ResumeLayout(False)
        Me.Grb_T_1.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grb_T_2.ResumeLayout(False)
        Me.Grb_T_2.PerformLayout()
        Me.Tab_I.ResumeLayout(False)
        Me.Grb_I_3.ResumeLayout(False)
        Me.Grb_I_1.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grb_I_2.ResumeLayout(False)
        Me.Grb_I_2.PerformLayout()
        Me.Tab_C.ResumeLayout(False)
        Me.Grb_C_3.ResumeLayout(False)
        Me.Grb_C_1.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grb_C_2.ResumeLayout(False)
        Me.Grb_C_2.PerformLayout()
        Me.Tab_L.ResumeLayout(False)
        Me.Grb_L_3.ResumeLayout(False)
        Me.Grb_L_1.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grb_L_2.ResumeLayout(False)
        Me.Grb_L_2.PerformLayout()
        Me.TabPage34.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.Dgv_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.Dgv_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.Dgv_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.Dgv_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.Dgv_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.Dgv_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.Dgv_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Pic_Twop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.Pic_Onep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage29.ResumeLayout(False)
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage30.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage31.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage32.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage33.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage28.ResumeLayout(False)
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
