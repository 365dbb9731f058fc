Option Strict On
Option Explicit On
''' <summary>
''' Physical data that the calculations share; frmRad.4.vb imports it as RadProCalculator.Functions.
''' </summary>
Public Module Functions

    ''' <summary>
    ''' Mass energy-absorption coefficient of dry air (cm²/g) at Energy (MeV).
    ''' </summary>
    Public Function InterpolateMuenAir(ByVal Energy As Double) As Double
        Throw New NotImplementedException("InterpolateMuenAir is filled by the Gamma issue.")
    End Function

End Module
