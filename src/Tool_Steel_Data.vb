<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tool_Steel_Data
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Dim at class level declares Private instance fields, so each open instance of this form
    ''' keeps its own copy of this state.
    ''' </summary>
    Dim Array_CountryName() As String = {"中国", "欧洲", "英国", "美国", "澳大利亚", "印度", "加拿大", "日本", "南非"}
    Dim Num_Country As Integer
    ''' <summary>
    ''' Elements typed Object must be converted before they can be used as a specific type. A
    ''' conversion that does not match the stored value throws InvalidCastException at run time, not
    ''' at compile time.
    ''' </summary>
    Dim Array_SteelType(8) As Object
    Dim Index_Country As Integer
    Dim Index_SteelType As Integer
    Dim Index_OneSteel As Integer
    Dim Name_SteelType As String
    Dim Index_Classify As Integer
    ''' <summary>
    ''' Array fields start as Nothing. Reading an element or a bound before the array is assigned
    ''' throws NullReferenceException. Data_Current is a two-dimensional String array, so its
    ''' numbers must be parsed before any arithmetic.
    ''' </summary>
    Dim Data_Current(,) As String
    Dim Designation_Current() As String
    Dim Units_Current() As String
    Dim Data_OneSteel() As String
    ''' <summary>
    ''' In Visual Basic .NET every name in a Dim list takes the trailing As type, so x1 and x2 are
    ''' both Single, not just x2. The same holds for every multi-name line below.
    ''' </summary>
    Dim x1, x2 As Single
    Dim x, y1, y2 As Single
    Dim y As Single
    Dim x1_, x2_ As Single
    Dim x_, y1_, y2_ As Single
    Dim y_ As Single
    ''' <summary>
    ''' Single values carry about seven significant digits, so 1234.5678 is held as 1234.568.
    ''' Anything computed from these fields inherits that precision.
    ''' </summary>
    Dim x1y1, x2y1, x1y2, x2y2 As Single
    ''' <summary>
    ''' The digit pairs in these names follow the same numbering as the Cmb, Txb and Dgv controls
    ''' above, from 1_1 through 7_2. Keep that numbering aligned across all of them when a group is
    ''' added or removed.
    ''' </summary>
    Dim Num1_1 As Single
    Dim Num1_2 As Single
    Dim Num2_1 As Single
    Dim Num2_2 As Single
    Dim Num3_1 As Single
    Dim Num3_2 As Single
    Dim Num4_1 As Single
    Dim Num4_2 As Single
    Dim Num5_1 As Single
    Dim Num5_2 As Single
    Dim Num6_1 As Single
    Dim Num6_2 As Single
    Dim Num7_1 As Single
    Dim Num7_2 As Single
    ''' <summary>
    ''' Integer fields start at 0, which is also the first valid position in a list or combo box. A
    ''' 0 alone cannot tell a field that was never set from one that holds the first item.
    ''' </summary>
    Dim Index1_1 As Integer
    Dim Index1_2 As Integer
    Dim Index2_1 As Integer
    Dim Index2_2 As Integer
    Dim Index3_1 As Integer
    Dim Index3_2 As Integer
    Dim Index4_1 As Integer
    Dim Index4_2 As Integer
    Dim Index5_1 As Integer
    Dim Index5_2 As Integer
    Dim Index6_1 As Integer
    Dim Index6_2 As Integer
    Dim Index7_1 As Integer
    Dim Index7_2 As Integer
    Dim Unit_All(6) As Object
    Dim Factor_All(6) As Object
    Dim UserColumn_Type() As String = {"H型钢", "圆管", "矩形管", "方管"}
    Dim Rows As Integer
    Dim Cols As Integer
    Dim Name_List() As String
    Dim Index_SteelType_User As Integer
    Dim Array_UserColumn_Current(,) As String
    ''' <summary>
    ''' Visual Basic names are not case-sensitive, so B_7 and b_7 would be one identifier. Upper and
    ''' lower case letters here cannot hold two different dimensions, and a new field that differs
    ''' from one of these only in case will not compile.
    ''' </summary>
    Dim b_1, h_1, b_2, b1_2, h_2, h1_2, b_3, h_3, b1_4, b_4, h_4, d_5 As Single
    Dim d_6, d1_6 As Single
    Dim B_7, C_7, d_7, h_7, B_8, b0_8, C_8, d_8, h_8 As Single
    Dim k_8 As Single
    Dim B_9, C_9, d_9, h_9, B_10, C_10, H_10, d_10 As Single
    ''' <summary>
    ''' These tables and name lists hold String values. Parsing with CDbl, CSng or Single.Parse
    ''' follows the current culture's decimal separator unless a culture is passed, so "1.5" and
    ''' "1,5" can read differently on different machines.
    ''' </summary>
    ' Column 1 brings a speed measured at the height of column 0 (m) to 10 m in open country:
    ' the power law (10 / z) ^ 0.15 of terrain B of the Chinese load code.
    Dim Array_Height(,) As String = {{"5", "1.1096"}, {"10", "1"}, {"15", "0.941"}, {"20", "0.9013"}, {"30", "0.8481"},
                                     {"40", "0.8123"}, {"50", "0.7855"}, {"60", "0.7643"}, {"80", "0.732"}, {"100", "0.7079"}}
    ' Column 1 brings a speed averaged over the time of column 0 to a 10-minute mean: the inverse
    ' of the ratios to the 10-minute mean in the commentary of the Chinese load code (3s taken as
    ' its instantaneous gust, 1.50).
    Dim Array_TimeSpace(,) As String = {{"1h", "1.0638"}, {"10min", "1"}, {"5min", "0.9346"}, {"2min", "0.8621"}, {"1min", "0.8333"},
                                        {"30s", "0.7937"}, {"20s", "0.7812"}, {"10s", "0.7407"}, {"5s", "0.7194"}, {"3s", "0.6667"}}
    Dim Name_Height(9) As String
    Dim Name_TimeSpace(9) As String
    ''' <summary>
    ''' PI is a Single field and holds 0 until code assigns it, so a formula that reads it before
    ''' then gets zero. As a Single it keeps about seven significant digits: Math.PI,
    ''' 3.14159265358979, narrows to 3.141593 when stored here.
    ''' </summary>
    Dim PI As Single
    ''' <summary>
    ''' A Boolean field starts as False until code sets it.
    ''' </summary>
    Dim Flag As Boolean
End Class
