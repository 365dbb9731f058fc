Option Strict Off
Option Explicit On
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Row 5's handler reads this box twice: its full text picks the isotope factor, and its first
    ''' two characters pick whether the row adds to the U total or the Pu total.
    ''' </summary>
    Public WithEvents cboGramIsotope5 As System.Windows.Forms.ComboBox
    Public WithEvents cboGramIsotope4 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Converts row 4 the same way as rows 2 and 3, using the shared unit box, the option buttons
    ''' and row 4's isotope, then re-sums all five rows. Unlike those rows, the normal path leaves
    ''' by Exit Sub before the error label, so the label code runs only after a raised error.
    ''' </summary>
    Private Sub txtEnterGram4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterGram4.TextChanged
        ' Any runtime error in the rest of the handler jumps to err_Keypress. This includes error
        ' 13 from CDbl on text that is not a number and error 6 from overflow.
        On Error GoTo err_Keypress
        ' With no Case Else, unit text that matches none of these leaves dGramUnitConverter4 at
        ' whatever value it last held.
        Select Case cboGramUnits.Text
            Case "pCi"
                dGramUnitConverter4 = 1E-12
            Case "nCi"
                dGramUnitConverter4 = 1E-09
            Case "uCi"
                dGramUnitConverter4 = 0.000001
            Case "mCi"
                dGramUnitConverter4 = 0.001
            Case "Ci"
                dGramUnitConverter4 = 1
            Case "kCi"
                dGramUnitConverter4 = 1000
        End Select
        ' If neither option button is checked, no row value is recomputed, and the sums below just
        ' re-add the stored values.
        If optGramConvert(0).Checked = True Then
            ' This table holds the reciprocals of the optGramConvert(1) table, for example 1 /
            ' 0.0098 = 102.04 for U-233. Both tables must stay identical across rows 2 to 5 so
            ' that an isotope converts the same way in every row.
            Select Case cboGramIsotope4.Text
                Case "U-233"
                    dGramIsoConverter4 = 102.04081632653062
                Case "U-234"
                    dGramIsoConverter4 = 161.05653084232566
                Case "U-235"
                    dGramIsoConverter4 = 462748.72744099953
                Case "U-236"
                    dGramIsoConverter4 = 15384.615384615387
                Case "U-238"
                    dGramIsoConverter4 = 2976190.476190476
                Case "Pu-238"
                    dGramIsoConverter4 = 0.05841121495327103
                Case "Pu-239"
                    dGramIsoConverter4 = 16.116035455278002
                Case "Pu-240"
                    dGramIsoConverter4 = 4.405286343612334
                Case "Pu-241"
                    dGramIsoConverter4 = 0.009775171065493646
                Case "Pu-242"
                    dGramIsoConverter4 = 253.93600812595227
            End Select
            ' Empty text counts as 0, so clearing the box zeroes the row instead of raising error
            ' 13.
            If txtEnterGram4.Text = "" Then
                dGramEnter4 = 0
            Else
                dGramEnter4 = CDbl(txtEnterGram4.Text)
            End If
            ' Zeroing the other element's value keeps a row from being counted in both totals
            ' after its isotope changes. Text with neither prefix leaves both stored values and
            ' the answer box as they were.
            Select Case Microsoft.VisualBasic.Left(cboGramIsotope4.Text, 2)
                Case "U-"
                    ' The entry is multiplied by the unit factor in this mode. For example, 1 uCi
                    ' of U-235 gives 1 × 0.000001 × 462748.73 ≈ 0.4627.
                    dGramUAnswer4 = dGramEnter4 * dGramUnitConverter4 * dGramIsoConverter4
                    dGramPuAnswer4 = 0
                    txtGramAnswer4.Text = MyDisplay(dGramUAnswer4)
                Case "Pu"
                    dGramPuAnswer4 = dGramEnter4 * dGramUnitConverter4 * dGramIsoConverter4
                    dGramUAnswer4 = 0
                    txtGramAnswer4.Text = MyDisplay(dGramPuAnswer4)
            End Select
        ElseIf optGramConvert(1).Checked = True Then
            ' In this mode the entry is multiplied by the factor and the product is then divided
            ' by the unit factor.
            Select Case cboGramIsotope4.Text
                Case "U-233"
                    dGramIsoConverter4 = 0.0098
                Case "U-234"
                    dGramIsoConverter4 = 0.006209
                Case "U-235"
                    dGramIsoConverter4 = 0.000002161
                Case "U-236"
                    dGramIsoConverter4 = 0.000065
                Case "U-238"
                    dGramIsoConverter4 = 0.000000336
                Case "Pu-238"
                    dGramIsoConverter4 = 17.12
                Case "Pu-239"
                    dGramIsoConverter4 = 0.06205
                Case "Pu-240"
                    dGramIsoConverter4 = 0.227
                Case "Pu-241"
                    dGramIsoConverter4 = 102.3
                Case "Pu-242"
                    dGramIsoConverter4 = 0.003938
            End Select
            If txtEnterGram4.Text = "" Then
                dGramEnter4 = 0
            Else
                dGramEnter4 = CDbl(txtEnterGram4.Text)
            End If
            Select Case Microsoft.VisualBasic.Left(cboGramIsotope4.Text, 2)
                Case "U-"
                    ' Double division raises no error, so a unit factor of 0 gives Infinity, or
                    ' NaN when the entry is also 0. That value goes to MyDisplay, and err_Keypress
                    ' is not reached.
                    dGramUAnswer4 = dGramEnter4 * dGramIsoConverter4 / dGramUnitConverter4
                    dGramPuAnswer4 = 0
                    txtGramAnswer4.Text = MyDisplay(dGramUAnswer4)
                Case "Pu"
                    ' For example, 5 of Pu-238 with Ci selected gives 5 × 17.12 / 1 = 85.6, stored
                    ' as the Pu value with the U value zeroed.
                    dGramPuAnswer4 = dGramEnter4 * dGramIsoConverter4 / dGramUnitConverter4
                    dGramUAnswer4 = 0
                    txtGramAnswer4.Text = MyDisplay(dGramPuAnswer4)
            End Select
            ' These resets run only in the optGramConvert(1) branch. Every row whose answer box is
            ' blank or shows an error word has both its stored values and its text set to 0. Row
            ' 4's own box is checked too, after it was written above.
            If txtGramAnswer1.Text = "" _
            Or txtGramAnswer1.Text = "Invalid Entry" _
            Or txtGramAnswer1.Text = "Overflow" Then
                dGramUAnswer1 = 0
                dGramPuAnswer1 = 0
                ' Under Option Strict Off, the integer 0 is converted implicitly to the string
                ' "0".
                txtGramAnswer1.Text = 0
            Else
            End If
            If txtGramAnswer2.Text = "" _
            Or txtGramAnswer2.Text = "Invalid Entry" _
            Or txtGramAnswer2.Text = "Overflow" Then
                dGramUAnswer2 = 0
                dGramPuAnswer2 = 0
                txtGramAnswer2.Text = 0
            Else
            End If
            If txtGramAnswer3.Text = "" _
            Or txtGramAnswer3.Text = "Invalid Entry" _
            Or txtGramAnswer3.Text = "Overflow" Then
                dGramUAnswer3 = 0
                dGramPuAnswer3 = 0
                txtGramAnswer3.Text = 0
            Else
            End If
            If txtGramAnswer4.Text = "" _
            Or txtGramAnswer4.Text = "Invalid Entry" _
            Or txtGramAnswer4.Text = "Overflow" Then
                dGramUAnswer4 = 0
                dGramPuAnswer4 = 0
                txtGramAnswer4.Text = 0
            Else
            End If
            If txtGramAnswer5.Text = "" _
            Or txtGramAnswer5.Text = "Invalid Entry" _
            Or txtGramAnswer5.Text = "Overflow" Then
                dGramUAnswer5 = 0
                dGramPuAnswer5 = 0
                txtGramAnswer5.Text = 0
            Else
            End If
        End If
        ' Rows other than row 4 contribute whatever their own handlers or the resets above last
        ' stored. Because every keystroke re-sums all five rows, the last handler to run decides
        ' what both total boxes show.
        dUTotal = dGramUAnswer1 + dGramUAnswer2 + dGramUAnswer3 + dGramUAnswer4 + dGramUAnswer5
        dPuTotal = dGramPuAnswer1 + dGramPuAnswer2 + dGramPuAnswer3 + dGramPuAnswer4 + dGramPuAnswer5
        txtUTotal.Text = MyDisplay(dUTotal)
        txtPuTotal.Text = MyDisplay(dPuTotal)
        ' Leaving here keeps a normal pass out of the error branches below.
        Exit Sub
' Err.Number picks which error word is shown in the row and in both totals.
err_Keypress:
        ' For a type mismatch, the row's stored values are set to 0 so later sums from other rows
        ' count it as 0. The totals show the error word, and focus returns to the entry box for
        ' correction.
        If Err.Number = 13 Then
            dGramUAnswer4 = 0
            dGramPuAnswer4 = 0
            txtGramAnswer4.Text = "Invalid Entry"
            txtUTotal.Text = "Invalid Entry"
            txtPuTotal.Text = "Invalid Entry"
            txtEnterGram4.Focus()
            ' Exiting here stops the overflow check below from being evaluated after this branch
            ' has run.
            Exit Sub
        End If
        ' Error 6 comes from an overflow, for example CDbl on a number too large for a Double. Any
        ' other error number matches neither branch, so the row's stored values and both totals
        ' keep whatever they held when the error was raised.
        If Err.Number = 6 Then
            dGramUAnswer4 = 0
            dGramPuAnswer4 = 0
            txtGramAnswer4.Text = "Overflow"
            txtUTotal.Text = "Overflow"
            txtPuTotal.Text = "Overflow"
            txtEnterGram4.Focus()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Does the same work for row 5 as the row 4 handler. It reads cboGramIsotope5 and writes only
    ''' row 5's own fields, apart from the shared resets and totals.
    ''' </summary>
    Private Sub txtEnterGram5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEnterGram5.TextChanged
        On Error GoTo err_Keypress
        Select Case cboGramUnits.Text
            Case "pCi"
                dGramUnitConverter5 = 1E-12
            Case "nCi"
                dGramUnitConverter5 = 1E-09
            Case "uCi"
                dGramUnitConverter5 = 0.000001
            Case "mCi"
                dGramUnitConverter5 = 0.001
            Case "Ci"
                dGramUnitConverter5 = 1
            Case "kCi"
                dGramUnitConverter5 = 1000
        End Select
        ' As in row 4, only the optGramConvert(1) branch resets blank or error rows. In this
        ' branch the other rows' stored values are summed unchanged.
        If optGramConvert(0).Checked = True Then
            Select Case cboGramIsotope5.Text
                Case "U-233"
                    dGramIsoConverter5 = 102.04081632653062
                Case "U-234"
                    dGramIsoConverter5 = 161.05653084232566
                Case "U-235"
                    dGramIsoConverter5 = 462748.72744099953
                Case "U-236"
                    dGramIsoConverter5 = 15384.615384615387
                Case "U-238"
                    dGramIsoConverter5 = 2976190.476190476
                Case "Pu-238"
                    dGramIsoConverter5 = 0.05841121495327103
                Case "Pu-239"
                    dGramIsoConverter5 = 16.116035455278002
                Case "Pu-240"
                    dGramIsoConverter5 = 4.405286343612334
                Case "Pu-241"
                    dGramIsoConverter5 = 0.009775171065493646
                Case "Pu-242"
                    dGramIsoConverter5 = 253.93600812595227
            End Select
            If txtEnterGram5.Text = "" Then
                dGramEnter5 = 0
            Else
                dGramEnter5 = CDbl(txtEnterGram5.Text)
            End If
            ' The prefix "U-" or "Pu" routes row 5 into one total and zeroes its share of the
            ' other.
            Select Case Microsoft.VisualBasic.Left(cboGramIsotope5.Text, 2)
                Case "U-"
                    dGramUAnswer5 = dGramEnter5 * dGramUnitConverter5 * dGramIsoConverter5
                    dGramPuAnswer5 = 0
                    txtGramAnswer5.Text = MyDisplay(dGramUAnswer5)
                Case "Pu"
                    dGramPuAnswer5 = dGramEnter5 * dGramUnitConverter5 * dGramIsoConverter5
                    dGramUAnswer5 = 0
                    txtGramAnswer5.Text = MyDisplay(dGramPuAnswer5)
            End Select
        ElseIf optGramConvert(1).Checked = True Then
            Select Case cboGramIsotope5.Text
                Case "U-233"
                    dGramIsoConverter5 = 0.0098
                Case "U-234"
                    dGramIsoConverter5 = 0.006209
                Case "U-235"
                    dGramIsoConverter5 = 0.000002161
                Case "U-236"
                    dGramIsoConverter5 = 0.000065
                Case "U-238"
                    dGramIsoConverter5 = 0.000000336
                Case "Pu-238"
                    dGramIsoConverter5 = 17.12
                Case "Pu-239"
                    dGramIsoConverter5 = 0.06205
                Case "Pu-240"
                    dGramIsoConverter5 = 0.227
                Case "Pu-241"
                    dGramIsoConverter5 = 102.3
                Case "Pu-242"
                    dGramIsoConverter5 = 0.003938
            End Select
            If txtEnterGram5.Text = "" Then
                dGramEnter5 = 0
            Else
                dGramEnter5 = CDbl(txtEnterGram5.Text)
            End If
            Select Case Microsoft.VisualBasic.Left(cboGramIsotope5.Text, 2)
                Case "U-"
                    dGramUAnswer5 = dGramEnter5 * dGramIsoConverter5 / dGramUnitConverter5
                    dGramPuAnswer5 = 0
                    txtGramAnswer5.Text = MyDisplay(dGramUAnswer5)
                Case "Pu"
                    dGramPuAnswer5 = dGramEnter5 * dGramIsoConverter5 / dGramUnitConverter5
                    dGramUAnswer5 = 0
                    txtGramAnswer5.Text = MyDisplay(dGramPuAnswer5)
            End Select
            ' These resets must stay before the sums, so that a row still showing "Invalid Entry"
            ' or "Overflow" adds 0 rather than a leftover value.
            If txtGramAnswer1.Text = "" _
            Or txtGramAnswer1.Text = "Invalid Entry" _
            Or txtGramAnswer1.Text = "Overflow" Then
                dGramUAnswer1 = 0
                dGramPuAnswer1 = 0
                txtGramAnswer1.Text = 0
            Else
            End If
            If txtGramAnswer2.Text = "" _
            Or txtGramAnswer2.Text = "Invalid Entry" _
            Or txtGramAnswer2.Text = "Overflow" Then
                dGramUAnswer2 = 0
                dGramPuAnswer2 = 0
                txtGramAnswer2.Text = 0
            Else
            End If
            If txtGramAnswer3.Text = "" _
            Or txtGramAnswer3.Text = "Invalid Entry" _
            Or txtGramAnswer3.Text = "Overflow" Then
                dGramUAnswer3 = 0
                dGramPuAnswer3 = 0
                txtGramAnswer3.Text = 0
            Else
            End If
            If txtGramAnswer4.Text = "" _
            Or txtGramAnswer4.Text = "Invalid Entry" _
            Or txtGramAnswer4.Text = "Overflow" Then
                dGramUAnswer4 = 0
                dGramPuAnswer4 = 0
                txtGramAnswer4.Text = 0
            Else
            End If
            If txtGramAnswer5.Text = "" _
            Or txtGramAnswer5.Text = "Invalid Entry" _
            Or txtGramAnswer5.Text = "Overflow" Then
                dGramUAnswer5 = 0
                dGramPuAnswer5 = 0
                txtGramAnswer5.Text = 0
            Else
            End If
        End If
        dUTotal = dGramUAnswer1 + dGramUAnswer2 + dGramUAnswer3 + dGramUAnswer4 + dGramUAnswer5
        dPuTotal = dGramPuAnswer1 + dGramPuAnswer2 + dGramPuAnswer3 + dGramPuAnswer4 + dGramPuAnswer5
        txtUTotal.Text = MyDisplay(dUTotal)
        txtPuTotal.Text = MyDisplay(dPuTotal)
        ' This is the normal exit; without it, control would fall into err_Keypress with
        ' Err.Number at 0.
        Exit Sub
err_Keypress:
        If Err.Number = 13 Then
            dGramUAnswer5 = 0
            dGramPuAnswer5 = 0
            txtGramAnswer5.Text = "Invalid Entry"
            txtUTotal.Text = "Invalid Entry"
            txtPuTotal.Text = "Invalid Entry"
            txtEnterGram5.Focus()
            Exit Sub
        End If
        ' As in row 4, an error number other than 13 or 6 ends the handler with the row and the
        ' totals as they were.
        If Err.Number = 6 Then
            dGramUAnswer5 = 0
            dGramPuAnswer5 = 0
            txtGramAnswer5.Text = "Overflow"
            txtUTotal.Text = "Overflow"
            txtPuTotal.Text = "Overflow"
            txtEnterGram5.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Keys typed into an answer box go through ValiText with an empty allowed-character string. A
    ''' return of 0 marks the key handled, so it is not inserted. Rows 2 to 5 repeat these same
    ''' three steps.
    ''' </summary>
    Private Sub txtGramAnswer1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGramAnswer1.KeyPress
        ' Asc gives the key's character code, which is narrowed to Short implicitly under Option
        ' Strict Off.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = ValiText(KeyAscii, "", True)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    Private Sub txtGramAnswer2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGramAnswer2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = ValiText(KeyAscii, "", True)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    Private Sub txtGramAnswer3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGramAnswer3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = ValiText(KeyAscii, "", True)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    Private Sub txtGramAnswer4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGramAnswer4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = ValiText(KeyAscii, "", True)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    Private Sub txtGramAnswer5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGramAnswer5.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = ValiText(KeyAscii, "", True)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Double-click runs DecayHalfLifeUnits only when the isotope label is visible and no longer
    ''' shows the text "Enter Isotope". In either other case the handler returns at once.
    ''' </summary>
    Private Sub txtHLife_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHLife.DoubleClick
        'Cannot call under some circumstances
        If (lblIsotope.Visible = False) Then
            Exit Sub
        ElseIf (lblIsotope.Text = "Enter Isotope") Then
            Exit Sub
        End If

        DecayHalfLifeUnits()


    End Sub
    ''' <summary>
    ''' Selects the whole half-life text when the box gains focus, so the next key typed replaces
    ''' it. With empty text, the start and length are both 0.
    ''' </summary>
    Private Sub txtHLife_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHLife.Enter
        txtHLife.SelectionStart = 0
        txtHLife.SelectionLength = Len(txtHLife.Text)
    End Sub
    ''' <summary>
    ''' Half-life keys are limited to digits, the decimal point, E or e for an exponent, the minus
    ''' sign, Chr(127) and backspace.
    ''' </summary>
    Private Sub txtHLife_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHLife.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
        ' This clears the new-activity box on every key, including keys ValiText rejects, because
        ' it runs before the Handled check. Any keystroke here therefore blanks the previous
        ' result.
        txtNewActivity.Text = ""
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub


End Class
