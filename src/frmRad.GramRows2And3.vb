' Converts entries between curie-based activity and a per-isotope quantity for uranium and
' plutonium, for the second and third rows of the form's gram grid, and keeps the uranium and
' plutonium totals current. Each row's TextChanged handler reads the shared units combo, the row's
' isotope combo and the direction option. It stores the row's result in form-level fields and then
' sums those fields across all five rows. A handler reads the other rows' fields as the other
' rows' handlers last left them. Parse and overflow errors are caught and shown as text in the
' row's answer box and both total boxes.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Isotope choice for row 3. Its full text picks the conversion factor, and its first two
	''' characters decide whether the result counts toward the uranium total or the plutonium total.
	''' </summary>
	Public WithEvents cboGramIsotope3 As System.Windows.Forms.ComboBox
	Public WithEvents cboGramIsotope2 As System.Windows.Forms.ComboBox
	
	''' <summary>
	''' Recomputes row 2 whenever its entry text changes, then refreshes both totals.
	''' </summary>
	Private Sub txtEnterGram2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterGram2.TextChanged
		
		' Any failure below jumps to ErrorHandler. CDbl on non-numeric text raises error 13, and
		' an overflow raises error 6.
		On Error GoTo ErrorHandler
		
		' Scales the chosen unit to curies; for example, mCi gives 0.001. If the unit text matches
		' no case, the factor left by an earlier call stays in place.
		Select Case cboGramUnits.Text
			Case "pCi"
				dGramUnitConverter2 = 0.000000000001
			Case "nCi"
				dGramUnitConverter2 = 0.000000001
			Case "uCi"
				dGramUnitConverter2 = 0.000001
			Case "mCi"
				dGramUnitConverter2 = 0.001
			Case "Ci"
				dGramUnitConverter2 = 1
			Case "kCi"
				dGramUnitConverter2 = 1000
		End Select
		
		' Option 0 reads the entry in the chosen unit, converts it to curies and multiplies by the
		' isotope factor. For example, 5 mCi of U-233 gives 5 × 0.001 × 102.04 ≈ 0.5102.
		If optGramConvert(0).Checked = True Then
			Select Case cboGramIsotope2.Text
				Case "U-233"
					dGramIsoConverter2 = 102.04081632653062
				Case "U-234"
					dGramIsoConverter2 = 161.05653084232566
				Case "U-235"
					dGramIsoConverter2 = 462748.72744099953
				Case "U-236"
					dGramIsoConverter2 = 15384.615384615387
				Case "U-238"
					dGramIsoConverter2 = 2976190.476190476
				Case "Pu-238"
					dGramIsoConverter2 = 0.05841121495327103
				Case "Pu-239"
					dGramIsoConverter2 = 16.116035455278002
				Case "Pu-240"
					dGramIsoConverter2 = 4.405286343612334
				Case "Pu-241"
					dGramIsoConverter2 = 0.009775171065493646
				Case "Pu-242"
					dGramIsoConverter2 = 253.93600812595227
			End Select
			
			' A blank entry counts as 0, so clearing the box zeroes the row instead of raising a
			' type mismatch.
			If txtEnterGram2.Text = "" Then
				dGramEnter2 = 0
			Else
				dGramEnter2 = CDbl(txtEnterGram2.Text)
			End If
			
			' "U-" sends the result to the uranium field and "Pu" sends it to the plutonium field.
			' The other field is set to 0, so the row adds to one total only. An isotope text with
			' neither prefix leaves both fields unchanged.
			Select Case VB.Left(cboGramIsotope2.Text, 2)
				Case "U-"
					dGramUAnswer2 = (dGramEnter2 * dGramUnitConverter2) * dGramIsoConverter2
					dGramPuAnswer2 = 0
					txtGramAnswer2.Text = MyDisplay(dGramUAnswer2)
				Case "Pu"
					dGramPuAnswer2 = (dGramEnter2 * dGramUnitConverter2) * dGramIsoConverter2
					dGramUAnswer2 = 0
					txtGramAnswer2.Text = MyDisplay(dGramPuAnswer2)
			End Select
			
		ElseIf optGramConvert(1).Checked = True Then 
			
			' Each option 1 factor is the reciprocal of the option 0 factor for the same isotope
			' (1 / 0.0098 ≈ 102.04 for U-233), so this direction undoes the other.
			Select Case cboGramIsotope2.Text
				Case "U-233"
					dGramIsoConverter2 = 0.0098
				Case "U-234"
					dGramIsoConverter2 = 0.006209
				Case "U-235"
					dGramIsoConverter2 = 0.000002161
				Case "U-236"
					dGramIsoConverter2 = 0.000065
				Case "U-238"
					dGramIsoConverter2 = 0.000000336
				Case "Pu-238"
					dGramIsoConverter2 = 17.12
				Case "Pu-239"
					dGramIsoConverter2 = 0.06205
				Case "Pu-240"
					dGramIsoConverter2 = 0.227
				Case "Pu-241"
					dGramIsoConverter2 = 102.3
				Case "Pu-242"
					dGramIsoConverter2 = 0.003938
			End Select
			
			If txtEnterGram2.Text = "" Then
				dGramEnter2 = 0
			Else
				dGramEnter2 = CDbl(txtEnterGram2.Text)
			End If
			
			Select Case VB.Left(cboGramIsotope2.Text, 2)
				Case "U-"
					' Multiplies by the isotope factor and then divides by the unit scale, so the
					' result is in the chosen unit. For example, 5 with U-233 in mCi gives 5 ×
					' 0.0098 / 0.001 = 49.
					dGramUAnswer2 = (dGramEnter2 * dGramIsoConverter2) / dGramUnitConverter2
					dGramPuAnswer2 = 0
					txtGramAnswer2.Text = MyDisplay(dGramUAnswer2)
				Case "Pu"
					dGramPuAnswer2 = (dGramEnter2 * dGramIsoConverter2) / dGramUnitConverter2
					dGramUAnswer2 = 0
					txtGramAnswer2.Text = MyDisplay(dGramPuAnswer2)
			End Select
			
			' Each row whose answer box is blank or shows an error text has its box and both
			' fields reset to 0, so the totals below add numbers only. This reset runs only in
			' option 1.
			If txtGramAnswer1.Text = "" Or txtGramAnswer1.Text = "Invalid Entry" Or txtGramAnswer1.Text = "Overflow" Then
				dGramUAnswer1 = 0
				dGramPuAnswer1 = 0
				txtGramAnswer1.Text = CStr(0)
			Else
			End If
			
			If txtGramAnswer2.Text = "" Or txtGramAnswer2.Text = "Invalid Entry" Or txtGramAnswer2.Text = "Overflow" Then
				dGramUAnswer2 = 0
				dGramPuAnswer2 = 0
				txtGramAnswer2.Text = CStr(0)
			Else
			End If
			
			If txtGramAnswer3.Text = "" Or txtGramAnswer3.Text = "Invalid Entry" Or txtGramAnswer3.Text = "Overflow" Then
				dGramUAnswer3 = 0
				dGramPuAnswer3 = 0
				txtGramAnswer3.Text = CStr(0)
			Else
			End If
			
			If txtGramAnswer4.Text = "" Or txtGramAnswer4.Text = "Invalid Entry" Or txtGramAnswer4.Text = "Overflow" Then
				dGramUAnswer4 = 0
				dGramPuAnswer4 = 0
				txtGramAnswer4.Text = CStr(0)
			Else
			End If
			
			If txtGramAnswer5.Text = "" Or txtGramAnswer5.Text = "Invalid Entry" Or txtGramAnswer5.Text = "Overflow" Then
				dGramUAnswer5 = 0
				dGramPuAnswer5 = 0
				txtGramAnswer5.Text = CStr(0)
			Else
			End If
		End If
		
		' The totals come from the stored fields of all five rows, not from the text in their
		' answer boxes.
		dUTotal = dGramUAnswer1 + dGramUAnswer2 + dGramUAnswer3 + dGramUAnswer4 + dGramUAnswer5
		dPuTotal = dGramPuAnswer1 + dGramPuAnswer2 + dGramPuAnswer3 + dGramPuAnswer4 + dGramPuAnswer5
		
		txtUTotal.Text = MyDisplay(dUTotal)
		txtPuTotal.Text = MyDisplay(dPuTotal)
		
' Normal flow also reaches this label. Err.Number is 0 then, so neither branch runs.
ErrorHandler: 
		
		' Only this row's fields are cleared. The totals show the error text, and focus returns to
		' the entry so the user can correct it.
		If Err.Number = 13 Then 'Type mismatch error
			dGramUAnswer2 = 0
			dGramPuAnswer2 = 0
			txtGramAnswer2.Text = "Invalid Entry"
			txtUTotal.Text = "Invalid Entry"
			txtPuTotal.Text = "Invalid Entry"
			txtEnterGram2.Focus()
		ElseIf Err.Number = 6 Then 'Overflow Error
			dGramUAnswer2 = 0
			dGramPuAnswer2 = 0
			txtGramAnswer2.Text = "Overflow"
			txtUTotal.Text = "Overflow"
			txtPuTotal.Text = "Overflow"
			txtEnterGram2.Focus()
		End If
		
	End Sub
	
	''' <summary>
	''' Performs the same computation as the row 2 handler, using the row 3 controls and fields. A
	''' change here also refreshes both totals.
	''' </summary>
	Private Sub txtEnterGram3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterGram3.TextChanged
		
		On Error GoTo ErrorHandler
		
		Select Case cboGramUnits.Text
			Case "pCi"
				dGramUnitConverter3 = 0.000000000001
			Case "nCi"
				dGramUnitConverter3 = 0.000000001
			Case "uCi"
				dGramUnitConverter3 = 0.000001
			Case "mCi"
				dGramUnitConverter3 = 0.001
			Case "Ci"
				dGramUnitConverter3 = 1
			Case "kCi"
				dGramUnitConverter3 = 1000
		End Select
		
		' The option 0 factors and the curie scaling match row 2. For example, 2 Ci of Pu-239
		' gives 2 × 1 × 16.116 ≈ 32.23 in the plutonium field.
		If optGramConvert(0).Checked = True Then
			Select Case cboGramIsotope3.Text
				Case "U-233"
					dGramIsoConverter3 = 102.04081632653062
				Case "U-234"
					dGramIsoConverter3 = 161.05653084232566
				Case "U-235"
					dGramIsoConverter3 = 462748.72744099953
				Case "U-236"
					dGramIsoConverter3 = 15384.615384615387
				Case "U-238"
					dGramIsoConverter3 = 2976190.476190476
				Case "Pu-238"
					dGramIsoConverter3 = 0.05841121495327103
				Case "Pu-239"
					dGramIsoConverter3 = 16.116035455278002
				Case "Pu-240"
					dGramIsoConverter3 = 4.405286343612334
				Case "Pu-241"
					dGramIsoConverter3 = 0.009775171065493646
				Case "Pu-242"
					dGramIsoConverter3 = 253.93600812595227
			End Select
			
			If txtEnterGram3.Text = "" Then
				dGramEnter3 = 0
			Else
				dGramEnter3 = CDbl(txtEnterGram3.Text)
			End If
			
			' The prefix routes the result to exactly one of the row 3 fields and zeroes the
			' other.
			Select Case VB.Left(cboGramIsotope3.Text, 2)
				Case "U-"
					dGramUAnswer3 = (dGramEnter3 * dGramUnitConverter3) * dGramIsoConverter3
					dGramPuAnswer3 = 0
					txtGramAnswer3.Text = MyDisplay(dGramUAnswer3)
				Case "Pu"
					dGramPuAnswer3 = (dGramEnter3 * dGramUnitConverter3) * dGramIsoConverter3
					dGramUAnswer3 = 0
					txtGramAnswer3.Text = MyDisplay(dGramPuAnswer3)
			End Select
		ElseIf optGramConvert(1).Checked = True Then 
			
			Select Case cboGramIsotope3.Text
				Case "U-233"
					dGramIsoConverter3 = 0.0098
				Case "U-234"
					dGramIsoConverter3 = 0.006209
				Case "U-235"
					dGramIsoConverter3 = 0.000002161
				Case "U-236"
					dGramIsoConverter3 = 0.000065
				Case "U-238"
					dGramIsoConverter3 = 0.000000336
				Case "Pu-238"
					dGramIsoConverter3 = 17.12
				Case "Pu-239"
					dGramIsoConverter3 = 0.06205
				Case "Pu-240"
					dGramIsoConverter3 = 0.227
				Case "Pu-241"
					dGramIsoConverter3 = 102.3
				Case "Pu-242"
					dGramIsoConverter3 = 0.003938
			End Select
			
			If txtEnterGram3.Text = "" Then
				dGramEnter3 = 0
			Else
				dGramEnter3 = CDbl(txtEnterGram3.Text)
			End If
			
			' The result is in the chosen unit. For example, 1 with Pu-241 in kCi gives 1 × 102.3
			' / 1000 = 0.1023.
			Select Case VB.Left(cboGramIsotope3.Text, 2)
				Case "U-"
					dGramUAnswer3 = (dGramEnter3 * dGramIsoConverter3) / dGramUnitConverter3
					dGramPuAnswer3 = 0
					txtGramAnswer3.Text = MyDisplay(dGramUAnswer3)
				Case "Pu"
					dGramPuAnswer3 = (dGramEnter3 * dGramIsoConverter3) / dGramUnitConverter3
					dGramUAnswer3 = 0
					txtGramAnswer3.Text = MyDisplay(dGramPuAnswer3)
			End Select
			
			' Error texts and blanks in any of the five answer boxes become 0 before the totals
			' are summed.
			If txtGramAnswer1.Text = "" Or txtGramAnswer1.Text = "Invalid Entry" Or txtGramAnswer1.Text = "Overflow" Then
				dGramUAnswer1 = 0
				dGramPuAnswer1 = 0
				txtGramAnswer1.Text = CStr(0)
			Else
			End If
			
			If txtGramAnswer2.Text = "" Or txtGramAnswer2.Text = "Invalid Entry" Or txtGramAnswer2.Text = "Overflow" Then
				dGramUAnswer2 = 0
				dGramPuAnswer2 = 0
				txtGramAnswer2.Text = CStr(0)
			Else
			End If
			
			If txtGramAnswer3.Text = "" Or txtGramAnswer3.Text = "Invalid Entry" Or txtGramAnswer3.Text = "Overflow" Then
				dGramUAnswer3 = 0
				dGramPuAnswer3 = 0
				txtGramAnswer3.Text = CStr(0)
			Else
			End If
			
			If txtGramAnswer4.Text = "" Or txtGramAnswer4.Text = "Invalid Entry" Or txtGramAnswer4.Text = "Overflow" Then
				dGramUAnswer4 = 0
				dGramPuAnswer4 = 0
				txtGramAnswer4.Text = CStr(0)
			Else
			End If
			
			If txtGramAnswer5.Text = "" Or txtGramAnswer5.Text = "Invalid Entry" Or txtGramAnswer5.Text = "Overflow" Then
				dGramUAnswer5 = 0
				dGramPuAnswer5 = 0
				txtGramAnswer5.Text = CStr(0)
			Else
			End If
		End If
		
		' The sum uses every row's stored fields, including rows that other handlers last wrote.
		dUTotal = dGramUAnswer1 + dGramUAnswer2 + dGramUAnswer3 + dGramUAnswer4 + dGramUAnswer5
		dPuTotal = dGramPuAnswer1 + dGramPuAnswer2 + dGramPuAnswer3 + dGramPuAnswer4 + dGramPuAnswer5
		
		txtUTotal.Text = MyDisplay(dUTotal)
		txtPuTotal.Text = MyDisplay(dPuTotal)
		
ErrorHandler: 
		
		' Text that CDbl cannot parse lands here. The row is cleared and the error text replaces
		' both totals.
		If Err.Number = 13 Then 'Type mismatch error
			dGramUAnswer3 = 0
			dGramPuAnswer3 = 0
			txtGramAnswer3.Text = "Invalid Entry"
			txtUTotal.Text = "Invalid Entry"
			txtPuTotal.Text = "Invalid Entry"
			txtEnterGram3.Focus()
		ElseIf Err.Number = 6 Then 'Overflow Error
			dGramUAnswer3 = 0
			dGramPuAnswer3 = 0
			txtGramAnswer3.Text = "Overflow"
			txtUTotal.Text = "Overflow"
			txtPuTotal.Text = "Overflow"
			txtEnterGram3.Focus()
		End If
		
	End Sub
End Class
