Partial Module Sub_Steel_Lib_Canada
    ''' <summary>
    ''' Each table is declared without bounds, so it stays Nothing until assigned; indexing it
    ''' earlier throws NullReferenceException.
    ''' </summary>
    Public W_Canada(,) As String
    Public HP_Canada(,) As String
    Public M_Canada(,) As String
    Public S_Canada(,) As String
    Public MC_Canada(,) As String
    Public C_Canada(,) As String
    Public L_Canada(,) As String
    Public L2_Canada(,) As String
    Public HSS_Round_G40_Canada(,) As String
    Public HSS_Round_A500_Canada(,) As String
    Public HSS_Rect_G40_Canada(,) As String
    Public HSS_Rect_A500_Canada(,) As String
    Public HSS_Square_G40_Canada(,) As String
    Public HSS_Square_A500_Canada(,) As String

    ''' <summary>
    ''' One row a type: the name shown in the tree, its classification and its table.
    ''' </summary>
    Public SteelType_Canada(,) As Object
End Module
