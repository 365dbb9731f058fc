Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	
	'variables used in error calculations
	
	'bremsstrahlung variables
	
	''' <summary>
	''' Only Backspace and Chr(127) are in the list, so every other key, digits included, is
	''' rejected with a beep.
	''' </summary>
	Private Sub txtMassConcU238_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMassConcU238.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtMassFractionU234_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMassFractionU234.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtMassFractionU235_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMassFractionU235.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtMassFractionU238_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMassFractionU238.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtPPM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPPM.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtSolidTU_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSolidTU.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtSolidU234_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSolidU234.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtSolidU235_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSolidU235.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtSolidU238_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSolidU238.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtU234Enr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtU234Enr.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Digits, point, E/e and minus allow decimal and scientific notation to be typed.
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtU234SA_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtU234SA.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtU235SA_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtU235SA.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtU238Enr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtU238Enr.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtEnrichmentEnr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnrichmentEnr.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtU234ErrorEnr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtU234ErrorEnr.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtU238ErrorEnr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtU238ErrorEnr.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtU238SA_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtU238SA.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub txtmicrograms_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtmicrograms.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & Chr(8), True)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Function ValiText(ByRef KeyIn As Short, ByRef ValidateString As String, ByRef Editable As Boolean) As Short
		'======================================================================
		'
		'   This function takes in an ascii keyvalue and a string which
		'  will be used for validation checking.  The basic use will be
		'  to filter out only numbers and decimal points.  When a Keypress
		'  event occurs the function is called, if the Keypress is a number
		'  or a period then it is accepted.  Any other keys will be rejected.
		'  The returned value will be zero if the keypress was not contained
		'  in the validation string.
		'
		'    ***NOTE*** This fixes the problem with the OK keypress being
		'               reported with and 8 keycode on text
		'-------------------------------------------------------------------------------------
		'  Purpose:  Return a valid keyascii value
		'  Passed:   KeyIn - The current key
		'            ValidateString - The string of characters that should not be
		'                             stripped out.
		'            Editable - Should the string be updated with Backspace on?
		'                       (for now, use False on TextBox, PictureBox;
		'                       Use True on Text1 boxes)
		' Returns:   Same as keyIn if it is a valid character.  0 otherwise.
		'-------------------------------------------------------------------------------------
		Dim tempstring As String
		' When Editable is True, Backspace and Chr(127) always pass. The comparison ignores case,
		' so "e" in the list also lets "E" through.
		If Editable = True Then
			tempstring = UCase(ValidateString) & Chr(8) & Chr(127)
		Else
			tempstring = UCase(ValidateString) & Chr(127)
		End If
		If InStr(1, tempstring, UCase(Chr(KeyIn)), CompareMethod.Text) > 0 Then
			ValiText = KeyIn
		Else
			' A zero return makes the caller set Handled, which drops the key.
			ValiText = 0
			Beep()
		End If
	End Function
	
	Public Function GetEnrichment(ByRef dblRatio3 As Double) As Double
		dblCounter = 0.01
		intIndex1 = 0
		' dblEnrichment and dblRatio are declared without bounds, so they must be sized before
		' this runs. Entries 0..9998 hold 0.01 to 99.99 percent in 0.01 steps. At 100 percent the
		' denominator of the ratio would be zero.
		For intIndex1 = 0 To 9998
			dblEnrichment(intIndex1) = dblCounter
			dblRatio(intIndex1) = 0.49781128 * System.Math.Pow(dblEnrichment(intIndex1), 1.03762022) / (0.33612173 * System.Math.Pow(((100 - dblEnrichment(intIndex1)) / 100), 1.0581012))
			dblCounter = dblCounter + 0.01
		Next
		dblCalcNumber = dblRatio3
		dblEnrichmentFound = 0
		
		' Linear search over the table built above. The ratio rises with enrichment, so only one
		' pair of neighbours can bracket the value. A value between two entries resolves to the
		' nearer one, so the result is always a multiple of the 0.01 percent step.
		For intIndex2 = 0 To 9998 'this is the magic, this is kind of a hokey/sloppy way to determine the enrichment without an inversion technique
			Select Case intIndex2
				Case Is >= 0
					If dblCalcNumber = dblRatio(intIndex2) Then 'if the ratio is exactly the ratio we want, we are done
						dblEnrichmentFound = dblEnrichment(intIndex2) : Exit For
					ElseIf dblCalcNumber > dblRatio(intIndex2) And dblCalcNumber < dblRatio(intIndex2 + 1) Then 'if calcNumber is inbetween two consecutive enrichments
						
						Select Case dblCalcNumber
							Case Is < (dblRatio(intIndex2 + 1) + dblRatio(intIndex2)) / 2
								dblEnrichmentFound = dblEnrichment(intIndex2) : Exit For
							Case Is > (dblRatio(intIndex2 + 1) + dblRatio(intIndex2)) / 2
								dblEnrichmentFound = dblEnrichment(intIndex2 + 1) : Exit For
						End Select
					End If
			End Select
		Next intIndex2 'this is the end
		
		GetEnrichment = dblEnrichmentFound
		
	End Function
	
	Public Function GetError(ByRef dblU234Error As Double, ByRef dblU238Error As Double, ByRef dblU234Value As Double, ByRef dblU238Value As Double) As Double
		' Relative errors in percent, added in quadrature and returned as a fraction. Example: 2
		' on 100 and 3 on 100 give sqrt(2² + 3²) = 3.606 percent, returned as 0.03606. A zero
		' value gives Infinity or NaN rather than an exception.
		dblCalcError = System.Math.Sqrt(System.Math.Pow(((dblU234Error / dblU234Value) * 100), 2) + System.Math.Pow(((dblU238Error / dblU238Value) * 100), 2))
		GetError = dblCalcError / 100
	End Function
	
	Function GetU234Ratio(ByRef dblEnteredEnrichment1 As Double) As Double
		'=============================================================================
		' Purpose: Used in the Enrichment Function to get the ratios of u234
		'       Passed: Enrichment (in percent)
		'       Returns: Ratio U234/U238
		'       Sub Routines Called: None
		'       Sub Routines Calling this Function: cmdEnrichmentCalculate_Click
		'=============================================================================
		
		GetU234Ratio = 0.49781128 * System.Math.Pow(dblEnteredEnrichment1, 1.03762022) / (0.33612173 * System.Math.Pow(((100 - dblEnteredEnrichment1) / 100), 1.0581012))
		
	End Function
	''' <summary>
	''' Example at 50 percent: the denominator is 0.33612173 × 0.5^1.0581012 ≈ 0.1614, so the ratio
	''' is 1.0806 / 0.1614 ≈ 6.69. At 100 percent the denominator is zero and the Double result is
	''' Infinity. Above 100 the base is negative with a fractional exponent, so Math.Pow returns
	''' NaN.
	''' </summary>
	Function GetU235Ratio(ByRef dblEnteredEnrichment2 As Double) As Double
		'=============================================================================
		' Purpose: Used in the Enrichment Function to get the ratios of u235
		'       Passed: Enrichment (in percent)
		'       Returns: Ratio U235/U238
		'       Sub Routines Called: None
		'       Sub Routines Calling this Function: cmdEnrichmentCalculate_Click
		'=============================================================================
		
		GetU235Ratio = 0.02161131 * dblEnteredEnrichment2 / (0.33612173 * System.Math.Pow(((100 - dblEnteredEnrichment2) / 100), 1.0581012))
		
	End Function
	
	Private Sub ConvertBremXRayDoseRate()
		
		' Factors are relative to R/hr. 1 R/hr is taken as 0.877 rem/hr, and 1 rem = 0.01 Sv gives
		' 0.00877 Sv/hr or 8770 uSv/hr. Unit text not listed leaves 0, so the answer is 0.
		dblBremDoseRateConversion = 0
		Select Case cboBremXRayDoseRateUnits.Text
			Case "uR/hr"
				dblBremDoseRateConversion = 1000000
			Case "mR/hr"
				dblBremDoseRateConversion = 1000
			Case "R/hr"
				dblBremDoseRateConversion = 1
			Case "urem/hr"
				dblBremDoseRateConversion = 877000
			Case "mrem/hr"
				dblBremDoseRateConversion = 877
			Case "rem/hr"
				dblBremDoseRateConversion = 0.877
			Case "uSv/hr"
				dblBremDoseRateConversion = 8770
			Case "mSv/hr"
				dblBremDoseRateConversion = 8.77
			Case "Sv/hr"
				dblBremDoseRateConversion = 0.00877
		End Select
		
	End Sub
	
	Private Sub ConvertBremActivity()
		
		' Converts to curies: 1 MBq = 1e6 / 3.7e10 Ci ≈ 2.7e-5 Ci. Unit text not listed leaves 0,
		' so the answer is 0.
		dblBremActivityConversion = 0
		Select Case cboBremActivityUnits.Text
			Case "uCi"
				dblBremActivityConversion = 1.0E-06
			Case "mCi"
				dblBremActivityConversion = 0.001
			Case "Ci"
				dblBremActivityConversion = 1
			Case "MBq"
				dblBremActivityConversion = 0.000027
			Case "Bq"
				dblBremActivityConversion = 0.000000000027
		End Select
		
	End Sub
	
	Private Sub CalculateBremEnergy()
		
		' An isotope not listed leaves the energy term at 0, so the answer is 0.
		dblBremXRayEnergy = 0
		Select Case cboBremIsotopes.Text
			Case "P-32"
				' 0.00129 g/cm3 is the density of air. With the value from InterpolateMuenAir and
				' the distance in centimeters, it gives the air attenuation exponent between
				' source and point.
				dblBremXRayEnergy = 0.6949 * InterpolateMuenAir(0.6949) * System.Math.Exp(-(InterpolateMuenAir(0.6949) * dblBremDistance * 0.00129)) * dblBremSFB * dblBremBFB * dblBremSFX * dblBremBFX
			Case "S-35"
				dblBremXRayEnergy = 0.0486 * InterpolateMuenAir(0.0486) * System.Math.Exp(-(InterpolateMuenAir(0.0486) * dblBremDistance * 0.00129)) * dblBremSFB * dblBremBFB * dblBremSFX * dblBremBFX
			Case "Sr-90"
				dblBremXRayEnergy = 0.1958 * InterpolateMuenAir(0.1958) * System.Math.Exp(-(InterpolateMuenAir(0.1958) * dblBremDistance * 0.00129)) * dblBremSFB * dblBremBFB * dblBremSFX * dblBremBFX
			Case "Y-90"
				dblBremXRayEnergy = 0.933609 * InterpolateMuenAir(0.933609) * System.Math.Exp(-(InterpolateMuenAir(0.933609) * dblBremDistance * 0.00129)) * dblBremSFB * dblBremBFB * dblBremSFX * dblBremBFX
			Case "SrY-90"
				' 1.129409 is the sum of the Sr-90 and Y-90 values above (0.1958 + 0.933609).
				dblBremXRayEnergy = 1.129409 * InterpolateMuenAir(1.129409) * System.Math.Exp(-(InterpolateMuenAir(1.129409) * dblBremDistance * 0.00129)) * dblBremSFB * dblBremBFB * dblBremSFX * dblBremBFX
		End Select
		
	End Sub
	
	Private Sub cboBremActivityUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboBremActivityUnits.SelectedIndexChanged
		' Clears the old answer so it is not shown against the new activity unit. The label shows
		' the chosen unit beside the entry.
		txtBremAnswer.Text = ""
		lblBremActivity.Text = cboBremActivityUnits.Text
	End Sub
	
	Private Sub cmdBremCalculate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBremCalculate.Click
		' All four factors start at 1 so a shield that is not added leaves the product in
		' CalculateBremEnergy unchanged. With X-ray shielding unchecked, dblBremSFX and dblBremBFX
		' stay 1.
		dblBremThicknessError = 1
		dblBremSFB = 1
		dblBremBFB = 1
		dblBremSFX = 1
		dblBremBFX = 1
		intDistanceErrorFlag = 0
		
		'CHECK THE BETA SHIELD UNITS AND SET A CONVERSION FACTOR
		Select Case cboBetaShieldThicknessUnits.Text
			Case "Millimeters"
				dblBremBetaThicknessFactor = 0.1
			Case "Centimeters"
				dblBremBetaThicknessFactor = 1
			Case "Inches"
				dblBremBetaThicknessFactor = 2.54
			Case "Feet"
				dblBremBetaThicknessFactor = 30.48
			Case "Meters"
				dblBremBetaThicknessFactor = 100
		End Select
		
		If chkAddXRayShielding.Checked Then
			'CHECK THE X-RAY SHIELD UNITS AND SET A CONVERSION FACTOR
			Select Case cboXRayShieldThicknessUnits.Text
				Case "Millimeters"
					dblBremXRayThicknessFactor = 0.1
				Case "Centimeters"
					dblBremXRayThicknessFactor = 1
				Case "Inches"
					dblBremXRayThicknessFactor = 2.54
				Case "Feet"
					dblBremXRayThicknessFactor = 30.48
				Case "Meters"
					dblBremXRayThicknessFactor = 100
			End Select
		End If
		
		' Both thicknesses must be numeric and strictly positive. A failure shows "Invalid
		' Thickness" and returns before any shield factor or answer is computed.
		If chkAddXRayShielding.Checked Then
			If Not IsNumeric(Me.txtXRayShieldThickness.Text) Then
				Me.txtBremAnswer.Text = "Invalid Thickness"
				Exit Sub
			ElseIf CDbl(txtXRayShieldThickness.Text) <= 0 Then
				Me.txtBremAnswer.Text = "Invalid Thickness"
				Exit Sub
			End If
		End If
		
		'CHECK THE BETA SHIELD THICKNESS ENTRY
		If Not IsNumeric(Me.txtBetaShieldThickness.Text) Then
			Me.txtBremAnswer.Text = "Invalid Thickness"
			Exit Sub
		ElseIf CDbl(txtBetaShieldThickness.Text) <= 0 Then
			Me.txtBremAnswer.Text = "Invalid Thickness"
			Exit Sub
		End If
		
		' Example: 5 Millimeters × 0.1 = 0.5 cm. The factor is a form field, so unit text not
		' listed keeps the value from an earlier click.
		dblBremBetaShieldThickness = CDbl(txtBetaShieldThickness.Text) * dblBremBetaThicknessFactor 'convert to centimeters
		If chkAddXRayShielding.Checked Then
			
			dblBremXRayShieldThickness = CDbl(txtXRayShieldThickness.Text) * dblBremXRayThicknessFactor 'convert to centimeters
			
		End If
		
		' Order: thicknesses are validated and converted first, then the shield and buildup
		' factors are set, and only then does GetBremAnswer use them.
		AddBetaShieldandBuildup() 'add appropriate beta shield and it's associated buildup
		
		If chkAddXRayShielding.Checked Then
			AddXRayShieldandBuildup() 'add appropriate x-ray shield and it's associated buildup
		End If
		GetBremAnswer() 'calculate the bremsstrahlung from the source
		
		
		'CALCULATE DISTANCE  - this is also calculated in GetBremAnswer() , so that both
		' the answer and the string are correct.  They gave us the string, so we need to
		' convert from any of the different distance distances to Centimeters to calculate
		' the dose.  Then there is no way to make sure that distance that is being calculated is
		' in the same units as the original string from the Distance Textbox.
		If cboBremDistanceUnits.Text = "Feet" Then
			strBremDistance = "Feet"
		ElseIf cboBremDistanceUnits.Text = "Meters" Then 'adjust the text string  to correct the distance units
			strBremDistance = "Meters"
		ElseIf cboBremDistanceUnits.Text = "Inches" Then 'adjust the text string  to correct the distance units
			strBremDistance = "Inches"
		ElseIf cboBremDistanceUnits.Text = "Centimeters" Then 'adjust the text string  to correct the distance units
			strBremDistance = "Centimeters"
		End If
		
	End Sub
	Private Sub GetBremAnswer()
		Dim dblXRayFraction As Double
		dblXRayFraction = 0
		
		If txtBremEnterDistance.Text = "" Or txtBremEnterActivity.Text = "" Then
			txtBremAnswer.Text = "Incomplete Entry"
			Exit Sub
		ElseIf Not IsNumeric(txtBremEnterDistance.Text) Or Not IsNumeric(txtBremEnterActivity.Text) Then
			txtBremAnswer.Text = "Invalid Entry"
			Exit Sub
		ElseIf CDbl(txtBremEnterDistance.Text) <= 0 Then
			txtBremAnswer.Text = "Distance <= 0"
			Exit Sub
		End If
		
		' Empty and non-numeric entries are caught above with their own messages. Err 13 is a type
		' mismatch from CDbl and Err 6 an overflow. Any other error leaves txtBremAnswer
		' unchanged.
		On Error GoTo ErrorHandler
		Select Case cboBremDistanceUnits.Text
			Case "Centimeters"
				dblBremDistance = CDbl(txtBremEnterDistance.Text) * 1
			Case "Meters"
				dblBremDistance = CDbl(txtBremEnterDistance.Text) * 100
			Case "Feet"
				' 12 × 2.54 = 30.48 cm per foot, the same as the Feet thickness factor.
				dblBremDistance = CDbl(txtBremEnterDistance.Text) * 12 * 2.54
			Case "Inches"
				dblBremDistance = CDbl(txtBremEnterDistance.Text) * 2.54
		End Select
		
		GetXRayFraction() 'function that computes the xray fraction after the source is shielded with beta
		'shielding
		
		dblBremBetaActivity = CDbl(txtBremEnterActivity.Text) * dblBremXRayFraction 'this is the activity that represents betas traveling at 0 degress
		'toward the meter, and is shielded by dblBetaShield
		
		ConvertBremActivity()
		ConvertBremXRayDoseRate()
		' CalculateBremEnergy reads dblBremDistance and the four shield and buildup factors. The
		' distance conversion above and the shield calls in cmdBremCalculate_Click must run before
		' it.
		CalculateBremEnergy()
		dblBremDoseRate = CDbl(txtBremEnterActivity.Text)
		
		Select Case cboBremDistanceUnits.Text
			Case "Centimeters"
				dblBremDistance = CDbl(txtBremEnterDistance.Text) * 1
			Case "Meters"
				dblBremDistance = CDbl(txtBremEnterDistance.Text) * 100
			Case "Feet"
				dblBremDistance = CDbl(txtBremEnterDistance.Text) * 12 * 2.54
			Case "Inches"
				dblBremDistance = CDbl(txtBremEnterDistance.Text) * 2.54
		End Select
		
		' Activity is converted to curies and divided by the square of the distance in
		' centimeters, then scaled from R/hr to the chosen unit. Doubling the distance quarters
		' the result.
		dblBremAnswer = 194731 * (dblBremBetaActivity * dblBremActivityConversion) * dblBremXRayEnergy / (dblBremDistance ^ 2) * dblBremDoseRateConversion
		
		txtBremAnswer.Text = MyDisplay(dblBremAnswer)
		Exit Sub
		
ErrorHandler: 
		If Err.Number = 13 Then
			txtBremAnswer.Text = "Invalid Entry"
			Exit Sub
		ElseIf Err.Number = 6 Then 
			txtBremAnswer.Text = "Overflow"
		End If
		
	End Sub
	Private Sub GetXRayFraction()
		Dim dblBremBetaEnergy As Double
		
		Dim dblBremMuRho As Double
		
		' Each value is used directly as the multiplier in the fraction below, so lead gives 82/13
		' ≈ 6.3 times the fraction of aluminum. A material not listed leaves 0, and the answer
		' becomes 0.
		Select Case cboBetaShieldMaterial.Text 'get the material constant = atomic number /atomic weight
			Case "Wood"
				dblBremMuRho = 6
			Case "Polyethylene"
				dblBremMuRho = 5.7
			Case "Lead"
				dblBremMuRho = 82
			Case "Iron"
				dblBremMuRho = 26
			Case "Aluminum"
				dblBremMuRho = 13
			Case "Tungsten"
				dblBremMuRho = 74
		End Select
		
		Select Case cboBremIsotopes.Text
			Case "P-32"
				dblBremBetaEnergy = 1.7104
			Case "S-35"
				dblBremBetaEnergy = 0.1668
			Case "Sr-90"
				dblBremBetaEnergy = 0.546
			Case "Y-90"
				dblBremBetaEnergy = 2.877036
			Case "SrY-90"
				dblBremBetaEnergy = 3.033436
		End Select
		
		' Example: P-32 behind lead gives 0.000333 × 82 × 1.7104 ≈ 0.0467, so about 4.7 percent of
		' the entered activity is counted. Behind aluminum, 13 gives about 0.0074.
		dblBremXRayFraction = (0.000333 * dblBremMuRho * dblBremBetaEnergy)
		
	End Sub
End Class
