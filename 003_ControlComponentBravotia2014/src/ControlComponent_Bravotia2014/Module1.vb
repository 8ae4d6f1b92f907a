' Holds the shared state and constants of the control component as Friend members of one module,
' so any code in the assembly can read and write them. It declares three kinds of data: mutable
' fields (bit words, sample arrays, flags), bit-index constants that name positions within 64-bit
' words, and masks over those words. It also defines character offsets into a message of
' DlzkaVstupSpr characters. The module has no methods, so there is no call order to keep. Most
' offsets are chained, so changing one field's width shifts every later offset.
Imports System.IO.Ports
Namespace ControlComponent_Bravotia2014
Module Module1



    ''' <summary>
    ''' PoleK(32) declares 33 elements, indices 0 through 32, because VB array bounds are inclusive.
    ''' </summary>
    Friend PoleK(32) As Object
    Friend Kohuty As UInt64 = 0
    Friend KohutyH As UInt64 = 0
    Friend mRoute As UInt64
    Friend CisloPortu As UInt32 = 0

    Friend FormGraf As Form1
    Friend vidFormGraf As Boolean

    ''' <summary>
    ''' Inclusive bounds give 257 rows by 6 columns; DivTimeA and HranicaAK likewise hold 6 elements
    ''' each, indices 0 to 5.
    ''' </summary>
    Friend DivSamplesA(256, 5) As Single
    Friend DivTimeA(5) As UInt32
    Friend HranicaAK(5) As UInt32

    Friend PrijataSpr As String
    Friend PoslatAMeret As UInt32 = 0
    Friend PoslKl As Integer


    Friend Const PVod As Integer = 6
    Friend Const PVodCom As Integer = 16
    Friend Const PVodN As Integer = 8
    Friend Const PocetEt As Integer = 5
    Friend Const PVent As Integer = 8
    Friend Const Menicov As Integer = 5
    Friend Const PrudVent As Integer = 9
    Friend Const Klapiek As Integer = 5

    Friend Casovac As UInt64
    Friend mKl As UInt32
    Friend DelKlX As Integer
    Friend Stav As Boolean
    Friend StavyKohutov As UInt64
    Friend Const STX As Char = Chr(&H10)
    Friend Const DlzkaO As Integer = 41
    Friend Const RozlCasu As Integer = 5000
    Friend KZ As Boolean
    Friend PosliKohut As Boolean
    Friend Stat4 As UInt64
    Friend EtalonSkusky As Byte
    Friend PrehodKl As UInt32
    Friend PrehodEt As UInt32


    ''' <summary>
    ''' VZ14 through VZ15 number 0 to 63 without gaps, exactly the bit width of a UInt64 such as
    ''' Kohuty or StavyKohutov.
    ''' </summary>
    Friend Const VZ14 As UInt32 = 0
    Friend Const VZ13 As UInt32 = 1
    Friend Const VL11 As UInt32 = 2
    Friend Const VL13 As UInt32 = 3
    Friend Const VZ8 As UInt32 = 4

    Friend Const VZ6 As UInt32 = 5
    Friend Const VZ7 As UInt32 = 6
    Friend Const VP5 As UInt32 = 7
    Friend Const VL15 As UInt32 = 8
    Friend Const VL12 As UInt64 = 9

    Friend Const VI61 As UInt32 = 10
    Friend Const VI63 As UInt32 = 11
    Friend Const VI11 As UInt32 = 12
    Friend Const VI12 As UInt32 = 13
    Friend Const VI13 As UInt32 = 14
    Friend Const VV1 As UInt32 = 15
    Friend Const VV2 As UInt32 = 16
    Friend Const VI21 As UInt32 = 17
    Friend Const VI22 As UInt32 = 18
    Friend Const VI2p As UInt32 = 19
    Friend Const VI31 As UInt32 = 20
    Friend Const VI32 As UInt32 = 21
    Friend Const VI3p As UInt32 = 22
    Friend Const VI41 As UInt32 = 23
    Friend Const VI42 As UInt32 = 24
    Friend Const VI4p As UInt32 = 25
    Friend Const Kl1 As UInt32 = 26
    Friend Const Kl2 As UInt32 = 27
    Friend Const Kl3 As UInt32 = 28
    Friend Const Kl4 As UInt32 = 29
    Friend Const Kl5 As UInt32 = 30
    Friend Const VI43 As UInt32 = 31
    Friend Const VB1 As UInt32 = 32
    Friend Const VB1a As UInt32 = 33
    Friend Const VB2 As UInt32 = 34

    Friend Const VB2a As UInt32 = 35
    Friend Const VB3 As UInt32 = 36
    Friend Const VB3a As UInt32 = 37
    Friend Const V11a As UInt32 = 38
    Friend Const V11b As UInt32 = 39
    Friend Const Ce1 As UInt32 = 40

    Friend Const Ce2 As UInt32 = 41
    Friend Const Ce3 As UInt32 = 42
    Friend Const Ce4 As UInt32 = 43
    Friend Const Ce5 As UInt32 = 44

    Friend Const VI51 As UInt32 = 45
    Friend Const VI52 As UInt32 = 46
    Friend Const VI5p As UInt32 = 47
    Friend Const VM1 As UInt32 = 48


    Friend Const VM2 As UInt32 = 49
    Friend Const VM3 As UInt32 = 50
    Friend Const VM11 As UInt32 = 51
    Friend Const VM12 As UInt32 = 52
    Friend Const VM21 As UInt32 = 53
    Friend Const VM22 As UInt32 = 54
    Friend Const IdeCerp As UInt32 = 55
    Friend Const Rez2 As UInt32 = 56
    Friend Const Rez3 As UInt32 = 57
    Friend Const Rez4 As UInt32 = 58

    Friend Const Rez5 As UInt32 = 59
    Friend Const Rez6 As UInt32 = 60
    Friend Const Rez7 As UInt32 = 61
    Friend Const Rez8 As UInt32 = 62
    Friend Const VZ15 As UInt32 = 63

    ''' <summary>
    ''' These continue past 63 at 69 to 71, leaving 64 to 68 unassigned.
    ''' </summary>
    Friend Const K9V As UInt32 = 69
    Friend Const Del0 As UInt32 = 70
    Friend Const Del1 As UInt32 = 71


    'rozostavba vstupnych premennych
    Friend Const MaskKoh As UInt64 = &HFF83FFFFFFUL
    ''' <summary>
    ''' MaskKoh sets bits 0 to 39 except 26 to 30, which are the positions of Kl1 to Kl5, so ANDing
    ''' with it clears exactly those five bits; MaskKohH keeps the low 24 bits.
    ''' </summary>
    Friend Const MaskKohH As UInt64 = &HFFFFFF


    Friend Const fmEt As Single = 2


    '---------------------
    'moduly
    '-----------------------

    'pre ET
    Friend Const VstupByp As Integer = 4
    Friend Const VstupRV4 As Integer = 3
    ''' <summary>
    ''' With Klapka = 1 the chain gives VstupKl1 to VstupKl5 = 8, 9, 10, 11, 12; VB resolves Klapka
    ''' even though it is declared further down the module.
    ''' </summary>
    Friend Const VstupKl1 As Integer = 8    'tak aby sa podla toho dala spocitat rotacia
    Friend Const VstupKl2 As Integer = Klapka + VstupKl1
    Friend Const VstupKl3 As Integer = Klapka + VstupKl2
    Friend Const VstupKl4 As Integer = Klapka + VstupKl3
    Friend Const VstupKl5 As Integer = Klapka + VstupKl4

    'pridavny modul
    Friend Const PAnalog As Integer = 16

    Friend Const DlzkaVstupSpr As Integer = 250
    Friend Const PozVyst As Integer = 11
    Friend Const PozFM As Integer = 23
    ''' <summary>
    ''' Each offset adds the width of the field before it: PozVst = 23 + 10 = 33, PozAnalog = 37,
    ''' PozGroch = 37 + 16 * 2 = 69, PozMeret = 85, PozEt1 = 101, and so on up to PozCasKoh = 245.
    ''' </summary>
    Friend Const PozVst As Integer = PozFM + 10
    Friend Const PozAnalog As Integer = PozVst + 4      'kvoli starym spravam o 1 vstup menej
    Friend Const PozGroch As Integer = PozAnalog + PAnalog * 2
    Friend Const PozMeret As Integer = PozGroch + 16
    Friend Const PozEt1 As Integer = PozMeret + 16
    Friend Const PozRVs As Integer = PozEt1 + 8
    Friend Const PozCT1 As Integer = PozRVs + 8
    Friend Const PozCTR1 As Integer = PozCT1 + 72
    Friend Const PozCasu As Integer = PozCTR1 + 32
    Friend Const PozSDA As Integer = PozCasu + 4
    Friend Const PozPer1 As Integer = PozSDA + 3
    Friend Const PozPer2 As Integer = PozPer1 + 4
    Friend Const PozCasKl As Integer = PozPer2 + 5
    Friend Const PozChyb485 As Integer = PozCasKl + 2
    Friend Const PozCasKoh As Integer = PozChyb485 + 6
    ''' <summary>
    ''' PozTim2 is a fixed value, not chained to the offsets above; PozETX2 below is 241 + 8 = 249,
    ''' one less than DlzkaVstupSpr.
    ''' </summary>
    Friend Const PozTim2 As Integer = 241


    ''' <summary>
    ''' Klapka, PStart, Rucky, Regul and KombMet are distinct powers of two (1, 2, 4, 8, 16), so
    ''' they can be ORed into one value and tested separately.
    ''' </summary>
    Friend Const Klapka As Integer = 1
    Friend Const PStart As Integer = 2
    Friend Const Rucky As Integer = 4
    Friend Const Regul As Integer = 8

    Friend Const PozETX2 As Integer = PozTim2 + 8

    Friend Const KombMet As Integer = 16

End Module
End Namespace
