Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form

#Region "Radiation Worker"

    ''' <summary>
    ''' Converts the entered dose from the unit chosen in lstInputDose to the unit chosen in
    ''' lstOutputDose and shows the result in txtOutputDose. Every factor follows from 1 sievert =
    ''' 100 rems plus the metric prefixes. Each branch parses the input itself, so a bad entry is
    ''' caught whichever pair of units is chosen.
    ''' </summary>
    Private Sub CalculateDose()

        'This procedure is the main engine that converts dose units.
        'First, we look at what unit we are converting FROM.
        Select Case lstInputDose.Text
            ' The Case strings must match the list items' text. If either list holds text not
            ' named here, no branch runs and the code drops into Bad with no error set, so the old
            ' result stays unless the input box is empty.
            Case "kilosieverts" 'We are converting from kilosieverts.
                'Find out what unit we are converting TO.
                Select Case lstOutputDose.Text
                    Case "kilosieverts" 'We are converting kilosieverts to kilosieverts.
                        ' Once set, this handler stays active until the procedure exits. Any
                        ' conversion error below jumps straight to Bad, and the rest of the branch
                        ' is skipped, so the output box is not updated there.
                        On Error GoTo Bad 'Trap any errors that may occur!
                        dInput = txtInputDose.Text 'Get dInput value from display.
                        ' CDbl raises error 13 for text that is not a number, and an empty box
                        ' raises it too; Bad decides which of the two it was.
                        dInput = CDbl(txtInputDose.Text) 'Convert to double precision number.
                        ' Multiplying by 1 keeps the same-unit case on the same parse and error
                        ' path as every other pair.
                        dOutput = dInput * 1 'Convert to proper unit.
                        txtOutputDose.Text = MyDisplay(dOutput)
                        ' Focus goes back to the input box so the next value can be typed straight
                        ' away.
                        txtInputDose.Focus()
                    Case "microrems" 'We are converting kilosieverts to microrems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 kilosievert = 1,000 sieverts = 100,000 rems = 1e11 microrems, so 2
                        ' kilosieverts gives 2e11 microrems.
                        dOutput = dInput * 100000000000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microsieverts" 'We are converting kilosieverts to microsieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millirems" 'We are converting kilosieverts to millirems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 kilosievert = 100,000 rems = 1e8 millirems.
                        dOutput = dInput * 100000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millisieverts" 'We are converting kilosieverts to millisieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "nanosieverts" 'We are converting kilosieverts to nanosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000000000000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "rems" 'We are converting kilosieverts to rems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 kilosievert = 1,000 sieverts and 1 sievert = 100 rems, so 3
                        ' kilosieverts gives 300,000 rems.
                        dOutput = dInput * 100000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "sieverts" 'We are converting kilosieverts to sieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                End Select
            Case "microrems" 'We are converting from microrems.
                'Find out what unit we are converting TO.
                Select Case lstOutputDose.Text
                    Case "kilosieverts" 'We are converting microrems to kilosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' Inverse of the kilosievert-to-microrem factor: 5e11 microrems gives 5
                        ' kilosieverts.
                        dOutput = dInput / 100000000000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microrems" 'We are converting microrems to microrems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microsieverts" 'We are converting microrems to microsieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 microrem is 0.01 microsievert because 1 rem is 0.01 sievert, so 250
                        ' microrems gives 2.5 microsieverts.
                        dOutput = dInput / 100
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millirems" 'We are converting microrems to millirems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millisieverts" 'We are converting microrems to millisieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 100000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "nanosieverts" 'We are converting microrems to nanosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 microrem = 0.01 microsievert = 10 nanosieverts, so 3 microrems gives
                        ' 30 nanosieverts.
                        dOutput = dInput * 10
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "rems" 'We are converting microrems to rems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 rem = 1,000,000 microrems, so 2,500,000 microrems gives 2.5 rems.
                        dOutput = dInput / 1000000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "sieverts" 'We are converting microrems to sieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 100000000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                End Select
            Case "microsieverts" 'We are converting from microsieverts.
                'Find out what unit we are converting TO.
                Select Case lstOutputDose.Text
                    Case "kilosieverts" 'We are converting microsieverts to kilosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000000000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microrems" 'We are converting microsieverts to microrems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 microsievert = 100 microrems, the inverse of the
                        ' microrem-to-microsievert factor.
                        dOutput = dInput * 100
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microsieverts" 'We are converting microsieverts to microsieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millirems" 'We are converting microsieverts to millirems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 microsievert is 0.1 millirem, so 50 microsieverts gives 5 millirems.
                        dOutput = dInput / 10
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millisieverts" 'We are converting microsieverts to millisieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "nanosieverts" 'We are converting microsieverts to nanosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "rems" 'We are converting microsieverts to rems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 rem = 0.01 sievert = 10,000 microsieverts, so 20,000 microsieverts
                        ' gives 2 rems.
                        dOutput = dInput / 10000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "sieverts" 'We are converting microsieverts to sieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                End Select
            Case "millirems" 'We are converting from millirems.
                'Find out what unit we are converting TO.
                Select Case lstOutputDose.Text
                    Case "kilosieverts" 'We are converting millirems to kilosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 kilosievert = 1e8 millirems, so 3e8 millirems gives 3 kilosieverts.
                        dOutput = dInput / 100000000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microrems" 'We are converting millirems to microrems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microsieverts" 'We are converting millirems to microsieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 millirem = 0.01 millisievert = 10 microsieverts.
                        dOutput = dInput * 10
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millirems" 'We are converting millirems to millirems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millisieverts" 'We are converting millirems to millisieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 millirem is 0.01 millisievert, so 500 millirems gives 5 millisieverts.
                        dOutput = dInput / 100
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "nanosieverts" 'We are converting millirems to nanosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 10000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "rems" 'We are converting millirems to rems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "sieverts" 'We are converting millirems to sieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 sievert = 100 rems = 100,000 millirems.
                        dOutput = dInput / 100000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                End Select
            Case "millisieverts" 'We are converting from millisieverts.
                'Find out what unit we are converting TO.
                Select Case lstOutputDose.Text
                    Case "kilosieverts" 'We are converting millisieverts to kilosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microrems" 'We are converting millisieverts to microrems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 millisievert = 0.1 rem = 100 millirems = 100,000 microrems.
                        dOutput = dInput * 100000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microsieverts" 'We are converting millisieverts to microsieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millirems" 'We are converting millisieverts to millirems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 100
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millisieverts" 'We are converting millisieverts to millisieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "nanosieverts" 'We are converting millisieverts to nanosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "rems" 'We are converting millisieverts to rems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 rem = 10 millisieverts, so 20 millisieverts gives 2 rems.
                        dOutput = dInput / 10
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "sieverts" 'We are converting millisieverts to sieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                End Select
            Case "nanosieverts" 'We are converting from nanosieverts.
                'Find out what unit we are converting TO.
                Select Case lstOutputDose.Text
                    Case "kilosieverts" 'We are converting nanosieverts to kilosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000000000000.0#
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microrems" 'We are converting nanosieverts to microrems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 nanosievert is 0.1 microrem, so 45 nanosieverts gives 4.5 microrems.
                        dOutput = dInput / 10
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microsieverts" 'We are converting nanosieverts to microsieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millirems" 'We are converting nanosieverts to millirems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 millirem = 10 microsieverts = 10,000 nanosieverts.
                        dOutput = dInput / 10000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millisieverts" 'We are converting nanosieverts to millisieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "nanosieverts" 'We are converting nanosieverts to nanosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "rems" 'We are converting nanosieverts to rems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 rem = 0.01 sievert = 1e7 nanosieverts.
                        dOutput = dInput / 10000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "sieverts" 'We are converting nanosieverts to sieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                End Select
            Case "rems" 'We are converting from rems.
                'Find out what unit we are converting TO.
                Select Case lstOutputDose.Text
                    Case "kilosieverts" 'We are converting rems to kilosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 kilosievert = 100,000 rems, so 250,000 rems gives 2.5 kilosieverts.
                        dOutput = dInput / 100000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microrems" 'We are converting rems to microrems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microsieverts" 'We are converting rems to microsieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 rem = 10 millisieverts = 10,000 microsieverts.
                        dOutput = dInput * 10000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millirems" 'We are converting rems to millirems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millisieverts" 'We are converting rems to millisieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 10
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "nanosieverts" 'We are converting rems to nanosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 rem = 0.01 sievert = 1e7 nanosieverts, so 2 rems gives 2e7
                        ' nanosieverts.
                        dOutput = dInput * 10000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "rems" 'We are converting rems to rems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "sieverts" 'We are converting rems to sieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 rem = 0.01 sievert, so 150 rems gives 1.5 sieverts.
                        dOutput = dInput / 100
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                End Select
            Case "sieverts" 'We are converting from sieverts.
                'Find out what unit we are converting TO.
                Select Case lstOutputDose.Text
                    Case "kilosieverts" 'We are converting sieverts to kilosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput / 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microrems" 'We are converting sieverts to microrems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 sievert = 100 rems = 1e8 microrems.
                        dOutput = dInput * 100000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "microsieverts" 'We are converting sieverts to microsieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millirems" 'We are converting sieverts to millirems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' 1 sievert = 100 rems = 100,000 millirems.
                        dOutput = dInput * 100000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "millisieverts" 'We are converting sieverts to millisieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "nanosieverts" 'We are converting sieverts to nanosieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1000000000
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "rems" 'We are converting sieverts to rems.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        ' This is the base relation every other factor here derives from: 1
                        ' sievert = 100 rems.
                        dOutput = dInput * 100
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                    Case "sieverts" 'We are converting sieverts to sieverts.
                        On Error GoTo Bad
                        dInput = txtInputDose.Text
                        dInput = CDbl(txtInputDose.Text)
                        dOutput = dInput * 1
                        txtOutputDose.Text = MyDisplay(dOutput)
                        txtInputDose.Focus()
                End Select
        End Select

' Reached both by a trapped error and by falling out of the Select after a successful conversion.
' On success Err.Number is 0 and the box is not empty, so no branch below matches and the result
' just shown stays.
Bad:

        ' The empty test must come before the error-13 test. An empty box also fails conversion
        ' with error 13, and this order clears the output instead of showing Invalid Entry. It
        ' also clears the output when no unit pair matched.
        If txtInputDose.Text = "" Then
            txtOutputDose.Text = "" 'Clear the leftover answer.
            Exit Sub 'Leave now.
        ElseIf Err.Number = 13 Then 'Display invalid entry message.
            txtOutputDose.Text = "Invalid Entry" 'Display client message.
            txtInputDose.Focus()
            Exit Sub
        ElseIf Err.Number = 6 Then 'Display overflow error message.
            txtOutputDose.Text = "Overflow"
            Exit Sub
        End If

    End Sub

#End Region

End Class
