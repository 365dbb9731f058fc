' Event handlers for the main form's miscellaneous unit converter, its menus and the option
' buttons of the grams panel. Choosing an output unit in the miscellaneous list pairs it with the
' input unit's text, parses txtInputMisc, scales the value by a fixed factor and writes the
' formatted result. Parse and overflow errors all go to one label at the end of that handler. Each
' menu Popup handler forwards to the matching Click handler, which opens a dialog or the help PDF,
' or exits. The two grams option groups share the form-level accumulators, totals and converter
' factors; both zero all of them and blank the five entry and answer rows before relabeling or
' refilling the isotope lists.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Copies the chosen dose output unit into its caption first, then calls CalculateDose once the
	''' new selection is in place.
	''' </summary>
	Private Sub lstOutputDose_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstOutputDose.SelectedIndexChanged
		lblOutputDose.Text = lstOutputDose.Text
		CalculateDose()
	End Sub
	
	''' <summary>
	''' Converts txtInputMisc only for the unit pairs listed below. Any other pair, including the
	''' same unit on both sides, leaves txtOutputMisc as it was unless the input box is empty.
	''' </summary>
	Private Sub lstOutputMisc_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstOutputMisc.SelectedIndexChanged
        lblOutputMisc.Text = lstOutputMisc.Text
		
		' The input unit picks the case and the output unit picks the branch inside it. Both must
		' match the list strings character for character, so renaming a list entry stops its
		' conversion.
		Select Case lstInputMisc.Text
			
			Case "picocuries/gram"
				If lstOutputMisc.Text = "becquerels/kilogram" Then
					' The handler is armed only inside a matching branch. An empty or non-numeric
					' entry makes CDbl raise error 13, and a number too large for a Double raises
					' error 6; either one jumps to errHandler.
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' 1 pCi is 0.037 Bq and a kilogram is 1000 g, so 2 pCi/g gives 2 × 0.037 ×
					' 1000 = 74 Bq/kg.
					dOutput = dInput * 0.037 * 1000
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				End If
			Case "becquerels/kilogram"
				If lstOutputMisc.Text = "picocuries/gram" Then
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' Exact inverse of the branch above: 74 Bq/kg / 0.037 / 1000 = 2 pCi/g.
					dOutput = dInput / 0.037 / 1000
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				End If
				
				'MICRO CURIES
			Case "microcuries/milliliter"
				If lstOutputMisc.Text = "picocuries/liter" Then
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' 1 µCi is 10^6 pCi and a liter is 1000 mL, so the factor is 10^9 overall;
					' 2E-09 µCi/mL becomes 2 pCi/L.
					dOutput = dInput * 1000000 * 1000
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				End If
			Case "picocuries/liter"
				If lstOutputMisc.Text = "microcuries/milliliter" Then
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' Inverse of the branch above: 2 pCi/L / 10^6 / 1000 = 2E-09 µCi/mL.
					dOutput = dInput / 1000000 / 1000
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				End If
				
				'SMEAR CONVERSION
			Case "dpm/100 square centimeters"
				If lstOutputMisc.Text = "becquerels/100 square centimeters" Then
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' 0.0166666667 is 1/60 rounded, turning disintegrations per minute into per
					' second: 120 dpm gives about 2.0 Bq.
					dOutput = dInput * 0.0166666667
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				End If
			Case "becquerels/100 square centimeters"
				If lstOutputMisc.Text = "dpm/100 square centimeters" Then
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' Dividing by the rounded 1/60 multiplies by about 60, so 2 Bq gives about 120
					' dpm. Because of that rounding, a round trip through both branches is only
					' approximately exact.
					dOutput = dInput / 0.0166666667
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				End If
				
				'5 AND 2 METER CONVERSIONS
			Case "mR/hr @ 5 centimeters (point)"
				If lstOutputMisc.Text = "mR/hr @ 1 meter (point)" Then
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' The factors follow the inverse square of distance. Here the rate falls by (5
					' cm / 100 cm)^2 = 25/10000, so 100 mR/hr at 5 cm gives 0.25 mR/hr at 1 m.
					dOutput = dInput * 25 / 10000
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				ElseIf lstOutputMisc.Text = "mR/hr @ 2 meters (point)" Then 
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' (5/200)^2 = 25/40000, so 100 mR/hr at 5 cm gives 0.0625 mR/hr at 2 m.
					dOutput = dInput * 25 / 40000
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				End If
			Case "mR/hr @ 1 meter (point)"
				If lstOutputMisc.Text = "mR/hr @ 5 centimeters (point)" Then
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' Reverse of the 25/10000 factor: 0.25 mR/hr at 1 m gives 0.25 / 25 × 10000 =
					' 100 mR/hr at 5 cm.
					dOutput = dInput / 25 * 10000
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				ElseIf lstOutputMisc.Text = "mR/hr @ 2 meters (point)" Then 
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' Doubling the distance cuts the rate by 2^2 = 4, so 1 mR/hr at 1 m gives 0.25
					' mR/hr at 2 m.
					dOutput = dInput / 4
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				End If
			Case "mR/hr @ 2 meters (point)"
				If lstOutputMisc.Text = "mR/hr @ 5 centimeters (point)" Then
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' 0.0625 / 25 × 40000 = 100 mR/hr at 5 cm, the inverse of the 5 cm to 2 m
					' factor.
					dOutput = dInput / 25 * 40000
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				ElseIf lstOutputMisc.Text = "mR/hr @ 1 meter (point)" Then 
					On Error GoTo errHandler
					dInput = CDbl(txtInputMisc.Text)
					dInput = CDbl(txtInputMisc.Text)
					' Halving the distance raises the rate fourfold: 0.25 mR/hr at 2 m gives 1
					' mR/hr at 1 m.
					dOutput = dInput * 4
					txtOutputMisc.Text = MyDisplay(dOutput)
					txtInputMisc.Focus()
				End If
				
		End Select
' Reached both by a jump on error and by falling through after a successful conversion or an
' unmatched pair.
errHandler: 
		' An empty input always blanks the output, whatever the error state, so clearing the input
		' box clears the answer.
		If txtInputMisc.Text = "" Then
			txtOutputMisc.Text = ""
		ElseIf Err.Number = 13 Then 
			txtOutputMisc.Text = "Invalid Entry"
		ElseIf Err.Number = 6 Then 
			txtOutputMisc.Text = "Overflow"
		Else
		End If
	End Sub
	
	''' <summary>
	''' Opening this top-level menu shows the About dialog just as clicking it does.
	''' </summary>
	Public Sub mnuAbout_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Popup
		mnuAbout_Click(eventSender, eventArgs)
	End Sub
	
	''' <summary>
	''' Shows the default frmAbout instance modally; control returns here only after it closes.
	''' </summary>
	Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
		My.Forms.frmAbout.ShowDialog()
	End Sub
	
    ''' <summary>
    ''' Shows frmCalc modally.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        frmCalc.ShowDialog()
    End Sub
	''' <summary>
	''' Opening this menu exits the application just as clicking it does.
	''' </summary>
	Public Sub mnuExit_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Popup
		mnuExit_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
		' fFormat may be Nothing here. When it exists, it is closed and disposed before
		' Application.Exit is asked to stop the message loops.
		If Not fFormat Is Nothing Then
			fFormat.Close()
			fFormat.Dispose()
		End If
		'End main thread
		System.Windows.Forms.Application.Exit()
	End Sub
	
	''' <summary>
	''' Opening this menu shows the format dialog just as clicking it does.
	''' </summary>
	Public Sub mnuFormat_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFormat.Popup
		mnuFormat_Click(eventSender, eventArgs)
	End Sub
	
	''' <summary>
	''' Reuses the fFormat instance held by the form and shows it modally.
	''' </summary>
	Public Sub mnuFormat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFormat.Click
		fFormat.ShowDialog()
	End Sub
	
	Public Sub mnuHelp2_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelp2.Popup
		mnuHelp2_Click(eventSender, eventArgs)
	End Sub
	
	''' <summary>
	''' Process.Start opens the PDF that sits beside the executable with whatever program the shell
	''' associates with it. Any exception, such as a missing file or no associated program, is
	''' reported with one fixed message.
	''' </summary>
	Public Sub mnuHelp2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelp2.Click
		Try
			'Open the help file with its registered application
			System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\" & "Help for Rad Pro Calculator.pdf")
		Catch ex As Exception
			MessageBox.Show("Unable to open the file.  There is a problem with Acrobat", "File Open Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	''' <summary>
	''' Opening this menu shows frmRef just as clicking it does.
	''' </summary>
	Public Sub mnuHelp3_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelp3.Popup
		mnuHelp3_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuHelp3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelp3.Click
		frmRef.ShowDialog()
	End Sub
	
	''' <summary>
	''' Switches the grams panel between two directions: index 0 enters values in the cboGramUnits
	''' unit and answers in grams, and index 1 enters grams and answers in that unit.
	''' </summary>
	Private Sub optGramConvert_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGramConvert.CheckedChanged
		' CheckedChanged fires for the button being cleared as well as the one being set. Acting
		' only on the checked one makes the reset run once per switch. eventSender is late-bound
		' here, which Option Strict Off allows.
		If eventSender.Checked Then
			
			Dim Index As Short = optGramConvert.GetIndex(eventSender)
			' Every shared accumulator is zeroed so values computed in the previous direction
			' cannot feed into the new one.
			dGramEnter1 = 0
			dGramEnter2 = 0
			dGramEnter3 = 0
			dGramEnter4 = 0
			dGramEnter5 = 0
			dGramPuAnswer1 = 0
			dGramPuAnswer2 = 0
			dGramPuAnswer3 = 0
			dGramPuAnswer4 = 0
			dGramPuAnswer5 = 0
			dGramUAnswer1 = 0
			dGramUAnswer2 = 0
			dGramUAnswer3 = 0
			dGramUAnswer4 = 0
			dGramUAnswer5 = 0
			dUTotal = 0
			dPuTotal = 0
			
			dGramUnitConverter1 = 0
			dGramUnitConverter2 = 0
			dGramUnitConverter3 = 0
			dGramUnitConverter4 = 0
			dGramUnitConverter5 = 0
			
			dGramIsoConverter1 = 0
			dGramIsoConverter2 = 0
			dGramIsoConverter3 = 0
			dGramIsoConverter4 = 0
			dGramIsoConverter5 = 0
			
			If optGramConvert(0).Checked Then
				' Labels take the unit combo's text as it is at this moment; a later unit change
				' does not relabel them from here.
				lblEnterGrams.Text = "Enter " & cboGramUnits.Text
				lblEnterGrams1.Text = cboGramUnits.Text
				lblEnterGrams2.Text = cboGramUnits.Text
				lblEnterGrams3.Text = cboGramUnits.Text
				lblEnterGrams4.Text = cboGramUnits.Text
				lblEnterGrams5.Text = cboGramUnits.Text
				
				lblGramAnswer1.Text = "Grams"
				lblGramAnswer2.Text = "Grams"
				lblGramAnswer3.Text = "Grams"
				lblGramAnswer4.Text = "Grams"
				lblGramAnswer5.Text = "Grams"
				
				lblGramTotal.Text = "Total Grams"
				lblUTotal.Text = "Grams of Uranium"
				lblPuTotal.Text = "Grams of Plutonium"
				lblCalcGrams.Text = "Calculated Grams"
				
				' Old entries and answers are blanked to match the zeroed accumulators.
				txtEnterGram1.Text = ""
				txtEnterGram2.Text = ""
				txtEnterGram3.Text = ""
				txtEnterGram4.Text = ""
				txtEnterGram5.Text = ""
				txtGramAnswer1.Text = ""
				txtGramAnswer2.Text = ""
				txtGramAnswer3.Text = ""
				txtGramAnswer4.Text = ""
				txtGramAnswer5.Text = ""
				txtUTotal.Text = ""
				txtPuTotal.Text = ""
				
			ElseIf optGramConvert(1).Checked Then 
				' Reverse direction: grams are entered and the answers and totals carry the
				' selected unit's name.
				lblEnterGrams.Text = "Enter Grams"
				lblEnterGrams1.Text = "Grams"
				lblEnterGrams2.Text = "Grams"
				lblEnterGrams3.Text = "Grams"
				lblEnterGrams4.Text = "Grams"
				lblEnterGrams5.Text = "Grams"
                lblGramAnswer1.Text = cboGramUnits.Text
                lblGramAnswer2.Text = cboGramUnits.Text
                lblGramAnswer3.Text = cboGramUnits.Text
                lblGramAnswer4.Text = cboGramUnits.Text
                lblGramAnswer5.Text = cboGramUnits.Text
				
                lblGramTotal.Text = "Total " & cboGramUnits.Text
                lblUTotal.Text = cboGramUnits.Text & " of Uranium"
                lblPuTotal.Text = cboGramUnits.Text & " of Plutonium"
                lblCalcGrams.Text = "Calculated " & cboGramUnits.Text

				txtEnterGram1.Text = ""
				txtEnterGram2.Text = ""
				txtEnterGram3.Text = ""
				txtEnterGram4.Text = ""
				txtEnterGram5.Text = ""
				txtGramAnswer1.Text = ""
				txtGramAnswer2.Text = ""
				txtGramAnswer3.Text = ""
				txtGramAnswer4.Text = ""
				txtGramAnswer5.Text = ""
				txtUTotal.Text = ""
				txtPuTotal.Text = ""
				
			Else
			End If
			
		End If
		
	End Sub
	
	''' <summary>
	''' Chooses which isotope set the five rows offer, uranium (0), plutonium (1) or both (2), and
	''' which totals are shown.
	''' </summary>
	Private Sub optGroup_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGroup.CheckedChanged
		If eventSender.Checked Then
			
			Dim Index As Short = optGroup.GetIndex(eventSender)
			
			' Preliminary visibility; each group branch below sets it again, and the check at the
			' end has the final say.
			If optNumIsotopes(0).Checked Then 'uranium/plutonium
				txtPuTotal.Visible = False
				lblPuTotal.Visible = False
				txtUTotal.Visible = False
				lblUTotal.Visible = False
			Else 'GENERAL
				txtPuTotal.Visible = False
				lblPuTotal.Visible = False
				txtUTotal.Visible = True
				lblUTotal.Visible = True
			End If
			
			' Same reset as the direction handler, since the rows' isotopes are about to change.
			dGramEnter1 = 0
			dGramEnter2 = 0
			dGramEnter3 = 0
			dGramEnter4 = 0
			dGramEnter5 = 0
			dGramPuAnswer1 = 0
			dGramPuAnswer2 = 0
			dGramPuAnswer3 = 0
			dGramPuAnswer4 = 0
			dGramPuAnswer5 = 0
			dGramUAnswer1 = 0
			dGramUAnswer2 = 0
			dGramUAnswer3 = 0
			dGramUAnswer4 = 0
			dGramUAnswer5 = 0
			dUTotal = 0
			dPuTotal = 0
			
			dGramUnitConverter1 = 0
			dGramUnitConverter2 = 0
			dGramUnitConverter3 = 0
			dGramUnitConverter4 = 0
			dGramUnitConverter5 = 0
			
			dGramIsoConverter1 = 0
			dGramIsoConverter2 = 0
			dGramIsoConverter3 = 0
			dGramIsoConverter4 = 0
			dGramIsoConverter5 = 0
			
			If optGroup(0).Checked Then
				' Uranium group: only the uranium total can appear, and both totals stay hidden
				' when optNumIsotopes(0) is checked.
				If optNumIsotopes(0).Checked Then 'uranium/plutonium
					txtPuTotal.Visible = False
					lblPuTotal.Visible = False
					txtUTotal.Visible = False
					lblUTotal.Visible = False
				Else 'GENERAL
					txtPuTotal.Visible = False
					lblPuTotal.Visible = False
					txtUTotal.Visible = True
					lblUTotal.Visible = True
				End If
				
				' Items are cleared before adding, so switching groups never stacks one list on
				' top of another.
				cboGramIsotope1.Items.Clear()
				cboGramIsotope1.Items.Add("U-233")
				cboGramIsotope1.Items.Add("U-234")
				cboGramIsotope1.Items.Add("U-235")
				cboGramIsotope1.Items.Add("U-236")
				cboGramIsotope1.Items.Add("U-238")
				
				cboGramIsotope2.Items.Clear()
				cboGramIsotope2.Items.Add("U-233")
				cboGramIsotope2.Items.Add("U-234")
				cboGramIsotope2.Items.Add("U-235")
				cboGramIsotope2.Items.Add("U-236")
				cboGramIsotope2.Items.Add("U-238")
				
				cboGramIsotope3.Items.Clear()
				cboGramIsotope3.Items.Add("U-233")
				cboGramIsotope3.Items.Add("U-234")
				cboGramIsotope3.Items.Add("U-235")
				cboGramIsotope3.Items.Add("U-236")
				cboGramIsotope3.Items.Add("U-238")
				
				cboGramIsotope4.Items.Clear()
				cboGramIsotope4.Items.Add("U-233")
				cboGramIsotope4.Items.Add("U-234")
				cboGramIsotope4.Items.Add("U-235")
				cboGramIsotope4.Items.Add("U-236")
				cboGramIsotope4.Items.Add("U-238")
				
				cboGramIsotope5.Items.Clear()
				cboGramIsotope5.Items.Add("U-233")
				cboGramIsotope5.Items.Add("U-234")
				cboGramIsotope5.Items.Add("U-235")
				cboGramIsotope5.Items.Add("U-236")
				cboGramIsotope5.Items.Add("U-238")
				
				' The default picks are U-234, U-235, U-238, U-233 and U-236, so the five rows
				' start on distinct isotopes.
				cboGramIsotope1.SelectedIndex = 1
				cboGramIsotope2.SelectedIndex = 2
				cboGramIsotope3.SelectedIndex = 4
				cboGramIsotope4.SelectedIndex = 0
				cboGramIsotope5.SelectedIndex = 3
				
				txtEnterGram1.Text = ""
				txtEnterGram2.Text = ""
				txtEnterGram3.Text = ""
				txtEnterGram4.Text = ""
				txtEnterGram5.Text = ""
				txtGramAnswer1.Text = ""
				txtGramAnswer2.Text = ""
				txtGramAnswer3.Text = ""
				txtGramAnswer4.Text = ""
				txtGramAnswer5.Text = ""
				txtUTotal.Text = ""
				txtPuTotal.Text = ""
				
			ElseIf optGroup(1).Checked Then 
				
				' Plutonium group: only the plutonium total can appear.
				If optNumIsotopes(0).Checked Then 'uranium/plutonium
					txtPuTotal.Visible = False
					lblPuTotal.Visible = False
					txtUTotal.Visible = False
					lblUTotal.Visible = False
				Else 'GENERAL
					txtPuTotal.Visible = True
					lblPuTotal.Visible = True
					txtUTotal.Visible = False
					lblUTotal.Visible = False
				End If
				
				cboGramIsotope1.Items.Clear()
				cboGramIsotope1.Items.Add("Pu-238")
				cboGramIsotope1.Items.Add("Pu-239")
				cboGramIsotope1.Items.Add("Pu-240")
				cboGramIsotope1.Items.Add("Pu-241")
				cboGramIsotope1.Items.Add("Pu-242")
				
				cboGramIsotope2.Items.Clear()
				cboGramIsotope2.Items.Add("Pu-238")
				cboGramIsotope2.Items.Add("Pu-239")
				cboGramIsotope2.Items.Add("Pu-240")
				cboGramIsotope2.Items.Add("Pu-241")
				cboGramIsotope2.Items.Add("Pu-242")
				
				cboGramIsotope3.Items.Clear()
				cboGramIsotope3.Items.Add("Pu-238")
				cboGramIsotope3.Items.Add("Pu-239")
				cboGramIsotope3.Items.Add("Pu-240")
				cboGramIsotope3.Items.Add("Pu-241")
				cboGramIsotope3.Items.Add("Pu-242")
				
				cboGramIsotope4.Items.Clear()
				cboGramIsotope4.Items.Add("Pu-238")
				cboGramIsotope4.Items.Add("Pu-239")
				cboGramIsotope4.Items.Add("Pu-240")
				cboGramIsotope4.Items.Add("Pu-241")
				cboGramIsotope4.Items.Add("Pu-242")
				
				cboGramIsotope5.Items.Clear()
				cboGramIsotope5.Items.Add("Pu-238")
				cboGramIsotope5.Items.Add("Pu-239")
				cboGramIsotope5.Items.Add("Pu-240")
				cboGramIsotope5.Items.Add("Pu-241")
				cboGramIsotope5.Items.Add("Pu-242")
				
				' Pu-238 through Pu-242 in order, one per row.
				cboGramIsotope1.SelectedIndex = 0
				cboGramIsotope2.SelectedIndex = 1
				cboGramIsotope3.SelectedIndex = 2
				cboGramIsotope4.SelectedIndex = 3
				cboGramIsotope5.SelectedIndex = 4
				
				txtEnterGram1.Text = ""
				txtEnterGram2.Text = ""
				txtEnterGram3.Text = ""
				txtEnterGram4.Text = ""
				txtEnterGram5.Text = ""
				txtGramAnswer1.Text = ""
				txtGramAnswer2.Text = ""
				txtGramAnswer3.Text = ""
				txtGramAnswer4.Text = ""
				txtGramAnswer5.Text = ""
				txtUTotal.Text = ""
				txtPuTotal.Text = ""
				
			ElseIf optGroup(2).Checked Then 
				
				' Mixed group: both totals are shown unless optNumIsotopes(0) is checked.
				If optNumIsotopes(0).Checked Then 'uranium/plutonium
					txtPuTotal.Visible = False
					lblPuTotal.Visible = False
					txtUTotal.Visible = False
					lblUTotal.Visible = False
				Else 'GENERAL
					txtPuTotal.Visible = True
					lblPuTotal.Visible = True
					txtUTotal.Visible = True
					lblUTotal.Visible = True
				End If
				
				cboGramIsotope1.Items.Clear()
				cboGramIsotope1.Items.Add("U-233")
				cboGramIsotope1.Items.Add("U-234")
				cboGramIsotope1.Items.Add("U-235")
				cboGramIsotope1.Items.Add("U-236")
				cboGramIsotope1.Items.Add("U-238")
				cboGramIsotope1.Items.Add("Pu-238")
				cboGramIsotope1.Items.Add("Pu-239")
				cboGramIsotope1.Items.Add("Pu-240")
				cboGramIsotope1.Items.Add("Pu-241")
				cboGramIsotope1.Items.Add("Pu-242")
				
				cboGramIsotope2.Items.Clear()
				cboGramIsotope2.Items.Add("U-233")
				cboGramIsotope2.Items.Add("U-234")
				cboGramIsotope2.Items.Add("U-235")
				cboGramIsotope2.Items.Add("U-236")
				cboGramIsotope2.Items.Add("U-238")
				cboGramIsotope2.Items.Add("Pu-238")
				cboGramIsotope2.Items.Add("Pu-239")
				cboGramIsotope2.Items.Add("Pu-240")
				cboGramIsotope2.Items.Add("Pu-241")
				cboGramIsotope2.Items.Add("Pu-242")
				
				cboGramIsotope3.Items.Clear()
				cboGramIsotope3.Items.Add("U-233")
				cboGramIsotope3.Items.Add("U-234")
				cboGramIsotope3.Items.Add("U-235")
				cboGramIsotope3.Items.Add("U-236")
				cboGramIsotope3.Items.Add("U-238")
				cboGramIsotope3.Items.Add("Pu-238")
				cboGramIsotope3.Items.Add("Pu-239")
				cboGramIsotope3.Items.Add("Pu-240")
				cboGramIsotope3.Items.Add("Pu-241")
				cboGramIsotope3.Items.Add("Pu-242")
				
				cboGramIsotope4.Items.Clear()
				cboGramIsotope4.Items.Add("U-233")
				cboGramIsotope4.Items.Add("U-234")
				cboGramIsotope4.Items.Add("U-235")
				cboGramIsotope4.Items.Add("U-236")
				cboGramIsotope4.Items.Add("U-238")
				cboGramIsotope4.Items.Add("Pu-238")
				cboGramIsotope4.Items.Add("Pu-239")
				cboGramIsotope4.Items.Add("Pu-240")
				cboGramIsotope4.Items.Add("Pu-241")
				cboGramIsotope4.Items.Add("Pu-242")
				
				cboGramIsotope5.Items.Clear()
				cboGramIsotope5.Items.Add("U-233")
				cboGramIsotope5.Items.Add("U-234")
				cboGramIsotope5.Items.Add("U-235")
				cboGramIsotope5.Items.Add("U-236")
				cboGramIsotope5.Items.Add("U-238")
				cboGramIsotope5.Items.Add("Pu-238")
				cboGramIsotope5.Items.Add("Pu-239")
				cboGramIsotope5.Items.Add("Pu-240")
				cboGramIsotope5.Items.Add("Pu-241")
				cboGramIsotope5.Items.Add("Pu-242")
				
				' Indices 2, 4, 5, 6 and 7 start the rows on U-235, U-238, Pu-238, Pu-239 and
				' Pu-240.
				cboGramIsotope1.SelectedIndex = 2
				cboGramIsotope2.SelectedIndex = 4
				cboGramIsotope3.SelectedIndex = 5
				cboGramIsotope4.SelectedIndex = 6
				cboGramIsotope5.SelectedIndex = 7
				
				txtEnterGram1.Text = ""
				txtEnterGram2.Text = ""
				txtEnterGram3.Text = ""
				txtEnterGram4.Text = ""
				txtEnterGram5.Text = ""
				txtGramAnswer1.Text = ""
				txtGramAnswer2.Text = ""
				txtGramAnswer3.Text = ""
				txtGramAnswer4.Text = ""
				txtGramAnswer5.Text = ""
				txtUTotal.Text = ""
				txtPuTotal.Text = ""
				
			Else
				
			End If
			
			' Final guard: whenever optNumIsotopes(0) is checked, both totals end hidden, even if
			' no group branch matched.
			If optNumIsotopes(0).Checked Then 'uranium/plutonium
				txtPuTotal.Visible = False
				lblPuTotal.Visible = False
				txtUTotal.Visible = False
				lblUTotal.Visible = False
			Else 'GENERAL
			End If
			
		End If
	End Sub
End Class
