''' <summary>
''' The bremsstrahlung calculator, typed and clicked on the form as the program builds it.
''' </summary>
Public Class BremsstrahlungTests

    ''' <summary>
    ''' Every call resets isotope, beta-shield material and units and the 1 Ci, 100 cm entries, so
    ''' only the beta-shield thickness varies; the X-ray shield settings stay as the test left them.
    ''' </summary>
    Private Shared Function BremRate(ByVal form As frmRad, ByVal betaShield As String) As String
        form.cboBremIsotopes.SelectedItem = "P-32"
        form.cboBetaShieldMaterial.SelectedItem = "Polyethylene"
        form.cboBetaShieldThicknessUnits.SelectedItem = "Centimeters"
        TypeInto(form.txtBremEnterActivity, "1")
        TypeInto(form.txtBremEnterDistance, "100")
        TypeInto(form.txtBetaShieldThickness, betaShield)
        Click(form.cmdBremCalculate)
        Return form.txtBremAnswer.Text
    End Function

    <Fact>
    Public Sub DoseRateBehindABetaShield()
        Using form = OpenMainForm()
            Dim thin = CDbl(BremRate(form, "0.001"))
            Dim thick = CDbl(BremRate(form, "1"))
            ' uR/hr: far below the 3E+5 uR/hr of 1 Ci of a 0.7 MeV gamma emitter at 1 m.
            Assert.InRange(thick, 1, 30000)
            ' A thicker beta shield must not raise the bremsstrahlung rate.
            Assert.True(thick <= thin)
        End Using
    End Sub

    <Fact>
    Public Sub AnXRayShieldLowersTheDoseRate()
        Using form = OpenMainForm()
            Dim bare = CDbl(BremRate(form, "1"))
            form.chkAddXRayShielding.Checked = True
            form.cboXRayShieldMaterial.SelectedItem = "Lead"
            form.cboXRayShieldThicknessUnits.SelectedItem = "Millimeters"
            TypeInto(form.txtXRayShieldThickness, "5")
            ' Same 1 cm polyethylene shield, now with 5 mm of lead added, which must leave between
            ' 5% and 90% of the bare rate.
            Dim shielded = CDbl(BremRate(form, "1"))
            Assert.InRange(shielded / bare, 0.05, 0.9)
        End Using
    End Sub

    <Fact>
    Public Sub ZeroThicknessIsReported()
        Using form = OpenMainForm()
            ' A zero thickness yields the text Invalid Thickness instead of a number.
            Assert.Equal("Invalid Thickness", BremRate(form, "0"))
        End Using
    End Sub

End Class
