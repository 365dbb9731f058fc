' Computes uranium enrichment, isotope mass fractions, activity ratios and mass concentrations
' from measured U-234 and U-238 activities, and the reverse, ratios from an entered enrichment.
' Choosing a unit in cboUnitsEnr relabels the result fields, loads default specific activities
' into txtU234SA, txtU235SA and txtU238SA, and sets dblUnitsConverter; cmdCalculateEnr then reads
' those values, so the unit should be chosen before calculating. Results pass between steps
' through fields not declared in these handlers (dblRatio2, dblEnrichmentAnswer, dblDensity and
' others), so their values remain after a click. Input handlers clear stale answers, KeyPress
' handlers filter keys through ValiText, and the exit buttons close fFormat before ending the
' application.
Option Strict Off
Option Explicit On
Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Changing an input blanks the previous answer and its label, so a result computed from old
	''' input is not left on screen.
	''' </summary>
	Private Sub txtEnterActivity_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterActivity.TextChanged
        txtAnswer.Text = ""
        lblAnswer1.Text = ""
	End Sub
	
	Private Sub txtEnterDistance_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterDistance.TextChanged
        txtAnswer.Text = ""
        lblAnswer1.Text = ""
	End Sub
	
    Private Sub txtShieldThickness_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtShieldThickness.TextChanged
        txtAnswer.Text = ""
        lblAnswer1.Text = ""
    End Sub
	
    ''' <summary>
    ''' A change to the attenuation option also blanks the answer, as the text inputs above do.
    ''' </summary>
    Private Sub optAttenuation_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAttenuation.CheckedChanged
        txtAnswer.Text = ""
        lblAnswer1.Text = ""
    End Sub
	
    Private Sub cboUnitsEnr_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboUnitsEnr.SelectedIndexChanged
        ' Both concentration labels show the unit text exactly as chosen, such as "pCi/L".
        lblpCiPerGramU234Enr.Text = cboUnitsEnr.Text
        lblpCiPerGramEnr.Text = cboUnitsEnr.Text
        If cboUnitsEnr.Text = "pCi/L" Or cboUnitsEnr.Text = "Bq/L" Then
            lblmicrograms.Visible = True
            txtmicrograms.Visible = True
            lblmicrogramunits.Visible = True
        Else
            lblmicrograms.Visible = False
            txtmicrograms.Visible = False
            lblmicrogramunits.Visible = False
        End If
        ' Each case rewrites all the labels, the default specific activities and dblUnitsConverter
        ' together. Any text other than the four listed leaves all of them, including the
        ' converter, as they were.
        Select Case cboUnitsEnr.Text
            Case "pCi/L"
                lblMassConcU234.Text = "g U-234/L Sample"
                lblMassConcU235.Text = "g U-235/L Sample"
                lblMassConcU238.Text = "g U-238/L Sample"
                lblMassConcTU.Text = "g Total U/L Sample"
                lblMassU234.Text = "Mass (Liquid Matrix) U-234"
                lblMassU235.Text = "Mass (Liquid Matrix) U-235"
                lblMassU238.Text = "Mass (Liquid Matrix) U-238"
                lblMassTU.Text = "Mass (Liquid Matrix) Total U"
                lblPPM.Text = "PPM of Total U in Liquid Matrix"
                lblActSolidU234.Text = "Activity (Liquid Matrix) U-234"
                lblActSolidU235.Text = "Activity (Liquid Matrix) U-235"
                lblActSolidU238.Text = "Activity (Liquid Matrix) U-238"
                lblActSolidTU.Text = "Activity (Liquid Matrix) Total U"
                lblpCiU234.Text = "pCi U-234/L Sample"
                lblpCiU235.Text = "pCi U-235/L Sample"
                lblpCiU238.Text = "pCi U-238/L Sample"
                lblpCiTU.Text = "pCi Total U/L Sample"
                lblU234UnitsSA.Text = "Ci U-234/g U-234"
                lblU235UnitsSA.Text = "Ci U-235/g U-235"
                lblU238UnitsSA.Text = "Ci U-238/g U-238"
                ' Picking a unit overwrites any specific activity the user typed with the defaults
                ' for that unit.
                txtU234SA.Text = "6.20E-03"
                txtU235SA.Text = "2.20E-06"
                txtU238SA.Text = "3.40E-07"
                lblCiTU.Text = "Ci U/g U"
                lblRatioU234.Text = "Ci U-234 / Ci U-238"
                lblRatioU235.Text = "Ci U-235 / Ci U-238"
                dblUnitsConverter = 1000000000000.0#
                txtDensity.Text = "1.0"
                txtDensity.ForeColor = System.Drawing.Color.Black
                txtDensity.BackColor = System.Drawing.Color.White
                txtDensity.Enabled = True
            Case "Bq/L"
                lblMassConcU234.Text = "g U-234/L Sample"
                lblMassConcU235.Text = "g U-235/L Sample"
                lblMassConcU238.Text = "g U-238/L Sample"
                lblMassConcTU.Text = "g Total U/L Sample"
                lblMassU234.Text = "Mass (Liquid Matrix) U-234"
                lblMassU235.Text = "Mass (Liquid Matrix) U-235"
                lblMassU238.Text = "Mass (Liquid Matrix) U-238"
                lblMassTU.Text = "Mass (Liquid Matrix) Total U"
                lblPPM.Text = "PPM of Total U in Liquid Matrix"
                lblActSolidU234.Text = "Activity (Liquid Matrix) U-234"
                lblActSolidU235.Text = "Activity (Liquid Matrix) U-235"
                lblActSolidU238.Text = "Activity (Liquid Matrix) U-238"
                lblActSolidTU.Text = "Activity (Liquid Matrix) Total U"
                lblpCiU234.Text = "Bq U-234/L Sample"
                lblpCiU235.Text = "Bq U-235/L Sample"
                lblpCiU238.Text = "Bq U-238/L Sample"
                lblpCiTU.Text = "Bq Total U/L Sample"
                lblU234UnitsSA.Text = "Bq U-234/kg U-234"
                lblU235UnitsSA.Text = "Bq U-235/kg U-235"
                lblU238UnitsSA.Text = "Bq U-238/kg U-238"
                txtU234SA.Text = "2.29E+11"
                txtU235SA.Text = "8.14E+07"
                txtU238SA.Text = "1.26E+07"
                lblCiTU.Text = "Bq U/kg U"
                lblRatioU234.Text = "Bq U-234 / Bq U-238"
                lblRatioU235.Text = "Bq U-235 / Bq U-238"
                ' The specific activities are per kg, the mass concentrations per L in g.
                dblUnitsConverter = 0.001
                txtDensity.Text = "1.0"
                txtDensity.ForeColor = System.Drawing.Color.Black
                txtDensity.BackColor = System.Drawing.Color.White
                txtDensity.Enabled = True
            Case "pCi/g"
                lblMassConcU234.Text = "g U-234/g Sample"
                lblMassConcU235.Text = "g U-235/g Sample"
                lblMassConcU238.Text = "g U-238/g Sample"
                lblMassConcTU.Text = "g Total U/g Sample"
                lblMassU234.Text = "Mass (Solid Matrix) U-234"
                lblMassU235.Text = "Mass (Solid Matrix) U-235"
                lblMassU238.Text = "Mass (Solid Matrix) U-238"
                lblMassTU.Text = "Mass (Solid Matrix) Total U"
                lblPPM.Text = "PPM of Total U in Solid Matrix"
                lblActSolidU234.Text = "Activity (Solid Matrix) U-234"
                lblActSolidU235.Text = "Activity (Solid Matrix) U-235"
                lblActSolidU238.Text = "Activity (Solid Matrix) U-238"
                lblActSolidTU.Text = "Activity (Solid Matrix) Total U"
                lblpCiU234.Text = "pCi U-234/g Sample"
                lblpCiU235.Text = "pCi U-235/g Sample"
                lblpCiU238.Text = "pCi U-238/g Sample"
                lblpCiTU.Text = "pCi Total U/g Sample"
                lblU234UnitsSA.Text = "Ci U-234/g U-234"
                lblU235UnitsSA.Text = "Ci U-235/g U-235"
                lblU238UnitsSA.Text = "Ci U-238/g U-238"
                txtU234SA.Text = "6.20E-03"
                txtU235SA.Text = "2.20E-06"
                txtU238SA.Text = "3.40E-07"
                lblCiTU.Text = "Ci U/g U"
                lblRatioU234.Text = "Ci U-234 / Ci U-238"
                lblRatioU235.Text = "Ci U-235 / Ci U-238"
                dblUnitsConverter = 1000000000000.0#
                ' Solid units compute ppm without density, so the box is emptied, disabled and
                ' given the same colour for text and background.
                txtDensity.Text = ""
                txtDensity.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                txtDensity.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                txtDensity.Enabled = False
            Case "Bq/kg"
                lblMassConcU234.Text = "g U-234/g Sample"
                lblMassConcU235.Text = "g U-235/g Sample"
                lblMassConcU238.Text = "g U-238/g Sample"
                lblMassConcTU.Text = "g Total U/g Sample"
                lblMassU234.Text = "Mass (Solid Matrix) U-234"
                lblMassU235.Text = "Mass (Solid Matrix) U-235"
                lblMassU238.Text = "Mass (Solid Matrix) U-238"
                lblMassTU.Text = "Mass (Solid Matrix) Total U"
                lblPPM.Text = "PPM of Total U in Solid Matrix"
                lblActSolidU234.Text = "Activity (Solid Matrix) U-234"
                lblActSolidU235.Text = "Activity (Solid Matrix) U-235"
                lblActSolidU238.Text = "Activity (Solid Matrix) U-238"
                lblActSolidTU.Text = "Activity (Solid Matrix) Total U"
                lblpCiU234.Text = "Bq U-234/kg Sample"
                lblpCiU235.Text = "Bq U-235/kg Sample"
                lblpCiU238.Text = "Bq U-238/kg Sample"
                lblpCiTU.Text = "Bq Total U/kg Sample"
                lblU234UnitsSA.Text = "Bq U-234/kg U-234"
                lblU235UnitsSA.Text = "Bq U-235/kg U-235"
                lblU238UnitsSA.Text = "Bq U-238/kg U-238"
                txtU234SA.Text = "2.29E+11"
                txtU235SA.Text = "8.14E+07"
                txtU238SA.Text = "1.26E+07"
                lblCiTU.Text = "Bq U/kg U"
                lblRatioU234.Text = "Bq U-234 / Bq U-238"
                lblRatioU235.Text = "Bq U-235 / Bq U-238"
                ' Bq/kg divided by Bq/kg of isotope gives kg per kg, which is the same ratio as g
                ' per g, so no scaling is applied.
                dblUnitsConverter = 1
                txtDensity.Text = ""
                txtDensity.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                txtDensity.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                txtDensity.Enabled = False
		End Select
		
	End Sub
	
    Private Sub cmdCalculateEnr_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalculateEnr.Click
        Dim dblActFractionU234 As Double
        Dim dblActFractionU235 As Double
        Dim dblActFractionU238 As Double
        Dim dblActRatioU234 As Double
        Dim dblActRatioU235 As Double
        Dim dblConcentration As Double
        Dim dblActConcU234 As Double
        Dim dblActConcU235 As Double
        Dim dblActConcTU As Double
        Dim dblSAU234 As Double
        Dim dblSAU235 As Double
        Dim dblSAU238 As Double
        Dim dblMassConcU234 As Double
        Dim dblMassConcU235 As Double
        Dim dblMassConcU238 As Double
        Dim dblMassConcTU As Double
        Dim dblPPMU As Double

        Dim dblMicrogramsPerLiter As Double

        ' The result fields are cleared first, so a failed run shows either nothing or one of the
        ' messages set in the error handler.
        txtEnrichmentEnr.Text = ""
        txtErrorMinusEnr.Text = ""
        txtErrorPlusEnr.Text = ""
        ' From here on, any runtime error jumps to ErrorHandler. There the cause is reported from
        ' empty inputs or Err.Number.
        On Error GoTo ErrorHandler

        If cboUnitsEnr.Text = "pCi/L" Or cboUnitsEnr.Text = "Bq/L" Then
            ' Text containing "E" or "e" is first passed through VB6.Format "Scientific" before
            ' CDbl. Other text goes straight to CDbl. An empty box raises a type-mismatch error
            ' (13).
            If InStr(txtDensity.Text, "E") > 0 Then
                dblDensity = CDbl(VB6.Format(txtDensity.Text, "Scientific"))
            Else
                If InStr(txtDensity.Text, "e") > 0 Then
                    dblDensity = CDbl(VB6.Format(txtDensity.Text, "Scientific"))

                Else
                    dblDensity = CDbl(txtDensity.Text)
                End If
            End If
        End If

        If InStr(txtU234Enr.Text, "E") > 0 Then
            dblU234 = CDbl(VB6.Format(txtU234Enr.Text, "Scientific"))
        Else
            If InStr(txtU234Enr.Text, "e") > 0 Then
                dblU234 = CDbl(VB6.Format(txtU234Enr.Text, "Scientific"))

            Else
                dblU234 = CDbl(txtU234Enr.Text)
            End If
        End If
        If InStr(txtU238Enr.Text, "E") > 0 Then
            dblU238 = CDbl(VB6.Format(txtU238Enr.Text, "Scientific"))
        Else
            If InStr(txtU238Enr.Text, "e") > 0 Then
                dblU238 = CDbl(VB6.Format(txtU238Enr.Text, "Scientific"))

            Else
                dblU238 = CDbl(txtU238Enr.Text)
            End If
        End If
        ' The activity ratio drives every later result. For example, 0.5 pCi U-234 over 1.0 pCi
        ' U-238 gives 0.5, which falls inside both limits and continues.
        dblRatio2 = dblU234 / dblU238
        ' Ratios outside these fixed limits exit early with a text message instead of calling
        ' GetEnrichment. For example, 0.01 over 1.0 gives 0.01, below 0.013, and reports "<
        ' 0.01%".
        If dblRatio2 < 0.013 Then
            txtEnrichmentEnr.Text = "< 0.01%"
            txtErrorPlusEnr.Text = "N/A"
            txtErrorMinusEnr.Text = "N/A"

            Exit Sub
        ElseIf dblRatio2 > 3082494.26625434 Then
            txtEnrichmentEnr.Text = "> 100% Error"
            txtErrorPlusEnr.Text = "N/A"
            txtErrorMinusEnr.Text = "N/A"
            Exit Sub

        End If
        dblEnrichmentAnswer = GetEnrichment(dblRatio2)
        txtEnrichmentEnr.Text = CStr(dblEnrichmentAnswer)
        ' The error band needs both uncertainty fields filled in. These are parsed with plain
        ' CDbl, so bad text raises error 13 and goes to the handler.
        If txtU234ErrorEnr.Text <> "" And txtU238ErrorEnr.Text <> "" Then
            dblU234Error = CDbl(txtU234ErrorEnr.Text)
            dblU238Error = CDbl(txtU238ErrorEnr.Text)
            dblErrorAnswer1 = GetError(dblU234Error, dblU238Error, dblU234, dblU238)
            ' GetError's result scales the ratio up and down. For example, 0.1 applied to ratio
            ' 2.0 gives 1.8 and 2.2, and each of these is mapped back to an enrichment.
            dblErrorMinus = (1 - dblErrorAnswer1) * dblRatio2
            dblErrorPlus = (1 + dblErrorAnswer1) * dblRatio2
            dblErrorMinus2 = GetEnrichment(dblErrorMinus)
            dblErrorPlus2 = GetEnrichment(dblErrorPlus)
            txtErrorPlusEnr.Text = VB6.Format(dblErrorPlus2, "#0.0#")
            txtErrorMinusEnr.Text = VB6.Format(dblErrorMinus2, "#0.0#")
        Else
            txtErrorPlusEnr.Text = "Not Available"
            txtErrorMinusEnr.Text = "Not Available"
        End If
        ' The specific activities are always routed through the "Scientific" format, since the
        ' defaults are written in exponent form.
        dblSAU234 = CDbl(VB6.Format(txtU234SA.Text, "Scientific"))
        dblSAU235 = CDbl(VB6.Format(txtU235SA.Text, "Scientific"))
        dblSAU238 = CDbl(VB6.Format(txtU238SA.Text, "Scientific"))

        txtEnrichmentEnr.Text = VB6.Format(dblEnrichmentAnswer, "#0.0#")
        txtMassFractionU235.Text = VB6.Format(dblEnrichmentAnswer / 100, "#0.0000#")
        ' The enrichment is a percentage, so 3.0 becomes a U-235 mass fraction of 0.03.
        dblMassFractionU235 = dblEnrichmentAnswer / 100
        ' The U-234 mass fraction comes from a fixed power law in the enrichment. At enrichment
        ' 1.0 it is 0.49781128 / 6200, about 8.03E-05, and at 0 it is 0.
        dblMassFractionU234 = (0.49781128 * dblEnrichmentAnswer ^ 1.03762022) / 6200
        txtMassFractionU234.Text = VB6.Format(dblMassFractionU234, "0.0########")
        ' U-238 takes whatever mass is left. With enrichment 3.0 this is 1 - (0.03 + U-234
        ' fraction), so the three fractions sum to 1.
        dblMassFractionU238 = 1 - ((dblEnrichmentAnswer / 100) + dblMassFractionU234)
        txtMassFractionU238.Text = VB6.Format(dblMassFractionU238, "0.0######")
        dblSAU234 = CDbl(VB6.Format(txtU234SA.Text, "Scientific"))
        dblSAU235 = CDbl(VB6.Format(txtU235SA.Text, "Scientific"))
        dblSAU238 = CDbl(VB6.Format(txtU238SA.Text, "Scientific"))
        dblMassU234 = dblMassFractionU234
        dblMassU235 = dblMassFractionU235
        dblMassU238 = dblMassFractionU238
        ' Specific activity times mass fraction gives each isotope's activity per unit mass of
        ' total uranium. These three add up to the total shown in txtActTU.
        dblActU234 = dblSAU234 * dblMassU234
        dblActU235 = dblSAU235 * dblMassU235
        dblActU238 = dblSAU238 * dblMassU238
        dblActTotal = dblActU234 + dblActU235 + dblActU238
        txtActTU.Text = VB6.Format(dblActTotal, "Scientific")
        dblActFractionU234 = dblActU234 / dblActTotal
        dblActFractionU235 = dblActU235 / dblActTotal
        dblActFractionU238 = dblActU238 / dblActTotal
        dblActRatioU234 = dblU234 / dblU238
        ' Dividing the two activity fractions cancels dblActTotal, so this equals dblActU235 /
        ' dblActU238, the modelled U-235 to U-238 activity ratio.
        dblActRatioU235 = dblActFractionU235 / dblActFractionU238
        txtActRatioU234.Text = VB6.Format(dblActRatioU234, "###0.0###")
        txtActRatioU235.Text = VB6.Format(dblActRatioU235, "###0.0###")


        ' The measured U-238 and U-234 activities are used as they are, and only U-235 is
        ' inferred. For example, U-238 at 1.0 with a ratio of 0.05 gives U-235 of 0.05.
        dblConcentration = dblU238
        dblActConcU234 = dblU234
        dblActConcU235 = dblConcentration * dblActRatioU235

        dblActConcTU = dblConcentration + dblActConcU234 + dblActConcU235
        txtSolidU234.Text = MyDisplay(dblActConcU234)
        txtSolidU235.Text = MyDisplay(dblActConcU235)
        txtSolidU238.Text = MyDisplay(dblConcentration)
        txtSolidTU.Text = MyDisplay(dblActConcTU)
        ' Activity concentration divided by specific activity times dblUnitsConverter gives grams.
        ' For example, 1 pCi/g of U-238 with 3.40E-07 Ci/g and 1E12 gives about 2.94E-06 g per g
        ' of sample.
        dblMassConcU234 = dblActConcU234 / (dblSAU234 * (dblUnitsConverter))
        dblMassConcU235 = dblActConcU235 / (dblSAU235 * (dblUnitsConverter))
        dblMassConcU238 = dblConcentration / (dblSAU238 * (dblUnitsConverter))
        dblMassConcTU = dblMassConcU234 + dblMassConcU235 + dblMassConcU238
        txtMassConcU234.Text = MyDisplay(dblMassConcU234)
        txtMassConcU235.Text = MyDisplay(dblMassConcU235)
        txtMassConcU238.Text = MyDisplay(dblMassConcU238)
        txtMassConcTU.Text = MyDisplay(dblMassConcTU)
        ' Solid results are already g per g, so multiplying by 1E6 gives ppm. For example,
        ' 2.94E-06 becomes 2.94.
        If cboUnitsEnr.Text = "pCi/g" Or cboUnitsEnr.Text = "Bq/kg" Then
            dblPPMU = dblMassConcTU * 1000000
        Else
            ' For liquids, g per L is divided by 1000 times the density before scaling to ppm.
            ' With density 1.0, 2.94E-06 g/L gives 2.94E-03 ppm.
            dblPPMU = dblMassConcTU / (1000 * dblDensity) * 1000000
        End If

        If cboUnitsEnr.Text = "pCi/L" Or cboUnitsEnr.Text = "Bq/L" Then
            ' For liquids with density 1.0, ppm times 1000 gives micrograms per litre. For
            ' example, 2.94E-03 ppm becomes 2.94.
            dblMicrogramsPerLiter = dblPPMU * 1000
            txtmicrograms.Text = MyDisplay(dblMicrogramsPerLiter)
        Else
            txtmicrograms.Text = ""
        End If

        txtPPM.Text = MyDisplay(dblPPMU)

ErrorHandler:
        ' Empty inputs are checked before the error number, because CDbl on an empty box raises
        ' the same error 13 as bad text.
        If txtU234Enr.Text = "" Then
            txtEnrichmentEnr.Text = "No U-234"
            txtU234Enr.Focus()
            Exit Sub

        ElseIf txtU238Enr.Text = "" Then
            txtEnrichmentEnr.Text = "No U-238"
            txtU238Enr.Focus()
            Exit Sub
        End If

        If Err.Number = 13 Then
            txtEnrichmentEnr.Text = "Invalid Entry"
        ElseIf Err.Number = 6 Then
            txtEnrichmentEnr.Text = "Overflow"
        Else
            Exit Sub
        End If

    End Sub
	
    Private Sub cmdCalculateRatio_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalculateRatio.Click
        txtRatio1.Text = ""
        On Error GoTo ErrorHandler

        ' The entry always goes through VB6.Format "Scientific" before CDbl, so both plain and
        ' exponent input are accepted.
        dblEnrichmentEntry = CDbl(VB6.Format(txtEnterEnrichment.Text, "Scientific"))
        ' The same enrichment feeds both ratio functions. Their results go to txtRatio1 and
        ' txtRatio2 through MyDisplay.
        dblRatioAnswer1 = GetU234Ratio(dblEnrichmentEntry)
        dblRatioAnswer2 = GetU235Ratio(dblEnrichmentEntry)
        txtRatio1.Text = MyDisplay(dblRatioAnswer1)
        txtRatio2.Text = MyDisplay(dblRatioAnswer2)

ErrorHandler:
        ' An empty entry is reported before any error number, and focus returns to the input box.
        If txtEnterEnrichment.Text = "" Then
            txtRatio1.Text = "No Enrichment"
            txtRatio2.Text = "No Enrichment"
            txtEnterEnrichment.Focus()
            Exit Sub
        ElseIf Err.Number = 13 Then
            txtRatio1.Text = "Invalid Entry"
            txtRatio2.Text = "Invalid Entry"
        ElseIf Err.Number = 6 Then
            txtRatio1.Text = "Overflow"
            txtRatio2.Text = "Overflow"
        Else
            Exit Sub
        End If

    End Sub
	
	
	''' <summary>
	''' fFormat is closed and disposed only if it exists. Application.Exit then ends the whole
	''' program, not just this form. The three exit handlers that follow do the same.
	''' </summary>
	Private Sub cmdExitEnr_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitEnr.Click
        If Not (fFormat Is Nothing) Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
	
	
	Private Sub cmdExitFraction_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitFraction.Click
        If Not (fFormat Is Nothing) Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
	
	
    Private Sub cmdExitMass_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitMass.Click
        If Not (fFormat Is Nothing) Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub
	
	Private Sub cmdExitRatio_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitRatio.Click
        If Not (fFormat Is Nothing) Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
    End Sub


    Private Sub FrmEnrichment_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub

	''' <summary>
	''' A zero return from ValiText marks the key as handled, so the TextBox does not insert it.
	''' Here only Chr(127) and backspace are passed as allowed characters.
	''' </summary>
	Private Sub txtActRatioU234_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtActRatioU234.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txtActRatioU235_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtActRatioU235.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' The allowed set is digits, decimal point, minus, delete and backspace, with no exponent
	''' letters.
	''' </summary>
	Private Sub txtActTU_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtActTU.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txtDensity_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDensity.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txtEnterEnrichment_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterEnrichment.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txtErrorMinusEnr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtErrorMinusEnr.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txtErrorPlusEnr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtErrorPlusEnr.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' The mass-concentration result boxes use the same restricted set, passing only Chr(127) and
	''' backspace to ValiText.
	''' </summary>
	Private Sub txtMassConcTU_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMassConcTU.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txtMassConcU234_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMassConcU234.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txtMassConcU235_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMassConcU235.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = ValiText(KeyAscii, Chr(127) & vbBack, True)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
