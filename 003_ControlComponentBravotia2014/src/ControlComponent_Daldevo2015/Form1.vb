Namespace ControlComponent_Daldevo2015
Public Class Form1

    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The flag is true only while this form is open.
        vidFormGraf = False
    End Sub

    ''' <summary>
    ''' Only the first two legend entries are shown.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        vidFormGraf = True
        linLeg2.Visible = True
        Label8.Visible = True
        linLeg3.Visible = False
        Label9.Visible = False
        linLeg4.Visible = False
        Label10.Visible = False
        linLeg5.Visible = False
        Label11.Visible = False
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim myPen As Pen = New Pen(Color.Black, 1)                'Deklarace promìné pro pero

        Dim gr As Graphics = Me.CreateGraphics 'deklarace promìné pro vykreslení
        ' Label7.BackColor is the same control colour as the form background.
        gr.Clear(Label7.BackColor)  'vymazání plochy povrchu formu barvou
        ' gr.Clear also paints over the shapes, so the axes are redrawn here.
        LineShape1.Refresh() 'vykreslení vnitøní strany osy Y
        LineShape2.Refresh() 'vykreslení vnitøní osy X
        LineShape3.Refresh() 'vykreslení vnitøní strany osy Y
        LineShape4.Refresh() 'vykreslení vnitøní osy X
        myPen.Dispose() 'vypnutí pera
        gr.Dispose() 'vypnutí vykreslení
    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim myPen As Pen = New Pen(Color.Gray, 1)                'Deklarace promìné pro pero
        Dim x, xAkt, xStav As Single                             'Deklarace promìnné pro X
        Dim y, yAkt, yStav As Single                             'Deklarace promìnné pro y
        Dim gr As Graphics = Me.CreateGraphics                   'Definování propojení s obrazovkou
        Dim L1x, L2x As Single, L3y, L4y As Single               'Deklarace promìných hranièních bodù pro osy s
        Dim KrokX, KrokY As Single                               'Deklarace promìných stupnice pro osy
        Dim Krok As UInt32                                         'Deklarace promìné Index

        L1x = LineShape1.X1 : L2x = LineShape2.X1                'Pøebrání hranièních bodù pro osy X
        L3y = LineShape3.Y1 : L4y = LineShape4.Y1                'Pøebrání hranièních bodù pro osy Y
        KrokX = (L2x - L1x) / 250                                'Výpoèet krok osy X
        KrokY = (L4y - L3y) / 100                                'Výpoèet krokù pro osu Y

        For Krok = 10 To 90 Step 10                               'Vykreslení linek na ose Y
            ' The 50% line is drawn thicker.
            myPen.Width = If(Krok = 50, 2, 1)
            gr.DrawLine(myPen, L1x, L3y + (KrokY * Krok), L2x, L3y + (KrokY * Krok))
        Next

        ' Vertical grid lines come every 10 steps, which is 20 ms.
        For Krok = 10 To 240 Step 10                              'Vykreslení linek na ose X
            Select Case Krok
                Case 50, 150
                    myPen.Width = 2
                Case 100, 200
                    myPen.Width = 3
                Case Else
                    myPen.Width = 1
            End Select
            gr.DrawLine(myPen, L1x + (KrokX * Krok), L3y, L1x + (KrokX * Krok), L4y)
        Next

        myPen.DashStyle = Drawing.Drawing2D.DashStyle.Solid
        myPen.Color = Color.Blue : myPen.Width = 3               'Nastavení modrého pera s øeznou èarou
        For Krok = 0 To 250 Step 1                              'Vykreslení cyklé 0 až 250
            ' Test values of |100 * sin(step / 20)| stay within 0 to 100.
            y = CSng(Math.Abs(100 * (Math.Sin(Krok / 20))))       'Výpoèet data cykle
            If Krok > 0 Then                                       'Pokud nejsem v prvním kroku
                gr.DrawLine(myPen, L1x + (xStav * KrokX), L3y + (yStav * KrokY), L1x + (KrokX * Krok), L3y + (y * KrokY))                                       'Vykreslí èáru mezi souøadnicemi bodù
            End If
            xStav = Krok : yStav = y                               'Pøeklopení souøadnic bodù
        Next

        myPen.Dispose() : gr.Dispose()                           'Uvolnìní pera
    End Sub
  
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' Draws onto the form surface with CreateGraphics. The drawing is not kept, so anything that
    ''' repaints the form erases it.
    ''' </summary>
    Friend Sub KresliGraf()
        Dim myPen As Pen = New Pen(Color.Gray, 1)                'Deklarace promìné pro pero
        Dim Krok As UInt32                                       'Deklarace promìné Krok
        Dim x, xAkt, xStav As Single                             'Deklarace promìnné pro X
        Dim y, yAkt, yStav As Single                             'Deklarace promìnné pro y
        Dim gr As Graphics                                       'Definování propojení s obrazovkou
        Dim L1x, L2x As Single, L3y, L4y As Single               'Deklarace promìných hranièních bodù pro osy s
        Dim KrokX, KrokY As Single                               'Deklarace promìných stupnice pro osy
        Dim mBarva As Color                                      'Deklarace promìné mBarva

        ' Only channels 0 to 2 are drawn. mKl also indexes the limit and sample arrays below.
        If mKl > 2 Then Exit Sub

        gr = Me.CreateGraphics                                   'Naètení zaøízení pro vykreslení
        L1x = LineShape1.X1 : L2x = LineShape2.X1                'Pøebrání hranièních bodù pro osy X
        L3y = LineShape3.Y1 : L4y = LineShape4.Y1                'Pøebrání hranièních bodù pro osy Y
        ' Each step is 2 ms. With axes at x 42 and 838, a step is 796 / 250 = 3.184 px.
        KrokX = (L2x - L1x) / 250                                'Výpoèet krok osy X
        ' With the base line at y 406 and the top line at y 36, this is -3.7 px per percent, so
        ' larger values go up from the base line.
        KrokY = (L4y - L3y) / 100                                'Výpoèet krokù pro osu Y
        myPen.Width = 3 : myPen.DashStyle = Drawing.Drawing2D.DashStyle.Dash
        Select Case mKl
            Case 0 : mBarva = linLeg1.BorderColor
            Case 1 : mBarva = linLeg2.BorderColor
            Case 2 : mBarva = linLeg3.BorderColor
            Case 3 : mBarva = linLeg4.BorderColor
            Case 4 : mBarva = linLeg5.BorderColor
        End Select

        myPen.Color = mBarva                                 'Nastavení barvy pera pro aktuální klávesu
        gr.DrawLine(myPen, L1x, L3y + (KrokY * HranicaAK(mKl)), L2x, L3y + (KrokY * HranicaAK(mKl)))
        ' Step = ms / 2, because 250 steps span 500 ms. For example, 200 ms gives step 100, at x =
        ' 42 + 100 * 3.184 = 360.4. Values of 502 ms and above draw no marker.
        If DivTimeA(mKl) < 502 Then                                             'Pokud je menší dìlení jak 501 ms
            myPen.Width = 3 : myPen.DashStyle = Drawing.Drawing2D.DashStyle.Dot
            gr.DrawLine(                                                        '
                        myPen,                                                  'Nastavení Pera
                        L1x + (KrokX * DivTimeA(mKl) / 2),                      'Lev. Horní Bod X
                        L3y,                                                    'Lev. Horní Bod Y
                        L1x + (KrokX * DivTimeA(mKl) / 2),                      'Pravý Spodní Bod X
                        L4y)                                                    'Pravý Spodní Bod Y
        End If

        myPen.DashStyle = Drawing.Drawing2D.DashStyle.Dash : myPen.Color = Color.Gray
        For Krok = 10 To 90 Step 10                             'Vykreslení linek na ose Y
            myPen.Width = If(Krok = 50, 2, 1)
            gr.DrawLine(myPen, L1x, L3y + (KrokY * Krok), L2x, L3y + (KrokY * Krok))
        Next

        For Krok = 10 To 240 Step 10                            'Vykreslení linek na ose X
            Select Case Krok
                Case 50, 150
                    myPen.Width = 3
                Case 100, 200
                    myPen.Width = 2
                Case Else
                    myPen.Width = 1
            End Select
            gr.DrawLine(myPen, L1x + (KrokX * Krok), L3y, L1x + (KrokX * Krok), L4y)
        Next

        myPen.DashStyle = Drawing.Drawing2D.DashStyle.Solid
        myPen.Width = 3 : myPen.Color = mBarva
        For Krok = 0 To 244 Step 1                              'Vykreslení cyklé 0 až 244
            ' The loop reads steps 0 to 244, so DivSamplesA needs at least 245 rows per channel,
            ' with values on the 0 to 100 scale.
            y = DivSamplesA(Krok, mKl)                          'Výpoèet data cykle
            ' The first sample only sets the start point for the next segment.
            If Krok > 0 Then                                    'Pokud nejsem v prvním kroku
                gr.DrawLine(myPen, L1x + (xStav * KrokX), L3y + (yStav * KrokY), L1x + (KrokX * Krok), L3y + (y * KrokY))
            End If                                          'Vykreslí èáru mezi souøadnicemi bodù
            xStav = Krok : yStav = y                                         'Pøeklopení souøadnic bodù
        Next
        ' The threshold and limit lines are drawn after the curve so they lie on top of it.
        myPen.DashStyle = Drawing.Drawing2D.DashStyle.Dash
        myPen.Width = 2
        gr.DrawLine(myPen, L1x, L3y + (HranicaAK(mKl) * KrokY), L2x, L3y + (HranicaAK(mKl) * KrokY))                   'Vykresli èáru pro hranici diskriminace
        myPen.Width = 2
        gr.DrawLine(myPen, L1x, L3y + (DIVLimitA(mKl, 0) * KrokY), L2x, L3y + (DIVLimitA(mKl, 0) * KrokY))             'Vykreslí èáru pro nejvìtší nalezený v DIV
        gr.DrawLine(myPen, L1x, L3y + (DIVLimitA(mKl, 1) * KrokY), L2x, L3y + (DIVLimitA(mKl, 1) * KrokY))
        myPen.Dispose() : gr.Dispose()                                'Uvolnìní pera
    End Sub


End Class
End Namespace
