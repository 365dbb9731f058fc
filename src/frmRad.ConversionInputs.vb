Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form

''' <summary>
''' Each edit of the activity input recomputes at once through CalculateActivity, so the result
''' follows the text as it is typed, partial entries included.
''' </summary>
Private Sub txtInputActivity_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputActivity.TextChanged
	CalculateActivity()
End Sub

''' <summary>
''' The key code and the allowed set (digits, decimal point, E or e for an exponent, minus, plus the
''' Delete and Backspace codes) go to ValiText, and a zero result marks the key handled so it never
''' reaches the box.
''' </summary>
Private Sub txtInputActivity_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInputActivity.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

''' <summary>
''' Same allowed set as the other numeric inputs, but tested directly: InStr returns 0 when the
''' typed character is absent from the set, and that cancels the key without going through ValiText.
''' </summary>
Private Sub txtInputDose_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInputDose.KeyPress
    Dim strValidEntries As String
    strValidEntries = "0123456789.Ee-" & Chr(127) & vbBack
    If InStr(strValidEntries, e.KeyChar) = 0 Then
        e.Handled = True
    End If

End Sub

''' <summary>
''' Recomputes the dose result on every text change through CalculateDose.
''' </summary>
Private Sub txtInputDose_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputDose.TextChanged
	CalculateDose()
End Sub


    ''' <summary>
    ''' Converts txtInputMisc into txtOutputMisc for the unit pair named by the two list boxes. Only
    ''' the pairs listed below are handled; any other pair, including the same unit on both sides,
    ''' leaves the output as it was unless the input is empty. Each branch arms its own error trap
    ''' before converting, so a failed conversion jumps to NextStatement, where the error number
    ''' picks the message.
    ''' </summary>
    Private Sub txtInputMisc_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMisc.TextChanged
        Select Case Me.lstInputMisc.Text

            Case "picocuries/gram"
                Select Case Me.lstOutputMisc.Text

                    Case "becquerels/kilogram"

                        'on error goto next statement
                        On Error GoTo NextStatement
                        ' A failed CDbl, for example on a lone "-" typed as the first key, raises
                        ' error 13 and jumps to NextStatement before the output is written.
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' 1 pCi is 0.037 Bq and 1 kg is 1000 g, so the combined factor is 37: 10
                        ' pCi/g gives 370 Bq/kg.
                        dOutput = dInput * 0.037 * 1000
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()
                End Select


            Case "becquerels/kilogram"
                Select Case Me.lstOutputMisc.Text

                    Case "picocuries/gram"

                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)

                        ' Inverse of the branch above: 370 Bq/kg divided by 0.037 and then by 1000
                        ' gives back 10 pCi/g.
                        dOutput = dInput / 0.037 / 1000
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()
                End Select


            Case "microcuries/milliliter"
                Select Case Me.lstOutputMisc.Text

                    Case Is = "picocuries/liter"

                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' 1 µCi is 10^6 pCi and 1 L is 1000 mL, so the combined factor is 10^9:
                        ' 2E-6 µCi/mL becomes 2000 pCi/L.
                        dOutput = dInput * 1000000.0# * 1000
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()
                End Select


            Case Is = "picocuries/liter"
                Select Case Me.lstOutputMisc.Text

                    Case Is = "microcuries/milliliter"

                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' Divides by the same 10^9: 5000 pCi/L gives 5E-6 µCi/mL.
                        dOutput = dInput / 1000000.0# / 1000
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()
                End Select


            Case Is = "dpm/100 square centimeters"
                Select Case Me.lstOutputMisc.Text

                    Case Is = "becquerels/square centimeter"

                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' The ratio 2.22E12 / 3.7E8 is 6000, that is 60 dpm per Bq times the 100
                        ' cm² area, so this divides by 6000: 12000 dpm/100 cm² gives 2 Bq/cm².
                        dOutput = dInput / (2.22 * (10 ^ 12)) * (3.7 * (10 ^ 8))
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()
                End Select

            Case Is = "becquerels/square centimeter"
                Select Case Me.lstOutputMisc.Text

                    Case Is = "dpm/100 square centimeters"

                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' Multiplies by the same factor of 6000: 0.5 Bq/cm² gives 3000 dpm/100
                        ' cm².
                        dOutput = dInput * (2.22 * (10 ^ 12)) / (3.7 * (10 ^ 8))
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()
                End Select

            Case Is = "mR/hr @ 5 centimeters (point)"
                Select Case Me.lstOutputMisc.Text

                    Case Is = "mR/hr @ 1 meter (point)"

                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' Point-source inverse square law, scaling by (5/100)^2 = 0.0025: 400
                        ' mR/hr at 5 cm gives 1 mR/hr at 1 m.
                        dOutput = dInput * 5 ^ 2 / 100 ^ 2
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()

                    Case Is = "mR/hr @ 2 meters (point)"

                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' Same law with 200 cm: 5^2/200^2 is 1/1600, so 1600 mR/hr at 5 cm gives 1
                        ' mR/hr at 2 m.
                        dOutput = dInput * 5 ^ 2 / 200 ^ 2
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()
                End Select

            Case Is = "mR/hr @ 1 meter (point)"
                Select Case Me.lstOutputMisc.Text

                    Case Is = "mR/hr @ 5 centimeters (point)"

                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' Moving closer multiplies by (100/5)^2 = 400, since dividing by 25 and
                        ' multiplying by 10000 is the same: 1 mR/hr at 1 m gives 400 mR/hr at 5
                        ' cm.
                        dOutput = dInput / 5 ^ 2 * 100 ^ 2
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()

                    Case Is = "mR/hr @ 2 meters (point)"
                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' Doubling the distance divides by (200/100)^2 = 4: 8 mR/hr at 1 m gives 2
                        ' mR/hr at 2 m.
                        dOutput = dInput / (200 ^ 2 / 100 ^ 2)
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()
                End Select

            Case Is = "mR/hr @ 2 meters (point)"
                Select Case Me.lstOutputMisc.Text

                    Case Is = "mR/hr @ 5 centimeters (point)"

                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' Factor (200/5)^2 = 1600: 1 mR/hr at 2 m gives 1600 mR/hr at 5 cm.
                        dOutput = dInput / 5 ^ 2 * 200 ^ 2
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()

                    Case Is = "mR/hr @ 1 meter (point)"
                        'on error goto next statement
                        On Error GoTo NextStatement
                        dInput = CDbl(Me.txtInputMisc.Text)
                        dInput = CDbl(Me.txtInputMisc.Text)
                        ' Halving the distance multiplies by 4: 2 mR/hr at 2 m gives 8 mR/hr at 1
                        ' m.
                        dOutput = dInput * (200 ^ 2 / 100 ^ 2)
                        Me.txtOutputMisc.Text = MyDisplay(dOutput)
                        Me.txtInputMisc.Focus()
                End Select

        End Select

' Reached both after an error and after any normal pass through the Select, so the checks below
' have to allow for Err.Number being 0, in which case only the empty-input test can act.
NextStatement:

        ' The empty-text test comes first so that clearing the input blanks the output rather than
        ' showing "Invalid Entry", even when CDbl of the empty string has just raised error 13.
        If Me.txtInputMisc.Text = "" Then
            Me.txtOutputMisc.Text = ""
            Exit Sub
        ElseIf Err.Number = 13 Then
            Me.txtOutputMisc.Text = "Invalid Entry"
            Me.txtInputMisc.Focus()
            Exit Sub
        ElseIf Err.Number = 6 Then
            ' Unlike the invalid-entry case, focus is not moved back to the input here.
            Me.txtOutputMisc.Text = "Overflow"
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Same numeric filter as the activity input, but it checks characters one at a time, so text
    ''' such as "1-2" still reaches the converter and ends as "Invalid Entry".
    ''' </summary>
    Private Sub txtInputMisc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInputMisc.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

''' <summary>
''' Selects the whole isotope text on entry, so the first key typed replaces the old name instead of
''' appending to it.
''' </summary>
Private Sub txtIsotope_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtIsotope.Enter
	Me.txtIsotope.SelectionStart = 0
	Me.txtIsotope.SelectionLength = Len(Me.txtIsotope.Text)
End Sub

''' <summary>
''' Time boxes accept digits, A, M and P in either case, colon and space for entries such as "2:30
''' PM", plus Delete and a few control codes. Every key press, even a rejected one, also blanks
''' txtNewActivity, so a decay result is never left beside inputs that changed after it was
''' computed.
''' </summary>
Private Sub txtCalcTime_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCalcTime.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "0123456789AMPamp: " & Chr(127) & Chr(1) & Chr(3) & Chr(22) & Chr(24), True)
	Me.txtNewActivity.Text = ""
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

''' <summary>
''' Same filter and result clearing as the calculation-time box.
''' </summary>
Private Sub txtOrigTime_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtOrigTime.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "0123456789AMPamp: " & Chr(127) & Chr(1) & Chr(3) & Chr(22) & Chr(24), True)
	Me.txtNewActivity.Text = ""
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

''' <summary>
''' Result box: the same filter pattern with an empty allowed set, applied to keys typed into the
''' computed value.
''' </summary>
Private Sub txtNewActivity_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNewActivity.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "", True)
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

''' <summary>
''' Select-all on entry, as for the isotope name.
''' </summary>
Private Sub txtOrigAct_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOrigAct.Enter
	Me.txtOrigAct.SelectionStart = 0
	Me.txtOrigAct.SelectionLength = Len(Me.txtOrigAct.Text)
End Sub

''' <summary>
''' Numeric filter for the original activity; like the time and date boxes it blanks the decay
''' result on every key.
''' </summary>
Private Sub txtOrigAct_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtOrigAct.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
	Me.txtNewActivity.Text = ""
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

''' <summary>
''' Date keys are digits and the separators /, - and . that CDate and IsDate are later given.
''' </summary>
Private Sub txtOrigDate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtOrigDate.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "0123456789/-." & Chr(127) & vbBack, True)
	Me.txtNewActivity.Text = ""
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

Private Sub txtOutputAbsorbed_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtOutputAbsorbed.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "", True)
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

Private Sub txtOutputActivity_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtOutputActivity.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "", True)
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

Private Sub txtOutputDose_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtOutputDose.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "", True)
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

''' <summary>
''' txtOutputMisc is written by txtInputMisc_TextChanged; typing into it goes through the same
''' empty-set filter as the other result boxes.
''' </summary>
Private Sub txtOutputMisc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtOutputMisc.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "", True)
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

''' <summary>
''' txtPuTotal and txtUTotal use the same empty-set filter as the other result boxes.
''' </summary>
Private Sub txtPuTotal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPuTotal.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "", True)
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

Private Sub txtUTotal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtUTotal.KeyPress
	Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
	KeyAscii = ValiText(KeyAscii, "", True)
	If KeyAscii = 0 Then
		eventArgs.Handled = True
	End If
End Sub

''' <summary>
''' Copies the chosen unit into the output caption before recalculating, so caption and value change
''' together.
''' </summary>
Private Sub lstOutputActivity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstOutputActivity.SelectedIndexChanged
	Me.lblActivityOutput.Text = Me.lstOutputActivity.Text
	CalculateActivity()
End Sub

''' <summary>
''' Same order as for the activity output: caption first, then CalculateDose.
''' </summary>
Private Sub lstInputDose_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstInputDose.SelectedIndexChanged
	Me.lblInputDose.Text = Me.lstInputDose.Text
	CalculateDose()
End Sub

''' <summary>
''' Recomputes on each edit through CalculateAbsorbed.
''' </summary>
Private Sub txtInputAbsorbed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInputAbsorbed.TextChanged
	CalculateAbsorbed()
End Sub

''' <summary>
''' Keeps the choice in strIsotopeSelect for other code on the form and clears the previous answer
''' so it cannot be read against the new isotope. lblGammaDtr is shown for three exact names,
''' Ra-226, U-238 and Ra-223; any other text hides it.
''' </summary>
Private Sub cboIsotopeSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIsotopeSelect.SelectedIndexChanged
	strIsotopeSelect = Me.cboIsotopeSelect.Text
	Me.txtAnswer.Text = ""
	Me.lblAnswer1.Text = ""
	If Me.cboIsotopeSelect.Text = "Ra-226" Or Me.cboIsotopeSelect.Text = "U-238" Or Me.cboIsotopeSelect.Text = "Ra-223" Then
		Me.lblGammaDtr.Visible = True
	Else
		Me.lblGammaDtr.Visible = False
	End If
End Sub

''' <summary>
''' Rebuilds the captions for the current mode: activity to dose-rate (optGammaConvert0), dose-rate
''' to activity (optGammaConvert1), or shield thickness. The same body runs from the dose-rate-unit
''' and option handlers, so the captions stay right whichever control changed. The answer is cleared
''' even when neither mode option is checked and the captions are left alone.
''' </summary>
Private Sub cboActivityUnits3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivityUnits3.SelectedIndexChanged
	Me.txtAnswer.Text = ""
	Me.lblAnswer1.Text = ""
	If Me.optActDose.Checked = True Then
		If Me.optGammaConvert0.Checked = True Then
			Me.lblEnterActivity.Text = "Enter Activity"
			Me.lblActivity.Text = Me.cboActivityUnits3.Text
			Me.lblAnswer3.Text = "Calculated Dose-Rate"
			Me.lblAnswer2.Text = Me.cboDoseRateUnits.Text
			Me.lblEnterDistance.Text = "Enter Distance"
			' "Centimeters" is shortened to "cm" for the caption; any other distance unit shows
			' its full text.
			If Me.cboDistanceUnits.Text = "Centimeters" Then
				Me.lblDistance.Text = "cm"
			Else
				Me.lblDistance.Text = Me.cboDistanceUnits.Text
			End If
		ElseIf Me.optGammaConvert1.Checked = True Then
			Me.lblEnterActivity.Text = "Enter Dose-Rate"
			Me.lblActivity.Text = Me.cboDoseRateUnits.Text
			Me.lblAnswer3.Text = "Calculated Activity"
			Me.lblAnswer2.Text = Me.cboActivityUnits3.Text
			Me.lblEnterDistance.Text = "Enter Distance"
			If Me.cboDistanceUnits.Text = "Centimeters" Then
				Me.lblDistance.Text = "cm"
			Else
				Me.lblDistance.Text = Me.cboDistanceUnits.Text
			End If
		End If
	ElseIf Me.optShieldThickness.Checked = True Then
		' In shield mode the second input is a target dose-rate, so both entry captions carry the
		' dose-rate unit and the answer caption carries the thickness unit.
		Me.lblEnterActivity.Text = "Enter Initial Dose-Rate"
		Me.lblActivity.Text = Me.cboDoseRateUnits.Text
		Me.lblAnswer3.Text = "Calculated Shield Thickness"
		If Me.cboShieldThicknessUnits.Text = "Centimeters" Then
			Me.lblAnswer2.Text = "cm"
		Else
			Me.lblAnswer2.Text = Me.cboShieldThicknessUnits.Text
		End If
		Me.lblEnterDistance.Text = "Enter Target Dose-Rate"
		Me.lblDistance.Text = Me.cboDoseRateUnits.Text
	End If
End Sub

''' <summary>
''' A new dose-rate unit changes the input caption in one conversion direction and the answer
''' caption in the other, so the whole caption set is rebuilt.
''' </summary>
Private Sub cboDoseRateUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDoseRateUnits.SelectedIndexChanged
	Me.txtAnswer.Text = ""
	Me.lblAnswer1.Text = ""
	If Me.optActDose.Checked = True Then
		If Me.optGammaConvert0.Checked = True Then
			Me.lblEnterActivity.Text = "Enter Activity"
			Me.lblActivity.Text = Me.cboActivityUnits3.Text
			Me.lblAnswer3.Text = "Calculated Dose-Rate"
			Me.lblAnswer2.Text = Me.cboDoseRateUnits.Text
			Me.lblEnterDistance.Text = "Enter Distance"
			If Me.cboDistanceUnits.Text = "Centimeters" Then
				Me.lblDistance.Text = "cm"
			Else
				Me.lblDistance.Text = Me.cboDistanceUnits.Text
			End If
		ElseIf Me.optGammaConvert1.Checked = True Then
			Me.lblEnterActivity.Text = "Enter Dose-Rate"
			Me.lblActivity.Text = Me.cboDoseRateUnits.Text
			Me.lblAnswer3.Text = "Calculated Activity"
			Me.lblAnswer2.Text = Me.cboActivityUnits3.Text
			Me.lblEnterDistance.Text = "Enter Distance"
			If Me.cboDistanceUnits.Text = "Centimeters" Then
				Me.lblDistance.Text = "cm"
			Else
				Me.lblDistance.Text = Me.cboDistanceUnits.Text
			End If
		End If
	ElseIf Me.optShieldThickness.Checked = True Then
		Me.lblEnterActivity.Text = "Enter Initial Dose-Rate"
		Me.lblActivity.Text = Me.cboDoseRateUnits.Text
		Me.lblAnswer3.Text = "Calculated Shield Thickness"
		If Me.cboShieldThicknessUnits.Text = "Centimeters" Then
			Me.lblAnswer2.Text = "cm"
		Else
			Me.lblAnswer2.Text = Me.cboShieldThicknessUnits.Text
		End If
		Me.lblEnterDistance.Text = "Enter Target Dose-Rate"
		Me.lblDistance.Text = Me.cboDoseRateUnits.Text
	End If
End Sub

''' <summary>
''' Wired only to optGammaConvert0, but CheckedChanged fires when that option either gains or loses
''' its check, and the body reads both direction options, so any change to its state refreshes the
''' captions.
''' </summary>
Private Sub optGammaConvert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGammaConvert0.CheckedChanged
	Me.txtAnswer.Text = ""
	Me.lblAnswer1.Text = ""
	If Me.optActDose.Checked = True Then
		If Me.optGammaConvert0.Checked = True Then
			Me.lblEnterActivity.Text = "Enter Activity"
			Me.lblActivity.Text = Me.cboActivityUnits3.Text
			Me.lblAnswer3.Text = "Calculated Dose-Rate"
			Me.lblAnswer2.Text = Me.cboDoseRateUnits.Text
			Me.lblEnterDistance.Text = "Enter Distance"
			If Me.cboDistanceUnits.Text = "Centimeters" Then
				Me.lblDistance.Text = "cm"
			Else
				Me.lblDistance.Text = Me.cboDistanceUnits.Text
			End If
		ElseIf Me.optGammaConvert1.Checked = True Then
			Me.lblEnterActivity.Text = "Enter Dose-Rate"
			Me.lblActivity.Text = Me.cboDoseRateUnits.Text
			Me.lblAnswer3.Text = "Calculated Activity"
			Me.lblAnswer2.Text = Me.cboActivityUnits3.Text
			Me.lblEnterDistance.Text = "Enter Distance"
			If Me.cboDistanceUnits.Text = "Centimeters" Then
				Me.lblDistance.Text = "cm"
			Else
				Me.lblDistance.Text = Me.cboDistanceUnits.Text
			End If
		End If
	ElseIf Me.optShieldThickness.Checked = True Then
		Me.lblEnterActivity.Text = "Enter Initial Dose-Rate"
		Me.lblActivity.Text = Me.cboDoseRateUnits.Text
		Me.lblAnswer3.Text = "Calculated Shield Thickness"
		If Me.cboShieldThicknessUnits.Text = "Centimeters" Then
			Me.lblAnswer2.Text = "cm"
		Else
			Me.lblAnswer2.Text = Me.cboShieldThicknessUnits.Text
		End If
		Me.lblEnterDistance.Text = "Enter Target Dose-Rate"
		Me.lblDistance.Text = Me.cboDoseRateUnits.Text
	End If
End Sub

End Class
