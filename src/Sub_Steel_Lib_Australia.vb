' Declares module-wide two-dimensional string tables of Australian steel section data, one per
' section family and, for hollow sections, per grade.
Partial Module Sub_Steel_Lib_Australia
    ''' <summary>
    ''' Public module fields, so any code in the project can read or replace them; no bounds are
    ''' fixed here.
    ''' </summary>
    Public UB_Australia(,) As String
    Public UC_Australia(,) As String
    Public WC_Australia(,) As String
    Public WB_Australia(,) As String
    Public SC_Australia(,) As String
    Public LB_Australia(,) As String
    Public SB_Australia(,) As String
    Public HB_Australia(,) As String
    Public PB_Australia(,) As String
    Public TFB_Australia(,) As String
    Public PFC_Australia(,) As String
    Public BP_Australia(,) As String
    Public L_Australia(,) As String
    Public L2_Australia(,) As String
    ''' <summary>
    ''' Split by grade, so a lookup needs both shape and grade.
    ''' </summary>
    Public CHS_Grade250_Australia(,) As String
    Public CHS_Grade350_Australia(,) As String
    Public RHS_Grade350_Australia(,) As String
    Public SHS_Grade350_Australia(,) As String
    Public SHS_Grade450_Australia(,) As String

    ''' <summary>
    ''' One row a type: the name shown in the tree, its classification and its table.
    ''' </summary>
    Public SteelType_Australia(,) As Object

End Module
