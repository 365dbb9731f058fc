''' <summary>
''' The X-ray devices calculator, typed and clicked on the form as the program builds it.
''' </summary>
Public Class XrayTests

    Private Shared Function XrayRate(ByVal form As frmRad, ByVal current As String, ByVal distance As String) As String
        TypeInto(form.txtEnterCurrent, current)
        TypeInto(form.txtXrayEnterDistance, distance)
        Click(form.cmdXRayCalculate)
        Return form.txtXrayAnswer.Text
    End Function

    <Fact>
    Public Sub EmpiricalOutputToDoseRateWithAShield()
        Using form = OpenMainForm()
            TypeInto(form.txtEnterVoltage, "100")
            Dim rate = CDbl(XrayRate(form, "1", "100"))
            ' Of the order of 1 R per mA·min at 1 m with 2 mm of aluminium.
            Assert.InRange(rate / 60, 0.5, 2)
            Assert.InRange(CDbl(XrayRate(form, "2", "100")) / rate, 1.999, 2.001)
            Assert.InRange(CDbl(XrayRate(form, "1", "200")) / rate, 0.2499, 0.2501)
            form.chkAddXRayShielding2.Checked = True
            form.cboXRayShieldMaterial2.SelectedItem = "Lead"
            TypeInto(form.txtXrayShieldThickness2, "1")
            ' Exp(-6.3) at 100 keV, with lead's large buildup just above its K edge.
            Dim lead = CDbl(XrayRate(form, "1", "100")) / rate
            Assert.InRange(lead, 0.001, 0.3)
            ' At 130 kV, 4.5 and 5 mm of lead are 15 and 16 mean free paths: more lead passes less.
            TypeInto(form.txtEnterVoltage, "130")
            TypeInto(form.txtXrayShieldThickness2, "5")
            Dim thicker = CDbl(XrayRate(form, "1", "100"))
            TypeInto(form.txtXrayShieldThickness2, "4.5")
            Assert.True(thicker < CDbl(XrayRate(form, "1", "100")))
            TypeInto(form.txtEnterVoltage, "100")
            form.cboXRayShieldMaterial2.SelectedItem = "Aluminum"
            TypeInto(form.txtXrayShieldThickness2, "1")
            Assert.InRange(CDbl(XrayRate(form, "1", "100")) / rate, 0.9, 1)
        End Using
    End Sub

    <Fact>
    Public Sub KnownTubeOutputToDoseRate()
        Using form = OpenMainForm()
            ShowPageOf(form.optXrayCalc1)
            form.optXrayCalc1.Checked = True
            Assert.True(form.grpTubeOutput.Visible)
            TypeInto(form.txtTubeDose, "50")
            TypeInto(form.txtTubeDistance, "1")
            form.cboTubeDistance.SelectedItem = "Meters"
            TypeInto(form.txtTubeKV, "150")
            form.cboXrayDoseRateUnits.SelectedItem = "mR/hr"
            Assert.InRange(CDbl(XrayRate(form, "3", "100")), 149999, 150001)
        End Using
    End Sub

    <Fact>
    Public Sub VoltageOutsideTheRangeIsReported()
        Using form = OpenMainForm()
            TypeInto(form.txtEnterVoltage, "250")
            Assert.Equal("Invalid Voltage", XrayRate(form, "1", "100"))
            TypeInto(form.txtEnterVoltage, "100")
            Assert.Equal("Distance <= 0", XrayRate(form, "1", "0"))
        End Using
    End Sub

End Class
