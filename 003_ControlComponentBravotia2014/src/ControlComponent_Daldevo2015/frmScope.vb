' Draws a multi-row step trace display straight onto the form surface with GDI+, using the
' endpoints of four line shapes as the plot frame. Form1_Load sets the shared flag vidFrmScope and
' fills the RadioButton array, whose button texts are the selectable horizontal ranges.
' KresliScope clears the surface, draws eight coloured baselines and a grid, then plots the rows
' held in ScopeSamplesG. The first plot after load picks a range from the data; later plots use
' whichever button is checked. Button4 and Button5 shift the start offset in lblZac by one range
' and redraw.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Math
Namespace ControlComponent_Daldevo2015
Public Class frmScope

    ''' <summary>
    ''' Clears the flag that Form1_Load sets, so it is True only between load and close.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        vidFrmScope = False
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vidFrmScope = True
        linLeg2.Visible = True : Label8.Visible = True
        linLeg3.Visible = True : Label9.Visible = True
        linLeg4.Visible = True : Label10.Visible = True
        linLeg5.Visible = True : Label11.Visible = True
        linLeg6.Visible = True : Label1.Visible = True
        linLeg7.Visible = True : Label2.Visible = True
        linLeg8.Visible = True : Label3.Visible = True
        ' Reset so that the next KresliScope call picks the range from the data once.
        UzPocital = False
        ' Only slots 0 to 8 are filled, and every loop over the array stays within 0 to 8.
        RadioButton(0) = RadioButton1
        RadioButton(1) = RadioButton2
        RadioButton(2) = RadioButton3
        RadioButton(3) = RadioButton4
        RadioButton(4) = RadioButton5
        RadioButton(5) = RadioButton6
        RadioButton(6) = RadioButton7
        RadioButton(7) = RadioButton8
        RadioButton(8) = RadioButton9
    End Sub
    ''' <summary>
    ''' Wipes everything drawn through CreateGraphics by clearing to Label7's back colour.
    ''' </summary>
    Private Sub Zmazat()
        Dim p As Pen
        Dim g As Graphics

        p = New Pen(Color.Black, 1)

        g = CreateGraphics()
        g.Clear(Label7.BackColor)
        p.Dispose()
        g.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Zmazat()
    End Sub

    ''' <summary>
    ''' Draws a fixed pattern on a 250 by 100 unit frame. For example, with a 500 pixel wide frame
    ''' mx is 2, so the thick line at 100 units sits 200 pixels right of Xpoc.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Ypoc As Single
        Dim Ykon As Single
        Dim Xpoc As Single
        Dim Xkon As Single
        Dim mx, my As Single

        Dim i As UInteger
        Dim Perioda As UInteger
        Dim x, y As Single
        Dim x0, y0 As Single
        Dim p As Pen
        Dim g As Graphics

        p = New Pen(Color.Gray, 1)

        g = CreateGraphics()
        Xpoc = LineShape1.X1 : Xkon = LineShape3.X2 : Ypoc = LineShape2.Y1 : Ykon = LineShape4.Y1
        mx = (Xkon - Xpoc) / 250
        my = (Ykon - Ypoc) / 100
        ' These are horizontal lines at 10 to 90 units down, with the middle one at 50 drawn
        ' thicker.
        For Perioda = 10 To 90 Step 10 '90 stupni plus 0
            If Perioda = 50 Then
                p.Width = 2
            Else
                p.Width = 1
            End If
            g.DrawLine(p, Xpoc, Ypoc + my * Perioda, Xkon, Ypoc + my * Perioda)
        Next
        For Perioda = 10 To 240 Step 10
            Select Case Perioda
                Case 50, 150 : p.Width = 2
                Case 100, 200 : p.Width = 3
                Case Else : p.Width = 1
            End Select
            g.DrawLine(p, Xpoc + mx * Perioda, Ypoc, Xpoc + mx * Perioda, Ykon)
        Next


        p.DashStyle = Drawing2D.DashStyle.Solid
        p.Color = Color.Blue
        p.Width = 3
        ' Plots |100 sin(i/20)| by joining each point to the previous one. The curve peaks near
        ' i=31 (1.55 rad) and returns to about zero near i=63 (about pi).
        For i = 0 To 250
            y = Abs(100 * Sin(i / 20))
            If i > 0 Then g.DrawLine(p, Xpoc + x0 * mx, Ypoc + y0 * my, Xpoc + mx * i, Ypoc + y * my)
            x0 = i : y0 = y
        Next

        p.Dispose()
        g.Dispose()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The frame is 300 units wide, split into 30 divisions of 10, and 8 rows high. Row n's
    ''' baseline is at Ypoc + my*(n+1).
    ''' </summary>
    Friend Sub KresliScope(ByVal Manualne As Boolean)
        Dim x, y0 As Single
        Dim x1, y1 As Single
        Dim p As Pen
        Dim g As Graphics
        Dim Kurzor, KurzorY As Single
        Dim Ypoc As Single
        Dim Ykon As Single
        Dim Xpoc As Single
        Dim Xkon As Single
        Dim mx, my As Single
        Dim MinCh, MaxCh As Integer
        Dim MinY, MaxY As Single
        Dim ChI As UInteger
        Dim Priamka As Integer
        Dim PoslChannel, PrevChannel As Integer
        Dim ChS, ChN As Integer
        Dim i As UInteger
        Dim y As Single
        Dim predX As Single
        Dim PredChannel As Integer
        Dim Rozsah As Single
        Dim Zaciatok As Single

        p = New Pen(Color.Gray, 1)

        g = CreateGraphics()
        g.Clear(Label7.BackColor)

        Xpoc = LineShape1.X1
        Xkon = LineShape3.X2
        Ypoc = LineShape2.Y1
        Ykon = LineShape4.Y1
        mx = (Xkon - Xpoc) / 300
        my = (Ykon - Ypoc) / 8
        p.Width = 2
        p.DashStyle = Drawing2D.DashStyle.Solid
        g.DrawLine(p, Xpoc, Ypoc, Xpoc, Ykon)
        p.Width = 3
        p.DashStyle = Drawing2D.DashStyle.Dash
        p.Color = Color.Black
        p.DashStyle = Drawing2D.DashStyle.Dash
        p.Width = 1
        For Priamka = 0 To 7
            ' Each row's dashed baseline takes that row's legend colour.
            p.Color = UrciFarbu(Priamka)
            g.DrawLine(p, Xpoc, Ypoc + my * (Priamka + 1), Xkon, Ypoc + my * (Priamka + 1))
        Next
        For Kurzor = 10 To 300 Step 10
            Select Case Kurzor
                Case 50, 150, 250 : p.Width = 2
                Case 100, 200, 300 : p.Width = 3
                Case Else : p.Width = 1
            End Select
            g.DrawLine(p, Xpoc + mx * Kurzor, Ypoc, Xpoc + mx * Kurzor, Ykon)
        Next
        p.DashStyle = Drawing2D.DashStyle.Solid
        p.Width = 3
        ' From here on a runtime error skips to the next statement instead of ending the drawing.
        On Error Resume Next
        If PocetScope > 0 Then
            MinY = 0
            MaxY = 0
            PoslChannel = 0
            MinCh = -1
            MaxCh = -1
            ChS = -1
            i = 0
            ' Element (i,0,0) holds a row's sample count. The scan stops at the first row whose
            ' count exceeds 3 and leaves i there. For example, counts 0, 2, 5 give ChS=2 at row 1,
            ' then exit at row 2 with ChS=5.
            Do
                ChN = ScopeSamplesG(i, 0, 0)
                If ChN > 1 Then
                    If ChN > ChS Then
                        ChS = ChN
                    End If
                End If
                If ChS > 3 Then Exit Do
                i += 1
            Loop While i < 20
            ' A negative slot 0 means the sample's value is in slot 1. MinY and MaxY come from the
            ' first and last samples of the row found above.
            If ScopeSamplesG(i, 0, 1) < 0 Then
                MinY = ScopeSamplesG(i, 1, 1)
            Else
                MinY = ScopeSamplesG(i, 0, 1)
            End If
            If ScopeSamplesG(i, 0, ChS) < 0 Then
                MaxY = ScopeSamplesG(i, 1, ChS)
            Else
                MaxY = ScopeSamplesG(i, 0, ChS)
            End If
            If UzPocital = False Then
                UzPocital = True
                ' This takes the smallest range above the scaled span, else the largest, which relies
                ' on RadioButton holding the ranges in ascending order.
                For i = 0 To 8 ' volim rozsah
                    ' For example, a span of 600000 with ChN 6 gives 10, so the first button whose
                    ' value exceeds 10 is checked. Button 8 is taken when none does.
                    If (MaxY - MinY) / (10000 * ChN) < Val(RadioButton(i).Text) Or i = 8 Then
                        Nekresli = True
                        RadioButton(i).Checked = True
                        Rozsah = Val(RadioButton(i).Text)
                        Nekresli = False
                        Exit For
                    End If
                Next
            Else
                ' Once a range has been picked, redraws keep the user's choice until the form
                ' loads again.
                For i = 0 To 8
                    If RadioButton(i).Checked = True Then
                        Rozsah = Val(RadioButton(i).Text)
                        Exit For
                    End If
                Next
            End If
            p.Width = 3

            ' Zaciatok is the value at the left edge of the frame. Samples before it are skipped.
            Zaciatok = Val(lblZac.Text)
            i = 0 ' Vlnky RYSUJEM
            Do
                ChS = ScopeSamplesG(i, 0, 0)
                If ChS > 1 Then
                    p.Color = UrciFarbu(i)
                    x1 = Xpoc
                    PrevChannel = -1
                    For ChI = 1 To ChS
                        ' PoslChannel is the sample's level. Its value is read from the other
                        ' slot, (PoslChannel+1) And 1, which is slot 1 for level 0 and slot 0 for
                        ' level 1.
                        If ScopeSamplesG(i, 0, ChI) < 0 Then
                            PoslChannel = 0
                        Else
                            PoslChannel = 1
                        End If
                        y = ScopeSamplesG(i, (PoslChannel + 1) And 1, ChI) / 1000
                        ' x counts divisions from the left edge. For example, a raw 25000 becomes
                        ' 25, and with Zaciatok 5 and Rozsah 2 that gives x=10, which is
                        ' Xpoc+100*mx, one third of the way across.
                        x = (y - Zaciatok) / Rozsah
                        If x >= 0 Then
                            If PrevChannel < 0 Then PrevChannel = PoslChannel
                            ' Past the 30th division, the current level is carried to the right
                            ' edge and the rest of the row is dropped.
                            If x > 30 Then
                                g.DrawLine(p, x1, Ypoc + my * (i + 1) - PoslChannel * my / 2, Xkon, Ypoc + my * (i + 1) - PoslChannel * my / 2)
                                Exit For
                            Else
                                ' This draws a half-row edge mark, then the run from the previous
                                ' edge at this sample's level. Level 1 sits half a row above the
                                ' baseline and level 0 on it.
                                g.DrawLine(p, Xpoc + x * mx * 10, Ypoc + my * (i + 1) - my / 2, Xpoc + x * mx * 10, Ypoc + my * (i + 1))
                                g.DrawLine(p, x1, Ypoc + my * (i + 1) - PoslChannel * my / 2, Xpoc + x * mx * 10, Ypoc + my * (i + 1) - PoslChannel * my / 2)
                            End If
                            PrevChannel = PoslChannel
                            ' This edge becomes the start of the next horizontal run.
                            x1 = x * mx * 10 + Xpoc
                        End If
                    Next
                End If
                i += 1
            Loop While i < 20
        End If
        p.Dispose()
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Returns 1 when no button is checked. Callers that assign the result to UInteger round a
    ''' fractional range to a whole number.
    ''' </summary>
    Private Function UrciRozsahScope() As Object
        Dim I As UInteger
        UrciRozsahScope = 1
        For I = 0 To 8
            If RadioButton(I).Checked = True Then
                UrciRozsahScope = Val(RadioButton(I).Text)
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Checks only a button whose numeric text equals Roz. If none matches, all are left unchecked.
    ''' </summary>
    Private Sub ZmenRozsahScope(ByVal Roz As UInteger)
        Dim I As UInteger
        For I = 0 To 8
            RadioButton(I).Checked = (Val(RadioButton(I).Text) = Roz)
        Next
    End Sub
    Dim RadioButton(10) As RadioButton
    Private Nekresli As Boolean ' nekresli ked vola zmenu radio buttonu
    Private UzPocital As Boolean ' je nastaveny rozsah

    ''' <summary>
    ''' Rows 0 to 7 map to the legend line colours. Any other n leaves the result at the default
    ''' Color.
    ''' </summary>
    Private Function UrciFarbu(ByVal n As UInteger) As Color
        Select Case n
            Case 0 : UrciFarbu = linLeg1.BorderColor
            Case 1 : UrciFarbu = linLeg2.BorderColor
            Case 2 : UrciFarbu = linLeg3.BorderColor
            Case 3 : UrciFarbu = linLeg4.BorderColor
            Case 4 : UrciFarbu = linLeg5.BorderColor
            Case 5 : UrciFarbu = linLeg6.BorderColor
            Case 6 : UrciFarbu = linLeg7.BorderColor
            Case 7 : UrciFarbu = linLeg8.BorderColor
        End Select
    End Function

    ''' <summary>
    ''' Steps back one range and clamps at 0. For example, 3 minus 5 gives 0 rather than -2.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim RadaCasu As UInteger
        Dim X As Single
        RadaCasu = UrciRozsahScope()
        X = Val(lblZac.Text)
        X -= RadaCasu
        If X < 0 Then X = 0
        lblZac.Text = Str(X)
        KresliScope(True)
    End Sub

    ''' <summary>
    ''' Steps forward one range, wrapping back to 0 past 3,600,000.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim RadaCasu As UInteger
        Dim X As Single
        RadaCasu = UrciRozsahScope()
        X = Val(lblZac.Text)
        X += RadaCasu
        If X > 60 * 60 * 1000.0# Then X = 0
        lblZac.Text = Str(X)
        KresliScope(True)
    End Sub
    ''' <summary>
    ''' Reads two bytes low byte first. For example, &amp;H34 then &amp;H12 gives &amp;H1234, which
    ''' is 4660.
    ''' </summary>
    Private Function CVI(ByVal Bufer() As Byte, ByVal zac As UInteger) As UInteger
        CVI = Bufer(zac) + (CInt(Bufer(zac + 1)) << 8)
    End Function

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged
    End Sub

    ''' <summary>
    ''' Redraws with the newly checked range. After the first plot, this goes through the branch
    ''' that reads the checked button.
    ''' </summary>
    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click, RadioButton2.Click, RadioButton3.Click, RadioButton4.Click, RadioButton5.Click, RadioButton6.Click, RadioButton7.Click, RadioButton8.Click, RadioButton9.Click
        KresliScope(False)
    End Sub

End Class
End Namespace
