' Keeps a miscellaneous radiation-unit converter in step with the user's choices: picking an input
' unit fills the output list with the units it can convert to, selects the first one, and converts
' the typed value at once. The conversions cover activity per mass, activity per volume, surface
' contamination, and point-source dose rate at three distances. Input is read from txtInputMisc
' into the form-level dInput, and the result is put in dOutput and shown through MyDisplay. A
' separate handler passes absorbed-dose output unit changes on to CalculateAbsorbed.
Option Strict Off
Option Explicit On
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Two passes over the chosen input unit: the first rebuilds the output list and the second
    ''' computes. The second depends on the first, because it reads lstOutputMisc.Text, which only
    ''' holds a valid target after the list is refilled and its first item is selected.
    ''' </summary>
    Private Sub lstInputMisc_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstInputMisc.SelectedIndexChanged
        ' Each input unit offers only its counterparts, so a unit is never converted to itself;
        ' the three distance units each offer the other two.
        Select Case lstInputMisc.Text
            Case Is = "picocuries/gram"
                lstOutputMisc.Items.Clear()
                lstOutputMisc.Items.Add("becquerels/kilogram")
            Case Is = "becquerels/kilogram"
                lstOutputMisc.Items.Clear()
                lstOutputMisc.Items.Add("picocuries/gram")
            Case Is = "microcuries/milliliter"
                lstOutputMisc.Items.Clear()
                lstOutputMisc.Items.Add("picocuries/liter")
            Case Is = "picocuries/liter"
                lstOutputMisc.Items.Clear()
                lstOutputMisc.Items.Add("microcuries/milliliter")
            Case Is = "dpm/100 square centimeters"
                lstOutputMisc.Items.Clear()
                lstOutputMisc.Items.Add("becquerels/square centimeter")
            Case Is = "becquerels/square centimeter"
                lstOutputMisc.Items.Clear()
                lstOutputMisc.Items.Add("dpm/100 square centimeters")
            Case Is = "mR/hr @ 5 centimeters (point)"
                lstOutputMisc.Items.Clear()
                lstOutputMisc.Items.Add("mR/hr @ 1 meter (point)")
                lstOutputMisc.Items.Add("mR/hr @ 2 meters (point)")
            Case Is = "mR/hr @ 1 meter (point)"
                lstOutputMisc.Items.Clear()
                lstOutputMisc.Items.Add("mR/hr @ 5 centimeters (point)")
                lstOutputMisc.Items.Add("mR/hr @ 2 meters (point)")
            Case Is = "mR/hr @ 2 meters (point)"
                lstOutputMisc.Items.Clear()
                lstOutputMisc.Items.Add("mR/hr @ 5 centimeters (point)")
                lstOutputMisc.Items.Add("mR/hr @ 1 meter (point)")
        End Select
        lblInputMisc.Text = lstInputMisc.Text
        ' Selecting index 0 sets lstOutputMisc.Text to the first target, so the second pass
        ' converts to that target by default.
        lstOutputMisc.SelectedIndex = 0
        ' The old result is cleared first, so a stale value is not left showing when no conversion
        ' branch runs.
        txtOutputMisc.Text = ""

        Select Case lstInputMisc.Text
            Case Is = "picocuries/gram"
                Select Case lstOutputMisc.Text
                    Case Is = "becquerels/kilogram"
                        ' Error trapping starts only inside a matched branch, where CDbl can fail
                        ' on text that is not a number.
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        ' Uses 1 pCi = 0.037 Bq and 1000 g per kg, so 10 pCi/g becomes 10 × 0.037
                        ' × 1000 = 370 Bq/kg.
                        dOutput = dInput * 0.037 * (10 ^ 3)
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                End Select
            Case Is = "becquerels/kilogram"
                Select Case lstOutputMisc.Text
                    Case Is = "picocuries/gram"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        ' This is the exact inverse of the step above, so 370 Bq/kg returns 10
                        ' pCi/g.
                        dOutput = dInput / 0.037 / (10 ^ 3)
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                End Select
            Case Is = "microcuries/milliliter"
                Select Case lstOutputMisc.Text
                    Case Is = "picocuries/liter"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        ' Multiplies by 10^6 for µCi to pCi and by 10^3 for mL to L, so 1E-9
                        ' µCi/mL becomes 1 pCi/L.
                        dOutput = dInput * (10 ^ 6) * (10 ^ 3)
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                End Select
            Case Is = "picocuries/liter"
                Select Case lstOutputMisc.Text
                    Case Is = "microcuries/milliliter"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        dOutput = dInput / (10 ^ 6) / (10 ^ 3)
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                End Select
            Case Is = "dpm/100 square centimeters"
                Select Case lstOutputMisc.Text
                    Case Is = "becquerels/square centimeter"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        ' One dpm is 1/60 Bq, and spreading it over 100 cm² gives 1/6000, so 6000
                        ' dpm/100 cm² becomes about 1 Bq/cm².
                        dOutput = dInput * 0.000166666667
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                End Select
            Case Is = "becquerels/square centimeter"
                Select Case lstOutputMisc.Text
                    Case Is = "dpm/100 square centimeters"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        dOutput = dInput / 0.000166666667
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                End Select
            Case Is = "mR/hr @ 5 centimeters (point)"
                Select Case lstOutputMisc.Text
                    Case Is = "mR/hr @ 1 meter (point)"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        ' Inverse-square scaling from 5 cm to 100 cm multiplies by 25/10000, so
                        ' 100 mR/hr at 5 cm becomes 0.25 mR/hr at 1 m.
                        dOutput = dInput * (5 * 5) / (100 * 100)
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                    Case Is = "mR/hr @ 2 meters (point)"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        ' Going from 5 cm to 200 cm multiplies by 25/40000, so 100 mR/hr becomes
                        ' 0.0625 mR/hr.
                        dOutput = dInput * (5 * 5) / (200 * 200)
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                End Select
            Case Is = "mR/hr @ 1 meter (point)"
                Select Case lstOutputMisc.Text
                    Case Is = "mR/hr @ 5 centimeters (point)"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        ' This reverses the 5 cm to 1 m step, so 0.25 mR/hr at 1 m returns 100
                        ' mR/hr at 5 cm.
                        dOutput = dInput / (5 * 5) * (100 * 100)
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                    Case Is = "mR/hr @ 2 meters (point)"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        ' Doubling the distance quarters the rate, so 4 mR/hr at 1 m becomes 1
                        ' mR/hr at 2 m.
                        dOutput = dInput / (2 * 2)
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                End Select
            Case Is = "mR/hr @ 2 meters (point)"
                Select Case lstOutputMisc.Text
                    Case Is = "mR/hr @ 5 centimeters (point)"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        ' This reverses the 5 cm to 2 m step, so 0.0625 mR/hr at 2 m returns 100
                        ' mR/hr at 5 cm.
                        dOutput = dInput / (5 * 5) * (200 * 200)
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                    Case Is = "mR/hr @ 1 meter (point)"
                        On Error GoTo Err_Trap
                        dInput = CDbl(txtInputMisc.Text)
                        dInput = CDbl(txtInputMisc.Text)
                        ' Halving the distance from 2 m to 1 m multiplies the rate by 4.
                        dOutput = dInput * (2 * 2)
                        txtOutputMisc.Text = MyDisplay(dOutput)
                        txtInputMisc.Focus()
                End Select
        End Select
        Exit Sub
' Reached only through an On Error GoTo set in a conversion branch, so only failures while
' reading, computing or showing the value land here.
Err_Trap:
        ' An empty input box is checked before the error number, so it shows a blank result
        ' instead of an error message.
        If txtInputMisc.Text = "" Then
            txtOutputMisc.Text = ""
        ElseIf Err.Number = 13 Then
            txtOutputMisc.Text = "Invalid Entry"
        ElseIf Err.Number = 6 Then
            txtOutputMisc.Text = "Overflow"
        End If
    End Sub

    ''' <summary>
    ''' The chosen absorbed-dose output unit is shown in its label before CalculateAbsorbed runs
    ''' again, so the displayed result matches the newly selected unit.
    ''' </summary>
    Private Sub lstOutPutAbsorbed_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstOutputAbsorbed.SelectedIndexChanged
        lblOutputAbsorbed.Text = lstOutputAbsorbed.Text
        CalculateAbsorbed()
    End Sub
End Class
