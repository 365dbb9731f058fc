Option Strict Off
Option Explicit On

Imports System.Math
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form

	Protected Sub cboOutputUnitsTD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOutputUnitsTD.SelectedIndexChanged
        lblOutputUnitsTD.Text = cboOutputUnitsTD.Text
        If Not chkOtherTD.Checked Then DecayHalfLifeUnitsTD()
        TimeToDecayTD()
	End Sub
	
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
	
	Private Sub cmdExitTD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExitTD.Click
        If Not fFormat Is Nothing Then
            fFormat.Close()
            fFormat.Dispose()
        End If
        System.Windows.Forms.Application.Exit()
	End Sub
	
	Private Sub txtHLifeTD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHLifeTD.KeyPress
        Dim ValidStuff As String = ""
        If InStr(ValidStuff, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub
	
	Private Sub txtOrigActTD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOrigActTD.KeyPress
        Dim ValidStuff As String = ""
        If InStr(ValidStuff, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub
	Private Sub txtDesActTD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDesActTD.KeyPress
        Dim ValidStuff As String = ""
        If InStr(ValidStuff, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub
	Private Sub txtAnswerTD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAnswerTD.KeyPress
        Dim ValidStuff As String = ""
        If InStr(ValidStuff, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub
	Private Sub txtDateAnswerTD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDateAnswerTD.KeyPress
        Dim ValidStuff As String = ""
        If InStr(ValidStuff, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub

End Class
