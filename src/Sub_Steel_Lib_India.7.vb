Partial Module Sub_Steel_Lib_India

    Public UB_India(,) As String

    Public ISLB_India(,) As String


    Public ISMB_India(,) As String


    Public ISWB_India(,) As String


    Public ISHB_India(,) As String


    ''' <summary>
    ''' Hot- and cold-formed hollow sections are separate tables, so lookups must choose by forming
    ''' method.
    ''' </summary>
    Public CHS_Hot_India(,) As String

    Public CHS_Cold_India(,) As String

    Public RHS_Hot_India(,) As String

    Public RHS_Cold_India(,) As String

    Public SHS_Hot_India(,) As String

    Public SHS_Cold_India(,) As String


End Module
