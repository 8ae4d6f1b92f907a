' Declares the control's measurement, valve, scope and display-color fields, and ties designer
' setup in the constructor to disposal of the designer's component container.
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' In Visual Basic each bound is the highest index, so etPulses(12) holds 13 elements and
    ''' ScopeSamples(12, 1, 1024) holds 13 × 2 × 1025 values.
    ''' </summary>
    Public etPulses(12) As UInteger, wMeterPuls(12) As UInteger, wMeterReference(12) As UInteger, pressure(8) As Single, temperature(8) As Single, rValveStatus(5) As UInteger, beginSt(12) As UInteger, RValvePosition(5) As Single, DIVSamples(256, 1) As Single, ScopeSamples(12, 1, 1024) As Integer, Analogy(16) As Single, AnalogyRaw(7, 2) As UInteger, ExternalResults(12, 3) As Single, Weight(2) As Single
    Friend MovementTime(1) As Single, ValueGrid(7, 4) As Single, ZTeplota(16) As Single, EmptyColor As System.Drawing.Color = Color.Gray, Voda As System.Drawing.Color = Color.Blue, EmptyTextColor As System.Drawing.Color = Color.DimGray, VodaT As System.Drawing.Color = Color.DarkBlue, EmptySeriesColor As System.Drawing.Color = Color.Silver, MaxVaha(2) As UInteger
    Friend irVCalib(8, 1) As UInteger, AdresaP(8) As Byte, HranicaAK(1) As UInteger, KonstEt(5) As Single, Mass(4) As Single

    'Required by the (User)Control Component Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, not during finalization,
            ' and only if the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
