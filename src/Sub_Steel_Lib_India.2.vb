Partial Module Sub_Steel_Lib_India

    ''' <summary>
    ''' Module fields are shared program-wide, and any caller can replace the whole table.
    ''' </summary>
    Public UC_India(,) As String       ' Universal Columns

    Public UBP_India(,) As String       ' Universal Bearing Piles - 'H' Piles



End Module
