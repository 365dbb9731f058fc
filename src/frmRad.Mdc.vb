' Computes minimum detectable concentration for static counts and for scanning surveys, and keeps
' the scan inputs, unit list and labels consistent with the chosen survey type. The static path
' reads six text boxes, derives a critical level, a detection limit in cpm and in counts, and the
' MDC, then writes all four back. The scan path reads the same boxes that ErrorCheckScanMDC
' screens, so that check decides whether CDbl can succeed. The two survey-type handlers and the
' units handler rebuild the unit list, choose conversion factors and efficiency labels, and blank
' the scan results so stale numbers are not left beside changed settings. Form-level fields carry
' inputs, factors and results between these methods.
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form

    'MINIMUM DETECTABLE CONCENTRATION...STATIC MEASUREMENTS
    'This subroutine calculates Static MDC based on the entered BKG Count, Bkg Time, Sample Time, Efficiency, Sample Size, Y-Factor, and Confidence
    'Entered data can be in cpm or counts and minutes.
    '
    'NOTE1: THIS METHOD APPLIES IF BKG AND SAMPLE TIMES ARE NOT EQUAL,
    'IF EQUAL TIMES, EQUATIONS ARE SIMPLER
    '
    '
    Private Sub CalculateStaticMDC()
        ' CDbl throws on blank or non-numeric text and nothing is checked here;
        ' dblStatConfidenceFactor, dblStatActivityCF and dblStatSampUnitsCF must already hold
        ' values before this runs.
        dblStatBkg = CDbl(txtStatBkg.Text) 'Entered value to a variable
        dblStatBkgTime = CDbl(txtStatBkgTime.Text) 'Entered value to a variable
        dblStatSampTime = CDbl(txtStatSampTime.Text) 'Entered value to a variable
        dblStatEff = CDbl(txtStatEff.Text) 'Entered value to a variable
        dblStatSampUnits = CDbl(txtStatSampUnits.Text) 'Entered value to a variable 
        dblStatYFactor = CDbl(txtStatYFact.Text) 'Entered value to a variable 
        'USE THIS METHOD TO CALCULATE
        dblStatLc = dblStatConfidenceFactor * (Math.Sqrt(dblStatBkg / dblStatBkgTime * (1 + (dblStatBkgTime / dblStatSampTime))))
        ' Only the exact text "95%" takes the fixed 3/t term; any other selection uses the factor
        ' squared over the sample time. With the numbers above, 3/1 + 2 × 1.645 × 7.416 ≈ 27.40
        ' cpm.
        If CStr(cboStatConf.Text) = "95%" Then
            dblStatLLDcpm = (3 / dblStatSampTime) + ((2 * dblStatConfidenceFactor) * (Math.Sqrt(dblStatBkg / dblStatBkgTime * (1 + (dblStatBkgTime / dblStatSampTime)))))
        Else
            dblStatLLDcpm = (dblStatConfidenceFactor ^ 2 / dblStatSampTime) + (2 * dblStatConfidenceFactor * (Math.Sqrt(dblStatBkg / dblStatBkgTime * (1 + (dblStatBkgTime / dblStatSampTime)))))
        End If
        ' Converts the rate limit to counts over the sample time: 27.40 cpm over 1 min is 27.40
        ' counts.
        dblStatLLDCounts = (dblStatLLDcpm * dblStatSampTime)
        ' A zero efficiency, sample size or Y-factor makes the Double division give infinity or
        ' NaN rather than raise an error.
        dblStatMDC = (dblStatLLDcpm / (dblStatEff * dblStatSampUnits * dblStatYFactor)) * dblStatActivityCF * dblStatSampUnitsCF
        txtStatLc.Text = MyDisplay(dblStatLc) 'Write result
        txtStatLLDcpm.Text = MyDisplay(dblStatLLDcpm) 'Write result
        txtStatLLDCounts.Text = MyDisplay(dblStatLLDCounts) 'Write result
        txtStatMDC.Text = MyDisplay(dblStatMDC) 'Write result
    End Sub

    ''' <summary>
    ''' Rebuilds the units for the first survey type. The Bq/cm2 factors multiply a dpm/100cm2
    ''' result by 0.0166666667 and by 1/100, so 213.8 becomes about 0.0356.
    ''' </summary>
    Private Sub optFriskType0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFriskType0.CheckedChanged
        cboScanMDCUnits.Items.Clear()
        cboScanMDCUnits.Items.Add("dpm/100cm2")
        cboScanMDCUnits.Items.Add("Bq/cm2")
        ' Choosing index 0 after Clear normally raises cboScanMDCUnits_SelectedIndexChanged, which
        ' also refreshes lblScanMDCUnits.
        cboScanMDCUnits.SelectedIndex = 0
        ' Select Case True runs only the first case whose condition holds.
        Select Case True
            Case optFriskType1.Checked = True
                Select Case cboScanMDCUnits.Text
                    Case "uR/hr"
                        lblScanEffUnits.Text = "cpm per uR/hr"
                    Case "dpm"
                        lblScanEffUnits.Text = "cpm/dpm"
                    Case "pCi/g"
                        lblScanEffUnits.Text = "cpm per pCi/g"
                End Select
            Case optFriskType0.Checked = True
                lblScanEffUnits.Text = "cpm/dpm"
        End Select
        Select Case True
            Case (optFriskType0.Checked = True) And (cboScanMDCUnits.Text = "Bq/cm2")
                dblScanActivityCF = 0.0166666667
                dblScanAreaCF = 1 / 100.0
            Case (optFriskType0.Checked = True) And (cboScanMDCUnits.Text = "dpm/100cm2")
                dblScanActivityCF = 1
                dblScanAreaCF = 1
            Case optFriskType1.Checked = True
                dblScanActivityCF = 1
                dblScanAreaCF = 1
        End Select
        ' Results are blanked so outputs from the previous settings are not left showing.
        txtScanLLDcpm.Text = ""
        txtScanMDC.Text = ""
    End Sub

    ''' <summary>
    ''' For the second type the probe area is hidden and set to 1, so CalculateScanMDC, which
    ''' converts txtScanProbeArea for both types, still gets a number; when this option is cleared
    ''' the box is shown again.
    ''' </summary>
    Private Sub optFriskType1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFriskType1.CheckedChanged
        cboScanMDCUnits.Items.Clear()
        cboScanMDCUnits.Items.Add("uR/hr")
        cboScanMDCUnits.Items.Add("dpm")
        cboScanMDCUnits.Items.Add("pCi/g")
        cboScanMDCUnits.SelectedIndex = 0
        If optFriskType1.Checked = True Then
            lblScanProbeArea.Visible = False
            lblScanProbeAreaUnits.Visible = False
            txtScanProbeArea.Visible = False
            txtScanProbeArea.Text = CStr(1.0)
        Else
            lblScanProbeArea.Visible = True
            lblScanProbeAreaUnits.Visible = True
            txtScanProbeArea.Visible = True
        End If
        txtScanLLDcpm.Text = ""
        txtScanMDC.Text = ""
    End Sub

    ''' <summary>
    ''' Keeps the efficiency label and the MDC units label in step with the chosen unit; the
    ''' conversion factors themselves are recomputed when the calculation runs.
    ''' </summary>
    Private Sub cboScanMDCUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboScanMDCUnits.SelectedIndexChanged
        Select Case True
            Case optFriskType1.Checked = True
                Select Case cboScanMDCUnits.Text
                    Case "uR/hr"
                        lblScanEffUnits.Text = "cpm per uR/hr"
                    Case "dpm"
                        lblScanEffUnits.Text = "cpm/dpm"
                    Case "pCi/g"
                        lblScanEffUnits.Text = "cpm per pCi/g"
                End Select
            Case optFriskType0.Checked = True
                lblScanEffUnits.Text = "cpm/dpm"
        End Select
        lblScanMDCUnits.Text = cboScanMDCUnits.Text
        txtScanLLDcpm.Text = ""
        txtScanMDC.Text = ""
    End Sub

    ''' <summary>
    ''' Every blank check comes before any numeric check, in a fixed field order; only the first
    ''' failing field gets its message in both outputs and the focus, and intScanErrorFlag is left
    ''' at 1 for that run. Probe area is checked only for the first survey type, since the second
    ''' fills it with 1.
    ''' </summary>
    Private Sub ErrorCheckScanMDC()
        intScanErrorFlag = 0
        If txtScanBkg.Text = "" Then
            intScanErrorFlag = 1
            txtScanLLDcpm.Text = "Enter Background"
            txtScanMDC.Text = "Enter Background"
            txtScanBkg.Focus()
        ElseIf txtScanDetWidth.Text = "" Then
            intScanErrorFlag = 1
            txtScanLLDcpm.Text = "Enter Det. Width"
            txtScanMDC.Text = "Enter Det. Width"
            txtScanDetWidth.Focus()
        ElseIf txtScanDetWidth.Text = "" Then
            intScanErrorFlag = 1
            txtScanLLDcpm.Text = "Enter Det. Width"
            txtScanMDC.Text = "Enter Det. Width"
            txtScanDetWidth.Focus()
        ElseIf txtScanDetSpeed.Text = "" Then
            intScanErrorFlag = 1
            txtScanLLDcpm.Text = "Enter Scan Speed"
            txtScanMDC.Text = "Enter Scan Speed"
            txtScanDetSpeed.Focus()
        ElseIf txtScanEff.Text = "" Then
            intScanErrorFlag = 1
            txtScanLLDcpm.Text = "Enter Efficiency"
            txtScanMDC.Text = "Enter Efficiency"
            txtScanEff.Focus()
        ElseIf optFriskType0.Checked = True AndAlso txtScanProbeArea.Text = "" Then
            intScanErrorFlag = 1
            txtScanLLDcpm.Text = "Enter Probe Area"
            txtScanMDC.Text = "Enter Probe Area"
            txtScanProbeArea.Focus()
        ElseIf IsNumeric(txtScanBkg.Text) = False Then
            intScanErrorFlag = 1
            txtScanLLDcpm.Text = "Invalid Entry"
            txtScanMDC.Text = "Invalid Entry"
            txtScanBkg.Focus()
        ElseIf IsNumeric(txtScanDetWidth.Text) = False Then
            intScanErrorFlag = 1
            txtScanLLDcpm.Text = "Invalid Entry"
            txtScanMDC.Text = "Invalid Entry"
            txtScanDetWidth.Focus()
        ElseIf IsNumeric(txtScanDetSpeed.Text) = False Then
            intScanErrorFlag = 1
            txtScanLLDcpm.Text = "Invalid Entry"
            txtScanMDC.Text = "Invalid Entry"
            txtScanDetSpeed.Focus()
        ElseIf IsNumeric(txtScanEff.Text) = False Then
            intScanErrorFlag = 1
            txtScanLLDcpm.Text = "Invalid Entry"
            txtScanMDC.Text = "Invalid Entry"
            txtScanEff.Focus()
        ElseIf optFriskType0.Checked = True Then
            If IsNumeric(txtScanProbeArea.Text) = False Then
                intScanErrorFlag = 1
                txtScanLLDcpm.Text = "Invalid Entry"
                txtScanMDC.Text = "Invalid Entry"
                txtScanProbeArea.Focus()
            End If
        End If
    End Sub

    '
    'MINIMUM DETECTABLE CONCENTRATION...SCANNING MEASUREMENTS
    'This subroutine calculates Scan MDC based on the entered BKG Count, Scan Time or Width/Speed, Sample Time, Efficiency, Sample Size, Y-Factor, and Confidence
    '
    Private Sub CalculateScanMDC()
        ' CDbl throws on blank or non-numeric text, which ErrorCheckScanMDC screens for.
        dblScanBkg = CDbl(txtScanBkg.Text) 'Entered value to a variable
        dblScanDetWidth = CDbl(txtScanDetWidth.Text) 'Entered value to a variable 
        dblScanDetSpeed = CDbl(txtScanDetSpeed.Text) 'Entered value to a variable 
        dblScanEff = CDbl(txtScanEff.Text) 'Entered value to a variable 
        dblScanProbeArea = CDbl(txtScanProbeArea.Text) 'Entered value to a variable
        ' Time the detector spends over a point: a width of 10 at a speed of 5 gives 2. A zero
        ' speed gives infinity here.
        dblScanTimeInterval = dblScanDetWidth / dblScanDetSpeed
        ' If the first type is checked with neither unit text matched, or no option is checked,
        ' the factors keep their earlier values.
        Select Case True
            Case (optFriskType0.Checked = True) And (cboScanMDCUnits.Text = "Bq/cm2")
                dblScanActivityCF = 0.0166666667
                dblScanAreaCF = 1 / 100.0
            Case (optFriskType0.Checked = True) And (cboScanMDCUnits.Text = "dpm/100cm2")
                dblScanActivityCF = 1
                dblScanAreaCF = 1
            Case optFriskType1.Checked = True
                dblScanActivityCF = 1
                dblScanAreaCF = 1
        End Select
        Select Case True
            Case (optFriskType0.Checked = True) And (cboScanMDCUnits.Text = "Bq/cm2")
                dblScanActivityCF = 0.0166666667
                dblScanAreaCF = 1 / 100.0
            Case (optFriskType0.Checked = True) And (cboScanMDCUnits.Text = "dpm/100cm2")
                dblScanActivityCF = 1
                dblScanAreaCF = 1
            Case optFriskType1.Checked = True
                dblScanActivityCF = 1
                dblScanAreaCF = 1
        End Select
        Select Case True
            Case optFriskType0.Checked = True
                ' Example in dpm/100cm2: Bkg 100, interval 2, eff 0.5, area 100 gives 1512 × 10 /
                ' (1.414 × 0.5 × 100) ≈ 213.8.
                dblScanMDC = 1512.0 * Math.Sqrt(dblScanBkg) / (Math.Sqrt(dblScanTimeInterval) * dblScanEff * dblScanProbeArea) * dblScanActivityCF * dblScanAreaCF
                ' Undoing efficiency, area/100 and the factors leaves 15.12 × sqrt(Bkg) /
                ' sqrt(interval), so 213.8 gives about 106.9 cpm, the same value the second type
                ' yields for equal background and interval.
                dblScanLLDcpm = dblScanMDC * dblScanEff * (dblScanProbeArea / 100) / (dblScanActivityCF * dblScanAreaCF)
                txtScanLLDcpm.Text = MyDisplay(dblScanLLDcpm) 'Write result
                txtScanMDC.Text = MyDisplay(dblScanMDC) 'Write result
            Case Else
                ' Same form without probe area, with 15.12, one hundredth of 1512, as the
                ' constant; efficiency is then in the unit the label shows, such as cpm per uR/hr.
                dblScanMDC = 15.12 * Math.Sqrt(dblScanBkg) / (Math.Sqrt(dblScanTimeInterval) * dblScanEff) * dblScanActivityCF * dblScanAreaCF
                dblScanLLDcpm = dblScanMDC * dblScanEff / (dblScanActivityCF * dblScanAreaCF)
                txtScanLLDcpm.Text = MyDisplay(dblScanLLDcpm) 'Write result
                txtScanMDC.Text = MyDisplay(dblScanMDC) 'Write result
        End Select
    End Sub

End Class
