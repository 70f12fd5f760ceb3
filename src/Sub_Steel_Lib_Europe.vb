Module Sub_Steel_Lib_Europe

    ''' <summary>
    ''' Declared without bounds, so each table stays Nothing until assigned; check before indexing.
    ''' </summary>
    Public IPE_Europe As String(,)
    Public HE_Europe As String(,)
    Public HD_Europe As String(,)
    Public HL_Europe As String(,)
    Public HP_Europe As String(,)
    Public IPN_Europe As String(,)
    Public UPE_Europe As String(,)
    Public UPN_Europe As String(,)
    Public L_Europe As String(,)
    Public L2_Europe As String(,)
    Public CHS_Europe As String(,)
    Public RHS_Europe As String(,)
    Public SHS_Europe As String(,)

    ''' <summary>
    ''' One row a type: the name shown in the tree, its classification and its table.
    ''' </summary>
    Public SteelType_Europe(,) As Object
End Module
