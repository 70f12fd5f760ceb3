Partial Module Sub_Steel_Lib_India

    ''' <summary>
    ''' Entries are text, so numeric section properties need parsing before calculation.
    ''' </summary>
    Public ISJC_India(,) As String

End Module
