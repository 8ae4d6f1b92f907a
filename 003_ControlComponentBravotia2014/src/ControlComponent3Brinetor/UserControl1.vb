Namespace ControlComponent3Brinetor
Partial Public Class UserControl1

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Deklaration des Speicherplatzes zur Messdatenhaltung"
    ''' <summary>
    ''' Bounds in VB are upper indices, so (16) gives 17 elements, 0 through 16. The same holds for
    ''' every array in this region.
    ''' </summary>
    Public etPulses(16) As UInteger '       zaklad Protokolu -- Signálové úrovně vst
    Public wMeterPuls(16) As UInteger '     Zjištěná úroveň v [%] nejmenší hodnota 
    Public ImpulseTime(16) As Single '      trvání impulsů {s}
    Public wMeterReference(16) As UInteger '<-- Zregistrirovaná so radu prepinania z 1 na 2 
    '------------------------ >------< ------------------------
    Public pressure(8) As Single '            Tlak komponent
    Public temperature(8) As Single '           Teplota komponent
    '------------------------ >------< ------------------------
    Public rValveStatus(6) As UInteger '    Uloženie stavu rozvodovaciho ventilu
    Public divTime(2) As UInteger '         Časové značky - a casové hodnoty-
    Public beginSt(16) As UInteger '        Charakteristické časy jak se měnili váhy 1->2 , 2->1 
    Public RValvePosition(6) As Single '    Pozice R ventilu -- v čase jednotlivé Casové slucky {meraci okamzik}
    ''' <summary>
    ''' 257 rows by 3 columns, indices 0..256 and 0..2.
    ''' </summary>
    Public DIVSamples(256, 2) As Single '   Hodnoty DIV vahy v jendotlivych casovych slučkách 
    ''' <summary>
    ''' This holds 17 x 2 x 1025 Integers (34,850 values, about 136 KB). Every instance allocates it
    ''' when the control is constructed.
    ''' </summary>
    Public ScopeSamples(16, 1, 1024) As Integer '  tabulka hodnot zachytených dil rychlo-vahou -- 
    Public Analogy(16) As Single '          Data ktera sme zachytali od jednotlivych analogovych meračů {ADC naměřený hodnta v cele desitke členu}
    ''' <summary>
    ''' 8 by 3 entries, indices 0..7 and 0..2.
    ''' </summary>
    Public AnalogyRaw(7, 2) As UInteger '   Data ktera sme zachytali od jednotlivych analogovych meračů {ADC naměřený hodnta}
    Public VyslExt(16, 3) As Single '       Vysledne hodnoty ktere se dale spracovavaji v merici rutine 
    Public Weight(2) As Single '            vahy kterie sme zjistili 
    Public ConverterFreq(1) As Single '     jendotka na merení frekvencií -- Vstup z dig block-u 
    Public DIVLimit(3, 1) As UInteger '     Seznam poloh dielenskej vahy pri prevode
    Friend OtackyFM(1) As Single '          Otccky - frekvencnich MERIDEL 
    Friend ZCasPohybu(1) As Single ' zaznamena cas ktery uplinul od pohybu 
    Friend AAA(7, 4) As Single '            Z odometra
    Friend ZTeplota(16) As Single '         Teploty 
#End Region

    ' ----------- Grafika ----------
#Region "Grafika Triny"
    ''' <summary>
    ''' These are Friend fields, so only code in this assembly can change them. Each state has a
    ''' normal colour and a darker T colour.
    ''' </summary>
    Friend Prazdna As Color = Drawing.Color.Gray
    Friend Voda As Color = Drawing.Color.Blue
    Friend PrazdnaT As Color = Drawing.Color.DimGray
    Friend VodaT As Color = Drawing.Color.DarkBlue
#End Region

#Region "Overene Data"
    Friend PrazdnaS As Color = Drawing.Color.Silver
    Friend MaxVaha(2) As UInteger '          Vahy maximalny 
    Friend irVCalib(8, 1) As UInteger '     Kalibrácia polohy rozdielového ventilu v IR
    Friend AdresaP(8) As Byte '             Adresa predchedzi vahy 
    Friend KonstEt(5) As Single '           Konstanty jednotlivych ET
    Friend Mass(4) As Single '              Konstanty hmotnotsi rozdielom z ET
#End Region

End Class
End Namespace
