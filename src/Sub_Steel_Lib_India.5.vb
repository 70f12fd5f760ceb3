Partial Module Sub_Steel_Lib_India

    ''' <summary>
    ''' Stays Nothing until assigned; indexing it earlier throws NullReferenceException.
    ''' </summary>
    Public ISMC_India(,) As String

End Module
