' Computes either the beta dose rate from a given activity of one isotope at a distance, or the
' activity that would give an entered dose rate there. Entered numbers are checked, then scaled
' into curies, centimetres and rad per hour, so each formula works in those units and only the
' answer is scaled back to the chosen unit. Control branches on direction, isotope, point or plane
' source, and window geometry, and each branch applies its own distance limits before a
' closed-form expression. Intermediate values and the answer live in variables declared outside
' this handler, and the handler ends by writing the answer and a label restating the inputs.
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Three checks run in order, and the first failure stops with a short message in the answer
	''' box: both boxes filled, both numeric, distance above zero. The activity box doubles as the
	''' dose-rate box when optBetaCalcDirection1 is checked, so its text is read as an activity in
	''' one direction and as a dose rate in the other. Unit factors are looked up for both
	''' directions before the direction branch, because every formula needs the activity, distance
	''' and dose-rate factors together.
	''' </summary>
	Private Sub cmdBetaCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBetaCalculate.Click
		Dim strBetaIsotope As String
		Dim strBetaActivityUnits As String
		Dim strBetaDistUnits As String
		Dim strBetaResultUnits As String
		Dim strValues() As String
		Dim strBetaDirectionSource As String
		Dim blnError As Boolean		' blank or incomplete input? - denotes an error if on
		
		
		''''  Purpose:	 Imports data entered into the text boxes and determine calculation type
		'''   Inputs:	 txtEnterBetaActivity, txtEnterBetaDistance
		'''   Returns:	 dblBeta (Activity, Distance, BackScatterCF, ActivityCF, DistanceCF, DoseRateCF, AvgEnergy, MaxEnergy, Muen, Flux, Answer)
		
		blnError = txtEnterBetaActivity.Text = "" Or txtEnterBetaDistance.Text = ""
		' Or evaluates both comparisons, and either box being empty is enough to stop here, before
		' IsNumeric or CDbl see the text.
		If blnError Then
			txtBetaAnswer.Text = "Incomplete Entry"
		Else
			' Text that passes IsNumeric can be converted by CDbl, so the conversions further down
			' carry no checks of their own. A failing box stops the handler here before any
			' variable is assigned.
			blnError = Not IsNumeric(txtEnterBetaActivity.Text) Or Not IsNumeric(txtEnterBetaDistance.Text)
			If blnError Then
				txtBetaAnswer.Text = "Entry Error"
			Else
				' Distance is the only value tested for sign, because zero would divide by zero in
				' the d-squared terms below. The activity or dose-rate value has no range test, so
				' zero yields a zero answer and a negative value carries its sign through the
				' formulas, which are all linear in it.
				blnError = CDbl(txtEnterBetaDistance.Text) <= 0
				If blnError Then
					txtBetaAnswer.Text = "Distance <= 0"
				Else
					' Reset on every click so a factor chosen in an earlier run never carries into
					' this one. It stays 1 unless the lookup below matches both the isotope text
					' and the surface-material text.
					dblBetaBackScatterCF = 1		'needed for all A-G geometries
					' Result labels are hidden first so that any rejected or out-of-range exit
					' further down leaves them hidden. Only a completed calculation makes
					' lblBetaAnswer1, and for SrY-90 one of the two extra labels, visible again.
					lblBetaAnswer1.Visible = False
					lblSrY.Visible = False
					lblSrY2.Visible = False
					
					' The lookup runs only for a plane source with optBetaGeometry1, because only
					' those formulas multiply (forward) or divide (reverse) by the factor. For
					' example, P-32 over Iron gives 1.2, which raises a side-window dose by 20
					' percent and lowers a derived activity to 1/1.2 of the no-surface value.
					If optBetaCalculation1.Checked And optBetaGeometry1.Checked Then
						strBetaIsotope = cboBetaIsotopes.Text
						' Each isotope row maps surface-material text to a factor. Concrete and
						' Floor Tile share one value, as do Plastic and Wood, and in every row
						' Iron is highest, then Concrete, Aluminum and Plastic. Text matching no
						' case leaves the factor at 1, the same as None.
						Select Case strBetaIsotope
							Case "H-3"
								Select Case cboBetaSurfaceMaterial.Text
									Case "None"
										dblBetaBackScatterCF = 1
									Case "Concrete", "Floor Tile"
										dblBetaBackScatterCF = 1.21
									Case "Iron"
										dblBetaBackScatterCF = 1.27
									Case "Aluminum"
										dblBetaBackScatterCF = 1.13
									Case "Plastic", "Wood"
										dblBetaBackScatterCF = 1.05
								End Select
							' C-14, like S-35, uses exactly the H-3 factors.
							Case "C-14"
								Select Case cboBetaSurfaceMaterial.Text
									Case "None"
										dblBetaBackScatterCF = 1
									Case "Concrete", "Floor Tile"
										dblBetaBackScatterCF = 1.21
									Case "Iron"
										dblBetaBackScatterCF = 1.27
									Case "Aluminum"
										dblBetaBackScatterCF = 1.13
									Case "Plastic", "Wood"
										dblBetaBackScatterCF = 1.05
								End Select
							' P-32 has its own row, lower than the H-3 row for every material.
							Case "P-32"
								Select Case cboBetaSurfaceMaterial.Text
									Case "None"
										dblBetaBackScatterCF = 1
									Case "Concrete", "Floor Tile"
										dblBetaBackScatterCF = 1.14
									Case "Iron"
										dblBetaBackScatterCF = 1.2
									Case "Aluminum"
										dblBetaBackScatterCF = 1.1
									Case "Plastic", "Wood"
										dblBetaBackScatterCF = 1.023
								End Select
							Case "S-35"
								Select Case cboBetaSurfaceMaterial.Text
									Case "None"
										dblBetaBackScatterCF = 1
									Case "Concrete", "Floor Tile"
										dblBetaBackScatterCF = 1.21
									Case "Iron"
										dblBetaBackScatterCF = 1.27
									Case "Aluminum"
										dblBetaBackScatterCF = 1.13
									Case "Plastic", "Wood"
										dblBetaBackScatterCF = 1.05
								End Select
							' Co-60, Sr-90 and SrY-90 share identical factors.
							Case "Co-60"
								Select Case cboBetaSurfaceMaterial.Text
									Case "None"
										dblBetaBackScatterCF = 1
									Case "Concrete", "Floor Tile"
										dblBetaBackScatterCF = 1.19
									Case "Iron"
										dblBetaBackScatterCF = 1.25
									Case "Aluminum"
										dblBetaBackScatterCF = 1.124
									Case "Plastic", "Wood"
										dblBetaBackScatterCF = 1.04
								End Select
							Case "Sr-90"
								Select Case cboBetaSurfaceMaterial.Text
									Case "None"
										dblBetaBackScatterCF = 1
									Case "Concrete", "Floor Tile"
										dblBetaBackScatterCF = 1.19
									Case "Iron"
										dblBetaBackScatterCF = 1.25
									Case "Aluminum"
										dblBetaBackScatterCF = 1.124
									Case "Plastic", "Wood"
										dblBetaBackScatterCF = 1.04
								End Select
							' Y-90 has the smallest factor in the table for each material.
							Case "Y-90"
								Select Case cboBetaSurfaceMaterial.Text
									Case "None"
										dblBetaBackScatterCF = 1
									Case "Concrete", "Floor Tile"
										dblBetaBackScatterCF = 1.12
									Case "Iron"
										dblBetaBackScatterCF = 1.18
									Case "Aluminum"
										dblBetaBackScatterCF = 1.08
									Case "Plastic", "Wood"
										dblBetaBackScatterCF = 1.02
								End Select
							Case "SrY-90"
								Select Case cboBetaSurfaceMaterial.Text
									Case "None"
										dblBetaBackScatterCF = 1
									Case "Concrete", "Floor Tile"
										dblBetaBackScatterCF = 1.19
									Case "Iron"
										dblBetaBackScatterCF = 1.25
									Case "Aluminum"
										dblBetaBackScatterCF = 1.124
									Case "Plastic", "Wood"
										dblBetaBackScatterCF = 1.04
								End Select
							' Cs-137 has its own row, between the Co-60 row and the H-3 row for
							' each material.
							Case "Cs-137"
								Select Case cboBetaSurfaceMaterial.Text
									Case "None"
										dblBetaBackScatterCF = 1
									Case "Concrete", "Floor Tile"
										dblBetaBackScatterCF = 1.17
									Case "Iron"
										dblBetaBackScatterCF = 1.24
									Case "Aluminum"
										dblBetaBackScatterCF = 1.12
									Case "Plastic", "Wood"
										dblBetaBackScatterCF = 1.035
								End Select
						End Select
					End If
					
					' Activity units become curies, so the entered value times this factor is in
					' Ci. The becquerel factors follow from 1 Ci = 3.7E10 Bq: 1 Bq gives 2.7E-11,
					' and 1 TBq gives 1E12/3.7E10, about 27.027. Example: 5 mCi times 0.001 is
					' 0.005 Ci. Unit text matching no case leaves the factor with whatever value
					' it already held.
					strBetaActivityUnits = cboBetaActivityUnits.Text
					Select Case strBetaActivityUnits
						Case "uCi"
							dblBetaActivityCF = 0.000001#
						Case "mCi"
							dblBetaActivityCF = 0.001
						Case "Ci"
							dblBetaActivityCF = 1
						Case "Bq"
							dblBetaActivityCF = 0.000000000027
						Case "KBq"
							dblBetaActivityCF = 0.000000027
						Case "MBq"
							dblBetaActivityCF = 0.000027
						Case "TBq"
							dblBetaActivityCF = 27.027027027#
					End Select
					
					' Distance units become centimetres, which every distance limit and formula
					' below assumes. For example, 2 Feet times 30.48 is 60.96 cm. As with
					' activity, unmatched text leaves the previous factor in place.
					strBetaDistUnits = cboBetaDistanceUnits.Text
					Select Case strBetaDistUnits
						Case "Centimeters"
							dblBetaDistanceCF = 1
						Case "Meters"
							dblBetaDistanceCF = 100
						Case "Inches"
							dblBetaDistanceCF = 2.54
						Case "Feet"
							dblBetaDistanceCF = 30.48
					End Select
					
					' This factor turns the chosen dose-rate unit into rad/hr. Forward results in
					' rad/hr are divided by it, and an entered dose rate in the reverse direction
					' is multiplied by it. With mrad/hr (0.001), a forward result of 0.0336 rad/hr
					' is shown as 33.6. One mGy/hr equals 0.1 rad/hr, hence 0.1.
					strBetaResultUnits = cboBetaDoseRateUnits.Text
					Select Case strBetaResultUnits
						Case "mrad/hr"
							dblBetaDoseRateCF = 0.001
						Case "rad/hr"
							dblBetaDoseRateCF = 1
						Case "mGy/hr"
							dblBetaDoseRateCF = 0.1
						Case "Gy/hr"
							dblBetaDoseRateCF = 100
					End Select
					
					' Forward direction. Each isotope case fixes its energies, converts the
					' entered activity and distance, applies that isotope's limits, then sets
					' dblBetaAnswer as a dose in rad/hr divided by the dose-rate factor. An
					' out-of-range distance exits before the display code, so the answer box holds
					' only the message.
					If optBetaCalcDirection0.Checked Then '' the activity was entered to get a dose rate result
						strBetaIsotope = cboBetaIsotopes.Text
						Select Case strBetaIsotope
							Case "H-3"
								' Point source: the dose is divided by 4πd² and multiplied by an
								' exponential in muen times distance, scaled by the average
								' energy. The maximum energy enters only through muen.
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy = 0.0057
									dblBetaMaxEnergy = 0.0186
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									' The absorption coefficient comes from the maximum energy
									' alone, as 16 × (Emax − 0.0036)^−1.4, so lower energies give
									' far larger values. For H-3, 0.0186 − 0.0036 = 0.015 and
									' 0.015^−1.4 ≈ 357.6, so muen ≈ 5722. For P-32, 1.7068^−1.4 ≈
									' 0.473, giving muen ≈ 7.57. The same expression is repeated
									' for every isotope and component.
									dblBetaMuen = 16 * (dblBetaMaxEnergy - 0.0036) ^ -1.4
									' Curies times 3.7E10 gives disintegrations per second, spread
									' over a sphere of area 4πd². The distance is already known to
									' be above zero, so this division, which runs before the limit
									' check, cannot divide by zero.
									dblBetaFlux = 37000000000.0# * dblBetaActivity / (4 * System.Math.PI * (dblBetaDistance ^ 2))
									' Distance limits are tested after conversion, so they are in
									' centimetres whatever unit was entered. Exit Sub skips the
									' label updates at the end, so lblBetaAnswer1 and the SrY-90
									' labels stay hidden.
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									' Past the H-3 upper limit of 0.56 cm, the forward calculation
									' reports 0 instead of evaluating the formula. The reverse
									' direction reports Too Far at the same distance.
									If dblBetaDistance > 0.56 Then
										txtBetaAnswer.Text = "0"
										Exit Sub
									End If
									' 2134160 equals 0.00005768 × 3.7E10. Dividing the activity by
									' 4πd² here therefore gives the same value as the flux form,
									' 0.00005768 × dblBetaFlux, used by most other isotopes.
									dblBetaAnswer = 2134160# * dblBetaActivity * dblBetaAvgEnergy * dblBetaMuen * System.Math.Exp(-dblBetaMuen * dblBetaDistance * 0.00129) / (4 * System.Math.PI * (dblBetaDistance ^ 2) * dblBetaDoseRateCF)
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									' Plane sources use no energies or muen. Besides the activity
									' and unit factors, the result depends on the factor
									' InterpolateBetaRJFactor returns for the distance in
									' centimetres, and the limits differ by isotope.
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									' End-window geometry: on top of the returned factor, the
									' result is divided by d², so the distance acts twice.
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 0.56 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										' Example in Ci and rad/hr: 1 uCi at 1 cm gives 1E-6 ×
										' 3700 × factor / 1, that is 0.0037 times the returned
										' factor. At 2 cm the d² divisor becomes 4.
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance)) / ((dblBetaDistance ^ 2) * dblBetaDoseRateCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										' For every isotope the side-window range is narrower than
										' the end-window one. For H-3 it runs from 0.02 to 0.5 cm
										' instead of 0.01 to 0.56 cm.
										If dblBetaDistance < 0.02 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 0.5 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										' Side-window results have no d² divisor and include the
										' backscatter factor looked up earlier. The activity is
										' read as an amount per square centimetre, which is why
										' the label below appends /cm2 in exactly this case.
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaBackScatterCF) / (dblBetaDoseRateCF)
									End If
								End If
								
							' The C-14 branches repeat the H-3 structure with their own energies,
							' a 22 cm limit for point and end-window sources, and a 1 to 18 cm
							' side-window range.
							Case "C-14"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy = 0.0495
									dblBetaMaxEnergy = 0.1565
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen = 16 * (dblBetaMaxEnergy - 0.0036) ^ -1.4
									dblBetaFlux = 37000000000.0# * dblBetaActivity / (4 * System.Math.PI * (dblBetaDistance ^ 2))
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 22 Then
										txtBetaAnswer.Text = "0"
										Exit Sub
									End If
									' Flux form of the point-source dose, numerically the same as
									' the 2134160 form used for H-3 and Sr-90.
									dblBetaAnswer = 0.00005768 * dblBetaFlux * dblBetaAvgEnergy * dblBetaMuen * System.Math.Exp(-dblBetaMuen * dblBetaDistance * 0.00129) / (dblBetaDoseRateCF)
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 22 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance)) / ((dblBetaDistance ^ 2) * dblBetaDoseRateCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 1 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 18 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaBackScatterCF) / (dblBetaDoseRateCF)
									End If
								End If
								
							' P-32 reaches furthest among the single-component isotopes: up to 600
							' cm for point and end-window sources, and 6 to 510 cm for
							' side-window.
							Case "P-32"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy = 0.6949
									dblBetaMaxEnergy = 1.7104
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen = 16 * (dblBetaMaxEnergy - 0.0036) ^ -1.4
									dblBetaFlux = 37000000000.0# * dblBetaActivity / (4 * System.Math.PI * (dblBetaDistance ^ 2))
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 600 Then
										txtBetaAnswer.Text = "0"
										Exit Sub
									End If
									' Worked example, 1 mCi at 100 cm in mrad/hr. The flux is
									' 3.7E7 / 125664 ≈ 294.4, muen ≈ 7.57, and exp(−7.57 × 100 ×
									' 0.00129) ≈ 0.377. Then 0.00005768 × 294.4 × 0.6949 × 7.57 ×
									' 0.377 ≈ 0.0336 rad/hr, and dividing by 0.001 gives about
									' 33.6.
									dblBetaAnswer = 0.00005768 * dblBetaFlux * dblBetaAvgEnergy * dblBetaMuen * System.Math.Exp(-dblBetaMuen * dblBetaDistance * 0.00129) / (dblBetaDoseRateCF)
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 600 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance)) / ((dblBetaDistance ^ 2) * dblBetaDoseRateCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 6 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 510 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaBackScatterCF) / (dblBetaDoseRateCF)
									End If
								End If
								
							' S-35 repeats the pattern with a 24 cm limit for point and end-window
							' sources and a 1 to 20 cm side-window range.
							Case "S-35"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy = 0.0486
									dblBetaMaxEnergy = 0.1668
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen = 16 * (dblBetaMaxEnergy - 0.0036) ^ -1.4
									dblBetaFlux = 37000000000.0# * dblBetaActivity / (4 * System.Math.PI * (dblBetaDistance ^ 2))
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 24 Then
										txtBetaAnswer.Text = "0"
										Exit Sub
									End If
									dblBetaAnswer = 0.00005768 * dblBetaFlux * dblBetaAvgEnergy * dblBetaMuen * System.Math.Exp(-dblBetaMuen * dblBetaDistance * 0.00129) / (dblBetaDoseRateCF)
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 24 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance)) / ((dblBetaDistance ^ 2) * dblBetaDoseRateCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 1 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 20 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaBackScatterCF) / (dblBetaDoseRateCF)
									End If
								End If
								
							' Co-60 uses two beta components. Each has its own average and maximum
							' energy and so its own muen, while both share one flux and one
							' distance test.
							Case "Co-60"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy1 = 0.09589
									dblBetaAvgEnergy2 = 0.6259
									dblBetaMaxEnergy1 = 0.3179
									dblBetaMaxEnergy2 = 1.4909
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen1 = 16 * (dblBetaMaxEnergy1 - 0.0036) ^ -1.4
									dblBetaMuen2 = 16 * (dblBetaMaxEnergy2 - 0.0036) ^ -1.4
									dblBetaFlux = 37000000000.0# * dblBetaActivity / (4 * System.Math.PI * (dblBetaDistance ^ 2))
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 66 Then
										txtBetaAnswer.Text = "0"
										Exit Sub
									End If
									' Each component's dose is weighted, by 0.999 and 0.00059, and
									' the two are added. Both weights scale the same flux, so the
									' result stays proportional to the activity.
									dblBetaAnswer1 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy1 * dblBetaMuen1 * System.Math.Exp(-dblBetaMuen1 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF) * 0.999
									dblBetaAnswer2 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy2 * dblBetaMuen2 * System.Math.Exp(-dblBetaMuen2 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF) * 0.00059
									dblBetaAnswer = dblBetaAnswer1 + dblBetaAnswer2
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 66 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance)) / ((dblBetaDistance ^ 2) * dblBetaDoseRateCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										' The Co-60 side-window range is 0.6 to 54 cm, against
										' 0.01 to 66 cm for the other geometries.
										If dblBetaDistance < 0.6 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 54 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaBackScatterCF) / (dblBetaDoseRateCF)
									End If
								End If
								
							' Sr-90 allows up to 144 cm for point and end-window sources, and 0.8
							' to 120 cm side-window.
							Case "Sr-90"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy = 0.1958
									dblBetaMaxEnergy = 0.546
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen = 16 * (dblBetaMaxEnergy - 0.0036) ^ -1.4
									dblBetaFlux = 37000000000.0# * dblBetaActivity / (4 * System.Math.PI * (dblBetaDistance ^ 2))
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 144 Then
										txtBetaAnswer.Text = "0"
										Exit Sub
									End If
									' Same activity form as H-3, equal to the flux form because
									' 2134160 = 0.00005768 × 3.7E10.
									dblBetaAnswer = (2134160# * dblBetaActivity * dblBetaAvgEnergy * dblBetaMuen * System.Math.Exp(-dblBetaMuen * dblBetaDistance * 0.00129)) / (4 * System.Math.PI * (dblBetaDistance ^ 2) * dblBetaDoseRateCF)
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 144 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance)) / ((dblBetaDistance ^ 2) * dblBetaDoseRateCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 0.8 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 120 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaBackScatterCF) / (dblBetaDoseRateCF)
									End If
								End If
								
							' Y-90 has three components, with maximum energies 1.7607, 0.5194 and
							' 2.28 feeding three muen values. The third component, weighted
							' 0.99988 below, supplies nearly all of the dose.
							Case "Y-90"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy1 = 0.025
									dblBetaAvgEnergy2 = 0.1856
									dblBetaAvgEnergy3 = 0.9337
									dblBetaMaxEnergy1 = 1.7607
									dblBetaMaxEnergy2 = 0.5194
									dblBetaMaxEnergy3 = 2.28
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen1 = 16 * (dblBetaMaxEnergy1 - 0.0036) ^ -1.4
									dblBetaMuen2 = 16 * (dblBetaMaxEnergy2 - 0.0036) ^ -1.4
									dblBetaMuen3 = 16 * (dblBetaMaxEnergy3 - 0.0036) ^ -1.4
									dblBetaFlux = 37000000000.0# * dblBetaActivity / (4 * System.Math.PI * (dblBetaDistance ^ 2))
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 840 Then
										txtBetaAnswer.Text = "0"
										Exit Sub
									End If
									' The weights are 1E-11, 0.000115 and 0.99988, so the first
									' component adds only about 1E-11 of its own term and the sum
									' is dominated by the third.
									dblBetaAnswer1 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy1 * dblBetaMuen1 * System.Math.Exp(-dblBetaMuen1 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF) * 0.00000000001
									dblBetaAnswer2 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy2 * dblBetaMuen2 * System.Math.Exp(-dblBetaMuen2 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF) * 0.000115
									dblBetaAnswer3 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy3 * dblBetaMuen3 * System.Math.Exp(-dblBetaMuen3 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF) * 0.99988
									dblBetaAnswer = dblBetaAnswer1 + dblBetaAnswer2 + dblBetaAnswer3
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 840 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance)) / ((dblBetaDistance ^ 2) * dblBetaDoseRateCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										' The Y-90 side-window range is 8 to 720 cm, the highest
										' lower limit of any isotope.
										If dblBetaDistance < 8 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 720 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaBackScatterCF) / (dblBetaDoseRateCF)
									End If
								End If
								
							' SrY-90 reuses the three Y-90 components with their weights and adds
							' a fourth with the Sr-90 energies. The entered activity is therefore
							' applied in full to both Sr-90 and Y-90.
							Case "SrY-90"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy1 = 0.025
									dblBetaAvgEnergy2 = 0.1856
									dblBetaAvgEnergy3 = 0.9337
									dblBetaAvgEnergy4 = 0.1958
									dblBetaMaxEnergy1 = 1.7607
									dblBetaMaxEnergy2 = 0.5194
									dblBetaMaxEnergy3 = 2.28
									dblBetaMaxEnergy4 = 0.546
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen1 = 16 * (dblBetaMaxEnergy1 - 0.0036) ^ -1.4
									dblBetaMuen2 = 16 * (dblBetaMaxEnergy2 - 0.0036) ^ -1.4
									dblBetaMuen3 = 16 * (dblBetaMaxEnergy3 - 0.0036) ^ -1.4
									dblBetaMuen4 = 16 * (dblBetaMaxEnergy4 - 0.0036) ^ -1.4
									dblBetaFlux = 37000000000.0# * dblBetaActivity / (4 * System.Math.PI * (dblBetaDistance ^ 2))
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 850 Then
										txtBetaAnswer.Text = "0"
										Exit Sub
									End If
									dblBetaAnswer1 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy1 * dblBetaMuen1 * System.Math.Exp(-dblBetaMuen1 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF) * 0.00000000001
									dblBetaAnswer2 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy2 * dblBetaMuen2 * System.Math.Exp(-dblBetaMuen2 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF) * 0.000115
									dblBetaAnswer3 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy3 * dblBetaMuen3 * System.Math.Exp(-dblBetaMuen3 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF) * 0.99988
									' The Sr-90 component carries no weight. The sum is therefore
									' the Y-90 dose plus the full Sr-90 dose for the same
									' activity, and lblSrY later states that same amount for each.
									dblBetaAnswer4 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy4 * dblBetaMuen4 * System.Math.Exp(-dblBetaMuen4 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF)
									dblBetaAnswer = dblBetaAnswer1 + dblBetaAnswer2 + dblBetaAnswer3 + dblBetaAnswer4
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 850 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance)) / ((dblBetaDistance ^ 2) * dblBetaDoseRateCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										' The SrY-90 side-window range is 5 to 700 cm.
										If dblBetaDistance < 5 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 700 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaBackScatterCF) / (dblBetaDoseRateCF)
									End If
								End If
								
							' Cs-137 has two components, whose weights below (0.944 and 0.056) sum
							' to 1. Its limits are 260 cm, or 2 to 180 cm side-window.
							Case "Cs-137"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy1 = 0.1734
									dblBetaAvgEnergy2 = 0.4163
									dblBetaMaxEnergy1 = 0.514
									dblBetaMaxEnergy2 = 1.1756
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen1 = 16 * (dblBetaMaxEnergy1 - 0.0036) ^ -1.4
									dblBetaMuen2 = 16 * (dblBetaMaxEnergy2 - 0.0036) ^ -1.4
									dblBetaFlux = 37000000000.0# * dblBetaActivity / (4 * System.Math.PI * (dblBetaDistance ^ 2))
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 260 Then
										txtBetaAnswer.Text = "0"
										Exit Sub
									End If
									dblBetaAnswer1 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy1 * dblBetaMuen1 * System.Math.Exp(-dblBetaMuen1 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF) * 0.944
									dblBetaAnswer2 = (0.00005768 * dblBetaFlux * dblBetaAvgEnergy2 * dblBetaMuen2 * System.Math.Exp(-dblBetaMuen2 * dblBetaDistance * 0.00129)) / (dblBetaDoseRateCF) * 0.056
									dblBetaAnswer = dblBetaAnswer1 + dblBetaAnswer2
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaActivity = CDbl(txtEnterBetaActivity.Text) * dblBetaActivityCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 260 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance)) / ((dblBetaDistance ^ 2) * dblBetaDoseRateCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 2 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 180 Then
											txtBetaAnswer.Text = "0"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaActivity * 3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaBackScatterCF) / (dblBetaDoseRateCF)
									End If
								End If
							' An isotope text matching no case assigns nothing, so the display
							' below shows whatever dblBetaAnswer already held. The same happens
							' when none of a case's source or geometry options is checked.
							Case Else
						End Select
						' Reached only when no limit check exited. MyDisplay turns the numeric
						' answer into the answer box text.
						txtBetaAnswer.Text = MyDisplay(dblBetaAnswer)
						' A plane source with side-window geometry is the only forward case whose
						' activity is per area, matching its formula without d².
						If optBetaCalculation1.Checked And optBetaGeometry1.Checked Then
							strBetaPlaneArea = "/cm2"
						Else
							strBetaPlaneArea = ""
						End If
						' The label echoes the inputs as typed, with their unit texts, rather than
						' the converted Ci and cm values. For example: 5 mCi of P-32 at 2 Feet.
						lblBetaAnswer1.Text = txtEnterBetaActivity.Text & " " & cboBetaActivityUnits.Text & strBetaPlaneArea & " of " & cboBetaIsotopes.Text & " at " & txtEnterBetaDistance.Text & " " & cboBetaDistanceUnits.Text
						lblBetaAnswer1.Visible = True
						' For SrY-90, a second label states the entered amount as both Sr-90 and
						' Y-90, matching the forward sum that applies the full activity to each.
						' For other isotopes it is hidden and cleared.
						If cboBetaIsotopes.Text = "SrY-90" And Not txtEnterBetaActivity.Text = "" Then
							lblSrY.Text = txtEnterBetaActivity.Text & " " & cboBetaActivityUnits.Text & " of Sr-90 and " & txtEnterBetaActivity.Text & " " & cboBetaActivityUnits.Text & " of Y-90"
							lblSrY.Visible = True
						Else
							lblSrY.Visible = False
							lblSrY.Text = ""
						End If
						
					ElseIf optBetaCalcDirection1.Checked Then 'The dose rate was entered to get an activity result
						' Reverse direction. The value in txtEnterBetaActivity is a dose rate,
						' converted to rad/hr by the dose-rate factor. Each formula inverts its
						' forward form to get curies, then divides by the activity factor to reach
						' the chosen activity unit. No flux is computed here.
						strBetaIsotope = cboBetaIsotopes.Text
						Select Case strBetaIsotope
							Case "H-3"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy = 0.0057
									dblBetaMaxEnergy = 0.0186
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen = 16 * (dblBetaMaxEnergy - 0.0036) ^ -1.4
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									' Beyond the range the reverse direction answers Too Far
									' rather than 0, using the same H-3 limits as the forward
									' direction.
									If dblBetaDistance > 0.56 Then
										txtBetaAnswer.Text = "Too Far"
										Exit Sub
									End If
									' Inverse of the forward point form: the dose rate times 4πd²,
									' divided by 2134160 × average energy × muen × the exponential
									' term, and then by the activity factor.
									dblBetaAnswer = (dblBetaDoseRate * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy * dblBetaMuen * System.Math.Exp(-dblBetaMuen * dblBetaDistance * 0.00129) * dblBetaActivityCF)
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									' Plane-source inverse. Limits match the forward plane
									' branches for the same isotope and geometry.
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 0.56 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										' End-window inverse: the dose rate times d², over 3700
										' times the returned factor. The activity factor then
										' converts Ci to the chosen unit; for uCi, dividing by
										' 1E-6 multiplies the Ci value by a million.
										dblBetaAnswer = (dblBetaDoseRate * (dblBetaDistance ^ 2)) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 0.02 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 0.5 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										' Side-window inverse divides by the backscatter factor,
										' so a reflecting surface lowers the activity per cm²
										' needed for the same reading.
										dblBetaAnswer = (dblBetaDoseRate) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF * dblBetaBackScatterCF)
									End If
								End If
								
							Case "C-14"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy = 0.0495
									dblBetaMaxEnergy = 0.1565
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen = 16 * (dblBetaMaxEnergy - 0.0036) ^ -1.4
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 22 Then
										txtBetaAnswer.Text = "Too Far"
										Exit Sub
									End If
									dblBetaAnswer = (dblBetaDoseRate * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy * dblBetaMuen * System.Math.Exp(-dblBetaMuen * dblBetaDistance * 0.00129) * dblBetaActivityCF)
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 22 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate * (dblBetaDistance ^ 2)) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 1 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 18 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF * dblBetaBackScatterCF)
									End If
								End If
								
							Case "P-32"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy = 0.6949
									dblBetaMaxEnergy = 1.7104
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen = 16 * (dblBetaMaxEnergy - 0.0036) ^ -1.4
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 600 Then
										txtBetaAnswer.Text = "Too Far"
										Exit Sub
									End If
									' Reversing the forward P-32 example: 33.6 mrad/hr becomes
									' 0.0336 rad/hr, times 4π × 10000 ≈ 4222, over 2134160 ×
									' 0.6949 × 7.57 × 0.377 × 0.001 ≈ 4228. With mCi selected,
									' this gives about 1.
									dblBetaAnswer = (dblBetaDoseRate * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy * dblBetaMuen * System.Math.Exp(-dblBetaMuen * dblBetaDistance * 0.00129) * dblBetaActivityCF)
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 600 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate * (dblBetaDistance ^ 2)) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 6 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 510 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF * dblBetaBackScatterCF)
									End If
								End If
								
							Case "S-35"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy = 0.0486
									dblBetaMaxEnergy = 0.1668
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen = 16 * (dblBetaMaxEnergy - 0.0036) ^ -1.4
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 24 Then
										txtBetaAnswer.Text = "Too Far"
										Exit Sub
									End If
									dblBetaAnswer = (dblBetaDoseRate * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy * dblBetaMuen * System.Math.Exp(-dblBetaMuen * dblBetaDistance * 0.00129) * dblBetaActivityCF)
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 24 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate * (dblBetaDistance ^ 2)) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 1 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 20 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF * dblBetaBackScatterCF)
									End If
								End If
								
							Case "Co-60"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy1 = 0.09589
									dblBetaAvgEnergy2 = 0.6259
									dblBetaMaxEnergy1 = 0.3179
									dblBetaMaxEnergy2 = 1.4909
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen1 = 16 * (dblBetaMaxEnergy1 - 0.0036) ^ -1.4
									dblBetaMuen2 = 16 * (dblBetaMaxEnergy2 - 0.0036) ^ -1.4
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 66 Then
										txtBetaAnswer.Text = "Too Far"
										Exit Sub
									End If
									' The entered dose rate is split into fractions 0.9930337248
									' and 0.0069662752, which sum to 1. Each fraction is inverted
									' through its own component, and the two activities are added.
									dblBetaAnswer1 = (dblBetaDoseRate * 0.9930337248 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy1 * dblBetaMuen1 * System.Math.Exp(-dblBetaMuen1 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									dblBetaAnswer2 = (dblBetaDoseRate * 0.0069662752 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy2 * dblBetaMuen2 * System.Math.Exp(-dblBetaMuen2 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									dblBetaAnswer = dblBetaAnswer1 + dblBetaAnswer2
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 66 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate * (dblBetaDistance ^ 2)) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 0.6 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 54 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF * dblBetaBackScatterCF)
									End If
								End If
								
							Case "Sr-90"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy = 0.1958
									dblBetaMaxEnergy = 0.546
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen = 16 * (dblBetaMaxEnergy - 0.0036) ^ -1.4
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 144 Then
										txtBetaAnswer.Text = "Too Far"
										Exit Sub
									End If
									dblBetaAnswer = (dblBetaDoseRate * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy * dblBetaMuen * System.Math.Exp(-dblBetaMuen * dblBetaDistance * 0.00129) * dblBetaActivityCF)
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 144 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate * (dblBetaDistance ^ 2)) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 0.8 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 120 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF * dblBetaBackScatterCF)
									End If
								End If
								
							Case "Y-90"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy1 = 0.025
									dblBetaAvgEnergy2 = 0.1856
									dblBetaAvgEnergy3 = 0.9337
									dblBetaMaxEnergy1 = 1.7607
									dblBetaMaxEnergy2 = 0.5194
									dblBetaMaxEnergy3 = 2.28
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen1 = 16 * (dblBetaMaxEnergy1 - 0.0036) ^ -1.4
									dblBetaMuen2 = 16 * (dblBetaMaxEnergy2 - 0.0036) ^ -1.4
									dblBetaMuen3 = 16 * (dblBetaMaxEnergy3 - 0.0036) ^ -1.4
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 840 Then
										txtBetaAnswer.Text = "Too Far"
										Exit Sub
									End If
									' The dose fractions 3.53E-13, 0.00004649 and 0.99995351 sum
									' to 1. Each is turned into an activity through its own
									' component, and the results are added.
									dblBetaAnswer1 = (dblBetaDoseRate * 3.53E-13 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy1 * dblBetaMuen1 * System.Math.Exp(-dblBetaMuen1 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									dblBetaAnswer2 = (dblBetaDoseRate * 0.00004649 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy2 * dblBetaMuen2 * System.Math.Exp(-dblBetaMuen2 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									dblBetaAnswer3 = (dblBetaDoseRate * 0.99995351 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy3 * dblBetaMuen3 * System.Math.Exp(-dblBetaMuen3 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									dblBetaAnswer = dblBetaAnswer1 + dblBetaAnswer2 + dblBetaAnswer3
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 840 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate * (dblBetaDistance ^ 2)) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 8 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 720 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF * dblBetaBackScatterCF)
									End If
								End If
								
							Case "SrY-90"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy1 = 0.025
									dblBetaAvgEnergy2 = 0.1856
									dblBetaAvgEnergy3 = 0.9337
									dblBetaAvgEnergy4 = 0.1958
									dblBetaMaxEnergy1 = 1.7607
									dblBetaMaxEnergy2 = 0.5194
									dblBetaMaxEnergy3 = 2.28
									dblBetaMaxEnergy4 = 0.546
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen1 = 16 * (dblBetaMaxEnergy1 - 0.0036) ^ -1.4
									dblBetaMuen2 = 16 * (dblBetaMaxEnergy2 - 0.0036) ^ -1.4
									dblBetaMuen3 = 16 * (dblBetaMaxEnergy3 - 0.0036) ^ -1.4
									dblBetaMuen4 = 16 * (dblBetaMaxEnergy4 - 0.0036) ^ -1.4
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										' This SrY-90 point branch also returns focus to the
										' distance box when the distance is out of range.
										txtEnterBetaDistance.Focus()
										Exit Sub
									End If
									If dblBetaDistance > 850 Then
										txtBetaAnswer.Text = "Too Far"
										txtEnterBetaDistance.Focus()
										Exit Sub
									End If
									' The fractions 2.45E-13, 0.000032238, 0.6934070293 and
									' 0.3065607327 sum to 1. They split the dose between the three
									' Y-90 components and the Sr-90 one, each inverted through its
									' own energies.
									dblBetaAnswer1 = (dblBetaDoseRate * 2.45E-13 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy1 * dblBetaMuen1 * System.Math.Exp(-dblBetaMuen1 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									dblBetaAnswer2 = (dblBetaDoseRate * 0.000032238 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy2 * dblBetaMuen2 * System.Math.Exp(-dblBetaMuen2 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									dblBetaAnswer3 = (dblBetaDoseRate * 0.6934070293 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy3 * dblBetaMuen3 * System.Math.Exp(-dblBetaMuen3 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									dblBetaAnswer4 = (dblBetaDoseRate * 0.3065607327 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy4 * dblBetaMuen4 * System.Math.Exp(-dblBetaMuen4 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									' The summed activity is halved. lblSrY2 then reports this one
									' value as the amount of Sr-90 and also as the amount of Y-90.
									dblBetaAnswer = (dblBetaAnswer1 + dblBetaAnswer2 + dblBetaAnswer3 + dblBetaAnswer4) / 2
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 850 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate * (dblBetaDistance ^ 2)) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 5 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 700 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF * dblBetaBackScatterCF)
									End If
								End If
								
							Case "Cs-137"
								If optBetaCalculation0.Checked Then		''''point source
									dblBetaAvgEnergy1 = 0.1734
									dblBetaAvgEnergy2 = 0.4163
									dblBetaMaxEnergy1 = 0.514
									dblBetaMaxEnergy2 = 1.1756
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									dblBetaMuen1 = 16 * (dblBetaMaxEnergy1 - 0.0036) ^ -1.4
									dblBetaMuen2 = 16 * (dblBetaMaxEnergy2 - 0.0036) ^ -1.4
									If dblBetaDistance < 0.01 Then
										txtBetaAnswer.Text = "Too Close"
										Exit Sub
									End If
									If dblBetaDistance > 260 Then
										txtBetaAnswer.Text = "Too Far"
										Exit Sub
									End If
									' The fractions 0.8829766611 and 0.1170233389 sum to 1. Each
									' is inverted per component, and the activities are added.
									dblBetaAnswer1 = (dblBetaDoseRate * 0.8829766611 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy1 * dblBetaMuen1 * System.Math.Exp(-dblBetaMuen1 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									dblBetaAnswer2 = (dblBetaDoseRate * 0.1170233389 * 4 * System.Math.PI * (dblBetaDistance ^ 2)) / (2134160# * dblBetaAvgEnergy2 * dblBetaMuen2 * System.Math.Exp(-dblBetaMuen2 * dblBetaDistance * 0.00129) * dblBetaActivityCF)
									dblBetaAnswer = dblBetaAnswer1 + dblBetaAnswer2
								ElseIf optBetaCalculation1.Checked Then		''''plane source
									dblBetaDoseRate = CDbl(txtEnterBetaActivity.Text) * dblBetaDoseRateCF
									dblBetaDistance = CDbl(txtEnterBetaDistance.Text) * dblBetaDistanceCF
									If optBetaGeometry0.Checked Then		'''' end window geometry
										If dblBetaDistance < 0.01 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 260 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate * (dblBetaDistance ^ 2)) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF)
									ElseIf optBetaGeometry1.Checked Then	'''' Frisker (side window) geometry
										If dblBetaDistance < 2 Then
											txtBetaAnswer.Text = "Too Close"
											Exit Sub
										End If
										If dblBetaDistance > 180 Then
											txtBetaAnswer.Text = "Too Far"
											Exit Sub
										End If
										dblBetaAnswer = (dblBetaDoseRate) / (3700 * InterpolateBetaRJFactor(dblBetaDistance) * dblBetaActivityCF * dblBetaBackScatterCF)
									End If
								End If
							' As in the forward branch, an unmatched isotope leaves dblBetaAnswer
							' as it was, and that value is displayed.
							Case Else
						End Select
						' Formatted as in the forward direction, but here the value is in the unit
						' chosen in cboBetaActivityUnits.
						txtBetaAnswer.Text = MyDisplay(dblBetaAnswer)
						' The reverse label describes a reading: the isotope, the entered dose
						' rate with its unit text, and the distance as typed.
						lblBetaAnswer1.Text = cboBetaIsotopes.Text & " measuring " & txtEnterBetaActivity.Text & " " & cboBetaDoseRateUnits.Text & " at " & txtEnterBetaDistance.Text & " " & cboBetaDistanceUnits.Text
						lblBetaAnswer1.Visible = True
						' lblSrY2 repeats the formatted answer text, so Sr-90 and Y-90 are shown
						' with the same activity, the halved sum computed above. For other
						' isotopes it is hidden and cleared.
						If cboBetaIsotopes.Text = "SrY-90" Then
							lblSrY2.Text = txtBetaAnswer.Text & " " & cboBetaActivityUnits.Text & " of Sr-90 and " & txtBetaAnswer.Text & " " & cboBetaActivityUnits.Text & " of Y-90 "
							lblSrY2.Visible = True
						Else
							lblSrY2.Visible = False
							lblSrY2.Text = ""
						End If
						
					End If
				End If
			End If
		End If
	End Sub
End Class
