''' <summary>
''' Module fields are shared program-wide; each table stays Nothing until something assigns it.
''' </summary>
Module Sub_Steel_Lib_SouthAfrica
    Public IPE_SouthAfrica(,) As String

    Public UB_SouthAfrica(,) As String

    Public UC_SouthAfrica(,) As String


    Public PC_SouthAfrica(,) As String

    Public C_SouthAfrica(,) As String

    Public L_SouthAfrica(,) As String

    Public L2_SouthAfrica(,) As String


    Public CHS_SouthAfrica(,) As String

    Public RHS_SouthAfrica(,) As String

    Public SHS_SouthAfrica(,) As String

    ''' <summary>
    ''' One row a type: the name shown in the tree, its classification and its table.
    ''' </summary>
    Public SteelType_SouthAfrica(,) As Object
End Module
