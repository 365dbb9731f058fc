''' <summary>
''' Logging results to the Excel stand-in from the decay, gamma, beta and bremsstrahlung tabs.
''' </summary>
Public Class ExcelTests

    <Fact>
    Public Sub DecayResultsLandUnderTheHeaders()
        Using form = OpenMainForm()
            form.cboElement.SelectedItem = "Cobalt (Co)"
            form.cboIsotopes.SelectedItem = "Co-60"
            TypeInto(form.txtDecayID, "S1")
            TypeInto(form.txtOrigAct, "100")
            Click(form.cmdCalc)
            Click(form.cmdStartExcelDecay)
            Click(form.cmdStartExcelDecay)
            TypeInto(form.txtDecayID, "S2")
            Click(form.cmdCalc)
            Click(form.cmdStartExcelDecay)
            ' The first click lays down only the headers and each later click appends the result
            ' now on the form, which is why S1 needs a second click before S2 is calculated.
            Dim rows = ShowWorkbook(form.cmdShowWorkbookDecay)
            Assert.Equal("ID", rows(1)(0))
            Assert.Equal(New String() {"S1", "Co-60"}, rows(2).Take(2).ToArray())
            Assert.Equal("S2", rows(3)(0))
            ' Column 9 holds the new activity as the form shows it.
            Assert.Equal(form.txtNewActivity.Text, rows(3)(8))
        End Using
    End Sub

    <Fact>
    Public Sub GammaResultsLandUnderTheHeaders()
        Using form = OpenMainForm()
            form.cboIsotopeSelect.SelectedItem = "Cs-137"
            TypeInto(form.txtGammaID, "G1")
            TypeInto(form.txtEnterActivity, "1")
            TypeInto(form.txtEnterDistance, "100")
            Click(form.cmdCalculateAct_Exp)
            Click(form.cmdStartExcelGamma)
            Click(form.cmdStartExcelGamma)
            TypeInto(form.txtEnterDistance, "200")
            Click(form.cmdCalculateAct_Exp)
            Click(form.cmdStartExcelGamma)
            Dim rows = ShowWorkbook(form.cmdShowWorkbookGamma)
            Assert.Equal("Isotope", rows(1)(1))
            ' The unit columns hold the short forms Ci and cm, and None marks that no shield was
            ' chosen.
            Assert.Equal(New String() {"G1", "Cs-137", "1", "Ci", "100", "cm", "None"}, rows(2).Take(7).ToArray())
            ' The second row records the recalculated 200 cm answer, with the dose rate in column
            ' 10 and its unit in column 11.
            Assert.Equal(New String() {"200", form.txtAnswer.Text, "R/hr"}, {rows(3)(4), rows(3)(9), rows(3)(10)})
        End Using
    End Sub

    <Fact>
    Public Sub BetaResultsLandUnderTheHeaders()
        Using form = OpenMainForm()
            ShowPageOf(form.cboBetaIsotopes)
            form.cboBetaIsotopes.SelectedItem = "Sr-90"
            TypeInto(form.txtBetaID, "B1")
            TypeInto(form.txtEnterBetaActivity, "2")
            TypeInto(form.txtEnterBetaDistance, "10")
            Click(form.cmdBetaCalculate)
            Click(form.cmdStartExcelBeta)
            Click(form.cmdStartExcelBeta)
            Click(form.cmdStartExcelBeta)
            Dim rows = ShowWorkbook(form.cmdShowWorkbookBeta)
            ' The whole row is compared, so a beta row has exactly nine columns; the default
            ' geometry reads Point Source and the distance unit is spelled out.
            Assert.Equal(New String() {"B1", "Sr-90", "Point Source", "2", "Ci", "10", "Centimeters", form.txtBetaAnswer.Text, "mrad/hr"}, rows(2))
            ' The ID box still holds B1 after logging, so the repeated click logs it again.
            Assert.Equal("B1", rows(3)(0))
        End Using
    End Sub

    <Fact>
    Public Sub BremsstrahlungResultsLandUnderTheHeaders()
        Using form = OpenMainForm()
            form.cboBremIsotopes.SelectedItem = "P-32"
            form.cboBetaShieldMaterial.SelectedItem = "Wood"
            TypeInto(form.txtBremID, "X1")
            TypeInto(form.txtBremEnterActivity, "1")
            TypeInto(form.txtBremEnterDistance, "50")
            TypeInto(form.txtBetaShieldThickness, "10")
            Click(form.cmdBremCalculate)
            Click(form.cmdStartExcelBrem)
            Click(form.cmdStartExcelBrem)
            Click(form.cmdStartExcelBrem)
            Dim rows = ShowWorkbook(form.cmdShowWorkbookBrem)
            ' The thickness unit defaults to mm here, and the X-ray shield column reads None
            ' because chkAddXRayShielding is never checked.
            Assert.Equal(New String() {"X1", "P-32", "1", "Ci", "50", "cm", "Wood", "10", "mm", "None"}, rows(2).Take(10).ToArray())
            ' Column 13 of the second logged row matches the answer, since nothing changed between
            ' the two clicks.
            Assert.Equal(form.txtBremAnswer.Text, rows(3)(12))
        End Using
    End Sub

End Class
