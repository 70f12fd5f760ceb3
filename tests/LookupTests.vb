''' <summary>
''' Checks the steel-section lookup on the form returned by Open. Picking a country fills the
''' classification tree, picking a classification fills the designation list, and picking a
''' designation fills the property text and both pictures. The shared SteelType_ tables drive every
''' step, so one test swaps SteelType_Japan for a stub and puts it back in Finally. Another test
''' walks every table to confirm that each one holds the columns its drawing reads.
''' </summary>
Public Class LookupTests
    <Fact>
    Sub Japan_H_lists_its_designations_and_shows_the_chosen_one()
        Using Form As Tool_Steel_Data = Open()
            ' Index 7 is Japan, in the same country order as the Countries array below; choosing
            ' it selects the first classification and its first designation with no further input.
            Form.Cmb_Country.SelectedIndex = 7
            Assert.Equal("H", Form.TreeView1.SelectedNode.Text)
            Assert.Equal("H100X50", Form.ListBox_Steel.Text)
            Assert.Contains("h = 100 mm", Form.RichTextBox_Steel.Text)
            Assert.Contains("b = 50 mm", Form.RichTextBox_Steel.Text)
            Assert.Contains("iy = 39.7 mm", Form.RichTextBox_Steel.Text)
            Assert.NotNull(Form.PictureBox_Steel.Image)
            Dim First As Image = Form.Pic_Member1.Image
            Assert.NotNull(First)

            Form.ListBox_Steel.SelectedIndex = 1
            Assert.Contains("b = 100 mm", Form.RichTextBox_Steel.Text)
            ' A new designation must give a new drawing, not reuse the first image.
            Assert.NotSame(First, Form.Pic_Member1.Image)

            ' I_Japan keys its thicknesses t1 and t2: it is drawn all the same.
            Form.TreeView1.SelectedNode = Form.TreeView1.Nodes(1)
            ' Rows 0 and 1 of each table hold headings and units, so row 2 is the first
            ' designation.
            Assert.Equal(I_Japan(2, 0), Form.ListBox_Steel.Text)
            Assert.NotNull(Form.Pic_Member1.Image)
        End Using
    End Sub

    <Fact>
    Sub A_table_with_only_its_headings_shows_an_empty_list_and_nothing_else()
        Dim Japan(,) As Object = SteelType_Japan
        ' Column 1 picks the classification whose drawing is used; the real H table stays at node
        ' 1 so there is content to clear later.
        SteelType_Japan = {{"Empty", 0, Title_I_Parallel}, {"H", 0, H_Japan}}
        Try
            Using Form As Tool_Steel_Data = Open()
                Form.Cmb_Country.SelectedIndex = 7
                Form.TreeView1.SelectedNode = Form.TreeView1.Nodes(1)
                Assert.NotEqual("", Form.RichTextBox_Steel.Text)
                ' Moving from a filled node to an empty one proves that the text and both images
                ' are cleared rather than left over from the previous pick.
                Form.TreeView1.SelectedNode = Form.TreeView1.Nodes(0)
                Assert.Equal(0, Form.ListBox_Steel.Items.Count)
                Assert.Equal("", Form.RichTextBox_Steel.Text)
                Assert.Null(Form.PictureBox_Steel.Image)
                Assert.Null(Form.Pic_Member1.Image)
            End Using
        Finally
            ' SteelType_Japan is shared, so restoring it keeps the stub out of other tests even
            ' when an assert fails.
            SteelType_Japan = Japan
        End Try
    End Sub

    ' The headings that the drawing of each classification reads, "a|b" where either will do.
    Shared ReadOnly Drawn()() As String = {
        New String() {"h", "b", "tw|t1", "tf|t2"}, New String() {"h", "b", "tw|t1", "tf|t2"}, New String() {"h", "b", "tw", "tf"},
        New String() {"h", "b", "tw", "tf"}, New String() {"b", "t"}, New String() {"h", "b", "t"}, New String() {"D", "t"},
        New String() {"h", "b", "t"}, New String() {"b", "t"}}

    <Fact>
    Sub Every_table_holds_the_headings_of_its_classification_and_their_meanings()
        Dim Countries() As Object = {SteelType_China, SteelType_Europe, SteelType_British, SteelType_USA, SteelType_Australia,
                                     SteelType_India, SteelType_Canada, SteelType_Japan, SteelType_SouthAfrica}
        Using Form As Tool_Steel_Data = Open()
            For Each SteelType(,) As Object In Countries
                For i As Integer = 0 To SteelType.GetLength(0) - 1
                    Dim Table(,) As String = SteelType(i, 2)
                    Dim Headings As List(Of String) = Enumerable.Range(0, Table.GetLength(1)).Select(Function(j) Table(0, j).Trim).ToList
                    If Headings.Contains("A") Then Assert.Equal("mm2", Table(1, Headings.IndexOf("A")).Trim)
                    For Each Heading As String In Drawn(SteelType(i, 1))
                        ' IndexOf gives -1 for an absent name, so Max takes whichever alternative
                        ' exists; requiring Col > 0 also rejects column 0, which holds the
                        ' designation.
                        Dim Col As Integer = Heading.Split("|"c).Select(Function(Name) Headings.IndexOf(Name)).Max
                        Assert.True(Col > 0, SteelType(i, 0) & " lacks " & Heading)
                        For Row As Integer = 2 To Table.GetLength(0) - 1
                            ' Val returns 0 for text that is not a number, so a blank or text cell
                            ' fails just as a zero does.
                            Assert.True(Val(Table(Row, Col)) > 0, Table(Row, 0) & ": " & Heading)
                        Next
                    Next
                    ' Show_Meaning is run on every table to show it handles each table's heading
                    ' set without throwing.
                    Form.Show_Meaning(Table)
                Next
            Next
        End Using
    End Sub
End Class
