''' <summary>
''' Drives the calculator tabs of the form from Open: custom steel sections, plane sections, wind
''' speed, unit conversion and interpolation, plus the English switch. Most tests set text boxes or
''' selections and press the tab's button. They then read numbers out of the result text with
''' Number_After and compare them with Near against the hand-worked values in the comments. Unit
''' conversion and interpolation have no button, because changing an input alone recomputes the
''' output. The empty-input tests expect the result box to hold only the prompt followed by the
''' caption of the offending field.
''' </summary>
Public Class ToolTests
    <Fact>
    Sub Custom_sections_compute_their_properties_and_draw_themselves()
        Using Form As Tool_Steel_Data = Open()
            Form.TabControl1.SelectedTab = Form.TabPage12
            ' Index 0 is the I-section: flanges b x tf and web tw, with a web height of 374, which
            ' is h minus both flanges.
            Form.Cmb_UserSectionType.SelectedIndex = 0
            Form.Txb_h.Text = "400" : Form.Txb_b.Text = "200" : Form.Txb_tw.Text = "8" : Form.Txb_tf.Text = "13"
            Form.Btn_Cal_User.PerformClick()
            ' A = 2 x 200 x 13 + 374 x 8; Iy = (200 x 400^3 - 192 x 374^3) / 12; Wely = Iy / 200
            Near(8192, Number_After(Form.Rtb_UserShow.Text, "A = "))
            Near(229648682.67, Number_After(Form.Rtb_UserShow.Text, "Iy = "))
            Near(1148243.41, Number_After(Form.Rtb_UserShow.Text, "Wely = "))
            Assert.NotNull(Form.Pic_Member2.Image)

            ' Index 1 is the circular hollow section, which takes D from Txb_h and t from Txb_tw,
            ' so the width panel is hidden.
            Form.Cmb_UserSectionType.SelectedIndex = 1
            Assert.False(Form.Panel_b.Visible)
            Form.Txb_h.Text = 219.1.ToString : Form.Txb_tw.Text = "8"
            Form.Btn_Cal_User.PerformClick()
            ' d = 203.1; A = pi (D^2 - d^2) / 4; Iy = pi (D^4 - d^4) / 64; Wely = Iy / (D / 2)
            Near(5305.52, Number_After(Form.Rtb_UserShow.Text, "A = "))
            Near(29596328.7, Number_After(Form.Rtb_UserShow.Text, "Iy = "))
            Near(270162.75, Number_After(Form.Rtb_UserShow.Text, "Wely = "))
            Assert.StartsWith("CHS", Form.Rtb_UserShow.Text)
        End Using
    End Sub

    <Fact>
    Sub Custom_section_with_an_empty_input_names_it_and_computes_nothing()
        Using Form As Tool_Steel_Data = Open()
            Form.TabControl1.SelectedTab = Form.TabPage12
            Form.Txb_h.Text = "400" : Form.Txb_b.Text = "200" : Form.Txb_tw.Text = "" : Form.Txb_tf.Text = "13"
            Form.Btn_Cal_User.PerformClick()
            ' Only the prompt and the caption of the empty field remain; no figures follow and no
            ' drawing is made.
            Assert.Equal("请输入有效数值：" & Form.Lbl_tw.Text, Form.Rtb_UserShow.Text)
            Assert.Null(Form.Pic_Member2.Image)
        End Using
    End Sub

    <Fact>
    Sub Plane_sections_compute_the_rectangle_and_the_ring()
        Using Form As Tool_Steel_Data = Open()
            Form.TabControl1.SelectedTab = Form.TabPage13
            Form.Tab_Input.SelectedTab = Form.Tab_Rec
            ' Only the width is set; the 400 mm height is the form's default, as the worked values
            ' show.
            Form.Txb_b_1.Text = "300"
            Form.Btn_Cal.PerformClick()
            ' 300 x 400: A = 120000, Ix = 300 x 400^3 / 12, Iy = 400 x 300^3 / 12, Wx = Ix / 200
            Near(120000, Number_After(Form.RichTextBox1.Text, "A = "))
            Near(1600000000, Number_After(Form.RichTextBox1.Text, "Ix = "))
            Near(900000000, Number_After(Form.RichTextBox1.Text, "Iy = "))
            Near(8000000, Number_After(Form.RichTextBox1.Text, "Wx上 = "))

            Form.Tab_Input.SelectedTab = Form.Tab_Donut
            ' The ring is computed from the default diameters 900 and 850 without any input.
            Form.Btn_Cal.PerformClick()
            ' d 900, d1 850: A = pi (900^2 - 850^2) / 4, I = pi (900^4 - 850^4) / 64
            Near(68722.34, Number_After(Form.RichTextBox6.Text, "A = "))
            Near(6582311560.8, Number_After(Form.RichTextBox6.Text, "Ix = "))
            ' The centroid of a ring lies at its centre, so y0 is the outer radius.
            Near(450, Number_After(Form.RichTextBox6.Text, "y0 = "))

            Form.Tab_Input.SelectedTab = Form.Tab_T
            Form.Btn_Cal.PerformClick()
            ' flange 600 x 200 on a 400 x 400 web: y0 = (120000 x 500 + 160000 x 200) / 280000
            Near(328.57, Number_After(Form.RichTextBox7.Text, "y0 = "))
        End Using
    End Sub

    <Fact>
    Sub Plane_section_with_an_empty_input_names_it()
        Using Form As Tool_Steel_Data = Open()
            Form.TabControl1.SelectedTab = Form.TabPage13
            Form.Tab_Input.SelectedTab = Form.Tab_Trap
            Form.Txb_h_4.Text = ""
            Form.Btn_Cal.PerformClick()
            ' The trapezoid reports its empty height by the caption of that field.
            Assert.Equal("请输入有效数值：" & Form.Label_Tra_h.Text, Form.RichTextBox4.Text)
        End Using
    End Sub

    <Fact>
    Sub Wind_speed_is_brought_to_the_basic_speed_and_pressure()
        Using Form As Tool_Steel_Data = Open()
            Form.TabControl1.SelectedTab = Form.TabPage34
            Form.Button4.PerformClick()
            ' 45 m/s, 3 s gust at 10 m, 50 years: v0 = 45 / 1.5 (factor 0.6667) = 30.0015, w0 = v0^2 / 1600
            Near(30, Number_After(Form.RichTextBox11.Text, "v0 = "))
            Near(0.5626, Number_After(Form.RichTextBox11.Text, "w0 = "))

            Form.Cmb_Height.Text = "20"
            ' The 10min basis applies no gust factor, since 45 x 0.9013 = 40.5585 matches by
            ' itself; only the height factor (10 / z)^0.15 remains.
            Form.Cmb_TimeSpace.Text = "10min"
            Form.Button4.PerformClick()
            ' (10 / 20)^0.15 = 0.9013: v0 = 40.5585, w0 = 1.0281
            Near(40.56, Number_After(Form.RichTextBox11.Text, "v0 = "))
            Near(1.0281, Number_After(Form.RichTextBox11.Text, "w0 = "))

            ' The height and time basis from the previous step are kept, so 40.5585 x 0.96295 =
            ' 39.06.
            Form.Txb_MRI.Text = "100"
            Form.Button4.PerformClick()
            ' 100 years to 50: sqrt((1 - 0.2 ln(-ln 0.98)) / (1 - 0.2 ln(-ln 0.99))) = 0.96295
            Near(39.06, Number_After(Form.RichTextBox11.Text, "v0 = "))
        End Using
    End Sub

    <Fact>
    Sub Wind_speed_that_is_empty_or_a_period_of_one_year_is_named()
        Using Form As Tool_Steel_Data = Open()
            Form.TabControl1.SelectedTab = Form.TabPage34
            Form.Txb_WindSpeed.Text = ""
            Form.Button4.PerformClick()
            ' An empty speed is reported by the speed field's caption.
            Assert.Equal("请输入有效数值：" & Form.Label20.Text, Form.RichTextBox11.Text)
            ' For T = 1 the term ln(-ln(1 - 1/T)) is not finite, and the form reports the period's
            ' caption instead.
            Form.Txb_WindSpeed.Text = "45" : Form.Txb_MRI.Text = "1"
            Form.Button4.PerformClick()
            Assert.Equal("请输入有效数值：" & Form.Label17.Text, Form.RichTextBox11.Text)
        End Using
    End Sub

    <Fact>
    Sub Units_convert_when_the_value_or_a_unit_changes()
        Using Form As Tool_Steel_Data = Open()
            Form.TabControl1.SelectedTab = Form.TabPage2
            Form.Cmb1_1.SelectedIndex = 3
            Form.Cmb1_2.SelectedIndex = 0
            ' Replace makes the check pass under a culture that writes a decimal comma; switching
            ' the target unit alone recomputes the output.
            Assert.Equal("0.3048", Form.Txb1_2.Text.Replace(",", "."))
            Form.Cmb1_2.SelectedIndex = 1
            Assert.Equal("30.48", Form.Txb1_2.Text.Replace(",", "."))
            Form.Txb1_1.Text = "2"
            ' Changing the value alone recomputes: 2 x 30.48 = 60.96.
            Assert.Equal("60.96", Form.Txb1_2.Text.Replace(",", "."))
            ' 1 kgf in N, and 1 tf in kN
            Form.Cmb4_1.SelectedIndex = 2 : Form.Cmb4_2.SelectedIndex = 0
            Near(9.8039, Double.Parse(Form.Txb4_2.Text))
            Assert.Equal("N", Form.Dgv_4.Columns(0).HeaderText)
            ' Column 0 carries the target unit at index 0 and row 2 the source unit at index 2.
            Assert.Equal("kgf", Form.Dgv_4.Rows(2).HeaderCell.Value)

            Form.Txb1_1.Text = "abc"
            ' Text that is not a number clears the output rather than leaving the last result.
            Assert.Equal("", Form.Txb1_2.Text)
        End Using
    End Sub

    <Fact>
    Sub Interpolation_follows_its_inputs()
        Using Form As Tool_Steel_Data = Open()
            Form.TabControl1.SelectedTab = Form.TabPage10
            ' The default bounds run from x 1 to 2, so 1.25 gives a fraction of 0.25.
            Form.Txb_x.Text = 1.25.ToString
            ' 0.1 + 0.25 x (0.2 - 0.1)
            Near(0.125, Double.Parse(Form.Txb_y.Text))
            Form.Txb_x_.Text = 1.25.ToString
            ' at y1: 0.182 + 0.25 x 0.113 = 0.21025; at y2: 0.211 + 0.25 x 0.142 = 0.2465; halfway in y: 0.228375
            Near(0.228375, Double.Parse(Form.Txb_xy.Text))
        End Using
    End Sub

    <Fact>
    Sub Interpolation_of_no_number_or_equal_bounds_is_empty()
        Using Form As Tool_Steel_Data = Open()
            ' Without a number in Txb_x2 there is no interval; setting it to 1, equal to the lower
            ' bound, leaves no width to divide by, so both cases leave Txb_y empty.
            Form.Txb_x2.Text = "abc"
            Assert.Equal("", Form.Txb_y.Text)
            Form.Txb_x2.Text = "1"
            Assert.Equal("", Form.Txb_y.Text)
            ' Equal y bounds likewise leave the two-way result empty.
            Form.Txb_y2_.Text = Form.Txb_y1_.Text
            Assert.Equal("", Form.Txb_xy.Text)
        End Using
    End Sub

    <Fact>
    Sub English_switch_turns_every_tab_and_the_jobs_to_English_and_back()
        Using Form As Tool_Steel_Data = Open()
            Form.Cmb_Country.SelectedIndex = 7
            ' Switching the language keeps the current selections: Japan and its first
            ' classification stay chosen, and only the texts change.
            Form.Chk_En.Checked = True
            Assert.Equal({"Steel sections", "Custom section", "Plane sections", "Wind speed", "Units", "Interpolation", "Concrete"},
                         Form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(Page) Page.Text).ToArray)
            Assert.Equal("Japan", Form.Cmb_Country.Text)
            Assert.Equal("H", Form.TreeView1.SelectedNode.Text)
            Assert.Equal("Exit", Form.Button2.Text)
            Form.TabControl1.SelectedTab = Form.TabPage13
            Form.Btn_Cal.PerformClick()
            ' Results computed after the switch use English labels.
            Assert.StartsWith("Area A = ", Form.RichTextBox1.Text)

            ' Turning the switch off restores the original texts, including the country name in
            ' the list.
            Form.Chk_En.Checked = False
            Assert.Equal("国际型钢查询", Form.TabPage1.Text)
            Assert.Equal("日本", Form.Cmb_Country.Text)
            Assert.Equal("退  出", Form.Button2.Text)
        End Using
    End Sub
End Class
