Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.Security.AccessControl

''' <summary>
''' Module members are shared, so each field here is a single copy for the whole program, and none
''' of them is guarded by a lock.
''' </summary>
Module Module1
#Region "Globalni nastaveni"
    'globalni nastaveni programu
    'Defaultni nastaveni

    Friend Const StxChar As Char = ChrW(16) 'startovaci znak zpravy

    'paramety a delky zpravy
    Friend Const DlzkaO As Integer = 29 'delka zpravy okamzikve hodnoty

    Friend Const RozlCasu As Integer = 5000 '5s

    Friend Const PVod As Integer = 3 'pocet vodicu
    Friend Const PVodCom As Integer = 12 'pocet vodicu - kompatibilni

    'promenne
    Friend Casovac, StavyKohutov, mRoute As ULong
    Friend Stav As Boolean
    Friend HesloC As UInteger
    Friend PosliKohut As Boolean
    Friend Stat4 As ULong

    'Promenne pouzite
    Friend EtalonSkusky As Byte 'stav etalonu
    Friend PrehodKl, PrehodEt As UInteger  '2 farmy, kazda 5 kohutu
    Friend Kohuty As ULong = 0
    Friend PoslatAMeret As UInteger = 0

    ' provalovani
    Friend PrijataSpr As String 'zpravy ze skeneru

    'Ukazovatel datove tabulky v pamene
    Friend PoleK(32) As Object

    Friend KZ As Boolean

    'vstupy kodovano
    'Automat 1
    Friend Const BitFlagVL11 As ULong = 1 'vlecka levy kohut
    Friend Const BitFlagVL13 As ULong = 2 'vl+P2291 vlecka leva na protilehlom bloku
    Friend Const BitFlagVL21 As ULong = 4 'vlecka leva na susednom bloku
    Friend Const BitFlagVL23 As ULong = 8 'vlecka leva na protilehlom bloku
    Friend Const BitFlagVZ1 As ULong = 16 'ventilator zavrety - klapka Rucne Auto zavrety
    Friend Const BitFlagVP2 As ULong = 32 'poloha ventilatoru otvoreny
    Friend Const BitFlagVP4 As ULong = &H40 ' polovha zaluzii zavrete
    Friend Const BitFlagVP5 As ULong = &H80 ' polovha zaluzii otvorene
    Friend Const BitFlagVP6 As ULong = &H100 ' polovha zaluzii zahrevane
    Friend Const BitFlagVL12 As ULong = &H200 'vlecka zama levy kohut
    Friend Const BitFlagVL22 As ULong = &H400 'vlecka leva Rucne Auto

    'Automat 2

    Friend Const BitFlagVI11 As ULong = &H800 'vstup komunikacia CIS11
    Friend Const BitFlagVI12 As ULong = &H1000 'vstup A/D C1
    Friend Const BitFlagVI13 As ULong = &H2000 'vstup A/D C2
    Friend Const BitFlagVI21 As ULong = &H4000 'vstup komunikacia CIS2
    Friend Const BitFlagVI22 As ULong = &H8000 'chyba CIS2
    Friend Const BitFlagVI2p As ULong = &H10000 'chyba CIS2

    'Automat 3
    Friend Const BitFlagVI31 As ULong = &H20000 'vstup komunikacia CIS3
    Friend Const BitFlagVI32 As ULong = &H40000 'chyba CIS3
    Friend Const BitFlagVI3p As ULong = &H80000 'predokrm pytlik

    'Automat 4

    Friend Const BitFlagVI41 As ULong = &H100000 'vstup komunikacia CIS4
    Friend Const BitFlagVI42 As ULong = &H200000 'vachor pytlik
    Friend Const BitFlagVI43 As ULong = &H400000
    Friend Const BitFlagVI4p As ULong = &H800000 'vachor u pytlika

    'Automat 5

    Friend Const BitFlagKVB1 As ULong = &H1000000
    Friend Const BitFlagKVBa1 As ULong = &H2000000
    Friend Const BitFlagKVB2 As ULong = &H4000000 'pohar pytlik
    Friend Const BitFlagKVB2a As ULong = &H8000000 'pohar nepritomny

    Friend Const BitFlagVM1 As ULong = &H10000000 'provalovacie dvere
    Friend Const BitFlagVM2 As ULong = &H20000000
    Friend Const BitFlagVM3 As ULong = &H40000000
    ''' <summary>
    ''' Needs the UL suffix; a bare &amp;H80000000 is a negative Integer and will not convert to
    ''' ULong.
    ''' </summary>
    Friend Const BitFlagVM4 As ULong = &H80000000UL 'uzagovanie hrdlo 


    ''' <summary>
    ''' Masks from here on exceed 32 bits, so they do not fit Integer or UInteger variables such as
    ''' PrehodKl.
    ''' </summary>
    Friend Const BitFlagCe1 As ULong = &H100000000 'Navezovadlo kym na ceste
    ''' <summary>
    ''' BlokCeO and Del0 lack the BitFlag prefix but are single-bit masks in the same sequence.
    ''' </summary>
    Friend Const BlokCeO As ULong = &H200000000 'Blokovanie vypustu navezovaciek

    Friend Const BitFlagKl1 As ULong = &H400000000 'klapka pri navezovacach  bit 4
    Friend Const BitFlagKl2 As ULong = &H800000000
    Friend Const BitFlagKl3 As ULong = &H1000000000

    Friend Const BitFlagVZ8 As ULong = &H2000000000 'ventlator otvoreny

    Friend Const Del0 As ULong = &H4000000000 'deliaca klapka otvorena


    ''' <summary>
    ''' Highest flag, bit 39; every BitFlag value is a distinct single bit, so flags combine with Or
    ''' and are tested with And.
    ''' </summary>
    Friend Const BitFlagK9V As ULong = &H8000000000

    Friend Const PrudVent As Integer = 5 'pocet prudovych zmeriavacov
    Friend Const fmEt As Single = 2 'maximalny pocet etazovych ciest
    Friend Const PocetEt As Integer = 5
    Friend Const PVent As Integer = 5 'pocet ventilatorov
    ''' <summary>
    ''' Unlike the BitFlag masks, these are bit numbers; bit 3 corresponds to mask 8.
    ''' </summary>
    Friend Const VstupByp As Integer = 3 ' Vstup pre Bypass Bit 3
    Friend Const VstupRV4 As Integer = 2  'V automate RV4  Vstup bezpecnost/RucneAuto  Bit 4
    Friend Const VstupKl1 As Integer = 5  ' navezovadlo Klapka1
    Friend Const VstupKl2 As Integer = 6  ' navezovadlo Klapka1
    Friend Const VstupKl3 As Integer = 7  ' navezovadlo Klapka1

    Friend Const PAnalog As Integer = 8 'nalogove vstupy
    'komat s radiovky


    Friend Const DlzkaVstupSpr As Integer = 166

    'Polozky obsahu spravy
    Friend Const PozVyst As Integer = 11 'vystupy koduje klasicky
    Friend Const PozVst As Integer = 18 'vstupy koduje klasicky
    Friend Const PozAnalog As Integer = 22
    Friend Const PozEt1 As Integer = 70
    Friend Const PozCT1 As Integer = 81
    Friend Const PozCTR1 As Integer = 117
    Friend Const PozCasu As Integer = 141
    Friend Const PozSDA As Integer = 145
    Friend Const PozPer1 As Integer = 148
    Friend Const PozCasKl As Integer = 153
    ''' <summary>
    ''' Last field position; all positions ascend and must stay below DlzkaVstupSpr, 166.
    ''' </summary>
    Friend Const PozChyb485 As Integer = 155

    ''' <summary>
    ''' Powers of two, so these four combine into one value; e.g. Klapka Or Regul is 9.
    ''' </summary>
    Friend Const Klapka As Integer = 1
    Friend Const PStart As Integer = 2
    Friend Const Rucky As Integer = 4
    Friend Const Regul As Integer = 8

#End Region
    Friend CisloPortu As UInteger = 0 'Defaultny port kde je pripojeny RV480
End Module
