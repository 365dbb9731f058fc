Option Strict Off
Option Explicit On

Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' Both answer boxes are cleared because they were worked in the previous distance units. The
	''' label shows the short form "cm" for Centimeters and the full name for the other units.
	''' </summary>
	Private Sub cboDistanceUnits_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDistanceUnits.SelectedIndexChanged
		
		txtAnswer.Text = ""
		lblAnswer1.Text = ""
		' Only these four unit names are matched. Any other text leaves lblDistance as it was.
		Select Case cboDistanceUnits.text
			Case "Meters"
				lblDistance.Text = "Meters"
			Case "Feet"
				lblDistance.Text = "Feet"
			Case "Centimeters"
				lblDistance.Text = "cm"
			Case "Inches"
				lblDistance.Text = "Inches"
		End Select
	End Sub
	
	''' <summary>
	''' All five _Option1_n handlers have the same body, so any change here must be copied to the
	''' other four. The handler reads the Checked state of all five options rather than sender, so
	''' it gives the same result whichever option raised the event. Its mode depends on the
	''' visibility of cmdEnterIsotope and cmdDefaultList. If either is visible, only the half-life
	''' unit label follows the choice. If both are hidden, the output unit label follows the choice
	''' and the displayed half-life is recomputed from dOldHlife in the new unit.
	''' </summary>
	Private Sub _Option1_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Option1_0.CheckedChanged
		Dim k As Double
		Dim Mult As Double
		' The If and ElseIf conditions cover every visibility combination, so exactly one branch
		' runs.
		If cmdEnterIsotope.Visible = True Or cmdDefaultList.Visible = True Then
			If _Option1_0.Checked Then
				lblHLifeUnits.Text = _Option1_0.Text
			ElseIf _Option1_1.Checked Then 
				lblHLifeUnits.Text = _Option1_1.Text
			ElseIf _Option1_2.Checked Then 
				lblHLifeUnits.Text = _Option1_2.Text
			ElseIf _Option1_3.Checked Then 
				lblHLifeUnits.Text = _Option1_3.Text
			ElseIf _Option1_4.Checked Then 
				lblHLifeUnits.Text = _Option1_4.Text
			End If
		ElseIf cmdEnterIsotope.Visible = False And cmdDefaultList.Visible = False Then 
			If _Option1_0.Checked Then
				lblOutputUnits.Text = _Option1_0.Text
			ElseIf _Option1_1.Checked Then 
				lblOutputUnits.Text = _Option1_1.Text
			ElseIf _Option1_2.Checked Then 
				lblOutputUnits.Text = _Option1_2.Text
			ElseIf _Option1_3.Checked Then 
				lblOutputUnits.Text = _Option1_3.Text
			ElseIf _Option1_4.Checked Then 
				lblOutputUnits.Text = _Option1_4.Text
			End If

			' With nothing displayed yet there is nothing to rescale, so only the unit label
			' changes.
			If txtNewActivity.Text = "" Then
				Exit Sub
			End If
			' Mult rescales dOldHlife. 24, 1440 and 86400 are the hours, minutes and seconds in a
			' day, and 1/365 or 1/365.25 turns days into years. If no option is checked, Mult
			' stays 0 and the result is 0.
			If _Option1_0.Checked Then
				' Subtracting the OADate values gives the elapsed days between dOrigDate and
				' dCalcDate. For a non-negative span, comparing the two FromOADate values orders
				' the same way as comparing the day counts with 1460. For example, a span of 1000
				' days gives Mult = 1/365, while 2000 days gives 1/365.25.
				If System.Date.FromOADate(dCalcDate.ToOADate - dOrigDate.ToOADate) < System.Date.FromOADate(1460) Then
					Mult = 1 / 365
				Else
					Mult = 1 / 365.25
				End If
			ElseIf _Option1_1.Checked Then 
				Mult = 1
			ElseIf _Option1_2.Checked Then 
				Mult = 24
			ElseIf _Option1_3.Checked Then 
				Mult = 1440
			ElseIf _Option1_4.Checked Then 
				Mult = 86400
			End If
			' For example, dOldHlife = 730 with Mult = 1/365 gives k = 2, and with Mult = 24 gives
			' k = 17520.
			k = dOldHlife * Mult
			' MyDisplay turns the number into the text written back to the same box that the empty
			' check above reads.
			txtNewActivity.Text = MyDisplay(k)
			
		End If
	End Sub
	
	''' <summary>
	''' Same body as _Option1_0_CheckedChanged; keep all five in step.
	''' </summary>
	Private Sub _Option1_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Option1_1.CheckedChanged
		Dim k As Double
		Dim Mult As Double
		If cmdEnterIsotope.Visible = True Or cmdDefaultList.Visible = True Then
			If _Option1_0.Checked Then
				lblHLifeUnits.Text = _Option1_0.Text
			ElseIf _Option1_1.Checked Then 
				lblHLifeUnits.Text = _Option1_1.Text
			ElseIf _Option1_2.Checked Then 
				lblHLifeUnits.Text = _Option1_2.Text
			ElseIf _Option1_3.Checked Then 
				lblHLifeUnits.Text = _Option1_3.Text
			ElseIf _Option1_4.Checked Then 
				lblHLifeUnits.Text = _Option1_4.Text
			End If
		ElseIf cmdEnterIsotope.Visible = False And cmdDefaultList.Visible = False Then 
			If _Option1_0.Checked Then
				lblOutputUnits.Text = _Option1_0.Text
			ElseIf _Option1_1.Checked Then 
				lblOutputUnits.Text = _Option1_1.Text
			ElseIf _Option1_2.Checked Then 
				lblOutputUnits.Text = _Option1_2.Text
			ElseIf _Option1_3.Checked Then 
				lblOutputUnits.Text = _Option1_3.Text
			ElseIf _Option1_4.Checked Then 
				lblOutputUnits.Text = _Option1_4.Text
			End If

			If txtNewActivity.Text = "" Then
				Exit Sub
			End If
			If _Option1_0.Checked Then
				If System.Date.FromOADate(dCalcDate.ToOADate - dOrigDate.ToOADate) < System.Date.FromOADate(1460) Then
					Mult = 1 / 365
				Else
					Mult = 1 / 365.25
				End If
			ElseIf _Option1_1.Checked Then 
				Mult = 1
			ElseIf _Option1_2.Checked Then 
				Mult = 24
			ElseIf _Option1_3.Checked Then 
				Mult = 1440
			ElseIf _Option1_4.Checked Then 
				Mult = 86400
			End If
			k = dOldHlife * Mult
			txtNewActivity.Text = MyDisplay(k)
			
		End If
	End Sub
	
	''' <summary>
	''' Same body as _Option1_0_CheckedChanged; keep all five in step.
	''' </summary>
	Private Sub _Option1_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Option1_2.CheckedChanged
		Dim k As Double
		Dim Mult As Double
		If cmdEnterIsotope.Visible = True Or cmdDefaultList.Visible = True Then
			If _Option1_0.Checked Then
				lblHLifeUnits.Text = _Option1_0.Text
			ElseIf _Option1_1.Checked Then 
				lblHLifeUnits.Text = _Option1_1.Text
			ElseIf _Option1_2.Checked Then 
				lblHLifeUnits.Text = _Option1_2.Text
			ElseIf _Option1_3.Checked Then 
				lblHLifeUnits.Text = _Option1_3.Text
			ElseIf _Option1_4.Checked Then 
				lblHLifeUnits.Text = _Option1_4.Text
			End If
		ElseIf cmdEnterIsotope.Visible = False And cmdDefaultList.Visible = False Then 
			If _Option1_0.Checked Then
				lblOutputUnits.Text = _Option1_0.Text
			ElseIf _Option1_1.Checked Then 
				lblOutputUnits.Text = _Option1_1.Text
			ElseIf _Option1_2.Checked Then 
				lblOutputUnits.Text = _Option1_2.Text
			ElseIf _Option1_3.Checked Then 
				lblOutputUnits.Text = _Option1_3.Text
			ElseIf _Option1_4.Checked Then 
				lblOutputUnits.Text = _Option1_4.Text
			End If

			If txtNewActivity.Text = "" Then
				Exit Sub
			End If
			If _Option1_0.Checked Then
				If System.Date.FromOADate(dCalcDate.ToOADate - dOrigDate.ToOADate) < System.Date.FromOADate(1460) Then
					Mult = 1 / 365
				Else
					Mult = 1 / 365.25
				End If
			ElseIf _Option1_1.Checked Then 
				Mult = 1
			ElseIf _Option1_2.Checked Then 
				Mult = 24
			ElseIf _Option1_3.Checked Then 
				Mult = 1440
			ElseIf _Option1_4.Checked Then 
				Mult = 86400
			End If
			k = dOldHlife * Mult
			txtNewActivity.Text = MyDisplay(k)
			
		End If
	End Sub
	
	''' <summary>
	''' Same body as _Option1_0_CheckedChanged; keep all five in step.
	''' </summary>
	Private Sub _Option1_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Option1_3.CheckedChanged
		Dim k As Double
		Dim Mult As Double
		If cmdEnterIsotope.Visible = True Or cmdDefaultList.Visible = True Then
			If _Option1_0.Checked Then
				lblHLifeUnits.Text = _Option1_0.Text
			ElseIf _Option1_1.Checked Then 
				lblHLifeUnits.Text = _Option1_1.Text
			ElseIf _Option1_2.Checked Then 
				lblHLifeUnits.Text = _Option1_2.Text
			ElseIf _Option1_3.Checked Then 
				lblHLifeUnits.Text = _Option1_3.Text
			ElseIf _Option1_4.Checked Then 
				lblHLifeUnits.Text = _Option1_4.Text
			End If
		ElseIf cmdEnterIsotope.Visible = False And cmdDefaultList.Visible = False Then 
			If _Option1_0.Checked Then
				lblOutputUnits.Text = _Option1_0.Text
			ElseIf _Option1_1.Checked Then 
				lblOutputUnits.Text = _Option1_1.Text
			ElseIf _Option1_2.Checked Then 
				lblOutputUnits.Text = _Option1_2.Text
			ElseIf _Option1_3.Checked Then 
				lblOutputUnits.Text = _Option1_3.Text
			ElseIf _Option1_4.Checked Then 
				lblOutputUnits.Text = _Option1_4.Text
			End If

			If txtNewActivity.Text = "" Then
				Exit Sub
			End If
			If _Option1_0.Checked Then
				If System.Date.FromOADate(dCalcDate.ToOADate - dOrigDate.ToOADate) < System.Date.FromOADate(1460) Then
					Mult = 1 / 365
				Else
					Mult = 1 / 365.25
				End If
			ElseIf _Option1_1.Checked Then 
				Mult = 1
			ElseIf _Option1_2.Checked Then 
				Mult = 24
			ElseIf _Option1_3.Checked Then 
				Mult = 1440
			ElseIf _Option1_4.Checked Then 
				Mult = 86400
			End If
			k = dOldHlife * Mult
			txtNewActivity.Text = MyDisplay(k)
			
		End If
	End Sub
	
	''' <summary>
	''' Same body as _Option1_0_CheckedChanged; keep all five in step.
	''' </summary>
	Private Sub _Option1_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Option1_4.CheckedChanged
		Dim k As Double
		Dim Mult As Double
		If cmdEnterIsotope.Visible = True Or cmdDefaultList.Visible = True Then
			If _Option1_0.Checked Then
				lblHLifeUnits.Text = _Option1_0.Text
			ElseIf _Option1_1.Checked Then 
				lblHLifeUnits.Text = _Option1_1.Text
			ElseIf _Option1_2.Checked Then 
				lblHLifeUnits.Text = _Option1_2.Text
			ElseIf _Option1_3.Checked Then 
				lblHLifeUnits.Text = _Option1_3.Text
			ElseIf _Option1_4.Checked Then 
				lblHLifeUnits.Text = _Option1_4.Text
			End If
		ElseIf cmdEnterIsotope.Visible = False And cmdDefaultList.Visible = False Then 
			If _Option1_0.Checked Then
				lblOutputUnits.Text = _Option1_0.Text
			ElseIf _Option1_1.Checked Then 
				lblOutputUnits.Text = _Option1_1.Text
			ElseIf _Option1_2.Checked Then 
				lblOutputUnits.Text = _Option1_2.Text
			ElseIf _Option1_3.Checked Then 
				lblOutputUnits.Text = _Option1_3.Text
			ElseIf _Option1_4.Checked Then 
				lblOutputUnits.Text = _Option1_4.Text
			End If

			If txtNewActivity.Text = "" Then
				Exit Sub
			End If
			If _Option1_0.Checked Then
				If System.Date.FromOADate(dCalcDate.ToOADate - dOrigDate.ToOADate) < System.Date.FromOADate(1460) Then
					Mult = 1 / 365
				Else
					Mult = 1 / 365.25
				End If
			ElseIf _Option1_1.Checked Then 
				Mult = 1
			ElseIf _Option1_2.Checked Then 
				Mult = 24
			ElseIf _Option1_3.Checked Then 
				Mult = 1440
			ElseIf _Option1_4.Checked Then 
				Mult = 86400
			End If
			k = dOldHlife * Mult
			txtNewActivity.Text = MyDisplay(k)
			
		End If
	End Sub
	
	''' <summary>
	''' This handler also runs when optActDose is unchecked, so the reset of the shield and buildup
	''' factors happens on every switch of this option pair. It then lays out the tab for one of two
	''' modes: computing dose or activity at a distance, with shielding optional, or computing a
	''' shield thickness.
	''' </summary>
	Private Sub optActDose_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optActDose.CheckedChanged
		'CLEAR BF AND SF VARIABLES
		dblThicknessError = 1
		' Each factor is set to 1, the multiplicative identity, so any product of factors is
		' unchanged until a later calculation sets them. All 34 dblSF and all 34 dblBF values are
		' reset.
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
		
		' In this mode shielding is optional and starts off, the checkbox stays usable, and the
		' old thickness entry is cleared.
		If optActDose.Checked Then
			chkAddShielding.Checked = False
			chkAddShielding.Enabled = True
			lblShieldThickness.Visible = True
			txtShieldThickness.Visible = True
			lblShieldThicknessUnits.Visible = True
			txtShieldThickness.Text = ""
			grpShielding.Visible = False
			grpAttenuation.Visible = False
			cboDistanceUnits.Visible = True
			lblDistanceUnits.Visible = True
			Label24.Visible = True
			cboActivityUnits3.Visible = True
			grpActivity.Visible = True
			' The list is rebuilt on each switch because the two modes offer different materials.
			' Only this mode includes "Lead Blanket", giving nine entries here and eight in the
			' thickness mode.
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
			' Index 0 selects "Lead" in both lists, so a material is always chosen after a mode
			' switch.
			cboShieldMaterial.SelectedIndex = 0
			' optGammaConvert0 works from activity to dose rate, and optGammaConvert1 works the
			' other way. The entry and answer unit labels swap to match. If neither is checked,
			' these labels keep their old text.
			If optGammaConvert0.Checked Then
				lblEnterActivity.Text = "Enter Activity"
				lblActivity.Text = cboActivityUnits3.Text
				lblAnswer3.Text = "Calculated Dose-Rate"
				lblAnswer2.Text = cboDoseRateUnits.Text
				lblEnterDistance.Text = "Enter Distance"
				' Centimeters is shortened to "cm" to match cboDistanceUnits_SelectedIndexChanged.
				If cboDistanceUnits.Text = "Centimeters" Then
					lblDistance.Text = "cm"
				Else
					lblDistance.Text = cboDistanceUnits.Text
				End If
			ElseIf optGammaConvert1.Checked = True Then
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
			' A thickness can only be solved with a shield present, so shielding is forced on and
			' the checkbox is locked.
			chkAddShielding.Checked = True
			chkAddShielding.Enabled = False
			grpActivity.Visible = False
			grpShielding.Visible = True
			grpAttenuation.Visible = True
			lblShieldThickness.Visible = False
			txtShieldThickness.Visible = False
			lblShieldThicknessUnits.Visible = False
			cboDistanceUnits.Visible = False
			lblDistanceUnits.Visible = False
			Label24.Visible = False
			cboActivityUnits3.Visible = False
			cboShieldMaterial.Items.Clear()
			cboShieldMaterial.Items.Add("Lead")
			cboShieldMaterial.Items.Add("Concrete")
			cboShieldMaterial.Items.Add("Water")
			cboShieldMaterial.Items.Add("Iron")
			cboShieldMaterial.Items.Add("Tungsten")
			cboShieldMaterial.Items.Add("Uranium")
			cboShieldMaterial.Items.Add("Lead Glass")
			cboShieldMaterial.Items.Add("Aluminum")
			cboShieldMaterial.SelectedIndex = 0
			lblEnterActivity.Text = "Enter Initial Dose-Rate"
			lblActivity.Text = cboDoseRateUnits.Text
			lblAnswer3.Text = "Calculated Shield Thickness"
			If cboShieldThicknessUnits.Text = "Centimeters" Then
				lblAnswer2.Text = "cm"
			Else
				lblAnswer2.Text = cboShieldThicknessUnits.Text
			End If
			' In this mode the distance entry is reused for the target dose rate, so its caption
			' and unit label switch to dose-rate wording.
			lblEnterDistance.Text = "Enter Target Dose-Rate"
			lblDistance.Text = cboDoseRateUnits.Text
			grpShielding.Visible = True
		End If
	End Sub
	
	Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
		' ShowDialog is modal and blocks this form until frmDisc is closed.
		frmDisc.ShowDialog()
	End Sub
	
	''' <summary>
	''' Each distance and dose-rate unit option runs this same sequence. ChangeLabels updates the
	''' captions, and then the three entries and the answer are cleared so numbers typed in the old
	''' units are not reused in the new ones.
	''' </summary>
	Private Sub _optDistanceU_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _optDistanceU_0.CheckedChanged
		ChangeLabels()
		txtEntry1.Text = ""
		txtEntry2.Text = ""
		txtEntry3.Text = ""
		txtAnswerISQ.Text = ""
	End Sub
	
	''' <summary>
	''' Same sequence as _optDistanceU_0_CheckedChanged.
	''' </summary>
	Private Sub _optDistanceU_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _optDistanceU_1.CheckedChanged
		ChangeLabels()
		txtEntry1.Text = ""
		txtEntry2.Text = ""
		txtEntry3.Text = ""
		txtAnswerISQ.Text = ""
	End Sub
	
	''' <summary>
	''' Same sequence as _optDistanceU_0_CheckedChanged.
	''' </summary>
	Private Sub _optDistanceU_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _optDistanceU_2.CheckedChanged
		ChangeLabels()
		txtEntry1.Text = ""
		txtEntry2.Text = ""
		txtEntry3.Text = ""
		txtAnswerISQ.Text = ""
	End Sub
	
	''' <summary>
	''' Dose-rate unit options use the same clearing sequence as the distance options.
	''' </summary>
	Private Sub _optDoseRateU_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _optDoseRateU_0.CheckedChanged
		ChangeLabels()
		txtEntry1.Text = ""
		txtEntry2.Text = ""
		txtEntry3.Text = ""
		txtAnswerISQ.Text = ""
	End Sub
	
	''' <summary>
	''' Same sequence as _optDoseRateU_0_CheckedChanged.
	''' </summary>
	Private Sub _optDoseRateU_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _optDoseRateU_1.CheckedChanged
		ChangeLabels()
		txtEntry1.Text = ""
		txtEntry2.Text = ""
		txtEntry3.Text = ""
		txtAnswerISQ.Text = ""
	End Sub
	
	''' <summary>
	''' Same sequence as _optDoseRateU_0_CheckedChanged.
	''' </summary>
	Private Sub _optDoseRateU_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _optDoseRateU_2.CheckedChanged
		ChangeLabels()
		txtEntry1.Text = ""
		txtEntry2.Text = ""
		txtEntry3.Text = ""
		txtAnswerISQ.Text = ""
	End Sub
	
	''' <summary>
	''' Same sequence as _optDoseRateU_0_CheckedChanged.
	''' </summary>
	Private Sub _optDoseRateU_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _optDoseRateU_3.CheckedChanged
		ChangeLabels()
		txtEntry1.Text = ""
		txtEntry2.Text = ""
		txtEntry3.Text = ""
		txtAnswerISQ.Text = ""
	End Sub
	
	''' <summary>
	''' Same sequence as _optDoseRateU_0_CheckedChanged.
	''' </summary>
	Private Sub _optDoseRateU_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _optDoseRateU_4.CheckedChanged
		ChangeLabels()
		txtEntry1.Text = ""
		txtEntry2.Text = ""
		txtEntry3.Text = ""
		txtAnswerISQ.Text = ""
	End Sub
	
	''' <summary>
	''' Only optBetaCalculation0's event is handled. Choosing optBetaCalculation1 unchecks
	''' optBetaCalculation0 within the same radio group, which raises this event, so both choices
	''' arrive here.
	''' </summary>
	Private Sub optBetaCalculation0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBetaCalculation0.CheckedChanged
		' The geometry choice and the surface material picker are offered only for
		' optBetaCalculation1. The surface picker shows only when optBetaGeometry1 is also chosen.
		If optBetaCalculation1.Checked Then
			grpBetaGeometry.Visible = True
			If optBetaGeometry1.Checked = True Then
				lblSelectBetaSurface.Visible = True
				cboBetaSurfaceMaterial.Visible = True
			ElseIf optBetaGeometry0.Checked Then 
				lblSelectBetaSurface.Visible = False
				cboBetaSurfaceMaterial.Visible = False
			End If
		ElseIf optBetaCalculation0.Checked Then 
			grpBetaGeometry.Visible = False
			lblSelectBetaSurface.Visible = False
			cboBetaSurfaceMaterial.Visible = False
			' Resetting the geometry means a later switch back to optBetaCalculation1 starts from
			' geometry 0. If geometry 0 was not already checked, this raises
			' optBetaGeometry0_CheckedChanged, which also calls ChangeBetaLabels.
			optBetaGeometry0.Checked = True
		End If
		' This runs last so the labels reflect the geometry that was just reset.
		ChangeBetaLabels()
	End Sub
	
	''' <summary>
	''' This sets the beta entry and answer labels from two inputs: the direction, where 0 goes from
	''' activity to dose rate and 1 reverses it, and whether calculation 1 with geometry 1 is
	''' chosen. Activity is shown per area only in that combination. Each call also clears the
	''' answer and the entry box, so callers get a blank calculation. If neither direction is
	''' checked, only the result label is hidden.
	''' </summary>
	Private Sub ChangeBetaLabels()
		lblBetaAnswer1.Visible = False
		lblBetaAnswer1.Text = ""
		If optBetaCalcDirection0.Checked Then
			If optBetaCalculation1.Checked And optBetaGeometry1.Checked Then
				lblEnterBetaActivity.Text = "Enter Activity"
				' For example, with activity units "mCi" the label reads "mCi/cm2".
				lblBetaActivityUnits.Text = cboBetaActivityUnits.Text & "/cm2"
				lblBetaAnswer2.Text = cboBetaDoseRateUnits.Text
				lblBetaAnswer3.Text = "Calculated Dose-Rate"
				txtBetaAnswer.Text = ""
				txtEnterBetaActivity.Text = ""
			Else
				lblEnterBetaActivity.Text = "Enter Activity"
				lblBetaActivityUnits.Text = cboBetaActivityUnits.Text
				lblBetaAnswer2.Text = cboBetaDoseRateUnits.Text
				lblBetaAnswer3.Text = "Calculated Dose-Rate"
				txtBetaAnswer.Text = ""
				txtEnterBetaActivity.Text = ""
			End If
		ElseIf optBetaCalcDirection1.Checked Then 
			If optBetaCalculation1.Checked And optBetaGeometry1.Checked Then
				lblEnterBetaActivity.Text = "Enter Dose-Rate"
				lblBetaActivityUnits.Text = cboBetaDoseRateUnits.Text
				' In the reverse direction the per-area activity unit moves to the answer side.
				lblBetaAnswer2.Text = cboBetaActivityUnits.Text & "/cm2"
				lblBetaAnswer3.Text = "Calculated Activity"
				txtBetaAnswer.Text = ""
				txtEnterBetaActivity.Text = ""
			Else
				lblEnterBetaActivity.Text = "Enter Dose-Rate"
				lblBetaActivityUnits.Text = cboBetaDoseRateUnits.Text
				lblBetaAnswer2.Text = cboBetaActivityUnits.Text
				lblBetaAnswer3.Text = "Calculated Activity"
				txtBetaAnswer.Text = ""
				txtEnterBetaActivity.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' Both direction options are handled here, so one switch can run this twice. The Sr/Y labels
	''' are hidden because they describe a result worked in the previous direction.
	''' </summary>
	Private Sub optBetaCalcDirection0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBetaCalcDirection0.CheckedChanged, optBetaCalcDirection1.CheckedChanged
		ChangeBetaLabels()
		lblSrY.Visible = False
		lblSrY2.Visible = False
	End Sub
	
	Private Sub cboBetaDoseRateUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBetaDoseRateUnits.SelectedIndexChanged
		ChangeBetaLabels()
		txtBetaAnswer.Text = ""
	End Sub
	
	Private Sub cboBetaActivityUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBetaActivityUnits.SelectedIndexChanged
		' ChangeBetaLabels runs first, so the answer and entry boxes are already blank when the
		' checks below run.
		ChangeBetaLabels()
		txtBetaAnswer.Text = ""
		' The Sr/Y label is built only in the activity-to-dose direction.
		If optBetaCalcDirection0.Checked Then
			If cboBetaIsotopes.Text = "SrY-90" And txtEnterBetaActivity.Text <> "" Then
				' For example, an entry of 5 with units "mCi" gives "5 mCi of Sr-90 and 5 mCi of
				' Y-90 and ". The trailing "and " leaves room for text that follows it.
				lblSrY.Text = txtEnterBetaActivity.Text & " " & cboBetaActivityUnits.Text & " of Sr-90 and " & txtEnterBetaActivity.Text & " " & cboBetaActivityUnits.Text & " of Y-90 and "
				lblSrY.Visible = True
			Else
				lblSrY.Visible = False
				lblSrY.Text = ""
			End If
		End If
	End Sub
	
	Private Sub cboBetaDistanceUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBetaDistanceUnits.SelectedIndexChanged
		' Unlike the other distance labels, this one copies the full unit name, with no "cm"
		' shortening.
		lblBetaDistanceUnits.Text = cboBetaDistanceUnits.Text
		txtBetaAnswer.Text = ""
	End Sub
	
	''' <summary>
	''' Only optBetaGeometry0's event is handled. Checking optBetaGeometry1 unchecks
	''' optBetaGeometry0, which raises this event, so the ElseIf branch covers that case.
	''' </summary>
	Private Sub optBetaGeometry0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBetaGeometry0.CheckedChanged
		If optBetaGeometry0.Checked Then
			lblSelectBetaSurface.Visible = False
			cboBetaSurfaceMaterial.Visible = False
		ElseIf optBetaGeometry1.Checked Then 
			lblSelectBetaSurface.Visible = True
			cboBetaSurfaceMaterial.Visible = True
		End If
		ChangeBetaLabels()
	End Sub
	
	Private Sub cmdBetaExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBetaExit.Click
		' The format form exists only if it was opened, so it is closed and disposed only when the
		' reference is set. Application.Exit then ends the program.
		If Not fFormat Is Nothing Then
			fFormat.Close()
			fFormat.Dispose()
		End If
		Application.Exit()
	End Sub
	
	Private Sub txtEnterBetaActivity_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterBetaActivity.KeyPress
		' ValiText gets the key code and the allowed characters. The allowed set has digits, a
		' decimal point, E or e for an exponent, a minus sign, Chr(127) and backspace. A return of
		' 0 marks the key as rejected.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			' Setting Handled stops the rejected character from reaching the text box.
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtEnterBetaDistance_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterBetaDistance.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The distance box uses the same numeric filter as the activity box.
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtBetaAnswer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBetaAnswer.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The answer box passes an empty allowed set, unlike the entry boxes.
		KeyAscii = ValiText(KeyAscii, "", True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtEnterBetaActivity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnterBetaActivity.TextChanged
		' Any edit hides the result label, so it never sits next to inputs it was not computed
		' from.
		lblBetaAnswer1.Visible = False
		lblBetaAnswer1.Text = ""
	End Sub
	
	Private Sub txtEnterBetaDistance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnterBetaDistance.TextChanged
		' Any edit to the distance hides the result label in the same way.
		lblBetaAnswer1.Visible = False
		lblBetaAnswer1.Text = ""
	End Sub
End Class
