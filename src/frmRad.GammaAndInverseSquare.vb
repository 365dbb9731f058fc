Option Strict Off
Option Explicit On
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs one gamma-tab calculation in two passes. The first pass resets the shared factors and
	''' computes the answer in the mode chosen by optActDose or optShieldThickness. The second pass
	''' runs only if the first did not exit, and it writes the plain-English summary in lblAnswer1.
	''' With neither mode option checked, only the resets run.
	''' </summary>
	Private Sub cmdCalculateAct_Exp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalculateAct_Exp.Click
		
		'Assign entry values to local variables
		Dim strActivity As String = txtEnterActivity.Text
		Dim strDistanceEntry As String = txtEnterDistance.Text
		
		'Set BF and SF array values to 1
		dblThicknessError = 1
		' All 34 SF and 34 BF fields go back to 1 before every calculation. A run with shielding
		' off therefore uses the neutral factor 1 rather than values left from an earlier shielded
		' run.
		dblSF1 = 1
		dblSF2 = 1
		dblSF3 = 1
		dblSF4 = 1
		dblSF5 = 1
		dblSF6 = 1
		dblSF7 = 1
		dblSF8 = 1
		dblSF9 = 1
		dblSF10 = 1
		dblSF11 = 1
		dblSF12 = 1
		dblSF13 = 1
		dblSF14 = 1
		dblSF15 = 1
		dblSF16 = 1
		dblSF17 = 1
		dblSF18 = 1
		dblSF19 = 1
		dblSF20 = 1
		dblSF21 = 1
		dblSF22 = 1
		dblSF23 = 1
		dblSF24 = 1
		dblSF25 = 1
		dblSF26 = 1
		dblSF27 = 1
		dblSF28 = 1
		dblSF29 = 1
		dblSF30 = 1
		dblSF31 = 1
		dblSF32 = 1
		dblSF33 = 1
		dblSF34 = 1
		
		dblBF1 = 1
		dblBF2 = 1
		dblBF3 = 1
		dblBF4 = 1
		dblBF5 = 1
		dblBF6 = 1
		dblBF7 = 1
		dblBF8 = 1
		dblBF9 = 1
		dblBF10 = 1
		dblBF11 = 1
		dblBF12 = 1
		dblBF13 = 1
		dblBF14 = 1
		dblBF15 = 1
		dblBF16 = 1
		dblBF17 = 1
		dblBF18 = 1
		dblBF19 = 1
		dblBF20 = 1
		dblBF21 = 1
		dblBF22 = 1
		dblBF23 = 1
		dblBF24 = 1
		dblBF25 = 1
		dblBF26 = 1
		dblBF27 = 1
		dblBF28 = 1
		dblBF29 = 1
		dblBF30 = 1
		dblBF31 = 1
		dblBF32 = 1
		dblBF33 = 1
		dblBF34 = 1
		
		' intDistanceErrorFlag is cleared before GetAnswer runs, so only a shield-inside-distance
		' failure in this run can hide the summary below.
		If optActDose.Checked Then
			
			'Reset distance error flag to 0
			intDistanceErrorFlag = 0
			
			'Setup Sheild/Buildup
			If chkAddShielding.Checked Then
				' dblThicknessFactor is centimeters per unit; for example, 2 Inches gives 2 × 2.54
				' = 5.08 cm. An unmatched caption, such as a blanket count, leaves the previous
				' factor in place, and the Lead Blanket path does not use it.
				Select Case cboShieldThicknessUnits.Text
					Case "Centimeters"
						dblThicknessFactor = 1
					Case "Inches"
						dblThicknessFactor = 2.54
					Case "Feet"
						dblThicknessFactor = 30.48
					Case "Meters"
						dblThicknessFactor = 100
				End Select
			End If
			
			'If Shielding checking Then generate SF and BF arrays
			If chkAddShielding.Checked Then
				
				'Check to see if thickness is valid
				If Not IsNumeric(txtShieldThickness.Text) Then
					' IsNumeric is tested before CDbl because CDbl throws on text that is not a
					' number. Zero and negative values are then rejected by the separate check
					' below, with the same message.
					txtAnswer.Text = "Invalid Thickness"
					txtShieldThickness.Focus()
					lblAnswer1.Visible = False
					Exit Sub
				End If
				If CDbl(txtShieldThickness.Text) <= 0 Then
					txtAnswer.Text = "Invalid Thickness"
					txtShieldThickness.Focus()
					lblAnswer1.Visible = False
					Exit Sub
				End If
				
				'Determine material thickness in centimeters for attenuation
				If cboShieldMaterial.SelectedIndex = 1 Then
					' Index 1 is "Lead Blanket" in the list ShieldingLabels builds for this mode.
					' The units box then holds a blanket count and the thickness box holds the
					' lead equivalence per blanket in cm, so 3 blankets of 0.635 cm give 1.905 cm.
					dblShieldThickness = CDbl(cboShieldThicknessUnits.Text) * CDbl(txtShieldThickness.Text)
				Else
					dblShieldThickness = CDbl(txtShieldThickness.Text) * dblThicknessFactor
				End If
				
				'Call AddShieldandBuildup subroutine
				AddShieldandBuildup()
				
			End If
			
			'Call dose rate at distance subroutine
			Call GetAnswer()
			' The summary is shown first and hidden again if GetAnswer set the distance error
			' flag, which means the shield is thicker than the distance.
			lblAnswer1.Visible = True
			If intDistanceErrorFlag = 1 Then
				lblAnswer1.Visible = False
				Exit Sub
			End If
			' InStr returns the match position, and under Option Strict Off any nonzero position
			' counts as True, so an answer containing NaN is shown as 0.
			If InStr(txtAnswer.Text, "NaN") Then
				txtAnswer.Text = "0"
			End If
			
		ElseIf optShieldThickness.Checked Then 
			
			'Start hourglass
			cmdCalculateAct_Exp.Cursor = System.Windows.Forms.Cursors.WaitCursor
			
			'Call shield thickness subroutine
			Call ShieldThickness()
			
			' Applies the same NaN substitution as dose mode, after ShieldThickness has filled
			' txtAnswer.
			If InStr(txtAnswer.Text, "NaN") Then
				txtAnswer.Text = "0"
			End If
			
			'Return hourglass
			cmdCalculateAct_Exp.Cursor = System.Windows.Forms.Cursors.Default
			
		End If
		
		
		' The second pass builds the summary from the raw entries and combo captions, not from
		' converted values.
		If optActDose.Checked Then
			
			'Reset strDistance
			If cboDistanceUnits.Text = "Feet" Then
				' strDistance is a shared field. An unlisted unit leaves its previous value.
				strDistance = "Feet"
			ElseIf cboDistanceUnits.Text = "Meters" Then 
				strDistance = "Meters"
			ElseIf cboDistanceUnits.Text = "Inches" Then 
				strDistance = "Inches"
			ElseIf cboDistanceUnits.Text = "Centimeters" Then 
				strDistance = "Centimeters"
			End If
			
			If optGammaConvert0.Checked Then
				' A non-numeric answer, such as "Invalid Entry" or "Overflow", hides the summary
				' instead of describing a result.
				If Not IsNumeric(txtAnswer.Text) Then
					lblAnswer1.Visible = False
					Exit Sub
				Else
					lblAnswer1.Visible = True
					' Produces text such as "10 mCi of X at 3 Feet", where X is the selected
					' isotope.
					lblAnswer1.Text = txtEnterActivity.Text & " " & cboActivityUnits3.Text & " of " & cboIsotopeSelect.Text & " at " & txtEnterDistance.Text & " " & cboDistanceUnits.Text
				End If
			Else
				If Not IsNumeric(txtAnswer.Text) Then
					lblAnswer1.Visible = False
				Else
					lblAnswer1.Visible = True
					' In this mode the activity box holds a measured dose-rate, so the sentence
					' names the isotope first and then the rate it measures.
					lblAnswer1.Text = cboIsotopeSelect.Text & " measuring " & txtEnterActivity.Text & " " & cboDoseRateUnits.Text & " at " & txtEnterDistance.Text & " " & cboDistanceUnits.Text
				End If
			End If
			
		ElseIf optShieldThickness.Checked Then 
			
			If Not IsNumeric(txtAnswer.Text) Or txtAnswer.Text = "" Then
				lblAnswer1.Visible = False
			Else
				lblAnswer1.Visible = True
				' The unit named here is the one ShieldThickness divided by, so the number and the
				' unit agree; for example, 25.4 cm reads as "Requires 10 Inches of Lead".
				lblAnswer1.Text = "Requires " & txtAnswer.Text & " " & cboShieldThicknessUnits.Text & " of " & cboShieldMaterial.Text
				lblAnswer3.Text = "Calculated Shield Thickness"
			End If
		End If
		
	End Sub
	
	Private Sub txtAnswer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAnswer.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' ValiText gets an empty allowed-character list here. A return of 0 means the key is
		' rejected, and Handled = True keeps it out of the box.
		KeyAscii = ValiText(KeyAscii, "", True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' fFormat is closed and disposed before the application exits. The other exit handlers use the
	''' same sequence.
	''' </summary>
	Private Sub cmdExitDoseRate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitDoseRate.Click
		If Not fFormat Is Nothing Then
			fFormat.Close()
			fFormat.Dispose()
		End If
		System.Windows.Forms.Application.Exit()
	End Sub
	
	'======================================================================
	'Purpose:   Changes labels depending on what is selected from the list
	'           box.
	'======================================================================
	Private Sub cboCalculate_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboCalculate.SelectedIndexChanged
		' The entries are cleared because their labels and roles have just changed. Otherwise, old
		' numbers would be read under the swapped roles.
		ChangeLabels()
		txtEntry1.Text = ""
		txtEntry2.Text = ""
		txtEntry3.Text = ""
		txtAnswerISQ.Text = ""
	End Sub
	
	'=================================================================
	'Purpose:   This subroutine figures out what calculation the user
	'           is wanting to do.
	'=================================================================
	Private Sub cmdCalculateISQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalculateISQ.Click
		
		'Call current subroutine
		Call GetISQAnswer()
	End Sub
	
	'=================================================================
	'Purpose:   Exits the program
	'=================================================================
	Private Sub cmdExitISQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitISQ.Click
		If Not fFormat Is Nothing Then
			fFormat.Close()
			fFormat.Dispose()
		End If
		System.Windows.Forms.Application.Exit()
	End Sub
	
	Private Sub txtEntry1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEntry1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Allowed keys are digits, the decimal point, E or e for exponent notation, the minus
		' sign, Delete and Backspace. The other numeric entry boxes use the same set.
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtEntry2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEntry2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtEntry3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEntry3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtAnswerISQ_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAnswerISQ.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "", True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	'=================================================================
	'Purpose:   Changes the entry labels for inverse square calculations
	'=================================================================
	Private Sub ChangeLabels()
		Dim strCalcIndex As String
		
		'Set local variables
		If _optDistanceU_0.Checked Then
			' strLabel1 and strLabel2 are shared fields used only as captions, and with no option
			' checked they keep their previous text. The inverse-square formulas need no unit
			' conversion, because both distances share one unit and both rates share another.
			strLabel1 = "Feet"
		ElseIf _optDistanceU_1.Checked Then 
			strLabel1 = "Meters"
		ElseIf _optDistanceU_2.Checked Then 
			strLabel1 = "Inches"
		End If
		If _optDoseRateU_0.Checked Then
			strLabel2 = "R/hr"
		ElseIf _optDoseRateU_1.Checked Then 
			strLabel2 = "mR/hr"
		ElseIf _optDoseRateU_2.Checked Then 
			strLabel2 = "uR/hr"
		ElseIf _optDoseRateU_3.Checked Then 
			strLabel2 = "Sv/hr"
		ElseIf _optDoseRateU_4.Checked Then 
			strLabel2 = "mSv/hr"
		End If
		
		'Select the correct label changes
		strCalcIndex = cboCalculate.Text
		' The two cases swap which entry boxes hold distances and which hold rates. GetISQAnswer
		' reads the boxes in this same order, so the two must change together.
		Select Case strCalcIndex
			
			'Change labels for dose rate unknown calculations
			Case "Exposure Rate"
				lblEntry1.Text = "Enter Starting Distance"
				lblEntryUnits1.Text = strLabel1
				
				lblEntry2.Text = "Enter Ending Distance"
				lblEntryUnits2.Text = strLabel1
				
				lblEntry3.Text = "Enter Starting Exposure Rate"
				lblEntryUnits3.Text = strLabel2
				
				'Output answer
				lblAnswerISQ.Text = "Calculated Ending Exposure Rate"
				lblAnswerUnitsISQ.Text = strLabel2
				
				
				
				'Change labels for distance unknown calculations
			Case "Distance"
				lblEntry1.Text = "Enter Starting Exposure Rate"
				lblEntryUnits1.Text = strLabel2
				
				lblEntry2.Text = "Enter Ending Exposure Rate"
				lblEntryUnits2.Text = strLabel2
				
				lblEntry3.Text = "Enter Starting Distance"
				lblEntryUnits3.Text = strLabel1
				
				'Output answer
				lblAnswerISQ.Text = "Calculated Ending Distance"
				lblAnswerUnitsISQ.Text = strLabel1
				
				
		End Select
		
	End Sub
	
	'=================================================================
	'Purpose:   Calculates the answer in inverse square calculations
	'=================================================================
	Private Sub GetISQAnswer()
		' Each entry must be non-blank, numeric and above zero, checked in box order. The first
		' failure puts its message in the answer box, focuses that box and stops. Zero is refused
		' because the formulas divide by the second entry, either squared or directly.
		Dim strCalcIndex As String
		
		'Check the first entry for validity
		If txtEntry1.Text = "" Then
			txtAnswerISQ.Text = "Invalid Entry"
			txtEntry1.Focus()
			Exit Sub
		ElseIf Not IsNumeric(txtEntry1.Text) Then 
			txtAnswerISQ.Text = "Invalid Entry"
			txtEntry1.Focus()
			Exit Sub
		ElseIf (CDbl(txtEntry1.Text)) <= 0 Then 
			txtAnswerISQ.Text = "No zero or negatives"
			txtEntry1.Focus()
			Exit Sub
		End If
		
		'Check the second entry for validity
		If txtEntry2.Text = "" Then
			txtAnswerISQ.Text = "Invalid Entry"
			txtEntry2.Focus()
			Exit Sub
		ElseIf Not IsNumeric(txtEntry2.Text) Then 
			txtAnswerISQ.Text = "Invalid Entry"
			txtEntry2.Focus()
			Exit Sub
		ElseIf (CDbl(txtEntry2.Text)) <= 0 Then 
			txtAnswerISQ.Text = "No zeros or negatives"
			txtEntry2.Focus()
			Exit Sub
		End If
		
		'Check the third entry for validity
		If txtEntry3.Text = "" Then
			txtAnswerISQ.Text = "Invalid Entry"
			txtEntry3.Focus()
			Exit Sub
		ElseIf Not IsNumeric(txtEntry3.Text) Then 
			txtAnswerISQ.Text = "Invalid Entry"
			txtEntry3.Focus()
			Exit Sub
		ElseIf (CDbl(txtEntry3.Text)) <= 0 Then 
			txtAnswerISQ.Text = "No zeros or negatives"
			txtEntry3.Focus()
			Exit Sub
		End If
		
		'Check the index of the list box
		strCalcIndex = cboCalculate.Text
		
		' Any other calculation text leaves the previous answer in place.
		Select Case strCalcIndex
			
			'Rate unknown calculation
			Case "Exposure Rate"
				dblDistance1 = CDbl(txtEntry1.Text)
				dblDistance2 = CDbl(txtEntry2.Text)
				dblDoseRate1 = CDbl(txtEntry3.Text)
				' The rate falls with the square of distance: 10 mR/hr at 1 ft, moved to 2 ft,
				' gives (1/4) × 10 = 2.5 mR/hr.
				dblAnswer = ((dblDistance1 ^ 2) / (dblDistance2 ^ 2)) * dblDoseRate1
				txtAnswerISQ.Text = MyDisplay(dblAnswer)
				
				'Distance unknown calculation
			Case "Distance"
				dblDoseRate1 = CDbl(txtEntry1.Text)
				dblDoseRate2 = CDbl(txtEntry2.Text)
				dblDistance1 = CDbl(txtEntry3.Text)
				' Solves the same law for the ending distance: going from 100 to 25 at 2 ft gives
				' √((100/25) × 4) = 4 ft.
				dblAnswer = System.Math.Sqrt((dblDoseRate1 / dblDoseRate2) * (dblDistance1 ^ 2))
				txtAnswerISQ.Text = MyDisplay(dblAnswer)
				
				
		End Select
		
	End Sub
	
	Private Sub chkAddShielding_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAddShielding.CheckedChanged
		' Clearing the answer and summary on every toggle keeps a result from sitting beside
		' inputs it was not computed from.
		txtAnswer.Text = ""
		lblAnswer1.Text = ""
		If chkAddShielding.Checked Then
			grpShielding.Visible = True
			grpAttenuation.Visible = True
		Else
			grpShielding.Visible = False
			grpAttenuation.Visible = False
		End If
	End Sub
	
	Private Sub chkUseBuildup_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkUseBuildup.CheckedChanged
		txtAnswer.Text = ""
		lblAnswer1.Text = ""
		'Set BF and SF array values to 1
		dblBF1 = 1
		dblBF2 = 1
		dblBF3 = 1
		dblBF4 = 1
		dblBF5 = 1
		dblBF6 = 1
		dblBF7 = 1
		dblBF8 = 1
		dblBF9 = 1
		dblBF10 = 1
		dblBF11 = 1
		dblBF12 = 1
		dblBF13 = 1
		dblBF14 = 1
		dblBF15 = 1
		dblBF16 = 1
		dblBF17 = 1
		dblBF18 = 1
		dblBF19 = 1
		dblBF20 = 1
		dblBF21 = 1
		dblBF22 = 1
		dblBF23 = 1
		dblBF24 = 1
		dblBF25 = 1
		dblBF26 = 1
		dblBF27 = 1
		dblBF28 = 1
		dblBF29 = 1
		dblBF30 = 1
		dblBF31 = 1
		dblBF32 = 1
		dblBF33 = 1
		dblBF34 = 1
		
		
		' The material index is read before the option changes and written back after, so the
		' material shown is the one chosen before the toggle. With buildup on, attenuation is
		' forced and the mass-energy option is disabled.
		intShieldMaterialHolder = cboShieldMaterial.SelectedIndex
		If chkUseBuildup.Checked Then
			optAttenuation.Checked = True
			optMassEnergy.Enabled = False
			cboShieldMaterial.SelectedIndex = intShieldMaterialHolder
		Else
			optMassEnergy.Enabled = True
			cboShieldMaterial.SelectedIndex = intShieldMaterialHolder
		End If
	End Sub
	
	Private Sub cboShieldThicknessUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboShieldThicknessUnits.SelectedIndexChanged
		txtAnswer.Text = ""
		lblAnswer1.Text = ""
		' Only the caption changes. In Lead Blanket mode the list holds counts 1 to 12, none of
		' which match, so the caption keeps the "cm" set for blankets.
		Select Case cboShieldThicknessUnits.Text
			Case "Centimeters"
				lblShieldThicknessUnits.Text = "cm"
			Case "Inches"
				lblShieldThicknessUnits.Text = "Inches"
			Case "Feet"
				lblShieldThicknessUnits.Text = "Feet"
			Case "Meters"
				lblShieldThicknessUnits.Text = "Meters"
		End Select
		' Relabels the entry and answer fields for the current mode, matching the captions
		' ShieldingLabels sets.
		If optActDose.Checked Then
			If optGammaConvert0.Checked Then
				lblEnterActivity.Text = "Enter Activity"
				lblActivity.Text = cboActivityUnits3.Text
				lblAnswer3.Text = "Calculated Dose-Rate"
				lblAnswer2.Text = cboDoseRateUnits.Text
				lblEnterDistance.Text = "Enter Distance"
				If cboDistanceUnits.Text = "Centimeters" Then
					lblDistance.Text = "cm"
				Else
					lblDistance.Text = cboDistanceUnits.Text
				End If
			ElseIf optGammaConvert1.Checked Then 
				lblEnterActivity.Text = "Enter Dose-Rate"
				lblActivity.Text = cboDoseRateUnits.Text
				lblAnswer3.Text = "Calculated Activity"
				lblAnswer2.Text = cboActivityUnits3.Text
				lblEnterDistance.Text = "Enter Distance"
				If cboDistanceUnits.Text = "Centimeters" Then
					lblDistance.Text = "cm"
				Else
					lblDistance.Text = cboDistanceUnits.Text
				End If
				
			End If
		ElseIf optShieldThickness.Checked Then 
			' In shield mode the activity box holds the initial dose-rate and the distance box
			' holds the target, which is how ShieldThickness reads them.
			lblEnterActivity.Text = "Enter Initial Dose-Rate"
			lblActivity.Text = cboDoseRateUnits.Text
			lblAnswer3.Text = "Calculated Shield Thickness"
			If cboShieldThicknessUnits.Text = "Centimeters" Then
				lblAnswer2.Text = "cm"
			Else
				lblAnswer2.Text = cboShieldThicknessUnits.Text
			End If
			
			lblEnterDistance.Text = "Enter Target Dose-Rate"
			lblDistance.Text = cboDoseRateUnits.Text
		End If
	End Sub
	
	Private Sub cboShieldMaterial_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboShieldMaterial.SelectedIndexChanged
		txtAnswer.Text = ""
		lblAnswer1.Text = ""
		' The units index and thickness text are saved before the units list is rebuilt, because
		' Items.Clear loses the selection. Both are restored for every material except Lead
		' Blanket.
		intShieldThicknessUnitsHolder = cboShieldThicknessUnits.SelectedIndex
		strShieldThicknessHolder = txtShieldThickness.Text
		' Lead Glass runs without buildup. The BF fields return to 1, and the buildup box is
		' unchecked and locked until another material is chosen.
		If cboShieldMaterial.Text = "Lead Glass" Then
			dblBF1 = 1
			dblBF2 = 1
			dblBF3 = 1
			dblBF4 = 1
			dblBF5 = 1
			dblBF6 = 1
			dblBF7 = 1
			dblBF8 = 1
			dblBF9 = 1
			dblBF10 = 1
			dblBF11 = 1
			dblBF12 = 1
			dblBF13 = 1
			dblBF14 = 1
			dblBF15 = 1
			dblBF16 = 1
			dblBF17 = 1
			dblBF18 = 1
			dblBF19 = 1
			dblBF20 = 1
			dblBF21 = 1
			dblBF22 = 1
			dblBF23 = 1
			dblBF24 = 1
			dblBF25 = 1
			dblBF26 = 1
			dblBF27 = 1
			dblBF28 = 1
			dblBF29 = 1
			dblBF30 = 1
			dblBF31 = 1
			dblBF32 = 1
			dblBF33 = 1
			dblBF34 = 1
			chkUseBuildup.Checked = False
			chkUseBuildup.Enabled = False
		Else
			chkUseBuildup.Enabled = True
		End If
		
		If cboShieldMaterial.Text = "Lead Blanket" Then
			' The units box is reused as a blanket count from 1 to 12, and the thickness box as
			' the lead equivalence per blanket, defaulting to 0.635 cm. The calculation multiplies
			' the two.
			cboShieldThicknessUnits.Items.Clear()
			cboShieldThicknessUnits.Items.Add("1")
			cboShieldThicknessUnits.Items.Add("2")
			cboShieldThicknessUnits.Items.Add("3")
			cboShieldThicknessUnits.Items.Add("4")
			cboShieldThicknessUnits.Items.Add("5")
			cboShieldThicknessUnits.Items.Add("6")
			cboShieldThicknessUnits.Items.Add("7")
			cboShieldThicknessUnits.Items.Add("8")
			cboShieldThicknessUnits.Items.Add("9")
			cboShieldThicknessUnits.Items.Add("10")
			cboShieldThicknessUnits.Items.Add("11")
			cboShieldThicknessUnits.Items.Add("12")
			cboShieldThicknessUnits.SelectedIndex = 0
			lblSelectShieldThicknessUnits.Text = "How Many Blankets?"
			lblShieldThickness.Text = "Solid Lead equivalence?"
			txtShieldThickness.Text = "0.635"
			lblShieldThicknessUnits.Text = "cm"
		Else
			cboShieldThicknessUnits.Items.Clear()
			cboShieldThicknessUnits.Items.Add("Centimeters")
			cboShieldThicknessUnits.Items.Add("Inches")
			cboShieldThicknessUnits.Items.Add("Meters")
			cboShieldThicknessUnits.Items.Add("Feet")
			txtShieldThickness.Text = ""
			' A blanket count saved from Lead Blanket is no unit: start from Centimeters then.
			cboShieldThicknessUnits.SelectedIndex = IIf(intShieldThicknessUnitsHolder < cboShieldThicknessUnits.Items.Count, intShieldThicknessUnitsHolder, 0)
			lblSelectShieldThicknessUnits.Text = "Select Thickness Units"
			lblShieldThickness.Text = "Enter Shield Thickness"
			' The restored text is whatever the box held before the change, so leaving Lead
			' Blanket carries its 0.635 into the new material's thickness.
			txtShieldThickness.Text = strShieldThicknessHolder
			If cboShieldThicknessUnits.Text = "Centimeters" Then
				lblShieldThicknessUnits.Text = "cm"
			Else
				lblShieldThicknessUnits.Text = cboShieldThicknessUnits.Text
			End If
			
		End If
	End Sub
	
	Private Sub txtEnterDistance_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterDistance.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtEnterActivity_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterActivity.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtShieldThickness_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtShieldThickness.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
End Class
