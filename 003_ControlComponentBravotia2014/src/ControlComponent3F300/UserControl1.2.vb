' Turns a caller's command into shared state for a control unit and keeps the drawn switch route
' in step with it. SendCommand first maps the command code onto fields such as Prikaz, Stav and
' the request flags, and returns early for result, scope and code 8 requests. For the other codes
' it may log the call, then stores the filter and pulse settings and notes which of six modulation
' frequencies changed since the previous call. It then builds a 64-bit switch word from Route,
' with bits 48 to 53 showing which frequencies are nonzero. When that word or any frequency
' changed, it passes the word to KresliCestu.
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Security.Permissions
Namespace ControlComponent3F300
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Controls are declared WithEvents so that Handles clauses in this class can bind to their
    ''' events.
    ''' </summary>
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents picK19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents picK10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents picK8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents picK6 As System.Windows.Forms.PictureBox
    Friend WithEvents picK5 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape49 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape10 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape48 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape87 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape50 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape54 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape52 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape51 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape46 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents picEtal5 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape59 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape61 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape60 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape73 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape80 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape91 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape93 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape92 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape28 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LineShape77 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape57 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape85 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape43 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents lblT6 As System.Windows.Forms.Label
    Friend WithEvents lblT7 As System.Windows.Forms.Label
    Friend WithEvents LineShape68 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape96 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape95 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape94 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents picVZ15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents OvalShape14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents lblDivTime As System.Windows.Forms.Label
    Friend WithEvents lblExeption As System.Windows.Forms.Label

    ''' <summary>
    ''' Gives read-only access to the status field, holding whatever value the rest of the class
    ''' last stored there.
    ''' </summary>
    Public ReadOnly Property StatusP() As UInt64
        Get
            Return status
        End Get
    End Property
    'veliciny pre snimanie signalu
    Public Sub SendCommand(ByVal ControlCommand As UInt32, ByVal EtalonNo As Byte, ByVal Route As UInt64, ByVal referencePulses As UInt32, ByVal TestMethods As UInt32, ByVal filterConstant As Single, ByVal FMFreq() As Single, ByVal RegConstant As UInt32, ByVal ShortImp As UInt32, ByVal StopDev As UInt32)
        ' Static values survive between calls. d keeps the frequencies from the previous call and
        ' starts at zero, so on a first call a zero frequency does not count as a change. Only
        ' indexes 0 to 5 are used.
        Static d(6) As Single
        ' Last switch word sent, kept between calls and starting at zero, so a first call with
        ' Route 0 and no frequency change causes no redraw.
        Static predKohuty As UInt64
        'veliciny pre snimanie signalu
        'ControlCommand  jeden z predefinovanych prikazov pre riadiacu jednotku
        'EtalonNo       cislo testovaneho etalona 1..31
        'Route          Prepinace modifikacie kanalov (tranzisotry)
        'referencePulses Pocet referencnych impulzov na odmeranie
        'TestMethods    Pouzita metoda merania
        'filterConstant  Konstanta filtra pre priemerovanie vysledkov
        'FMFreq       Frekvencie oproti ktorym meria 

        Select Case ControlCommand
            ' Empty command clears Prikaz but still runs the settings and switch-word steps below.
            Case 0 'Prazdny prikaz
                Prikaz = 0
            Case 1 'Measure
                ' Measure marks the unit as running and copies the test parameters into the shared
                ' fields that other code reads.
                Stav = True
                EtalonSkusky = EtalonNo
                RegKonst = RegConstant
                Prikaz = 1
                Metoda = TestMethods
                Parametre = referencePulses
            Case 2 'Stop
                '2 Predcasne ukoncenie merania
                Stav = False
                Prikaz = 2
                ParStop = StopDev
            ' Codes 3, 5 and 9 change nothing here and fall through to the common steps.
            Case 3 'Help
            ' Result and scope requests only raise a flag and return, so filter, pulse and switch
            ' settings stay as they were.
            Case 4 'DaAn results
                DajAn = 1
                Exit Sub
            Case 5 'PudTune
            Case 6 'Ext results
                DajExt = 1
                Exit Sub
            Case 7 'DaScope
                DajScope = 1
                Exit Sub
            ' Code 8 sets Prikaz and returns without touching the settings or the switch word.
            Case 8
                Prikaz = 8
                Exit Sub
            Case 9
                '9 'automatic modulation change
        End Select

        ' From here on, a runtime error skips to the next statement. If FMFreq has fewer than six
        ' entries, the affected steps are silently left undone instead of raising an error.
        On Error Resume Next
        If CheckBox4.Checked = True Then
            ' Writes the time, command, six frequencies and hex route to file number 2, which must
            ' already be open.
            Print(2, TimeOfDay & " - " & ControlCommand & "," & FMFreq(0) & "," & FMFreq(1) & "," & FMFreq(2) & "," & FMFreq(3) & "," & FMFreq(4) & "," & FMFreq(5) & "," & Hex(Route) & vbCr)
        End If

        KFilter = filterConstant
        HFImp = ShortImp
        ' The shape shows whether a measurement is running, following the latest Stav.
        RectangleShape1.Visible = Stav
        If CheckBox3.Checked = True Then ListBox1.Items.Add("S.Comm. " & Str(ControlCommand) & ", " & Hex(Route) & ", ")
        rRoute = Route

        Dim i As Integer
        ' Compares each of the six frequencies with its copy from the previous call. Any
        ' difference updates OtackyFM and sets PosliKohut, which forces the redraw at the end.
        For i = 0 To 5
            If Not d(i) = FMFreq(i) Then
                '1 ziadanie o novu modulacnu konst
                d(i) = FMFreq(i)
                OtackyFM(i) = FMFreq(i)
                PosliKohut = True
            End If
        Next
        ' Bits 48 to 53 of the switch word follow whether OtackyFM(0) to OtackyFM(5) are nonzero.
        ' Each Or mask sets only that bit, and each And mask keeps every bit except that one, so
        ' the caller's own values for those bits in Route are overwritten. Example: Route 5 with
        ' only OtackyFM(1) = 12.5 gives 5 Or 2^49, and bits 48 and 50 to 53 are cleared.
        Kohuty = Route
        If Not OtackyFM(0) = 0 Then
            Kohuty = Kohuty Or 281474976710656UL
        Else
            Kohuty = Kohuty And 18446462598732840959UL
        End If
        If Not OtackyFM(1) = 0 Then
            Kohuty = Kohuty Or 562949953421312UL
        Else
            Kohuty = Kohuty And 18446181123756130303UL
        End If
        If Not OtackyFM(2) = 0 Then
            Kohuty = Kohuty Or 1125899906842624UL
        Else
            Kohuty = Kohuty And 18445618173802708991UL
        End If
        If Not OtackyFM(3) = 0 Then
            Kohuty = Kohuty Or 2251799813685248UL
        Else
            Kohuty = Kohuty And 18444492273895866367UL
        End If
        If Not OtackyFM(4) = 0 Then
            Kohuty = Kohuty Or 4503599627370496UL
        Else
            Kohuty = Kohuty And 18442240474082181119UL
        End If
        If Not OtackyFM(5) = 0 Then
            Kohuty = Kohuty Or 9007199254740992UL
        Else
            Kohuty = Kohuty And 18437736874454810623UL
        End If

        Route = Kohuty
        ' Not applies to the equality test before Or, so this redraws when the word differs from
        ' the last one sent or when a frequency changed. The word is stored in predKohuty, Kohuty
        ' and rRoute before KresliCestu receives it.
        If Not predKohuty = Route Or PosliKohut = True Then
            predKohuty = Route
            Kohuty = Route
            PosliKohut = True
            rRoute = Route
            KresliCestu(Route)
        End If
    End Sub
End Class
End Namespace
