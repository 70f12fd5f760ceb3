Partial Module Sub_Steel_Lib_Japan

    ''' <summary>
    ''' One row a type: the name shown in the tree, its classification (0 to 8, as ImageList1's keys
    ''' and the Title_* layouts) and its table.
    ''' </summary>
    Public SteelType_Japan(,) As Object

    Sub New()
        SteelType_Japan = {{"H", 0, H_Japan}, {"I", 1, I_Japan}, {"C", 3, C_Japan}, {"L", 4, L_Japan},
                           {"L2", 5, L2_Japan}, {"CHS", 6, CHS_Japan}, {"RHS", 7, RHS_Japan}, {"SHS", 8, SHS_Japan}}
    End Sub

End Module
