Option Strict Off
Option Explicit On
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' optNumIsotopes is a control array sharing this handler; CheckedChanged fires for the option
	''' losing its check as well as the one gaining it, so the Checked test makes the body act only
	''' for the newly chosen option.
	''' </summary>
	Private Sub optNumIsotopes_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optNumIsotopes.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = optNumIsotopes.GetIndex(eventSender)
			
            ' Zeroes the per-row gram inputs, results, converters and both running totals, so
            ' numbers from an earlier row count do not carry into the new layout.
            dGramEnter1 = 0 : dGramEnter2 = 0 : dGramEnter3 = 0 : dGramEnter4 = 0 : dGramEnter5 = 0
            dGramPuAnswer1 = 0 : dGramPuAnswer2 = 0 : dGramPuAnswer3 = 0 : dGramPuAnswer4 = 0 : dGramPuAnswer5 = 0
            dGramUAnswer1 = 0 : dGramUAnswer2 = 0 : dGramUAnswer3 = 0 : dGramUAnswer4 = 0 : dGramUAnswer5 = 0
            dUTotal = 0 : dPuTotal = 0
            dGramUnitConverter1 = 0 : dGramUnitConverter2 = 0 : dGramUnitConverter3 = 0 : dGramUnitConverter4 = 0 : dGramUnitConverter5 = 0
            dGramIsoConverter1 = 0 : dGramIsoConverter2 = 0 : dGramIsoConverter3 = 0 : dGramIsoConverter4 = 0 : dGramIsoConverter5 = 0
			
            ' A single row hides both totals; otherwise optGroup picks which total to show: index
            ' 0 the txtUTotal pair, 1 the txtPuTotal pair, 2 both. If no optGroup option is
            ' checked, total visibility stays as it was.
            If optNumIsotopes(0).Checked Then
                txtUTotal.Visible = False : txtPuTotal.Visible = False : lblUTotal.Visible = False : lblPuTotal.Visible = False
            ElseIf optGroup(0).Checked Then
                txtUTotal.Visible = True : txtPuTotal.Visible = False : lblUTotal.Visible = True : lblPuTotal.Visible = False
            ElseIf optGroup(1).Checked Then 
                txtUTotal.Visible = False : txtPuTotal.Visible = True : lblUTotal.Visible = False : lblPuTotal.Visible = True
            ElseIf optGroup(2).Checked Then
                txtUTotal.Visible = True : txtPuTotal.Visible = True : lblUTotal.Visible = True : lblPuTotal.Visible = True
            End If
			
            ' Option index n shows rows 1 to n+1 of isotope combo, gram entry, answer and their
            ' labels and hides the rest, so index 2 shows rows 1 to 3. Every branch clears all
            ' five entry and answer texts and both totals. The caption is singular and
            ' lblGramTotal hidden only for the one-row layout.
            If optNumIsotopes(0).Checked Then
                cboGramIsotope1.Visible = True : cboGramIsotope2.Visible = False : cboGramIsotope3.Visible = False : cboGramIsotope4.Visible = False : cboGramIsotope5.Visible = False
                txtEnterGram1.Visible = True : txtEnterGram2.Visible = False : txtEnterGram3.Visible = False : txtEnterGram4.Visible = False : txtEnterGram5.Visible = False
                lblEnterGrams1.Visible = True : lblEnterGrams2.Visible = False : lblEnterGrams3.Visible = False : lblEnterGrams4.Visible = False : lblEnterGrams5.Visible = False
                txtGramAnswer1.Visible = True : txtGramAnswer2.Visible = False : txtGramAnswer3.Visible = False : txtGramAnswer4.Visible = False : txtGramAnswer5.Visible = False
                lblGramAnswer1.Visible = True : lblGramAnswer2.Visible = False : lblGramAnswer3.Visible = False : lblGramAnswer4.Visible = False : lblGramAnswer5.Visible = False
                lblGramIsotopes.Text = "Select Isotope" : lblGramTotal.Visible = False
                txtEnterGram1.Text = "" : txtEnterGram2.Text = "" : txtEnterGram3.Text = "" : txtEnterGram4.Text = "" : txtEnterGram5.Text = ""
                txtGramAnswer1.Text = "" : txtGramAnswer2.Text = "" : txtGramAnswer3.Text = "" : txtGramAnswer4.Text = "" : txtGramAnswer5.Text = ""
                txtUTotal.Text = "" : txtPuTotal.Text = ""
            ElseIf optNumIsotopes(1).Checked Then 
                cboGramIsotope1.Visible = True : cboGramIsotope2.Visible = True : cboGramIsotope3.Visible = False : cboGramIsotope4.Visible = False : cboGramIsotope5.Visible = False
                txtEnterGram1.Visible = True : txtEnterGram2.Visible = True : txtEnterGram3.Visible = False : txtEnterGram4.Visible = False : txtEnterGram5.Visible = False
                lblEnterGrams1.Visible = True : lblEnterGrams2.Visible = True : lblEnterGrams3.Visible = False : lblEnterGrams4.Visible = False : lblEnterGrams5.Visible = False
                txtGramAnswer1.Visible = True : txtGramAnswer2.Visible = True : txtGramAnswer3.Visible = False : txtGramAnswer4.Visible = False : txtGramAnswer5.Visible = False
                lblGramAnswer1.Visible = True : lblGramAnswer2.Visible = True : lblGramAnswer3.Visible = False : lblGramAnswer4.Visible = False : lblGramAnswer5.Visible = False
                lblGramIsotopes.Text = "Select Isotopes" : lblGramTotal.Visible = True
                txtEnterGram1.Text = "" : txtEnterGram2.Text = "" : txtEnterGram3.Text = "" : txtEnterGram4.Text = "" : txtEnterGram5.Text = ""
                txtGramAnswer1.Text = "" : txtGramAnswer2.Text = "" : txtGramAnswer3.Text = "" : txtGramAnswer4.Text = "" : txtGramAnswer5.Text = ""
                txtUTotal.Text = "" : txtPuTotal.Text = ""
            ElseIf optNumIsotopes(2).Checked Then 
                cboGramIsotope1.Visible = True : cboGramIsotope2.Visible = True : cboGramIsotope3.Visible = True : cboGramIsotope4.Visible = False : cboGramIsotope5.Visible = False
                txtEnterGram1.Visible = True : txtEnterGram2.Visible = True : txtEnterGram3.Visible = True : txtEnterGram4.Visible = False : txtEnterGram5.Visible = False
                lblEnterGrams1.Visible = True : lblEnterGrams2.Visible = True : lblEnterGrams3.Visible = True : lblEnterGrams4.Visible = False : lblEnterGrams5.Visible = False
                txtGramAnswer1.Visible = True : txtGramAnswer2.Visible = True : txtGramAnswer3.Visible = True : txtGramAnswer4.Visible = False : txtGramAnswer5.Visible = False
                lblGramAnswer1.Visible = True : lblGramAnswer2.Visible = True : lblGramAnswer3.Visible = True : lblGramAnswer4.Visible = False : lblGramAnswer5.Visible = False
                lblGramIsotopes.Text = "Select Isotopes" : lblGramTotal.Visible = True
                txtEnterGram1.Text = "" : txtEnterGram2.Text = "" : txtEnterGram3.Text = "" : txtEnterGram4.Text = "" : txtEnterGram5.Text = ""
                txtGramAnswer1.Text = "" : txtGramAnswer2.Text = "" : txtGramAnswer3.Text = "" : txtGramAnswer4.Text = "" : txtGramAnswer5.Text = ""
                txtUTotal.Text = "" : txtPuTotal.Text = ""
            ElseIf optNumIsotopes(3).Checked Then 
                cboGramIsotope1.Visible = True : cboGramIsotope2.Visible = True : cboGramIsotope3.Visible = True : cboGramIsotope4.Visible = True : cboGramIsotope5.Visible = False
                txtEnterGram1.Visible = True : txtEnterGram2.Visible = True : txtEnterGram3.Visible = True : txtEnterGram4.Visible = True : txtEnterGram5.Visible = False
                lblEnterGrams1.Visible = True : lblEnterGrams2.Visible = True : lblEnterGrams3.Visible = True : lblEnterGrams4.Visible = True : lblEnterGrams5.Visible = False
                txtGramAnswer1.Visible = True : txtGramAnswer2.Visible = True : txtGramAnswer3.Visible = True : txtGramAnswer4.Visible = True : txtGramAnswer5.Visible = False
                lblGramAnswer1.Visible = True : lblGramAnswer2.Visible = True : lblGramAnswer3.Visible = True : lblGramAnswer4.Visible = True : lblGramAnswer5.Visible = False
                lblGramIsotopes.Text = "Select Isotopes" : lblGramTotal.Visible = True
                txtEnterGram1.Text = "" : txtEnterGram2.Text = "" : txtEnterGram3.Text = "" : txtEnterGram4.Text = "" : txtEnterGram5.Text = ""
                txtGramAnswer1.Text = "" : txtGramAnswer2.Text = "" : txtGramAnswer3.Text = "" : txtGramAnswer4.Text = "" : txtGramAnswer5.Text = ""
                txtUTotal.Text = "" : txtPuTotal.Text = ""
            ElseIf optNumIsotopes(4).Checked Then 
                cboGramIsotope1.Visible = True : cboGramIsotope2.Visible = True : cboGramIsotope3.Visible = True : cboGramIsotope4.Visible = True : cboGramIsotope5.Visible = True
                txtEnterGram1.Visible = True : txtEnterGram2.Visible = True : txtEnterGram3.Visible = True : txtEnterGram4.Visible = True : txtEnterGram5.Visible = True
                lblEnterGrams1.Visible = True : lblEnterGrams2.Visible = True : lblEnterGrams3.Visible = True : lblEnterGrams4.Visible = True : lblEnterGrams5.Visible = True
                txtGramAnswer1.Visible = True : txtGramAnswer2.Visible = True : txtGramAnswer3.Visible = True : txtGramAnswer4.Visible = True : txtGramAnswer5.Visible = True
                lblGramAnswer1.Visible = True : lblGramAnswer2.Visible = True : lblGramAnswer3.Visible = True : lblGramAnswer4.Visible = True : lblGramAnswer5.Visible = True
                lblGramIsotopes.Text = "Select Isotopes" : lblGramTotal.Visible = True
                txtEnterGram1.Text = "" : txtEnterGram2.Text = "" : txtEnterGram3.Text = "" : txtEnterGram4.Text = "" : txtEnterGram5.Text = ""
                txtGramAnswer1.Text = "" : txtGramAnswer2.Text = "" : txtGramAnswer3.Text = "" : txtGramAnswer4.Text = "" : txtGramAnswer5.Text = ""
                txtUTotal.Text = "" : txtPuTotal.Text = ""
				
            Else 
                'Isotope not selected
            End If
			
            ' Same total-visibility rule as before the row layout, applied once more after it.
            If optNumIsotopes(0).Checked Then
                txtUTotal.Visible = False : txtPuTotal.Visible = False : lblUTotal.Visible = False : lblPuTotal.Visible = False
            ElseIf optGroup(0).Checked Then
                txtUTotal.Visible = True : txtPuTotal.Visible = False : lblUTotal.Visible = True : lblPuTotal.Visible = False
            ElseIf optGroup(1).Checked Then 
                txtUTotal.Visible = False : txtPuTotal.Visible = True : lblUTotal.Visible = False : lblPuTotal.Visible = True
            ElseIf optGroup(2).Checked Then
                txtUTotal.Visible = True : txtPuTotal.Visible = True : lblUTotal.Visible = True : lblPuTotal.Visible = True
            End If
			
        End If
    End Sub
	''' <summary>
	''' Closes and disposes fFormat when it has been created, then ends the application; the five
	''' other exit handlers in these files run the same steps.
	''' </summary>
	Private Sub SScmdExitActivity_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SScmdExitActivity.Click
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
	
	Private Sub SScmdExitDose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SScmdExitDose.Click
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
	
	Private Sub SScmdExitMisc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SScmdExitMisc.Click
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
	
	Private Sub SScmdExitAbsorbed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SScmdExitAbsorbed.Click
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
	
	''' <summary>
	''' Decay calculator with two modes told apart by button visibility. When cmdEnterIsotope or
	''' cmdDefaultList is visible it computes a new activity from a half life; when both are hidden,
	''' as cmdCompHLife leaves them, it computes a half life and reads the new activity from
	''' txtHLife. The error trap sends failed conversions to L0.
	''' </summary>
	Private Sub cmdCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalc.Click
		
		On Error GoTo L0
		
		' The checks stop at the first failure and focus that box. The half-life message depends
		' on lblIsotope: a typed isotope asks for a half life, a listed one also offers the
		' default by double click.
		If cmdEnterIsotope.Visible Or cmdDefaultList.Visible Then
			If txtOrigAct.Text = "" Then
				MsgBox("Please enter the original activity.", MsgBoxStyle.Exclamation, "No Data Error")
				txtOrigAct.Focus()
				Exit Sub
			End If
			If txtHLife.Text = "" And lblIsotope.Text = "Enter Isotope" Then
				MsgBox("Please enter a half life.", MsgBoxStyle.Exclamation, "No Data Error")
				txtHLife.Focus()
				Exit Sub
			End If
			If txtHLife.Text = "" And lblIsotope.Text = "Select Isotope" Then
				MsgBox("Please enter a half life or double click for the default.", MsgBoxStyle.Exclamation, "No Data Error")
				txtHLife.Focus()
				Exit Sub
			End If
			If txtCalcTime.Visible = True Then
				If txtCalcTime.Text = "" Then
					MsgBox("Please enter a calculation time.", MsgBoxStyle.Exclamation, "No Data Error")
					txtCalcTime.Focus()
					Exit Sub
				End If
				If txtOrigTime.Text = "" Then
					MsgBox("Please enter an original time.", MsgBoxStyle.Exclamation, "No Data Error")
					txtOrigTime.Focus()
					Exit Sub
				End If
                ' Only the times are tested with IsDate in this mode; a date text CDate cannot
                ' read fails below and reaches L0 as "Invalid Entry".
                If IsDate(txtOrigTime.Text) = False Then
                    MsgBox("Please Enter a Valid Time", MsgBoxStyle.Exclamation, "Entry Error")
                    txtOrigTime.Focus()
                    Exit Sub
                End If
                If IsDate(txtCalcTime.Text) = False Then
                    MsgBox("Please Enter a Valid Time", MsgBoxStyle.Exclamation, "Entry Error")
                    txtCalcTime.Focus()
                    Exit Sub
                End If
            Else
                ' With the time boxes hidden their old text is discarded, since only the dates are
                ' converted below.
                txtCalcTime.Text = ""
                txtOrigTime.Text = ""
            End If
			
			dHLife = CDbl(txtHLife.Text)
			dOrigAct = CDbl(txtOrigAct.Text)
			
			' A date alone converts to midnight of that day; with times shown, the date and time
			' texts are joined with a space before conversion.
			If Not (txtOrigTime.Visible) Then
				dOrigDate = CDate(txtOrigDate.Text)
				dCalcDate = CDate(txtCalcDate.Text)
			Else
				dOrigDate = CDate(txtOrigDate.Text & " " & txtOrigTime.Text)
				dCalcDate = CDate(txtCalcDate.Text & " " & txtCalcTime.Text)
			End If
			
			If dHLife <= 0 Then
				MsgBox("Half life must be greater than zero.", MsgBoxStyle.Critical, "Data Entry Error")
				txtHLife.Focus()
				Exit Sub
			End If
			
			' Converts the half life into days to match dTimePassed, which is a difference of OLE
			' Automation dates and so counts days. For years, a span under 1460 days uses 365-day
			' years and a longer span 365.25.
			Select Case lblHLifeUnits.Text
				Case "Years"
					' Both sides go through FromOADate, so this compares the span in days with
					' 1460, which is four 365-day years.
					If System.DateTime.FromOADate(dCalcDate.ToOADate - dOrigDate.ToOADate) < System.DateTime.FromOADate(1460) Then
						dTimeConvert = 365
					Else
						dTimeConvert = 365.25
					End If
				Case "Days"
					dTimeConvert = 1
				Case "Hours"
					dTimeConvert = 1 / 24
				Case "Minutes"
					dTimeConvert = 1 / 1440
				Case "Seconds"
					dTimeConvert = 1 / 86400
			End Select
			dHLife = dHLife * dTimeConvert
			
			' Example: original 100, half life 10 days, span 20 days gives 100 × e^(−20 × 0.6931 /
			' 10) = 25. A calculation date before the original date makes the span negative and
			' the result larger than the original.
			dTimePassed = dCalcDate.ToOADate - dOrigDate.ToOADate
			dNewAct = dOrigAct * Math.Exp(-(dTimePassed * (0.693147180559945 / dHLife)))
			txtNewActivity.Text = MyDisplay(dNewAct)
			
		ElseIf Not (cmdEnterIsotope.Visible) And Not (cmdDefaultList.Visible) Then 
			
			' In half-life mode txtHLife holds the new activity, so the prompt below names it that
			' way and FrameTime is brought back into view.
			If txtOrigAct.Text = "" Then
				MsgBox("Please enter the original activity.", MsgBoxStyle.Exclamation, "No Data Error")
				txtOrigAct.Focus()
				Exit Sub
			End If
			
			If txtHLife.Text = "" Then
				MsgBox("Please enter the new activity.", MsgBoxStyle.Exclamation, "No Data Error")
				txtHLife.Focus()
				FrameTime.BringToFront()
				FrameTime.Visible = True
				Exit Sub
			End If
			
            ' In this mode both dates are checked with IsDate before any conversion, and FrameTime
            ' is hidden so the focused date box is not covered.
            If IsDate(txtOrigDate.Text) = False Then
                MsgBox("Please Enter a Valid Date", MsgBoxStyle.Exclamation, "Entry Error")
                txtOrigDate.Focus()
                FrameTime.Visible = False
                Exit Sub
            End If
            If IsDate(txtCalcDate.Text) = False Then
                MsgBox("Please Enter a Valid Date", MsgBoxStyle.Exclamation, "Entry Error")
                txtCalcDate.Focus()
                FrameTime.Visible = False
                Exit Sub
            End If
			
			If txtCalcTime.Visible = True Then
				
                If txtCalcTime.Text = "" Then
                    MsgBox("Please enter a calculation time.", MsgBoxStyle.Exclamation, "No Data Error")
                    txtCalcTime.Focus()
                    Exit Sub
                End If
                If txtOrigTime.Text = "" Then
                    MsgBox("Please enter an original time.", MsgBoxStyle.Exclamation, "No Data Error")
                    txtOrigTime.Focus()
                    Exit Sub
                End If
                If IsDate(txtOrigTime.Text) = False Then
                    MsgBox("Please Enter a Valid Time", MsgBoxStyle.Exclamation, "Entry Error")
                    txtOrigTime.Focus()
                    Exit Sub
                End If
                If IsDate(txtCalcTime.Text) = False Then
                    MsgBox("Please Enter a Valid Time", MsgBoxStyle.Exclamation, "Entry Error")
                    txtCalcTime.Focus()
                    Exit Sub
                End If
            Else
                txtCalcTime.Text = ""
                txtOrigTime.Text = ""
            End If
			
			dNewAct = CDbl(txtHLife.Text)
			dOrigAct = CDbl(txtOrigAct.Text)
			
			If Not (txtOrigTime.Visible) Then
				dOrigDate = CDate(txtOrigDate.Text)
				dCalcDate = CDate(txtCalcDate.Text)
			Else
				dOrigDate = CDate(txtOrigDate.Text & " " & txtOrigTime.Text)
				dCalcDate = CDate(txtCalcDate.Text & " " & txtCalcTime.Text)
			End If
			
			' The span must be positive and the new activity below the original, so the ratio lies
			' between 0 and 1, its logarithm is negative and the half life comes out positive. A
			' new activity of 0 below an original of 100 passes the next test and is caught by the
			' one after.
			If dCalcDate <= dOrigDate Then
				MsgBox("Original date must be before the calculation date", MsgBoxStyle.Critical, "Entry Error")
				txtOrigDate.Focus()
				FrameTime.BringToFront()
				FrameTime.Visible = True
				Exit Sub
			End If
			
			If dNewAct >= dOrigAct Then
				MsgBox("New activity must be less than original activity", MsgBoxStyle.Critical, "Data Entry Error")
				txtHLife.Focus()
				FrameTime.BringToFront()
				FrameTime.Visible = True
				Exit Sub
			End If
			
			If dNewAct <= 0 Then
				MsgBox("Activity must be greater than zero.", MsgBoxStyle.Critical, "Data Entry Error")
				txtHLife.Focus()
				FrameTime.BringToFront()
				FrameTime.Visible = True
				Exit Sub
			End If
			If dOrigAct <= 0 Then
				MsgBox("Activity must be greater than zero.", MsgBoxStyle.Critical, "Data Entry Error")
				txtOrigAct.Focus()
				FrameTime.BringToFront()
				FrameTime.Visible = True
				Exit Sub
			End If
			
			dTimePassed = dCalcDate.ToOADate - dOrigDate.ToOADate
			' Half life T = −ln2 × t / ln(A/A0). Example: original 100, new 25, 20 days: ln(0.25)
			' ≈ −1.386, so T = −(0.6931 × 20) / (−1.386) = 10 days.
			dHLife = -1 * (0.693147180559945 * dTimePassed) / Math.Log(dNewAct / dOrigAct)
			
			txtNewActivity.Text = MyDisplay(dHLife)
			' dOldHlife keeps the result in days, the unit cmdCompHLife puts in lblOutputUnits.
			dOldHlife = dHLife
			' Shown in the time unit that _Option1_* has checked, as its handlers show it.
			_Option1_0_CheckedChanged(_Option1_0, New System.EventArgs())
			
		Else
		End If
		
' Also reached after a successful calculation, when Err.Number is 0 and nothing changes. Error 13
' from CDbl or CDate shows "Invalid Entry" and returns focus to the original activity; error 6
' shows "Overflow". Both hide FrameTime.
L0: 
		If Err.Number = 13 Then
			txtNewActivity.Text = "Invalid Entry"
			txtOrigAct.Focus()
			FrameTime.Visible = False
			Exit Sub
		ElseIf Err.Number = 6 Then 
			txtNewActivity.Text = "Overflow"
			FrameTime.Visible = False
		Else
		End If
		
	End Sub
	
	''' <summary>
	''' Switches to new-activity mode: shows the isotope list and cmdEnterIsotope and hides
	''' cmdDefaultList, the visibility cmdCalc reads as activity mode, and clears the old activity
	''' texts. The unit captions take cboUnits text, and DecayHalfLifeUnits runs because cboIsotopes
	''' has just been made visible.
	''' </summary>
	Private Sub cmdCompActivity_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCompActivity.Click
        lblHLife.Text = "Half Life"
        lblAnswer.Text = "Calculated New Activity"
        lblIsotope.Text = "Select Isotope"
        lblIsotope.Visible = True
        lblInst1.Visible = True
        cmdCompHLife.Visible = True
        cmdCompActivity.Visible = False
        FrameTime.Visible = False
        FrameTime.Visible = False
        cboIsotopes.Visible = True
        txtIsotope.Visible = False
        cboElement.Visible = True
        lblElement.Visible = True
        cmdEnterIsotope.Visible = True
        cmdDefaultList.Visible = False
        cboUnits.Visible = True
        cboActivityUnits2.Visible = False
        lblOutputUnits.Text = cboUnits.Text
        lblActivityUnits.Text = cboUnits.Text
        lblOutputUnits.Text = cboUnits.Text
        txtNewActivity.Text = ""
        txtOrigAct.Text = ""
        If cboIsotopes.Visible = True Then Call DecayHalfLifeUnits()
    End Sub
	
	''' <summary>
	''' Switches to half-life mode: checks _Option1_1 and hides both cmdEnterIsotope and
	''' cmdDefaultList, so cmdCalc takes its half-life branch. txtHLife becomes the new-activity
	''' entry, shown in cboActivityUnits2 units. The output caption is "Days" because cmdCalc
	''' computes the half life in days.
	''' </summary>
	Private Sub cmdCompHLife_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCompHLife.Click
        _Option1_1.Checked = True
        lblHLife.Text = "Enter New Activity"
        lblAnswer.Text = "Calculated Half Life"
        lblIsotope.Visible = False
        lblInst1.Visible = False
        cmdCompHLife.Visible = False
        cmdCompActivity.Visible = True
        FrameTime.Visible = False
        FrameTime.Visible = True
        cboIsotopes.Visible = False
        txtIsotope.Visible = False
        cboElement.Visible = False
        lblElement.Visible = False
        cmdEnterIsotope.Visible = False
        cmdDefaultList.Visible = False
        cboUnits.Visible = False
        cboActivityUnits2.Visible = True
        lblHLifeUnits.Text = cboUnits.Text
        lblOutputUnits.Text = "Days"
        lblActivityUnits.Text = cboActivityUnits2.Text
        ' This later assignment wins, so lblHLifeUnits ends with the activity unit, since txtHLife
        ' now holds an activity.
        lblHLifeUnits.Text = cboActivityUnits2.Text
        txtHLife.Text = ""
        txtNewActivity.Text = ""
        txtOrigAct.Text = ""
    End Sub
	
	''' <summary>
	''' Date-only mode hides both time boxes, which is what cmdCalc checks to convert the dates
	''' alone; today is prefilled as the calculation date.
	''' </summary>
	Private Sub cmdDate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDate.Click
        lblOrigDate.Text = "Enter or Pick Original Date"
        lblCalcDate.Text = "Enter or Pick Calculation Date"
        txtCalcDate.Text = CStr(Today())
        cmdDateTime.Visible = True
        cmdDate.Visible = False
        txtCalcTime.Visible = False
        txtOrigTime.Visible = False
    End Sub
	
	''' <summary>
	''' Date-and-time mode shows the time boxes, so cmdCalc validates them and joins them to the
	''' dates; the current time is prefilled for the calculation.
	''' </summary>
	Private Sub cmdDateTime_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDateTime.Click
        lblOrigDate.Text = "Enter or Pick Original Date and Time"
        lblCalcDate.Text = "Enter or Pick Calculation Date and Time"
        txtCalcDate.Text = CStr(Today())
        txtCalcTime.Text = CStr(TimeOfDay)
        cmdDateTime.Visible = False
        cmdDate.Visible = True
        txtCalcTime.Visible = True
        txtOrigTime.Visible = True
        txtCalcTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
	
	''' <summary>
	''' Back to the isotope list: with cmdEnterIsotope visible, cmdCalc stays in activity mode, and
	''' "Select Isotope" makes it use the half-life prompt that offers the default by double click.
	''' </summary>
	Private Sub cmdDefaultList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDefaultList.Click
        Call DecayHalfLifeUnits()
        cboElement.Visible = True
        lblElement.Visible = True
        cboIsotopes.Visible = True
        txtIsotope.Visible = False
        cmdEnterIsotope.Visible = True
        cmdDefaultList.Visible = False
        cboUnits.Visible = True
        cboActivityUnits2.Visible = False
        lblInst1.Visible = True
        lblHLife.Text = "Half Life"
        FrameTime.Visible = False
        lblHLifeUnits.Text = ""
        lblIsotope.Text = "Select Isotope"
        Call DecayHalfLifeUnits()
        txtNewActivity.Text = ""
    End Sub
	
	''' <summary>
	''' Manual isotope entry swaps the list for a text box. With cmdDefaultList visible, cmdCalc
	''' stays in activity mode, and "Enter Isotope" picks its plain half-life prompt. Checking
	''' _Option1_0 and copying its text sets the unit the typed half life is read in.
	''' </summary>
	Private Sub cmdEnterIsotope_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEnterIsotope.Click
        cboElement.Visible = False
        lblElement.Visible = False
        cboIsotopes.Visible = False
        txtIsotope.Visible = True
        cmdEnterIsotope.Visible = False
        cmdDefaultList.Visible = True
        cboUnits.Visible = True
        cboActivityUnits2.Visible = False
        lblInst1.Visible = False
        lblHLife.Text = "Enter Half Life"
        txtHLife.Text = ""
        txtIsotope.Focus()
        FrameTime.BringToFront()
        FrameTime.Visible = True
        _Option1_0.Checked = True
        lblHLifeUnits.Text = _Option1_0.Text
        lblIsotope.Text = "Enter Isotope"
        txtNewActivity.Text = ""
    End Sub
	
	''' <summary>
	''' Same close-then-exit steps as the other exit buttons.
	''' </summary>
	Private Sub cmdExitDecay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitDecay.Click
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
	
	Private Sub cmdExitShield_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitShield.Click
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
	
	''' <summary>
	''' Same date filter as the original-date box, and it also blanks the result on every key.
	''' </summary>
	Private Sub txtCalcDate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCalcDate.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = ValiText(KeyAscii, "0123456789/-." & Chr(127) & vbBack, True)
        txtNewActivity.Text = ""
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
