Partial Module Sub_Steel_Lib_USA

#Region "Database initialization for USA"


    ''' <summary>
    ''' Each table is a two-dimensional string array and stays Nothing until assigned, so check
    ''' before indexing.
    ''' </summary>
    Public W_USA(,) As String
    Public HP_USA(,) As String
    Public S_USA(,) As String
    Public MC_USA(,) As String
    Public C_USA(,) As String
    Public L_USA(,) As String
    Public L2_USA(,) As String
    Public P_USA(,) As String
    Public Px_USA(,) As String
    Public Pxx_USA(,) As String
    Public RHS_USA(,) As String
    Public SHS_USA(,) As String

    ''' <summary>
    ''' One row a type: the name shown in the tree, its classification and its table.
    ''' </summary>
    Public SteelType_USA(,) As Object

#End Region

End Module
