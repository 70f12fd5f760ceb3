Partial Class Tool_Steel_Data
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。 
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tool_Steel_Data))
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Cmb_Country = New System.Windows.Forms.ComboBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListBox_Steel = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Pic_Member1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Steel = New System.Windows.Forms.PictureBox()
        Me.RichTextBox_Steel = New System.Windows.Forms.RichTextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Cmb_UserSectionType = New System.Windows.Forms.ComboBox()
        Me.Btn_ShowMeaning = New System.Windows.Forms.Button()
        Me.Btn_Cal_User = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Rtb_UserShow = New System.Windows.Forms.RichTextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Pic_Member2 = New System.Windows.Forms.PictureBox()
        Me.Pic_Member_User = New System.Windows.Forms.PictureBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Panel_tf = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Lbl_tf = New System.Windows.Forms.Label()
        Me.Txb_tf = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel_b = New System.Windows.Forms.Panel()
        Me.Lbl_b = New System.Windows.Forms.Label()
        Me.Txb_b = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Lbl_h = New System.Windows.Forms.Label()
        Me.Txb_h = New System.Windows.Forms.TextBox()
        Me.Lbl_tw = New System.Windows.Forms.Label()
        Me.Txb_tw = New System.Windows.Forms.TextBox()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Tab_Input = New System.Windows.Forms.TabControl()
        Me.Tab_Rec = New System.Windows.Forms.TabPage()
        Me.Grb_Rec_3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Grb_Rec_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Grb_Rec_2 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label_Rec_b = New System.Windows.Forms.Label()
        Me.Label_Rec_h = New System.Windows.Forms.Label()
        Me.Txb_b_1 = New System.Windows.Forms.TextBox()
        Me.Txb_h_1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tab_Rec_Hollow = New System.Windows.Forms.TabPage()
        Me.Grb_RecH_3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Grb_RecH_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Grb_RecH_2 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label_RecH_b1 = New System.Windows.Forms.Label()
        Me.Label_RecH_h1 = New System.Windows.Forms.Label()
        Me.Txb_h_2 = New System.Windows.Forms.TextBox()
        Me.Txb_h1_2 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label_RecH_b = New System.Windows.Forms.Label()
        Me.Label_RecH_h = New System.Windows.Forms.Label()
        Me.Txb_b_2 = New System.Windows.Forms.TextBox()
        Me.Txb_b1_2 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Tab_Tri = New System.Windows.Forms.TabPage()
        Me.Grb_Tri_3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.Grb_Tri_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Grb_Tri_2 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label_Tri_b = New System.Windows.Forms.Label()
        Me.Label_Tri_h = New System.Windows.Forms.Label()
        Me.Txb_b_3 = New System.Windows.Forms.TextBox()
        Me.Txb_h_3 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Tab_Trap = New System.Windows.Forms.TabPage()
        Me.Grb_Tra_3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.Grb_Tra_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Grb_Tra_2 = New System.Windows.Forms.GroupBox()
        Me.Label_Tra_b = New System.Windows.Forms.Label()
        Me.Txb_b_4 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label_Tra_b1 = New System.Windows.Forms.Label()
        Me.Label_Tra_h = New System.Windows.Forms.Label()
        Me.Txb_b1_4 = New System.Windows.Forms.TextBox()
        Me.Txb_h_4 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Tab_Circle = New System.Windows.Forms.TabPage()
        Me.Grb_Circle_3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.Grb_Circle_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Grb_Circle_2 = New System.Windows.Forms.GroupBox()
        Me.Label_Circle_d = New System.Windows.Forms.Label()
        Me.Txb_d_5 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Tab_Donut = New System.Windows.Forms.TabPage()
        Me.Grb_Donut_3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.Grb_Donut_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Grb_Donut_2 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label_Donut_d = New System.Windows.Forms.Label()
        Me.Label_Donut_d1 = New System.Windows.Forms.Label()
        Me.Txb_d_6 = New System.Windows.Forms.TextBox()
        Me.Txb_d1_6 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Tab_T = New System.Windows.Forms.TabPage()
        Me.Grb_T_3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.Grb_T_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Grb_T_2 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label_T_d = New System.Windows.Forms.Label()
        Me.Label_T_h = New System.Windows.Forms.Label()
        Me.Txb_d_7 = New System.Windows.Forms.TextBox()
        Me.Txb_h_7 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label_T_B = New System.Windows.Forms.Label()
        Me.Label_T_C = New System.Windows.Forms.Label()
        Me.Txb_B_7 = New System.Windows.Forms.TextBox()
        Me.Txb_C_7 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Tab_I = New System.Windows.Forms.TabPage()
        Me.Grb_I_3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.Grb_I_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Grb_I_2 = New System.Windows.Forms.GroupBox()
        Me.Label_I_C = New System.Windows.Forms.Label()
        Me.Txb_C_8 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label_I_k = New System.Windows.Forms.Label()
        Me.Txb_k_8 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label_I_h = New System.Windows.Forms.Label()
        Me.Txb_h_8 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label_I_d = New System.Windows.Forms.Label()
        Me.Txb_d_8 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label_I_B = New System.Windows.Forms.Label()
        Me.Label_I_b0 = New System.Windows.Forms.Label()
        Me.Txb_B_8 = New System.Windows.Forms.TextBox()
        Me.Txb_b0_8 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Tab_C = New System.Windows.Forms.TabPage()
        Me.Grb_C_3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.Grb_C_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Grb_C_2 = New System.Windows.Forms.GroupBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label_C_d = New System.Windows.Forms.Label()
        Me.Label_C_h = New System.Windows.Forms.Label()
        Me.Txb_d_9 = New System.Windows.Forms.TextBox()
        Me.Txb_h_9 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label_C_B = New System.Windows.Forms.Label()
        Me.Label_C_C = New System.Windows.Forms.Label()
        Me.Txb_B_9 = New System.Windows.Forms.TextBox()
        Me.Txb_C_9 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Tab_L = New System.Windows.Forms.TabPage()
        Me.Grb_L_3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox()
        Me.Grb_L_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Grb_L_2 = New System.Windows.Forms.GroupBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label_L_H = New System.Windows.Forms.Label()
        Me.Label_L_d = New System.Windows.Forms.Label()
        Me.Txb_H_10 = New System.Windows.Forms.TextBox()
        Me.Txb_d_10 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label_L_B = New System.Windows.Forms.Label()
        Me.Label_L_C = New System.Windows.Forms.Label()
        Me.Txb_B_10 = New System.Windows.Forms.TextBox()
        Me.Txb_C_10 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Btn_Cal = New System.Windows.Forms.Button()
        Me.TabPage34 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Txb_WindSpeed = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Txb_MRI = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Cmb_TimeSpace = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Cmb_Height = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Cmb1_2 = New System.Windows.Forms.ComboBox()
        Me.Txb1_1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Dgv_1 = New System.Windows.Forms.DataGridView()
        Me.Cmb1_1 = New System.Windows.Forms.ComboBox()
        Me.Txb1_2 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Cmb2_2 = New System.Windows.Forms.ComboBox()
        Me.Txb2_1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Cmb2_1 = New System.Windows.Forms.ComboBox()
        Me.Txb2_2 = New System.Windows.Forms.TextBox()
        Me.Dgv_2 = New System.Windows.Forms.DataGridView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Cmb3_2 = New System.Windows.Forms.ComboBox()
        Me.Txb3_1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cmb3_1 = New System.Windows.Forms.ComboBox()
        Me.Txb3_2 = New System.Windows.Forms.TextBox()
        Me.Dgv_3 = New System.Windows.Forms.DataGridView()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Cmb4_2 = New System.Windows.Forms.ComboBox()
        Me.Txb4_1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cmb4_1 = New System.Windows.Forms.ComboBox()
        Me.Txb4_2 = New System.Windows.Forms.TextBox()
        Me.Dgv_4 = New System.Windows.Forms.DataGridView()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Cmb5_2 = New System.Windows.Forms.ComboBox()
        Me.Txb5_1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cmb5_1 = New System.Windows.Forms.ComboBox()
        Me.Txb5_2 = New System.Windows.Forms.TextBox()
        Me.Dgv_5 = New System.Windows.Forms.DataGridView()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Cmb6_2 = New System.Windows.Forms.ComboBox()
        Me.Txb6_1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Cmb6_1 = New System.Windows.Forms.ComboBox()
        Me.Txb6_2 = New System.Windows.Forms.TextBox()
        Me.Dgv_6 = New System.Windows.Forms.DataGridView()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Cmb7_2 = New System.Windows.Forms.ComboBox()
        Me.Txb7_1 = New System.Windows.Forms.TextBox()
        Me.Cmb7_1 = New System.Windows.Forms.ComboBox()
        Me.Txb7_2 = New System.Windows.Forms.TextBox()
        Me.Dgv_7 = New System.Windows.Forms.DataGridView()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Txb_y_ = New System.Windows.Forms.TextBox()
        Me.Txb_x2y2 = New System.Windows.Forms.TextBox()
        Me.Txb_x1y2 = New System.Windows.Forms.TextBox()
        Me.Txb_x2y1 = New System.Windows.Forms.TextBox()
        Me.Txb_x1y1 = New System.Windows.Forms.TextBox()
        Me.Txb_x1_ = New System.Windows.Forms.TextBox()
        Me.Txb_x_ = New System.Windows.Forms.TextBox()
        Me.Txb_x2_ = New System.Windows.Forms.TextBox()
        Me.Txb_y2_ = New System.Windows.Forms.TextBox()
        Me.Txb_xy = New System.Windows.Forms.TextBox()
        Me.Txb_y1_ = New System.Windows.Forms.TextBox()
        Me.Pic_Twop = New System.Windows.Forms.PictureBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Txb_x1 = New System.Windows.Forms.TextBox()
        Me.Txb_x = New System.Windows.Forms.TextBox()
        Me.Txb_x2 = New System.Windows.Forms.TextBox()
        Me.Txb_y2 = New System.Windows.Forms.TextBox()
        Me.Txb_y = New System.Windows.Forms.TextBox()
        Me.Txb_y1 = New System.Windows.Forms.TextBox()
        Me.Pic_Onep = New System.Windows.Forms.PictureBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.TabControl6 = New System.Windows.Forms.TabControl()
        Me.TabPage30 = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.TabPage31 = New System.Windows.Forms.TabPage()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.TabPage32 = New System.Windows.Forms.TabPage()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.TabPage33 = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Chk_En = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pic_Member1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Steel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.Pic_Member2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Member_User, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.Panel_tf.SuspendLayout()
        Me.Panel_b.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.Tab_Input.SuspendLayout()
        Me.Tab_Rec.SuspendLayout()
        Me.Grb_Rec_3.SuspendLayout()
        Me.Grb_Rec_1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grb_Rec_2.SuspendLayout()
        Me.Tab_Rec_Hollow.SuspendLayout()
        Me.Grb_RecH_3.SuspendLayout()
        Me.Grb_RecH_1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grb_RecH_2.SuspendLayout()
        Me.Tab_Tri.SuspendLayout()
        Me.Grb_Tri_3.SuspendLayout()
        Me.Grb_Tri_1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grb_Tri_2.SuspendLayout()
        Me.Tab_Trap.SuspendLayout()
        Me.Grb_Tra_3.SuspendLayout()
        Me.Grb_Tra_1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grb_Tra_2.SuspendLayout()
        Me.Tab_Circle.SuspendLayout()
        Me.Grb_Circle_3.SuspendLayout()
        Me.Grb_Circle_1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grb_Circle_2.SuspendLayout()
        Me.Tab_Donut.SuspendLayout()
        Me.Grb_Donut_3.SuspendLayout()
        Me.Grb_Donut_1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grb_Donut_2.SuspendLayout()
        Me.Tab_T.SuspendLayout()
        Me.Grb_T_3.SuspendLayout()
        Me.Grb_T_1.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grb_T_2.SuspendLayout()
        Me.Tab_I.SuspendLayout()
        Me.Grb_I_3.SuspendLayout()
        Me.Grb_I_1.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grb_I_2.SuspendLayout()
        Me.Tab_C.SuspendLayout()
        Me.Grb_C_3.SuspendLayout()
        Me.Grb_C_1.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grb_C_2.SuspendLayout()
        Me.Tab_L.SuspendLayout()
        Me.Grb_L_3.SuspendLayout()
        Me.Grb_L_1.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grb_L_2.SuspendLayout()
        Me.TabPage34.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.Dgv_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.Dgv_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.Dgv_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.Dgv_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.Dgv_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.Dgv_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.Dgv_7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Pic_Twop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Pic_Onep, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage29.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage32.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage33.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage25.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage28.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(3, 17)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(142, 447)
        Me.TreeView1.TabIndex = 1
        '
        'Cmb_Country
        '
        Me.Cmb_Country.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Country.FormattingEnabled = True
        Me.Cmb_Country.Location = New System.Drawing.Point(6, 20)
        Me.Cmb_Country.Name = "Cmb_Country"
        Me.Cmb_Country.Size = New System.Drawing.Size(96, 20)
        Me.Cmb_Country.TabIndex = 2
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "H.png")
        Me.ImageList1.Images.SetKeyName(1, "I.png")
        Me.ImageList1.Images.SetKeyName(2, "槽钢(无尖).png")
        Me.ImageList1.Images.SetKeyName(3, "槽钢(有尖).png")
        Me.ImageList1.Images.SetKeyName(4, "角钢(等).png")
        Me.ImageList1.Images.SetKeyName(5, "角钢(不等).png")
        Me.ImageList1.Images.SetKeyName(6, "圆管.png")
        Me.ImageList1.Images.SetKeyName(7, "长方管(圆角).png")
        Me.ImageList1.Images.SetKeyName(8, "正方管(圆角).png")
        '
        'ListBox_Steel
        '
        Me.ListBox_Steel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_Steel.FormattingEnabled = True
        Me.ListBox_Steel.ItemHeight = 12
        Me.ListBox_Steel.Location = New System.Drawing.Point(3, 17)
        Me.ListBox_Steel.Name = "ListBox_Steel"
        Me.ListBox_Steel.Size = New System.Drawing.Size(173, 506)
        Me.ListBox_Steel.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Pic_Member1)
        Me.GroupBox1.Controls.Add(Me.PictureBox_Steel)
        Me.GroupBox1.Location = New System.Drawing.Point(354, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(381, 232)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "型钢几何尺寸"
        '
        'Pic_Member1
        '
        Me.Pic_Member1.BackColor = System.Drawing.Color.White
        Me.Pic_Member1.Location = New System.Drawing.Point(3, 20)
        Me.Pic_Member1.Name = "Pic_Member1"
        Me.Pic_Member1.Size = New System.Drawing.Size(175, 200)
        Me.Pic_Member1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Pic_Member1.TabIndex = 7
        Me.Pic_Member1.TabStop = False
        '
        'PictureBox_Steel
        '
        Me.PictureBox_Steel.BackColor = System.Drawing.Color.White
        Me.PictureBox_Steel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Steel.Location = New System.Drawing.Point(177, 20)
        Me.PictureBox_Steel.Name = "PictureBox_Steel"
        Me.PictureBox_Steel.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox_Steel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox_Steel.TabIndex = 6
        Me.PictureBox_Steel.TabStop = False
        '
        'RichTextBox_Steel
        '
        Me.RichTextBox_Steel.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox_Steel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox_Steel.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox_Steel.Name = "RichTextBox_Steel"
        Me.RichTextBox_Steel.Size = New System.Drawing.Size(375, 236)
        Me.RichTextBox_Steel.TabIndex = 8
        Me.RichTextBox_Steel.Text = ""
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Cmb_Country)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(148, 52)
        Me.GroupBox5.TabIndex = 24
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "国家列表"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RichTextBox_Steel)
        Me.GroupBox6.Location = New System.Drawing.Point(354, 245)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(381, 256)
        Me.GroupBox6.TabIndex = 25
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "型钢截面特征"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ListBox_Steel)
        Me.GroupBox3.Location = New System.Drawing.Point(164, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(179, 526)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "型钢型号列表"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TreeView1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 65)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(148, 467)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "型钢类型列表"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(357, 507)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(375, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "参 数 含 义"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(373, 580)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(78, 12)
        Me.LinkLabel1.TabIndex = 26
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "更多资源..."
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage34)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Location = New System.Drawing.Point(5, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(751, 564)
        Me.TabControl1.TabIndex = 27
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage1.Size = New System.Drawing.Size(743, 538)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "国际型钢查询"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label11)
        Me.TabPage12.Controls.Add(Me.Cmb_UserSectionType)
        Me.TabPage12.Controls.Add(Me.Btn_ShowMeaning)
        Me.TabPage12.Controls.Add(Me.Btn_Cal_User)
        Me.TabPage12.Controls.Add(Me.GroupBox9)
        Me.TabPage12.Controls.Add(Me.GroupBox10)
        Me.TabPage12.Controls.Add(Me.GroupBox11)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(743, 538)
        Me.TabPage12.TabIndex = 4
        Me.TabPage12.Text = "自定义截面"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 452)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "截面类型"
        '
        'Cmb_UserSectionType
        '
        Me.Cmb_UserSectionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_UserSectionType.FormattingEnabled = True
        Me.Cmb_UserSectionType.Location = New System.Drawing.Point(87, 449)
        Me.Cmb_UserSectionType.Name = "Cmb_UserSectionType"
        Me.Cmb_UserSectionType.Size = New System.Drawing.Size(85, 20)
        Me.Cmb_UserSectionType.TabIndex = 42
        '
        'Btn_ShowMeaning
        '
        Me.Btn_ShowMeaning.Location = New System.Drawing.Point(563, 441)
        Me.Btn_ShowMeaning.Name = "Btn_ShowMeaning"
        Me.Btn_ShowMeaning.Size = New System.Drawing.Size(103, 23)
        Me.Btn_ShowMeaning.TabIndex = 39
        Me.Btn_ShowMeaning.Text = "参数含义"
        Me.Btn_ShowMeaning.UseVisualStyleBackColor = True
        '
        'Btn_Cal_User
        '
        Me.Btn_Cal_User.Location = New System.Drawing.Point(433, 441)
        Me.Btn_Cal_User.Name = "Btn_Cal_User"
        Me.Btn_Cal_User.Size = New System.Drawing.Size(103, 23)
        Me.Btn_Cal_User.TabIndex = 38
        Me.Btn_Cal_User.Text = "计算特征"
        Me.Btn_Cal_User.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Rtb_UserShow)
        Me.GroupBox9.Location = New System.Drawing.Point(392, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(343, 423)
        Me.GroupBox9.TabIndex = 37
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "截面特征"
        '
        'Rtb_UserShow
        '
        Me.Rtb_UserShow.BackColor = System.Drawing.SystemColors.Control
        Me.Rtb_UserShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rtb_UserShow.Location = New System.Drawing.Point(3, 17)
        Me.Rtb_UserShow.Name = "Rtb_UserShow"
        Me.Rtb_UserShow.Size = New System.Drawing.Size(337, 403)
        Me.Rtb_UserShow.TabIndex = 21
        Me.Rtb_UserShow.Text = ""
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Pic_Member2)
        Me.GroupBox10.Controls.Add(Me.Pic_Member_User)
        Me.GroupBox10.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(376, 225)
        Me.GroupBox10.TabIndex = 32
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "截面几何尺寸"
        '
        'Pic_Member2
        '
        Me.Pic_Member2.BackColor = System.Drawing.Color.White
        Me.Pic_Member2.Location = New System.Drawing.Point(3, 17)
        Me.Pic_Member2.Name = "Pic_Member2"
        Me.Pic_Member2.Size = New System.Drawing.Size(179, 200)
        Me.Pic_Member2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Pic_Member2.TabIndex = 15
        Me.Pic_Member2.TabStop = False
        '
        'Pic_Member_User
        '
        Me.Pic_Member_User.BackColor = System.Drawing.Color.White
        Me.Pic_Member_User.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pic_Member_User.Location = New System.Drawing.Point(182, 17)
        Me.Pic_Member_User.Name = "Pic_Member_User"
        Me.Pic_Member_User.Size = New System.Drawing.Size(188, 200)
        Me.Pic_Member_User.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Pic_Member_User.TabIndex = 14
        Me.Pic_Member_User.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Panel_tf)
        Me.GroupBox11.Controls.Add(Me.Label13)
        Me.GroupBox11.Controls.Add(Me.Panel_b)
        Me.GroupBox11.Controls.Add(Me.Label15)
        Me.GroupBox11.Controls.Add(Me.Lbl_h)
        Me.GroupBox11.Controls.Add(Me.Txb_h)
        Me.GroupBox11.Controls.Add(Me.Lbl_tw)
        Me.GroupBox11.Controls.Add(Me.Txb_tw)
        Me.GroupBox11.Location = New System.Drawing.Point(9, 234)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(376, 192)
        Me.GroupBox11.TabIndex = 31
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "截面尺寸"
        '
        'Panel_tf
        '
        Me.Panel_tf.AutoSize = True
        Me.Panel_tf.Controls.Add(Me.Label12)
        Me.Panel_tf.Controls.Add(Me.Lbl_tf)
        Me.Panel_tf.Controls.Add(Me.Txb_tf)
        Me.Panel_tf.Location = New System.Drawing.Point(3, 97)
        Me.Panel_tf.Name = "Panel_tf"
        Me.Panel_tf.Size = New System.Drawing.Size(347, 32)
        Me.Panel_tf.TabIndex = 27
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(218, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 12)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "mm"
        '
        'Lbl_tf
        '
        Me.Lbl_tf.AutoSize = True
        Me.Lbl_tf.Location = New System.Drawing.Point(3, 7)
        Me.Lbl_tf.Name = "Lbl_tf"
        Me.Lbl_tf.Size = New System.Drawing.Size(65, 12)
        Me.Lbl_tf.TabIndex = 10
        Me.Lbl_tf.Text = "翼缘厚度tf"
        '
        'Txb_tf
        '
        Me.Txb_tf.Location = New System.Drawing.Point(164, 4)
        Me.Txb_tf.Name = "Txb_tf"
        Me.Txb_tf.Size = New System.Drawing.Size(48, 21)
        Me.Txb_tf.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(221, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "mm"
        '
        'Panel_b
        '
        Me.Panel_b.AutoSize = True
        Me.Panel_b.Controls.Add(Me.Lbl_b)
        Me.Panel_b.Controls.Add(Me.Txb_b)
        Me.Panel_b.Controls.Add(Me.Label14)
        Me.Panel_b.Location = New System.Drawing.Point(3, 43)
        Me.Panel_b.Name = "Panel_b"
        Me.Panel_b.Size = New System.Drawing.Size(347, 31)
        Me.Panel_b.TabIndex = 26
        '
        'Lbl_b
        '
        Me.Lbl_b.AutoSize = True
        Me.Lbl_b.Location = New System.Drawing.Point(3, 6)
        Me.Lbl_b.Name = "Lbl_b"
        Me.Lbl_b.Size = New System.Drawing.Size(59, 12)
        Me.Lbl_b.TabIndex = 6
        Me.Lbl_b.Text = "翼缘宽度b"
        '
        'Txb_b
        '
        Me.Txb_b.Location = New System.Drawing.Point(164, 3)
        Me.Txb_b.Name = "Txb_b"
        Me.Txb_b.Size = New System.Drawing.Size(48, 21)
        Me.Txb_b.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(218, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 12)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(221, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 12)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "mm"
        '
        'Lbl_h
        '
        Me.Lbl_h.AutoSize = True
        Me.Lbl_h.Location = New System.Drawing.Point(6, 22)
        Me.Lbl_h.Name = "Lbl_h"
        Me.Lbl_h.Size = New System.Drawing.Size(59, 12)
        Me.Lbl_h.TabIndex = 4
        Me.Lbl_h.Text = "截面高度h"
        '
        'Txb_h
        '
        Me.Txb_h.Location = New System.Drawing.Point(167, 16)
        Me.Txb_h.Name = "Txb_h"
        Me.Txb_h.Size = New System.Drawing.Size(48, 21)
        Me.Txb_h.TabIndex = 5
        '
        'Lbl_tw
        '
        Me.Lbl_tw.AutoSize = True
        Me.Lbl_tw.Location = New System.Drawing.Point(6, 75)
        Me.Lbl_tw.Name = "Lbl_tw"
        Me.Lbl_tw.Size = New System.Drawing.Size(65, 12)
        Me.Lbl_tw.TabIndex = 8
        Me.Lbl_tw.Text = "腹板厚度tw"
        '
        'Txb_tw
        '
        Me.Txb_tw.Location = New System.Drawing.Point(167, 74)
        Me.Txb_tw.Name = "Txb_tw"
        Me.Txb_tw.Size = New System.Drawing.Size(48, 21)
        Me.Txb_tw.TabIndex = 9
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Tab_Input)
        Me.TabPage13.Controls.Add(Me.Btn_Cal)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(717, 538)
        Me.TabPage13.TabIndex = 5
        Me.TabPage13.Text = "平面特性"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Tab_Input
        '
        Me.Tab_Input.Controls.Add(Me.Tab_Rec)
        Me.Tab_Input.Controls.Add(Me.Tab_Rec_Hollow)
        Me.Tab_Input.Controls.Add(Me.Tab_Tri)
        Me.Tab_Input.Controls.Add(Me.Tab_Trap)
        Me.Tab_Input.Controls.Add(Me.Tab_Circle)
        Me.Tab_Input.Controls.Add(Me.Tab_Donut)
        Me.Tab_Input.Controls.Add(Me.Tab_T)
        Me.Tab_Input.Controls.Add(Me.Tab_I)
        Me.Tab_Input.Controls.Add(Me.Tab_C)
        Me.Tab_Input.Controls.Add(Me.Tab_L)
        Me.Tab_Input.Location = New System.Drawing.Point(9, 11)
        Me.Tab_Input.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_Input.Multiline = True
        Me.Tab_Input.Name = "Tab_Input"
        Me.Tab_Input.SelectedIndex = 0
        Me.Tab_Input.Size = New System.Drawing.Size(516, 252)
        Me.Tab_Input.TabIndex = 57
        '
        'Tab_Rec
        '
        Me.Tab_Rec.Controls.Add(Me.Grb_Rec_3)
        Me.Tab_Rec.Controls.Add(Me.Grb_Rec_1)
        Me.Tab_Rec.Controls.Add(Me.Grb_Rec_2)
        Me.Tab_Rec.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Rec.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_Rec.Name = "Tab_Rec"
        Me.Tab_Rec.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_Rec.Size = New System.Drawing.Size(508, 226)
        Me.Tab_Rec.TabIndex = 0
        Me.Tab_Rec.Text = "矩形"
        Me.Tab_Rec.UseVisualStyleBackColor = True
        '
        'Grb_Rec_3
        '
        Me.Grb_Rec_3.Controls.Add(Me.RichTextBox1)
        Me.Grb_Rec_3.Location = New System.Drawing.Point(151, 72)
        Me.Grb_Rec_3.Name = "Grb_Rec_3"
        Me.Grb_Rec_3.Size = New System.Drawing.Size(277, 148)
        Me.Grb_Rec_3.TabIndex = 56
        Me.Grb_Rec_3.TabStop = False
        Me.Grb_Rec_3.Text = "计算结果"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(271, 128)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'Grb_Rec_1
        '
        Me.Grb_Rec_1.Controls.Add(Me.PictureBox1)
        Me.Grb_Rec_1.Location = New System.Drawing.Point(0, 3)
        Me.Grb_Rec_1.Name = "Grb_Rec_1"
        Me.Grb_Rec_1.Size = New System.Drawing.Size(147, 217)
        Me.Grb_Rec_1.TabIndex = 45
        Me.Grb_Rec_1.TabStop = False
        Me.Grb_Rec_1.Text = "示意图"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.ECSections.My.Resources.Resources.几何特征_2D_矩形
        Me.PictureBox1.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(141, 197)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Grb_Rec_2
        '
        Me.Grb_Rec_2.Controls.Add(Me.Label44)
        Me.Grb_Rec_2.Controls.Add(Me.Label_Rec_b)
        Me.Grb_Rec_2.Controls.Add(Me.Label_Rec_h)
        Me.Grb_Rec_2.Controls.Add(Me.Txb_b_1)
        Me.Grb_Rec_2.Controls.Add(Me.Txb_h_1)
        Me.Grb_Rec_2.Controls.Add(Me.Label18)
        Me.Grb_Rec_2.Location = New System.Drawing.Point(151, 3)
        Me.Grb_Rec_2.Name = "Grb_Rec_2"
        Me.Grb_Rec_2.Size = New System.Drawing.Size(277, 63)
        Me.Grb_Rec_2.TabIndex = 55
        Me.Grb_Rec_2.TabStop = False
        Me.Grb_Rec_2.Text = "输入参数"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.Location = New System.Drawing.Point(119, 44)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(17, 12)
        Me.Label44.TabIndex = 66
        Me.Label44.Text = "mm"
        '
        'Label_Rec_b
        '
        Me.Label_Rec_b.AutoSize = True
        Me.Label_Rec_b.Location = New System.Drawing.Point(6, 20)
        Me.Label_Rec_b.Name = "Label_Rec_b"
        Me.Label_Rec_b.Size = New System.Drawing.Size(35, 12)
        Me.Label_Rec_b.TabIndex = 21
        Me.Label_Rec_b.Text = "宽度b"
        '
        'Label_Rec_h
        '
        Me.Label_Rec_h.AutoSize = True
        Me.Label_Rec_h.Location = New System.Drawing.Point(6, 43)
        Me.Label_Rec_h.Name = "Label_Rec_h"
        Me.Label_Rec_h.Size = New System.Drawing.Size(35, 12)
        Me.Label_Rec_h.TabIndex = 64
        Me.Label_Rec_h.Text = "高度h"
        '
        'Txb_b_1
        '
        Me.Txb_b_1.Location = New System.Drawing.Point(78, 17)
        Me.Txb_b_1.Name = "Txb_b_1"
        Me.Txb_b_1.Size = New System.Drawing.Size(36, 21)
        Me.Txb_b_1.TabIndex = 22
        '
        'Txb_h_1
        '
        Me.Txb_h_1.Location = New System.Drawing.Point(78, 40)
        Me.Txb_h_1.Name = "Txb_h_1"
        Me.Txb_h_1.Size = New System.Drawing.Size(36, 21)
        Me.Txb_h_1.TabIndex = 65
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.Location = New System.Drawing.Point(119, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 12)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "mm"
        '
        'Tab_Rec_Hollow
        '
        Me.Tab_Rec_Hollow.Controls.Add(Me.Grb_RecH_3)
        Me.Tab_Rec_Hollow.Controls.Add(Me.Grb_RecH_1)
        Me.Tab_Rec_Hollow.Controls.Add(Me.Grb_RecH_2)
        Me.Tab_Rec_Hollow.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Rec_Hollow.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tab_Rec_Hollow.Name = "Tab_Rec_Hollow"
        Me.Tab_Rec_Hollow.Size = New System.Drawing.Size(508, 226)
        Me.Tab_Rec_Hollow.TabIndex = 1
        Me.Tab_Rec_Hollow.Text = "中空矩形"
        Me.Tab_Rec_Hollow.UseVisualStyleBackColor = True
        '
        'Grb_RecH_3
        '
        Me.Grb_RecH_3.Controls.Add(Me.RichTextBox2)
        Me.Grb_RecH_3.Location = New System.Drawing.Point(151, 75)
        Me.Grb_RecH_3.Name = "Grb_RecH_3"
        Me.Grb_RecH_3.Size = New System.Drawing.Size(295, 145)
        Me.Grb_RecH_3.TabIndex = 59
        Me.Grb_RecH_3.TabStop = False
        Me.Grb_RecH_3.Text = "计算结果"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(289, 125)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = ""
        '
        'Grb_RecH_1
        '
        Me.Grb_RecH_1.Controls.Add(Me.PictureBox2)
        Me.Grb_RecH_1.Location = New System.Drawing.Point(0, 2)
        Me.Grb_RecH_1.Name = "Grb_RecH_1"
        Me.Grb_RecH_1.Size = New System.Drawing.Size(147, 218)
        Me.Grb_RecH_1.TabIndex = 57
        Me.Grb_RecH_1.TabStop = False
        Me.Grb_RecH_1.Text = "示意图"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = Global.ECSections.My.Resources.Resources.几何特征_2D_空心矩形
        Me.PictureBox2.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(141, 198)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Grb_RecH_2
        '
        Me.Grb_RecH_2.Controls.Add(Me.Label38)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
