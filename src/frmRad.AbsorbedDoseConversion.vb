Option Strict Off
Option Explicit On
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts the number in txtInputAbsorbed from the unit named in lstInputAbsorbed to the unit
    ''' named in lstOutputAbsorbed and writes it, formatted by MyDisplay, to txtOutputAbsorbed. Each
    ''' of the 49 unit pairs has its own branch that multiplies or divides by a power of ten. A list
    ''' text that matches none of the seven unit names leaves the output box as it was.
    ''' </summary>
    Private Sub CalculateAbsorbed()
        ' All factors follow from one scale in nanograys: gray 10^9, rad 10^7, milligray 10^6,
        ' millirad 10^4, microgray 10^3, microrad 10 and nanogray 1. The factor for a pair is the
        ' input unit's scale over the output unit's. For example, millirads to micrograys is 10^4
        ' / 10^3 = 10, and the millirads branch multiplies by 10.
        Select Case lstInputAbsorbed.Text
            Case "grays"
                Select Case lstOutputAbsorbed.Text
                    Case "grays"
                        ' The handler is set again in every branch. Any conversion failure below
                        ' jumps to ErrHandler before dOutput or the output box is assigned, so no
                        ' partly computed value is shown.
                        On Error GoTo ErrHandler
                        ' CDbl parses the text under the current culture. Empty text, or text such
                        ' as "-" or "1e", raises error 13, and a value too large for a Double can
                        ' raise error 6; both cases are dealt with at ErrHandler.
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' With the same unit in and out, the value passes through unchanged, so
                        ' 2.5 grays is shown as MyDisplay(2.5).
                        dOutput = CDbl(dInput)
                        ' MyDisplay decides the text that is shown. dInput and dOutput are
                        ' declared outside this method, so they still hold the last converted pair
                        ' after it returns.
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        ' Focus goes back to the input box so the user can keep typing. After this
                        ' the Select blocks end and control reaches Exit Sub without entering
                        ' ErrHandler.
                        txtInputAbsorbed.Focus()


                    Case "micrograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' One gray is 10^6 micrograys, so 0.004 Gy becomes 4000. The ^ operator
                        ' yields a Double, so no integer overflow arises from the power.
                        dOutput = CDbl(dInput * 10 ^ 6)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "microrads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' A gray is 100 rads and a rad is 10^6 microrads, hence the factor 10^8: 3
                        ' Gy gives 300 000 000 microrads.
                        dOutput = CDbl(dInput * 10 ^ 8)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "milligrays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10 ^ 3)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "millirads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' Gray to millirads is 100 rads per gray times 1000 millirads per rad,
                        ' which is 10^5, so 0.02 Gy gives 2000.
                        dOutput = CDbl(dInput * 10 ^ 5)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "nanograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10 ^ 9)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "rads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' This is the basic link between the two unit systems, 1 Gy = 100 rad, so
                        ' 1.5 Gy gives 150 rads.
                        dOutput = CDbl(dInput * 10 ^ 2)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()

                End Select


            ' Micrograys are 10^3 on the nanogray scale. Grays therefore need 10^3 / 10^9 = 10^-6,
            ' which is coded as a division by 10 ^ 6 rather than a multiplication by a negative
            ' power.
            Case "micrograys"
                Select Case lstOutputAbsorbed.Text
                    Case "grays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 6)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "micrograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "microrads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' A microgray is 100 microrads (10^3 / 10), so 5 µGy gives 500.
                        dOutput = CDbl(dInput * 10 ^ 2)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "milligrays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 3)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "millirads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' Micrograys to millirads divides by 10 because a millirad is 10 µGy: 25
                        ' µGy gives 2.5 mrad.
                        dOutput = CDbl(dInput / 10)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "nanograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10 ^ 3)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "rads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' 10^3 / 10^7 = 10^-4, so 10 000 µGy equals 1 rad.
                        dOutput = CDbl(dInput / 10 ^ 4)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()

                End Select


            ' Microrads are 10 on the nanogray scale, the smallest unit after nanograys, so every
            ' output except nanograys and microrads themselves is reached by division.
            Case "microrads"
                Select Case lstOutputAbsorbed.Text
                    Case "grays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' 10 / 10^9 = 10^-8, so 500 000 000 microrads equals 5 Gy.
                        dOutput = CDbl(dInput / 10 ^ 8)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "micrograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 2)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "microrads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "milligrays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 5)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "millirads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 3)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "nanograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' This is the only branch under microrads that multiplies: 1 µrad = 10
                        ' nGy, so 7 becomes 70.
                        dOutput = CDbl(dInput * 10)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "rads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' A rad is 10^6 microrads, so 250 000 µrad gives 0.25 rad.
                        dOutput = CDbl(dInput / 10 ^ 6)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()

                End Select


            ' Milligrays sit at 10^6 on the nanogray scale. Smaller outputs multiply, while grays
            ' and rads divide.
            Case "milligrays"
                Select Case lstOutputAbsorbed.Text
                    Case "grays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 3)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "micrograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10 ^ 3)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "microrads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10 ^ 5)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "milligrays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "millirads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' A milligray is 100 millirads, the same ratio as gray to rad, so 0.5 mGy
                        ' gives 50.
                        dOutput = CDbl(dInput * 10 ^ 2)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "nanograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10 ^ 6)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "rads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' A rad is 10 mGy, so 30 mGy gives 3 rads.
                        dOutput = CDbl(dInput / 10)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()

                End Select


            ' Millirads, at 10^4 on the scale, lie between micrograys and milligrays. The
            ' milligrays output therefore divides by 10^2 and the micrograys output multiplies by
            ' 10.
            Case "millirads"
                Select Case lstOutputAbsorbed.Text
                    Case "grays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' 10^4 / 10^9 = 10^-5, so 100 000 mrad is 1 Gy.
                        dOutput = CDbl(dInput / 10 ^ 5)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "micrograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "microrads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10 ^ 3)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "milligrays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' 10^4 / 10^6 = 10^-2, so 250 mrad is 2.5 mGy.
                        dOutput = CDbl(dInput / 10 ^ 2)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "millirads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "nanograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' 10^4 / 1 = 10^4, so 3 mrad is 30 000 nGy.
                        dOutput = CDbl(dInput * 10 ^ 4)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "rads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 3)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()

                End Select


            ' Nanograys are the base of the scale. Every branch here divides by the output unit's
            ' scale, except the nanograys branch, which keeps the value.
            Case "nanograys"
                Select Case lstOutputAbsorbed.Text
                    Case "grays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 9)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "micrograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 3)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "microrads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' The factor is 1 / 10, so 40 nGy is 4 microrads.
                        dOutput = CDbl(dInput / 10)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "milligrays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 6)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "millirads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 4)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "nanograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "rads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' There are 10^7 nGy per rad, so 20 000 000 nGy gives 2 rads.
                        dOutput = CDbl(dInput / 10 ^ 7)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()

                End Select


            ' Rads, at 10^7 on the scale, divide only for grays and multiply for every smaller
            ' unit.
            Case "rads"
                Select Case lstOutputAbsorbed.Text
                    Case "grays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput / 10 ^ 2)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "micrograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10 ^ 4)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "microrads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10 ^ 6)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "milligrays"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' 10^7 / 10^6 = 10, so 0.3 rad gives 3 mGy.
                        dOutput = CDbl(dInput * 10)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "millirads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput * 10 ^ 3)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "nanograys"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        ' There are 10^7 nanograys per rad, so 1.2 rad gives 12 000 000.
                        dOutput = CDbl(dInput * 10 ^ 7)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()


                    Case "rads"
                        On Error GoTo ErrHandler
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dInput = CDbl(CStr(CDbl(txtInputAbsorbed.Text)))
                        dOutput = CDbl(dInput)
                        txtOutputAbsorbed.Text = MyDisplay(dOutput)
                        txtInputAbsorbed.Focus()

                End Select
        End Select

' Successful branches end here, so the checks below run only after a jump from an On Error
' statement.
Exit Sub
ErrHandler:
        ' This test comes before the error numbers because CDbl("") also raises error 13. Deleting
        ' all the text therefore clears the result instead of showing "Invalid Entry".
        If txtInputAbsorbed.Text = vbNullString Then
            txtOutputAbsorbed.Text = vbNullString
        ElseIf Err.Number = 13 Then
            ' Text that CDbl rejects ends here, such as "1-2", "." or "4E" while an exponent is
            ' still being typed. The message stays until the text parses again.
            txtOutputAbsorbed.Text = "Invalid Entry"
            txtInputAbsorbed.Focus()
            Exit Sub
        ElseIf Err.Number = 6 Then
            ' Error 6 is the Visual Basic overflow error. Unlike the invalid-entry path, this path
            ' does not move focus back to the input box.
            txtOutputAbsorbed.Text = "Overflow"
        Else

            ' Any other error leaves the output box showing its previous text.
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Screens each keystroke in the input box before it is added to the text; setting Handled to
    ''' True drops the character.
    ''' </summary>
    Private Sub txtInputAbsorbed_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInputAbsorbed.KeyPress
        ' Asc returns an Integer, and with Option Strict Off it is narrowed to Short implicitly.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' The allowed list holds the digits, the decimal point, E or e for an exponent, the minus
        ' sign, Delete (Chr 127) and Backspace. The value ValiText returns replaces the key code.
        KeyAscii = ValiText(KeyAscii, "0123456789.Ee-" & Chr(127) & vbBack, True)
        ' Only a result of 0 is acted on, and then the key is discarded. KeyAscii is never written
        ' back to eventArgs, so any other value it takes does not change the character that is
        ' typed.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

End Class
