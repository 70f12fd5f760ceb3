Partial Public Class Tool_Steel_Data
    Inherits System.Windows.Forms.Form

    '声明

    'Unit


    '截面设计


    Private Sub Form_Steel_Steel_Data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The grid row heights below are worked out once from Dgv_1's height at load, so the
        ' window is kept at a fixed size.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False


        ' Array_SteelType must already have room for nine entries, since it is filled by index
        ' without ReDim. Its order must match Array_CountryName, because the combo box index picks
        ' the entry.
        Array_SteelType(0) = SteelType_China
        Array_SteelType(1) = SteelType_Europe
        Array_SteelType(2) = SteelType_British
        Array_SteelType(3) = SteelType_USA
        Array_SteelType(4) = SteelType_Australia
        Array_SteelType(5) = SteelType_India
        Array_SteelType(6) = SteelType_Canada
        Array_SteelType(7) = SteelType_Japan
        Array_SteelType(8) = SteelType_SouthAfrica

        Cmb_Country.Items.AddRange(Array_CountryName)
        Cmb_Country.SelectedIndex = 0

        ' The index is read back after being set to 0, so the first country's grades are listed
        ' when the window opens.
        Index_Country = Cmb_Country.SelectedIndex
        AddNodes_AccordingToCountry(Index_Country)

        RichTextBox_Steel.ReadOnly = True

        Txb1_2.ForeColor = Color.Red
        Txb2_2.ForeColor = Color.Red


        '给DataGrid填值
        Dim Length() As String = {"m", "cm", "mm", "ft", "in"}
        Dim Area() As String = {"m2", "cm2", "mm2", "ft2", "in2"}
        Dim Volume() As String = {"m3", "cm3", "mm3", "ft3", "in3"}
        Dim Force() As String = {"N", "KN", "kgf", "tf", "lbf"}
        Dim Stress() As String = {"N/m2(Pa)", "N/mm2(MPa)", "kgf/cm2", "psf", "psi"}
        Dim Quality() As String = {"kg", "g", "t", "lb", "oz"}
        Dim Density() As String = {"KN/m3", "N/mm3", "tf/m3", "kgf/m3", "lbf/ft3"}

        ' Row i, column j gives how many of unit j make one of unit i. For example, the "ft" row
        ' gives 0.3048 m, 30.48 cm and 12 in. Rows and columns both follow the order of the Length
        ' list.
        Dim Factor_L(,) As String = {{"1.000", "100.000", "1000.000", "3.281", "39.370"},
                                     {"0.010", "1.000", "10.000", "0.03281", "0.3937"},
                                     {"0.0010", "0.100", "1.000", "0.00328", "0.03937"},
                                     {"0.30480", "30.480", "304.800", "1.000", "12.000"},
                                     {"0.02540", "2.540", "25.400", "0.08333", "1.000"}}

        Dim Factor_A(,) As String = {{"1.000", "1.0E+4", "1.0E+6", "10.760", "1.550E+3"},
                                     {"1.0E-4", "1.000", "100.000", "0.00108", "0.1550"},
                                     {"1.0E-6", "0.0100", "1.000", "1.076E-5", "0.00155"},
                                     {"0.09290", "929.030", "9.290E+4", "1.000", "144.000"},
                                     {"6.452E-4", "6.452", "645.160", "0.00694", "1.000"}}

        Dim Factor_V(,) As String = {{"1.000", "1.0E+6", "1.0E+9", "35.320", "6.102E+4"},
                                     {"1.0E-6", "1.000", "1000.000", "3.532E-5", "0.06102"},
                                     {"1.0E-9", "0.001", "1.000", "3.532E-8", "6.102E-5"},
                                     {"0.02832", "2.832E+4", "2.832E+7", "1.000", "1.728E+3"},
                                     {"1.639E-5", "16.390", "1.639E+4", "5.786E-4", "1.000"}}

        Dim Factor_F(,) As String = {{"1.000", "0.0010", "0.1020", "1.020E-4", "0.22481"},
                                     {"1000.0", "1.000", "102.000", "0.102", "224.810"},
                                     {"9.810", "0.00981", "1.000", "0.0010", "2.205"},
                                     {"9.810E+3", "9.810", "1000.000", "1.000", "2.205E+3"},
                                     {"4.448", "0.00445", "0.45360", "4.536E-4", "1.000"}}


        Dim Factor_S(,) As String = {{"1.000", "1.000E-6", "1.020E-5", "0.02088", "1.450E-4"},
                                     {"1.0E+6", "1.000", "10.200", "2.088E+4", "145.010"},
                                     {"9.810E+4", "0.0981", "1.000", "2.048E+3", "14.220"},
                                     {"47.890", "4.789E-5", "4.882E-4", "1.000", "0.00695"},
                                     {"6.896E+3", "0.00690", "0.0703", "144.000", "1.000"}}
        Dim Factor_M(,) As String = {{"1.000", "1000.00", "0.0010", "2.205", "35.270"},
                                     {"0.0010", "1.000", "1.0E-6", "0.00221", "0.03527"},
                                     {"1000.000", "1.0E+6", "1.000", "2.205E+3", "3.527E+4"},
                                     {"0.45360", "453.600", "4.536E-4", "1.000", "16.000"},
                                     {"0.02835", "28.350", "2.835E-5", "0.06250", "1.000"}}

        Dim Factor_D(,) As String = {{"1.000", "1.0E-6", "0.102", "102.000", "6.365"},
                                     {"1.0E+6", "1.000", "1.020E+5", "1.020E+8", "6.365E+6"},
                                     {"9.810", "9.810E-6", "1.000", "1000.000", "62.440"},
                                     {"0.00981", "9.810E-9", "0.001", "1.000", "0.06244"},
                                     {"0.15710", "1.571E-7", "0.01602", "16.010", "1.000"}}

        ' Slots 0 to 6 must match the Factor_All slots and the last argument of Initial_Form
        ' below. Unit_All must already have room for seven entries.
        Unit_All(0) = Length
        Unit_All(1) = Area
        Unit_All(2) = Volume
        Unit_All(3) = Force
        Unit_All(4) = Stress
        Unit_All(5) = Quality
        Unit_All(6) = Density

        ' Each value is one of that unit expressed in the first unit of its list. For length, area
        ' and volume these match the first column of the table above. For the others they are
        ' reciprocals of the first row, e.g. 1 / 0.102 = 9.8039 N per kgf and 1 / 0.22481 = 4.4482
        ' N per lbf.
        Factor_All(0) = {1, 0.01, 0.001, 0.3048, 0.0254}
        Factor_All(1) = {1, 0.0001, 0.000001, 0.0929, 0.0006452000000000001}
        Factor_All(2) = {1, 0.000001, 0.000000001, 0.02832, 0.00001639}
        Factor_All(3) = {1, 1000, 9.803921568627452, 9803.92156862745, 4.4482007028157105}
        Factor_All(4) = {1, 1000000, 98039.2156862745, 47.89272030651341, 6896.551724137931}
        Factor_All(5) = {1, 0.001, 1000, 0.4535147392290249, 0.02835270768358378}
        Factor_All(6) = {1, 1000000, 9.803921568627452, 0.00980392156862745, 0.15710919088766692}

        '给DataGridView赋值
        Dim cDgv(6) As DataGridView
        ' The height is cut into just over six parts, for the header row plus five unit rows. For
        ' example, a 244 px grid gives 40 px. Every grid uses Dgv_1's height, so they must all be
        ' drawn at the same height.
        Dim OneH As Single = Dgv_1.Height / 6.1
        Fill_StringArray_to_DataGrid_Fixed(Factor_L, Dgv_1, Length, Length, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_A, Dgv_2, Area, Area, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_V, Dgv_3, Volume, Volume, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_F, Dgv_4, Force, Force, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_S, Dgv_5, Stress, Stress, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_M, Dgv_6, Quality, Quality, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_D, Dgv_7, Density, Density, OneH, OneH)

        cDgv(0) = Dgv_1
        cDgv(1) = Dgv_2
        cDgv(2) = Dgv_3
        cDgv(3) = Dgv_4
        cDgv(4) = Dgv_5
        cDgv(5) = Dgv_6
        cDgv(6) = Dgv_7

        For Each Dgv As DataGridView In cDgv
            Dgv.TopLeftHeaderCell.Value = "Unit"
            Dgv.ReadOnly = True  '只读
        Next

        ' The last argument is the slot in Unit_All and Factor_All that this converter uses.
        Initial_Form(Cmb1_1, Cmb1_2, Txb1_1, 0)
        Initial_Form(Cmb2_1, Cmb2_2, Txb2_1, 1)
        Initial_Form(Cmb3_1, Cmb3_2, Txb3_1, 2)
        Initial_Form(Cmb4_1, Cmb4_2, Txb4_1, 3)
        Initial_Form(Cmb5_1, Cmb5_2, Txb5_1, 4)
        Initial_Form(Cmb6_1, Cmb6_2, Txb6_1, 5)
        Initial_Form(Cmb7_1, Cmb7_2, Txb7_1, 6)

        Txb_y.ReadOnly = True
        Txb_xy.ReadOnly = True

        ' Numbers are turned into text with the current culture, so in a locale with a decimal
        ' comma 1.5 shows as "1,5". x lies halfway between x1 and x2, so linear interpolation
        ' gives y = 0.15.
        Txb_x1.Text = 1
        Txb_x.Text = 1.5
        Txb_x2.Text = 2
        Txb_y1.Text = 0.1
        Txb_y2.Text = 0.2

        Txb_x1_.Text = 1
        Txb_x_.Text = 1.5
        Txb_x2_.Text = 2
        Txb_y1_.Text = 5
        Txb_y2_.Text = 10
        Txb_y_.Text = 7.5

        ' At the midpoint in both directions, the bilinear result is the mean of the four corners:
        ' (0.182 + 0.295 + 0.211 + 0.353) / 4 = 0.26025.
        Txb_x1y1.Text = 0.182
        Txb_x2y1.Text = 0.295
        Txb_x1y2.Text = 0.211
        Txb_x2y2.Text = 0.353

        '截面设计
        Cmb_UserSectionType.Items.Clear()
        Cmb_UserSectionType.Items.AddRange(UserColumn_Type)
        Cmb_UserSectionType.SelectedIndex = 0

        Txb_b_1.Text = 200 : Txb_h_1.Text = 400
        Txb_b_2.Text = 400 : Txb_b1_2.Text = 300
        Txb_h_2.Text = 800

        Txb_h1_2.Text = 600
        Txb_b_3.Text = 200 : Txb_h_3.Text = 600
        Txb_b1_4.Text = 500 : Txb_b_4.Text = 700
        Label_Tra2.Text = 800
        Txb_d_5.Text = 900
        Txb_d_6.Text = 900 : Txb_d1_6.Text = 850
        Txb_B_7.Text = 600
        Txb_C_7.Text = 400
        Txb_d_7.Text = 200
        Txb_h_7.Text = 400
        Txb_B_8.Text = 600 : Txb_b0_8.Text = 400
        Txb_C_8.Text = 100
        Txb_d_8.Text = 200 : Txb_h_8.Text = 400
        Txb_k_8.Text = 200
        Txb_B_9.Text = 600 : Txb_C_9.Text = 200
        Txb_d_9.Text = 100
        Txb_h_9.Text = 300
        Txb_B_10.Text = 600 : Txb_C_10.Text = 100
        Txb_H_10.Text = 600
        Txb_d_10.Text = 100

        ' Name_Height must have at least as many slots as Array_Height has rows. Column 0 of each
        ' row is the name shown in the list. The same holds for Name_TimeSpace and
        ' Array_TimeSpace.
        For i As Integer = 0 To Array_Height.GetLength(0) - 1
            Name_Height(i) = Array_Height(i, 0)
        Next

        Cmb_Height.Items.AddRange(Name_Height)

        For i As Integer = 0 To Array_TimeSpace.GetLength(0) - 1
            Name_TimeSpace(i) = Array_TimeSpace(i, 0)
        Next

        Cmb_TimeSpace.Items.AddRange(Name_TimeSpace)

        ' These defaults are set by text, so a list entry is picked only when the names hold this
        ' exact text.
        Cmb_Height.Text = "10"
        Cmb_TimeSpace.Text = "3s"
        Txb_MRI.Text = "50"
        Txb_WindSpeed.Text = "45"

        ChangLanguage()

        ' Flag becomes True only after every control has its default, so code that checks it can
        ' tell that loading has finished.
        Flag = True

        Change_Accordingto_Steel()

    End Sub
End Class
