Partial Module Sub_Steel_Lib_India

    ''' <summary>
    ''' Declared without bounds, so this stays Nothing until filled; check before indexing.
    ''' </summary>
    Public L_India(,) As String      ' Equal Angles

    Public ISA_India(,) As String    ' Unequal Angles

    Public L2_India(,) As String    ' Equal Angles - 2 sizes

    Public ISA2_India(,) As String    ' Unequal Angles - 2 sizes

    ''' <summary>
    ''' Module fields are shared program-wide, and any caller can replace the whole table.
    ''' </summary>
    Public UC_India(,) As String       ' Universal Columns

    Public UBP_India(,) As String       ' Universal Bearing Piles - 'H' Piles

    ''' <summary>
    ''' Rectangular string array; use GetLength(0) and GetLength(1) for its dimensions.
    ''' </summary>
    Public JOISTS_India(,) As String

    ''' <summary>
    ''' Entries are text, so numeric section properties need parsing before calculation.
    ''' </summary>
    Public ISJC_India(,) As String


    ''' <summary>
    ''' Stays Nothing until assigned; indexing it earlier throws NullReferenceException.
    ''' </summary>
    Public ISMC_India(,) As String


    ''' <summary>
    ''' Assigning a new array swaps the table for every reader at once.
    ''' </summary>
    Public CH_India(,) As String                'Channels (CH and ISMC)
    Public PFC_India(,) As String                'Channels (PFC)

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
