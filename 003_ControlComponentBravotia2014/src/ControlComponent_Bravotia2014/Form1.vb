' Form1 draws graphs onto a plot area framed by LineShape1 to LineShape4. The horizontal data
' range 0..250 and the vertical range 0..100 are scaled to those shapes' coordinates. A grid and a
' polyline are then drawn straight onto the form. KresliGraf reads mKl, HranicaAK, DivTimeA and
' DivSamplesA, so these must be set before it is called. vidFormGraf is true from load until
' closing. Because drawing uses CreateGraphics, nothing is redrawn on Paint, so a repaint erases
' the plots.
Namespace ControlComponent_Bravotia2014
Public Class Form1

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cleared so other code sees that the form is no longer open.
        vidFormGraf = False
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        vidFormGraf = True
        ' Shows the legend lines and labels for channels 2 to 5 next to the first one.
        linLeg2.Visible = True
        Label8.Visible = True
        linLeg3.Visible = True
        Label9.Visible = True
        linLeg4.Visible = True
        Label10.Visible = True
        linLeg5.Visible = True
        Label11.Visible = True


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim pen As New Pen(Color.Black, 1)

        Dim g As Graphics = CreateGraphics()

        ' Outlines the bounds of RectangleShape1 with a 1-pixel black pen on the form surface.
        g.DrawRectangle(pen, RectangleShape1.Location.X, RectangleShape1.Location.Y, RectangleShape1.Width, RectangleShape1.Height)

        'nastavim vlastnu farbu vyplne
        RectangleShape1.BackColor = System.Drawing.Color.Beige
        'nakreslim a vypnem
        RectangleShape1.BackColor = System.Drawing.Color.White

        pen.Dispose()
        g.Dispose()


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Sin
        Dim pen As New Pen(Color.Gray, 1)

        Dim g As Graphics = CreateGraphics()
        Dim x, y As Single
        Dim Ypom, Xpom As Single
        Dim n As UInteger
        Dim Xmin, Xmax, Ymin, Ymax, Xpix, Ypix As Single

        Xmin = LineShape1.X1
        Xmax = LineShape2.X1
        Ymax = LineShape3.Y1
        Ymin = LineShape4.Y1
        ' With Xmin 50 and Xmax 550, Xpix is 2, so data x 10 lands at pixel 70. Ypix maps 0..100
        ' from LineShape3's Y to LineShape4's Y.
        Xpix = (CSng(Xmax) - Xmin) / 250
        Ypix = (CSng(Ymin) - Ymax) / 100

        ' Horizontal grid every 10 units, with the middle line at 50 drawn twice as thick.
        For n = 10 To 90 Step 10
            If n = 50 Then
                pen.Width = 2
            Else
                pen.Width = 1
            End If
            g.DrawLine(pen, Xmin, Ymax + Ypix * n, Xmax, Ymax + Ypix * n)
        Next

        ' Vertical grid every 10 units. Lines at 50 and 150 are width 2, and lines at 100 and 200
        ' are width 3.
        For n = 10 To 240 Step 10
            Select Case n
                Case 50, 150
                    pen.Width = 2
                Case 100, 200
                    pen.Width = 3
                Case Else
                    pen.Width = 1

            End Select
            g.DrawLine(pen, Xmin + Xpix * n, Ymax, Xmin + Xpix * n, Ymin)
        Next
        pen.DashStyle = Drawing2D.DashStyle.Solid
        pen.Color = Color.Blue
        pen.Width = 3

        For n = 0 To 250 Step 1
            ' Rectified sine peaking at 100. n/20 reaches pi/2 near n = 31, so the peaks fall near
            ' 31, 94, 157 and 220.
            y = Math.Abs(100 * Math.Sin(n / 20))
            ' Each step joins the previous point to this one, so at n = 0 the start point is only
            ' stored.
            If n > 0 Then g.DrawLine(pen, Xmin + Xpom * Xpix, Ymax + Ypom * Ypix, Xmin + Xpix * n, Ymax + y * Ypix)
            Xpom = n : Ypom = y
        Next n
        pen.Dispose() : g.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Friend Sub KresliGraf()
        ' Only channel indices up to 5 go on. The Select below picks a color for 0 to 4.
        If mKl > 5 Then Exit Sub
        Dim Xpom, Ypom, Xmin, Xmax, Ymin, Ymax, Farba, Xpix, Ypix, x As Single
        Dim n As UInteger
        Dim Farby As Color
        Dim pen As New Pen(Color.Gray, 1)
        Dim g As Graphics = Me.CreateGraphics()
        Xmin = LineShape1.X1
        Xmax = LineShape2.X1
        Ymax = LineShape3.Y1
        Ymin = LineShape4.Y1
        Xpix = (CSng(Xmax) - Xmin) / 250
        Ypix = (CSng(Ymin) - Ymax) / 100
        pen.Width = 3

        'Os Y hraničná hodnota
        pen.DashStyle = Drawing2D.DashStyle.Dash
        ' Takes the channel's color from its legend line so the plot matches the legend.
        Select Case mKl 'farba kanála
            Case 0
                Farby = linLeg1.BorderColor
            Case 1
                Farby = linLeg2.BorderColor
            Case 2
                Farby = linLeg3.BorderColor
            Case 3
                Farby = linLeg4.BorderColor
            Case 4
                Farby = linLeg5.BorderColor
        End Select
        pen.Color = Farby

        ' Dashed horizontal line at the channel's HranicaAK value, on the same 0..100 scale as the
        ' samples.
        g.DrawLine(pen, Xmin, Ymax + Ypix * HranicaAK(mKl), Xmax, Ymax + Ypix * HranicaAK(mKl))


        'Os X
        If DivTimeA(mKl) < 251 Then
            pen.Width = 3
            pen.DashStyle = Drawing2D.DashStyle.Dot
            g.DrawLine(pen, Xmin + Xpix * DivTimeA(mKl), Ymax, Xmin + Xpix * DivTimeA(mKl), Ymin)

        End If

        'GRID
        pen.DashStyle = Drawing2D.DashStyle.Dash
        pen.Color = Color.Gray
        For n = 10 To 90 Step 10
            If n = 50 Then
                pen.Width = 2
            Else
                pen.Width = 1
            End If
            g.DrawLine(pen, Xmin, Ymax + Ypix * n, Xmax, Ymax + Ypix * n)
        Next

        For n = 10 To 240 Step 10
            Select Case n
                Case 50, 150
                    pen.Width = 2
                Case 100, 200
                    pen.Width = 3
                Case Else
                    pen.Width = 1

            End Select
            g.DrawLine(pen, Xmin + Xpix * n, Ymax, Xmin + Xpix * n, Ymin)
        Next
        pen.DashStyle = Drawing2D.DashStyle.Solid
        pen.Width = 3
        pen.Color = Farby

        ' Plots samples 0 to 244 of column mKl, one per x unit, joined point to point.
        For n = 0 To 244 Step 1
            x = DivSamplesA(n, mKl)
            If n > 0 Then g.DrawLine(pen, Xmin + Xpom * Xpix, Ymax + Ypom * Ypix, Xmin + Xpix * n, Ymax + x * Ypix)
            Xpom = n : Ypom = x
        Next n
        pen.Dispose() : g.Dispose()
    End Sub
End Class
End Namespace
