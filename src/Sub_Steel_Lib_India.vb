Partial Module Sub_Steel_Lib_India

    ''' <summary>
    ''' Declared without bounds, so this stays Nothing until filled; check before indexing.
    ''' </summary>
    Public L_India(,) As String      ' Equal Angles

    Public ISA_India(,) As String    ' Unequal Angles

    Public L2_India(,) As String    ' Equal Angles - 2 sizes

    Public ISA2_India(,) As String    ' Unequal Angles - 2 sizes



End Module
