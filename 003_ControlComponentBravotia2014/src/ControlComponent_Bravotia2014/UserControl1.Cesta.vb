Namespace ControlComponent_Bravotia2014
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Kresli cestu vody z dvoch slov kohutov: kohut n &lt; 40 je bit n slova cesta, kohut n &gt;= 40 bit n-40 slova
    ''' cestaH (ako PrehodKohut a JeOtv). Kroky idu od cerpadiel po prudu, kazda rura berie farbu rury pred kohutom.
    ''' </summary>
    Private Sub KresliCestu(ByVal cesta As ULong, ByVal cestaH As ULong)
        ' Cerp, Zber, Hlav and Mal hold a junction's color: water if any pipe feeding it shows
        ' water, otherwise empty. Each feeding pipe must be drawn before the junction that reads
        ' it.
        Dim Cerp, Zber, Hlav, Mal As Color

        ' cerpadla P1-P5
        KresliCerp(cesta, cestaH, Ce1, picCe1, LineShape76)
        ' Pipes that continue a pump's discharge copy its color, so they must follow that pump's
        ' KresliCerp call.
        LineShape83.BorderColor = LineShape76.BorderColor
        KresliCerp(cesta, cestaH, Ce2, picCe2, LineShape58)
        KresliCerp(cesta, cestaH, Ce3, picCe3, LineShape84)
        LineShape57.BorderColor = LineShape84.BorderColor
        KresliCerp(cesta, cestaH, Ce4, picCe4, LineShape87)
        LineShape62.BorderColor = LineShape87.BorderColor
        LineShape15.BorderColor = LineShape87.BorderColor
        KresliCerp(cesta, cestaH, Ce5, picCe5, LineShape41)
        LineShape40.BorderColor = LineShape41.BorderColor
        ' The first collector has water when pump 1, 2 or 3 runs; pumps 4 and 5 do not feed it.
        Cerp = Prazdna
        If LineShape76.BorderColor = Voda Or LineShape58.BorderColor = Voda Or LineShape84.BorderColor = Voda Then Cerp = Voda
        LineShape77.BorderColor = Cerp
        LineShape88.BorderColor = Cerp
        LineShape89.BorderColor = Cerp
        ' navrat do nadrze cez VRZ1
        KresliKohutAV(cesta, cestaH, VZ14, picK1, LineShape85, Cerp, True)
        ' The return line is drawn in the darker variant of VZ14's pipe color.
        LineShape74.BorderColor = UrobTmavu(LineShape85.BorderColor)

        ' horny okruh (VM11, I11, VM12) a dolny okruh (VM21, I12, VM22)
        KresliKohutAV(cesta, cestaH, VM11, picK52, LineShape51, Cerp, False)
        ' VM12 takes VM11's output, so water passes only when both are open; V11a branches from
        ' the same output.
        KresliKohutAV(cesta, cestaH, VM12, picK53, LineShape52, LineShape51.BorderColor, False)
        LineShape78.BorderColor = LineShape52.BorderColor
        KresliKohutAV(cesta, cestaH, V11a, picK39, LineShape95, LineShape51.BorderColor, True)
        KresliKohutAV(cesta, cestaH, VM21, picK54, LineShape90, Cerp, False)
        KresliKohutAV(cesta, cestaH, VM22, picK55, LineShape54, LineShape90.BorderColor, False)
        LineShape46.BorderColor = LineShape54.BorderColor
        KresliKohutAV(cesta, cestaH, V11b, picK40, LineShape96, LineShape90.BorderColor, True)
        ' The collector has water when either circuit ends in water.
        Zber = Prazdna
        If LineShape78.BorderColor = Voda Or LineShape46.BorderColor = Voda Then Zber = Voda
        LineShape1.BorderColor = Zber
        LineShape3.BorderColor = Zber
        LineShape4.BorderColor = Zber

        ' hlavne potrubie za VL11 s meracmi, odvzdusnenia
        KresliKohutAV(cesta, cestaH, VL11, picK3, LineShape56, Zber, False)
        ' Hlav is fixed after VL11, and every valve on the main pipe below takes it as input.
        Hlav = LineShape56.BorderColor
        KresliKohutAV(cesta, cestaH, VP5, picK8, LineShape45, Hlav, True)
        KresliKohutAV(cesta, cestaH, VM1, picK49, LineShape55, Hlav, False)
        KresliKohutAV(cesta, cestaH, VM2, picK50, LineShape59, Hlav, False)
        KresliKohutAV(cesta, cestaH, VM3, picK51, LineShape80, Hlav, False)
        KresliKohutAV(cesta, cestaH, VL15, picK9, LineShape44, Hlav, True)
        ' vypustenie do nadrze VV2, VV1
        KresliKohutAV(cesta, cestaH, VV2, picK17, LineShape23, Hlav, True)
        ' The line to VV1 has water from VV2 or from pump 4's discharge.
        LineShape19.BorderColor = Prazdna
        If LineShape23.BorderColor = Voda Or LineShape15.BorderColor = Voda Then LineShape19.BorderColor = Voda
        KresliKohutAV(cesta, cestaH, VV1, picK16, LineShape22, LineShape19.BorderColor, False)

        ' maly okruh: VL13 z hlavneho potrubia, VZ8 z nadrze, VZ13, VZ7, VZ6
        KresliKohutAV(cesta, cestaH, VL13, picK4, LineShape5, Hlav, True)
        ' VZ8 takes the current color of LineShape79, which this method does not set.
        KresliKohutAV(cesta, cestaH, VZ8, picK5, LineShape6, LineShape79.BorderColor, True)
        Mal = Prazdna
        If LineShape5.BorderColor = Voda Or LineShape6.BorderColor = Voda Then Mal = Voda
        LineShape69.BorderColor = Mal
        LineShape70.BorderColor = Mal
        KresliKohutAV(cesta, cestaH, VZ13, picK2, LineShape50, Mal, False)
        KresliKohutAV(cesta, cestaH, VZ7, picK7, LineShape72, Mal, True)
        KresliKohutAV(cesta, cestaH, VZ6, picK6, LineShape67, Mal, True)
        ' Mal is reused for the second junction, which is fed by pump 4's discharge, VZ7 and VZ6.
        Mal = Prazdna
        If LineShape62.BorderColor = Voda Or LineShape72.BorderColor = Voda Or LineShape67.BorderColor = Voda Then Mal = Voda
        LineShape68.BorderColor = Mal
        LineShape66.BorderColor = Mal
        LineShape71.BorderColor = Mal
        ' VZ15 is fed directly from pump 4's pipe.
        KresliKohutAV(cesta, cestaH, VZ15, picK64, LineShape86, LineShape87.BorderColor, True)

        ' VL12 k DIV, vratka VI61/VIR6, VI63
        KresliKohutAV(cesta, cestaH, VL12, picK10, LineShape43, Hlav, False)
        ' From here Hlav is VL12's output, so the DIV branches below are empty whenever VL12 or
        ' VL11 is closed.
        Hlav = LineShape43.BorderColor
        LineShape29.BorderColor = Hlav
        LineShape37.BorderColor = Hlav
        KresliKohutAV(cesta, cestaH, VI61, picK11, LineShape60, Hlav, True)
        ' The return line is the darker variant of VI61's pipe color, and VI63 is fed from VI61's
        ' output.
        LineShape61.BorderColor = UrobTmavu(LineShape60.BorderColor)
        KresliKohutAV(cesta, cestaH, VI63, picK12, LineShape81, LineShape60.BorderColor, False)

        ' DIV1: VI11, VIR1 s obchvatom VI12, VI13 k vahe 1
        KresliKohutAV(cesta, cestaH, VI11, picK13, LineShape16, Hlav, True)
        ' VI12 and VI13 both take VI11's output, so both stay empty while VI11 is closed.
        KresliKohutAV(cesta, cestaH, VI12, picK14, LineShape11, LineShape16.BorderColor, True)
        LineShape12.BorderColor = LineShape11.BorderColor
        LineShape31.BorderColor = LineShape11.BorderColor
        KresliKohutAV(cesta, cestaH, VI13, picK15, LineShape93, LineShape16.BorderColor, True)
        LineShape9.BorderColor = LineShape93.BorderColor
        LineShape8.BorderColor = LineShape93.BorderColor
        LineShape7.BorderColor = LineShape93.BorderColor
        ' DIV2: VI21, VIR2, VI22, preplach VI2P
        KresliKohutAV(cesta, cestaH, VI21, picK18, LineShape30, Hlav, True)
        KresliKohutAV(cesta, cestaH, VI22, picK19, LineShape10, LineShape30.BorderColor, True)
        LineShape27.BorderColor = LineShape10.BorderColor
        LineShape21.BorderColor = LineShape10.BorderColor
        LineShape20.BorderColor = LineShape10.BorderColor
        KresliKohutAV(cesta, cestaH, VI2p, picK20, LineShape34, LineShape30.BorderColor, False)
        ' DIV3: VI31, VIR3, VI32, preplach VI3P
        KresliKohutAV(cesta, cestaH, VI31, picK21, LineShape38, Hlav, True)
        KresliKohutAV(cesta, cestaH, VI32, picK22, LineShape17, LineShape38.BorderColor, True)
        LineShape35.BorderColor = LineShape17.BorderColor
        LineShape13.BorderColor = LineShape17.BorderColor
        LineShape24.BorderColor = LineShape17.BorderColor
        KresliKohutAV(cesta, cestaH, VI3p, picK23, LineShape33, LineShape38.BorderColor, False)
        ' DIV4: VI41, vetvy VI42/VIR41 a VI43/VIR42, preplach VI4P
        KresliKohutAV(cesta, cestaH, VI41, picK24, LineShape36, Hlav, True)
        ' DIV4 splits after VI41 into VI42 and VI43. LineShape102 and the lines after it carry
        ' water if either branch does.
        LineShape42.BorderColor = LineShape36.BorderColor
        KresliKohutAV(cesta, cestaH, VI42, picK25, LineShape25, LineShape36.BorderColor, True)
        KresliKohutAV(cesta, cestaH, VI43, picK32, LineShape26, LineShape42.BorderColor, True)
        LineShape49.BorderColor = LineShape26.BorderColor
        LineShape102.BorderColor = Prazdna
        If LineShape25.BorderColor = Voda Or LineShape49.BorderColor = Voda Then LineShape102.BorderColor = Voda
        LineShape101.BorderColor = LineShape102.BorderColor
        LineShape100.BorderColor = LineShape102.BorderColor
        KresliKohutAV(cesta, cestaH, VI4p, picK26, LineShape32, LineShape36.BorderColor, False)
        ' DIV5: VI51, VI52, VIR5, preplach VI5p
        KresliKohutAV(cesta, cestaH, VI51, picK46, LineShape28, Hlav, True)
        KresliKohutAV(cesta, cestaH, VI52, picK47, LineShape39, LineShape28.BorderColor, True)
        LineShape106.BorderColor = LineShape39.BorderColor
        LineShape105.BorderColor = LineShape39.BorderColor
        LineShape104.BorderColor = LineShape39.BorderColor
        KresliKohutAV(cesta, cestaH, VI5p, picK48, LineShape73, LineShape28.BorderColor, False)

        ' vypustenie vah VB1-VB3, spustenie Dole1-3
        LineShape64.BorderColor = If(Weight(0) > 0.1, Voda, Prazdna)
        KresliKohutAV(cesta, cestaH, VB1, picVB1, LineShape65, LineShape64.BorderColor, True)
        LineShape14.BorderColor = If(Weight(1) > 0.1, Voda, Prazdna)
        KresliKohutAV(cesta, cestaH, VB2, picVB2, LineShape63, LineShape14.BorderColor, True)
        LineShape107.BorderColor = If(Weight(2) > 0.1, Voda, Prazdna)
        KresliKohutAV(cesta, cestaH, VB3, picVB3, LineShape108, LineShape107.BorderColor, True)
        ' With no pipe and an empty input, an open lowering valve shows picture 1 and a closed one
        ' shows picture 10.
        KresliKohutAV(cesta, cestaH, VB1a, picDole1, Nothing, Prazdna, True)
        KresliKohutAV(cesta, cestaH, VB2a, picDole2, Nothing, Prazdna, True)
        KresliKohutAV(cesta, cestaH, VB3a, PicDole3, Nothing, Prazdna, True)
        ' rezervy
        KresliKohutAV(cesta, cestaH, Rez2, picK57, Nothing, Prazdna, False)
        KresliKohutAV(cesta, cestaH, Rez3, picK58, Nothing, Prazdna, False)
        KresliKohutAV(cesta, cestaH, Rez4, picK59, Nothing, Prazdna, False)
        KresliKohutAV(cesta, cestaH, Rez5, picK60, Nothing, Prazdna, False)
        KresliKohutAV(cesta, cestaH, Rez6, picK61, Nothing, Prazdna, False)
        KresliKohutAV(cesta, cestaH, Rez7, picK62, Nothing, Prazdna, False)
        KresliKohutAV(cesta, cestaH, Rez8, picK63, Nothing, Prazdna, False)
    End Sub

    ' Obrazky ImageList1: zatvoreny 0 (vodorovny) / 10 (zvisly), otvoreny s vodou 2 / 3, otvoreny bez vody 4 / 1.
    ' Otvoreny kohut prepusti farbu vstupu do rury, zatvoreny ju necha prazdnu.
    Private Sub KresliKohutAV(ByVal cesta As ULong, ByVal cestaH As ULong, ByVal Koh As UInteger, ByVal picKoh As PictureBox, ByVal Rura As Microsoft.VisualBasic.PowerPacks.LineShape, ByVal VstFar As Color, ByVal Vert As Boolean)
        ' Far starts empty so a closed valve empties its pipe.
        Dim Far As Color = Prazdna
        ' Only JeOtv on the two route words opens the valve; an open valve on an empty input still
        ' shows as open, without water.
        If JeOtv(cesta, cestaH, Koh) Then
            If VstFar = Voda Then
                picKoh.Image = ImageList1.Images(If(Vert, 3, 2))
            Else
                picKoh.Image = ImageList1.Images(If(Vert, 1, 4))
            End If
            Far = VstFar
        Else
            picKoh.Image = ImageList1.Images(If(Vert, 10, 0))
        End If
        ' Rura may be Nothing, and then only the picture changes.
        If Rura IsNot Nothing Then Rura.BorderColor = Far
    End Sub

    ' Cerpadlo: obrazok 7 ked bezi, 5 ked stoji; vytlak je voda ked bezi.
    Private Sub KresliCerp(ByVal cesta As ULong, ByVal cestaH As ULong, ByVal Koh As UInteger, ByVal picKoh As PictureBox, ByVal Rura As Microsoft.VisualBasic.PowerPacks.LineShape)
        ' Rura is used without a Nothing check, so every caller must pass a pipe.
        If JeOtv(cesta, cestaH, Koh) Then
            picKoh.Image = ImageList1.Images(7)
            Rura.BorderColor = Voda
        Else
            picKoh.Image = ImageList1.Images(5)
            Rura.BorderColor = Prazdna
        End If
    End Sub

End Class
End Namespace
