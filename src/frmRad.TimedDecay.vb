Option Strict Off
Option Explicit On

Imports System.Math
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Changing the output unit updates its label, calls DecayHalfLifeUnitsTD in listed-isotope
	''' mode, and then always recomputes, so the answer is re-expressed in the new unit.
	''' </summary>
	Protected Sub cboOutputUnitsTD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOutputUnitsTD.SelectedIndexChanged
        lblOutputUnitsTD.Text = cboOutputUnitsTD.Text
        If Not chkOtherTD.Checked Then DecayHalfLifeUnitsTD()
        TimeToDecayTD()
	End Sub
	
	''' <summary>
	''' Options 1 to 4 share this body. In custom mode (isotope combo hidden), the half-life unit
	''' label copies the text of whichever option is checked, and then the time is recomputed. A
	''' switch raises CheckedChanged on both the option losing its check and the one gaining it, so
	''' the recalculation can run twice with the same result.
	''' </summary>
	Private Sub optTimeTD1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTimeTD1.CheckedChanged
        If cboIsotopesTD.Visible = False Then
            If optTimeTD0.Checked Then
                lblHLifeTD.Text = optTimeTD0.Text
            ElseIf optTimeTD1.Checked Then
                lblHLifeTD.Text = optTimeTD1.Text
            ElseIf optTimeTD2.Checked Then
                lblHLifeTD.Text = optTimeTD2.Text
            ElseIf optTimeTD3.Checked Then
                lblHLifeTD.Text = optTimeTD3.Text
            ElseIf optTimeTD4.Checked Then
                lblHLifeTD.Text = optTimeTD4.Text
            ElseIf optTimeTD5.Checked Then
                lblHLifeTD.Text = optTimeTD5.Text
            End If
        End If
        TimeToDecayTD()
	End Sub
	Private Sub optTimeTD2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTimeTD2.CheckedChanged
        If cboIsotopesTD.Visible = False Then
            If optTimeTD0.Checked Then
                lblHLifeTD.Text = optTimeTD0.Text
            ElseIf optTimeTD1.Checked Then
                lblHLifeTD.Text = optTimeTD1.Text
            ElseIf optTimeTD2.Checked Then
                lblHLifeTD.Text = optTimeTD2.Text
            ElseIf optTimeTD3.Checked Then
                lblHLifeTD.Text = optTimeTD3.Text
            ElseIf optTimeTD4.Checked Then
                lblHLifeTD.Text = optTimeTD4.Text
            ElseIf optTimeTD5.Checked Then
                lblHLifeTD.Text = optTimeTD5.Text
            End If
		End If
        TimeToDecayTD()
	End Sub
	Private Sub optTimeTD3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTimeTD3.CheckedChanged
        If cboIsotopesTD.Visible = False Then
            If optTimeTD0.Checked Then
                lblHLifeTD.Text = optTimeTD0.Text
            ElseIf optTimeTD1.Checked Then
                lblHLifeTD.Text = optTimeTD1.Text
            ElseIf optTimeTD2.Checked Then
                lblHLifeTD.Text = optTimeTD2.Text
            ElseIf optTimeTD3.Checked Then
                lblHLifeTD.Text = optTimeTD3.Text
            ElseIf optTimeTD4.Checked Then
                lblHLifeTD.Text = optTimeTD4.Text
            ElseIf optTimeTD5.Checked Then
                lblHLifeTD.Text = optTimeTD5.Text
            End If
        End If
        TimeToDecayTD()
    End Sub
	Private Sub optTimeTD4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTimeTD4.CheckedChanged
        If cboIsotopesTD.Visible = False Then
            If optTimeTD0.Checked Then
                lblHLifeTD.Text = optTimeTD0.Text
            ElseIf optTimeTD1.Checked Then
                lblHLifeTD.Text = optTimeTD1.Text
            ElseIf optTimeTD2.Checked Then
                lblHLifeTD.Text = optTimeTD2.Text
            ElseIf optTimeTD3.Checked Then
                lblHLifeTD.Text = optTimeTD3.Text
            ElseIf optTimeTD4.Checked Then
                lblHLifeTD.Text = optTimeTD4.Text
            ElseIf optTimeTD5.Checked Then
                lblHLifeTD.Text = optTimeTD5.Text
            End If
        End If
        TimeToDecayTD()
	End Sub
	
	''' <summary>
	''' Closes and disposes fFormat first when it exists, then ends the whole application rather
	''' than only this form.
	''' </summary>
	Private Sub cmdExitTD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExitTD.Click
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
	End Sub
	
	''' <summary>
	''' Lets through only digits, the point, E or e and minus (enough for scientific notation), plus
	''' Delete (Chr 127) and Backspace; any other key is swallowed by setting Handled. Pasted text
	''' skips this filter, which is why TimeToDecayTD still checks IsNumeric.
	''' </summary>
	Private Sub txtHLifeTD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHLifeTD.KeyPress
        Dim ValidStuff As String = "0123456789.Ee-" & Chr(127) & vbBack
        If InStr(ValidStuff, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub
	
	''' <summary>
	''' Same key filter as the half-life box.
	''' </summary>
	Private Sub txtOrigActTD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOrigActTD.KeyPress
        Dim ValidStuff As String = "0123456789.Ee-" & Chr(127) & vbBack
        If InStr(ValidStuff, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub
	''' <summary>
	''' Same key filter as the half-life box.
	''' </summary>
	Private Sub txtDesActTD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDesActTD.KeyPress
        Dim ValidStuff As String = "0123456789.Ee-" & Chr(127) & vbBack
        If InStr(ValidStuff, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub
	''' <summary>
	''' With an empty list, InStr returns 0 for every key, so all typing is blocked and the box only
	''' shows computed results.
	''' </summary>
	Private Sub txtAnswerTD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAnswerTD.KeyPress
        Dim ValidStuff As String = ""
        If InStr(ValidStuff, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub
	''' <summary>
	''' Same full block as the answer box, keeping the computed date from being typed over.
	''' </summary>
	Private Sub txtDateAnswerTD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDateAnswerTD.KeyPress
        Dim ValidStuff As String = ""
        If InStr(ValidStuff, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Time for the activity in txtOrigActTD to fall to txtDesActTD, t = T·ln(A0/A)/ln 2, shown in
    ''' txtAnswerTD in the unit of cboOutputUnitsTD, and the date reached, counting from now, in
    ''' txtDateAnswerTD. While an entry is missing or invalid both answers stay empty.
    ''' </summary>
    Private Sub TimeToDecayTD()
        ' Clearing first means every early exit below leaves both answers blank rather than
        ' showing a stale result.
        txtAnswerTD.Text = ""
        txtDateAnswerTD.Text = ""
        If Not (IsNumeric(txtOrigActTD.Text) And IsNumeric(txtDesActTD.Text) And IsNumeric(txtHLifeTD.Text)) Then Exit Sub
        dblOrigActTD = CDbl(txtOrigActTD.Text)
        dblDesActTD = CDbl(txtDesActTD.Text)
        dblHLifeTD = CDbl(txtHLifeTD.Text)
        ' A target at or above the start would give ln(A0/A) of zero or less, so a decay time of
        ' zero or negative. Zero or negative values would make the log or the product undefined or
        ' meaningless, so the sub exits with the answers blank.
        If dblOrigActTD <= 0 Or dblDesActTD <= 0 Or dblHLifeTD <= 0 Or dblDesActTD >= dblOrigActTD Then Exit Sub
        ' Custom mode takes the unit from the checked option, and a listed isotope takes it from
        ' the label. If no option is checked, dblHLifeTDTimeConvertTD keeps its previous value.
        If chkOtherTD.Checked Then
            For Each optTime As RadioButton In New RadioButton() {optTimeTD0, optTimeTD1, optTimeTD2, optTimeTD3, optTimeTD4, optTimeTD5}
                If optTime.Checked Then dblHLifeTDTimeConvertTD = DaysPerUnitTD(optTime.Text)
            Next
        Else
            dblHLifeTDTimeConvertTD = DaysPerUnitTD(lblHLifeTD.Text)
        End If
        dblOutputTimeConvertTD = DaysPerUnitTD(cboOutputUnitsTD.Text)
        ' Time in days, then in the output unit.
        dblTimeToDecayTD = dblHLifeTD * dblHLifeTDTimeConvertTD * System.Math.Log(dblOrigActTD / dblDesActTD) / System.Math.Log(2)
        dblOutputTD = dblTimeToDecayTD / dblOutputTimeConvertTD
        txtAnswerTD.Text = MyDisplay(dblOutputTD)
        ' AddDays throws once the result passes Date.MaxValue, so a longer time shows only the
        ' numeric answer and leaves the date empty.
        If dblTimeToDecayTD < (Date.MaxValue - Now).TotalDays Then
            txtDateAnswerTD.Text = CStr(Now.AddDays(dblTimeToDecayTD))
        End If
    End Sub

    ''' <summary>
    ''' Days in one of the time units of the timed-decay tab; days when the text names none.
    ''' </summary>
    Private Function DaysPerUnitTD(ByVal strUnit As String) As Double
        ' Matching is exact and case-sensitive on the visible text, so "Days" and any unlisted or
        ' misspelled text fall to Case Else as 1. A month is a twelfth of 365.25, that is 30.4375
        ' days.
        Select Case strUnit
            Case "Years"
                DaysPerUnitTD = 365.25
            Case "Months"
                DaysPerUnitTD = 365.25 / 12
            Case "Hours"
                DaysPerUnitTD = 1 / 24
            Case "Minutes"
                DaysPerUnitTD = 1 / 1440
            Case "Seconds"
                DaysPerUnitTD = 1 / 86400
            Case Else
                DaysPerUnitTD = 1
        End Select
    End Function

End Class
