Namespace ControlComponent_Daldevo2015
Module Module1

    Friend Kohuty As ULong = 0

    Friend Casovac As ULong
    Friend Stav As Boolean
    Friend StavyKohutov As ULong

    Friend mRoute As ULong
    Friend Const STX As Char = ChrW(16)
    Friend Const DlzkaO As Integer = 37
    Friend Const RozlCasu As Integer = 5000
    ''' <summary>
    ''' VB array bounds are upper indexes, so PoleK has 33 slots.
    ''' </summary>
    Friend PoleK(32) As Object, PoslatAMeret As UInteger = 0
    Friend Const PVod As Integer = 20   'Vodici dlzka
    Friend Const PVodCom As Integer = 20   'Vodici dlzka com
    Friend Const PVodN As Integer = 20   'Vodici dlzka NPar
    Friend CisloPortu As UInteger = 0
    Friend Const PocetEt As Integer = 3   'Myslenych etazi
    Friend Const PVent As Integer = 7     'Komplet- pocet ventilov
    Friend Const PVentS As Integer = 5     'Sekcne
    Friend Const Menicov As Integer = 6     'Menicov
    Friend Const PrudVent As Integer = 9    'Prudove
    Friend Const Klapiek As Integer = 2     'Klapiek
    Friend Const MenicovS As Integer = 3     'Sekcia
    Friend Const PrudVentI As Integer = 9   'Kopec - interne
    Friend HesloC As UInteger, PrijataSpr As String, PosliKohut As Boolean
    Friend DivTimeA(2) As UInteger, DivSamplesA(256, 2) As Single
    Friend HranicaAK(2) As UInteger, DIVLimitA(4, 1) As UInteger
    Friend Stat4 As ULong, EtalonSkusky As Byte, PrehodKl, PrehodEt As UInteger, KZ As Boolean
    Friend Stat5 As UInteger
    Friend PoslKl As Integer
    Friend VyslScope(1500) As Byte
    Friend vidFormGraf As Boolean
    Friend FormGraf As Form1
    Friend mKl As UInteger
    Friend vidFrmScope As Boolean
    Friend FormScope As frmScope
    Friend PocetScope As UInteger
    ''' <summary>
    ''' The bounds give 21 x 2 x 1025 Integer samples.
    ''' </summary>
    Friend ScopeSamplesG(20, 1, 1024) As Integer

    Friend Const VL11 As ULong = CULng(2 ^ 0)   '//vypnutie laseru
    Friend Const VL12 As ULong = CULng(2 ^ 1)   '//vypnutie laser.modulator
    Friend Const VL18 As ULong = CULng(2 ^ 2)   '//zapnutie laser.modulatora
    Friend Const VZ8 As ULong = CULng(2 ^ 3)    '//vypnutie zdroja lasera
    Friend Const VL15 As ULong = CULng(2 ^ 4)   '//prerusenie budiaceho pulzu
    Friend Const VL21 As ULong = CULng(2 ^ 5)   '//zapnutie lasera
    Friend Const VL22 As ULong = CULng(2 ^ 6)   '//zapnutie lasera z PC
    Friend Const VL28 As ULong = CULng(2 ^ 7)   '//zapnutie laser. budiaceho pulzu
    Friend Const VZ5 As ULong = CULng(2 ^ 8)    '//zapnutie zdroja lasera
    Friend Const VI1 As ULong = CULng(2 ^ 9)    '//okruh vody vypnut
    Friend Const VI2 As ULong = CULng(2 ^ 10)   '//vodu na chladenie lasera
    Friend Const VI3 As ULong = CULng(2 ^ 11)   '//vypnut prietok vody
    Friend Const VI4 As ULong = CULng(2 ^ 12)   '//zapnut prietok vody
    Friend Const VZ9 As ULong = CULng(2 ^ 13)   '//vypnut okruh vody
    Friend Const VZ12 As ULong = CULng(2 ^ 14)  '//kontahovanie zapnut
    Friend Const VV3 As ULong = CULng(2 ^ 15)   '//vypnut vak.sys
    Friend Const Ce1 As ULong = CULng(2 ^ 16)   '//Bypas
    Friend Const Ce2 As ULong = CULng(2 ^ 17)   '//Napri kohutom
    Friend Const Ce3 As ULong = CULng(2 ^ 18)   '//Rozvod
    Friend Const VV1 As ULong = CULng(2 ^ 19)   '//Hl.ventil
    Friend Const VV2 As ULong = CULng(2 ^ 20)   '//Privzduc. ventil
    Friend Const VZ6 As ULong = CULng(2 ^ 21)   '//Vypustanie laser. vodi
    Friend Const Kl1 As ULong = CULng(2 ^ 22)   '//klapka medzi pre-end
    Friend Const Kl2 As ULong = CULng(2 ^ 23)   '//klapka za rozdelovacom
    Friend Const VB1a As ULong = CULng(2 ^ 24)  '//Nevyuz.
    Friend Const VB1 As ULong = CULng(2 ^ 25)   '//Medzi mie. a predc.
    Friend Const VB2a As ULong = CULng(2 ^ 26)  '//Nevyuz.
    Friend Const VB2 As ULong = CULng(2 ^ 27)   '//Medzi stan. a obrazov.
    Friend Const Rez1 As ULong = CULng(2 ^ 28)
    Friend Const Rez2 As ULong = CULng(2 ^ 29)
    Friend Const Rez3 As ULong = CULng(2 ^ 30)
    ''' <summary>
    ''' From bit 31 on the value no longer fits in a 32-bit type, so these masks must stay ULong. 2
    ''' ^ n is a Double, which is exact for whole powers up to 2 ^ 53, so the conversion gives a
    ''' single clean bit.
    ''' </summary>
    Friend Const Rez4 As ULong = CULng(CULng(2 ^ 31))
    Friend Const VL14 As ULong = CULng(CULng(2 ^ 32))  '//uvolnenie tlaku membrany
    Friend Const VI31 As ULong = CULng(CULng(2 ^ 33))  '//Zap obehu vody n.c.kohut.
    '   TVV:
    Friend Const VD11 As ULong = CULng(CULng(2 ^ 34))    '// Odhodnie PV
    Friend Const VD12 As ULong = CULng(CULng(2 ^ 35))    '// Prefuk mriezok
    Friend Const VD13 As ULong = CULng(CULng(2 ^ 36))    '//Sanovanie
    Friend Const VD21 As ULong = CULng(CULng(2 ^ 37))    '//Kontrolledovanie
    '//konec Dver
    Friend Const Soh As ULong = CULng(CULng(2 ^ 38))    '// Zakaz Sohra
    Friend Const Schl As ULong = CULng(CULng(2 ^ 39))   '//Zapnutie vrat
    ''' <summary>
    ''' Bits 40 to 44 and 48 to 49 are not assigned here; any new mask must still be a distinct
    ''' power of two.
    ''' </summary>
    Friend Const Del0 As ULong = CULng(CULng(2 ^ 45))  '//Oneskorenie
    Friend Const Del1 As ULong = CULng(CULng(2 ^ 46))  '//oneskorenie
    Friend Const K9Va As ULong = CULng(CULng(2 ^ 47))    '//ventil P3

    Friend Const Ce4 As ULong = CULng(CULng(2 ^ 50))    '  //ScaleY na desetiny
    ''' <summary>
    ''' Keeps bits 0 to 47 and clears Kl1 and Kl2, giving 0xFFFFFF3FFFFF. Del0, Del1 and K9Va fall
    ''' inside the mask, Ce4 at bit 50 falls outside it, so a new flag above bit 47 is not covered.
    ''' </summary>
    Friend Const MaskKoh As ULong = (CULng(CULng(2 ^ 48) - 1)) And Not (Kl1 Or Kl2)
    Friend Const fmEt As Single = 2.0 '//Sampling frequency tanka
    Friend Const VstupByp As Integer = 4  '//Kod na pristup k bypasu
    Friend Const VstupKl1 As Integer = 5  '//Kod na pristup k ventilu za klapkou
    Friend Const VstupKl2 As Integer = 6  '//Kod na pristup k ventilu pred klapkou
    Friend Const PozVyst As Integer = 11  '//Cislo vystupnej veliciny
    Friend Const PAnalog As Integer = 16  '//Cislo vystupnej veliciny
    Friend Const PozFM As Integer = 23    '//Pozicia frekvenie modulacie v bufri
    Friend Const PozVst As Integer = 29   '//Pozicia kodu vstupu v bufri
    Friend Const PozAnalog As Integer = 33   '//Pozicia kodu vstupu v bufri
    ''' <summary>
    ''' PozAnalog, PozGroch, PozMeret and PozEt1 are spaced 16 apart (33, 49, 65, 81).
    ''' </summary>
    Friend Const PozGroch As Integer = 49   '//Pozicia grochu v bufri
    Friend Const PozMeret As Integer = 65   '//Pozicia max.hodnot v bufri
    Friend Const PozEt1 As Integer = 81   '//Pozicia grochu v bufri
    Friend Const PozRVs As Integer = 89   '//Pozicia prudu RVs
    Friend Const PozCT1 As Integer = 97   '//Pozicia prvej kontaktnej teploty
    ''' <summary>
    ''' With Klapiek = 2 this is 97 + 30 * 2 * 2 = 217. Changing Klapiek moves this position, and it
    ''' must stay below PozCasu (257).
    ''' </summary>
    Friend Const PozCTR1 As Integer = (97 + 30 * Klapiek * 2)   '//Pozicia jednej z etalonovych teplot
    Friend Const PozCasu As Integer = 257
    Friend Const PozSDA As Integer = 261
    Friend Const PozPer1 As Integer = 264   '//Perioda 1
    Friend Const PozCasKl As Integer = 269    '//Pozicia v Time index scopu pri prestupe na klapku
    Friend Const PozChyb485 As Integer = 271  '//Pozicia chyby RS485 v scope pri prestupe na klapku
    Friend Const PozCasKoh As Integer = 277    '//Pozicia v Time index scopu pri prestupe na klapku
    Friend Const PozTim2 As Integer = 273    '//Pozicia v Time index scopu pri prestupe na klapku
    ''' <summary>
    ''' PozETX2 (281) is the last index of a message of this length when positions count from 0.
    ''' </summary>
    Friend Const DlzkaVstupSpr As Integer = 282
    ''' <summary>
    ''' The mode codes 1, 2, 4, 8 and KombMet 16 are separate bits, so they can be combined with Or
    ''' without overlapping.
    ''' </summary>
    Friend Const Klapka As Integer = 1      '//jednoduche napatie klapky
    Friend Const PStart As Integer = 2      '//plynule napatie
    Friend Const Rucky As Integer = 4       '//rucky
    Friend Const Regul As Integer = 8       '//plynule do regulacie
    Friend Const PozETX2 As Integer = 281
    Friend Const KombMet As Integer = 16
    Friend Const DelKlapky As UInteger = 2
    Friend Const pozStat5 As Integer = 88

End Module
End Namespace
