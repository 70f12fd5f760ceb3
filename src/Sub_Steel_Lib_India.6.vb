Partial Module Sub_Steel_Lib_India

    ''' <summary>
    ''' Assigning a new array swaps the table for every reader at once.
    ''' </summary>
    Public CH_India(,) As String                'Channels (CH and ISMC)
    Public PFC_India(,) As String                'Channels (PFC)


End Module
