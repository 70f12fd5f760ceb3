''' <summary>
''' Holds fixed column headings for steel section property tables, one public two-row string array
''' per section family. Row 0 gives each column's symbol and row 1 its unit, so column index k pairs
''' a symbol with its unit and both rows of one table always have equal length. Column 0 labels the
''' row kind ("Designation" or "Unit"), and the section data columns start at index 1.
''' </summary>
Module Sub_Steel_Title
    ''' <summary>
    ''' Eighteen columns; the Channels_Parallel table further down repeats this exact layout.
    ''' </summary>
    Public Title_I_Parallel(,) As String = New String(,) {
        {"Designation", "h", "b", "tw", "tf", "r1", "M", "A", "Iy", "Wely", "Wply", "iy", "Iz", "Welz", "Wplz", "iz", "It", "Iw"},
        {"Unit", "mm", "mm", "mm", "mm", "mm", "kg/m", "mm2", "mm4", "mm3", "mm3", "mm", "mm4", "mm3", "mm3", "mm", "mm4", "mm6"}
        }
    Public Title_I_Taper(,) As String = New String(,) {
        {"Designation", "h", "b", "tw", "tf", "r1", "r2", "M", "A", "Iy", "Wely", "Wply", "iy", "Iz", "Welz", "Wplz", "iz", "It", "Iw"},
        {"Unit", "mm", "mm", "mm", "mm", "mm", "mm", "kg/m", "mm2", "mm4", "mm3", "mm3", "mm", "mm4", "mm3", "mm3", "mm", "mm4", "mm6"}
        }
    Public Title_Channels_Parallel(,) As String = New String(,) {
        {"Designation", "h", "b", "tw", "tf", "r1", "M", "A", "Iy", "Wely", "Wply", "iy", "Iz", "Welz", "Wplz", "iz", "It", "Iw"},
        {"Unit", "mm", "mm", "mm", "mm", "mm", "kg/m", "mm2", "mm4", "mm3", "mm3", "mm", "mm4", "mm3", "mm3", "mm", "mm4", "mm6"}
        }
    Public Title_Channels_Taper(,) As String = New String(,) {
        {"Designation", "h", "b", "tw", "tf", "r1", "r2", "M", "A", "Iy", "Wely", "Wply", "iy", "Iz", "Welz", "Wplz", "iz", "It", "Iw"},
        {"Unit", "mm", "mm", "mm", "mm", "mm", "mm", "kg/m", "mm2", "mm4", "mm3", "mm3", "mm", "mm4", "mm3", "mm3", "mm", "mm4", "mm6"}
        }
    ''' <summary>
    ''' Eighteen columns: a single leg size b, with u and v axis properties listed after y.
    ''' </summary>
    Public Title_Angles_Equal(,) As String = New String(,) {
        {"Designation", "b", "t", "r1", "r2", "M", "A", "Iy", "Wy,min", "iy", "Iu", "Wu,min", "iu", "Iv", "Wv,min", "iv", "It", "ey"},
        {"Unit", "mm", "mm", "mm", "mm", "kg/m", "mm2", "mm4", "mm3", "mm", "mm4", "mm3", "mm", "mm4", "mm3", "mm", "mm4", "mm"}
        }
    ''' <summary>
    ''' Twenty-three columns, adding h plus z-axis properties and ez beside ey.
    ''' </summary>
    Public Title_Angles_Unequal(,) As String = New String(,) {
        {"Designation", "h", "b", "t", "r1", "r2", "M", "A", "Iy", "Wy,min", "iy", "Iz", "Wz,min", "iz", "Iu", "Wu,min", "iu", "Iv", "Wv,min", "iv", "It", "ez", "ey"},
        {"Unit", "mm", "mm", "mm", "mm", "mm", "kg/m", "mm2", "mm4", "mm3", "mm", "mm4", "mm3", "mm", "mm4", "mm3", "mm", "mm4", "mm3", "mm", "mm4", "mm", "mm"}
        }

    ''' <summary>
    ''' Ten columns: D and t size the section and only y-axis properties are listed.
    ''' </summary>
    Public Title_CHS(,) As String = New String(,) {
        {"Designation", "D", "t", "M", "A", "Iy", "Wely", "Wply", "iy", "It"},
        {"Unit", "mm", "mm", "kg/m", "mm2", "mm4", "mm3", "mm3", "mm", "mm4"}
        }
    Public Title_RHS(,) As String = New String(,) {
        {"Designation", "h", "b", "t", "r1", "M", "A", "Iy", "Wely", "Wply", "iy", "Iz", "Welz", "Wplz", "iz", "It"},
        {"Unit", "mm", "mm", "mm", "mm", "kg/m", "mm2", "mm4", "mm3", "mm3", "mm", "mm4", "mm3", "mm3", "mm", "mm4"}
        }
    ''' <summary>
    ''' Eleven columns: one side size b and only y-axis properties, unlike the sixteen-column RHS
    ''' table with its z-axis set.
    ''' </summary>
    Public Title_SHS(,) As String = New String(,) {
        {"Designation", "b", "t", "r1", "M", "A", "Iy", "Wely", "Wply", "iy", "It"},
        {"Unit", "mm", "mm", "mm", "kg/m", "mm2", "mm4", "mm3", "mm3", "mm", "mm4"}
        }
End Module
