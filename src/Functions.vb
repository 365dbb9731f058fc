Option Strict On
Option Explicit On
''' <summary>
''' Physical data that the calculations share; frmRad.4.vb imports it as RadProCalculator.Functions.
''' </summary>
Public Module Functions

    ''' <summary>
    ''' Photon energies (MeV) of the dry-air table below.
    ''' </summary>
    Private ReadOnly dblAirEnergy() As Double = {0.01, 0.015, 0.02, 0.03, 0.04, 0.05, 0.06, 0.08, 0.1, 0.15, 0.2, 0.3, 0.4, 0.5, 0.6, 0.8, _
        1.0, 1.25, 1.5, 2.0, 3.0, 4.0, 5.0, 6.0, 8.0, 10.0}

    ''' <summary>
    ''' Mass energy-absorption coefficient of dry air near sea level (cm²/g) at dblAirEnergy.
    ''' Source: J.H. Hubbell and S.M. Seltzer, Tables of X-Ray Mass Attenuation Coefficients and Mass
    ''' Energy-Absorption Coefficients (NIST Standard Reference Database 126), Air, Dry.
    ''' </summary>
    Private ReadOnly dblAirMuen() As Double = {4.742, 1.334, 0.5389, 0.1537, 0.06833, 0.04098, 0.03041, 0.02407, 0.02325, 0.02496, 0.02672, 0.02872, 0.02949, 0.02966, 0.02953, 0.02882, _
        0.02789, 0.02666, 0.02547, 0.02345, 0.02057, 0.0187, 0.0174, 0.01647, 0.01525, 0.0145}

    ''' <summary>
    ''' Mass energy-absorption coefficient of dry air (cm²/g) at Energy (MeV).
    ''' </summary>
    Public Function InterpolateMuenAir(ByVal Energy As Double) As Double
        Return InterpolateLogLog(Energy, dblAirEnergy, dblAirMuen)
    End Function

    ''' <summary>
    ''' Log-log interpolation of a table at x; beyond either end the end interval is extended. An
    ''' absorption edge is an energy listed twice: below it the first value applies, from it on the
    ''' second.
    ''' </summary>
    Public Function InterpolateLogLog(ByVal x As Double, ByVal xTable() As Double, ByVal yTable() As Double) As Double
        Dim i As Integer = 1
        Do While i < xTable.Length - 1 AndAlso x >= xTable(i)
            i = i + 1
        Loop
        Return Math.Exp(Math.Log(yTable(i - 1)) + (Math.Log(x) - Math.Log(xTable(i - 1))) * (Math.Log(yTable(i)) - Math.Log(yTable(i - 1))) / (Math.Log(xTable(i)) - Math.Log(xTable(i - 1))))
    End Function

End Module
