' Draws the state of a valve and pipe network on the control and fills its side panel with live
' readings. KresliCestu turns a ULong bit mask, one bit per valve or indicator, into images and
' colors. It treats the BorderColor of pipe segments it has already painted as shared state: later
' valves read those colors as their input, so the order of the blocks decides how Voda spreads
' through the network. KresliKohutAV paints one valve and its outlet pipe. VyplnUdajeL refreshes
' gauges and labels from module data and calls KresliCestu only when Kohuty has changed since the
' previous call.
Imports System.Math

Namespace ControlComponent3Brinetor
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' For each valve, a clear bit shows its closed picture and empties its outlet, and a set bit
    ''' passes on the color arriving at it. Merges combine branches by turning a segment Voda when
    ''' any of its feeding segments is Voda. The bits tested directly or through KresliKohutAV run
    ''' from 2 to 39.
    ''' </summary>
    Private Sub KresliCestu(ByVal cesta As ULong)

        Dim VstupHladinomer As Color

        ' Reset to Prazdna before each direct-bit block so a Voda result from an earlier block
        ' does not leak into the next one.
        VstupHladinomer = Prazdna

        ' Bit 39 (549755813888 = 2^39): when clear, image 5 is shown and the color stays Prazdna;
        ' when set, image 7 is shown and the color becomes Voda. The same pattern repeats below
        ' for bits 32, 37, 38 and 33.
        If (cesta And 549755813888) = 0 Then
            picCe5.Image = ImageList1.Images(5)

        Else
            picCe5.Image = ImageList1.Images(7)
            VstupHladinomer = Voda
        End If
        LineShape41.BorderColor = VstupHladinomer
        LineShape40.BorderColor = VstupHladinomer

        VstupHladinomer = Prazdna
        If (cesta And 4294967296) = 0 Then
            picCe1.Image = ImageList1.Images(5)
        Else
            picCe1.Image = ImageList1.Images(7)
            VstupHladinomer = Voda
        End If
        LineShape76.BorderColor = VstupHladinomer

        VstupHladinomer = Prazdna
        If (cesta And 137438953472) = 0 Then
            picCe2.Image = ImageList1.Images(5)
        Else
            picCe2.Image = ImageList1.Images(7)
            VstupHladinomer = Voda
        End If
        LineShape77.BorderColor = VstupHladinomer

        VstupHladinomer = Prazdna
        If (cesta And 274877906944) = 0 Then
            picCe3.Image = ImageList1.Images(5)
        Else
            picCe3.Image = ImageList1.Images(7)
            VstupHladinomer = Voda
        End If
        LineShape42.BorderColor = VstupHladinomer
        LineShape57.BorderColor = VstupHladinomer

        ' Merge of branches: VstupHladinomer still holds the bit 38 result and LineShape77 the bit
        ' 37 result, so LineShape58 is Voda if either bit is set. The next step adds the bit 32
        ' result from LineShape76, so with only bit 32 set, LineShape58 stays Prazdna but
        ' LineShape1 becomes Voda. Bit 39 does not reach this merge.
        If VstupHladinomer = Voda Or LineShape77.BorderColor = Voda Then VstupHladinomer = Voda
        LineShape58.BorderColor = VstupHladinomer

        If VstupHladinomer = Voda Or LineShape76.BorderColor = Voda Then VstupHladinomer = Voda
        LineShape1.BorderColor = VstupHladinomer

        '                                                                             pp. mere          V-11
        Call KresliKohutAV(cesta, 1024, picK11, LineShape74, VstupHladinomer, False)
        ' The color is passed ByVal, so VstupHladinomer is unchanged by the V-11 call and also
        ' feeds the bit 2 valve below.
        LineShape73.BorderColor = LineShape74.BorderColor
        ' This segment gets the V-11 outlet color after it passes through UrobTmavu, not the color
        ' itself.
        LineShape80.BorderColor = UrobTmavu(LineShape74.BorderColor)

        '  Kohut flexVypLubr                    Certovska dierka
        Call KresliKohutAV(cesta, 4, picK3, LineShape4, VstupHladinomer, False)
        LineShape3.BorderColor = LineShape4.BorderColor

        ' LineShape78 is Voda when either the bit 2 valve or V-11 passes Voda.
        If LineShape3.BorderColor = Voda Or LineShape74.BorderColor = Voda Then  ' vyusteny         flexVypLubr> 
            LineShape78.BorderColor = Voda

        Else
            LineShape78.BorderColor = Prazdna

        End If

        '                                                                               chladn.           Vodo.           V-?    chladenie strojov
        VstupHladinomer = Voda
        ' The input was forced to Voda just before this call, so this valve's pipe is Voda
        ' whenever bit 4 is set, whatever the upstream pipes hold. Its outlet color then passes
        ' through UrobTmavu.
        Call KresliKohutAV(cesta, 16, picK5, LineShape6, VstupHladinomer, True)
        LineShape6.BorderColor = UrobTmavu(LineShape6.BorderColor)

        ' Reset so the bit 33 block starts from Prazdna. Its result feeds the V-6 (bit 5) and V-7
        ' (bit 6) valves.
        VstupHladinomer = Prazdna
        '                V-3   - Mazanie kompresora
        If (cesta And 8589934592) = 0 Then
            picCe4.Image = ImageList1.Images(5)
        Else
            picCe4.Image = ImageList1.Images(7)
            VstupHladinomer = Voda
        End If
        LineShape46.BorderColor = VstupHladinomer
        LineShape62.BorderColor = VstupHladinomer
        LineShape68.BorderColor = VstupHladinomer

        '                                                                            Chlad.      Hyd.           V-6      pohon.   Hydraulika
        Call KresliKohutAV(cesta, 32, picK6, LineShape67, VstupHladinomer, True)
        '                                                                            Chlad.      Hyd.           V-7      pohon.   Hydraulika
        Call KresliKohutAV(cesta, 64, picK7, LineShape72, VstupHladinomer, True)

        '                                                                          Plni     kompresor.  V-2                Hydraulika
        VstupHladinomer = LineShape67.BorderColor
        ' The V-6 outlet color is reused as the source for the segments below.
        LineShape66.BorderColor = VstupHladinomer
        LineShape70.BorderColor = VstupHladinomer

        ' LineShape69 is Voda when V-6 passes Voda or when bit 4 is set. The bit is tested
        ' directly here instead of through the LineShape6 color, which went through UrobTmavu.
        If VstupHladinomer = Voda Or (cesta And 16) <> 0 Then               'Mazanie HYD.cerp.
            LineShape69.BorderColor = Voda
        Else
            LineShape69.BorderColor = Prazdna
        End If

        ' From here the V-7 outlet color drives LineShape71 and the rectangle and oval fills. It
        ' then becomes the V-8 input, raised to Voda if LineShape69 is Voda.
        VstupHladinomer = LineShape72.BorderColor
        LineShape71.BorderColor = VstupHladinomer
        RectangleShape5.BackColor = VstupHladinomer
        OvalShape13.FillColor = VstupHladinomer

        If LineShape69.BorderColor = Voda Then VstupHladinomer = Voda
        '                                   V-8                           Mazanie Hydr.cerp.
        Call KresliKohutAV(cesta, 8, picK4, LineShape5, VstupHladinomer, True)


        VstupHladinomer = LineShape5.BorderColor
        '                                                           KOMPRESOR.                             V-20      Mazanie Hydr.cerp. / Hydr. Vieweg
        If VstupHladinomer = Voda Or LineShape4.BorderColor = Voda Then VstupHladinomer = Voda
        ' LineShape56 is Voda if V-8 or the bit 2 valve passes Voda. This color is the input for
        ' V-12 and, through VstupHladinomer, for V-19, V-18, V-29, V-30, V-31, V-13 and V-16.
        LineShape56.BorderColor = VstupHladinomer

        '  pp. vch.                             V-12
        Call KresliKohutAV(cesta, 512, picK10, LineShape43, VstupHladinomer, False)


        VstupHladinomer = LineShape56.BorderColor

        '                                                   Plni kompresor.vo gul.     V-19                      /plnenie kompresox/
        Call KresliKohutAV(cesta, 128, picK8, LineShape45, VstupHladinomer, True)
        '                                                   Plnenie gul.ku kompresoru  V-18   kompr-gulE        mazanie kompr.cerp.
        Call KresliKohutAV(cesta, 256, picK9, LineShape44, VstupHladinomer, True)

        'Schladzovaci system

        '          all                                                   V-29
        Call KresliKohutAV(cesta, 268435456, picK29, LineShape59, VstupHladinomer, False)
        ' V-29, V-30 and V-31 each copy their outlet color onto two more segments, so each branch
        ' shows a single state.
        LineShape48.BorderColor = LineShape59.BorderColor
        LineShape49.BorderColor = LineShape59.BorderColor

        '           V-30  Klimat                                  schladzovaci systm
        Call KresliKohutAV(cesta, 536870912, picK30, LineShape60, VstupHladinomer, False)
        LineShape50.BorderColor = LineShape60.BorderColor
        LineShape51.BorderColor = LineShape60.BorderColor

        '                V-31  Kalibracia                            schladzovaci systm
        Call KresliKohutAV(cesta, 1073741824, picK31, LineShape61, VstupHladinomer, False)
        LineShape54.BorderColor = LineShape61.BorderColor
        LineShape52.BorderColor = LineShape61.BorderColor


        '                                           V-13                                 Plni hydraulikou
        Call KresliKohutAV(cesta, 2048, picK12, LineShape29, VstupHladinomer, False)
        ' The V-13 outlet, copied to LineShape16, is the input of V-14 (bit 12), which chains the
        ' two valves.
        LineShape16.BorderColor = LineShape29.BorderColor


        'Skladova nadrz
        '                    V-14  plnenie zasobnika                     Hydraulika 
        Call KresliKohutAV(cesta, 4096, picK13, LineShape11, LineShape16.BorderColor, True)
        LineShape31.BorderColor = LineShape11.BorderColor  ' ################ sever
        LineShape12.BorderColor = LineShape11.BorderColor


        '                                 V-16   vystup z zasobnika         Hydraulika
        Call KresliKohutAV(cesta, 16384, picK15, LineShape30, VstupHladinomer, True)

        '                                 V-18    Cerpadlo       prazd.                zasobnika
        Call KresliKohutAV(cesta, 65536, picK17, LineShape34, LineShape30.BorderColor, False)


        ' cerp.SK                                  V-17  Sk         cerpadlo.         Vystup z zasobnika
        Call KresliKohutAV(cesta, 32768, picK16, LineShape10, LineShape30.BorderColor, True)

        'Smernovy vstup z V-17
        '         Q9                                  Spiatocny od HA                           Hydraulika
        LineShape13.BorderColor = LineShape10.BorderColor

        ' V-15 input: the V-13 outlet color, raised to Voda if the V-17 outlet (copied to
        ' LineShape13) is Voda. V-17 and the bit 16 valve are both fed from the V-16 outlet.
        VstupHladinomer = LineShape16.BorderColor
        If LineShape13.BorderColor = Voda Then
            VstupHladinomer = Voda
        End If
        '   V-15  Diferen.Presosta  /   Filtr      Sledovanie plneni zasob.
        Call KresliKohutAV(cesta, 8192, picK14, LineShape15, VstupHladinomer, True)

        'prep.KU-HA                      podla vstupu Hladinomera                Hydraulika
        LineShape9.BorderColor = LineShape15.BorderColor
        LineShape8.BorderColor = LineShape15.BorderColor
        ' Bit 34 routes the V-15 outlet color. When set, it goes to LineShape2 and LineShape7 gets
        ' PrazdnaS; when clear, the roles swap, so exactly one branch carries the color.
        If (cesta And 17179869184) <> 0 Then           ' doplnovat gulMER
            LineShape2.BorderColor = LineShape8.BorderColor ' vystup -A.V.50 gulPl
            LineShape7.BorderColor = PrazdnaS
        Else
            LineShape2.BorderColor = PrazdnaS
            LineShape7.BorderColor = LineShape8.BorderColor ' vystup -A.V.50 gulPL
        End If

        '                                                klimatizacia na strane 4 a 5 - pre MTC a Cars
        '                         EV-4   - Klimatizacia   4                     Hydraulika 
        Call KresliKohutAV(cesta, 131072, picK18, LineShape38, LineShape43.BorderColor, True)

        '                         EV-7 Do zasobnika Gul.                               Filtr       vystup z kompresora do zasobnika        Hydraulika   
        Call KresliKohutAV(cesta, 1048576, picK21, LineShape36, LineShape43.BorderColor, True)

        'smernovy na fitri EV-7
        '                             smernovy na fitri          Filtr             Zemniace
        LineShape37.BorderColor = LineShape36.BorderColor

        ' LineShape39 joins EV-7 and EV-4 and is Voda if either outlet is Voda. Both valves take
        ' the V-12 outlet color as their input.
        VstupHladinomer = Prazdna
        If LineShape37.BorderColor = Voda Or LineShape38.BorderColor = Voda Then       ' smerovy na filter EV-4 
            VstupHladinomer = Voda
        End If
        LineShape39.BorderColor = VstupHladinomer

        '                         EV-15      Prebytok z gulK                  Hydraulika 
        Call KresliKohutAV(cesta, 524288, picK20, LineShape33, LineShape38.BorderColor, False)

        '                                                    4
        '                               EV-9                 Prip. od plni MER. Hydraulika  klimat.System
        Call KresliKohutAV(cesta, 262144, picK19, LineShape17, LineShape38.BorderColor, True)

        'smerovy EV-9
        '                        VYSTUP z EV-9
        LineShape27.BorderColor = LineShape17.BorderColor
        ' EV-15 and EV-9 above are fed from the EV-4 outlet.
        LineShape21.BorderColor = LineShape17.BorderColor
        ' Bit 35 switches the EV-9 outlet between LineShape18 and LineShape20, and the other side
        ' gets PrazdnaS.
        If (cesta And 34359738368) <> 0 Then                 ' gulPl 
            LineShape18.BorderColor = LineShape21.BorderColor
            LineShape20.BorderColor = PrazdnaS
        Else                    ' meranie
            LineShape18.BorderColor = PrazdnaS
            LineShape20.BorderColor = LineShape21.BorderColor
        End If

        '       5 Klimatizacia  V-5

        '                            EV-5 Prip.kompr do gul.            Filtr             Prip od kompresora        Hydraulika 
        Call KresliKohutAV(cesta, 8388608, picK24, LineShape32, LineShape36.BorderColor, False)
        '                            EV-6          Mazanie cerpadla HA           Klimatizacne     
        Call KresliKohutAV(cesta, 2097152, picK22, LineShape25, LineShape36.BorderColor, True)
        '                            EV-8 Chladenie HA                 na strane 5      Presostat            podla vstupu Hladinomera             Hydraulika 
        Call KresliKohutAV(cesta, 4194304, picK23, LineShape28, LineShape36.BorderColor, True)

        'smerovy EV-8  chladenie HA
        '                            smerovy chladenie HA        
        LineShape24.BorderColor = LineShape28.BorderColor
        ' EV-5, EV-6 and EV-8 all take the EV-7 outlet color as their input.
        LineShape35.BorderColor = LineShape28.BorderColor
        '                                     smer EV-6 Medzistena
        VstupHladinomer = LineShape25.BorderColor
        ' LineShape26 and LineShape23 are Voda if either the EV-6 outlet or the EV-8 outlet
        ' (through LineShape24) is Voda.
        If LineShape24.BorderColor = Voda Then VstupHladinomer = Voda

        LineShape26.BorderColor = VstupHladinomer
        LineShape23.BorderColor = VstupHladinomer
        ' Bit 36 uses the same switch pattern for LineShape19 and LineShape22.
        If (cesta And 68719476736) <> 0 Then         ' plnenie  ' smernovy EV-10 
            LineShape19.BorderColor = LineShape23.BorderColor
            LineShape22.BorderColor = PrazdnaS
        Else                                ' vypustenie
            LineShape19.BorderColor = PrazdnaS
            LineShape22.BorderColor = LineShape23.BorderColor
        End If
        ' VB1      VB2
        '       Q10        VB1

        VstupHladinomer = Prazdna      'vaha 1
        ' The VB1 input comes from Weight(0), not from any pipe. It is Voda only above 0.5, so 0.5
        ' itself stays Prazdna. VB2 below uses Weight(1) with a 0.1 threshold.
        If Weight(0) > 0.5 Then
            VstupHladinomer = Voda
        End If

        LineShape64.BorderColor = VstupHladinomer
        Call KresliKohutAV(cesta, 16777216, picVB1, LineShape65, VstupHladinomer, True)

        VstupHladinomer = Prazdna      ' vaha2
        If Weight(1) > 0.1 Then
            VstupHladinomer = Voda
        End If

        LineShape14.BorderColor = VstupHladinomer
        Call KresliKohutAV(cesta, 67108864, picVB2, LineShape63, VstupHladinomer, True)

        ' Q71-80


        If (cesta And 33554432) <> 0 Then
            ' Bits 25 and 27 only switch pictures between images 11 and 12 and change no pipe
            ' color.
            picDole1.Image = ImageList1.Images(11)
        Else
            picDole1.Image = ImageList1.Images(12)
        End If
        If (cesta And 134217728) <> 0 Then ' Q77 V ELE display zhora
            picDole2.Image = ImageList1.Images(11)
        Else
            picDole2.Image = ImageList1.Images(12)
        End If

    End Sub

    ''' <summary>
    ''' Paints one valve. If any bit of KohM is set in cesta, the picture depends on whether VstFar
    ''' is Voda and on Vert: images 2 or 3 for Voda, images 4 or 1 otherwise. If no bit is set,
    ''' images 0 or 10 are used. picKoh and Rura are typed Object, so Image and BorderColor are
    ''' resolved by late binding at run time.
    ''' </summary>
    Private Sub KresliKohutAV(ByVal cesta As ULong, ByVal KohM As ULong, ByVal picKoh As Object, ByVal Rura As Object, ByVal VstFar As Color, ByVal Vert As Boolean)


        If (cesta And KohM) <> 0 Then         'kohut V-11  vypustenie motorov na MTC
            If VstFar = Voda Then
                If Vert = False Then
                    picKoh.Image = ImageList1.Images(2)
                Else            'bukin
                    picKoh.Image = ImageList1.Images(3)
                End If
            Else
                If Vert = False Then
                    picKoh.Image = ImageList1.Images(4)
                Else
                    picKoh.Image = ImageList1.Images(1)
                End If
            End If
            ' An open valve passes VstFar on unchanged, so whatever color arrives, including
            ' Prazdna, flows to the outlet.
            Rura.BorderColor = VstFar
        Else
            If Vert = False Then
                picKoh.Image = ImageList1.Images(0)
            Else
                picKoh.Image = ImageList1.Images(10)
            End If
            ' A closed valve always empties its outlet, regardless of VstFar.
            Rura.BorderColor = Prazdna
        End If         'kohuttttttttttttttttttttttttttt V-11  vypustenie  motorov na MTC

    End Sub
    '===============================================================================================================
    '                                                                              tu vyplnujem udaje na pravom  panely
    ' 
    '================================================================================================================


    Friend Sub VyplnUdajeL(ByVal Status As ULong, ByVal StavDA As UInteger)

        ' Refreshes the panel on each call. It shows Status in hex along with two Status flags,
        ' and redraws the network from the Kohuty field, not from Status, only when Kohuty has
        ' changed. It then fills the gauges and labels from module-level arrays.
        Dim I As Integer
        Dim zromazdenie As Single

        Label6.Text = "Stat: " & Hex(Status)
        ' KohutyO is updated only after this check, so the next call skips the redraw unless
        ' Kohuty changes in between.
        If KohutyO <> Kohuty Then Call KresliCestu(Kohuty)
        '           Limit        Status
        If (Status And 16384&) <> 0 Then Label12.Visible = True Else Label12.Visible = False


        ' Bit 14 (16384) of Status shows Label12 and bit 13 (8192) shows Label67. Each label is
        ' hidden when its bit is clear.
        If (Status And 8192&) <> 0 Then Label67.Visible = True Else Label67.Visible = False
        KohutyO = Kohuty

        ' Two input words in hex joined by a dot, so for example 1F and 3 give "1F.3".
        Label13.Text = Hex(Vstupy) & "." & Hex(VstupyE)
        Label14.Text = Str(StavDA)


        GaugeIndicator1.Value = Analogy(0)          'sensor 1
        GaugeIndicator2.Value = Analogy(1)          'sensor 2
        GaugeIndicator3.Value = Analogy(2)          'sensor 3
        ' For example, 27500 / 550 gives 50. The / operator divides in floating point, so 1100
        ' gives 2.
        GaugeIndicator4.Value = StavDA / 550        ' 550 to na cca 50barov
        GaugeIndicator6.Value = Analogy(4)         'sensor 5 value presostat skladova nadrz
        GaugeKl1.Value = Analogy(5)
        GaugeKl2.Value = Analogy(6)
        GaugeKl3.Value = Analogy(7)

        ' Percent of the configured maximum, capped at 100 for the gauge: Weight 3 with MaxVaha 2
        ' gives 150, which is shown as 100. Only the upper end is capped. The text label shows the
        ' raw weight, with three decimals here and four for the second scale.
        zromazdenie = 100 * Weight(0) / MaxVaha(0)          '  1 kg = 1024 cisiel za sekundu
        If zromazdenie > 100 Then zromazdenie = 100
        gaugeVaha1.Value = zromazdenie
        lblVaha1.Text = Format(Weight(0), "###0.000") & " kg"
        zromazdenie = 100 * Weight(1) / MaxVaha(1)
        If zromazdenie > 100 Then zromazdenie = 100
        gaugeVaha2.Value = zromazdenie
        lblVaha2.Text = Format(Weight(1), "##0.0000") & " kg"

        ' Converter values are capped at 100 only for the gauges. ConverterFreq is set from
        ' OtackyFM itself, so it keeps values above 100.
        zromazdenie = Me.OtackyFM(0)
        If zromazdenie > 100 Then zromazdenie = 100
        GaugeIndicatorP1.Value = zromazdenie
        zromazdenie = Me.OtackyFM(1)
        If zromazdenie > 100 Then zromazdenie = 100
        GaugeIndicatorP4.Value = zromazdenie
        ConverterFreq = OtackyFM

        ' ZTeplota(1) goes to lblT2 and ZTeplota(2) goes to lblT1. The other indexes go to the
        ' label with the same number.
        lblT0.Text = Format(ZTeplota(0), "##0.00") & " °C"              ' teplota s RTD 0
        lblT2.Text = Format(ZTeplota(1), "##0.00") & " °C"              ' teplota s RTD 1          / V-3.  kompresora
        lblT1.Text = Format(ZTeplota(2), "##0.00") & " °C"              ' teplota s RTD 2
        lblT3.Text = Format(ZTeplota(3), "##0.00") & " °C"
        lblt4.Text = Format(ZTeplota(4), "##0.00") & " °C"
        lblT5.Text = Format(ZTeplota(5), "##0.00") & " °C"

        ' Pressure values are divided by 100, so 250 shows as "2.500 bar".
        Label61.Text = Format(pressure(0) / 100, "#0.000") & " bar"     ' presostat V- 4.  hydraul.
        Label62.Text = Format(pressure(1) / 100, "#0.000") & " bar"     ' presostat V- 5.      klimat.
        Label68.Text = Format(pressure(2) / 100, "#0.000") & " bar"     ' presostat V-14.    vypl. Zasobnika
        Label69.Text = Format(pressure(3) / 100, "#0.000") & " bar"

        ' Reference frequency with five decimals, followed by the reference volume in parentheses.
        Label25.Text = Format(referenceFreq, "0.00000") & " kHz (" & Format(ReferenceVolume, "###0.000") & " L )"
        '-------------------------------------- ListBox2
        If (ListBox2.Visible = True) Then
            ' Cleared and refilled on every call while visible, so the list shows only the latest
            ' snapshot and does not grow. Nothing is built while it is hidden.
            ListBox2.Items.Clear()
            ListBox2.Items.Add("RV " & Hex(rValveStatus(0)) & ", " & Hex(rValveStatus(1)) & ", " & Hex(rValveStatus(2)) & ", " & Hex(rValveStatus(3)) & ", " & Hex(rValveStatus(4)))
            ' Channels 1 to 6 and 9 to 16 are listed, and 7 and 8 are skipped. Str adds a leading
            ' space for non-negative numbers, so channel 3 reads "V 3", and each line starts with
            ' a carriage return.
            For I = 1 To 6
                ListBox2.Items.Add(Chr(13) & "V" & Str(I) & Str(wMeterPuls(I)) & ", " & Str(etPulses(I)) & ", " & Str(ImpulseTime(I)))
            Next
            For I = 9 To 16
                ListBox2.Items.Add(Chr(13) & "V" & Str(I) & Str(wMeterPuls(I)) & ", " & Str(etPulses(I)) & ", " & Str(ImpulseTime(I)))
            Next
            ListBox2.Items.Add(Chr(13) & "T" & Str(Ttime))
            If (ListBox2.Visible = True) Then
                ListBox2.Items.Add("Kalib.et.")
                ListBox2.Items.Add(Str(KonstEt(1)) & ", " & Str(KonstEt(2)) & ", " & Str(KonstEt(3)) & ", " & Str(KonstEt(4)))
                ListBox2.Items.Add(Chr(13) & "T.calib")
                ' AAA is printed as eight rows, 0 to 7, of five values each.
                For I = 0 To 7
                    ListBox2.Items.Add(Chr(13) & Str(AAA(I, 0)) & ", " & Str(AAA(I, 1)) & ", " & Str(AAA(I, 2)) & ", " & Str(AAA(I, 3)) & ", " & Str(AAA(I, 4)))
                Next
                ListBox2.Items.Add(Chr(13) & "MERET")
                ListBox2.Items.Add(Str(AdresaP(0)) & ", " & Str(AdresaP(1)) & ", " & Str(AdresaP(2)) & ", " & Str(AdresaP(3)))
            End If
        End If
        ' The maximum weights are written whether or not the list is visible.
        Label65.Text = Str(MaxVaha(0)) & " kg"
        Label66.Text = Str(MaxVaha(1)) & " kg"
    End Sub

End Class
End Namespace
