Partial Module Sub_Steel_Lib_India

    ''' <summary>
    ''' Rectangular string array; use GetLength(0) and GetLength(1) for its dimensions.
    ''' </summary>
    Public JOISTS_India(,) As String


End Module
