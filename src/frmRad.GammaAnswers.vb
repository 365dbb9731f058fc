' Handles the gamma-ray calculations of frmRad: converting between source activity and dose-rate
' at a distance, and searching for the shield thickness that brings an initial dose-rate down to a
' target. GetAnswer and ShieldThickness read the text boxes and unit combo boxes, convert
' distances to centimeters and units to curie and R/hr factors, and pass results through shared
' form fields such as dblDistance, dblActivity, dblDoseRate and dblEnergy. ShieldingLabels
' relabels the same two input boxes for each mode, so which quantity a box holds depends on the
' selected option buttons. Closing the form or pressing the exit button closes fFormat and ends
' the whole application.
Option Strict Off
Option Explicit On
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	

    ''' <summary>
    ''' Closes and disposes the secondary form fFormat if it exists, then ends the whole application
    ''' rather than just this window.
    ''' </summary>
    Private Sub frmRad_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()


    End Sub
	
    ''' <summary>
    ''' Copies the chosen list entry into its label before recalculating.
    ''' </summary>
    Private Sub lstInPutAbsorbed_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstInputAbsorbed.SelectedIndexChanged
        lblInputAbsorbed.Text = lstInputAbsorbed.Text

        CalculateAbsorbed()
    End Sub
	
    Private Sub lstInputActivity_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstInputActivity.SelectedIndexChanged
        lblActivityInput.Text = lstInputActivity.Text

        CalculateActivity()
    End Sub
	
    ''' <summary>
    ''' Same shutdown path as frmRad_Closed.
    ''' </summary>
    Private Sub cmdBremExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBremExit.Click

        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub

    ''' <summary>
    ''' Finds the thinnest shield, in 0.1 cm steps, that lowers the initial dose-rate to the target
    ''' dose-rate, then reports it in the chosen thickness units.
    ''' </summary>
    Private Sub ShieldThickness()

        ' In shield-thickness mode ShieldingLabels relabels txtEnterDistance as the target
        ' dose-rate and txtEnterActivity as the initial dose-rate, so both are validated here.
        If txtEnterDistance.Text = "" Or txtEnterActivity.Text = "" Then
            txtAnswer.Text = "Incomplete Entry"
            lblAnswer1.Visible = False
            Exit Sub
        End If

        If Not IsNumeric(txtEnterDistance.Text) Or Not IsNumeric(txtEnterActivity.Text) Then
            txtAnswer.Text = "Invalid Entry"
            lblAnswer1.Visible = False
            Exit Sub
        End If

        On Error GoTo ErrHandler


        ''defining the TargetDose
        Dim dblDose As Double


        ' A default divisor of 1 keeps the result in centimeters if the units combo matches none
        ' of the cases below.
        dblThicknessError = 1 'cm

        dblDose = CType(txtEnterDistance.Text, Double)
        If dblDose < 0 Then
            txtAnswer.Text = "Invalid Entry"
            lblAnswer1.Visible = False
            Exit Sub
        End If
        ' Switches to the dose-rate to activity direction, so GetShieldAnswer back-calculates an
        ' equivalent activity in curies from the initial dose-rate at a fixed 300 cm.
        optGammaConvert1.Checked = True

        dblDistance = 300 ' centimeters
        Call GetShieldAnswer()

        dblShieldThickness = 0
        ' Switches to the activity to dose-rate direction. Each pass recomputes dblDoseRate from
        ' that fixed dblActivity, so the loop can only end if dblEnergy, dblDistance or
        ' dblDoseRateConversion change between passes.
        optGammaConvert0.Checked = True

        Do
            ' Math.Round keeps the steps at exact tenths (0.1, 0.2, ...) instead of letting binary
            ' drift build up, so the answer is the first tenth of a cm at or below the target.
            dblShieldThickness = Math.Round(dblShieldThickness + 0.1, 1)
            ' Use buildup factor and correct for difference in user entered value
            Call AddShieldandBuildup()
            'get the new dose amount. The user input doesn't change

            Call GetShieldAnswer()

        Loop Until dblDoseRate <= dblDose

        ' Values are centimeters per unit, and dividing by them converts the thickness found in
        ' cm. For example, 5.0 cm with Inches gives 5 / 2.54 ≈ 1.97.
        Select Case cboShieldThicknessUnits.Text
            Case "Centimeters"
                dblThicknessError = 1 'cm
            Case "Meters"
                dblThicknessError = 100
            Case "Feet"
                dblThicknessError = 30.48
            Case "Inches"
                dblThicknessError = 2.54
        End Select

        txtAnswer.Text = dblShieldThickness / dblThicknessError

' Also reached by fall-through on success, when Err.Number is 0 and neither branch runs. Errors
' raised inside the called subs, which set no handler of their own, land here too.
ErrHandler:
        If Err.Number = 13 Then '13 is invalid entry
            txtAnswer.Text = "Invalid Entry"
            txtInputDose.Focus()
            lblAnswer1.Visible = False
            Exit Sub
        End If

        If Err.Number = 6 Then 'Overflow
            txtAnswer.Text = "Overflow"
            lblAnswer1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Computes either dose-rate from activity or activity from dose-rate at the entered distance,
    ''' depending on optGammaConvert0/1. When shielding is checked, it first makes sure the shield
    ''' fits within the distance.
    ''' </summary>
    Private Sub GetAnswer()

        Dim dblUserShieldThickness As Double
        dblUserShieldThickness = 0.0#

        If txtEnterDistance.Text = "" Or txtEnterActivity.Text = "" Then
            txtAnswer.Text = "Incomplete Entry"
            lblAnswer1.Visible = False
            Exit Sub
        End If

        If Not IsNumeric(txtEnterDistance.Text) Or Not IsNumeric(txtEnterActivity.Text) Then
            txtAnswer.Text = "Invalid Entry"
            lblAnswer1.Visible = False
            Exit Sub
        End If

        ' Distance is squared as a divisor below, so zero or negative values are rejected first.
        If CType(txtEnterDistance.Text, Double) <= 0 Then
            txtAnswer.Text = "Distance <= 0"
            lblAnswer1.Visible = False
            Exit Sub
        End If

        On Error GoTo ErrHandler

        ' Converts to centimeters, so 10 ft becomes 10 × 12 × 2.54 = 304.8 cm. An unmatched unit
        ' leaves dblDistance as an earlier call set it.
        Select Case cboDistanceUnits.Text
            Case "Centimeters"
                dblDistance = CType(txtEnterDistance.Text, Double) * 1 'cm
            Case "Meters"
                dblDistance = CType(txtEnterDistance.Text, Double) * 100
            Case "Feet"
                dblDistance = CType(txtEnterDistance.Text, Double) * 12 * 2.54
            Case "Inches"
                dblDistance = CType(txtEnterDistance.Text, Double) * 2.54
        End Select


        If chkAddShielding.Checked = True Then

            ' The flag is cleared only on this shielded path and is set to 1 below when the shield
            ' is thicker than the distance. Unshielded calls leave it unchanged.
            intDistanceErrorFlag = 0

            'getting shield thickness first...

            If cboShieldMaterial.Text = "Lead Blanket" Then
                ' For Lead Blanket, the units combo text is converted to a number (Option Strict
                ' Off allows the late conversion) and multiplied by the entered value. Non-numeric
                ' text raises error 13, which is handled below.
                dblUserShieldThickness = cboShieldThicknessUnits.Text * CType(txtShieldThickness.Text, Double)
            Else
                dblUserShieldThickness = CType(txtShieldThickness.Text, Double)
            End If

            ' get the user distance units and convert it into cm

            Select Case cboDistanceUnits.Text
                Case "Centimeters"
                    dblDistance = CType(txtEnterDistance.Text, Double) * 1 'cm
                Case "Meters"
                    dblDistance = CType(txtEnterDistance.Text, Double) * 100
                Case "Feet"
                    dblDistance = CType(txtEnterDistance.Text, Double) * 12 * 2.54
                Case "Inches"
                    dblDistance = CType(txtEnterDistance.Text, Double) * 2.54
            End Select

            ' get the shield thickness in cm

            Select Case cboShieldThicknessUnits.Text
                Case "Centimeters"
                    dblThicknessError = dblUserShieldThickness * 1 'cm
                Case "Meters"
                    dblThicknessError = dblUserShieldThickness * 100
                Case "Feet"
                    dblThicknessError = dblUserShieldThickness * 12 * 2.54
                Case "Inches"
                    dblThicknessError = dblUserShieldThickness * 2.54
                ' Any other units text, including the numeric Lead Blanket values, is taken as
                ' already in centimeters.
                Case Else
                    dblThicknessError = dblUserShieldThickness 'cm
            End Select

            ' dblThicknessError holds the shield thickness in cm here, compared against the
            ' distance in cm.
            If dblThicknessError > dblDistance Then
                MsgBox("Your dose-rate measurement point is inside of the shield. Distance must be equal to or greater than the shield thickness", MsgBoxStyle.Exclamation, "Distance Error")
                txtShieldThickness.Focus()
                txtAnswer.Text = ""
                intDistanceErrorFlag = 1
                Exit Sub
            End If
        End If

        dblActivity = CType(txtEnterActivity.Text, Double)


        'gamma with shielding
        If optGammaConvert0.Checked = True Then

            Call ConvertActivity()
            Call ConvertDoseRate()
            Call CalculateEnergy()

            ' Dose-rate = 194731 × activity in Ci × dblEnergy / distance² × output factor. For
            ' example, 1 Ci, dblEnergy 1, 100 cm and R/hr give 194731 / 10000 = 19.4731 R/hr, or
            ' 19473.1 with mR/hr.
            dblAnswer = 194731 * (dblActivity * dblActivityConversion) * dblEnergy / dblDistance ^ 2 * dblDoseRateConversion
            txtAnswer.Text = MyDisplay(dblAnswer)

        ElseIf optGammaConvert1.Checked = True Then
            Call ConvertActivity()
            Call ConvertDoseRate()
            Call CalculateEnergy()

            ' In this direction txtEnterActivity holds a dose-rate, matching the labels set in
            ' ShieldingLabels.
            dblDoseRate = CType(txtEnterActivity.Text, Double)

            Select Case cboDistanceUnits.Text
                Case "Centimeters"
                    dblDistance = CType(txtEnterDistance.Text, Double) * 1 'cm
                Case "Meters"
                    dblDistance = CType(txtEnterDistance.Text, Double) * 100
                Case "Feet"
                    dblDistance = CType(txtEnterDistance.Text, Double) * 12 * 2.54
                Case "Inches"
                    dblDistance = CType(txtEnterDistance.Text, Double) * 2.54
            End Select

            ' Inverts the formula above: 19.4731 R/hr at 100 cm with dblEnergy 1 gives 1 Ci.
            ' Dividing by dblActivityConversion expresses the result in the chosen unit, so mCi
            ' (0.001) shows 1000.
            dblAnswer = dblDistance ^ 2 * dblDoseRate / (194731 * dblActivityConversion * dblEnergy * dblDoseRateConversion)
            txtAnswer.Text = MyDisplay(dblAnswer)
        End If
ErrHandler:
        If Err.Number = 13 Then '13 is invalid entry
            txtAnswer.Text = "Invalid Entry"
            lblAnswer1.Visible = False
            Exit Sub
        End If

        If Err.Number = 6 Then 'Overflow
            txtAnswer.Text = "Overflow"
            lblAnswer1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Recomputes either dblDoseRate or dblActivity from the shared fields without reading the
    ''' activity units, so activity stays in curies between the two directions. ShieldThickness
    ''' calls it in both directions.
    ''' </summary>
    Private Sub GetShieldAnswer()
        Dim dblUserShieldThickness As Double
        dblUserShieldThickness = 0.0#


        'calculates the dose-rate given the  activity
        If optGammaConvert0.Checked = True Then
            dblDoseRate = 0.0#

            Call ConvertDoseRate()
            Call CalculateEnergy()

            dblDoseRate = 194731 * dblActivity * dblEnergy / dblDistance ^ 2 * dblDoseRateConversion

            'calculates the activity given the dose-rate

        ElseIf optGammaConvert1.Checked = True Then
            dblActivity = 0.0#

            Call ConvertDoseRate()
            Call CalculateEnergy()

            dblDoseRate = CType(txtEnterActivity.Text, Double)


            ' Fixed 300 cm reference point. While dblDistance stays 300, the distance cancels out
            ' when ShieldThickness converts dose-rate to activity and back.
            dblDistance = 300


            dblActivity = dblDistance ^ 2 * dblDoseRate / (194731 * dblEnergy * dblDoseRateConversion)

        End If

        If Err.Number = 13 Then '13 is invalid entry
            txtAnswer.Text = "Invalid Entry"
            lblAnswer1.Visible = False

        End If

        If Err.Number = 6 Then 'Overflow
            txtAnswer.Text = "Overflow"
            lblAnswer1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Relabels and shows or hides inputs for the activity/dose mode or the shield-thickness mode,
    ''' and refills the shield material list to match.
    ''' </summary>
    Private Sub ShieldingLabels()
        If optActDose.Checked = True Then

            ' GAMMA

            If optGammaConvert0.Checked = True Then
                lblEnterActivity.Text = "Enter Activity"
                lblActivity.Text = cboActivityUnits3.Text

                lblAnswer3.Text = "Calculated Dose-Rate"
                lblAnswer2.Text = cboDoseRateUnits.Text
            ElseIf optGammaConvert1.Checked = True Then
                lblEnterActivity.Text = "Enter Dose-Rate"
                lblActivity.Text = cboDoseRateUnits.Text

                lblAnswer3.Text = "Calculated Activity"
                lblAnswer2.Text = cboActivityUnits3.Text
            End If
            txtShieldThickness.Visible = True
            Label24.Visible = True
            cboActivityUnits3.Visible = True
            lblDistanceUnits.Visible = True
            cboDistanceUnits.Visible = True

            lblEnterDistance.Text = " Enter Distance"

            If optGammaConvert0.Checked = True Then
                lblAnswer2.Text = cboDoseRateUnits.Text
            ElseIf optGammaConvert1.Checked = True Then
                lblAnswer2.Text = cboActivityUnits3.Text
            End If

            If optGammaConvert0.Checked = True Then
                lblAnswer3.Text = "Calculated Dose-Rate"
            ElseIf optGammaConvert1.Checked = True Then
                lblAnswer3.Text = "Calculated Activity"
            End If

            txtAnswer.Text = ""


            grpActivity.Visible = True
            Dim cboDistanceUnitsText As String
            'change the lblDistance
            cboDistanceUnitsText = cboDistanceUnits.Text
            ' An unrecognized unit leaves lblDistance unchanged.
            If cboDistanceUnitsText = "Meters" Then
                lblDistance.Text = "Meters"
            ElseIf cboDistanceUnitsText = "Feet" Then
                lblDistance.Text = "Feet"
            ElseIf cboDistanceUnitsText = "Centimeters" Then
                lblDistance.Text = "cm"
            ElseIf cboDistanceUnitsText = "Inches" Then
                lblDistance.Text = "Inches"
            End If
            lblShieldThickness.Visible = True
            txtShieldThickness.Visible = True
            lblShieldThicknessUnits.Visible = True

        ElseIf optShieldThickness.Checked = True Then
            ' Shield-thickness mode always involves a shield, so the checkbox is forced on.
            chkAddShielding.Checked = True

            Label24.Visible = False
            cboActivityUnits3.Visible = False
            lblDistanceUnits.Visible = False
            cboDistanceUnits.Visible = False

            lblAnswer2.Text = cboShieldThicknessUnits.Text
            lblAnswer3.Text = "Calculated Shield Thickness"
            txtAnswer.Text = ""

            grpActivity.Visible = False
            ' The activity and distance boxes are reused for the initial and target dose-rates
            ' that ShieldThickness reads.
            lblEnterActivity.Text = "Enter Initial Dose-Rate"
            lblActivity.Text = cboDoseRateUnits.Text
            lblEnterDistance.Text = " Enter Target Dose-Rate"
            lblDistance.Text = cboDoseRateUnits.Text
            lblShieldThickness.Visible = False
            txtShieldThickness.Visible = False
            lblShieldThicknessUnits.Visible = False

        End If

        If optActDose.Checked = True Then
            ' Lead Blanket is offered only in this mode, where GetAnswer treats its units combo
            ' text as a numeric multiplier.
            cboShieldMaterial.Items.Clear()
            cboShieldMaterial.Items.Add("Lead")
            cboShieldMaterial.Items.Add("Lead Blanket")
            cboShieldMaterial.Items.Add("Concrete")
            cboShieldMaterial.Items.Add("Water")
            cboShieldMaterial.Items.Add("Iron")
            cboShieldMaterial.Items.Add("Tungsten")
            cboShieldMaterial.Items.Add("Uranium")
            cboShieldMaterial.Items.Add("Lead Glass")
            cboShieldMaterial.Items.Add("Aluminum")
            cboShieldMaterial.SelectedIndex = 0

        ElseIf optShieldThickness.Checked = True Then
            cboShieldMaterial.Items.Clear()
            cboShieldMaterial.Items.Add("Lead")
            cboShieldMaterial.Items.Add("Concrete")
            cboShieldMaterial.Items.Add("Water")
            cboShieldMaterial.Items.Add("Iron")
            cboShieldMaterial.Items.Add("Tungsten")
            cboShieldMaterial.Items.Add("Uranium")
            cboShieldMaterial.Items.Add("Lead Glass")
            cboShieldMaterial.Items.Add("Aluminum")


        End If


    End Sub
	
	''' <summary>
	''' Factors are output units per R/hr, using 0.877 rem per R and 1 Sv = 100 rem, so Sv/hr is
	''' 0.877 / 100 = 0.00877. Starting at 0 means an unknown unit zeroes the forward dose-rate and
	''' makes the inverse formula's divisor zero.
	''' </summary>
	Private Sub ConvertDoseRate()
		dblDoseRateConversion = 0
		Select Case cboDoseRateUnits.Text 
			Case "uR/hr"
				dblDoseRateConversion = 1E+06
			Case "mR/hr"
				dblDoseRateConversion = 1000
			Case "R/hr"
				dblDoseRateConversion = 1
			Case "urem/hr"
				dblDoseRateConversion = 877000
			Case "mrem/hr"
				dblDoseRateConversion = 877
			Case "rem/hr"
				dblDoseRateConversion = 0.877
			Case "uSv/hr"
				dblDoseRateConversion = 8770
			Case "mSv/hr"
				dblDoseRateConversion = 8.77
			Case "Sv/hr"
				dblDoseRateConversion = 0.00877
		End Select
	End Sub
	
	''' <summary>
	''' Factors are curies per unit. Since 1 Ci = 3.7e10 Bq, 1 Bq ≈ 2.7e-11 Ci and 1 MBq ≈ 2.7e-5
	''' Ci. An unknown unit leaves 0.
	''' </summary>
	Private Sub ConvertActivity()
		dblActivityConversion = 0
		Select Case cboActivityUnits3.Text 
			' curies
			Case "uCi"
				dblActivityConversion = 0.000001
			Case "mCi"
				dblActivityConversion = 0.001
			Case "Ci"
				dblActivityConversion = 1
				'Bequerels
			Case "MBq"
				dblActivityConversion = 2.7E-05
			Case "Bq"
				dblActivityConversion = 2.7E-11
		End Select
	End Sub
End Class
