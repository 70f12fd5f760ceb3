Partial Class Tool_Steel_Data
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Grb_RecH_2.Controls.Add(Me.Label_RecH_b1)
        Me.Grb_RecH_2.Controls.Add(Me.Label_RecH_h1)
        Me.Grb_RecH_2.Controls.Add(Me.Txb_h_2)
        Me.Grb_RecH_2.Controls.Add(Me.Txb_h1_2)
        Me.Grb_RecH_2.Controls.Add(Me.Label41)
        Me.Grb_RecH_2.Controls.Add(Me.Label19)
        Me.Grb_RecH_2.Controls.Add(Me.Label_RecH_b)
        Me.Grb_RecH_2.Controls.Add(Me.Label_RecH_h)
        Me.Grb_RecH_2.Controls.Add(Me.Txb_b_2)
        Me.Grb_RecH_2.Controls.Add(Me.Txb_b1_2)
        Me.Grb_RecH_2.Controls.Add(Me.Label22)
        Me.Grb_RecH_2.Location = New System.Drawing.Point(151, 2)
        Me.Grb_RecH_2.Name = "Grb_RecH_2"
        Me.Grb_RecH_2.Size = New System.Drawing.Size(295, 66)
        Me.Grb_RecH_2.TabIndex = 58
        Me.Grb_RecH_2.TabStop = False
        Me.Grb_RecH_2.Text = "输入参数"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label38.Location = New System.Drawing.Point(268, 44)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 12)
        Me.Label38.TabIndex = 72
        Me.Label38.Text = "mm"
        '
        'Label_RecH_b1
        '
        Me.Label_RecH_b1.AutoSize = True
        Me.Label_RecH_b1.Location = New System.Drawing.Point(156, 19)
        Me.Label_RecH_b1.Name = "Label_RecH_b1"
        Me.Label_RecH_b1.Size = New System.Drawing.Size(41, 12)
        Me.Label_RecH_b1.TabIndex = 67
        Me.Label_RecH_b1.Text = "宽度b1"
        '
        'Label_RecH_h1
        '
        Me.Label_RecH_h1.AutoSize = True
        Me.Label_RecH_h1.Location = New System.Drawing.Point(156, 42)
        Me.Label_RecH_h1.Name = "Label_RecH_h1"
        Me.Label_RecH_h1.Size = New System.Drawing.Size(41, 12)
        Me.Label_RecH_h1.TabIndex = 70
        Me.Label_RecH_h1.Text = "高度h1"
        '
        'Txb_h_2
        '
        Me.Txb_h_2.Location = New System.Drawing.Point(63, 40)
        Me.Txb_h_2.Name = "Txb_h_2"
        Me.Txb_h_2.Size = New System.Drawing.Size(36, 21)
        Me.Txb_h_2.TabIndex = 68
        '
        'Txb_h1_2
        '
        Me.Txb_h1_2.Location = New System.Drawing.Point(226, 40)
        Me.Txb_h1_2.Name = "Txb_h1_2"
        Me.Txb_h1_2.Size = New System.Drawing.Size(36, 21)
        Me.Txb_h1_2.TabIndex = 71
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.Location = New System.Drawing.Point(104, 44)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(17, 12)
        Me.Label41.TabIndex = 69
        Me.Label41.Text = "mm"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.Location = New System.Drawing.Point(268, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 12)
        Me.Label19.TabIndex = 66
        Me.Label19.Text = "mm"
        '
        'Label_RecH_b
        '
        Me.Label_RecH_b.AutoSize = True
        Me.Label_RecH_b.Location = New System.Drawing.Point(6, 20)
        Me.Label_RecH_b.Name = "Label_RecH_b"
        Me.Label_RecH_b.Size = New System.Drawing.Size(35, 12)
        Me.Label_RecH_b.TabIndex = 21
        Me.Label_RecH_b.Text = "宽度b"
        '
        'Label_RecH_h
        '
        Me.Label_RecH_h.AutoSize = True
        Me.Label_RecH_h.Location = New System.Drawing.Point(6, 43)
        Me.Label_RecH_h.Name = "Label_RecH_h"
        Me.Label_RecH_h.Size = New System.Drawing.Size(35, 12)
        Me.Label_RecH_h.TabIndex = 64
        Me.Label_RecH_h.Text = "高度h"
        '
        'Txb_b_2
        '
        Me.Txb_b_2.Location = New System.Drawing.Point(63, 17)
        Me.Txb_b_2.Name = "Txb_b_2"
        Me.Txb_b_2.Size = New System.Drawing.Size(36, 21)
        Me.Txb_b_2.TabIndex = 22
        '
        'Txb_b1_2
        '
        Me.Txb_b1_2.Location = New System.Drawing.Point(226, 17)
        Me.Txb_b1_2.Name = "Txb_b1_2"
        Me.Txb_b1_2.Size = New System.Drawing.Size(36, 21)
        Me.Txb_b1_2.TabIndex = 65
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(104, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 12)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "mm"
        '
        'Tab_Tri
        '
        Me.Tab_Tri.Controls.Add(Me.Grb_Tri_3)
        Me.Tab_Tri.Controls.Add(Me.Grb_Tri_1)
        Me.Tab_Tri.Controls.Add(Me.Grb_Tri_2)
        Me.Tab_Tri.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Tri.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_Tri.Name = "Tab_Tri"
        Me.Tab_Tri.Size = New System.Drawing.Size(508, 226)
        Me.Tab_Tri.TabIndex = 2
        Me.Tab_Tri.Text = "三角形"
        Me.Tab_Tri.UseVisualStyleBackColor = True
        '
        'Grb_Tri_3
        '
        Me.Grb_Tri_3.Controls.Add(Me.RichTextBox3)
        Me.Grb_Tri_3.Location = New System.Drawing.Point(151, 75)
        Me.Grb_Tri_3.Name = "Grb_Tri_3"
        Me.Grb_Tri_3.Size = New System.Drawing.Size(277, 145)
        Me.Grb_Tri_3.TabIndex = 59
        Me.Grb_Tri_3.TabStop = False
        Me.Grb_Tri_3.Text = "计算结果"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox3.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(271, 125)
        Me.RichTextBox3.TabIndex = 0
        Me.RichTextBox3.Text = ""
        '
        'Grb_Tri_1
        '
        Me.Grb_Tri_1.Controls.Add(Me.PictureBox3)
        Me.Grb_Tri_1.Location = New System.Drawing.Point(0, 2)
        Me.Grb_Tri_1.Name = "Grb_Tri_1"
        Me.Grb_Tri_1.Size = New System.Drawing.Size(147, 218)
        Me.Grb_Tri_1.TabIndex = 57
        Me.Grb_Tri_1.TabStop = False
        Me.Grb_Tri_1.Text = "示意图"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Image = My.Resources.Resources.几何特征_2D_三角形
        Me.PictureBox3.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(141, 198)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Grb_Tri_2
        '
        Me.Grb_Tri_2.Controls.Add(Me.Label23)
        Me.Grb_Tri_2.Controls.Add(Me.Label_Tri_b)
        Me.Grb_Tri_2.Controls.Add(Me.Label_Tri_h)
        Me.Grb_Tri_2.Controls.Add(Me.Txb_b_3)
        Me.Grb_Tri_2.Controls.Add(Me.Txb_h_3)
        Me.Grb_Tri_2.Controls.Add(Me.Label26)
        Me.Grb_Tri_2.Location = New System.Drawing.Point(151, 2)
        Me.Grb_Tri_2.Name = "Grb_Tri_2"
        Me.Grb_Tri_2.Size = New System.Drawing.Size(277, 63)
        Me.Grb_Tri_2.TabIndex = 58
        Me.Grb_Tri_2.TabStop = False
        Me.Grb_Tri_2.Text = "输入参数"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.Location = New System.Drawing.Point(118, 43)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 12)
        Me.Label23.TabIndex = 72
        Me.Label23.Text = "mm"
        '
        'Label_Tri_b
        '
        Me.Label_Tri_b.AutoSize = True
        Me.Label_Tri_b.Location = New System.Drawing.Point(6, 20)
        Me.Label_Tri_b.Name = "Label_Tri_b"
        Me.Label_Tri_b.Size = New System.Drawing.Size(35, 12)
        Me.Label_Tri_b.TabIndex = 67
        Me.Label_Tri_b.Text = "宽度b"
        '
        'Label_Tri_h
        '
        Me.Label_Tri_h.AutoSize = True
        Me.Label_Tri_h.Location = New System.Drawing.Point(6, 42)
        Me.Label_Tri_h.Name = "Label_Tri_h"
        Me.Label_Tri_h.Size = New System.Drawing.Size(35, 12)
        Me.Label_Tri_h.TabIndex = 70
        Me.Label_Tri_h.Text = "高度h"
        '
        'Txb_b_3
        '
        Me.Txb_b_3.Location = New System.Drawing.Point(77, 17)
        Me.Txb_b_3.Name = "Txb_b_3"
        Me.Txb_b_3.Size = New System.Drawing.Size(36, 21)
        Me.Txb_b_3.TabIndex = 68
        '
        'Txb_h_3
        '
        Me.Txb_h_3.Location = New System.Drawing.Point(77, 39)
        Me.Txb_h_3.Name = "Txb_h_3"
        Me.Txb_h_3.Size = New System.Drawing.Size(36, 21)
        Me.Txb_h_3.TabIndex = 71
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.Location = New System.Drawing.Point(118, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 12)
        Me.Label26.TabIndex = 69
        Me.Label26.Text = "mm"
        '
        'Tab_Trap
        '
        Me.Tab_Trap.Controls.Add(Me.Grb_Tra_3)
        Me.Tab_Trap.Controls.Add(Me.Grb_Tra_1)
        Me.Tab_Trap.Controls.Add(Me.Grb_Tra_2)
        Me.Tab_Trap.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Trap.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_Trap.Name = "Tab_Trap"
        Me.Tab_Trap.Size = New System.Drawing.Size(508, 226)
        Me.Tab_Trap.TabIndex = 4
        Me.Tab_Trap.Text = "梯形"
        Me.Tab_Trap.UseVisualStyleBackColor = True
        '
        'Grb_Tra_3
        '
        Me.Grb_Tra_3.Controls.Add(Me.RichTextBox4)
        Me.Grb_Tra_3.Location = New System.Drawing.Point(151, 75)
        Me.Grb_Tra_3.Name = "Grb_Tra_3"
        Me.Grb_Tra_3.Size = New System.Drawing.Size(299, 145)
        Me.Grb_Tra_3.TabIndex = 60
        Me.Grb_Tra_3.TabStop = False
        Me.Grb_Tra_3.Text = "计算结果"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox4.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(293, 125)
        Me.RichTextBox4.TabIndex = 0
        Me.RichTextBox4.Text = ""
        '
        'Grb_Tra_1
        '
        Me.Grb_Tra_1.Controls.Add(Me.PictureBox4)
        Me.Grb_Tra_1.Location = New System.Drawing.Point(0, 2)
        Me.Grb_Tra_1.Name = "Grb_Tra_1"
        Me.Grb_Tra_1.Size = New System.Drawing.Size(147, 218)
        Me.Grb_Tra_1.TabIndex = 57
        Me.Grb_Tra_1.TabStop = False
        Me.Grb_Tra_1.Text = "示意图"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Image = My.Resources.Resources.几何特征_2D_梯形
        Me.PictureBox4.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(141, 198)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Grb_Tra_2
        '
        Me.Grb_Tra_2.Controls.Add(Me.Label_Tra_b)
        Me.Grb_Tra_2.Controls.Add(Me.Txb_b_4)
        Me.Grb_Tra_2.Controls.Add(Me.Label43)
        Me.Grb_Tra_2.Controls.Add(Me.Label27)
        Me.Grb_Tra_2.Controls.Add(Me.Label_Tra_b1)
        Me.Grb_Tra_2.Controls.Add(Me.Label_Tra_h)
        Me.Grb_Tra_2.Controls.Add(Me.Txb_b1_4)
        Me.Grb_Tra_2.Controls.Add(Me.Txb_h_4)
        Me.Grb_Tra_2.Controls.Add(Me.Label30)
        Me.Grb_Tra_2.Location = New System.Drawing.Point(151, 2)
        Me.Grb_Tra_2.Name = "Grb_Tra_2"
        Me.Grb_Tra_2.Size = New System.Drawing.Size(299, 66)
        Me.Grb_Tra_2.TabIndex = 58
        Me.Grb_Tra_2.TabStop = False
        Me.Grb_Tra_2.Text = "输入参数"
        '
        'Label_Tra_b
        '
        Me.Label_Tra_b.AutoSize = True
        Me.Label_Tra_b.Location = New System.Drawing.Point(163, 20)
        Me.Label_Tra_b.Name = "Label_Tra_b"
        Me.Label_Tra_b.Size = New System.Drawing.Size(35, 12)
        Me.Label_Tra_b.TabIndex = 76
        Me.Label_Tra_b.Text = "宽度b"
        '
        'Txb_b_4
        '
        Me.Txb_b_4.Location = New System.Drawing.Point(237, 16)
        Me.Txb_b_4.Name = "Txb_b_4"
        Me.Txb_b_4.Size = New System.Drawing.Size(36, 21)
        Me.Txb_b_4.TabIndex = 77
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.Location = New System.Drawing.Point(278, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(17, 12)
        Me.Label43.TabIndex = 78
        Me.Label43.Text = "mm"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.Location = New System.Drawing.Point(115, 43)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(17, 12)
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "mm"
        '
        'Label_Tra_b1
        '
        Me.Label_Tra_b1.AutoSize = True
        Me.Label_Tra_b1.Location = New System.Drawing.Point(6, 20)
        Me.Label_Tra_b1.Name = "Label_Tra_b1"
        Me.Label_Tra_b1.Size = New System.Drawing.Size(41, 12)
        Me.Label_Tra_b1.TabIndex = 70
        Me.Label_Tra_b1.Text = "宽度b1"
        '
        'Label_Tra_h
        '
        Me.Label_Tra_h.AutoSize = True
        Me.Label_Tra_h.Location = New System.Drawing.Point(6, 43)
        Me.Label_Tra_h.Name = "Label_Tra_h"
        Me.Label_Tra_h.Size = New System.Drawing.Size(35, 12)
        Me.Label_Tra_h.TabIndex = 73
        Me.Label_Tra_h.Text = "高度h"
        '
        'Txb_b1_4
        '
        Me.Txb_b1_4.Location = New System.Drawing.Point(74, 16)
        Me.Txb_b1_4.Name = "Txb_b1_4"
        Me.Txb_b1_4.Size = New System.Drawing.Size(36, 21)
        Me.Txb_b1_4.TabIndex = 71
        '
        'Txb_h_4
        '
        Me.Txb_h_4.Location = New System.Drawing.Point(74, 39)
        Me.Txb_h_4.Name = "Txb_h_4"
        Me.Txb_h_4.Size = New System.Drawing.Size(36, 21)
        Me.Txb_h_4.TabIndex = 74
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.Location = New System.Drawing.Point(115, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 12)
        Me.Label30.TabIndex = 72
        Me.Label30.Text = "mm"
        '
        'Tab_Circle
        '
        Me.Tab_Circle.Controls.Add(Me.Grb_Circle_3)
        Me.Tab_Circle.Controls.Add(Me.Grb_Circle_1)
        Me.Tab_Circle.Controls.Add(Me.Grb_Circle_2)
        Me.Tab_Circle.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Circle.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_Circle.Name = "Tab_Circle"
        Me.Tab_Circle.Size = New System.Drawing.Size(508, 226)
        Me.Tab_Circle.TabIndex = 3
        Me.Tab_Circle.Text = "圆形"
        Me.Tab_Circle.UseVisualStyleBackColor = True
        '
        'Grb_Circle_3
        '
        Me.Grb_Circle_3.Controls.Add(Me.RichTextBox5)
        Me.Grb_Circle_3.Location = New System.Drawing.Point(151, 75)
        Me.Grb_Circle_3.Name = "Grb_Circle_3"
        Me.Grb_Circle_3.Size = New System.Drawing.Size(277, 145)
        Me.Grb_Circle_3.TabIndex = 60
        Me.Grb_Circle_3.TabStop = False
        Me.Grb_Circle_3.Text = "计算结果"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox5.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(271, 125)
        Me.RichTextBox5.TabIndex = 0
        Me.RichTextBox5.Text = ""
        '
        'Grb_Circle_1
        '
        Me.Grb_Circle_1.Controls.Add(Me.PictureBox5)
        Me.Grb_Circle_1.Location = New System.Drawing.Point(0, 2)
        Me.Grb_Circle_1.Name = "Grb_Circle_1"
        Me.Grb_Circle_1.Size = New System.Drawing.Size(147, 218)
        Me.Grb_Circle_1.TabIndex = 57
        Me.Grb_Circle_1.TabStop = False
        Me.Grb_Circle_1.Text = "示意图"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox5.Image = My.Resources.Resources.几何特征_2D_圆形
        Me.PictureBox5.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(141, 198)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'Grb_Circle_2
        '
        Me.Grb_Circle_2.Controls.Add(Me.Label_Circle_d)
        Me.Grb_Circle_2.Controls.Add(Me.Txb_d_5)
        Me.Grb_Circle_2.Controls.Add(Me.Label32)
        Me.Grb_Circle_2.Location = New System.Drawing.Point(151, 2)
        Me.Grb_Circle_2.Name = "Grb_Circle_2"
        Me.Grb_Circle_2.Size = New System.Drawing.Size(277, 66)
        Me.Grb_Circle_2.TabIndex = 58
        Me.Grb_Circle_2.TabStop = False
        Me.Grb_Circle_2.Text = "输入参数"
        '
        'Label_Circle_d
        '
        Me.Label_Circle_d.AutoSize = True
        Me.Label_Circle_d.Location = New System.Drawing.Point(6, 20)
        Me.Label_Circle_d.Name = "Label_Circle_d"
        Me.Label_Circle_d.Size = New System.Drawing.Size(35, 12)
        Me.Label_Circle_d.TabIndex = 21
        Me.Label_Circle_d.Text = "直径d"
        '
        'Txb_d_5
        '
        Me.Txb_d_5.Location = New System.Drawing.Point(83, 17)
        Me.Txb_d_5.Name = "Txb_d_5"
        Me.Txb_d_5.Size = New System.Drawing.Size(36, 21)
        Me.Txb_d_5.TabIndex = 22
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.Location = New System.Drawing.Point(124, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 12)
        Me.Label32.TabIndex = 34
        Me.Label32.Text = "mm"
        '
        'Tab_Donut
        '
        Me.Tab_Donut.Controls.Add(Me.Grb_Donut_3)
        Me.Tab_Donut.Controls.Add(Me.Grb_Donut_1)
        Me.Tab_Donut.Controls.Add(Me.Grb_Donut_2)
        Me.Tab_Donut.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Donut.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_Donut.Name = "Tab_Donut"
        Me.Tab_Donut.Size = New System.Drawing.Size(508, 226)
        Me.Tab_Donut.TabIndex = 5
        Me.Tab_Donut.Text = "圆环"
        Me.Tab_Donut.UseVisualStyleBackColor = True
        '
        'Grb_Donut_3
        '
        Me.Grb_Donut_3.Controls.Add(Me.RichTextBox6)
        Me.Grb_Donut_3.Location = New System.Drawing.Point(151, 75)
        Me.Grb_Donut_3.Name = "Grb_Donut_3"
        Me.Grb_Donut_3.Size = New System.Drawing.Size(277, 145)
        Me.Grb_Donut_3.TabIndex = 60
        Me.Grb_Donut_3.TabStop = False
        Me.Grb_Donut_3.Text = "计算结果"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox6.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(271, 125)
        Me.RichTextBox6.TabIndex = 0
        Me.RichTextBox6.Text = ""
        '
        'Grb_Donut_1
        '
        Me.Grb_Donut_1.Controls.Add(Me.PictureBox6)
        Me.Grb_Donut_1.Location = New System.Drawing.Point(0, 2)
        Me.Grb_Donut_1.Name = "Grb_Donut_1"
        Me.Grb_Donut_1.Size = New System.Drawing.Size(147, 218)
        Me.Grb_Donut_1.TabIndex = 57
        Me.Grb_Donut_1.TabStop = False
        Me.Grb_Donut_1.Text = "示意图"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox6.Image = My.Resources.Resources.几何特征_2D_圆环
        Me.PictureBox6.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(141, 198)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'Grb_Donut_2
        '
        Me.Grb_Donut_2.Controls.Add(Me.Label33)
        Me.Grb_Donut_2.Controls.Add(Me.Label_Donut_d)
        Me.Grb_Donut_2.Controls.Add(Me.Label_Donut_d1)
        Me.Grb_Donut_2.Controls.Add(Me.Txb_d_6)
        Me.Grb_Donut_2.Controls.Add(Me.Txb_d1_6)
        Me.Grb_Donut_2.Controls.Add(Me.Label36)
        Me.Grb_Donut_2.Location = New System.Drawing.Point(151, 2)
        Me.Grb_Donut_2.Name = "Grb_Donut_2"
        Me.Grb_Donut_2.Size = New System.Drawing.Size(277, 69)
        Me.Grb_Donut_2.TabIndex = 58
        Me.Grb_Donut_2.TabStop = False
        Me.Grb_Donut_2.Text = "输入参数"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.Location = New System.Drawing.Point(133, 45)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 12)
        Me.Label33.TabIndex = 66
        Me.Label33.Text = "mm"
        '
        'Label_Donut_d
        '
        Me.Label_Donut_d.AutoSize = True
        Me.Label_Donut_d.Location = New System.Drawing.Point(6, 20)
        Me.Label_Donut_d.Name = "Label_Donut_d"
        Me.Label_Donut_d.Size = New System.Drawing.Size(35, 12)
        Me.Label_Donut_d.TabIndex = 21
        Me.Label_Donut_d.Text = "外径d"
        '
        'Label_Donut_d1
        '
        Me.Label_Donut_d1.AutoSize = True
        Me.Label_Donut_d1.Location = New System.Drawing.Point(6, 44)
        Me.Label_Donut_d1.Name = "Label_Donut_d1"
        Me.Label_Donut_d1.Size = New System.Drawing.Size(41, 12)
        Me.Label_Donut_d1.TabIndex = 64
        Me.Label_Donut_d1.Text = "内径d1"
        '
        'Txb_d_6
        '
        Me.Txb_d_6.Location = New System.Drawing.Point(92, 17)
        Me.Txb_d_6.Name = "Txb_d_6"
        Me.Txb_d_6.Size = New System.Drawing.Size(36, 21)
        Me.Txb_d_6.TabIndex = 22
        '
        'Txb_d1_6
        '
        Me.Txb_d1_6.Location = New System.Drawing.Point(92, 41)
        Me.Txb_d1_6.Name = "Txb_d1_6"
        Me.Txb_d1_6.Size = New System.Drawing.Size(36, 21)
        Me.Txb_d1_6.TabIndex = 65
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.Location = New System.Drawing.Point(133, 21)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(17, 12)
        Me.Label36.TabIndex = 34
        Me.Label36.Text = "mm"
        '
        'Tab_T
        '
        Me.Tab_T.Controls.Add(Me.Grb_T_3)
        Me.Tab_T.Controls.Add(Me.Grb_T_1)
        Me.Tab_T.Controls.Add(Me.Grb_T_2)
        Me.Tab_T.Location = New System.Drawing.Point(4, 22)
        Me.Tab_T.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_T.Name = "Tab_T"
        Me.Tab_T.Size = New System.Drawing.Size(508, 226)
        Me.Tab_T.TabIndex = 6
        Me.Tab_T.Text = "T形"
        Me.Tab_T.UseVisualStyleBackColor = True
        '
        'Grb_T_3
        '
        Me.Grb_T_3.Controls.Add(Me.RichTextBox7)
        Me.Grb_T_3.Location = New System.Drawing.Point(151, 75)
        Me.Grb_T_3.Name = "Grb_T_3"
        Me.Grb_T_3.Size = New System.Drawing.Size(308, 145)
        Me.Grb_T_3.TabIndex = 60
        Me.Grb_T_3.TabStop = False
        Me.Grb_T_3.Text = "计算结果"
        '
        'RichTextBox7
        '
        Me.RichTextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox7.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(302, 125)
        Me.RichTextBox7.TabIndex = 0
        Me.RichTextBox7.Text = ""
        '
        'Grb_T_1
        '
        Me.Grb_T_1.Controls.Add(Me.PictureBox7)
        Me.Grb_T_1.Location = New System.Drawing.Point(0, 2)
        Me.Grb_T_1.Name = "Grb_T_1"
        Me.Grb_T_1.Size = New System.Drawing.Size(147, 218)
        Me.Grb_T_1.TabIndex = 57
        Me.Grb_T_1.TabStop = False
        Me.Grb_T_1.Text = "示意图"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox7.Image = My.Resources.Resources.几何特征_2D_T形
        Me.PictureBox7.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(141, 198)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'Grb_T_2
        '
        Me.Grb_T_2.Controls.Add(Me.Label37)
        Me.Grb_T_2.Controls.Add(Me.Label_T_d)
        Me.Grb_T_2.Controls.Add(Me.Label_T_h)
        Me.Grb_T_2.Controls.Add(Me.Txb_d_7)
        Me.Grb_T_2.Controls.Add(Me.Txb_h_7)
        Me.Grb_T_2.Controls.Add(Me.Label47)
        Me.Grb_T_2.Controls.Add(Me.Label48)
        Me.Grb_T_2.Controls.Add(Me.Label_T_B)
        Me.Grb_T_2.Controls.Add(Me.Label_T_C)
        Me.Grb_T_2.Controls.Add(Me.Txb_B_7)
        Me.Grb_T_2.Controls.Add(Me.Txb_C_7)
        Me.Grb_T_2.Controls.Add(Me.Label51)
        Me.Grb_T_2.Location = New System.Drawing.Point(151, 2)
        Me.Grb_T_2.Name = "Grb_T_2"
        Me.Grb_T_2.Size = New System.Drawing.Size(308, 64)
        Me.Grb_T_2.TabIndex = 58
        Me.Grb_T_2.TabStop = False
        Me.Grb_T_2.Text = "输入参数"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.Location = New System.Drawing.Point(279, 42)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(17, 12)
        Me.Label37.TabIndex = 72
        Me.Label37.Text = "mm"
        '
        'Label_T_d
        '
        Me.Label_T_d.AutoSize = True
        Me.Label_T_d.Location = New System.Drawing.Point(6, 42)
        Me.Label_T_d.Name = "Label_T_d"
        Me.Label_T_d.Size = New System.Drawing.Size(35, 12)
        Me.Label_T_d.TabIndex = 67
        Me.Label_T_d.Text = "尺寸d"
        '
        'Label_T_h
        '
        Me.Label_T_h.AutoSize = True
        Me.Label_T_h.Location = New System.Drawing.Point(161, 42)
        Me.Label_T_h.Name = "Label_T_h"
        Me.Label_T_h.Size = New System.Drawing.Size(35, 12)
        Me.Label_T_h.TabIndex = 70
        Me.Label_T_h.Text = "尺寸h"
        '
        'Txb_d_7
        '
        Me.Txb_d_7.Location = New System.Drawing.Point(76, 38)
        Me.Txb_d_7.Name = "Txb_d_7"
        Me.Txb_d_7.Size = New System.Drawing.Size(36, 21)
        Me.Txb_d_7.TabIndex = 68
        '
        'Txb_h_7
        '
        Me.Txb_h_7.Location = New System.Drawing.Point(237, 38)
        Me.Txb_h_7.Name = "Txb_h_7"
        Me.Txb_h_7.Size = New System.Drawing.Size(36, 21)
        Me.Txb_h_7.TabIndex = 71
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.Location = New System.Drawing.Point(117, 42)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 12)
        Me.Label47.TabIndex = 69
        Me.Label47.Text = "mm"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.Location = New System.Drawing.Point(279, 18)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(17, 12)
        Me.Label48.TabIndex = 66
        Me.Label48.Text = "mm"
        '
        'Label_T_B
        '
        Me.Label_T_B.AutoSize = True
        Me.Label_T_B.Location = New System.Drawing.Point(6, 18)
        Me.Label_T_B.Name = "Label_T_B"
        Me.Label_T_B.Size = New System.Drawing.Size(35, 12)
        Me.Label_T_B.TabIndex = 21
        Me.Label_T_B.Text = "宽度B"
        '
        'Label_T_C
        '
        Me.Label_T_C.AutoSize = True
        Me.Label_T_C.Location = New System.Drawing.Point(161, 18)
        Me.Label_T_C.Name = "Label_T_C"
        Me.Label_T_C.Size = New System.Drawing.Size(35, 12)
        Me.Label_T_C.TabIndex = 64
        Me.Label_T_C.Text = "宽度C"
        '
        'Txb_B_7
        '
        Me.Txb_B_7.Location = New System.Drawing.Point(76, 14)
        Me.Txb_B_7.Name = "Txb_B_7"
        Me.Txb_B_7.Size = New System.Drawing.Size(36, 21)
        Me.Txb_B_7.TabIndex = 22
        '
        'Txb_C_7
        '
        Me.Txb_C_7.Location = New System.Drawing.Point(237, 14)
        Me.Txb_C_7.Name = "Txb_C_7"
        Me.Txb_C_7.Size = New System.Drawing.Size(36, 21)
        Me.Txb_C_7.TabIndex = 65
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.Location = New System.Drawing.Point(117, 18)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 12)
        Me.Label51.TabIndex = 34
        Me.Label51.Text = "mm"
        '
        'Tab_I
        '
        Me.Tab_I.Controls.Add(Me.Grb_I_3)
        Me.Tab_I.Controls.Add(Me.Grb_I_1)
        Me.Tab_I.Controls.Add(Me.Grb_I_2)
        Me.Tab_I.Location = New System.Drawing.Point(4, 22)
        Me.Tab_I.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_I.Name = "Tab_I"
        Me.Tab_I.Size = New System.Drawing.Size(508, 226)
        Me.Tab_I.TabIndex = 7
        Me.Tab_I.Text = "I形"
        Me.Tab_I.UseVisualStyleBackColor = True
        '
        'Grb_I_3
        '
        Me.Grb_I_3.Controls.Add(Me.RichTextBox8)
        Me.Grb_I_3.Location = New System.Drawing.Point(151, 97)
        Me.Grb_I_3.Name = "Grb_I_3"
        Me.Grb_I_3.Size = New System.Drawing.Size(330, 123)
        Me.Grb_I_3.TabIndex = 60
        Me.Grb_I_3.TabStop = False
        Me.Grb_I_3.Text = "计算结果"
        '
        'RichTextBox8
        '
        Me.RichTextBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox8.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(324, 103)
        Me.RichTextBox8.TabIndex = 0
        Me.RichTextBox8.Text = ""
        '
        'Grb_I_1
        '
        Me.Grb_I_1.Controls.Add(Me.PictureBox8)
        Me.Grb_I_1.Location = New System.Drawing.Point(0, 2)
        Me.Grb_I_1.Name = "Grb_I_1"
        Me.Grb_I_1.Size = New System.Drawing.Size(147, 218)
        Me.Grb_I_1.TabIndex = 57
        Me.Grb_I_1.TabStop = False
        Me.Grb_I_1.Text = "示意图"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox8.Image = My.Resources.Resources.几何特征_2D_I形
        Me.PictureBox8.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(141, 198)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'Grb_I_2
        '
        Me.Grb_I_2.Controls.Add(Me.Label_I_C)
        Me.Grb_I_2.Controls.Add(Me.Txb_C_8)
        Me.Grb_I_2.Controls.Add(Me.Label62)
        Me.Grb_I_2.Controls.Add(Me.Label52)
        Me.Grb_I_2.Controls.Add(Me.Label_I_k)
        Me.Grb_I_2.Controls.Add(Me.Txb_k_8)
        Me.Grb_I_2.Controls.Add(Me.Label54)
        Me.Grb_I_2.Controls.Add(Me.Label_I_h)
        Me.Grb_I_2.Controls.Add(Me.Txb_h_8)
        Me.Grb_I_2.Controls.Add(Me.Label56)
        Me.Grb_I_2.Controls.Add(Me.Label_I_d)
        Me.Grb_I_2.Controls.Add(Me.Txb_d_8)
        Me.Grb_I_2.Controls.Add(Me.Label58)
        Me.Grb_I_2.Controls.Add(Me.Label_I_B)
        Me.Grb_I_2.Controls.Add(Me.Label_I_b0)
        Me.Grb_I_2.Controls.Add(Me.Txb_B_8)
        Me.Grb_I_2.Controls.Add(Me.Txb_b0_8)
        Me.Grb_I_2.Controls.Add(Me.Label63)
        Me.Grb_I_2.Location = New System.Drawing.Point(151, 2)
        Me.Grb_I_2.Name = "Grb_I_2"
        Me.Grb_I_2.Size = New System.Drawing.Size(330, 88)
        Me.Grb_I_2.TabIndex = 58
        Me.Grb_I_2.TabStop = False
        Me.Grb_I_2.Text = "输入参数"
        '
        'Label_I_C
        '
        Me.Label_I_C.AutoSize = True
        Me.Label_I_C.Location = New System.Drawing.Point(6, 43)
        Me.Label_I_C.Name = "Label_I_C"
        Me.Label_I_C.Size = New System.Drawing.Size(35, 12)
        Me.Label_I_C.TabIndex = 76
        Me.Label_I_C.Text = "宽度C"
        '
        'Txb_C_8
        '
        Me.Txb_C_8.Location = New System.Drawing.Point(78, 38)
        Me.Txb_C_8.Name = "Txb_C_8"
        Me.Txb_C_8.Size = New System.Drawing.Size(36, 21)
        Me.Txb_C_8.TabIndex = 77
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label62.Location = New System.Drawing.Point(119, 42)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 12)
        Me.Label62.TabIndex = 78
        Me.Label62.Text = "mm"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.Location = New System.Drawing.Point(298, 64)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 12)
        Me.Label52.TabIndex = 75
        Me.Label52.Text = "mm"
        '
        'Label_I_k
        '
        Me.Label_I_k.AutoSize = True
        Me.Label_I_k.Location = New System.Drawing.Point(182, 64)
        Me.Label_I_k.Name = "Label_I_k"
        Me.Label_I_k.Size = New System.Drawing.Size(35, 12)
        Me.Label_I_k.TabIndex = 73
        Me.Label_I_k.Text = "尺寸k"
        '
        'Txb_k_8
        '
        Me.Txb_k_8.Location = New System.Drawing.Point(257, 60)
        Me.Txb_k_8.Name = "Txb_k_8"
        Me.Txb_k_8.Size = New System.Drawing.Size(36, 21)
        Me.Txb_k_8.TabIndex = 74
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.Location = New System.Drawing.Point(119, 65)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(17, 12)
        Me.Label54.TabIndex = 72
        Me.Label54.Text = "mm"
        '
        'Label_I_h
        '
        Me.Label_I_h.AutoSize = True
        Me.Label_I_h.Location = New System.Drawing.Point(6, 66)
        Me.Label_I_h.Name = "Label_I_h"
        Me.Label_I_h.Size = New System.Drawing.Size(35, 12)
        Me.Label_I_h.TabIndex = 70
        Me.Label_I_h.Text = "尺寸h"
        '
        'Txb_h_8
        '
        Me.Txb_h_8.Location = New System.Drawing.Point(78, 61)
        Me.Txb_h_8.Name = "Txb_h_8"
        Me.Txb_h_8.Size = New System.Drawing.Size(36, 21)
        Me.Txb_h_8.TabIndex = 71
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.Location = New System.Drawing.Point(298, 41)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 12)
        Me.Label56.TabIndex = 69
        Me.Label56.Text = "mm"
        '
        'Label_I_d
        '
        Me.Label_I_d.AutoSize = True
        Me.Label_I_d.Location = New System.Drawing.Point(182, 41)
        Me.Label_I_d.Name = "Label_I_d"
        Me.Label_I_d.Size = New System.Drawing.Size(35, 12)
        Me.Label_I_d.TabIndex = 67
        Me.Label_I_d.Text = "尺寸d"
        '
        'Txb_d_8
        '
        Me.Txb_d_8.Location = New System.Drawing.Point(257, 37)
        Me.Txb_d_8.Name = "Txb_d_8"
        Me.Txb_d_8.Size = New System.Drawing.Size(36, 21)
        Me.Txb_d_8.TabIndex = 68
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.Location = New System.Drawing.Point(298, 18)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(17, 12)
        Me.Label58.TabIndex = 66
        Me.Label58.Text = "mm"
        '
        'Label_I_B
        '
        Me.Label_I_B.AutoSize = True
        Me.Label_I_B.Location = New System.Drawing.Point(6, 20)
        Me.Label_I_B.Name = "Label_I_B"
        Me.Label_I_B.Size = New System.Drawing.Size(35, 12)
        Me.Label_I_B.TabIndex = 21
        Me.Label_I_B.Text = "宽度B"
        '
        'Label_I_b0
        '
        Me.Label_I_b0.AutoSize = True
        Me.Label_I_b0.Location = New System.Drawing.Point(182, 18)
        Me.Label_I_b0.Name = "Label_I_b0"
        Me.Label_I_b0.Size = New System.Drawing.Size(35, 12)
        Me.Label_I_b0.TabIndex = 64
        Me.Label_I_b0.Text = "宽度b"
        '
        'Txb_B_8
        '
        Me.Txb_B_8.Location = New System.Drawing.Point(78, 15)
        Me.Txb_B_8.Name = "Txb_B_8"
        Me.Txb_B_8.Size = New System.Drawing.Size(36, 21)
        Me.Txb_B_8.TabIndex = 22
        '
        'Txb_b0_8
        '
        Me.Txb_b0_8.Location = New System.Drawing.Point(257, 14)
        Me.Txb_b0_8.Name = "Txb_b0_8"
        Me.Txb_b0_8.Size = New System.Drawing.Size(36, 21)
        Me.Txb_b0_8.TabIndex = 65
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label63.Location = New System.Drawing.Point(119, 19)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(17, 12)
        Me.Label63.TabIndex = 34
        Me.Label63.Text = "mm"
        '
        'Tab_C
        '
        Me.Tab_C.Controls.Add(Me.Grb_C_3)
        Me.Tab_C.Controls.Add(Me.Grb_C_1)
        Me.Tab_C.Controls.Add(Me.Grb_C_2)
        Me.Tab_C.Location = New System.Drawing.Point(4, 22)
        Me.Tab_C.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_C.Name = "Tab_C"
        Me.Tab_C.Size = New System.Drawing.Size(508, 226)
        Me.Tab_C.TabIndex = 8
        Me.Tab_C.Text = "C形"
        Me.Tab_C.UseVisualStyleBackColor = True
        '
        'Grb_C_3
        '
        Me.Grb_C_3.Controls.Add(Me.RichTextBox9)
        Me.Grb_C_3.Location = New System.Drawing.Point(151, 75)
        Me.Grb_C_3.Name = "Grb_C_3"
        Me.Grb_C_3.Size = New System.Drawing.Size(321, 145)
        Me.Grb_C_3.TabIndex = 60
        Me.Grb_C_3.TabStop = False
        Me.Grb_C_3.Text = "计算结果"
        '
        'RichTextBox9
        '
        Me.RichTextBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox9.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(315, 125)
        Me.RichTextBox9.TabIndex = 0
        Me.RichTextBox9.Text = ""
        '
        'Grb_C_1
        '
        Me.Grb_C_1.Controls.Add(Me.PictureBox9)
        Me.Grb_C_1.Location = New System.Drawing.Point(0, 2)
        Me.Grb_C_1.Name = "Grb_C_1"
        Me.Grb_C_1.Size = New System.Drawing.Size(147, 218)
        Me.Grb_C_1.TabIndex = 57
        Me.Grb_C_1.TabStop = False
        Me.Grb_C_1.Text = "示意图"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox9.Image = My.Resources.Resources.几何特征_2D_C形
        Me.PictureBox9.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(141, 198)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'Grb_C_2
        '
        Me.Grb_C_2.Controls.Add(Me.Label64)
        Me.Grb_C_2.Controls.Add(Me.Label_C_d)
        Me.Grb_C_2.Controls.Add(Me.Label_C_h)
        Me.Grb_C_2.Controls.Add(Me.Txb_d_9)
        Me.Grb_C_2.Controls.Add(Me.Txb_h_9)
        Me.Grb_C_2.Controls.Add(Me.Label67)
        Me.Grb_C_2.Controls.Add(Me.Label68)
        Me.Grb_C_2.Controls.Add(Me.Label_C_B)
        Me.Grb_C_2.Controls.Add(Me.Label_C_C)
        Me.Grb_C_2.Controls.Add(Me.Txb_B_9)
        Me.Grb_C_2.Controls.Add(Me.Txb_C_9)
        Me.Grb_C_2.Controls.Add(Me.Label71)
        Me.Grb_C_2.Location = New System.Drawing.Point(151, 2)
        Me.Grb_C_2.Name = "Grb_C_2"
        Me.Grb_C_2.Size = New System.Drawing.Size(321, 66)
        Me.Grb_C_2.TabIndex = 58
        Me.Grb_C_2.TabStop = False
        Me.Grb_C_2.Text = "输入参数"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label64.Location = New System.Drawing.Point(293, 44)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(17, 12)
        Me.Label64.TabIndex = 72
        Me.Label64.Text = "mm"
        '
        'Label_C_d
        '
        Me.Label_C_d.AutoSize = True
        Me.Label_C_d.Location = New System.Drawing.Point(6, 44)
        Me.Label_C_d.Name = "Label_C_d"
        Me.Label_C_d.Size = New System.Drawing.Size(35, 12)
        Me.Label_C_d.TabIndex = 67
        Me.Label_C_d.Text = "尺寸d"
        '
        'Label_C_h
        '
        Me.Label_C_h.AutoSize = True
        Me.Label_C_h.Location = New System.Drawing.Point(182, 44)
        Me.Label_C_h.Name = "Label_C_h"
        Me.Label_C_h.Size = New System.Drawing.Size(35, 12)
        Me.Label_C_h.TabIndex = 70
        Me.Label_C_h.Text = "尺寸h"
        '
        'Txb_d_9
        '
        Me.Txb_d_9.Location = New System.Drawing.Point(92, 40)
        Me.Txb_d_9.Name = "Txb_d_9"
        Me.Txb_d_9.Size = New System.Drawing.Size(36, 21)
        Me.Txb_d_9.TabIndex = 68
        '
        'Txb_h_9
        '
        Me.Txb_h_9.Location = New System.Drawing.Point(251, 40)
        Me.Txb_h_9.Name = "Txb_h_9"
        Me.Txb_h_9.Size = New System.Drawing.Size(36, 21)
        Me.Txb_h_9.TabIndex = 71
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.Location = New System.Drawing.Point(133, 44)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(17, 12)
        Me.Label67.TabIndex = 69
        Me.Label67.Text = "mm"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.Location = New System.Drawing.Point(293, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(17, 12)
        Me.Label68.TabIndex = 66
        Me.Label68.Text = "mm"
        '
        'Label_C_B
        '
        Me.Label_C_B.AutoSize = True
        Me.Label_C_B.Location = New System.Drawing.Point(6, 20)
        Me.Label_C_B.Name = "Label_C_B"
        Me.Label_C_B.Size = New System.Drawing.Size(35, 12)
        Me.Label_C_B.TabIndex = 21
        Me.Label_C_B.Text = "宽度B"
        '
        'Label_C_C
        '
        Me.Label_C_C.AutoSize = True
        Me.Label_C_C.Location = New System.Drawing.Point(182, 20)
    End Sub

End Class
