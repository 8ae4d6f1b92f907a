Namespace ControlComponent3Brinetor
Module Module1
    Friend Const PVod As Integer = 6
    Friend Const PVodCom As Integer = 16
    Friend Const PVodN As Integer = 8
    Friend Const Klapiek As Integer = 3
    Friend Casovac As UInt64
    Friend Stav As Boolean
    Friend StavyKohutov As UInt64
    Friend mRoute As UInt64
    ''' <summary>
    ''' Chr takes a decimal code, so this is character 16.
    ''' </summary>
    Friend Const STX As Char = Chr(16)
    Friend Const DlzkaO As Integer = 32
    Friend Const RozlCasu As Integer = 5000
    Friend Kohuty As UInt64 = 0
    ''' <summary>
    ''' VB array bounds are upper indices, so PoleK holds 33 items, 0 to 32.
    ''' </summary>
    Friend PoleK(32) As Object
    Friend HesloC As UInt32
    Friend PosliKohut As Boolean
    Friend Stat4 As UInt64
    Friend KZ As Boolean
    Friend CisloPortu As UInt32 = 0
    Friend PoslatAMeret As UInt32 = 0
    Friend EtalonSkusky As Byte
    Friend PrehodKl As UInt32
    Friend PrehodEt As UInt32

    ''' <summary>
    ''' Each output constant is a single bit of a 64-bit word, so outputs can be combined with Or.
    ''' Bits 0, 1 and 31 carry no named output here.
    ''' </summary>
    Friend Const VL11 As UInt64 = &H4        'Výstup ktorým povoľujem vstup n2
    Friend Const VL13 As UInt64 = &H8 'Výstup ktorým povoľujem výstup n3
    Friend Const VL4 As UInt64 = &H10 'Povol RV4 k akcii
    Friend Const VZ6 As UInt64 = &H20             '10 Výstup na zapnutie prúdoviča n=6
    Friend Const VZ7 As UInt64 = &H40 'Výstup na zapnutie prúdoviča n = 7
    Friend Const VP5 As UInt64 = &H80 'Výstup na prúdovosť n = 5
    Friend Const VP6 As UInt64 = &H100 'Výstup na prúdovosť n = 6
    Friend Const VL12 As UInt64 = &H200 'Povol RV4 k regulácii
    Friend Const VZ14 As UInt64 = &H400 'Zap 14 str
    Friend Const VI11 As UInt64 = &H800 'Vystup mereni vstupu + (n1)
    Friend Const VI12 As UInt64 = &H1000 'Vystup mereni vstupu + (n2)
    Friend Const VI13 As UInt64 = &H2000 'Vystup mereni vstupu + (n3)
    Friend Const VI21 As UInt64 = &H4000 'Vystup mereni vystupu - (n1)
    Friend Const VI22 As UInt64 = &H8000 'Vystup mereni vystupu - (n2)
    Friend Const VI2p As UInt64 = &H10000 'Vystup mereni vystupu n1, daj pismeno + (n2)
    Friend Const VI31 As UInt64 = &H20000 'Prepinanie vstupu - (n1)
    Friend Const VI32 As UInt64 = &H40000 'Prepinanie vstupu - (n2)
    Friend Const VI3p As UInt64 = &H80000 'Prepinanie vstupu n1, daj pismeno
    Friend Const VI41 As UInt64 = &H100000 'Prepinanie vystupu - (n1)
    Friend Const VI42 As UInt64 = &H200000 'Prepinanie vystupu - (n2)
    Friend Const VI43 As UInt64 = &H400000 'Prepinanie vystupu - (n3)
    Friend Const VI4p As UInt64 = &H800000 'Prepinanie vystupu n1, daj pismeno
    Friend Const kVB1 As UInt64 = &H1000000 'Vybaveny trojkomunikator
    Friend Const kVBa1 As UInt64 = &H2000000 '2. klap vystup
    Friend Const kVB2 As UInt64 = &H4000000 'Povol klapky pre RV4
    Friend Const kVB2a As UInt64 = &H8000000 '2. klap vystup
    Friend Const VM1 As UInt64 = &H10000000 'Mocnina vstupu pozitivna
    Friend Const VM2 As UInt64 = &H20000000 'Mocnina vstupu pozitivna
    Friend Const VM3 As UInt64 = &H40000000 'Mocnina vstupu pozitivna

    ''' <summary>
    ''' Pump bits are not in numeric order. Ce1 and Ce4 take bits 32-33, while Ce2, Ce3 and Ce5 take
    ''' bits 37-39, so go by the constant name, not its digit.
    ''' </summary>
    Friend Const Ce1 As UInt64 = &H100000000 'Cerpadlo na regulaciu
    Friend Const Ce4 As UInt64 = &H200000000 'Cerpadlo na regulaciu
    Friend Const Kl1 As UInt64 = &H400000000 'Klapka n = 1
    Friend Const Kl2 As UInt64 = &H800000000 'Klapka n = 2
    Friend Const Kl3 As UInt64 = &H1000000000 'Klapka n = 3
    Friend Const Ce2 As UInt64 = &H2000000000 'Cerpadlo na regulaciu
    Friend Const Ce3 As UInt64 = &H4000000000 'Cerpadlo na regulaciu
    Friend Const Ce5 As UInt64 = &H8000000000 'Cerpadlo na regulaciu

    Friend Const Del0 As UInt64 = &H80000000000 'Oneskorenie vypinania klapky 1
    Friend Const Del1 As UInt64 = &H100000000000 'Oneskorenie vypinania klapky 2
    Friend Const K9V As UInt64 = &H200000000000
    ''' <summary>
    ''' Covers bits 0-39 except bits 0 and 1 and the flap bits Kl1-Kl3 (34-36). Pump bits stay in,
    ''' and Del0, Del1 and K9V above bit 39 fall outside. Example: &amp;H3C00000000 And MaskKoh
    ''' gives &amp;H2000000000, which is only Ce2.
    ''' </summary>
    Friend Const MaskKoh As UInt64 = &HE3FFFFFFFC

    Friend Const PrudVent As Integer = 5 'Prudovy vstup n = 5
    Friend Const fmEt As Single = 2.0
    Friend Const PocetEt As Integer = 5 'Pocet et. dat
    Friend Const PVent As Integer = 6 'Pocet et. dat
    Friend Const VstupByp As Integer = 4
    Friend Const VstupRV4 As Integer = 2
    Friend Const VstupKl1 As Integer = 5
    Friend Const VstupKl2 As Integer = 6
    Friend Const VstupKl3 As Integer = 7
    Friend Const PAnalog As Integer = 8
    ''' <summary>
    ''' Field positions ascend up to PozCasKoh at 208, so a field starting there has at most 5
    ''' characters within this length.
    ''' </summary>
    Friend Const DlzkaVstupSpr As Integer = 213
    Friend Const PozVyst As Integer = 11
    Friend Const PozVst As Integer = 21
    Friend Const PozAnalog As Integer = 25

    Friend Const PozEt1 As Integer = 73
    Friend Const PozCT1 As Integer = 84
    Friend Const PozCTR1 As Integer = 156

    Friend Const PozCasu As Integer = 188
    Friend Const PozSDA As Integer = 192
    Friend Const PozPer1 As Integer = 195
    Friend Const PozCasKl As Integer = 200
    Friend Const PozChyb485 As Integer = 202
    Friend Const PozCasKoh As Integer = 208

    ''' <summary>
    ''' Mode values are separate bits, so several can be combined with Or and tested with And.
    ''' </summary>
    Friend Const Klapka As Integer = 1
    Friend Const PStart As Integer = 2
    Friend Const Rucky As Integer = 4
    Friend Const Regul As Integer = 8
    Friend PrijataSpr As String
    Friend PoslKl As Integer
    Friend Stat5 As UInt32
    Friend DelKlX As Integer
    Friend Const DelKlapky As UInt32 = 1

    Friend DIVLimitA(4, 1) As UInt32

End Module
End Namespace
