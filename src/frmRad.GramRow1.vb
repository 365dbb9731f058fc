Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	
	Public WithEvents txtEnterGram5 As System.Windows.Forms.TextBox
	Public WithEvents txtGramAnswer5 As System.Windows.Forms.TextBox
	Public WithEvents cboGramIsotope1 As System.Windows.Forms.ComboBox
	Public WithEvents txtPuTotal As System.Windows.Forms.TextBox
	Public WithEvents txtUTotal As System.Windows.Forms.TextBox
	Public WithEvents txtGramAnswer4 As System.Windows.Forms.TextBox
	Public WithEvents txtGramAnswer3 As System.Windows.Forms.TextBox
	Public WithEvents txtGramAnswer2 As System.Windows.Forms.TextBox
	Public WithEvents txtGramAnswer1 As System.Windows.Forms.TextBox
	Public WithEvents txtEnterGram4 As System.Windows.Forms.TextBox
	Public WithEvents txtEnterGram3 As System.Windows.Forms.TextBox
	Public WithEvents txtEnterGram2 As System.Windows.Forms.TextBox
	Public WithEvents txtEnterGram1 As System.Windows.Forms.TextBox
	''' <summary>
	''' Activity unit shared by every row. Row 1's handler turns it into a power-of-ten factor
	''' relative to Ci.
	''' </summary>
	Public WithEvents cboGramUnits As System.Windows.Forms.ComboBox
	
	''' <summary>
	''' Recomputes row 1 and both totals on every keystroke. In mode 0 the result is entry × unit
	''' factor × isotope factor. In mode 1 it is entry × isotope factor ÷ unit factor, so the unit
	''' factor scales the output instead of the input. Results are stored in shared fields, so the
	''' totals, which add all five rows, see the latest row 1 value.
	''' </summary>
	Private Sub txtEnterGram1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterGram1.TextChanged
		' Any conversion error jumps to the label below. A successful run also falls through into
		' that label, where Err.Number is 0 and neither branch fires.
		On Error GoTo ErrorHandler
		Dim sGramUnitSort As String
		Dim sGramIsoSort, sGramNumSort As String
		
		'Unit Convertions
		sGramUnitSort = cboGramUnits.Text
		' Unit text outside these six cases leaves dGramUnitConverter1 at whatever value it last
		' held.
		Select Case sGramUnitSort
			Case "pCi"
				dGramUnitConverter1 = 0.000000000001
			Case "nCi"
				dGramUnitConverter1 = 0.000000001
			Case "uCi"
				dGramUnitConverter1 = 0.000001
			Case "mCi"
				dGramUnitConverter1 = 0.001
			Case "Ci"
				dGramUnitConverter1 = 1
			Case "kCi"
				dGramUnitConverter1 = 1000
		End Select
		
		' If neither option is checked, row 1 is not recomputed and the totals are rebuilt from
		' the last stored answers.
		If optGramConvert(0).Checked = True Then
			'Activity to mass conversion constants
			sGramIsoSort = cboGramIsotope1.Text
			' Isotope text outside these ten cases leaves dGramIsoConverter1 at its previous
			' value.
			Select Case sGramIsoSort
				Case "U-233"
					dGramIsoConverter1 = 102.04081632653062#
				Case "U-234"
					dGramIsoConverter1 = 161.05653084232566#
				Case "U-235"
					dGramIsoConverter1 = 462748.72744099953#
				Case "U-236"
					dGramIsoConverter1 = 15384.615384615387#
				Case "U-238"
					dGramIsoConverter1 = 2976190.476190476#
				Case "Pu-238"
					dGramIsoConverter1 = 0.05841121495327103#
				Case "Pu-239"
					dGramIsoConverter1 = 16.116035455278002#
				Case "Pu-240"
					dGramIsoConverter1 = 4.405286343612334#
				Case "Pu-241"
					dGramIsoConverter1 = 0.009775171065493646#
				Case "Pu-242"
					dGramIsoConverter1 = 253.93600812595227#
			End Select
			' An empty box counts as zero, so clearing the entry clears the result. Text that CDbl
			' cannot parse, such as a lone "-", raises error 13 and lands in the handler.
			If (txtEnterGram1.Text = "") Then
				dGramEnter1 = 0
			Else
				dGramEnter1 = CDbl(txtEnterGram1.Text)
			End If
			' Only the first two characters decide the bucket: "U-233" gives "U-" and "Pu-239"
			' gives "Pu". A prefix matching neither leaves both stored answers unchanged.
			sGramNumSort = VB.Left(cboGramIsotope1.Text, 2)
			
			Select Case sGramNumSort
				Case "U-"
					' Example: entry 2, unit mCi (0.001), isotope U-235 gives 2 × 0.001 ×
					' 462748.727... ≈ 925.5.
					dGramUAnswer1 = dGramEnter1 * dGramUnitConverter1 * dGramIsoConverter1
					' Row 1 belongs to one bucket at a time, so the other is zeroed to keep a
					' previously chosen isotope's value out of the opposite total.
					dGramPuAnswer1 = 0
					txtGramAnswer1.Text = MyDisplay(dGramUAnswer1)
				Case "Pu"
					dGramPuAnswer1 = dGramEnter1 * dGramUnitConverter1 * dGramIsoConverter1
					dGramUAnswer1 = 0
					txtGramAnswer1.Text = MyDisplay(dGramPuAnswer1)
			End Select
		ElseIf optGramConvert(1).Checked = True Then 
			' Mode 1 uses a separate factor table. Its unit factor is applied by division below.
			sGramIsoSort = cboGramIsotope1.Text
			Select Case sGramIsoSort
				Case "U-233"
					dGramIsoConverter1 = 0.0098
				Case "U-234"
					dGramIsoConverter1 = 0.006209
				Case "U-235"
					dGramIsoConverter1 = 0.000002161
				Case "U-236"
					dGramIsoConverter1 = 0.000065
				Case "U-238"
					dGramIsoConverter1 = 0.000000336
				Case "Pu-238"
					dGramIsoConverter1 = 17.12
				Case "Pu-239"
					dGramIsoConverter1 = 0.06205
				Case "Pu-240"
					dGramIsoConverter1 = 0.227
				Case "Pu-241"
					dGramIsoConverter1 = 102.3
				Case "Pu-242"
					dGramIsoConverter1 = 0.003938
			End Select
			If (txtEnterGram1.Text = "") Then
				dGramEnter1 = 0
			Else
				dGramEnter1 = CDbl(txtEnterGram1.Text)
			End If
			sGramNumSort = VB.Left(cboGramIsotope1.Text, 2)
			
			Select Case sGramNumSort
				Case "U-"
					' Example: entry 1, unit uCi (0.000001), isotope U-233 gives 1 × 0.0098 ÷
					' 0.000001 = 9800.
					dGramUAnswer1 = dGramEnter1 * dGramIsoConverter1 / dGramUnitConverter1
					'Answer to U
					dGramPuAnswer1 = 0
					txtGramAnswer1.Text = MyDisplay(dGramUAnswer1)
				Case "Pu"
					dGramPuAnswer1 = dGramEnter1 * dGramIsoConverter1 / dGramUnitConverter1
					dGramUAnswer1 = 0
					txtGramAnswer1.Text = MyDisplay(dGramPuAnswer1)
			End Select
			
			'Calculate U
			'Question if entered answer is entered result
			If (txtGramAnswer1.Text = "") Or (txtGramAnswer1.Text = "Invalid Entry") Or (txtGramAnswer1.Text = "Overflow") Then
				dGramUAnswer1 = 0
				dGramPuAnswer1 = 0
				txtGramAnswer1.Text = CStr(0)
			Else
			End If
			' Calculate U
			'Question if entered answer is entered result
			If (txtGramAnswer2.Text = "") Or (txtGramAnswer2.Text = "Invalid Entry") Or (txtGramAnswer2.Text = "Overflow") Then
				dGramUAnswer2 = 0
				dGramPuAnswer2 = 0
				txtGramAnswer2.Text = CStr(0)
			Else
			End If
			' Calculate U
			'Question if entered answer is entered result
			If (txtGramAnswer3.Text = "") Or (txtGramAnswer3.Text = "Invalid Entry") Or (txtGramAnswer3.Text = "Overflow") Then
				dGramUAnswer3 = 0
				dGramPuAnswer3 = 0
				txtGramAnswer3.Text = CStr(0)
			Else
			End If
			' Calculate U
			'Question if entered answer is entered result
			If (txtGramAnswer4.Text = "") Or (txtGramAnswer4.Text = "Invalid Entry") Or (txtGramAnswer4.Text = "Overflow") Then
				dGramUAnswer4 = 0
				dGramPuAnswer4 = 0
				txtGramAnswer4.Text = CStr(0)
			Else
			End If
			' Calculate U
			'Question if entered answer is entered result
			If (txtGramAnswer5.Text = "") Or (txtGramAnswer5.Text = "Invalid Entry") Or (txtGramAnswer5.Text = "Overflow") Then
				dGramUAnswer5 = 0
				dGramPuAnswer5 = 0
				txtGramAnswer5.Text = CStr(0)
			Else
			End If
		End If

        ' Totals add all five rows' stored answers, so rows 2 to 5 contribute whatever their
        ' fields last held. Example: U answers 925.5, 0, 0, 0, 0 give a U total of 925.5.
        dUTotal = dGramUAnswer1 + dGramUAnswer2 + dGramUAnswer3 + dGramUAnswer4 + dGramUAnswer5
        dPuTotal = dGramPuAnswer1 + dGramPuAnswer2 + dGramPuAnswer3 + dGramPuAnswer4 + dGramPuAnswer5
        txtUTotal.Text = MyDisplay(dUTotal)
        txtPuTotal.Text = MyDisplay(dPuTotal)
' Reached both after a normal run and after an error. Error 13 is a type mismatch from CDbl on
' unparsable text, and error 6 signals an overflow.
ErrorHandler: 
        'End of phase 2
        'Ok
        If Err.Number = 13 Then
			dGramUAnswer1 = 0
			dGramPuAnswer1 = 0
			' Row 1's stored answers are zeroed so later total calculations skip it. The error
			' word goes into all three boxes, and an error word left in an answer box is what the
			' mode 1 reset pass looks for.
			txtGramAnswer1.Text = "Invalid Entry"
			txtUTotal.Text = "Invalid Entry"
			txtPuTotal.Text = "Invalid Entry"
			' Focus returns to the entry box so the user can correct the value.
			txtEnterGram1.Focus()
			Exit Sub
		ElseIf Err.Number = 6 Then 
			dGramUAnswer1 = 0
			dGramPuAnswer1 = 0
			txtGramAnswer1.Text = "Overflow"
			txtUTotal.Text = "Overflow"
			txtPuTotal.Text = "Overflow"
			txtEnterGram1.Focus()
		Else
		End If
	End Sub
	
	''' <summary>
	''' Selecting the whole text on entry lets the next keystroke replace the old value. For an
	''' empty box the length is 0 and nothing is selected.
	''' </summary>
	Private Sub txtEnterGram1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterGram1.Enter
		'Allows for auto highlight of text in text box
		txtEnterGram1.SelectionStart = 0
		txtEnterGram1.SelectionLength = Len(txtEnterGram1.Text)
	End Sub
	
	Private Sub txtEnterGram1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterGram1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The allowed characters are digits, a decimal point, an exponent letter and a minus sign,
		' so values like 1.5E-3 can be typed, plus delete and backspace for editing. A zero return
		' from ValiText means reject, and Handled = True drops the key. Character order is not
		' checked, so text like "1-2" can still reach CDbl and trigger error 13.
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same select-all behavior as row 1, applied to row 2.
	''' </summary>
	Private Sub txtEnterGram2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterGram2.Enter
		'Allows for auto highlight of text in text box
		txtEnterGram2.SelectionStart = 0
		txtEnterGram2.SelectionLength = Len(txtEnterGram2.Text)
	End Sub
	
	''' <summary>
	''' Same key filter as row 1's entry box.
	''' </summary>
	Private Sub txtEnterGram2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterGram2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same select-all behavior as row 1, applied to row 3.
	''' </summary>
	Private Sub txtEnterGram3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterGram3.Enter
		'Allows for auto highlight of text in text box
		txtEnterGram3.SelectionStart = 0
		txtEnterGram3.SelectionLength = Len(txtEnterGram3.Text)
	End Sub
	
	Private Sub txtEnterGram3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterGram3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Unlike the entry boxes, this passes an empty allowed-character list. Which keys survive
	''' therefore depends only on how ValiText treats that empty list together with its third
	''' argument.
	''' </summary>
	Private Sub txtBremAnswer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBremAnswer.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "", True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same empty-list filter as txtBremAnswer.
	''' </summary>
	Private Sub txtXrayAnswer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtXrayAnswer.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "", True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Numeric entry filter shared with the gram rows. The same list is repeated verbatim in each
	''' handler below, so a change to the allowed characters must be made in every copy.
	''' </summary>
	Private Sub txtEnterCurrent_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterCurrent.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtTubeDose_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTubeDose.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtTubeDistance_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTubeDistance.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtTubeKV_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTubeKV.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtEnterVoltage_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterVoltage.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtXrayEnterDistance_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtXrayEnterDistance.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtXrayShieldThickness2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtXrayShieldThickness2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtBremEnterActivity_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBremEnterActivity.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtBremEnterDistance_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBremEnterDistance.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtBetaShieldThickness_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBetaShieldThickness.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtXRayShieldThickness_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtXRayShieldThickness.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same select-all behavior as row 1, applied to row 4.
	''' </summary>
	Private Sub txtEnterGram4_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterGram4.Enter
		'Allows for auto highlight of text in text box
		txtEnterGram4.SelectionStart = 0
		txtEnterGram4.SelectionLength = Len(txtEnterGram4.Text)
	End Sub
	
	Private Sub txtEnterGram4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterGram4.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same select-all behavior as row 1, applied to row 5.
	''' </summary>
	Private Sub txtEnterGram5_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterGram5.Enter
		'Allows for auto highlight of text in text box
		txtEnterGram5.SelectionStart = 0
		txtEnterGram5.SelectionLength = Len(txtEnterGram5.Text)
	End Sub
	
	Private Sub txtEnterGram5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterGram5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
