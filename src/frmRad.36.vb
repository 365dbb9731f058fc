Option Strict Off
Option Explicit On
Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

#Region "Filled by later issues"
    Private Sub AddShieldandBuildup()
        Throw New NotImplementedException("AddShieldandBuildup is filled by the Shielding issue.")
    End Sub

    Private Sub AddAlaraShieldandBuildup()
        Throw New NotImplementedException("AddAlaraShieldandBuildup is filled by the Shielding issue.")
    End Sub

    Private Function InterpolateBetaRJFactor(ByVal Distance As Double) As Double
        Throw New NotImplementedException("InterpolateBetaRJFactor is filled by the Beta issue.")
    End Function

    Private Function InterpolateBremBetaMuen(ByVal Energy As Double) As Double
        Throw New NotImplementedException("InterpolateBremBetaMuen is filled by the Bremsstrahlung issue.")
    End Function

    Private Function InterpolateBremXRayMuen(ByVal Energy As Double) As Double
        Throw New NotImplementedException("InterpolateBremXRayMuen is filled by the Bremsstrahlung issue.")
    End Function

    Private Function InterpolateBremXRayBuildup(ByVal Energy As Double, ByVal MFP As Double) As Double
        Throw New NotImplementedException("InterpolateBremXRayBuildup is filled by the Bremsstrahlung issue.")
    End Function

    Private Sub DecayHalfLifeUnits()
        Throw New NotImplementedException("DecayHalfLifeUnits is filled by the Decay issue.")
    End Sub

    Private Sub DecayHalfLifeUnitsTD()
        Throw New NotImplementedException("DecayHalfLifeUnitsTD is filled by the Decay issue.")
    End Sub
#End Region
End Class
