' A Windows Forms tool window for structural work. It looks up rolled steel sections by country,
' computes custom and plane section properties, converts wind speeds and units, and interpolates
' values, with a Chinese/English switch. Load fills every list, grid and default while the shared
' Flag is False, so the change handlers return early; it then sets Flag and works out the first
' results itself. A steel lookup runs from Cmb_Country through AddNodes_AccordingToCountry and
' TreeView1_AfterSelect, which loads Data_Current, to Change_Accordingto_Steel, which shows the
' text and the drawing. Custom sections build a table in the same layout (headings, units,
' values), so Show_Section, Draw_Section and Show_Meaning serve both. Txt turns every message into
' the chosen language.
Partial Public Class Tool_Steel_Data
    Inherits System.Windows.Forms.Form

    '声明

    'Unit


    '截面设计


    Private Sub Tool_Steel_Data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The window can be neither resized nor maximized. The grid row heights below are computed
        ' once, from Dgv_1's height at load.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False


        ' Slot i must be the section table of the country at index i of Array_CountryName, because
        ' Cmb_Country's SelectedIndex indexes both. Each table row holds a type name, a
        ' classification number and the section data.
        Array_SteelType(0) = SteelType_China
        Array_SteelType(1) = SteelType_Europe
        Array_SteelType(2) = SteelType_British
        Array_SteelType(3) = SteelType_USA
        Array_SteelType(4) = SteelType_Australia
        Array_SteelType(5) = SteelType_India
        Array_SteelType(6) = SteelType_Canada
        Array_SteelType(7) = SteelType_Japan
        Array_SteelType(8) = SteelType_SouthAfrica

        ' Flag is still False here, so Cmb_Country_SelectedIndexChanged returns at once; the next
        ' two lines load the tree themselves.
        Cmb_Country.Items.AddRange(Array_CountryName)
        Cmb_Country.SelectedIndex = 0

        Index_Country = Cmb_Country.SelectedIndex
        ' Selecting node 0 raises TreeView1_AfterSelect, which loads Data_Current and the
        ' designation list. With Flag False it draws nothing; the drawing comes from
        ' Change_Accordingto_Steel at the end of Load.
        AddNodes_AccordingToCountry(Index_Country)

        RichTextBox_Steel.ReadOnly = True

        Txb1_2.ForeColor = Color.Red
        Txb2_2.ForeColor = Color.Red


        '给DataGrid填值
        Dim Length() As String = {"m", "cm", "mm", "ft", "in"}
        ' These unit lists, with Length above, set the order of rows and columns in the matching
        ' Factor_* grid and of the entries in Factor_All; the three must stay aligned.
        Dim Area() As String = {"m2", "cm2", "mm2", "ft2", "in2"}
        Dim Volume() As String = {"m3", "cm3", "mm3", "ft3", "in3"}
        Dim Force() As String = {"N", "KN", "kgf", "tf", "lbf"}
        Dim Stress() As String = {"N/m2(Pa)", "N/mm2(MPa)", "kgf/cm2", "psf", "psi"}
        Dim Mass() As String = {"kg", "g", "t", "lb", "oz"}
        Dim Density() As String = {"KN/m3", "N/mm3", "tf/m3", "kgf/m3", "lbf/ft3"}

        ' The strings are only displayed. Cell (i, j) is how many of column unit j make one row
        ' unit i; for example, row ft, column in shows 12.000. The conversions themselves use
        ' Factor_All.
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

        ' Unit_All's slot number is the Slot passed to Initial_Form and Convert_Unit for the same
        ' converter.
        Unit_All(0) = Length
        Unit_All(1) = Area
        Unit_All(2) = Volume
        Unit_All(3) = Force
        Unit_All(4) = Stress
        Unit_All(5) = Mass
        Unit_All(6) = Density

        ' Entry i of each slot is the size of unit i in the slot's first unit. Convert_Unit
        ' multiplies by the source entry and divides by the target one. For example, 1 ft to cm
        ' gives 1 × 0.3048 / 0.01 = 30.48.
        Factor_All(0) = {1, 0.01, 0.001, 0.3048, 0.0254}
        Factor_All(1) = {1, 0.0001, 0.000001, 0.0929, 0.0006452000000000001}
        Factor_All(2) = {1, 0.000001, 0.000000001, 0.02832, 0.00001639}
        ' A worked check on this slot: 1 KN to kgf gives 1 × 1000 / 9.8039… ≈ 102, which matches
        ' the 102.000 shown in row KN of the force grid.
        Factor_All(3) = {1, 1000, 9.803921568627452, 9803.92156862745, 4.4482007028157105}
        Factor_All(4) = {1, 1000000, 98039.2156862745, 47.89272030651341, 6896.551724137931}
        Factor_All(5) = {1, 0.001, 1000, 0.4535147392290249, 0.02835270768358378}
        Factor_All(6) = {1, 1000000, 9.803921568627452, 0.00980392156862745, 0.15710919088766692}

        '给DataGridView赋值
        Dim cDgv(6) As DataGridView
        ' The header band and the five rows each get Dgv_1's height divided by 6.1, so six bands
        ' fit with a little to spare. All seven grids use this one value.
        Dim OneH As Single = Dgv_1.Height / 6.1
        Fill_StringArray_to_DataGrid_Fixed(Factor_L, Dgv_1, Length, Length, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_A, Dgv_2, Area, Area, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_V, Dgv_3, Volume, Volume, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_F, Dgv_4, Force, Force, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_S, Dgv_5, Stress, Stress, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_M, Dgv_6, Mass, Mass, OneH, OneH)
        Fill_StringArray_to_DataGrid_Fixed(Factor_D, Dgv_7, Density, Density, OneH, OneH)

        cDgv(0) = Dgv_1
        cDgv(1) = Dgv_2
        cDgv(2) = Dgv_3
        cDgv(3) = Dgv_4
        cDgv(4) = Dgv_5
        cDgv(5) = Dgv_6
        cDgv(6) = Dgv_7

        ' cDgv holds the seven grids (bounds 0 to 6).
        For Each Dgv As DataGridView In cDgv
            Dgv.TopLeftHeaderCell.Value = "Unit"
            Dgv.ReadOnly = True  '只读
        Next

        ' The Slot given here must match the slot number that the matching UnitN_Changed passes to
        ' Convert_Unit. Initial_Form's selections raise those handlers, which return while Flag is
        ' False.
        Initial_Form(Cmb1_1, Cmb1_2, Txb1_1, 0)
        Initial_Form(Cmb2_1, Cmb2_2, Txb2_1, 1)
        Initial_Form(Cmb3_1, Cmb3_2, Txb3_1, 2)
        Initial_Form(Cmb4_1, Cmb4_2, Txb4_1, 3)
        Initial_Form(Cmb5_1, Cmb5_2, Txb5_1, 4)
        Initial_Form(Cmb6_1, Cmb6_2, Txb6_1, 5)
        Initial_Form(Cmb7_1, Cmb7_2, Txb7_1, 6)

        Txb_y.ReadOnly = True
        Txb_xy.ReadOnly = True

        ' Numbers are turned into text in the current culture. Cal_Linear and Cal_Bilinear parse
        ' with Single.TryParse in that same culture, so the default 1.5 reads back correctly.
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

        ' Corner values for the bilinear defaults; Cal_Bilinear traces them to 0.26025 at x = 1.5,
        ' y = 7.5.
        Txb_x1y1.Text = 0.182
        Txb_x2y1.Text = 0.295
        Txb_x1y2.Text = 0.211
        Txb_x2y2.Text = 0.353

        '截面设计
        Cmb_UserSectionType.Items.Clear()
        ' Setting the index raises Cmb_UserSectionType_SelectedIndexChanged, which has no Flag
        ' check. It therefore sets the H section's picture and labels now. The list order must
        ' match Name_UserPicture, Title_User and Classify_User.
        Cmb_UserSectionType.Items.AddRange(UserColumn_Type)
        Cmb_UserSectionType.SelectedIndex = 0

        ' Plane-section defaults, in millimetres as Show_Plane reports them. The suffix is the
        ' page: _1 rectangle, _2 hollow rectangle, _3 triangle, _4 trapezoid, _5 circle, _6 ring,
        ' _7 T, _8 I, _9 C and _10 L.
        Txb_b_1.Text = 200 : Txb_h_1.Text = 400
        Txb_b_2.Text = 400 : Txb_b1_2.Text = 300
        Txb_h_2.Text = 800

        Txb_h1_2.Text = 600
        Txb_b_3.Text = 200 : Txb_h_3.Text = 600
        Txb_b1_4.Text = 500 : Txb_b_4.Text = 700
        Txb_h_4.Text = 800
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

        ' Column 0 of each row of Array_Height is its name. List index i thus matches row i, whose
        ' column 1 Button4_Click reads as the factor.
        For i As Integer = 0 To Array_Height.GetLength(0) - 1
            Name_Height(i) = Array_Height(i, 0)
        Next

        Cmb_Height.Items.AddRange(Name_Height)

        For i As Integer = 0 To Array_TimeSpace.GetLength(0) - 1
            Name_TimeSpace(i) = Array_TimeSpace(i, 0)
        Next

        Cmb_TimeSpace.Items.AddRange(Name_TimeSpace)

        ' Button4_Click reads the factors by SelectedIndex, so these defaults are expected to be
        ' items of the lists.
        Cmb_Height.Text = "10"
        Cmb_TimeSpace.Text = "3s"
        Txb_MRI.Text = "50"
        Txb_WindSpeed.Text = "45"

        ' ChangLanguage saves and restores Flag, so Flag stays False through the translation.
        ChangLanguage()

        ' From here on the handlers respond. Show_Results computes the conversions and
        ' interpolations skipped so far, and Change_Accordingto_Steel shows the first section.
        Flag = True

        Show_Results()
        Change_Accordingto_Steel()

    End Sub
#Region "型钢查询"
    ' The section picture of each classification, in the order of ImageList1's keys and the Title_*
    ' layouts.
    Dim Name_SectionPicture() As String = {"I_Parallel", "I_Taper", "Channel_Parallel", "Channel_Taper", "L_Equal", "L_UnEqual", "CHS", "RHS", "SHS"}

    ''' <summary>
    ''' Fills TreeView1 with the types of one country, each with the icon of its classification, and
    ''' selects the first.
    ''' </summary>
    Private Sub AddNodes_AccordingToCountry(ByVal Index As Integer)
        ' Row i of the table is one type: column 0 its name, column 1 its classification (the
        ' image index and the drawing case), column 2 its data table.
        Dim SteelType(,) As Object = Array_SteelType(Index)
        TreeView1.ImageList = ImageList1
        TreeView1.Nodes.Clear()
        For i As Integer = 0 To SteelType.GetLength(0) - 1
            ' The node's key is its row number as text, and its image index is the classification.
            ' ImageList1 must therefore follow the order of Name_SectionPicture.
            TreeView1.Nodes.Add(CStr(i), SteelType(i, 0), SteelType(i, 1), SteelType(i, 1))
        Next
        ' Every country table needs at least one type, or Nodes(0) has nothing to return. The
        ' selection raises TreeView1_AfterSelect.
        TreeView1.SelectedNode = TreeView1.Nodes(0)
    End Sub

    Private Sub Cmb_Country_SelectedIndexChanged() Handles Cmb_Country.SelectedIndexChanged
        ' The guard stops a reload during Load, which loads the tree itself, and during
        ' ChangLanguage, whose Change_Items clears and refills this list.
        If Not Flag Then Exit Sub
        Index_Country = Cmb_Country.SelectedIndex
        AddNodes_AccordingToCountry(Index_Country)
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Data_Current's layout: row 0 holds the headings, row 1 the units, and rows 2 onward one
        ' section each, with its designation in column 0.
        Dim SteelType(,) As Object = Array_SteelType(Index_Country)
        Index_SteelType = e.Node.Index
        Name_SteelType = SteelType(Index_SteelType, 0)
        Index_Classify = SteelType(Index_SteelType, 1)
        Data_Current = SteelType(Index_SteelType, 2)
        Rows = Data_Current.GetLength(0)
        Cols = Data_Current.GetLength(1)
        ' The upper bound Rows - 3 gives Rows - 2 designations; for example, a table of 12 rows
        ' gives 10, indexed 0 to 9. Two rows give an empty array.
        ReDim Designation_Current(Rows - 3), Units_Current(Cols - 1)
        For i As Integer = 2 To Rows - 1
            Designation_Current(i - 2) = Data_Current(i, 0).Trim
        Next
        For j As Integer = 0 To Cols - 1
            Units_Current(j) = Data_Current(1, j).Trim
        Next
        ListBox_Steel.Items.Clear()
        ListBox_Steel.Items.AddRange(Designation_Current)
        ' With no sections, the list keeps index -1, and Change_Accordingto_Steel clears the
        ' displays.
        If Rows > 2 Then ListBox_Steel.SelectedIndex = 0
        If Flag Then Change_Accordingto_Steel()
    End Sub

    Private Sub ListBox_Steel_SelectedIndexChanged() Handles ListBox_Steel.SelectedIndexChanged
        If Flag Then Change_Accordingto_Steel()
    End Sub

    ''' <summary>
    ''' Shows the chosen designation: its values, the picture of its classification and its drawing.
    ''' </summary>
    Private Sub Change_Accordingto_Steel()
        ' List index i is table row i + 2, past the heading and unit rows.
        Index_OneSteel = ListBox_Steel.SelectedIndex
        If Index_OneSteel < 0 Then
            RichTextBox_Steel.Clear()
            PictureBox_Steel.Image = Nothing
            Pic_Member1.Image = Nothing
            Exit Sub
        End If
        RichTextBox_Steel.Text = Show_Section(Data_Current, Index_OneSteel + 2)
        ' Index_Classify indexes Name_SectionPicture, so it must lie between 0 and 8.
        PictureBox_Steel.Image = My.Resources.ResourceManager.GetObject(Name_SectionPicture(Index_Classify))
        Draw_Section(Pic_Member1, Data_Current, Index_OneSteel + 2, Index_Classify)
    End Sub

    ''' <summary>
    ''' One line a heading of the table: heading = value unit, for the section in row Row.
    ''' </summary>
    Private Function Show_Section(ByVal Table(,) As String, ByVal Row As Integer) As String
        ' The designation comes first. Then, for example, heading h, value 200 and unit mm give
        ' the line "h = 200 mm".
        Dim Text As String = Table(Row, 0).Trim
        For j As Integer = 1 To Table.GetLength(1) - 1
            Text &= vbCrLf & Table(0, j).Trim & " = " & Table(Row, j).Trim & " " & Table(1, j).Trim
        Next
        Return Text
    End Function

    ''' <summary>
    ''' The value of the first of Names that row 0 holds, matched case-sensitively, read with Val.
    ''' </summary>
    Private Function Get_Value(ByVal Table(,) As String, ByVal Row As Integer, ByVal ParamArray Names() As String) As Single
        ' The names are tried in order, and the first heading that matches wins. Val reads the
        ' leading number with a period as decimal sign, whatever the culture. A missing heading
        ' gives 0, which makes Draw_Section draw nothing.
        For Each Name As String In Names
            For j As Integer = 0 To Table.GetLength(1) - 1
                If Table(0, j).Trim = Name Then Return Val(Table(Row, j))
            Next
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Draws the section of row Row to scale in Pic, with its overall width and height. Japan's I
    ''' table keys its thicknesses t1 and t2.
    ''' </summary>
    Private Sub Draw_Section(ByVal Pic As PictureBox, ByVal Table(,) As String, ByVal Row As Integer, ByVal Classify As Integer)
        Dim h, b, tw, tf As Single
        Select Case Classify
            Case 0 To 3
                h = Get_Value(Table, Row, "h") : b = Get_Value(Table, Row, "b")
                tw = Get_Value(Table, Row, "tw", "t1") : tf = Get_Value(Table, Row, "tf", "t2")
            Case 4, 8
                b = Get_Value(Table, Row, "b") : h = b : tw = Get_Value(Table, Row, "t")
            Case 6
                b = Get_Value(Table, Row, "D") : h = b : tw = Get_Value(Table, Row, "t")
            Case Else
                h = Get_Value(Table, Row, "h") : b = Get_Value(Table, Row, "b") : tw = Get_Value(Table, Row, "t")
        End Select
        Pic.Image = Nothing
        ' A size that is missing or not positive leaves the picture empty.
        If b <= 0 Or h <= 0 Then Exit Sub

        Dim Pts() As PointF
        Select Case Classify
            Case 0, 1
                Pts = {New PointF(-b / 2, 0), New PointF(b / 2, 0), New PointF(b / 2, tf), New PointF(tw / 2, tf),
                       New PointF(tw / 2, h - tf), New PointF(b / 2, h - tf), New PointF(b / 2, h), New PointF(-b / 2, h),
                       New PointF(-b / 2, h - tf), New PointF(-tw / 2, h - tf), New PointF(-tw / 2, tf), New PointF(-b / 2, tf)}
            ' The channel's web lies along x = 0 to tw, and the flanges run to the right as far as
            ' b.
            Case 2, 3
                Pts = {New PointF(0, 0), New PointF(b, 0), New PointF(b, tf), New PointF(tw, tf),
                       New PointF(tw, h - tf), New PointF(b, h - tf), New PointF(b, h), New PointF(0, h)}
            ' For the angle, the horizontal leg lies at the bottom and the vertical leg at the
            ' left, both tw thick.
            Case 4, 5
                Pts = {New PointF(0, 0), New PointF(b, 0), New PointF(b, tw), New PointF(tw, tw), New PointF(tw, h), New PointF(0, h)}
            ' Hollow sections get their bounding rectangle. For these, point 3 is the corner (0,
            ' h) used below as the top left.
            Case Else
                Pts = {New PointF(0, 0), New PointF(b, 0), New PointF(b, h), New PointF(0, h)}
        End Select
        ' Entries 0 and 1 are used below as the x extent and entries 2 and 3 as the y extent of
        ' the outline.
        Dim MinMax() As Single = Get_xy_max_min(Pts)
        ' This is the scale in pixels per section unit, fitting b and h into the picture less 70
        ' pixels. For example, a 300 by 300 picture with b = 200 and h = 400 gives min(230/200,
        ' 230/400) = 0.575.
        Dim Ratio As Single = Math.Min((Pic.Width - 70) / b, (Pic.Height - 70) / h)
        ' Dividing 12 pixels by Ratio turns them into section units, so the view centre moves by
        ' the same distance on screen at any scale.
        Dim x_center As Single = (MinMax(0) + MinMax(1)) / 2 + 12 / Ratio
        Dim y_center As Single = (MinMax(2) + MinMax(3)) / 2 - 12 / Ratio
        ' The dimension lines sit 25 pixels from the outline, converted into section units.
        Dim Gap As Single = 25 / Ratio
        Dim Pts_Pic(Pts.Length - 1) As PointF
        For i As Integer = 0 To Pts.Length - 1
            Pts_Pic(i) = TransCord(Pts(i), Ratio, x_center, y_center, Pic.Width, Pic.Height)
        Next

        Dim Bmp As New Bitmap(Pic.Width, Pic.Height)
        Using g As Graphics = Graphics.FromImage(Bmp)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            ' The top left corner of the outline, and of its hole, with their sizes on the picture.
            Dim x0 As Single = Pts_Pic(3).X, y0 As Single = Pts_Pic(3).Y, w As Single = b * Ratio, d As Single = h * Ratio, t As Single = tw * Ratio
            ' The tube is drawn as a circle in the bounding square. The bore, inset by t on every
            ' side, is painted over it with Brush_Fill2, giving a hole of D - 2t.
            If Classify = 6 Then
                g.FillEllipse(Brush_Fill, x0, y0, w, d)
                g.DrawEllipse(Pen_OutLine, x0, y0, w, d)
                g.FillEllipse(Brush_Fill2, x0 + t, y0 + t, w - 2 * t, d - 2 * t)
                g.DrawEllipse(Pen_OutLine, x0 + t, y0 + t, w - 2 * t, d - 2 * t)
            Else
                g.FillPolygon(Brush_Fill, Pts_Pic)
                g.DrawPolygon(Pen_OutLine, Pts_Pic)
                ' Classifications 7 and 8 get a rectangular hole inset by the wall thickness.
                If Classify >= 7 Then
                    g.FillRectangle(Brush_Fill2, x0 + t, y0 + t, w - 2 * t, d - 2 * t)
                    g.DrawRectangle(Pen_OutLine, x0 + t, y0 + t, w - 2 * t, d - 2 * t)
                End If
            End If
            ' The width b is dimensioned Gap below the outline and the height h Gap to its right,
            ' both shown with at most two decimals.
            Draw_Dimension_x(Me, g, New PointF(MinMax(0), MinMax(2) - Gap), New PointF(MinMax(1), MinMax(2) - Gap), b, "0.##", "Low",
                             Pen_Dim_Size, Pen_Dim_Size_EndLine, Brush_Text_Dim, Gap, Gap, Ratio, x_center, y_center, Pic.Width, Pic.Height)
            Draw_Dimension_y(Me, g, New PointF(MinMax(1) + Gap, MinMax(2)), New PointF(MinMax(1) + Gap, MinMax(3)), h, "0.##", "Right",
                             Pen_Dim_Size, Pen_Dim_Size_EndLine, Brush_Text_Dim, Gap, Gap, Ratio, x_center, y_center, Pic.Width, Pic.Height)
        End Using
        Pic.Image = Bmp
    End Sub

    ' What each heading of the section tables means; Txt gives it in the chosen language.
    Dim Meaning_Heading As New Dictionary(Of String, String) From {
        {"h", "截面高度"}, {"b", "宽度（翼缘宽度或肢宽）"}, {"tw", "腹板厚度"}, {"tf", "翼缘厚度"}, {"t1", "腹板厚度"},
        {"t2", "翼缘厚度"}, {"t", "壁厚或肢厚"}, {"D", "外径"}, {"r1", "根部圆弧半径"}, {"r2", "趾尖圆弧半径"},
        {"M", "每米质量"}, {"A", "截面面积"}, {"Iy", "绕y-y轴的惯性矩"}, {"Iz", "绕z-z轴的惯性矩"},
        {"Wely", "绕y-y轴的弹性截面模量"}, {"Welz", "绕z-z轴的弹性截面模量"}, {"Wply", "绕y-y轴的塑性截面模量"},
        {"Wplz", "绕z-z轴的塑性截面模量"}, {"iy", "绕y-y轴的回转半径"}, {"iz", "绕z-z轴的回转半径"},
        {"It", "扭转惯性矩"}, {"Iw", "翘曲常数"}, {"Wy,min", "绕y-y轴的最小弹性截面模量"},
        {"Wz,min", "绕z-z轴的最小弹性截面模量"}, {"Iu", "绕主轴u-u的惯性矩"}, {"Wu,min", "绕主轴u-u的最小弹性截面模量"},
        {"iu", "绕主轴u-u的回转半径"}, {"Iv", "绕主轴v-v的惯性矩"}, {"Wv,min", "绕主轴v-v的最小弹性截面模量"},
        {"iv", "绕主轴v-v的回转半径"}, {"ey", "形心至肢背的距离ey"}, {"ez", "形心至肢背的距离ez"}}

    ''' <summary>
    ''' One line a heading of the table (column 0 aside): heading (unit): meaning.
    ''' </summary>
    Friend Function Show_Meaning(ByVal Table(,) As String) As String
        ' Every heading after column 0 must be a key of Meaning_Heading, or the lookup throws.
        ' Each line reads, for example, "A (unit): meaning", in the language Txt chooses.
        Dim Text As String = ""
        For j As Integer = 1 To Table.GetLength(1) - 1
            Text &= Table(0, j).Trim & " (" & Table(1, j).Trim & "): " & Txt(Meaning_Heading(Table(0, j).Trim)) & vbCrLf
        Next
        Return Text
    End Function

    Private Sub Button3_Click() Handles Button3.Click
        ' Data_Current stays Nothing until a section type has been selected.
        If Data_Current IsNot Nothing Then MsgBox(Show_Meaning(Data_Current), , Name_SteelType)
    End Sub
#End Region

#Region "自定义截面"
    Dim Name_UserPicture() As String = {"UserColumn_H", "UserColumn_CHS", "UserColumn_RHS", "UserColumn_SHS"}
    ''' <summary>
    ''' Each entry is read as a String(,) layout, with headings in row 0 and units in row 1.
    ''' </summary>
    Dim Title_User() As Object = {Title_I_Parallel, Title_CHS, Title_RHS, Title_SHS}
    Dim Classify_User() As Integer = {0, 6, 7, 8}

    ''' <summary>
    ''' Shows the picture of the chosen kind and the inputs it takes: H h, b, tw, tf; circular hollow
    ''' D and t (in Txb_h and Txb_tw); rectangular hollow h, b and t; square hollow b and t.
    ''' </summary>
    Private Sub Cmb_UserSectionType_SelectedIndexChanged() Handles Cmb_UserSectionType.SelectedIndexChanged
        ' There is no Flag check here, so the handler also runs when Change_Items refills the
        ' list, and the labels follow the new language.
        Index_SteelType_User = Cmb_UserSectionType.SelectedIndex
        Pic_Member_User.BackgroundImage = My.Resources.ResourceManager.GetObject(Name_UserPicture(Index_SteelType_User))
        ' b is asked for only for H and rectangular hollow sections, and tf only for H. The
        ' circular and square tubes enter D or b in Txb_h.
        Panel_b.Visible = (Index_SteelType_User = 0 Or Index_SteelType_User = 2)
        Panel_tf.Visible = (Index_SteelType_User = 0)
        Select Case Index_SteelType_User
            Case 0 : Lbl_h.Text = Txt("截面高度h") : Lbl_b.Text = Txt("翼缘宽度b") : Lbl_tw.Text = Txt("腹板厚度tw")
            Case 1 : Lbl_h.Text = Txt("外径D") : Lbl_tw.Text = Txt("壁厚t")
            Case 2 : Lbl_h.Text = Txt("截面高度h") : Lbl_b.Text = Txt("截面宽度b") : Lbl_tw.Text = Txt("壁厚t")
            Case 3 : Lbl_h.Text = Txt("截面宽度b") : Lbl_tw.Text = Txt("壁厚t")
        End Select
    End Sub

    ''' <summary>
    ''' Computes the properties of the chosen kind's Title_* layout from its inputs (square corners,
    ''' r1 = 0, steel of 7850 kg/m3) into Array_UserColumn_Current, then shows and draws them.
    ''' </summary>
    Private Sub Btn_Cal_User_Click() Handles Btn_Cal_User.Click
        Dim h, b, t, tf As Single
        Dim k As Integer = Index_SteelType_User
        ' The inputs are checked in order; the first that fails names itself in Rtb_UserShow and
        ' stops the calculation. Inputs that are not asked for stay 0.
        If Not Read_Number(Txb_h, Lbl_h, Rtb_UserShow, h) Then Exit Sub
        If (k = 0 Or k = 2) AndAlso Not Read_Number(Txb_b, Lbl_b, Rtb_UserShow, b) Then Exit Sub
        If Not Read_Number(Txb_tw, Lbl_tw, Rtb_UserShow, t) Then Exit Sub
        If k = 0 AndAlso Not Read_Number(Txb_tf, Lbl_tf, Rtb_UserShow, tf) Then Exit Sub
        ' For the circular and square tubes the width equals the entered size, so the width-based
        ' formulas and Welz use it.
        If k = 1 Or k = 3 Then b = h

        Dim P As New Dictionary(Of String, Double)
        Dim Name As String
        Select Case k
            Case 0
                Name = "H" & h & "x" & b & "x" & t & "x" & tf
                ' hw is the web's clear depth between the flanges. For example, H400x200x8x13
                ' gives hw = 374 and A = 2×200×13 + 374×8 = 8192, so M = 8192 × 7850 / 10^6 ≈ 64.3
                ' kg/m.
                Dim hw As Double = h - 2 * tf
                P("A") = 2 * b * tf + hw * t
                ' The full b by h box, less the two voids beside the web, each (b - t)/2 wide and
                ' hw tall.
                P("Iy") = (b * h ^ 3 - (b - t) * hw ^ 3) / 12
                ' Each flange's area b·tf acts at (h - tf)/2 from the centroid, which gives
                ' b·tf·(h - tf) for both; the web adds t·hw²/4.
                P("Wply") = b * tf * (h - tf) + t * hw ^ 2 / 4
                P("Iz") = (2 * tf * b ^ 3 + hw * t ^ 3) / 12
                P("Wplz") = tf * b ^ 2 / 2 + hw * t ^ 2 / 4
                ' The thin-rectangle sum b·t³/3 over the two flanges and the web.
                P("It") = (2 * b * tf ^ 3 + hw * t ^ 3) / 3
                ' The warping constant takes Iz times the square of half the distance between
                ' flange centres.
                P("Iw") = P("Iz") * (h - tf) ^ 2 / 4
            Case 1
                Name = "CHS" & h & "x" & t
                ' d is the bore, the outside diameter less two walls.
                Dim d As Double = h - 2 * t
                P("A") = Math.PI * (h ^ 2 - d ^ 2) / 4
                P("Iy") = Math.PI * (h ^ 4 - d ^ 4) / 64
                P("Wply") = (h ^ 3 - d ^ 3) / 6
                ' The polar moment of a circular tube is twice its diameter moment.
                P("It") = 2 * P("Iy")
            Case Else
                ' The name is built from the inputs as Single text in the current culture, for
                ' example "RHS300x200x10" or "SHS200x10".
                Name = If(k = 2, "RHS" & h & "x" & b & "x" & t, "SHS" & b & "x" & t)
                ' hi and bi are the clear inner sizes after removing a wall on each side.
                Dim hi As Double = h - 2 * t, bi As Double = b - 2 * t
                P("A") = b * h - bi * hi
                P("Iy") = (b * h ^ 3 - bi * hi ^ 3) / 12
                P("Wply") = (b * h ^ 2 - bi * hi ^ 2) / 4
                P("Iz") = (h * b ^ 3 - hi * bi ^ 3) / 12
                P("Wplz") = (h * b ^ 2 - hi * bi ^ 2) / 4
                ' Thin-walled closed section: 4 Am^2 t / p on the mid-line of the wall.
                P("It") = 4 * ((b - t) * (h - t)) ^ 2 * t / (2 * ((b - t) + (h - t)))
        End Select
        ' These keys cover the geometry headings a layout may name. D reuses h because the
        ' diameter is entered in Txb_h; tf stays 0 except for H sections.
        P("h") = h : P("b") = b : P("D") = h : P("tw") = t : P("t") = t : P("tf") = tf : P("r1") = 0
        ' With A in mm², A × 7850 / 10^6 is the mass in kg per metre.
        P("M") = P("A") * 7850 / 1000000.0
        ' The elastic modulus divides Iy by the distance h / 2 to the extreme fibre.
        P("Wely") = 2 * P("Iy") / h
        P("iy") = Math.Sqrt(P("Iy") / P("A"))
        ' The circular tube sets no Iz, so it gets no Welz or iz. Its layout can name only keys
        ' set here, or the lookup below throws.
        If P.ContainsKey("Iz") Then
            P("Welz") = 2 * P("Iz") / b
            P("iz") = Math.Sqrt(P("Iz") / P("A"))
        End If

        Dim Title(,) As String = Title_User(k)
        ' The table has three rows: headings, units, and the computed values with the name in
        ' column 0.
        ReDim Array_UserColumn_Current(2, Title.GetLength(1) - 1)
        For j As Integer = 0 To Title.GetLength(1) - 1
            Array_UserColumn_Current(0, j) = Title(0, j)
            Array_UserColumn_Current(1, j) = Title(1, j)
            ' Invariant culture writes a period as the decimal sign, which is what Val in
            ' Get_Value expects when Draw_Section reads these values back.
            If j > 0 Then Array_UserColumn_Current(2, j) = P(Title(0, j)).ToString("0.###", Globalization.CultureInfo.InvariantCulture)
        Next
        Array_UserColumn_Current(2, 0) = Name
        Rtb_UserShow.Text = Show_Section(Array_UserColumn_Current, 2)
        ' Row 2 of the built table is shown and drawn by the same routines the steel lookup uses.
        Draw_Section(Pic_Member2, Array_UserColumn_Current, 2, Classify_User(k))
    End Sub

    Private Sub Btn_ShowMeaning_Click() Handles Btn_ShowMeaning.Click
        ' This works before any calculation, since it reads only the chosen layout's headings and
        ' units.
        MsgBox(Show_Meaning(Title_User(Index_SteelType_User)), , Cmb_UserSectionType.Text)
    End Sub

    ''' <summary>
    ''' Reads a text box as a number in the current culture. When it is empty or not a number, the
    ''' result box Rtb says so, naming the input by its label, and False comes back.
    ''' </summary>
    Private Function Read_Number(ByVal Txb As TextBox, ByVal Lbl As Control, ByVal Rtb As RichTextBox, ByRef Value As Single) As Boolean
        ' TryParse follows the current culture and fails on empty text, setting Value to 0. Zero
        ' and negative numbers pass.
        If Single.TryParse(Txb.Text, Value) Then Return True
        Rtb.Text = Txt("请输入有效数值：") & Lbl.Text
        Return False
    End Function
#End Region

#Region "平面特性"
    ''' <summary>
    ''' Computes the page of Tab_Input that is shown. Widths (宽度) are horizontal, sizes (尺寸)
    ''' vertical or thicknesses: T, I and C take B (and b0) the flange widths, C the web thickness,
    ''' d (and k) the flange thicknesses and h the web's clear height; L takes B and H the leg
    ''' lengths, C the thickness of the vertical leg and d that of the horizontal one.
    ''' </summary>
    Private Sub Btn_Cal_Click() Handles Btn_Cal.Click
        PI = Math.PI
        Select Case Tab_Input.SelectedIndex
            Case 0
                ' AndAlso stops at the first invalid input, which Read_Number reports. The parsed
                ' values stay in the form's fields.
                If Read_Number(Txb_b_1, Label_Rec_b, RichTextBox1, b_1) AndAlso Read_Number(Txb_h_1, Label_Rec_h, RichTextBox1, h_1) Then
                    Show_Rects(RichTextBox1, {{0, 0, b_1, h_1}})
                End If
            Case 1
                If Read_Number(Txb_b_2, Label_RecH_b, RichTextBox2, b_2) AndAlso Read_Number(Txb_b1_2, Label_RecH_b1, RichTextBox2, b1_2) AndAlso
                   Read_Number(Txb_h_2, Label_RecH_h, RichTextBox2, h_2) AndAlso Read_Number(Txb_h1_2, Label_RecH_h1, RichTextBox2, h1_2) Then
                    ' The four walls around a central hole of b1 by h1.
                    Dim tb As Double = (b_2 - b1_2) / 2, th As Double = (h_2 - h1_2) / 2
                    ' For example, 400 by 800 with a 300 by 600 hole gives tb = 50 and th = 100.
                    ' The parts are a bottom and a top band 400 × 100 and two sides 50 × 600, so A
                    ' = 140000 = 400×800 - 300×600.
                    Show_Rects(RichTextBox2, {{0, 0, b_2, th}, {0, th + h1_2, b_2, th}, {0, th, tb, h1_2}, {tb + b1_2, th, tb, h1_2}})
                End If
            Case 2
                If Read_Number(Txb_b_3, Label_Tri_b, RichTextBox3, b_3) AndAlso Read_Number(Txb_h_3, Label_Tri_h, RichTextBox3, h_3) Then
                    ' Isosceles, its base b at the bottom.
                    Dim b As Double = b_3, h As Double = h_3
                    ' The centroid lies b/2 across and h/3 above the base. Ix = bh³/36 and Iy =
                    ' hb³/48 are about the centroidal axes. The top fibre is 2h/3 away and the
                    ' bottom h/3; for example, b = 200 and h = 600 give A = 60000.
                    Show_Plane(RichTextBox3, b * h / 2, b / 2, h / 3, b * h ^ 3 / 36, h * b ^ 3 / 48, 2 * h / 3, h / 3, b / 2, b / 2)
                End If
            Case 3
                If Read_Number(Txb_b1_4, Label_Tra_b1, RichTextBox4, b1_4) AndAlso Read_Number(Txb_b_4, Label_Tra_b, RichTextBox4, b_4) AndAlso
                   Read_Number(Txb_h_4, Label_Tra_h, RichTextBox4, h_4) Then
                    ' Isosceles, b1 on top and b at the bottom.
                    Dim a As Double = b1_4, b As Double = b_4, h As Double = h_4
                    ' yc is measured from the bottom side b. For example, a = 500, b = 700 and h =
                    ' 800 give 800 × 1700 / 3600 ≈ 377.78.
                    Dim yc As Double = h * (b + 2 * a) / (3 * (a + b))
                    ' The wider side sets the overall width, and the shape is symmetric about its
                    ' middle.
                    Dim w As Double = Math.Max(a, b)
                    Show_Plane(RichTextBox4, (a + b) * h / 2, w / 2, yc, h ^ 3 * (a ^ 2 + 4 * a * b + b ^ 2) / (36 * (a + b)),
                               h * (a + b) * (a ^ 2 + b ^ 2) / 48, h - yc, yc, w / 2, w / 2)
                End If
            Case 4
                If Read_Number(Txb_d_5, Label_Circle_d, RichTextBox5, d_5) Then
                    Dim d As Double = d_5
                    Show_Plane(RichTextBox5, PI * d ^ 2 / 4, d / 2, d / 2, PI * d ^ 4 / 64, PI * d ^ 4 / 64, d / 2, d / 2, d / 2, d / 2)
                End If
            Case 5
                If Read_Number(Txb_d_6, Label_Donut_d, RichTextBox6, d_6) AndAlso Read_Number(Txb_d1_6, Label_Donut_d1, RichTextBox6, d1_6) Then
                    Dim d As Double = d_6, d1 As Double = d1_6
                    Dim I As Double = PI * (d ^ 4 - d1 ^ 4) / 64
                    Show_Plane(RichTextBox6, PI * (d ^ 2 - d1 ^ 2) / 4, d / 2, d / 2, I, I, d / 2, d / 2, d / 2, d / 2)
                End If
            Case 6
                If Read_Number(Txb_B_7, Label_T_B, RichTextBox7, B_7) AndAlso Read_Number(Txb_C_7, Label_T_C, RichTextBox7, C_7) AndAlso
                   Read_Number(Txb_d_7, Label_T_d, RichTextBox7, d_7) AndAlso Read_Number(Txb_h_7, Label_T_h, RichTextBox7, h_7) Then
                    ' Both parts are centred on the middle of the wider one: the stem C × h at the
                    ' bottom and the flange B × d on top.
                    Dim x As Double = Math.Max(B_7, C_7) / 2
                    Show_Rects(RichTextBox7, {{x - C_7 / 2, 0, C_7, h_7}, {x - B_7 / 2, h_7, B_7, d_7}})
                End If
            Case 7
                If Read_Number(Txb_B_8, Label_I_B, RichTextBox8, B_8) AndAlso Read_Number(Txb_b0_8, Label_I_b0, RichTextBox8, b0_8) AndAlso
                   Read_Number(Txb_C_8, Label_I_C, RichTextBox8, C_8) AndAlso Read_Number(Txb_d_8, Label_I_d, RichTextBox8, d_8) AndAlso
                   Read_Number(Txb_h_8, Label_I_h, RichTextBox8, h_8) AndAlso Read_Number(Txb_k_8, Label_I_k, RichTextBox8, k_8) Then
                    ' From the bottom up: flange b0 × k, web C × h and flange B × d, all centred
                    ' on the widest.
                    Dim x As Double = Math.Max(Math.Max(B_8, b0_8), C_8) / 2
                    Show_Rects(RichTextBox8, {{x - b0_8 / 2, 0, b0_8, k_8}, {x - C_8 / 2, k_8, C_8, h_8}, {x - B_8 / 2, k_8 + h_8, B_8, d_8}})
                End If
            Case 8
                If Read_Number(Txb_B_9, Label_C_B, RichTextBox9, B_9) AndAlso Read_Number(Txb_C_9, Label_C_C, RichTextBox9, C_9) AndAlso
                   Read_Number(Txb_d_9, Label_C_d, RichTextBox9, d_9) AndAlso Read_Number(Txb_h_9, Label_C_h, RichTextBox9, h_9) Then
                    ' The web, C wide and 2d + h tall, is on the left. The flanges of length B - C
                    ' lie at the bottom and the top, so B is the overall width.
                    Show_Rects(RichTextBox9, {{0, 0, C_9, 2 * d_9 + h_9}, {C_9, 0, B_9 - C_9, d_9}, {C_9, d_9 + h_9, B_9 - C_9, d_9}})
                End If
            Case 9
                If Read_Number(Txb_B_10, Label_L_B, RichTextBox10, B_10) AndAlso Read_Number(Txb_C_10, Label_L_C, RichTextBox10, C_10) AndAlso
                   Read_Number(Txb_H_10, Label_L_H, RichTextBox10, H_10) AndAlso Read_Number(Txb_d_10, Label_L_d, RichTextBox10, d_10) Then
                    ' The vertical leg, C wide and H tall, is on the left; the horizontal leg runs
                    ' B - C further along the bottom, d thick.
                    Show_Rects(RichTextBox10, {{0, 0, C_10, H_10}, {C_10, 0, B_10 - C_10, d_10}})
                End If
        End Select
    End Sub

    ''' <summary>
    ''' A shape made of rectangles that do not overlap, one row each: left, bottom, width and height,
    ''' measured from the bottom left corner of the shape.
    ''' </summary>
    Private Sub Show_Rects(ByVal Rtb As RichTextBox, ByVal Parts(,) As Double)
        ' The sums are taken about the axes through the shape's bottom left corner and shifted to
        ' the centroid at the end. W and H track the overall width and height.
        Dim A, Sx, Sy, Ix, Iy, W, H As Double
        For i As Integer = 0 To Parts.GetLength(0) - 1
            Dim x0 As Double = Parts(i, 0), y0 As Double = Parts(i, 1), b As Double = Parts(i, 2), d As Double = Parts(i, 3)
            A += b * d
            Sx += b * d * (x0 + b / 2)
            Sy += b * d * (y0 + d / 2)
            ' Each part's own moment plus its area times the square of its centroid's distance
            ' from the bottom edge.
            Ix += b * d ^ 3 / 12 + b * d * (y0 + d / 2) ^ 2
            Iy += d * b ^ 3 / 12 + b * d * (x0 + b / 2) ^ 2
            W = Math.Max(W, x0 + b)
            H = Math.Max(H, y0 + d)
        Next
        ' Parts whose areas sum to zero make xc and yc not-a-number instead of raising an error.
        Dim xc As Double = Sx / A, yc As Double = Sy / A
        ' Subtracting A·yc² and A·xc² moves the moments to the centroid. For example, a 200 by 400
        ' rectangle gives 4.2667E+9 - 80000 × 200² ≈ 1.0667E+9 = bh³/12.
        Show_Plane(Rtb, A, xc, yc, Ix - A * yc ^ 2, Iy - A * xc ^ 2, H - yc, yc, xc, W - xc)
    End Sub

    ''' <summary>
    ''' Writes the area, the centroid (from the bottom left corner), the second moments of area
    ''' about the centroidal x and y axes, the section moduli to each extreme fibre (Top, Bottom,
    ''' Left and Right are their distances from the centroid) and the radii of gyration.
    ''' </summary>
    Private Sub Show_Plane(ByVal Rtb As RichTextBox, ByVal A As Double, ByVal xc As Double, ByVal yc As Double, ByVal Ix As Double, ByVal Iy As Double,
                           ByVal Top As Double, ByVal Bottom As Double, ByVal Left As Double, ByVal Right As Double)
        ' Every value is labelled in mm and rounded to two decimals. The English of 上, 下, 左 and 右
        ' begins with a space because it follows Wx or Wy directly.
        Rtb.Text = Txt("面积") & " A = " & Format(A, "0.##") & " mm2" & vbCrLf &
                   Txt("形心(距左下角)") & " x0 = " & Format(xc, "0.##") & " mm, y0 = " & Format(yc, "0.##") & " mm" & vbCrLf &
                   Txt("惯性矩") & " Ix = " & Format(Ix, "0.##") & " mm4, Iy = " & Format(Iy, "0.##") & " mm4" & vbCrLf &
                   Txt("截面模量") & " Wx" & Txt("上") & " = " & Format(Ix / Top, "0.##") & " mm3, Wx" & Txt("下") & " = " & Format(Ix / Bottom, "0.##") & " mm3" & vbCrLf &
                   Txt("截面模量") & " Wy" & Txt("左") & " = " & Format(Iy / Left, "0.##") & " mm3, Wy" & Txt("右") & " = " & Format(Iy / Right, "0.##") & " mm3" & vbCrLf &
                   Txt("回转半径") & " ix = " & Format(Math.Sqrt(Ix / A), "0.##") & " mm, iy = " & Format(Math.Sqrt(Iy / A), "0.##") & " mm"
    End Sub
#End Region

#Region "风速转换"
    ''' <summary>
    ''' Brings the wind speed to 10 m in open country, a 10-minute mean and a 50-year return period,
    ''' and gives the basic wind speed v0 and pressure w0 = v0^2 / 1600 (kN/m2).
    ''' </summary>
    Private Sub Button4_Click() Handles Button4.Click
        Dim MRI, Speed As Single
        If Not Read_Number(Txb_MRI, Label17, RichTextBox11, MRI) Then Exit Sub
        ' Values of 1 or less would make 1 - 1/MRI zero or negative, where the double logarithm
        ' below has no finite value.
        If MRI <= 1 Then
            RichTextBox11.Text = Txt("请输入有效数值：") & Label17.Text
            Exit Sub
        End If
        If Not Read_Number(Txb_WindSpeed, Label20, RichTextBox11, Speed) Then Exit Sub
        ' Column 1 of each list's table holds its factor, read by Val with a period as decimal
        ' sign. The row is the list's SelectedIndex.
        Dim k_Height As Double = Val(Array_Height(Cmb_Height.SelectedIndex, 1))
        Dim k_Time As Double = Val(Array_TimeSpace(Cmb_TimeSpace.SelectedIndex, 1))
        ' The probability factor of EN 1991-1-4 (4.2), K = 0.2 and n = 0.5, taken to 50 years.
        Dim k_MRI As Double = Math.Sqrt((1 - 0.2 * Math.Log(-Math.Log(0.98))) / (1 - 0.2 * Math.Log(-Math.Log(1 - 1 / MRI))))
        ' The entered speed is scaled by the height, averaging-time and return-period factors in
        ' turn.
        Dim v0 As Double = Speed * k_Height * k_Time * k_MRI
        ' For example, v0 = 30 m/s gives w0 = 900 / 1600 = 0.5625 kN/m2.
        RichTextBox11.Text = Txt("近似估算，仅供参考") & vbCrLf &
                             Txt("高度换算系数") & " = " & Format(k_Height, "0.####") & vbCrLf &
                             Txt("时距换算系数") & " = " & Format(k_Time, "0.####") & vbCrLf &
                             Txt("重现期换算系数") & " = " & Format(k_MRI, "0.####") & vbCrLf &
                             Txt("基本风速") & " v0 = " & Format(v0, "0.##") & " m/s" & vbCrLf &
                             Txt("基本风压") & " w0 = " & Format(v0 ^ 2 / 1600, "0.####") & " kN/m2"
    End Sub
#End Region

#Region "单位转换"
    ''' <summary>
    ''' Shows a table in the grid with fixed row and header heights, the names as its headers.
    ''' </summary>
    Private Sub Fill_StringArray_to_DataGrid_Fixed(ByVal Data(,) As String, ByVal Dgv As DataGridView, ByVal Name_Row() As String, ByVal Name_Col() As String,
                                                   ByVal Height_Row As Single, ByVal Height_Col As Single)
        ' Clearing the columns also removes the rows, so the grid can be filled again. With
        ' AllowUserToAddRows off, no blank new row is left at the end.
        Dgv.Columns.Clear()
        Dgv.AllowUserToAddRows = False
        Dgv.AllowUserToResizeRows = False
        Dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Dgv.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Dgv.ColumnHeadersHeight = Height_Col
        For j As Integer = 0 To Name_Col.Length - 1
            ' The header names set the column count. Data must have at least as many rows and
            ' columns as the two name lists.
            Dgv.Columns.Add(Name_Col(j), Name_Col(j))
            Dgv.Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        For i As Integer = 0 To Name_Row.Length - 1
            ' With no blank new row, the row just added is Rows(i).
            Dgv.Rows.Add()
            Dgv.Rows(i).HeaderCell.Value = Name_Row(i)
            Dgv.Rows(i).Height = Height_Row
            For j As Integer = 0 To Name_Col.Length - 1
                Dgv.Rows(i).Cells(j).Value = Data(i, j)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Fills both lists with the units of Unit_All(Slot), chooses a first and a different second
    ''' unit, and puts a starting value into the input box.
    ''' </summary>
    Private Sub Initial_Form(ByVal Cmb_a As ComboBox, ByVal Cmb_b As ComboBox, ByVal Txb_a As TextBox, ByVal Slot As Integer)
        ' Both lists hold the same units. The first starts at unit 0 and the second at unit 1, so
        ' each slot needs at least two units.
        Cmb_a.Items.AddRange(Unit_All(Slot))
        Cmb_b.Items.AddRange(Unit_All(Slot))
        ' These selections and the text below raise UnitN_Changed, which returns while Flag is
        ' False.
        Cmb_a.SelectedIndex = 0
        Cmb_b.SelectedIndex = 1
        Txb_a.Text = 1
    End Sub

    ''' <summary>
    ''' The value of Txb_Input in the unit of Cmb_a, converted into the unit of Cmb_b with
    ''' Factor_All(Slot); empty when the input is not a number.
    ''' </summary>
    Private Function Convert_Unit(ByVal Txb_Input As TextBox, ByVal Cmb_a As ComboBox, ByVal Cmb_b As ComboBox, ByVal Slot As Integer,
                                  ByRef Num_a As Single, ByRef Num_b As Single, ByRef Index_a As Integer, ByRef Index_b As Integer) As String
        ' The indexes are recorded even when the input is not a number.
        Index_a = Cmb_a.SelectedIndex
        Index_b = Cmb_b.SelectedIndex
        If Not Single.TryParse(Txb_Input.Text, Num_a) Then Return ""
        ' For example, 1 in to mm gives 1 × 0.0254 / 0.001 = 25.4.
        Num_b = Num_a * Factor_All(Slot)(Index_a) / Factor_All(Slot)(Index_b)
        ' The Single becomes text in the current culture for the output box.
        Return Num_b
    End Function

    ''' <summary>
    ''' Any change to the input box or either unit list converts again. Slots 0 to 6 here and below
    ''' must match Initial_Form's.
    ''' </summary>
    Private Sub Unit1_Changed() Handles Txb1_1.TextChanged, Cmb1_1.SelectedIndexChanged, Cmb1_2.SelectedIndexChanged
        If Flag Then Txb1_2.Text = Convert_Unit(Txb1_1, Cmb1_1, Cmb1_2, 0, Num1_1, Num1_2, Index1_1, Index1_2)
    End Sub

    Private Sub Unit2_Changed() Handles Txb2_1.TextChanged, Cmb2_1.SelectedIndexChanged, Cmb2_2.SelectedIndexChanged
        If Flag Then Txb2_2.Text = Convert_Unit(Txb2_1, Cmb2_1, Cmb2_2, 1, Num2_1, Num2_2, Index2_1, Index2_2)
    End Sub

    Private Sub Unit3_Changed() Handles Txb3_1.TextChanged, Cmb3_1.SelectedIndexChanged, Cmb3_2.SelectedIndexChanged
        If Flag Then Txb3_2.Text = Convert_Unit(Txb3_1, Cmb3_1, Cmb3_2, 2, Num3_1, Num3_2, Index3_1, Index3_2)
    End Sub

    Private Sub Unit4_Changed() Handles Txb4_1.TextChanged, Cmb4_1.SelectedIndexChanged, Cmb4_2.SelectedIndexChanged
        If Flag Then Txb4_2.Text = Convert_Unit(Txb4_1, Cmb4_1, Cmb4_2, 3, Num4_1, Num4_2, Index4_1, Index4_2)
    End Sub

    Private Sub Unit5_Changed() Handles Txb5_1.TextChanged, Cmb5_1.SelectedIndexChanged, Cmb5_2.SelectedIndexChanged
        If Flag Then Txb5_2.Text = Convert_Unit(Txb5_1, Cmb5_1, Cmb5_2, 4, Num5_1, Num5_2, Index5_1, Index5_2)
    End Sub

    Private Sub Unit6_Changed() Handles Txb6_1.TextChanged, Cmb6_1.SelectedIndexChanged, Cmb6_2.SelectedIndexChanged
        If Flag Then Txb6_2.Text = Convert_Unit(Txb6_1, Cmb6_1, Cmb6_2, 5, Num6_1, Num6_2, Index6_1, Index6_2)
    End Sub

    Private Sub Unit7_Changed() Handles Txb7_1.TextChanged, Cmb7_1.SelectedIndexChanged, Cmb7_2.SelectedIndexChanged
        If Flag Then Txb7_2.Text = Convert_Unit(Txb7_1, Cmb7_1, Cmb7_2, 6, Num7_1, Num7_2, Index7_1, Index7_2)
    End Sub
#End Region

#Region "插值"
    ''' <summary>
    ''' The output is cleared first, so an invalid input leaves it empty.
    ''' </summary>
    Private Sub Cal_Linear() Handles Txb_x1.TextChanged, Txb_x.TextChanged, Txb_x2.TextChanged, Txb_y1.TextChanged, Txb_y2.TextChanged
        If Not Flag Then Exit Sub
        Txb_y.Text = ""
        ' And, not AndAlso, runs all five parses so every field is filled. The final AndAlso rules
        ' out x1 = x2, which would divide by zero. An x outside x1 to x2 extrapolates.
        If Single.TryParse(Txb_x1.Text, x1) And Single.TryParse(Txb_x.Text, x) And Single.TryParse(Txb_x2.Text, x2) And
           Single.TryParse(Txb_y1.Text, y1) And Single.TryParse(Txb_y2.Text, y2) AndAlso x1 <> x2 Then
            ' With the defaults: 0.1 + 0.5 × 0.1 / 1 = 0.15.
            y = y1 + (x - x1) * (y2 - y1) / (x2 - x1)
            Txb_y.Text = y
        End If
    End Sub

    ''' <summary>
    ''' Interpolates the corner values in x, at y1 and at y2, and then those two in y.
    ''' </summary>
    Private Sub Cal_Bilinear() Handles Txb_x1_.TextChanged, Txb_x_.TextChanged, Txb_x2_.TextChanged, Txb_y1_.TextChanged, Txb_y_.TextChanged,
                                       Txb_y2_.TextChanged, Txb_x1y1.TextChanged, Txb_x2y1.TextChanged, Txb_x1y2.TextChanged, Txb_x2y2.TextChanged
        If Not Flag Then Exit Sub
        Txb_xy.Text = ""
        ' All ten parses run. Both spans must be non-zero, or the divisions below would fail.
        If Single.TryParse(Txb_x1_.Text, x1_) And Single.TryParse(Txb_x_.Text, x_) And Single.TryParse(Txb_x2_.Text, x2_) And
           Single.TryParse(Txb_y1_.Text, y1_) And Single.TryParse(Txb_y_.Text, y_) And Single.TryParse(Txb_y2_.Text, y2_) And
           Single.TryParse(Txb_x1y1.Text, x1y1) And Single.TryParse(Txb_x2y1.Text, x2y1) And Single.TryParse(Txb_x1y2.Text, x1y2) And
           Single.TryParse(Txb_x2y2.Text, x2y2) AndAlso x1_ <> x2_ AndAlso y1_ <> y2_ Then
            Dim At_y1 As Single = x1y1 + (x_ - x1_) * (x2y1 - x1y1) / (x2_ - x1_)
            Dim At_y2 As Single = x1y2 + (x_ - x1_) * (x2y2 - x1y2) / (x2_ - x1_)
            ' With the defaults: 0.182 + 0.5 × 0.113 = 0.2385 at y1, 0.211 + 0.5 × 0.142 = 0.282
            ' at y2, and 0.2385 + 2.5 × 0.0435 / 5 = 0.26025.
            Txb_xy.Text = At_y1 + (y_ - y1_) * (At_y2 - At_y1) / (y2_ - y1_)
        End If
    End Sub

    ''' <summary>
    ''' The results that follow their inputs, worked out once Load has set every default.
    ''' </summary>
    Private Sub Show_Results()
        ' During Load each handler returned early, so these run once Flag is True to fill every
        ' result box from its defaults.
        Unit1_Changed() : Unit2_Changed() : Unit3_Changed() : Unit4_Changed() : Unit5_Changed() : Unit6_Changed() : Unit7_Changed()
        Cal_Linear()
        Cal_Bilinear()
    End Sub
#End Region

    ''' <summary>
    ''' Both buttons close the window.
    ''' </summary>
    Private Sub Button1_Click() Handles Button1.Click, Button2.Click
        Me.Close()
    End Sub

    ' Opens the address that the name of the resource raldavex.ys168.com carries, in the system's
    ' browser; where the system does not take a bare address (Mono on Linux), xdg-open is given it.
    Private Sub LinkLabel1_LinkClicked() Handles LinkLabel1.LinkClicked
        Try
            ' Only a Win32Exception from the first call leads to the second. Any failure of the
            ' second call is not caught here.
            System.Diagnostics.Process.Start("http://raldavex.ys168.com")
        Catch ex As System.ComponentModel.Win32Exception
            System.Diagnostics.Process.Start("xdg-open", "http://raldavex.ys168.com")
        End Try
    End Sub

#Region "English / 中文"
    ' Every text that the window shows in Chinese, with its English: the designer's texts, the
    ' lists', and the messages and result headings of the jobs.
    Dim Text_Language(,) As String = {
        {"国际型钢查询", "Steel sections"}, {"国家列表", "Countries"}, {"型钢类型列表", "Section types"},
        {"型钢型号列表", "Designations"}, {"型钢截面特征", "Section properties"}, {"型钢几何尺寸", "Section geometry"},
        {"参 数 含 义", "Meaning"}, {"参数含义", "Meaning"}, {"更多资源...", "More..."}, {"确  定", "OK"}, {"退  出", "Exit"},
        {"中国", "China"}, {"欧洲", "Europe"}, {"英国", "British"}, {"美国", "USA"}, {"澳大利亚", "Australia"},
        {"印度", "India"}, {"加拿大", "Canada"}, {"日本", "Japan"}, {"南非", "South Africa"},
        {"自定义截面", "Custom section"}, {"截面类型", "Section type"}, {"计算特征", "Calculate"}, {"截面特征", "Properties"},
        {"截面几何尺寸", "Geometry"}, {"截面尺寸", "Dimensions"}, {"H型钢", "H section"}, {"圆管", "Circular hollow"},
        {"矩形管", "Rectangular hollow"}, {"方管", "Square hollow"}, {"截面高度h", "Depth h"}, {"翼缘宽度b", "Flange width b"},
        {"腹板厚度tw", "Web thickness tw"}, {"翼缘厚度tf", "Flange thickness tf"}, {"外径D", "Outside diameter D"},
        {"壁厚t", "Wall thickness t"}, {"截面宽度b", "Width b"},
        {"平面特性", "Plane sections"}, {"矩形", "Rectangle"}, {"中空矩形", "Hollow rectangle"}, {"三角形", "Triangle"},
        {"梯形", "Trapezoid"}, {"圆形", "Circle"}, {"圆环", "Ring"}, {"T形", "T shape"}, {"I形", "I shape"}, {"C形", "C shape"},
        {"L形", "L shape"}, {"输入参数", "Input"}, {"计算结果", "Result"}, {"示意图", "Sketch"}, {"计  算", "Calculate"},
        {"宽度b", "Width b"}, {"宽度b1", "Width b1"}, {"宽度B", "Width B"}, {"宽度C", "Width C"}, {"高度h", "Height h"},
        {"高度h1", "Height h1"}, {"直径d", "Diameter d"}, {"外径d", "Outside diameter d"}, {"内径d1", "Inside diameter d1"},
        {"尺寸d", "Size d"}, {"尺寸h", "Size h"}, {"尺寸k", "Size k"}, {"尺寸H", "Size H"},
        {"面积", "Area"}, {"形心(距左下角)", "Centroid (from the bottom left corner)"}, {"惯性矩", "Second moment of area"},
        {"截面模量", "Section modulus"}, {"回转半径", "Radius of gyration"}, {"上", " top"}, {"下", " bottom"},
        {"左", " left"}, {"右", " right"}, {"请输入有效数值：", "Please enter a valid number: "},
        {"风速转换", "Wind speed"}, {"国外风速数据", "Wind speed data"}, {"风速测量高度", "Height of measurement"},
        {"测量时距", "Averaging time"}, {"重现期", "Return period"}, {"年", "years"}, {"风速", "Wind speed"},
        {"注：1 miles/hour = 0.447 m/s", "Note: 1 miles/hour = 0.447 m/s"}, {"转化为国标风速（风压）", "Convert to the Chinese code"},
        {"计算结果(近似估算，仅供参考)", "Result (approximate, for reference only)"}, {"计算依据", "Basis"},
        {"近似估算，仅供参考", "Approximate, for reference only"}, {"高度换算系数", "Height factor"}, {"时距换算系数", "Averaging time factor"},
        {"重现期换算系数", "Return period factor"}, {"基本风速", "Basic wind speed"}, {"基本风压", "Basic wind pressure"},
        {"单位转换", "Units"}, {"注：1个行单位 = 数值 × 列单位", "Note: 1 row unit = value × column unit"}, {"长度", "Length"},
        {"体积", "Volume"}, {"力", "Force"}, {"应力", "Stress"}, {"质量", "Mass"}, {"重度", "Unit weight"},
        {"插值工具", "Interpolation"}, {"一次插值", "Linear"}, {"二次插值", "Bilinear"},
        {"混凝土", "Concrete"}, {"钢筋面积", "Bar areas"}, {"板筋面积", "Slab bar areas"}, {"强度、弹模", "Strength, modulus"},
        {"梁纵筋最大根数", "Max. bars in beams"}, {"柱纵筋最大根数", "Max. bars in columns"}, {"保护层25mm", "Cover 25mm"},
        {"保护层30mm", "Cover 30mm"}, {"保护层35mm", "Cover 35mm"}, {"保护层40mm", "Cover 40mm"}, {"保护层50mm", "Cover 50mm"},
        {"附加箍筋承载力", "Additional stirrups"}, {"附加吊筋承载力", "Additional hanger bars"}, {"锚固长度", "Anchorage length"},
        {"环境类别", "Exposure classes"},
        {"截面高度", "Depth of section"}, {"宽度（翼缘宽度或肢宽）", "Width (flange width or leg length)"},
        {"腹板厚度", "Web thickness"}, {"翼缘厚度", "Flange thickness"}, {"壁厚或肢厚", "Wall or leg thickness"},
        {"外径", "Outside diameter"}, {"根部圆弧半径", "Root radius"}, {"趾尖圆弧半径", "Toe radius"}, {"每米质量", "Mass per metre"},
        {"截面面积", "Area of section"}, {"绕y-y轴的惯性矩", "Second moment of area about y-y"},
        {"绕z-z轴的惯性矩", "Second moment of area about z-z"}, {"绕y-y轴的弹性截面模量", "Elastic modulus about y-y"},
        {"绕z-z轴的弹性截面模量", "Elastic modulus about z-z"}, {"绕y-y轴的塑性截面模量", "Plastic modulus about y-y"},
        {"绕z-z轴的塑性截面模量", "Plastic modulus about z-z"}, {"绕y-y轴的回转半径", "Radius of gyration about y-y"},
        {"绕z-z轴的回转半径", "Radius of gyration about z-z"}, {"扭转惯性矩", "Torsion constant"}, {"翘曲常数", "Warping constant"},
        {"绕y-y轴的最小弹性截面模量", "Minimum elastic modulus about y-y"}, {"绕z-z轴的最小弹性截面模量", "Minimum elastic modulus about z-z"},
        {"绕主轴u-u的惯性矩", "Second moment of area about the principal axis u-u"},
        {"绕主轴u-u的最小弹性截面模量", "Minimum elastic modulus about the principal axis u-u"},
        {"绕主轴u-u的回转半径", "Radius of gyration about the principal axis u-u"},
        {"绕主轴v-v的惯性矩", "Second moment of area about the principal axis v-v"},
        {"绕主轴v-v的最小弹性截面模量", "Minimum elastic modulus about the principal axis v-v"},
        {"绕主轴v-v的回转半径", "Radius of gyration about the principal axis v-v"},
        {"形心至肢背的距离ey", "Distance from the centroid to the back of the leg, ey"},
        {"形心至肢背的距离ez", "Distance from the centroid to the back of the leg, ez"}}

    ''' <summary>
    ''' The text in the chosen language: its English from Text_Language when Chk_En is ticked.
    ''' </summary>
    Private Function Txt(ByVal Text_Zh As String) As String
        ' The first matching row wins. When English is not chosen, or the text has no entry, the
        ' Chinese comes back unchanged.
        If Chk_En.Checked Then
            For i As Integer = 0 To Text_Language.GetLength(0) - 1
                If Text_Language(i, 0) = Text_Zh Then Return Text_Language(i, 1)
            Next
        End If
        Return Text_Zh
    End Function

    ''' <summary>
    ''' Puts every text of the window, and the items of the two lists that hold Chinese names, into
    ''' the language that Chk_En chooses, keeping what is chosen.
    ''' </summary>
    Private Sub ChangLanguage() Handles Chk_En.CheckedChanged
        ' Clearing Flag keeps Cmb_Country's handler from reloading the tree while Change_Items
        ' refills the list. Restoring it leaves Flag False when called from Load.
        Dim Flag_Old As Boolean = Flag
        Flag = False
        Change_Text(Me)
        ' Change_Items restores each list's selection. Cmb_UserSectionType's handler runs again
        ' with no Flag check and relabels its inputs in the new language.
        Change_Items(Cmb_Country, Array_CountryName)
        Change_Items(Cmb_UserSectionType, UserColumn_Type)
        Flag = Flag_Old
    End Sub

    Private Sub Change_Text(ByVal Parent As Control)
        For Each Ctl As Control In Parent.Controls
            ' Lists and input or result boxes keep what they hold.
            If TypeOf Ctl Is ListControl OrElse TypeOf Ctl Is TextBoxBase Then Continue For
            For i As Integer = 0 To Text_Language.GetLength(0) - 1
                ' A text found in either column is set to Txt of its Chinese, so switching back
                ' and forth works. For example, a label reading Countries becomes 国家列表 when
                ' English is unticked.
                If Ctl.Text = Text_Language(i, 0) Or Ctl.Text = Text_Language(i, 1) Then
                    Ctl.Text = Txt(Text_Language(i, 0))
                    Exit For
                End If
            Next
            ' Recursion reaches controls inside panels and tabs. Skipped lists and text boxes are
            ' not searched.
            Change_Text(Ctl)
        Next
    End Sub

    Private Sub Change_Items(ByVal Cmb As ComboBox, ByVal Names() As String)
        ' Clearing the items sets the index to -1, so the earlier selection is saved first.
        ' Restoring it raises SelectedIndexChanged; -1 is restored as no selection.
        Dim Index As Integer = Cmb.SelectedIndex
        Cmb.Items.Clear()
        For Each Name As String In Names
            Cmb.Items.Add(Txt(Name))
        Next
        Cmb.SelectedIndex = Index
    End Sub
#End Region
End Class
