<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the window as the program does (Show runs Load) and reads numbers out of its texts.
''' </summary>
Module Window
    Function Open() As Tool_Steel_Data
        Dim Form As New Tool_Steel_Data
        Form.Show()
        Return Form
    End Function

    ''' The number that follows Key in Text, read with the current culture as the window writes it.
    Function Number_After(ByVal Text As String, ByVal Key As String) As Double
        Dim i As Integer = Text.IndexOf(Key)
        Assert.True(i >= 0, "'" & Key & "' not in: " & Text)
        Dim Rest As String = Text.Substring(i + Key.Length).Trim
        Return Double.Parse(Rest.Split(" "c, ControlChars.Lf, ControlChars.Cr)(0))
    End Function

    Sub Near(ByVal Expected As Double, ByVal Actual As Double)
        Assert.True(Math.Abs(Actual - Expected) <= 0.00001 * Math.Abs(Expected), "expected " & Expected & ", got " & Actual)
    End Sub
End Module
