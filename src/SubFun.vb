' Helpers for a 2D drawing with a y-up model space, drawn onto a GDI+ Graphics surface. Polar, the
' two mirror functions, MidPt and Get_xy_max_min build points and bounds in model units. TransCord
' maps a model point to picture pixels by scaling by Ratio about a model centre and flipping y.
' The two Draw_Dimension routines place every point in model units, convert them all with
' TransCord, then draw the dimension line, arrowheads, end ticks and formatted size text.
Imports System.Math

Module SubFun
    ''' <summary>
    ''' Returns the point Len away from Pt_Start along Angle, with y increasing upward; callers in
    ''' this module pass angles such as 0, 90 and 180 plus or minus offsets.
    ''' </summary>
    Function Polar(Pt_Start, Len, Angle)
        Dim x, y As Single
        x = Pt_Start.x + Len * Cos(Angle * π / 180)
        y = Pt_Start.y + Len * Sin(Angle * π / 180)
        Return New PointF(x, y)
    End Function
    ''' <summary>
    ''' Reflects across the vertical line x = Pt_Mid.x and keeps y, so x = 3 with xm = 5 gives 2 * 5
    ''' - 3 = 7.
    ''' </summary>
    Function Mirror_y(Pt_Input, Pt_Mid)
        Dim x, y, xm As Single
        x = Pt_Input.x
        y = Pt_Input.y
        xm = Pt_Mid.x
        x = 2 * xm - x
        Return New PointF(x, y)
    End Function
    ''' <summary>
    ''' Reflects across the horizontal line y = Pt_Mid.y and keeps x.
    ''' </summary>
    Function Mirror_x(Pt_Input, Pt_Mid)
        Dim x, y, ym As Single
        x = Pt_Input.x
        y = Pt_Input.y
        ym = Pt_Mid.y
        y = 2 * ym - y
        Return New PointF(x, y)
    End Function
    ''' <summary>
    ''' Returns {MinX, MaxX, MinY, MaxY} in that order; an empty array fails at the first element,
    ''' since the bounds are seeded from index 0.
    ''' </summary>
    Function Get_xy_max_min(Array_AllPts)
        Dim x, y, MaxX, MinX, MaxY, MinY As Single
        Dim Pt As PointF
        Dim i
        Pt = Array_AllPts(0)
        MaxX = Pt.x : MinX = Pt.x : MaxY = Pt.y : MinY = Pt.y
        For i = 0 To Array_AllPts.Length - 1
            Pt = Array_AllPts(i)
            x = Pt.x : y = Pt.y
            If x < MinX Then
                MinX = x
            End If
            If y < MinY Then
                MinY = y
            End If
            If x > MaxX Then
                MaxX = x
            End If
            If y > MaxY Then
                MaxY = y
            End If
        Next
        Return {MinX, MaxX, MinY, MaxY}

    End Function
    Function MidPt(Pt1, Pt2)
        Dim x, y As Single
        x = Pt1.x
        y = Pt1.y
        Dim xm, ym As Single
        xm = Pt2.x
        ym = Pt2.y
        Return New PointF((x + xm) / 2, (y + ym) / 2)
    End Function
    ''' <summary>
    ''' Model to screen: the model centre lands at the picture centre, and y is negated because
    ''' screen y grows downward; Ratio 2, centre (10, 10), picture 200 x 100 maps (15, 20) to (110,
    ''' 30).
    ''' </summary>
    Function TransCord(Pt_Input, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Dim x, y As Single
        x = Pt_Input.X
        y = Pt_Input.Y
        Dim xt, yt As Single
        xt = (x - x_center) * Ratio + Width_Pic / 2
        yt = -(y - y_center) * Ratio + Height_Pic / 2
        Return New PointF(xt, yt)
    End Function
    ''' <summary>
    ''' Fills a triangle whose tip is endPointF, pointing along start to end; the two base corners
    ''' lie arrowSize away at theta plus and minus 150 degrees, and a zero-length segment gives
    ''' theta 0, so the tip points along +x.
    ''' </summary>
    Sub DrawArrow_x(ByVal g As Graphics, ByVal startPointF As PointF, ByVal endPointF As PointF, ByVal arrowSize As Single, ByVal color As Color)
        Dim ab As Single = endPointF.X - startPointF.X
        Dim cd As Single = endPointF.Y - startPointF.Y

        Dim theta As Single = Atan2(cd, ab)
        Dim beta As Single = theta + Math.PI / 6 * 5
        Dim alpha As Single = theta - Math.PI / 6 * 5

        Dim p1 As PointF = New PointF(endPointF.X + arrowSize * Cos(beta),
                                      endPointF.Y + arrowSize * Sin(beta))
        Dim p2 As PointF = New PointF(endPointF.X + arrowSize * Cos(alpha),
                                      endPointF.Y + arrowSize * Sin(alpha))
        Using sb As New SolidBrush(color)
            Dim points() As PointF = {endPointF, p1, p2}
            g.FillPolygon(sb, points)
        End Using
    End Sub
    ''' <summary>
    ''' Same triangle geometry as DrawArrow_x, reachable only inside this module.
    ''' </summary>
    Private Sub DrawArrow_y(ByVal g As Graphics, ByVal startPointF As PointF, ByVal endPointF As PointF, ByVal arrowSize As Single, ByVal color As Color)


        Dim ab As Single = endPointF.X - startPointF.X


        Dim cd As Single = endPointF.Y - startPointF.Y


        Dim theta As Single = Atan2(cd, ab)



        Dim beta As Single = theta + Math.PI / 6 * 5
        Dim alpha As Single = theta - Math.PI / 6 * 5


        Dim p1 As PointF = New PointF(endPointF.X + arrowSize * Cos(beta),
                                      endPointF.Y + arrowSize * Sin(beta))
        Dim p2 As PointF = New PointF(endPointF.X + arrowSize * Cos(alpha),
                                      endPointF.Y + arrowSize * Sin(alpha))


        Using sb As New SolidBrush(color)

            Dim points() As PointF = {endPointF, p1, p2}
            g.FillPolygon(sb, points)
        End Using
    End Sub
    ''' <summary>
    ''' Fills the same triangle as DrawArrow_x and uses the pen only for its colour; no outline is
    ''' stroked.
    ''' </summary>
    Sub DrawArrowWithBorder(g As Graphics, startPointF As PointF, endPointF As PointF, arrowSize As Single, pen As Pen)
        Dim ab As Single = endPointF.X - startPointF.X


        Dim cd As Single = endPointF.Y - startPointF.Y


        Dim theta As Single = Atan2(cd, ab)

        Dim theta_1 As Single = theta + Math.PI / 6 * 5
        Dim theta_2 As Single = theta - Math.PI / 6 * 5


        Dim p1 As PointF = New PointF(endPointF.X + arrowSize * Cos(theta_1),
                                      endPointF.Y + arrowSize * Sin(theta_1))
        Dim p2 As PointF = New PointF(endPointF.X + arrowSize * Cos(theta_2),
                                      endPointF.Y + arrowSize * Sin(theta_2))


        Using sb As New SolidBrush(pen.Color)

            Dim points() As PointF = {endPointF, p1, p2}
            g.FillPolygon(sb, points)
        End Using
    End Sub
    Sub Draw_Dimension_x(Form1, g, Pt_Left, Pt_Right, Size_Member, Format_Str, Judge_Low, Pen_Dim_Size, Pen_Dim_Size_EndLine, Brush_Text_Dim, Gap_Outline_Dim, Gap_Dim_Text, Ratio, x_center, y_center, Width_Pic, Height_Pic)


        Dim Angle_Stru As Single
        Dim h_PtArrow_Dim As Single = 5
        Dim w_Text, h_Text As Single
        Dim Pt_Dimin1, Pt_Dimin2, Pt_Dimin3, Pt_Dimin4 As PointF
        Dim Pt_Dimtext_Left As PointF
        ' Text size is measured in pixels and divided by Ratio, so it can be laid out in model
        ' units alongside the other points before the transform.
        w_Text = g.MeasureString(Format(Size_Member, Format_Str), Font_Dim).Width : w_Text = w_Text / Ratio
        h_Text = g.MeasureString(Format(Size_Member, Format_Str), Font_Dim).Height : h_Text = h_Text / Ratio
        Angle_Stru = 0


        ' Only "Low", "low" and "l" select this branch, and any other value such as "L" takes the
        ' Else; with Gap 8, the ticks here run from 4 above the line to 2 below, and in the Else
        ' from 2 above to 4 below.
        If Judge_Low = "Low" Or Judge_Low = "low" Or Judge_Low = "l" Then
            Pt_Dimin1 = Polar(Pt_Left, 2 * Gap_Outline_Dim / 4, Angle_Stru + 90)
            Pt_Dimin2 = Polar(Pt_Left, 1 * Gap_Outline_Dim / 4, Angle_Stru - 90)
            Pt_Dimin3 = Polar(Pt_Right, 2 * Gap_Outline_Dim / 4, Angle_Stru + 90)
            Pt_Dimin4 = Polar(Pt_Right, 1 * Gap_Outline_Dim / 4, Angle_Stru - 90)
        Else
            Pt_Dimin1 = Polar(Pt_Left, 1 * Gap_Outline_Dim / 4, Angle_Stru + 90)
            Pt_Dimin2 = Polar(Pt_Left, 2 * Gap_Outline_Dim / 4, Angle_Stru - 90)
            Pt_Dimin3 = Polar(Pt_Right, 1 * Gap_Outline_Dim / 4, Angle_Stru + 90)
            Pt_Dimin4 = Polar(Pt_Right, 2 * Gap_Outline_Dim / 4, Angle_Stru - 90)

        End If
        ' Moves right by half the size minus half the text width, which centres the text when
        ' Size_Member equals the Pt_Left to Pt_Right distance, then moves up one text height so
        ' the string's top-left anchor puts its bottom edge on the line.
        Pt_Dimtext_Left = Polar(Polar(Pt_Left, Size_Member / 2 - w_Text / 2, 0), h_Text, 90)
        ' The text and tick points above are taken from the model-space Pt_Left, so these
        ' conversions must come after them; the parameters are overwritten with pixel coordinates
        ' from here on.
        Pt_Left = TransCord(Pt_Left, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_Right = TransCord(Pt_Right, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_Dimtext_Left = TransCord(Pt_Dimtext_Left, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_Dimin1 = TransCord(Pt_Dimin1, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_Dimin2 = TransCord(Pt_Dimin2, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_Dimin3 = TransCord(Pt_Dimin3, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_Dimin4 = TransCord(Pt_Dimin4, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        ' Arrow size is applied after TransCord, so it is in pixels and does not scale with Ratio.
        Call DrawArrow_x(g, Pt_Left, Pt_Right, h_PtArrow_Dim, Pen_Dim_Size.Color)
        Call DrawArrow_x(g, Pt_Right, Pt_Left, h_PtArrow_Dim, Pen_Dim_Size.Color)
        g.DrawLine(Pen_Dim_Size, Pt_Left, Pt_Right)
        g.DrawLine(Pen_Dim_Size_EndLine, Pt_Dimin1, Pt_Dimin2)
        g.DrawLine(Pen_Dim_Size_EndLine, Pt_Dimin3, Pt_Dimin4)
        g.DrawString(Format(Size_Member, Format_Str), Font_Dim, Brush_Text_Dim, Pt_Dimtext_Left.X, Pt_Dimtext_Left.Y)


    End Sub
    Sub Draw_Dimension_y(Form1, g, Pt_Low, Pt_Up, Size_Member, Format_Str, Judge_Right, Pen_Dim_Size, Pen_Dim_Size_EndLine, Brush_Text_Dim, Gap_Outline_Dim, Gap_Dim_Text, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Dim Angle_Stru As Single
        Dim h_PtArrow_Dim As Single = 4
        Dim w_Text, h_Text As Single
        Dim Pt_Dimin1, Pt_Dimin2, Pt_Dimin3, Pt_Dimin4, Pt_DimText_Mid As PointF
        w_Text = g.MeasureString(Format(Size_Member, Format_Str), Font_Dim).Width : w_Text = w_Text / Ratio
        h_Text = g.MeasureString(Format(Size_Member, Format_Str), Font_Dim).Height : h_Text = h_Text / Ratio

        ' With the structure angle at 90, Polar at Angle_Stru + 90 moves toward -x and at
        ' Angle_Stru - 90 toward +x, so the ticks are horizontal.
        Angle_Stru = 90

        ' "Right", "right" or "r" make each tick reach 2/4 of the gap toward -x and 1/4 toward +x;
        ' any other value reverses the proportions.
        If Judge_Right = "Right" Or Judge_Right = "right" Or Judge_Right = "r" Then
            Pt_Dimin1 = Polar(Pt_Low, 2 * Gap_Outline_Dim / 4, Angle_Stru + 90)
            Pt_Dimin2 = Polar(Pt_Low, 1 * Gap_Outline_Dim / 4, Angle_Stru - 90)
            Pt_Dimin3 = Polar(Pt_Up, 2 * Gap_Outline_Dim / 4, Angle_Stru + 90)
            Pt_Dimin4 = Polar(Pt_Up, 1 * Gap_Outline_Dim / 4, Angle_Stru - 90)
        Else

            Pt_Dimin1 = Polar(Pt_Low, 1 * Gap_Outline_Dim / 4, Angle_Stru + 90)
            Pt_Dimin2 = Polar(Pt_Low, 2 * Gap_Outline_Dim / 4, Angle_Stru - 90)
            Pt_Dimin3 = Polar(Pt_Up, 1 * Gap_Outline_Dim / 4, Angle_Stru + 90)
            Pt_Dimin4 = Polar(Pt_Up, 2 * Gap_Outline_Dim / 4, Angle_Stru - 90)
        End If
        ' Moves up from Pt_Low by half the size less half the text width, then one text height
        ' toward -x, so the rotated text sits centred beside the line.
        Pt_DimText_Mid = Polar(Polar(Pt_Low, Size_Member / 2 - w_Text / 2, 90), h_Text, 180)
        Pt_Low = TransCord(Pt_Low, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_Up = TransCord(Pt_Up, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_DimText_Mid = TransCord(Pt_DimText_Mid, Ratio, x_center, y_center, Width_Pic, Height_Pic)

        Pt_Dimin1 = TransCord(Pt_Dimin1, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_Dimin2 = TransCord(Pt_Dimin2, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_Dimin3 = TransCord(Pt_Dimin3, Ratio, x_center, y_center, Width_Pic, Height_Pic)
        Pt_Dimin4 = TransCord(Pt_Dimin4, Ratio, x_center, y_center, Width_Pic, Height_Pic)

        Call DrawArrow_y(g, Pt_Low, Pt_Up, h_PtArrow_Dim, Pen_Dim_Size.Color)
        Call DrawArrow_y(g, Pt_Up, Pt_Low, h_PtArrow_Dim, Pen_Dim_Size.Color)
        g.DrawLine(Pen_Dim_Size, Pt_Low, Pt_Up)
        g.DrawLine(Pen_Dim_Size_EndLine, Pt_Dimin1, Pt_Dimin2)
        g.DrawLine(Pen_Dim_Size_EndLine, Pt_Dimin3, Pt_Dimin4)
        g.DrawLine(Pen_Dim_Size, Pt_Low, Pt_Up)


        ' Rotating by -90 about the anchor turns the string's x axis upward and its y axis toward
        ' +x on screen, so the text reads bottom to top and its height spans the h_Text gap back
        ' to the line.
        g.TranslateTransform(Pt_DimText_Mid.X, Pt_DimText_Mid.Y)
        g.RotateTransform(-90)
        g.DrawString(Format(Size_Member, Format_Str), Font_Dim, Brush_Text_Dim, 0, 0)
        ' ResetTransform clears every transform on g, including any the caller set before calling
        ' this routine.
        g.ResetTransform()
    End Sub


End Module
