''' <summary>
''' Draws one of ten GDI+ sample figures onto PictureBox1 when Button1 is clicked, picked by
''' whichever of RadioButton1 to RadioButton10 is checked. Each click builds its own Graphics, dark
''' blue pen and brush, draws, then disposes them, so no drawing state carries between clicks.
''' Figures pile up on one another until Button2 paints the box white, and Button3 ends the program.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Drawing goes through CreateGraphics, so it lands on screen only and is not redrawn when the
    ''' control repaints.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim TheColor As Color = Color.DarkBlue
        Dim g As Graphics = PictureBox1.CreateGraphics
        Dim i As Integer
        Dim p As New Pen(TheColor, 2)
        Dim sb As New SolidBrush(TheColor)
        Dim x2, y2 As Integer
        x2 = PictureBox1.Width
        y2 = PictureBox1.Height
        ' If no button is checked, i stays 0, no Case matches, and nothing is drawn; if several
        ' were checked, the last test wins.
        If RadioButton1.Checked Then i = 1
        If RadioButton2.Checked Then i = 2
        If RadioButton3.Checked Then i = 3
        If RadioButton4.Checked Then i = 4
        If RadioButton5.Checked Then i = 5
        If RadioButton6.Checked Then i = 6
        If RadioButton7.Checked Then i = 7
        If RadioButton8.Checked Then i = 8
        If RadioButton9.Checked Then i = 9
        If RadioButton10.Checked Then i = 10

        Select Case i
            Case 1
                ' Joins opposite corners, so for a 400 by 300 box the lines run (0,0) to (400,300)
                ' and (0,300) to (400,0).
                g.DrawLine(p, 0, 0, x2, y2)
                g.DrawLine(p, 0, y2, x2, 0)
            Case 2
                ' Coordinates here and below are fixed pixels, not scaled to the box, so a small
                ' box clips them.
                Dim re1 As New Rectangle(30, 20, 100, 150)
                Dim re2 As New Rectangle(150, 100, 150, 200)
                g.DrawRectangle(p, re1)
                g.FillRectangle(sb, re2)
            Case 3
                ' Creating a FontFamily for a font not installed on the machine throws, so this
                ' case needs that font present.
                Dim family1 As New FontFamily("標楷體")
                Dim font1 As New Font(family1, 24, FontStyle.Bold)
                g.DrawString("歡迎使用GDI+繪圖", font1, sb, 20, 50)
                font1.Dispose()
                family1.Dispose()
            Case 4
                Dim p1(2) As Point
                p1(0) = New Point(20, 250)
                p1(1) = New Point(20, 50)
                p1(2) = New Point(100, 150)
                Dim p2(2) As Point
                p2(0) = New Point(200, 250)
                p2(1) = New Point(200, 50)
                p2(2) = New Point(300, 150)
                g.DrawPolygon(p, p1)
                g.FillPolygon(sb, p2)
            Case 5
                ' Equal width and height give circles, while case 6 uses unequal sizes to give
                ' ellipses.
                Dim re1 As New Rectangle(30, 20, 100, 100)
                Dim re2 As New Rectangle(150, 100, 100, 100)
                g.DrawEllipse(p, re1)
                g.FillEllipse(sb, re2)
            Case 6
                Dim re1 As New Rectangle(50, 20, 200, 100)
                Dim re2 As New Rectangle(200, 100, 100, 200)
                g.DrawEllipse(p, re1)
                g.FillEllipse(sb, re2)
            Case 7
                Dim re1 As New Rectangle(20, 20, 100, 100)
                Dim re2 As New Rectangle(150, 50, 100, 100)
                g.DrawArc(p, re1, 30, 120) 'Starts at 30 degrees and sweeps 120 degrees.
                ' Angles run clockwise from the positive x axis; a negative sweep goes the other
                ' way, so this arc covers 30 down to -120 degrees.
                g.DrawArc(p, re2, 30, -150)

                Dim re3 As New Rectangle(20, 150, 200, 100)
                Dim re4 As New Rectangle(250, 100, 100, 200)
                g.DrawArc(p, re3, 30, 220)
                g.DrawArc(p, re4, 30, -250)
            Case 8
                Dim re1 As New Rectangle(20, 20, 100, 100)
                Dim re2 As New Rectangle(150, 50, 100, 100)
                Dim re3 As New Rectangle(20, 150, 200, 100)
                Dim re4 As New Rectangle(250, 100, 100, 200)
                ' Same rectangles and angles as case 7, with two radii added to close each arc
                ' into a wedge.
                g.DrawPie(p, re1, 30, 120)
                g.FillPie(sb, re2, 30, -150)
                g.DrawPie(p, re3, 30, 220)
                g.FillPie(sb, re4, 30, -250)
            Case 9
                Dim ax(3) As Single
                Dim ay(3) As Single
                Dim step1 As Integer
                Randomize()
                For step1 = 0 To 3
                    ' Rnd returns a value from 0 up to but not including 1, so x falls in 0 to 400
                    ' and y in 0 to 300; Randomize reseeds from the timer so each click differs.
                    ax(step1) = 400 * Rnd() : ay(step1) = 300 * Rnd()
                    g.DrawEllipse(p, ax(step1), ay(step1), 2, 2)
                    Dim family1 As New FontFamily("Arial")
                    Dim font1 As New Font(family1, 12, FontStyle.Bold)
                    ' Str puts a leading space before non-negative numbers, so point 0 is labelled
                    ' " 0"; labels show the order the curve uses.
                    g.DrawString(Str(step1), font1, sb, ax(step1), ay(step1))
                    font1.Dispose()
                    family1.Dispose()
                Next
                Dim p1(3) As Point
                ' CInt rounds to the nearest integer, with halves going to the even value.
                p1(0) = New Point(CInt(ax(0)), CInt(ay(0)))
                p1(1) = New Point(CInt(ax(1)), CInt(ay(1)))
                p1(2) = New Point(CInt(ax(2)), CInt(ay(2)))
                ' The curve starts at point 0 and ends at point 3, while points 1 and 2 only pull
                ' it toward them.
                p1(3) = New Point(CInt(ax(3)), CInt(ay(3)))
                '調整控制點數及座標值，可得到不同的曲線
                g.DrawBezier(p, p1(0), p1(1), p1(2), p1(3))
            Case 10
                Dim ax(4) As Single
                Dim ay(4) As Single
                Dim step1 As Integer
                Randomize()
                For step1 = 0 To 4
                    ax(step1) = 400 * Rnd() : ay(step1) = 300 * Rnd()
                    g.DrawEllipse(p, ax(step1), ay(step1), 2, 2)
                    Dim family1 As New FontFamily("Arial")
                    Dim font1 As New Font(family1, 12, FontStyle.Bold)
                    g.DrawString(Str(step1), font1, sb, ax(step1), ay(step1))
                    font1.Dispose()
                    family1.Dispose()
                Next
                Dim p1(4) As Point
                p1(0) = New Point(CInt(ax(0)), CInt(ay(0)))
                p1(1) = New Point(CInt(ax(1)), CInt(ay(1)))
                p1(2) = New Point(CInt(ax(2)), CInt(ay(2)))
                p1(3) = New Point(CInt(ax(3)), CInt(ay(3)))
                ' DrawCurve passes a smooth curve through all five points in array order.
                p1(4) = New Point(CInt(ax(4)), CInt(ay(4)))
                '點數陣列-連續曲線
                g.DrawCurve(p, p1)
        End Select
        p.Dispose()
        sb.Dispose()
        g.Dispose()

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim g As Graphics = PictureBox1.CreateGraphics
        ' Wipes every figure drawn so far by painting the whole surface white.
        g.Clear(Color.White)
        g.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End
    End Sub
End Class
