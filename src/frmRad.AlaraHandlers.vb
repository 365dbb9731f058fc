Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Drawing.Printing
Imports System.IO


Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
    Private Sub cmdCalculateAlara_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalculateAlara.Click
        ' Resets the two shield fields to their neutral values, factor 1 and thickness 0, before
        ' GetAlaraAnswer runs, so nothing left from an earlier calculation carries into this one;
        ' both are form-level fields, not locals.
        dblAlaraShieldFactor = 1
        dblAlaraShieldThickness = 0

        'Get alara answer
        GetAlaraAnswer()
    End Sub
    ''' <summary>
    ''' Each calculation-type option button routes to ChangeAlaraGUI. A radio button raises
    ''' CheckedChanged both when it becomes checked and when it is cleared, so switching from one
    ''' option to another calls ChangeAlaraGUI twice, once from each button.
    ''' </summary>
    Private Sub optAlaraCalc0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAlaraCalc0.CheckedChanged
        ChangeAlaraGUI()
    End Sub
    Private Sub optAlaraCalc1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAlaraCalc1.CheckedChanged
        ChangeAlaraGUI()
    End Sub
    Private Sub optAlaraCalc2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAlaraCalc2.CheckedChanged
        ChangeAlaraGUI()
    End Sub
    Private Sub optAlaraCalc3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAlaraCalc3.CheckedChanged
        ChangeAlaraGUI()
    End Sub
    Private Sub optAlaraCalc4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAlaraCalc4.CheckedChanged
        ChangeAlaraGUI()
    End Sub
    Private Sub optAlaraCalc5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAlaraCalc5.CheckedChanged
        ChangeAlaraGUI()
    End Sub
    ''' <summary>
    ''' The dose-rate, distance, time and dose-limit unit combos all run the same body, so any unit
    ''' change re-runs ChangeAlaraGUI just as an option change does.
    ''' </summary>
    Private Sub cboAlaraDoseRateUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboAlaraDoseRateUnits.SelectedIndexChanged
        ChangeAlaraGUI()
    End Sub
    Private Sub cboAlaraDistanceUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboAlaraDistanceUnits.SelectedIndexChanged
        ChangeAlaraGUI()
    End Sub
    Private Sub cboAlaraTimeUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboAlaraTimeUnits.SelectedIndexChanged
        ChangeAlaraGUI()
    End Sub
    Private Sub cboAlaraDoseLimitUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboAlaraDoseLimitUnits.SelectedIndexChanged
        ChangeAlaraGUI()
    End Sub
    Private Sub cboAlaraThicknessUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboAlaraThicknessUnits.SelectedIndexChanged
        ' Keeps the small unit label beside the thickness box in step with the chosen unit, and
        ' clears the old answer since it no longer matches the inputs.
        Dim strThickness As String

        'Clear the answer
        txtAlaraAnswer.Text = ""


        ' With Lead Blanket the combo holds blanket counts "1" to "12" rather than units, so no
        ' unit label applies; cboAlaraShieldMaterial_SelectedIndexChanged writes "cm" back after
        ' this handler returns.
        If cboAlaraShieldMaterial.Text = "Lead Blanket" Then
            lblAlaraShieldThicknessUnits.Text = ""
            Exit Sub
        End If


        strThickness = cboAlaraThicknessUnits.Text


        ' Centimeters is shortened to "cm" while the other units are shown in full; text matching
        ' no case leaves the label as it was.
        Select Case strThickness
            Case "Centimeters"
                lblAlaraShieldThicknessUnits.Text = "cm"

            Case "Inches"
                lblAlaraShieldThicknessUnits.Text = "Inches"

            Case "Feet"
                lblAlaraShieldThicknessUnits.Text = "Feet"

            Case "Meters"
                lblAlaraShieldThicknessUnits.Text = "Meters"

        End Select
    End Sub
    ''' <summary>
    ''' Rebuilds the thickness combo and its labels to suit the chosen shield material, clearing the
    ''' old answer first.
    ''' </summary>
    Private Sub cboAlaraShieldMaterial_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboAlaraShieldMaterial.SelectedIndexChanged
        'Clear Answer
        txtAlaraAnswer.Text = ""


        'Common stuff
        If cboAlaraShieldMaterial.Text = "Lead Glass" Then
            ' Lead Glass sets every dblBF field, 1 through 34, to 1. Other materials don't touch
            ' them in this handler, so whatever values they held stay in place.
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
        End If

        'Weird stuff
        If cboAlaraShieldMaterial.Text = "Lead Blanket" Then
            ' For Lead Blanket the thickness-units combo is reused as a count of blankets from 1
            ' to 12, and the thickness box is relabelled as a solid lead equivalence with a
            ' default of 0.635 in cm.
            cboAlaraThicknessUnits.Items.Clear()
            cboAlaraThicknessUnits.Items.Add("1")
            cboAlaraThicknessUnits.Items.Add("2")
            cboAlaraThicknessUnits.Items.Add("3")
            cboAlaraThicknessUnits.Items.Add("4")
            cboAlaraThicknessUnits.Items.Add("5")
            cboAlaraThicknessUnits.Items.Add("6")
            cboAlaraThicknessUnits.Items.Add("7")
            cboAlaraThicknessUnits.Items.Add("8")
            cboAlaraThicknessUnits.Items.Add("9")
            cboAlaraThicknessUnits.Items.Add("10")
            cboAlaraThicknessUnits.Items.Add("11")
            cboAlaraThicknessUnits.Items.Add("12")
            ' Setting SelectedIndex on the refilled list raises
            ' cboAlaraThicknessUnits_SelectedIndexChanged, which blanks the unit label for Lead
            ' Blanket; the "cm" assignment below must come after this line or the label would end
            ' up empty.
            cboAlaraThicknessUnits.SelectedIndex = 0
            lblAlaraSelectShieldThicknessUnits.Text = "How Many Blankets?"
            lblAlaraShieldThickness.Text = "Solid Lead equivalence?"
            txtAlaraShieldThickness.Text = "0.635"
            lblAlaraShieldThicknessUnits.Text = "cm"
            Exit Sub
        End If

        'All other materials
        cboAlaraThicknessUnits.Items.Clear()
        cboAlaraThicknessUnits.Items.Add("Centimeters")
        cboAlaraThicknessUnits.Items.Add("Inches")
        cboAlaraThicknessUnits.Items.Add("Meters")
        cboAlaraThicknessUnits.Items.Add("Feet")
        txtAlaraShieldThickness.Text = "cm"
        cboAlaraThicknessUnits.SelectedIndex = 0
        lblAlaraSelectShieldThicknessUnits.Text = "Select Thickness Units"
        lblAlaraShieldThickness.Text = "Enter Shield Thickness"
        ' The thickness box is emptied so a Lead Blanket default or an earlier value is not reused
        ' with the new material.
        txtAlaraShieldThickness.Text = ""

        ' Repeats the label choice the units handler makes, so the label is right whether or not
        ' that handler fired; Centimeters is the only unit shown abbreviated.
        If cboAlaraThicknessUnits.Text = "Centimeters" Then
            lblAlaraShieldThicknessUnits.Text = "cm"
        Else
            lblAlaraShieldThicknessUnits.Text = cboAlaraThicknessUnits.Text
        End If

    End Sub
    Private Sub cmdExitAlara_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitAlara.Click
        ' Closes and disposes fFormat only when it exists, then ends the whole application, not
        ' just this form. cmdStatExit_Click and cmdScanExit_Click do exactly the same, so all
        ' three tabs exit alike.
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
    Private Sub txtAlaraKnownDoseRate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAlaraKnownDoseRate.KeyPress
        Dim strValid As String

        ' Allowed keys are digits, the decimal point, E or e for exponent notation, the minus
        ' sign, Delete (Chr(127)) and backspace.
        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        ' InStr returns the 1-based position of the key in the list, or 0 when absent; setting
        ' Handled then stops the character reaching the box. The same filter is repeated on every
        ' numeric input box of the three tabs.
        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtAlaraKnownDistance_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAlaraKnownDistance.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtAlaraInput1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAlaraInput1.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtAlaraInput2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAlaraInput2.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtAlaraShieldThickness_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAlaraShieldThickness.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtAlaraAnswer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAlaraAnswer.KeyPress
        Dim strValid As String

        ' With an empty list InStr returns 0 for every key, so all typing is blocked and the box
        ' works as display-only while code can still write to it.
        strValid = ""

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub MenuItem3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem3.Click
        Try
            ' Opens the PDF from the application folder with whatever program the system
            ' associates with the file; any exception, such as a missing file or no viewer, is
            ' shown as a message box instead of ending the program.
            Process.Start(Application.StartupPath & "\ShieldingandBuildup.pdf")
        Catch ex As Exception
            MessageBox.Show("Unable to open the file.  There is a problem with Acrobat", "File Open Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdStatExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStatExit.Click
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
    Private Sub cmdScanExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdScanExit.Click
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
    Private Sub cmdStatCalculate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStatCalculate.Click
        ' ErrorCheckStaticMDC must run first: on the first bad entry it sets intStatErrorFlag to 1
        ' and writes its message into the result boxes, so CalculateStaticMDC only runs on fields
        ' that passed.
        ErrorCheckStaticMDC()

        If intStatErrorFlag = 1 Then Exit Sub

        CalculateStaticMDC()
    End Sub
    Private Sub cmdScanCalculate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdScanCalculate.Click
        ' Same order on the scan tab: ErrorCheckScanMDC decides through intScanErrorFlag whether
        ' CalculateScanMDC runs.
        ErrorCheckScanMDC()

        If intScanErrorFlag = 1 Then Exit Sub

        CalculateScanMDC()

    End Sub
    Private Sub txtStatMDC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStatMDC.KeyPress
        Dim strValid As String

        ' Result boxes on the static and scan tabs use the empty list, blocking all typing.
        strValid = ""

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtStatLLDCounts_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStatLLDCounts.KeyPress
        Dim strValid As String

        strValid = ""

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtStatLLDcpm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStatLLDcpm.KeyPress
        Dim strValid As String

        strValid = ""

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtStatLc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStatLc.KeyPress
        Dim strValid As String

        strValid = ""

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtStatYFact_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStatYFact.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtStatSampUnits_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStatSampUnits.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtStatEff_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStatEff.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtStatSampTime_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStatSampTime.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtStatBkgTime_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStatBkgTime.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtStatBkgTime_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtStatBkgTime.TextChanged
        ' Any edit to the background time is copied into the sample time, so both counts start
        ' equal; the sample time can still be changed afterward, but the next edit to the
        ' background time overwrites it again.
        txtStatSampTime.Text = txtStatBkgTime.Text
    End Sub
    Private Sub txtStatBkg_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStatBkg.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtScanMDC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtScanMDC.KeyPress
        Dim strValid As String

        strValid = ""

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtScanLLDcpm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtScanLLDcpm.KeyPress
        Dim strValid As String

        strValid = ""

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtScanProbeArea_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtScanProbeArea.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtScanEff_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtScanEff.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtScanDetSpeed_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtScanDetSpeed.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtScanDetWidth_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtScanDetWidth.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtScanBkg_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtScanBkg.KeyPress
        Dim strValid As String

        strValid = "0123456789.Ee-" & Chr(127) & vbBack

        If InStr(strValid, eventArgs.KeyChar) = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub cboStatActivityUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboStatActivityUnits.SelectedIndexChanged
        ' Each change on the static tab that affects labels or factors runs ChangeScalerGUI, which
        ' also clears the previous results.
        ChangeScalerGUI()
    End Sub
    Private Sub cboStatConf_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboStatConf.KeyPress
        ' Handling every keypress stops typing into the combo, so cboStatConf.Text can only be one
        ' of its list entries, which is what the Select Case in ChangeScalerGUI matches.
        eventArgs.Handled = True
    End Sub
    Private Sub cboStatConf_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboStatConf.SelectedIndexChanged
        ChangeScalerGUI()
    End Sub
    Private Sub cboStatSampUnits_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboStatSampUnits.KeyPress
        ' Same lock for the sample units, so its Text is always a list entry that
        ' ChangeScalerGUI's Select Case and the MDC units label can use.
        eventArgs.Handled = True
    End Sub
    Private Sub cboStatSampUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboStatSampUnits.SelectedIndexChanged
        ChangeScalerGUI()
    End Sub
    Private Sub txtStatYFact_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtStatYFact.TextChanged
        ' Typing in the factor box reruns ChangeScalerGUI, which clears the four result boxes so
        ' an answer never sits beside changed input.
        ChangeScalerGUI()
    End Sub
    Private Sub cboStatInstrument_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboStatInstrument.SelectedIndexChanged
        ' ChangeScalerGUI runs before the list rebuild; the rebuild then sets SelectedIndex to 0
        ' on an emptied list, which fires cboStatSampUnits_SelectedIndexChanged and so runs
        ' ChangeScalerGUI again with the new units.
        ChangeScalerGUI()

        'Change the samp unit box
        If cboStatInstrument.Text = "Frisker" Then
            ' A Frisker gets only the area units; every other instrument also gets mass units g
            ' and kg and volume units cc and L. Either way the selection returns to "100cm2".
            cboStatSampUnits.Items.Clear()
            cboStatSampUnits.Items.Add("100cm2")
            cboStatSampUnits.Items.Add("cm2")
            cboStatSampUnits.SelectedIndex = 0
        Else
            cboStatSampUnits.Items.Clear()
            cboStatSampUnits.Items.Add("100cm2")
            cboStatSampUnits.Items.Add("cm2")
            cboStatSampUnits.Items.Add("g")
            cboStatSampUnits.Items.Add("kg")
            cboStatSampUnits.Items.Add("cc")
            cboStatSampUnits.Items.Add("L")
            cboStatSampUnits.SelectedIndex = 0
        End If

        ' For example dpm with 100cm2 gives the label "dpm/100cm2".
        lblStatMDCUnits.Text = cboStatActivityUnits.Text & "/" & cboStatSampUnits.Text
    End Sub
    Private Sub cboStatYFactor_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboStatYFactor.SelectedIndexChanged
        ChangeScalerGUI()
    End Sub
    Private Sub ChangeScalerGUI()
        Dim strConf As String
        Dim strActUnits As String

        ' Refreshes the static tab's labels and the form-level factors dblStatConfidenceFactor,
        ' dblStatActivityCF and dblStatSampUnitsCF from the current combo choices, clearing the
        ' four result boxes first so earlier results never stay next to changed settings.
        txtStatLc.Text = ""
        txtStatLLDcpm.Text = ""
        txtStatLLDCounts.Text = ""
        txtStatMDC.Text = ""

        'Check sample units to see which labels to write
        Select Case cboStatSampUnits.Text
            Case "100cm2"
                ' For area units the prompt depends on the instrument; an instrument other than
                ' Scaler or Frisker leaves the prompt as it was. Mass and volume units always give
                ' the concentration wording.
                If cboStatInstrument.Text = "Scaler" Then
                    lblStatEnterSampUnits.Text = "Enter Sample Area"
                ElseIf cboStatInstrument.Text = "Frisker" Then
                    lblStatEnterSampUnits.Text = "Enter Probe Area"
                End If
                lblStatMDC.Text = "Minimum Detectable Contamination (MDC)"

            Case "cm2"
                If cboStatInstrument.Text = "Scaler" Then
                    lblStatEnterSampUnits.Text = "Enter Sample Area"
                ElseIf cboStatInstrument.Text = "Frisker" Then
                    lblStatEnterSampUnits.Text = "Enter Probe Area"
                End If
                lblStatMDC.Text = "Minimum Detectable Contamination (MDC)"

            Case "g"
                lblStatEnterSampUnits.Text = "Enter Sample Mass"
                lblStatMDC.Text = "Minimum Detectable Concentration (MDC)"

            Case "kg"
                lblStatEnterSampUnits.Text = "Enter Sample Mass"
                lblStatMDC.Text = "Minimum Detectable Concentration (MDC)"

            Case "cc"
                lblStatEnterSampUnits.Text = "Enter Sample Volume"
                lblStatMDC.Text = "Minimum Detectable Concentration (MDC)"

            Case "L"
                lblStatEnterSampUnits.Text = "Enter Sample Volume"
                lblStatMDC.Text = "Minimum Detectable Concentration (MDC)"
        End Select

        'Change the confidence factor
        strConf = cboStatConf.Text

        ' The values are the one-sided standard normal quantiles for each confidence level, e.g.
        ' 1.645 for 95%. Text matching no case leaves the previous factor in place.
        Select Case strConf
            Case "90%"
                dblStatConfidenceFactor = 1.282
            Case "95%"
                dblStatConfidenceFactor = 1.645
            Case "97.5%"
                dblStatConfidenceFactor = 1.96
            Case "99%"
                dblStatConfidenceFactor = 2.326
        End Select


        'Change the MDC Units Label
        lblStatMDCUnits.Text = cboStatActivityUnits.Text & "/" & cboStatSampUnits.Text

        ' For a chosen entry X the label reads "Enter X Factor".
        lblStatYFact.Text = "Enter " & cboStatYFactor.Text & " Factor"

        ' With "None" the factor box is hidden and forced to "1", a neutral factor, and
        ' ErrorCheckStaticMDC skips it since it only checks a visible box. Writing "1" over
        ' different text raises txtStatYFact_TextChanged and re-enters this sub once; the nested
        ' call writes "1" again, which is no change, so the recursion stops there.
        If cboStatYFactor.Text = "None" Then
            lblStatYFact.Visible = False
            txtStatYFact.Visible = False
            txtStatYFact.Text = "1"
        Else
            lblStatYFact.Visible = True
            txtStatYFact.Visible = True
        End If

        'Set the activity conversion factor
        strActUnits = cboStatActivityUnits.Text

        ' Each factor is the amount of the chosen unit in one dpm: 1 Bq is 60 dpm, so 120 dpm ×
        ' 0.0166666667 = 2 Bq; 1 pCi is 2.22 dpm, giving 2.22 ^ -1 ≈ 0.4505; 1 uCi is 2.22E6 dpm.
        ' Unmatched text keeps the old factor.
        Select Case strActUnits
            Case "dpm"
                dblStatActivityCF = 1

            Case "Bq"
                dblStatActivityCF = 0.0166666667

            Case "pCi"
                dblStatActivityCF = 2.22 ^ -1

            Case "uCi"
                dblStatActivityCF = 4.5045045045045E-07
        End Select

        'Set the sample units conversion factor
        If cboStatSampUnits.Text = "100cm2" Then
            dblStatSampUnitsCF = 100
            lblStatSampUnits.Text = "cm2"
        Else
            dblStatSampUnitsCF = 1
            lblStatSampUnits.Text = cboStatSampUnits.Text
        End If
    End Sub
    ''' <summary>
    ''' Validates the static tab in two passes: first that each required box is filled, then that
    ''' each passes IsNumeric. The first failure sets intStatErrorFlag to 1, writes one message into
    ''' all four result boxes, moves focus to that box and exits, so only one problem is reported at
    ''' a time; a flag still 0 at the end means every check passed.
    ''' </summary>
    Private Sub ErrorCheckStaticMDC()
        'This sub checks the data entry of the static mdc tab

        intStatErrorFlag = 0

        'Check bkg
        If txtStatBkg.Text = "" Then
            intStatErrorFlag = 1
            txtStatLc.Text = "Enter Background"
            txtStatLLDcpm.Text = "Enter Background"
            txtStatLLDCounts.Text = "Enter Background"
            txtStatMDC.Text = "Enter Background"
            txtStatBkg.Focus()
            Exit Sub
        End If


        'Check Bkg count time
        If txtStatBkgTime.Text = "" Then
            intStatErrorFlag = 1
            txtStatLc.Text = "Enter Bkg Time"
            txtStatLLDcpm.Text = "Enter Bkg Time"
            txtStatLLDCounts.Text = "Enter Bkg Time"
            txtStatMDC.Text = "Enter Bkg Time"
            txtStatBkgTime.Focus()
            Exit Sub
        End If

        'Check Sample count time
        If txtStatSampTime.Text = "" Then
            intStatErrorFlag = 1
            txtStatLc.Text = "Enter Sample Time"
            txtStatLLDcpm.Text = "Enter Sample Time"
            txtStatLLDCounts.Text = "Enter Sample Time"
            txtStatMDC.Text = "Enter Sample Time"
            txtStatSampTime.Focus()
            Exit Sub
        End If

        'Check Efficiency
        If txtStatEff.Text = "" Then
            intStatErrorFlag = 1
            txtStatLc.Text = "Enter Efficiency"
            txtStatLLDcpm.Text = "Enter Efficiency"
            txtStatLLDCounts.Text = "Enter Efficiency"
            txtStatMDC.Text = "Enter Efficiency"
            txtStatEff.Focus()
            Exit Sub
        End If

        'Check yield correction factor
        If txtStatYFact.Text = "" And txtStatYFact.Visible = True Then
            intStatErrorFlag = 1
            txtStatLc.Text = "Enter Correction Factor"
            txtStatLLDcpm.Text = "Enter Correction Factor"
            txtStatLLDCounts.Text = "Enter Correction Factor"
            txtStatMDC.Text = "Enter Correction Factor"
            txtStatYFact.Focus()
            Exit Sub
        End If

        'Check Bkg 
        If Not IsNumeric(txtStatBkg.Text) Then
            intStatErrorFlag = 1
            txtStatLc.Text = "Invalid Entry"
            txtStatLLDcpm.Text = "Invalid Entry"
            txtStatLLDCounts.Text = "Invalid Entry"
            txtStatMDC.Text = "Invalid Entry"
            txtStatBkg.Focus()
            Exit Sub
        End If

        'Check Bkg count time
        If Not IsNumeric(txtStatBkgTime.Text) Then
            intStatErrorFlag = 1
            txtStatLc.Text = "Invalid Entry"
            txtStatLLDcpm.Text = "Invalid Entry"
            txtStatLLDCounts.Text = "Invalid Entry"
            txtStatMDC.Text = "Invalid Entry"
            txtStatBkgTime.Focus()
            Exit Sub
        End If

        'Check Sample count time
        If Not IsNumeric(txtStatSampTime.Text) Then
            intStatErrorFlag = 1
            txtStatLc.Text = "Invalid Entry"
            txtStatLLDcpm.Text = "Invalid Entry"
            txtStatLLDCounts.Text = "Invalid Entry"
            txtStatMDC.Text = "Invalid Entry"
            txtStatSampTime.Focus()
            Exit Sub
        End If

        'Check Efficiency
        If Not IsNumeric(txtStatEff.Text) Then
            intStatErrorFlag = 1
            txtStatLc.Text = "Invalid Entry"
            txtStatLLDcpm.Text = "Invalid Entry"
            txtStatLLDCounts.Text = "Invalid Entry"
            txtStatMDC.Text = "Invalid Entry"
            txtStatEff.Focus()
            Exit Sub
        End If

        'Check yield correction factor
        If Not IsNumeric(txtStatYFact.Text) And txtStatYFact.Visible = True Then
            intStatErrorFlag = 1
            txtStatLc.Text = "Invalid Entry"
            txtStatLLDcpm.Text = "Invalid Entry"
            txtStatLLDCounts.Text = "Invalid Entry"
            txtStatMDC.Text = "Invalid Entry"
            txtStatYFact.Focus()
            Exit Sub
        End If

    End Sub
End Class
