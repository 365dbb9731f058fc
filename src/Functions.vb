Option Strict On
Option Explicit On
''' <summary>
''' Physical data that the calculations share; frmRad.MdcControls.vb imports it as RadProCalculator.Functions.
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
    ''' Mass attenuation (Mu) and mass energy-absorption (Muen) coefficients, cm²/g, of the shield
    ''' materials at the energies (MeV) of their Energy arrays; an energy listed twice is an
    ''' absorption edge. Mu up to 0.8 MeV: NIST XCOM photon cross sections (M.J. Berger et al., NIST
    ''' Standard Reference Database 8), elements and NIST compounds, as tabulated by xraylib 4.0;
    ''' from 1 MeV: NIST Standard Reference Database 126 (Hubbell and Seltzer) for Pb, W, Fe and Al;
    ''' for the other materials the mixture rule with Klein-Nishina Compton scattering and pair
    ''' production scaled from Al (Z up to 26) or Pb as Z(Z+1)/A. Muen is computed from the same
    ''' parts: photoabsorption less K and L fluorescence escape, Compton scattering times the
    ''' Klein-Nishina energy-transfer fraction, and pair production less 1.022 MeV. Concrete is NIST
    ''' "Concrete, Portland", Lead Glass NIST "Glass, Lead", Wood is cellulose (C6H10O5).
    ''' Densities (g/cm³) are in InterpolateShieldMu.
    ''' </summary>
    Private ReadOnly dblLeadEnergy() As Double = {0.01, 0.0130352, 0.0130352, 0.015, 0.0152, 0.0152, 0.0158608, 0.0158608, 0.02, 0.03, _
        0.04, 0.05, 0.06, 0.08, 0.0880045, 0.0880045, 0.1, 0.15, 0.2, 0.3, _
        0.4, 0.5, 0.6, 0.8, 1, 1.25, 1.5, 2, 3, 4, _
        5, 6, 8, 10}
    Private ReadOnly dblLeadMu() As Double = {130.6, 67.05, 162, 111.6, 107.9, 148.4, 134.5, 154.7, 86.37, 30.32, _
        14.36, 8.042, 5.02, 2.42, 1.911, 7.677, 5.549, 2.015, 0.9987, 0.4032, _
        0.2323, 0.1614, 0.1248, 0.0887, 0.07102, 0.05876, 0.05222, 0.04606, 0.04234, 0.04197, _
        0.04272, 0.04391, 0.04675, 0.04972}
    Private ReadOnly dblLeadMuen() As Double = {125.6, 63.15, 130.4, 91.76, 88.85, 123.3, 112.4, 129.8, 74.4, 26.67, _
        12.59, 6.968, 4.273, 1.967, 1.521, 2.296, 2.08, 1.1, 0.6096, 0.2555, _
        0.1429, 0.09557, 0.07163, 0.04917, 0.03839, 0.03131, 0.02776, 0.02526, 0.02585, 0.0281, _
        0.03064, 0.03314, 0.03781, 0.04201}

    Private ReadOnly dblConcreteEnergy() As Double = {0.01, 0.015, 0.02, 0.03, 0.04, 0.05, 0.06, 0.08, 0.1, 0.15, _
        0.2, 0.3, 0.4, 0.5, 0.6, 0.8, 1, 1.25, 1.5, 2, _
        3, 4, 5, 6, 8, 10}
    Private ReadOnly dblConcreteMu() As Double = {23.28, 7.252, 3.198, 1.078, 0.5546, 0.3653, 0.2792, 0.2059, 0.1752, 0.1429, _
        0.1271, 0.1085, 0.09666, 0.08805, 0.08133, 0.07136, 0.06408, 0.05729, 0.05217, 0.04498, _
        0.03663, 0.03191, 0.02893, 0.02689, 0.02436, 0.02291}
    Private ReadOnly dblConcreteMuen() As Double = {21.88, 6.679, 2.825, 0.8259, 0.3455, 0.1793, 0.1084, 0.05538, 0.03862, 0.0292, _
        0.02849, 0.02935, 0.02988, 0.02999, 0.02983, 0.02911, 0.02816, 0.02692, 0.02576, 0.02384, _
        0.02128, 0.01976, 0.01881, 0.01819, 0.01753, 0.01726}

    Private ReadOnly dblWaterEnergy() As Double = {0.01, 0.015, 0.02, 0.03, 0.04, 0.05, 0.06, 0.08, 0.1, 0.15, _
        0.2, 0.3, 0.4, 0.5, 0.6, 0.8, 1, 1.25, 1.5, 2, _
        3, 4, 5, 6, 8, 10}
    Private ReadOnly dblWaterMu() As Double = {5.33, 1.672, 0.8098, 0.3756, 0.2683, 0.2269, 0.2059, 0.1837, 0.1707, 0.1505, _
        0.137, 0.1186, 0.1061, 0.09687, 0.08956, 0.07866, 0.07063, 0.06316, 0.05747, 0.04936, _
        0.0397, 0.03407, 0.03038, 0.02778, 0.02438, 0.02227}
    Private ReadOnly dblWaterMuen() As Double = {4.946, 1.374, 0.5502, 0.1553, 0.06901, 0.0418, 0.0315, 0.02565, 0.0252, 0.02748, _
        0.02957, 0.03188, 0.03278, 0.033, 0.03287, 0.03211, 0.03106, 0.0297, 0.0284, 0.02618, _
        0.02302, 0.02095, 0.01953, 0.0185, 0.01716, 0.01635}

    Private ReadOnly dblIronEnergy() As Double = {0.01, 0.015, 0.02, 0.03, 0.04, 0.05, 0.06, 0.08, 0.1, 0.15, _
        0.2, 0.3, 0.4, 0.5, 0.6, 0.8, 1, 1.25, 1.5, 2, _
        3, 4, 5, 6, 8, 10}
    Private ReadOnly dblIronMu() As Double = {170.7, 57.09, 25.68, 8.177, 3.629, 1.957, 1.205, 0.5952, 0.3717, 0.1964, _
        0.1461, 0.1099, 0.094, 0.08415, 0.07704, 0.067, 0.05995, 0.0535, 0.04883, 0.04265, _
        0.03621, 0.03312, 0.03146, 0.03057, 0.02991, 0.02994}
    Private ReadOnly dblIronMuen() As Double = {135.3, 48.7, 22.53, 7.25, 3.158, 1.64, 0.9575, 0.4114, 0.2182, 0.07961, _
        0.04818, 0.03361, 0.03047, 0.02929, 0.02857, 0.02743, 0.02639, 0.02512, 0.02405, 0.02255, _
        0.0212, 0.02094, 0.02112, 0.02154, 0.02264, 0.02381}

    Private ReadOnly dblTungstenEnergy() As Double = {0.01, 0.0102068, 0.0102068, 0.011544, 0.011544, 0.0120998, 0.0120998, 0.015, 0.02, 0.03, _
        0.04, 0.05, 0.06, 0.069525, 0.069525, 0.08, 0.1, 0.15, 0.2, 0.3, _
        0.4, 0.5, 0.6, 0.8, 1, 1.25, 1.5, 2, 3, 4, _
        5, 6, 8, 10}
    Private ReadOnly dblTungstenMu() As Double = {96.9, 92.07, 233.2, 169, 231, 206.7, 238, 138.9, 65.72, 22.73, _
        10.67, 5.95, 3.713, 2.554, 11.22, 7.809, 4.437, 1.581, 0.7845, 0.3238, _
        0.1925, 0.1378, 0.1093, 0.08067, 0.06618, 0.05577, 0.05, 0.04433, 0.04075, 0.04038, _
        0.04103, 0.0421, 0.04472, 0.04747}
    Private ReadOnly dblTungstenMuen() As Double = {92.4, 87.66, 199.2, 146.2, 201.1, 180.8, 208.7, 124, 59.41, 20.5, _
        9.463, 5.159, 3.13, 2.09, 3.374, 3.001, 2.179, 0.9676, 0.5065, 0.2041, _
        0.114, 0.07735, 0.05912, 0.04225, 0.0342, 0.02879, 0.02602, 0.02404, 0.02469, 0.02685, _
        0.02924, 0.0316, 0.036, 0.03995}

    Private ReadOnly dblUraniumEnergy() As Double = {0.01, 0.015, 0.017168, 0.017168, 0.02, 0.020948, 0.020948, 0.021758, 0.021758, 0.03, _
        0.04, 0.05, 0.06, 0.08, 0.1, 0.115602, 0.115602, 0.15, 0.2, 0.3, _
        0.4, 0.5, 0.6, 0.8, 1, 1.25, 1.5, 2, 3, 4, _
        5, 6, 8, 10}
    Private ReadOnly dblUraniumMu() As Double = {179.1, 65.26, 46.64, 106.8, 71.06, 63.04, 88.3, 80.28, 92.12, 41.28, _
        19.83, 11.21, 7.033, 3.395, 1.954, 1.379, 4.89, 2.591, 1.298, 0.5192, _
        0.2922, 0.1976, 0.149, 0.1016, 0.07887, 0.0635, 0.05543, 0.04802, 0.04385, 0.04365, _
        0.04468, 0.04617, 0.04957, 0.05304}
    Private ReadOnly dblUraniumMuen() As Double = {173.5, 61.48, 43.36, 80.22, 55.09, 49.27, 69.87, 63.95, 73.69, 34.51, _
        16.87, 9.558, 5.961, 2.806, 1.558, 1.065, 1.5, 1.152, 0.71, 0.3204, _
        0.1827, 0.122, 0.0903, 0.05987, 0.04497, 0.0353, 0.03043, 0.02681, 0.027, 0.02943, _
        0.03227, 0.03508, 0.04033, 0.04503}

    Private ReadOnly dblLeadGlassEnergy() As Double = {0.01, 0.0130352, 0.0130352, 0.015, 0.0152, 0.0152, 0.0158608, 0.0158608, 0.02, 0.03, _
        0.04, 0.05, 0.06, 0.08, 0.0880045, 0.0880045, 0.1, 0.15, 0.2, 0.3, _
        0.4, 0.5, 0.6, 0.8, 1, 1.25, 1.5, 2, 3, 4, _
        5, 6, 8, 10}
    Private ReadOnly dblLeadGlassMu() As Double = {102.9, 52.92, 124.3, 85.57, 82.72, 113.2, 102.5, 117.8, 65.69, 23.06, _
        10.93, 6.135, 3.842, 1.87, 1.484, 5.819, 4.215, 1.55, 0.7821, 0.3298, _
        0.1984, 0.1429, 0.1138, 0.08422, 0.06913, 0.05825, 0.05207, 0.04567, 0.04082, 0.03937, _
        0.0392, 0.03958, 0.04109, 0.04296}
    Private ReadOnly dblLeadGlassMuen() As Double = {98.9, 49.68, 100.3, 70.47, 68.23, 94.16, 85.78, 98.82, 56.57, 20.25, _
        9.55, 5.282, 3.239, 1.492, 1.155, 1.738, 1.573, 0.8339, 0.4654, 0.1993, _
        0.1148, 0.07923, 0.06118, 0.04412, 0.03578, 0.03015, 0.0272, 0.02485, 0.02465, 0.02596, _
        0.02763, 0.02936, 0.0327, 0.03578}

    Private ReadOnly dblAluminumEnergy() As Double = {0.01, 0.015, 0.02, 0.03, 0.04, 0.05, 0.06, 0.08, 0.1, 0.15, _
        0.2, 0.3, 0.4, 0.5, 0.6, 0.8, 1, 1.25, 1.5, 2, _
        3, 4, 5, 6, 8, 10}
    Private ReadOnly dblAluminumMu() As Double = {26.21, 7.955, 3.442, 1.128, 0.5684, 0.3682, 0.2778, 0.2018, 0.1704, 0.1378, _
        0.1223, 0.1042, 0.09276, 0.08445, 0.07802, 0.06841, 0.06146, 0.05496, 0.05006, 0.04324, _
        0.03541, 0.03106, 0.02836, 0.02655, 0.02437, 0.02318}
    Private ReadOnly dblAluminumMuen() As Double = {25.42, 7.492, 3.097, 0.8785, 0.3599, 0.1837, 0.1094, 0.05466, 0.03754, 0.028, _
        0.02727, 0.0281, 0.02862, 0.02872, 0.02858, 0.02789, 0.027, 0.02581, 0.02471, 0.02291, _
        0.0206, 0.01929, 0.01853, 0.01808, 0.01769, 0.01764}

    Private ReadOnly dblWoodEnergy() As Double = {0.01, 0.015, 0.02, 0.03, 0.04, 0.05, 0.06, 0.08, 0.1, 0.15, _
        0.2, 0.3, 0.4, 0.5, 0.6, 0.8, 1, 1.25, 1.5, 2, _
        3, 4, 5, 6, 8, 10}
    Private ReadOnly dblWoodMu() As Double = {4.015, 1.288, 0.6463, 0.3225, 0.2413, 0.2092, 0.1923, 0.1736, 0.1621, 0.1435, _
        0.1308, 0.1133, 0.1014, 0.09256, 0.08558, 0.07516, 0.06751, 0.06036, 0.05493, 0.04717, _
        0.03791, 0.0325, 0.02895, 0.02644, 0.02316, 0.02112}
    Private ReadOnly dblWoodMuen() As Double = {3.671, 1.013, 0.4049, 0.1154, 0.05299, 0.0337, 0.02667, 0.02319, 0.02345, 0.0261, _
        0.0282, 0.03046, 0.03132, 0.03154, 0.03141, 0.03068, 0.02969, 0.02838, 0.02714, 0.02502, _
        0.02198, 0.01998, 0.0186, 0.0176, 0.01628, 0.01548}

    Private ReadOnly dblPolyethyleneEnergy() As Double = {0.01, 0.015, 0.02, 0.03, 0.04, 0.05, 0.06, 0.08, 0.1, 0.15, _
        0.2, 0.3, 0.4, 0.5, 0.6, 0.8, 1, 1.25, 1.5, 2, _
        3, 4, 5, 6, 8, 10}
    Private ReadOnly dblPolyethyleneMu() As Double = {2.087, 0.7455, 0.4316, 0.2707, 0.2275, 0.2084, 0.197, 0.1823, 0.1719, 0.1534, _
        0.1402, 0.1217, 0.109, 0.09947, 0.09198, 0.08078, 0.07254, 0.06487, 0.05901, 0.0506, _
        0.04048, 0.0345, 0.03054, 0.02771, 0.02395, 0.02158}
    Private ReadOnly dblPolyethyleneMuen() As Double = {1.781, 0.4834, 0.1932, 0.05889, 0.03155, 0.02407, 0.02205, 0.02241, 0.02404, 0.02778, _
        0.03022, 0.03273, 0.03368, 0.03391, 0.03377, 0.03299, 0.03191, 0.03051, 0.02917, 0.02684, _
        0.02345, 0.02115, 0.01953, 0.01832, 0.01668, 0.01562}

    ''' <summary>
    ''' Linear attenuation coefficient (cm⁻¹) of a shield material at Energy (MeV), or its linear
    ''' energy-absorption coefficient when EnergyAbsorption is True; 0 for a material not listed.
    ''' </summary>
    Public Function InterpolateShieldMu(ByVal Material As String, ByVal Energy As Double, Optional ByVal EnergyAbsorption As Boolean = False) As Double
        Select Case Material
            Case "Lead", "Lead Blanket"
                Return 11.35 * InterpolateLogLog(Energy, dblLeadEnergy, If(EnergyAbsorption, dblLeadMuen, dblLeadMu))
            Case "Concrete"
                Return 2.3 * InterpolateLogLog(Energy, dblConcreteEnergy, If(EnergyAbsorption, dblConcreteMuen, dblConcreteMu))
            Case "Water"
                Return 1.0 * InterpolateLogLog(Energy, dblWaterEnergy, If(EnergyAbsorption, dblWaterMuen, dblWaterMu))
            Case "Iron"
                Return 7.874 * InterpolateLogLog(Energy, dblIronEnergy, If(EnergyAbsorption, dblIronMuen, dblIronMu))
            Case "Tungsten"
                Return 19.3 * InterpolateLogLog(Energy, dblTungstenEnergy, If(EnergyAbsorption, dblTungstenMuen, dblTungstenMu))
            Case "Uranium"
                Return 18.95 * InterpolateLogLog(Energy, dblUraniumEnergy, If(EnergyAbsorption, dblUraniumMuen, dblUraniumMu))
            Case "Lead Glass"
                Return 6.22 * InterpolateLogLog(Energy, dblLeadGlassEnergy, If(EnergyAbsorption, dblLeadGlassMuen, dblLeadGlassMu))
            Case "Aluminum"
                Return 2.699 * InterpolateLogLog(Energy, dblAluminumEnergy, If(EnergyAbsorption, dblAluminumMuen, dblAluminumMu))
            Case "Wood"
                Return 0.6 * InterpolateLogLog(Energy, dblWoodEnergy, If(EnergyAbsorption, dblWoodMuen, dblWoodMu))
            Case "Polyethylene"
                Return 0.94 * InterpolateLogLog(Energy, dblPolyethyleneEnergy, If(EnergyAbsorption, dblPolyethyleneMuen, dblPolyethyleneMu))
        End Select
        Return 0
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
