Partial Module Sub_Steel_Lib_China

    ''' <summary>
    ''' Declared without bounds, so each table stays Nothing until assigned.
    ''' </summary>
    Public H_China_2024(,) As String
    Public HK_China_2024(,) As String
    Public HW_China(,) As String
    Public HM_China(,) As String
    Public HN_China(,) As String
    Public I_China(,) As String
    Public C_China(,) As String
    Public L_China(,) As String
    Public L2_China(,) As String
    Public P_China(,) As String

    ''' <summary>
    ''' One row a type: the name shown in the tree, its classification and its table.
    ''' </summary>
    Public SteelType_China(,) As Object

End Module
