Partial Module Sub_Steel_Lib_British
    'I.Universal Beams

#Region "Declarations of the Section List British"
    ''' Universal Beams - Steel Structures : Part 1: Materials, Design, and Construction
    ''' with Steel Structures Practical Design Studies & Illustrations
    ''' Select from Standard Section Size List
    Public UB_British(,) As String
    ''' Input List of Universal Columns width parallel flange (152 mm to 203 mm) - Steel Structures : Part 1: Materials, Design, and Construction
    ''' with Steel Structures Practical Design Studies & Illustrations
    ''' Select from Standard Section Size List
    Public UC_British(,) As String
    'II.Universal Bearing Piles
    '''Universal Bearing Piles
    Public UBP_British(,) As String
    ''' JOISTS - Reference ECCS Table 3.2(a)
    Public JOISTS_British(,) As String
    ''' Parallel Flange Channels - Reference ECCS Table 3.3 
    Public PFC_British(,) As String
    ''' Joists Heavy UPN Channels UPS Channels - Reference ECCS Table CH
    Public CH_British(,) As String
    ''' Equal angles - Reference ECCS Table L 
    Public L_British(,) As String
    ''' Back to Back Angles - Unequal Angles - Reference ECCS Table L  
    Public L2_British(,) As String
    ''' Rectangular Hollow Sections - Reference ECCS Table 3.5(a) - Reference Hot: SHS  DIN 59410
    Public RHS_Hot_British(,) As String
    ''' Double Rectangular and Double Square Hollow Sections - Cold Formed
    Public RHS_Cold_British(,) As String
    ''' Circular Hollow Sections - Reference ECCS Table 3.4(a)
    Public CHS_Hot_British(,) As String
    ''' Circular Hollow Sections - Reference ECCS Table CFSHS - Reference Cold: ECCS Table CFSHS
    Public CHS_Cold_British(,) As String
    ''' Square Hollow Sections - Reference ECCS Table  SHS - Reference Hot: Square Hollow Structural Sections DIN EN 59410
    Public SHS_Hot_British(,) As String
    ''' Square Hollow Sections - Cold Formed
    Public SHS_Cold_British(,) As String
#End Region

    ''' <summary>
    ''' One row a type: the name shown in the tree, its classification and its table.
    ''' </summary>
    Public SteelType_British(,) As Object


End Module
