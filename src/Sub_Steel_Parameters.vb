''' <summary>
''' Holds the lookup tables behind per-country design choices, plus shared drawing resources. The
''' tables cover steel grades with parallel yield and ultimate strength arrays, bolt sizes and
''' grades, anchor sizes, weld electrodes, allowed bolt row and column counts, and connection and
''' weld type labels. Grade arrays line up by index, so the grade at position i has its strengths at
''' position i of the matching fy and fu arrays. The AllCountries arrays gather each country's array
''' in a fixed order, so one country index selects a whole set.
''' </summary>
Module Sub_Steel_Parameters

    ''' <summary>
    ''' Index i pairs with index i in fy_China and fu_China; for example, Q345 at index 1 gives 345
    ''' and 470.
    ''' </summary>
    Public SteelGrade_China() As String = {"Q235", "Q345", "Q390"}
    Public fy_China() As Single = {235, 345, 390}
    Public fu_China() As Single = {370, 470, 490}

    Public SteelGrade_Europe() As String = {"S235", "S275", "S355", "S460"}
    Public fy_Europe() As Single = {235, 275, 355, 440}
    Public fu_Europe() As Single = {360, 430, 490, 550}


    Public SteelGrade_British() As String = {"S275", "S355", "S460"}
    Public fy_British() As Single = {275, 355, 440}
    Public fu_British() As Single = {430, 490, 550}

    Public SteelGrade_USA() As String = {"AS_1163 C250", "AS_1163 C350", "AS_1163 C450"}
    Public fy_USA() As Single = {250, 350, 450}
    Public fu_USA() As Single = {320, 430, 500}

    ''' <summary>
    ''' Country order is China 0, Europe 1, British 2, USA 3. These fields are declared without As,
    ''' so they are Object-typed arrays of arrays that are read through late binding.
    ''' </summary>
    Public SteelGrade_AllCountries = {SteelGrade_China, SteelGrade_Europe, SteelGrade_British, SteelGrade_USA}
    Public fy_AllCountries = {fy_China, fy_Europe, fy_British, fy_USA}
    Public fu_AllCountries = {fu_China, fu_Europe, fu_British, fu_USA}


    Public BoltType_China() As String = {"M16", "M20", "M22", "M24", "M27", "M30"}
    Public BoltGrade_China() As String = {"8.8", "10.9"}

    Public BoltType_Europe() As String = {"M16", "M20", "M22", "M24", "M27", "M30"}
    Public BoltGrade_Europe() As String = {"4.6", "4.8", "5.6", "5.8", "6.8", "8.8", "10.9"}

    Public BoltType_British() As String = {"M16", "M20", "M22", "M24", "M27", "M30"}
    Public BoltGrade_British() As String = {"4.6", "8.8", "10.9"}

    ''' <summary>
    ''' Only three country entries exist here and in the anchor and electrode groups, so country
    ''' index 3 falls outside these arrays.
    ''' </summary>
    Public BoltType_AllCountries = {BoltType_China, BoltType_Europe, BoltType_British}
    Public BoltGrade_AllCountries = {BoltGrade_China, BoltGrade_Europe, BoltGrade_British}


    Public AnchorType_China() As String = {"M16", "M20", "M24", "M27", "M30", "M33", "M36", "M39", "M42", "M45", "M48", "M52", "M56", "M60"}
    Public AnchorType_Europe() As String = {"M16", "M20", "M24", "M27", "M30", "M33", "M36", "M39", "M42", "M45", "M48", "M52", "M56", "M60"}
    Public AnchorType_British() As String = {"M16", "M20", "M24", "M27", "M30", "M33", "M36", "M39", "M42", "M45", "M48", "M52", "M56", "M60"}
    Public AnchorType_AllCountries = {AnchorType_China, AnchorType_Europe, AnchorType_British}

    ''' <summary>
    ''' Integer literals are converted to strings when stored, so the entries are "2" through "8".
    ''' </summary>
    Public Rows_Bolt() As String = {2, 3, 4, 5, 6, 7, 8}
    Public Rows_Bolt_CHSColumn() As String = {4, 5, 6, 7, 8, 9, 10, 11, 12}
    Public Rows_InnerBolt_Moment() As String = {1, 2, 3, 4, 5, 6, 7, 8}

    Public Num_Bolts_HollowSection() As String = {4, 6, 8, 10, 12, 14, 16}
    Public Rows_Bolt_wp_Bearing() As String = {1}
    Public Rows_Bolt_wp_NonBearing() As String = {1, 2, 3, 4}
    Public Rows_Bolt_wp_NonBearing2() As String = {2, 3, 4, 5, 6, 7, 8}

    ''' <summary>
    ''' Cols_Bolt2 and Cols_Bolt3 each keep only one of the two column counts in Cols_Bolt.
    ''' </summary>
    Public Cols_Bolt() As String = {1, 2}
    Public Cols_Bolt2() As String = {2}
    Public Cols_Bolt3() As String = {1}

    Public ConnectionType_CHS() As String = {"T型连接(Tee)", "槽插式(Slotted)"}

    Public ElectrodeType_China() As String = {"E43", "E50", "E55"}
    Public ElectrodeType_Europe() As String = {"E35", "E42", "E55", "E62"}
    Public ElectrodeType_British() As String = {"E35", "E42", "E50"}

    ''' <summary>
    ''' The labels are fillet weld and full-penetration weld; the _Fillet and 2 variants each offer
    ''' just one of them.
    ''' </summary>
    Public WeldType_BCF_Moment() As String = {"角焊缝", "全熔透焊缝"}
    Public WeldType_BCF_Moment_Fillet() As String = {"角焊缝"}
    Public WeldType_BCF_Moment2() As String = {"全熔透焊缝"}

    Public ElectrodeType_AllCountries = {ElectrodeType_China, ElectrodeType_Europe, ElectrodeType_British}

    ''' <summary>
    ''' The font, pens and brushes are created once when the module loads and are shared
    ''' module-wide.
    ''' </summary>
    Public Font_Dim As Font = New Font("Calibri", 11, FontStyle.Bold)
    Public π As Single = 3.1415926
    Public Pen_Dim_Size As Drawing.Pen = New Drawing.Pen(Color.Brown, 1)
    Public Pen_Dim_Size_EndLine As Drawing.Pen = New Drawing.Pen(Color.Brown, 1)
    Public Pen_Dim_Size_Red As Drawing.Pen = New Drawing.Pen(Color.Magenta, 1)
    Public Pen_Dim_Size_EndLine_Red As Drawing.Pen = New Drawing.Pen(Color.Magenta, 1)
    Public Brush_Text_Dim As Drawing.Brush = New SolidBrush(Color.Brown)
    ''' <summary>
    ''' The fill is light blue (RGB 7F, BF, FF) with alpha 250 out of 255, so it is nearly opaque.
    ''' </summary>
    Public Brush_Fill As Drawing.Brush = New SolidBrush(Color.FromArgb(250, Color.FromArgb(&H7F, &HBF, &HFF)))
    Public Brush_Fill2 As Drawing.Brush = New SolidBrush(Color.White)
    Public Pen_OutLine As Drawing.Pen = New Drawing.Pen(Color.Blue, 1)

End Module
