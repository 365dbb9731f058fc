' Switches the timed-decay panel between choosing a listed isotope and typing one in, and keeps
' the half-life unit label matched to the chosen time option. Checking the box clears a
' carried-over half-life, shows the time options and the manual-entry controls, and hides the
' element and isotope combos. Unchecking it calls DecayHalfLifeUnitsTD before the combos come
' back. The time-option handler treats a hidden isotope combo as the sign of manual-entry mode,
' then calls TimeToDecayTD.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    Private Sub chkOtherTD_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOtherTD.CheckedChanged
        If chkOtherTD.Checked Then
            ' The visibility check reads the combo before it is hidden below, so it sees the
            ' mode being left. This clears a half-life carried over from a listed isotope.
            If cboIsotopesTD.Visible Then
                txtHLifeTD.Text = ""
            End If

            grpTimeTD.Visible = True

            ' The unit label follows the time options from now on.
            If chkOtherTD.Checked Then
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

            ' Hiding cboIsotopesTD here is what the time-option handler below reads as
            ' manual-entry mode, so this must stay in step with the show/hide in the Else branch.
            cboElementTD.Visible = False
            lblElementSelectTD.Visible = False
            cboIsotopesTD.Visible = False
            lblIsotopeSelectTD.Visible = False
            lblIsotopeEnterTD.Visible = True
            txtIsotopeEnterTD.Visible = True
        Else
            ' Runs while cboIsotopesTD is still hidden, before the combos and list controls are
            ' shown again.
            DecayHalfLifeUnitsTD()
            grpTimeTD.Visible = False
            cboElementTD.Visible = True
            lblElementSelectTD.Visible = True
            cboIsotopesTD.Visible = True
            lblIsotopeSelectTD.Visible = True
            lblIsotopeEnterTD.Visible = False
            txtIsotopeEnterTD.Visible = False
        End If

    End Sub
#End Region
#Region "Units"
    Private Sub optTimeTD0_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTimeTD0.CheckedChanged
        ' In list mode the label is left as it is and only the recalculation below runs.
        If Not cboIsotopesTD.Visible Then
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
        ' Runs in both modes, after any label change, so it sees the unit now shown.
        TimeToDecayTD()
    End Sub
#End Region
End Class
