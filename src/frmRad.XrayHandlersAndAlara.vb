' Event handlers for a form's beta/bremsstrahlung X-ray tab and its ALARA tab, plus the ALARA
' calculation itself. Most X-ray handlers just clear the last answer and copy the chosen unit
' names into labels, so an old result is never shown beside changed inputs. On the ALARA side,
' ChangeAlaraGUI relabels the two generic inputs and the output for whichever of six calculation
' modes is selected. GetAlaraAnswer runs AlaraErrorCheck, which reports through the shared
' intAlaraErrorFlag field, then calls AlaraConversions to fill form-level conversion factors. It
' then solves the inverse-square relation for stay time, work distance or dose received, applying
' a shield factor in modes 1, 3 and 5.
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	
	'Default Variables for the X-Ray Shield Thickness Units
	'Default Variables for the X-Ray Shield Thickness
	
	'   ****************************************************************
	'   *****  Area and Variables used for the ALARA CALCULATIONS *****
	'   ****************************************************************
	
	'Error Flag for Proper Input
	
	'Error Flag for Proper Input
	
	'Conversion Factors
	
#Region "Beta/X-Ray Handlers"
    ''' <summary>
    ''' Clears the old answer and rebuilds every caption on the X-ray panel, so the activity and
    ''' dose-rate unit labels match the current combo choices. The distance label is shortened to
    ''' "cm" only for centimeters; other unit names are shown in full.
    ''' </summary>
    Private Sub cboBremXRayDoseRateUnits_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBremXRayDoseRateUnits.SelectedIndexChanged
        txtBremAnswer.Text = ""
        lblBremEnterActivity.Text = "Enter Activity"
        lblBremActivity.Text = cboBremActivityUnits.Text
        lblBremAnswer3.Text = "Calculated Dose-Rate"
        lblBremAnswer2.Text = cboBremXRayDoseRateUnits.Text
        lblBremEnterDistance.Text = "Enter Distance"

        If cboBremDistanceUnits.Text = "Centimeters" Then
            lblBremDistance.Text = "cm"
        Else
            lblBremDistance.Text = cboBremDistanceUnits.Text
        End If
    End Sub
	
	''' <summary>
	''' Only the four listed unit names update the label; any other combo text leaves the previous
	''' label in place, though the answer is still cleared.
	''' </summary>
	Protected Sub cboBremDistanceUnits_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBremDistanceUnits.SelectedIndexChanged
		txtBremAnswer.Text = ""
        Select Case cboBremDistanceUnits.Text
            Case "Meters"
                lblBremDistance.Text = "Meters"
            Case "Feet"
                lblBremDistance.Text = "Feet"
            Case "Centimeters"
                lblBremDistance.Text = "cm"
            Case "Inches"
                lblBremDistance.Text = "Inches"
        End Select
    End Sub

	Protected Sub chkAddXRayShielding_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAddXRayShielding.CheckedChanged
        txtBremAnswer.Text = ""
        ' The shielding inputs are shown only while the box is checked; unchecking hides them but
        ' does not reset their values.
        If chkAddXRayShielding.Checked = True Then grpXRayShield.Visible = True Else grpXRayShield.Visible = False
	End Sub
	
	''' <summary>
	''' Changing the material clears the answer and copies the current thickness units index and
	''' thickness text into form-level holder fields.
	''' </summary>
	Protected Sub cboBetaShieldMaterial_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBetaShieldMaterial.SelectedIndexChanged
		txtBremAnswer.Text = ""
		'Change Holder Variables to GUI prior to Shield Index Change
		intShieldThicknessUnitsHolder = cboBetaShieldThicknessUnits.SelectedIndex
		' The text is stored as entered, with no numeric check at this point.
		strShieldThicknessHolder = txtBetaShieldThickness.Text
	End Sub
	
	''' <summary>
	''' Mirrors the chosen thickness unit into the label beside the thickness box, using "mm" and
	''' "cm" as short forms; unlisted texts leave the label unchanged.
	''' </summary>
	Protected Sub cboBetaShieldThicknessUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBetaShieldThicknessUnits.SelectedIndexChanged
		txtBremAnswer.Text = ""
		'Change the Units to any of the Different sEnds
        Select Case cboBetaShieldThicknessUnits.Text
            Case "Millimeters"
                lblBetaShieldThicknessUnits.Text = "mm"
            Case "Centimeters"
                lblBetaShieldThicknessUnits.Text = "cm"
            Case "Inches"
                lblBetaShieldThicknessUnits.Text = "Inches"
            Case "Feet"
                lblBetaShieldThicknessUnits.Text = "Feet"
            Case "Meters"
                lblBetaShieldThicknessUnits.Text = "Meters"
        End Select
	End Sub
	
	Protected Sub cboBremIsotopes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBremIsotopes.SelectedIndexChanged
		txtBremAnswer.Text = ""
	End Sub
	
	''' <summary>
	''' Same unit-to-label mapping as the beta shield thickness handler, applied to the X-ray shield
	''' controls.
	''' </summary>
	Protected Sub cboXRayShieldThicknessUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboXRayShieldThicknessUnits.SelectedIndexChanged
		txtBremAnswer.Text = ""
		Select Case cboXRayShieldThicknessUnits.Text
            Case "Millimeters"
                lblXRayShieldThicknessUnits.Text = "mm"
            Case "Centimeters"
                lblXRayShieldThicknessUnits.Text = "cm"
            Case "Inches"
                lblXRayShieldThicknessUnits.Text = "Inches"
            Case "Feet"
                lblXRayShieldThicknessUnits.Text = "Feet"
            Case "Meters"
                lblXRayShieldThicknessUnits.Text = "Meters"
        End Select
	End Sub
	''' <summary>
	''' Closes and disposes fFormat when it exists, then ends the whole application rather than just
	''' this form.
	''' </summary>
	Private Sub cmdXRayExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdXRayExit.Click
		'Unloads Primary Form
		
		If Not fFormat Is Nothing Then
			fFormat.Close()
			fFormat.Dispose()
		End If
		
		' Application.Exit stops every message loop, so any other open forms close as well.
		Application.Exit()
		
	End Sub

#End Region

#Region "ALARA"
    ''' <summary>
    ''' Validates ALARA inputs in a fixed order and stops at the first failure, leaving
    ''' intAlaraErrorFlag at 1, a message in the answer box and focus on the bad field.
    ''' GetAlaraAnswer reads the flag, so this must run before any conversion of text to numbers.
    ''' </summary>
    Private Sub AlaraErrorCheck()
        intAlaraErrorFlag = 0
        If txtAlaraKnownDoseRate.Text = "" Or Not IsNumeric(txtAlaraKnownDoseRate.Text) Then
            intAlaraErrorFlag = 1
            txtAlaraAnswer.Text = "Invalid Dose-Rate"
            txtAlaraKnownDoseRate.Focus()
            Exit Sub
        End If

        If txtAlaraKnownDistance.Text = "" Or Not IsNumeric(txtAlaraKnownDistance.Text) Then
            intAlaraErrorFlag = 1
            txtAlaraAnswer.Text = "Invalid Distance"
            txtAlaraKnownDistance.Focus()
            Exit Sub
        End If

        ' The first generic input is a dose limit in modes 0 to 3 and a distance in modes 4 and 5,
        ' matching the captions set by ChangeAlaraGUI, so the error text follows the mode.
        If txtAlaraInput1.Text = "" Or Not IsNumeric(txtAlaraInput1.Text) Then
            intAlaraErrorFlag = 1
            If optAlaraCalc0.Checked = True Or optAlaraCalc1.Checked = True Then
                txtAlaraAnswer.Text = "Invalid Dose Limit"
            ElseIf optAlaraCalc2.Checked = True Or optAlaraCalc3.Checked = True Then
                txtAlaraAnswer.Text = "Invalid Dose Limit"
            ElseIf optAlaraCalc4.Checked = True Or optAlaraCalc5.Checked = True Then
                txtAlaraAnswer.Text = "Invalid Distance"
            End If
            txtAlaraInput1.Focus()
            Exit Sub
        End If

        ' The second generic input is a distance in modes 0 and 1 and a stay time in modes 2 to 5.
        If txtAlaraInput2.Text = "" Or Not IsNumeric(txtAlaraInput2.Text) Then
            intAlaraErrorFlag = 1
            If optAlaraCalc0.Checked = True Or optAlaraCalc1.Checked = True Then
                txtAlaraAnswer.Text = "Invalid Distance"
            ElseIf optAlaraCalc2.Checked = True Or optAlaraCalc3.Checked = True Then
                txtAlaraAnswer.Text = "Invalid Stay Time"
            ElseIf optAlaraCalc4.Checked = True Or optAlaraCalc5.Checked = True Then
                txtAlaraAnswer.Text = "Invalid Stay Time"
            End If
            txtAlaraInput2.Focus()
            Exit Sub
        End If

        ' Shield thickness is checked only in the shielded modes, so a blank thickness box is
        ' allowed in modes 0, 2 and 4.
        If optAlaraCalc1.Checked = True Or optAlaraCalc3.Checked = True Or optAlaraCalc5.Checked = True Then
            If txtAlaraShieldThickness.Text = "" Or Not IsNumeric(txtAlaraShieldThickness.Text) Then
                intAlaraErrorFlag = 1
                txtAlaraAnswer.Text = "Invalid Shield Thickness"
                txtAlaraShieldThickness.Focus()
                Exit Sub
            End If
        End If
    End Sub

    Private Sub GetAlaraAnswer()
        'Perform Error Checking
        AlaraErrorCheck()
        ' Exits before any string is multiplied, because the implicit text-to-number conversions
        ' below rely on the IsNumeric checks having passed.
        If intAlaraErrorFlag = 1 Then Exit Sub 'Indicates Error in Inputs
        'Assign Conversion Factors
        AlaraConversions()
        'Perform Conversions
        dblKnownDistance = txtAlaraKnownDistance.Text * dblAlaraKnownDistanceCF
        ' Both known values are converted into working units (cm and the dose-rate base) on every
        ' call, so changes made to dblKnownDoseRate further down never carry over to the next
        ' calculation.
        dblKnownDoseRate = txtAlaraKnownDoseRate.Text * dblAlaraKnownDoseRateCF

        ' The thickness conversion factor brings the shield thickness into centimeters, the same
        ' unit as the converted distances, so the two can be compared directly.
        If optAlaraCalc1.Checked = True Or optAlaraCalc3.Checked = True Or optAlaraCalc5.Checked = True Then
            Dim strTemp As String
            intDistanceErrorFlag = 0
            strTemp = cboAlaraThicknessUnits.Text

            If strTemp = "Centimeters" Then
                dblAlaraThicknessCF = 1
            ElseIf strTemp = "Meters" Then
                dblAlaraThicknessCF = 100
            ElseIf strTemp = "Feet" Then
                dblAlaraThicknessCF = 30.48
            ElseIf strTemp = "Inches" Then
                dblAlaraThicknessCF = 2.54
            End If

            If cboAlaraShieldMaterial.Text = "Lead Blanket" Then
                dblAlaraShieldThickness = cboAlaraThicknessUnits.Text * txtAlaraShieldThickness.Text
            Else
                dblAlaraShieldThickness = txtAlaraShieldThickness.Text * dblAlaraThicknessCF
            End If
        End If

        'Perform Main Calculations
        If optAlaraCalc0.Checked = True Then
            'Standard Time Calculation
            dblDoseLimit = txtAlaraInput1.Text * dblAlaraInputDoseCF
            ' Worked example: 100 mR/hr known at 1 m with a 50 mR limit at 2 m gives 100 × (100² /
            ' 200²) = 25 mR/hr at the work spot, and 50 / 25 = 2 hours.
            dblWorkDistance = txtAlaraInput2.Text * dblAlaraInputDistanceCF
            dblWorkDoseRate = dblKnownDoseRate * (dblKnownDistance ^ 2 / dblWorkDistance ^ 2)
            ' Dividing by the time factor gives the chosen output unit: with Minutes (1/60), 2
            ' hours becomes 2 / (1/60) = 120 minutes.
            dblStayTime = (dblDoseLimit / dblWorkDoseRate) / dblAlaraStayTimeCF
            txtAlaraAnswer.Text = dblStayTime
        ElseIf optAlaraCalc1.Checked = True Then
            'Shielded Time Calculation
            dblDoseLimit = txtAlaraInput1.Text * dblAlaraInputDoseCF
            dblWorkDistance = txtAlaraInput2.Text * dblAlaraInputDistanceCF

            ' Both sides are in cm here; a work distance smaller than the shield thickness stops
            ' the calculation with a warning and a blank answer.
            If dblAlaraShieldThickness > dblWorkDistance Then
                MsgBox("Your work distance is inside of the shield. Distance must be equal to or greater than the shield thickness", 48 + 0, "Distance Error")
                txtAlaraShieldThickness.Focus()
                txtAlaraAnswer.Text = ""
                Exit Sub
            End If

            'Add the Shield Thickness and its Half Thickness
            AddAlaraShieldandBuildup()
            CalculateAlaraSF()

            ' Same inverse-square rate as the unshielded case, multiplied by the shield factor
            ' that CalculateAlaraSF leaves in dblAlaraShieldFactor.
            dblWorkDoseRate = dblKnownDoseRate * (dblKnownDistance ^ 2 / dblWorkDistance ^ 2) * dblAlaraShieldFactor
            dblStayTime = (dblDoseLimit / dblWorkDoseRate) / dblAlaraStayTimeCF
            txtAlaraAnswer.Text = dblStayTime
        ElseIf optAlaraCalc2.Checked = True Then
            'Determine Fastest Distance With Overall Stay-Time
            dblDoseLimit = txtAlaraInput1.Text * dblAlaraInputDoseCF
            dblStayTime = txtAlaraInput2.Text * dblAlaraStayTimeCF
            ' Worked example: a 50 mR limit over 2 hours needs 25 mR/hr; with 100 mR/hr at 100 cm,
            ' sqrt(100 / 25 × 100²) = 200 cm, and dividing by the meters factor of 100 shows 2.
            dblWorkDoseRate = dblDoseLimit / dblStayTime
            dblWorkDistance = (Math.Sqrt(dblKnownDoseRate / dblWorkDoseRate * dblKnownDistance ^ 2) / dblAlaraInputDistanceCF)
            txtAlaraAnswer.Text = dblWorkDistance
        ElseIf optAlaraCalc3.Checked = True Then
            'Determine Fastest Shielded Distance With Overall Time
            dblDoseLimit = txtAlaraInput1.Text * dblAlaraInputDoseCF
            dblStayTime = txtAlaraInput2.Text * dblAlaraStayTimeCF
            ' The work distance is seeded with the known distance before the shield routines run,
            ' because the real work distance is only solved further down.
            dblWorkDistance = dblKnownDistance

            'Add the Shield Thickness and its Half Thickness
            AddAlaraShieldandBuildup()
            CalculateAlaraSF()

            ' The shielded rate replaces the known dose rate, so the same square-root formula as
            ' mode 2 then yields a shielded distance.
            dblKnownDoseRate = dblKnownDoseRate * dblAlaraShieldFactor
            dblWorkDoseRate = dblDoseLimit / dblStayTime

            dblWorkDistance = (Math.Sqrt(dblKnownDoseRate / dblWorkDoseRate * dblKnownDistance ^ 2) / dblAlaraInputDistanceCF)

            ' Here the distance is the result, so the shield check can only run after it is
            ' solved, unlike the stay-time and dose modes. Both are compared in cm.
            If dblAlaraShieldThickness > dblWorkDistance * dblAlaraInputDistanceCF Then
                MsgBox("Your work distance is inside of the shield. Distance must be equal to or greater than the shield thickness", 48 + 0, "Distance Error")
                txtAlaraShieldThickness.Focus()
                txtAlaraAnswer.Text = ""
                Exit Sub
            Else
                txtAlaraAnswer.Text = dblWorkDistance
            End If
        ElseIf optAlaraCalc4.Checked = True Then
            'Unshielded Dose-Received Calculation
            dblWorkDistance = txtAlaraInput1.Text * dblAlaraInputDistanceCF
            dblStayTime = txtAlaraInput2.Text * dblAlaraStayTimeCF
            ' Worked example: at 2 m for 2 hours from 100 mR/hr at 1 m, the rate is 25 mR/hr and
            ' the dose is 50 in working units before dividing by the dose-units factor.
            dblWorkDoseRate = dblKnownDoseRate * (dblKnownDistance ^ 2 / dblWorkDistance ^ 2)
            dblDoseReceived = dblWorkDoseRate * dblStayTime / dblAlaraInputDoseCF
            txtAlaraAnswer.Text = dblDoseReceived
        ElseIf optAlaraCalc5.Checked = True Then
            'Shielded Dose-Received Calculation
            dblWorkDistance = txtAlaraInput1.Text * dblAlaraInputDistanceCF
            dblStayTime = txtAlaraInput2.Text * dblAlaraStayTimeCF

            ' Same shield-thickness check as the shielded stay-time mode, run before the shield
            ' factor is computed.
            If dblAlaraShieldThickness > dblWorkDistance Then
                MsgBox("Your work distance is inside of the shield. Distance must be equal to or greater than the shield thickness", 48 + 0, "Distance Error")
                txtAlaraShieldThickness.Focus()
                txtAlaraAnswer.Text = ""
                Exit Sub
            End If

            'Add the Shield Thickness and its Half Thickness
            AddAlaraShieldandBuildup()
            CalculateAlaraSF()

            dblWorkDoseRate = dblKnownDoseRate * (dblKnownDistance ^ 2 / dblWorkDistance ^ 2) * dblAlaraShieldFactor
            dblDoseReceived = dblWorkDoseRate * dblStayTime / dblAlaraInputDoseCF
            txtAlaraAnswer.Text = dblDoseReceived
        End If
    End Sub

    ''' <summary>
    ''' Fills the form-level factors that GetAlaraAnswer multiplies by to reach working units
    ''' (mR/hr, cm, hours) and divides by to convert results back. Each Select matches the exact
    ''' combo text; unlisted text leaves a factor at its previous value.
    ''' </summary>
    Private Sub AlaraConversions()
        'Convert All Units To Working Units
        Select Case cboAlaraDoseRateUnits.Text
            Case "mR/hr"
                dblAlaraKnownDoseRateCF = 1 'Everything Converts to mR/hr
                dblAlaraInputDoseRateCF = 1
            Case "R/hr"
                dblAlaraKnownDoseRateCF = 1000
                dblAlaraInputDoseRateCF = 1000
            Case "mrem/hr"
                ' Dose-rate and dose factors share the same values per unit, so a dose limit and a
                ' dose rate chosen in matching units stay consistent.
                dblAlaraKnownDoseRateCF = 0.87
                dblAlaraInputDoseRateCF = 0.87
            Case "rem/hr"
                dblAlaraKnownDoseRateCF = 870
                dblAlaraInputDoseRateCF = 870
            Case "mSv/hr"
                dblAlaraKnownDoseRateCF = 87
                dblAlaraInputDoseRateCF = 87
            Case "Sv/hr"
                dblAlaraKnownDoseRateCF = 87000
                dblAlaraInputDoseRateCF = 87000
        End Select

        'Convert All Units To Working Units
        Dim strTempDistance As String
        strTempDistance = cboAlaraDistanceUnits.Text 'Distance

        Select Case strTempDistance
            Case "Feet"
                dblAlaraKnownDistanceCF = 30.48
                dblAlaraInputDistanceCF = 30.48
            Case "Meters"
                dblAlaraKnownDistanceCF = 100
                dblAlaraInputDistanceCF = 100
        End Select

        Dim strTempTime As String
        strTempTime = cboAlaraTimeUnits.Text
        Select Case strTempTime
            Case "Hours"
                dblAlaraStayTimeCF = 1
            Case "Minutes"
                ' Minutes use 1/60, so an entered 30 minutes becomes 0.5 hours in the working
                ' unit.
                dblAlaraStayTimeCF = 0.01666666666666667
        End Select

        Dim strTempDose As String
        strTempDose = cboAlaraDoseLimitUnits.Text
        Select Case strTempDose
            Case "mR"
                dblAlaraInputDoseCF = 1
            Case "R"
                dblAlaraInputDoseCF = 1000
            Case "mrem"
                dblAlaraInputDoseCF = 0.87
            Case "rem"
                dblAlaraInputDoseCF = 870
            Case "mSv"
                dblAlaraInputDoseCF = 87
            Case "Sv"
                dblAlaraInputDoseCF = 87000
        End Select
    End Sub

    ''' <summary>
    ''' Relabels the known-value units and the two generic inputs and output for the selected mode,
    ''' which decides what the text boxes mean to AlaraErrorCheck and GetAlaraAnswer.
    ''' </summary>
    Private Sub ChangeAlaraGUI()
        'Change the Units to any of the Different sEnds
        lblAlaraKnownDoseRateUnits.Text = cboAlaraDoseRateUnits.Text
        lblAlaraKnownDistanceUnits.Text = cboAlaraDistanceUnits.Text

        If optAlaraCalc0.Checked = True Or optAlaraCalc1.Checked = True Then
            lblAlaraInput1.Text = "Enter Dose Limit"
            lblAlaraInputUnits1.Text = cboAlaraDoseLimitUnits.Text
            lblAlaraInput2.Text = "Enter Distance"
            lblAlaraInputUnits2.Text = cboAlaraDistanceUnits.Text
            lblAlaraOutput.Text = "Calculated Stay Time"
            lblAlaraOutputUnits.Text = cboAlaraTimeUnits.Text
            lblAlaraDose.Text = "Select Dose Limit Units"
        ElseIf optAlaraCalc2.Checked = True Or optAlaraCalc3.Checked = True Then
            lblAlaraInput1.Text = "Enter Dose Limit"
            lblAlaraInputUnits1.Text = cboAlaraDoseLimitUnits.Text
            lblAlaraInput2.Text = "Enter Work Time"
            lblAlaraInputUnits2.Text = cboAlaraTimeUnits.Text
            lblAlaraOutput.Text = "Calculated Work Distance"
            lblAlaraOutputUnits.Text = cboAlaraDistanceUnits.Text
            lblAlaraDose.Text = "Select Dose Limit Units"
        ElseIf optAlaraCalc4.Checked = True Or optAlaraCalc5.Checked = True Then
            lblAlaraInput1.Text = "Enter Work Distance"
            lblAlaraInputUnits1.Text = cboAlaraDistanceUnits.Text
            lblAlaraInput2.Text = "Enter Work Time"
            lblAlaraInputUnits2.Text = cboAlaraTimeUnits.Text
            lblAlaraOutput.Text = "Calculated Dose Received"
            lblAlaraOutputUnits.Text = cboAlaraDoseLimitUnits.Text
            lblAlaraDose.Text = "Select Dose Received Units"
        End If

        ' The isotope choice and shielding group are hidden in the unshielded modes 0, 2 and 4 and
        ' shown in modes 1, 3 and 5, the same split used by the thickness checks.
        If optAlaraCalc0.Checked = True Or optAlaraCalc2.Checked = True Or optAlaraCalc4.Checked = True Then
            cboAlaraIsotopes.Visible = False
            lblAlaraIsotopes.Visible = False
            grpAlaraShielding.Visible = False
        Else
            cboAlaraIsotopes.Visible = True
            lblAlaraIsotopes.Visible = True
            grpAlaraShielding.Visible = True
        End If
    End Sub
#End Region
End Class
