' Computes the shielding and buildup factors for a beta shield and an X-ray shield, for whichever
' isotope is chosen in the isotope combo box. Each method sets the thickness error value and both
' of its factors to 1. It then picks a fixed energy for the isotope and gets an interpolated
' attenuation coefficient at that energy. From that it forms an exponential transmission factor
' and a buildup factor, storing both in form fields. A flag cleared before each buildup lookup
' reports when the thickness runs past the buildup table.
#Region "Imports"
Imports VB = Microsoft.VisualBasic
#End Region

Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	
	Private Sub AddBetaShieldandBuildup()
		
		' ADDS BETA SHIELD AND DETERMINES ERROR
		dblBremThicknessError = 1
		
		' SET SHIELDING AND BUILDUP FACTOR TO 1 TO REMOVE ERRORS
		dblBremSFB = 1
		' Starting both factors at 1 means an isotope not listed below leaves the beta shield with
		' no effect on anything that multiplies by them.
		dblBremBFB = 1
		
		'SELECTS THE CATEGORY OF THE ISOTOPE
		Select Case cboBremIsotopes.Text
			Case "P-32"
				' The transmission factor is exp(-mu*t). For example, mu = 2 and thickness 0.5
				' give exp(-1), about 0.368.
				dblBremSFB = Math.Exp(-(InterpolateBremBetaMuen(0.6949) * dblBremBetaShieldThickness))
				' The flag is cleared here so that only the interpolation calls on the next line
				' can set it.
				intBuildupFlag = 0
				' Dividing the thickness by 1/mu equals mu*t, the thickness in mean free paths.
				' With the example above this is 1.
				dblBremBFB = InterpolateBremBetaBuildup(0.6949, dblBremBetaShieldThickness / (1 / InterpolateBremBetaMuen(0.6949)))
				' When the flag is 1, the message goes to the answer box, but the computed factors
				' are still kept.
				If intBuildupFlag = 1 Then
					txtBremAnswer.Text = "Shielding > Buildup Table"
				Else
				End If
			Case "S-35"
				dblBremSFB = Math.Exp(-(InterpolateBremBetaMuen(0.0486) * dblBremBetaShieldThickness))
				intBuildupFlag = 0
				dblBremBFB = InterpolateBremBetaBuildup(0.0486, dblBremBetaShieldThickness / (1 / InterpolateBremBetaMuen(0.0486)))
				If intBuildupFlag = 1 Then
					txtBremAnswer.Text = "Shielding > Buildup Table"
				Else
				End If
			Case "Sr-90"
				dblBremSFB = Math.Exp(-(InterpolateBremBetaMuen(0.1958) * dblBremBetaShieldThickness))
				intBuildupFlag = 0
				dblBremBFB = InterpolateBremBetaBuildup(0.1958, dblBremBetaShieldThickness / (1 / InterpolateBremBetaMuen(0.1958)))
				If intBuildupFlag = 1 Then
					txtBremAnswer.Text = "Shielding > Buildup Table"
				Else
				End If
			Case "Y-90"
				dblBremSFB = Math.Exp(-(InterpolateBremBetaMuen(0.933609) * dblBremBetaShieldThickness))
				intBuildupFlag = 0
				dblBremBFB = InterpolateBremBetaBuildup(0.933609, dblBremBetaShieldThickness / (1 / InterpolateBremBetaMuen(0.933609)))
				If intBuildupFlag = 1 Then
					txtBremAnswer.Text = "Shielding > Buildup Table"
				Else
				End If
			Case "SrY-90"
				dblBremSFB = Math.Exp(-(InterpolateBremBetaMuen(1.129409) * dblBremBetaShieldThickness))
				intBuildupFlag = 0
				dblBremBFB = InterpolateBremBetaBuildup(1.129409, dblBremBetaShieldThickness / (1 / InterpolateBremBetaMuen(1.129409)))
				If intBuildupFlag = 1 Then
					txtBremAnswer.Text = "Shielding > Buildup Table"
				Else
				End If
			' Text that matches no case leaves both factors at 1.
			Case Else
		End Select
		
	End Sub
	
	''' <summary>
	''' Follows the same steps as the beta method, but uses the X-ray coefficient and buildup
	''' lookups and the X-ray shield thickness, and fills the X factors.
	''' </summary>
	Private Sub AddXRayShieldandBuildup()

		' ADDS X-RAY SHIELD AND DETERMINES ERROR
		dblBremThicknessError = 1

		' SET SHIELDING AND BUILDUP FACTOR TO 1 TO REMOVE ERRORS
		dblBremSFX = 1
		dblBremBFX = 1

		
		'SELECTS THE CATEGORY OF THE ISOTOPE
		Select Case cboBremIsotopes.Text
			Case "P-32"
				dblBremSFX = Math.Exp(-(InterpolateBremXRayMuen(0.6949) * dblBremXRayShieldThickness))
				intBuildupFlag = 0
				' The thickness is again turned into mean free paths before the buildup lookup.
				dblBremBFX = InterpolateBremXRayBuildup(0.6949, dblBremXRayShieldThickness / (1 / InterpolateBremXRayMuen(0.6949)))
				If intBuildupFlag = 1 Then
					txtBremAnswer.Text = "Shielding > Buildup Table"
				Else
				End If
			Case "S-35"
				dblBremSFX = Math.Exp(-(InterpolateBremXRayMuen(0.0486) * dblBremXRayShieldThickness))
				intBuildupFlag = 0
				dblBremBFX = InterpolateBremXRayBuildup(0.0486, dblBremXRayShieldThickness / (1 / InterpolateBremXRayMuen(0.0486)))
				If intBuildupFlag = 1 Then
					txtBremAnswer.Text = "Shielding > Buildup Table"
				Else
				End If
			Case "Sr-90"
				dblBremSFX = Math.Exp(-(InterpolateBremXRayMuen(0.1958) * dblBremXRayShieldThickness))
				intBuildupFlag = 0
				dblBremBFX = InterpolateBremXRayBuildup(0.1958, dblBremXRayShieldThickness / (1 / InterpolateBremXRayMuen(0.1958)))
				If intBuildupFlag = 1 Then
					txtBremAnswer.Text = "Shielding > Buildup Table"
				Else
				End If
			Case "Y-90"
				dblBremSFX = Math.Exp(-(InterpolateBremXRayMuen(0.933609) * dblBremXRayShieldThickness))
				intBuildupFlag = 0
				dblBremBFX = InterpolateBremXRayBuildup(0.933609, dblBremXRayShieldThickness / (1 / InterpolateBremXRayMuen(0.933609)))
				If intBuildupFlag = 1 Then
					txtBremAnswer.Text = "Shielding > Buildup Table"
				Else
				End If
			Case "SrY-90"
				dblBremSFX = Math.Exp(-(InterpolateBremXRayMuen(1.129409) * dblBremXRayShieldThickness))
				intBuildupFlag = 0
				dblBremBFX = InterpolateBremXRayBuildup(1.129409, dblBremXRayShieldThickness / (1 / InterpolateBremXRayMuen(1.129409)))
				If intBuildupFlag = 1 Then
					txtBremAnswer.Text = "Shielding > Buildup Table"
				Else
				End If
			' An unmatched isotope leaves both X-ray factors at 1.
			Case Else
		End Select
		
	End Sub

End Class
